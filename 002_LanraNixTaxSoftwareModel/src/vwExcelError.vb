''' <summary>
''' ErrorExcel rows with the payer name, for the import error report.
''' </summary>
Partial Public Class vwExcelError
    Public Property Id As Long
    Public Property FilerId As Long
    Public Property P_NAME As String
    Public Property FEDERALID As String
    Public Property FormType As String
    Public Property RowNumber As Nullable(Of Integer)
    Public Property TaxId As String
    Public Property Name As String
    Public Property FieldName As String
    Public Property Message As String
    Public Property ImportDate As Nullable(Of DateTime)
End Class
