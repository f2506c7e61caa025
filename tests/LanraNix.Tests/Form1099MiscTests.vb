Imports LanraNix.TaxSoftware.ViewModel.Validation.FormValidation

''' <summary>
''' The 1099-MISC: its control with view model and validator, in DataList and in the 1096 summary.
''' </summary>
Public Class Form1099MiscTests

    ''' <summary>
    ''' Ann is created before Bob.
    ''' </summary>
    Private _payer As FilerVm
    Private _ann As RecipientVM
    Private _bob As RecipientVM

    ''' <summary>
    ''' A fresh database with one payer (its Texas state ID stored) and two recipients in Texas.
    ''' </summary>
    Private Sub NewDatabase()
        TestDatabase.Create()
        Dim host As New MdiHostVM
        _payer = TestDatabase.NewPayer(host, "Acme Corp", "12-3456789")
        _ann = TestDatabase.NewRecipient(host, _payer, "Ann", "Lee", "234-56-7890")
        _bob = TestDatabase.NewRecipient(host, _payer, "Bob", "Lee", "234-56-7891")
        ' The stored TX id is what lets the control suggest TX-0042 for a Texas recipient.
        Dim state As New StateCodeVM With {.FilerId = _payer.Id, .StateCode = "TX", .StateID = "TX-0042"}
        state.SaveStateCode()
    End Sub

    Private Shared Function Forms() As DataTable
        Return TestDatabase.TableRows("IrsFormData1099Misc")
    End Function

    <Fact>
    Public Sub Form1099MiscIsSavedReloadedUpdatedAndVoided()
        NewDatabase()
        Dim uc = TestWindows.NewControl(Of IrsForm1099miscUC)()
        uc.SetNewViewModel(_ann.Id, _payer.Id)
        Assert.Equal("234-56-7890", uc.txtRecipientTaxId.Text)
        Assert.Equal("12-3456789", uc.txtFilerFederalTaxId.Text)
        ' The recipient's state and the payer's ID for it are suggested.
        Assert.Equal("TX", uc.txtStateCode1.Text)
        Assert.Equal("TX-0042", uc.txtStateId1.Text)
        ' "1,234.50" is stored as 1234.5.
        uc.txtRents.Text = "1,234.50"
        uc.txtRoyalties.Text = "2,000.00"
        uc.txtNonEmployeeCompensation.Text = "700"
        uc.txtFederalTaxWithheld.Text = "100"
        uc.txtStateIncome1.Text = "1,234.50"
        uc.chkIsFatcaFilingRequirement.Checked = True
        uc.txtAccountNumber.Text = "acct7"
        Assert.Empty(uc.Save())
        Dim row = Forms().Rows.Cast(Of DataRow).Single()
        Assert.Equal("A", row("ClientId").ToString())
        Assert.Equal(1234.5D, CDec(row("AmtRent")))
        Assert.Equal(2000D, CDec(row("AmtRoyalties")))
        Assert.True(CBool(row("IsFATCA")))
        Assert.False(CBool(row("IsSecondTaxIdNoted")))
        Assert.Equal("TX-0042", row("PayerStateCode01"))
        ' The account number is stored in upper case.
        Assert.Equal("ACCT7", row("AccountNumber"))
        Assert.Equal(_payer.Id, CInt(row("RecipientIrsFormDataId")))

        uc.SetViewModel(_ann.Id, _payer.Id, "A")
        ' Reloaded amounts come back with separators and two decimals.
        Assert.Equal("1,234.50", uc.txtRents.Text)
        Assert.Equal("1,234.50", uc.txtStateIncome1.Text)
        Assert.True(uc.chkIsFatcaFilingRequirement.Checked)
        Assert.True(uc.chkIsVoid.Enabled)
        uc.txtRents.Text = "3,000.00"
        uc.chkHasPayerMadeDirectSalesGt5000.Checked = True
        Assert.True(uc.Changes())
        Assert.Empty(uc.Save())
        row = Forms().Rows.Cast(Of DataRow).Single()
        Assert.Equal(3000D, CDec(row("AmtRent")))
        ' The direct-sales box is stored as IsSoldResaleProducts5000Plus.
        Assert.True(CBool(row("IsSoldResaleProducts5000Plus")))

        ' Boxes 1-3, 5-8, 10, 13 and 14 make the 1096 total; box 4 is the tax withheld.
        Dim summary = _BaseIrsFormVM.Get1096Summary(_payer.Id, "1099-MISC").Rows(0)
        Assert.Equal(1L, CLng(summary("TotalFormCount")))
        ' Rents 3,000 plus royalties 2,000 plus compensation 700 make 5,700. The 100 withheld is
        ' kept separate, and the form's compensation gives WithNEC 1.
        Assert.Equal(5700D, CDec(summary("TotalReportedAmount")))
        Assert.Equal(100D, CDec(summary("FederalTaxWithheld")))
        Assert.Equal(1L, CLng(summary("WithNEC")))

        uc.Delete()
        Assert.Equal(0, Forms().Rows.Count)
        ' Delete also disables the control.
        Assert.False(uc.Enabled)
    End Sub

    <Fact>
    Public Sub ValidatorRefusesBadAmountsAndIncompleteStates()
        Dim validator As New _1099MISCValidator()
        Dim vm As New IrsForm1099miscVM(New RecipientVM With {.TaxId = "234-56-7890"}) With {.Rents = "500"}
        ' A TIN and one amount are enough to pass.
        Assert.Empty(validator.Valid(vm))

        vm.Rents = "1.2.3"
        vm.PmtGrossProceedsToAttorney = "-5"
        vm.Section409AIncome = "123456789012.00"
        ' "1.2.3" cannot be read, -5 is below zero, and 123,456,789,012.00 is above the maximum,
        ' giving three keys in box order.
        Dim messages = validator.Valid(vm)
        Assert.Equal({"Validation amount|rents", "Validation amount|attorney", "Validation amount|409aincome"}, messages.Keys)
        Assert.Equal("Box 1 Rents must be an amount from 0.00 to 99,999,999,999.99.", messages("Validation amount|rents"))

        ' No amount at all: refused unless box 9 is checked or the form is a correction.
        vm = New IrsForm1099miscVM(New RecipientVM With {.TaxId = "234-56-7890"})
        ' With no amount at all, the no-amount key is tied to rents.
        Assert.Equal({"Validation no amount|rents"}, validator.Valid(vm).Keys)
        vm.HasPayerMadeDirectSalesGt5000 = True
        Assert.Empty(validator.Valid(vm))

        ' State lines: an amount needs a two-letter code, and a code needs the payer's state number.
        vm.StateIncome1 = "100"
        ' Income without a code fails statecode1, "T1" contains a digit, and the 21-character id
        ' is too long.
        vm.StateCode2 = "T1"
        vm.StateId2 = "123456789012345678901"
        Assert.Equal({"Validation state code|statecode1", "Validation state code|statecode2", "Validation state id|stateid2"}, validator.Valid(vm).Keys)
        ' Lowercase "tx" is accepted, but a code now stands without the payer's state number.
        vm.StateCode1 = "tx"
        vm.StateCode2 = "IL"
        vm.StateId2 = "IL-1"
        Assert.Equal({"Validation state id|stateid1"}, validator.Valid(vm).Keys)
        vm.StateId1 = "TX-0042"
        Assert.Empty(validator.Valid(vm))
    End Sub

    <Fact>
    Public Sub DataListSavesTwo1099MiscFormsThroughTheControl()
        NewDatabase()
        Using list = TestWindows.ShowDataList(IrsFormType.Form1099Misc)
            Assert.Equal(2, list.dgvRecipFormsNotReadyForFiling.Rows.Count)
            For Each amount In {"900", "1,250.00"}
                ' Saving moves row 0 to the ready list, so the first pass edits Ann and the second
                ' edits Bob.
                TestWindows.Raise(list.dgvRecipFormsNotReadyForFiling, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                Assert.True(list.btnSave.Enabled)
                list.ucIrsForm1099misc.txtNonEmployeeCompensation.Text = amount
                Assert.True(list.ucIrsForm1099misc.Changes())
                list.btnSave.PerformClick()
                Assert.False(list.ucIrsForm1099misc.Changes())
            Next

            Assert.Equal(2, Forms().Rows.Count)
            Assert.Equal(0, list.dgvRecipFormsNotReadyForFiling.Rows.Count)
            Assert.Equal(2, list.dgvRecipFormsReadyForFiling.Rows.Count)
            ' The control stays on the last form saved.
            Assert.Equal(_bob.Id, list.ucIrsForm1099misc._VM.RecipientId)
            Assert.Equal("A", list.ucIrsForm1099misc._VM.TransId)
            ' The second stored row holds 1,250.00 as 1250.
            Assert.Equal(1250D, CDec(Forms().Rows(1)("AmtNonEeCompensation")))
            list.Close()
            Assert.True(list.IsDisposed)
        End Using
    End Sub

End Class
