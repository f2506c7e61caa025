' Lets the user upgrade to the XL product by entering a product key, after first showing the
' preparer email and current key from the first row of a SQLite preparer query. The form opens
' compressed. Each keystroke in the key box is filtered, and the key is formatted when the box
' loses focus. Apply compares the key with keys held by the host view model; on a match it saves
' the key through UpgradeVersionVM and expands the form to show OK. OK disposes the form, resets
' the host's e-file menus and opens the registration dialog.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports System.Configuration

Public Class UpgradeVersion

    Public Email As String
    Public ProductKey As String
    Private ReadOnly _vm As New UpgradeVersionVM
    Private ReadOnly _currMdiHostVm As New MdiHostVM

    ''' <summary>
    ''' Let's invoke with the associated Mdi Parent form VM - 
    ''' </summary>
    ''' <param name="currentMdiHostVm">This view's associated frmMdiHost ViewModel instance.</param>
    Public Sub New(currentMdiHostVm As MdiHostVM, host As Form)
        InitializeComponent()

        Dim strConnectionString As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString
        Dim MyDataSet As DataSet = DBUtils.ExecuteSQLiteDataset(strConnectionString, QueryBuilder.GetPreparer)
        _currMdiHostVm = currentMdiHostVm

        ' Expects the preparer query to return at least one row, since both fields are read from
        ' Rows(0).
        txtEmail.Text = MyDataSet.Tables(0).Rows(0)("PreparerEmail").ToString
        lbCurrentKey.Text = MyDataSet.Tables(0).Rows(0)("ProductKey").ToString
        txtProductKey.Text = ""
        ' Starts compact so the apply frame and OK button stay hidden until a key matches.
        CompressForm()
    End Sub
    Private Sub CompressForm()
        'M4V10109-364 Form not white screen
        fraApply.Visible = False
        btnOK.Visible = False
        picRegister.Size = New System.Drawing.Size(377, 230)
        Me.Size = New System.Drawing.Size(395, 270)
    End Sub

    ''' <summary>
    ''' Grows the form by 65 pixels (270 to 335) and the picture by the same amount, making room for
    ''' the apply frame and OK at y 262.
    ''' </summary>
    Private Sub ExpandForm()
        fraApply.Visible = True
        btnOK.Visible = True
        fraApply.Size = New System.Drawing.Size(345, 60)
        btnOK.Location = New System.Drawing.Size(282, 262)
        picRegister.Size = New System.Drawing.Size(377, 295)
        Me.Size = New System.Drawing.Size(395, 335)
    End Sub

    ''' <summary>
    ''' Leaves only the e-file account item enabled and hides the upgrade item with its divider, all
    ''' on the MdiHost form instance.
    ''' </summary>
    Private Sub ResetEfileMenu()
        MdiHost.mnuEfileAccount.Enabled = True

        MdiHost.mnuElectronicFiling.Enabled = False
        MdiHost.mnuEfileProgress.Enabled = False
        MdiHost.mnuEfileSite.Enabled = False
        MdiHost.mnuEfileSettings.Enabled = False

        MdiHost.mnuDivider5.Visible = False
        MdiHost.mnuUpgradeToXL.Visible = False

    End Sub
    Private Sub UpgradeVersion_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtProductKey_TextChanged(sender As Object, e As EventArgs) Handles txtProductKey.TextChanged

    End Sub

    Private Sub txtProductKey_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtProductKey.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        ' Twelve characters while typing; Leave raises the limit to 14 before formatting, so the
        ' formatted key fits.
        txtProductKey.MaxLength = 12
        'Translate ascii to uppercase (stardard routine does lowercase)
        KeyAscii = Asc(UCase(Chr(KeyAscii)))
        Dim letter As String = Chr(KeyAscii)
        ' Backspace (8) passes through unchanged and does not enable Apply.
        If KeyAscii <> 8 Then        'allow Backspace
            If Not ((letter >= "0" And letter <= "9") Or (letter >= "A" And letter <= "Z") Or (letter >= "a" And letter <= "z")) Then
                ' A non-alphanumeric key such as "-" or a space becomes 0 and is dropped through
                ' e.Handled, yet Apply is still enabled for it.
                KeyAscii = 0
            End If
            BtnApply.Enabled = True
        End If
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then e.Handled = True
    End Sub

    Private Sub txtProductKey_Leave(sender As Object, e As EventArgs) Handles txtProductKey.Leave
        txtProductKey.MaxLength = 14
        ' Apply is enabled only if the formatted key is non-empty.
        txtProductKey.Text = StringUtil.FormatProductKey((txtProductKey.Text.ToString))

        If Len(txtProductKey.Text) > 0 Then
            BtnApply.Enabled = True
        End If
    End Sub

    Private Sub BtnApply_Click(sender As Object, e As EventArgs) Handles BtnApply.Click
        'M4V10109-364 New form to upgrade the version.
        Dim efileSite As String = String.Empty
        Dim errMsg As String
        errMsg = "You have entered an invalid Product Key." & vbCrLf
        errMsg = errMsg + "Please check your Product Key and re-enter."

        Dim pKey As String = Trim(txtProductKey.Text)
        Dim pEmail As String = Trim(txtEmail.Text)
        Dim pGroup As String = "LSL"

        Dim isFoundMatchedKey As Boolean
        ' A key containing "TEST" is matched only against the test key and selects the test
        ' portal; any other key is matched against the XL key and selects the live portal.
        If (pKey.Contains("TEST")) Then
            'Test version of Interview
            If pKey = _currMdiHostVm.LLXLTestKey Then
                efileSite = "test.filing-portal.example"
                isFoundMatchedKey = True
            Else
                isFoundMatchedKey = False
            End If
        Else
            If pKey = _currMdiHostVm.XLproductKey Then
                efileSite = "live.filing-portal.example"
                isFoundMatchedKey = True
            Else
                isFoundMatchedKey = False
            End If
        End If

        If (isFoundMatchedKey) Then
            ' Saves the key, group "LSL", portal and email. Apply is then hidden and the control
            ' box removed, so OK is the only way out.
            _vm.UpdateProductKey(pKey, pGroup, efileSite, pEmail)
            'button management while form is open
            fraApply.Visible = True
            btnOK.Enabled = True
            BtnApply.Visible = False
            ExpandForm()
            Me.ControlBox = False
        Else
            ' After a mismatch the key is cleared and Apply disabled until the next accepted
            ' keystroke.
            MsgBox(errMsg, vbExclamation, "LaserLink XL Product Key")
            txtProductKey.Text = ""
            txtProductKey.Focus()
            BtnApply.Enabled = False
        End If
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        'M4V10109-364 log them out after this form (called after upgrade is complete)
        MyBase.Dispose()
        ' Runs after the form is disposed; the registration dialog then opens modally.
        ResetEfileMenu()
        'This logs the user back in with the updated info in the db.
        Dim frmRegistration As New frmRegistration
        frmRegistration.ShowDialog()
    End Sub
End Class
