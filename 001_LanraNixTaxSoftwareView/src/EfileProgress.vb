Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' Sends the tables collected in the EfileFormsVM and reports the progress. It is a top-level
''' window because EfileForms disables the host and its children while it runs.
''' </summary>
Public Class EfileProgress
    Private ReadOnly _vm As EfileFormsVM
    Private ReadOnly _parent As EfileForms

    Public Sub New(ByVal vm As EfileFormsVM, ByVal parent As EfileForms)
        InitializeComponent()
        _vm = vm
        _parent = parent
    End Sub

    Private Sub EfileProgress_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Throw New NotImplementedException("E-file: send forms")
    End Sub
End Class
