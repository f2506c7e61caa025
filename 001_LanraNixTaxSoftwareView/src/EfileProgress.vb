Imports System.Configuration
Imports System.IO
Imports System.ServiceModel
Imports LanraNix.TaxSoftware.EfileService
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

''' <summary>
''' Sends the tables collected in the EfileFormsVM and reports the progress. It is a top-level
''' window because EfileForms disables the host and its children while it runs.
''' </summary>
Public Class EfileProgress
    ''' <summary>
    ''' Supplies the selected item, the software code, the tables to send, and MarkSent. efileStatus
    ''' on it records whether the upload succeeded.
    ''' </summary>
    Private ReadOnly _vm As EfileFormsVM
    ''' <summary>
    ''' The e-file screen, which is re-enabled and refreshed once the upload ends.
    ''' </summary>
    Private ReadOnly _parent As EfileForms

    Public Sub New(ByVal vm As EfileFormsVM, ByVal parent As EfileForms)
        InitializeComponent()
        _vm = vm
        _parent = parent
    End Sub

    ''' <summary>
    ''' Once the window shows: uploads to the e-file site of the preparer's key (as LoginIn finds
    ''' it), marks what was sent, then gives the screen back with its lists reloaded.
    ''' </summary>
    Private Sub EfileProgress_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Only the payers-and-recipients item is an export. Any other item is a form name shown in
        ' the status text.
        Dim isExport = _vm.SelectedItem = EfileFormsVM.PayersAndRecipients
        lblStatus.Text = If(isExport, "Exporting payers and recipients to the e-file site...", "Sending " & _vm.SelectedItem & " forms to the e-file site...")
        ' The upload below runs on the UI thread, so this lets the status text paint first.
        Application.DoEvents()

        Dim hostVm As New MdiHostVM
        Dim preparer = DBUtils.ExecuteSQLiteDataset(ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString, QueryBuilder.GetPreparer).Tables(0).Rows(0)
        Dim partnerSite = hostVm.GetEFile1Site(preparer("ProductKey").ToString)
        ' When GetEFile1Site returns an empty string, the preparer row's PartnerSite is used with
        ' an https prefix.
        If partnerSite = String.Empty Then partnerSite = "https://" & preparer("PartnerSite").ToString

        Dim response As UploadFormsResponse = Nothing
        ' Stays "False" unless the service reports success. The message after the upload depends
        ' on it.
        _vm.efileStatus = "False"
        Dim client As EfileServiceClient = Nothing
        Try
            client = New EfileServiceClient(partnerSite & hostVm.webservice)
            response = client.UploadForms(preparer("ProductKey").ToString, _vm.CdSoftware, preparer("InstallGuid").ToString, preparer("UserId").ToString, _vm.SelectedItem, _vm.GetFormsToSend())
            If response.Successful Then
                ' Forms are marked sent only on a successful response. Failures and exceptions
                ' leave them unmarked.
                _vm.MarkSent()
                _vm.efileStatus = "True"
            Else
                MsgBox(response.Message, MsgBoxStyle.Exclamation, "E-file")
            End If
        Catch generatedExceptionName As TimeoutException
            ' A timeout is reported as a queued import, not as a failure.
            MsgBox("Your forms are in import queue. Visit " & partnerSite & " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
        Catch generatedExceptionName As EndpointNotFoundException
            MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
        Catch generatedExceptionName As CommunicationException
            MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
        Catch ex As Exception
            ' Appends the stack trace, then each exception's type and message down the
            ' InnerException chain, to efile.log in the E-file folder of the application base.
            Using sw As New StreamWriter(AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "E-file" & "\efile.log", True)
                Dim inner = ex
                sw.WriteLine(ex.StackTrace)
                While inner IsNot Nothing
                    sw.WriteLine(inner.GetType())
                    sw.WriteLine(inner.Message)
                    inner = inner.InnerException
                End While
            End Using
            MsgBox("Unknown Efiling Error.", MsgBoxStyle.OkOnly, "Efiling Error")
        Finally
            ' Runs on every path, including a failed constructor, which leaves client Nothing.
            CloseOrAbort(client)
        End Try

        ' Closes this window first, then re-enables and reloads the parent. response is read only
        ' when efileStatus is "True", which is set only after a response was received.
        Close()
        _parent.SetOtherFormsEnable(True)
        _parent.RefreshLists()
        If isExport Then
            _parent.ExportedMessage()
        ElseIf _vm.efileStatus = "True" Then
            MsgBox(response.Message & vbNewLine & vbNewLine & "Use E-File > Submit Forms In Progress to review and submit them.", MsgBoxStyle.Information, "E-file")
        End If
    End Sub
End Class
