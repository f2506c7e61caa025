''' <summary>
''' Passive record of an Id, three descriptive strings, FEDERALID and a FINISHED flag, with each
''' value set from outside.
''' </summary>
Public Class IrsForm1099rTotals
	Public Property Id As Long
	Public Property P_NAME As String
	Public Property FINISHED As Boolean
	Public Property P_NAME2 As String
	Public Property Location As String
	Public Property FEDERALID As String
End Class
