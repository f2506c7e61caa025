Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.ViewModel


Public Class CorrectionFormNotice

    Private ReadOnly _currMdiHostVm As MdiHostVM

    ''' <summary>
    ''' The caller passes in the host view model, and the form keeps it for its lifetime.
    ''' </summary>
    Public Sub New(ByVal currentMdiHostVm As MdiHostVM) 'CloseButtonAction: Secondary forms are opened through explicit 'new' calls, so they can be passed through to the constructor
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _currMdiHostVm = currentMdiHostVm
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the instructions page with the system's default handler.
        System.Diagnostics.Process.Start("https://support.example/hc/en-us/articles/210239426")
    End Sub
End Class
