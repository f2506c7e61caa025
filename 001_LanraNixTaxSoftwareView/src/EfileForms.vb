' Lists payers (or companies) and their recipients for a chosen tax form, lets the user select
' them, and sends them to be e-filed or exported, or resets ones already sent. The window runs in
' e-file or export mode, decided each time by whether its title contains "Export", and in Single
' or Multiple mode, decided by two radio buttons. The form, payer and sort combos drive queries on
' EfileFormsVM. The DataTables those queries return are bound to two list boxes: RecipientsToEfile
' for entries not yet sent and RecipientsEfiled for entries already sent. Sending fills the view
' model's TableList, disables the host and its MDI children, and passes the view model and this
' form to EfileProgress. labChange keeps the counters and button states current, and clears one
' list's selection whenever the other list changes.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports System.ComponentModel
Imports System.IO
Imports System.Drawing.Printing
Imports LanraNix.Utilities.View.WinForms


Public Class EfileForms
#Region "declare parameter"

    ''' <summary>
    ''' Host view model that supplies the software version, help file names, the internet check and
    ''' the application settings read in the constructor.
    ''' </summary>
    Private ReadOnly _currMdiHostVm As MdiHostVM

    Private filerList As New BindingList(Of FilerVm)

    ''' <summary>
    ''' Shared with EfileProgress, which receives this same instance. The TableList, SelectedItem
    ''' and SelectedValue set here are what that window works from.
    ''' </summary>
    Public _VM As New EfileFormsVM
    ''' <summary>
    ''' Companion windows. The load handler replaces and shows them only in e-file mode, and
    ''' FormClosed closes whichever instances these fields hold.
    ''' </summary>
    Private newEfile As New EfileNote
    Private efileOnScreenForm As New EFIleOnScreen
    Dim _host As Form

    ''' <summary>
    ''' Wording used in labels and notices. The load handler fills the four empty ones from either
    ''' the company/employee set or the payer/recipient set.
    ''' </summary>
    Dim strFiler As String
    Dim strPayer As String = "Payer"
    Dim strCompany As String = "Company"
    Dim strFilers As String
    Dim strPayers As String = "Payers"
    Dim strCompanies As String = "Companies"
    Dim strPayee As String
    Dim strRecipient As String = "Recipient"
    Dim strEmployee As String = "Employee"
    Dim strPayees As String
    Dim strRecipients As String = "Recipients"
    Dim strEmployees As String = "Employees"

    Dim strUrl As String = "https://support.example/entries/83659555-How-to-E-file-through-the-Software"
    Dim strUrlACA As String = "https://support.example/hc/en-us/articles/210239846-How-to-E-file-Using-ACA-Software"

#End Region

    ''' <summary>
    ''' In e-file mode, opens the note and on-screen instruction windows beside this one as MDI
    ''' children of the same host. It then chooses the terms that every later label and message
    ''' uses.
    ''' </summary>
    Private Sub EfileForms_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '8/20/2014 resize & move
        If Not Text.Contains("Export") Then

            ' Each load creates fresh instances rather than reusing the ones made by the field
            ' initializers.
            newEfile = New EfileNote
            newEfile.MdiParent = _host
            newEfile.Show()

            efileOnScreenForm = New EFIleOnScreen

            ' The ACA edition moves the ACA tab into view at x = 2 and shifts the other tab
            ' control to x = 350, and the other editions do the reverse. The form list is filled
            ' to match. In export mode cboForm gets no items at all.
            If _currMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.ACAPremium Then
                efileOnScreenForm.tabACA.Left = 2
                efileOnScreenForm.TabControl1.Left = 350
                efileOnScreenForm.Height = 620
                efileOnScreenForm.Text = _BaseVM.SoftwareTitle & " E-file On-Screen Instructions"
                AcaFormList()
            Else
                efileOnScreenForm.tabACA.Left = 350
                efileOnScreenForm.TabControl1.Left = 2
                TaxFormList()
            End If
            '8/20/2014 changed location to t.r. corner
            efileOnScreenForm.StartPosition = FormStartPosition.Manual
            ' Top-right corner with a 10-pixel margin. For example, a 1920-pixel working area and
            ' a 400-pixel window give x = 1920 - 400 - 10 = 1510, y = 0.
            efileOnScreenForm.Location = New Point(SystemInformation.WorkingArea.Width - efileOnScreenForm.Width - 10, 0)
            efileOnScreenForm.MdiParent = _host
            efileOnScreenForm.Show()
        End If

        ' Starts with nothing bound, so no list shows data until a mode and a form or payer are
        ' chosen.
        cboPayer.DataSource = Nothing
        RecipientsToEfile.DataSource = Nothing
        RecipientsEfiled.DataSource = Nothing

        ' The radio button's caption decides the wording. With "Multiple Companies" the filer is a
        ' company and the payee an employee. With any other caption they are payer and recipient.
        If MultiplePayer.Text = "Multiple Companies" Then
            strFiler = strCompany
            strFilers = strCompanies
            strPayee = strEmployee
            strPayees = strEmployees
        Else
            strFiler = strPayer
            strFilers = strPayers
            strPayee = strRecipient
            strPayees = strRecipients
        End If

    End Sub


    ''' <summary>
    ''' Keeps the host view model and host form. These must be set before Load, because Load reads
    ''' the version and parents the companion windows to the host.
    ''' </summary>
    Public Sub New(ByVal currentMdiHostVm As MdiHostVM, ByVal host As Form)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        _currMdiHostVm = currentMdiHostVm
        _host = host

        ' CdSoftware is set only when application settings are present; otherwise it keeps
        ' whatever default the view model gives it. The lite edition picks one of two codes by
        ' CheckXLversion, the tax-form premium edition its own code, and every other version falls
        ' to "ACA".
        If (currentMdiHostVm.GetApplicationSettings() <> String.Empty) Then
            If _currMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.LiteLatestReleaseBasic Then
                If currentMdiHostVm.CheckXLversion = True Then
                    _VM.CdSoftware = "LLXL"
                Else
                    _VM.CdSoftware = "LL"
                End If
            ElseIf _currMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.TaxFormPremium Then
                _VM.CdSoftware = "TFP"
            Else
                _VM.CdSoftware = "ACA"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the how-to article in the default browser. The ACA edition gets its own article.
    ''' </summary>
    Private Sub cmdTestPrint_Click(sender As Object, e As EventArgs) Handles cmdTestPrint.Click
        If _currMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.ACAPremium Then
            System.Diagnostics.Process.Start(strUrlACA)
        Else
            System.Diagnostics.Process.Start(strUrl)
        End If
    End Sub

    ''' <summary>
    ''' Form names added here are the exact strings later passed to the view model as the form type
    ''' and compared against "1095-C".
    ''' </summary>
    Private Sub TaxFormList()
        cboForm.Items.Add("1099-MISC")
        cboForm.Items.Add("W-2")
        cboForm.Items.Add("1099-DIV")
        cboForm.Items.Add("1099-INT")
        cboForm.Items.Add("1099-B")
        cboForm.Items.Add("1099-C")
        cboForm.Items.Add("1099-R")
        cboForm.Items.Add("1099-S")
        cboForm.Items.Add("1098")
        cboForm.Items.Add("1098-T")     '02/13/2018 TFP Hotfix 17.1.1.3 added
    End Sub
    ''' <summary>
    ''' The ACA edition offers only these two forms. Choosing "1095-C" triggers the extra 1094-C
    ''' handling when e-filing.
    ''' </summary>
    Private Sub AcaFormList()
        cboForm.Items.Add("1095-B")
        cboForm.Items.Add("1095-C")
    End Sub

    ''' <summary>
    ''' Clears the filer list and unbinds the payer combo and both lists. This is used on every mode
    ''' switch so data from the previous mode is not shown.
    ''' </summary>
    Private Sub Rest()
        filerList.Clear()
        cboPayer.DataSource = Nothing
        RecipientsToEfile.DataSource = Nothing
        RecipientsEfiled.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when this button loses its check, so the same reset runs on both
    ''' transitions.
    ''' </summary>
    Private Sub SinglePayer_CheckedChanged(sender As Object, e As EventArgs) Handles SinglePayer.CheckedChanged

        Rest()

        cboPayer.Enabled = True

        ' Clearing Items only succeeds while DataSource is Nothing, which Rest has just ensured.
        cboPayer.Items.Clear()
        cboSort.Enabled = True

        ' In export mode the payer combo is filled directly, without a form choice, because
        ' cboForm is disabled and stays empty. In e-file mode the payer combo waits for
        ' cboForm_SelectedValueChanged.
        If Text.Contains("Export") Then
            cboForm.Enabled = False
            labSelectToEfile.Text = "Select " & strPayees & " to export"
            labSelectEfiled.Text = strPayees & " exported"

            labRecipentOrPayers.Text = strPayees
            labRecipentsOrPayers.Text = strPayees

            ' Mode 2 fills the payer combo. Modes 0 and 1 are used for the not-yet-exported and
            ' exported lists.
            ' The members are set before the DataSource, as in cboForm_SelectedValueChanged.
            Dim vTable = _VM.GetPayersToExport(2)
            cboPayer.DisplayMember = "EntityName1"
            cboPayer.ValueMember = "Id"
            cboPayer.DataSource = vTable
            ' With no payers the combo keeps no stale text and both lists stay empty.
            If vTable.Rows.Count = 0 Then
                RecipientsToEfile.DataSource = Nothing
                RecipientsEfiled.DataSource = Nothing
                cboPayer.Text = ""
            End If

        Else
            ' No binding here; picking a form in cboForm loads the payers.
            cboForm.Enabled = True
            labSelectToEfile.Text = "Select " & strPayees & " to E-file"
            labSelectEfiled.Text = strPayees & " E-filed"
            labRecipentOrPayers.Text = strPayees
            labRecipentsOrPayers.Text = strPayees
        End If

    End Sub

    ''' <summary>
    ''' In Multiple mode the two lists hold filers rather than recipients, and the payer and sort
    ''' combos are disabled.
    ''' </summary>
    Private Sub MultiplePayer_CheckedChanged(sender As Object, e As EventArgs) Handles MultiplePayer.CheckedChanged
        cboPayer.Enabled = False
        Rest()
        cboSort.Enabled = False

        If Text.Contains("Export") Then
            ' The notice appears only on the transition to checked, because this handler also runs
            ' when the button is unchecked.
            If MultiplePayer.Checked Then
                MsgBox("You have selected the Multiple " & strFilers & " option to export. This will automatically export all available " & strPayees & " for the " & strFilers & " selected." & vbNewLine & vbNewLine & "If you do not want to export available " & strPayees & ", please use the Single " & strFiler & " option.", MsgBoxStyle.OkOnly, "Export Multiple " & strFilers & " Notice")
            End If
            cboForm.Enabled = False
            labSelectToEfile.Text = "Select " & strFilers & " to export"
            labSelectEfiled.Text = strFilers & " exported"
            cboPayer.Items.Clear()

            ' Handlers are detached while binding. Otherwise assigning DataSource would run
            ' labChange with a partial list, and a selection in RecipientsEfiled would open the
            ' report dialog.
            RemoveHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
            RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged

            RecipientsEfiled.DisplayMember = "EntityName1"
            RecipientsEfiled.ValueMember = "id"

            RecipientsToEfile.DisplayMember = "EntityName1"
            RecipientsToEfile.ValueMember = "id"

            ' Mode 0 returns filers not yet exported and mode 1 those already exported, matching
            ' the two lists.
            RecipientsToEfile.DataSource = _VM.GetPayersToExport(0)
            RecipientsEfiled.DataSource = _VM.GetPayersToExport(1)

            ' Binding selects the first row by default. Clearing both keeps Export and Reset
            ' disabled until the user picks rows.
            RecipientsToEfile.SelectedIndex = -1
            RecipientsEfiled.SelectedIndex = -1

            AddHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
            AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
            ' As in the e-file branch: the counters, and Export only with a selection.
            labChange(2)

        Else
            ' E-file mode binds nothing here. The lists load only after a form is chosen.
            If MultiplePayer.Checked Then
                MsgBox("You have selected the Multiple " & strFilers & " option to e-file. This will automatically e-file all available " & strPayees & " for the " & strFilers & " selected." & vbNewLine & vbNewLine & "If you do not want to e-file available " & strPayees & ", please use the Single " & strFiler & " option.", MsgBoxStyle.OkOnly, "E-filing Multiple " & strFilers & " Notice")
            End If
            cboForm.Enabled = True
            labSelectToEfile.Text = "Select " & strFilers & " to E-file"
            labSelectEfiled.Text = strFilers & " E-filed"

            cboPayer.Items.Clear()

            ' Clearing the form raises cboForm_SelectedValueChanged with no selected item. That
            ' call skips all binding, forcing a fresh form choice, and refreshes the counters.
            cboForm.SelectedIndex = -1
            cboSort.SelectedIndex = -1

            labChange(2)
        End If
    End Sub


    ''' <summary>
    ''' Each form choice rebinds the lists for the current mode. The same modes apply to every
    ''' query: 0 for not yet sent, 1 for sent, 2 for the payer combo.
    ''' </summary>
    Private Sub cboForm_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboForm.SelectedValueChanged
        If cboForm.SelectedItem IsNot Nothing Then
            ' Tells the view model which form template is current before any list query for it
            ' runs.
            _VM.UpdateTemplateRelation(cboForm.SelectedItem.ToString())
        End If
        ' Multiple mode lists filers directly from the form, using the same detach, bind and
        ' clear-selection pattern as the mode switch.
        If MultiplePayer.Checked Then
            If cboForm.SelectedItem IsNot Nothing Then

                RemoveHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
                RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged

                RecipientsEfiled.DisplayMember = "EntityName1"
                RecipientsEfiled.ValueMember = "id"

                RecipientsToEfile.DisplayMember = "EntityName1"
                RecipientsToEfile.ValueMember = "id"
                RecipientsToEfile.DataSource = _VM.GetFilerByFormType(cboForm.SelectedItem.ToString(), 0)
                RecipientsEfiled.DataSource = _VM.GetFilerByFormType(cboForm.SelectedItem.ToString(), 1)

                RecipientsToEfile.SelectedIndex = -1
                RecipientsEfiled.SelectedIndex = -1

                AddHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
                AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged

            End If
        End If
        If SinglePayer.Checked Then
            If cboForm.SelectedItem IsNot Nothing Then
                ' Assigning this DataSource raises cboPayer_SelectedValueChanged, which loads the
                ' recipient lists for the first payer. The members are set first: Mono raises no
                ' SelectedValueChanged when ValueMember is set after the DataSource.
                Dim table As DataTable = _VM.GetFilerByFormType(cboForm.SelectedItem.ToString(), 2)

                cboPayer.DisplayMember = "EntityName1"
                cboPayer.ValueMember = "Id"
                cboPayer.DataSource = table

                If table.Rows.Count = 0 Then

                    RecipientsToEfile.DataSource = Nothing
                    RecipientsEfiled.DataSource = Nothing
                    cboPayer.Text = ""

                End If

            End If
        End If
        labChange(2)

    End Sub



    ''' <summary>
    ''' Loads the recipients of the chosen payer into both lists. It also runs through RefreshLists
    ''' after a send. TIN is the sort used here, and cboSort can re-sort afterwards.
    ''' </summary>
    Private Sub cboPayer_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboPayer.SelectedValueChanged
        Dim tempVar As Integer
        ' Runs only in Single mode. Multiple mode leaves cboPayer unbound and disabled, so only
        ' the counters are refreshed.
        If SinglePayer.Checked Then
            If cboForm.SelectedItem IsNot Nothing Then
                If cboPayer.Items.Count > 0 Then
                    ' Continues only when SelectedValue parses as an integer Id. A value that is
                    ' not an Id, such as a whole row before ValueMember applies, is ignored.
                    If Integer.TryParse(cboPayer.SelectedValue.ToString, tempVar) Then

                        RemoveHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
                        RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged

                        ' Recipients show TaxIdAndEntityName and carry "fid", which the send and
                        ' reset code reads from each selected DataRowView.
                        RecipientsToEfile.DisplayMember = "TaxIdAndEntityName"
                        RecipientsToEfile.ValueMember = "fid"
                        RecipientsToEfile.DataSource = _VM.GetEmployeeByFormType(cboForm.SelectedItem.ToString(), 0, cboPayer.SelectedValue.ToString(), "TIN")

                        RecipientsEfiled.DisplayMember = "TaxIdAndEntityName"
                        RecipientsEfiled.ValueMember = "fid"
                        RecipientsEfiled.DataSource = _VM.GetEmployeeByFormType(cboForm.SelectedItem.ToString(), 1, cboPayer.SelectedValue.ToString(), "TIN")

                        ' Clearing the selection after binding, with handlers detached, means a
                        ' payer change never leaves rows preselected for sending.
                        RecipientsToEfile.SelectedIndex = -1
                        RecipientsEfiled.SelectedIndex = -1

                        AddHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
                        AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged

                    End If
                Else
                    cboPayer.Text = ""
                End If
            ElseIf Text.Contains("Export") Then
                ' This branch belongs to the "no form selected" case, so it is reached in Single
                ' export mode, where cboForm is disabled and empty. It loads recipients without a
                ' form type.
                If cboPayer.Items.Count > 0 Then
                    If Integer.TryParse(cboPayer.SelectedValue.ToString, tempVar) Then

                        RemoveHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
                        RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged

                        RecipientsToEfile.DisplayMember = "TaxIdAndEntityName"
                        RecipientsToEfile.ValueMember = "fid"
                        RecipientsToEfile.DataSource = _VM.GetEmployeeToExport(0, cboPayer.SelectedValue.ToString(), "TIN")

                        RecipientsEfiled.DisplayMember = "TaxIdAndEntityName"
                        RecipientsEfiled.ValueMember = "fid"
                        RecipientsEfiled.DataSource = _VM.GetEmployeeToExport(1, cboPayer.SelectedValue.ToString(), "TIN")

                        RecipientsToEfile.SelectedIndex = -1
                        RecipientsEfiled.SelectedIndex = -1

                        AddHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
                        AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
                    End If
                Else
                    cboPayer.Text = ""
                End If
            End If


        End If
        labChange(2)
    End Sub
    ''' <summary>
    ''' Clears the sent-list selection without raising its handler. Otherwise labChange(1) would run
    ''' and clear the user's selection in RecipientsToEfile.
    ''' </summary>
    Public Sub ResetEfiled()
        RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
        RecipientsEfiled.SelectedIndex = -1
        AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
    End Sub
    ''' <summary>
    ''' Mirror of ResetEfiled for the not-yet-sent list, used by labChange(1) so selecting in one
    ''' list never clears itself through the other.
    ''' </summary>
    Public Sub ResetToEfile()
        RemoveHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
        RecipientsToEfile.SelectedIndex = -1
        AddHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Collects the selected entries into the view model, sets SelectedItem and SelectedValue for
    ''' the run, disables the host and its MDI children, and shows EfileProgress. The path depends
    ''' on export or e-file mode, on Single or Multiple mode, and on whether the form is "1095-C".
    ''' </summary>
    Private Sub btnEfile_Click(sender As Object, e As EventArgs) Handles btnEfile.Click
        ' Checked before anything is collected or disabled, so without a connection nothing
        ' changes.
        If _currMdiHostVm.HaveInternetConnection = False Then
            MsgBox("Unable to connect to the Internet." & vbNewLine & "Please check your Internet connection and try again.", MsgBoxStyle.Information, "E-file")
            Exit Sub
        End If
        ' Disabled so a second click cannot start another run. labChange(2) at the end enables it
        ' again while a selection remains.
        btnEfile.Enabled = False
        Dim progressForm As EfileProgress
        If Text.Contains("Export") Then
            If SinglePayer.Checked Then
                ' A fresh list per run, so tables from a previous send are never resent.
                _VM.TableList = New List(Of DataTable)
                Dim newPayer As String = String.Empty
                newPayer = cboPayer.SelectedValue.ToString
                _VM.oldpayer = newPayer

                For i As Integer = 0 To RecipientsToEfile.SelectedItems.Count - 1
                    ' Single export collects each selected recipient by its "fid".
                    _VM.CollectRecipientsToExport(DirectCast(RecipientsToEfile.SelectedItems(i), DataRowView).Row("fid").ToString)
                Next

                ' Export runs use this fixed marker in place of a form name. EfileReport is opened
                ' with the same marker for exported entries.
                _VM.SelectedItem = "Payers_Recipients"
                _VM.SelectedValue = cboPayer.SelectedValue.ToString

                ' Disables the host and every MDI child, including this form, while EfileProgress
                ' is open.
                SetOtherFormsEnable(False)

                If progressForm Is Nothing Then
                    progressForm = New EfileProgress(_VM, Me)
                Else
                    progressForm.Close()
                    progressForm = New EfileProgress(_VM, Me)
                End If

                progressForm.Show()
            ElseIf MultiplePayer.Checked Then
                _VM.TableList = New List(Of DataTable)

                For i As Integer = 0 To RecipientsToEfile.SelectedItems.Count - 1
                    _VM.CollectRecipientsOfPayerToExport(DirectCast(RecipientsToEfile.SelectedItems(i), DataRowView).Row("Id").ToString)
                Next

                _VM.SelectedItem = "Payers_Recipients"
                _VM.SelectedValue = String.Empty

                SetOtherFormsEnable(False)

                If progressForm Is Nothing Then
                    progressForm = New EfileProgress(_VM, Me)
                Else
                    progressForm.Close()
                    progressForm = New EfileProgress(_VM, Me)
                End If

                progressForm.Show()
            End If
        Else
            If SinglePayer.Checked Then
                _VM.TableList = New List(Of DataTable)
                _VM.TableListFor94C = New List(Of DataTable)
                Dim newPayer As String = String.Empty
                newPayer = cboPayer.SelectedValue.ToString
                _VM.oldpayer = newPayer
                ' For 1095-C, the payer's 1094-C data is gathered into TableListFor94C before the
                ' recipients' 1095-C data, so its tables can be checked for missing rows before
                ' sending.
                If cboForm.SelectedItem.ToString() = "1095-C" Then
                    _VM.GetTaxDataByFilerFor94C("1094-C", cboPayer.SelectedValue.ToString)
                    For i As Integer = 0 To RecipientsToEfile.SelectedItems.Count - 1
                        _VM.GetTaxDataByRecipient(cboForm.SelectedItem.ToString(), DirectCast(RecipientsToEfile.SelectedItems(i), DataRowView).Row("fid").ToString)
                    Next

                    ' The notice is shown once if any 1094-C table has no rows. For example,
                    ' tables with 3 and 0 rows show it, and tables with 3 and 2 rows do not.
                    Dim table94C As Boolean = False
                    For Each table As DataTable In _VM.TableListFor94C
                        If table.Rows.Count <= 0 Then
                            table94C = True
                        End If
                    Next
                    If table94C = True Then
                        MsgBox("A 1094-C will be automatically created and associated to the 1095-Cs for " & vbNewLine & "each payer e-filed. You will be prompted to complete the 1094-C on the " & vbNewLine & "next screen and it must be submitted to finish the e-file process. ", MsgBoxStyle.OkOnly, "Important Filing Notice")
                    End If

                    _VM.SelectedItem = cboForm.SelectedItem.ToString()
                    _VM.SelectedValue = cboPayer.SelectedValue.ToString

                    SetOtherFormsEnable(False)

                    If progressForm Is Nothing Then
                        progressForm = New EfileProgress(_VM, Me)
                    Else
                        progressForm.Close()
                        progressForm = New EfileProgress(_VM, Me)
                    End If

                    progressForm.Show()
                Else

                    ' Every other form sends only the selected recipients' data, under the payer
                    ' chosen in cboPayer.
                    For i As Integer = 0 To RecipientsToEfile.SelectedItems.Count - 1
                        _VM.GetTaxDataByRecipient(cboForm.SelectedItem.ToString(), DirectCast(RecipientsToEfile.SelectedItems(i), DataRowView).Row("fid").ToString)
                    Next

                    _VM.SelectedItem = cboForm.SelectedItem.ToString
                    _VM.SelectedValue = cboPayer.SelectedValue.ToString

                    SetOtherFormsEnable(False)

                    If progressForm Is Nothing Then
                        progressForm = New EfileProgress(_VM, Me)
                    Else
                        progressForm.Close()
                        progressForm = New EfileProgress(_VM, Me)
                    End If

                    progressForm.Show()
                End If
            End If

            ' In Multiple mode each selected item is a filer. "Id" and "id" reach the same column,
            ' because DataRow lookup by name falls back to a case-insensitive match.
            If MultiplePayer.Checked Then
                _VM.TableList = New List(Of DataTable)
                _VM.TableListFor94C = New List(Of DataTable)
                If cboForm.SelectedItem.ToString() = "1095-C" Then

                    For i As Integer = 0 To RecipientsToEfile.SelectedItems.Count - 1
                        ' One 1094-C lookup per selected filer. The 0 passed below selects the
                        ' not-yet-sent data, matching the list the filers came from.
                        _VM.GetTaxDataByFilerFor94C("1094-C", DirectCast(RecipientsToEfile.SelectedItems(i), DataRowView).Row("Id").ToString)
                    Next

                    For i As Integer = 0 To RecipientsToEfile.SelectedItems.Count - 1
                        _VM.GetTaxDataByFiler(cboForm.SelectedItem.ToString(), DirectCast(RecipientsToEfile.SelectedItems(i), DataRowView).Row("id").ToString, 0)
                    Next
                    Dim table94C As Boolean = False
                    For Each table As DataTable In _VM.TableListFor94C
                        If table.Rows.Count <= 0 Then
                            table94C = True
                        End If
                    Next
                    If table94C = True Then
                        MsgBox("A 1094-C will be automatically created and associated to the 1095-Cs for " & vbNewLine & "each payer e-filed. You will be prompted to complete the 1094-C on the " & vbNewLine & "next screen and it must be submitted to finish the e-file process. ", MsgBoxStyle.OkOnly, "Important Filing Notice")
                    End If

                    _VM.SelectedItem = cboForm.SelectedItem.ToString
                    ' cboPayer is normally unbound in Multiple mode, so an empty string is passed
                    ' when it has no value.
                    If cboPayer.SelectedValue IsNot Nothing Then
                        _VM.SelectedValue = cboPayer.SelectedValue.ToString
                    Else
                        _VM.SelectedValue = String.Empty
                    End If

                    SetOtherFormsEnable(False)

                    If progressForm Is Nothing Then
                        progressForm = New EfileProgress(_VM, Me)
                    Else
                        progressForm.Close()
                        progressForm = New EfileProgress(_VM, Me)
                    End If

                    progressForm.Show()
                Else
                    For i As Integer = 0 To RecipientsToEfile.SelectedItems.Count - 1
                        _VM.GetTaxDataByFiler(cboForm.SelectedItem.ToString(), DirectCast(RecipientsToEfile.SelectedItems(i), DataRowView).Row("Id").ToString, 0)
                    Next


                    _VM.SelectedItem = cboForm.SelectedItem.ToString
                    If cboPayer.SelectedValue IsNot Nothing Then
                        _VM.SelectedValue = cboPayer.SelectedValue.ToString
                    Else
                        _VM.SelectedValue = String.Empty
                    End If

                    SetOtherFormsEnable(False)

                    If progressForm Is Nothing Then
                        progressForm = New EfileProgress(_VM, Me)
                    Else
                        progressForm.Close()
                        progressForm = New EfileProgress(_VM, Me)
                    End If

                    progressForm.Show()
                End If
            End If
        End If
        labChange(2)
    End Sub

    ''' <summary>
    ''' Writes the type and message of an exception and of each nested inner exception, outermost
    ''' first, to the given writer. It flushes after each level so earlier levels are kept if a
    ''' later write fails.
    ''' </summary>
    Private Sub GetInnerExcetionMessage(ByVal innerEx As Exception, ByVal sw As StreamWriter)
        sw.WriteLine(innerEx.GetType())
        sw.WriteLine(innerEx.Message)
        sw.Flush()

        ' The recursion stops at the first exception without an inner one. Its depth equals the
        ' length of the chain.
        If innerEx.InnerException IsNot Nothing Then GetInnerExcetionMessage(innerEx.InnerException, sw)
    End Sub

    ''' <summary>
    ''' Attached and detached by code instead of Handles, so rebinding can run with it switched off.
    ''' </summary>
    Private Sub RecipientsToEfile_SelectedIndexChanged(sender As Object, e As EventArgs)

        labChange(0)

    End Sub
    ''' <summary>
    ''' Argument 0 means the not-yet-sent list changed, so the sent list's selection is cleared. 1
    ''' means the reverse. Any other value, such as 2 used after rebinding, clears nothing. The
    ''' method then refreshes both counters and their buttons.
    ''' </summary>
    Private Sub labChange(ByRef IsEfiled As Integer)
        If IsEfiled = 1 Then
            ResetToEfile()
        Else
            If IsEfiled = 0 Then
                ResetEfiled()
            End If
        End If

        ' With a selection, the counter shows how many rows are selected and Export/E-file is
        ' enabled. Without one, it shows the list total and the button is disabled. For example, 3
        ' of 10 selected gives "3  Recipients selected." and no selection gives "10  Recipients".
        If RecipientsToEfile.SelectedItems.Count > 0 Then
            btnSelectNoEfile.Text = "Deselect All"
            labRecipentOrPayers.Text = IIf(MultiplePayer.Checked, strFilers & " selected.", strPayees & " selected.").ToString()
            labEfile.Text = RecipientsToEfile.SelectedItems.Count.ToString()
            ' Prefixes the count to the wording picked just above, with two spaces between them.
            labRecipentOrPayers.Text = labEfile.Text & "  " & labRecipentOrPayers.Text
            btnEfile.Enabled = True
        Else
            btnSelectNoEfile.Text = "Select All"
            labRecipentOrPayers.Text = IIf(MultiplePayer.Checked, strFilers, strPayees).ToString()
            labEfile.Text = RecipientsToEfile.Items.Count.ToString()
            labRecipentOrPayers.Text = labEfile.Text & "  " & labRecipentOrPayers.Text
            btnEfile.Enabled = False
        End If

        ' Reset is enabled only while rows in the sent list are selected.
        If RecipientsEfiled.SelectedItems.Count > 0 Then
            labEfiled.Text = RecipientsEfiled.SelectedItems.Count.ToString
            btnSelectEfiled.Text = "Deselect All"
            labRecipentsOrPayers.Text = IIf(MultiplePayer.Checked, strFiler & "(s) selected.", strPayee & "(s) selected.").ToString()
            labRecipentsOrPayers.Text = labEfiled.Text & "  " & labRecipentsOrPayers.Text
            btnReset.Enabled = True
        Else
            labEfiled.Text = RecipientsEfiled.Items.Count.ToString
            btnSelectEfiled.Text = "Select All"
            labRecipentsOrPayers.Text = IIf(MultiplePayer.Checked, strFilers, strPayees).ToString()
            labRecipentsOrPayers.Text = labEfiled.Text & "  " & labRecipentsOrPayers.Text
            btnReset.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Clears the other list's selection first. In Multiple mode, any selection in the sent list
    ''' then opens a modal report. The report is for the chosen form in e-file mode, or for exported
    ''' payers and recipients in export mode.
    ''' </summary>
    Private Sub RecipientsEfiled_SelectedIndexChanged(sender As Object, e As EventArgs)

        labChange(1)

        ' "And" evaluates both sides. This is harmless here, because both operands are plain
        ' Booleans.
        If MultiplePayer.Checked And RecipientsEfiled.SelectedItems.Count > 0 Then
            If Not Text.Contains("Export") Then
                Dim efLLReport As New EfileReport(cboForm.SelectedItem.ToString())
                efLLReport.ShowDialog()
            Else
                Dim efLLReport As New EfileReport("Payers_Recipients")
                efLLReport.Text = "Exported Payers/Recipients"
                efLLReport.ShowDialog()
            End If
        End If
    End Sub
    Private Sub resetNoEfile()
        For i As Integer = 0 To RecipientsToEfile.Items.Count - 1
            ' Deselects from the last index to the first. The handler stays attached, so each step
            ' runs labChange(0).
            RecipientsToEfile.SetSelected((RecipientsToEfile.Items.Count - 1) - i, False)
        Next

    End Sub
    Private Sub resetEfile()
        For i As Integer = 0 To RecipientsToEfile.Items.Count - 1
            RecipientsToEfile.SetSelected((RecipientsToEfile.Items.Count - 1) - i, False)
        Next
    End Sub
    ''' <summary>
    ''' Acts as a toggle: Deselect All when anything is selected, otherwise select every row. The
    ''' button caption set by labChange matches this choice.
    ''' </summary>
    Private Sub btnSelectNoEfile_Click(sender As Object, e As EventArgs) Handles btnSelectNoEfile.Click
        If RecipientsToEfile.SelectedItems.Count > 0 Then
            resetNoEfile()
        Else
            For i As Integer = 0 To RecipientsToEfile.Items.Count - 1
                RecipientsToEfile.SetSelected((RecipientsToEfile.Items.Count - 1) - i, True)
            Next
        End If
    End Sub


    ''' <summary>
    ''' Selects or deselects every sent row. The handler is detached and reattached just before the
    ''' last change, so labChange(1) and any report dialog run once, not once per row.
    ''' </summary>
    Private Sub btnSelectEfiled_Click(sender As Object, e As EventArgs) Handles btnSelectEfiled.Click
        RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
        If RecipientsEfiled.SelectedItems.Count > 0 Then
            For i As Integer = 0 To RecipientsEfiled.Items.Count - 1
                ' Rows go from the last index down, so the handler is back before index 0 changes.
                ' For example, with 4 rows, indices 3, 2 and 1 change silently and index 0 raises
                ' the event.
                If i = (RecipientsEfiled.Items.Count - 1) Then
                    AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
                End If
                RecipientsEfiled.SetSelected((RecipientsEfiled.Items.Count - 1) - i, False)
            Next
        Else
            For i As Integer = 0 To RecipientsEfiled.Items.Count - 1
                If i = (RecipientsEfiled.Items.Count - 1) Then
                    AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
                End If
                RecipientsEfiled.SetSelected((RecipientsEfiled.Items.Count - 1) - i, True)
            Next
        End If
    End Sub

    ''' <summary>
    ''' After a confirmation, resets the selected entries so they return to the not-yet-sent list,
    ''' then rebinds both lists for the current mode.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        If Text.Contains("Export") Then
            ' Only a Yes answer continues. Any other answer leaves everything unchanged apart from
            ' the counter refresh at the end.
            If MsgBox("Are you sure you want to reset the SELECTED " & strFiler & "(s)?" & vbNewLine & vbNewLine & "Note: Do not reset " & strFilers & " already exported or duplicate records may occur.", MsgBoxStyle.YesNo, "Export Payers") = MsgBoxResult.Yes Then
                If SinglePayer.Checked Then
                    _VM.TableList = New List(Of DataTable)
                    ' Single export gathers the tables for the selected rows of both lists by
                    ' "fid" before a single ResetExport call.
                    For i As Integer = 0 To RecipientsToEfile.SelectedItems.Count - 1
                        _VM.GetRecipientToExport(DirectCast(RecipientsToEfile.SelectedItems(i), DataRowView).Row("fid").ToString)
                    Next
                    For i As Integer = 0 To RecipientsEfiled.SelectedItems.Count - 1
                        _VM.GetRecipientToExport(DirectCast(RecipientsEfiled.SelectedItems(i), DataRowView).Row("fid").ToString)
                    Next
                    _VM.ResetExport(_VM.TableList)

                    RecipientsToEfile.DisplayMember = "TaxIdAndEntityName"
                    RecipientsToEfile.ValueMember = "fid"
                    RecipientsToEfile.DataSource = _VM.GetEmployeeToExport(0, cboPayer.SelectedValue.ToString(), "TIN")

                    RecipientsEfiled.DisplayMember = "TaxIdAndEntityName"
                    RecipientsEfiled.ValueMember = "fid"
                    RecipientsEfiled.DataSource = _VM.GetEmployeeToExport(1, cboPayer.SelectedValue.ToString(), "TIN")

                    RecipientsToEfile.SelectedIndex = -1
                    RecipientsEfiled.SelectedIndex = -1
                    ' When the payer has no exported recipients left after the reset, the payer's
                    ' own tables are gathered and reset as well.
                    If RecipientsEfiled.Items.Count = 0 Then
                        _VM.GetSinglePayerToExport(cboPayer.SelectedValue.ToString, 1)
                        _VM.ResetExport(_VM.TableList)
                    End If

                End If

                ' Multiple export resets each selected payer's recipients (mode 1) and the payer's
                ' own data, then reloads the payer lists.
                If MultiplePayer.Checked Then
                    _VM.TableList = New List(Of DataTable)
                    For i As Integer = 0 To RecipientsEfiled.SelectedItems.Count - 1
                        _VM.GetRecipientsOfPayersToExport(DirectCast(RecipientsEfiled.SelectedItems(i), DataRowView).Row("Id").ToString, 1)
                        _VM.GetSinglePayerToExport(DirectCast(RecipientsEfiled.SelectedItems(i), DataRowView).Row("Id").ToString, 1)
                    Next
                    _VM.ResetExport(_VM.TableList)
                    ' Detached while rebinding, as in MultiplePayer_CheckedChanged: a selection in
                    ' RecipientsEfiled would open the report dialog.
                    RemoveHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
                    RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
                    RecipientsEfiled.DisplayMember = "EntityName1"
                    RecipientsEfiled.ValueMember = "id"

                    RecipientsToEfile.DisplayMember = "EntityName1"
                    RecipientsToEfile.ValueMember = "id"

                    RecipientsToEfile.DataSource = _VM.GetPayersToExport(0)
                    RecipientsEfiled.DataSource = _VM.GetPayersToExport(1)

                    RecipientsToEfile.SelectedIndex = -1
                    RecipientsEfiled.SelectedIndex = -1
                    AddHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
                    AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged

                End If
            End If
        Else
            ' E-file reset works like the export reset but passes the form type, and in Single
            ' mode also the payer, to the view model's Reset.
            If MsgBox("Are you sure you want to reset the SELECTED " & strFiler & "(s)?" & vbNewLine & vbNewLine & "Note: Do not reset " & strFilers & " already e-filed or duplicate filings may occur.", MsgBoxStyle.YesNo, "E-file My Forms") = MsgBoxResult.Yes Then
                If SinglePayer.Checked Then
                    _VM.TableList = New List(Of DataTable)

                    For i As Integer = 0 To RecipientsToEfile.SelectedItems.Count - 1
                        _VM.GetTaxDataByRecipient(cboForm.SelectedItem.ToString(), DirectCast(RecipientsToEfile.SelectedItems(i), DataRowView).Row("fid").ToString)
                    Next

                    For i As Integer = 0 To RecipientsEfiled.SelectedItems.Count - 1
                        _VM.GetTaxDataByRecipient(cboForm.SelectedItem.ToString(), DirectCast(RecipientsEfiled.SelectedItems(i), DataRowView).Row("fid").ToString)
                    Next
                    ' Reset receives the form and payer so the view model can target the right
                    ' records. The lists are then rebound with the default TIN sort.
                    _VM.Reset(_VM.TableList, cboForm.SelectedItem.ToString(), cboPayer.SelectedValue.ToString)


                    RecipientsToEfile.DisplayMember = "TaxIdAndEntityName"
                    RecipientsToEfile.ValueMember = "fid"
                    RecipientsToEfile.DataSource = _VM.GetEmployeeByFormType(cboForm.SelectedItem.ToString(), 0, cboPayer.SelectedValue.ToString(), "TIN")

                    RecipientsEfiled.DisplayMember = "TaxIdAndEntityName"
                    RecipientsEfiled.ValueMember = "fid"
                    RecipientsEfiled.DataSource = _VM.GetEmployeeByFormType(cboForm.SelectedItem.ToString(), 1, cboPayer.SelectedValue.ToString(), "TIN")

                    RecipientsToEfile.SelectedIndex = -1
                    RecipientsEfiled.SelectedIndex = -1
                End If

                If MultiplePayer.Checked Then
                    _VM.TableList = New List(Of DataTable)

                    ' Each selected filer's sent data (mode 1) is gathered. The empty payer
                    ' argument below marks a reset across filers.
                    For i As Integer = 0 To RecipientsEfiled.SelectedItems.Count - 1
                        _VM.GetTaxDataByFiler(cboForm.SelectedItem.ToString(), DirectCast(RecipientsEfiled.SelectedItems(i), DataRowView).Row("Id").ToString, 1)
                    Next
                    _VM.Reset(_VM.TableList, cboForm.SelectedItem.ToString(), String.Empty)

                    If cboForm.SelectedItem IsNot Nothing Then

                        RemoveHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
                        RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
                        RecipientsEfiled.DisplayMember = "EntityName1"
                        RecipientsEfiled.ValueMember = "id"

                        RecipientsToEfile.DisplayMember = "EntityName1"
                        RecipientsToEfile.ValueMember = "id"
                        RecipientsToEfile.DataSource = _VM.GetFilerByFormType(cboForm.SelectedItem.ToString(), 0)
                        RecipientsEfiled.DataSource = _VM.GetFilerByFormType(cboForm.SelectedItem.ToString(), 1)

                        RecipientsToEfile.SelectedIndex = -1
                        RecipientsEfiled.SelectedIndex = -1
                        AddHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
                        AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
                    End If

                End If
            End If
        End If

        labChange(2)

    End Sub

    ''' <summary>
    ''' Re-sorts only in Single mode; cboSort is disabled in Multiple mode. The cboSort text ("TIN",
    ''' "First Name", "Last Name", "Company Name") is passed to the view model as the sort key, in
    ''' both modes.
    ''' </summary>
    Private Sub cboSort_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSort.SelectedIndexChanged

        ' The guard on cboPayer text skips re-sorting when no payer is chosen, so no query runs
        ' with an empty payer.
        If SinglePayer.Checked Then
            If Not Text.Contains("Export") Then
                ' E-file mode needs a selected form as well as a payer, because the query is per
                ' form type.
                If Not String.IsNullOrEmpty(cboPayer.Text.ToString) Then
                    RecipientsToEfile.DisplayMember = "TaxIdAndEntityName"
                    RecipientsToEfile.ValueMember = "fid"
                    RecipientsToEfile.DataSource = _VM.GetEmployeeByFormType(cboForm.SelectedItem.ToString(), 0, cboPayer.SelectedValue.ToString(), cboSort.SelectedItem.ToString())

                    RecipientsEfiled.DisplayMember = "TaxIdAndEntityName"
                    RecipientsEfiled.ValueMember = "fid"
                    RecipientsEfiled.DataSource = _VM.GetEmployeeByFormType(cboForm.SelectedItem.ToString(), 1, cboPayer.SelectedValue.ToString(), cboSort.SelectedItem.ToString())
                End If

            Else
                If Not String.IsNullOrEmpty(cboPayer.Text.ToString) Then
                    RecipientsToEfile.DisplayMember = "TaxIdAndEntityName"
                    RecipientsToEfile.ValueMember = "fid"
                    RecipientsToEfile.DataSource = _VM.GetEmployeeToExport(0, cboPayer.SelectedValue.ToString(), cboSort.SelectedItem.ToString())

                    RecipientsEfiled.DisplayMember = "TaxIdAndEntityName"
                    RecipientsEfiled.ValueMember = "fid"
                    RecipientsEfiled.DataSource = _VM.GetEmployeeToExport(1, cboPayer.SelectedValue.ToString(), cboSort.SelectedItem.ToString())
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Closes the companion windows along with this form, so none stays open in the host.
    ''' </summary>
    Private Sub EfileForms_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        newEfile.Close()
        efileOnScreenForm.Close()
    End Sub

    ''' <summary>
    ''' Opens the topic from the help file in the application directory. The ACA edition uses its
    ''' own help file.
    ''' </summary>
    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        Dim helpfile As String
        If _currMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.ACAPremium Then
            helpfile = _currMdiHostVm.HelpFileACA
        Else
            helpfile = _currMdiHostVm.Helpfile
        End If

        ' The file path is the application directory plus the file name from the host view model.
        Help.ShowHelp(Me, My.Application.Info.DirectoryPath & "\" & helpfile, HelpNavigator.Topic, _currMdiHostVm.EfileHelpTopic)

    End Sub

#Region "9/8/2014  multiple export/efile"
    ''' <summary>
    ''' Enables or disables every MDI child of the host, this form included, and then the host
    ''' itself. Each send path calls it with False just before showing EfileProgress.
    ''' </summary>
    Public Sub SetOtherFormsEnable(ByVal status As Boolean)
        For Each f As Form In _host.MdiChildren
            f.Enabled = status
        Next
        _host.Enabled = status
    End Sub

    ''' <summary>
    ''' Reloads both lists once EfileProgress has marked what it sent: Single mode through the payer
    ''' handler, Multiple mode as the form or mode switch binds them, without its notice.
    ''' </summary>
    Public Sub RefreshLists()
        If SinglePayer.Checked Then
            ' Calls the payer handler directly to rebind both lists for the current payer after a
            ' send.
            cboPayer_SelectedValueChanged(cboPayer, EventArgs.Empty)
        ElseIf Not Text.Contains("Export") Then
            cboForm_SelectedValueChanged(cboForm, EventArgs.Empty)
        Else
            RemoveHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
            RemoveHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
            ' Relies on DisplayMember "EntityName1" and ValueMember "id", set by the earlier
            ' Multiple export binding, because they are not set again here.
            RecipientsToEfile.DataSource = _VM.GetPayersToExport(0)
            RecipientsEfiled.DataSource = _VM.GetPayersToExport(1)
            RecipientsToEfile.SelectedIndex = -1
            RecipientsEfiled.SelectedIndex = -1
            AddHandler RecipientsToEfile.SelectedIndexChanged, AddressOf RecipientsToEfile_SelectedIndexChanged
            AddHandler RecipientsEfiled.SelectedIndexChanged, AddressOf RecipientsEfiled_SelectedIndexChanged
            labChange(2)
        End If
    End Sub

    ''' <summary>
    ''' Single mode counts one recipient per table in TableList. Multiple mode sums rows across
    ''' tables; for example, tables of 4, 2 and 5 rows give 11. The payer count in Multiple mode is
    ''' one per table, the payers of this run.
    ''' </summary>
    Public Sub ExportedMessage()
        ' Both counts start at zero, so with neither radio button checked the message would report
        ' 0 payers and 0 recipients.
        Dim payerCount As Integer = 0
        Dim recipientCount As Integer = 0
        If SinglePayer.Checked Then
            payerCount = 1
            recipientCount = _VM.TableList.Count
        Else
            If MultiplePayer.Checked Then
                payerCount = _VM.TableList.Count
                For Each table As DataTable In _VM.TableList
                    recipientCount = recipientCount + table.Rows.Count
                Next
            End If
        End If

        ' A status of "False" suppresses the message. Otherwise the message is shown and the view
        ' model records it as shown.
        If _VM.efileStatus <> "False" Then
            MsgBox("The following payers & recipients have been exported to the e-file site:" & vbNewLine & vbNewLine _
               & CType(payerCount, String) & " Payers" & vbNewLine _
               & CType(recipientCount, String) & " Recipients" & vbNewLine,
               MsgBoxStyle.OkOnly, "Export Complete")
            _VM.UpdateOptionToEfile("Showed")
        End If


    End Sub


#End Region
    Private Sub cboPayer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayer.SelectedIndexChanged

    End Sub

    Private Sub cboForm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboForm.SelectedIndexChanged

    End Sub

    Private Sub RecipientsEfiled_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles RecipientsEfiled.SelectedIndexChanged

    End Sub

    Private Sub EfileForms_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub
End Class
