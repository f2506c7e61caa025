Partial Public Class IrsFormDataW2g
    ''' <summary>
    ''' The link order here is RecipientIrsFormDataId before IrsForm1096Id.
    ''' </summary>
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property IrsForm1096Id As Nullable(Of Integer)
    ''' <summary>
    ''' Nullable amounts, where Nothing means the box is blank.
    ''' </summary>
    Public Property AmtReportWinnings As Nullable(Of Decimal)
    ''' <summary>
    ''' A nullable DateTime.
    ''' </summary>
    Public Property DateWon As Nullable(Of DateTime)
    Public Property WagerType As String
    Public Property AmtFederalTax As Nullable(Of Decimal)
    Public Property TransactionName As String
    Public Property RaceName As String
    Public Property AmtWagerWinnings As Nullable(Of Decimal)
    ''' <summary>
    ''' Cashier, window and ID values are strings, so leading zeros are kept as entered.
    ''' </summary>
    Public Property CashierNumber As String
    Public Property WindowNumber As String
    Public Property FirstId As String
    Public Property SecondId As String
    ''' <summary>
    ''' There is a single state slot and a single local slot, unlike the two-slot layout in several
    ''' of the 1099 classes.
    ''' </summary>
    Public Property StateName As String
    Public Property StateId As String
    Public Property StateWinnings As Nullable(Of Decimal)
    Public Property StateTaxWithheld As Nullable(Of Decimal)
    Public Property LocalWinnings As Nullable(Of Decimal)
    Public Property LocalTaxWithheld As Nullable(Of Decimal)
    Public Property LocalName As String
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
