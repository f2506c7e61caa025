Partial Public Class QueryBuilder

    ''' <summary>
    ''' The IrsFormDataW2 columns the W-2 entry form reads and saves; each is passed as parameter
    ''' @Column.
    ''' </summary>
    Public Shared ReadOnly W2FormColumns As String() = {"ControlNo", "AmtWages", "AmtFedIncomeTWH", "AmtSSWages",
        "AmtSSTWH", "AmtMedicareWagesTips", "AmtMedicareTWH", "AmtSSTips", "AmtAllocatedTips", "VerificationCode",
        "AmtDependentCareBenefits", "AmtNonqualifiedPlans", "CodeA", "CodeB", "CodeC", "CodeD", "AmtA", "AmtB", "AmtC",
        "AmtD", "IsStatutoryEmployee", "IsRetirementPlan", "IsThirdPartySickPay", "OtherLine1", "OtherAmtLine1",
        "OtherLine2", "OtherAmtLine2", "OtherLine3", "OtherAmtLine3", "StateCode1", "StateCode2", "StateId1", "StateId2",
        "AmtStateWages1", "AmtStateWages2", "AmtStateIncome1", "AmtStateIncome2", "AmtLocalWages1", "AmtLocalWages2",
        "AmtLocalIncome1", "AmtLocalIncome2", "LocalityName1", "LocalityName2", "IsVoid"}

    ''' <summary>
    ''' Parameters @RecipientId, @FilerId, @ClientId. The recipient row with its W-2 form.
    ''' </summary>
    Public Shared Function GetTaxDataW2() As String
        Return "SELECT r.Id AS Id, r.Id AS RecipientId, " & RecipientColumns & ", frm.ClientId, " &
                String.Join(", ", W2FormColumns.Select(Function(c) "frm." & c)) & "
                FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                INNER JOIN IrsFormDataW2 frm ON frm.RecipientId = r.Id AND frm.ClientId = @ClientId
                WHERE r.Id = @RecipientId AND r.FilerId = @FilerId;"
    End Function

    ''' <summary>
    ''' Parameters: W2FormColumns, plus @RecipientId, @ClientId, @FilerId, @TaxYear.
    ''' </summary>
    Public Shared Function InsertW2() As String
        Return "INSERT INTO IrsFormDataW2 (RecipientId, RecipientIrsFormDataId, " & String.Join(", ", W2FormColumns) & ",
                TaxYear, IsPrinted, ClientId, IsEFile, IsFinished)
                VALUES (@RecipientId, @FilerId, " & String.Join(", ", W2FormColumns.Select(Function(c) "@" & c)) & ",
                @TaxYear, 0, @ClientId, 0, 1);"
    End Function

    ''' <summary>
    ''' Parameters as InsertW2; the row is found by @RecipientId and @ClientId.
    ''' </summary>
    Public Shared Function UpdateW2() As String
        Return "UPDATE IrsFormDataW2 SET RecipientIrsFormDataId = @FilerId, " &
                String.Join(", ", W2FormColumns.Select(Function(c) c & " = @" & c)) & ", IsFinished = 1
                WHERE RecipientId = @RecipientId AND ClientId = @ClientId;"
    End Function

End Class
