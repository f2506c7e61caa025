Imports LanraNix.TaxSoftware.ViewModel.Validation.FormValidation

''' <summary>
''' W-2c entry: the view model and its validator, the previously reported / correct columns, the
''' list queries and the control inside DataList.
''' </summary>
Public Class FormW2CTests

    ''' <summary>
    ''' Kept as a view model because NewEmployee takes it and the state code and queries need its
    ''' Id.
    ''' </summary>
    Private _payer As FilerVm
    Private _employee As Integer

    ''' <summary>
    ''' A fresh database with one employer (a state ID for TX) and two employees, made through the
    ''' view models.
    ''' </summary>
    Private Sub NewDatabase()
        TestDatabase.Create()
        _payer = TestDatabase.NewEmployer()
        _employee = TestDatabase.NewEmployee(_payer, "401-23-4561", "Ann")
        TestDatabase.NewEmployee(_payer, "401-23-4562", "Bob")
        ' This TX state ID is the value the DataList test types into the state ID box.
        Dim stateVm As New StateCodeVM With {.FilerId = _payer.Id, .StateCode = "TX", .StateID = "TX-111"}
        stateVm.SaveStateCode()
    End Sub

    Private Shared Function FormsW2C() As DataTable
        Return TestDatabase.TableRows("IrsFormDataW2c")
    End Function

    <Fact>
    Public Sub FormW2CIsSavedReloadedUpdatedAndVoided()
        NewDatabase()
        ' Every box gets its own value, so a box written to its pair's column shows.
        Dim vm As New IrsFormW2CVM(Nothing) With {.RecipientId = _employee, .currFilerId = _payer.Id, .YearCorrected = "2017",
                                                  .IsCorrectedNameOrSSN = True, .ReportedSSN = "401-23-4516", .ReportedName = "ANN LEA"}
        ' Amount column i gets 1000 + i plus ".25", so index 0 gives "1,000.25" and index 1 gives
        ' "1,001.25". A value stored in its pair's column would then fail the checks below.
        For i = 0 To QueryBuilder.W2cAmountColumns.Length - 1
            vm.Boxes(QueryBuilder.W2cAmountColumns(i)) = (1000 + i).ToString("#,##0") & ".25"
        Next
        ' Each text column gets its own name as its value, so a stored text shows which box it
        ' came from.
        For Each column In QueryBuilder.W2cTextColumns
            vm.Boxes(column) = column
        Next
        ' Flags alternate false and true by index, so the two flags of a reported/correct pair
        ' always differ.
        For i = 0 To QueryBuilder.W2cFlagColumns.Length - 1
            vm.Flags(QueryBuilder.W2cFlagColumns(i)) = (i Mod 2 = 1)
        Next
        ' UpdateTaxData returns the validation messages, and an empty result means the form was
        ' saved.
        Assert.Empty(vm.UpdateTaxData())
        Dim row = FormsW2C().Rows(0)
        Assert.Equal("A", row("ClientId").ToString().Trim())
        ' The year entered as the string "2017" is stored as an integer.
        Assert.Equal(2017, CInt(row("YearCorrected")))
        Assert.True(CBool(row("IsCorrectedNameOrSSN")))
        ' The previously reported SSN is stored encrypted, as the tax IDs are.
        Assert.Equal(DataEncryption.Encrypt("401-23-4516"), row("ReportedSSN").ToString())
        ' The first two amount columns are WagesReported and WagesCorrect, indexes 0 and 1.
        Assert.Equal(1000.25D, CDec(row("WagesReported")))
        Assert.Equal(1001.25D, CDec(row("WagesCorrect")))
        For i = 0 To QueryBuilder.W2cAmountColumns.Length - 1
            Assert.Equal(1000.25D + i, CDec(row(QueryBuilder.W2cAmountColumns(i))))
        Next
        For Each column In QueryBuilder.W2cTextColumns
            Assert.Equal(column, row(column).ToString().Trim())
        Next
        ' The reported flag has an even index (false) and the correct flag an odd one (true).
        Assert.False(CBool(row("IsStatutoryEmployeeReported")))
        Assert.True(CBool(row("IsStatutoryEmployeeCorrect")))

        ' A view model built without a recipient can still load a form by recipient, payer and
        ' letter.
        Dim reloaded As New IrsFormW2CVM(Nothing)
        reloaded.RetrieveTaxData(_employee, _payer.Id, "A")
        Assert.Equal("A", reloaded.TransId)
        ' The reported SSN comes back decrypted.
        Assert.Equal("401-23-4516", reloaded.ReportedSSN)
        Assert.Equal("ANN LEA", reloaded.ReportedName)
        ' 1041.25 = 1000.25 + 41, so AmtLocalTax2Correct is amount column 41 in the numbering
        ' above.
        Assert.Equal(1041.25D, CDec(reloaded.Box("AmtLocalTax2Correct")))
        Assert.True(reloaded.Flags("IsThirdPartySickPayCorrect"))
        reloaded.Boxes("WagesCorrect") = "52,000.00"
        ' Clearing the reported SSN must store NULL, not an encrypted empty string.
        reloaded.ReportedSSN = String.Empty
        Assert.Empty(reloaded.UpdateTaxData())
        Assert.Equal(1, FormsW2C().Rows.Count)
        Assert.Equal(52000D, CDec(FormsW2C().Rows(0)("WagesCorrect")))
        Assert.True(IsDBNull(FormsW2C().Rows(0)("ReportedSSN")))

        ' The W-2C branches of the list queries find the form; a second one takes the next letter.
        Assert.Equal(1, TestDatabase.Query(QueryBuilder.GetEmployeeByFormType("W-2C", _payer.Id, -1, "TIN")).Rows.Count)
        ' Both W-2C query branches are run directly against the database, and each must find the
        ' single saved form.
        Assert.Equal(1, TestDatabase.Query(QueryBuilder.GetTaxDataByFiler("W-2C", _payer.Id, 0)).Rows.Count)
        ' Clearing TransId makes the next UpdateTaxData insert a new form, which takes the letter
        ' after A.
        vm.TransId = String.Empty
        Assert.Empty(vm.UpdateTaxData())
        Assert.Equal("B", vm.TransId)
        ' The ready list has one row per form, so Ann appears twice, once with A and once with B.
        Assert.Equal({"A", "B"}, _BaseIrsFormVM.GetFormRecipients(_payer.Id, "W-2C", True).Rows.Cast(Of DataRow).Select(Function(r) r("ClientId").ToString()).ToArray())

        ' Deleting through the reloaded view model removes form A only.
        reloaded.Delete()
        Assert.Equal({"B"}, FormsW2C().Rows.Cast(Of DataRow).Select(Function(r) r("ClientId").ToString().Trim()).ToArray())
    End Sub

    <Fact>
    Public Sub ValidatorChecksYearNameOrSsnCorrectionCodesAndStates()
        ' Keys are sorted ordinally so the expected arrays don't depend on the validator's order.
        ' Under Ordinal, upper-case letters sort before lower-case ones.
        Dim valid = Function(vm As IrsFormW2CVM) New W2CValidator().Valid(vm).Keys.OrderBy(Function(k) k, StringComparer.Ordinal).ToArray()
        Dim employee As New RecipientVM With {.TaxId = "401-23-4561"}
        ' A year corrected plus one amount is enough for a valid form.
        Dim form As New IrsFormW2CVM(employee) With {.YearCorrected = "2017"}
        form.Boxes("WagesReported") = "100"
        Assert.Empty(valid(form))

        ' A form with no year and no amount gives exactly these two messages.
        Assert.Equal({"Validation no amount|WagesReported", "Validation year corrected|yearcorrected"}, valid(New IrsFormW2CVM(employee)))
        form.YearCorrected = "2019"
        ' 2019 and 1899 are both refused. 2018 is kept for the later checks, which expect no year
        ' message.
        Assert.Equal({"Validation year corrected|yearcorrected"}, valid(form))
        form.YearCorrected = "1899"
        Assert.Equal({"Validation year corrected|yearcorrected"}, valid(form))
        form.YearCorrected = "2018"

        ' Box e goes with box f and/or g, and f is an SSN; a name or SSN correction needs no amount.
        Dim nameOnly As New IrsFormW2CVM(employee) With {.YearCorrected = "2017", .IsCorrectedNameOrSSN = True}
        ' Checking the name-or-SSN correction without a reported name or SSN is refused.
        Assert.Equal({"Validation corrected SSN or name|reportedssn"}, valid(nameOnly))
        nameOnly.ReportedName = "ANN LEA"
        ' A reported name alone satisfies the check, and no amount is needed for a name or SSN
        ' correction.
        Assert.Empty(valid(nameOnly))
        nameOnly.ReportedSSN = "401-23-45"
        ' An incomplete reported SSN is refused.
        Assert.Equal({"Validation reported SSN|reportedssn"}, valid(nameOnly))
        form.ReportedName = "ANN LEA"
        ' A reported name without the correction check box is reported against the check box.
        Assert.Equal({"Validation corrected SSN or name|iscorrectednameorssn"}, valid(form))
        form.ReportedName = String.Empty

        ' Box 12: a known code with its amount; states need the state ID, local amounts the locality.
        form.Boxes("ReportedCodeA") = "D"
        ' "XX" is not a known code, so CorrectCodeB is refused even though its amount is given.
        form.Boxes("CorrectCodeB") = "XX"
        form.Boxes("CorrectAmtB") = "5"
        ' An amount in C with no code gives the CorrectCodeC message.
        form.Boxes("CorrectAmtC") = "7"
        ' State wages without a state code are reported against StateCode1Correct.
        form.Boxes("AmtStateWages1Correct") = "100"
        ' A state code without its state ID is reported against StateId2Reported.
        form.Boxes("StateCode2Reported") = "TX"
        form.Boxes("AmtLocalTax2Correct") = "1.2.3"
        ' Local wages without a locality name are reported against LocalityName1Reported.
        form.Boxes("AmtLocalWages1Reported") = "5"
        Assert.Equal({"Validation amount|AmtLocalTax2Correct", "Validation box 12 amount|ReportedAmtA", "Validation box 12 code|CorrectCodeB",
                      "Validation box 12 code|CorrectCodeC", "Validation locality|LocalityName1Reported", "Validation state code|StateCode1Correct",
                      "Validation state id|StateId2Reported"}, valid(form))
    End Sub

    <Fact>
    Public Sub DataListSavesAndUpdatesAW2CThroughTheControl()
        NewDatabase()
        Using list = TestWindows.ShowDataList(IrsFormType.FormW2C)
            Dim uc = list.ucIrsFormW2C
            ' The W-2C control is placed as the first child of the form panel.
            Assert.Same(uc, list.pnlForm.Controls(0))
            Assert.Equal("Acme Payroll", uc.txtFilerName.Text)
            Assert.Equal(2, list.dgvRecipFormsNotReadyForFiling.Rows.Count)

            ' Clicking Ann's row loads her SSN and address into the control.
            TestWindows.Raise(list.dgvRecipFormsNotReadyForFiling, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
            Assert.Equal("401-23-4561", uc.txtRecipientSSN.Text)
            Assert.Equal("Austin, TX 78702", uc.txtRecipientAddressCityStateZip.Text)
            uc.txtYearCorrected.Text = "2017"
            uc.txtSSwagesReported.Text = "40,000.00"
            uc.txtSSwagesCorrect.Text = "41000"
            ' The state code and ID match the pair saved in NewDatabase.
            uc.txtStateCode1Correct.Text = "TX"
            uc.txtStateId1Correct.Text = "TX-111"
            uc.txtAmtStateWages1Correct.Text = "41000"
            uc.chkIsRetirementPlanCorrect.Checked = True
            Assert.True(uc.Changes())
            ' The Save button saves through the control and moves Ann to the ready grid.
            list.btnSave.PerformClick()
            Dim row = FormsW2C().Rows(0)
            Assert.Equal(40000D, CDec(row("SSwagesReported")))
            Assert.Equal(41000D, CDec(row("AmtStateWages1Correct")))
            Assert.Equal("TX-111", row("StateId1Correct").ToString().Trim())
            Assert.True(CBool(row("IsRetirementPlanCorrect")))
            Assert.Equal(1, list.dgvRecipFormsReadyForFiling.Rows.Count)
            Assert.False(uc.Changes())

            ' Saved again, the shown form is updated, not added.
            Assert.Equal("41,000.00", uc.txtSSwagesCorrect.Text)
            ' After the save the form is reloaded, so 41000 showed formatted. Saving a changed
            ' value again must update the same row.
            uc.txtSSwagesCorrect.Text = "42000"
            list.btnSave.PerformClick()
            Assert.Equal(1, FormsW2C().Rows.Count)
            Assert.Equal(42000D, CDec(FormsW2C().Rows(0)("SSwagesCorrect")))

            list.Close()
        End Using
    End Sub

End Class
