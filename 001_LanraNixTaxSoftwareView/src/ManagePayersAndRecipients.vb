' Lets the user pick a filer from a grid, see its recipients in a details control, and add new
' filers through a modal dialog. The filer list lives in a MasterPayersVm built from the host view
' model. GetData refills that list, and the grid is bound to its Filers collection. Load fetches
' data only when the list is empty or a rollover is flagged. Load, Shown and rebind each clear the
' grid selection, so no filer's details appear until a row is clicked, which loads that filer's
' recipient data into a new FilerVm for the details control.
Imports System.Linq
Imports LanraNix.TaxSoftware.Common
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.EfileService
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.LookupVm
Imports LanraNix.Utilities

Friend Class ManagePayersAndRecipients
    Inherits System.Windows.Forms.Form
    Private ReadOnly _currMdiHostVm As MdiHostVM
    Private _SelectedFiler As FilerVm
    Private ReadOnly _vm As MasterPayersVm
    ''' <summary>
    ''' Starts True, is set True again at the end of Load, and is cleared by the first grid
    ''' selection change after that.
    ''' </summary>
    Dim _bIsLoading As Boolean = True
    ''' <summary>
    ''' Placeholder text for txtPayerName. cboCompany_Click treats it, like an empty box, as no
    ''' payer chosen.
    ''' </summary>
    Private Const Selectpayer As String = "Select Payer"

    Public Property SelectedFiler As FilerVm
        Get
            Return _SelectedFiler
        End Get
        Set(value As FilerVm)
            _SelectedFiler = value
        End Set
    End Property

    Public Sub New(ByVal currentMdiHostVm As MdiHostVM)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        ' ControlBox is off before Text gives the window its caption, and Mono then takes the caption
        ' out of the client area; setting the client size again keeps the designed one.
        ClientSize = ClientSize
        _currMdiHostVm = currentMdiHostVm
        ' Created once per form, so every reload refills the same Filers list that the grid binds
        ' to.
        _vm = New MasterPayersVm(currentMdiHostVm)
        ' For one specific software title, payer and recipient wording becomes company and
        ' employee, both on this form and inside the details control. Any other title keeps the
        ' designer text.
        If _currMdiHostVm.TaxSoftware = "2018 ACA Software by LanraNix" Then
            lbPayerList.Text = "Company:"
            btnNewPayer.Text = "Add New Company"
            Me.Text = "Manage Companies and Employees"

            ucFilerDetails.lbPayerDetails.Text = "Company Details:"
            ucFilerDetails.lbRecipientList.Text = "Employees:"
            ucFilerDetails.lbSearch.Text = "Search (Employees)"
            ucFilerDetails.cmdImport.Text = "Import Employees"
            ucFilerDetails.btnNewRecipient.Text = "Add Employees Manually"
            ucFilerDetails.btnRecipientEdit.Text = "View / Edit Employee"
        End If
    End Sub


    'UPGRADE_WARNING: Event cmdClose.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub cmdClose_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    'UPGRADE_WARNING: Event btnNewPayer.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub btnNewPayer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnNewPayer.Click

        ' Both entity arguments are Nothing, so the dialog opens for a new entry of the Filer
        ' entity type.
        Dim f As Filer = New Filer(_currMdiHostVm, Nothing, Nothing, Filer.EntityTypeEnum.Filer)
        ' This branch checks the SoftwareVersion permission, not the TaxSoftware string the
        ' constructor checks, so each relabeling can apply without the other. It disables the SSN
        ' option, hides the state ID and kind fields, moves the contact fields to the top and sets
        ' the dialog to 435 by 405.
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.EssentialAca Then
            f.Text = "New Company"
            f.lbTaxId.Text = "Company TIN:"
            f.optSSN.Enabled = False
            f.lbPayerName.Text = "Company Name:"

            f.lbStateId.Visible = False
            f.btStateId.Visible = False
            f.lbKind.Visible = False
            f.cboKindOfEmployer.Visible = False
            f.lbType.Visible = False
            f.cboKindOfPayer.Visible = False

            f.lbContactName.Location = New System.Drawing.Point(21, 8)
            f.txtContactName.Location = New System.Drawing.Point(120, 8)

            f.lbContactEmail.Location = New System.Drawing.Point(34, 27)
            f.txtContactEmail.Location = New System.Drawing.Point(120, 27)
            f.Size = New System.Drawing.Size(435, 405)
        End If
        f.StartPosition = FormStartPosition.CenterParent
        f.lbPhone.Font = New System.Drawing.Font(f.lbPhone.Font, FontStyle.Bold)
        ' ShowDialog blocks, so the refresh below runs after the dialog closes, whatever the user
        ' did in it.
        f.ShowDialog()

        ' After the dialog closes, the list is reloaded and no row stays selected. The details pane
        ' gets an empty FilerVm with the recipient actions disabled until a filer is clicked again.
        rebind()
        ' Guards against indexing row 0 of an empty grid.
        If (dgvFiler.Rows.Count > 0) Then
            dgvFiler.Rows(0).Selected = False
        End If
        ucFilerDetails.CurrentFilerVm = New FilerVm()
        ucFilerDetails.CurrentMdiHostVm = _currMdiHostVm
        ucFilerDetails.lblTIN.Visible = False
        ucFilerDetails.txtSearch.Text = String.Empty
        ucFilerDetails.btnNewRecipient.Enabled = False
        ucFilerDetails.cmdImport.Enabled = False
        ucFilerDetails.btnRecipientEdit.Enabled = False
    End Sub
    'UPGRADE_WARNING: Event cmdTaxForm.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub cmdTaxForm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTaxForm.Click
        ' With no filers the click is ignored. Otherwise this form closes first, and then the
        ' host's popup menu is made visible.
        If Me.dgvFiler.Rows.Count = 0 Then
            Exit Sub
        End If

        cmdClose_Click(eventSender, eventArgs)
        My.Forms.MdiHost.mnuPopup1.Visible = True
    End Sub


    Private Sub btnReloadData_Click(sender As System.Object, e As System.EventArgs) Handles btnReloadData.Click
        Me.GetData()
    End Sub

    Private Sub cboCompany_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles cboCompany.SelectedValueChanged
        txtPayerName.Text = cboCompany.Text
    End Sub

    Private Sub MasterPayers_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Top = 0
        Me.Left = 0


        ' Must be off before DataSource is set, so the grid keeps only its designer columns
        ' instead of adding one per property of the filer items.
        Me.dgvFiler.AutoGenerateColumns = False

        MdiParent = My.Forms.MdiHost

        ' The rollover flag is reset after the fetch, so later opens reuse the already loaded list
        ' until the flag is set again.
        If _vm.Filers.Count = 0 OrElse _BaseVM.bRollover Then
            Me.Cursor = Cursors.WaitCursor
            GetData()
            _BaseVM.bRollover = False
            Me.Cursor = Cursors.Default

        End If


        dgvFiler.DataSource = _vm.Filers

        ' Clearing the selection and deselecting row 0 keeps the first filer from looking chosen
        ' while the details pane is still empty.
        dgvFiler.ClearSelection()
        If _vm.Filers.Count > 0 Then
            dgvFiler.Rows(0).Selected = False
        End If
        txtPayerName.Text = Selectpayer
        _bIsLoading = True
        MyMsg.FlushMemory()
    End Sub
    ''' <summary>
    ''' Refetches through GetData, rebinds the grid to _vm.Filers and clears the selection. It is
    ''' also called after the new-filer dialog closes.
    ''' </summary>
    Public Sub rebind()
        GetData()
        dgvFiler.DataSource = _vm.Filers
        dgvFiler.ClearSelection()
    End Sub
    Private Sub dgvFiler_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles dgvFiler.SelectionChanged
        txtPayerName.Text = cboCompany.Text
        If _bIsLoading Then
            _bIsLoading = False
        End If
    End Sub

    Private Sub cboCompany_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboCompany.SelectedIndexChanged
        txtPayerName.Text = cboCompany.Text
    End Sub
    Private Sub ucFilerDetails_Load(sender As System.Object, e As System.EventArgs) Handles ucFilerDetails.Load


    End Sub

    Private Sub cboCompany_Click(sender As System.Object, e As System.EventArgs) Handles cboCompany.Click
        ' The grid is enabled and rebound only when the text box holds a real name (neither empty
        ' nor the placeholder) and the combo has an item selected (index above -1).
        If txtPayerName.Text <> "" AndAlso txtPayerName.Text <> Selectpayer AndAlso cboCompany.SelectedIndex > -1 Then

            dgvFiler.Enabled = True
            dgvFiler.DataSource = _vm.Filers
        End If
    End Sub

    Private Sub cboCompany_GotFocus(sender As System.Object, e As System.EventArgs) Handles cboCompany.GotFocus
        ' Puts the placeholder back so that an empty box is not treated as a chosen name.
        If txtPayerName.Text = "" Then
            txtPayerName.Text = Selectpayer
        End If
    End Sub

    Private Sub cboCompany_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cboCompany.KeyDown


    End Sub

    Private Sub cboCompany_MouseClick(sender As Object, e As MouseEventArgs) Handles cboCompany.MouseClick


    End Sub

    Private Sub cboCompany_DropDownClosed(sender As Object, e As System.EventArgs) Handles cboCompany.DropDownClosed

    End Sub

    Private Sub ManagePayersAndRecipients_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' Selection is cleared again once the form is visible, since the grid can set a current
        ' cell when it is first displayed after Load.
        dgvFiler.CurrentCell = Nothing
        dgvFiler.ClearSelection()
    End Sub

    Private Sub dgvFiler_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFiler.CellContentClick

    End Sub
    Private Sub dgvFiler_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFiler.CellClick
        Try

            ' A header click does nothing; any failure here is shown in a message box and leaves the
            ' details pane unchanged.
            If e.RowIndex < 0 Then Exit Sub
            ' colFilerId holds the filer's numeric id: for a cell showing "42", CInt gives 42 and
            ' GetPayerRecipientData(42) fills the new FilerVm. An empty or non-numeric value
            ' throws and lands in the Catch.
            Dim sCurrentEin As String = dgvFiler.Rows(e.RowIndex).Cells("colFilerId").Value.ToString()
            Dim vm As New FilerVm()

            Me.Cursor = Cursors.WaitCursor
            vm.GetPayerRecipientData(CInt(sCurrentEin))
            Me.Cursor = Cursors.Default

            ' The details control gets a new FilerVm on every click, along with the host view
            ' model, and its search box is emptied for the newly chosen filer.
            ucFilerDetails.CurrentFilerVm = vm
            ucFilerDetails.CurrentMdiHostVm = _currMdiHostVm
            ucFilerDetails.lblTIN.Visible = True
            ucFilerDetails.txtSearch.Text = String.Empty

            MyMsg.FlushMemory()
        Catch ex As Exception
            MsgBox(ex.Message, , "Manage Payers/Recipients")
        Finally
            ' Runs on both the success and the failure path, so a failed load does not leave the
            ' wait cursor showing.
            Me.Cursor = Cursors.Default
        End Try


    End Sub


#Region "Old Code"



    ''' <summary>
    ''' Refills _vm.Filers. The reload button, Load and rebind all reach the data through here.
    ''' </summary>
    Public Sub GetData()
        _vm.GetData()
    End Sub

    Public Sub CopyVmToView()
        If cboCompany.InvokeRequired Then
        Else

        End If
    End Sub
#End Region


End Class
