''' <summary>
''' Plain data holder with a Long Id, the string fields P_NAME, P_NAME2, Location and FEDERALID, and
''' a FINISHED flag.
''' </summary>
Public Class IrsForm1099LtcTotals
	Public Property Id As Long
	Public Property P_NAME As String
	Public Property FINISHED As Boolean
	Public Property P_NAME2 As String
	Public Property Location As String
	Public Property FEDERALID As String
End Class
