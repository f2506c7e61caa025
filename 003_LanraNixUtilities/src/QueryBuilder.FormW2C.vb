Partial Public Class QueryBuilder

    ''' <summary>
    ''' The IrsFormDataW2c amount columns of boxes 1 to 20 a W-2c entry writes, each previously
    ''' reported and correct.
    ''' </summary>
    Public Shared ReadOnly W2cAmountColumns As String() =
        W2cPairs("{0}Reported", "{0}Correct", "Wages", "FederalTax", "SSwages", "SStax", "MedicareWages", "MedicareTax",
                 "SStips", "AllocatedTips", "DependentCare", "NonqualifiedPlans", "OtherAmt1", "OtherAmt2", "OtherAmt3",
                 "AmtStateWages1", "AmtStateTax1", "AmtLocalWages1", "AmtLocalTax1", "AmtStateWages2", "AmtStateTax2",
                 "AmtLocalWages2", "AmtLocalTax2").Concat(W2cPairs("Reported{0}", "Correct{0}", "AmtA", "AmtB", "AmtC", "AmtD")).ToArray()

    ''' <summary>
    ''' The IrsFormDataW2c text columns: box 12 codes, box 14 lines, states, state IDs and localities.
    ''' </summary>
    Public Shared ReadOnly W2cTextColumns As String() =
        W2cPairs("Reported{0}", "Correct{0}", "CodeA", "CodeB", "CodeC", "CodeD").Concat(
        W2cPairs("{0}Reported", "{0}Correct", "OtherLine1", "OtherLine2", "OtherLine3", "StateCode1", "StateId1",
                 "LocalityName1", "StateCode2", "StateId2", "LocalityName2")).ToArray()

    ''' <summary>
    ''' The IrsFormDataW2c box 13 flags.
    ''' </summary>
    Public Shared ReadOnly W2cFlagColumns As String() =
        W2cPairs("{0}Reported", "{0}Correct", "IsStatutoryEmployee", "IsRetirementPlan", "IsThirdPartySickPay")

    ''' <summary>
    ''' Every IrsFormDataW2c column a W-2c entry writes, each passed as parameter @Column: boxes c,
    ''' e, f and g, void, then boxes 1 to 20. The box 12 code years stay as imported.
    ''' </summary>
    Public Shared ReadOnly W2cColumns As String() = {"YearCorrected", "IsCorrectedNameOrSSN", "ReportedSSN", "ReportedName", "IsVoid"}.
        Concat(W2cAmountColumns).Concat(W2cTextColumns).Concat(W2cFlagColumns).ToArray()

    Private Shared Function W2cPairs(ByVal reported As String, ByVal correct As String, ByVal ParamArray boxes As String()) As String()
        Return boxes.SelectMany(Function(box) {String.Format(reported, box), String.Format(correct, box)}).ToArray()
    End Function

    ''' <summary>
    ''' Parameters @RecipientId, @FilerId, @ClientId. The recipient row with its W-2c form.
    ''' </summary>
    Public Shared Function GetTaxDataW2C() As String
        Return "SELECT r.Id AS Id, r.Id AS RecipientId, " & RecipientColumns & ", frm.ClientId, frm." & String.Join(", frm.", W2cColumns) & "
                FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                INNER JOIN IrsFormDataW2c frm ON frm.RecipientId = r.Id AND frm.ClientId = @ClientId
                WHERE r.Id = @RecipientId AND r.FilerId = @FilerId;"
    End Function

    ''' <summary>
    ''' Parameters: W2cColumns as @Name, plus @RecipientId, @ClientId, @TaxYear.
    ''' </summary>
    Public Shared Function InsertW2C() As String
        Return "INSERT INTO IrsFormDataW2c (RecipientId, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished, " &
               String.Join(", ", W2cColumns) & ") VALUES (@RecipientId, @TaxYear, 0, @ClientId, 0, 1, @" &
               String.Join(", @", W2cColumns) & ");"
    End Function

    ''' <summary>
    ''' Parameters as InsertW2C; the row is found by @RecipientId and @ClientId.
    ''' </summary>
    Public Shared Function UpdateW2C() As String
        Return "UPDATE IrsFormDataW2c SET IsFinished = 1, " & String.Join(", ", W2cColumns.Select(Function(c) c & " = @" & c)) &
               " WHERE RecipientId = @RecipientId AND ClientId = @ClientId;"
    End Function

End Class
