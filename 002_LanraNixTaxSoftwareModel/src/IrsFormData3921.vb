Partial Public Class IrsFormData3921
    ''' <summary>
    ''' Row key; the two link ids after RecipientId may be Nothing.
    ''' </summary>
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property AccountNumber As String
    ''' <summary>
    ''' Both dates are nullable, and nothing here checks that the exercise date is not before the
    ''' grant date.
    ''' </summary>
    Public Property DateGranted As Nullable(Of DateTime)
    Public Property DateExercised As Nullable(Of DateTime)
    Public Property AmtExercisePrice As Nullable(Of Decimal)
    Public Property AmtFairMarket As Nullable(Of Decimal)
    ''' <summary>
    ''' The share count is a Nullable(Of Integer), so it holds whole shares only.
    ''' </summary>
    Public Property NumberOfShares As Nullable(Of Integer)
    ''' <summary>
    ''' Four property description lines, each a separate string.
    ''' </summary>
    Public Property PropertyDesc1 As String
    Public Property PropertyDesc2 As String
    Public Property PropertyDesc3 As String
    Public Property PropertyDesc4 As String
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
