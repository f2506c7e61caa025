''' <summary>
''' Start-up and exit of the program through the main window's view model: a fresh database made by
''' the program, the edition of the Setting row, the registration gate and compaction on exit.
''' </summary>
Public Class StartUpTests

    ''' <summary>
    ''' A new empty DataDirectory: the program creates the database itself.
    ''' </summary>
    Private Shared Function StartProgram() As MdiHostVM
        TestDatabase.NewDataDirectory()
        Dim vm As New MdiHostVM
        vm.UpdateDatabaseBeforeLaunch()
        Return vm
    End Function

    <Fact>
    Public Sub FreshDatabaseIsCreatedAtStartAndItsSettingsRead()
        Dim vm = StartProgram()

        Assert.True(File.Exists(TestDatabase.DataFile()))
        Assert.Equal("LaserLink for 2018", vm.GetApplicationSettings())
        Assert.Equal("LaserLink for 2018", _BaseVM.SoftwareTitle)
        Assert.Equal(ApplicationPermissionEnum.LaserLink, vm.SoftwareVersion)
        Assert.Equal("False", vm.CheckRegistration())
        Assert.False(vm.CheckXLversion())
        Assert.True(vm.CheckOptionToEfile())

        ' A second start finds the database and runs the checks again without harm.
        vm.UpdateDatabaseBeforeLaunch()
        Assert.Equal("NoAction", New RolloverDataVM().CheckLastYearDataImport())

        ' A database from before the 1094-C table and its view gets them at start.
        TestDatabase.Execute("DROP VIEW viewForm1094CPerRecipientPerFiler; DROP TABLE IrsFormData1094C;")
        vm.UpdateDatabaseBeforeLaunch()
        Assert.Equal("0", TestDatabase.Value("SELECT COUNT(*) FROM viewForm1094CPerRecipientPerFiler"))
    End Sub

    ''' <summary>
    ''' The main window, loaded behind a key and registration of the test's own, shows the Tax
    ''' Forms menu of each edition: LaserLink every form, TFP and ACA their own, in the Tax Forms
    ''' menu and the right-click menu under the headings of their groups, with a separator
    ''' between shown groups.
    ''' </summary>
    <Fact>
    Public Sub MainWindowShowsTheMenusOfTheEdition()
        TestDatabase.CreateRegistered()

        Dim headings = {"Nonemployee Forms", "Employee Forms", "Affordable Care Act (ACA) Forms", "Transmittal Forms"}
        Dim editions = {(1, "LaserLink for 2018", "1099-PATR", Nothing, headings, 7, "Payers && Recipients"),
                        (2, "TFP for 2018", "1096", "1099-PATR", {headings(0), headings(1), headings(3)}, 3, "Payers && Recipients"),
                        (3, "2018 ACA Software by LanraNix", "1095-B", "1098", {headings(2), headings(3)}, 1, "Companies && Employees")}
        For Each edition In editions
            TestDatabase.Execute("UPDATE Setting SET SoftwareId = @Id, SoftwareTitle = @Title;", New SQLiteParameter("@Id", edition.Item1), New SQLiteParameter("@Title", edition.Item2))
            Dim host = TestWindows.ShowMainWindow()
            Dim menu = host.mnuTaxForm.DropDownItems.Cast(Of ToolStripItem)()
            Assert.Equal(edition.Item2, host.Text)
            Assert.True(menu.Single(Function(item) item.Text = edition.Item3).Available)
            Assert.False(menu.Any(Function(item) item.Text.Equals(edition.Item4) AndAlso item.Available))
            Assert.Equal(edition.Item1 = 3, host.FTECalculator.Available)
            For Each items In {menu, host.mnuPopup1.Items.Cast(Of ToolStripItem)()}
                Assert.Equal(edition.Item5, items.Where(Function(item) item.Available).Select(Function(item) item.Text.TrimEnd(":"c)).Intersect(headings))
                Assert.Equal(edition.Item6, items.Count(Function(item) TypeOf item Is ToolStripSeparator AndAlso item.Available))
            Next
            Assert.Equal(edition.Item7, host.mnuData.Text)
            Assert.True(host.mnuTaxForm.Enabled)
            TestWindows.CloseMainWindow(host)
        Next
    End Sub

    <Fact>
    Public Sub ProductKeyMustBeOneOfTheEditionsGroup()
        StartProgram()
        TestDatabase.AddProductKey(TestDatabase.OwnKey, "LSL")
        TestDatabase.AddProductKey("ZXCV 5678 BNMA", "TFP")
        Dim registration As New RegistrationVM

        Assert.True(registration.ValidateProductKey(TestDatabase.OwnKey, "LSL"))
        Assert.True(registration.ValidateProductKey("qwer1234tyui", "LSL"))
        Assert.False(registration.ValidateProductKey("ZXCV 5678 BNMA", "LSL"))
        Assert.False(registration.ValidateProductKey("AAAA BBBB CCCC", "LSL"))
        Assert.False(registration.ValidateProductKey("", "LSL"))
        Assert.False(registration.ValidateProductKey(TestDatabase.OwnKey, ""))
    End Sub

    <Fact>
    Public Sub RegistrationGateOpensOnlyWithAStoredKeyAndRegistration()
        Dim vm = StartProgram()
        TestDatabase.AddProductKey(TestDatabase.OwnKey, "LSL")
        Dim registration As New RegistrationVM
        Assert.False(registration.CheckProductKey())

        registration.UpdateProductKey(TestDatabase.OwnKey, "LaserLink for 2018", "LSL", "tester@example.test")
        Assert.True(registration.CheckProductKey())
        Assert.Equal("False", vm.CheckRegistration())

        registration.HasRegistered()
        Assert.Equal("True", vm.CheckRegistration())
        Assert.Equal("localhost", TestDatabase.Query(QueryBuilder.GetPreparer).Rows(0)("PartnerWebsite").ToString())

        ' A key of another edition's group is refused at the next start.
        TestDatabase.Execute("UPDATE SoftwareProductKey SET SoftwareTitle = 'ACA' WHERE CodeNumber = @Code;", New SQLiteParameter("@Code", TestDatabase.OwnKey))
        Assert.Equal("False", vm.CheckRegistration())
    End Sub

    <Fact>
    Public Sub ExitWithoutBackupCompactsTheDatabase()
        Dim vm = StartProgram()
        Dim cs = TestDatabase.ConnectionString
        DBUtils.ExecuteSQLiteNonQuery(cs, "CREATE TABLE Filler (Text TEXT);", Nothing)
        DBUtils.ExecuteSQLiteNonQuery(cs, "WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 2000) INSERT INTO Filler SELECT hex(randomblob(500)) FROM n;", Nothing)
        DBUtils.ExecuteSQLiteNonQuery(cs, "DROP TABLE Filler;", Nothing)
        Dim freePages = Function() CLng(DBUtils.ExecuteSQLiteDataset(cs, "PRAGMA freelist_count;").Tables(0).Rows(0)(0))
        Assert.True(freePages() > 0)

        vm.CompactDB()

        Assert.Equal(0L, freePages())
    End Sub

    <Fact>
    Public Sub BackupOnExitIsOneSharedFlag()
        Dim host As New MdiHostVM
        host.BExit = True
        Assert.True(New BackupRestoreVm().BExit)
        host.BExit = False
        Assert.False(New BackupRestoreVm().BExit)
    End Sub

End Class
