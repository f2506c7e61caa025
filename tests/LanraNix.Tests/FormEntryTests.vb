''' <summary>
''' Tax-form entry: the 1098 control with its view model and validator, the DataList lists and the
''' 1096 summary.
''' </summary>
Public Class FormEntryTests

    ''' <summary>
    ''' Set by NewDatabase for each test.
    ''' </summary>
    Private _filerId As Integer
    Private _recipient1 As Integer
    Private _recipient2 As Integer

    ''' <summary>
    ''' A fresh database with one payer and two recipients (the second without a TIN when asked).
    ''' </summary>
    Private Sub NewDatabase(Optional secondWithoutTin As Boolean = False)
        TestDatabase.Create()
        _filerId = TestDatabase.InsertPayer("12-3456789", "Lender Bank")
        _recipient1 = TestDatabase.InsertRecipient(_filerId, "123-45-6781", "Ann", "Lee")
        ' With secondWithoutTin, Bob gets an empty TIN, which the missing-TIN test needs in order
        ' to get the recipient TIN message.
        _recipient2 = TestDatabase.InsertRecipient(_filerId, If(secondWithoutTin, "", "123-45-6782"), "Bob", "Lee")
    End Sub

    Private Shared Function Forms1098() As DataTable
        Return TestDatabase.TableRows("IrsFormData1098")
    End Function

    <Fact>
    Public Sub Form1098IsSavedReloadedUpdatedAndVoided()
        NewDatabase()
        Dim uc = TestWindows.NewControl(Of IrsForm1098UC)()
        uc.SetNewViewModel(_recipient1, _filerId)
        Assert.Equal("123-45-6781", uc.txtTaxpayerNo.Text)
        ' An amount typed with a comma is accepted and stored as 1234.5.
        uc.txtMortage.Text = "1,234.50"
        uc.txtPointPaid.Text = "100"
        uc.dtpOrigination.Text = "03/07/2015"
        uc.txtAccontNum.Text = "LOAN1"
        Assert.Empty(uc.Save())
        Dim rows = Forms1098()
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal("A", rows.Rows(0)("ClientId").ToString().Trim())
        Assert.Equal(1234.5D, CDec(rows.Rows(0)("AmtMortgageInterest")))
        Assert.Equal(_filerId, CInt(rows.Rows(0)("RecipientIrsFormDataId")))
        ' The tax year is never typed here, yet the saved row is expected to carry 2018.
        Assert.Equal(2018, CInt(rows.Rows(0)("TaxYear")))

        ' After reloading, the amount shows with a comma and two decimals, and the date and
        ' account number come back as typed.
        uc.SetViewModel(_recipient1, _filerId, "A")
        Assert.Equal("1,234.50", uc.txtMortage.Text)
        Assert.Equal("03/07/2015", uc.dtpOrigination.Text)
        Assert.Equal("LOAN1", uc.txtAccontNum.Text)
        uc.txtMortage.Text = "2000"
        ' "2000" without separators is accepted, and the save updates the existing row instead of
        ' adding one.
        Assert.Empty(uc.Save())
        rows = Forms1098()
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal(2000D, CDec(rows.Rows(0)("AmtMortgageInterest")))

        ' Delete removes the row and disables the control.
        uc.Delete()
        Assert.Equal(0, Forms1098().Rows.Count)
        Assert.False(uc.Enabled)
    End Sub

    <Fact>
    Public Sub SaveReportsBadAmountAndMissingRecipientTin()
        NewDatabase(secondWithoutTin:=True)
        Dim uc = TestWindows.NewControl(Of IrsForm1098UC)()
        uc.SetNewViewModel(_recipient2, _filerId)
        ' "1.2.3" is not a number. Together with Bob's empty TIN, one save reports both problems
        ' and writes nothing.
        uc.txtMortage.Text = "1.2.3"
        Dim messages = uc.Save()
        Assert.Contains("Validation recipient TIN|rfin", messages.Keys)
        Assert.Contains("Validation amount|mortage", messages.Keys)
        Assert.Equal(0, Forms1098().Rows.Count)
        Assert.True(uc.Changes())
    End Sub

    <Fact>
    Public Sub SavedRecipientMovesToTheReadyList()
        NewDatabase()
        ' The last argument picks the list: False gives recipients with no form of this type, True
        ' gives those with one. Before any save, both recipients are not ready.
        Assert.Equal(2, _BaseIrsFormVM.GetFormRecipients(_filerId, "1098", False).Rows.Count)
        Assert.Equal(0, _BaseIrsFormVM.GetFormRecipients(_filerId, "1098", True).Rows.Count)
        Dim uc = TestWindows.NewControl(Of IrsForm1098UC)()
        uc.SetNewViewModel(_recipient2, _filerId)
        uc.txtMortage.Text = "700"
        ' Saving Bob's form moves only Bob, so Ann stays in the not-ready list.
        Assert.Empty(uc.Save())

        Dim notReady = _BaseIrsFormVM.GetFormRecipients(_filerId, "1098", False)
        Dim ready = _BaseIrsFormVM.GetFormRecipients(_filerId, "1098", True)
        Assert.Equal(_recipient1, CInt(notReady.Rows.Cast(Of DataRow).Single()("RecipientId")))
        Assert.Equal(_recipient2, CInt(ready.Rows(0)("RecipientId")))
        ' A ready row labels the recipient as TIN, a dash, then first and last name, and carries
        ' the form's letter.
        Assert.Equal("123-45-6782-Bob Lee", ready.Rows(0)("TaxIdAndEntityName"))
        Assert.Equal("A", ready.Rows(0)("ClientId"))
        ' A form type without entry keeps every recipient not ready.
        Assert.Equal(2, _BaseIrsFormVM.GetFormRecipients(_filerId, "1099-MISC", False).Rows.Count)
    End Sub

    <Fact>
    Public Sub Summary1096TotalsTwo1098Forms()
        NewDatabase()
        Dim uc = TestWindows.NewControl(Of IrsForm1098UC)()
        uc.SetNewViewModel(_recipient1, _filerId)
        uc.txtMortage.Text = "1000"
        uc.txtPointPaid.Text = "50.25"
        Assert.Empty(uc.Save())
        ' Reusing one control, SetNewViewModel starts a fresh form for Bob, so this save adds a
        ' second row instead of updating Ann's.
        uc.SetNewViewModel(_recipient2, _filerId)
        uc.txtMortage.Text = "600"
        Assert.Empty(uc.Save())

        Dim row = _BaseIrsFormVM.Get1096Summary(_filerId, "1098").Rows(0)
        ' The count covers both saved 1098 forms.
        Assert.Equal(2L, CLng(row("TotalFormCount")))
        ' 1000 + 50.25 + 600 = 1650.25, so the total reported amount adds mortgage interest and
        ' points across both forms.
        Assert.Equal(1650.25D, CDec(row("TotalReportedAmount")))
        ' No W-2 was saved, so the W-3 summary has no rows.
        Assert.Equal(0, _BaseIrsFormVM.GetW3Summary(_filerId).Rows.Count)
    End Sub

    <Fact>
    Public Sub DataListSavesA1098ThroughTheControl()
        NewDatabase()
        Using list = TestWindows.ShowDataList(IrsFormType.Form1098)
            ' With only one payer in the database, that payer is selected when the list opens.
            Assert.Equal(_filerId, list.SelectedFiler.Id)
            Assert.Equal(2, list.dgvRecipFormsNotReadyForFiling.Rows.Count)
            ' Save stays disabled until a recipient is clicked.
            Assert.False(list.btnSave.Enabled)

            ' Column 1, row 0 selects the first recipient and loads an empty form for them.
            TestWindows.Raise(list.dgvRecipFormsNotReadyForFiling, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
            Assert.True(list.btnSave.Enabled)
            list.IrsForm1098UC1.txtMortage.Text = "900"
            Assert.True(list.IrsForm1098UC1.Changes())
            list.btnSave.PerformClick()

            Assert.Equal(1, Forms1098().Rows.Count)
            ' After the save, the two recipients are split one per grid.
            Assert.Equal(1, list.dgvRecipFormsNotReadyForFiling.Rows.Count)
            Assert.Equal(1, list.dgvRecipFormsReadyForFiling.Rows.Count)
            Assert.Equal("A", list.IrsForm1098UC1._VM.TransId)
            Assert.False(list.IrsForm1098UC1.Changes())
            list.Close()
            ' Close disposes the form, so the Dispose at the end of Using finds it already
            ' disposed.
            Assert.True(list.IsDisposed)
        End Using
    End Sub

End Class
