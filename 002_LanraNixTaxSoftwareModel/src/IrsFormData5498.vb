Partial Public Class IrsFormData5498
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property AccountNumber As String
    ''' <summary>
    ''' Amounts are Nullable(Of Decimal), so a blank box stays Nothing.
    ''' </summary>
    Public Property AmtIraContributions As Nullable(Of Decimal)
    Public Property AmtRollover As Nullable(Of Decimal)
    Public Property AmtRothIraConversion As Nullable(Of Decimal)
    Public Property AmtRecharacterized As Nullable(Of Decimal)
    Public Property AmtFairMarket As Nullable(Of Decimal)
    Public Property AmtLifeInsurance As Nullable(Of Decimal)
    ''' <summary>
    ''' Four plan-type flags held as independent Booleans.
    ''' </summary>
    Public Property IsIRA As Boolean
    Public Property IsSEP As Boolean
    Public Property IsSIMPLE As Boolean
    Public Property IsRothIRA As Boolean
    ''' <summary>
    ''' AmtSEP, AmtSIMPLE and AmtRothIRA sit beside the flags above but are not linked to them, so a
    ''' True flag with a Nothing amount can be stored.
    ''' </summary>
    Public Property AmtSEP As Nullable(Of Decimal)
    Public Property AmtSIMPLE As Nullable(Of Decimal)
    Public Property AmtRothIRA As Nullable(Of Decimal)
    Public Property IsRMD As Boolean
    Public Property AmtRMD As Nullable(Of Decimal)
    ''' <summary>
    ''' Three amount-and-code groups: AmtPostponed with YearPostponed and CodePostponed,
    ''' AmtRepayments with CodeRepayments, and AmtAssetFairMarket with CodeAsset.
    ''' </summary>
    Public Property AmtPostponed As Nullable(Of Decimal)
    ''' <summary>
    ''' A year held as a Nullable(Of Integer), while the codes beside it are strings.
    ''' </summary>
    Public Property YearPostponed As Nullable(Of Integer)
    Public Property CodePostponed As String
    Public Property AmtRepayments As Nullable(Of Decimal)
    Public Property CodeRepayments As String
    Public Property AmtAssetFairMarket As Nullable(Of Decimal)
    Public Property CodeAsset As String
    ''' <summary>
    ''' Status flags default to False and TaxYear defaults to 0.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
