''' <summary>
''' Pairs a product code number with a partner name, partner site and software title.
''' </summary>
Public Class SoftwareProductKey
    Public Property Id() As Integer
    Public Property CodeNumber() As String
    Public Property PartnerName() As String
    Public Property PartnerSite() As String
    Public Property SoftwareTitle() As String

End Class
