''' <summary>
''' 1099-R entry: the control with its view model and validator, and the control inside DataList.
''' </summary>
Public Class Form1099RTests

    ''' <summary>
    ''' Set by NewDatabase for each test; every control in this class is opened on this recipient,
    ''' Ann.
    ''' </summary>
    Private _filerId As Integer
    Private _recipientId As Integer

    ''' <summary>
    ''' A fresh database with one payer and two recipients.
    ''' </summary>
    Private Sub NewDatabase()
        ' Each test starts from an empty database, so the row counts checked below begin at zero.
        TestDatabase.Create()
        _filerId = TestDatabase.InsertPayer("12-3456789", "Pension Fund")
        ' Only Ann's id is kept. Bob is inserted so that DataList lists two recipients who are not
        ' yet ready for filing.
        _recipientId = TestDatabase.InsertRecipient(_filerId, "123-45-6781", "Ann", "Lee")
        TestDatabase.InsertRecipient(_filerId, "123-45-6782", "Bob", "Lee")
    End Sub

    Private Shared Function Forms1099R() As DataTable
        Return TestDatabase.TableRows("IrsFormData1099R")
    End Function

    Private Function NewControl() As IrsForm1099RUC
        Dim uc = TestWindows.NewControl(Of IrsForm1099RUC)()
        ' Opens an empty 1099-R for Ann under the payer, and the control then shows her TIN.
        uc.SetNewViewModel(_recipientId, _filerId)
        Return uc
    End Function

    <Fact>
    Public Sub Form1099RIsSavedReloadedUpdatedAndVoided()
        NewDatabase()
        Dim uc = NewControl()
        Assert.Equal("123-45-6781", uc.txtTaxpayerNo.Text)
        uc.txtAmtGrossDistribution.Text = "12,500.00"
        uc.txtAmtTaxable.Text = "10,000.50"
        ' Lower-case "7b" is typed on purpose, because the stored code is expected to be
        ' upper-cased to "7B".
        uc.txtDistributionCode.Text = "7b"
        uc.txtYourPercentage.Text = "50"
        uc.txtStateTaxWithheld1.Text = "1,000.00"
        uc.dtpPaymentDate.Text = "10/15/2018"
        uc.chkIsFATCA.Checked = True
        ' Save returns validation messages keyed "message|field", and an empty result means the
        ' row was written.
        Assert.Empty(uc.Save())
        Dim row = Forms1099R().Rows.Cast(Of DataRow).Single()
        ' The first form of a recipient gets ClientId "A". Trim removes any padding on the stored
        ' value.
        Assert.Equal("A", row("ClientId").ToString().Trim())
        Assert.Equal(12500D, CDec(row("AmtGrossDistribution")))
        Assert.Equal(10000.5D, CDec(row("AmtTaxable")))
        Assert.Equal(1000D, CDec(row("StateTaxWithheld1")))
        Assert.Equal("7B", row("DistributionCode").ToString().Trim())
        Assert.Equal(50, CInt(row("YourPercentage")))
        ' The test expects this column to hold the payer id, not the recipient id.
        Assert.Equal(_filerId, CInt(row("RecipientIrsFormDataId")))

        ' Reloading by recipient, payer and letter "A" must show amounts with a thousands
        ' separator and two decimals, and must enable the void check box for a saved form.
        uc.SetViewModel(_recipientId, _filerId, "A")
        Assert.Equal("12,500.00", uc.txtAmtGrossDistribution.Text)
        Assert.Equal("10/15/2018", uc.dtpPaymentDate.Text)
        Assert.True(uc.chkIsFATCA.Checked)
        Assert.True(uc.chkIsVoid.Enabled)
        uc.txtAmtFederalTax.Text = "2,500.00"
        ' Saving the loaded form again updates the same row, so Single still finds exactly one.
        Assert.Empty(uc.Save())
        row = Forms1099R().Rows.Cast(Of DataRow).Single()
        Assert.Equal(2500D, CDec(row("AmtFederalTax")))

        ' A corrected form whose box 1 is zero is saved without the validator and is no longer unsaved.
        uc.chkIsCorrected.Checked = True
        uc.txtAmtGrossDistribution.Text = "0.00"
        uc.txtDistributionCode.Text = ""
        ' Changes reports unsaved edits; it must go from true to false across a successful Save.
        Assert.True(uc.Changes())
        Assert.Empty(uc.Save())
        Assert.False(uc.Changes())
        row = Forms1099R().Rows.Cast(Of DataRow).Single()
        Assert.True(CBool(row("IsCorrected")))
        Assert.Equal(0D, CDec(row("AmtGrossDistribution")))

        ' Delete removes the row and also disables the control, so the deleted form can't be
        ' edited further.
        uc.Delete()
        Assert.Equal(0, Forms1099R().Rows.Count)
        Assert.False(uc.Enabled)
    End Sub

    <Fact>
    Public Sub SaveRefusesBadCodesAmountsAndPercentages()
        NewDatabase()
        Dim uc = NewControl()
        ' A taxable amount with no gross distribution, an unknown code and a percentage over 100
        ' each produce their own key.
        uc.txtAmtTaxable.Text = "100.00"
        uc.txtDistributionCode.Text = "Z"
        uc.txtPercentOther.Text = "120"
        Dim messages = uc.Save()
        Assert.Contains("Validation gross distribution|AmtGrossDistribution", messages.Keys)
        Assert.Contains("Validation distribution code|DistributionCode", messages.Keys)
        Assert.Contains("Validation percentage|PercentOther", messages.Keys)
        ' A refused save leaves the edits pending.
        Assert.True(uc.Changes())

        uc.txtAmtGrossDistribution.Text = "50.00"
        ' Twelve digits before the point exceeds the amount limit. The 100.00 taxable amount now
        ' exceeds the 50.00 gross, and codes 1 and A are refused together.
        uc.txtAmtOther.Text = "123456789012.00"
        uc.txtDistributionCode.Text = "1A"
        uc.txtPercentOther.Text = ""
        messages = uc.Save()
        ' The expected keys follow the order the validator returns them in, not a sorted order.
        Assert.Equal({"Validation amount|AmtOther", "Validation taxable amount|AmtTaxable", "Validation distribution code|DistributionCode"}, messages.Keys)
        Assert.Equal("Box 7 Distribution codes 1 and A cannot be used together on one form.", messages("Validation distribution code|DistributionCode"))

        uc.txtAmtOther.Text = ""
        uc.txtAmtTaxable.Text = "50.00"
        ' With taxable equal to gross, no other amount and the pair G and 4, the save goes
        ' through, and "g4" is stored as "G4".
        uc.txtDistributionCode.Text = "g4"
        Assert.Empty(uc.Save())
        Assert.Equal("G4", Forms1099R().Rows(0)("DistributionCode").ToString().Trim())
    End Sub

    <Fact>
    Public Sub Box2bChecksExcludeEachOtherAndStateBoxesTakeLettersOnly()
        NewDatabase()
        Dim uc = NewControl()
        ' Raising OnClick runs the click handlers as a user click would, which setting Checked
        ' alone does not.
        TestWindows.Raise(uc.chkIsNotDetermined, "OnClick", EventArgs.Empty)
        Assert.True(uc.chkIsNotDetermined.Checked)
        TestWindows.Raise(uc.chkIsTotalDistribution, "OnClick", EventArgs.Empty)
        Assert.True(uc.chkIsTotalDistribution.Checked)
        Assert.False(uc.chkIsNotDetermined.Checked)
        ' Clicking the first box again clears the second, so at most one of the two stays checked.
        TestWindows.Raise(uc.chkIsNotDetermined, "OnClick", EventArgs.Empty)
        Assert.False(uc.chkIsTotalDistribution.Checked)

        For Each box In {uc.txtState1, uc.txtState2}
            ' In both state boxes a digit must be swallowed (Handled is true) and a letter must be
            ' let through.
            Dim digit As New KeyPressEventArgs("1"c)
            TestWindows.Raise(box, "OnKeyPress", digit)
            Assert.True(digit.Handled)
            Dim letter As New KeyPressEventArgs("t"c)
            TestWindows.Raise(box, "OnKeyPress", letter)
            Assert.False(letter.Handled)
            box.Text = "t"
            TestWindows.Raise(box, "OnKeyPress", New KeyPressEventArgs("x"c))
            ' With one letter already in the box, the caret is expected to sit after it.
            Assert.Equal(1, box.SelectionStart)
        Next
    End Sub

    <Fact>
    Public Sub DataListSavesA1099RThroughTheControl()
        NewDatabase()
        Using list = TestWindows.ShowDataList(IrsFormType.Form1099R)
            Assert.Equal(2, list.dgvRecipFormsNotReadyForFiling.Rows.Count)
            ' Column 1, row 0 selects Ann, and only after that is Save enabled.
            TestWindows.Raise(list.dgvRecipFormsNotReadyForFiling, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
            Assert.True(list.btnSave.Enabled)
            list.IrsForm1099RUC1.txtAmtGrossDistribution.Text = "900"
            list.IrsForm1099RUC1.txtDistributionCode.Text = "7"
            list.btnSave.PerformClick()

            ' PerformClick saves through the control: one row is written and Ann moves to the
            ' ready grid.
            Assert.Equal(1, Forms1099R().Rows.Count)
            Assert.Equal(1, list.dgvRecipFormsReadyForFiling.Rows.Count)
            Assert.Equal("A", list.IrsForm1099RUC1._VM.TransId)
            ' After the save the form is reloaded, so the typed "900" comes back formatted.
            Assert.Equal("900.00", list.IrsForm1099RUC1.txtAmtGrossDistribution.Text)
            Assert.False(list.IrsForm1099RUC1.Changes())
            list.Close()
        End Using
    End Sub

End Class
