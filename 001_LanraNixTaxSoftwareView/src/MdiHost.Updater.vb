Imports System.Drawing.Printing
Imports System.IO
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.UpdateCheck

Partial Class MdiHost
    Inherits Form

    ''' <summary>
    ''' Hands loading to the view model CurrMdiHostVm and adds no steps of its own.
    ''' </summary>
    Private Sub GetData()
        CurrMdiHostVm.GetData()
    End Sub

    ''' <summary>
    ''' Sends the Click of every Tax Forms menu item, and of each matching context-menu item, to the
    ''' single handler mnuIrsForm_Click, which therefore has to tell the forms apart by its sender.
    ''' AddHandler does not check for an existing subscription, so this must run once per window; a
    ''' second call would make each click run the handler twice. A form item left out of this list
    ''' gets no handler here.
    ''' </summary>
    Public Sub AddEventHandlers()
        AddHandler mnu1096.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1098.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1098E.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1098T.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099A.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099B.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099C.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099Cap.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099Div.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099G.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099Int.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099Ltc.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099misc.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099Oid.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099Patr.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099Q.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099R.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099S.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099Sa.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu3921.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu3922.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu5498.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu5498Esa.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu5498sa.Click, AddressOf mnuIrsForm_Click
        AddHandler mnuW2g.Click, AddressOf mnuIrsForm_Click
        AddHandler mnuW2.Click, AddressOf mnuIrsForm_Click
        AddHandler mnuW3.Click, AddressOf mnuIrsForm_Click
        AddHandler mnuW2c.Click, AddressOf mnuIrsForm_Click
        AddHandler mnuW3C.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1095B.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1095C.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1094B.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1094C.Click, AddressOf mnuIrsForm_Click


        ' The same forms again for the context menu, so either menu reaches the same handler code.
        AddHandler popup1098.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1098E.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1098T.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099A.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099B.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099C.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099Cap.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099Div.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099G.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099Int.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099Ltc.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099Misc.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099Oid.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099Patr.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099Q.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099R.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099S.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099Sa.Click, AddressOf mnuIrsForm_Click
        AddHandler popup3921.Click, AddressOf mnuIrsForm_Click
        AddHandler popup3922.Click, AddressOf mnuIrsForm_Click
        AddHandler popup5498.Click, AddressOf mnuIrsForm_Click
        AddHandler popup5498Esa.Click, AddressOf mnuIrsForm_Click
        AddHandler popup5498Sa.Click, AddressOf mnuIrsForm_Click
        AddHandler popupW2g.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1096.Click, AddressOf mnuIrsForm_Click
        AddHandler popupW2.Click, AddressOf mnuIrsForm_Click
        AddHandler popupW2c.Click, AddressOf mnuIrsForm_Click
        AddHandler popupW3.Click, AddressOf mnuIrsForm_Click
        AddHandler popupW3c.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1095B.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1095C.Click, AddressOf mnuIrsForm_Click

        AddHandler popup1094B.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1094C.Click, AddressOf mnuIrsForm_Click

    End Sub
    ''' <summary>
    ''' Decides at start-up whether a downloaded installer in the Updates folder beside the
    ''' executable should be run. It takes the first .msi or .exe that GetFiles returns, comparing
    ''' extensions in lower case, and derives a value from its name with GetMd5FromFileName; an
    ''' empty value leaves the file in place and returns Nothing. A file that fails
    ''' DataEncryption.CheckMd5 is deleted. A file that passes is returned only when UpdateChecker
    ''' offers a file whose name yields the same value; otherwise MoveUpdaterToTemp moves it out.
    ''' Any exception, such as a missing Updates folder, is swallowed and gives Nothing.
    ''' </summary>
    Public Function CheckUpdaterOnStart() As FileInfo
        Try
            Dim updatesDir As String = My.Application.Info.DirectoryPath & "\" & "Updates"
            Dim dirInfo As New DirectoryInfo(updatesDir)
            ' The count only guards that an installer exists, so that ElementAtOrDefault(0) on the
            ' next line yields a file rather than Nothing.
            If (dirInfo.GetFiles().Where(Function([file]) [file].Extension.ToLower() = ".msi" OrElse [file].Extension.ToLower() = ".exe")).Count() > 0 Then
                Dim foundFile As FileInfo = dirInfo.GetFiles().Where(Function([file]) [file].Extension.ToLower() = ".msi" OrElse [file].Extension.ToLower() = ".exe").ElementAtOrDefault(0)
                Dim md5 = GetMd5FromFileName(foundFile.Name)
                If Not String.IsNullOrEmpty(md5) Then
                    Dim updatedChecked = DataEncryption.CheckMd5(foundFile.FullName, md5)
                    If updatedChecked Then
                        ' With an empty NewVersionFile, the downloaded file is moved to temp and
                        ' nothing is returned.
                        Dim updaterChecker = New UpdateChecker(GetCurrentVersion(), GetProductId())
                        updaterChecker.CheckNewVersion()
                        Dim currentFileName As String = updaterChecker.NewVersionFile
                        If String.IsNullOrEmpty(currentFileName) Then
                            MoveUpdaterToTemp(foundFile)
                            Return Nothing
                        End If
                        If Not String.IsNullOrEmpty(currentFileName) Then
                            ' The file on disk is returned only when its name and the offered
                            ' file's name give the same value; any other value means it is not the
                            ' file now offered, and it is moved away below.
                            If md5 = GetMd5FromFileName(updaterChecker.NewVersionFile) Then
                                Return foundFile
                            End If

                        End If
                        MoveUpdaterToTemp(foundFile)
                    Else
                        ' A file whose content fails the check is deleted, so it is never run or
                        ' returned.
                        foundFile.Delete()
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the first .msi or .exe in the Updates folder without checking its content, or
    ''' Nothing when there is none or the folder cannot be read.
    ''' </summary>
    Public Function GetUpdater() As FileInfo
        Try
            Dim updatesDir As String = My.Application.Info.DirectoryPath & "\" & "Updates"
            Dim dirInfo As New DirectoryInfo(updatesDir)
            If (dirInfo.GetFiles().Where(Function([file]) [file].Extension.ToLower() = ".msi" OrElse [file].Extension.ToLower() = ".exe")).Count() > 0 Then
                Dim foundFile As FileInfo = dirInfo.GetFiles().Where(Function([file]) [file].Extension.ToLower() = ".msi" OrElse [file].Extension.ToLower() = ".exe").ElementAtOrDefault(0)
                Return foundFile
            End If

        Catch ex As Exception
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reports the download state of the first installer in the Updates folder without changing it.
    ''' The result is Downloaded when the file passes DataEncryption.CheckMd5, Downloading when it
    ''' is present but fails, and None when there is no installer or its name gives an empty value.
    ''' Unlike CheckUpdaterOnStart, it neither deletes nor moves the file.
    ''' </summary>
    Public Function CheckUpdater() As UpdaterStatus
        Try
            Dim status As UpdaterStatus = UpdaterStatus.None
            Dim updatesDir As String = My.Application.Info.DirectoryPath & "\" & "Updates"
            Dim dirInfo As New DirectoryInfo(updatesDir)
            If (dirInfo.GetFiles().Where(Function([file]) [file].Extension.ToLower() = ".msi" OrElse [file].Extension.ToLower() = ".exe")).Count() > 0 Then
                Dim foundFile As FileInfo = dirInfo.GetFiles().Where(Function([file]) [file].Extension.ToLower() = ".msi" OrElse [file].Extension.ToLower() = ".exe").ElementAtOrDefault(0)
                Dim md5 = GetMd5FromFileName(foundFile.Name)
                If Not String.IsNullOrEmpty(md5) Then
                    Dim updatedChecked = DataEncryption.CheckMd5(foundFile.FullName, md5)
                    If updatedChecked Then
                        status = UpdaterStatus.Downloaded
                    Else
                        status = UpdaterStatus.Downloading
                    End If
                End If
            End If
            Return status
        Catch ex As Exception
        End Try
        ' Reached only after an exception; Nothing converts to the enum's zero value.
        Return Nothing
    End Function
    ''' <summary>
    ''' Backs up the database, starts Windows Installer on the given file and ends this process at
    ''' once.
    ''' </summary>
    Public Sub RunUpdater(updateFile As FileInfo)
        Try
            Cursor = Cursors.WaitCursor
            ' The backup comes first so it is complete before anything is installed; if it throws,
            ' the installer never starts and the message in the Catch is shown.
            CurrMdiHostVm.BackupDatabasePriorUpdate()
            Cursor = Cursors.Default
            Dim proc As New Process()
            proc.StartInfo.FileName = "msiexec"
            ' /i installs the package, and the quotes keep a path containing spaces together as
            ' one argument.
            proc.StartInfo.Arguments = " /i """ & updateFile.FullName & """"
            proc.Start()
            ' Kill ends this process immediately, without closing forms or raising their closing
            ' events. Nothing waits for the installer, and no code after this line runs.
            Process.GetCurrentProcess.Kill()
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Running Update", MessageBoxButtons.OK)
        End Try
    End Sub


    ''' <summary>
    ''' A new PrinterSettings refers to the default printer, so its PrinterName is that printer's
    ''' name. When reading it throws, the error is shown and an empty string is returned.
    ''' </summary>
    Public Function GetDefaultPrinterName() As String
        Dim localPrinters As New PrinterSettings
        ' The function name serves as its result variable; presetting it keeps an empty string as
        ' the result when the read fails.
        GetDefaultPrinterName = String.Empty
        Try
            GetDefaultPrinterName = localPrinters.PrinterName
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Capturing Default Printer", MessageBoxButtons.OK)
        End Try

        Return GetDefaultPrinterName
    End Function

End Class
