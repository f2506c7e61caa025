Partial Public Class QueryBuilder

    ''' <summary>
    ''' Parameters @RecipientId, @FilerId, @ClientId. The recipient row with its 1099-MISC form.
    ''' </summary>
    Public Shared Function GetTaxData1099Misc() As String
        ' Builds one SELECT that reads the recipient's name, address and TaxId columns from
        ' BusinessEntity, along with every 1099-MISC field from IrsFormData1099Misc. Recipient.Id
        ' is returned twice, as Id and as RecipientId. Both joins are INNER, so no row comes back
        ' in three cases: the recipient belongs to a different @FilerId, the entity row is
        ' missing, or no 1099-MISC row has that @ClientId. The form columns read here are the same
        ' ones Insert1099Misc and Update1099Misc write, which lets an entry read, edit and save
        ' the same set of fields.
        Return "SELECT r.Id AS Id, r.Id AS RecipientId, " & RecipientColumns & ",
                frm.ClientId, frm.AccountNumber, frm.IsFATCA, frm.IsSecondTaxIdNoted, frm.AmtRent, frm.AmtRoyalties,
                frm.AmtOtherIncome, frm.AmtFederalIncomeTaxWithheld, frm.AmtFishingBoatProceeds, frm.AmtMedicalPayments,
                frm.AmtNonEeCompensation, frm.AmtSubstitutePayInLieuDivOrInt, frm.IsSoldResaleProducts5000Plus,
                frm.AmtCropInsuranceProceeds, frm.AmtExcessGoldParachutePmt, frm.AmtGrossProceedsPaidAttorney,
                frm.AmtSection409ADeferrals, frm.AmtSection409AIncome, frm.AmtTaxWithheldState01, frm.AmtTaxWithheldState02,
                frm.StateCode01, frm.StateCode02, frm.PayerStateCode01, frm.PayerStateCode02, frm.AmtIncomeState01,
                frm.AmtIncomeState02, frm.IsVoid, frm.IsCorrected
                FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                INNER JOIN IrsFormData1099Misc frm ON frm.RecipientId = r.Id AND frm.ClientId = @ClientId
                WHERE r.Id = @RecipientId AND r.FilerId = @FilerId;"
    End Function

    ''' <summary>
    ''' Parameters: the 1099-MISC columns as @Name, plus @RecipientId, @ClientId, @FilerId, @TaxYear.
    ''' </summary>
    Public Shared Function Insert1099Misc() As String
        ' Each column in the list is paired with the value in the same position in VALUES. When
        ' adding a field, put it in both lists at the same spot, or every later value will land in
        ' the wrong column. @FilerId is stored in RecipientIrsFormDataId. IsVoid is written as the
        ' literal 0, so a new 1099-MISC always starts not void. IsPrinted and IsEFile also start
        ' at 0, and IsFinished starts at 1.
        Return "INSERT INTO IrsFormData1099Misc (RecipientId, RecipientIrsFormDataId, AccountNumber, IsFATCA, IsSecondTaxIdNoted,
                AmtRent, AmtRoyalties, AmtOtherIncome, AmtFederalIncomeTaxWithheld, AmtFishingBoatProceeds, AmtMedicalPayments,
                AmtNonEeCompensation, AmtSubstitutePayInLieuDivOrInt, IsSoldResaleProducts5000Plus, AmtCropInsuranceProceeds,
                AmtExcessGoldParachutePmt, AmtGrossProceedsPaidAttorney, AmtSection409ADeferrals, AmtSection409AIncome,
                AmtTaxWithheldState01, AmtTaxWithheldState02, StateCode01, StateCode02, PayerStateCode01, PayerStateCode02,
                AmtIncomeState01, AmtIncomeState02, IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished)
                VALUES (@RecipientId, @FilerId, @AccountNumber, @IsFATCA, @IsSecondTaxIdNoted, @AmtRent, @AmtRoyalties,
                @AmtOtherIncome, @AmtFederalIncomeTaxWithheld, @AmtFishingBoatProceeds, @AmtMedicalPayments, @AmtNonEeCompensation,
                @AmtSubstitutePayInLieuDivOrInt, @IsSoldResaleProducts5000Plus, @AmtCropInsuranceProceeds, @AmtExcessGoldParachutePmt,
                @AmtGrossProceedsPaidAttorney, @AmtSection409ADeferrals, @AmtSection409AIncome, @AmtTaxWithheldState01,
                @AmtTaxWithheldState02, @StateCode01, @StateCode02, @PayerStateCode01, @PayerStateCode02, @AmtIncomeState01,
                @AmtIncomeState02, 0, @IsCorrected, @TaxYear, 0, @ClientId, 0, 1);"
    End Function

    ''' <summary>
    ''' Parameters as Insert1099Misc; the row is found by @RecipientId and @ClientId.
    ''' </summary>
    Public Shared Function Update1099Misc() As String
        ' Every row matching @RecipientId and @ClientId is overwritten; if no row matches, the
        ' statement changes nothing and raises no error. RecipientIrsFormDataId is rewritten from
        ' @FilerId on each save, and IsFinished is set back to 1. IsVoid, TaxYear, IsPrinted,
        ' IsEFile and ClientId are not in the SET list, so saving leaves the void, printed and
        ' e-file state exactly as it was.
        Return "UPDATE IrsFormData1099Misc SET RecipientIrsFormDataId = @FilerId, AccountNumber = @AccountNumber, IsFATCA = @IsFATCA,
                IsSecondTaxIdNoted = @IsSecondTaxIdNoted, AmtRent = @AmtRent, AmtRoyalties = @AmtRoyalties,
                AmtOtherIncome = @AmtOtherIncome, AmtFederalIncomeTaxWithheld = @AmtFederalIncomeTaxWithheld,
                AmtFishingBoatProceeds = @AmtFishingBoatProceeds, AmtMedicalPayments = @AmtMedicalPayments,
                AmtNonEeCompensation = @AmtNonEeCompensation, AmtSubstitutePayInLieuDivOrInt = @AmtSubstitutePayInLieuDivOrInt,
                IsSoldResaleProducts5000Plus = @IsSoldResaleProducts5000Plus, AmtCropInsuranceProceeds = @AmtCropInsuranceProceeds,
                AmtExcessGoldParachutePmt = @AmtExcessGoldParachutePmt, AmtGrossProceedsPaidAttorney = @AmtGrossProceedsPaidAttorney,
                AmtSection409ADeferrals = @AmtSection409ADeferrals, AmtSection409AIncome = @AmtSection409AIncome,
                AmtTaxWithheldState01 = @AmtTaxWithheldState01, AmtTaxWithheldState02 = @AmtTaxWithheldState02,
                StateCode01 = @StateCode01, StateCode02 = @StateCode02, PayerStateCode01 = @PayerStateCode01,
                PayerStateCode02 = @PayerStateCode02, AmtIncomeState01 = @AmtIncomeState01, AmtIncomeState02 = @AmtIncomeState02,
                IsCorrected = @IsCorrected, IsFinished = 1
                WHERE RecipientId = @RecipientId AND ClientId = @ClientId;"
    End Function

End Class
