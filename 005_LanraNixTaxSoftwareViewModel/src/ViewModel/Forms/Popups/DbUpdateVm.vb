Imports System.Data.SQLite
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Namespace ViewModel.Forms.Popups

    ''' <summary>
    ''' Rebuilds the form tables and views of a database older than this program, once: the
    ''' UpdateControl table keeps the version that was reached.
    ''' </summary>
    Public Class DbUpdateVm
        Inherits _BaseVM

        ''' <summary>
        ''' The UpdateControl version of a database that holds the tables and views of this program.
        ''' </summary>
        Public Const DatabaseVersion As Integer = 1

        Public Class ValueEventArgs
            Inherits EventArgs
            Public Property Value As Integer
        End Class

        Public Event ValueChanged(sender As Object, e As ValueEventArgs)

        Public Function IsNeeded() As Boolean
            Return CInt(GetTable(QueryBuilder.GetUpdateControlVersion(), Nothing).Rows(0)(0)) < DatabaseVersion
        End Function

        ''' <summary>
        ''' Runs the rebuild scripts on the calling thread, reporting 0-100, then stamps the version.
        ''' </summary>
        Public Sub Update()
            Dim steps As String() = {
                QueryBuilder.CreateTable1099B(), QueryBuilder.CreateTable1099DIV(), QueryBuilder.CreateTable1099G(),
                QueryBuilder.CreateTable1099INT(), QueryBuilder.CreateTable1099MISC(), QueryBuilder.CreateTable1099OID(),
                QueryBuilder.CreateTable1099R(), QueryBuilder.CreateTableW2G(), QueryBuilder.CreateTableW3(),
                QueryBuilder.CreateTable1095C(), QueryBuilder.CreateView1095C(),
                QueryBuilder.CreateView1098(), QueryBuilder.CreateView1098T(), QueryBuilder.CreateView1099B(),
                QueryBuilder.CreateView1099C(), QueryBuilder.CreateView1099DIV(), QueryBuilder.CreateView1099INT(),
                QueryBuilder.CreateView1099MISC(), QueryBuilder.CreateView1099R(), QueryBuilder.CreateView1099S(),
                QueryBuilder.CreateViewW2(), QueryBuilder.CreateViewW2G(), QueryBuilder.CreateViewFilers()}
            For i = 0 To steps.Length - 1
                Execute(steps(i), Nothing)
                RaiseEvent ValueChanged(Me, New ValueEventArgs With {.Value = CInt((i + 1) * 100 / steps.Length)})
            Next
            Stamp()
        End Sub

        ''' <summary>
        ''' Records that the database has reached DatabaseVersion.
        ''' </summary>
        Public Shared Sub Stamp()
            Execute(QueryBuilder.InsertUpdateControl(), {
                New SQLiteParameter("@UpdateDate", Date.Now),
                New SQLiteParameter("@Version", DatabaseVersion)})
        End Sub

    End Class

End Namespace
