''' <summary>
''' Mirrors the other totals holders field for field, which lets code treat these classes alike only
''' by matching property names.
''' </summary>
Public Class IrsForm3921Totals
	Public Property Id As Long
	Public Property P_NAME As String
	Public Property FINISHED As Boolean
	Public Property P_NAME2 As String
	Public Property Location As String
	Public Property FEDERALID As String
End Class
