''' <summary>
''' Data holder with no behavior: names, location, federal identifier and a finished flag.
''' </summary>
Public Class IrsFormW2Totals

#Region "Properties"
	Public Property Id As Long
	Public Property P_NAME As String
	Public Property FINISHED As Boolean
	Public Property P_NAME2 As String
	Public Property Location As String
	Public Property FEDERALID As String
#End Region

End Class
