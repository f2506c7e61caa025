''' <summary>
''' Print Tax Forms: the pages TaxPrint draws from the forms' data, the 1094-C notice before
''' printing, and the printer setup.
''' </summary>
Public Class TaxPrintTests

    Private _filerId As Integer
    Private _recipientId As Integer

    ''' <summary>
    ''' A fresh database with one payer and one recipient.
    ''' </summary>
    Private Sub NewDatabase()
        ' Create gives a new DataDirectory and an empty database, so each test starts from fresh
        ' tables and its own ids.
        TestDatabase.Create()
        _filerId = TestDatabase.InsertPayer("12-3456789", "Lender Bank")
        _recipientId = TestDatabase.InsertRecipient(_filerId, "123-45-6781", "Ann", "Lee")
    End Sub

    Private Sub Execute(sql As String)
        TestDatabase.Execute(sql, New SQLiteParameter("@R", _recipientId), New SQLiteParameter("@F", _filerId))
    End Sub

    Private Shared Function OpenTaxPrint(formType As String) As TaxPrint
        Dim window As New TaxPrint(New MdiHostVM, Nothing, Nothing)
        ' DoEvents handles the window's pending messages before the form type is set.
        window.Show()
        Application.DoEvents()
        ' Setting SelectedItem raises the combo's selection change, and the tests rely on it to
        ' fill the recipient list and the copy choices for that form type.
        window.cboTaxForm.SelectedItem = formType
        Return window
    End Function

    ''' <summary>
    ''' Draws the pages of the checked forms into a bitmap through the print code; the texts of each page.
    ''' </summary>
    Private Shared Function PrintPages(window As TaxPrint, height As Integer) As List(Of List(Of String))
        Dim pages As New List(Of List(Of String))
        ' StartPrinting begins the print run. PrintNextPage returns True while pages remain, so
        ' each pass draws one page into the same 850x1100 bitmap, cleared to white first.
        window.StartPrinting()
        Using page As New Bitmap(850, 1100), g = Graphics.FromImage(page)
            Dim more As Boolean
            Do
                g.Clear(Color.White)
                ' The rectangle's height is the printable area. A height of 1000 holds the 1098 on
                ' one page, while 300 makes it go on over continued pages.
                more = window.PrintNextPage(g, New Rectangle(50, 50, 750, height))
                ' ToList takes a snapshot of the texts of the page just drawn before the next pass
                ' draws again.
                pages.Add(window.PageTexts.ToList())
            Loop While more
        End Using
        Return pages
    End Function

    <Fact>
    Public Sub Form1098AndW2PagesHoldTheEnteredValues()
        NewDatabase()
        ' The 1098 is finished, not void, for 2018 and has ClientId A, which shows as "(A)" in the
        ' recipient list. Its amounts 1234.5 and 100 print as "1,234.50" and "100.00".
        Execute("INSERT INTO IrsFormData1098 (RecipientId, RecipientIrsFormDataId, AccountNumber, AmtMortgageInterest, AmtPointPaid, OriginationDate, IsSameAddress,
                 IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished) VALUES (@R, @F, 'LOAN1', 1234.5, 100, '03/07/2015', 1, 0, 0, 2018, 0, 'A', 0, 1);
                 INSERT INTO IrsFormDataW2 (RecipientId, AmtWages, AmtFedIncomeTWH, CodeA, AmtA, IsStatutoryEmployee, IsRetirementPlan, IsThirdPartySickPay,
                 IsVoid, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished, StateCode1, AmtStateWages1) VALUES (@R, 52000, 6100.25, 'D', 1500, 0, 1, 0, 0, 2018, 0, 'A', 0, 1, 'TX', 52000);")

        Using window = OpenTaxPrint("1098")
            Assert.Equal({"123-45-6781-Ann Lee (A)"}, window.lstRecipients.CheckedItems.Cast(Of String))
            Assert.Equal({"Copy A", "Copy 1", "Copy B", "Copy 2", "Copy C"}, window.cboCopy.Items.Cast(Of String))
            window.cboCopy.SelectedItem = "Copy B"
            Dim page = PrintPages(window, 1000).Single()
            Assert.Equal("Form 1098   Copy B   Tax year 2018", page(0))
            For Each expected In {"12-3456789", "123-45-6781", "Ann Lee", "LOAN1", "1 Mortgage interest received from payer(s)/borrower(s)", "1,234.50",
                              "03/07/2015", "6 Points paid on purchase of principal residence", "100.00"}
                Assert.Contains(expected, page)
            Next
            ' The payer block joins the name, street, city, state, country, postal code and phone
            ' that InsertPayer stores.
            Assert.Contains("Lender Bank 1 Main St Austin TX US,  78701 5125550100", page)

            ' On a short page the boxes go on over a continued page, none drawn twice.
            Dim pages = PrintPages(window, 300)
            Assert.True(pages.Count > 1)
            Assert.EndsWith("(continued)", pages(1)(0))
            ' With each page's heading skipped, the continued pages' texts in order equal the
            ' single page's texts, so no box is lost or repeated.
            Assert.Equal(page.Skip(1), pages.SelectMany(Function(p) p.Skip(1)))

            window.cboTaxForm.SelectedItem = "W-2"
            ' The W-2 adds Copy D to the end of the copy list.
            Assert.Equal("Copy D", window.cboCopy.Items.Cast(Of String).Last())
            page = PrintPages(window, 1000).Single()
            ' "D 1,500.00" is code D with AmtA, and "X" marks box 13 because IsRetirementPlan is
            ' 1.
            For Each expected In {"a Employee's social security number", "123-45-6781", "1 Wages, tips, other compensation", "52,000.00",
                              "2 Federal income tax withheld", "6,100.25", "D 1,500.00", "13 Retirement plan", "X", "TX", "Ann Lee"}
                Assert.Contains(expected, page)
            Next

            ' The W-3 sums the W-2 of the payer.
            window.cboTaxForm.SelectedItem = "W-3"
            ' The W-3 has no copy choice, so the combo is disabled.
            Assert.False(window.cboCopy.Enabled)
            page = PrintPages(window, 1000).Single()
            Assert.Contains("52,000.00", page)
            Assert.Contains("1", page)
        End Using
    End Sub

    ''' <summary>
    ''' The 1096 lists one item for each form type the payer has, with that type's count and totals;
    ''' the types of no forms, and the types' differing sum columns, do not stop it.
    ''' </summary>
    <Fact>
    Public Sub Form1096ListsEachFormTypeOfThePayerWithItsTotals()
        NewDatabase()
        ' The two 1098s of one recipient give box 3 a count of 2 and box 5 a sum of 5432.10 +
        ' 3210.55 = 8,642.65. InsertRow fills the other NOT NULL columns with 0.
        For Each interest In {5432.1, 3210.55}
            TestDatabase.InsertRow("IrsFormData1098", New Dictionary(Of String, Object) From {{"RecipientId", _recipientId}, {"AmtMortgageInterest", interest}, {"TaxYear", 2018}})
        Next
        TestDatabase.InsertRow("IrsFormData1099Misc", New Dictionary(Of String, Object) From {{"RecipientId", _recipientId}, {"AmtRent", 1500}, {"AmtFederalIncomeTaxWithheld", 100.25}, {"TaxYear", 2018}})

        Dim vm As New TaxPrintVM
        Dim forms = vm.LoadForms("1096", _filerId, DataList.Forms1096)
        Assert.Equal({"1096 for 1098", "1096 for 1099-MISC"}, forms.Rows.Cast(Of DataRow).Select(Function(r) r("ItemText").ToString()))
        ' Each box is keyed by the first word of its label, so "3" is the count, "4" the tax
        ' withheld and "5" the total. For the 1099-MISC, box 5 holds the rent of 1,500.00 and box
        ' 4 holds 100.25.
        Dim boxes = forms.Rows.Cast(Of DataRow).Select(Function(r) vm.Boxes(r).ToDictionary(Function(b) b.Label.Split(" "c)(0), Function(b) b.Value)).ToList()
        Assert.Equal({"2", "0.00", "8,642.65", "12-3456789"}, {boxes(0)("3"), boxes(0)("4"), boxes(0)("5"), boxes(0)("1")})
        Assert.Equal({"1", "100.25", "1,500.00", "1099-MISC"}, {boxes(1)("3"), boxes(1)("4"), boxes(1)("5"), boxes(1)("6")})
    End Sub

    <Fact>
    Public Sub Form1094CNoticeContinuesOrReopensTheList()
        NewDatabase()
        ' One 1094-C of the payer, with TotalFormCount 3.
        Execute("INSERT INTO IrsFormData1094C (FilerId, TotalFormCount, IsAuthoritative, IsQualifyingOffer, IsSection4980h, Is98percent, IsCorrected, FILING) VALUES (@F, 3, 1, 0, 0, 0, 0, 'P');")
        ' The MdiHost default instance is used because "Update Form" opens a DataList inside it,
        ' and Finally closes that instance even when an assertion fails.
        Dim host = Global.LanraNix.TaxSoftware.View.My.MyProject.Forms.MdiHost
        Try
            Using window = OpenTaxPrint("1094-C")
                Assert.Equal(1, window.lstRecipients.CheckedItems.Count)
                Assert.True(AnswerNotice(window, "Continue to Print"))
                Assert.Contains("18 Total number of Forms 1095-C submitted with this transmittal", PrintPages(window, 1000).First())

                ' "Update Form" makes ConfirmPrint return False and leaves one DataList child on
                ' the ALE 1095 form.
                Assert.False(AnswerNotice(window, "Update Form"))
                Dim list = host.MdiChildren.OfType(Of DataList)().Single()
                Assert.Equal(IrsFormType.ALE1095BForm, list.SelectedIrsForm)
            End Using
        Finally
            TestWindows.CloseMainWindow(host)
        End Try
    End Sub

    ''' <summary>
    ''' Asks TaxPrint to print and clicks the button of that text on the 1094-C notice.
    ''' </summary>
    Private Shared Function AnswerNotice(window As TaxPrint, answer As String) As Boolean
        ' ConfirmPrint does not return until the notice is answered, so the click comes from a
        ' timer tick during that call. The tick stops the timer once the notice is found, so the
        ' button is clicked only once, and ticks before the notice opens do nothing.
        Using timer As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       Dim notice = Application.OpenForms.OfType(Of Print1094Cmsg)().FirstOrDefault()
                                       If notice Is Nothing Then Return
                                       timer.Stop()
                                       notice.picALE1094C.Controls.OfType(Of Button)().Single(Function(b) b.Text = answer).PerformClick()
                                   End Sub
            timer.Start()
            Return window.ConfirmPrint()
        End Using
    End Function

    <Fact>
    Public Sub PrinterSetupStoresTheChoiceAndMakesItTheDefault()
        NewDatabase()
        Dim host As New MdiHostVM
        ' GetApplicationSettings sets _BaseVM.SoftwareTitle, which names the settings section that
        ' the printer choice is read from and deleted from below.
        host.GetApplicationSettings()
        ' First throws if no printer is installed.
        Dim printer = Printing.PrinterSettings.InstalledPrinters.Cast(Of String)().First()
        Try
            Using dialog As New Printers()
                dialog.Show()
                Application.DoEvents()
                Assert.Contains(printer, dialog.cboPrinters.Items.Cast(Of String))
                dialog.cboPrinters.Text = printer
                dialog.cmdOK.PerformClick()
                ' OK stores the choice and leaves the dialog disposed.
                Assert.True(dialog.IsDisposed)
            End Using
            Assert.Equal(printer, GetSetting(_BaseVM.SoftwareTitle, "Settings", "Tax Form Printer"))
            ' lpstat -d prints the print system's default destination. It must end with the chosen
            ' printer, which shows the dialog also made that printer the default.
            Dim lpstat As New ProcessStartInfo("lpstat", "-d") With {.UseShellExecute = False, .RedirectStandardOutput = True}
            Using p = Process.Start(lpstat)
                Assert.EndsWith(": " & printer, p.StandardOutput.ReadToEnd().Trim())
            End Using
        Finally
            ' Removing the section keeps the stored printer from carrying into later runs.
            DeleteSetting(_BaseVM.SoftwareTitle)
        End Try
    End Sub

End Class
