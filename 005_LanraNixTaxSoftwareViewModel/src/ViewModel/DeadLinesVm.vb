Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' The filing deadlines of the edition.
    ''' </summary>
    Public Class DeadLinesVm
        Inherits _BaseVM

        Private ReadOnly _currMdiHostVm As MdiHostVM

        Public Sub New(currentMdiHostVm As MdiHostVM)
            _currMdiHostVm = currentMdiHostVm
        End Sub

        ''' <summary>
        ''' Binds the deadlines of code ("1" LaserLink: all, "12" TFP, "13" ACA) to the grid.
        ''' </summary>
        Public Sub DisplayDeadLines(code As String, grid As DataGridView)
            Execute(QueryBuilder.CreateFilingDeadlineTable(), Nothing)
            If GetTable(QueryBuilder.CheckDeadlineTable(), Nothing).Rows.Count = 0 Then
                Execute(QueryBuilder.FillUpDeadLines(), Nothing)
            End If
            grid.AutoGenerateColumns = False
            grid.DataSource = GetTable(QueryBuilder.GetFilingDeadlines(), {New SQLiteParameter("@Code", code)})
        End Sub

    End Class

End Namespace
