Namespace Common

    Public Class ConstantString
        ''' <summary>
        ''' Folder of the database script, relative to the program folder.
        ''' </summary>
        Public Const UpdateScriptFilePath As String = "Database/Script_CreateDb/"
        Public Const UpdateScriptFileName As String = "Create New LanraNix Tables _NEWEST.sql"
    End Class

End Namespace
