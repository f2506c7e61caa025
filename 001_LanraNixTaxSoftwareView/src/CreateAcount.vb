' Runs a three-panel wizard that signs in to, or creates, an e-file account through the
' EfileService client and records the result in the local SQLite preparer row. The current step is
' not stored in a field. Both click handlers read the captions of btnPreStep and btnNextStep and
' branch on that pair, and each forward branch rewrites the captions to move on. Each forward
' click does the same setup first: it reloads the preparer row, builds the service address from
' the view model and that row, and makes sure an install GUID exists. It then validates the panel
' input and calls GetCreateOrGetAccountResponse. The public getLoginin field holds the outcome, so
' it can still be read after the form closes.
Imports System.Configuration
Imports System.Data.SQLite
Imports System.IO
Imports System.ServiceModel
Imports LanraNix.TaxSoftware.EfileService
Imports System.Text.RegularExpressions
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Public Class CreateAcount
    Dim changeCode As Int32
    ''' <summary>
    ''' Set to "getLoginin" when an existing account signs in or the user finishes with E-file My
    ''' Forms, and to "getchange" after a new account is created. If it holds "getexport" when
    ''' creation succeeds, the final button offers Upload Payers/Recipients instead of E-file My
    ''' Forms.
    ''' </summary>
    Public getLoginin As String
    ''' <summary>
    ''' Supplies the e-file site lookup, the service path suffix, both prices, UpdatePartnerSite and
    ''' CheckXLversion, and is passed on to the InvalidMessage and LoginIn dialogs. It is assigned
    ''' only in the constructor.
    ''' </summary>
    Public ReadOnly _currMdiHostVm As MdiHostVM

    ''' <summary>
    ''' The click handlers dereference the stored view model without a null check, so a real
    ''' instance must be passed here.
    ''' </summary>
    Public Sub New(ByVal currentMdiHostVm As MdiHostVM)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _currMdiHostVm = currentMdiHostVm
    End Sub

    Private Function viliadateEmail(Email As String) As Boolean
        If String.IsNullOrWhiteSpace(Email) Then
            Return False
        End If

        Dim pattern As String = "^([0-9a-zA-Z]+[-._+&])*[0-9a-zA-Z]+@([-0-9a-zA-Z]+[.])+[a-zA-Z]{2,6}$"

        Try

            ' A new Regex is built on each call, and the Catch turns any construction or match
            ' exception into False.
            Dim rg = New Regex(pattern)
            If Not rg.IsMatch(Email) Then
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Requires 8 to 14 characters with at least one digit, one letter and one character that is
    ''' not a letter or digit (underscore counts as such a character). Example: "abc1234!" passes,
    ''' "abcdefg1" fails for lack of a symbol, and "abc1!" is rejected by the length test before the
    ''' regex runs.
    ''' </summary>
    Private Function viliadate(password As String, Email As String) As Boolean
        If String.IsNullOrWhiteSpace(password) Or password.Length < 8 Then
            Return False
        End If
        Dim pattern As String = "^((?=.*\d)(?=.*[a-zA-Z])(?=.*[\W_|]).{8,14})$"

        Try

            Dim rg = New Regex(pattern)
            If Not rg.IsMatch(password) Then
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Handles every forward step of the wizard, and the branch taken depends on the exact button
    ''' captions. Changing a caption string in the designer or in code therefore changes the flow.
    ''' </summary>
    Private Sub btnNextStep_Click(sender As Object, e As EventArgs) Handles btnNextStep.Click

        ' The preparer query must return at least one row, because Rows(0) is indexed directly.
        ' This part runs outside the Try, so a missing row or connection string is not handled by
        ' the Catch blocks below.
        Dim connectionstring = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()

        Dim ds As DataSet = DBUtils.ExecuteSQLiteDataset(connectionstring, QueryBuilder.GetPreparer)
        Dim websiteUrl As String = String.Empty
        Dim webzip1 As String = String.Empty
        Dim webzip As String = String.Empty
        Dim price As String = String.Empty


        If Not String.IsNullOrEmpty(_currMdiHostVm.GetEFile1Site(ds.Tables(0).Rows(0)("ProductKey").ToString)) Then
            websiteUrl = _currMdiHostVm.GetEFile1Site(ds.Tables(0).Rows(0)("ProductKey").ToString)
        Else

            websiteUrl = "https://" & ds.Tables(0).Rows(0)("PartnerSite").ToString()

        End If
        ' The site and the view model's service path are joined with no separator added, so any
        ' slash between them must already be in one of the two strings.
        If websiteUrl <> String.Empty Then webzip = websiteUrl & _currMdiHostVm.webservice
        Dim client As EfileServiceClient = Nothing


        Try

            Dim connectionstring1 As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()

            ' The row is read again inside the Try, and ds1 is the row used for every decision and
            ' service call below.
            Dim ds1 As DataSet = DBUtils.ExecuteSQLiteDataset(connectionstring1, QueryBuilder.GetPreparer)
            ' The LSL rename changes only the in-memory DataSet and is not written back, so it
            ' affects this click alone. The product name sent to the service becomes LL, or LLXL
            ' when CheckXLversion returns True.
            If ds1.Tables(0).Rows(0)("ProductName").ToString() = "LSL" Then
                ds1.Tables(0).Rows(0)("ProductName") = "LL"
                If _currMdiHostVm.CheckXLversion() Then
                    ds1.Tables(0).Rows(0)("ProductName") = "LLXL"
                End If

            End If

            ' Only an exact ACA product name selects the ACA price. The price string is used only
            ' in the cost note shown after creation succeeds.
            If ds1.Tables(0).Rows(0)("ProductName").ToString = "ACA" Then
                price = _currMdiHostVm.efileACAprice
            Else
                price = _currMdiHostVm.efilePrice
            End If
            ' The client is constructed before any input is validated, so even a click that fails
            ' validation creates one, and the Finally block receives it.
            client = New EfileServiceClient(webzip)
            Dim InstallGuid As String
            ' On the first run only, a new GUID is stored together with the row's existing UserId
            ' and ErrorLink, the step 1 email and IsAccountCreated False. Later clicks and later
            ' sessions reuse that GUID from the row.
            If String.IsNullOrEmpty(ds1.Tables(0).Rows(0)("InstallGuid").ToString()) Then
                InstallGuid = Guid.NewGuid().ToString()
                ' VB array bounds are inclusive, so this array has six slots, indexes 0 through 5.
                Dim sqliteParameters As SQLiteParameter() = New SQLiteParameter(5) {}

                sqliteParameters(0) = New SQLiteParameter("@InstallGuid", InstallGuid)
                sqliteParameters(1) = New SQLiteParameter("@Userid", ds1.Tables(0).Rows(0)("UserId").ToString())
                sqliteParameters(2) = New SQLiteParameter("@ErrorLink", ds1.Tables(0).Rows(0)("ErrorLink").ToString())
                sqliteParameters(3) = New SQLiteParameter("@UserEmail", CreateAccountStep11.txtEmail.Text)
                sqliteParameters(4) = New SQLiteParameter("@IsAccountCreated", False)
                DBUtils.ExecuteSQLiteNonQuery(connectionstring1, QueryBuilder.UpdateGUID, sqliteParameters)
                _currMdiHostVm.UpdatePartnerSite()
            Else
                InstallGuid = ds1.Tables(0).Rows(0)("InstallGuid").ToString()
            End If
            If btnPreStep.Text = "Cancel" AndAlso btnNextStep.Text = "Continue to Next Step" Then


                ' Both password fields must match and be non-empty before the email is checked. A
                ' mismatch shows the same requirements message as a weak password.
                If CreateAccountStep11.txtPassword.Text = CreateAccountStep11.txtConfirmPass.Text AndAlso Not String.IsNullOrEmpty(CreateAccountStep11.txtPassword.Text) Then
                    If viliadateEmail(CreateAccountStep11.txtEmail.Text) Then
                        If viliadate(CreateAccountStep11.txtPassword.Text, CreateAccountStep11.txtEmail.Text) Then
                            ' This is a lookup call: only the email and password are sent, and the
                            ' eleven profile fields are empty strings. The response reports
                            ' whether the account exists and whether the password matches.
                            Dim response = client.GetCreateOrGetAccountResponse(ds1.Tables(0).Rows(0)("ProductKey").ToString(), ds1.Tables(0).Rows(0)("ProductName").ToString(), InstallGuid, CreateAccountStep11.txtEmail.Text, CreateAccountStep11.txtPassword.Text, "", "", "", "", "", "", "", "", "", "", "")
                            If response.AccountAlreadyExists Then


                                ' For an existing account with the right password, the preparer is
                                ' marked used, and the service's UserId and the site's
                                ' forgot-password page are stored against the install GUID. The
                                ' form then closes with getLoginin set to "getLoginin".
                                If response.CorrectPassword Then
                                    Dim link As String = websiteUrl & "/General/ForgotPassword.aspx"
                                    Dim sqliteParameters As SQLiteParameter() = New SQLiteParameter(1) {}

                                    sqliteParameters(0) = New SQLiteParameter("@IsUsed", True)
                                    DBUtils.ExecuteSQLiteNonQuery(connectionstring1, QueryBuilder.UpdatePreparer, sqliteParameters)
                                    _currMdiHostVm.UpdatePartnerSite()
                                    Dim sqliteParameters3 As SQLiteParameter() = New SQLiteParameter(5) {}
                                    sqliteParameters3(0) = New SQLiteParameter("@InstallGuid", InstallGuid)
                                    sqliteParameters3(1) = New SQLiteParameter("@Userid", response.UserId.ToString())
                                    sqliteParameters3(2) = New SQLiteParameter("@ErrorLink", link)
                                    sqliteParameters3(3) = New SQLiteParameter("@UserEmail", CreateAccountStep11.txtEmail.Text)
                                    sqliteParameters3(4) = New SQLiteParameter("@IsAccountCreated", True)
                                    DBUtils.ExecuteSQLiteNonQuery(connectionstring1, QueryBuilder.UpdateGUID, sqliteParameters3)
                                    getLoginin = "getLoginin"
                                    Me.Close()
                                    ' Both paths leave the handler, and the Finally block still
                                    ' runs on Exit Sub.
                                    If Me.IsDisposed Then
                                        Exit Sub
                                    End If
                                    Exit Sub
                                Else
                                    ' For an existing account with the wrong password, the
                                    ' service's reset link is stored as ErrorLink and shown in the
                                    ' InvalidMessage dialog. The wizard stays on step 1.
                                    Dim link As String = response.PasswordResetLink.ToString()
                                    Dim sqliteParameters3 As SQLiteParameter() = New SQLiteParameter(5) {}
                                    sqliteParameters3(0) = New SQLiteParameter("@InstallGuid", InstallGuid)
                                    sqliteParameters3(1) = New SQLiteParameter("@Userid", response.UserId.ToString())
                                    sqliteParameters3(2) = New SQLiteParameter("@ErrorLink", link)
                                    sqliteParameters3(3) = New SQLiteParameter("@UserEmail", CreateAccountStep11.txtEmail.Text)
                                    sqliteParameters3(4) = New SQLiteParameter("@IsAccountCreated", True)
                                    DBUtils.ExecuteSQLiteNonQuery(connectionstring1, QueryBuilder.UpdateGUID, sqliteParameters3)
                                    Dim Invalid As New InvalidMessage(_currMdiHostVm)
                                    Invalid.GetWebsite = response.PasswordResetLink.ToString()
                                    Invalid.StartPosition = FormStartPosition.CenterParent
                                    Invalid.ShowDialog()
                                End If
                            Else
                                ' For a new email, the state list is bound with Key as the value
                                ' and Value as the text. The state later copied to step 3 is
                                ' therefore the key, not the description the user sees.
                                CreateAccountStep21.cbbState.DataSource = EnumUtil.GetListEnumDescriptions(Of UsaStateEnum)()
                                CreateAccountStep21.cbbState.DisplayMember = "Value"
                                CreateAccountStep21.cbbState.ValueMember = "Key"
                                CreateAccountStep11.Visible = False
                                CreateAccountStep21.Visible = True
                                CreateAccountStep21.txtEmail.Text = CreateAccountStep11.txtEmail.Text

                                ' The label's own text serves as the format template, with {0} for
                                ' the free credits. After one pass the placeholder is gone, so
                                ' going back to step 1 and continuing again leaves the text
                                ' unchanged.
                                CreateAccountStep31.lblEfileCost.Text = String.Format(CreateAccountStep31.lblEfileCost.Text, response.FreeFilingCredits.ToString())
                                btnPreStep.Text = "Back to Previous Step"
                            End If
                        Else
                            'password
                            MsgBox("The password entered dose not meet the requirements. Please enter another password.", MsgBoxStyle.Information, "Invalid Password Entered")
                        End If
                    Else

                        MsgBox("The email you entered is not a valid email.", MsgBoxStyle.Information, "Email Error")
                    End If
                Else
                    'password
                    MsgBox("The password entered dose not meet the requirements. Please enter another password.", MsgBoxStyle.Information, "Invalid Password Entered")
                End If

            ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Continue to Next Step" Then
                ' One line is collected per missing required field, so every gap appears in a
                ' single message. Example: leaving City and Zip empty produces two lines.
                Dim msgtext As String = String.Empty
                If String.IsNullOrEmpty(CreateAccountStep21.txtName1.Text) Then
                    msgtext = msgtext & "*First Name is required." & vbCrLf
                End If
                If String.IsNullOrEmpty(CreateAccountStep21.txtName2.Text) Then
                    msgtext = msgtext & "*Last Name is required." & vbCrLf
                End If
                If String.IsNullOrEmpty(CreateAccountStep21.txtAddress1.Text) Then
                    msgtext = msgtext & "*Address Line 1 is required." & vbCrLf
                End If

                If String.IsNullOrEmpty(CreateAccountStep21.txtCity.Text) Then
                    msgtext = msgtext & "*City is required." & vbCrLf
                End If

                If String.IsNullOrEmpty(CreateAccountStep21.cbbState.SelectedValue.ToString()) Then
                    msgtext = msgtext & "*State is required." & vbCrLf
                End If
                If String.IsNullOrEmpty(CreateAccountStep21.txtZip.Text) Then
                    msgtext = msgtext & "*Zip is required." & vbCrLf
                End If
                If String.IsNullOrEmpty(CreateAccountStep21.txtPhone.Text) Then
                    msgtext = msgtext & "*Phone is required." & vbCrLf
                End If
                ' The wizard moves on only when no message was collected. The step 2 values are
                ' then copied into the step 3 labels, which are what the create call sends.
                If String.IsNullOrEmpty(msgtext) Then
                    CreateAccountStep21.Visible = False
                    CreateAccountStep31.Visible = True
                    CreateAccountStep31.lbAddress1.Text = String.Empty
                    CreateAccountStep31.lbAddress2.Text = String.Empty
                    CreateAccountStep31.lbCity.Text = String.Empty
                    CreateAccountStep31.lbCompany.Text = String.Empty
                    CreateAccountStep31.lbEmail.Text = String.Empty
                    CreateAccountStep31.lbFax.Text = String.Empty
                    CreateAccountStep31.lbName1.Text = String.Empty
                    CreateAccountStep31.lbName2.Text = String.Empty
                    CreateAccountStep31.lbPhone.Text = String.Empty
                    CreateAccountStep31.lbPhoneExt.Text = String.Empty
                    CreateAccountStep31.lbState.Text = String.Empty
                    CreateAccountStep31.lbZip.Text = String.Empty

                    ' The cost note stays hidden until account creation succeeds.
                    CreateAccountStep31.lblEfileCost.Visible = False

                    CreateAccountStep31.lbAddress1.Text = CreateAccountStep21.txtAddress1.Text
                    CreateAccountStep31.lbAddress2.Text = CreateAccountStep21.txtAddress2.Text
                    CreateAccountStep31.lbCity.Text = CreateAccountStep21.txtCity.Text
                    CreateAccountStep31.lbCompany.Text = CreateAccountStep21.txtCompany.Text
                    CreateAccountStep31.lbEmail.Text = CreateAccountStep21.txtEmail.Text
                    CreateAccountStep31.lbFax.Text = CreateAccountStep21.txtFax.Text
                    CreateAccountStep31.lbName1.Text = CreateAccountStep21.txtName1.Text
                    CreateAccountStep31.lbName2.Text = CreateAccountStep21.txtName2.Text
                    CreateAccountStep31.lbPhone.Text = CreateAccountStep21.txtPhone.Text
                    CreateAccountStep31.lbPhoneExt.Text = CreateAccountStep21.txtPhoneExt.Text
                    CreateAccountStep31.lbState.Text = CreateAccountStep21.cbbState.SelectedValue.ToString()
                    CreateAccountStep31.lbZip.Text = CreateAccountStep21.txtZip.Text

                    If ds1.Tables(0).Rows(0)("ProductName").ToString().Contains("ACA") Then
                        CreateAccountStep31.lblEfileCost.Visible = False
                    End If
                    ' This caption change alone makes the next forward click take the Create
                    ' Account branch.
                    btnNextStep.Text = "Create Account"


                Else
                    MsgBox(msgtext, MsgBoxStyle.Information, "Account Information")
                End If
            ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Create Account" Then

                ' This is the create call. The profile values come from the step 3 labels, the
                ' email from the label copied out of step 2, and the password from step 1. The
                ' product key, product name and install GUID are the same as in the lookup call.
                Dim response = client.GetCreateOrGetAccountResponse(ds1.Tables(0).Rows(0)("ProductKey").ToString(), ds1.Tables(0).Rows(0)("ProductName").ToString(), InstallGuid, CreateAccountStep31.lbEmail.Text, CreateAccountStep11.txtPassword.Text, CreateAccountStep31.lbName1.Text, CreateAccountStep31.lbName2.Text, CreateAccountStep31.lbCompany.Text, CreateAccountStep31.lbAddress1.Text, CreateAccountStep31.lbAddress2.Text,
                                                                  CreateAccountStep31.lbCity.Text, CreateAccountStep31.lbState.Text, CreateAccountStep31.lbZip.Text, CreateAccountStep31.lbPhone.Text, CreateAccountStep31.lbPhoneExt.Text, CreateAccountStep31.lbFax.Text)
                ' Both flags must be True. Any other combination shows the refusal message and
                ' leaves the captions unchanged, so the user can click Create Account again.
                If response.AccountCreated = True AndAlso response.Successful Then


                    ' Errors from the label and local database updates are passed on to the outer
                    ' handler, so the success message is not shown if the local record was not written.
                    ' Example: 5 free credits and price "$1.50" produce "First 5 filings are
                    ' free. After the 5th filing you will be charged $1.50 per form...".
                    CreateAccountStep31.lblEfileCost.Text = String.Format("Note:  First {0} filings are free.  After the {0}th filing you will be charged " & price & " per form for E-file Only.", response.FreeFilingCredits.ToString)
                    CreateAccountStep31.lblEfileCost.Visible = True
                    ' Records the new account locally under the install GUID: the service UserId,
                    ' the forgot-password page as ErrorLink, the step 1 email and IsAccountCreated
                    ' True.
                    Dim sqliteParameters3 As SQLiteParameter() = New SQLiteParameter(5) {}
                    sqliteParameters3(0) = New SQLiteParameter("@InstallGuid", InstallGuid)
                    sqliteParameters3(1) = New SQLiteParameter("@Userid", response.UserId.ToString())
                    sqliteParameters3(2) = New SQLiteParameter("@ErrorLink", websiteUrl & "/General/ForgotPassword.aspx")
                    sqliteParameters3(3) = New SQLiteParameter("@UserEmail", CreateAccountStep11.txtEmail.Text)
                    sqliteParameters3(4) = New SQLiteParameter("@IsAccountCreated", True)

                    DBUtils.ExecuteSQLiteNonQuery(connectionstring1, QueryBuilder.UpdateGUID, sqliteParameters3)

                    ' Marks the preparer row as used, the same update the existing-account path
                    ' makes.
                    Dim sqliteParameters1 As SQLiteParameter() = New SQLiteParameter(1) {}

                    sqliteParameters1(0) = New SQLiteParameter("@IsUsed", True)
                    DBUtils.ExecuteSQLiteNonQuery(connectionstring1, QueryBuilder.UpdatePreparer, sqliteParameters1)

                    MsgBox("Your account is successfully created.", MsgBoxStyle.Information, "Create E-file Account")
                    ' Switches step 3 to its finished look and moves to the Close state, where the
                    ' next forward click acts on the new button caption.
                    CreateAccountStep31.Label6.Text = "Account Successfully Created!"
                    CreateAccountStep31.lblAccountMsg.Visible = False
                    CreateAccountStep31.lbCreateAcct.Visible = False
                    If getLoginin = "getexport" Then
                        btnNextStep.Text = "Upload Payers/Recipients"
                    Else
                        btnNextStep.Text = "E-file My Forms"
                    End If
                    btnPreStep.Text = "Close"
                    getLoginin = "getchange"
                Else
                    CreateAccountStep31.lblEfileCost.Text = String.Empty
                    MsgBox("Sorry, no permission to create the account now.", MsgBoxStyle.Information, "Create E-file Account")
                End If
            ElseIf btnPreStep.Text = "Close" Then
                ' In the finished state the form is hidden first, so the export login dialog, if
                ' any, appears without it.
                Me.Hide()
                ' For E-file My Forms, getLoginin is reset from "getchange" to "getLoginin". If
                ' the form is already disposed, the handler returns without calling Close.
                If btnNextStep.Text = "E-file My Forms" Then
                    If Me.IsDisposed Then

                        Exit Sub
                    End If
                    getLoginin = "getLoginin"
                ElseIf btnNextStep.Text = "Upload Payers/Recipients" Then
                    ' For Upload Payers/Recipients, the export login opens modally, and this form
                    ' closes only after that dialog returns.
                    Dim userlogin As New LoginIn(_currMdiHostVm, My.Forms.MdiHost, "ExportPayerList")
                    userlogin.StartPosition = FormStartPosition.CenterScreen
                    userlogin.lblLogin.Text = "In order to export your payers and recipients you must log in to your e-file account."
                    userlogin.ShowDialog()
                End If
                ' Closed as well as hidden: under Mono only closing gives the main window back from
                ' ShowDialog.
                Me.Close()
            End If

        Catch timeout As TimeoutException
            ' A timeout is reported as the forms being queued, and the user is pointed to the
            ' e-file site to check status. Nothing is written to the log in this case.
            Dim connectionstring1 As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString
            DBUtils.ExecuteSQLiteDataset(connectionstring1, QueryBuilder.GetPreparer)
            MsgBox("Your forms are in import queue. Visit " & websiteUrl & " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
        Catch second As EndpointNotFoundException

            ' EndpointNotFoundException derives from CommunicationException, so it has to be
            ' caught first to show its own message.
            MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
        Catch second As CommunicationException
            MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
        Catch ex As Exception
            ' Any other failure is appended to efile.log in the E-file folder under the
            ' application base directory: the message, stack trace and type, then each inner
            ' exception. That folder must exist, or the StreamWriter throws from inside this
            ' handler and no message box appears.
            Dim errormsg As String = "Unknown Efiling Error."
            Dim path = System.AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "E-file"
            Dim sw As StreamWriter = New StreamWriter(path & "\efile.log", True)
            sw.WriteLine(ex.Message)
            sw.WriteLine(ex.StackTrace)
            sw.WriteLine(ex.GetType())
            sw.Flush()
            If ex.InnerException IsNot Nothing Then
                GetInnerExcetionMessage(ex.InnerException, sw)
            End If
            sw.Close()
            sw = Nothing
            MsgBox(errormsg, MsgBoxStyle.OkOnly, "Efiling Error")
        Finally
            ' Runs on every exit from the Try, including the Exit Sub paths. It also runs after
            ' failures that happen before the client is constructed, when client is still Nothing.
            CloseOrAbort(client)
        End Try

    End Sub
    ''' <summary>
    ''' Walks the inner exception chain recursively, writing the type and then the message at each
    ''' level and flushing each time. The caller owns the writer and closes it. Example: a chain of
    ''' three inner exceptions adds six lines.
    ''' </summary>
    Private Sub GetInnerExcetionMessage(innerEx As Exception, sw As StreamWriter)
        sw.WriteLine(innerEx.GetType())
        sw.WriteLine(innerEx.Message)
        sw.Flush()
        If innerEx.InnerException IsNot Nothing Then
            GetInnerExcetionMessage(innerEx.InnerException, sw)
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the forward states backwards. Cancel on step 1 closes the form, Back from step 2
    ''' restores Cancel and shows step 1, Back from step 3 restores Continue to Next Step and shows
    ''' step 2, and Close with E-file My Forms closes. Close with Upload Payers/Recipients matches
    ''' no branch, so that click does nothing here.
    ''' </summary>
    Private Sub btnPreStep_Click(sender As Object, e As EventArgs) Handles btnPreStep.Click
        If btnPreStep.Text = "Cancel" AndAlso btnNextStep.Text = "Continue to Next Step" Then
            Me.Close()
        ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Continue to Next Step" Then
            btnPreStep.Text = "Cancel"
            CreateAccountStep11.Visible = True
            CreateAccountStep21.Visible = False
        ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Create Account" Then
            btnNextStep.Text = "Continue to Next Step"
            CreateAccountStep21.Visible = True
            CreateAccountStep31.Visible = False
        ElseIf btnPreStep.Text = "Close" AndAlso btnNextStep.Text = "E-file My Forms" Then
            Me.Close()

        End If

    End Sub


    ''' <summary>
    ''' Nothing is set up at load time. The first forward click is treated as step 1 only when the
    ''' captions read Cancel and Continue to Next Step.
    ''' </summary>
    Private Sub CreateAcount_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub CreateAccountStep11_Load(sender As Object, e As EventArgs) Handles CreateAccountStep11.Load

    End Sub
End Class
