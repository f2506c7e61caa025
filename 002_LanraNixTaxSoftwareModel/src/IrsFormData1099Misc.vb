Partial Public Class IrsFormData1099Misc
    ''' <summary>
    ''' Row key, held as a Long; the two link ids below are Nullable(Of Integer) and can be left as
    ''' Nothing when no related row is set.
    ''' </summary>
    Public Property Id As Long
    Public Property RecipientId As Long
    ''' <summary>
    ''' Nothing when no link is stored; it is typed Integer, unlike the Long Id and RecipientId, so
    ''' the widths differ.
    ''' </summary>
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property AccountNumber As String
    Public Property IsFATCA As Boolean
    Public Property IsSecondTaxIdNoted As Boolean
    ''' <summary>
    ''' Every Amt property is Nullable(Of Decimal): Nothing means the box was never filled, which is
    ''' kept apart from an entered 0.00. Code that adds these boxes up must decide how to treat
    ''' Nothing.
    ''' </summary>
    Public Property AmtRent As Nullable(Of Decimal)
    Public Property AmtRoyalties As Nullable(Of Decimal)
    Public Property AmtOtherIncome As Nullable(Of Decimal)
    Public Property AmtFederalIncomeTaxWithheld As Nullable(Of Decimal)
    Public Property AmtFishingBoatProceeds As Nullable(Of Decimal)
    Public Property AmtMedicalPayments As Nullable(Of Decimal)
    Public Property AmtNonEeCompensation As Nullable(Of Decimal)
    Public Property AmtSubstitutePayInLieuDivOrInt As Nullable(Of Decimal)
    ''' <summary>
    ''' A plain Boolean checkbox that sits among the amounts; on a new object it is False until set.
    ''' </summary>
    Public Property IsSoldResaleProducts5000Plus As Boolean
    Public Property AmtCropInsuranceProceeds As Nullable(Of Decimal)
    Public Property AmtExcessGoldParachutePmt As Nullable(Of Decimal)
    Public Property AmtGrossProceedsPaidAttorney As Nullable(Of Decimal)
    Public Property AmtSection409ADeferrals As Nullable(Of Decimal)
    Public Property AmtSection409AIncome As Nullable(Of Decimal)
    ''' <summary>
    ''' The 01 and 02 suffixes make two parallel state slots. AmtTaxWithheldState01, StateCode01,
    ''' PayerStateCode01 and AmtIncomeState01 describe the first slot, and the 02 fields describe
    ''' the second, so the suffix must match across all four.
    ''' </summary>
    Public Property AmtTaxWithheldState01 As Nullable(Of Decimal)
    Public Property AmtTaxWithheldState02 As Nullable(Of Decimal)
    Public Property StateCode01 As String
    Public Property StateCode02 As String
    Public Property PayerStateCode01 As String
    Public Property PayerStateCode02 As String
    Public Property AmtIncomeState01 As Nullable(Of Decimal)
    Public Property AmtIncomeState02 As Nullable(Of Decimal)
    ''' <summary>
    ''' Status flags are plain Booleans that start as False, so a flag that was never set reads the
    ''' same as an explicit False.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    ''' <summary>
    ''' TaxYear is a non-nullable Integer and reads 0 until it is assigned.
    ''' </summary>
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
