' Runs a WinForms dialog that imports recipients or tax-form records for one payer from an Excel
' workbook, makes blank Excel templates, and deletes every recipient and form of a payer. Choosing
' a payer or a form in the combo boxes calls GetNewVM, which picks the import view model kept in
' _vm, or leaves it Nothing when the payer fails that form's checks. The import button then drives
' _vm through a fixed order of steps: read the file, delete old data when overwriting, validate,
' collect errors, drop error rows, save rows, then update the tax forms. _vm and _currFilerVm are
' shared by all handlers, so both combo boxes must be set before importing or resetting.
Option Strict Off
Option Explicit On
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports System.Data.SQLite

Friend Class ExcelImport
#Region "Parameters"

    Private ReadOnly _currMdiHostVm As MdiHostVM
    Private _currFilerVm As FilerVm
    ''' <summary>
    ''' Import view model for the form now selected in cboTaxForm. GetNewVM replaces it each time
    ''' the payer or form changes, and Nothing means no import is possible for the current choice.
    ''' </summary>
    Private _vm As _BaseExcelImport
    ''' <summary>
    ''' Rows left in dtExcelImport after error rows are dropped; set once per import and shown in
    ''' the closing summary.
    ''' </summary>
    Private _countOfImportRecords As Integer
    ''' <summary>
    ''' Rows in the error table returned by the view model for the last import; any value above zero
    ''' brings up the error-list notice.
    ''' </summary>
    Private _countOfError As Integer
    Private _filerId As Integer
    Private _payerKind As String = String.Empty
    Private _employerKind As String = String.Empty
    Private _IsExcelAdded As Boolean = False

#End Region

#Region "Properties"

    Public Property filerId() As Integer
        Get
            Return _filerId
        End Get
        Set(ByVal value As Integer)
            _filerId = value
        End Set
    End Property

    ''' <summary>
    ''' True means add the imported rows to existing records, False means overwrite them.
    ''' cmdImport_Click sets it from the user's answer, and it picks both whether DeleteData runs
    ''' and whether Modify or Update saves the rows.
    ''' </summary>
    Public Property IsExcelAdded() As Boolean
        Get
            Return _IsExcelAdded
        End Get
        Set(ByVal Value As Boolean)
            _IsExcelAdded = Value
        End Set
    End Property

#End Region

#Region "Public Methods"

    ''' <summary>
    ''' Loads the payers from the host view model and binds them to cboFiler, with LocationAndName
    ''' as the text and Id as the value. When a payer is passed in, it is selected by Id, which
    ''' raises cboFiler's SelectedValueChanged, so the handler there takes _currFilerVm from the
    ''' selected item and resets the form choice.
    ''' </summary>
    Public Sub New(ByVal currentMdiHostVm As MdiHostVM, Optional ByVal currentFiler As FilerVm = Nothing)
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm

        _currFilerVm = currentFiler

        ' GetFilers runs before the binding so that Filers holds the current payer list when it
        ' becomes the DataSource.
        _currMdiHostVm.GetFilers()
        cboFiler.DataSource = _currMdiHostVm.Filers
        cboFiler.DisplayMember = "LocationAndName"
        cboFiler.ValueMember = "Id"
        cboFiler.Refresh()

        If currentFiler IsNot Nothing Then
            cboFiler.SelectedValue = currentFiler.Id
        End If
    End Sub

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Any change of form throws away the old view model and the typed record count, so a count
    ''' entered for one form is never used for another.
    ''' </summary>
    Private Sub cboTaxForm_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) _
        Handles cboTaxForm.SelectedIndexChanged
        GetNewVm()
        txtExcelRecordCount.Text = String.Empty

    End Sub

    ''' <summary>
    ''' Maps the text of cboTaxForm to an import view model built for _currFilerVm, and shows the
    ''' year box only for W-2C. The Case strings must match the item texts added in TaxFormList
    ''' exactly, and any text without a Case, including an empty one, sets _vm to Nothing.
    ''' </summary>
    Private Sub GetNewVM()
        Select Case cboTaxForm.Text
            Case "1099-MISC"
                _vm = New ExcelImport1099miscVM(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1095-C"
                ' The SSN and country checks run only when a payer is set. Clearing the combo with
                ' SelectedIndex = -1 raises SelectedIndexChanged again, so GetNewVM runs once more
                ' with empty text and ends in Case Else.
                If _currFilerVm IsNot Nothing Then
                    If CBool(_currFilerVm.IsTaxIdSsn) Then
                        MsgBox("This Payer is setup with an SSN and Form 1095-C cannot be filed with an SSN; a payer EIN is required to file Form 1095-C.", MsgBoxStyle.Information, "Reminder")
                        cboTaxForm.SelectedValue = 0
                        cboTaxForm.Text = String.Empty
                        cboTaxForm.SelectedIndex = -1
                        _vm = Nothing
                        Exit Sub
                    End If

                    ' Looks up the payer's country code with the GetACACountryName query. Any
                    ' returned row lets the 1095-C view model be built, and no rows rejects the
                    ' form for this payer.
                    Dim p(1) As SqliteParameter
                    p(1) = New SqliteParameter("@CountryCode", _currFilerVm.CountryCode.CountryCode.ToString)
                    Dim ds As DataSet = DBUtils.ExecuteSQLiteDataset(System.Configuration.ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString(), QueryBuilder.GetACACountryName, p)
                    If ds.Tables(0) IsNot Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then
                        _vm = New ExcelImport1095CVM(_currFilerVm)
                        txtYear.Visible = False
                        txtYear.Enabled = False
                    Else
                        MsgBox("ACA Forms can not be filed with this payer's country.", MsgBoxStyle.Information, "1095-C Import Notice")
                        cboTaxForm.SelectedValue = 0
                        cboTaxForm.Text = String.Empty
                        cboTaxForm.SelectedIndex = -1
                    End If
                End If

            Case "1095-B"
                If _currFilerVm IsNot Nothing Then
                    If CBool(_currFilerVm.IsTaxIdSsn) Then
                        MsgBox("This Payer is setup with an SSN and Form 1095-B cannot be filed with an SSN; a payer EIN is required to file Form 1095-B.", MsgBoxStyle.Information, "Reminder")
                        cboTaxForm.SelectedValue = 0
                        cboTaxForm.Text = String.Empty
                        cboTaxForm.SelectedIndex = -1
                        _vm = Nothing
                        Exit Sub
                    End If

                    ' Same ACA country check as 1095-C: a matching row builds the 1095-B view
                    ' model, while no rows shows a notice and clears the form choice.
                    Dim p(1) As SqliteParameter
                    p(1) = New SqliteParameter("@CountryCode", _currFilerVm.CountryCode.CountryCode.ToString)
                    Dim ds As DataSet = DBUtils.ExecuteSQLiteDataset(System.Configuration.ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString(), QueryBuilder.GetACACountryName, p)
                    If ds.Tables(0) IsNot Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then
                        _vm = New ExcelImport1095BVM(_currFilerVm)
                        txtYear.Visible = False
                        txtYear.Enabled = False
                    Else
                        MsgBox("ACA Forms can not be filed with this payer's country.", MsgBoxStyle.Information, "1095-B Import Notice")
                        cboTaxForm.SelectedValue = 0
                        cboTaxForm.Text = String.Empty
                        cboTaxForm.SelectedIndex = -1
                    End If
                End If
            Case "1099-INT"
                _vm = New ExcelImport1099IntVm(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "Recipients List"
                _vm = New ExcelImportRecipient(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "W-2"
                ' W-2 needs a payer with an EIN, and it also needs both Kind of Payer and Kind of
                ' Employer. A blank or whitespace value in either one shows a reminder and leaves
                ' _vm as Nothing.
                If _currFilerVm IsNot Nothing Then
                    If CBool(_currFilerVm.IsTaxIdSsn) Then
                        MsgBox("This Payer is setup with an SSN and Form W-2 cannot be filed with an SSN; a payer EIN is required to file Form W-2.", MsgBoxStyle.Information, "Reminder")
                        cboTaxForm.SelectedValue = 0
                        cboTaxForm.Text = String.Empty
                        cboTaxForm.SelectedIndex = -1
                        _vm = Nothing
                        Exit Sub
                    Else
                        If Not CBool(_currFilerVm.IsTaxIdSsn) Then
                            If String.IsNullOrWhiteSpace(_currFilerVm.KindOfPayer) OrElse
                                String.IsNullOrWhiteSpace(_currFilerVm.KindOfEmployer) Then
                                MsgBox("'Kind of Payer' and 'Kind of Employer' are required to file Form W-2.", MsgBoxStyle.Information, "Reminder")
                                _vm = Nothing
                                cboTaxForm.SelectedIndex = -1
                                Exit Sub
                            End If
                        End If
                    End If
                End If
                ' Reached when every check passes, and also when no payer is selected, since the
                ' checks above run only for a non-null _currFilerVm.
                _vm = New ExcelImportW2Vm(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1098-T"
                _vm = New ExcelImport1098Tvm(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1098"
                _vm = New ExcelImport1098Vm(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1099-C"
                _vm = New ExcelImport1099cVm(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "3921"
                _vm = New ExcelImport3921vm(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "3922"
                _vm = New ExcelImport3922vm(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1099-B"
                _vm = New ExcelImport1099bVm(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1099-S"
                _vm = New ExcelImport1099SVM(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1099-DIV"
                _vm = New ExcelImport1099DivVm(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1099-R"
                _vm = New ExcelImport1099RVM(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1099-G"
                _vm = New ExcelImport1099GVM(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1099-A"
                _vm = New ExcelImport1099AVM(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1099-Q"
                _vm = New ExcelImport1099QVM(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "5498-ESA"
                _vm = New ExcelImport5498EsaVM(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "5498-SA"
                _vm = New ExcelImport5498SaVM(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "5498"
                _vm = New ExcelImport5498VM(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1098-E"
                _vm = New ExcelImport1098EVM(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1099-CAP"
                _vm = New ExcelImport1099CapVM(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1099-PATR"
                _vm = New ExcelImport1099PatrVm(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "W-2G"
                _vm = New ExcelImportW2GVm(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False

            Case "1099-LTC"
                _vm = New ExcelImport1099LtcVm(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1099-OID"
                _vm = New ExcelImport1099OidVm(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False
            Case "1099-SA"
                _vm = New ExcelImport1099SaVm(_currFilerVm)
                txtYear.Visible = False
                txtYear.Enabled = False

            ' W-2C rejects SSN payers like W-2 does, but it has no payer-kind checks. It is the
            ' only form that shows and enables txtYear, because the corrected year is read from
            ' that box on import.
            Case "W-2C"
                If _currFilerVm IsNot Nothing Then
                    If CBool(_currFilerVm.IsTaxIdSsn) Then
                        MsgBox("This Payer is setup with an SSN and Form W-2C cannot be filed with an SSN; a payer EIN is required to file Form W-2C.", MsgBoxStyle.Information, "Reminder")
                        cboTaxForm.SelectedValue = 0
                        cboTaxForm.Text = String.Empty
                        cboTaxForm.SelectedIndex = -1
                        _vm = Nothing
                        Exit Sub
                    End If
                End If

                _vm = New ExcelImportW2cvm(_currFilerVm)
                txtYear.Visible = True
                txtYear.Enabled = True

            Case Else
                _vm = Nothing
        End Select
    End Sub

    ''' <summary>
    ''' Runs one full import. It checks the payer, form and record count, asks whether to overwrite
    ''' or add, and has the user pick a file. Then it passes the rows through the view model steps
    ''' in order and shows a summary of typed, error and imported counts.
    ''' </summary>
    Private Sub cmdImport_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdImport.Click
        Dim MsgText As String = String.Empty
        lbPanel.Visible = True
        ' Removes hyphens and then "s " from the form text, so "W-2C" becomes "W2C" (matched at
        ' the W-2C year check) and "Recipients List" becomes "RecipientList".
        Dim templateName = cboTaxForm.Text.Replace("-", String.Empty)
        templateName = templateName.Replace("s ", String.Empty)

        Dim template As String = String.Format("Template{0}", templateName)

        If cboFiler.Text = String.Empty Or cboFiler.Text = "Select Payer" Then
            MsgBox("Please select a payer first.", MsgBoxStyle.Information, "Import Data")
            Exit Sub
        End If

        If cboTaxForm.Text = String.Empty Then
            MsgBox("Please select type of tax form.", MsgBoxStyle.Information, "Import Data")
            Exit Sub
        End If

        ' The count must be present, numeric and at least 1. For example "0" fails because Val
        ' gives 0, and an empty box fails the first test. The KeyPress handler already limits
        ' typing to digits and backspace.
        If txtExcelRecordCount.Text = String.Empty OrElse Not IsNumeric(txtExcelRecordCount.Text) OrElse Val(txtExcelRecordCount.Text) < 1 Then
            MsgBox("Please enter number of records to import.", MsgBoxStyle.Information, "Import Data")
            txtExcelRecordCount.Focus()
            Exit Sub
        End If

        ' Clears the view model's temp folder before a new import begins, and only when a view
        ' model exists.
        If _vm IsNot Nothing Then _vm.CleanUpTempFolder()

        Dim CurrentTaxYear As Object = _BaseVM.SoftwareTaxYear
        ' For W-2C the corrected year must be filled in, must not still be the "Year" placeholder,
        ' must not be above SoftwareTaxYear and must not be below 1900. Any failure stops the
        ' import before the user is asked anything.
        If templateName = "W2C" AndAlso _vm IsNot Nothing Then
            _vm.CorrectedYear = txtYear.Text
            If Trim(txtYear.Text) = String.Empty Or
                     (Trim(txtYear.Text) <> String.Empty And txtYear.Text = "Year") Then
                MsgBox("Please enter the year correction for W-2C.", MsgBoxStyle.Critical, "Import Data")
                Exit Sub
            ElseIf Val(txtYear.Text) > CDbl(CurrentTaxYear) Then
                MsgBox("Corrected Year cannot be greater than current year.", MsgBoxStyle.Critical, "Import Data")
                Exit Sub
            ElseIf Val(txtYear.Text) < 1900 Then
                MsgBox("Corrected Year must be after 1900.", MsgBoxStyle.Critical, "Import Data")
                Exit Sub
            End If
        End If

        If cboTaxForm.Text = "Recipients List" Then
            MsgText = "You are about to import a list of recipients for this payer/company?     " & vbCrLf & vbCrLf
            MsgText = MsgText &
                      "Please select whether you would like to overwrite existing recipient records or add to existing recipient records." &
                      vbCrLf
        End If

        If cboTaxForm.Text <> "Recipients List" And cboTaxForm.Text <> String.Empty Then
            MsgText = "You are about To import a list Of tax data Of " & cboTaxForm.Text &
                      " For this payer/company?  " & vbCrLf & vbCrLf
            MsgText = MsgText & "Please Select whether you would Like To overwrite existing " & cboTaxForm.Text &
                      " records "
            MsgText = MsgText & "Or add To existing " & cboTaxForm.Text & " records."
        End If

        ' Three-button prompt whose result goes to the shared StringUtil.RetVar. A Yes result sets
        ' up the overwrite path, No sets up the add path, and Cancel clears the count and status
        ' text and stops.
        StringUtil.RetVar = MyMsg.xMsgBox(MsgText, "Import Data", MyMsg.FlagType.Question, MyMsg.DefaultButton.DefaultButton3,
                                          0, 0, "Overwrite", "Add", "Cancel", Nothing, 0)
        Select Case StringUtil.RetVar
            Case MsgBoxResult.Cancel
                txtExcelRecordCount.Text = String.Empty
                lbPanel.Text = String.Empty
                Exit Sub
            Case MsgBoxResult.Yes
                IsExcelAdded = False
            Case MsgBoxResult.No
                IsExcelAdded = True
        End Select

        ' Locks every input while the import runs. Every exit after this point calls
        ' FormAccess(True), so a new exit added below must do the same or the dialog stays locked.
        FormAccess(False)

        lbPanel.Text = "Opening " & cboTaxForm.Text & " data"

        Dim fileName As String
        ' An empty return means no file was chosen, so the controls are unlocked and nothing else
        ' happens.
        fileName = Utilities.View.WinForms.OpenFileDialogUtil.OpenFileDialogExcel("", "")

        If fileName = String.Empty Then
            FormAccess(True)
            Exit Sub
        End If

        ' The record count typed by the user limits how many rows GetExcelData reads. It has
        ' already been checked as numeric and at least 1, so CInt gets valid input.
        Dim recordsImported As Integer = CInt(txtExcelRecordCount.Text)
        Dim ErrorMessage As String
        Dim dtExcelImport As DataTable

        ' dtExcelImport starts unassigned and is only read after GetExcelData returns, so every
        ' table this method shows and saves comes from that call. A null _vm means GetNewVM found
        ' no view model for this form, and that case is reported as not yet available.
        If _vm IsNot Nothing Then
            ErrorMessage = _vm.GetExcelData(fileName, recordsImported, dtExcelImport)
        Else
            MsgBox("This tax form will be available in an upcoming release.", MsgBoxStyle.Information,
                   "Import Data")
            lbPanel.Text = String.Empty
            lbPanel.Refresh()
            Cursor = Cursors.Default
            FormAccess(True)
            Exit Sub
        End If

        fileName = String.Empty

        ' An empty error message means the workbook was read. Any other text is shown to the user,
        ' and nothing is deleted or saved.
        If ErrorMessage = String.Empty Then
            ' delete old recipient data when overwriting
            If Not IsExcelAdded Then
                _vm.DeleteData()
            End If

            lbPanel.Text = "Opening " & cboTaxForm.Text & " data"
            lbPanel.Refresh()

            gridExcel.DataSource = dtExcelImport
            gridExcel.Refresh()

            lbPanel.Text = "Validating " & cboTaxForm.Text & " data ..."
            lbPanel.Refresh()
            ' The grid is unbound while the view model validates the table and then bound again,
            ' so it shows the table as validation left it.
            gridExcel.DataSource = Nothing
            _vm.ValidateExcelData(dtExcelImport)
            gridExcel.DataSource = dtExcelImport

            Dim dtExcelImportError As DataTable

            lbPanel.Text = "Checking " & cboTaxForm.Text & " data ..."
            lbPanel.Refresh()
            ' dtExcelImportError starts unassigned and is filled by GetImportErrorData. Its row
            ' count is read before the table is cleared and disposed below.
            _vm.GetImportErrorData(dtExcelImportError)

            lbPanel.Text = "Recording " & cboTaxForm.Text & " error ..."
            lbPanel.Refresh()
            ' Unbinds the grid while the view model removes error rows from dtExcelImport, then
            ' binds it again so only the remaining rows appear.
            gridExcel.DataSource = Nothing
            _vm.DeleteExcelErrorData(dtExcelImport)
            gridExcel.DataSource = dtExcelImport

            ' Counts are taken here on purpose: errors from the error table before it is disposed,
            ' and imported rows from dtExcelImport after error rows were dropped.
            _countOfError = CInt(dtExcelImportError.Rows.Count)
            _countOfImportRecords = CInt(dtExcelImport.Rows.Count)

            ' Runs after the error rows are removed and before the data is saved, and gets the
            ' same dtExcelImport that is saved below.
            _vm.SaveToErrorExcel(dtExcelImport)

            dtExcelImportError.Clear()
            dtExcelImportError.Dispose()
            lbPanel.Text = "Saving " & cboTaxForm.Text & " data ..."
            lbPanel.Refresh()

            lbPanel.Text = "Saving recipient data ..."
            lbPanel.Refresh()

            ' The overwrite path saves through Modify and the add path through Update. The old
            ' data was already deleted above when overwriting.
            If Not IsExcelAdded Then
                _vm.Modify(dtExcelImport)
            Else
                _vm.Update(dtExcelImport)
            End If

            lbPanel.Text = "Saving " & cboTaxForm.Text & " data ..."
            lbPanel.Refresh()

            ' PrepareData runs before UpdateTaxForm, and both run only after the rows are saved,
            ' as the last steps of a successful import.
            _vm.PrepareData()
            _vm.UpdateTaxForm(dtExcelImport)
        Else

            StringUtil.RetVar = MyMsg.xMsgBox(ErrorMessage, "Errors Found", MyMsg.FlagType.CriticalFlag, MyMsg.DefaultButton.DefaultButton3,
                                              0, 0, Nothing, Nothing, "Close", Nothing, 0)

            lbPanel.Text = String.Empty
            lbPanel.Refresh()
            Cursor = Cursors.Default
            FormAccess(True)
            Exit Sub
        End If

        ' Original is the count the user typed, not the number of rows in the workbook. Errors and
        ' Imported are the two counts taken after validation.
        MsgText = " Original: " & txtExcelRecordCount.Text & "   //   " &
                  "Errors: " & _countOfError & "   //   " & "Imported: " & _countOfImportRecords

        lbPanel.Text = MsgText
        lbPanel.Refresh()

        ' A non-zero error count sends the user to the stored import error list, because the error
        ' rows were already removed from the table that was saved.
        If _countOfError > 0 Then
            MsgText = "There were errors found during the import process.  "
            MsgText = MsgText &
                      "To view the specific errors, go to Payers & Recipients in the navigation bar, "
            MsgText = MsgText & "select View Import Error List then select the Error List from the drop down menu."

            StringUtil.RetVar = MyMsg.xMsgBox(MsgText, "Errors Found", MyMsg.FlagType.CriticalFlag, MyMsg.DefaultButton.DefaultButton3,
                                              0, 0, Nothing, Nothing, "Close", Nothing, 0)
        End If

        ' A zero imported count leaves the status bar showing a single space, so no import message
        ' appears.
        If _countOfImportRecords <> 0 Then
            If cboTaxForm.Text = "Recipients List" Then
                lbPanel.Text = " " & cboTaxForm.Text & " is imported."
            Else
                lbPanel.Text = " " & cboTaxForm.Text & " tax file is imported."
            End If

        Else
            lbPanel.Text = " "
        End If

        lbPanel.Refresh()
        Cursor = Cursors.Default

        FormAccess(True)
    End Sub

    ''' <summary>
    ''' Deletes all forms and recipients of the selected payer after a Yes/No confirmation, using
    ''' three SQLite statements that share one parameter array. The payer id comes from
    ''' _currFilerVm, which the cboFiler handler sets. Any exception is shown as a message box
    ''' rather than raised.
    ''' </summary>
    Private Sub cmdDBReset_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdDBReset.Click
        Try
            Dim _strMsg As String = String.Empty
            Dim MsgText As String

            If cboFiler.Text = String.Empty Or cboFiler.Text = "Select Payer" Then
                MsgBox("Please select a payer first.", MsgBoxStyle.Information, "Import Data")
                Exit Sub
            End If

            Dim templateName = cboTaxForm.Text.Replace("-", String.Empty)
            MsgText = "Are you sure you want to delete all recipients and all forms for those recipients for this payer?" & vbCrLf &
                      "This action cannot be undone."
            ' Reads the TaxSoftwareConnection string from the application configuration, the same
            ' one GetNewVM uses for its country lookup.
            Dim connectString As String = System.Configuration.ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()

            If MsgBox(MsgText, MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Delete Data") = Microsoft.VisualBasic.MsgBoxResult.No Then
                Exit Sub
            End If

            ' The same parameter array, holding FilerId and IsDelete "0", goes to all three
            ' statements. They run in order: delete forms by filer, update recipient entities,
            ' then delete the payer's recipients.
            Dim p(2) As SqliteParameter
            p(0) = New SqliteParameter("@FilerId", _currFilerVm.Id)
            p(1) = New SqliteParameter("@IsDelete", "0")
            DBUtils.ExecuteSQLiteNonQuery(connectString, QueryBuilder.DeleteAllFormsByFiler, p)
            DBUtils.ExecuteSQLiteNonQuery(connectString, QueryBuilder.UpdateRecipientEntity, p)
            DBUtils.ExecuteSQLiteNonQuery(connectString, QueryBuilder.DeleteRecipientsOfFiler, p)

            MsgBox("All recipients of this payer have been deleted.", MsgBoxStyle.Exclamation, "Reset Database")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves a blank Excel template named after the selected form. The ACA software version passes
    ''' "ACA" as the title argument, while the other versions pass an empty string.
    ''' </summary>
    Private Sub cmdTemplate_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) _
        Handles cmdTemplate.Click
        ' kick off fileDialog to a specific directory.. 
        Dim directory As String
        Dim strACAtitle As String = String.Empty
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then strACAtitle = "ACA"

        directory = cboTaxForm.Text

        If String.IsNullOrWhiteSpace(directory) Then
            MsgBox("Please select a tax form template.", MsgBoxStyle.Information, "Recipient Data Template")
            Exit Sub
        End If

        ' A non-empty path from the save dialog means a file was written, so the confirmation
        ' appears only then. Cancelling the dialog shows nothing.
        If Utilities.View.WinForms.OpenFileDialogUtil.SaveFileDialogExcel(directory, strACAtitle, "", "") <> String.Empty _
        Then
            MsgBox("The Excel template is created." & vbCrLf &
                   "Please use this Excel file to enter recipients' tax data for import.", MsgBoxStyle.Information,
                   "Recipient Data Template")
        End If
    End Sub

    ''' <summary>
    ''' Fills the form list for the current software version when the dialog loads, then brings the
    ''' dialog to the front.
    ''' </summary>
    Private Sub frmDataImportPrep_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) _
        Handles MyBase.Load
        TaxFormList()
        BringToFront()
    End Sub

    ''' <summary>
    ''' Builds the form choices by software version: the 1099 version gets every form GetNewVM
    ''' handles, Semiautomatic gets a smaller set, and ACA gets only the recipient list and the two
    ''' 1095 forms. Any other version leaves the list empty.
    ''' </summary>
    Private Sub TaxFormList()
        cboTaxForm.Items.Clear()

        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum._1099 Then
            cboTaxForm.Items.Add("Recipients List")
            cboTaxForm.Items.Add("1098")
            cboTaxForm.Items.Add("1098-E")
            cboTaxForm.Items.Add("1098-T")
            cboTaxForm.Items.Add("1099-A")
            cboTaxForm.Items.Add("1099-B")
            cboTaxForm.Items.Add("1099-C")
            cboTaxForm.Items.Add("1099-CAP")
            cboTaxForm.Items.Add("1099-DIV")
            cboTaxForm.Items.Add("1099-G")
            cboTaxForm.Items.Add("1099-INT")
            cboTaxForm.Items.Add("1099-LTC")
            cboTaxForm.Items.Add("1099-MISC")
            cboTaxForm.Items.Add("1099-OID")
            cboTaxForm.Items.Add("1099-PATR")
            cboTaxForm.Items.Add("1099-Q")
            cboTaxForm.Items.Add("1099-R")
            cboTaxForm.Items.Add("1099-S")
            cboTaxForm.Items.Add("1099-SA")
            cboTaxForm.Items.Add("3921")
            cboTaxForm.Items.Add("3922")
            cboTaxForm.Items.Add("5498")
            cboTaxForm.Items.Add("5498-ESA")
            cboTaxForm.Items.Add("5498-SA")
            cboTaxForm.Items.Add("W-2G")
            cboTaxForm.Items.Add("1095-B")
            cboTaxForm.Items.Add("1095-C")
            cboTaxForm.Items.Add("W-2")
            cboTaxForm.Items.Add("W-2C")

        ElseIf _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Semiautomatic Then
            cboTaxForm.Items.Add("Recipients List")
            cboTaxForm.Items.Add("1098")
            cboTaxForm.Items.Add("1098-T")
            cboTaxForm.Items.Add("1099-B")
            cboTaxForm.Items.Add("1099-C")
            cboTaxForm.Items.Add("1099-DIV")
            cboTaxForm.Items.Add("1099-INT")
            cboTaxForm.Items.Add("1099-MISC")
            cboTaxForm.Items.Add("1099-R")
            cboTaxForm.Items.Add("1099-S")
            cboTaxForm.Items.Add("W-2")
        ElseIf _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then

            cboTaxForm.Items.Add("Recipients List")
            cboTaxForm.Items.Add("1095-B")
            cboTaxForm.Items.Add("1095-C")
        End If
    End Sub

    Private Sub DisableImportButtons()
        cmdDBReset.Enabled = False
        cmdTemplate.Enabled = False
        cmdImport.Enabled = False
        lbPanel.Visible = False
    End Sub

    Private Sub EnableImportButtons()
        cmdDBReset.Enabled = True
        cmdImport.Enabled = True
        cmdTemplate.Enabled = True
        lbPanel.Visible = True
    End Sub

    ''' <summary>
    ''' Enables or disables every button and input at once, and is used to lock the dialog while an
    ''' import runs.
    ''' </summary>
    Private Sub FormAccess(ByRef bEnable As Boolean)
        cmdImportHelp.Enabled = bEnable
        cmdTemplate.Enabled = bEnable
        cmdImport.Enabled = bEnable
        cmdDBReset.Enabled = bEnable
        cmdClose.Enabled = bEnable
        cboTaxForm.Enabled = bEnable
        txtExcelRecordCount.Enabled = bEnable
        ' txtYear follows the same flag as the other inputs even when hidden, and it stays
        ' invisible for forms other than W-2C.
        txtYear.Enabled = bEnable
        cboFiler.Enabled = bEnable
    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdClose.Click
        ' The host view model reloads its data after the dialog is closed.
        Close()
        _currMdiHostVm.GetData()
    End Sub

    Private Sub cboPayer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFiler.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Takes the chosen payer as _currFilerVm and rebuilds the view model, then clears the form
    ''' choice. Clearing raises cboTaxForm's SelectedIndexChanged when a form was selected, so _vm
    ''' ends up Nothing until a form is chosen again for this payer.
    ''' </summary>
    Private Sub cboPayer_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboFiler.SelectedValueChanged
        Dim cb As ComboBox = TryCast(sender, ComboBox)
        If cb IsNot Nothing Then
            ' DirectCast requires each item bound to cboFiler to be a FilerVm, which holds because
            ' the DataSource is the host's Filers list.
            _currFilerVm = DirectCast(cb.SelectedItem, FilerVm)
            GetNewVM()
            cboTaxForm.Text = String.Empty
            cboTaxForm.SelectedIndex = -1
        End If
    End Sub

    Private Sub txtYear_TextChanged(sender As Object, e As EventArgs) Handles txtYear.TextChanged
    End Sub

    Private Sub txtExcelRecord_TextChanged(sender As Object, e As EventArgs) Handles txtExcelRecordCount.TextChanged
    End Sub

    Private Sub cboTaxForm_AutoSizeChanged(sender As Object, e As EventArgs) Handles cboTaxForm.AutoSizeChanged
    End Sub

    ''' <summary>
    ''' Opens the help file matching the software version, ACA or standard, found in the application
    ''' directory, at the topic given by the host's ExcelImportHelpTopic.
    ''' </summary>
    Private Sub cmdImportHelp_Click(sender As Object, e As EventArgs) Handles cmdImportHelp.Click
        Dim helpfilename As String
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
            helpfilename = _currMdiHostVm.HelpFileACA
        Else
            helpfilename = _currMdiHostVm.Helpfile
        End If
        Help.ShowHelp(Me, My.Application.Info.DirectoryPath & "\" & helpfilename, HelpNavigator.Topic, _currMdiHostVm.ExcelImportHelpTopic)
    End Sub

    ''' <summary>
    ''' Shared by the form, txtYear and txtExcelRecordCount: any key other than a digit or backspace
    ''' is swallowed. This keeps the record count and year numeric, and it also means the "Year"
    ''' placeholder cannot be typed back in.
    ''' </summary>
    Private Sub ExcelImport_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress, txtYear.KeyPress, txtExcelRecordCount.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso
        e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Clicking the year box clears the "Year" placeholder so a number can be typed. Other text is
    ''' left as it is.
    ''' </summary>
    Private Sub txtYear_Click(sender As Object, e As EventArgs) Handles txtYear.Click
        If txtYear.Text = "Year" Then
            txtYear.Text = ""
        End If
    End Sub
#End Region

End Class
