''' <summary>
''' Prior-year payers in TempFiler, as listed by the rollover.
''' </summary>
Partial Public Class viewTempFiler
    Public Property Id As Long
    Public Property CompanyId As Long
    Public Property TaxIdAndName As String
End Class
