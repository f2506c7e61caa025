''' <summary>
''' Filer joined to its BusinessEntity (QueryBuilder.CreateViewFilers).
''' </summary>
Partial Public Class vwFiler
    ''' <summary>
    ''' Id is a Long, while the QueryBuilder filing methods take Integer ids, so a value above
    ''' 2,147,483,647 overflows when converted for them.
    ''' </summary>
    Public Property Id As Long
    Public Property TaxId As String
    Public Property name1 As String
    Public Property name2 As String
    Public Property address1 As String
    Public Property address2 As String
    Public Property city As String
    Public Property state As String
    Public Property CountryCode As String
    ''' <summary>
    ''' Kept as text, so a code such as 01234 keeps its leading zero.
    ''' </summary>
    Public Property zip As String
    Public Property location As String
    Public Property Type As String
    Public Property Kind As String
    Public Property contactname As String
    Public Property Phone As String
    Public Property CompContactEmail As String
    Public Property EmployerFaxNum As String
End Class
