' Builds the payer block and handles the state, date, amount and checkbox boxes of the 1099-R
' entry control. FillPayerData copies the first filer row of _BaseIrsFormVM.DtFiler into the
' current recipient's ParentFilerVm, then shows it in the payer text boxes. The state boxes check
' each typed state code against the payer's State ID list through StateCodeVM, keyed by payerId.
' The payment-date box adds slashes as the user types, using the key code that KeyDown stores in
' changeCode. The void checkbox deletes the transaction and makes the parent DataList form refresh
' and lock.
Imports System.Windows.Forms
Imports LanraNix.Utilities
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports LanraNix.TaxSoftware.ViewModel
Partial Public Class IrsForm1099RUC
    Inherits UserControl

    ''' <summary>
    ''' Two state/ID pairs (1 and 2); each pair is filled and checked by its own handlers against
    ''' the same payerId.
    ''' </summary>
    Public WithEvents txtState2 As TextBox
    Public WithEvents txtState1 As TextBox
    Public WithEvents txtStateIdNo2 As TextBox
    Public WithEvents txtStateIdNo1 As TextBox
    Public WithEvents dtpPaymentDate As TextBox

    ''' <summary>
    ''' Builds any missing view-model objects (recipient, filer, address, phone) first, so later
    ''' assignments never hit Nothing. It then writes each value to the view model before copying it
    ''' to its text box.
    ''' </summary>
    Private Sub FillPayerData()
        If _VM.CurrRecipientVm Is Nothing Then
            _VM.CurrRecipientVm = New RecipientVM
        End If
        ' Only row 0 is read. With an empty filer table the payer boxes keep whatever they showed
        ' before.
        If (_BaseIrsFormVM.DtFiler.Rows.Count > 0) Then
            If _VM.CurrRecipientVm.ParentFilerVm Is Nothing Then
                _VM.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            ' The stored TaxId column is passed through DataEncryption.Decrypt, so the box shows
            ' the decrypted value.
            _VM.CurrRecipientVm.ParentFilerVm.TaxId = CType(Utilities.DataEncryption.Decrypt(_BaseIrsFormVM.DtFiler.Rows(0)("TaxId").ToString()), String)
            _VM.CurrRecipientVm.ParentFilerVm.EntityName1 = _BaseIrsFormVM.DtFiler.Rows(0)("EntityName1").ToString()
            _VM.CurrRecipientVm.ParentFilerVm.EntityName2 = _BaseIrsFormVM.DtFiler.Rows(0)("EntityName2").ToString()

            txtFederalNum.Text = _VM.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with one space, e.g. "Acme" and "Inc" give "Acme Inc".
            ' An empty EntityName2 leaves a trailing space.
            txtFilerName.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + _VM.CurrRecipientVm.ParentFilerVm.EntityName2
            If _VM.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                _VM.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            End If
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = _BaseIrsFormVM.DtFiler.Rows(0)("AddressCountryCode").ToString()
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.City = _BaseIrsFormVM.DtFiler.Rows(0)("AddressCity").ToString()
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = _BaseIrsFormVM.DtFiler.Rows(0)("AddressPostalCode").ToString()
            ' The country name is added only when the code is not "US", compared
            ' case-insensitively via UCase. For City "Toronto", State "ON", code "CA" and postal
            ' "M5V", the line reads "Toronto, ON , <country>, M5V". For US it reads "Toronto, ON
            ' M5V".
            Dim street1 = If(UCase(_VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US", ", " & _VM.GetCountry(_VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", ", "")
            txtFilerAddressCityStateZip.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.City + ", " + _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince + " " & street1 & _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            If _VM.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                _VM.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVM
            End If
            _VM.CurrRecipientVm.ParentFilerVm.Phone.Number = _BaseIrsFormVM.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = _VM.CurrRecipientVm.ParentFilerVm.Phone.Number
            _VM.CurrRecipientVm.ParentFilerVm.KindOfPayer = _BaseIrsFormVM.DtFiler.Rows(0)("CompKindOfPayer").ToString()
            _VM.CurrRecipientVm.ParentFilerVm.KindOfEmployer = _BaseIrsFormVM.DtFiler.Rows(0)("CompKindOfEmployer").ToString()
            ' filerId goes through ToString and CInt, so a non-numeric or empty value throws here.
            _VM.CurrRecipientVm.ParentFilerVm.Id = CInt(_BaseIrsFormVM.DtFiler.Rows(0)("filerId").ToString)
        End If
    End Sub
    ''' <summary>
    ''' Clears only the recipient boxes; the payer boxes and amounts keep their values.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
        txtCompanyName.Text = String.Empty
    End Sub
    ''' <summary>
    ''' Shared by all amount boxes. A key is dropped unless it is a digit (Char.IsNumber), Backspace
    ''' or '.'. The number of dots and pasted text are not checked here.
    ''' </summary>
    Private Sub IrsForm1099BUC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAmtSecurities.KeyPress, txtAmtInsurance.KeyPress, txtAmtGrossDistribution.KeyPress, txtAmtTaxable.KeyPress, txtAmtFederalTax.KeyPress, txtAmtCapitalGain.KeyPress, txtAmtTotalContribution.KeyPress
        If ((Char.IsNumber(e.KeyChar) = False) AndAlso (e.KeyChar <> ControlChars.Back) AndAlso (e.KeyChar <> "."c)) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Keeps "not determined" and "total distribution" from both being checked. Checking one
    ''' unchecks the other; unchecking one leaves the other alone.
    ''' </summary>
    Private Sub IrsForm1099rUC_Deterclick(sender As System.Object, e As System.EventArgs) Handles chkIsNotDetermined.Click
        If chkIsNotDetermined.CheckState = CheckState.Checked Then
            chkIsNotDetermined.CheckState = CheckState.Checked
            chkIsTotalDistribution.CheckState = CheckState.Unchecked
        End If
    End Sub
    Private Sub IrsForm1099rUC_Distclick(sender As System.Object, e As System.EventArgs) Handles chkIsTotalDistribution.Click
        If chkIsTotalDistribution.CheckState = CheckState.Checked Then
            chkIsTotalDistribution.CheckState = CheckState.Checked
            chkIsNotDetermined.CheckState = CheckState.Unchecked
        End If
    End Sub
    ''' <summary>
    ''' On Yes the record is deleted and the parent list reloads. The tax fields are reset and
    ''' bChange is cleared so no unsaved-change state remains, and the control and Save button are
    ''' disabled. On No the box is unchecked, which raises this event again with Checked False, so
    ''' the prompt is not repeated.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If (chkIsVoid.Checked) Then
            If (MsgBox("Are you sure you want to delete this 1099-R transaction?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "1099-R") = MsgBoxResult.Yes) Then
                Me.Delete()
                Dim sform As DataList = TryCast(Me.ParentForm, DataList)
                sform.CollectingRecipients()
                Call Me.ResetTaxData()
                bChange = False
                sform.IrsForm1099RUC1.Enabled = False
                sform.btnSave.Enabled = False
            Else
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub
    Private Sub txtState1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtState1.KeyPress
    End Sub

    ''' <summary>
    ''' Runs on every key release and queries once for the count and again for the value. A match
    ''' overwrites the State ID box with the trimmed StateID of the first row; no match leaves it
    ''' unchanged.
    ''' </summary>
    Private Sub txtState1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState1.KeyUp
        Dim objStateVM As New StateCodeVM
        If (objStateVM.GetStateByStateCode(txtState1.Text, payerId).Rows.Count > 0) Then
            txtStateIdNo1.Text = objStateVM.GetStateByStateCode(txtState1.Text, payerId).Rows(0)("StateID").ToString().Trim()
        End If
    End Sub
    Private Sub txtState2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState2.KeyUp
        Dim objStateVM As New StateCodeVM
        If (objStateVM.GetStateByStateCode(txtState2.Text, payerId).Rows.Count > 0) Then
            txtStateIdNo2.Text = objStateVM.GetStateByStateCode(txtState2.Text, payerId).Rows(0)("StateID").ToString().Trim()
        End If
    End Sub
    ''' <summary>
    ''' Checking switches the form to correction mode and shows the CorrectMessage dialog modally,
    ''' disposing it afterwards. Unchecking reloads the saved tax data, but only when a transaction
    ''' id exists.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            Me.ResetTaxDataForCorrection()
            Dim f As CorrectMessage = New CorrectMessage
            f.ShowDialog(Me)
            f.Dispose()
        Else
            If Not String.IsNullOrEmpty(_VM.TransId) Then
                Me.FillTaxData()
            End If
            chkIsCorrected.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub txtState1_TextChanged(sender As Object, e As EventArgs) Handles txtState1.TextChanged

    End Sub

    ''' <summary>
    ''' Skipped for a blank box. An unknown code clears the state box and opens the StateId dialog
    ''' so the payer's list can be created. The second query then runs with the cleared text. Unlike
    ''' KeyUp, this fills the ID only when the ID box is empty, so a typed ID is kept.
    ''' </summary>
    Private Sub txtState1_Leave(sender As Object, e As EventArgs) Handles txtState1.Leave
        If (Not txtState1.Text.Trim() = "") Then
            Dim objStateVM As New StateCodeVM
            If (objStateVM.GetStateByStateCode(txtState1.Text, payerId).Rows.Count = 0) Then
                MsgBox("Please create State Id list for this payer in the State ID form.", vbInformation, "State ID List")
                txtState1.Text = ""
                Dim myWindow As StateId = New StateId(payerId)
                myWindow.ShowDialog(Me)
                myWindow.Dispose()
            End If

            If (objStateVM.GetStateByStateCode(txtState1.Text, payerId).Rows.Count > 0 AndAlso txtStateIdNo1.Text.Trim() = "") Then
                txtStateIdNo1.Text = objStateVM.GetStateByStateCode(txtState1.Text, payerId).Rows(0)("StateID").ToString().Trim()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only warns when a non-blank ID differs from the stored ID for the state in box 1. The text
    ''' is not corrected, and leaving the box is not blocked.
    ''' </summary>
    Private Sub txtStateIdNo1_Leave(sender As Object, e As EventArgs) Handles txtStateIdNo1.Leave
        Dim objStateVM As New StateCodeVM
        If (objStateVM.GetStateByStateCode(txtState1.Text, payerId).Rows.Count > 0 AndAlso (txtStateIdNo1.Text.Trim() <> "" And txtStateIdNo1.Text.Trim() <> objStateVM.GetStateByStateCode(txtState1.Text, payerId).Rows(0)("StateID").ToString().Trim())) Then
            MsgBox("Please use the same State ID for this state.", vbExclamation, "State ID")
        End If
    End Sub

    ''' <summary>
    ''' Same flow as txtState1_Leave, applied to the second state and ID pair.
    ''' </summary>
    Private Sub txtState2_Leave(sender As Object, e As EventArgs) Handles txtState2.Leave
        If (Not txtState2.Text.Trim() = "") Then
            Dim objStateVM As New StateCodeVM
            If (objStateVM.GetStateByStateCode(txtState2.Text, payerId).Rows.Count = 0) Then
                MsgBox("Please create State Id list for this payer in the State ID form.", vbInformation, "State ID List")
                txtState2.Text = ""
                Dim myWindow As StateId = New StateId(payerId)
                myWindow.ShowDialog(Me)
                myWindow.Dispose()
            End If

            If (objStateVM.GetStateByStateCode(txtState2.Text, payerId).Rows.Count > 0 AndAlso txtStateIdNo2.Text.Trim() = "") Then
                txtStateIdNo2.Text = objStateVM.GetStateByStateCode(txtState2.Text, payerId).Rows(0)("StateID").ToString().Trim()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check as txtStateIdNo1_Leave, applied to the second pair.
    ''' </summary>
    Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateIdNo2.Leave
        Dim objStateVM As New StateCodeVM
        If (objStateVM.GetStateByStateCode(txtState2.Text, payerId).Rows.Count > 0 AndAlso (txtStateIdNo2.Text.Trim() <> "" And txtStateIdNo2.Text.Trim() <> objStateVM.GetStateByStateCode(txtState2.Text, payerId).Rows(0)("StateID").ToString().Trim())) Then
            MsgBox("Please use the same State ID for this state.", vbExclamation, "State ID")
        End If
    End Sub

    Private Sub txtAmtGrossDistribution_TextChanged(sender As Object, e As EventArgs) Handles txtAmtGrossDistribution.TextChanged

    End Sub

    Private Sub txtFilerName_TextChanged(sender As Object, e As EventArgs) Handles txtFilerName.TextChanged

    End Sub

    Private Sub txtTaxpayerNo_TextChanged(sender As Object, e As EventArgs) Handles txtTaxpayerNo.TextChanged

    End Sub

    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged

    End Sub

    ''' <summary>
    ''' On leaving, a non-empty account number is replaced by the result of
    ''' StringUtil.AlphaNumericOnly.
    ''' </summary>
    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If (Not String.IsNullOrEmpty(txtAccountNumber.Text)) Then
            txtAccountNumber.Text = StringUtil.AlphaNumericOnly(txtAccountNumber.Text)
        End If
    End Sub


    Private Sub txtFirstYearOfRoth_TextChanged(sender As Object, e As EventArgs) Handles txtFirstYearOfRoth.TextChanged

    End Sub

    ''' <summary>
    ''' changeCode holds the last KeyDown code; 8 is Keys.Back, so no slash is added while deleting.
    ''' A slash is appended once the slash-free text reaches 2 or 4 characters, e.g. "12" becomes
    ''' "12/" and "12/34" becomes "12/34/". The caret then moves to the end. Setting Text fires this
    ''' handler again, but the last character is then "/", so it stops.
    ''' </summary>
    Private Sub dtpPaymentDate_TextChanged(sender As Object, e As EventArgs) Handles dtpPaymentDate.TextChanged
        If (changeCode <> 8 AndAlso Not String.IsNullOrEmpty(sender.text)) Then
            dtpPaymentDate.ForeColor = Color.Black

            If Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4 Then
                If sender.text.Substring(sender.text.Length - 1) = "/" = False Then
                    sender.Text += "/"
                    sender.SelectionStart = Len(sender.Text)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' KeyDown fires before the TextChanged it causes, so dtpPaymentDate_TextChanged sees the key
    ''' that produced the change.
    ''' </summary>
    Private Sub dtpPaymentDate_KeyDown(sender As Object, e As KeyEventArgs) Handles dtpPaymentDate.KeyDown
        Me.changeCode = e.KeyCode
    End Sub

    ''' <summary>
    ''' Clicking clears the "MM/DD/YYYY" placeholder and sets the colour to black. Any other text is
    ''' kept, and only the colour is set.
    ''' </summary>
    Private Sub dtpPaymentDate_Click(sender As Object, e As EventArgs) Handles dtpPaymentDate.Click
        If dtpPaymentDate.Text = "MM/DD/YYYY" Then
            dtpPaymentDate.Text = ""
            dtpPaymentDate.ForeColor = Color.Black
        Else
            dtpPaymentDate.ForeColor = Color.Black
        End If
    End Sub


    Private Sub chkIsCorrected_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsCorrected.CheckedChanged
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click

    End Sub

    Private Sub txtRecipientNameLast_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameLast.TextChanged

    End Sub
End Class
