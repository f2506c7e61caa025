Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

''' <summary>
''' Payer and recipient list of one form type, beside the form's entry control. The left grid lists
''' recipients whose forms are not ready to file, the right one those that are; column 0 of both is
''' the recipient Id. For the 1096, the W-3 and the 1094-B it shows the payer's summary instead.
''' </summary>
Public Class DataList
    ''' <summary>
    ''' The host view model. Load binds its Filers list to the payer combo, and the constructor
    ''' hands it to the one entry control it creates.
    ''' </summary>
    Private ReadOnly _currMdiHostVm As MdiHostVM
    ''' <summary>
    ''' The recipient to select when the list opens. The two-argument constructor passes 0, and Load
    ''' only searches the grids when this is above 0.
    ''' </summary>
    Private ReadOnly _recipId As Integer

    ''' <summary>
    ''' The forms a 1096 summarizes (their menu texts).
    ''' </summary>
    Friend Shared ReadOnly Forms1096 As String() = {"1098", "1098-E", "1098-T", "1099-A", "1099-B", "1099-C", "1099-CAP",
        "1099-DIV", "1099-G", "1099-INT", "1099-LTC", "1099-MISC", "1099-R", "1099-S", "3922", "5498", "5498-ESA", "5498-SA", "W-2G"}

    ''' <summary>
    ''' Decides which entry control is made and whether the summary view replaces the grids. Its
    ''' enum description is the form text passed to the recipient query.
    ''' </summary>
    Public Property SelectedIrsForm As IrsFormType
    ''' <summary>
    ''' The payer that PayerChanged last applied. cboPayer_SelectedIndexChanged compares the new
    ''' selection with it and puts it back when the user keeps unsaved changes.
    ''' </summary>
    Public Property SelectedFiler As FilerVm
    Public selectdRecipName As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal currentMdiHostVm As MdiHostVM, ByVal formType As IrsFormType)
        Me.New(currentMdiHostVm, formType, 0)
    End Sub

    Public Sub New(ByVal currentMdiHostVm As MdiHostVM, ByVal formType As IrsFormType, ByVal recipId As Integer)
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
        SelectedIrsForm = formType
        _recipId = recipId
        ' The grid columns come from the designer; with generation off, binding a DataSource adds
        ' no extra columns for the bound data.
        dgvRecipFormsNotReadyForFiling.AutoGenerateColumns = False
        dgvRecipFormsReadyForFiling.AutoGenerateColumns = False
        dgvSummary.AutoGenerateColumns = False
        Text = Text & " - " & EnumUtil.GetEnumDescription(formType)
        ' At most one entry control is created, so FormUC returns that one. Types without a case,
        ' including the three summary types, leave FormUC Nothing.
        Select Case formType
            Case IrsFormType.Form1098
                IrsForm1098UC1 = New IrsForm1098UC With {.Name = "IrsForm1098UC1", .CurrentMdiHostVM = currentMdiHostVm}
            Case IrsFormType.Form1099Misc
                ucIrsForm1099misc = New IrsForm1099miscUC With {.Name = "ucIrsForm1099misc", .CurrentMdiHostVM = currentMdiHostVm}
            Case IrsFormType.Form1099R
                IrsForm1099RUC1 = New IrsForm1099RUC With {.Name = "IrsForm1099RUC1", .CurrentMdiHostVM = currentMdiHostVm}
            Case IrsFormType.FormW2
                ucIrsFormw2 = New IrsFormw2UC With {.Name = "ucIrsFormw2", .CurrentMdiHostVm = currentMdiHostVm}
            Case IrsFormType.Form1095B
                IrsForm1095BUC1 = New IrsForm1095BUC With {.Name = "IrsForm1095BUC1", .CurrentMdiHostVM = currentMdiHostVm}
            Case IrsFormType.FormW2C
                ucIrsFormW2C = New IrsFormW2CUC With {.Name = "ucIrsFormW2C", .CurrentMdiHostVM = currentMdiHostVm}
        End Select
        If FormUC IsNot Nothing Then pnlForm.Controls.Add(FormUC)
        pnlForm.Visible = FormUC IsNot Nothing
        ' The picker items are added for every summary type, though only the 1096 shows the
        ' picker. Load then selects the first item, and only the 1096 branch of ShowSummary reads
        ' it.
        If IsSummary Then
            gbxRecipients.Visible = False
            btnSave.Visible = False
            gbxSummary.Visible = True
            gbxSummary.Text = EnumUtil.GetEnumDescription(formType) & " Summary"
            lblSummaryForm.Visible = formType = IrsFormType.Form1096
            cboSummaryForm.Visible = formType = IrsFormType.Form1096
            cboSummaryForm.Items.AddRange(Forms1096)
        ElseIf FormUC Is Nothing Then
            lblNoEntry.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The entry control of the form type, or Nothing when the program has none. Its members are
    ''' called late bound: the form controls share their names but no interface.
    ''' </summary>
    Private ReadOnly Property FormUC As Object
        Get
            ' Because the constructor makes at most one control, the order of these checks does
            ' not matter. It falls back to IrsForm1098UC1, which is Nothing when no control was
            ' made.
            If ucIrsForm1099misc IsNot Nothing Then Return ucIrsForm1099misc
            If IrsForm1095BUC1 IsNot Nothing Then Return IrsForm1095BUC1
            If IrsForm1099RUC1 IsNot Nothing Then Return IrsForm1099RUC1
            If ucIrsFormw2 IsNot Nothing Then Return ucIrsFormw2
            If ucIrsFormW2C IsNot Nothing Then Return ucIrsFormW2C
            Return IrsForm1098UC1
        End Get
    End Property

    Private ReadOnly Property IsSummary As Boolean
        Get
            Return SelectedIrsForm = IrsFormType.Form1096 OrElse SelectedIrsForm = IrsFormType.FormW3 OrElse SelectedIrsForm = IrsFormType.Form1094B
        End Get
    End Property

    Private Sub DataList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The combo is bound before its handler is attached, so the selection made by binding runs
        ' no unsaved-changes check. PayerChanged is then called directly for that first payer.
        If FormUC IsNot Nothing Then FormUC.ResetWithoutRecipient()
        btnSave.Enabled = False
        cboPayer.DisplayMember = "LocationAndName"
        cboPayer.ValueMember = "Id"
        cboPayer.DataSource = _currMdiHostVm.Filers
        If cboSummaryForm.Items.Count > 0 Then cboSummaryForm.SelectedIndex = 0
        PayerChanged()
        AddHandler cboPayer.SelectedIndexChanged, AddressOf cboPayer_SelectedIndexChanged
        ' A matching row is made current in each grid where it appears. This highlights the row
        ' but does not raise CellClick, so the entry control stays unloaded until the user clicks.
        If _recipId > 0 Then
            For Each grid In {dgvRecipFormsNotReadyForFiling, dgvRecipFormsReadyForFiling}
                For Each row As DataGridViewRow In grid.Rows
                    If CInt(row.Cells(0).Value) = _recipId Then grid.CurrentCell = row.Cells(1)
                Next
            Next
        End If
    End Sub

    Private Sub cboPayer_SelectedIndexChanged(sender As Object, e As EventArgs)
        ' Stops re-entry: restoring SelectedFiler below, or picking the same payer again, returns
        ' here without asking.
        If cboPayer.SelectedItem Is SelectedFiler Then Return
        If Not ContinueWithoutSaving() Then
            ' The handler is detached while the old payer is restored, so the restore itself does
            ' not run this check again.
            RemoveHandler cboPayer.SelectedIndexChanged, AddressOf cboPayer_SelectedIndexChanged
            cboPayer.SelectedItem = SelectedFiler
            AddHandler cboPayer.SelectedIndexChanged, AddressOf cboPayer_SelectedIndexChanged
            Return
        End If
        PayerChanged()
    End Sub

    Private Sub PayerChanged()
        ' TryCast yields Nothing when no payer is selected, for example with an empty Filers list.
        ' The grids and entry control then keep their old contents.
        SelectedFiler = TryCast(cboPayer.SelectedItem, FilerVm)
        If SelectedFiler Is Nothing Then Return
        If IsSummary Then
            ShowSummary()
            Return
        End If
        ' The grids are refilled before the entry control moves to the payer. Save stays disabled
        ' until a recipient row is clicked.
        CollectingRecipients()
        If FormUC IsNot Nothing Then FormUC.SetNewViewModelByBtn(SelectedFiler.Id)
        btnSave.Enabled = False
    End Sub

    ''' <summary>
    ''' Refills both recipient grids for SelectedFiler and SelectedIrsForm.
    ''' </summary>
    Public Sub CollectingRecipients()
        If SelectedFiler Is Nothing Then Return
        Dim formType = EnumUtil.GetEnumDescription(SelectedIrsForm)
        ' Both queries take the payer Id and the form description and differ only in the ready
        ' flag: False fills the left grid, True the right.
        dgvRecipFormsNotReadyForFiling.DataSource = _BaseIrsFormVM.GetFormRecipients(SelectedFiler.Id, formType, False)
        dgvRecipFormsReadyForFiling.DataSource = _BaseIrsFormVM.GetFormRecipients(SelectedFiler.Id, formType, True)
    End Sub

    ''' <summary>
    ''' True when the shown form has no unsaved changes or the user lets them go.
    ''' </summary>
    Private Function ContinueWithoutSaving() As Boolean
        ' Having no entry control counts as having no changes.
        If FormUC Is Nothing OrElse Not FormUC.Changes() Then Return True
        Return MsgBox(StrDataEditedUpdate & vbCrLf & vbCrLf & "Continue without saving?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Text) = MsgBoxResult.Yes
    End Function

    Private Sub dgvRecipFormsNotReadyForFiling_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvRecipFormsNotReadyForFiling.CellClick
        ' A header click has RowIndex -1 and is ignored. If the user refuses to discard changes,
        ' the current form stays.
        If e.RowIndex < 0 OrElse FormUC Is Nothing OrElse Not ContinueWithoutSaving() Then Return
        ' A left-grid row loads by recipient and payer only. The ready grid below also passes
        ' column 2, which SaveForm matches against the form's TransId.
        FormUC.SetNewViewModel(CInt(dgvRecipFormsNotReadyForFiling.Rows(e.RowIndex).Cells(0).Value), SelectedFiler.Id)
        btnSave.Enabled = True
    End Sub

    Private Sub dgvRecipFormsReadyForFiling_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvRecipFormsReadyForFiling.CellClick
        If e.RowIndex < 0 OrElse FormUC Is Nothing OrElse Not ContinueWithoutSaving() Then Return
        Dim row = dgvRecipFormsReadyForFiling.Rows(e.RowIndex)
        FormUC.SetViewModel(CInt(row.Cells(0).Value), SelectedFiler.Id, row.Cells(2).Value.ToString())
        btnSave.Enabled = True
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        SaveForm()
    End Sub

    ''' <summary>
    ''' Saves the shown form; on success the lists are refilled and the saved form is shown again
    ''' from the ready list. False when nothing was saved.
    ''' </summary>
    Private Function SaveForm() As Boolean
        ' Save's result has three outcomes. Nothing means no save and no messages. A non-empty
        ' dictionary lists problems, shown in MessagePresenter. An empty dictionary means the form
        ' was saved.
        Dim messages As Dictionary(Of String, String) = FormUC.Save()
        If messages Is Nothing Then Return False
        If messages.Count > 0 Then
            Dim presenter As New MessagePresenter(messages)
            presenter.ShowDialog(Me)
            Return False
        End If
        ' The saved form's recipient and TransId are used to find its row in the refilled ready
        ' grid. They then reload the form through SetViewModel, the same call a click on that row
        ' makes.
        Dim recipientId As Integer = FormUC._VM.RecipientId
        Dim clientId As String = FormUC._VM.TransId
        CollectingRecipients()
        ' The loop does not stop at a match. If the recipient and TransId pair is unique, at most
        ' one row becomes current.
        For Each row As DataGridViewRow In dgvRecipFormsReadyForFiling.Rows
            If CInt(row.Cells(0).Value) = recipientId AndAlso row.Cells(2).Value.ToString() = clientId Then
                dgvRecipFormsReadyForFiling.CurrentCell = row.Cells(1)
            End If
        Next
        FormUC.SetViewModel(recipientId, SelectedFiler.Id, clientId)
        Return True
    End Function

    ''' <summary>
    ''' The 1096 totals of the picked form, the 1094-B transmittal or the W-3 totals, of SelectedFiler.
    ''' </summary>
    Private Sub ShowSummary()
        If SelectedFiler Is Nothing Then Return
        Dim summary As New DataTable
        summary.Columns.Add("Item")
        summary.Columns.Add("Amount")
        If SelectedIrsForm = IrsFormType.Form1096 Then
            ' A 1096 needs a picked form. With none selected it returns before dgvSummary is
            ' rebound, so the old summary stays.
            If cboSummaryForm.SelectedItem Is Nothing Then Return
            ' Only the first row of the 1096 query is read.
            Dim row = _BaseIrsFormVM.Get1096Summary(SelectedFiler.Id, cboSummaryForm.SelectedItem.ToString()).Rows(0)
            summary.Rows.Add("Total number of forms", row("TotalFormCount").ToString())
            ' Money turns DBNull into 0, so a total with no forms shows zero instead of failing.
            summary.Rows.Add("Federal income tax withheld", Money(row("FederalTaxWithheld")))
            summary.Rows.Add("Total amount reported with Form 1096", Money(row("TotalReportedAmount")))
        ElseIf SelectedIrsForm = IrsFormType.Form1094B Then
            ' Each result row adds five lines, so several rows repeat the block. No rows leaves
            ' only the column headers.
            For Each row As DataRow In IrsForm1095BVM.Get1094BSummary(SelectedFiler.Id).Rows
                summary.Rows.Add("1 Filer's name", row("P_NAME").ToString())
                summary.Rows.Add("2 Employer identification number (EIN)", DataEncryption.Decrypt(row("FEDERALID").ToString()))
                summary.Rows.Add("3 Name of person to contact", row("CompContactName").ToString())
                summary.Rows.Add("4 Contact telephone number", row("Phone").ToString())
                summary.Rows.Add("9 Total number of Forms 1095-B", row("TotalFormCount").ToString())
            Next
        Else
            ' The only summary type left here is the W-3, because IsSummary admits just three
            ' types.
            Dim dt = _BaseIrsFormVM.GetW3Summary(SelectedFiler.Id)
            If dt.Rows.Count = 0 Then
                ' With no W-2 data, only the count line is shown, as 0, with no amount lines.
                summary.Rows.Add("Number of W-2 forms", "0")
            Else
                Dim row = dt.Rows(0)
                summary.Rows.Add("Number of W-2 forms", row("W2number").ToString())
                ' Each pair holds the label shown and the column of the W-3 query it reads. A new
                ' line needs both.
                For Each item In {Tuple.Create("1 Wages, tips, other compensation", "SumWages"),
                                  Tuple.Create("2 Federal income tax withheld", "SumFedIncomeTWH"),
                                  Tuple.Create("3 Social security wages", "SumSSWages"),
                                  Tuple.Create("4 Social security tax withheld", "SumSSTWH"),
                                  Tuple.Create("5 Medicare wages and tips", "SumMedicareWagesTips"),
                                  Tuple.Create("6 Medicare tax withheld", "SumMedicareTWH"),
                                  Tuple.Create("7 Social security tips", "SumSSTips"),
                                  Tuple.Create("8 Allocated tips", "SumAllocatedTips"),
                                  Tuple.Create("10 Dependent care benefits", "SumDependentCareBenefits"),
                                  Tuple.Create("11 Nonqualified plans", "SumNonqualifiedPlans"),
                                  Tuple.Create("12a Deferred compensation", "SumCodeAmt"),
                                  Tuple.Create("16 State wages, tips, etc.", "SumStateWages"),
                                  Tuple.Create("17 State income tax", "SumStateIncome"),
                                  Tuple.Create("18 Local wages, tips, etc.", "SumLocalWages"),
                                  Tuple.Create("19 Local income tax", "SumLocalincome")}
                    summary.Rows.Add(item.Item1, Money(row(item.Item2)))
                Next
            End If
        End If
        ' A new table is built on each call and replaces the previous binding.
        dgvSummary.DataSource = summary
    End Sub

    Private Shared Function Money(ByVal value As Object) As String
        Return ValidationList.FormatNumber(If(IsDBNull(value), 0D, value), True)
    End Function

    ''' <summary>
    ''' This also fires when Load selects index 0, before any payer is set. ShowSummary returns then
    ''' because SelectedFiler is Nothing.
    ''' </summary>
    Private Sub cboSummaryForm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSummaryForm.SelectedIndexChanged
        ShowSummary()
    End Sub

    Private Sub DataList_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If FormUC Is Nothing OrElse Not FormUC.Changes() Then Return
        ' Yes saves, but the window stays open if SaveForm returns False (nothing saved or
        ' messages shown). No closes and drops the changes. Cancel keeps the window open.
        Select Case MsgBox("Save the changes to this form before closing?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, Text)
            Case MsgBoxResult.Yes
                If Not SaveForm() Then e.Cancel = True
            Case MsgBoxResult.Cancel
                e.Cancel = True
        End Select
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
