''' <summary>
''' Payers, recipients and state IDs through the view models as the payer/recipient dialog and
''' "Manage Payers &amp; Recipients" call them, on a fresh database.
''' </summary>
Public Class PayersTests

    ''' <summary>
    ''' Inserts a minimal W-2 row for the recipient and returns its new Id, read back through
    ''' SQLite's last_insert_rowid() in the same command. Every flag column is written as 0, the tax
    ''' year as 2018, and StateCode1 as given. This gives deletes and state-ID updates a form row to
    ''' act on.
    ''' </summary>
    Private Shared Function AddW2(recipientId As Integer, state As String) As Integer
        Return CInt(TestDatabase.Value(
            "INSERT INTO IrsFormDataW2 (RecipientId, IsStatutoryEmployee, IsRetirementPlan, IsThirdPartySickPay, IsVoid, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished, StateCode1)
             VALUES (@R, 0, 0, 0, 0, 2018, 0, 'LL', 0, 0, @State); SELECT last_insert_rowid();",
            New SQLiteParameter("@R", recipientId), New SQLiteParameter("@State", state)))
    End Function

    <Fact>
    Public Sub PayerIsAddedListedEditedAndDeletedWithEverythingItHolds()
        ' The database starts empty, so the row counts checked after the delete begin from a known
        ' zero.
        TestDatabase.Create()
        Dim host As New MdiHostVM
        Dim payer = TestDatabase.NewPayer(host, "Acme Corp", "12-3456789")
        Assert.True(payer.Id > 0)
        ' The column holds the encrypted TIN rather than the typed text. The comparison holds only
        ' if Encrypt gives the same output each time it gets the same input.
        Assert.Equal(DataEncryption.Encrypt("12-3456789"), TestDatabase.Value("SELECT TaxId FROM BusinessEntity"))

        Dim list As New MasterPayersVm(host)
        list.GetData()
        ' Each row shows the office location code joined to the name, and the first payer's code
        ' is 0001. The TaxId on the next line comes back decrypted.
        Assert.Equal({"0001 Acme Corp"}, list.Filers.Select(Function(f) f.OfficeLocationCode & " " & f.EntityName1))
        Assert.Equal("12-3456789", list.Filers(0).TaxId)

        payer.EntityName1 = "Acme Holdings"
        ' Update returns the refusals it found, and an empty result means the row was saved.
        Assert.Empty(payer.Update())
        ' Reloading by Id shows the rename was stored. The state and kind-of-payer checks show the
        ' edit left the other saved fields as they were.
        Dim reloaded As New FilerVm(host, payer.Id, String.Empty)
        Assert.Equal("Acme Holdings", reloaded.EntityName1)
        Assert.Equal("IL", reloaded.EntityAddress.StateOrProvince)
        Assert.Equal("941", reloaded.KindOfPayer)

        Dim recipient = TestDatabase.NewRecipient(host, payer, "Ann", "Lee", "234-56-7890")
        AddW2(recipient.Id, "IL")
        ' A 1096 and a state ID are added for the payer, so every dependent table has a row for
        ' the delete to remove.
        TestDatabase.Execute("INSERT INTO IrsFormData1096 (FilerId) VALUES (@F); INSERT INTO StateCode (StateCode, StateID, FilerID) VALUES ('IL', '99', @F);",
            New SQLiteParameter("@F", payer.Id))

        ' Deleting the payer empties all six tables, including the BusinessEntity rows of both the
        ' payer and its recipient.
        reloaded.Delete()
        Assert.Null(New FilerVm().GetData(payer.Id))
        For Each table In {"Filer", "Recipient", "BusinessEntity", "IrsFormDataW2", "IrsFormData1096", "StateCode"}
            Assert.Equal("0", TestDatabase.Value("SELECT COUNT(*) FROM " & table))
        Next
    End Sub

    <Fact>
    Public Sub RecipientIsAddedPrefilledFromAStoredTinEditedAndDeleted()
        TestDatabase.Create()
        Dim host As New MdiHostVM
        Dim payer = TestDatabase.NewPayer(host, "Acme Corp", "12-3456789")
        ' A second payer lets the test show that a TIN lookup and a later delete reach across
        ' payers, or stop at them.
        Dim other = TestDatabase.NewPayer(host, "Beta LLC", "23-4567890")
        Dim ann = TestDatabase.NewRecipient(host, payer, "Ann", "Lee", "234-56-7890")

        ' The dialog looks a typed TIN up under any payer and fills the new recipient from it.
        Dim stored = New RecipientVM().GetRecipientByTaxId(DataEncryption.Encrypt("234-56-7890"))
        Assert.Equal("Ann", stored.Rows(0)("PersNameFirst"))
        Assert.Equal("TX", stored.Rows(0)("AddressStateOrProvince"))
        ' A TIN that was never stored gives an empty table, not Nothing.
        Assert.Equal(0, New RecipientVM().GetRecipientByTaxId(DataEncryption.Encrypt("345-67-8901")).Rows.Count)
        ' The same person is now stored under Beta as well. Acme's count below stays 1, because
        ' recipients are listed per payer.
        TestDatabase.NewRecipient(host, other, "Ann", "Lee", "234-56-7890")

        ' Recipients and CountOfRecipients are filled only by this call, so it is repeated after
        ' the delete below.
        payer.GetPayerRecipientData(payer.Id)
        Assert.Equal(1, payer.CountOfRecipients)
        Dim listed = payer.Recipients(0)
        ' The decrypted TIN and the full name are joined by a hyphen: "234-56-7890" & "-" & "Ann
        ' Lee".
        Assert.Equal("234-56-7890-Ann Lee", listed.TaxIdAndEntityName)
        Assert.Equal(String.Empty, listed.AvailableCompanyName)

        listed.PersonNameLast = "Lee-Smith"
        listed.EntityName2 = "Lee Consulting"
        Assert.Empty(listed.Update())
        ' The recipient is loaded by Id with no parent passed, and ParentFilerVm still comes back
        ' as Acme. AllName joins the first name to the edited last name.
        Dim byId As New RecipientVM(host, Nothing, ann.Id)
        Assert.Equal("Ann Lee-Smith", byId.AllName)
        Assert.Equal(payer.Id, byId.ParentFilerVm.Id)
        Assert.Equal("Lee Consulting", byId.EntityName2)
        ' Editing her in the dialog, leaving the tax ID field keeps her account number.
        byId.ControlId = "ACC-7"
        Using dialog As New Filer(host, payer, byId, Filer.EntityTypeEnum.Recipient)
            dialog.Show()
            TestWindows.Raise(dialog.txtTaxId, "OnLeave", EventArgs.Empty)
            Assert.Equal("ACC-7", dialog.txtAccount.Text)
        End Using

        ' Id 0 gives a new, empty recipient. Its Update returns a dictionary, and the one refusal
        ' is read from its Values.
        Dim nameless As New RecipientVM(host, payer, 0)
        Assert.Equal({"Please enter the recipient's name."}, nameless.Update().Values)

        ' A W-2 for Ann shows that her forms are deleted along with her.
        AddW2(ann.Id, "TX")
        ' After the delete, Acme lists nobody and the W-2 is gone. One Recipient row is left:
        ' Ann's copy under Beta, which this delete does not touch.
        byId.Delete()
        payer.GetPayerRecipientData(payer.Id)
        Assert.Equal(0, payer.CountOfRecipients)
        Assert.Equal("0", TestDatabase.Value("SELECT COUNT(*) FROM IrsFormDataW2"))
        Assert.Equal("1", TestDatabase.Value("SELECT COUNT(*) FROM Recipient"))
    End Sub

    <Fact>
    Public Sub ValidatorRulesForTinsAndRequiredFields()
        TestDatabase.Create()
        ' EIN: format and IRS prefix (07 is not a prefix); SSN: the refused patterns, 9xx only for W-2.
        Assert.True(ValidationTaxId.isValidTaxId("12-3456789", False, False))
        Assert.False(ValidationTaxId.isValidTaxId("07-3456789", False, False))
        ' The check works on the text as typed, so nine digits without the hyphen are refused.
        Assert.False(ValidationTaxId.isValidTaxId("123456789", False, False))
        Assert.True(ValidationTaxId.isValidTaxId("234-56-7890", True, False))
        ' The cases are the 666 area, zero groups, a sequential number, a repeated digit and an
        ' eight-digit SSN. Passing ssn as the message names whichever case fails.
        For Each ssn In {"666-12-3456", "000-12-3456", "234-00-7890", "234-56-0000", "123-45-6789", "111-11-1111", "234-56-789"}
            Assert.False(ValidationTaxId.isValidTaxId(ssn, True, False), ssn)
        Next
        Assert.True(ValidationTaxId.isValidTaxId("912-34-5678", True, False))
        Assert.False(ValidationTaxId.isValidTaxId("912-34-5678", True, True))

        Dim validator As New RecipientAndFilerValidator
        ' Only the country is set, to US, so every required check fails. Each key is
        ' "message|control", and the keys come back in the order the checks run.
        Dim emptyPayer As New FilerVm With {.EntityAddress = New AddressInfo With {.CountryCode = "US"}}
        Assert.Equal({"Validation Tax Id required|rfin", "Validation payer name|rname1", "Validation location code|rloc", "Validation address|raddress1",
                      "Validation city|rcity", "Validation state|rstate", "Validation zip|rzip", "Validation contact name|rcontact", "Validation phone|rphone"},
                     validator.PayerValid(emptyPayer, String.Empty).Keys)
        ' This payer has an SSN as its TIN and a French address with no state, and it passes. The
        ' state and ZIP refusals seen above come only with the US address.
        Dim payer As New FilerVm With {.TaxId = "123-45-6780", .IsTaxIdSsn = True, .EntityName1 = "Sole Owner", .OfficeLocationCode = "0001", .ContactPerson = "Me",
            .EntityAddress = New AddressInfo With {.AddressLine1 = "1 Rue", .City = "Paris", .PostalCode = "75001", .CountryCode = "FR"}}
        payer.Phone.Number = "(555) 123-4567"
        Assert.Empty(validator.PayerValid(payer, String.Empty))
        ' The same payer checked for "ACACompany" gets exactly one refusal, because an SSN is not
        ' accepted as the ACA EIN.
        Assert.Equal({"Validation ACA EIN|rfin"}, validator.PayerValid(payer, "ACACompany").Keys)

        ' W-2 employees: SSN only, first and last name, a US state and a 5- or 9-digit ZIP.
        Dim employee As New RecipientVM With {.TaxId = "12-3456789", .IsTaxIdSsn = False, .PersonNameFirst = "Ann",
            .EntityAddress = New AddressInfo With {.AddressLine1 = "2 Oak Ave", .City = "Austin", .PostalCode = "7330", .CountryCode = "US"}}
        ' Four refusals: an EIN where an SSN is needed, no last name, no state, and the four-digit
        ' ZIP "7330".
        Assert.Equal({"Validation employee SSN|rfin", "Validation employee name|rname", "Validation state|rstate", "Validation zip|rzip"},
                     validator.RecipientValid(employee, "w2").Keys)
        employee.TaxId = "234-56-7890"
        employee.IsTaxIdSsn = True
        employee.PersonNameLast = "Lee"
        ' PR with the ZIP+4 "00901-1234" passes for a W-2, but the same state is refused for ACA.
        employee.EntityAddress.StateOrProvince = "PR"
        employee.EntityAddress.PostalCode = "00901-1234"
        Assert.Empty(validator.RecipientValid(employee, "w2"))
        Assert.Equal({"Validation ACA state|rstate"}, validator.RecipientValid(employee, "ACA").Keys)
    End Sub

    <Fact>
    Public Sub StateIdsAreSavedUpdatedDeletedAndPushedIntoFormRows()
        TestDatabase.Create()
        Dim host As New MdiHostVM
        Dim payer = TestDatabase.NewPayer(host, "Acme Corp", "12-3456789")
        ' The W-2 has state CA and no state ID yet.
        Dim w2 = AddW2(TestDatabase.NewRecipient(host, payer, "Ann", "Lee", "234-56-7890").Id, "CA")

        Dim vm As New StateCodeVM With {.FilerId = payer.Id, .StateCode = "CA", .StateID = "111-2222-3"}
        ' SaveStateCode stores the row. UpdateStateIdTaxForms then writes the ID into the payer's
        ' form rows for that state, and the test calls it after each save or update before reading
        ' the W-2.
        vm.SaveStateCode()
        vm.UpdateStateIdTaxForms()
        Dim stateIdOfW2 = Function() TestDatabase.Value("SELECT StateId1 FROM IrsFormDataW2 WHERE Id = " & w2).Trim()
        Assert.Equal("111-2222-3", stateIdOfW2())

        vm.StateID = "999-8888-7"
        vm.UpdateStateCode()
        vm.UpdateStateIdTaxForms()
        Assert.Equal("999-8888-7", stateIdOfW2())
        Dim rows = vm.GetStateCode()
        Assert.Equal({"Id", "StateCode", "StateID", "FilerID"}, rows.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName))
        ' Looking up the lowercase "ca" finds the CA row.
        Assert.Equal("999-8888-7", vm.GetStateByStateCode("ca", payer.Id).Rows(0)("StateID").ToString().Trim())

        ' Delete acts on SId, so it is set from the Id column of the stored row first. Afterwards
        ' both queries come back empty.
        vm.SId = CInt(rows.Rows(0)("Id"))
        vm.Delete()
        Assert.Equal(0, vm.GetStateCode().Rows.Count)
        Assert.Equal(0, vm.GetStateByStateCode("CA", payer.Id).Rows.Count)
    End Sub

    ''' <summary>
    ''' Opens Manage Payers &amp; Recipients, clicks New Payer, fills the Filer dialog while it is modal
    ''' (first with the name missing, which is refused) and saves; the payer is then in the list.
    ''' </summary>
    <Fact>
    Public Sub NewPayerIsSavedThroughTheDialogAndListed()
        TestDatabase.Create()
        Dim host As New MdiHostVM
        Dim manage As New ManagePayersAndRecipients(host)
        manage.Show()
        Dim refused As New List(Of String)
        ' step_ counts only the ticks that find the dialog while no message is open.
        Dim step_ = 0
        ' Saving may open a modal message, so the save is queued and the tick returns first.
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                ' A refusal message is checked first. Its lines are kept, it is closed, and the
                ' tick ends without touching the dialog behind it.
                Dim presenter = Application.OpenForms.OfType(Of MessagePresenter)().FirstOrDefault()
                If presenter IsNot Nothing Then
                    refused.AddRange(presenter.lstMessages.Items.Cast(Of String)())
                    presenter.Close()
                    Return
                End If
                Dim dialog = Application.OpenForms.OfType(Of Filer)().FirstOrDefault()
                If dialog Is Nothing Then Return
                step_ += 1
                ' Step 1 fills every field except the payer's name, so the save is refused with
                ' exactly one message.
                If step_ = 1 Then
                    dialog.optEIN.Checked = True
                    dialog.txtTaxId.Text = "12-3456789"
                    dialog.txtAddressLine1.Text = "1 Main St"
                    dialog.txtCity.Text = "Springfield"
                    dialog.cboCountry.SelectedValue = "US"
                    dialog.cboStateOrProvince.SelectedValue = "IL"
                    dialog.txtPostalCode.Text = "62701"
                    dialog.txtPhone.Text = "(555) 123-4567"
                    dialog.txtContactName.Text = "Pat Contact"
                    dialog.BeginInvoke(New MethodInvoker(AddressOf dialog.btnSave.PerformClick))
                ElseIf step_ = 2 Then
                    dialog.txtFilerName1.Text = "Acme Corp"
                    dialog.BeginInvoke(New MethodInvoker(AddressOf dialog.btnSave.PerformClick))
                Else
                    dialog.Close()
                End If
            End Sub
        timer.Start()
        ' The window is an MDI child of the hidden main window, so its button is clicked through OnClick.
        TestWindows.Click(manage.btnNewPayer)
        ' The click returns only once the dialog has closed, so the timer is stopped after it.
        timer.Stop()

        Assert.Equal({"Please enter the payer's name."}, refused)
        ' The grid is refreshed after the save and holds the one new payer.
        Assert.Equal(1, manage.dgvFiler.Rows.Count)
        Assert.Equal("Acme Corp", manage.dgvFiler.Rows(0).Cells("colFilerName").Value)
        Dim saved = New MasterPayersVm(host)
        saved.GetData()
        ' The state and country picked in the combo boxes were stored along with the name.
        Assert.Equal("IL", saved.Filers(0).EntityAddress.StateOrProvince)
        Assert.Equal("US", saved.Filers(0).EntityAddress.CountryCode)
        manage.Dispose()
        TestWindows.CloseMainWindow(Global.LanraNix.TaxSoftware.View.My.MyProject.Forms.MdiHost)
    End Sub
End Class
