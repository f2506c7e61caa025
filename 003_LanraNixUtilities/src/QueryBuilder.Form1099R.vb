Partial Public Class QueryBuilder

    ''' <summary>
    ''' Parameters @RecipientId, @FilerId, @ClientId. The recipient row with its 1099-R form.
    ''' </summary>
    Public Shared Function GetTaxData1099R() As String
        ' Uses the same join pattern as the other GetTaxData queries: recipient columns from
        ' BusinessEntity plus every 1099-R field, with Recipient.Id given both as Id and as
        ' RecipientId. The row is empty in two cases: @RecipientId is not under @FilerId, or no
        ' IrsFormData1099R row carries @ClientId. IsVoid is among the columns read, so the entry
        ' can show and change a form's void state.
        Return "SELECT r.Id AS Id, r.Id AS RecipientId, " & RecipientColumns & ",
                frm.ClientId, frm.AccountNumber, frm.IsFATCA, frm.PaymentDate, frm.AmtGrossDistribution, frm.AmtTaxable,
                frm.IsNotDetermined, frm.IsTotalDistribution, frm.AmtCapitalGain, frm.AmtFederalTax, frm.AmtInsurance,
                frm.AmtSecurities, frm.DistributionCode, frm.IsIRASEPSIMPLE, frm.AmtOther, frm.PercentOther, frm.YourPercentage,
                frm.AmtTotalContribution, frm.AmtToIRR, frm.FirstYearOfRoth, frm.StateTaxWithheld1, frm.StateTaxWithheld2,
                frm.State1, frm.State2, frm.StateIdNo1, frm.StateIdNo2, frm.StateDistribution1, frm.StateDistribution2,
                frm.LocalTaxWithheld1, frm.LocalTaxWithheld2, frm.Local1, frm.Local2, frm.LocalDistribution1,
                frm.LocalDistribution2, frm.IsVoid, frm.IsCorrected
                FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                INNER JOIN IrsFormData1099R frm ON frm.RecipientId = r.Id AND frm.ClientId = @ClientId
                WHERE r.Id = @RecipientId AND r.FilerId = @FilerId;"
    End Function

    ''' <summary>
    ''' Parameters: the 1099-R columns as @Name, plus @RecipientId, @ClientId, @FilerId, @TaxYear.
    ''' </summary>
    Public Shared Function Insert1099R() As String
        ' Columns and VALUES are matched by position, so a new field must be inserted at the same
        ' spot in both lists. @FilerId is stored in RecipientIrsFormDataId. Unlike the 1099-MISC
        ' insert, IsVoid comes from the @IsVoid parameter, so a caller must always supply it.
        ' TaxYear comes from @TaxYear, and the row starts unprinted, not e-filed and finished.
        Return "INSERT INTO IrsFormData1099R (RecipientId, RecipientIrsFormDataId, AccountNumber, IsFATCA, PaymentDate,
                AmtGrossDistribution, AmtTaxable, IsNotDetermined, IsTotalDistribution, AmtCapitalGain, AmtFederalTax,
                AmtInsurance, AmtSecurities, DistributionCode, IsIRASEPSIMPLE, AmtOther, PercentOther, YourPercentage,
                AmtTotalContribution, AmtToIRR, FirstYearOfRoth, StateTaxWithheld1, StateTaxWithheld2, State1, State2,
                StateIdNo1, StateIdNo2, StateDistribution1, StateDistribution2, LocalTaxWithheld1, LocalTaxWithheld2,
                Local1, Local2, LocalDistribution1, LocalDistribution2, IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId,
                IsEFile, IsFinished)
                VALUES (@RecipientId, @FilerId, @AccountNumber, @IsFATCA, @PaymentDate, @AmtGrossDistribution, @AmtTaxable,
                @IsNotDetermined, @IsTotalDistribution, @AmtCapitalGain, @AmtFederalTax, @AmtInsurance, @AmtSecurities,
                @DistributionCode, @IsIRASEPSIMPLE, @AmtOther, @PercentOther, @YourPercentage, @AmtTotalContribution,
                @AmtToIRR, @FirstYearOfRoth, @StateTaxWithheld1, @StateTaxWithheld2, @State1, @State2, @StateIdNo1,
                @StateIdNo2, @StateDistribution1, @StateDistribution2, @LocalTaxWithheld1, @LocalTaxWithheld2, @Local1,
                @Local2, @LocalDistribution1, @LocalDistribution2, @IsVoid, @IsCorrected, @TaxYear, 0, @ClientId, 0, 1);"
    End Function

    ''' <summary>
    ''' Parameters as Insert1099R; the row is found by @RecipientId and @ClientId.
    ''' </summary>
    Public Shared Function Update1099R() As String
        ' Updates every row with this @RecipientId and @ClientId; with no match, nothing changes.
        ' The SET list includes IsVoid = @IsVoid, so saving a 1099-R can void or restore a form.
        ' That in turn decides whether the form counts as ready in GetRecipientsForForm, which
        ' filters on IsVoid = 0. TaxYear, IsPrinted, IsEFile and ClientId keep their stored
        ' values, while IsFinished returns to 1.
        Return "UPDATE IrsFormData1099R SET RecipientIrsFormDataId = @FilerId, AccountNumber = @AccountNumber,
                IsFATCA = @IsFATCA, PaymentDate = @PaymentDate, AmtGrossDistribution = @AmtGrossDistribution,
                AmtTaxable = @AmtTaxable, IsNotDetermined = @IsNotDetermined, IsTotalDistribution = @IsTotalDistribution,
                AmtCapitalGain = @AmtCapitalGain, AmtFederalTax = @AmtFederalTax, AmtInsurance = @AmtInsurance,
                AmtSecurities = @AmtSecurities, DistributionCode = @DistributionCode, IsIRASEPSIMPLE = @IsIRASEPSIMPLE,
                AmtOther = @AmtOther, PercentOther = @PercentOther, YourPercentage = @YourPercentage,
                AmtTotalContribution = @AmtTotalContribution, AmtToIRR = @AmtToIRR, FirstYearOfRoth = @FirstYearOfRoth,
                StateTaxWithheld1 = @StateTaxWithheld1, StateTaxWithheld2 = @StateTaxWithheld2, State1 = @State1,
                State2 = @State2, StateIdNo1 = @StateIdNo1, StateIdNo2 = @StateIdNo2, StateDistribution1 = @StateDistribution1,
                StateDistribution2 = @StateDistribution2, LocalTaxWithheld1 = @LocalTaxWithheld1,
                LocalTaxWithheld2 = @LocalTaxWithheld2, Local1 = @Local1, Local2 = @Local2,
                LocalDistribution1 = @LocalDistribution1, LocalDistribution2 = @LocalDistribution2, IsVoid = @IsVoid,
                IsCorrected = @IsCorrected, IsFinished = 1
                WHERE RecipientId = @RecipientId AND ClientId = @ClientId;"
    End Function

End Class
