' Runs the prior-year rollover dialog. It finds last year's data file or lets the user browse to
' it, then links that file's payers, recipients, e-file accounts and state IDs through a
' RolloverDataVM. It then copies either every payer, or one chosen payer with its recipients, into
' the current database. Load sets up the wording fields and opens a found prior-year location at
' once. cmdOpen_Click is the hub that Load, the Browse button and both option buttons call back
' into. The _vmPopup field is recreated on each open and carries the linked data to the import,
' selection and done handlers, so those need an earlier open.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Friend Class RollOverData
    Inherits System.Windows.Forms.Form
    Public Sub GetData()
    End Sub

    ''' <summary>
    ''' The dialog title shows the prior-year version and database name from a fresh RolloverDataVM,
    ''' and the dialog starts in that model's local directory.
    ''' </summary>
    Private Sub cmdBrowse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowse.Click

        Dim _rollOverVM As New RolloverDataVM
        MainCommonDialogOpen.Title = String.Format("Open {0} File ({1})", _rollOverVM.GetPriorYearVersion(), _rollOverVM.PriorDB)
        Me.MainCommonDialogOpen.DefaultExt = ".db"
        MainCommonDialogOpen.InitialDirectory = _rollOverVM.LocalDirectory
        MainCommonDialogOpen.Filter = "Data File (*.db;*.mdf) |*.db;*.mdf"
        MainCommonDialogOpen.FilterIndex = 1
        ' Cleared so that an empty FileName after ShowDialog means nothing was picked and txtPath
        ' keeps its previous value.
        MainCommonDialogOpen.FileName = ""
        ' Errors raised in cmdOpen_Click are also caught here, so any failure while loading is
        ' reported at L0.
        On Error GoTo L0
        MainCommonDialogOpen.ShowDialog()
        If (Not MainCommonDialogOpen.FileName = String.Empty) Then
            txtPath.Text = MainCommonDialogOpen.FileName
        End If

        ' Runs even after a cancelled dialog; with an empty txtPath, cmdOpen_Click skips the
        ' linking and only refreshes the list layout.
        cmdOpen_Click(eventSender, eventArgs)
        Exit Sub

L0:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Import Prior Year Data")
        ' Resets the status line and brings back the path box width and Browse button so the user
        ' can pick another file.
        lblMessage.Text = ""
        lblMessage.Refresh()
        txtPath.Width = 330
        cmdBrowse.Visible = True
    End Sub

    ''' <summary>
    ''' Uses a new model rather than _vmPopup, which stays Nothing until cmdOpen_Click has run with
    ''' a path.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Dim _rollOverVM As New RolloverDataVM
        _rollOverVM.UpdatePriorYearImportWhenExit(Me.txtPath.Text)
        ' Closed first: under Mono only closing gives the main window back from ShowDialog.
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Does the same exit step as cmdClose, plus CheckIsRegistration on the model from the last
    ''' open; a RegistrationNeeded event from it is handled by _vmPopup_RegistrationNeeded before
    ''' the form closes.
    ''' </summary>
    Private Sub cmdDone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDone.Click
        Dim _rollOverVM As New RolloverDataVM
        _rollOverVM.UpdatePriorYearImportWhenExit(Me.txtPath.Text)
        _vmPopup.CheckIsRegistration()
        ' Closed first: under Mono only closing gives the main window back from ShowDialog.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Links the prior-year file in stages (business entity, payers, recipients, e-file, state ID).
    ''' An empty message from the entity or payer stage rejects the file and shows Browse again.
    ''' Results are bound to the grids and to whichever list matches the checked option.
    ''' </summary>
    Private Sub cmdOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpen.Click
        Dim ii As Integer
        Dim oPayers As Object
        Dim oRecipients As Object

        ' Must run before binding: _bPayerExists decides below whether the all-payers option is
        ' offered.
        CheckCurrentDb() 'Check if current DB has the Payer table

        If txtPath.Text <> "" Then
            ' Unbinds and empties both lists and all three grids, so rows from an earlier file
            ' don't mix with this one.
            ClearCompanyList()

            lblMessage.Text = "Connect " & _lastYearDb & " Data..."
            lblMessage.Refresh()

            ' Because _vmPopup is a WithEvents field, reassigning it moves the RegistrationNeeded
            ' handler to the new instance.
            _vmPopup = New RolloverDataVM
            Dim payerMsg = _vmPopup.LinkPreviousBusinessEntity(txtPath.Text, Nothing)
            If payerMsg = String.Empty Then
                MsgBox("Please select other tax database.", Title:="Import Prior Year Data")
                lblMessage.Text = ""
                lblMessage.Refresh()

                txtPath.Width = 330
                cmdBrowse.Visible = True
                Exit Sub
            End If


            ' Fills oPayers by reference; the same object later backs dgvPayers and whichever list
            ' box is active.
            Dim strMsg As String = _vmPopup.LinkPreviousPayers(txtPath.Text, oPayers)
            If strMsg <> String.Empty Then
                dgvPayers.DataSource = oPayers 'This query is to check if payer information has been imported before or not.
                dgvPayers.Refresh()

                lblMessage.Text = "Payers:  " & strMsg
                lblMessage.Refresh()

                Dim recipientMsg = _vmPopup.LinkPreviousRecipients(txtPath.Text, oRecipients)
                If recipientMsg <> String.Empty Then
                    dgvRecipients.DataSource = oRecipients
                    dgvRecipients.Refresh()
                Else

                    dgvRecipients.Rows.Clear()
                    dgvRecipients.Refresh()
                End If

                Dim oEfile As Object

                ' The return values of the e-file and state ID links aren't checked here.
                _vmPopup.LinkPreviousEfile(txtPath.Text, oEfile)
                dgvEfile.DataSource = oEfile
                dgvEfile.Refresh()


                Dim oStateId As Object

                _vmPopup.LinkPreviousStateId(txtPath.Text, oStateId)

                ' When the current database already has a Payer table, only single-payer import is
                ' offered. Checking optSingleCompany here raises its CheckedChanged, whose guard
                ' skips a reload because optAllCompanies was just disabled.
                If (_bPayerExists = True) Then
                    optAllCompanies.Enabled = False
                    optSingleCompany.Enabled = True
                    optSingleCompany.Checked = True

                    lblMessage.Text = ""
                    lblMessage.Refresh()

                Else
                    ' The binding below depends on which option is already checked; with neither
                    ' checked, neither list is bound.
                    optAllCompanies.Enabled = True
                    optSingleCompany.Enabled = True
                    lblMessage.Text = "Select " & strAllFilers & " or " & strSingleFiler & " to import"
                    lblMessage.Refresh()
                End If

                If (optAllCompanies.Checked) Then
                    lstCompanies.DataSource = oPayers
                    lstCompanies.DisplayMember = "TaxIdAndName"
                    lstCompanies.ValueMember = "CompanyId"
                ElseIf optSingleCompany.Checked Then
                    ' Binding a ListBox selects its first item, so the selection is cleared to
                    ' make the user pick a payer, which lstCompany_Click then checks with
                    ' PayerExist.
                    lstCompany.DataSource = oPayers
                    lstCompany.DisplayMember = "TaxIdAndName"
                    lstCompany.ValueMember = "CompanyId"
                    lstCompany.ClearSelected()
                    lstCompany.SelectedIndex = -1
                End If
            ElseIf strMsg = String.Empty Then
                MsgBox("Please select other tax database.", Title:="Import Prior Year Data")
                lblMessage.Text = ""
                lblMessage.Refresh()

                txtPath.Width = 330
                cmdBrowse.Visible = True
                Exit Sub
            End If

        End If
        ' Reached on every path that doesn't reject the file, including an empty txtPath.
        txtPath.Width = 330
        cmdBrowse.Visible = True

        ' Checking optSingleCompany here can raise its CheckedChanged and, while optAllCompanies
        ' is enabled, a nested reload through this method.
        If lstCompany.Items.Count > 0 Then
            lstCompanies.Visible = False
            lstCompany.Visible = True
            optSingleCompany.Checked = True
            lblDatabase.Text = String.Format("Please select a {0} from the list below to roll over.", strFiler)
            lblDatabase.Refresh()

            ii = lstCompany.Items.Count
            ' strFilers is a label prefix, so 12 payers in payer mode show as "Total Payers:  12".
            lblMessage.Text = String.Format("{0}{1}", strFilers, CStr(ii))
            lblMessage.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Copies from the file linked by the last cmdOpen_Click through _vmPopup. All mode copies
    ''' every payer, then all recipients, then the preparer e-file account, and then swaps the
    ''' import picture and shrinks the form. Single mode copies the selected payer and only its
    ''' recipients.
    ''' </summary>
    Private Sub cmdImport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdImport.Click

        If optAllCompanies.Checked Then 'user selects all platerss to be imported
            ' Each status text is refreshed at once because the copy calls block the UI thread,
            ' and the label would otherwise not repaint until they finish.
            lblMessage.Text = String.Format("Import {0} Data...", _lastYearDb)
            lblMessage.Refresh()
            lblMessage.Text = "Copy payer data..."
            lblMessage.Refresh()
            _vmPopup.CreateBusinessEntityAllPayers()         'query for business entity table copy

            lblMessage.Text = "Copy recipient data..."
            lblMessage.Refresh()
            _vmPopup.CreateBusinessEntityAllRecipients()                'Create BusinessEntity for Recipient
            _vmPopup.CreateEfileAccountforPreparer()

            lblMessage.Text = String.Format("{0} data has been imported.", _lastYearDb)
            lblMessage.Refresh()
            'If the form needs to stay on tabpanel
            picImport_0.Visible = False
            picImport_1.Visible = True
            Me.Height = 270 'resize the form when the form lands
        End If

        If optSingleCompany.Checked Then
            ' Single mode needs a selection; lstCompany_Click has already disabled Import for a
            ' payer that is present in the current database.
            If lstCompany.SelectedIndex = -1 Then
                StringUtil.RetVar = MyMsg.xMsgBox(String.Format("Please select a {0} from the list to import.", strFiler), "Import Prior Year Data", MyMsg.FlagType.mbs_exclamation, MyMsg.DefaultButton.mbs_button1, 0, 0, "", "", "OK", Nothing, 0)
                Exit Sub
            End If

            _vmPopup.ResetBusinessEntityDescription()         'set description to null.  Description is not used.
            lblMessage.Text = String.Format("Copy {0} data...", strFiler)
            lblMessage.Refresh()

            ' The ValueMember is CompanyId, so this id selects both the payer and its recipients.
            Dim compID = lstCompany.SelectedValue.ToString()
            _vmPopup.CreateBusinessEntitySinglePayer(compID)  'create payer or company
            lblMessage.Text = "Copy recipient data..."
            lblMessage.Refresh()
            _vmPopup.CreateBusinessEntityRecipientsOfOnePayer(compID)    'Create a business entity for each recipient

            'check if this preparer account has been inserted before.
            _vmPopup.CreateEfileAccountforPreparer()

            lblMessage.Text = String.Format("One {0} rolled over.", strFiler)
            lblMessage.Refresh()

            dgvPayers.Refresh()
            dgvRecipients.Refresh()

            ' Only deselects the imported payer, which stays in the list; the index reset means
            ' another import needs a fresh click.
            lstCompany.SelectedItems.Remove(lstCompany.SelectedItem)
            lstCompany.Refresh()
            lstCompany.SelectedIndex = -1

            lblMessage.Text = String.Format("{0}{1}", strFilers, CType(lstCompany.Items.Count, String))
            lblMessage.Refresh()
            MsgBox(String.Format("One {0} is rolled over.", strFiler), MsgBoxStyle.Information, "Roll Over Data")

        End If

        ' Tells the shared base view model that a rollover ran; skipped only when single mode had
        ' no selection.
        ViewModel._BaseVM.bRollover = True
    End Sub
    ''' <summary>
    ''' Takes the wording from the option button text, then tries the known prior-year location. A
    ''' found path is opened at once with Browse hidden; otherwise the user is told to browse.
    ''' </summary>
    Private Sub frmImport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vm As New RolloverDataVM
        ' _lastYearDb is a String, so the year minus one is converted implicitly; it only feeds
        ' status text.
        _lastYearDb = ViewModel._BaseVM.SoftwareTaxYear - 1
        ' If the caption is "All Payers", strFiler becomes "payer" and the counts read "Total
        ' Payers:  n"; any other caption switches to company and employee wording.
        If optAllCompanies.Text = "All Payers" Then
            strFiler = strPayer
            strFilers = "Total Payers:  "
            strPayees = "Total Payees:  "
        Else
            strFiler = strCompany
            strFilers = "Total Companies:  "
            strPayees = "Total Employees:  "
        End If

        strAllFilers = optAllCompanies.Text
        strSingleFiler = optSingleCompany.Text
        lstCompany.Visible = True 'make the list box visible by default
        lstCompanies.Visible = False
        lblHeader.Text = "All previous year data has been imported successfully."
        lblHeader.Refresh()

        Me.Text = "Prior Year Data Import"
        lblDatabase.Text = "There is more than one software data file on your computer." & vbNewLine
        lblDatabase.Text = lblDatabase.Text & "Click Browse to locate the data file (" & vm.PriorDB & ") you want to import."
        _strSingleMsg = "Select a " & strFiler & " from the list then click IMPORT to roll over."
        If txtPath.Text = "" Then
            Dim curDir = vm.DisplayPriorYearLocation()
            ' The literal "Not Found" is the result compared here as meaning no location was
            ' found.
            If (Not curDir = "Not Found") Then
                txtPath.Text = curDir
            Else 'Client can not find the prior data, let them browse to the prior year data file
                Dim msg As String = "No prior year tax software found." & vbNewLine
                ' The message box shows only the first sentence, while the label also gets the
                ' browse instruction.
                MsgBox(msg, MsgBoxStyle.Information, Title:="Import Prior Year Data")
                msg = msg & "Click Browse to locate the data file (" & vm.PriorDB & ") you want to import."
                lblDatabase.Text = msg
                Exit Sub
            End If

        End If

        If txtPath.Text <> "" Then
            lblDatabase.Text = _strSingleMsg
            lblDatabase.Refresh()
            cmdBrowse.Visible = False
            ' Opens the found file as if the user had pressed Open.
            cmdOpen_Click(sender, e)
        End If

    End Sub

    Private Sub lstCompanies_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstCompanies.SelectedIndexChanged
    End Sub

    Private Sub lstCompanies_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstCompanies.DoubleClick
    End Sub

    ''' <summary>
    ''' Shows the recipients of the selected payer. Non-numeric ids are ignored, and an empty
    ''' message clears the grid and status line.
    ''' </summary>
    Private Sub lstCompany_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstCompany.SelectedIndexChanged
        Dim i As Integer
        Dim j As String
        Dim oData As Object
        Dim strMsg As String
        If Not lstCompany.SelectedIndex = -1 Then
            j = lstCompany.SelectedValue.ToString
            If IsNumeric(j) Then
                strMsg = _vmPopup.ListOfRecipientsPerPayer(j, oData)
                If strMsg <> String.Empty Then
                    dgvRecipients.DataSource = oData
                    dgvRecipients.Refresh()
                    ' Example: 4 grid rows hold 3 recipients plus the blank new row, so the label
                    ' reads the payee prefix followed by 3.
                    i = dgvRecipients.RowCount - 1 'last row is blank row
                    lblMessage.Text = strPayees & CType(i, String)
                    lblMessage.Refresh()
                Else
                    dgvRecipients.DataSource = Nothing
                    dgvRecipients.Rows.Clear()
                    dgvRecipients.Refresh()
                    lblMessage.Text = String.Empty
                    lblMessage.Refresh()
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking. With a path, it reloads the file so lstCompanies gets
    ''' bound, because cmdOpen_Click binds it only while this option is checked. It then selects
    ''' every entry, enables Import and shows the totals.
    ''' </summary>
    Private Sub optAllCompanies_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAllCompanies.CheckedChanged
        Dim ii As Integer
        If txtPath.Text <> "" Then
            lstCompany.DataSource = Nothing

            lblDatabase.Text = _strSingleMsg
            lblDatabase.Refresh()
            cmdOpen_Click(eventSender, eventArgs)
        End If
        If lstCompanies.Items.Count > 0 Then
            lstCompanies.Visible = True
            lstCompany.Visible = False
            For ii = 0 To lstCompanies.Items.Count - 1
                lstCompanies.SetSelected(ii, True)
            Next
            optAllCompanies.Checked = True
            cmdImport.Enabled = True
            lblDatabase.Text = "Click Import to roll over all prior year data."
            lblDatabase.Refresh()
            DisplayTotalRecords()
        End If
    End Sub

    ''' <summary>
    ''' Reloads only while optAllCompanies is enabled, that is, when the current database had no
    ''' Payer table; Import stays disabled until lstCompany_Click approves a selection.
    ''' </summary>
    Private Sub optSingleCompany_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSingleCompany.CheckedChanged

        If txtPath.Text <> "" AndAlso optAllCompanies.Enabled AndAlso txtPath.Text <> "" Then
            lstCompanies.DataSource = Nothing

            lblDatabase.Text = _strSingleMsg
            lblDatabase.Refresh()
            cmdOpen_Click(eventSender, eventArgs)
            cmdImport.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' DataSource is set to Nothing before Items.Clear because a ListBox's Items can't be changed
    ''' while it is data-bound.
    ''' </summary>
    Private Sub ClearCompanyList()
        lstCompanies.DataSource = Nothing
        lstCompany.DataSource = Nothing
        dgvPayers.DataSource = Nothing
        dgvRecipients.DataSource = Nothing
        dgvEfile.DataSource = Nothing


        If lstCompany.Items.Count > 0 Then
            lstCompany.Items.Clear()
        End If
        If lstCompanies.Items.Count > 0 Then
            lstCompanies.Items.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Called at each open, so the all-payers lock matches the current database at that moment.
    ''' </summary>
    Private Sub CheckCurrentDb()
        _bPayerExists = False
        Dim viewmodel As New RolloverDataVM
        _bPayerExists = viewmodel.PayerTableExist()

    End Sub
    ''' <summary>
    ''' The payer count comes from lstCompanies, which holds every payer in all mode. The payee
    ''' count subtracts the grid's blank new row, and an empty grid gives 0 rather than -1.
    ''' </summary>
    Private Sub DisplayTotalRecords()


        Dim iPayers As Integer
        Dim iPayees As Integer

        iPayers = lstCompanies.Items.Count
        If dgvRecipients.RowCount > 0 Then
            iPayees = dgvRecipients.RowCount - 1 'last row is blank row
        Else
            iPayees = 0
        End If

        lblMessage.Text = strFilers & CType(iPayers, String) & vbNewLine
        lblMessage.Text = lblMessage.Text & strPayees & CType(iPayees, String)
        lblMessage.Refresh()

        lblTotalPayers.Text = CStr(iPayers)
        lblTotalPayers.Refresh()

        lblTotalPayees.Text = CStr(iPayees)
        lblTotalPayees.Refresh()

    End Sub
    ''' <summary>
    ''' Unbinds the lists and grids on close; a failure is shown but doesn't block the close, since
    ''' Cancel stays False.
    ''' </summary>
    Private Sub RollOverData_FormClosing(sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ClearCompanyList()
            e.Cancel = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' When PayerExist reports the payer already in the current database, Import is disabled and
    ''' the user is told; otherwise Import is enabled.
    ''' </summary>
    Private Sub lstCompany_Click(sender As Object, e As System.EventArgs) Handles lstCompany.Click

        If lstCompany.Items.Count <> 0 AndAlso Not IsNothing(lstCompany.SelectedValue) Then

            Dim payerId = lstCompany.SelectedValue.ToString()
            Dim result = _vmPopup.PayerExist(payerId)
            Dim errMsg = "This " & strFiler & " is already in the current database."
            If result Then
                cmdImport.Enabled = False
                MsgBox(errMsg, MsgBoxStyle.Information, "Import Prior Year Data")
                Exit Sub
            End If
            cmdImport.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Raised by the current _vmPopup model; shown modally, so the done step waits until
    ''' registration closes.
    ''' </summary>
    Private Sub _vmPopup_RegistrationNeeded(sender As Object, e As EventArgs) Handles _vmPopup.RegistrationNeeded
        Dim registration As New frmRegistration
        registration.ShowDialog()
    End Sub

    Private Sub RollOverData_Leave(sender As Object, e As EventArgs) Handles Me.Leave
    End Sub

    Private Sub lstCompany_BindingContextChanged(sender As Object, e As System.EventArgs) Handles lstCompany.BindingContextChanged

    End Sub
    ''' <summary>
    ''' The single-payer instruction is built in Load from strFiler and reused as lblDatabase text
    ''' whenever an option reloads the file.
    ''' </summary>
    Dim _strSingleMsg As String
    Private _bPayerExists As Boolean
    ''' <summary>
    ''' Set in cmdOpen_Click to a RolloverDataVM; WithEvents lets _vmPopup_RegistrationNeeded follow
    ''' each new instance.
    ''' </summary>
    Private WithEvents _vmPopup As BaseFormPopup
    Private ReadOnly _currMdiHostVm As ViewModel.MdiHostVM
    Private _lastYearDb As String
    ''' <summary>
    ''' strFiler is the singular noun used in messages; strFilers and strPayees are count-label
    ''' prefixes; all three are set in Load from the option text.
    ''' </summary>
    Dim strFiler As String
    Dim strFilers As String
    Dim strPayer As String = "payer"
    Dim strCompany As String = "company"
    ''' <summary>
    ''' The option captions are kept for the selection prompt that cmdOpen_Click shows when both
    ''' options are enabled.
    ''' </summary>
    Private strSingleFiler As String
    Private strAllFilers As String
    Private strpayee As String
    Private strPayees As String
End Class
