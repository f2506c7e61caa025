''' <summary>
''' Countries allowed on ACA forms.
''' </summary>
Partial Public Class ACACountry
    Public Property Id As Long
    Public Property Code As String
    Public Property Name As String
End Class
