''' <summary>
''' One error found by an Excel import.
''' </summary>
Partial Public Class ErrorExcel
    Public Property Id As Long
    ''' <summary>
    ''' Filer.ErrorExcels and Filer.ErrorExcels1 are the two foreign keys to Filer.
    ''' </summary>
    Public Property FilerId As Long
    Public Property FilerId1 As Nullable(Of Long)
    Public Property FormType As String
    Public Property RowNumber As Nullable(Of Integer)
    Public Property TaxId As String
    Public Property Name As String
    Public Property FieldName As String
    Public Property Message As String
    Public Property ImportDate As Nullable(Of DateTime)
End Class
