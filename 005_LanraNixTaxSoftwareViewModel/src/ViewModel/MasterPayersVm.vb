Imports System.ComponentModel
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' The payer list of "Manage Payers &amp; Recipients".
    ''' </summary>
    Public Class MasterPayersVm
        Inherits _BaseVM

        Private ReadOnly _host As MdiHostVM

        Public Sub New(host As MdiHostVM)
            _host = host
        End Sub

        Public Property Filers As BindingList(Of FilerVm) = New BindingList(Of FilerVm)()

        ''' <summary>
        ''' Reloads the host's payer list and all payers (Id, location code, name and details) ordered by name.
        ''' </summary>
        Public Sub GetData()
            _host.GetFilers()
            Filers = New BindingList(Of FilerVm)()
            For Each row As DataRow In GetTable(QueryBuilder.GetPayers(), Nothing).Rows
                Filers.Add(New FilerVm(row))
            Next
        End Sub
    End Class
End Namespace
