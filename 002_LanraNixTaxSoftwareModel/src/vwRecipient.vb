''' <summary>
''' Recipient joined to its BusinessEntity.
''' </summary>
Partial Public Class vwRecipient
    Public Property Id As Long
    ''' <summary>
    ''' FilerId is a Long, but GetTaxDataByFiler takes an Integer, so a value above 2,147,483,647
    ''' overflows when converted for it.
    ''' </summary>
    Public Property FilerId As Long
    Public Property RecipientEntityId As Long
    Public Property FilerRecipientNumber As String
    Public Property TaxId As String
    Public Property EntityName1 As String
    Public Property EntityName2 As String
    Public Property PersNameFirst As String
    Public Property PersNameLast As String
End Class
