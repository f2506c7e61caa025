''' <summary>
''' Data holder with an Id, a FilerId, a TotalFormCount and two strings, ContactTitle and FILING,
''' with no behaviour.
''' </summary>
Public Class IrsFormData1094B
	Public Property Id As Long
	'Payer Header
	Public Property FilerId As Integer
	'Summary
	Public Property TotalFormCount As Integer

	Public Property ContactTitle As String

	Public Property FILING As String
End Class
