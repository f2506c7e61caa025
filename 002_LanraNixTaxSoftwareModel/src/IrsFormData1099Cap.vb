Partial Public Class IrsFormData1099Cap
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property AccountNumber As String
    ''' <summary>
    ''' Nullable DateTime sale date, which is Nothing when no date is entered.
    ''' </summary>
    Public Property DateSale As Nullable(Of DateTime)
    Public Property AmtAggregate As Nullable(Of Decimal)
    ''' <summary>
    ''' Nullable Integer, so only whole share counts fit. A fractional count such as 10.5 cannot be
    ''' stored, and the range ends at Integer.MaxValue (2,147,483,647).
    ''' </summary>
    Public Property NumberOfShares As Nullable(Of Integer)
    Public Property StockClass As String
    Public Property Description1 As String
    Public Property Description2 As String
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
