''' <summary>
''' Same fields as the other totals classes; nothing here checks or links P_NAME, P_NAME2, Location
''' or FEDERALID together.
''' </summary>
Public Class IrsForm1099miscTotals
	Public Property Id As Long
	Public Property P_NAME As String
	Public Property FINISHED As Boolean
	Public Property P_NAME2 As String
	Public Property Location As String
	Public Property FEDERALID As String
End Class
