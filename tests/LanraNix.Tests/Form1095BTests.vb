''' <summary>
''' The 1095-B: its view model and validator, the entry control with its covered individuals, and
''' the 1094-B transmittal in DataList.
''' </summary>
Public Class Form1095BTests

    ''' <summary>
    ''' Set by NewDatabase, which each test calls first.
    ''' </summary>
    Private _filerId As Integer
    Private _recipientId As Integer

    ''' <summary>
    ''' A fresh database with one payer (an EIN in Texas unless told otherwise) and one employee.
    ''' </summary>
    Private Sub NewDatabase(Optional payerIsSsn As Boolean = False, Optional payerCountry As String = "US")
        TestDatabase.Create()
        _filerId = TestDatabase.InsertPayer(If(payerIsSsn, "123-45-6780", "12-3456789"), "Health Plan Inc", payerIsSsn, payerCountry)
        _recipientId = TestDatabase.InsertRecipient(_filerId, "123-45-6781", "Ann", "Lee")
        ' Having no WHERE, the update gives every BusinessEntity row, payer and recipient alike,
        ' this contact name.
        TestDatabase.Execute("UPDATE BusinessEntity SET CompContactName = 'Pat Contact';")
    End Sub

    Private Shared Function Forms1095B() As DataTable
        Return TestDatabase.TableRows("IrsFormData1095B")
    End Function

    Private Function NewViewModel() As IrsForm1095BVM
        ' The ids are set before the retrieves, and payer data is loaded before recipient data.
        Dim vm As New IrsForm1095BVM(Nothing) With {.RecipientId = _recipientId, .currFilerId = _filerId}
        vm.RetrievePayerData(_filerId)
        vm.RetrieveRecipientData(_recipientId, _filerId)
        Return vm
    End Function

    <Fact>
    Public Sub Form1095BIsSavedReloadedUpdatedAndVoided()
        NewDatabase()
        Dim vm = NewViewModel()
        ' Dates are MM/dd/yyyy text, so "04/05/1980" is stored as April 5.
        vm.RecipientDob = "04/05/1980"
        vm.OriginCoverage = "B"
        vm.EmployerName = "Acme Corp"
        vm.EmployerCountry = "CA"
        vm.EmployerPostal = "M5V 1A1"
        vm.Lines(0).FirstName = "Ann"
        vm.Lines(0).LastName = "Lee"
        vm.Lines(0).AllMonths = True
        ' UpdateTaxData returns validation messages, and an empty result means the form was saved.
        Assert.Empty(vm.UpdateTaxData())
        Dim row = Forms1095B().Rows(0)
        Assert.Equal("A", row("ClientId").ToString())
        Assert.Equal(New Date(1980, 4, 5), CDate(row("RecipientDob")))
        ' Country and postal code share a column as country, a comma, two spaces and the postal
        ' code. They are split apart again on reload.
        Assert.Equal("CA,  M5V 1A1", row("EmployerPostal").ToString())
        ' Part III is the payer.
        Assert.Equal("Health Plan Inc", row("ProviderName").ToString())
        Assert.Equal("12-3456789", row("ProviderEin").ToString())
        ' RecipientIrsFormDataId holds the payer's id, not the recipient's.
        Assert.Equal(_filerId, CInt(row("RecipientIrsFormDataId")))

        Dim reloaded As New IrsForm1095BVM(Nothing)
        reloaded.RetrieveTaxData(_recipientId, _filerId, "A")
        Assert.Equal("04/05/1980", reloaded.RecipientDob)
        Assert.Equal("B", reloaded.OriginCoverage)
        Assert.Equal("CA", reloaded.EmployerCountry)
        Assert.Equal("M5V 1A1", reloaded.EmployerPostal)
        Assert.Equal("Ann", reloaded.Lines(0).FirstName)
        Assert.True(reloaded.Lines(0).AllMonths)
        ' Unused lines reload as empty strings.
        Assert.Equal("", reloaded.Lines(1).FirstName)

        reloaded.currFilerId = _filerId
        reloaded.EmployerName = "Other Corp"
        Assert.Empty(reloaded.UpdateTaxData())
        ' Saving a reloaded form updates its row instead of adding a new one.
        Assert.Equal(1, Forms1095B().Rows.Count)
        Assert.Equal("Other Corp", Forms1095B().Rows(0)("EmployerName").ToString())

        reloaded.Delete()
        Assert.Equal(0, Forms1095B().Rows.Count)
    End Sub

    <Fact>
    Public Sub CoveredIndividualsOfControlLines17To34AreFormLines23To40()
        NewDatabase()
        Dim uc = TestWindows.NewControl(Of IrsForm1095BUC)()
        uc.SetNewViewModel(_recipientId, _filerId)
        Assert.Equal("123-45-6781", uc.txtTaxpayerNo.Text)
        Assert.Equal("12-3456789", uc.txtFederalNum.Text)
        ' A line's TIN stays read-only until the line has a person.
        Assert.True(uc.txtL17_TIN.ReadOnly)
        ' The arguments are first, middle, last and suffix. The shown name joins the non-empty
        ' parts with one space, so "Cal Lee Jr" below.
        uc.SetCoveredIndividual(17, "Ann", "B", "Lee", "")
        Assert.Equal("Ann B Lee", uc.txtL17_Name.Text)
        Assert.False(uc.txtL17_TIN.ReadOnly)
        uc.txtL17_TIN.Text = "123-45-6781"
        uc.chkIs17AllMonths.Checked = True
        uc.SetCoveredIndividual(34, "Cal", "", "Lee", "Jr")
        uc.DtpL34_Dob.Text = "01/02/2010"
        uc.chkIs34Jan.Checked = True
        uc.chkIs34Dec.Checked = True
        Assert.Empty(uc.Save())

        Dim row = Forms1095B().Rows(0)
        Assert.Equal("Ann", row("L23_FirstName").ToString())
        Assert.Equal("B", row("L23_MI").ToString())
        Assert.Equal("123-45-6781", row("L23_TIN").ToString())
        Assert.True(CBool(row("Is23AllMonths")))
        Assert.Equal("Cal", row("L40_FirstName").ToString())
        Assert.Equal("Jr", row("L40_Suffix").ToString())
        Assert.Equal(New Date(2010, 1, 2), CDate(row("L40_Dob")))
        Assert.True(CBool(row("Is40Jan")) AndAlso CBool(row("Is40Dec")))
        Assert.False(CBool(row("Is40Feb")))
        Assert.Equal("", row("L24_FirstName").ToString())

        uc.SetViewModel(_recipientId, _filerId, "A")
        Assert.Equal("Cal Lee Jr", uc.txtL34_Name.Text)
        Assert.Equal("01/02/2010", uc.DtpL34_Dob.Text)
        Assert.True(uc.chkIs34Dec.Checked AndAlso uc.chkIs34Dec.Enabled)
        Assert.False(uc.chkIs17Jan.Enabled)
        Assert.True(uc.txtL18_TIN.ReadOnly)
        Assert.False(uc.Changes())
        uc.chkIs34Dec.Checked = False
        Assert.Empty(uc.Save())
        Assert.Equal(1, Forms1095B().Rows.Count)
        Assert.False(CBool(Forms1095B().Rows(0)("Is40Dec")))
    End Sub

    <Fact>
    Public Sub AllTwelveMonthsClearsAndDisablesTheSingleMonths()
        NewDatabase()
        Dim uc = TestWindows.NewControl(Of IrsForm1095BUC)()
        uc.SetNewViewModel(_recipientId, _filerId)
        ' All Months is disabled until the line has a person.
        Assert.False(uc.chkIs20AllMonths.Enabled)
        uc.SetCoveredIndividual(20, "Ann", "", "Lee", "")
        uc.chkIs20Mar.Checked = True
        uc.chkIs20AllMonths.Checked = True
        ' Unchecking All Months re-enables March but does not restore its check.
        Assert.False(uc.chkIs20Mar.Checked)
        Assert.False(uc.chkIs20Mar.Enabled)
        uc.chkIs20AllMonths.Checked = False
        Assert.True(uc.chkIs20Mar.Enabled)
        Assert.False(uc.chkIs20Mar.Checked)
    End Sub

    <Fact>
    Public Sub PayerWithAnSsnOrOutsideTheAcaCountriesCannotFile()
        NewDatabase(payerIsSsn:=True)
        Dim uc = TestWindows.NewControl(Of IrsForm1095BUC)()
        uc.SetNewViewModel(_recipientId, _filerId)
        Dim messages = uc.Save()
        ' Keys join the message name and the field with "|".
        Assert.Equal({"Validation payer SSN|rfin"}, messages.Keys)

        NewDatabase(payerCountry:="PR")
        uc.SetNewViewModel(_recipientId, _filerId)
        uc.SetCoveredIndividual(17, "Ann", "", "Lee", "")
        uc.DtpL17_Dob.Text = "13/45/2010"
        messages = uc.Save()
        Assert.Equal({"Validation payer country|rcountry", "Validation date of birth|dob23"}, messages.Keys)
        Assert.Equal(0, Forms1095B().Rows.Count)
    End Sub

    <Fact>
    Public Sub DataListSavesA1095BAndThe1094BCountsIt()
        NewDatabase()
        Using list = TestWindows.ShowDataList(IrsFormType.Form1095B)
            Assert.Equal(1, list.dgvRecipFormsNotReadyForFiling.Rows.Count)
            ' A click on the first not-ready row loads that recipient and enables Save.
            TestWindows.Raise(list.dgvRecipFormsNotReadyForFiling, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
            Assert.True(list.btnSave.Enabled)
            list.IrsForm1095BUC1.SetCoveredIndividual(17, "Ann", "", "Lee", "")
            list.IrsForm1095BUC1.chkIs17AllMonths.Checked = True
            list.btnSave.PerformClick()

            Assert.Equal(1, Forms1095B().Rows.Count)
            ' Saving moves the recipient to the ready list.
            Assert.Equal(0, list.dgvRecipFormsNotReadyForFiling.Rows.Count)
            Assert.Equal(1, list.dgvRecipFormsReadyForFiling.Rows.Count)
            Assert.Equal("Ann Lee", list.IrsForm1095BUC1.txtL17_Name.Text)
            list.Close()
        End Using

        Using transmittal = TestWindows.ShowDataList(IrsFormType.Form1094B)
            ' Summary rows are read as label to value.
            Dim rows = transmittal.dgvSummary.Rows.Cast(Of DataGridViewRow).ToDictionary(Function(r) r.Cells(0).Value.ToString(), Function(r) r.Cells(1).Value.ToString())
            Assert.Equal("1", rows("9 Total number of Forms 1095-B"))
            Assert.Equal("12-3456789", rows("2 Employer identification number (EIN)"))
            transmittal.Close()
        End Using
    End Sub

End Class
