''' <summary>
''' Carries an Id, two name strings, Location, FEDERALID and a FINISHED Boolean, with no validation
''' or defaults beyond the language's own.
''' </summary>
Public Class IrsForm1099PatrTotals
Public Property Id As Long
Public Property P_NAME As String
Public Property FINISHED As Boolean
Public Property P_NAME2 As String
Public Property Location As String
Public Property FEDERALID As String
End Class
