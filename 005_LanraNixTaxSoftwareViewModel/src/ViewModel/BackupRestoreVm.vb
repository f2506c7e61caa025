Imports System.Data.SQLite
Imports System.IO

Namespace ViewModel

    ''' <summary>
    ''' Backup and restore of the database file.
    ''' </summary>
    Public Class BackupRestoreVm
        Inherits _BaseVM

        Public Property BackupPath As String = Path.Combine(ProgramDirectory, "DbBackup")
        Public Property BackupHelpTopic As String = "backup.htm"

        ''' <summary>
        ''' Copies the database to file; returns the message for the user, "" on failure.
        ''' </summary>
        Public Function BackupDb(file As String) As String
            Try
                SQLiteConnection.ClearAllPools()
                IO.File.Copy(MdiHostVM.DatabaseFile(), file, False)
                Return "The database has been backed up to " & file & "."
            Catch ex As Exception
                MsgBox("The backup failed: " & ex.Message, MsgBoxStyle.Exclamation, "Backup Database")
                Return String.Empty
            End Try
        End Function

        ''' <summary>
        ''' Replaces the database with file; returns "" on failure.
        ''' </summary>
        Public Function RestoreDb(file As String) As String
            Try
                SQLiteConnection.ClearAllPools()
                IO.File.Copy(file, MdiHostVM.DatabaseFile(), True)
                Return "Restored"
            Catch ex As Exception
                MsgBox("The restore failed: " & ex.Message, MsgBoxStyle.Exclamation, "Restore Database")
                Return String.Empty
            End Try
        End Function

    End Class

End Namespace
