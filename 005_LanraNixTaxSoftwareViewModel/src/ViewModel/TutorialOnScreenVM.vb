Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel

    Public Class TutorialOnScreenVM
        Inherits _BaseVM

        ''' <summary>
        ''' True while Preparer.hasTutorials asks for the on-screen tutorial.
        ''' </summary>
        Public Function CheckTutorial() As Boolean
            Dim row = GetPreparerRow()
            Return row IsNot Nothing AndAlso IsTrue(row("hasTutorials"))
        End Function

        ''' <summary>
        ''' Stops the tutorial from opening by itself.
        ''' </summary>
        Public Sub StopTutorial()
            Execute(QueryBuilder.UpdateHasTutorials(), {New SQLiteParameter("@HasTutorials", 0)})
        End Sub

    End Class

End Namespace
