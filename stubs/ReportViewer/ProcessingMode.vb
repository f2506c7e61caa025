' Stand-in for Microsoft ReportViewer's Microsoft.Reporting.WinForms.ProcessingMode (the package is not served here).
''' <summary>Where the report is processed; the stand-in always shows the local data.</summary>
Public Enum ProcessingMode
    Local
    Remote
End Enum
