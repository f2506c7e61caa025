' Stand-in for Microsoft ReportViewer's Microsoft.Reporting.WinForms.ReportDataSource (the package is not served here).
''' <summary>A named data source (a BindingSource or DataTable) bound to the report.</summary>
Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object

    Public Sub New()
    End Sub

    Public Sub New(name As String, value As Object)
        Me.Name = name
        Me.Value = value
    End Sub
End Class
