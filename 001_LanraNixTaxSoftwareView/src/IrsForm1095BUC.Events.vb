Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1095BUC
    Inherits System.Windows.Forms.UserControl

    Private Sub IrsForm1095BUC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call LanraNix.Utilities.View.WinForms.Style.ChangeFormColors(Me)
        Call LanraNix.Utilities.View.WinForms.Style.ChangeControlColors(Me)
        ' bChange is cleared before SetEventHandlers runs, so nothing done during load marks the
        ' form changed.
        bChange = False

        SetEventHandlers()
        lblFormYear.Text = _BaseVM.SoftwareTaxYear
    End Sub

    ''' <summary>
    ''' Change tracking and the date and TIN boxes of the editable fields, the Part IV lines included.
    ''' </summary>
    Private Sub SetEventHandlers()
        For Each box In {txtEmployerName, txtEmployerEin, txtEmployerStreet, txtEmployerCity, txtEmployerState, txtEmployerPostal}
            AddHandler box.TextChanged, AddressOf Me.Value_Changed
        Next
        AddHandler cbbCodeA.SelectedIndexChanged, AddressOf Me.Value_Changed
        AddHandler cboCountry.SelectedIndexChanged, AddressOf Me.Value_Changed
        AddHandler chkIsCorrected.CheckedChanged, AddressOf Me.Value_Changed
        AddHandler txtEmployerEin.KeyPress, AddressOf Me.TinBox_KeyPress
        Dim dateBoxes As New List(Of TextBox) From {txtRecipientDob}
        For n = FirstControlLine To LastControlLine
            dateBoxes.Add(LineBox(n, "Dob"))
            AddHandler LineBox(n, "TIN").TextChanged, AddressOf Me.Value_Changed
            AddHandler LineBox(n, "TIN").KeyPress, AddressOf Me.TinBox_KeyPress
            AddHandler MonthBox(n, "AllMonths").CheckedChanged, AddressOf Me.Value_Changed
            For Each coveredMonth In IrsForm1095BVM.MonthNames
                AddHandler MonthBox(n, coveredMonth).CheckedChanged, AddressOf Me.Value_Changed
            Next
        Next
        For Each box In dateBoxes
            AddHandler box.TextChanged, AddressOf Me.Value_Changed
            AddHandler box.TextChanged, AddressOf Me.DateBox_TextChanged
            AddHandler box.KeyDown, AddressOf Me.DateBox_KeyDown
            AddHandler box.KeyPress, AddressOf Me.DateBox_KeyPress
            AddHandler box.Click, AddressOf Me.DateBox_Click
        Next
    End Sub

    ''' <summary>
    ''' Any edit marks the form as having unsaved changes.
    ''' </summary>
    Private Sub Value_Changed(sender As Object, e As EventArgs)
        bChange = True
    End Sub

    Private Sub TinBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "-"c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Only digits and Backspace; the slashes come from DateBox_TextChanged.
    ''' </summary>
    Private Sub DateBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub DateBox_KeyDown(sender As Object, e As KeyEventArgs)
        changeCode = e.KeyCode
    End Sub

    ''' <summary>
    ''' After the second and fourth digit a "/" is added, unless the key was Backspace.
    ''' </summary>
    Private Sub DateBox_TextChanged(sender As Object, e As EventArgs)
        Dim box = CType(sender, TextBox)
        If changeCode = Keys.Back OrElse String.IsNullOrEmpty(box.Text) Then Return
        box.ForeColor = Color.Black
        Dim digits = box.Text.Replace("/", "").Length
        If (digits = 2 OrElse digits = 4) AndAlso Not box.Text.EndsWith("/") Then
            box.Text &= "/"
            box.SelectionStart = box.Text.Length
        End If
    End Sub

    Private Sub DateBox_Click(sender As Object, e As EventArgs)
        Dim box = CType(sender, TextBox)
        If box.Text = DatePlaceholder Then box.Text = String.Empty
        box.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' All 12 months clears and disables the single months; unchecked, they open again on a line in use.
    ''' </summary>
    Private Sub AllMonths_CheckedChanged(sender As Object, e As EventArgs)
        Dim allMonths = CType(sender, CheckBox)
        Dim n = CInt(allMonths.Name.Substring(5, 2))
        For Each coveredMonth In IrsForm1095BVM.MonthNames
            Dim box = MonthBox(n, coveredMonth)
            If allMonths.Checked Then box.Checked = False
            box.Enabled = allMonths.Enabled AndAlso Not allMonths.Checked
        Next
    End Sub

    ''' <summary>
    ''' A click on the name of a Part IV line opens CoveredIndividual for it: Save puts the names on
    ''' the line, Delete empties it.
    ''' </summary>
    Private Sub LineName_Click(sender As Object, e As EventArgs)
        Dim n = CInt(CType(sender, Control).Name.Substring(4, 2))
        Dim covered As New CoveredIndividual(_CurrMdiHostVM, (n - FirstControlLine + IrsForm1095BVM.FirstLine).ToString(), " 1095-B")
        covered.txtFirstName.Text = LineLabel(n, "FirstName").Text
        covered.txtMiName.Text = LineLabel(n, "MI").Text
        covered.txtLastName.Text = LineLabel(n, "LastName").Text
        covered.txtSuffix.Text = LineLabel(n, "Suffix").Text
        covered.StartPosition = FormStartPosition.CenterParent
        covered.ShowDialog(Me)
        Select Case covered.NotCancel
            Case "Save"
                SetCoveredIndividual(n, covered.txtFirstName.Text.Trim(), covered.txtMiName.Text.Trim(), covered.txtLastName.Text.Trim(), covered.txtSuffix.Text.Trim())
                bChange = True
            Case "Delete"
                ClearCoveredIndividual(n)
                bChange = True
        End Select
    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' The path is the application folder, then StrFolder, then F1095BInstruction. Process.Start
        ' opens it with the program associated with its type and throws if the file is missing.
        Process.Start(My.Application.Info.DirectoryPath + "\" + _VM.StrFolder + "\" + _VM.F1095BInstruction)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If (chkIsVoid.Checked) Then
            ' On Yes the form is deleted, the lists are refilled, and this control and Save are
            ' disabled until another form is selected.
            If (MsgBox("Are you sure you want to delete this 1095-B transaction?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "1095-B") = MsgBoxResult.Yes) Then
                Delete()
                Dim ParentForm As DataList = TryCast(Me.ParentForm, DataList)
                ParentForm.CollectingRecipients()
                ResetTaxData()
                bChange = False
                ParentForm.IrsForm1095BUC1.Enabled = False
                ParentForm.btnSave.Enabled = False
            Else
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the employee in the Filer dialog (a new employee of the payer when none is shown), then
    ''' shows the saved data and selects the employee's row again in the refilled lists.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtTaxpayerNo.Click, txtRecipientNameFirst.Click, txtRecipientNameMiddleInitial.Click,
        txtRecipientNameLast.Click, txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click, txtRecipientAddressCity.Click,
        txtRecipientAddressState.Click, txtRecipientAddressZip.Click

        Dim ParentForm As DataList = TryCast(Me.ParentForm, DataList)
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtRecipientNameLast.Text) Then
            Dim newRecipient As New Filer(Me._CurrMdiHostVM, Me._VM.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.FACARecipient)
            newRecipient.StartPosition = FormStartPosition.CenterParent
            newRecipient.ShowDialog(Me)
            ParentForm.CollectingRecipients()
            Return
        End If

        Dim rvm As New RecipientVM(Me._CurrMdiHostVM, Me._VM.CurrRecipientVm.ParentFilerVm, Me._VM.RecipientId)
        Dim Inputx As New Filer(Me._CurrMdiHostVM, Me._VM.CurrRecipientVm.ParentFilerVm, rvm, Filer.EntityTypeEnum.FACARecipient)
        Inputx.StartPosition = FormStartPosition.CenterParent
        Inputx.ShowDialog(Me)
        Me._VM.RetrievePayerData(payerId)
        Me._VM.RetrieveRecipientData(Me._VM.RecipientId, payerId)
        FillData()
        ParentForm.CollectingRecipients()
        Dim saved = Not String.IsNullOrEmpty(_VM.TransId)
        Dim grid = If(saved, ParentForm.dgvRecipFormsReadyForFiling, ParentForm.dgvRecipFormsNotReadyForFiling)
        For Each row As DataGridViewRow In grid.Rows
            If CInt(row.Cells(0).Value) = _VM.RecipientId AndAlso (Not saved OrElse row.Cells(2).Value.ToString() = _VM.TransId) Then
                grid.CurrentCell = row.Cells(1)
            End If
        Next
    End Sub

    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFederalNum.Click, txtFilerName.Click, txtFilerPhone.Click,
        txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerCity.Click, txtFilerAddressState.Click, txtFilerAddressZip.Click
        Dim rp1 As New FilerVm(Me._CurrMdiHostVM, payerId, String.Empty)
        Dim frm As New Filer(Me._CurrMdiHostVM, rp1, Nothing, Filer.EntityTypeEnum.FACAFiler)
        frm.GetData()
        frm.StartPosition = FormStartPosition.CenterParent
        frm.ShowDialog(Me)
        Me._VM.RetrievePayerData(payerId)
        FillPayerData()
    End Sub

End Class
