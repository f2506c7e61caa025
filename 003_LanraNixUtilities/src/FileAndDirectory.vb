''' <summary>
''' Holds prompt texts for unsaved or new form data, the second with a {0} placeholder, and returns
''' the application folder path made to end in a backslash.
''' </summary>
Public Module FileAndDirectory
	Public Const StrDataEditedUpdate As String = "You have unsaved data. Click Save on the form screen to save your data and continue."
	Public Const StrDataEditedNew As String = "Would you like to create a new {0} form for the same recipient?"

	Public Function GetAppPath() As String
		Return IIf(Right(My.Application.Info.DirectoryPath, 1) = "\", My.Application.Info.DirectoryPath, My.Application.Info.DirectoryPath & "\")
	End Function

End Module
