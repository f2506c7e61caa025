' Shows an About dialog whose load handler fills the window title, tax year, edition-specific
' heading and logo, and the four-part assembly version. It reads these from a new
' AboutThisSoftwareVM, _BaseVM and the form's own MdiHostVM. The website and email labels pass
' their targets to the shell through Process.Start.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel


Friend Class AboutSoftware
    Private Sub lblWebsite_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblWebsite.LinkClicked

        lblWebsite.LinkVisited = True
        ' The URL comes from the label's Tag rather than its visible text, so a Tag left as
        ' Nothing makes ToString throw a NullReferenceException.
        System.Diagnostics.Process.Start(lblWebsite.Tag.ToString)

    End Sub

    Private Sub lblEmail_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblEmail.LinkClicked

        ' The label's displayed text is used as the address, and the mailto: prefix makes the
        ' shell open the default mail client.
        System.Diagnostics.Process.Start("Mailto:" & lblEmail.Text)

    End Sub

    Private Sub frmAboutSoftware_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim CurrentVersionNumber As String
        Dim vmAboutSoftware As New AboutThisSoftwareVM
        Me.Text = "About " & vmAboutSoftware.SoftwareName
        lblTaxYear.Text = CStr(_BaseVM.SoftwareTaxYear)

        ' Branding changes only when settings are returned; with empty settings, or an edition not
        ' matched below, the designer's title and logo stay.
        If CurrMdiHostVm.GetApplicationSettings() <> String.Empty Then
            If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.LaserLink Then
                lblTitle.Text = "LaserLink for 2018"
                Me.PicLogo.Image = My.Resources.LSL_App.ToBitmap
            ElseIf CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.TFP Then
                lblTitle.Text = "TFP for 2018"
                Me.PicLogo.Image = My.Resources.TFP_App.ToBitmap
            ElseIf CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
                lblTitle.Text = "ACA Software by LanraNix"
                Me.PicLogo.Image = My.Resources.ACA_App.ToBitmap
                lbPhoneLabel.Visible = False
                lbPhoneNumber.Visible = False
            End If
        End If

        'Use the version number set in the project's assembly information instead of a hard-coded one
        CurrentVersionNumber = My.Application.Info.Version.Major & "." _
            & My.Application.Info.Version.Minor & "." _
            & My.Application.Info.Version.Build & "." _
            & My.Application.Info.Version.Revision

        lblVersion.Text = CurrentVersionNumber

    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        ' Closed first: under Mono only closing gives the main window back from ShowDialog.
        Close()
        Dispose()
    End Sub
    ''' <summary>
    ''' Created with the form, so each dialog queries settings and edition through its own MdiHostVM
    ''' instance.
    ''' </summary>
    Private Property CurrMdiHostVm As New MdiHostVM


    Private Sub PicLogo_Click(sender As Object, e As EventArgs) Handles PicLogo.Click
    End Sub

    ''' <summary>
    ''' The hand cursor is set on the whole form, so the matching MouseLeave handlers must restore
    ''' Default or it stays after the pointer leaves.
    ''' </summary>
    Private Sub lblWebsite_MouseHover(sender As Object, e As EventArgs) Handles lblWebsite.MouseHover
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblEmail_MouseHover(sender As Object, e As EventArgs) Handles lblEmail.MouseHover
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblEmail_MouseLeave(sender As Object, e As EventArgs) Handles lblEmail.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lblWebsite_MouseLeave(sender As Object, e As EventArgs) Handles lblWebsite.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub
End Class
