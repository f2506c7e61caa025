Partial Public Class IrsFormData1099b
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property AccountNumber As String
    ''' <summary>
    ''' Identifier text; no format is enforced here.
    ''' </summary>
    Public Property CUSIP As String
    Public Property IsFATCA As Boolean
    Public Property IsSecondTaxIdNoted As Boolean
    ''' <summary>
    ''' The code and its description are stored as two independent strings, so changing one does not
    ''' update the other.
    ''' </summary>
    Public Property FORM8949Code As String
    Public Property FORM8949CodeDescription As String
    Public Property PropertyDescription As String
    ''' <summary>
    ''' Nullable dates that are Nothing when not known; nothing here checks that the sale date
    ''' follows the acquired date.
    ''' </summary>
    Public Property DateAcquired As Nullable(Of DateTime)
    Public Property DateSold As Nullable(Of DateTime)
    ''' <summary>
    ''' Nullable money boxes, where Nothing is kept apart from 0.
    ''' </summary>
    Public Property AmtProceeds As Nullable(Of Decimal)
    Public Property AmtCost As Nullable(Of Decimal)
    Public Property AmtMarketDiscount As Nullable(Of Decimal)
    Public Property AmtWashSales As Nullable(Of Decimal)
    ''' <summary>
    ''' IsShortTerm, IsLongTerm and IsOrdinary are independent Booleans, and nothing stops two of
    ''' them from being True at once.
    ''' </summary>
    Public Property IsShortTerm As Boolean
    Public Property IsLongTerm As Boolean
    Public Property IsOrdinary As Boolean
    Public Property IsIrsReported As Boolean
    Public Property AmtFederalTax As Nullable(Of Decimal)
    Public Property IsNoncovered As Boolean
    ''' <summary>
    ''' IsGrossProceeds and IsNetProceeds are likewise separate flags with no tie between them.
    ''' </summary>
    Public Property IsGrossProceeds As Boolean
    Public Property IsNetProceeds As Boolean
    Public Property IsLossNotAllowed As Boolean
    ''' <summary>
    ''' Four contract amounts, all nullable and stored as given rather than derived from one
    ''' another.
    ''' </summary>
    Public Property AmtCurrentClosedContract As Nullable(Of Decimal)
    Public Property AmtPriorOpenContract As Nullable(Of Decimal)
    Public Property AmtCurrentOpenContract As Nullable(Of Decimal)
    Public Property AmtAggregateProfit As Nullable(Of Decimal)
    Public Property IsCollectibles As Boolean
    Public Property AmtBartering As Nullable(Of Decimal)
    ''' <summary>
    ''' State fields come in two slots, keyed by the suffixes 1 and 2.
    ''' </summary>
    Public Property State1 As String
    Public Property State2 As String
    Public Property StateIdNo1 As String
    Public Property StateIdNo2 As String
    Public Property StateTaxWithheld1 As Nullable(Of Decimal)
    Public Property StateTaxWithheld2 As Nullable(Of Decimal)
    ''' <summary>
    ''' Status flags default to False.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
