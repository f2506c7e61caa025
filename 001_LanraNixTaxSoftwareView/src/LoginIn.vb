' Shows a sign-in dialog for an e-file web account, prefilled from a preparer record stored in
' SQLite. After a successful login it opens a browser page or an EfileForms window, chosen by the
' title passed in. The constructor reads the record once to fix the product key, the install GUID,
' the partner site and the forgot-password link. The login click reads the record again, builds
' the service address and calls the account service. An existing account with a correct password
' has its install GUID, user id and email written back before anything opens, while an unknown
' account hands over to an account-creation dialog. Service failures become message boxes, and
' unexpected ones are appended to efile.log under the application folder.
Imports System.Data.SQLite
Imports System.Configuration
Imports LanraNix.Utilities
Imports System.ComponentModel

Public Class LoginIn


    ''' <summary>
    ''' Taken from the ProductKey column of the first preparer row in the constructor. The login
    ''' request sends this field, not the freshly reloaded row.
    ''' </summary>
    Public ProductKey As String
    Public PartnerSite As String
    Public GetWebsite As String
    ''' <summary>
    ''' InstallGuid as read at construction. It is sent to the service unchanged even when empty; a
    ''' replacement GUID is only generated later for the database update.
    ''' </summary>
    Public NewGuid As String
    ''' <summary>
    ''' Chooses what a successful login opens: "EfileProgress", "EfileSite" and "EfileSettings" open
    ''' browser pages, "ExportPayerList" opens an export window, and any other value opens the
    ''' default EfileForms window.
    ''' </summary>
    Public munTitle As String

    Private ReadOnly _currMdiHostVm As ViewModel.MdiHostVM
    ''' <summary>
    ''' Passed to every EfileForms window this dialog creates, and used as the MDI parent in the
    ''' default case and in TestBtn_Click.
    ''' </summary>
    Private _host As Form

    ''' <summary>
    ''' Rows(0) is read with no row check, so the preparer query must return at least one row or
    ''' construction throws before the dialog can be shown.
    ''' </summary>
    Public Sub New(ByVal currentMdiHostVm As ViewModel.MdiHostVM, ByVal host As Form, muneTitle As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        _currMdiHostVm = currentMdiHostVm
        _host = host
        _currMdiHostVm.UpdatePartnerSite()

        ' btLogIn_Click reads this same connection string name again, so both reads reach the
        ' database that holds the preparer row.
        Dim AppConnStr As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString

        Dim prefDs As DataSet = DBUtils.ExecuteSQLiteDataset(AppConnStr, QueryBuilder.GetPreparer)

        ProductKey = prefDs.Tables(0).Rows(0)("ProductKey").ToString
        NewGuid = prefDs.Tables(0).Rows(0)("InstallGuid").ToString

        Dim partnerProductSite As String = String.Empty
        If Not String.IsNullOrEmpty(_currMdiHostVm.GetEFile1Site(ProductKey)) Then
            partnerProductSite = Replace(_currMdiHostVm.GetEFile1Site(ProductKey), "https://", "")
            GetWebsite = _currMdiHostVm.GetEFile1Site(ProductKey) & "/General/ForgotPassword.aspx"
        Else
            partnerProductSite = prefDs.Tables(0).Rows(0)("PartnerSite").ToString
            GetWebsite = "https://" & prefDs.Tables(0).Rows(0)("PartnerSite").ToString & "/General/ForgotPassword.aspx"
        End If

        ' Split keeps everything before the first dot: a site with no dot is kept whole, and an
        ' empty site gives an empty string.
        PartnerSite = Split(partnerProductSite, ".")(0).ToString


        ' The stored email is prefilled but stays editable, and the password box masks its input.
        txtEmail.Text = prefDs.Tables(0).Rows(0)("PreparerEmail").ToString
        txtEmail.ReadOnly = False
        txtPassword.UseSystemPasswordChar = True

        munTitle = muneTitle

    End Sub

    ''' <summary>
    ''' Connectivity and both fields are checked before any database or service work. Each failed
    ''' check shows a message and returns with the dialog still open for another try.
    ''' </summary>
    Private Sub btLogIn_Click(sender As Object, e As EventArgs) Handles btLogIn.Click


        If Not _currMdiHostVm.HaveInternetConnection Then
            MsgBox("Unable to connect to the Internet." & vbCrLf & "Please check your Internet connection and try again.", MsgBoxStyle.Information, "E-file")
            Exit Sub
        End If

        ' Trim is used only for the blank test. The untrimmed email is what gets sent to the
        ' service and stored in the database.
        If Trim(txtEmail.Text) = "" Then
            MsgBox("Please enter a valid email address.", MsgBoxStyle.Information, "Email Required")
            Exit Sub
        End If

        If Trim(txtPassword.Text) = "" Then
            MsgBox("Please enter a valid password.", MsgBoxStyle.Information, "Password Required")
            Exit Sub
        End If

        Dim AppConnStr As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString
        ' The row is reloaded rather than reusing the constructor's copy, so anything saved since
        ' the dialog opened is seen here.
        Dim prefDs As DataSet = DBUtils.ExecuteSQLiteDataset(AppConnStr, QueryBuilder.GetPreparer)

        Dim partnerSite As String = String.Empty
        Dim websiteEfileAccount As String = String.Empty


        ' Unlike the constructor, partnerSite keeps its scheme here. It is prefixed to
        ' "/WS/LoginAs.aspx" and to the forgot-password path to make complete URLs.
        If Not String.IsNullOrEmpty(_currMdiHostVm.GetEFile1Site(prefDs.Tables(0).Rows(0)("ProductKey").ToString)) Then
            partnerSite = _currMdiHostVm.GetEFile1Site(prefDs.Tables(0).Rows(0)("ProductKey").ToString)
        Else
            partnerSite = "https://" & prefDs.Tables(0).Rows(0)("PartnerSite").ToString
        End If

        If partnerSite <> String.Empty Then
            ' Service endpoint: the site followed by the suffix held in the view model's
            ' webservice member.
            websiteEfileAccount = partnerSite & _currMdiHostVm.webservice
        End If

        ' The product name changes only in the in-memory DataSet and is never saved. For example,
        ' "LSL" is sent as "LL", or as "LLXL" when CheckXLversion is true; any other name passes
        ' through unchanged.
        If prefDs.Tables(0).Rows(0)("ProductName").ToString = "LSL" Then
            prefDs.Tables(0).Rows(0)("ProductName") = "LL"
            If _currMdiHostVm.CheckXLversion Then
                prefDs.Tables(0).Rows(0)("ProductName") = "LLXL"
            End If
        End If

        ' Declared outside Try so that Finally can hand it to CloseOrAbort. If the constructor
        ' below throws, it is still Nothing at that point.
        Dim LoginInChannelFactoryEfileClient As efileservice.EfileServiceClient = Nothing
        Try
            LoginInChannelFactoryEfileClient = New efileservice.EfileServiceClient(websiteEfileAccount)
            Dim status As efileservice.CreateOrGetAccountResponse

            ' Only the product key, product name, install GUID, email and password carry data; the
            ' eleven trailing empty strings leave every other parameter blank.
            status = LoginInChannelFactoryEfileClient.GetCreateOrGetAccountResponse(ProductKey, prefDs.Tables(0).Rows(0)("ProductName").ToString, NewGuid, txtEmail.Text, txtPassword.Text, "", "", "", "", "", "", "", "", "", "", "")

            ' There are three outcomes. An existing account with a correct password continues to
            ' the database update and the chosen page. An existing account with a wrong password
            ' keeps the dialog open with a red message. A missing account hands over to
            ' CreateAcount.
            If status.AccountAlreadyExists Then
                If status.CorrectPassword Then
                    Dim installGuid As String

                    ' A missing install GUID is generated here, so the row is always written with
                    ' a non-empty GUID even if an empty one was just sent to the service.
                    If String.IsNullOrEmpty(prefDs.Tables(0).Rows(0)("InstallGuid").ToString()) Then
                        installGuid = System.Guid.NewGuid().ToString()
                    Else
                        installGuid = prefDs.Tables(0).Rows(0)("InstallGuid").ToString()
                    End If
                    ' Each parameter name must match a placeholder in QueryBuilder.UpdateGUID. The
                    ' stored ErrorLink is the forgot-password page on the same site the login
                    ' links use.
                    Dim para8(5) As SQLiteParameter
                    para8(0) = New SQLiteParameter("@InstallGuid", installGuid)
                    para8(1) = New SQLiteParameter("@Userid", status.UserId.ToString)
                    para8(2) = New SQLiteParameter("@ErrorLink", partnerSite & "/General/ForgotPassword.aspx")
                    para8(3) = New SQLiteParameter("@UserEmail", txtEmail.Text)
                    para8(4) = New SQLiteParameter("@IsAccountCreated", True)
                    DBUtils.ExecuteSQLiteNonQuery(AppConnStr, QueryBuilder.UpdateGUID, para8)

                    ' Called only after the account row has been updated.
                    _currMdiHostVm.CheckEfileInfoExist()

                    ' The dialog is hidden before any browser or window opens, and it is closed
                    ' and disposed once the Select finishes.
                    Me.Hide()

                    ' The three browser cases build the same LoginAs link and differ only in the
                    ' return page. The last two cases open an EfileForms window instead of a
                    ' browser.
                    Select Case munTitle

                        Case "EfileProgress"
                            ' The link carries the user id, a URL-encoded return path ("%7e%2f" is
                            ' "~/", giving "~/Secure/FormsInProgress.aspx"), the service's
                            ' TokenPair appended as raw query text, and fn=CSData.
                            Dim loginin1 As String = partnerSite & "/WS/LoginAs.aspx?UID=" & status.UserId.ToString & "&ReturnUrl=%7e%2fSecure%2fFormsInProgress.aspx&" & status.TokenPair & "&fn=CSData"
                            Try
                                ' Process.Start with a URL hands it to the shell, which normally
                                ' opens it in the default browser.
                                Process.Start(loginin1)
                            Catch generatedExceptionName As TimeoutException
                                MsgBox("Your forms are in import queue. Visit " & partnerSite & " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
                            Catch generatedExceptionName As Servicemodel.EndpointNotFoundException
                                MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
                            Catch generatedExceptionName As Servicemodel.CommunicationException
                                MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
                            Catch ex As Exception
                                Dim errorMessage = "Unknown Efiling Error."
                                ' The log is opened in append mode inside the "E-file" folder
                                ' under the application base, so every unexpected error adds to
                                ' the same file. That folder has to exist for the write to
                                ' succeed.
                                Dim errorDir = System.AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "E-file"
                                Dim sw As New IO.StreamWriter(errorDir & "\efile.log", True)
                                sw.WriteLine(ex.Message)
                                sw.WriteLine(ex.StackTrace)
                                sw.WriteLine(ex.GetType())
                                sw.Flush()
                                If ex.InnerException IsNot Nothing Then
                                    ' Inner exceptions are logged after the outer type, so the
                                    ' file reads from the outermost exception inward.
                                    GetInnerExcetionMessage(ex.InnerException, sw)
                                End If
                                sw.Close()
                                sw = Nothing
                                MsgBox(errorMessage, MsgBoxStyle.OkOnly, "Efiling Error")
                            End Try
                        Case "EfileSite"
                            ' Same login link as above, with ~/Secure/PrintForms.aspx as the
                            ' return page.
                            Dim Loginin As String = partnerSite & "/WS/LoginAs.aspx?UID=" & status.UserId.ToString & "&ReturnUrl=%7e%2fSecure%2fPrintForms.aspx&" & status.TokenPair & "&fn=CSData"
                            Try
                                Process.Start(Loginin)
                            Catch generatedExceptionName As TimeoutException
                                MsgBox("Your forms are in import queue. Visit " & partnerSite & " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
                            Catch generatedExceptionName As Servicemodel.EndpointNotFoundException
                                MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
                            Catch generatedExceptionName As Servicemodel.CommunicationException
                                MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
                            Catch ex As Exception
                                Dim errorMessage = "Unknown Efiling Error."
                                Dim errorDir = System.AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "E-file"
                                Dim sw As New IO.StreamWriter(errorDir & "\efile.log", True)
                                sw.WriteLine(ex.Message)
                                sw.WriteLine(ex.StackTrace)
                                sw.WriteLine(ex.GetType())
                                sw.Flush()
                                If ex.InnerException IsNot Nothing Then
                                    GetInnerExcetionMessage(ex.InnerException, sw)
                                End If
                                sw.Close()
                                sw = Nothing
                                MsgBox(errorMessage, MsgBoxStyle.OkOnly, "Efiling Error")
                            End Try
                        Case "EfileSettings"
                            ' Same login link, with ~/Secure/UpdateAccountInfo.aspx as the return
                            ' page.
                            Dim Loginin As String = partnerSite & "/WS/LoginAs.aspx?UID=" & status.UserId.ToString & "&ReturnUrl=%7e%2fSecure%2fUpdateAccountInfo.aspx&" & status.TokenPair & "&fn=CSData"
                            Try
                                Process.Start(Loginin)
                            Catch generatedExceptionName As TimeoutException
                                MsgBox("Your forms are in import queue. Visit " & partnerSite & " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
                            Catch generatedExceptionName As Servicemodel.EndpointNotFoundException
                                MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
                            Catch generatedExceptionName As Servicemodel.CommunicationException
                                MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
                            Catch ex As Exception
                                Dim errorMessage = "Unknown Efiling Error."
                                Dim errorDir = System.AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "E-file"
                                Dim sw As New IO.StreamWriter(errorDir & "\efile.log", True)
                                sw.WriteLine(ex.Message)
                                sw.WriteLine(ex.StackTrace)
                                sw.WriteLine(ex.GetType())
                                sw.Flush()
                                If ex.InnerException IsNot Nothing Then
                                    GetInnerExcetionMessage(ex.InnerException, sw)
                                End If
                                sw.Close()
                                sw = Nothing
                                MsgBox(errorMessage, MsgBoxStyle.OkOnly, "Efiling Error")
                            End Try
                        Case "ExportPayerList"

                            Try
                                ' Reuses the e-file window for exporting. The form selector is
                                ' hidden and disabled, the payer picker and both recipient lists
                                ' move up into the freed space, and the action button is renamed
                                ' "Export".
                                Dim FrmEfileNext = New EfileForms(_currMdiHostVm, _host)
                                FrmEfileNext.Text = "Export Payers & Recipients to E-file Site"
                                FrmEfileNext.lbPayerList.Text = "Select to Export:"
                                FrmEfileNext.labSelectToEfile.Text = "Select Recipients to Export"
                                FrmEfileNext.labSelectEfiled.Text = "Recipients exported"
                                FrmEfileNext.lbTaxFormList.Visible = False
                                FrmEfileNext.cboForm.Visible = False
                                FrmEfileNext.cboForm.Enabled = False
                                FrmEfileNext.lbPayer.Location = New System.Drawing.Point(12, 103)
                                FrmEfileNext.cboPayer.Location = New System.Drawing.Point(260, 101)
                                FrmEfileNext.cboPayer.Size = New System.Drawing.Size(243, 22)
                                FrmEfileNext.cboSort.Location = New System.Drawing.Point(12, 129)
                                FrmEfileNext.labSelectToEfile.Location = New System.Drawing.Point(12, 160)
                                FrmEfileNext.labSelectEfiled.Location = New System.Drawing.Point(268, 160)
                                FrmEfileNext.RecipientsToEfile.Location = New System.Drawing.Point(12, 178)
                                FrmEfileNext.RecipientsToEfile.Size = New System.Drawing.Size(243, 214)
                                FrmEfileNext.RecipientsEfiled.Location = New System.Drawing.Point(268, 178)
                                FrmEfileNext.RecipientsEfiled.Size = New System.Drawing.Size(243, 214)
                                FrmEfileNext.btnEfile.Text = "Export"

                                ' TWOFORMS relabels payers as companies and recipients as
                                ' employees. These texts overwrite the export labels set just
                                ' above, so "Select Recipients to Export" becomes "Select
                                ' Employees to E-file".
                                If _currMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.TWOFORMS Then
                                    FrmEfileNext.Text = "Export Companies & Employees to E-file Site"
                                    FrmEfileNext.MultiplePayer.Text = "Multiple Companies"
                                    FrmEfileNext.SinglePayer.Text = "Single Company"
                                    FrmEfileNext.lbPayer.Text = "Select Company: "
                                    FrmEfileNext.cboPayer.Text = "Select Company"
                                    FrmEfileNext.labSelectToEfile.Text = "Select Employees to E-file"
                                    FrmEfileNext.labSelectEfiled.Text = "Employees E-filed"
                                    FrmEfileNext.labRecipentOrPayers.Text = "Employees"
                                    FrmEfileNext.labRecipentsOrPayers.Text = "Employees"
                                End If

                                FrmEfileNext.MdiParent = MdiHost
                                FrmEfileNext.Show()
                            Catch generatedExceptionName As TimeoutException
                                MsgBox("Your forms are in import queue. Visit " & partnerSite & " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
                            Catch generatedExceptionName As Servicemodel.EndpointNotFoundException
                                MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
                            Catch generatedExceptionName As Servicemodel.CommunicationException
                                MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
                            Catch ex As Exception
                                Dim errorMessage = "Unknown Efiling Error."
                                Dim errorDir = System.AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "E-file"
                                Dim sw As New IO.StreamWriter(errorDir & "\efile.log", True)
                                sw.WriteLine(ex.Message)
                                sw.WriteLine(ex.StackTrace)
                                sw.WriteLine(ex.GetType())
                                sw.Flush()
                                If ex.InnerException IsNot Nothing Then
                                    GetInnerExcetionMessage(ex.InnerException, sw)
                                End If
                                sw.Close()
                                sw = Nothing
                                MsgBox(errorMessage, MsgBoxStyle.OkOnly, "Efiling Error")
                            End Try


                        Case Else

                            Try
                                ' Any other title opens the standard e-file window, with its
                                ' default labels apart from the TWOFORMS relabeling.
                                Dim FrmEfileNext = New EfileForms(_currMdiHostVm, _host)
                                If _currMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.TWOFORMS Then
                                    FrmEfileNext.MultiplePayer.Text = "Multiple Companies"
                                    FrmEfileNext.SinglePayer.Text = "Single Company"
                                    FrmEfileNext.lbPayer.Text = "Select Company: "
                                    FrmEfileNext.cboPayer.Text = "Select Company"
                                    FrmEfileNext.labSelectToEfile.Text = "Select Employees to E-file"
                                    FrmEfileNext.labSelectEfiled.Text = "Employees E-filed"
                                    FrmEfileNext.labRecipentOrPayers.Text = "Employees"
                                    FrmEfileNext.labRecipentsOrPayers.Text = "Employees"
                                End If
                                FrmEfileNext.MdiParent = _host
                                FrmEfileNext.Show()
                            Catch generatedExceptionName As TimeoutException
                                MsgBox("Your forms are in import queue. Visit " & partnerSite & " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
                            Catch generatedExceptionName As Servicemodel.EndpointNotFoundException
                                MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
                            Catch generatedExceptionName As Servicemodel.CommunicationException
                                MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
                            Catch ex As Exception
                                Dim errorMessage = "Unknown Efiling Error."
                                Dim errorDir = System.AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "E-file"
                                Dim sw As New IO.StreamWriter(errorDir & "\efile.log", True)
                                sw.WriteLine(ex.Message)
                                sw.WriteLine(ex.StackTrace)
                                sw.WriteLine(ex.GetType())
                                sw.Flush()
                                If ex.InnerException IsNot Nothing Then
                                    GetInnerExcetionMessage(ex.InnerException, sw)
                                End If
                                sw.Close()
                                sw = Nothing
                                MsgBox(errorMessage, MsgBoxStyle.OkOnly, "Efiling Error")
                            End Try
                    End Select

                    ' Reached after every branch, including those that caught an error, so the
                    ' dialog never stays open after a correct login. Closed first: under Mono only
                    ' closing gives the main window back from ShowDialog.
                    Close()
                    Dispose()
                Else
                    ' The dialog stays open with the typed values kept, so the user can retry or
                    ' use the forgot-password link.
                    txtError.Text = "Invalid password entered.  Re-enter the correct password or click Forgot Password to reset your password."
                    txtError.ForeColor = Color.Red
                End If
            Else
                ' The trimmed email is copied into the first step of the account-creation dialog.
                Dim frm = New CreateAcount(_currMdiHostVm)
                frm.CreateAccountStep11.txtEmail.Text = txtEmail.Text.Trim()
                MDIHOST.CloseForms()
                ' Hidden while the account dialog is open, then closed and disposed: under Mono a
                ' dialog disposed before another one opens never returns from its ShowDialog.
                Hide()
                frm.StartPosition = FormStartPosition.CenterScreen
                ' ShowDialog blocks until the account dialog closes, and only then is this dialog
                ' closed and disposed.
                frm.ShowDialog()
                Close()
                Dispose()
            End If
        Catch generatedExceptionName As TimeoutException
            MsgBox("Your forms are in import queue. Visit " & partnerSite & " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
        Catch generatedExceptionName As Servicemodel.EndpointNotFoundException
            MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
        Catch generatedExceptionName As Servicemodel.CommunicationException
            MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
        Catch ex As Exception
            Dim errorMessage = "Unknown Efiling Error."
            Dim errorDir = System.AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "E-file"
            Dim sw As New IO.StreamWriter(errorDir & "\efile.log", True)
            sw.WriteLine(ex.Message)
            sw.WriteLine(ex.StackTrace)
            sw.WriteLine(ex.GetType())
            sw.Flush()
            If ex.InnerException IsNot Nothing Then
                GetInnerExcetionMessage(ex.InnerException, sw)
            End If
            sw.Close()
            sw = Nothing
            MsgBox(errorMessage, MsgBoxStyle.OkOnly, "Efiling Error")
        Finally
            ' Runs after both success and failure, so the service client is always closed or
            ' aborted. It receives Nothing when the client was never created.
            CloseOrAbort(LoginInChannelFactoryEfileClient)
        End Try

    End Sub
    ''' <summary>
    ''' Writes the type and then the message of each nested inner exception, from the outermost
    ''' inward. It flushes after each one so partial output survives, and the recursion stops at the
    ''' first Nothing.
    ''' </summary>
    Private Sub GetInnerExcetionMessage(ByVal innerEx As Exception, ByVal sw As IO.StreamWriter)
        sw.WriteLine(innerEx.GetType())
        sw.WriteLine(innerEx.Message)
        sw.Flush()
        If innerEx.InnerException IsNot Nothing Then
            GetInnerExcetionMessage(innerEx.InnerException, sw)
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the forgot-password URL fixed at construction; it is not recomputed from later
        ' database changes.
        Process.Start(GetWebsite)
    End Sub

    ''' <summary>
    ''' Enter in the password box runs the login handler with Nothing as its EventArgs, which works
    ''' because the handler never reads e.
    ''' </summary>
    Private Sub txtPassword_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPassword.KeyPress
        If (e.KeyChar = ChrW(13)) Then
            btLogIn_Click(sender, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Enter in the email box only moves focus to the password box; no login is attempted.
    ''' </summary>
    Private Sub txtEmail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEmail.KeyPress
        If (e.KeyChar = ChrW(13)) Then
            txtPassword.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Opens the default e-file window without any login, database update or service call, then
    ''' closes this dialog.
    ''' </summary>
    Private Sub TestBtn_Click(sender As Object, e As EventArgs) Handles TestBtn.Click
        Dim FrmEfileNext = New EfileForms(_currMdiHostVm, _host)
        If _currMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.TWOFORMS Then
            FrmEfileNext.MultiplePayer.Text = "Multiple Companies"
            FrmEfileNext.SinglePayer.Text = "Single Company"
            FrmEfileNext.lbPayer.Text = "Select Company: "
            FrmEfileNext.cboPayer.Text = "Select Company"
            FrmEfileNext.labSelectToEfile.Text = "Select Employees to E-file"
            FrmEfileNext.labSelectEfiled.Text = "Employees E-filed"
            FrmEfileNext.labRecipentOrPayers.Text = "Employees"
            FrmEfileNext.labRecipentsOrPayers.Text = "Employees"
        End If
        FrmEfileNext.MdiParent = _host
        FrmEfileNext.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Empty Load handler; all setup happens in the constructor.
    ''' </summary>
    Private Sub LoginIn_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

End Class
