''' <summary>
''' Stores six public read-write properties with no methods, so any rule on their values lives with
''' whoever fills them.
''' </summary>
Public Class IrsForm1099sTotals
	Public Property Id As Long
	Public Property P_NAME As String
	Public Property FINISHED As Boolean
	Public Property P_NAME2 As String
	Public Property Location As String
	Public Property FEDERALID As String
End Class
