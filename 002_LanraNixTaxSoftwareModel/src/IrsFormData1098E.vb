Partial Public Class IrsFormData1098E
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property AccountNumber As String
    Public Property AmtLoanInterest As Nullable(Of Decimal)
    ''' <summary>
    ''' Plain Boolean, so an unset value and a False answer cannot be told apart.
    ''' </summary>
    Public Property IsFeeIncluded As Boolean
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    ''' <summary>
    ''' TaxYear reads 0 on a new instance until set, and IsVoid, IsCorrected, IsPrinted, IsEFile and
    ''' IsFinished all start as False.
    ''' </summary>
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
