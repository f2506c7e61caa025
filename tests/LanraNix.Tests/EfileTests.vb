Imports LanraNix.TaxSoftware.EfileService

''' <summary>
''' E-file: the account wizard and the log-in against the stand-in partner site, forms collected,
''' sent, marked and reset, payers and recipients exported and reset, the e-filed and exported
''' lists, and two 1098 forms e-filed through the e-file window.
''' </summary>
Public Class EfileTests

    ''' <summary>
    ''' These ids are set by NewDatabase, which each test calls first.
    ''' </summary>
    Private _payer As Integer
    Private _ann As Integer
    Private _bob As Integer

    ''' <summary>
    ''' A registered database (partner site localhost) with Lender Bank and its recipients Bob Zane
    ''' (TIN 401-23-4561) and Ann Young (401-23-4562), each with a 1098.
    ''' </summary>
    Private Sub NewDatabase()
        TestDatabase.CreateRegistered()
        _payer = TestDatabase.InsertPayer("12-3456789", "Lender Bank")
        _bob = TestDatabase.InsertRecipient(_payer, "401-23-4561", "Bob", "Zane")
        _ann = TestDatabase.InsertRecipient(_payer, "401-23-4562", "Ann", "Young")
        ' Each recipient gets one finished 1098 with 1000 of interest and IsEFile 0, so it starts
        ' in the to-e-file list.
        For Each recipient In {_bob, _ann}
            TestDatabase.Execute("INSERT INTO IrsFormData1098 (RecipientId, AmtMortgageInterest, IsSameAddress, IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished)
                     VALUES (" & recipient & ", 1000, 0, 0, 0, 2018, 0, 'A', 0, 1);")
        Next
    End Sub

    Private Shared Function Preparer() As DataRow
        Return TestDatabase.Query(QueryBuilder.GetPreparer()).Rows(0)
    End Function

    Private Shared Function Labels(table As DataTable) As String()
        ' The TaxIdAndEntityName labels let the tests compare list order as plain strings.
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) r("TaxIdAndEntityName").ToString()).ToArray()
    End Function

    Private Shared Function NewEmail() As String
        ' A random part per call keeps account creation from clashing with accounts made on
        ' earlier runs.
        Return "owner" & Guid.NewGuid().ToString("N").Substring(0, 8) & "@example.test"
    End Function

    ''' <summary>
    ''' CreateAcount's three steps make the account at the partner site and store it in the
    ''' Preparer row; the same e-mail with a wrong password shows InvalidMessage. LoginIn then
    ''' refuses a wrong password and, with the right one, opens the e-file window and writes the
    ''' account file.
    ''' </summary>
    <Fact>
    Public Sub AccountIsCreatedThenSignedIn()
        NewDatabase()
        Dim hostVm As New MdiHostVM
        Dim email = NewEmail()
        Using wizard As New CreateAcount(hostVm)
            wizard.Show()
            wizard.CreateAccountStep11.txtEmail.Text = email
            wizard.CreateAccountStep11.txtPassword.Text = "Secret12!"
            wizard.CreateAccountStep11.txtConfirmPass.Text = "Secret12!"
            ' Step 1 leads to step 2, which must carry over the e-mail just entered.
            wizard.btnNextStep.PerformClick()
            Assert.True(wizard.CreateAccountStep21.Visible)
            Assert.Equal(email, wizard.CreateAccountStep21.txtEmail.Text)
            With wizard.CreateAccountStep21
                .txtName1.Text = "Olive" : .txtName2.Text = "Owner" : .txtAddress1.Text = "10 Elm St"
                .txtCity.Text = "Austin" : .txtZip.Text = "78701" : .txtPhone.Text = "5125550199"
            End With
            wizard.btnNextStep.PerformClick()
            Assert.Equal("Create Account", wizard.btnNextStep.Text)
            ' Answering runs the click, and exactly one window captioned "Create E-file Account"
            ' must appear, after which the button reads "E-file My Forms".
            Assert.Equal({"Create E-file Account"}, TestWindows.Answering(Nothing, AddressOf wizard.btnNextStep.PerformClick))
            Assert.Equal("E-file My Forms", wizard.btnNextStep.Text)
            Assert.Equal("getchange", wizard.getLoginin)
        End Using
        Dim row = Preparer()
        ' The new account is stored in the Preparer row: e-mail, flags, install guid, and a
        ' numeric user id above 1000.
        Assert.Equal(email, row("PreparerEmail"))
        Assert.True(CBool(row("IsUsed")))
        Assert.True(CBool(row("IsAccountCreated")))
        Assert.NotEqual("", row("InstallGuid").ToString())
        Dim userId = row("UserId").ToString()
        Assert.True(Integer.Parse(userId) > 1000)

        Using wizard As New CreateAcount(hostVm)
            wizard.Show()
            wizard.CreateAccountStep11.txtEmail.Text = email
            wizard.CreateAccountStep11.txtPassword.Text = "Wrong123!"
            wizard.CreateAccountStep11.txtConfirmPass.Text = "Wrong123!"
            ' An existing e-mail with a wrong password must bring up the InvalidMessage window and
            ' keep the wizard on step 1.
            Assert.Equal({"Invalid Password"}, TestWindows.Answering(Nothing, AddressOf wizard.btnNextStep.PerformClick, GetType(InvalidMessage)))
            Assert.True(wizard.CreateAccountStep11.Visible)
        End Using

        Using host As New Form With {.IsMdiContainer = True}
            host.Show()
            Dim login As New LoginIn(hostVm, host, String.Empty)
            login.Show()
            ' The log-in window is filled in with the e-mail stored in the Preparer row.
            Assert.Equal(email, login.txtEmail.Text)
            login.txtPassword.Text = "Wrong123!"
            ' A wrong password only fills txtError; no e-file window opens.
            login.btLogIn.PerformClick()
            Assert.StartsWith("Invalid password entered.", login.txtError.Text)
            Assert.Empty(host.MdiChildren.OfType(Of EfileForms)())
            login.txtPassword.Text = "Secret12!"
            login.btLogIn.PerformClick()
            ' The right password closes the log-in window and opens exactly one EfileForms child,
            ' and the stored user id is unchanged.
            Assert.True(login.IsDisposed)
            Assert.Single(host.MdiChildren.OfType(Of EfileForms)())
            Assert.Equal(userId, Preparer()("UserId").ToString())
            ' The account text from RetrieveEfileAccount must hold both the e-mail and "User ID: "
            ' followed by the id.
            Assert.Contains(email, hostVm.RetrieveEfileAccount())
            Assert.Contains("User ID: " & userId, hostVm.RetrieveEfileAccount())
        End Using
    End Sub

    ''' <summary>
    ''' The 1098 forms of the payer are listed with plain TINs in the chosen order, collected with
    ''' the payer's 1094-C, sent with plain TINs and the site's box names, marked e-filed (the
    ''' 1094-C too), listed as e-filed, and reset.
    ''' </summary>
    <Fact>
    Public Sub FormsAreCollectedSentMarkedAndReset()
        NewDatabase()
        ' Adds a 1094-C for the payer and maps AmtMortgageInterest to the box name Box1, which the
        ' sent tables must then use.
        TestDatabase.Execute("INSERT INTO IrsFormData1094C (FilerId, TotalFormCount, IsAuthoritative, IsQualifyingOffer, IsSection4980h, Is98percent, IsCorrected, FILING)
                 VALUES (" & _payer & ", 2, 1, 0, 0, 0, 0, 'O');
                 UPDATE TemplateRelation SET FormBoxName = 'Box1' WHERE FormDBName = 'AmtMortgageInterest' AND FormType = '1098';")
        ' The lists start empty because the view model fills them as forms are collected.
        Dim vm As New EfileFormsVM With {.TableList = New List(Of DataTable), .TableListFor94C = New List(Of DataTable), .SelectedItem = "1098", .SelectedValue = CStr(_payer)}
        vm.UpdateTemplateRelation("1098")
        ' A W-2 whose wages are blank lists neither its payer nor its recipient to e-file.
        TestDatabase.InsertRow("IrsFormDataW2", New Dictionary(Of String, Object) From {{"RecipientId", _bob}, {"TaxYear", 2018}, {"ClientId", "A"}, {"IsFinished", 1}})
        ' The wages are blanked after insert, so the W-2 is finished but has no wages.
        TestDatabase.Execute("UPDATE IrsFormDataW2 SET AmtWages = '';")
        Assert.Equal(0, vm.GetFilerByFormType("W-2", 0).Rows.Count)
        Assert.Equal(0, vm.GetEmployeeByFormType("W-2", 0, CStr(_payer), "TIN").Rows.Count)
        Assert.Equal(_payer, CInt(vm.GetFilerByFormType("1098", 0).Rows(0)("Id")))
        ' By last name the second-inserted recipient comes first; by TIN the order is reversed.
        Dim toEfile = vm.GetEmployeeByFormType("1098", 0, CStr(_payer), "Last Name")
        Assert.Equal({"401-23-4562-Ann  Young", "401-23-4561-Bob  Zane"}, Labels(toEfile))
        Assert.Equal({"401-23-4561-Bob  Zane", "401-23-4562-Ann  Young"}, Labels(vm.GetEmployeeByFormType("1098", 0, CStr(_payer), "TIN")))

        vm.GetTaxDataByFilerFor94C("1094-C", CStr(_payer))
        For Each row As DataRow In toEfile.Rows
            ' The 1098s are collected in the last-name order of toEfile, after the 1094-C.
            vm.GetTaxDataByRecipient("1098", row("fid").ToString())
        Next
        Dim forms = vm.GetFormsToSend()
        ' Table names carry the form type and a running number: the 1094-C is 1 and the two 1098s
        ' are 2 and 3.
        Assert.Equal({"1094-C_1", "1098_2", "1098_3"}, forms.Tables.Cast(Of DataTable)().Select(Function(t) t.TableName).ToArray())
        Assert.Equal("12-3456789", forms.Tables(0).Rows(0)("PFIN"))
        ' The first 1098 is the second recipient because of the last-name order; PFIN and RFIN
        ' hold plain TINs.
        Assert.Equal("401-23-4562", forms.Tables(1).Rows(0)("RFIN"))
        Assert.Equal(1000D, CDec(forms.Tables(1).Rows(0)("Box1")))
        ' TableList keeps the database column names, while the sent copy uses the box name Box1.
        Assert.True(vm.TableList(0).Columns.Contains("AmtMortgageInterest"))

        ' MarkSent moves both 1098s from filter 0 to filter 1 and also flags the 1094-C.
        vm.MarkSent()
        Assert.Equal(0, vm.GetEmployeeByFormType("1098", 0, CStr(_payer), "TIN").Rows.Count)
        Assert.Equal(2, vm.GetEmployeeByFormType("1098", 1, CStr(_payer), "TIN").Rows.Count)
        Assert.True(CBool(TestDatabase.Value("SELECT IsEFile FROM IrsFormData1094C;")))
        Dim list As New EfileReportVm
        Assert.Equal("Lender Bank", list.GetFilterByFormType("1098").Rows(0)("EntityName1"))
        Assert.Equal({"401-23-4561", "401-23-4562"}, list.GetEmployeeEfileByFilter("1098", CStr(_payer)).Rows.Cast(Of DataRow)().Select(Function(r) r("TIN").ToString()).OrderBy(Function(t) t).ToArray())

        vm.TableList = New List(Of DataTable)
        ' The e-filed 1098s (filter 1) are gathered into a fresh list for Reset.
        vm.GetTaxDataByFiler("1098", CStr(_payer), 1)
        vm.Reset(vm.TableList, "1098", String.Empty)
        ' After the reset both forms can be e-filed again, and the e-filed report is empty.
        Assert.Equal(2, vm.GetEmployeeByFormType("1098", 0, CStr(_payer), "TIN").Rows.Count)
        Assert.Equal(0, list.GetFilterByFormType("1098").Rows.Count)
    End Sub

    ''' <summary>
    ''' Single payer: one recipient exported (with its payer), listed as exported with a plain TIN,
    ''' and reset. Multiple payers: the payer with all its recipients exported, then reset.
    ''' </summary>
    <Fact>
    Public Sub PayersAndRecipientsAreExportedAndReset()
        NewDatabase()
        Dim host As New MdiHostVM
        ' The export payer table is created before any export query runs.
        host.CreateExportPayerTable()
        Dim vm As New EfileFormsVM With {.TableList = New List(Of DataTable), .SelectedItem = EfileFormsVM.PayersAndRecipients}
        ' Filter 0 lists payers and recipients not yet exported.
        Assert.Equal(1, vm.GetPayersToExport(0).Rows.Count)
        Assert.Equal({"401-23-4562-Ann  Young", "401-23-4561-Bob  Zane"}, Labels(vm.GetEmployeeToExport(0, CStr(_payer), "Last Name")))

        ' Collecting one recipient and marking it sent exports that recipient and its payer.
        vm.CollectRecipientsToExport(CStr(_bob))
        vm.MarkSent()
        Assert.Equal({"401-23-4561-Bob  Zane"}, Labels(vm.GetEmployeeToExport(1, CStr(_payer), "TIN")))
        Assert.Equal({"401-23-4562-Ann  Young"}, Labels(vm.GetEmployeeToExport(0, CStr(_payer), "TIN")))
        Assert.Equal(1, vm.GetPayersToExport(1).Rows.Count)
        Dim list As New EfileReportVm
        Dim exportedPayer = list.GetExportedPayerList().Rows.Cast(Of DataRow)().Single()
        ' PName ends in a space, so it is compared exactly as returned.
        Assert.Equal("Lender Bank ", exportedPayer("PName"))
        Dim exported = list.GetExportedRecipientList(exportedPayer("PId").ToString()).Rows.Cast(Of DataRow)().Single()
        Assert.Equal("401-23-4561", exported("TIN").ToString().Trim())

        vm.TableList = New List(Of DataTable)
        vm.GetRecipientToExport(CStr(_bob))
        ' Resetting the only exported recipient also clears its payer from the exported list.
        vm.ResetExport(vm.TableList)
        Assert.Equal(0, vm.GetEmployeeToExport(1, CStr(_payer), "TIN").Rows.Count)
        Assert.Equal(0, list.GetExportedPayerList().Rows.Count)

        vm.TableList = New List(Of DataTable)
        ' Collecting by payer exports every recipient of that payer, here two.
        vm.CollectRecipientsOfPayerToExport(CStr(_payer))
        vm.MarkSent()
        Assert.Equal(2, list.GetExportedRecipientList(exportedPayer("PId").ToString()).Rows.Count)
        vm.TableList = New List(Of DataTable)
        vm.GetRecipientsOfPayersToExport(CStr(_payer), 1)
        ' Both the payer's recipients and the payer itself go into TableList, so ResetExport
        ' clears both.
        vm.GetSinglePayerToExport(CStr(_payer), 1)
        vm.ResetExport(vm.TableList)
        Assert.Equal(0, vm.GetPayersToExport(1).Rows.Count)
        Assert.Equal(2, vm.GetEmployeeToExport(0, CStr(_payer), "TIN").Rows.Count)
    End Sub

    ''' <summary>
    ''' The e-file window as the user drives it: Single payer, 1098, Select All, E-File. EfileProgress
    ''' uploads both forms to the stand-in, whose outbox holds them, and the lists move them to
    ''' e-filed.
    ''' </summary>
    <Fact>
    Public Sub TwoFormsAreEfiledThroughTheEfileWindow()
        NewDatabase()
        Dim hostVm As New MdiHostVM
        ' The account is made directly through the service client, and its user id is then stored
        ' with UpdateGUID so the window files under it.
        Dim account = New EfileServiceClient(hostVm.GetEFile1Site(TestDatabase.OwnKey) & hostVm.webservice).GetCreateOrGetAccountResponse(
            TestDatabase.OwnKey, "LL", "guid", NewEmail(), "Secret12!", "Olive", "Owner", "", "10 Elm St", "", "Austin", "TX", "78701", "5125550199", "", "")
        TestDatabase.Execute(QueryBuilder.UpdateGUID(),
            New SQLiteParameter("@InstallGuid", "guid"), New SQLiteParameter("@Userid", account.UserId.ToString()), New SQLiteParameter("@ErrorLink", ""),
            New SQLiteParameter("@UserEmail", "owner@example.test"), New SQLiteParameter("@IsAccountCreated", True))
        ' Uploaded files are expected in the outbox folder under the base directory.
        Dim outbox = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "E-file", "outbox")

        Using host As New Form With {.IsMdiContainer = True}
            host.Show()
            Dim window As New EfileForms(hostVm, host) With {.MdiParent = host}
            window.Show()
            window.SinglePayer.Checked = True
            window.cboForm.SelectedItem = "1098"
            Assert.Equal(2, window.RecipientsToEfile.Items.Count)
            ' The select-all button moves both recipients into the selection before E-File is
            ' clicked.
            window.btnSelectNoEfile.PerformClick()
            Dim captions = TestWindows.Answering(Nothing,
                Sub()
                    window.btnEfile.PerformClick()
                    ' The loop pumps window messages until both forms show as e-filed; the
                    ' 20-second limit keeps a stalled upload from hanging the test.
                    Dim until = Date.Now.AddSeconds(20)
                    Do
                        Application.DoEvents()
                    Loop Until window.RecipientsEfiled.Items.Count = 2 OrElse Date.Now > until
                End Sub)
            Assert.Equal({"E-file"}, captions)
            Assert.Equal(0, window.RecipientsToEfile.Items.Count)
            Assert.Equal(2, window.RecipientsEfiled.Items.Count)
            ' The host window must be enabled again once the upload finishes.
            Assert.True(host.Enabled)
        End Using
        Dim sent As New DataSet
        ' Exactly one file named with the user id and form type must exist.
        sent.ReadXml(Directory.GetFiles(outbox, "*_" & account.UserId & "_1098.xml").Single())
        ' Each table in the file holds one form; the sorted RFINs must be the two recipients'
        ' TINs.
        Assert.Equal({"401-23-4561", "401-23-4562"}, sent.Tables.Cast(Of DataTable)().Select(Function(t) t.Rows(0)("RFIN").ToString()).OrderBy(Function(t) t).ToArray())
    End Sub

End Class
