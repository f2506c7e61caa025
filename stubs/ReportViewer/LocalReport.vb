' Stand-in for Microsoft ReportViewer's Microsoft.Reporting.WinForms.LocalReport (the package is not served here).
Imports System.Collections.ObjectModel

''' <summary>The report's data sources and the name of its layout; the layout file itself is not read.</summary>
Public Class LocalReport
    Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
    Public Property ReportPath As String
    Public Property ReportEmbeddedResource As String
End Class
