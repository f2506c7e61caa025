Imports System.IO.Compression
Imports System.Reflection

''' <summary>
''' Excel import of recipients and tax forms through the import view models as ExcelImport calls
''' them, and through the ExcelImport dialog itself; workbooks are written by the tests.
''' </summary>
Public Class ExcelImportTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each fact, so each test gets its own host,
    ''' which that test's payers and dialogs share.
    ''' </summary>
    Private ReadOnly _host As New MdiHostVM

    ''' <summary>
    ''' The defaults give a payer with an EIN, a US address and both kind fields filled. isSsn swaps
    ''' in an SSN-shaped TaxId, and kinds:=False blanks KindOfPayer and KindOfEmployer, which the
    ''' dialog test uses to get payers it turns away.
    ''' </summary>
    Private Function NewPayer(Optional isSsn As Boolean = False, Optional country As String = "US", Optional kinds As Boolean = True) As FilerVm
        Dim payer As New FilerVm(_host, 0) With {.TaxId = If(isSsn, "123-45-6700", "12-3456789"), .IsTaxIdSsn = isSsn, .EntityName1 = "Acme Corp",
            .OfficeLocationCode = "0001", .ContactPerson = "Pat", .KindOfPayer = If(kinds, "941", ""), .KindOfEmployer = If(kinds, "None Apply", ""),
            .EntityAddress = New AddressInfo With {.AddressLine1 = "1 Main St", .City = "Springfield", .StateOrProvince = "IL", .PostalCode = "62701", .CountryCode = country}}
        payer.Update()
        Return payer
    End Function

    ''' <summary>
    ''' A recipient's cells: SSN tin, first name, last name Lee, an address in Austin, TX.
    ''' </summary>
    Private Shared Function Person(tin As String, first As String, Optional more As String = "") As String
        ' The extra cells go last, and Book keeps the last value of a repeated header, so more can
        ' replace a default. For example, "RCity=Dallas" follows RCity=Austin, and Dallas is
        ' written.
        Return "RFIN=" & tin & ";RName1=" & first & ";RName2=Lee;RAddress1=1 Main St;RCity=Austin;RState=TX;RZip=78701;" & more
    End Function

    ''' <summary>
    ''' Writes a workbook with the template's header row and one row per "Header=value;..." text.
    ''' </summary>
    Private Shared Function Book(vm As _BaseExcelImport, ParamArray rows As String()) As String
        ' A Guid in "N" format gives each workbook its own name, so tests never share a file.
        Dim file = Path.Combine(Path.GetTempPath(), "LanraNix.Tests", Guid.NewGuid().ToString("N") & ".xlsx")
        ' Splitting on ";" with RemoveEmptyEntries drops the empty piece after a trailing ";".
        ' c(1) keeps only the text between the first and second "=", so values may hold commas, as
        ' "1,500.00" does, but not ";" or "=". Every piece needs an "=".
        Dim cells = rows.Select(Function(r) r.Split({";"c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(c) c.Split("="c)).
                                    GroupBy(Function(c) c(0)).ToDictionary(Function(g) g.Key, Function(g) g.Last()(1)))
        ' The first row is the view model's header list. Each data row follows that column order:
        ' a missing header becomes an empty cell, and a header the template lacks is dropped
        ' without notice.
        Dim table = {vm.ExcelNames}.Concat(cells.Select(Function(c) vm.ExcelNames.Select(Function(n) If(c.ContainsKey(n), c(n), "")).ToList()))
        Dim main As XNamespace = "http://schemas.openxmlformats.org/spreadsheetml/2006/main"
        Dim rel As XNamespace = "http://schemas.openxmlformats.org/package/2006/relationships"
        ' Five parts make the smallest package: content types, the package and workbook
        ' relationships, the workbook and its one sheet. Inline strings avoid a shared-strings
        ' part. The header is row 1, so the n-th data row is sheet row n + 1: Bob, the second
        ' person, is row 3, the RowNumber the first test expects.
        Dim parts As New Dictionary(Of String, XElement) From {
            {"[Content_Types].xml", <Types xmlns="http://schemas.openxmlformats.org/package/2006/content-types">
                                        <Default Extension="rels" ContentType="application/vnd.openxmlformats-package.relationships+xml"/>
                                        <Default Extension="xml" ContentType="application/xml"/>
                                        <Override PartName="/xl/workbook.xml" ContentType="application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml"/>
                                        <Override PartName="/xl/worksheets/sheet1.xml" ContentType="application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml"/>
                                    </Types>},
            {"_rels/.rels", New XElement(rel + "Relationships", New XElement(rel + "Relationship", New XAttribute("Id", "rId1"), New XAttribute("Target", "xl/workbook.xml"),
                New XAttribute("Type", "http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument")))},
            {"xl/_rels/workbook.xml.rels", New XElement(rel + "Relationships", New XElement(rel + "Relationship", New XAttribute("Id", "rId1"), New XAttribute("Target", "worksheets/sheet1.xml"),
                New XAttribute("Type", "http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet")))},
            {"xl/workbook.xml", New XElement(main + "workbook", New XElement(main + "sheets", New XElement(main + "sheet", New XAttribute("name", "Sheet1"), New XAttribute("sheetId", "1"),
                New XAttribute(XNamespace.Get("http://schemas.openxmlformats.org/officeDocument/2006/relationships") + "id", "rId1"))))},
            {"xl/worksheets/sheet1.xml", New XElement(main + "worksheet", New XElement(main + "sheetData", table.Select(Function(r, i) New XElement(main + "row", New XAttribute("r", i + 1),
                r.Select(Function(v, j) New XElement(main + "c", New XAttribute("r", ColumnName(j) & (i + 1)), New XAttribute("t", "inlineStr"), New XElement(main + "is", New XElement(main + "t", v))))))))}}
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        ' Disposing the archive writes the zip directory and closes the file, so the workbook is
        ' complete only after this block.
        Using zip = New ZipArchive(IO.File.Create(file), ZipArchiveMode.Create)
            For Each part In parts
                ' An archive in Create mode allows one open entry at a time, so each entry stream
                ' is closed before the next is created.
                Using stream = zip.CreateEntry(part.Key).Open()
                    part.Value.Save(stream)
                End Using
            Next
        End Using
        Return file
    End Function

    ''' <summary>
    ''' Base 26 with no zero digit: 0 gives A, 25 gives Z, 26 gives ColumnName(0) &amp; "A" = "AA",
    ''' and 52 gives "BA".
    ''' </summary>
    Private Shared Function ColumnName(i As Integer) As String
        Return If(i >= 26, ColumnName(i \ 26 - 1), "") & ChrW(65 + i Mod 26)
    End Function

    ''' <summary>
    ''' The steps of ExcelImport.cmdImport_Click; returns {errors, imported}.
    ''' </summary>
    Private Shared Function Import(vm As _BaseExcelImport, file As String, add As Boolean) As Integer()
        ' An empty message from GetExcelData means dt was filled without a read error.
        vm.CleanUpTempFolder()
        Dim dt As DataTable = Nothing, dtErr As DataTable = Nothing
        Assert.Equal("", vm.GetExcelData(file, 10, dt))
        ' Only Overwrite clears stored data, and it does so before validation.
        If Not add Then vm.DeleteData()
        vm.ValidateExcelData(dt)
        ' dtErr is taken before DeleteExcelErrorData, and dt is counted after it, so the pair
        ' reads {errors, imported}: three rows with one bad TIN give {1, 2}.
        vm.GetImportErrorData(dtErr)
        vm.DeleteExcelErrorData(dt)
        vm.SaveToErrorExcel(dt)
        If add Then vm.Update(dt) Else vm.Modify(dt)
        vm.PrepareData()
        vm.UpdateTaxForm(dt)
        Return {dtErr.Rows.Count, dt.Rows.Count}
    End Function

    <Fact>
    Public Sub RecipientsListImportsGoodRowsRecordsTheBadOneAndOverwritesOrAdds()
        TestDatabase.Create()
        Dim payer = NewPayer()
        Dim vm As New ExcelImportRecipient(payer)
        ' Bob's TIN has eight digits. The third row is a business with an EIN and a lowercase
        ' state.
        Assert.Equal({1, 2}, Import(vm, Book(vm, Person("123-45-6781", "Ann"), Person("123-45-678", "Bob"), "RFIN=12-3456780;RcompName=Cy Corp;RAddress1=9 Elm;RCity=Reno;RState=nv;RZip=89501"), False))
        Dim stored = TestDatabase.Query("SELECT be.* FROM Recipient r JOIN BusinessEntity be ON be.Id = r.RecipientEntityId ORDER BY r.Id")
        ' Tax IDs are stored encrypted, so this comparison relies on equal input encrypting to
        ' equal output.
        Assert.Equal({DataEncryption.Encrypt("123-45-6781"), DataEncryption.Encrypt("12-3456780")}, stored.Rows.Cast(Of DataRow).Select(Function(r) r("TaxId")))
        ' nv is stored as NV, and the country, which has no cell, is stored as US.
        Assert.Equal({"NV", "US"}, {stored.Rows(1)("AddressStateOrProvince"), stored.Rows(1)("AddressCountryCode")})
        Dim err = TestDatabase.Query("SELECT * FROM ErrorExcel").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"Recipients List", "3", "RFIN", "The Tax Id must have 9 digits.", DataEncryption.Encrypt("123-45-678")},
                     {err("FormType"), err("RowNumber").ToString(), err("FieldName"), err("Message"), err("TaxId")})

        ' Add keeps Ann as she is and appends Dee; Overwrite replaces the list (Ann now in Dallas).
        Import(vm, Book(vm, Person("123-45-6781", "Ann", "RCity=Dallas"), Person("123-45-6784", "Dee")), True)
        ' After the Add, Ann is still in Austin rather than Dallas, and her TIN is not added
        ' twice; Dee is appended.
        Assert.Equal({"Austin", "Reno", "Austin"}, TestDatabase.Query("SELECT AddressCity FROM Recipient r JOIN BusinessEntity be ON be.Id = r.RecipientEntityId ORDER BY r.Id").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Import(vm, Book(vm, Person("123-45-6781", "Ann", "RCity=Dallas")), False)
        Assert.Equal({"Dallas"}, TestDatabase.Query("SELECT AddressCity FROM Recipient r JOIN BusinessEntity be ON be.Id = r.RecipientEntityId").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        ' The earlier error row is gone once an import with no bad rows has run.
        Assert.Equal(0, TestDatabase.Query("SELECT * FROM ErrorExcel").Rows.Count)
    End Sub

    <Fact>
    Public Sub Form1099MiscImportMakesFinishedFormsOfTheReadyList()
        TestDatabase.Create()
        Dim payer = NewPayer()
        Dim vm As New ExcelImport1099miscVM(payer)
        ' Cy's TIN has ten digits, so Cy is refused. The X in IsFATCA is stored as True.
        Dim file = Book(vm, Person("123-45-6781", "Ann", "AmtNonEeCompensation=1,500.00"), Person("123-45-6782", "Bob", "AmtRent=200;IsFATCA=X"), Person("123-45-67891", "Cy", "AmtRent=5"))
        Assert.Equal({1, 2}, Import(vm, file, False))
        Dim forms = TestDatabase.Query("SELECT * FROM IrsFormData1099Misc ORDER BY Id")
        ' The form takes the payer's id in RecipientIrsFormDataId, and "1,500.00" becomes 1500.
        Assert.Equal({payer.Id.ToString(), "A", "2018", "True", "False", "1500"},
                     {forms.Rows(0)("RecipientIrsFormDataId").ToString(), forms.Rows(0)("ClientId"), forms.Rows(0)("TaxYear").ToString(), forms.Rows(0)("IsFinished").ToString(), forms.Rows(0)("IsVoid").ToString(), CDec(forms.Rows(0)("AmtNonEeCompensation")).ToString()})
        Assert.Equal(True, forms.Rows(1)("IsFATCA"))
        Assert.Equal(2, _BaseIrsFormVM.GetFormRecipients(payer.Id, "1099-MISC", True).Rows.Count)
        ' The error row names the recipient as first and last name joined by a space.
        Assert.Equal("Cy Lee", TestDatabase.Query("SELECT Name FROM ErrorExcel").Rows(0)(0))

        ' Add appends a second form (ClientId B) per recipient; Overwrite replaces the payer's 1099-MISC forms.
        Import(vm, file, True)
        ' Add gives each recipient a second form with ClientId B without duplicating recipients.
        Assert.Equal({"A", "A", "B", "B"}, TestDatabase.Query("SELECT ClientId FROM IrsFormData1099Misc ORDER BY ClientId").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Assert.Equal(2, TestDatabase.Query("SELECT * FROM Recipient").Rows.Count)
        Import(vm, file, False)
        Assert.Equal(2, TestDatabase.Query("SELECT * FROM IrsFormData1099Misc").Rows.Count)
    End Sub

    <Fact>
    Public Sub EmployeeFormsNeedAnSsnAndValidValues()
        TestDatabase.Create()
        Dim payer = NewPayer()
        Dim w2 As New ExcelImportW2Vm(payer)
        Assert.Equal({2, 1}, Import(w2, Book(w2, Person("123-45-6781", "Ann", "AmtWages=5000"), "RFIN=12-3456780;RcompName=Cy Corp;RAddress1=9 Elm;RCity=Reno;RState=NV;RZip=89501",
                                            Person("123-45-6783", "Bob", "AmtWages=12x")), False))
        Assert.Equal(5000D, CDec(TestDatabase.Query("SELECT AmtWages FROM IrsFormDataW2").Rows.Cast(Of DataRow).Single()(0)))
        ' dtErr counts failing rows, while ErrorExcel holds one message per failed check. The
        ' business row yields both the SSN and name messages, giving three messages for two rows.
        Assert.Equal({"The employee must have an SSN (XXX-XX-XXXX).", "The employee's first and last name are required.", "Not a valid amount: 12x"},
                     TestDatabase.Query("SELECT Message FROM ErrorExcel ORDER BY Id").Rows.Cast(Of DataRow).Select(Function(r) r(0)))

        Dim b As New ExcelImport1095BVM(payer)
        Assert.Equal({1, 1}, Import(b, Book(b, Person("123-45-6781", "Ann", "OriginCoverage=B;L23_FirstName=Ann;Is23AllMonths=X;L23_Dob=01/02/1980"), Person("123-45-6784", "Dee", "RState=ZZ")), False))
        Dim form = TestDatabase.Query("SELECT * FROM IrsFormData1095B").Rows.Cast(Of DataRow).Single()
        ' Is23Jan stays False although all months are set, so the all-months mark fills no single
        ' month.
        Assert.Equal({"B", "True", "False", "1980-01-02"}, {form("OriginCoverage").ToString().Trim(), form("Is23AllMonths").ToString(), form("Is23Jan").ToString(), CDate(form("L23_Dob")).ToString("yyyy-MM-dd")})
        Assert.Equal("Unknown state code ZZ.", TestDatabase.Query("SELECT Message FROM ErrorExcel WHERE FormType = '1095-B'").Rows(0)(0))
        ' The W-2 errors stay recorded beside those of the 1095-B import.
        Assert.Equal(2, _BaseExcelImport.GetErrorLists().Rows.Count)

        Dim dt As DataTable = Nothing
        ' The header-only 1095-B workbook is reported by its missing columns in the returned text
        ' rather than by an exception.
        Assert.StartsWith("This workbook is not the W-2 template. Missing columns: ControlNo", w2.GetExcelData(Book(b), 5, dt))
        Dim text = Path.Combine(Path.GetTempPath(), "LanraNix.Tests", "not-a-workbook.xlsx")
        IO.File.WriteAllText(text, "plain text")
        Assert.StartsWith("The file could not be read as an Excel workbook", w2.GetExcelData(text, 5, dt))
    End Sub

    <Fact>
    Public Sub TemplatesHoldTheColumnsOfTheirImport()
        TestDatabase.Create()
        Dim payer = NewPayer()
        Dim folder = Path.Combine(Path.GetDirectoryName(GetType(ExcelImport).Assembly.Location), "ExcelTemplate")
        ' Subclasses are found by reflection, so adding an import view model changes the 29.
        Dim forms = GetType(_BaseExcelImport).Assembly.GetTypes().Where(Function(t) t.IsSubclassOf(GetType(_BaseExcelImport))).ToList()
        Assert.Equal(29, forms.Count)
        ' Each subclass needs a public constructor that takes the payer alone.
        For Each vm In forms.Select(Function(t) CType(Activator.CreateInstance(t, payer), _BaseExcelImport))
            Dim dt As DataTable = Nothing
            ' A TableName of Nothing reads RecipientList.xlsx; any other view model reads the file
            ' named after its FormType.
            Assert.Equal("", vm.GetExcelData(Path.Combine(folder, If(vm.TableName Is Nothing, "RecipientList", vm.FormType) & ".xlsx"), 5, dt))
            Assert.Equal(vm.ExcelNames.Count + 1, dt.Columns.Count)
        Next
        ' There is one workbook more than the 29 view models, so the loop leaves at least one
        ' template unopened.
        Assert.Equal(30, Directory.GetFiles(folder, "*.xlsx").Length)
    End Sub

    ''' <summary>
    ''' Drives the open ExcelImport dialog while a timer answers each modal window it opens: the
    ''' import prompt (button answer), the file dialog (file) and message boxes (OK or Yes). Returns
    ''' the titles of the windows seen.
    ''' </summary>
    Private Shared Function Drive(dialog As ExcelImport, action As Action, Optional answer As String = "Overwrite", Optional file As String = "") As List(Of String)
        ' answered stops a window from being clicked twice while its click is pending.
        Dim seen As New List(Of String), answered As New HashSet(Of Form)
        ' A Windows Forms timer ticks on the UI thread, and it keeps ticking inside a modal
        ' window's message loop, which lets it answer while action is blocked.
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 150}
        AddHandler timer.Tick,
            Sub()
                ' The last visible modal form other than the dialog is the innermost window
                ' waiting.
                Dim box = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f IsNot dialog AndAlso f.Visible AndAlso f.Modal)
                If box Is Nothing OrElse answered.Contains(box) Then Return
                Dim controls = AllControls(box)
                ' Mono's file dialog lists its folder on a thread that fails once the dialog is closed:
                ' as a user does, the test waits for the list.
                If controls.OfType(Of ListView).Any(Function(list) list.Items.Count = 0) Then Return
                answered.Add(box)
                ' The editable combo box is taken as the file dialog's name field.
                Dim fileName = controls.OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                If fileName IsNot Nothing Then fileName.Text = file
                ' FirstOrDefault follows control order, not list order. A modal window with none
                ' of these texts is never clicked, and action does not return.
                Dim button = controls.OfType(Of Button).FirstOrDefault(Function(c) {answer, "&Open", "Open", "&Yes", "Yes", "OK", "&OK", "Close"}.Contains(c.Text))
                seen.Add(box.Text)
                ' BeginInvoke posts the click, so the window closes after this handler ends.
                If button IsNot Nothing Then box.BeginInvoke(New MethodInvoker(AddressOf button.PerformClick))
            End Sub
        timer.Start()
        action()
        timer.Stop()
        Return seen
    End Function

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Private Shared Function ViewModel(dialog As ExcelImport) As _BaseExcelImport
        ' _vm stays Nothing until a form the payer may file is chosen. If the field is renamed,
        ' GetField returns Nothing and this line throws.
        Return CType(GetType(ExcelImport).GetField("_vm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog), _BaseExcelImport)
    End Function

    <Fact>
    Public Sub DialogRefusesFormsThePayerCannotFile()
        TestDatabase.Create()
        Dim ssnPayer = NewPayer(isSsn:=True)
        Dim noKinds = NewPayer(kinds:=False)
        Dim puertoRico = NewPayer(country:="PR")
        Dim payer = NewPayer()
        Using dialog As New ExcelImport(_host)
            dialog.Show()
            ' Selecting runs inside Drive because a choice can open a modal window.
            Dim choose = Function(filer As FilerVm, form As String)
                             Return Drive(dialog, Sub()
                                                      dialog.cboFiler.SelectedValue = filer.Id
                                                      dialog.cboTaxForm.SelectedItem = form
                                                  End Sub)
                         End Function
            For Each form In {"W-2", "W-2C", "1095-B", "1095-C"}
                Assert.Equal({"Reminder"}, choose(ssnPayer, form))
                Assert.Null(ViewModel(dialog))
            Next
            Assert.Equal({"Reminder"}, choose(noKinds, "W-2"))
            Assert.Equal({"1095-B Import Notice"}, choose(puertoRico, "1095-B"))
            Assert.Null(ViewModel(dialog))

            Assert.Empty(choose(payer, "W-2C"))
            Assert.IsType(Of ExcelImportW2cvm)(ViewModel(dialog))
            dialog.txtExcelRecordCount.Text = ""
            Assert.Equal({"Import Data"}, Drive(dialog, Sub() TestWindows.Click(dialog.cmdImport)))
            dialog.txtExcelRecordCount.Text = "3"
            dialog.txtYear.Text = "2030"
            ' Both an empty count and year 2030 stop at Import Data, and no error rows are
            ' written.
            Assert.Equal({"Import Data"}, Drive(dialog, Sub() TestWindows.Click(dialog.cmdImport)))
            Assert.Equal(0, TestDatabase.Query("SELECT * FROM ErrorExcel").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DialogImportsAWorkbookAndResetsThePayer()
        TestDatabase.Create()
        Dim payer = NewPayer()
        ' Mono's file dialog refuses every file while the folder it shows is missing: a remembered
        ' folder since deleted leaves it on the desktop folder, which this machine may lack.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
        Using dialog As New ExcelImport(_host, payer)
            dialog.Show()
            ' The form is chosen before Book is called, because Book needs the view model's
            ' headers.
            dialog.cboTaxForm.SelectedItem = "1099-MISC"
            dialog.txtExcelRecordCount.Text = "3"
            Dim file = Book(ViewModel(dialog), Person("123-45-6781", "Ann", "AmtRent=10"), Person("123-45-6782", "Bob", "AmtRent=20"), Person("12-45-6783", "Cy", "AmtRent=30"))
            ' The Import Data prompt is answered Overwrite, and the Open dialog receives the
            ' workbook.
            Assert.Equal({"Import Data", "Open", "Errors Found"}, Drive(dialog, Sub() TestWindows.Click(dialog.cmdImport), "Overwrite", file))
            Assert.Equal(2, dialog.gridExcel.Rows.Count)
            Assert.Equal(2, _BaseIrsFormVM.GetFormRecipients(payer.Id, "1099-MISC", True).Rows.Count)
            Using errors As New PayeesErr(_host)
                errors.Show()
                Assert.Equal({"Acme Corp - 1099-MISC"}, errors.cboErrorList.Items.Cast(Of String).Select(Function(i) i.Split("("c)(0).Trim()))
                ' Row 4 is the third data row after the header. The TIN appears as typed, not
                ' encrypted.
                Assert.Equal({"4", "12-45-6783", "Cy Lee", "RFIN"}, Enumerable.Range(0, 4).Select(Function(i) errors.dgvErrors.Rows(0).Cells(i).Value.ToString()))
            End Using

            Assert.Equal({"Delete Data", "Reset Database"}, Drive(dialog, Sub() TestWindows.Click(dialog.cmdDBReset)))
            Assert.Equal({0, 0}, {TestDatabase.Query("SELECT * FROM Recipient").Rows.Count, TestDatabase.Query("SELECT * FROM IrsFormData1099Misc").Rows.Count})
            ' Only one BusinessEntity row survives, although each recipient had one.
            Assert.Equal(1, TestDatabase.Query("SELECT * FROM BusinessEntity").Rows.Count)
        End Using
    End Sub
End Class
