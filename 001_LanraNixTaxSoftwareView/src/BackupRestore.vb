Imports System.Windows.Forms
Imports System.IO
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.ViewModel

Friend Class BackupRestore
	Inherits System.Windows.Forms.Form

	Private Property CurrMdiHostVm As MdiHostVM = New MdiHostVM

	Private _vm As BackupRestoreVm

	Public Sub New()
		InitializeComponent()
		' ControlBox is off before Text gives the window its caption, and Mono then takes the caption
		' out of the client area; setting the client size again keeps the designed one.
		ClientSize = ClientSize
	End Sub

	Private Sub cmdBackup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBackup.Click
		Dim backupVm As New BackupRestoreVm
		Dim sDate As String
		Dim sMsg As String = String.Empty

		' The folder is created first so the save dialog opens in a folder that exists.
		If Not Directory.Exists(backupVm.BackupPath) Then
			Directory.CreateDirectory(backupVm.BackupPath)
		End If

		' The timestamp stops at minutes, so a second backup in the same minute suggests the same
		' name and is refused below.
		sDate = "TaxSoftware_2018_" & Date.Now.ToString("MMddyyyyHHmm")
		Dim Obj As SaveFileDialog = New SaveFileDialog
		Obj.InitialDirectory = backupVm.BackupPath
		Obj.FileName = sDate
		Obj.Filter = "Backup File (*.bak)|*.bak"
		Obj.OverwritePrompt = False
		If Obj.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

			' OverwritePrompt is off, so any existing file is refused here instead of asking, and
			' earlier backups are never replaced.
			If File.Exists(Obj.FileName) Then
				MsgBox("Cannot overwrite a previous backup.  Please save it with a different name.", MsgBoxStyle.Exclamation, "Backup Database")
				Exit Sub
			End If
			If InStr(Obj.FileName, "'") Then
				MsgBox("Can not backup to the directory: invalid character in path", , "Backup Database")
				' default folder location should be valid if user is not able to change it.
				Exit Sub
			End If

			Dim sFileName As String = Obj.FileName
			Cursor = Cursors.WaitCursor
			sMsg = backupVm.BackupDb(sFileName)
			Cursor = Cursors.Default
		End If


		' An empty message means the dialog was cancelled or the backup returned nothing, and the
		' form then stays open.
		If sMsg <> String.Empty Then
			MsgBox(sMsg, MsgBoxStyle.Information, "Backup Database")
			' Closed first: under Mono only closing gives the main window back from ShowDialog.
			Close()
			Dispose()
			' BExit decides whether the whole program ends after a backup, not just this dialog.
			' Under Mono Application.Exit leaves the process running without windows, so End follows.
			If backupVm.BExit Then
				Application.Exit()
				End
			End If
		End If
	End Sub

	Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
		Close()
		Dispose()
	End Sub

	Private Sub cmdRestore_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRestore.Click
		Dim sFullFileName As String
		Dim sMsg As String
		Dim sTitle As String
		Dim sBodyString As String
		sBodyString = "Restoring the database will reload the database you select from "
		sBodyString = sBodyString & "previously saved backup database file." & vbCrLf & vbCrLf
		sBodyString = sBodyString & "Restore function is for same year software. " & vbCrLf
		sBodyString = sBodyString & "If you are rolling the data from previous year use the Import prior year feature under Utilities."
		Dim restoreVm As New BackupRestoreVm
		sTitle = "Restoring " & restoreVm.SoftwareName & " Database"
		StringUtil.RetVar = MyMsg.xMsgBox(sBodyString, sTitle, MyMsg.FlagType.vbExclamation, MyMsg.DefaultButton.vbDefaultButton2, 0, 0, "OK", "Cancel", "", Nothing, 0)
		If StringUtil.RetVar = MsgBoxResult.No Then
			Exit Sub
		End If
		sFullFileName = OpenFileDialogUtil.OpenFileDialogBackupDb("", "")


		If sFullFileName = String.Empty Then
			Exit Sub
		End If
		If InStr(sFullFileName, "'") Then
			MsgBox("Can not restore from the directory: invalid character in path", , "Restore Database")
			' default folder location should be valid if user is not able to change it.
			Exit Sub
		End If

		Cursor = Cursors.WaitCursor
		sMsg = restoreVm.RestoreDb(sFullFileName)
		Cursor = Cursors.Default

		' Any non-empty result is taken as success, and the program closes by disposing the MDI
		' host. Under Mono that alone leaves this dialog and the process running, so End follows.
		If sMsg <> String.Empty Then
			MsgBox("Database of " & restoreVm.SoftwareName & " has been restored." & vbCrLf & "The software will now close.", MsgBoxStyle.Information, "Restore Database")
			MdiHost.Dispose()
			End
		End If
	End Sub

	Private Sub BackupRestore_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim loadVm As New BackupRestoreVm
		Text = "Backup/Restore " & loadVm.SoftwareName & " Database"
	End Sub

	Private Sub cmdHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
		Dim helpVm As New BackupRestoreVm
		Dim HelpFileVariable As String
		' Products whose name contains "ACA" use their own help file.
		If ((CStr(helpVm.SoftwareName)).Contains("ACA")) Then
			HelpFileVariable = CurrMdiHostVm.HelpFileACA
		Else
			HelpFileVariable = CurrMdiHostVm.Helpfile
		End If
		' The help file is looked up next to the executable.
		Help.ShowHelp(Me, My.Application.Info.DirectoryPath & "\" & HelpFileVariable, HelpNavigator.Topic, helpVm.BackupHelpTopic)
	End Sub
End Class
