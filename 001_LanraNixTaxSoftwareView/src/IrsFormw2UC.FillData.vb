' Loads one W-2 entry from the filer and recipient data tables into both the current recipient
' view model and the on-screen boxes, and handles the control's input and reset events. FillData
' copies the first row of DtFiler into the parent filer model and then the first row of DtTax into
' the recipient, creating any missing model objects and decrypting both tax IDs. If the filer's
' payer or employer kind is still blank, it opens the filer dialog modally and then reloads and
' redisplays the payer data. The change handlers raise BChange, which the load handler clears
' before calling SetEventHandlers. Amount boxes accept only digits, backspace and periods, and are
' reformatted when focus leaves them.
Imports System.ServiceModel
Imports LanraNix.TaxSoftware.EfileService
Imports DT = LanraNix.TaxSoftware.ViewModel.DataColumnUtils
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Abstract
Imports LanraNix.TaxSoftware.DefTableAdapters
Imports LanraNix.Utilities.View.WinForms
Partial Public Class IrsFormw2UC
    Inherits UserControl

#Region "FillData"
    ''' <summary>
    ''' Reads only row 0 of each table; an empty table skips its whole block and leaves the model
    ''' and boxes as they were. The filer block runs first because the state lookup and the final
    ''' kind-of-payer check both read what it stored.
    ''' </summary>
    Private Sub FillData()

        ' Created on demand so every later assignment has a target even on a first load.
        If _VM.CurrRecipientVm Is Nothing Then
            _VM.CurrRecipientVm = New RecipientVM
        End If

        If _BaseIrsFormVM.DtFiler.Rows.Count > 0 Then
            If _VM.CurrRecipientVm.ParentFilerVm Is Nothing Then
                _VM.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If

            ' TaxId is stored encrypted in the table and is decrypted before it reaches the model
            ' and txtFilerEIN.
            _VM.CurrRecipientVm.ParentFilerVm.TaxId = Utilities.DataEncryption.Decrypt(_BaseIrsFormVM.DtFiler.Rows(0)("TaxId").ToString)
            _VM.CurrRecipientVm.ParentFilerVm.EntityName1 = _BaseIrsFormVM.DtFiler.Rows(0)("EntityName1").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityName2 = _BaseIrsFormVM.DtFiler.Rows(0)("EntityName2").ToString
            txtFilerEIN.Text = _VM.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with one space, so an empty EntityName2 leaves a
            ' trailing space in the box.
            txtFilerName.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + _VM.CurrRecipientVm.ParentFilerVm.EntityName2

            If _VM.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                _VM.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            End If

            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1

            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2

            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.City = _BaseIrsFormVM.DtFiler.Rows(0)("AddressCity").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = _BaseIrsFormVM.DtFiler.Rows(0)("AddressCountryCode").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = _BaseIrsFormVM.DtFiler.Rows(0)("AddressPostalCode").ToString

            Dim countryName As String
            ' The comparison is case-insensitive. A non-US code puts the country name from
            ' GetCountry between state and postal code, giving "City, ST , <name>, Postal"; "US"
            ' gives "Austin, TX 78701".
            If UCase(_VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                countryName = ", " + _VM.GetCountry(_VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) + ", "
            Else
                countryName = ""
            End If

            txtFilerAddressCityStateZip.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.City + ", " +
                                               _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince + " " +
                                               countryName +
                                               _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            If _VM.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                _VM.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVM
            End If

            _VM.CurrRecipientVm.ParentFilerVm.Phone.Number = _BaseIrsFormVM.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = _VM.CurrRecipientVm.ParentFilerVm.Phone.Number

            ' These two values are the ones tested at the end of FillData to decide whether the
            ' filer dialog must open.
            _VM.CurrRecipientVm.ParentFilerVm.KindOfPayer = _BaseIrsFormVM.DtFiler.Rows(0)("CompKindOfPayer").ToString
            _VM.CurrRecipientVm.ParentFilerVm.KindOfEmployer = _BaseIrsFormVM.DtFiler.Rows(0)("CompKindOfEmployer").ToString
            _VM.CurrRecipientVm.ParentFilerVm.Id = _BaseIrsFormVM.DtFiler.Rows(0)("filerId").ToString
        End If

        If _BaseIrsFormVM.DtTax.Rows.Count > 0 Then
            ' ParentCompany and EntityName2 both come from the same EntityName2 column.
            _VM.CurrRecipientVm.ParentCompany = _BaseIrsFormVM.DtTax.Rows(0)("EntityName2").ToString
            _VM.CurrRecipientVm.EntityName2 = _BaseIrsFormVM.DtTax.Rows(0)("EntityName2").ToString
            _VM.CurrRecipientVm.IsTaxIdSsn = _BaseIrsFormVM.DtTax.Rows(0)("IsTaxIdSsn").ToString
            _VM.CurrRecipientVm.TaxId = Utilities.DataEncryption.Decrypt(_BaseIrsFormVM.DtTax.Rows(0)("TaxId").ToString)
            txtRecipientSSN.Text = _VM.CurrRecipientVm.TaxId

            _VM.CurrRecipientVm.PersonNameFirst = _BaseIrsFormVM.DtTax.Rows(0)("PersNameFirst").ToString
            txtRecipientNameFirst.Text = _VM.CurrRecipientVm.PersonNameFirst.ToString

            _VM.CurrRecipientVm.PersonNameMiddle = _BaseIrsFormVM.DtTax.Rows(0)("PersNameMiddle").ToString
            txtRecipientNameMiddleInitial.Text = _VM.CurrRecipientVm.PersonNameMiddle.ToString

            _VM.CurrRecipientVm.PersonNameLast = _BaseIrsFormVM.DtTax.Rows(0)("PersNameLast").ToString
            txtRecipientNameLast.Text = _VM.CurrRecipientVm.PersonNameLast.ToString

            _VM.CurrRecipientVm.PersonNameSuffix = _BaseIrsFormVM.DtTax.Rows(0)("PersNameSuffix").ToString
            txtRecipientNameSuffix.Text = _VM.CurrRecipientVm.PersonNameSuffix.ToString

            _VM.CurrRecipientVm.Phone.Number = _BaseIrsFormVM.DtTax.Rows(0)("Phone").ToString

            If _VM.CurrRecipientVm.EntityAddress Is Nothing Then
                _VM.CurrRecipientVm.EntityAddress = New AddressInfo
            End If

            _VM.CurrRecipientVm.EntityAddress.AddressLine1 = _BaseIrsFormVM.DtTax.Rows(0)("AddressStreetLine1").ToString
            txtRecipientAddressLine1.Text = _VM.CurrRecipientVm.EntityAddress.AddressLine1.ToString

            _VM.CurrRecipientVm.EntityAddress.AddressLine2 = _BaseIrsFormVM.DtTax.Rows(0)("AddressStreetLine2").ToString
            txtRecipientAddressLine2.Text = _VM.CurrRecipientVm.EntityAddress.AddressLine2.ToString

            _VM.CurrRecipientVm.EntityAddress.City = _BaseIrsFormVM.DtTax.Rows(0)("AddressCity").ToString
            _VM.CurrRecipientVm.EntityAddress.StateOrProvince = _BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString
            _VM.CurrRecipientVm.EntityAddress.PostalCode = _BaseIrsFormVM.DtTax.Rows(0)("AddressPostalCode").ToString
            _VM.CurrRecipientVm.EntityAddress.CountryCode = _BaseIrsFormVM.DtTax.Rows(0)("AddressCountryCode").ToString
            _VM.CurrRecipientVm.EntityAddress.CountryCode = _BaseIrsFormVM.DtTax.Rows(0)("AddressCountryCode").ToString

            Dim countryName As String
            ' The recipient layout differs from the filer's: for a non-US address, the country
            ' name follows the postal code, as in "City, ST, Postal, <name>".
            If UCase(_BaseIrsFormVM.DtTax.Rows(0)("AddressCountryCode").ToString) <> "US" Then
                countryName = ", " + _VM.GetCountry(_VM.CurrRecipientVm.EntityAddress.CountryCode)

                txtRecipientAddressCityStateZip.Text = _BaseIrsFormVM.DtTax.Rows(0)("AddressCity").ToString + ", " +
                _BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString + ", " +
                _BaseIrsFormVM.DtTax.Rows(0)("AddressPostalCode").ToString + countryName
            Else
                txtRecipientAddressCityStateZip.Text = _BaseIrsFormVM.DtTax.Rows(0)("AddressCity").ToString + ", " +
                _BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString + " " +
                _BaseIrsFormVM.DtTax.Rows(0)("AddressPostalCode").ToString
            End If

            ' Removing every " ," drops the empty slot a blank part leaves. For example, a blank
            ' postal code turns "Paris, IDF, , <name>" into "Paris, IDF, <name>".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            ' The table's RecipientId goes to the form model, while its Id column becomes the
            ' recipient's own Id.
            _VM.RecipientId = _BaseIrsFormVM.DtTax.Rows(0)("RecipientId").ToString
            _VM.CurrRecipientVm.Id = _BaseIrsFormVM.DtTax.Rows(0)("Id").ToString

            ' Check for State/StateProfile
            If _BaseIrsFormVM.DtFiler.Rows.Count > 0 Then
                ' Runs only when a filer row exists, because the lookup is scoped by filerId as
                ' well as the trimmed state code.
                Dim dt = (New StateCodeVM).GetStateByStateCode(_BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString.Trim,
                                                                     _BaseIrsFormVM.DtFiler.Rows(0)("filerId").ToString)

                ' The state code and state ID are filled only when box 1 is still empty, a
                ' matching state exists and the country is US, so values already in the box are
                ' kept.
                If txtStateCode1.Text = "" AndAlso dt.Rows.Count > 0 AndAlso _BaseIrsFormVM.DtTax.Rows(0)("AddressCountryCode").ToString.ToUpper.Trim = "US" Then
                    txtStateCode1.Text = _BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString.ToUpper.Trim
                    txtStateId1.Text = dt.Rows(0)("StateID").ToString.Trim
                End If
            End If

            ' The stored ControlId is used only when no control number is already shown.
            If String.IsNullOrEmpty(txtControlNumber.Text) Then
                txtControlNumber.Text = _BaseIrsFormVM.DtTax.Rows(0)("ControlId").ToString
            End If
        End If

        ' This runs whenever a parent filer exists. If either classification is blank, an
        ' error is shown and the filer dialog opens. Afterwards the payer data is reloaded and the
        ' fields are refreshed. The values are not checked again.
        If _VM.CurrRecipientVm.ParentFilerVm IsNot Nothing AndAlso (String.IsNullOrWhiteSpace(_VM.CurrRecipientVm.ParentFilerVm.KindOfPayer) OrElse String.IsNullOrWhiteSpace(_VM.CurrRecipientVm.ParentFilerVm.KindOfEmployer)) Then
            MsgBox("'Kind of Payer' and 'Kind of Employer' are required to file Form W-2.", vbCritical, "W-2")
            ' The dialog is built for the same filer Id, so what the user saves there is what
            ' RetrievePayerData reads back below.
            Dim f As FilerVm = New FilerVm(_currMdiHostVm, _VM.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
            Dim frm As New Filer(_currMdiHostVm, f, Nothing, Filer.EntityTypeEnum.FFiler)
            ' Both combos are bound to Key/Value pairs from the enum descriptions, showing Value
            ' and storing Key; the binding is set up before frm.GetData is called.
            With frm.cboKindOfPayer
                .DataSource = Utilities.EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
                .DisplayMember = "Value"
                .ValueMember = "Key"
            End With
            With frm.cboKindOfEmployer
                .DataSource = Utilities.EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
                .DisplayMember = "Value"
                .ValueMember = "Key"
            End With
            frm.GetData()
            frm.StartPosition = FormStartPosition.CenterParent
            frm.ShowDialog(Me)
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
            ' explicitly.
            frm.Dispose()
            ' The payer is reloaded by Id and FillPayerData redraws it, so the boxes show whatever
            ' the dialog saved.
            _VM.RetrievePayerData(_VM.CurrRecipientVm.ParentFilerVm.Id)
            FillPayerData()
        End If


    End Sub
#End Region

    Private Sub IrsFormw2cUC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Change color
        Style.ChangeFormColors(Me)

        'Change control color
        Style.ChangeControlColors(Me)

        ' Cleared before SetEventHandlers runs, so each load starts with no recorded change.
        BChange = False

        SetEventHandlers()

        lblFormYear.Text = _VM.SoftwareTaxYear

    End Sub

    ''' <summary>
    ''' Shared by the control itself and every amount box. Char.IsNumber also passes non-ASCII
    ''' numerals, and nothing limits how many periods are typed. Minus signs and commas are dropped,
    ''' so negatives and grouped numbers can't be typed.
    ''' </summary>
    Private Sub IrsFormW2UC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
               Handles _
               MyBase.KeyPress,
               txtFedIncomeTWH.KeyPress,
               txtMedicareWagesTips.KeyPress,
               txtMedicareTWH.KeyPress,
               txtSSWages.KeyPress,
               txtSSTips.KeyPress,
               txtSSTWH.KeyPress,
               txtAllocatedTips.KeyPress,
               txtWages.KeyPress,
               txtDependentCareBenefits.KeyPress,
               txtNonqualifiedPlans.KeyPress,
               txtAmtA.KeyPress,
               txtAmtB.KeyPress,
               txtAmtC.KeyPress,
               txtAmtD.KeyPress,
               txtOtherAmt1.KeyPress,
               txtOtherAmt2.KeyPress,
               txtOtherAmt3.KeyPress,
               txtStateWages1.KeyPress,
               txtStateWages2.KeyPress,
               txtStateIncomeTax1.KeyPress,
               txtStateIncomeTax2.KeyPress,
               txtLocalWages1.KeyPress,
               txtLocalWages2.KeyPress,
               txtLocalIncomeTax1.KeyPress,
               txtLocalIncomeTax2.KeyPress
        If Char.IsNumber(e.KeyChar) OrElse e.KeyChar = vbBack OrElse e.KeyChar = "." Then
        Else
            ' Setting Handled stops the character from reaching the box, so the keystroke is
            ' discarded.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns the tax part of the form to blank. Each code combo is set to its first item, which
    ''' needs at least one item or SelectedIndex throws. TransId is cleared with the boxes.
    ''' </summary>
    Private Sub ResetTaxData()
        cbIsVoid.Enabled = False
        ' False converts to 0, which is CheckState.Unchecked.
        cbIsVoid.CheckState = False
        txtControlNumber.Text = String.Empty
        txtWages.Text = String.Empty
        txtFedIncomeTWH.Text = String.Empty
        txtSSWages.Text = String.Empty
        txtSSTWH.Text = String.Empty
        txtMedicareWagesTips.Text = String.Empty
        txtMedicareTWH.Text = String.Empty
        txtSSTips.Text = String.Empty
        txtAllocatedTips.Text = String.Empty
        txtVerificationCode.Text = String.Empty
        txtDependentCareBenefits.Text = String.Empty
        txtNonqualifiedPlans.Text = String.Empty
        cbbCodeA.SelectedIndex = 0
        txtAmtA.Text = String.Empty
        cbbCodeB.SelectedIndex = 0
        txtAmtB.Text = String.Empty
        cbbCodeC.SelectedIndex = 0
        txtAmtC.Text = String.Empty
        cbbCodeD.SelectedIndex = 0
        txtAmtD.Text = String.Empty
        cbIsStatutoryEmployee.CheckState = CheckState.Unchecked
        cbIsRetirementPlan.CheckState = CheckState.Unchecked
        cbIsThirdPartySickPay.CheckState = CheckState.Unchecked

        txtOtherLine1.Text = String.Empty
        txtOtherAmt1.Text = String.Empty

        txtOtherLine2.Text = String.Empty
        txtOtherAmt2.Text = String.Empty

        txtOtherLine3.Text = String.Empty
        txtOtherAmt3.Text = String.Empty

        txtStateCode1.Text = String.Empty
        txtStateCode2.Text = String.Empty

        txtStateId1.Text = String.Empty
        txtStateId2.Text = String.Empty

        txtStateWages1.Text = String.Empty
        txtStateWages2.Text = String.Empty

        txtStateIncomeTax1.Text = String.Empty
        txtStateIncomeTax2.Text = String.Empty

        txtLocalWages1.Text = String.Empty
        txtLocalWages2.Text = String.Empty

        txtLocalIncomeTax1.Text = String.Empty
        txtLocalIncomeTax2.Text = String.Empty

        txtLocalityName1.Text = String.Empty
        txtLocalityName2.Text = String.Empty

        _VM.TransId = String.Empty
    End Sub

    Private Sub lbInstruction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
               Handles lblInstruction.Click
        ' The path is the application folder, then StrFolder, then the Fw2Instruction name.
        ' Process.Start hands the file to whatever program the system associates with it.
        Process.Start(My.Application.Info.DirectoryPath & "\" & _VM.StrFolder & "\" & _VM.Fw2Instruction)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' None of the three change handlers has a Handles clause; each only sets BChange, so any edit
    ''' marks the form changed.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        'Change
        BChange = True
    End Sub
    Private Sub ComboBox_SelectedValueChanged(sender As Object, e As EventArgs)
        'Change
        BChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        'Change
        BChange = True
    End Sub

    ''' <summary>
    ''' Runs when focus leaves an amount box. The sender is cast to TextBox, so only text boxes can
    ''' be attached to it.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim obTextBox As TextBox = sender

        Dim strValue = obTextBox.Text
        ' MaxLength limits only what is typed afterwards; it does not shorten the text already in
        ' the box.
        obTextBox.MaxLength = 16
        ' Commas are stripped before formatting, so "1,234.5" is passed on as "1234.5".
        strValue = Replace(strValue, ",", String.Empty)

        obTextBox.Text = ValidationList.FormatNumber(strValue, True)

    End Sub
End Class
