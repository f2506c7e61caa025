' Implements the host window's menu commands and the background update cycle. Most menu handlers
' first dispose every MDI child through CloseForms, then open their form only while no child whose
' name contains "datalist" is still open, and pass the shared CurrMdiHostVm to it. Updating runs
' through StartUpdating, the Timer tick and CheckNewVersion, which creates a Downloading form
' whose closing leads to DownLoadingForm_Closed and the install prompt. MdiHostVM.bUpdate is
' shared between StartUpdating and CheckForUpdate so that the "latest version" message is not
' shown when a downloaded update is already waiting.
Imports System.IO
Imports LanraNix.Common.Dal.Sqlite
Imports LanraNix.TaxSoftware.Common
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.UpdateCheck
Imports LanraNix.TaxSoftware.ViewModel

Partial Class MdiHost
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Open Tutorial Form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuTutorial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTutorial.Click
        CloseForms()
        ' The check is case-insensitive because the name is lowered first; the form opens only
        ' when the count of matching children is zero.
        If MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0 Then
            Dim meForm = MdiChildren.FirstOrDefault(Function(f) TypeOf f Is TutorialOnScreen)

            ' An open tutorial is brought up again; only a newly created one records the flag
            ' below.
            If meForm IsNot Nothing Then
                meForm.Show()
            Else
                Dim meMF As New TutorialOnScreen()
                meMF.Show()
                Dim strSQLData As String
                Dim strVal As String = "TRUE"
                ' There is no WHERE clause, so every Preparer row gets hasTutorials set to 'TRUE'.
                strSQLData = "UPDATE Preparer SET hasTutorials = '" & strVal & "'"
                CurrMdiHostVm.UpdateDetails(strSQLData)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Open Import Current Year Data form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuImportCurrentYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuImportCurrentYear.Click
        CloseForms()
        If MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0 Then
            CurrMdiHostVm.GetFilers()
            CurrMdiHostVm.GetData()
            ' GetFilers runs a second time only when the list is still empty after GetData.
            If CurrMdiHostVm.Filers.Count = 0 Then CurrMdiHostVm.GetFilers()
            Dim meExcelImport As ExcelImport = New ExcelImport(CurrMdiHostVm, Nothing)
            meExcelImport.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' paye error
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuPayeeErr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPayeeErr.Click
        CloseForms()
        If MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0 Then
            Dim meImportLastYearData As PayeesErr = New PayeesErr(CurrMdiHostVm)
            meImportLastYearData.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Open Import Last Year Data form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuImportLastYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuImportLastYear.Click
        CloseForms()
        Dim meRollOverData As RollOverData = New RollOverData()
        ' Only the ACA edition relabels the two options to speak of companies; other editions keep
        ' the designer text. This handler has no "datalist" guard.
        If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
            meRollOverData.optAllCompanies.Text = "All Companies"
            meRollOverData.optSingleCompany.Text = "Single Company"
        End If
        meRollOverData.ShowDialog()

    End Sub
    ''' <summary>
    ''' Open Payers Information form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuPayerInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPayerInfo.Click
        CloseForms()
        If MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0 Then
            Try
                ' Get current year data
                CurrMdiHostVm.GetData()
                Dim meSummaryRpt As Reports = New Reports(CurrMdiHostVm)
                meSummaryRpt.ShowDialog()
            Catch ex As Exception
                ' Any exception from GetData or from the dialog is shown as an information box
                ' instead of being passed up.
                MsgBox(ex.Message, MsgBoxStyle.Information, "Reports List")
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Open TaxPrint form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuTaxPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTaxPrint.Click
        ' While the preparer keeps the e-file pop-up on, it offers e-filing before printing; its
        ' E-File leads to the e-file window instead.
        If New EfileEncourageVm().CheckEfilePopUp() Then
            Dim encourage As New EfileEncourage With {.CurrMdiHostVm = CurrMdiHostVm}
            encourage.ShowDialog()
            ' When the encourage dialog leads to an open EfileForms child, printing is skipped
            ' altogether, before CloseForms could dispose that window.
            If MdiChildren.Any(Function(f) TypeOf f Is EfileForms) Then Exit Sub
        End If
        ' A downloaded update is offered first; when it is not downloaded, the user is only warned
        ' about a missing connection and printing still goes on.
        If CheckUpdater() = UpdaterStatus.Downloaded Then
            If MsgBox(GetProductName() & " has new update ready to install. Click " & Chr(34) & "OK" & Chr(34) & " to close the application and install the update. " & vbCrLf & "Note: The application needs to be updated to print/view the forms.", MsgBoxStyle.OkCancel, "New version found") = MsgBoxResult.Ok Then

                RunUpdater(GetUpdater)
            End If
        Else

            If CurrMdiHostVm.HaveInternetConnection = False Then
                MsgBox("You must have Internet Access to ensure that you have the latest updates." & vbCrLf & vbCrLf & "If you have further questions, please contact customer support.", MsgBoxStyle.Information, "Reminder")
            End If
        End If

        CloseForms()
        If MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0 Then
            Dim meForm = MdiChildren.FirstOrDefault(Function(f) TypeOf f Is TaxPrint)
            If meForm IsNot Nothing Then
                meForm.Show()
            Else
                Dim meTaxPrint As TaxPrint = New TaxPrint(CurrMdiHostVm, Nothing, Nothing)
                meTaxPrint.Show()
                ' The quick-help picture is hidden only when a new TaxPrint window is created.
                picQuickHelp.Visible = False
            End If

            Dim objtutorialform As LanraNix.TaxSoftware.ViewModel.TutorialOnScreenVM
            objtutorialform = New TutorialOnScreenVM
            If objtutorialform.CheckTutorial() = True Then
                Dim mTutorialOnscreen As New TutorialOnScreen()
                mTutorialOnscreen.Show()
                ' Both tab controls are set to index 4 after Show, so the tutorial opens on that
                ' page whenever CheckTutorial returns True.
                mTutorialOnscreen.tabTutorial.SelectedIndex = 4
                mTutorialOnscreen.TabACAguide.SelectedIndex = 4
            End If
        End If
    End Sub
    ''' <summary>
    ''' Open Printer Form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuTaxPrinter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTaxPrinter.Click
        CloseForms()
        If MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0 Then
            Dim mePrinters As Printers = New Printers()
            mePrinters.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Open user guide
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuUserGuide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUserGuide.Click
        CloseForms()
        If MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0 Then
            Dim strHelp As String
            ' The ACA edition uses its own help file; any other SoftwareVersion uses Helpfile. The
            ' file is looked up in the application's own directory.
            If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
                strHelp = CurrMdiHostVm.HelpFileACA
            Else
                strHelp = CurrMdiHostVm.Helpfile
            End If
            Help.ShowHelp(Me, My.Application.Info.DirectoryPath & "\" & strHelp, HelpNavigator.TableOfContents, Nothing)
            Me.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Check for update
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ' While nothing is downloaded, each tick starts a normal version check.
        If CheckUpdater() = UpdaterStatus.NotUpdated Then
            CheckNewVersion(GetCurrentVersion)
        Else


            ' The value for the updater that is already downloaded is compared with the value for
            ' the file the server currently reports.
            Dim mdFromFile = GetMd5FromFileName(GetUpdater.Name)


            Dim updCheck = New UpdateChecker(GetCurrentVersion, GetProductId)
            updCheck.CheckNewVersion()

            ' A new download starts only when the server names a file and its value differs from
            ' the downloaded one, so an unchanged update is not fetched again on every tick.
            If (Not String.IsNullOrEmpty(updCheck.NewVersionFile)) AndAlso (Not mdFromFile = GetMd5FromFileName(updCheck.NewVersionFile)) Then


                CheckNewVersion(GetCurrentVersion)

            End If

        End If
    End Sub

    ''' <summary>
    ''' Disposes every MDI child. MdiChildren returns an array, so disposing forms inside the loop
    ''' does not change the collection being walked.
    ''' </summary>
    Public Sub CloseForms()
        For Each frmChildForm As Form In Me.MdiChildren
            frmChildForm.Dispose()
        Next
    End Sub
    Public Sub DisplayHelpForm(ByRef meForm As Form)
    End Sub

    ''' <summary>
    ''' Register
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRegister.Click
        CloseForms()
        Dim objRegister As New frmRegistration()
        objRegister.ShowDialog()
    End Sub
    ''' <summary>
    ''' Backup/Restore Database form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuBakRes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBakRes.Click
        CloseForms()
        If MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0 Then
            Dim meBackupRestore As BackupRestore = New BackupRestore()
            meBackupRestore.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Benifit of Efile form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuBenefit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBenefit.Click
        CloseForms()
        'Benefit Efile
        If Application.OpenForms.OfType(Of RollOverMsg)().Count() = 0 Then
            Dim msg As New RollOverMsg
            msg.Text = "Benefits of E-file"

            If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
                msg.pnlEfileACAmsg.Visible = True
                msg.picEfileMsg.Visible = False
                msg.picTestPrint.Visible = False

                ' The ACA layout moves the OK button and uses a smaller window than the other
                ' editions' 540 by 305.
                msg.cmdOK.Left = 380
                msg.cmdOK.Top = 190
                msg.Size = New System.Drawing.Size(480, 280)

            Else
                msg.picEfileMsg.Visible = True
                msg.pnlEfileACAmsg.Visible = False
                msg.picTestPrint.Visible = False
                msg.Size = New System.Drawing.Size(540, 305)
            End If
            msg.picTestPrint.Visible = False
            msg.picEfileMsg.Left = 2
            msg.pnlEfileACAmsg.Left = 2
            msg.cmdOK.Visible = True

            ' Under Mono a form that becomes an MDI child only in its own Load still gets messages
            ' once closed, which ends the program; its Load sets the same parent again.
            msg.MdiParent = Me
            msg.Show()
            ' Centres the message horizontally in the host. For example, a host 1001 wide and a
            ' message 540 wide give 230.5, which the implicit Integer conversion rounds to even,
            ' giving 230. The position is set after Show.
            msg.Left = (Me.Width - msg.Width) / 2
            msg.Top = 150

        End If
    End Sub
    Private Sub StartUpdating()
        'need to uninstall these old updaters 
        '{9EE8A46B-30B5-449F-8FF2-89775DCCF1BC} pkg.ClientDetails.Update 
        '{79EAEF11-2180-41EE-BEF0-ACE9BADFC203} Tax Form Pro Install

        Try
            ' Each uninstall starts msiexec quietly and does not wait for it. An exception from
            ' any step, including starting msiexec, drops into the empty Catch and skips the timer
            ' setup and the update check.
            UninstallOldUpdater()
            UninstallOldTFPUpdater()
            UninstallOldACAUpdater()

            Timer.Enabled = True
            ' The tick period comes from the interval field, converted to milliseconds as an
            ' Integer.
            Timer.Interval = CInt(interval)

            'let's check if we have updates downloaded already when application started
            Dim downloadedUpdate As FileInfo = CheckUpdaterOnStart()
            If downloadedUpdate IsNot Nothing Then
                ' Setting bUpdate to True here keeps CheckForUpdate from reporting "latest
                ' version" while an update is waiting.
                MdiHostVM.bUpdate = True
                If MsgBox(GetProductName() & " has new update ready to install. Click " & Chr(34) & "OK" & Chr(34) & " to close the application and install the update. ", MsgBoxStyle.OkCancel, "New version found") = MsgBoxResult.Ok Then

                    RunUpdater(downloadedUpdate)


                End If

            Else
                'let's check on start
                CheckNewVersion(GetCurrentVersion)
                ' Pauses the UI thread for two seconds and then pumps pending messages before
                ' start-up continues.
                System.Threading.Thread.Sleep(2000)
                Application.DoEvents()

            End If

        Catch
            'nothing
        End Try


    End Sub


    ''' <summary>
    ''' Open Form DownLoadingForm
    ''' </summary>
    ''' <param name="version"></param>
    ''' <remarks></remarks>
    Private Sub CheckNewVersion(ByRef version As String)

        ' Without a connection, a trimmed NoConnection dialog is shown (register label hidden,
        ' close button relabelled "OK") and no download is attempted.
        If CurrMdiHostVm.HaveInternetConnection() = False Then
            Dim nf As NoConnection = New NoConnection
            nf.lbCheckInternet.Left = 12
            nf.lbRegister.Visible = False
            nf.cmdClose.Text = "OK"
            nf.ShowDialog()
            Exit Sub
        End If

        Dim dfr = New Downloading(version, GetProductId())

        ' The form is not kept in a field. The FormClosed handler is the only link back to the
        ' host, and it decides whether to offer installation.
        AddHandler dfr.FormClosed, AddressOf DownLoadingForm_Closed


    End Sub


    Private Sub DownLoadingForm_Closed(sender As Object, e As FormClosedEventArgs)


        If CheckUpdater() = UpdaterStatus.Downloaded Then
            Dim updateFile As FileInfo = GetUpdater()


            ' ByUser is read late-bound from the closing Downloading form. The install prompt
            ' appears only when the form closed on its own and not through the user.
            If sender.ByUser = False Then

                If MsgBox(GetProductName() & " has new update ready to install. Click " & Chr(34) & "OK" & Chr(34) & " to close the application and install the update. " & vbCrLf & "", MsgBoxStyle.OkCancel, "New version found") = MsgBoxResult.Ok Then
                    RunUpdater(updateFile)

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' GetCurrentVersion
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetCurrentVersion() As String
        Dim currVersion As String = "0.0.0.0"
        Try
            currVersion = System.Windows.Forms.Application.ProductVersion
        Catch ex As Exception
            'intentionally left blank
        End Try
        Return currVersion
    End Function

    ''' <summary>
    ''' Uninstall old updates
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UninstallOldUpdater()
        ' Using disposes only the Process object; the msiexec process it started keeps running
        ' after the block ends.
        Using pid As New Process
            'uninstall
            pid.StartInfo.FileName = "msiexec"
            pid.StartInfo.Arguments = " /x {9EE8A46B-30B5-449F-8FF2-89775DCCF1BC} /q"
            pid.Start()
        End Using
    End Sub

    ''' <summary>
    ''' Uninstall old updates
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UninstallOldTFPUpdater()
        Using pid As New Process
            pid.StartInfo.FileName = "msiexec"
            pid.StartInfo.Arguments = " /x {79EAEF11-2180-41EE-BEF0-ACE9BADFC203} /q"
            pid.Start()
        End Using
    End Sub
    ''' <summary>
    ''' Uninstall old updates
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UninstallOldACAUpdater()
        Using pid As New Process
            pid.StartInfo.FileName = "msiexec"
            pid.StartInfo.Arguments = " /x {257483AD-2968-4A91-A20B-3B58329789DC} /q"
            pid.Start()
        End Using
    End Sub
    ''' <summary>
    ''' Open Video Help
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuVideo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVideo.Click
        If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
            ' Process.Start hands the view model's path or address to the shell, which opens it
            ' with its default handler.
            Process.Start(CurrMdiHostVm.VideoFileACA)
        Else
            Process.Start(CurrMdiHostVm.VideoFile)
        End If

    End Sub
    ''' <summary>
    ''' Update Current Version
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUpdate.Click
        ' Clearing bUpdate first lets CheckForUpdate report "latest version" unless StartUpdating
        ' finds an already downloaded update and sets it again.
        MdiHostVM.bUpdate = False
        StartUpdating()
        CheckForUpdate()
    End Sub
    ''' <summary>
    ''' Request for Extension
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRequest.Click
        Process.Start(CurrMdiHostVm.ExtensionRequest)
    End Sub
    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
    End Sub
    ''' <summary>
    ''' Check for Updates
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CheckForUpdate()
        Dim status = CheckUpdater()
        If MdiHostVM.bUpdate = False Then

            ' The message shows only when no Downloading form is open and the status is
            ' NotUpdated, which already excludes Downloaded and Downloading.
            If Application.OpenForms.OfType(Of Downloading)().Any() = False AndAlso _
                 status <> UpdaterStatus.Downloaded AndAlso status <> UpdaterStatus.Downloading _
                 AndAlso status = UpdaterStatus.NotUpdated Then
                MsgBox("This is the latest version:  " & Application.ProductVersion & ".", MsgBoxStyle.Information, Me.Text)

            End If
        End If


    End Sub

    ''' <summary>
    ''' Without an As clause the return type is Object. The name stays empty unless
    ''' GetApplicationSettings returns a non-empty value; the first two editions get their own
    ''' names, and every other SoftwareVersion falls to the last one.
    ''' </summary>
    Private Function GetProductName()
        Dim strPName As String = String.Empty
        If CurrMdiHostVm.GetApplicationSettings() <> String.Empty Then
            If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.LaserLink Then
                strPName = "LaserLink for 2018"
            ElseIf CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.TFP Then
                strPName = "TFP for 2018"
            Else
                strPName = "ACA for 2018"
            End If
        End If

        Return strPName
    End Function

    Private Function GetProductId()
        Dim productId As Integer
        ' When the settings value is empty, productId keeps the Integer default of 0, and that 0
        ' is what Downloading and UpdateChecker then receive.
        If CurrMdiHostVm.GetApplicationSettings() <> String.Empty Then
            If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.LaserLink Then
                productId = CurrMdiHostVm.ProductIDlaserlink
            ElseIf CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.TFP Then
                productId = CurrMdiHostVm.ProductIDtfp
            Else
                productId = CurrMdiHostVm.ProductIDaca
            End If
        End If
        Return productId


    End Function

    ''' <summary>
    ''' Open Summary Report form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSummary.Click
        CloseForms()
        If MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0 Then
            Try
                ' Get current year data
                CurrMdiHostVm.GetData()
                Dim meSummaryRpt As Reports = New Reports(CurrMdiHostVm)
                ' Picks the summary entry and then calls the combo's change handler directly, so
                ' the selection is processed before ShowDialog; mnuPayerInfo opens the same dialog
                ' with no preselection.
                meSummaryRpt.cboReports.Text = "Summary Report"
                meSummaryRpt.cboReports_SelectedValueChanged(sender, e)

                meSummaryRpt.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Reports List")
            End Try
        End If
    End Sub
End Class
