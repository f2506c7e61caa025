Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsFormW2CUC
    Inherits UserControl

#Region "Fill Data"

    ''' <summary>
    ''' The payer into boxes a and b, and the employee of DtTax (row 0) into boxes d, h and i; an
    ''' empty table leaves the employee as it was.
    ''' </summary>
    Private Sub FillData()
        FillPayerData()
        If _BaseIrsFormVM.DtTax.Rows.Count = 0 Then Return
        Dim row = _BaseIrsFormVM.DtTax.Rows(0)
        Dim employee = _VM.CurrRecipientVm
        employee.Id = CInt(row("Id"))
        employee.TaxId = DataEncryption.Decrypt(row("TaxId").ToString())
        employee.PersonNameFirst = row("PersNameFirst").ToString()
        employee.PersonNameMiddle = row("PersNameMiddle").ToString()
        employee.PersonNameLast = row("PersNameLast").ToString()
        employee.PersonNameSuffix = row("PersNameSuffix").ToString()
        employee.EntityAddress = AddressInfo.FromRow(row)
        _VM.RecipientId = CInt(row("RecipientId"))

        txtRecipientSSN.Text = employee.TaxId
        txtRecipientNameFirst.Text = employee.PersonNameFirst
        txtRecipientNameMiddleInitial.Text = employee.PersonNameMiddle
        txtRecipientNameLast.Text = employee.PersonNameLast
        txtRecipientNameSuffix.Text = employee.PersonNameSuffix
        txtRecipientAddressLine1.Text = employee.EntityAddress.AddressLine1
        txtRecipientAddressLine2.Text = employee.EntityAddress.AddressLine2
        txtRecipientAddressCityStateZip.Text = CityStateZip(employee.EntityAddress)
    End Sub

    ''' <summary>
    ''' The payer of DtFiler (row 0); kept on _VM.CurrRecipientVm.ParentFilerVm.
    ''' </summary>
    Private Sub FillPayerData()
        If _VM.CurrRecipientVm Is Nothing Then _VM.CurrRecipientVm = New RecipientVM()
        If _BaseIrsFormVM.DtFiler.Rows.Count = 0 Then Return
        Dim row = _BaseIrsFormVM.DtFiler.Rows(0)
        If _VM.CurrRecipientVm.ParentFilerVm Is Nothing Then _VM.CurrRecipientVm.ParentFilerVm = New FilerVm()
        Dim payer = _VM.CurrRecipientVm.ParentFilerVm
        payer.Id = CInt(row("filerId"))
        payer.TaxId = DataEncryption.Decrypt(row("TaxId").ToString())
        payer.EntityName1 = row("EntityName1").ToString()
        payer.EntityName2 = row("EntityName2").ToString()
        payer.EntityAddress = AddressInfo.FromRow(row)

        txtFederalNum.Text = payer.TaxId
        txtFilerName.Text = (payer.EntityName1 & " " & payer.EntityName2).Trim()
        txtFilerAddressLine1.Text = payer.EntityAddress.AddressLine1
        txtFilerAddressLine2.Text = payer.EntityAddress.AddressLine2
        txtFilerAddressCityStateZip.Text = CityStateZip(payer.EntityAddress)
    End Sub

    ''' <summary>
    ''' "City, ST 12345"; an address outside the US ends with its country name.
    ''' </summary>
    Private Function CityStateZip(ByVal address As AddressInfo) As String
        Dim line = address.City & ", " & address.StateOrProvince & " " & address.PostalCode
        If UCase(address.CountryCode) <> "US" Then line &= ", " & _VM.GetCountry(address.CountryCode)
        Return Replace(line, " ,", "")
    End Function

    ''' <summary>
    ''' The saved form that RetrieveTaxData loaded into _VM; amounts are shown as 1,234.50.
    ''' </summary>
    Private Sub FillTaxData()
        If _BaseIrsFormVM.DtTax.Rows.Count = 0 Then Return
        _VM.TransId = _BaseIrsFormVM.DtTax.Rows(0)("ClientId").ToString().Trim()
        chkIsVoid.Enabled = True
        txtYearCorrected.Text = _VM.YearCorrected
        chkIsCorrectedNameOrSSN.Checked = _VM.IsCorrectedNameOrSSN
        txtReportedSSN.Text = _VM.ReportedSSN
        txtReportedName.Text = _VM.ReportedName
        For Each column In QueryBuilder.W2cAmountColumns
            _boxes(column).Text = ValidationList.FormatNumber(_VM.Box(column), True)
        Next
        For Each column In QueryBuilder.W2cTextColumns
            _boxes(column).Text = _VM.Box(column)
        Next
        For Each column In QueryBuilder.W2cFlagColumns
            _flags(column).Checked = _VM.Flags(column)
        Next
    End Sub

#End Region

#Region "Reset"

    ''' <summary>
    ''' Clears boxes c, e, f, g and 1 to 20 and forgets the shown form; payer and employee stay.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtYearCorrected.Text = String.Empty
        chkIsCorrectedNameOrSSN.Checked = False
        txtReportedSSN.Text = String.Empty
        txtReportedName.Text = String.Empty
        For Each box In _boxes.Values
            box.Text = String.Empty
        Next
        For Each flag In _flags.Values
            flag.Checked = False
        Next
        _VM.TransId = String.Empty
    End Sub

    Private Sub ResetOnlyRecipientData()
        For Each box In {txtRecipientSSN, txtRecipientNameFirst, txtRecipientNameMiddleInitial, txtRecipientNameLast, txtRecipientNameSuffix,
                         txtRecipientAddressLine1, txtRecipientAddressLine2, txtRecipientAddressCityStateZip}
            box.Text = String.Empty
        Next
    End Sub

    Private Sub ResetPayerAndRecipientData()
        For Each box In {txtFederalNum, txtFilerName, txtFilerAddressLine1, txtFilerAddressLine2, txtFilerAddressCityStateZip}
            box.Text = String.Empty
        Next
        ResetOnlyRecipientData()
    End Sub

#End Region

#Region "Events"

    Private Sub IrsFormW2CUC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        ' bChange is cleared before SetEventHandlers runs, so nothing done during load marks the
        ' form changed.
        bChange = False
        SetEventHandlers()
    End Sub

    ''' <summary>
    ''' Change tracking of the editable boxes; amounts take digits and a point and are formatted on
    ''' leaving; codes and states are upper-cased, and a state gets the payer's state ID.
    ''' </summary>
    Private Sub SetEventHandlers()
        For Each box In _boxes.Values.Concat({txtYearCorrected, txtReportedSSN, txtReportedName})
            AddHandler box.TextChanged, AddressOf Value_Changed
        Next
        For Each flag In _flags.Values.Concat({chkIsCorrectedNameOrSSN})
            AddHandler flag.CheckedChanged, AddressOf Value_Changed
        Next
        For Each column In QueryBuilder.W2cAmountColumns
            AddHandler _boxes(column).KeyPress, AddressOf AmtBox_KeyPress
            AddHandler _boxes(column).Leave, AddressOf AmtBox_Leave
        Next
        AddHandler txtYearCorrected.KeyPress, AddressOf AmtBox_KeyPress
        For Each column In QueryBuilder.W2cTextColumns.Where(Function(c) c.Contains("Code"))
            AddHandler _boxes(column).Leave, AddressOf CodeBox_Leave
        Next
        For Each column In QueryBuilder.W2cTextColumns.Where(Function(c) c.StartsWith("StateCode"))
            AddHandler _boxes(column).Leave, AddressOf StateBox_Leave
        Next
    End Sub

    Private Sub Value_Changed(sender As Object, e As EventArgs)
        bChange = True
    End Sub

    ''' <summary>
    ''' Only digits, Backspace and "." get through; pasted text is not filtered.
    ''' </summary>
    Private Sub AmtBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' "1234.5" becomes "1,234.50"; text that is no amount stays for the validator to name.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim box = CType(sender, TextBox)
        Dim formatted = ValidationList.FormatNumber(box.Text, True)
        If formatted <> String.Empty Then box.Text = formatted
    End Sub

    Private Sub CodeBox_Leave(sender As Object, e As EventArgs)
        Dim box = CType(sender, TextBox)
        box.Text = box.Text.Trim().ToUpper()
    End Sub

    ''' <summary>
    ''' A state the payer has no state ID for opens the State ID list (the state is cleared, as on the
    ''' W-2); a known state fills its empty employer's state ID box.
    ''' </summary>
    Private Sub StateBox_Leave(sender As Object, e As EventArgs)
        Dim box = CType(sender, TextBox)
        box.Text = box.Text.Trim().ToUpper()
        If box.Text = String.Empty Then Return
        Dim idBox = _boxes(box.Name.Replace("txtStateCode", "StateId"))
        Dim objState As New StateCodeVM
        If objState.GetStateByStateCode(box.Text, payerId).Rows.Count = 0 Then
            MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
            box.Text = String.Empty
            Dim frm As New StateId(payerId)
            frm.ShowDialog(Me)
            Return
        End If
        If idBox.Text.Trim() = String.Empty Then
            idBox.Text = objState.GetStateByStateCode(box.Text, payerId).Rows(0)("StateID").ToString().Trim()
        End If
    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' Process.Start opens the document with the program associated with its type and throws if
        ' the file is missing.
        Process.Start(My.Application.Info.DirectoryPath & "\" & _VM.StrFolder & "\" & _VM.Fw2cInstruction)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked Then
            ' On Yes the form is deleted, the lists are refilled, and this control and Save are
            ' disabled until another form is selected.
            If MsgBox("Are you sure you want to delete this W-2C transaction?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "W-2C") = MsgBoxResult.Yes Then
                Delete()
                Dim dataListForm As DataList = TryCast(Me.ParentForm, DataList)
                dataListForm.CollectingRecipients()
                ResetTaxData()
                bChange = False
                dataListForm.ucIrsFormW2C.Enabled = False
                dataListForm.btnSave.Enabled = False
            Else
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the employee in the Filer dialog (a new employee of the payer when none is shown), then
    ''' shows the saved data and selects the employee's row again in the refilled lists.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientSSN.Click, txtRecipientNameFirst.Click,
        txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click, txtRecipientNameSuffix.Click, txtRecipientAddressLine1.Click,
        txtRecipientAddressLine2.Click, txtRecipientAddressCityStateZip.Click

        Dim parentList As DataList = TryCast(Me.ParentForm, DataList)
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            Dim newEmployee As New Filer(_CurrMdiHostVM, _VM.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.FW2CRecipient)
            newEmployee.StartPosition = FormStartPosition.CenterParent
            newEmployee.ShowDialog(Me)
            parentList.CollectingRecipients()
            Return
        End If

        Dim employee As New RecipientVM(_CurrMdiHostVM, _VM.CurrRecipientVm.ParentFilerVm, _VM.RecipientId)
        Dim frm As New Filer(_CurrMdiHostVM, _VM.CurrRecipientVm.ParentFilerVm, employee, Filer.EntityTypeEnum.FW2CRecipient)
        frm.StartPosition = FormStartPosition.CenterParent
        frm.ShowDialog(Me)
        _VM.RetrievePayerData(payerId)
        _VM.RetrieveRecipientData(_VM.RecipientId, payerId)
        FillData()
        parentList.CollectingRecipients()
        Dim saved = Not String.IsNullOrEmpty(_VM.TransId)
        Dim grid = If(saved, parentList.dgvRecipFormsReadyForFiling, parentList.dgvRecipFormsNotReadyForFiling)
        For Each row As DataGridViewRow In grid.Rows
            If CInt(row.Cells(0).Value) = _VM.RecipientId AndAlso (Not saved OrElse row.Cells(2).Value.ToString() = _VM.TransId) Then
                grid.CurrentCell = row.Cells(1)
            End If
        Next
    End Sub

    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFederalNum.Click, txtFilerName.Click, txtFilerAddressLine1.Click,
        txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click
        Dim frm As New Filer(_CurrMdiHostVM, New FilerVm(_CurrMdiHostVM, payerId, String.Empty), Nothing, Filer.EntityTypeEnum.FFiler)
        frm.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        frm.cboKindOfPayer.DisplayMember = "Value"
        frm.cboKindOfPayer.ValueMember = "Key"
        frm.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        frm.cboKindOfEmployer.DisplayMember = "Value"
        frm.cboKindOfEmployer.ValueMember = "Key"
        frm.GetData()
        frm.StartPosition = FormStartPosition.CenterParent
        frm.ShowDialog(Me)
        _VM.RetrievePayerData(payerId)
        FillPayerData()
    End Sub

#End Region

End Class
