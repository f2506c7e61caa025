' Handles the host window's menu and toolbar clicks for reports, e-file account and filing,
' export, updates, help and a few tools, all working through the shared view model CurrMdiHostVm.
' Most handlers first call CloseForms and then open a modal dialog built on that view model.
' Report items also refuse to open while a child form named like "datalist" remains, and they
' refresh data before building the dialog. E-file items depend on the preparer row's IsUsed flag,
' a pending downloaded update, and an Internet check, in that order, before a LoginIn form opens
' with a string naming the requested action.
#Region "Imports"

Imports System.Data
Imports System.Data.SqlClient
Imports System.Diagnostics.CodeAnalysis
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.ServiceModel
Imports System.IO
Imports System.Windows.Forms.ToolTip
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.View.Classes.Validator
Imports System.Threading
Imports LanraNix.TaxSoftware.Enums
Imports System.Linq
Imports System.Xml.Serialization
Imports LanraNix.TaxSoftware.View.LoadingForm
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.EfileService
Imports System.Configuration
Imports System.Security.AccessControl

#End Region

Partial Friend Class MdiHost
    Inherits Form

#Region "Properties"

#End Region

#Region "Methods"


    Private Sub mnuMaster_Click(sender As Object, e As EventArgs) Handles mnuMaster.Click
        CloseForms()
        ' Runs only when no MDI child's lower-cased name contains "datalist"; CloseForms runs
        ' first, so this blocks only a form it leaves open.
        If (MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count <= 0) Then
            Try
                ' Data is refreshed before the Reports form is built so the dialog reads current
                ' records.
                CurrMdiHostVm.GetData()
                Dim reports As Reports = New Reports(CurrMdiHostVm)
                ' The report is chosen by its display text, and the payer, recipient and tax-form
                ' selectors are disabled because this report ignores them.
                reports.cboReports.Text = "Master Database Report"
                reports.pnlPayer.Enabled = False
                reports.pnlRecipient.Enabled = False
                reports.cboTaxForms.Items.Clear()
                reports.cboTaxForms.Enabled = False
                reports.pnlTaxForm.Enabled = False
                reports.ShowDialog()
            Catch ex As Exception
                ' Any failure while loading data or showing the dialog is reported, not rethrown.
                MsgBox(ex.Message, MsgBoxStyle.Information, "Reports List")
            End Try
        End If
    End Sub

    Private Sub mnuPayerRecipients_Click(sender As Object, e As EventArgs) Handles mnuPayerRecipients.Click
        CloseForms()
        If (MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count <= 0) Then
            Try
                CurrMdiHostVm.GetData()
                Dim reports As Reports = New Reports(CurrMdiHostVm)
                ' The Website edition uses company/employee wording for the same report.
                If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Website Then
                    reports.Text = "Companies & Employees Reports"
                    reports.cboReports.Text = "Company/Employee Report"
                Else
                    reports.cboReports.Text = "Payer/Recipient Report"
                End If

                ' The selection handler is run directly, and the control settings after it then
                ' take precedence over whatever it set.
                reports.cboReports_SelectedValueChanged(sender, e)
                reports.cboSort.Enabled = True
                reports.cmdPreview.Enabled = True
                reports.cboRecipient.Enabled = False
                reports.pnlRecipient.Enabled = False
                reports.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Reports List")
            End Try
        End If
    End Sub

    Private Sub mnuTotals_Click(sender As Object, e As EventArgs) Handles mnuTotals.Click
        CloseForms()
        If (MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count <= 0) Then
            Try
                CurrMdiHostVm.GetData()
                Dim reports As Reports = New Reports(CurrMdiHostVm)
                reports.cboReports.Text = "Totals Report"
                reports.cboReports_SelectedValueChanged(sender, e)
                reports.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Reports List")
            End Try
        End If
    End Sub

    Private Sub mnuFile_Click(sender As Object, e As EventArgs) Handles mnuFile.Click
    End Sub

    ''' <summary>
    ''' Remove all files in Temp folder
    ''' </summary>
    Private Sub CleanUpTempFolder()
        ' The view model empties the Temp folder beside the program, creating it when missing.
        ' Nothing is caught, so one locked file stops the cleanup.
        CurrMdiHostVm.CleanUpTempFolder()
    End Sub

    ''' <summary>
    ''' Move the Updater to Temp folder.
    ''' </summary>
    Private Sub MoveUpdaterToTemp(ByRef updateFile As FileInfo)
        Dim tempFolderName As String = "Temp"
        ' The Temp folder sits beside the executable and must already exist, or GetFiles throws.
        Dim tempFolderPath As String = My.Application.Info.DirectoryPath & "\" & tempFolderName

        Dim info As New DirectoryInfo(tempFolderPath)
        ' Temp is emptied of files and subfolders before the move, because MoveTo throws if a file
        ' with the same name is already there.
        For Each file As FileInfo In info.GetFiles
            file.Delete()
        Next

        For Each dir As DirectoryInfo In info.GetDirectories()
            dir.Delete(True)
        Next

        ' MoveTo repoints the passed FileInfo at its new location, so the caller sees the file's
        ' path inside Temp.
        updateFile.MoveTo(tempFolderPath & "\" & updateFile.Name)
    End Sub

    ''' <summary>
    ''' Get Md5 from the end of file name.
    ''' </summary>
    ''' <returns>Md5String</returns>
    Private Function GetMd5FromFileName(ByRef fileName As String)
        Dim result As String = String.Empty
        Try
            ' The hash is the third underscore-separated part after ".msi" is removed, kept only
            ' if it has exactly 32 characters. For example, "Setup_2_" plus 32 hex digits plus
            ' ".msi" splits into three parts and returns the last one. Any exception is swallowed
            ' and yields an empty string.
            Dim fileNameWithoutExtension As String = fileName.Replace(".msi", "")
            Dim splitText As String() = fileNameWithoutExtension.Split("_"c)
            If splitText.Count > 1 AndAlso splitText(2).Length = 32 Then
                result = splitText(2)
            End If
        Catch
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Check and update reg file if new reg is exist.
    ''' </summary>
    Private Sub CheckReg()
        Try
            Dim databaseDirectory As String = My.Application.Info.DirectoryPath & "\Database\Script_CreateDb"
            Dim newRegFilePath As String = databaseDirectory & "\Create New LanraNix Tables _NEWEST.sql"

            ' ResetReg is evaluated only when the script file exists, because AndAlso
            ' short-circuits.
            If File.Exists(newRegFilePath) AndAlso CurrMdiHostVm.ResetReg Then
                ' The current user is granted full control over the folder before the script is
                ' deleted. Any error is shown in a message box titled "Data File".
                SetPermission(databaseDirectory)
                File.Delete(newRegFilePath)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Data File")
        End Try
    End Sub

    ''' <summary>
    ''' Set permission for folder
    ''' </summary>
    Private Sub SetPermission(directory As String)
        Dim dInfo As New DirectoryInfo(directory)
        Dim dSecurity As DirectorySecurity
        dSecurity = dInfo.GetAccessControl()

        ' The rule is keyed to the SID of the Windows account running the program.
        Dim currentUser As System.Security.Principal.SecurityIdentifier = System.Security.Principal.WindowsIdentity.GetCurrent().User
        ' ObjectInherit makes files in the folder inherit the full-control Allow rule, while
        ' subfolders do not.
        dSecurity.AddAccessRule(New FileSystemAccessRule(currentUser, FileSystemRights.FullControl, InheritanceFlags.ObjectInherit, PropagationFlags.None, System.Security.AccessControl.AccessControlType.Allow))

        ' The edited security descriptor takes effect only once it is written back here.
        dInfo.SetAccessControl(dSecurity)
    End Sub

    Private Sub mnu1099misc_Click(sender As Object, e As EventArgs) Handles mnu1099misc.Click

    End Sub

    Private Sub mnuEfileAccount_Click(sender As Object, e As EventArgs) Handles mnuEfileAccount.Click
        ' The Internet check comes first, so no form is closed when offline.
        If Not CurrMdiHostVm.HaveInternetConnection Then
            MsgBox("Unable to connect to the Internet." & vbNewLine _
            & "Please check your Internet connection and try again.", MsgBoxStyle.Information, "E-file")
            Exit Sub
        End If

        CloseForms()
        Dim efile As New CreateAcount(CurrMdiHostVm)
        efile.StartPosition = FormStartPosition.CenterParent
        efile.ShowDialog()
        ' The account dialog reports its outcome through getLoginin. "getLoginin" switches the
        ' menus to the account state and opens the login form. "getchange" switches the menus
        ' only. Any other value leaves the menus unchanged.
        If efile.getLoginin = "getLoginin" _
            Then
            mnuEfileAccount.Enabled = False
            mnuElectronicFiling.Enabled = True
            mnuEfileProgress.Enabled = True
            mnuEfileSite.Enabled = True
            mnuEfileSettings.Enabled = True
            Dim loginFrm As New LoginIn(CurrMdiHostVm, Me, String.Empty)
            loginFrm.StartPosition = FormStartPosition.CenterScreen
            loginFrm.ShowDialog()
        ElseIf efile.getLoginin = "getchange" Then
            mnuEfileAccount.Enabled = False
            mnuElectronicFiling.Enabled = True
            mnuEfileProgress.Enabled = True
            mnuEfileSite.Enabled = True
            mnuEfileSettings.Enabled = True
        End If
    End Sub

    Private Sub mnuElectronicFiling_Click(sender As Object, e As EventArgs) Handles mnuElectronicFiling.Click
        CloseForms()
        ' Only the Downloaded state stops e-filing. Choosing OK runs the updater, while Cancel
        ' returns without opening the login form.
        If CheckUpdater() = UpdaterStatus.Downloaded Then
            If MsgBox(GetProductName() & " has new update ready to install. Click " & """" & "OK" & """" _
                      & " to close the application and install the update. " & vbNewLine _
                      & "Note: The application needs to be updated to e-file the forms.", MsgBoxStyle.OkCancel, "New version found") = MsgBoxResult.Ok Then
                RunUpdater(GetUpdater())
            End If
        Else
            ' This message text comes from the view model, whereas the other handlers here use
            ' literal text.
            If Not CurrMdiHostVm.HaveInternetConnection Then
                MsgBox(CurrMdiHostVm.InternetConnection, MsgBoxStyle.Information, "E-file")
                Exit Sub
            End If

            Dim loginFrm As New LoginIn(CurrMdiHostVm, Me, "ElectronicFiling")
            loginFrm.StartPosition = FormStartPosition.CenterScreen
            loginFrm.ShowDialog()
        End If
    End Sub

    Private Sub mnuEfile_Click(sender As Object, e As EventArgs) Handles mnuEfile.Click
        ' Runs each time the E-file menu is clicked, so the item states follow the stored preparer
        ' flag.
        Dim conString As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
        ' Only the first row is read, so an empty result throws an unhandled exception here.
        Dim ds As DataSet = DBUtils.ExecuteSQLiteDataset(conString, QueryBuilder.GetPreparer)

        ' Only the exact text "True" counts as having an account. Any other value, including
        ' "False" or DBNull, enables just the create-account item.
        If ds.Tables(0).Rows(0).Item("IsUsed").ToString.Equals("True") Then
            If Not String.IsNullOrEmpty(ds.Tables(0).Rows(0).Item("IsUsed").ToString) Then
                mnuEfileAccount.Enabled = False
                mnuElectronicFiling.Enabled = True
                mnuEfileProgress.Enabled = True
                mnuEfileSite.Enabled = True
                mnuEfileSettings.Enabled = True
            Else
                mnuEfileAccount.Enabled = True
                mnuElectronicFiling.Enabled = False
                mnuEfileProgress.Enabled = False
                mnuEfileSite.Enabled = False
                mnuEfileSettings.Enabled = False
            End If
        Else
            mnuEfileAccount.Enabled = True
            mnuElectronicFiling.Enabled = False
            mnuEfileProgress.Enabled = False
            mnuEfileSite.Enabled = False
            mnuEfileSettings.Enabled = False
        End If

    End Sub

    Private Sub mnuW2c_Click(sender As Object, e As EventArgs) Handles mnuW2c.Click
    End Sub

    Private Sub FTECalculator_Click(sender As Object, e As EventArgs) Handles FTECalculator.Click
        CloseForms()
        If (MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count <= 0) Then
            Dim fteFrm As New FteCalculator
            fteFrm.ShowDialog()
        End If
    End Sub

    Private Sub mnu1095B_Click(sender As Object, e As EventArgs) Handles mnu1095B.Click
    End Sub

    Private Sub MdiHost_Resize(sender As Object, e As EventArgs) Handles Me.Resize
    End Sub

    Private Sub picQuickHelp_Click(sender As Object, e As EventArgs) Handles picQuickHelp.Click
        ' The help file is opened by its shell association from the program folder.
        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\" & CurrMdiHostVm.QuickHelp)
        ' The cursor is reset here because hovering changed it for the whole form, not just the
        ' picture.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub picQuickHelp_MouseHover(sender As Object, e As EventArgs) Handles picQuickHelp.MouseHover
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub picQuickHelp_MouseLeave(sender As Object, e As EventArgs) Handles picQuickHelp.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub mnuEfileProgress_Click(sender As Object, e As EventArgs) Handles mnuEfileProgress.Click
        CloseForms()

        ' The third argument tells LoginIn which e-file page was requested. No Internet check is
        ' made before it opens.
        Dim loginFrm As New LoginIn(CurrMdiHostVm, Me, "EfileProgress")
        loginFrm.StartPosition = FormStartPosition.CenterScreen
        loginFrm.ShowDialog()
    End Sub

    Private Sub mnuEfileSite_Click(sender As Object, e As EventArgs) Handles mnuEfileSite.Click
        CloseForms()

        Dim loginFrm As New LoginIn(CurrMdiHostVm, Me, "EfileSite")
        loginFrm.StartPosition = FormStartPosition.CenterScreen
        loginFrm.ShowDialog()
    End Sub

    Private Sub mnuEfileSettings_Click(sender As Object, e As EventArgs) Handles mnuEfileSettings.Click
        CloseForms()

        Dim loginFrm As New LoginIn(CurrMdiHostVm, Me, "EfileSettings")
        loginFrm.StartPosition = FormStartPosition.CenterScreen
        loginFrm.ShowDialog()
    End Sub

    Private Sub mnuW2_Click(sender As Object, e As EventArgs) Handles mnuW2.Click
    End Sub

    Private Sub mnuTaxForm_Click(sender As Object, e As EventArgs) Handles mnuTaxForm.Click
    End Sub

    Private Sub mnuUpgradeToXL_Click(sender As Object, e As EventArgs) Handles mnuUpgradeToXL.Click
        CloseForms()
        Dim UpgradeForm As UpgradeVersion = New UpgradeVersion(CurrMdiHostVm, Me)
        UpgradeForm.ShowDialog()
    End Sub

    Private Sub mnuData_Click(sender As Object, e As EventArgs) Handles mnuData.Click

    End Sub

    Private Sub mnu1099Div_Click(sender As Object, e As EventArgs) Handles mnu1099Div.Click

    End Sub

    Private Sub mnu1099A_Click(sender As Object, e As EventArgs) Handles mnu1099A.Click

    End Sub

    Private Sub mnu1099Oid_Click(sender As Object, e As EventArgs) Handles mnu1099Oid.Click

    End Sub

    Private Sub mnuAboutEfileAcct_Click(sender As Object, e As EventArgs) Handles mnuAboutEfileAcct.Click
        ' The presence of the e-file info file is treated as proof that an account exists. Its
        ' details come from the view model.
        If Not File.Exists(CurrMdiHostVm.efileInfoPath) Then
            MsgBox("You have not created an E-file account yet.", MsgBoxStyle.Exclamation, "E-file Account Information")
            Exit Sub
        End If

        MsgBox(CurrMdiHostVm.RetrieveEfileAccount, MsgBoxStyle.Information, "E-file Account Information")
    End Sub

    Private Sub MdiHost_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged
    End Sub

    Private Sub mnuExportPayerList_Click(sender As Object, e As EventArgs) Handles mnuExportPayerList.Click
        CurrMdiHostVm.CreateExportPayerTable()
        CloseForms()
        ' The same update gate as electronic filing applies. If the user cancels the update, the
        ' handler falls through and ends without exporting.
        If CheckUpdater() = UpdaterStatus.Downloaded Then
            If MsgBox(GetProductName() & " has new update ready to install. Click " & """" & "OK" & """" _
                  & " to close the application and install the update. " & vbNewLine _
                  & "Note: The application needs to be updated to e-file the forms.", MsgBoxStyle.OkCancel, "New version found") = MsgBoxResult.Ok Then
                RunUpdater(GetUpdater())
                Exit Sub
            End If
        Else
            If Not CurrMdiHostVm.HaveInternetConnection Then
                MsgBox("Unable to connect to the Internet." & vbNewLine _
                        & "Please check your Internet connection and try again.", MsgBoxStyle.Information, "Reminder")
                Exit Sub
            End If
            Dim conString As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
            Dim ds As DataSet = DBUtils.ExecuteSQLiteDataset(conString, QueryBuilder.GetPreparer)
            CurrMdiHostVm.CreateExportPayerTable()
            ' With an account, the user logs in under a message explaining why. Otherwise the
            ' account dialog opens with "getexport" set before it is shown.
            If ds.Tables(0).Rows(0).Item("IsUsed").ToString = "True" Then
                If Not String.IsNullOrEmpty(ds.Tables(0).Rows(0).Item("IsUsed").ToString) Then

                    Dim loginFrm As New LoginIn(CurrMdiHostVm, Me, "ExportPayerList")
                    loginFrm.StartPosition = FormStartPosition.CenterScreen
                    loginFrm.lblLogin.Text = "In order to export your payers and recipients you must log in to your e-file account."
                    loginFrm.ShowDialog()
                Else
                    Dim createVm As New CreateAcount(CurrMdiHostVm)
                    createVm.getLoginin = "getexport"
                    createVm.StartPosition = FormStartPosition.CenterParent
                    createVm.ShowDialog()
                End If
            Else
                Dim createVm As New CreateAcount(CurrMdiHostVm)
                createVm.getLoginin = "getexport"
                createVm.StartPosition = FormStartPosition.CenterParent
                createVm.ShowDialog()
            End If
        End If
    End Sub

    Private Sub mnuMaintenance_Click(sender As Object, e As EventArgs) Handles mnuMaintenance.Click

    End Sub

    Private Sub mnuDeadlines_Click(sender As Object, e As EventArgs) Handles mnuDeadlines.Click
        CloseForms()
        Dim deadVm As New DeadLines(CurrMdiHostVm)
        deadVm.ShowDialog()
    End Sub

#End Region

#Region "Enum"

    ''' <summary>
    ''' Updater Status.
    ''' </summary>
    Enum UpdaterStatus
        ''' <summary>
        ''' The numbering starts at 0, so Downloading is 1 and Downloaded is 2.
        ''' </summary>
        None
        Downloading
        Downloaded
        ''' <summary>
        ''' NotUpdated shares the value 0 with None, so the two compare equal and mean the same
        ''' state.
        ''' </summary>
        NotUpdated = None
    End Enum

#End Region

End Class
