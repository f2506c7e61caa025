Partial Public Class IrsFormData1099c
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property AccountNumber As String
    ''' <summary>
    ''' A nullable date that is Nothing when no event date is stored.
    ''' </summary>
    Public Property EventDate As Nullable(Of DateTime)
    ''' <summary>
    ''' Amounts are nullable, so an unset box stays Nothing.
    ''' </summary>
    Public Property AmtDebt As Nullable(Of Decimal)
    Public Property AmtInterest As Nullable(Of Decimal)
    ''' <summary>
    ''' Two description lines kept as separate strings.
    ''' </summary>
    Public Property Description1 As String
    Public Property Description2 As String
    Public Property IsLiable As Boolean
    ''' <summary>
    ''' The code is kept as free text and is not checked here.
    ''' </summary>
    Public Property EventCode As String
    Public Property AmtFairMarket As Nullable(Of Decimal)
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
