Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel

    Public Class OptionToEfileVm
        Inherits _BaseVM

        ''' <summary>
        ''' Stores the user's answer to the e-file offer ("Denied" stops it).
        ''' </summary>
        Public Sub UpdateOptionToEfile(value As String)
            Execute(QueryBuilder.UpdateOptionToEfile(), {New SQLiteParameter("@OptionToEfile", value)})
        End Sub

    End Class

End Namespace
