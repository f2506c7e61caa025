' Drives a Windows Forms user control for a 1098 mortgage interest form, wiring keyboard
' filtering, field formatting and dialogs onto its text boxes. Clicking any recipient or payer
' field opens a Filer dialog; the view model is then reloaded and FillData repaints the control.
' The parent DataList's two grids are re-read after each edit, using row indexes kept in FillNum
' and ReadyFillNum. The origination date box shares changeCode between its KeyDown and TextChanged
' handlers so that slashes are inserted while typing but not after a backspace. The void and
' corrected check boxes reset tax data and toggle the control's enabled state.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel._BaseIrsFormVM
Imports LanraNix.Utilities

Partial Public Class IrsForm1098UC
    Inherits System.Windows.Forms.UserControl

    ' remember deletion operation and prevent from adding '/'automatically.

    Private Sub SetEventHandlers()
        ' These handlers are attached with AddHandler rather than Handles, so each call to
        ' SetEventHandlers adds another subscription and the shared handler would then run once
        ' per call for the same event.
        AddHandler chkIsCorrected.CheckedChanged, AddressOf Me.CheckBox_CheckedChanged
        AddHandler chkHasSameAddress.CheckedChanged, AddressOf Me.CheckBox_CheckedChanged

        AddHandler txtMortage.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtOutStandingMor.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler dtpOrigination.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtRefundOverpaid.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtMortgageIns.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtPointPaid.TextChanged, AddressOf Me.TextBox_TextChanged

        AddHandler txtPropetyDescription1.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtPropetyDescription2.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtPropetyDescription3.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtPropetyDescription4.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtMortgagedNum.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtOther1.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtOther2.TextChanged, AddressOf Me.TextBox_TextChanged

        ' txtOutStandingMor is formatted by AmtBox2_Leave while the other amount boxes use
        ' AmtBox_Leave.
        AddHandler txtMortage.Leave, AddressOf Me.AmtBox_Leave
        AddHandler txtOutStandingMor.Leave, AddressOf Me.AmtBox2_Leave
        AddHandler txtRefundOverpaid.Leave, AddressOf Me.AmtBox_Leave
        AddHandler txtMortgageIns.Leave, AddressOf Me.AmtBox_Leave
        AddHandler txtPointPaid.Leave, AddressOf Me.AmtBox_Leave
    End Sub

    ''' <summary>
    ''' Shared KeyPress filter for the control itself and every numeric field, including the date
    ''' box, so a typed "/" is rejected there and slashes only come from the auto-insertion in
    ''' dtpOrigination_KeyUp.
    ''' </summary>
    Private Sub IrsForm1098UC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress, txtPointPaid.KeyPress, _
    txtOutStandingMor.KeyPress, txtRefundOverpaid.KeyPress, txtMortage.KeyPress, txtMortgageIns.KeyPress, txtMortgagedNum.KeyPress, dtpOrigination.KeyPress

        ' Only numeric characters, backspace and "." get through; for "a" the test is true and
        ' Handled swallows the key. Char.IsNumber also accepts non-ASCII numeric characters.
        If (Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back)) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If

    End Sub

    Private Sub DateFormat(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    End Sub

    ''' <summary>
    ''' Records the current grid row before the dialog, then either creates a recipient (empty last
    ''' name and city/state/zip) or edits the one in RecipientId.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtCompanyName.Click, txtTaxpayerNo.Click, txtRecipientNameSuffix.Click, txtRecipientNameLast.Click, txtRecipientNameFirst.Click, txtRecipientNameMiddleInitial.Click, txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click, txtRecipientAddressCityStateZip.Click

        ' TryCast yields Nothing when the host form is not a DataList; inside the Try that only
        ' means no row index is recorded.
        Dim ParentForm As DataList = TryCast(Me.ParentForm, DataList)
        Try
            ' With no TransId the record sits in the not-ready grid, where a missing current cell
            ' falls back to row 0; otherwise the ready grid's row is saved for reselection after
            ' the refresh.
            If String.IsNullOrEmpty(_VM.TransId) Then
                If ParentForm.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                    FillNum = 0
                Else
                    FillNum = ParentForm.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
                End If
            Else
                ReadyFillNum = ParentForm.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
            End If
        Catch ex As Exception
            'error occured, ignore
        End Try

        If (String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text)) Then
            'this transaction is new
            Dim Inputx As New Filer(Me._CurrMdiHostVM,
                                                   Me._VM.CurrRecipientVm.ParentFilerVm,
                                                   Nothing,
                                                   Filer.EntityTypeEnum.F1099Recipient)
            ' The dialog runs with checkSave "save"; afterwards it is switched to "return" and
            ' SaveData is called directly, and only a non-null, empty error dictionary counts as
            ' success.
            Inputx.checkSave = "save"
            Inputx.StartPosition = FormStartPosition.CenterParent
            ' Any result other than Cancel rebuilds the parent's recipient lists, clears payer and
            ' recipient fields and disables this control until SetNewViewModelByBtn re-enables it.
            If Inputx.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                TryCast(Me.ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Me.Enabled = False
            End If
            Inputx.checkSave = "return"
            Dim ErrorData As Dictionary(Of String, String) = Inputx.SaveData()
            If ErrorData IsNot Nothing AndAlso ErrorData.Count = 0 Then ' no error exists
                ParentForm.CollectingRecipients()
                ' After a successful save the first not-ready row is selected; its column 0 value
                ' becomes RecipientId and is loaded against the parent's selected filer.
                If ParentForm.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    ParentForm.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    Dim PayerId1 As Object = ParentForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Me._VM.RecipientId = ParentForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    ParentForm.dgvRecipFormsNotReadyForFiling.CurrentCell = ParentForm.dgvRecipFormsNotReadyForFiling(1, 0)
                    Me._VM.RetrieveRecipientData(PayerId1, ParentForm.SelectedFiler.Id)
                    FillData()
                End If
            End If
        Else
            ' Wraps the current RecipientId in a RecipientVM so the dialog edits that recipient;
            ' the dialog result is not checked, so data is reloaded even after Cancel.
            Dim rvm As New RecipientVM(Me._CurrMdiHostVM, Me._VM.CurrRecipientVm.ParentFilerVm, Me._VM.RecipientId)
            Dim Inputx As New Filer(Me._CurrMdiHostVM,
                                                  Me._VM.CurrRecipientVm.ParentFilerVm,
                                                  rvm,
                                                  Filer.EntityTypeEnum.F1099Recipient)
            Inputx.ShowDialog()
            Me._VM.RetrievePayerData(Me._VM.CurrRecipientVm.ParentFilerVm.Id)
            Me._VM.RetrieveRecipientData(Me._VM.CurrRecipientVm.Id, Me._VM.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            ParentForm.CollectingRecipients()
            ' CollectingRecipients rebuilt the ready grid, so the row saved in ReadyFillNum is
            ' reselected; for ReadyFillNum = 2, row 2 is selected, cell (1, 2) becomes current and
            ' that row's column 0 id is reloaded.
            If Not String.IsNullOrEmpty(_VM.TransId) Then
                ParentForm.dgvRecipFormsReadyForFiling.Rows(ReadyFillNum).Selected = True
                ParentForm.dgvRecipFormsReadyForFiling.CurrentCell = ParentForm.dgvRecipFormsReadyForFiling(1, ReadyFillNum)
                Dim PayerId1 As Object = ParentForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Me._VM.RecipientId = ParentForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Me._VM.RetrieveRecipientData(PayerId1, ParentForm.SelectedFiler.Id)
                FillData()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the Filer dialog on the current payer, built from the parent filer id; both kind combo
    ''' boxes are bound to enum description lists, shown by Value and keyed by Key, before GetData
    ''' runs.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFederalNum.Click, txtFilerPhone.Click, txtFilerName.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click
        Dim rp1 As New FilerVm(Me._CurrMdiHostVM, Me._VM.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim frm As New Filer(Me._CurrMdiHostVM,
                             rp1,
                             Nothing,
                             Filer.EntityTypeEnum.FFiler)
        frm.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of LanraNix.TaxSoftware.Enums.KindOfPayerEnum)()
        frm.cboKindOfPayer.DisplayMember = "Value"
        frm.cboKindOfPayer.ValueMember = "Key"
        frm.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of LanraNix.TaxSoftware.Enums.KindOfEmployerEnum)()
        frm.cboKindOfEmployer.DisplayMember = "Value"
        frm.cboKindOfEmployer.ValueMember = "Key"
        frm.GetData()
        frm.StartPosition = FormStartPosition.CenterParent
        frm.ShowDialog(Me)
        ' With neither a first name nor a company name no recipient is loaded, so only the payer
        ' is refreshed and the form is readied for a new entry; otherwise payer and recipient are
        ' reloaded in full.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) _
        AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Me._VM.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Me._VM.RetrievePayerData(Me._VM.CurrRecipientVm.ParentFilerVm.Id)
            Me._VM.RetrieveRecipientData(Me._VM.CurrRecipientVm.Id, Me._VM.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub

    ''' <summary>
    ''' Readies the control for a new recipient under the given filer: payer fields refilled,
    ''' recipient and tax fields cleared, the gray date placeholder restored, bChange reset and the
    ''' control re-enabled. The ByRef argument is only read.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Me._VM.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        payerId = filer
        dtpOrigination.Text = "MM/DD/YYYY"
        dtpOrigination.ForeColor = Color.Gray
        bChange = False
        Me.Enabled = True
    End Sub

    Private Sub FillPayerData()
        ' Creates any missing view model objects (recipient, parent filer, address, phone) before
        ' copying row 0 of DtFiler into them and into the payer boxes; an empty DtFiler leaves
        ' everything unchanged.
        If (Me._VM.CurrRecipientVm Is Nothing) Then
            Me._VM.CurrRecipientVm = New RecipientVM()
        End If

        If DtFiler.Rows.Count > 0 Then
            If (Me._VM.CurrRecipientVm.ParentFilerVm Is Nothing) Then
                Me._VM.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If

            ' The stored TaxId is decrypted before it reaches the view model and txtFederalNum.
            Me._VM.CurrRecipientVm.ParentFilerVm.TaxId = Utilities.DataEncryption.Decrypt(DtFiler.Rows(0)("TaxId").ToString())
            Me._VM.CurrRecipientVm.ParentFilerVm.EntityName1 = DtFiler.Rows(0)("EntityName1").ToString()
            Me._VM.CurrRecipientVm.ParentFilerVm.EntityName2 = DtFiler.Rows(0)("EntityName2").ToString()
            txtFederalNum.Text = Me._VM.CurrRecipientVm.ParentFilerVm.TaxId
            txtFilerName.Text = Me._VM.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Me._VM.CurrRecipientVm.ParentFilerVm.EntityName2

            If Me._VM.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Me._VM.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo()
            End If
            Me._VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Me._VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            Me._VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Me._VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            Me._VM.CurrRecipientVm.ParentFilerVm.EntityAddress.City = DtFiler.Rows(0)("AddressCity").ToString()
            Me._VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = DtFiler.Rows(0)("AddressCountryCode").ToString()
            Me._VM.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Me._VM.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = DtFiler.Rows(0)("AddressPostalCode").ToString()
            Dim country As String
            ' With City C, State S and Postal P, a "US" code gives "C, S P", while another code
            ' gives "C, S , N, P" where N is the name from GetCountry.
            If (Me._VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode <> "US") Then
                country = ", " & _VM.GetCountry(Me._VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                country = ""
            End If
            txtFilerAddressCityStateZip.Text = Me._VM.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & _
                                               Me._VM.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & " " & country & _
                                               Me._VM.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            If (Me._VM.CurrRecipientVm.ParentFilerVm.Phone Is Nothing) Then
                Me._VM.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVM()
            End If
            Me._VM.CurrRecipientVm.ParentFilerVm.Phone.Number = DtFiler.Rows(0)("Phone").ToString()

            txtFilerPhone.Text = Me._VM.CurrRecipientVm.ParentFilerVm.Phone.Number
            Me._VM.CurrRecipientVm.ParentFilerVm.KindOfPayer = DtFiler.Rows(0)("CompKindOfPayer").ToString()
            Me._VM.CurrRecipientVm.ParentFilerVm.KindOfEmployer = DtFiler.Rows(0)("CompKindOfEmployer").ToString()
            Me._VM.CurrRecipientVm.ParentFilerVm.Id = DtFiler.Rows(0)("filerId").ToString()
        End If
    End Sub

    ''' <summary>
    ''' Clears only the recipient identity and address boxes; payer and tax fields are untouched.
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
    ''' Despite its name this runs on TextChanged and uses the key stored by KeyDown; after a
    ''' backspace nothing is appended, so deleting a slash does not bring it straight back.
    ''' </summary>
    Private Sub dtpOrigination_KeyUp(sender As Object, e As EventArgs) Handles dtpOrigination.TextChanged
        If Not (changeCode = Keys.Back Or String.IsNullOrEmpty(sender.text)) Then
            dtpOrigination.ForeColor = Color.Black
            ' Digits are counted without slashes: typing "12" gives "12/" and "12/31" gives
            ' "12/31/", with the caret moved to the end. Setting Text raises TextChanged again,
            ' but the text then ends in "/" so no second slash is added.
            If (Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4) _
                AndAlso sender.text.Substring(sender.text.Length - 1) <> "/" Then
                sender.Text = sender.Text & "/"
                sender.SelectionStart = Len(sender.Text)
            End If
        End If
    End Sub

    Private Sub dtpOrigination_KeyDown(sender As Object, e As KeyEventArgs) Handles dtpOrigination.KeyDown
        ' KeyDown fires before the text changes, so changeCode holds the key behind the next
        ' TextChanged.
        changeCode = e.KeyCode

    End Sub

    Private Sub dtpOrigination_Click(sender As Object, e As EventArgs) Handles dtpOrigination.Click

        ' Clicking clears the gray placeholder; real dates are kept and only turned black.
        If (dtpOrigination.Text = "MM/DD/YYYY") Then
            dtpOrigination.Text = ""
            dtpOrigination.ForeColor = Color.Black
        Else
            dtpOrigination.ForeColor = Color.Black
        End If

    End Sub

    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If (chkIsVoid.Checked) Then
            ' On Yes the transaction is deleted, the parent lists are rebuilt, tax fields cleared
            ' and both this control and the parent's Save button disabled; on No the box is
            ' unchecked, which re-enters this handler with Checked false and does nothing.
            If (MsgBox("Are you sure you want to delete this 1098 transaction?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "1098") = MsgBoxResult.Yes) Then
                Delete()
                Dim ParentForm As DataList = TryCast(Me.ParentForm, DataList)
                ParentForm.CollectingRecipients()
                ResetTaxData()
                bChange = False
                ParentForm.IrsForm1098UC1.Enabled = False
                ParentForm.btnSave.Enabled = False
            Else
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    Private Sub txtFederalNum_TextChanged(sender As Object, e As EventArgs) Handles txtFederalNum.TextChanged

    End Sub

    Private Sub AmtBox2_Leave(sender As Object, e As EventArgs)
        Dim myTextBox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim myNumber As String = myTextBox.Text
        ' MaxLength limits only what the user types, not the formatted text assigned below.
        myTextBox.MaxLength = 16

        ' Thousands separators are stripped before ValidationList.FormatNumber reformats the
        ' value.
        myNumber = Replace(myNumber, ",", String.Empty)
        myTextBox.Text = ValidationList.FormatNumber(myNumber, True)
    End Sub

    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        ' On a check box Click arrives after Checked has already flipped, so Checked is the new
        ' state. Checking clears tax data for a correction and shows CorrectMessage; unchecking
        ' restores saved tax data when a transaction exists.
        If (chkIsCorrected.Checked) Then
            ResetTaxDataForCorrection()
            Dim correctMsg As New CorrectMessage
            correctMsg.ShowDialog(Me)
        Else
            If Not String.IsNullOrEmpty(_VM.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.Checked = False
        End If
    End Sub

    Private Sub txtFilerName_TextChanged(sender As Object, e As EventArgs) Handles txtFilerName.TextChanged

    End Sub

    Private Sub Panel13_Paint(sender As Object, e As PaintEventArgs) Handles Panel13.Paint
    End Sub

    Private Sub chkIsCorrected_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsCorrected.CheckedChanged
    End Sub

    Private Sub txtTaxpayerNo_TextChanged(sender As Object, e As EventArgs) Handles txtTaxpayerNo.TextChanged

    End Sub

    Private Sub txtAccontNum_TextChanged(sender As Object, e As EventArgs) Handles txtAccontNum.TextChanged

    End Sub

    Private Sub txtAccontNum_Leave(sender As Object, e As EventArgs) Handles txtAccontNum.Leave
        ' On leaving, the account number is reduced to letters and digits; an empty box is left as
        ' is.
        If (Not String.IsNullOrEmpty(txtAccontNum.Text)) Then
            txtAccontNum.Text = Utilities.StringUtil.AlphaNumericOnly(txtAccontNum.Text)
        End If
    End Sub

    Private Sub txtMortage_TextChanged(sender As Object, e As EventArgs) Handles txtMortage.TextChanged

    End Sub

    Private Sub txtRecipientNameLast_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameLast.TextChanged

    End Sub

    Private Sub txtOutStandingMor_TextChanged(sender As Object, e As EventArgs) Handles txtOutStandingMor.TextChanged

    End Sub
End Class
