''' <summary>
''' The prior-year rollover through RolloverDataVM and the RollOverData dialog, from a database that
''' last year's program made (two payers, four recipients), and the notices of RollOverMsg.
''' </summary>
Public Class RolloverTests

    ''' <summary>
    ''' Last year's database as last year's program left it: Acme (two recipients) and Beta (two
    ''' recipients, a state ID), and an e-file account. Returns its path.
    ''' </summary>
    Private Shared Function MakePriorYearDatabase() As String
        ' The test database is filled first and then copied out as last year's file.
        TestDatabase.Create()
        Dim host As New MdiHostVM
        Dim acme = TestDatabase.NewPayer(host, "Acme Corp", "12-3456789")
        TestDatabase.NewRecipient(host, acme, "Ann", "Lee", "234-56-7890")
        TestDatabase.NewRecipient(host, acme, "Bob", "Lee", "345-67-8901")
        Dim beta = TestDatabase.NewPayer(host, "Beta LLC", "23-4567890")
        TestDatabase.NewRecipient(host, beta, "Cid", "Lee", "456-78-9012")
        TestDatabase.NewRecipient(host, beta, "Dee", "Lee", "567-89-0123")
        TestDatabase.Execute("INSERT INTO StateCode (StateCode, StateID, FilerID) VALUES ('IL', '1234567', @F);", New SQLiteParameter("@F", beta.Id))
        TestDatabase.Execute("UPDATE Preparer SET UserId = 'user-2017', PreparerEmail = 'preparer@example.test', IsAccountCreated = 1;")
        ' Clearing the pools keeps any pooled connection from holding the file open while it is
        ' copied.
        SQLiteConnection.ClearAllPools()
        Dim file = Path.Combine(TestDatabase.NewFolder(), "TaxSoftware_2017.db")
        IO.File.Copy(TestDatabase.DataFile(), file)
        Return file
    End Function

    ''' <summary>
    ''' Opens last year's file as the dialog does; returns the staged payers by name.
    ''' </summary>
    Private Shared Function Link(vm As RolloverDataVM, file As String) As Dictionary(Of String, String)
        ' The counts come back as text: 6 business entities (2 payers and 4 recipients), 2 payers
        ' and 4 recipients. The e-file account and state IDs are staged without a count.
        Assert.Equal("6", vm.LinkPreviousBusinessEntity(file, Nothing))
        Dim payers As Object = Nothing
        Assert.Equal("2", vm.LinkPreviousPayers(file, payers))
        Dim recipients As Object = Nothing
        Assert.Equal("4", vm.LinkPreviousRecipients(file, recipients))
        Dim efile As Object = Nothing, stateIds As Object = Nothing
        vm.LinkPreviousEfile(file, efile)
        vm.LinkPreviousStateId(file, stateIds)
        ' Each key is the TIN, two spaces and the name, and each value is that payer's staged
        ' CompanyId.
        Return DirectCast(payers, DataTable).Rows.Cast(Of DataRow)().ToDictionary(Function(r) r("TaxIdAndName").ToString(), Function(r) r("CompanyId").ToString())
    End Function

    ''' <summary>
    ''' Each payer's recipients are reloaded, so CountOfRecipients and Recipients hold the current
    ''' rows.
    ''' </summary>
    Private Shared Function Payers() As List(Of FilerVm)
        Dim list As New MasterPayersVm(New MdiHostVM)
        list.GetData()
        For Each payer In list.Filers
            payer.GetPayerRecipientData(payer.Id)
        Next
        Return list.Filers.ToList()
    End Function

    <Fact>
    Public Sub AllPayersOrOneRollOverWithRecipientsAndStateIdsOnce()
        Dim file = MakePriorYearDatabase()
        Dim notADatabase = Path.ChangeExtension(file, ".mdf")
        ' The .mdf file holds plain text and is not an SQLite database, so linking it gives ""
        ' instead of a count.
        IO.File.WriteAllText(notADatabase, "SQL Server data")

        ' This year Acme is already a payer: all payers brings Beta alone, with its recipients.
        TestDatabase.Create()
        TestDatabase.NewPayer(New MdiHostVM, "Acme Corp", "12-3456789")
        Dim vm As New RolloverDataVM
        Assert.Equal(String.Empty, vm.LinkPreviousBusinessEntity(notADatabase, Nothing))
        ' The current year already has a payer, so the table counts as present; a fresh year gives
        ' False further down.
        Assert.True(vm.PayerTableExist())
        Dim staged = Link(vm, file)
        Assert.Equal({"12-3456789  Acme Corp", "23-4567890  Beta LLC"}, staged.Keys)
        ' PayerExist is True for the staged Acme, which this year already has, and False for Beta.
        Assert.True(vm.PayerExist(staged("12-3456789  Acme Corp")))
        Assert.False(vm.PayerExist(staged("23-4567890  Beta LLC")))
        Dim ofBeta As Object = Nothing
        ' The count comes back as text, and the table is filled through the ByRef argument.
        Assert.Equal("2", vm.ListOfRecipientsPerPayer(staged("23-4567890  Beta LLC"), ofBeta))
        Assert.Equal({"456-78-9012", "567-89-0123"}, DirectCast(ofBeta, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r("TaxId").ToString()))

        ' Running the rollover twice gives the same result, with no duplicates. Acme keeps 0
        ' recipients because it was not rolled over, Beta gets its 2, and the one state ID points
        ' at Beta's new Id.
        For attempt = 1 To 2
            Dim again As New RolloverDataVM
            Link(again, file)
            again.CreateBusinessEntityAllPayers()
            again.CreateBusinessEntityAllRecipients()
            again.CreateEfileAccountforPreparer()
            Dim now = Payers()
            Assert.Equal({"Acme Corp 0", "Beta LLC 2"}, now.Select(Function(p) p.EntityName1 & " " & p.CountOfRecipients))
            Assert.Equal("23-4567890", now(1).TaxId)
            Assert.Equal({"456-78-9012-Cid Lee", "567-89-0123-Dee Lee"}, now(1).Recipients.Select(Function(r) r.TaxIdAndEntityName))
            Assert.Equal("1", TestDatabase.Value("SELECT COUNT(*) FROM StateCode"))
            Assert.Equal(CStr(now(1).Id), TestDatabase.Value("SELECT FilerID FROM StateCode"))
        Next
        ' The preparer's user ID comes from last year's e-file account.
        Assert.Equal("user-2017", TestDatabase.Value("SELECT UserId FROM Preparer"))

        ' Into a fresh year, one chosen payer comes with its own recipients only.
        TestDatabase.Create()
        ' On a fresh year, one chosen payer brings only its own two recipients. No state ID comes
        ' with it, because only Beta had one.
        Dim single_ As New RolloverDataVM
        Assert.False(single_.PayerTableExist())
        staged = Link(single_, file)
        single_.ResetBusinessEntityDescription()
        single_.CreateBusinessEntitySinglePayer(staged("12-3456789  Acme Corp"))
        single_.CreateBusinessEntityRecipientsOfOnePayer(staged("12-3456789  Acme Corp"))
        Assert.True(single_.PayerExist(staged("12-3456789  Acme Corp")))
        Dim one = Payers()
        Assert.Equal({"Acme Corp 2"}, one.Select(Function(p) p.EntityName1 & " " & p.CountOfRecipients))
        Assert.Equal({"234-56-7890-Ann Lee", "345-67-8901-Bob Lee"}, one(0).Recipients.Select(Function(r) r.TaxIdAndEntityName))
        Assert.Equal("0", TestDatabase.Value("SELECT COUNT(*) FROM StateCode"))
    End Sub

    ''' <summary>
    ''' A registered start finds last year's database in the folder Setting records and offers it;
    ''' the dialog rolls all payers over, Manage Payers &amp; Recipients lists them, and the next start
    ''' offers nothing.
    ''' </summary>
    <Fact>
    Public Sub StartUpOffersTheRolloverOnceAndTheDialogImportsAllPayers()
        Dim file = MakePriorYearDatabase()
        TestDatabase.CreateRegistered()
        ' Before the folder is recorded nothing is found. Once PriorVersion_DirectoryName names
        ' the folder, the check returns last year's file.
        Assert.Equal("NoAction", New RolloverDataVM().CheckLastYearDataImport())
        TestDatabase.Execute("UPDATE Setting SET PriorVersion_DirectoryName = @Folder;", New SQLiteParameter("@Folder", Path.GetDirectoryName(file)))
        Assert.Equal(file, New RolloverDataVM().CheckLastYearDataImport())

        Dim offered = 0
        Dim offeredPath = String.Empty, totals = String.Empty
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.OfType(Of RollOverData)().FirstOrDefault()
                If dialog Is Nothing OrElse dialog.IsDisposed Then Return
                ' The first tick keeps the offered path and chooses all payers. When the import
                ' picture shows, the totals are kept and Import is clicked; any later tick clicks
                ' Done.
                If offered = 0 Then
                    offered = 1
                    offeredPath = dialog.txtPath.Text
                    dialog.optAllCompanies.Checked = True
                ElseIf dialog.picImport_0.Visible Then
                    totals = dialog.lblTotalPayers.Text & " " & dialog.lblTotalPayees.Text
                    dialog.cmdImport.PerformClick()
                Else
                    dialog.cmdDone.PerformClick()
                End If
            End Sub
        timer.Start()
        ' The program is started twice. offered stays 1, so the second start does not show the
        ' dialog.
        For start = 1 To 2
            Dim host = TestWindows.ShowMainWindow()
            Assert.Equal(1, offered)
            Assert.Equal("NoAction", New RolloverDataVM().CheckLastYearDataImport())
            If start = 1 Then
                Dim manage As New ManagePayersAndRecipients(host.CurrMdiHostVm)
                manage.Show()
                Assert.Equal({"Acme Corp", "Beta LLC"}, manage.dgvFiler.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("colFilerName").Value.ToString()))
                manage.Dispose()
            End If
            TestWindows.CloseMainWindow(host)
        Next
        timer.Stop()
        ' All four recipients came over.
        Assert.Equal("4", TestDatabase.Value("SELECT COUNT(*) FROM Recipient"))
        Assert.Equal({file, "2 4"}, {offeredPath, totals})
    End Sub

    ''' <summary>
    ''' The "do not show again" boxes of the test-print and correction notices are loaded from and
    ''' stored in the Preparer row; Benefits of E-file keeps the size of each edition's wording and
    ''' leaves those flags as they were.
    ''' </summary>
    <Fact>
    Public Sub NoticesStoreDoNotShowAgainAndBenefitsKeepTheirSize()
        TestDatabase.CreateRegistered()
        ' With IsTestPrint at 0, the test-print box loads checked.
        TestDatabase.Execute("UPDATE Preparer SET IsTestPrint = 0;")
        Dim host = TestWindows.ShowMainWindow()
        Dim notice As New RollOverMsg
        ' Only the correction notice is left visible.
        notice.picEfileMsg.Visible = False
        notice.pnlEfileACAmsg.Visible = False
        notice.picCorrection.Visible = True
        notice.MdiParent = host
        notice.Show()
        Assert.Equal((CheckState.Checked, CheckState.Unchecked), (notice.chkDoNotShow.CheckState, notice.chkCorrNotice.CheckState))
        notice.chkDoNotShow.Checked = False
        notice.chkCorrNotice.Checked = True
        ' The correction button stores both boxes and closes the notice. The cleared test-print
        ' box makes CheckTestPrint True, and the checked correction box makes CheckCorrection
        ' False.
        notice.cmdCorrection.PerformClick()
        Assert.True(notice.IsDisposed)
        Assert.True(New PopupMessage().CheckTestPrint())
        Assert.False(New PopupMessage().CheckCorrection())

        TestDatabase.Execute("UPDATE Preparer SET IsTestPrint = 0;")
        ' Each edition is an Id, a title and the width expected of Benefits. The settings are
        ' reloaded so the menu uses the new edition.
        For Each edition In {(1, "LaserLink for 2018", 540), (3, "2018 ACA Software by LanraNix", 480)}
            TestDatabase.Execute("UPDATE Setting SET SoftwareId = @Id, SoftwareTitle = @Title;", New SQLiteParameter("@Id", edition.Item1), New SQLiteParameter("@Title", edition.Item2))
            host.CurrMdiHostVm.GetApplicationSettings()
            host.mnuBenefit.PerformClick()
            Dim benefits = Application.OpenForms.OfType(Of RollOverMsg)().Single(Function(f) Not f.IsDisposed)
            Assert.Equal(edition.Item3, benefits.Width)
            benefits.Close()
        Next
        ' IsTestPrint was reset to 0 before Benefits was shown, and both checks still read False
        ' afterward.
        Assert.False(New PopupMessage().CheckTestPrint())
        Assert.False(New PopupMessage().CheckCorrection())
        TestWindows.CloseMainWindow(host)
    End Sub

End Class
