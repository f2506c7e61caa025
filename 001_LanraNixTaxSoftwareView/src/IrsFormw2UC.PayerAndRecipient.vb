' Code-behind for the payer and recipient parts of a W-2 entry control. Clicking a payer or
' recipient box opens a Filer dialog, then the control reloads that data through `_VM` and refills
' the boxes. The parent `DataList` form's two recipient grids supply and receive the current
' selection. `_fillNum` and `_readyFillNum` hold the selected row, and `payerId`, set by
' `SetNewViewModelByBtn`, keys every state-code lookup made through `StateCodeVM`. The void check
' box deletes the current W-2 and disables the control.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Partial Public Class IrsFormw2UC
    Inherits System.Windows.Forms.UserControl

#Region " Reset Codes "

#End Region
    ''' <summary>
    ''' One handler serves every recipient box. An empty `_VM.TransId` selects the not-ready grid,
    ''' and a non-empty one selects the ready grid, whose row index is saved here. After that, blank
    ''' last-name and city/state/zip boxes mean no recipient is loaded, so a new one is created;
    ''' otherwise the current recipient is edited.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientAddressLine2.Click, txtRecipientAddressLine1.Click, txtRecipientAddressCityStateZip.Click, txtRecipientSSN.Click, txtRecipientNameSuffix.Click, txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click, txtRecipientNameFirst.Click
        ' The handler expects its parent form to be a `DataList`; it dereferences `parenForm` with
        ' no null check.
        Dim parenForm As DataList = TryCast(ParentForm, DataList)
        If String.IsNullOrEmpty(_VM.TransId) Then
            If parenForm.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                ' With no current cell in the not-ready grid, row 0 is recorded.
                _fillNum = 0
            Else
                _fillNum = parenForm.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            ' This index lets the same ready-grid row be reselected after `CollectingRecipients`
            ' rebuilds the grid.
            _readyFillNum = parenForm.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If

        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            ' Passing `Nothing` as the recipient view model opens the Filer dialog to enter a new
            ' W-2 recipient under the current payer.
            Dim frm As New Filer(_currMdiHostVm, _VM.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.FW2Recipient)
            With frm
                .checkSave = "save"
                .FormLink = True
                .StartPosition = FormStartPosition.CenterParent
            End With
            ' Unless the dialog is cancelled, the recipient list is rebuilt, the payer and
            ' recipient boxes are cleared, and the control is disabled.
            If frm.ShowDialog() <> DialogResult.Cancel Then
                CType(ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Me.Enabled = False
            End If

            ' Whatever the dialog result, `checkSave` is switched to "return" and `SaveData` is
            ' called. Only a non-null, empty error dictionary counts as success and leads to the
            ' reload below.
            frm.checkSave = "return"
            Dim errList As Dictionary(Of String, String) = frm.SaveData()
            If errList IsNot Nothing AndAlso errList.Count = 0 Then
                parenForm.CollectingRecipients()
                ' After a successful save, the first not-ready row is selected. Its first cell
                ' holds the recipient id, which becomes `_VM.RecipientId` and drives
                ' `RetrieveRecipientData` before `FillData` redraws the control.
                If parenForm.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    parenForm.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    Dim recipId = parenForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    _VM.RecipientId = parenForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    ' The current cell is moved to column 1 of row 0, so the grid's focus matches
                    ' the selected row.
                    parenForm.dgvRecipFormsNotReadyForFiling.CurrentCell = parenForm.dgvRecipFormsNotReadyForFiling.Item(1, 0)
                    _VM.RetrieveRecipientData(recipId, parenForm.SelectedFiler.Id)
                    FillData()
                End If


            End If

        Else
            ' The edit path builds a fresh `RecipientVM` from `_VM.RecipientId` under the same
            ' parent filer and hands it to the dialog.
            Dim recipVm As New RecipientVM(_currMdiHostVm, _VM.CurrRecipientVm.ParentFilerVm, _VM.RecipientId)
            Dim frm As New Filer(_currMdiHostVm, _VM.CurrRecipientVm.ParentFilerVm, recipVm, Filer.EntityTypeEnum.FW2Recipient)
            With frm
                .FormLink = True
            End With

            frm.ShowDialog()

            ' Payer and recipient are both reloaded, whatever the dialog returned, so the boxes
            ' reflect any change saved in it.
            _VM.RetrievePayerData(_VM.CurrRecipientVm.ParentFilerVm.Id)

            _VM.RetrieveRecipientData(_VM.CurrRecipientVm.Id, _VM.CurrRecipientVm.ParentFilerVm.Id)
            FillData()

            parenForm.CollectingRecipients()
            ' When a transaction id exists, the ready-grid row saved at the start is reselected.
            ' The recipient is then reloaded from that row's first cell, so the displayed W-2
            ' follows the grid after the rebuild.
            If Not String.IsNullOrEmpty(_VM.TransId) Then
                parenForm.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                parenForm.dgvRecipFormsReadyForFiling.CurrentCell = parenForm.dgvRecipFormsReadyForFiling.Item(1, _readyFillNum)
                Dim recipId = parenForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                _VM.RecipientId = parenForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                _VM.RetrieveRecipientData(recipId, parenForm.SelectedFiler.Id)
                FillData()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the payer dialog for the current recipient's parent filer. The kind-of-payer and
    ''' kind-of-employer combo boxes are bound to enum description lists as Key/Value pairs before
    ''' `GetData` is called on the dialog.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFilerName.Click, txtFilerPhone.Click, txtFilerEIN.Click, txtFilerAddressCityStateZip.Click, txtFilerAddressLine2.Click, txtFilerAddressLine1.Click
        Dim filVm As New FilerVm(_currMdiHostVm, _VM.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim frm As New Filer(_currMdiHostVm, filVm, Nothing, Filer.EntityTypeEnum.FFiler)
        With frm
            .cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
            .cboKindOfPayer.DisplayMember = "Value"
            .cboKindOfPayer.ValueMember = "Key"
            .cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
            .cboKindOfEmployer.DisplayMember = "Value"
            .cboKindOfEmployer.ValueMember = "Key"
        End With

        Call frm.GetData()
        frm.StartPosition = FormStartPosition.CenterParent
        frm.ShowDialog(Me)

        ' Blank recipient first-name and city/state/zip boxes mean no recipient is shown, so only
        ' payer data is reloaded and the rest is cleared. Otherwise payer and recipient are both
        ' reloaded and redrawn.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            SetNewViewModelByBtn(_VM.CurrRecipientVm.ParentFilerVm.Id)
        Else

            _VM.RetrievePayerData(_VM.CurrRecipientVm.ParentFilerVm.Id)
            _VM.RetrieveRecipientData(_VM.CurrRecipientVm.Id, _VM.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If

    End Sub

    ''' <summary>
    ''' Loads payer `filer`, shows it, and clears the recipient and tax boxes. It stores the id in
    ''' `payerId` for later state-code lookups, marks the form unchanged through `BChange`, and
    ''' enables the control. `filer` is passed `ByRef` but only read.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        _VM.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub
#Region " Fill Functions "

#Region " Payer Information Functions "
    ''' <summary>
    ''' Copies the first row of `_VM.DtFiler` into the current recipient's parent `FilerVm` and
    ''' shows it in the payer boxes. Any missing `RecipientVM`, `FilerVm`, `AddressInfo` or
    ''' `PhoneNumberVM` is created first. With no rows, neither the view model nor the boxes change.
    ''' </summary>
    Private Sub FillPayerData()

        If _VM.CurrRecipientVm Is Nothing Then _VM.CurrRecipientVm = New RecipientVM


        If _VM.DtFiler.Rows.Count > 0 Then

            If _VM.CurrRecipientVm.ParentFilerVm Is Nothing Then _VM.CurrRecipientVm.ParentFilerVm = New FilerVm

            ' The stored `TaxId` is passed through `DataEncryption.Decrypt` before it is kept and
            ' displayed.
            _VM.CurrRecipientVm.ParentFilerVm.TaxId = CStr(DataEncryption.Decrypt(_VM.DtFiler.Rows(0)("TaxId").ToString))
            _VM.CurrRecipientVm.ParentFilerVm.EntityName1 = _VM.DtFiler.Rows(0)("EntityName1").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityName2 = _VM.DtFiler.Rows(0)("EntityName2").ToString
            txtFilerEIN.Text = _VM.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with one space, so an empty `EntityName2` leaves a
            ' trailing space.
            txtFilerName.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityName1 & " " &
                _VM.CurrRecipientVm.ParentFilerVm.EntityName2
            If _VM.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then _
                _VM.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = _VM.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = _VM.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.City = _VM.DtFiler.Rows(0)("AddressCity").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = _VM.DtFiler.Rows(0)("AddressCountryCode").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = _VM.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = _VM.DtFiler.Rows(0)("AddressPostalCode").ToString
            Dim strCountry As String
            ' The `UCase` comparison makes "us" and "US" equal. For city X, state Y and postal Z,
            ' a US address shows "X, Y Z". Any other code shows "X, Y , Name, Z", where Name is
            ' what `GetCountry` returns for that code.
            If UCase(_VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                strCountry = ", " & _VM.GetCountry(_VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                strCountry = ""
            End If
            txtFilerAddressCityStateZip.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & " " & strCountry & _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            If _VM.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then _
                _VM.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVM
            _VM.CurrRecipientVm.ParentFilerVm.Phone.Number = _VM.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = _VM.CurrRecipientVm.ParentFilerVm.Phone.Number

            _VM.CurrRecipientVm.ParentFilerVm.KindOfPayer = _VM.DtFiler.Rows(0)("CompKindOfPayer").ToString
            _VM.CurrRecipientVm.ParentFilerVm.KindOfEmployer = _VM.DtFiler.Rows(0)("CompKindOfEmployer").ToString
            ' `CInt` throws if the `filerId` column text is not numeric.
            _VM.CurrRecipientVm.ParentFilerVm.Id = CInt(_VM.DtFiler.Rows(0)("filerId").ToString)

        End If


    End Sub
#End Region

#Region "Recipient Information Reset"
    ''' <summary>
    ''' Only the recipient SSN, name and address boxes are cleared; payer and tax boxes keep their
    ''' text.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
        txtRecipientSSN.Text = String.Empty
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty


    End Sub

#End Region

#End Region


    ''' <summary>
    ''' Checking the void box asks for confirmation. Yes deletes the W-2, rebuilds the recipient
    ''' list, clears tax data, marks the form unchanged, and disables both the control and the
    ''' parent's Save button. No unchecks the box, which raises this event again with `Checked`
    ''' false, so nothing more happens.
    ''' </summary>
    Private Sub cbIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles cbIsVoid.CheckedChanged
        If cbIsVoid.Checked = True Then
            If MsgBox("Are you sure you want to delete this W-2 transaction?", vbCritical + vbYesNo, "W-2") = MsgBoxResult.Yes Then
                Delete()
                Dim dataListForm As DataList = TryCast(ParentForm, DataList)
                dataListForm.CollectingRecipients()
                ResetTaxData()
                Me.BChange = False
                dataListForm.ucIrsFormw2.Enabled = False
                dataListForm.btnSave.Enabled = False
            Else
                cbIsVoid.CheckState = CheckState.Unchecked
            End If

        End If
    End Sub

#Region " ZipCode "

#Region " Zip code keyup event for State Name "

    ''' <summary>
    ''' On each key release, the typed state code is looked up for `payerId`, and the first match's
    ''' trimmed `StateID` is copied into the first state ID box. With no match, the ID box keeps its
    ''' text.
    ''' </summary>
    Private Sub txtStateCode1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtStateCode1.KeyUp

        Dim strStateId As String

        Dim objState As New StateCodeVM
        If objState.GetStateByStateCode((txtStateCode1.Text), payerId).Rows.Count > 0 Then
            strStateId = objState.GetStateByStateCode((txtStateCode1.Text), payerId).Rows(0)("StateID").ToString.Trim
            txtStateId1.Text = strStateId
        End If


    End Sub

    ''' <summary>
    ''' The same lookup as for the first state pair, applied to the second code and ID boxes.
    ''' </summary>
    Private Sub txtStateCode2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtStateCode2.KeyUp

        Dim strStateId As String
        Dim objState As New StateCodeVM
        If objState.GetStateByStateCode((txtStateCode2.Text), payerId).Rows.Count > 0 Then
            strStateId = objState.GetStateByStateCode((txtStateCode2.Text), payerId).Rows(0)("StateID").ToString.Trim
            txtStateId2.Text = strStateId
        End If

    End Sub

#End Region

#Region " Text validation for State Code State fields "

    ''' <summary>
    ''' On leaving a non-blank first state code with no match for this payer, the user is told, the
    ''' code is cleared, and the `StateId` dialog opens for the payer. A matching code fills the ID
    ''' box only when it is blank, so an ID the user typed is not overwritten.
    ''' </summary>
    Private Sub txtStateCode1_Leave(sender As Object, e As EventArgs) Handles txtStateCode1.Leave

        If Not txtStateCode1.Text.Trim = "" Then
            Dim objState As New StateCodeVM

            If objState.GetStateByStateCode((txtStateCode1.Text), payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
                txtStateCode1.Text = ""
                Dim frm As New StateId(payerId)
                frm.ShowDialog(Me)
            End If

            If objState.GetStateByStateCode((txtStateCode1.Text), payerId).Rows.Count > 0 Then
                If txtStateId1.Text.Trim = "" Then
                    txtStateId1.Text = objState.GetStateByStateCode((txtStateCode1.Text), payerId).Rows(0)("StateID").ToString.Trim
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Warns when a non-blank first state ID differs from the stored ID for the entered code. The
    ''' warning does not change or reject the value. `And` evaluates both sides, so the lookup runs
    ''' even when the ID box is blank.
    ''' </summary>
    Private Sub txtStateId1_Leave(sender As Object, e As EventArgs) Handles txtStateId1.Leave

        Dim objState As New StateCodeVM

        If objState.GetStateByStateCode((txtStateCode1.Text), payerId).Rows.Count > 0 Then
            If (Not txtStateId1.Text.Trim = "") And (Not txtStateId1.Text.Trim = objState.GetStateByStateCode((txtStateCode1.Text), payerId).Rows(0)("StateID").ToString.Trim) Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
            End If
        End If

    End Sub
    ''' <summary>
    ''' The same leave check as for the first state code, applied to the second code and ID boxes.
    ''' </summary>
    Private Sub txtStateCode2_Leave(sender As Object, e As EventArgs) Handles txtStateCode2.Leave

        If Not txtStateCode2.Text.Trim = "" Then
            Dim objState As New StateCodeVM

            If objState.GetStateByStateCode((txtStateCode2.Text), payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
                txtStateCode2.Text = ""
                Dim frm As New StateId(payerId)
                frm.ShowDialog(Me)
            End If

            If objState.GetStateByStateCode((txtStateCode2.Text), payerId).Rows.Count > 0 Then
                If txtStateId2.Text.Trim = "" Then
                    txtStateId2.Text = objState.GetStateByStateCode((txtStateCode2.Text), payerId).Rows(0)("StateID").ToString.Trim
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The same mismatch warning as for the first state ID, comparing the second ID box with the
    ''' stored ID for the second code.
    ''' </summary>
    Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateId2.Leave

        Dim objState As New StateCodeVM
        If objState.GetStateByStateCode((txtStateCode2.Text), payerId).Rows.Count > 0 Then
            If (Not txtStateId2.Text.Trim = "") And (Not txtStateId2.Text.Trim = objState.GetStateByStateCode((txtStateCode2.Text), payerId).Rows(0)("StateID").ToString.Trim) Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
            End If
        End If
    End Sub
#End Region

#End Region
    Private Sub txtWages_TextChanged(sender As Object, e As EventArgs) Handles txtWages.TextChanged

    End Sub

    Private Sub txtRecipientNameLast_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameLast.TextChanged
    End Sub

    Private Sub txtRecipientAddressLine1_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientAddressLine1.TextChanged
    End Sub

    Private Sub txtRecipientNameFirst_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameFirst.TextChanged
    End Sub

    Private Sub txtRecipientSSN_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientSSN.TextChanged
    End Sub

    Private Sub txtFilerEIN_TextChanged(sender As Object, e As EventArgs) Handles txtFilerEIN.TextChanged
    End Sub

    Private Sub txtFilerName_TextChanged(sender As Object, e As EventArgs) Handles txtFilerName.TextChanged
    End Sub

    Private Sub txtMedicareTWH_TextChanged(sender As Object, e As EventArgs) Handles txtMedicareTWH.TextChanged
    End Sub

    Private Sub txtMedicareWagesTips_TextChanged(sender As Object, e As EventArgs) Handles txtMedicareWagesTips.TextChanged

    End Sub


#Region " Recipient data fill "
#End Region

#Region " Reset Tax data"

#End Region

End Class
