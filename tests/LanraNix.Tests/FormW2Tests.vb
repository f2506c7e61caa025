Imports LanraNix.TaxSoftware.ViewModel.Validation.FormValidation

''' <summary>
''' W-2 entry: the control with its view model and validator, the social security and Medicare
''' amounts, the box 12 codes, the W-3 totals and the control inside DataList.
''' </summary>
Public Class FormW2Tests

    ''' <summary>
    ''' Set by NewDatabase for each test.
    ''' </summary>
    Private _payer As FilerVm
    Private _employee1 As Integer
    Private _employee2 As Integer

    ''' <summary>
    ''' A fresh database with one employer (kind of payer and employer set, state IDs for TX and CA)
    ''' and two employees in Texas, made through the view models.
    ''' </summary>
    Private Sub NewDatabase()
        TestDatabase.Create()
        _payer = TestDatabase.NewEmployer()
        _employee1 = TestDatabase.NewEmployee(_payer, "401-23-4561", "Ann")
        _employee2 = TestDatabase.NewEmployee(_payer, "401-23-4562", "Bob")
        ' Two state codes, each with its employer state ID, so forms can be saved for TX and CA.
        For Each state In {Tuple.Create("TX", "TX-111"), Tuple.Create("CA", "CA-222")}
            Dim stateVm As New StateCodeVM With {.FilerId = _payer.Id, .StateCode = state.Item1, .StateID = state.Item2}
            stateVm.SaveStateCode()
        Next
    End Sub

    Private Shared Function FormsW2() As DataTable
        Return TestDatabase.TableRows("IrsFormDataW2")
    End Function

    ''' <summary>
    ''' Leaves a box as the user does, so its Leave handlers run.
    ''' </summary>
    Private Shared Sub Leave(box As TextBox)
        ' Invokes OnLeave by name, so the Leave handlers run as if focus had moved away.
        TestWindows.Raise(box, "OnLeave", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub FormW2IsSavedReloadedUpdatedAndVoided()
        NewDatabase()
        Dim uc = TestWindows.NewControl(Of IrsFormw2UC)()
        uc.SetNewViewModel(_employee1, _payer.Id)
        Assert.Equal("401-23-4561", uc.txtRecipientSSN.Text)
        Assert.Equal("12-3456789", uc.txtFilerEIN.Text)
        ' The employee's state and the employer's ID for it are offered.
        Assert.Equal("TX", uc.txtStateCode1.Text)
        ' The ID comes from the TX state code saved in NewDatabase.
        Assert.Equal("TX-111", uc.txtStateId1.Text)
        uc.txtControlNumber.Text = "EMP-1"
        uc.txtWages.Text = "52,000.50"
        uc.txtFedIncomeTWH.Text = "6000"
        ' FindString returns the index of the first item that begins with the text, so "DD" picks
        ' the "DD - …" entry.
        uc.cbbCodeA.SelectedIndex = uc.cbbCodeA.FindString("DD")
        uc.txtAmtA.Text = "4,500.00"
        uc.cbIsRetirementPlan.Checked = True
        uc.txtOtherLine1.Text = "UNION"
        uc.txtOtherAmt1.Text = "1,200.00"
        ' State wages typed without a comma are stored as the same amount.
        uc.txtStateWages1.Text = "52000.50"
        uc.txtLocalityName2.Text = "AUSTIN"
        Assert.True(uc.Changes())
        ' Changes goes from true to false across a successful save.
        Assert.Empty(uc.Save())
        Assert.False(uc.Changes())
        Dim rows = FormsW2()
        Assert.Equal(1, rows.Rows.Count)
        Dim row = rows.Rows(0)
        ' The first W-2 of an employee gets ClientId "A".
        Assert.Equal("A", row("ClientId").ToString())
        Assert.Equal(52000.5D, CDec(row("AmtWages")))
        Assert.Equal("DD", row("CodeA").ToString())
        Assert.Equal(1200D, CDec(row("OtherAmtLine1")))
        Assert.True(CBool(row("IsRetirementPlan")))
        ' The test expects this column to hold the employer (payer) id.
        Assert.Equal(_payer.Id, CInt(row("RecipientIrsFormDataId")))
        Assert.Equal(2018, CInt(row("TaxYear")))

        uc.SetViewModel(_employee1, _payer.Id, "A")
        Assert.Equal("52,000.50", uc.txtWages.Text)
        ' After reloading, the combo shows the code followed by " - " and its description.
        Assert.StartsWith("DD - ", uc.cbbCodeA.Text)
        ' An unused code combo stays on the blank first item.
        Assert.Equal(0, uc.cbbCodeB.SelectedIndex)
        Assert.True(uc.cbIsRetirementPlan.Checked)
        Assert.Equal("TX", uc.txtStateCode1.Text)
        Assert.Equal("AUSTIN", uc.txtLocalityName2.Text)
        ' The void check box is enabled once the form has been saved.
        Assert.True(uc.cbIsVoid.Enabled)
        uc.txtWages.Text = "53000"
        ' With index 0 (the blank item) chosen and the amount cleared, CodeA is stored as NULL.
        uc.cbbCodeA.SelectedIndex = 0
        uc.txtAmtA.Text = ""
        Assert.Empty(uc.Save())
        rows = FormsW2()
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal(53000D, CDec(rows.Rows(0)("AmtWages")))
        Assert.True(IsDBNull(rows.Rows(0)("CodeA")))

        ' A second W-2 of the same employee takes the next letter.
        uc.SetNewViewModel(_employee1, _payer.Id)
        ' A second W-2 for Ann is saved and gets the letter after A.
        uc.txtWages.Text = "100"
        Assert.Empty(uc.Save())
        Assert.Equal("B", uc._VM.TransId)

        ' Form A is reloaded first, so Delete removes A and leaves B.
        uc.SetViewModel(_employee1, _payer.Id, "A")
        uc.Delete()
        Assert.Equal({"B"}, FormsW2().Rows.Cast(Of DataRow).Select(Function(r) r("ClientId").ToString()).ToArray())
        Assert.False(uc.Enabled)
    End Sub

    <Fact>
    Public Sub SocialSecurityAndMedicareTaxFollowTheWagesUpToTheWageBase()
        NewDatabase()
        Dim uc = TestWindows.NewControl(Of IrsFormw2UC)()
        uc.SetNewViewModel(_employee1, _payer.Id)

        ' 128400 is exactly the cap the control enforces below, so no reminder is expected.
        uc.txtSSWages.Text = "128400"
        uc.txtMedicareWagesTips.Text = "200000"
        ' Answering replies OK to each dialog shown during the action and returns one entry per
        ' dialog; empty means none appeared.
        Assert.Empty(TestWindows.Answering("OK", Sub()
                                                     Leave(uc.txtSSWages)
                                                     Leave(uc.txtMedicareWagesTips)
                                                 End Sub))
        Assert.Equal("128,400.00", uc.txtSSWages.Text)
        ' 128,400 × 6.2% = 7,960.80.
        Assert.Equal("7,960.80", uc.txtSSTWH.Text)
        ' 200,000 × 1.45% = 2,900.00, and Medicare wages are taken in full with no cap.
        Assert.Equal("2,900.00", uc.txtMedicareTWH.Text)

        ' Above the wage base box 3 is capped (with a reminder) and box 4 follows it.
        uc.txtSSWages.Text = "150,000.00"
        ' 150,000 is over the cap, so box 3 is set back to 128,400 with one reminder, and box 4
        ' stays at 7,960.80.
        Assert.Equal({"Reminder"}, TestWindows.Answering("OK", Sub() Leave(uc.txtSSWages)))
        Assert.Equal("128,400.00", uc.txtSSWages.Text)
        Assert.Equal("7,960.80", uc.txtSSTWH.Text)
        ' Box 4 above the most tax is set back to 6.2% of box 3.
        uc.txtSSWages.Text = "50000"
        ' 50,000 × 6.2% = 3,100.00.
        TestWindows.Answering("OK", Sub() Leave(uc.txtSSWages))
        Assert.Equal("3,100.00", uc.txtSSTWH.Text)
        uc.txtSSTWH.Text = "9000"
        ' 9,000 exceeds 3,100, so a reminder is shown and the box is reset.
        Assert.Equal({"Reminder"}, TestWindows.Answering("OK", Sub() Leave(uc.txtSSTWH)))
        Assert.Equal("3,100.00", uc.txtSSTWH.Text)

        ' Typed past the control, the validator refuses amounts above the limits.
        Dim vm As New IrsFormW2VM(New RecipientVM With {.TaxId = "401-23-4561"}) With {.SSWages = "128400.01", .SSTWH = "7960.81"}
        Dim messages = New W2Validator().Valid(vm)
        Assert.Contains("Validation social security wages|box3", messages.Keys)
        Assert.Contains("Validation social security tax|box4", messages.Keys)
        vm.SSWages = "128400"
        vm.SSTWH = "7960.80"
        ' Exactly at the limits, the validator returns no messages.
        Assert.Empty(New W2Validator().Valid(vm))
    End Sub

    <Fact>
    Public Sub Box12CodesAreListedBlankFirstAndPairedWithAmounts()
        ' The list holds Key/Value pairs: a blank entry first, then one "code - description" entry
        ' per code.
        Dim codes = EnumUtil.GetListEnumDescriptions(Of W2Box12CodesEnum)()
        Assert.Equal("", codes(0).Value)
        Assert.All(codes.Skip(1), Sub(c) Assert.StartsWith(c.Key.ToString() & " - ", c.Value))
        ' Codes come in enum order, single letters first and then the double letters.
        Assert.Equal({"A", "B", "C", "D", "E", "F", "G", "H", "J", "K", "L", "M", "N", "P", "Q", "R", "S", "T", "V", "W", "Y", "Z",
                      "AA", "BB", "DD", "EE", "FF", "GG", "HH"}, codes.Skip(1).Select(Function(c) c.Key.ToString()).ToArray())

        ' D has no amount, B has an amount but no code, and C's amount is malformed. AA with its
        ' amount raises nothing.
        Dim vm As New IrsFormW2VM(New RecipientVM With {.TaxId = "401-23-4561"}) With {
            .Wages = "1000", .CodeA = "D", .AmtA = "", .CodeB = "", .AmtB = "250", .CodeC = "E", .AmtC = "1.2.3", .CodeD = "AA", .AmtD = "75"}
        Dim messages = New W2Validator().Valid(vm)
        Assert.Equal({"Validation amount|box12c", "Validation box 12 amount|box12a", "Validation box 12 code|box12b"},
                     messages.Keys.OrderBy(Function(k) k, StringComparer.Ordinal).ToArray())

        ' State amounts need the state and its ID, local amounts the locality; no amount at all is refused.
        vm = New IrsFormW2VM(Nothing) With {.StateWages1 = "10", .StateCode2 = "CA", .LocalIncome2 = "5"}
        messages = New W2Validator().Valid(vm)
        Assert.Equal({"Validation employee SSN|rfin", "Validation locality|locality2", "Validation state code|state1", "Validation state id|stateid2"},
                     messages.Keys.OrderBy(Function(k) k, StringComparer.Ordinal).ToArray())
        ' A completely empty form is reported against box 1 as having no amount.
        Assert.Contains("Validation no amount|box1", New W2Validator().Valid(New IrsFormW2VM(Nothing)).Keys)
    End Sub

    <Fact>
    Public Sub W3TotalsTwoW2FormsWithTwoStates()
        NewDatabase()
        Dim uc = TestWindows.NewControl(Of IrsFormw2UC)()
        ' Item1 is the employee, Item2 the amount for wages, SS, Medicare and state wages, Item3
        ' the box 12a code, Item4 and Item5 the state and ID, and Item6 the 12a amount.
        For Each employee In {Tuple.Create(_employee1, "40000", "D", "TX", "TX-111", "1000"), Tuple.Create(_employee2, "60000", "AA", "CA", "CA-222", "2000")}
            uc.SetNewViewModel(employee.Item1, _payer.Id)
            uc.txtWages.Text = employee.Item2
            uc.txtSSWages.Text = employee.Item2
            uc.txtMedicareWagesTips.Text = employee.Item2
            ' FindString("D") stops at the "D - …" entry because it comes before "DD" in the list;
            ' "AA" finds AA.
            uc.cbbCodeA.SelectedIndex = uc.cbbCodeA.FindString(employee.Item3)
            uc.txtAmtA.Text = employee.Item6
            ' Both employees also get DD 300 in box 12b.
            uc.cbbCodeB.SelectedIndex = uc.cbbCodeB.FindString("DD")
            uc.txtAmtB.Text = "300"
            uc.txtStateCode1.Text = employee.Item4
            uc.txtStateId1.Text = employee.Item5
            uc.txtStateWages1.Text = employee.Item2
            uc.txtStateIncomeTax1.Text = "50"
            uc.txtLocalWages2.Text = "10"
            uc.txtLocalityName2.Text = "AUSTIN"
            Assert.Empty(uc.Save())
        Next

        Dim w3 = _BaseIrsFormVM.GetW3Summary(_payer.Id).Rows(0)
        ' Two forms are counted, and the wages total 40,000 + 60,000 = 100,000.
        Assert.Equal(2L, CLng(w3("W2number")))
        Assert.Equal(100000D, CDec(w3("SumWages")))
        Assert.Equal(100000D, CDec(w3("SumSSWages")))
        Assert.Equal(100000D, CDec(w3("SumStateWages")))
        ' 50 + 50 = 100.
        Assert.Equal(100D, CDec(w3("SumStateIncome")))
        ' 10 + 10 = 20.
        Assert.Equal(20D, CDec(w3("SumLocalWages")))
        ' Box 12a of the W-3 adds the deferred compensation codes (D and AA), not DD.
        Assert.Equal(3000D, CDec(w3("SumCodeAmt")))

        ' The per-state query by code and ID finds only Bob's CA form, so one form and 60,000.
        Dim california = TestDatabase.Query(QueryBuilder.GetW3DataForPrint(_payer.Id, "CA", "CA-222")).Rows(0)
        Assert.Equal(1L, CLng(california("W2number")))
        Assert.Equal(60000D, CDec(california("SumWages")))
    End Sub

    <Fact>
    Public Sub DataListSavesAndVoidsAW2ThroughTheControl()
        NewDatabase()
        Using list = TestWindows.ShowDataList(IrsFormType.FormW2)
            ' The W-2 control is placed as the first child of the form panel.
            Assert.Same(list.ucIrsFormw2, list.pnlForm.Controls(0))
            Assert.Equal(2, list.dgvRecipFormsNotReadyForFiling.Rows.Count)
            Assert.False(list.btnSave.Enabled)

            ' Column 1, row 1 selects Bob, the second employee.
            TestWindows.Raise(list.dgvRecipFormsNotReadyForFiling, "OnCellClick", New DataGridViewCellEventArgs(1, 1))
            Assert.True(list.btnSave.Enabled)
            Assert.Equal("Bob", list.ucIrsFormw2.txtRecipientNameFirst.Text)
            list.ucIrsFormw2.txtWages.Text = "900"
            list.btnSave.PerformClick()

            Assert.Equal(1, FormsW2().Rows.Count)
            Assert.Equal(1, list.dgvRecipFormsReadyForFiling.Rows.Count)
            Assert.Equal("A", list.ucIrsFormw2._VM.TransId)
            Assert.False(list.ucIrsFormw2.Changes())

            ' Void: confirmed, the form is deleted and the employee is not ready again.
            Assert.Equal({"W-2"}, TestWindows.Answering("Yes", Sub() list.ucIrsFormw2.cbIsVoid.Checked = True))
            Assert.Equal(0, FormsW2().Rows.Count)
            ' Bob is back in the not-ready list, so both employees appear there.
            Assert.Equal(2, list.dgvRecipFormsNotReadyForFiling.Rows.Count)
            Assert.False(list.ucIrsFormw2.Enabled)
            ' Both the Save button and the control are disabled after voiding.
            Assert.False(list.btnSave.Enabled)
            list.Close()
            Assert.True(list.IsDisposed)
        End Using
    End Sub

End Class
