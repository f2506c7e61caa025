''' <summary>
''' Reports: the data of the Master Database, Payer/Recipient, Summary and Totals reports for two
''' payers with their recipients and 1098, W-2 and 1095-B forms, shown by the ReportContainer
''' (TINs decrypted), and the Reports dialog opened from the main window's menu.
''' </summary>
Public Class ReportsTests

    ''' <summary>
    ''' These Ids are set by FillDatabase. The tests use them to attach forms to recipients and to
    ''' pick a payer.
    ''' </summary>
    Private _payer1 As Integer
    Private _payer2 As Integer
    Private _ann As Integer
    Private _bob As Integer
    Private _dee As Integer

    ''' <summary>
    ''' Lender Bank with Bob Young, Ann Zane and Cid Holdings (entered out of TIN and name order),
    ''' and Acme Payroll with Dee Able.
    ''' </summary>
    Private Sub FillDatabase()
        _payer1 = TestDatabase.InsertPayer("12-3456789", "Lender Bank")
        _payer2 = TestDatabase.InsertPayer("98-7654321", "Acme Payroll")
        ' Bob is inserted before Ann, so a report with no sort order lists Bob, Ann, Cid.
        _bob = TestDatabase.InsertRecipient(_payer1, "333-22-1111", "Bob", "Young")
        _ann = TestDatabase.InsertRecipient(_payer1, "111-22-3333", "Ann", "Zane")
        ' Cid Holdings has no first or last name, only a company name.
        TestDatabase.InsertRecipient(_payer1, "222-33-4444", "", "", "Cid Holdings")
        _dee = TestDatabase.InsertRecipient(_payer2, "444-55-6666", "Dee", "Able")
    End Sub

    ''' <summary>
    ''' A finished form of the recipient: the given values, 0 in the other required columns.
    ''' </summary>
    Private Shared Sub AddForm(table As String, recipientId As Integer, ParamArray values As (Column As String, Value As Object)())
        ' These are the defaults. A value with the same column name replaces them, so ("ClientId",
        ' "B") overrides "A".
        Dim columns As New Dictionary(Of String, Object) From {{"RecipientId", recipientId}, {"ClientId", "A"}, {"TaxYear", 2018}, {"IsFinished", 1}}
        For Each value In values
            columns(value.Column) = value.Value
        Next
        TestDatabase.InsertRow(table, columns)
    End Sub

    ''' <summary>
    ''' ReportContainerVM.Dt after LoadReport, as Preview fills it.
    ''' </summary>
    Private Shared Function Load(report As String, Optional form As String = "", Optional payer As Integer = 0, Optional sort As String = "", Optional recipient As Integer = 0) As DataTable
        ' The payer and recipient Ids are passed as text, and each is "0" when it is not given.
        Dim vm As New ReportContainerVM With {.StrReport = report, .StrTaxForm = form, .StrWhere = payer.ToString(), .StrSort = sort, .StrRecipient = recipient.ToString()}
        vm.LoadReport()
        ' Dt is shared, so each Load replaces the table the next viewer shows. ShowViewer must
        ' follow the Load of the same report.
        Return ReportContainerVM.Dt
    End Function

    Private Shared Function ShowViewer(report As String, Optional form As String = "") As ReportContainer
        Dim viewer As New ReportContainer With {.Report = report, .Form = form, .Copy = String.Empty}
        viewer.Show()
        ' DoEvents lets pending messages run, so the grid is filled before Shown reads it.
        Application.DoEvents()
        Return viewer
    End Function

    ''' <summary>
    ''' The cells of a column of the viewer's grid, top to bottom.
    ''' </summary>
    Private Shared Function Shown(viewer As ReportContainer, column As String) As String()
        Dim grid = viewer.ReportViewer1.Controls.OfType(Of DataGridView)().Single()
        ' Convert.ToString turns empty or DBNull cells into "".
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(column).Value)).ToArray()
    End Function

    <Fact>
    Public Sub MasterReportShowsThePayersAndSwitchesToThePayees()
        TestDatabase.Create()
        FillDatabase()
        ' The viewer shows the shared table, so the data is loaded before the viewer is opened.
        Load("Master Database Report")
        Using viewer = ShowViewer("Master Database Report")
            ' Payers are listed by name, so Acme Payroll comes first though it was inserted
            ' second. TINs show decrypted.
            Assert.Equal({"Acme Payroll", "Lender Bank"}, Shown(viewer, "name1"))
            Assert.Equal({"98-7654321", "12-3456789"}, Shown(viewer, "TaxId"))
            Assert.Equal("View Payee List", viewer.btReport.Text)

            viewer.btReport.PerformClick()
            Assert.Equal("View Payer List", viewer.btReport.Text)
            ' Payees come grouped by payer name and, within Lender Bank, by last name: Cid (none),
            ' then Young, then Zane.
            Assert.Equal({"444-55-6666", "222-33-4444", "333-22-1111", "111-22-3333"}, Shown(viewer, "R_SSN"))
            Assert.Equal({"Acme Payroll", "Lender Bank", "Lender Bank", "Lender Bank"}, Shown(viewer, "P_NAME"))

            ' A second click goes back to the payer list.
            viewer.btReport.PerformClick()
            Assert.Equal({"Acme Payroll", "Lender Bank"}, Shown(viewer, "name1"))
        End Using
    End Sub

    <Fact>
    Public Sub PayerRecipientReportListsThePayersRecipientsInTheChosenOrder()
        TestDatabase.Create()
        FillDatabase()
        ' First name and R_NAME2 are joined and trimmed, so Cid shows as its company name and Ann
        ' and Bob as their first names.
        Dim names = Function(sort As String) Load("Payer/Recipient Report", payer:=_payer1, sort:=sort).Rows.Cast(Of DataRow)().
            Select(Function(r) (r("R_FNAME").ToString() & " " & r("R_NAME2").ToString()).Trim()).ToArray()
        ' By first name, "" sorts first. By last name the order is "", Young, Zane. By TIN it is
        ' 111 Ann, 222 Cid, 333 Bob. With no sort it is insertion order.
        Assert.Equal({"Cid Holdings", "Ann", "Bob"}, names("First Name"))
        Assert.Equal({"Cid Holdings", "Bob", "Ann"}, names("Last Name"))
        Assert.Equal({"Ann", "Cid Holdings", "Bob"}, names("TIN"))
        Assert.Equal({"Bob", "Ann", "Cid Holdings"}, names(""))
        Assert.Equal({"Dee"}, Load("Company/Employee Report", payer:=_payer2, sort:="TIN").Rows.Cast(Of DataRow)().Select(Function(r) r("R_FNAME").ToString()))

        ' The report is reloaded sorted by TIN for the viewer. Each row's FEDERALID is Lender
        ' Bank's EIN, decrypted.
        Load("Payer/Recipient Report", payer:=_payer1, sort:="TIN")
        Using viewer = ShowViewer("Payer/Recipient Report")
            Assert.Equal({"111-22-3333", "222-33-4444", "333-22-1111"}, Shown(viewer, "R_SSN"))
            Assert.All(Shown(viewer, "FEDERALID"), Sub(tin) Assert.Equal("12-3456789", tin))
            Assert.Equal("View Payer/Recipient Reports", viewer.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SummaryReportShowsEachRecipientsFormsWithTinsDecrypted()
        TestDatabase.Create()
        FillDatabase()
        AddForm("IrsFormData1098", _ann, ("AmtMortgageInterest", 1000D), ("AmtPointPaid", 50.25D))
        AddForm("IrsFormData1098", _bob, ("AmtMortgageInterest", 600D))
        ' Bob's second 1098 is voided and under client B. It serves to show which forms the
        ' reports leave out.
        AddForm("IrsFormData1098", _bob, ("AmtMortgageInterest", 999D), ("ClientId", "B"), ("IsVoid", 1))
        AddForm("IrsFormData1098", _dee, ("AmtMortgageInterest", 70D))
        AddForm("IrsFormDataW2", _ann, ("AmtWages", 5000D))

        ' Filtered to Bob, only the 600 form is shown; the voided 999 is not in it.
        Assert.Equal({600D}, Load("Summary Report", "1098", _payer1, recipient:=_bob).Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("INTEREST"))))
        Assert.Equal({5000D}, Load("Summary Report", "W-2", _payer1).Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("Wages"))))
        ' The report is reloaded for all of Lender Bank's 1098s, and this report leaves Dt2 empty.
        Load("Summary Report", "1098", _payer1)
        Assert.Null(ReportContainerVM.Dt2)
        Using viewer = ShowViewer("Summary Report", "1098")
            ' The results are sorted before comparing, since row order is not under test. Ann's
            ' 1000 and Bob's 600 appear, and Dee's 70 under Acme Payroll does not.
            Assert.Equal({"111-22-3333", "333-22-1111"}, Shown(viewer, "R_SSN").OrderBy(Function(t) t))
            ' Each amount is formatted with "0", so 1000.00 compares as "1000".
            Assert.Equal({"1000", "600"}, Shown(viewer, "INTEREST").Select(Function(v) CDec(v).ToString("0")).OrderBy(Function(t) t))
            Assert.All(Shown(viewer, "FEDERALID"), Sub(tin) Assert.Equal("12-3456789", tin))
            Assert.False(viewer.btReport.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Summary1095BSwitchesToItsContinuationPage()
        TestDatabase.Create()
        FillDatabase()
        ' Only Ann's 1095-B has a Part IV continuation name (Gus).
        AddForm("IrsFormData1095B", _ann, ("L23_FirstName", "Kim"), ("L29_FirstName", "Gus"))
        AddForm("IrsFormData1095B", _bob, ("L23_FirstName", "Tom"))
        Load("Summary Report", "1095-B", _payer1)
        Using viewer = ShowViewer("Summary Report", "1095-B")
            Assert.Equal({"Kim", "Tom"}, Shown(viewer, "L23_FirstName").OrderBy(Function(n) n))
            Assert.Equal("View Part IV Cont.", viewer.btReport.Text)

            ' The continuation page lists only forms with continuation names, here Ann's. The next
            ' click returns to both main forms.
            viewer.btReport.PerformClick()
            Assert.Equal("View Main 1095-B", viewer.btReport.Text)
            Assert.Equal({"Gus"}, Shown(viewer, "L29_FirstName"))
            Assert.Equal({"111-22-3333"}, Shown(viewer, "R_SSN"))

            viewer.btReport.PerformClick()
            Assert.Equal("View Part IV Cont.", viewer.btReport.Text)
            Assert.Equal(2, Shown(viewer, "L23_FirstName").Length)
        End Using
    End Sub

    <Fact>
    Public Sub TotalsReportSumsEachPayersForms()
        TestDatabase.Create()
        FillDatabase()
        AddForm("IrsFormData1098", _ann, ("AmtMortgageInterest", 1000D), ("AmtPointPaid", 50.25D))
        AddForm("IrsFormData1098", _bob, ("AmtMortgageInterest", 600D))
        AddForm("IrsFormData1098", _dee, ("AmtMortgageInterest", 70D))
        AddForm("IrsFormDataW2", _ann, ("AmtWages", 5000D), ("AmtFedIncomeTWH", 500D))
        AddForm("IrsFormDataW2", _bob, ("AmtWages", 3000.5D), ("AmtFedIncomeTWH", 300D))

        ' For Lender Bank the totals are 1000 + 600 = 1600 in interest and 50.25 in points, over 2
        ' forms. Dee's 70 is counted only under Acme Payroll.
        Dim row = Load("Totals Report", "1098", _payer1).Rows.Cast(Of DataRow)().Single()
        Assert.Equal(1600D, CDec(row("INTEREST")))
        Assert.Equal(50.25D, CDec(row("POINTPAID")))
        Assert.Equal(2L, CLng(row("CountOfCOMPFEDID")))
        Assert.Equal(70D, CDec(Load("Totals Report", "1098", _payer2).Rows(0)("INTEREST")))
        ' A form type with no rows gives an empty table, not a row of zeros.
        Assert.Equal(0, Load("Totals Report", "1099-MISC", _payer1).Rows.Count)

        row = Load("Totals Report", "W-2", _payer1).Rows.Cast(Of DataRow)().Single()
        ' The W-2 totals are 5000 + 3000.5 = 8000.5 in wages and 500 + 300 = 800 withheld.
        Assert.Equal(8000.5D, CDec(row("SumWages")))
        Assert.Equal(800D, CDec(row("SumFedIncomeTWH")))
        Assert.Equal(2L, CLng(row("W2number")))
        ' The viewer shows the last table loaded, the W-2 totals of Lender Bank.
        Using viewer = ShowViewer("Totals Report", "W-2")
            Assert.Equal({"12-3456789"}, Shown(viewer, "TaxId"))
        End Using

        ' The report data set's 1099-PATR totals count the payer's forms, whatever its phone holds.
        TestDatabase.Execute("UPDATE BusinessEntity SET Phone = NULL;")
        AddForm("IrsFormData1099Patr", _ann, ("AmtPatronage", 10D))
        AddForm("IrsFormData1099Patr", _bob, ("AmtPatronage", 20D))
        ' The table adapter gets its own connection to the test database. Both 1099-PATR forms
        ' fall into one totals row with a count of 2.
        Using connection As New SQLiteConnection(TestDatabase.ConnectionString)
            Dim patronage As New DataSetReportsTableAdapters.IrsForm1099PatrTotalsTableAdapter With {.Connection = connection}
            Assert.Equal(2L, CLng(patronage.GetData().Rows.Cast(Of DataRow)().Single()("CountOfCOMPFEDID")))
        End Using
    End Sub

    ''' <summary>
    ''' The path of the e-filed list's View / Print (EfileReport.cmdPrint_Click).
    ''' </summary>
    <Fact>
    Public Sub EfiledListOpensInTheSameViewer()
        TestDatabase.Create()
        FillDatabase()
        ' Only Ann's W-2 is marked as e-filed, so the list shows her TIN alone.
        AddForm("IrsFormDataW2", _ann, ("AmtWages", 5000D), ("IsEFile", 1))
        AddForm("IrsFormDataW2", _bob, ("AmtWages", 3000D))
        Load("Efile", "W-2", _payer1)
        Using viewer = ShowViewer("Efile")
            Assert.Equal({"111-22-3333"}, Shown(viewer, "TIN"))
            Assert.Equal("Efile List", viewer.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Reports &gt; Summary Report on the main window, the 1098 of the first payer previewed.
    ''' </summary>
    <Fact>
    Public Sub SummaryMenuPreviewsTheFormsInTheViewer()
        ' A registered database lets the main window open with its menus.
        TestDatabase.CreateRegistered()
        FillDatabase()
        AddForm("IrsFormData1098", _ann, ("AmtMortgageInterest", 1000D))
        AddForm("IrsFormData1098", _dee, ("AmtMortgageInterest", 70D))

        Dim host = TestWindows.ShowMainWindow()
        Dim seen As String() = Nothing
        Dim previewed = False
        Dim report As String = Nothing
        Dim ticks = 0
        ' The timer ticks on the UI thread while the menu's Reports dialog runs, and each tick
        ' does at most one step.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ticks += 1
                    Dim viewer = Application.OpenForms.OfType(Of ReportContainer)().FirstOrDefault()
                    Dim dialog = Application.OpenForms.OfType(Of Reports)().FirstOrDefault()
                    ' At 100 ms a tick, this gives up after about ten seconds.
                    If ticks > 100 Then
                        ' Something waits that the test did not expect: close it so the test ends.
                        For Each open In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot host).ToList()
                            open.Close()
                        Next
                    ElseIf viewer IsNot Nothing Then
                        ' Once the viewer is open, its TINs are kept and it is closed, which lets
                        ' Preview return to the dialog.
                        seen = Shown(viewer, "R_SSN")
                        viewer.Close()
                    ElseIf dialog IsNot Nothing AndAlso Not previewed Then
                        ' On the first tick that finds the dialog, the report it opened on is
                        ' recorded, then Lender Bank and 1098 are chosen.
                        previewed = True
                        report = dialog.cboReports.Text
                        dialog.cboPayer.SelectedValue = _payer1
                        dialog.cboTaxForms.SelectedItem = "1098"
                        ' Preview waits for the viewer; a timer does not tick again until its handler returns.
                        dialog.BeginInvoke(New Action(AddressOf dialog.cmdPreview.PerformClick))
                    ElseIf dialog IsNot Nothing AndAlso seen IsNot Nothing Then
                        ' With the viewer seen, the dialog is closed, so the menu click returns.
                        dialog.Close()
                    End If
                End Sub
            timer.Start()
            host.mnuSummary.PerformClick()
            timer.Stop()
        End Using
        TestWindows.CloseMainWindow(host)

        Assert.Equal("Summary Report", report)
        ' Dee's 1098 belongs to Acme Payroll, so only Ann's TIN is previewed.
        Assert.Equal({"111-22-3333"}, seen)
    End Sub

End Class
