Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' One 1099-MISC (miscellaneous income) form of a recipient, row of IrsFormData1099Misc.
    ''' Amounts are the box texts, saved without commas; StateId1/2 are the payer's state numbers
    ''' of box 17.
    ''' </summary>
    Public Class IrsForm1099miscVM
        Inherits _BaseIrsFormVM

        ''' <summary>
        ''' Keeps the recipient view model in the base class. Form data is read only by
        ''' RetrieveTaxData.
        ''' </summary>
        Public Sub New(ByVal currentRecipientVm As RecipientVM)
            CurrRecipientVm = currentRecipientVm
        End Sub

        Public Property HasPayerMadeDirectSalesGt5000 As Boolean
        Public Property IsCorrected As Boolean
        Public Property IsFatcaFilingRequirement As Boolean
        Public Property IsSecondTaxIdNotice As Boolean
        Public Property AccountNumber As String
        Public Property Rents As String
        Public Property Royalties As String
        Public Property OtherIncome As String
        Public Property FederalTaxWithheld As String
        Public Property FishingBoatProceeds As String
        Public Property PmtMedicalAndHealthCare As String
        Public Property NonEmployeeCompensation As String
        Public Property PmtSubstituteInLieuOfDivOrInt As String
        Public Property CropInsuranceProceeds As String
        Public Property PmtExcessGoldenParachute As String
        Public Property PmtGrossProceedsToAttorney As String
        Public Property Section409ADeferrals As String
        Public Property Section409AIncome As String
        Public Property StateTaxWithheld1 As String
        Public Property StateTaxWithheld2 As String
        Public Property StateCode1 As String
        Public Property StateCode2 As String
        Public Property StateId1 As String
        Public Property StateId2 As String
        Public Property StateIncome1 As String
        Public Property StateIncome2 As String
        Public Property F1099MiscInstruction As String = "i1099msc.pdf"

        ''' <summary>
        ''' Loads the recipient with its 1099-MISC form whose ClientId is trans into DtTax.
        ''' </summary>
        Public Sub RetrieveTaxData(ByVal recipientId As Integer, ByVal filerId As Integer, ByVal trans As String)
            ' Only DtTax is filled. The properties are not set from the row here.
            DtTax = GetTable(QueryBuilder.GetTaxData1099Misc(), {New SQLiteParameter("@RecipientId", recipientId),
                                                                 New SQLiteParameter("@FilerId", filerId),
                                                                 New SQLiteParameter("@ClientId", trans)})
        End Sub

        ''' <summary>
        ''' Inserts the form (new ClientId) when TransId is empty, else updates it. Returns an empty
        ''' dictionary.
        ''' </summary>
        Public Function UpdateTaxData() As Dictionary(Of String, String)
            ' An empty or Nothing TransId means the form was never saved, so it is inserted.
            ' Otherwise the row with that ClientId is updated.
            Dim isNew = String.IsNullOrEmpty(TransId)
            ' Assigned before Execute, so @ClientId carries the new id and the id the row is saved
            ' under stays on this view model for later updates.
            If isNew Then TransId = NewClientId("1099-MISC")
            ' Every amount passes through Amount and every flag is sent as a Boolean. The
            ' parameters are named, so the list's order need not match the query's column order.
            Execute(If(isNew, QueryBuilder.Insert1099Misc(), QueryBuilder.Update1099Misc()), {
                New SQLiteParameter("@RecipientId", RecipientId),
                New SQLiteParameter("@ClientId", TransId),
                New SQLiteParameter("@FilerId", currFilerId),
                New SQLiteParameter("@TaxYear", SoftwareTaxYear),
                New SQLiteParameter("@AccountNumber", AccountNumber),
                New SQLiteParameter("@IsFATCA", IsFatcaFilingRequirement),
                New SQLiteParameter("@IsSecondTaxIdNoted", IsSecondTaxIdNotice),
                New SQLiteParameter("@AmtRent", Amount(Rents)),
                New SQLiteParameter("@AmtRoyalties", Amount(Royalties)),
                New SQLiteParameter("@AmtOtherIncome", Amount(OtherIncome)),
                New SQLiteParameter("@AmtFederalIncomeTaxWithheld", Amount(FederalTaxWithheld)),
                New SQLiteParameter("@AmtFishingBoatProceeds", Amount(FishingBoatProceeds)),
                New SQLiteParameter("@AmtMedicalPayments", Amount(PmtMedicalAndHealthCare)),
                New SQLiteParameter("@AmtNonEeCompensation", Amount(NonEmployeeCompensation)),
                New SQLiteParameter("@AmtSubstitutePayInLieuDivOrInt", Amount(PmtSubstituteInLieuOfDivOrInt)),
                New SQLiteParameter("@IsSoldResaleProducts5000Plus", HasPayerMadeDirectSalesGt5000),
                New SQLiteParameter("@AmtCropInsuranceProceeds", Amount(CropInsuranceProceeds)),
                New SQLiteParameter("@AmtExcessGoldParachutePmt", Amount(PmtExcessGoldenParachute)),
                New SQLiteParameter("@AmtGrossProceedsPaidAttorney", Amount(PmtGrossProceedsToAttorney)),
                New SQLiteParameter("@AmtSection409ADeferrals", Amount(Section409ADeferrals)),
                New SQLiteParameter("@AmtSection409AIncome", Amount(Section409AIncome)),
                New SQLiteParameter("@AmtTaxWithheldState01", Amount(StateTaxWithheld1)),
                New SQLiteParameter("@AmtTaxWithheldState02", Amount(StateTaxWithheld2)),
                New SQLiteParameter("@StateCode01", StateCode1),
                New SQLiteParameter("@StateCode02", StateCode2),
                New SQLiteParameter("@PayerStateCode01", StateId1),
                New SQLiteParameter("@PayerStateCode02", StateId2),
                New SQLiteParameter("@AmtIncomeState01", Amount(StateIncome1)),
                New SQLiteParameter("@AmtIncomeState02", Amount(StateIncome2)),
                New SQLiteParameter("@IsCorrected", IsCorrected)})
            ' Always empty, because no validation messages are produced here.
            Return New Dictionary(Of String, String)
        End Function

        ''' <summary>
        ''' Deletes the form RecipientId/TransId.
        ''' </summary>
        Public Sub Delete()
            ' Uses the form name 1099-MISC, matching the one given to NewClientId on insert.
            DeleteForm("1099-MISC")
        End Sub

    End Class

End Namespace
