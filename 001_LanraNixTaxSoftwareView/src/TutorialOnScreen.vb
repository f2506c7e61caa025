Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' Step-by-step help beside the main window: tab 1 payers and recipients, 3 tax forms, 4 printing.
''' The ACA edition reads the company and employee steps of TabACAguide.
''' </summary>
Public Class TutorialOnScreen

    Private Sub TutorialOnScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim host As New MdiHostVM
        Dim isAca = host.GetApplicationSettings() <> String.Empty AndAlso host.SoftwareVersion = ApplicationPermissionEnum.ACA
        TabACAguide.Visible = isAca
        tabTutorial.Visible = Not isAca
        Text = _BaseVM.SoftwareTitle & " On-Screen Instructions"
    End Sub

    Private Sub chkDoNotShow_CheckedChanged(sender As Object, e As EventArgs) Handles chkDoNotShow.CheckedChanged
        If chkDoNotShow.Checked Then
            Dim vm As New TutorialOnScreenVM
            vm.StopTutorial()
        End If
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Close()
    End Sub

End Class
