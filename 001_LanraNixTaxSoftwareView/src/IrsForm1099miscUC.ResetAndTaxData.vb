' Clears, loads and watches the tax-amount, payer and recipient fields of a 1099-MISC entry
' control hosted in a DataList form. FillTaxData copies the first row of _BaseIrsFormVM.DtTax into
' the controls, formatting amounts through GetNumEmpty, and records the recipient and client ids
' on _VM. The reset methods empty the same controls, and _VM.TransId acts as shared state:
' non-empty means a saved record is loaded, which steers Recipient_Click and chkIsCorrected_Click.
' SetEventHandlers wires edits to the bChange flag and wires amount and state boxes to Leave
' handlers. Payer and recipient clicks open the Filer dialog, then re-read data through _VM and
' refresh the parent grids.
Imports System.Data.SQLite

Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Imports LanraNix.Utilities.WinForms
Imports LanraNix.Utilities.View.WinForms


Partial Public Class IrsForm1099miscUC
    Inherits UserControl

#Region "Reset Methods"
    ''' <summary>
    ''' Reset Tax Data
    ''' </summary>
    Private Sub ResetTaxData()
        ' Clears every tax field, the client label and TransId, so afterwards the other handlers
        ' treat the form as holding no saved transaction.
        chkIsCorrected.CheckState = CheckState.Unchecked
        ' Void stays disabled until FillTaxData loads a saved row, so an empty form cannot be
        ' voided.
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAccountNumber.Text = String.Empty
        chkIsFatcaFilingRequirement.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
        txtRents.Text = String.Empty
        txtRoyalties.Text = String.Empty
        txtOtherIncome.Text = String.Empty
        txtFederalTaxWithheld.Text = String.Empty
        txtFishingBoatProceeds.Text = String.Empty
        txtPmtMedicalAndHealthCare.Text = String.Empty
        txtNonEmployeeCompensation.Text = String.Empty
        txtPmtSubstituteInLieuOfDivOrInt.Text = String.Empty
        chkHasPayerMadeDirectSalesGt5000.CheckState = CheckState.Unchecked
        txtCropInsuranceProceeds.Text = String.Empty
        txtPmtExcessGoldenParachute.Text = String.Empty
        txtPmtGrossProceedsToAttorney.Text = String.Empty
        txtSection409ADeferrals.Text = String.Empty
        txtSection409AIncome.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        txtStateCode1.Text = String.Empty
        txtStateCode2.Text = String.Empty
        txtStateId1.Text = String.Empty
        txtStateId2.Text = String.Empty
        txtStateIncome1.Text = String.Empty
        txtStateIncome2.Text = String.Empty
        lblClientId.Text = String.Empty
        ' Clearing TransId makes Recipient_Click use the not-ready grid and makes unchecking
        ' Corrected skip the reload from DtTax.
        _VM.TransId = String.Empty
    End Sub


    ''' <summary>
    ''' Reset Tax Data For Correction
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()

        ' Unlike ResetTaxData, this leaves chkIsCorrected, the account number, the client label
        ' and TransId as they are, so the record keeps its identity and FillTaxData can restore
        ' the saved amounts if Corrected is unchecked again.
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        chkIsFatcaFilingRequirement.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked

        txtRents.Text = String.Empty
        txtRoyalties.Text = String.Empty
        txtOtherIncome.Text = String.Empty

        txtFederalTaxWithheld.Text = String.Empty

        txtFishingBoatProceeds.Text = String.Empty
        txtPmtMedicalAndHealthCare.Text = String.Empty
        txtNonEmployeeCompensation.Text = String.Empty
        txtPmtSubstituteInLieuOfDivOrInt.Text = String.Empty
        chkHasPayerMadeDirectSalesGt5000.CheckState = CheckState.Unchecked

        txtCropInsuranceProceeds.Text = String.Empty
        txtPmtExcessGoldenParachute.Text = String.Empty
        txtPmtGrossProceedsToAttorney.Text = String.Empty

        txtSection409ADeferrals.Text = String.Empty
        txtSection409AIncome.Text = String.Empty

        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        txtStateCode1.Text = String.Empty
        txtStateCode2.Text = String.Empty

        txtStateId1.Text = String.Empty
        txtStateId2.Text = String.Empty

        txtStateIncome1.Text = String.Empty
        txtStateIncome2.Text = String.Empty
    End Sub
#End Region


    ''' <summary>
    ''' Private sub For lblInstruction Click 
    ''' </summary>
    Private Sub lblInstruction_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles lblInstruction.Click
        ' The path is the application folder joined with _VM.StrFolder and
        ' _VM.F1099MiscInstruction, separated by backslashes, and is handed to Process.Start.
        Process.Start(My.Application.Info.DirectoryPath & "\" & _VM.StrFolder & "\" & _VM.F1099MiscInstruction)
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' bChange marks unsaved edits; ResetWithoutRecipient and the void path set it back to False
    ''' after clearing fields.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        bChange = True
    End Sub
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        bChange = True
    End Sub

    ''' <summary>
    ''' Shared Leave handler for all amount boxes; it works on whichever TextBox raised the event.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim tName As TextBox
        tName = CType(sender, TextBox)
        Dim sAmt As String
        sAmt = tName.Text
        '21911 replace text box max length from 10 to 16 bytes.
        tName.MaxLength = 16
        ' Thousands separators are stripped first so FormatNumber gets a plain number, e.g.
        ' "1,234.5" becomes "1234.5".
        sAmt = Replace(sAmt, ",", String.Empty)
        ' Whether the form is marked corrected is passed as the second FormatNumber argument, so
        ' the same amount may be formatted differently on a correction.
        If chkIsCorrected.Checked Then
            tName.Text = ValidationList.FormatNumber(sAmt, True)
        Else
            tName.Text = ValidationList.FormatNumber(sAmt, False)
        End If
    End Sub

    ''' <summary>
    ''' AddHandler adds a new subscription on each call, so this must run only once per control
    ''' instance or every handler would fire repeatedly.
    ''' </summary>
    Private Sub SetEventHandlers()

        ' Any change to these check boxes, Corrected included, marks the form as changed;
        ' chkIsVoid has its own Handles-based handler instead.
        AddHandler chkHasPayerMadeDirectSalesGt5000.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsFatcaFilingRequirement.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsSecondTaxIdNotice.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged


        ' Amount boxes flag a change on every keystroke through TextChanged.
        AddHandler txtRents.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtRoyalties.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherIncome.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFederalTaxWithheld.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFishingBoatProceeds.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPmtMedicalAndHealthCare.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtNonEmployeeCompensation.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPmtSubstituteInLieuOfDivOrInt.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCropInsuranceProceeds.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPmtExcessGoldenParachute.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPmtGrossProceedsToAttorney.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSection409ADeferrals.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSection409AIncome.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtStateIncome1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIncome2.TextChanged, AddressOf TextBox_TextChanged
        ' txtStateCode1 also has txtStateCode1_Leave attached through Handles, so leaving that box
        ' runs both StateBox_Leave and that handler.
        AddHandler txtStateCode1.Leave, AddressOf StateBox_Leave
        AddHandler txtStateCode2.Leave, AddressOf StateBox_Leave

        ' Each amount box is reformatted by AmtBox_Leave when focus leaves it.
        AddHandler txtRents.Leave, AddressOf AmtBox_Leave
        AddHandler txtRoyalties.Leave, AddressOf AmtBox_Leave
        AddHandler txtOtherIncome.Leave, AddressOf AmtBox_Leave
        AddHandler txtFederalTaxWithheld.Leave, AddressOf AmtBox_Leave
        AddHandler txtFishingBoatProceeds.Leave, AddressOf AmtBox_Leave
        AddHandler txtPmtMedicalAndHealthCare.Leave, AddressOf AmtBox_Leave
        AddHandler txtNonEmployeeCompensation.Leave, AddressOf AmtBox_Leave
        AddHandler txtPmtSubstituteInLieuOfDivOrInt.Leave, AddressOf AmtBox_Leave
        AddHandler txtCropInsuranceProceeds.Leave, AddressOf AmtBox_Leave
        AddHandler txtPmtExcessGoldenParachute.Leave, AddressOf AmtBox_Leave
        AddHandler txtPmtGrossProceedsToAttorney.Leave, AddressOf AmtBox_Leave
        AddHandler txtSection409ADeferrals.Leave, AddressOf AmtBox_Leave
        AddHandler txtSection409AIncome.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld2.Leave, AddressOf AmtBox_Leave

        AddHandler txtStateIncome1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateIncome2.Leave, AddressOf AmtBox_Leave
    End Sub

    ''' <summary>
    ''' Converts a stored amount to display text: Nothing or "" gives "", otherwise commas are
    ''' removed, CDec parses it and it is formatted with group separators and two decimals, e.g.
    ''' "1234.5" gives "1,234.50" and "0" gives "0.00". Text that CDec cannot parse raises
    ''' InvalidCastException.
    ''' </summary>
    Public Function GetNumEmpty(DBDataNum As String) As String

        If String.IsNullOrEmpty(DBDataNum) = True Then
            GetNumEmpty = CStr("")
            Exit Function
        End If
        DBDataNum = Replace(DBDataNum, ",", String.Empty)
        GetNumEmpty = CDec(DBDataNum).ToString("#,###,###,##0.00")
    End Function


#Region "TaxData"
    ''' <summary>
    ''' Fill out the Tax Data 
    ''' </summary>
    Private Sub FillTaxData()

        ' Only row 0 is read; when DtTax has no rows the controls keep whatever they held.
        If _BaseIrsFormVM.DtTax.Rows.Count > 0 Then
            ' A loaded record is the only case that enables Void.
            chkIsVoid.Enabled = True
            ' Flag columns pass through CBool, so a DBNull value in any of them raises an
            ' exception instead of leaving the box unchecked.
            chkIsCorrected.CheckState = If(CBool(_BaseIrsFormVM.DtTax.Rows(0).Item("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("AccountNumber").ToString.Trim
            chkIsFatcaFilingRequirement.CheckState = If(CBool(_BaseIrsFormVM.DtTax.Rows(0).Item("IsFATCA")), CheckState.Checked, CheckState.Unchecked)
            chkIsSecondTaxIdNotice.CheckState = If(CBool(_BaseIrsFormVM.DtTax.Rows(0).Item("IsSecondTaxIdNoted")), CheckState.Checked, CheckState.Unchecked)
            ' DBNull.ToString gives "", so a null amount column shows as an empty box through
            ' GetNumEmpty.
            txtRents.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtRent").ToString)
            txtRoyalties.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtRoyalties").ToString)
            txtOtherIncome.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtOtherIncome").ToString)
            txtFederalTaxWithheld.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtFederalIncomeTaxWithheld").ToString)
            txtFishingBoatProceeds.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtFishingBoatProceeds").ToString)
            txtPmtMedicalAndHealthCare.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtMedicalPayments").ToString)
            txtNonEmployeeCompensation.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtNonEeCompensation").ToString)
            txtPmtSubstituteInLieuOfDivOrInt.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtSubstitutePayInLieuDivOrInt").ToString)
            chkHasPayerMadeDirectSalesGt5000.CheckState = If(CBool(_BaseIrsFormVM.DtTax.Rows(0).Item("IsSoldResaleProducts5000Plus")), CheckState.Checked, CheckState.Unchecked)
            txtCropInsuranceProceeds.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtCropInsuranceProceeds").ToString)
            txtPmtExcessGoldenParachute.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtExcessGoldParachutePmt").ToString)
            txtPmtGrossProceedsToAttorney.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtGrossProceedsPaidAttorney").ToString)
            txtSection409ADeferrals.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtSection409ADeferrals").ToString)
            txtSection409AIncome.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtSection409AIncome").ToString)
            txtStateTaxWithheld1.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtTaxWithheldState01").ToString)
            txtStateTaxWithheld2.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtTaxWithheldState02").ToString)
            ' State codes are uppercased but not trimmed, while the payer state ids below are
            ' trimmed.
            txtStateCode1.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("StateCode01").ToString.ToUpper
            txtStateCode2.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("StateCode02").ToString.ToUpper
            txtStateId1.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("PayerStateCode01").ToString.Trim
            txtStateId2.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("PayerStateCode02").ToString.Trim
            txtStateIncome1.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtIncomeState01").ToString)
            txtStateIncome2.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtIncomeState02").ToString)
            ' ClientId fills both the label and _VM.TransId; a non-empty TransId is what marks the
            ' record as saved for the other handlers.
            lblClientId.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("ClientId").ToString
            ' RecipientId goes through ToString and CInt, so an empty or non-numeric value raises
            ' an exception.
            _VM.RecipientId = CInt((_BaseIrsFormVM.DtTax.Rows(0).Item("RecipientId").ToString))
            _VM.TransId = _BaseIrsFormVM.DtTax.Rows(0).Item("ClientId").ToString
        End If
    End Sub
#End Region
#Region "Filer and Recipient Data"

    ''' <summary>
    ''' Reset Payer and Recipient Data
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        ' Clears payer boxes, recipient boxes and the lbId label; tax amounts are left to
        ' ResetTaxData.
        txtFilerFederalTaxId.Text = String.Empty
        txtFilerEntityName1.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtCompanyName.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientTaxId.Text = String.Empty
        chkIsSsnRecipient.CheckState = CheckState.Unchecked
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateCountryPostalCode.Text = String.Empty
        lbId.Text = String.Empty

    End Sub

    ''' <summary>
    ''' Reset Only Recipient Data
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
        ' Leaves the payer boxes filled and clears only recipient identity and address fields.
        txtRecipientTaxId.Text = String.Empty
        chkIsSsnRecipient.CheckState = CheckState.Unchecked
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtCompanyName.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateCountryPostalCode.Text = String.Empty
        lbId.Text = String.Empty
        txtCompanyName.Text = String.Empty
    End Sub


    ''' <summary>
    ''' The control is disabled before clearing, and bChange is reset last because clearing
    ''' non-empty boxes fires TextChanged, which sets it back to True.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        bChange = False
    End Sub
    ''' <summary>
    ''' Private sub For recipient click 
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientTaxId.Click, txtRecipientAddressCityStateCountryPostalCode.Click, txtRecipientAddressLine2.Click, txtRecipientAddressLine1.Click, txtCompanyName.Click, txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click, txtRecipientNameFirst.Click, txtRecipientNameSuffix.Click
        ' TryCast gives Nothing if the parent is not a DataList, and the grid access below would
        ' then fail.
        Dim tForm As DataList = TryCast(Me.ParentForm, DataList)

        ' Remembers which grid row is current: the not-ready grid when no saved transaction is
        ' loaded, otherwise the ready grid, whose index is later used to restore the selection
        ' after the lists are rebuilt.
        If String.IsNullOrEmpty(_VM.TransId) Then
            If tForm.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                FillNum = 0
            Else
                FillNum = tForm.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If

        Else
            ' This branch reads CurrentCell of the ready grid without a Nothing check, unlike the
            ' branch above.
            ReadyFillNum = tForm.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If


        ' No last name and no company name means no recipient is loaded, so Filer opens with no
        ' RecipientVM to create a new recipient.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            Dim myFiler = New Filer(_CurrMdiHostVM, _VM.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient)
            ' checkSave is "save" while the dialog is shown and is switched to "return" before
            ' SaveData is called directly below.
            myFiler.checkSave = "save"
            myFiler.StartPosition = FormStartPosition.CenterParent

            ' Any result other than Cancel rebuilds the parent's lists, clears payer and recipient
            ' fields and disables the control.
            If myFiler.ShowDialog <> DialogResult.Cancel Then
                TryCast(Me.ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Me.Enabled = False
            End If
            myFiler.checkSave = "return"

            ' SaveData runs after the dialog closes, whatever the dialog returned.
            Dim recipientList = myFiler.SaveData()

            ' When SaveData returns no messages, the lists are refreshed and the first not-ready
            ' recipient is loaded. If that grid is empty, nothing is loaded.
            If recipientList IsNot Nothing AndAlso recipientList.Count = 0 Then

                tForm.CollectingRecipients()

                ' With an empty not-ready grid nothing is loaded and the method still returns.
                If tForm.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    tForm.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    ' Column 0 of the grid holds the recipient id; it is read once as an Object
                    ' for the lookup and once through CInt for _VM.RecipientId.
                    Dim tid As Object = tForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value

                    _VM.RecipientId = CInt(tForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)

                    ' The current cell is set on column 1 of row 0 so the grid's focus matches the
                    ' selected first row.
                    tForm.dgvRecipFormsNotReadyForFiling.CurrentCell = tForm.dgvRecipFormsNotReadyForFiling(1, 0)

                    ' Recipient data must be retrieved into _VM before FillData copies it into the
                    ' controls.
                    _VM.RetrieveRecipientData(tid, tForm.SelectedFiler.Id)

                    FillData()
                End If

                Return
            End If
        Else

            ' An existing recipient is edited by building its RecipientVM from _VM.RecipientId and
            ' passing it to Filer.
            Dim myRecipeientVm As New RecipientVM(_CurrMdiHostVM, _VM.CurrRecipientVm.ParentFilerVm, _VM.RecipientId)
            Dim frmFiler = New Filer(_CurrMdiHostVM, _VM.CurrRecipientVm.ParentFilerVm, myRecipeientVm, Filer.EntityTypeEnum.F1099Recipient)

            ' The dialog result is ignored: payer and recipient data are always re-read and
            ' refilled after it closes.
            frmFiler.ShowDialog()
            _VM.RetrievePayerData(_VM.CurrRecipientVm.ParentFilerVm.Id)
            _VM.RetrieveRecipientData(_VM.CurrRecipientVm.Id, _VM.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            ' CollectingRecipients rebuilds the grids and drops the selection, so for a saved
            ' transaction the row at ReadyFillNum is selected again and reloaded; this assumes
            ' that index still exists after the rebuild.
            tForm.CollectingRecipients()
            If Not String.IsNullOrEmpty(_VM.TransId) Then
                tForm.dgvRecipFormsReadyForFiling.Rows(ReadyFillNum).Selected = True
                tForm.dgvRecipFormsReadyForFiling.CurrentCell = tForm.dgvRecipFormsReadyForFiling(1, ReadyFillNum)
                Dim tid As Object = tForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value

                _VM.RecipientId = CInt(tForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)

                _VM.RetrieveRecipientData(tid, tForm.SelectedFiler.Id)

                FillData()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Private sub For payer click
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFilerEntityName1.Click, txtFilerFederalTaxId.Click, txtFilerAddressLine2.Click, txtFilerAddressLine1.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click
        ' A fresh FilerVm is built from the current recipient's parent filer id, and Filer opens
        ' in payer mode with no recipient.
        Dim frmFiler = New Filer(_CurrMdiHostVM, New TaxSoftware.ViewModel.FilerVm(Me._CurrMdiHostVM, _VM.CurrRecipientVm.ParentFilerVm.Id, String.Empty), Nothing, Filer.EntityTypeEnum.FFiler)

        ' Both combos bind to lists of enum descriptions, showing "Value" and storing "Key"; they
        ' are bound before GetData loads the payer.
        frmFiler.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        frmFiler.cboKindOfPayer.DisplayMember = "Value"
        frmFiler.cboKindOfPayer.ValueMember = "Key"
        frmFiler.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        frmFiler.cboKindOfEmployer.DisplayMember = "Value"
        frmFiler.cboKindOfEmployer.ValueMember = "Key"
        frmFiler.GetData()
        frmFiler.StartPosition = FormStartPosition.CenterParent
        frmFiler.ShowDialog(Me)

        ' After the dialog, a form with no recipient first name and no company name is rebuilt
        ' through SetNewViewModelByBtn; otherwise payer and recipient data are re-read and
        ' refilled.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(_VM.CurrRecipientVm.ParentFilerVm.Id)
        Else
            _VM.RetrievePayerData(_VM.CurrRecipientVm.ParentFilerVm.Id)
            _VM.RetrieveRecipientData(_VM.CurrRecipientVm.Id, _VM.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Checking Void asks for confirmation; unchecking does nothing here.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked = True Then
            Dim resultBtn As MsgBoxResult = MsgBox("Are you sure you want to delete this 1099-MISC transaction?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "1099-MISC")
            If resultBtn = MsgBoxResult.Yes Then
                ' On Yes the record is deleted, the parent lists are rebuilt and the tax fields
                ' are cleared.
                Delete()
                Dim tDataList As DataList = TryCast(Me.ParentForm, DataList)
                tDataList.CollectingRecipients()
                ResetTaxData()
                ' bChange is reset after ResetTaxData, because clearing the boxes fired
                ' TextChanged and set it to True.
                bChange = False
                ' The control and the parent's Save button are disabled until another record is
                ' loaded.
                tDataList.ucIrsForm1099misc.Enabled = False
                tDataList.btnSave.Enabled = False
            Else
                ' Unchecking raises CheckedChanged again, but with Checked False that call does
                ' nothing.
                chkIsVoid.CheckState = CheckState.Unchecked
            End If

        End If
    End Sub

    ''' <summary>
    ''' Each key release looks up the typed code for payerId and, on a match, overwrites txtStateId2
    ''' with the first row's StateID.
    ''' </summary>
    Private Sub txtStateCode2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtStateCode2.KeyUp
        Dim rStateCode As New StateCodeVM
        Dim dt As DataTable
        dt = rStateCode.GetStateByStateCode(txtStateCode2.Text, payerId)
        If dt.Rows.Count > 0 Then
            txtStateId2.Text = rStateCode.GetStateByStateCode(txtStateCode2.Text, payerId).Rows(0)("StateID").ToString.Trim
        End If
    End Sub


    ''' <summary>
    ''' Same lookup for the first state; unlike txtStateCode1_Leave, this overwrites a state id that
    ''' is already filled in.
    ''' </summary>
    Private Sub txtStateCode1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtStateCode1.KeyUp
        Dim rStateCode As New StateCodeVM
        Dim dt As DataTable
        dt = rStateCode.GetStateByStateCode(txtStateCode1.Text, payerId)
        If dt.Rows.Count > 0 Then
            txtStateId1.Text = rStateCode.GetStateByStateCode(txtStateCode1.Text, payerId).Rows(0)("StateID").ToString.Trim

        End If
    End Sub

    ''' <summary>
    ''' Click runs after the check state has toggled, so Checked here is the new state.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked = True Then
            ' Marking a correction clears the amounts and flags but keeps the record identity,
            ' then shows CorrectMessage.
            ResetTaxDataForCorrection()
            Dim tMessage As New CorrectMessage
            tMessage.ShowDialog(Me)
        ElseIf Not String.IsNullOrEmpty(_VM.TransId) Then
            ' FillTaxData restores the saved values but also sets Corrected from the stored row,
            ' so the next line forces it back to unchecked.
            FillTaxData()
            chkIsCorrected.Checked = False
        Else
            chkIsCorrected.Checked = False

        End If


    End Sub

    Private Sub txtStateCode1_TextChanged(sender As Object, e As EventArgs) Handles txtStateCode1.TextChanged

    End Sub

    ''' <summary>
    ''' Blank codes are skipped; otherwise the code must exist in the payer's state id list.
    ''' </summary>
    Private Sub txtStateCode1_Leave(sender As Object, e As EventArgs) Handles txtStateCode1.Leave

        If txtStateCode1.Text.Trim <> "" Then
            ' if the payer has no state id for this state code, show a message and open the state id form
            Dim myStateCode1VM As StateCodeVM
            myStateCode1VM = New StateCodeVM
            ' When the payer has no state id row for this code, the user is told, the code is
            ' cleared and the StateId dialog opens for that payer.
            If myStateCode1VM.GetStateByStateCode(txtStateCode1.Text, payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "State ID List")
                txtStateCode1.Text = ""
                Dim state As New StateId(payerId)
                state.ShowDialog(Me)
            End If


            ' This lookup uses the current text, which is empty after the message path above.
            If myStateCode1VM.GetStateByStateCode(txtStateCode1.Text, payerId).Rows.Count > 0 Then
                ' The id is filled only when the box is blank, so a loaded or typed id is kept.
                If txtStateId1.Text.Trim = "" Then
                    txtStateId1.Text = myStateCode1VM.GetStateByStateCode(txtStateCode1.Text, payerId).Rows(0)("StateID").ToString.Trim
                End If
            End If
        End If
    End Sub


End Class
