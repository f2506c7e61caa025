Partial Public Class IrsFormData1099Patr
    ''' <summary>
    ''' Row key. RecipientId is a required Long, while both link ids are Nullable(Of Integer) and
    ''' may be Nothing.
    ''' </summary>
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property AccountNumber As String
    Public Property IsSecondTaxIdNoticed As Boolean
    ''' <summary>
    ''' Each Amt property is Nullable(Of Decimal), so a blank box stays Nothing rather than becoming
    ''' 0.
    ''' </summary>
    Public Property AmtPatronage As Nullable(Of Decimal)
    Public Property AmtNonPatronage As Nullable(Of Decimal)
    Public Property AmtPerUnit As Nullable(Of Decimal)
    Public Property AmtFederalTax As Nullable(Of Decimal)
    Public Property AmtRedemption As Nullable(Of Decimal)
    Public Property AmtDomestic As Nullable(Of Decimal)
    Public Property AmtInvestment As Nullable(Of Decimal)
    Public Property AmtWorkCredit As Nullable(Of Decimal)
    Public Property AmtAdjustment As Nullable(Of Decimal)
    Public Property AmtOtherCredits As Nullable(Of Decimal)
    ''' <summary>
    ''' A string stored beside the AmtOtherCredits amount; nothing in this class ties the two
    ''' together.
    ''' </summary>
    Public Property OtherCredits As String
    ''' <summary>
    ''' Flags start as False and TaxYear starts as 0.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
