Imports LanraNix.TaxSoftware.ViewModel

Public Class CoveredIndividual
    Private ReadOnly _currMdiHostVm As MdiHostVM
    ''' <summary>
    ''' Set to "Save", "Cancel" or "Delete" by the buttons before closing; the caller reads it
    ''' afterwards.
    ''' </summary>
    Public NotCancel As String
    Public Sub New(ByVal currentMdiHostVm As MdiHostVM, ByVal LineNum As String, ByVal Formtype As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _currMdiHostVm = currentMdiHostVm
        Me.Text = "Form" & Formtype
        ' ControlBox is off before Text gives the window its caption, and Mono then takes the caption
        ' out of the client area; setting the client size again keeps the designed one.
        ClientSize = ClientSize
        lbLine.Text = "Line: " & LineNum
    End Sub
    Private Sub txtFirstName_TextChanged(sender As Object, e As EventArgs) Handles txtLastName.TextChanged,
        txtFirstName.TextChanged

        ' Both name boxes share this handler. Save and Delete stay disabled until both names hold
        ' non-space text.
        If (Not String.IsNullOrEmpty(txtFirstName.Text.Trim())) AndAlso (Not String.IsNullOrEmpty(txtLastName.Text.Trim())) Then

            Button3.Enabled = True
            Button1.Enabled = True
        Else
            Button3.Enabled = False
            Button1.Enabled = False
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If MsgBox("Are you sure you want to delete this covered individual information?", vbYesNo, "1095B") = vbYes Then
            NotCancel = "Delete"
            txtFirstName.Text = String.Empty
            txtMiName.Text = String.Empty
            txtLastName.Text = String.Empty
            txtSuffix.Text = String.Empty

            Me.Close()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        NotCancel = "Save"
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        NotCancel = "Cancel"
        Me.Close()
    End Sub

    Private Sub Downloading_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Delete clears the names, so it is excluded here; otherwise a delete would be reported as
        ' Cancel. Any other close with an empty first name becomes Cancel.
        If (String.IsNullOrEmpty(txtFirstName.Text) And NotCancel <> "Delete") Then
            NotCancel = "Cancel"
        End If
    End Sub

    Private Sub CoveredIndividual_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
