' Shows one filer's details and its recipient grid from a FilerVm, using an MdiHostVM for database
' lookups and for the dialogs it opens. Setting either property runs CopyVmToView, which returns
' early until both are set, so they can be assigned in either order. CopyVmToView fills the
' labels, looks up the country name, filters recipients by the search box and enables controls by
' whether the filer Id is 0. The button handlers open Filer or ExcelImport dialogs modally, then
' reload the filer's data and rebind the grid.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class FilerUC

  'Save a refernece to the VM
  Private _currMdiHostVm As MdiHostVM
  ''' <summary>
  ''' Filer shown by this control; most handlers read it without a null check, so it must be set
  ''' before the buttons are used.
  ''' </summary>
  Private _vm As FilerVm

  ''' <summary>
  ''' The setter adjusts grid bindings before copying to the view; the copy does nothing while
  ''' CurrentMdiHostVm is still Nothing.
  ''' </summary>
  Public Property CurrentFilerVm As FilerVm
    Get
      Return _vm
    End Get
    Set(value As FilerVm)
      _vm = value
      SetBindings()
      CopyVmToView()
    End Set
  End Property

  Public Sub CopyVmToView()
    ' Both view models are needed: _vm for the values and the host for the country lookup.
    If _vm Is Nothing Or MyClass.CurrentMdiHostVm Is Nothing Then
      'No data to show.
    Else
      Dim lvm = _vm
      Me.lblTaxId.Text = lvm.TaxId
      Me.lblFilerName1.Text = lvm.EntityName1
      Me.lblFilerName2.Text = lvm.EntityName2
      lblTotalRecipients.Text = lvm.CountOfRecipients
      Me.lblAddressLine1.Text = lvm.EntityAddress.AddressLines1and2
      Dim CountryCodeString = lvm.EntityAddress.CountryCode
      Dim CountryString As String
      ' Single quotes are doubled so that a code containing an apostrophe stays inside the SQL
      ' string literal.
      Dim CountryCodeQueryString As String = "Select Name FROM lkupCountry WHERE Code = '" & Replace(CountryCodeString, "'", "''") & "'"
      Dim dtCountry = CurrentMdiHostVm.GetDetails(CountryCodeQueryString)
      ' With no matching row the name is empty, so the line ends in ", ".
      CountryString = If(dtCountry.Rows.Count > 0, dtCountry.Rows(0).Item("Name").ToString, String.Empty)
      lblCityStateZip.Text = lvm.EntityAddress.CityProvincePostal & ", " & CountryString
      'CityProvincePostal would return ", , , " if there is no City, State, and Postal Code
      If lblCityStateZip.Text.Contains(", , ,") Then
        lblCityStateZip.Text = String.Empty
      End If
      Me.lblPhone.Text = lvm.Phone.Number
      Me.dgvRecipients.AutoGenerateColumns = False
      ' Reapplies the current search text so a refresh keeps the user's filter.
      SetListOfRecipients(Me.txtSearch.Text)

      ' Counted after filtering: with 9 matching rows the search box shows, with 8 or fewer it
      ' hides.
      If dgvRecipients.RowCount > 8 Then
        lbSearch.Visible = True
        txtSearch.Visible = True
      Else
        lbSearch.Visible = False
        txtSearch.Visible = False
      End If

      ' Id 0 is treated as a filer not yet saved, so details are hidden and the actions that need
      ' a stored filer are disabled.
      If _vm.Id = 0 Then
        'New Payer
        lblFilerName1.Visible = False
        lblFilerName2.Visible = False
        lblTaxId.Visible = False
        lblAddressLine1.Visible = False
        lblCityStateZip.Visible = False
        lblPhone.Visible = False
        lblTIN.Visible = False
        btnEditFilerDetails.Enabled = False
        btnRecipientEdit.Enabled = False
        cmdImport.Enabled = False
        btnNewRecipient.Enabled = False
      Else
        'Used existing Payer
        lblFilerName1.Visible = True
        lblFilerName2.Visible = True
        lblTaxId.Visible = True
        lblAddressLine1.Visible = True
        lblCityStateZip.Visible = True
        lblPhone.Visible = True
        lblTIN.Visible = True
        btnEditFilerDetails.Enabled = True
        btnRecipientEdit.Enabled = True
        cmdImport.Enabled = True
        btnNewRecipient.Enabled = True
      End If

    End If
  End Sub

  ''' <summary>
  ''' The setter also runs CopyVmToView, so the view updates once both view models are present.
  ''' </summary>
  Public Property CurrentMdiHostVm() As MdiHostVM
    Get
      Return _currMdiHostVm
    End Get
    Set(ByVal value As MdiHostVM)
      _currMdiHostVm = value
      CopyVmToView()
    End Set
  End Property

  ''' <summary>
  ''' Makes every binding on the grid push edits to its source on each property change rather than
  ''' on validation; skipped while no filer is set.
  ''' </summary>
  Private Sub SetBindings()
    If _vm IsNot Nothing Then
      For Each b As Binding In Me.dgvRecipients.DataBindings
        If b.DataSourceUpdateMode <> DataSourceUpdateMode.OnPropertyChanged Then b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
      Next
    End If
  End Sub

  Private Sub btnEditFilerDetails_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEditFilerDetails.Click
    ' Opens the Filer dialog in filer mode with no recipient, editing the current filer.
    Dim frm As New Filer(_currMdiHostVm, _vm, Nothing, Filer.EntityTypeEnum.Filer)

    ' For the AccessOnlyEmployee version the dialog is relabelled for a company, the state ID and
    ' kind/type fields are hidden, and the contact fields move up into the freed space.
    If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.AccessOnlyEmployee Then
      frm.Text = "Edit Company"
      frm.lbTaxId.Text = "Company TIN:"
      frm.optSSN.Enabled = False
      frm.lbPayerName.Text =  "Company Name:"
      frm.lbStateId.Visible = False
      frm.btStateId.Visible = False
      frm.lbKind.Visible = False
      frm.cboKindOfEmployer.Visible = False
      frm.lbType.Visible = False
      frm.cboKindOfPayer.Visible = False
      frm.lbContactName.Location = New Point(21, 8)
      frm.txtContactName.Location = New Point(120, 8)
      frm.lbContactEmail.Location = New Point(34, 27)
      frm.txtContactEmail.Location = New Point(120, 27)
      frm.Size = New Size(435, 405)
    End If
    ' Both combos are filled with key/description pairs from the enums before frm.GetData runs,
    ' showing the description and storing the key.
    frm.cboKindOfPayer.DataSource = LanraNix.Utilities.EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
    frm.cboKindOfPayer.DisplayMember = "Value"
    frm.cboKindOfPayer.ValueMember = "Key"
    frm.cboKindOfEmployer.DataSource = LanraNix.Utilities.EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
    frm.cboKindOfEmployer.DisplayMember = "Value"
    frm.cboKindOfEmployer.ValueMember = "Key"
    frm.GetData()
    frm.lbPhone.Font = New Font(frm.lbPhone.Font, FontStyle.Bold)
    frm.lbContactName.Font = New Font(frm.lbContactName.Font, FontStyle.Bold)
    frm.lbRecipientEmail.Visible = False
    frm.txtEmail.Visible = False
    frm.Width = 435
    frm.StartPosition = FormStartPosition.CenterParent
    frm.ShowDialog(Me)
    ' A reload value of 1 after the dialog closes triggers a refresh of the parent form and of
    ' this filer's data.
    If _vm.reload = 1 Then
      TryCast(Me.ParentForm, ManagePayersAndRecipients).rebind()
      Me.CurrentFilerVm.GetData(Me.CurrentFilerVm.Id)
      Dim fvm As FilerVm = Me.CurrentFilerVm.GetData(Me.CurrentFilerVm.Id)
      ' If the reload returns Nothing, the control falls back to a new FilerVm with an empty
      ' recipient list.
      If Not (fvm Is Nothing) Then
        dgvRecipients.DataSource = Me.CurrentFilerVm.Recipients
        Me.lblTotalRecipients.Text = Me.dgvRecipients.Rows.Count.ToString
      Else
        Me.CurrentFilerVm = New FilerVm
        Me.CurrentFilerVm.Recipients = New BindingList(Of RecipientVM)
      End If
      ' Reapplies the labels, search filter and control states to whatever filer is now current.
      Me.CopyVmToView()
    End If
  End Sub

  Private Sub cmdImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdImport.Click
    ' The import dialog runs modally. Afterwards the grid is rebuilt from recipients reloaded for
    ' this filer's Id.
    Dim f As New ExcelImport(_currMdiHostVm, _vm)
    f.ShowDialog()
    ' The data source is removed first, because WinForms will not let Rows.Clear run on a grid
    ' that is still bound.
    dgvRecipients.DataSource = Nothing
    dgvRecipients.Rows.Clear()
    dgvRecipients.Refresh()
    Me.CurrentFilerVm.GetPayerRecipientData(Me.CurrentFilerVm.Id)
    dgvRecipients.DataSource = Me.CurrentFilerVm.Recipients
    dgvRecipients.Refresh()
    ' The count comes from the unfiltered list, because the search text is not applied again here.
    lblTotalRecipients.Text = dgvRecipients.Rows.Count.ToString
  End Sub

  Private Sub ucRecipients_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRecipients.CellDoubleClick
    ' A double-click reuses the edit button's handler, including its single-selection check.
    btnRecipientEdit.PerformClick()
  End Sub

  Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
    SetListOfRecipients(Me.txtSearch.Text)
  End Sub

  Private Sub SetListOfRecipients(searchText As String)
    ' Case-insensitive substring match on two fields; empty text keeps every recipient. For
    ' example, "ab" matches a name containing "ABC". The result is a new List, so the grid shows a
    ' filtered copy rather than the BindingList.
    Me.dgvRecipients.DataSource = (From r As RecipientVM In _vm.Recipients
                              Where searchText = String.Empty _
                                OrElse
                  r.TaxIdAndEntityName.ToLower().Contains(searchText.ToLower()) _
                  OrElse r.AvailableCompanyName.ToLower().Contains(searchText.ToLower())
                              Select r).ToList
  End Sub

  Private Sub btnDeleteFiler_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDeleteFiler.Click
    MsgBox(String.Format("Are you sure you want to delete the Payer/Company '{0}' and all of its Recipient data?", _vm.LocationAndName), MsgBoxStyle.Critical, "Delete Payer and Recipients")
  End Sub

  Private Sub btnNewRecipient_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNewRecipient.Click

    ' Recipient dialog for a new entry (no RecipientVM passed), with checkSave set to "save".
    Dim objSubForm As New Filer(_currMdiHostVm, _vm, Nothing, Filer.EntityTypeEnum.Recipient)
    objSubForm.checkSave = "save"
    ' The dialog is shown only when a host view model exists; afterwards CopyVmToView rebuilds the
    ' grid and the control states.
    If _currMdiHostVm IsNot Nothing Then
      If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.AccessOnlyEmployee Then
        objSubForm.Text = "New Employee"
        objSubForm.lbTaxId.Text = "Employee TIN:"
        objSubForm.optEIN.Visible = False
        objSubForm.lbPayerName.Text = "Company Name:"
        objSubForm.lbAlternateName.Visible = False
        objSubForm.txtRecipientNameAlternate.Visible = False
        objSubForm.optSSN.Location = New Point( 255,23)
      End If
            objSubForm.Size = New Size(435, 405)
      objSubForm.StartPosition = FormStartPosition.CenterParent
      objSubForm.ShowDialog()
      CopyVmToView()
    End If

  End Sub

  Private Sub btnRecipientEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRecipientEdit.Click
          ' Editing needs exactly one selected row whose bound item is a RecipientVM.
          If dgvRecipients.Rows.Count > 0 AndAlso dgvRecipients.SelectedRows.Count = 1 Then
            Dim r As RecipientVM = TryCast(Me.dgvRecipients.SelectedRows(0).DataBoundItem, RecipientVM)
            If r IsNot Nothing Then
              Dim objSubForm As New Filer(_currMdiHostVm, _vm, r, Filer.EntityTypeEnum.Recipient)
              If _currMdiHostVm IsNot Nothing Then
            ' Here the employee labels depend on an exact match of the TaxSoftware string, whereas
            ' the other handlers check SoftwareVersion.
            If MyClass._currMdiHostVm.TaxSoftware = "2018 ACA Software by LanraNix" Then
                objSubForm.Text = "Edit Employee"
                objSubForm.lbTaxId.Text = "Employee TIN:"
                objSubForm.optEIN.Visible = False
                objSubForm.lbPayerName.Text = "Company Name:"
                objSubForm.lbAlternateName.Visible = False
                objSubForm.txtRecipientNameAlternate.Visible = False
                objSubForm.optSSN.Location = New Point(255, 23)
            End If
                            objSubForm.Size = New Size(435, 405)
                            objSubForm.lbRecipientName.Font = New Font(objSubForm.lbRecipientName.Font, FontStyle.Bold)
                            objSubForm.ShowDialog()
                            ' After the dialog closes, recipients are reloaded and bound as the
                            ' full list. Clearing a non-empty search box then raises TextChanged,
                            ' which replaces the source with an unfiltered List.
                            CurrentFilerVm.GetData(Me.CurrentFilerVm.Id)
                            dgvRecipients.DataSource = CurrentFilerVm.Recipients
                            dgvRecipients.Refresh()
                            lblTotalRecipients.Text = dgvRecipients.Rows.Count.ToString
                            txtSearch.Text = String.Empty
                            ' Same rule as in CopyVmToView: the search box is shown only when
                            ' there are more than 8 rows.
                            If dgvRecipients.RowCount > 8 Then
                                lbSearch.Visible = True
                                txtSearch.Visible = True
                            Else
                                lbSearch.Visible = False
                                txtSearch.Visible = False
                            End If
                        End If
                    End If
                End If
    End Sub

  Private Sub dgvRecipients_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRecipients.CellContentClick
  End Sub

  Private Sub lblTotalRecipients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTotalRecipients.Click

  End Sub

  Private Sub lblTaxId_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblTaxId.Click

  End Sub

  Private Sub FilerUC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
  End Sub

  ''' <summary>
  ''' Repaints the grid whenever any handler swaps its data source.
  ''' </summary>
  Private Sub dgvRecipients_DataSourceChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgvRecipients.DataSourceChanged
    dgvRecipients.Refresh()
  End Sub

  Private Sub dgvRecipients_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvRecipients.ColumnHeaderMouseClick
  End Sub
End Class
