''' <summary>
''' Prior-year recipients in TempRecipient, as listed by the rollover.
''' </summary>
Partial Public Class viewTempRecipient
    Public Property Id As Long
    Public Property FilerId As Long
    Public Property TaxIdAndName As String
End Class
