' Runs the main window's startup and shutdown and opens the windows behind its menus, chiefly the
' DataList for a chosen tax form. Load works through a fixed chain of checks and dialogs, and any
' exception in that chain disables every top-level menu. Menu handlers share one guard: call
' CloseForms, then give up if a child whose name contains "datalist" is still open. The tax form
' handler maps the clicked item's text to an IrsFormType and a width. It then reuses, replaces or
' creates the single DataList child.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports System.ComponentModel
Imports System.IO
Imports LanraNix.TaxSoftware.EfileService
Imports LanraNix.TaxSoftware.UpdateCheck
Imports System.Threading
Imports LanraNix.Utilities

Partial Friend Class MdiHost
    Inherits Form

    ''' <summary>
    ''' Order matters here: the instance check must run first, the title must be set before anything
    ''' reads Me.Text, and the registration result is reused later to gate the rollover prompt.
    ''' </summary>
    Private Sub frmMain_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load

        Try

            Dim strApplication As String
            ' The mutex is named after the running executable's file name, taken from the first
            ' command-line argument. A second launch of the same file therefore opens the same
            ' named mutex; it is not owned on creation.
            strApplication = Path.GetFileName(Environment.GetCommandLineArgs()(0))
            objMutex = New Mutex(False, strApplication)

            ' A zero timeout makes WaitOne return at once, False when another process already owns
            ' the mutex. End then stops the process without raising closing events, so none of the
            ' later steps run.
            If Not objMutex.WaitOne(0, False) Then
                objMutex.Close()
                objMutex = Nothing
                MsgBox("Another application is already running!", MsgBoxStyle.OkOnly, _BaseVM.SoftwareTitle)
                End
            End If

            ' The title is replaced only when settings come back non-empty; otherwise Me.Text
            ' keeps its designer value, and TaxSoftware below copies whichever text is current.
            If CurrMdiHostVm.GetApplicationSettings() <> String.Empty Then
                Me.Text = _BaseVM.SoftwareTitle
            End If

            CurrMdiHostVm.TaxSoftware = Me.Text

            ' This is an exact string match, so a title differing by any character keeps the
            ' default icon and menu text. The doubled ampersand shows a literal "&" in the menu,
            ' because a single one marks a mnemonic.
            If CurrMdiHostVm.TaxSoftware = "2018 ACA Software by LanraNix" Then
                Me.Icon = My.Resources.ACA_App
                mnuData.Text = "Companies && Employees"
            End If
            ' These tests run independently of the ACA check above and can overwrite its icon; a
            ' title containing both "LaserLink" and "TFP" gets the LaserLink icon because that
            ' test comes first.
            If Me.Text.Contains("LaserLink") Then
                Me.Icon = My.Resources.LSL_App
            ElseIf Me.Text.Contains("TFP") Then
                Me.Icon = My.Resources.TFP_App
            End If

            AddEventHandlers()

            StartUpdating()

            ' The wait cursor covers only the database update. The cursor is reset on the next
            ' line only if that update returns normally.
            Me.Cursor = Cursors.WaitCursor

            CurrMdiHostVm.UpdateDatabaseBeforeLaunch()

            Me.Cursor = Cursors.Default

            ' An older database is brought up to date in the progress window.
            If New ViewModel.Forms.Popups.DbUpdateVm().IsNeeded() Then
                Dim dbUpdateWindow As New DbUpdate
                dbUpdateWindow.ShowDialog()
            End If

            ' Registration comes back as text, and only the literal "False" opens the registration
            ' dialog. The same value later skips the rollover import for unregistered copies.
            Dim result As String = CurrMdiHostVm.CheckRegistration()

            If result = "False" Then
                Dim frmRegister As New frmRegistration
                frmRegister.ShowDialog()
            End If

            ' Menus are built only when settings loaded. SoftwareVersion picks the builder, and
            ' every version other than the two named ones falls to the ACA builder, which also
            ' hides Totals. Each branch assigns a new, empty MenuStrip to MainMenuStrip1.
            Dim builder As New MenuBuilder()
            If CurrMdiHostVm.GetApplicationSettings() <> String.Empty Then
                If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.eFileLsl Then
                    builder.menuLSL()
                    MainMenuStrip1 = New MenuStrip()
                    ' When the XL check passes, the upgrade item and the divider next to it are
                    ' hidden.
                    If CurrMdiHostVm.CheckXLversion() = True Then
                        mnuDivider5.Visible = False
                        mnuUpgradeToXL.Visible = False
                    End If
                ElseIf CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.eFileTwoo Then
                    builder.menuTFP()
                    MainMenuStrip1 = New MenuStrip()
                Else
                    builder.menuACA()
                    MainMenuStrip1 = New MenuStrip()
                    mnuTotals.Visible = False
                End If
            End If
            ' This label is set whether or not settings loaded, so it always reflects the current
            ' SoftwareTitle.
            mnuUserGuide.Text = String.Format("{0} User Guide", _BaseVM.SoftwareTitle)

            Dim currTutorial As New TutorialOnScreenVM()

            ' The tutorial opens non-modally, so startup continues behind it, and bTutorial is
            ' cleared once it has been shown.
            If currTutorial.CheckTutorial() Then
                Dim currTutorialForm As New TutorialOnScreen()
                currTutorialForm.Show()
                CurrMdiHostVm.bTutorial = False
            End If

            CurrMdiHostVm.DefaultPrinter = GetDefaultPrinterName()

            CleanUpTempFolder()

            ' While the e-file account item is enabled, the progress, site and settings items are
            ' disabled.
            If mnuEfileAccount.Enabled Then
                mnuEfileProgress.Enabled = False
                mnuEfileSite.Enabled = False
                mnuEfileSettings.Enabled = False
            End If

            Dim rdVm As New RolloverDataVM
            If result <> "False" Then
                ' CheckLastYearDataImport returns the sentinel "NoAction" or a path; a path is
                ' placed in the dialog's text box before it opens modally.
                Dim strPath As String = rdVm.CheckLastYearDataImport
                If strPath <> "NoAction" Then
                    Dim rd As New RollOverData
                    rd.txtPath.Text = strPath
                    rd.ShowDialog()
                End If
            End If
            CurrMdiHostVm.DeleteTestSiteList()

            If CurrMdiHostVm.CheckOptionToEfile Then
                Dim optionEfile As New OptionToEfile
                optionEfile.ShowDialog()
            End If

        Catch ex As Exception
            ' Whichever startup step fails, every top-level menu, including File and Help, is
            ' disabled. The user is left with the message and the window's own controls.
            MsgBox("A database related issue is happening, please contact cusotmer support or try to update the software." & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.OkOnly, _BaseVM.SoftwareTitle)
            mnuFile.Enabled = False
            mnuData.Enabled = False
            FTECalculator.Enabled = False
            mnuTaxForm.Enabled = False
            mnuPrint.Enabled = False
            mnuEfile.Enabled = False
            mnuReports.Enabled = False
            mnuMaintenance.Enabled = False
            mnuHelp.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' Each child is asked to close first. A DataList child that stays open afterwards makes this
    ''' handler skip the save, cleanup and backup prompt.
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As Object, e As CancelEventArgs) Handles Me.FormClosing
        For Each child In MdiChildren
            child.Close()
        Next

        ' The name test is case-insensitive, so any child whose Name contains "datalist" in any
        ' casing counts.
        If MdiChildren.Where(Function(child) child.Name.ToLower.Contains("datalist")).Count = 0 Then
            CurrMdiHostVm.SaveDataPathLocation()
            CurrMdiHostVm.CleanUpTempFolder()
            Try
                CurrMdiHostVm.BExit = False
                ' Yes sets BExit before opening the modal BackupRestore window, and No compacts
                ' the database instead. Any exception from the prompt, backup or compaction is
                ' swallowed, so closing goes on.
                Dim result = MsgBox("We recommend you back up data after every use." & vbNewLine & "Would you like to back up your data now?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Data Backup")
                If result = MsgBoxResult.Yes Then
                    CurrMdiHostVm.BExit = True
                    Dim frm As New BackupRestore
                    frm.ShowDialog()
                ElseIf result = MsgBoxResult.No Then
                    CurrMdiHostVm.CompactDB()
                    e.Cancel = False
                End If
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' The whole host is repainted after each resize.
    ''' </summary>
    Private Sub frmMain_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        Me.Refresh()
    End Sub

    Private Sub mnuManageFilersAndRecipients_Click(sender As Object, e As EventArgs) Handles mnuManageFilersAndRecipients.Click
        CloseForms()
        ' A DataList still open after CloseForms means it refused to close, so the menu action is
        ' dropped.
        If MdiChildren.Where(Function(child) child.Name.ToLower.Contains("datalist")).Count > 0 Then
            Exit Sub
        End If
        Try
            ' An existing ManagePayersAndRecipients child is shown again rather than a second one
            ' being created.
            Dim frm = Me.MdiChildren.FirstOrDefault(Function(f) TypeOf f Is ManagePayersAndRecipients)
            If Not frm Is Nothing Then
                frm.Show()
            Else
                ' The window is made an MDI child before it is shown, as the DataList is. Made one
                ' only in its own Load, it keeps under Mono the paint of a top-level window, which then
                ' reaches it after CloseForms has disposed it.
                Dim frmMPR As New ManagePayersAndRecipients(Me.CurrMdiHostVm) With {.MdiParent = Me}
                frmMPR.Show()

            End If
            Dim currTutorial As New TutorialOnScreenVM()

            If currTutorial.CheckTutorial() Then
                Dim currTutorialForm As New TutorialOnScreen()
                currTutorialForm.Show()
                ' The tutorial opens on tab index 1 here, and on index 3 when a tax form is
                ' opened.
                currTutorialForm.tabTutorial.SelectedIndex = 1
                currTutorialForm.TabACAguide.SelectedIndex = 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Payer/Recipient")
        End Try
    End Sub

    Private Sub mnuAboutTaxSoftware_Click(sender As Object, e As EventArgs) Handles mnuAboutTaxSoftware.Click
        CloseForms()
        If MdiChildren.Where(Function(child) child.Name.ToLower.Contains("datalist")).Count > 0 Then
            Exit Sub
        End If
        Dim aboutSoftwareFrm As New AboutSoftware
        aboutSoftwareFrm.ShowDialog()
    End Sub

    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        For Each child In Me.MdiChildren
            child.Close()
        Next
        ' If a DataList refused to close, the host stays open. Otherwise Close raises FormClosing,
        ' which runs its own close loop and the backup prompt.
        If Me.MdiChildren.Where(Function(child) child.Name.ToLower.Contains("datalist")).Count > 0 Then
            Exit Sub
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this runs only for menu items it is attached to at run time.
    ''' The sender's Text is the only key for which form opens.
    ''' </summary>
    Private Sub mnuIrsForm_Click(sender As Object, e As EventArgs)
        ' The height is fixed at 630 for every form. The width starts at 1020 and only some cases
        ' widen it; for example, the 1099-INT item gives 1400 by 630.
        Dim formWidth As Int32 = 1020
        Dim formHeight As Int32 = 630
        CloseForms()

        Dim formControl As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
        If formControl Is Nothing Then
            ' A sender that is not a ToolStripMenuItem has no Text to match, so the handler stops
            ' after this message.
            MsgBox("Message for the programmer: issue found in mnuIrsForm_Click event handler")
            Exit Sub
        End If

        Dim msg As String = "You must create at least one payer before you can create a tax form."
        ' The cached Filers list is trusted unless it is empty or a rollover is flagged. Only then
        ' is GetFilers queried, and a result of 0 stops here; for example, an empty cache with
        ' GetFilers returning 2 carries on.
        If CurrMdiHostVm.Filers.Count = 0 OrElse _BaseVM.BRollover Then
            If CurrMdiHostVm.GetFilers() = 0 Then 'No Filers, can't do anything
                MsgBox(msg, MsgBoxStyle.Critical, formControl.Text)
                Exit Sub
            End If
        End If

        Dim selectedFormType As IrsFormType
        Dim currDataList As DataList

        ' The item text is compared with each enum member's description in order, and the first
        ' match wins. Text matching no description shows GoldeMasterMessage and sets the type to
        ' Nothing.
        Select Case formControl.Text
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1094B)
                selectedFormType = IrsFormType.Form1094B
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1095A)
                selectedFormType = IrsFormType.Form1095A
                formWidth = 1100
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1095AMultiState)
                selectedFormType = IrsFormType.Form1095AMultiState
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1095C)
                selectedFormType = IrsFormType.Form1095C
            Case EnumUtil.GetEnumDescription(IrsFormType.Form4805CF)
                selectedFormType = IrsFormType.Form4805CF
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1095CMultiState)
                selectedFormType = IrsFormType.Form1095CMultiState
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1094C)
                selectedFormType = IrsFormType.Form1094C

            Case EnumUtil.GetEnumDescription(IrsFormType.Form1099Int)
                selectedFormType = IrsFormType.Form1099Int
                formWidth = 1400
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1099Div)
                selectedFormType = IrsFormType.Form1099Div
                formWidth = 1350
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1099MiscMultiState)
                selectedFormType = IrsFormType.Form1099MiscMultiState
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1099Misc)
                selectedFormType = IrsFormType.Form1099Misc
                formWidth = 1040
            Case EnumUtil.GetEnumDescription(IrsFormType.Form5498)
                selectedFormType = IrsFormType.Form5498
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1099A)
                selectedFormType = IrsFormType.Form1099A
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1099B)
                selectedFormType = IrsFormType.Form1099B
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1099C)
                selectedFormType = IrsFormType.Form1099C
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1099G)
                selectedFormType = IrsFormType.Form1099G
                formWidth = 1080
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1099K)
                selectedFormType = IrsFormType.Form1099K
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1099R)
                selectedFormType = IrsFormType.Form1099R
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1099S)
                selectedFormType = IrsFormType.Form1099S
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1099CAP)
                selectedFormType = IrsFormType.Form1099CAP
            Case EnumUtil.GetEnumDescription(IrsFormType.Form3922)
                selectedFormType = IrsFormType.Form3922
            Case EnumUtil.GetEnumDescription(IrsFormType.Form5498ESA)
                selectedFormType = IrsFormType.Form5498ESA
            Case EnumUtil.GetEnumDescription(IrsFormType.Form5498SAVEMSA)
                selectedFormType = IrsFormType.Form5498SAVEMSA
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1099LTC)
                selectedFormType = IrsFormType.Form1099LTC
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1095B)
                selectedFormType = IrsFormType.Form1095B
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1098)
                selectedFormType = IrsFormType.Form1098
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1098T)
                selectedFormType = IrsFormType.Form1098T
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1098E)
                selectedFormType = IrsFormType.Form1098E
            Case EnumUtil.GetEnumDescription(IrsFormType.FormW2G)
                selectedFormType = IrsFormType.FormW2G
            Case EnumUtil.GetEnumDescription(IrsFormType.FormW2C)
                selectedFormType = IrsFormType.FormW2C
                formWidth = 1120
            Case EnumUtil.GetEnumDescription(IrsFormType.Form1096)
                selectedFormType = IrsFormType.Form1096
            Case EnumUtil.GetEnumDescription(IrsFormType.FormW2)
                selectedFormType = IrsFormType.FormW2
                formWidth = 1120
            Case EnumUtil.GetEnumDescription(IrsFormType.FormW3)
                selectedFormType = IrsFormType.FormW3
                formWidth = 1150

            Case Else
                CurrMdiHostVm.GoldeMasterMessage()
                selectedFormType = Nothing

        End Select

        ' Nothing is the enum's zero value, so this test compares the selected type against zero.
        If selectedFormType <> Nothing Then

            Dim currTutorial As New TutorialOnScreenVM()

            If currTutorial.CheckTutorial() Then
                Dim currTutorialForm As New TutorialOnScreen()
                currTutorialForm.Show()
                currTutorialForm.tabTutorial.SelectedIndex = 3
                currTutorialForm.TabACAguide.SelectedIndex = 3
            End If

            ' The shared tax table is emptied before any DataList is focused or opened for the new
            ' selection.
            _BaseIrsFormVM.DtTax.Clear()

            ' Only a child whose exact type is DataList is found here, and at most one is
            ' expected.
            currDataList = CType(MdiChildren.FirstOrDefault(Function(f) f.GetType Is GetType(DataList)), DataList)

            ' this next code is happening when the tax form is already open.
            If currDataList IsNot Nothing Then
                ' A DataList already showing the same form just gets focus. One showing another
                ' form is closed, and if it is still among the children afterwards, the handler
                ' stops instead of opening a second.
                If currDataList.SelectedIrsForm = selectedFormType Then
                    currDataList.Focus()
                    Exit Sub
                Else
                    RemoveOwnedForm(currDataList)
                    currDataList.Close()
                    If MdiChildren.Contains(currDataList) Then Exit Sub
                    currDataList = Nothing
                End If
            End If
            If currDataList Is Nothing Then
                currDataList = New DataList(CurrMdiHostVm, selectedFormType)
                ' MdiParent is set before Show so the new list opens inside the host.
                currDataList.MdiParent = Me
            End If

            ' The UI thread pauses for 100 ms before the list is sized.
            Thread.Sleep(100)
            currDataList.Width = formWidth
            currDataList.Height = formHeight

            ' ACA titles relabel the list's caption and group texts from payers and recipients to
            ' companies and employees.
            If Me.Text.Contains("ACA") Then
                currDataList.Text = "Company and Employee Selection"
                currDataList.lblCompany.Text = "Company:"
                currDataList.gbxRecipients.Text = "Employees"
                currDataList.lblEmployees.Text = "Employees (forms not ready to file)"
                currDataList.lbReadyToFile.Text = "Employees (forms ready to file)"
            End If
            currDataList.Show()

            ' These reminders match the literal item texts "1096" and "W-2C", not enum
            ' descriptions, so they appear only when the item text is exactly one of those.
            If formControl.Text = "1096" Then
                MsgBox("1.Select your Payer/Company from the list on the left." & vbCrLf & "2.Choose the Tax Form for which you want to view the 1096 Summary from the boxes below.", MsgBoxStyle.Information, "Reminder")
            ElseIf formControl.Text = "W-2C" Then
                Dim frmCorrectionFormNotice As New CorrectionFormNotice(CurrMdiHostVm)
                frmCorrectionFormNotice.StartPosition = FormStartPosition.CenterParent
                ' The correction notice is modal and centred on the host, so it blocks until
                ' dismissed after the list appears.
                frmCorrectionFormNotice.ShowDialog()
            End If

            ' Quick help is hidden once a form list is open, then FlushMemory runs after the
            ' window switch.
            picQuickHelp.Visible = False

            MyMsg.FlushMemory()
        End If
    End Sub

    Private Sub mnuInstructions_Click(sender As Object, e As EventArgs) Handles mnuInstructions.Click
        ' The same guard applies: if a DataList survives CloseForms, the instructions are not
        ' shown.
        CloseForms()
        If MdiChildren.Where(Function(child) child.Name.ToLower.Contains("datalist")).Count > 0 Then
            Exit Sub
        End If
        Dim instructionFrm As New Instructions
        instructionFrm.ShowDialog()
    End Sub

End Class
