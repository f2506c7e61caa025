' Drives a 1099-R entry control. It attaches shared change, leave and key handlers to the form's
' boxes, loads one stored tax row into them, and opens payer and recipient dialogs when their
' fields are clicked. The amount and state boxes get their leave-time formatting only after
' SetEventHandlers has run. FillTaxData reads the first row of _BaseIrsFormVM.DtTax and sets
' _VM.RecipientId and _VM.TransId, and Recipient_Click later uses TransId to choose which grid of
' the parent DataList to track. After either dialog closes, the view model reloads payer and
' recipient data, and FillData or SetNewViewModelByBtn redraws the control.
Imports System.Drawing.Color
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1099RUC
    Inherits UserControl

    ''' <summary>
    ''' Runs when an amount box loses focus. Commas are stripped before formatting, so "1,234.5"
    ''' reaches ValidationList.FormatNumber as "1234.5". With chkIsCorrected checked, every box is
    ''' formatted with True; otherwise the outcome depends on the box name below.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim AmtBox As TextBox = CType(sender, TextBox)
        Dim tmpString As String = AmtBox.Text
        ' MaxLength limits later typing to 16 characters; it does not shorten text already in the
        ' box, and Text assignments made in code are not limited by it.
        AmtBox.MaxLength = 16
        tmpString = Replace(tmpString, ",", String.Empty)
        If chkIsCorrected.Checked = True Then
            AmtBox.Text = ValidationList.FormatNumber(tmpString, True)

        Else
            ' sender is typed Object, so .name is resolved late-bound at run time and compared
            ' against the exact control name.
            If sender.name = "txtAmtGrossDistribution" Then
                AmtBox.Text = ValidationList.FormatNumber(tmpString, True)
            ElseIf sender.name = "txtAmtTaxable" Then
                AmtBox.Text = ValidationList.FormatNumber(tmpString, True)
            ElseIf sender.name = "txtAmtCapitalGain" Then
                AmtBox.Text = ValidationList.FormatNumber(tmpString, True)
            ElseIf sender.name = "txtAmtFederalTax" Then
                AmtBox.Text = ValidationList.FormatNumber(tmpString, True)
            ElseIf sender.name = "txtAmtInsurance" Then
                AmtBox.Text = ValidationList.FormatNumber(tmpString, True)
            ElseIf sender.name = "txtAmtSecurities" Then
                AmtBox.Text = ValidationList.FormatNumber(tmpString, True)
            ElseIf sender.name = "txtStateTaxWithheld1" Then
                AmtBox.Text = ValidationList.FormatNumber(tmpString, True)
            ElseIf sender.name = "txtStateTaxWithheld2" Then
                AmtBox.Text = ValidationList.FormatNumber(tmpString, True)
            ElseIf sender.name = "txtStateDistribution1" Then
                AmtBox.Text = ValidationList.FormatNumber(tmpString, True)
            ElseIf sender.name = "txtStateDistribution2" Then
                AmtBox.Text = ValidationList.FormatNumber(tmpString, True)
            ElseIf sender.name = "txtLocalTaxWithheld1" Then
                AmtBox.Text = ValidationList.FormatNumber(tmpString, True)
            ElseIf sender.name = "txtLocalTaxWithheld2" Then
                AmtBox.Text = ValidationList.FormatNumber(tmpString, True)
            ElseIf sender.name = "txtLocalDistribution1" Then
                AmtBox.Text = ValidationList.FormatNumber(tmpString, True)
            ElseIf sender.name = "txtLocalDistribution2" Then
                AmtBox.Text = ValidationList.FormatNumber(tmpString, True)
            Else
                ' Reached by boxes not named above. Among the boxes SetEventHandlers wires to this
                ' handler, those are txtAmtOther, txtAmtToIRR and txtAmtTotalContribution.
                AmtBox.Text = ValidationList.FormatNumber(tmpString, False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies the first row of _BaseIrsFormVM.DtTax into the controls; any further rows are
    ''' ignored. With no rows, nothing is touched, so every control keeps what it showed before and
    ''' chkIsVoid keeps its current Enabled state.
    ''' </summary>
    Private Sub FillTaxData()
        If _BaseIrsFormVM.DtTax.Rows.Count > 0 Then
            chkIsVoid.Enabled = True
            ' Each flag column is cast to Boolean and mapped True to 1 and False to 0, which are
            ' CheckState.Checked and CheckState.Unchecked.
            chkIsCorrected.CheckState = CType((If(CType(_BaseIrsFormVM.DtTax.Rows(0)("IsCorrected"), Boolean), 1, 0)), CheckState)
            ' Amount columns go through GetNumEmpty, while plain text columns such as
            ' AccountNumber are only trimmed.
            txtAmtGrossDistribution.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("AmtGrossDistribution").ToString())
            txtAmtTaxable.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("AmtTaxable").ToString())

            ' RecipientId and TransId come from the row, not from the controls. TransId is taken
            ' from the ClientId column, and a non-empty TransId later steers Recipient_Click to
            ' dgvRecipFormsReadyForFiling.
            _VM.RecipientId = _BaseIrsFormVM.DtTax.Rows(0)("RecipientId").ToString()
            _VM.TransId = _BaseIrsFormVM.DtTax.Rows(0)("ClientId").ToString()
            chkIsVoid.CheckState = CType((If(CType(_BaseIrsFormVM.DtTax.Rows(0)("IsVoid"), Boolean), 1, 0)), CheckState)
            txtAccountNumber.Text = _BaseIrsFormVM.DtTax.Rows(0)("AccountNumber").ToString().Trim()
            txtAmtCapitalGain.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("AmtCapitalGain").ToString())
            txtAmtFederalTax.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("AmtFederalTax").ToString())
            txtAmtInsurance.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("AmtInsurance").ToString())
            txtAmtSecurities.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("AmtSecurities").ToString())
            txtDistributionCode.Text = _BaseIrsFormVM.DtTax.Rows(0)("DistributionCode").ToString().Trim()
            txtAmtOther.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("AmtOther").ToString())
            txtPercentOther.Text = _BaseIrsFormVM.DtTax.Rows(0)("PercentOther").ToString().Trim()
            txtYourPercentage.Text = _BaseIrsFormVM.DtTax.Rows(0)("YourPercentage").ToString().Trim()
            txtAmtTotalContribution.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("AmtTotalContribution").ToString())
            txtAmtToIRR.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("AmtToIRR").ToString())
            txtFirstYearOfRoth.Text = _BaseIrsFormVM.DtTax.Rows(0)("FirstYearOfRoth").ToString().Trim()
            txtStateTaxWithheld1.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("StateTaxWithheld1").ToString())
            txtStateTaxWithheld2.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("StateTaxWithheld2").ToString())
            txtStateDistribution1.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("StateDistribution1").ToString().Trim())
            txtStateDistribution2.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("StateDistribution2").ToString().Trim())
            txtStateIdNo1.Text = _BaseIrsFormVM.DtTax.Rows(0)("StateIDNo1").ToString().Trim()
            txtStateIdNo2.Text = _BaseIrsFormVM.DtTax.Rows(0)("StateIDNo2").ToString().Trim()
            ' State codes are upper-cased on load, matching what StateBox_Leave does when a user
            ' leaves these boxes.
            txtState1.Text = _BaseIrsFormVM.DtTax.Rows(0)("State1").ToString().Trim().ToUpper()
            txtState2.Text = _BaseIrsFormVM.DtTax.Rows(0)("State2").ToString().Trim().ToUpper()

            txtLocalTaxWithheld1.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("LocalTaxWithheld1").ToString())
            txtLocalTaxWithheld2.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("LocalTaxWithheld2").ToString())
            txtLocal1.Text = _BaseIrsFormVM.DtTax.Rows(0)("Local1").ToString().Trim()
            txtLocal2.Text = _BaseIrsFormVM.DtTax.Rows(0)("Local2").ToString().Trim()
            txtLocalDistribution1.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("LocalDistribution1").ToString().Trim())
            txtLocalDistribution2.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("LocalDistribution2").ToString().Trim())
            chkIsVoid.CheckState = CType((If(CType(_BaseIrsFormVM.DtTax.Rows(0)("IsVoid"), Boolean), 1, 0)), CheckState)
            chkIsIRASEPSIMPLE.CheckState = CType((If(CType(_BaseIrsFormVM.DtTax.Rows(0)("IsIRASEPSIMPLE"), Boolean), 1, 0)), CheckState)
            chkIsTotalDistribution.CheckState = CType((If(CType(_BaseIrsFormVM.DtTax.Rows(0)("IsTotalDistribution"), Boolean), 1, 0)), CheckState)
            chkIsNotDetermined.CheckState = CType((If(CType(_BaseIrsFormVM.DtTax.Rows(0)("IsNotDetermined"), Boolean), 1, 0)), CheckState)
            chkIsCorrected.CheckState = CType((If(CType(_BaseIrsFormVM.DtTax.Rows(0)("IsCorrected"), Boolean), 1, 0)), CheckState)
            chkIsFATCA.CheckState = CType((If(CType(_BaseIrsFormVM.DtTax.Rows(0)("IsFATCA"), Boolean), 1, 0)), CheckState)
            'objeto  nulo o  vacio 
            If Not (String.IsNullOrEmpty(_BaseIrsFormVM.DtTax.Rows(0)("PaymentDate").ToString())) Then
                ' The stored text is parsed with the current culture and then shown as
                ' MM/dd/yyyy, with slashes in every culture.
                dtpPaymentDate.Text = CType(_BaseIrsFormVM.DtTax.Rows(0)("PaymentDate").ToString(), Date).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
            End If
            ' Black comes from the System.Drawing.Color import; the date picker's text turns black
            ' whether or not a date was loaded.
            dtpPaymentDate.ForeColor = Black

        End If
    End Sub
    ''' <summary>
    ''' Attaches the shared handlers at run time rather than through Handles clauses. AddHandler
    ''' does not check for an existing subscription, so calling this twice would run each handler
    ''' twice per event. chkIsVoid and txtAccountNumber get no handlers here, and txtState1 and
    ''' txtState2 get only the leave handler.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsNotDetermined.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsTotalDistribution.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsIRASEPSIMPLE.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsFATCA.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler dtpPaymentDate.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalDistribution2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalDistribution1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateDistribution1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateDistribution2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocal1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocal2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIdNo2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIdNo1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtYourPercentage.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFirstYearOfRoth.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtTotalContribution.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtToIRR.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtOther.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtDistributionCode.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtSecurities.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtInsurance.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFederalTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtCapitalGain.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtGrossDistribution.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtTaxable.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState1.Leave, AddressOf StateBox_Leave
        AddHandler txtState2.Leave, AddressOf StateBox_Leave
        ' Every box wired to AmtBox_Leave holds an amount; boxes such as txtLocal1 or
        ' txtStateIdNo1 keep their text unformatted on leave.
        AddHandler txtAmtTaxable.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtGrossDistribution.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtCapitalGain.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFederalTax.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtInsurance.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtSecurities.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtOther.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtToIRR.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtTotalContribution.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalDistribution2.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalDistribution1.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalTaxWithheld2.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld2.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateDistribution1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateDistribution2.Leave, AddressOf AmtBox_Leave
    End Sub
    Private Sub IrsForm1099RUC_KeyPressletter(sender As Object, e As KeyPressEventArgs) Handles txtState1.KeyPress, txtState2.KeyPress
        'Only letters and set length to 2
        Dim txtBox = TryCast(sender, TextBox)
        ' A key is rejected if it lies outside 'a' to 'z', so typed capitals are rejected too, or
        ' if the box already holds more than two characters. Backspace always passes. Or does not
        ' short-circuit, so every part is evaluated.
        If ((e.KeyChar < "a"c) Or (e.KeyChar > "z"c) Or (txtBox.Text.Length > 2)) And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        ' Upper-casing happens before the accepted key is inserted, so the letter just typed stays
        ' lowercase until the next key press or StateBox_Leave. Example: the box holds "N" and the
        ' user presses 'y'; the key passes, Text stays "N", the caret moves to 1 and the box
        ' becomes "Ny", and the next key press turns it into "NY".
        txtBox.Text = UCase(txtBox.Text)
        ' Setting Text puts the caret at the start; the key goes in after the letters already typed.
        txtBox.SelectionStart = txtBox.Text.Length
    End Sub
    ''' <summary>
    ''' Accepts digits, backspace and '.' in txtFirstYearOfRoth; Char.IsNumber also accepts other
    ''' Unicode numeric characters. This handler is also attached to the control's own KeyPress,
    ''' where IrsForm1099intUC_KeyPressletter runs as well.
    ''' </summary>
    Private Sub IrsForm1099RUC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFirstYearOfRoth.KeyPress, Me.KeyPress
        If (Not Char.IsNumber(e.KeyChar)) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> CChar(".") Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Rejects every non-letter on the control's own KeyPress, backspace included. Neither this
    ''' handler nor IrsForm1099RUC_KeyPress sets Handled back to False, so whatever order they run
    ''' in, a key passes only if both accept it.
    ''' </summary>
    Private Sub IrsForm1099intUC_KeyPressletter(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If (Not Char.IsLetter(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Upper-cases the state box on leave. This also covers pasted text and the last letter typed,
    ''' because the key-press handler upper-cases only before each key is inserted.
    ''' </summary>
    Private Sub StateBox_Leave(sender As Object, e As EventArgs)
        Dim StateBox As TextBox = CType(sender, TextBox)
        Dim tmpString As String = StateBox.Text
        StateBox.Text = UCase(tmpString)
    End Sub
    ''' <summary>
    ''' Opens the recipient dialog when any recipient field is clicked. The host form is expected to
    ''' be a DataList, since Parent is used below without a Nothing check.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientNameSuffix.Click, txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click, txtRecipientNameFirst.Click, txtRecipientAddressLine2.Click, txtRecipientAddressLine1.Click, txtRecipientAddressCityStateZip.Click, txtTaxpayerNo.Click, txtCompanyName.Click
        Dim Parent As DataList = TryCast(Me.ParentForm, DataList)
        ' Remembers the current row of the grid that matches TransId before any dialog opens.
        ' FillNum falls back to 0 when the not-ready grid has no current cell, while ReadyFillNum
        ' reads the ready grid's current cell directly.
        If String.IsNullOrEmpty(_VM.TransId) Then
            If Parent.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then FillNum = 0 Else FillNum = Parent.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
        Else
            ReadyFillNum = Parent.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If
        ' An empty last name together with an empty city/state/zip is taken to mean no recipient
        ' is loaded, so a new one is created; otherwise the loaded recipient is edited.
        If (String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text)) Then
            'Creating new
            Dim recipt = New Filer(_CurrMdiHostVM, _VM.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.checkSave = "save", .StartPosition = FormStartPosition.CenterParent}
            ' After a dialog that was not cancelled, the parent's recipient lists are rebuilt, the
            ' payer and recipient fields are cleared, and the control stays disabled until
            ' SetNewViewModelByBtn enables it again.
            If recipt.ShowDialog <> DialogResult.Cancel Then
                TryCast(Me.ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Me.Enabled = False
            End If
            recipt.checkSave = "return"
            ' An empty SaveData selects row 0 of the not-ready grid. That row's first cell
            ' supplies the recipient id, the current cell moves to column 1 of the row, and the
            ' recipient is loaded for the parent's SelectedFiler and shown.
            If recipt.SaveData.Count = 0 Then
                'fill the new data
                Parent.CollectingRecipients()

                If Parent.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    Parent.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    Dim tempID = Parent.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    _VM.RecipientId = CInt(Parent.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
                    Parent.dgvRecipFormsNotReadyForFiling.CurrentCell = Parent.dgvRecipFormsNotReadyForFiling(1, 0)
                    _VM.RetrieveRecipientData(tempID, Parent.SelectedFiler.Id)
                    FillData()

                End If
            End If
            ' The dialog is disposed only after checkSave has been changed and SaveData has been
            ' read.
            recipt.Dispose()
        Else
            'Editing
            Dim recipt = New RecipientVM(_CurrMdiHostVM, _VM.CurrRecipientVm.ParentFilerVm, _VM.RecipientId)
            Dim form = New Filer(_CurrMdiHostVM, _VM.CurrRecipientVm.ParentFilerVm, recipt, Filer.EntityTypeEnum.F1099Recipient)
            form.ShowDialog()
            form.Dispose()
            ' Payer and recipient data are reloaded after the dialog whether or not anything was
            ' saved, and then the parent grids are rebuilt.
            _VM.RetrievePayerData(_VM.CurrRecipientVm.ParentFilerVm.Id)
            _VM.RetrieveRecipientData(_VM.CurrRecipientVm.Id, _VM.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            Parent.CollectingRecipients()
            ' With a non-empty TransId, the row index remembered before the dialog is selected
            ' again in the ready grid and that row's id is reloaded. This relies on the row
            ' keeping its index after Parent.CollectingRecipients.
            If Not String.IsNullOrEmpty(_VM.TransId) Then
                Parent.dgvRecipFormsReadyForFiling.Rows(ReadyFillNum).Selected = True
                Parent.dgvRecipFormsReadyForFiling.CurrentCell = Parent.dgvRecipFormsReadyForFiling(1, ReadyFillNum)
                Dim tempID = Parent.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                _VM.RecipientId = CInt(Parent.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)
                _VM.RetrieveRecipientData(tempID, Parent.SelectedFiler.Id)
                FillData()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the payer dialog for the current recipient's parent filer. Both combos are bound to
    ''' enum description lists, with Key as the value and Value as the display text, before
    ''' Payer.GetData runs and before the dialog is shown.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFederalNum.Click, txtFilerName.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click
        Dim frmFiler As FilerVm = New FilerVm(_CurrMdiHostVM, _VM.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim Payer As Filer = New Filer(_CurrMdiHostVM, frmFiler, Nothing, Filer.EntityTypeEnum.FFiler)
        Payer.cboKindOfPayer.DataSource = Utilities.EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        Payer.cboKindOfPayer.DisplayMember = "Value"
        Payer.cboKindOfPayer.ValueMember = "Key"
        Payer.cboKindOfEmployer.DataSource = Utilities.EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        Payer.cboKindOfEmployer.DisplayMember = "Value"
        Payer.cboKindOfEmployer.ValueMember = "Key"
        Payer.GetData()
        Payer.StartPosition = FormStartPosition.CenterParent
        Payer.ShowDialog(Me)
        Payer.Dispose()

        'fill the new data
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            ' An empty first name and an empty company name mean no recipient is shown, so only
            ' the payer is reloaded and the recipient and tax fields are reset. Otherwise both
            ' payer and recipient are reloaded and redrawn.
            SetNewViewModelByBtn(_VM.CurrRecipientVm.ParentFilerVm.Id)
        Else
            _VM.RetrievePayerData(_VM.CurrRecipientVm.ParentFilerVm.Id)
            _VM.RetrieveRecipientData(_VM.CurrRecipientVm.Id, _VM.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub

    ''' <summary>
    ''' Loads payer data for the given filer id and clears the recipient and tax fields. It then
    ''' records the id in payerId, clears bChange and re-enables the control, which Recipient_Click
    ''' disables after a create dialog that was not cancelled. filer is declared ByRef but is never
    ''' assigned here.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)

        _VM.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        payerId = filer
        bChange = False
        Me.Enabled = True

    End Sub
End Class
