Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' Tells the user the e-file account password was wrong; the link opens GetWebsite, the
''' password-reset page the service returned.
''' </summary>
Public Class InvalidMessage
    Private ReadOnly _currMdiHostVm As MdiHostVM
    Public GetWebsite As String

    Public Sub New(ByVal currentMdiHostVm As MdiHostVM)
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
    End Sub

    Private Sub lnkReset_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkReset.LinkClicked
        Process.Start(GetWebsite)
    End Sub

    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub
End Class
