Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' The e-file pop-up (EfileEncourage) and its "do not show again" choice, kept in
    ''' Preparer.IsEfilePopUp (1 keeps showing it, 0 turns it off).
    ''' </summary>
    Public Class EfileEncourageVm
        Inherits _BaseVM

        Public Sub New()
        End Sub

        Public Function CheckEfilePopUp() As Boolean
            Dim row = GetPreparerRow()
            Return row IsNot Nothing AndAlso IsTrue(row("IsEfilePopUp"))
        End Function

        Public Sub UpdateEfilePopUp()
            Execute(QueryBuilder.UpdateEfilePopUp(), {New SQLiteParameter("@IsEfilePopUp", 0)})
        End Sub

    End Class

End Namespace
