''' <summary>
''' Six auto-properties and no behaviour; FINISHED starts False and changes only when a caller sets
''' it.
''' </summary>
Public Class IrsForm3922Totals
	Public Property Id As Long
	Public Property P_NAME As String
	Public Property FINISHED As Boolean
	Public Property P_NAME2 As String
	Public Property Location As String
	Public Property FEDERALID As String
End Class
