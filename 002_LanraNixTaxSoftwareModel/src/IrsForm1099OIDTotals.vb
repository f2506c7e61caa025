''' <summary>
''' Holds the same six auto-properties as the other totals classes and has no logic, so callers set
''' every value directly.
''' </summary>
Public Class IrsForm1099OidTotals
    Public Property Id As Long
    Public Property P_NAME As String
    Public Property FINISHED As Boolean
    Public Property P_NAME2 As String
    Public Property Location As String
    Public Property FEDERALID As String
End Class
