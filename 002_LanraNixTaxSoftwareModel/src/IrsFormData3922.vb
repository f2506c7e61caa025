Partial Public Class IrsFormData3922
    Public Property Id As Long
    Public Property RecipientId As Long
    Public Property IrsForm1096Id As Nullable(Of Integer)
    Public Property RecipientIrsFormDataId As Nullable(Of Integer)
    Public Property AccountNumber As String
    ''' <summary>
    ''' Both dates are nullable, with no ordering check between them.
    ''' </summary>
    Public Property DateGranted As Nullable(Of DateTime)
    Public Property DateExercised As Nullable(Of DateTime)
    ''' <summary>
    ''' Price amounts are all Nullable(Of Decimal), and Nothing means blank.
    ''' </summary>
    Public Property AmtFMVGrant As Nullable(Of Decimal)
    Public Property AmtFMVExercise As Nullable(Of Decimal)
    Public Property AmtExercisePrice As Nullable(Of Decimal)
    ''' <summary>
    ''' Whole-share count, nullable.
    ''' </summary>
    Public Property NumberOfShares As Nullable(Of Integer)
    ''' <summary>
    ''' Stored as given rather than computed from the other amounts in this class.
    ''' </summary>
    Public Property AmtDeterminedOption As Nullable(Of Decimal)
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property TaxYear As Integer
    Public Property IsPrinted As Boolean
    Public Property ClientId As String
    Public Property IsEFile As Boolean
    Public Property IsFinished As Boolean
End Class
