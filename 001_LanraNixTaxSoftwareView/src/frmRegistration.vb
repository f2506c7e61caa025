' Drives a two-step dialog: a product-key panel (picRegister_0) that validates and stores a key
' and an optional email, then a registration panel (picRegister_1) that opens the registration
' site. Load goes straight to the registration panel when a key is already stored. The key box
' accepts only letters and digits, strips spaces on entry and reformats the key on exit, and Apply
' stays disabled until something is typed. Close from the registration panel and a successful Yes
' both offer a prior-year data import before disposing the form, while closing the key panel with
' no accepted key ends the application.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Friend Class frmRegistration
	''' <summary>
	''' Supplies the software name, the product-key check and storage, and the registration flag
	''' used below.
	''' </summary>
	Private ReadOnly _vm As New RegistrationVM
	''' <summary>
	''' Used only for the internet check and the registration site address.
	''' </summary>
	Private ReadOnly _currMdiHostVm As New MdiHostVM

    Private Sub chkDoNotShow_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDoNotShow.CheckedChanged
        If chkDoNotShow.Checked Then
            chkDoNotShow.Font = New System.Drawing.Font(chkDoNotShow.Font, System.Drawing.FontStyle.Bold)
            chkDoNotShow.ForeColor = Drawing.Color.Red
        Else
            chkDoNotShow.Font = New System.Drawing.Font(chkDoNotShow.Font, System.Drawing.FontStyle.Regular)
            chkDoNotShow.ForeColor = Drawing.Color.Black
        End If

    End Sub
	
	Private Sub cmdApply_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdApply.Click
        Dim sPKTemp As String
        Dim sPK As String
        Dim strMsg As String
        Dim strSoftware As String = String.Empty


        strMsg = "You have entered an invalid Product Key." & vbNewLine
        strMsg = strMsg & "Please check your Product Key and re-enter."

        sPK = Trim(txtProductKey.Text)

        Dim email = Trim(txtEmail.Text)

        ' Maps the full software name to the three-letter code that ValidateProductKey receives; a
        ' name matching none of the three cases leaves the code empty.
        Select Case _vm.SoftwareName
            Case "2018 ACA Software by LanraNix"
                strSoftware = "ACA"
            Case "TFP for 2018"
                strSoftware = "TFP"
            Case "LaserLink for 2018"
                strSoftware = "LSL"
        End Select


        ' The key is validated in its trimmed form. Success enables Next and moves the key label
        ' and box up to 134/130, into the space left by the hidden info frame.
        If _vm.ValidateProductKey(sPK, strSoftware) Then

            Call _vm.UpdateProductKey(txtProductKey.Text, _vm.SoftwareName, strSoftware, email)

            fraApply.Visible = True

            fraInfo.Visible = False
            lblInfo1.Visible = False
            lblInfo2.Visible = False

            If txtEmail.Text <> "" Then
                lblKeyApply.Text = "Your product key and email have been applied."

            ElseIf txtEmail.Text = "" Then
                lblKeyApply.Text = "Your product key has been applied."
            End If

            lblEmailMsg.Visible = False
            lblKey.Top = 134
            txtProductKey.Top = 130
            cmdNext.Enabled = True
            cmdApply.Visible = False
        Else
            ' On failure the key is cleared, Apply and Next are both disabled, and the label and
            ' box move back down to 164/160 below the info frame.
            StringUtil.RetVar = MyMsg.xMsgBox(strMsg, "Invalid Product Key", MyMsg.FlagType.cAO, MyMsg.DefaultButton.DefaultButton3, 0, 0, "", "", "OK", Nothing, 0)
            fraApply.Visible = False
            lblKeyApply.Text = "Your product key has been applied."
            fraInfo.Visible = True
            lblInfo1.Visible = True
            lblInfo2.Visible = True
            txtProductKey.Text = ""
            txtProductKey.Focus()
            lblEmailMsg.Visible = True
            lblKey.Top = 164
            txtProductKey.Top = 160
            cmdNext.Enabled = False
            cmdApply.Enabled = False
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        ' Only two states act here. The key panel with no accepted key quits the whole application
        ' via End, and the registration panel after a key was applied offers the import and
        ' disposes the form; any other combination does nothing.
        If (picRegister_0.Visible = True) And (cmdNext.Enabled = False) Then
            End
        ElseIf (picRegister_1.Visible = True) And (cmdNext.Enabled = True) Then
            Call OfferLastYearImport()
            Call Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Opens the prior-year import on last year's database when CheckLastYearDataImport finds one.
    ''' </summary>
    Private Sub OfferLastYearImport()
        Dim returnText As String
        Dim rollOverDataVm = New RolloverDataVM
        returnText = rollOverDataVm.CheckLastYearDataImport()
        ' Any return other than the exact text NoAction is treated as a path and placed in the
        ' import dialog's path box.
        If returnText <> "NoAction" Then
            Dim rollOverData As New RollOverData
            rollOverData.txtPath.Text = returnText
            Call rollOverData.ShowDialog()
        End If
    End Sub

    Private Sub cmdNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNext.Click


        picRegister_0.Visible = False
        picRegister_1.Visible = True
        Text = _BaseVM.SoftwareTitle & " Registration"
        Me.Height = 355

    End Sub

    Private Sub cmdYES_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdYES.Click

        Try
            ' Without a connection the form is disposed before the NoConnection dialog shows, and
            ' no import is offered.
            If _currMdiHostVm.HaveInternetConnection() = False Then
                Call Me.Dispose()
                NoConnection.ShowDialog()
                Exit Sub
            End If

            ' Registration is recorded before the browser launch, so it stays recorded even if
            ' Process.Start throws; in that case the catch shows the address, and the form is not
            ' disposed and no import is offered.
            _vm.HasRegistered()
            Process.Start(_currMdiHostVm.RegisterSite)
            ' The 500 ms pause delays the modal import dialog after the browser is started.
            System.Threading.Thread.Sleep(500)
            Call OfferLastYearImport()
            Call Me.Dispose()
        Catch ex As Exception
            MsgBox("Cannot open default browser. Please visit following link to finish the registration." & vbNewLine + _currMdiHostVm.RegisterSite)
        End Try

    End Sub

    Private Sub frmRegistration_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        On Error Resume Next
    End Sub
	
	Private Sub frmRegistration_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        lblSoftware.Text = String.Format("Thank you for choosing {0}!", _vm.SoftwareName)
        lblRegisterInfo.Text = "Register now to ensure you receive important software updates throughout the tax season."
        ' A stored key skips the key panel. Otherwise Apply and Next start disabled; typing in the
        ' key box or leaving it with text enables Apply.
        If _vm.CheckProductKey() Then
            cmdYES.Enabled = True
            picRegister_0.Visible = False
            picRegister_1.Visible = True
            Text = _vm.SoftwareName & " Registration"
            Me.Height = 360

        Else
            picRegister_0.Visible = True
            picRegister_1.Visible = False
            cmdApply.Enabled = False
            cmdNext.Enabled = False
            txtEmail.Focus()

            Text = _vm.SoftwareName & " Product Key"
            Me.Height = 410

        End If
    End Sub
	
	Private Sub frmRegistration_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
		' Cancel is read and written back unchanged, so closing is never cancelled here; the
		' outcome rests on the End, Hide and cmdClose_Click calls below.
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason


        If (picRegister_0.Visible = True) And (cmdNext.Enabled = False) Then
            End
        ElseIf (picRegister_0.Visible = True) And (cmdNext.Enabled = True) Then
            Hide()
        End If

        ' Runs the Close button logic as well, so closing from the registration panel after a key
        ' was applied also offers the import and disposes the form.
        cmdClose_Click(eventSender, eventArgs)

        eventArgs.Cancel = Cancel
    End Sub
	
	Private Sub txtEmail_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEmail.Enter
		txtEmail.SelectionStart = 0
		txtEmail.SelectionLength = Len(txtEmail.Text)
	End Sub
	
	Private Sub txtProductKey_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProductKey.Enter
        ' Spaces are stripped so the raw key fits the 12-character typing limit, and the whole
        ' text is selected so that typing replaces it.
        txtProductKey.Text = Replace(txtProductKey.Text, " ", "")
        txtProductKey.SelectionStart = 0
		txtProductKey.SelectionLength = Len(txtProductKey.Text)
		txtProductKey.MaxLength = 12
	End Sub
	
	Private Sub txtProductKey_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtProductKey.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        txtProductKey.MaxLength = 12

        ' Each keystroke is upper-cased, so a becomes A. Anything other than Backspace, a digit or
        ' a letter becomes character 0 and is marked Handled, so a hyphen or a space never reaches
        ' the box. Any key other than Backspace enables Apply.
        KeyAscii = Asc(UCase(Chr(KeyAscii)))
		Dim sChar As String = Chr(KeyAscii)
		
		If KeyAscii <> System.Windows.Forms.Keys.Back Then
			If Not ((sChar >= "0" And sChar <= "9") Or (sChar >= "A" And sChar <= "Z") Or (sChar >= "a" And sChar <= "z")) Then
				KeyAscii = 0
			End If
			cmdApply.Enabled = True
		End If
		
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
    End Sub
	
	Private Sub txtProductKey_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProductKey.Leave
        ' The limit is raised to 14 for the formatted key, and the Enter handler sets it back to
        ' 12 after removing spaces. Apply is enabled once the box holds any text.
        txtProductKey.MaxLength = 14
        txtProductKey.Text = Utilities.StringUtil.FormatProductKey(txtProductKey.Text.ToString)
        If Len(txtProductKey.Text) > 0 Then
            cmdApply.Enabled = True
        End If

    End Sub

    Private Sub txtProductKey_TextChanged(sender As Object, e As EventArgs) Handles txtProductKey.TextChanged

    End Sub
End Class
