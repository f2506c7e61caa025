Imports System.ComponentModel

Namespace ViewModel

    ''' <summary>
    ''' The payer list of "Manage Payers &amp; Recipients".
    ''' </summary>
    Public Class MasterPayersVm
        Private ReadOnly _host As MdiHostVM

        Public Sub New(host As MdiHostVM)
            _host = host
        End Sub

        Public Property Filers As BindingList(Of FilerVm) = New BindingList(Of FilerVm)()

        ''' <summary>
        ''' Reloads the host's payer list and shows the same payers.
        ''' </summary>
        Public Sub GetData()
            _host.GetFilers()
            Filers = New BindingList(Of FilerVm)()
            For Each f As FilerVm In _host.Filers
                Filers.Add(f)
            Next
        End Sub
    End Class
End Namespace
