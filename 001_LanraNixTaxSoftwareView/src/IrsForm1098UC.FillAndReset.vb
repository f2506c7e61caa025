' Copies the first row of the filer table and the first row of the tax table into the current
' recipient view model and the form's text boxes, and clears those boxes again on reset. FillData
' handles payer and recipient identity; FillTaxData handles the mortgage amounts, flags and
' descriptions, using GetNumEmpty to format money. The bChange flag is shared state: the change
' handlers set it, while the reset and Load code clear it after their own edits. The reset
' routines differ in what they keep, so the correction path can clear amounts while keeping the
' corrected flag, account number and transaction id.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1098UC
    Inherits UserControl

#Region "Fill Data And Validion Function"


    ''' <summary>
    ''' Writes each value into the view model first and then shows it from the view model, so the
    ''' model and the boxes agree. Missing parent objects are created on demand so the later
    ''' property writes never hit Nothing.
    ''' </summary>
    Private Sub FillData()
        'The main rule of filling data is just rely on 
        'VM.CurrRecipientVM
        'Always

        'Here just make sure its Parent Objects are not null, create them

        If _VM.CurrRecipientVM Is Nothing Then _VM.CurrRecipientVM = New RecipientVM

        'Fill controls with corresponding VM Properties



#Region " Filer parts"


        ' Only row 0 is read. If the table has no rows, the filer boxes keep whatever text they
        ' already had.
        If _BaseIrsFormVM.DtFiler.Rows.Count > 0 Then
            If _VM.CurrRecipientVM.ParentFilerVM Is Nothing Then
                _VM.CurrRecipientVM.ParentFilerVM = New FilerVM
            End If

            ' The stored tax id is decrypted before it is kept in the model and shown.
            _VM.CurrRecipientVM.ParentFilerVM.TaxId = CType(DataEncryption.Decrypt(_BaseIrsFormVM.DtFiler.Rows(0)("TaxId").ToString), String)
            _VM.CurrRecipientVM.ParentFilerVM.EntityName1 = _BaseIrsFormVM.DtFiler.Rows(0)("EntityName1").ToString
            _VM.CurrRecipientVM.ParentFilerVM.EntityName2 = _BaseIrsFormVM.DtFiler.Rows(0)("EntityName2").ToString
            txtFederalNum.Text = _VM.CurrRecipientVM.ParentFilerVM.TaxId
            ' The two name parts are joined with one space, so an empty second part leaves a
            ' trailing space.
            txtFilerName.Text = _VM.CurrRecipientVM.ParentFilerVM.EntityName1 & " " & _VM.CurrRecipientVM.ParentFilerVM.EntityName2
            If _VM.CurrRecipientVM.ParentFilerVM.EntityAddress Is Nothing Then _VM.CurrRecipientVM.ParentFilerVM.EntityAddress = New AddressInfo
            _VM.CurrRecipientVM.ParentFilerVM.EntityAddress.AddressLine1 = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = _VM.CurrRecipientVM.ParentFilerVM.EntityAddress.AddressLine1
            _VM.CurrRecipientVM.ParentFilerVM.EntityAddress.AddressLine2 = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = _VM.CurrRecipientVM.ParentFilerVM.EntityAddress.AddressLine2
            _VM.CurrRecipientVM.ParentFilerVM.EntityAddress.City = _BaseIrsFormVM.DtFiler.Rows(0)("AddressCity").ToString
            _VM.CurrRecipientVM.ParentFilerVM.EntityAddress.StateOrProvince = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            _VM.CurrRecipientVM.ParentFilerVM.EntityAddress.PostalCode = _BaseIrsFormVM.DtFiler.Rows(0)("AddressPostalCode").ToString
            _VM.CurrRecipientVM.ParentFilerVM.EntityAddress.CountryCode = _BaseIrsFormVM.DtFiler.Rows(0)("AddressCountryCode").ToString
            Dim strCountry As String
            ' UCase makes the check case-insensitive, so "us" also counts as domestic. Any other
            ' code, including an empty one, adds the country name looked up by _VM.GetCountry.
            If UCase(_VM.CurrRecipientVM.ParentFilerVM.EntityAddress.CountryCode) <> "US" Then
                strCountry = ", " & _VM.GetCountry(_VM.CurrRecipientVM.ParentFilerVM.EntityAddress.CountryCode) & ", "
            Else
                strCountry = ""
            End If
            ' For a foreign filer, the country goes between the state and the postal code. For
            ' example, City "Toronto", State "ON", Postal "M5V" and country name "Canada" give
            ' "Toronto, ON , Canada, M5V".
            txtFilerAddressCityStateZip.Text = _VM.CurrRecipientVM.ParentFilerVM.EntityAddress.City & ", " & _VM.CurrRecipientVM.ParentFilerVM.EntityAddress.StateOrProvince & " " & strCountry & _VM.CurrRecipientVM.ParentFilerVM.EntityAddress.PostalCode
            If _VM.CurrRecipientVM.ParentFilerVM.Phone Is Nothing Then _VM.CurrRecipientVM.ParentFilerVM.Phone = New PhoneNumberVM
            _VM.CurrRecipientVM.ParentFilerVM.Phone.Number = _BaseIrsFormVM.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = _VM.CurrRecipientVM.ParentFilerVM.Phone.Number
            _VM.CurrRecipientVM.ParentFilerVM.KindOfPayer = _BaseIrsFormVM.DtFiler.Rows(0)("CompKindOfPayer").ToString
            _VM.CurrRecipientVM.ParentFilerVM.KindOfEmployer = _BaseIrsFormVM.DtFiler.Rows(0)("CompKindOfEmployer").ToString
            ' CInt throws if filerId is empty or not numeric, so the filer row must carry a valid
            ' id.
            _VM.CurrRecipientVM.ParentFilerVM.Id = CInt(_BaseIrsFormVM.DtFiler.Rows(0)("filerId").ToString)

        End If

#End Region

#Region "Taxpayer Parts"

        If _BaseIrsFormVM.DtTax.Rows.Count > 0 Then


            ' ParentCompany and EntityName2 both come from the EntityName2 column, and the company
            ' box shows that value.
            _VM.CurrRecipientVM.ParentCompany = _BaseIrsFormVM.DtTax.Rows(0)("EntityName2").ToString
            _VM.CurrRecipientVM.EntityName2 = _BaseIrsFormVM.DtTax.Rows(0)("EntityName2").ToString
            txtCompanyName.Text = _VM.CurrRecipientVM.ParentCompany
            _VM.CurrRecipientVM.TaxId = CType(DataEncryption.Decrypt(_BaseIrsFormVM.DtTax.Rows(0)("TaxId").ToString), String)
            txtTaxpayerNo.Text = _VM.CurrRecipientVM.TaxId

            _VM.CurrRecipientVM.PersonNameFirst = _BaseIrsFormVM.DtTax.Rows(0)("PersNameFirst").ToString
            txtRecipientNameFirst.Text = _VM.CurrRecipientVM.PersonNameFirst.ToString
            _VM.CurrRecipientVM.PersonNameMiddle = _BaseIrsFormVM.DtTax.Rows(0)("PersNameMiddle").ToString
            txtRecipientNameMiddleInitial.Text = _VM.CurrRecipientVM.PersonNameMiddle.ToString
            _VM.CurrRecipientVM.PersonNameLast = _BaseIrsFormVM.DtTax.Rows(0)("PersNameLast").ToString
            txtRecipientNameLast.Text = _VM.CurrRecipientVM.PersonNameLast.ToString
            _VM.CurrRecipientVM.PersonNameSuffix = _BaseIrsFormVM.DtTax.Rows(0)("PersNameSuffix").ToString
            txtRecipientNameSuffix.Text = _VM.CurrRecipientVM.PersonNameSuffix.ToString

            If _VM.CurrRecipientVM.EntityAddress Is Nothing Then _VM.CurrRecipientVM.EntityAddress = New AddressInfo
            _VM.CurrRecipientVM.EntityAddress.AddressLine1 = _BaseIrsFormVM.DtTax.Rows(0)("AddressStreetLine1").ToString
            txtRecipientAddressLine1.Text = _VM.CurrRecipientVM.EntityAddress.AddressLine1.ToString

            _VM.CurrRecipientVM.EntityAddress.AddressLine2 = _BaseIrsFormVM.DtTax.Rows(0)("AddressStreetLine2").ToString
            txtRecipientAddressLine2.Text = _VM.CurrRecipientVM.EntityAddress.AddressLine2.ToString
            _VM.CurrRecipientVM.EntityAddress.CountryCode = _BaseIrsFormVM.DtTax.Rows(0)("AddressCountryCode").ToString
            _VM.CurrRecipientVM.EntityAddress.City = _BaseIrsFormVM.DtTax.Rows(0)("AddressCity").ToString
            _VM.CurrRecipientVM.EntityAddress.StateOrProvince = _BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString
            _VM.CurrRecipientVM.EntityAddress.PostalCode = _BaseIrsFormVM.DtTax.Rows(0)("AddressPostalCode").ToString

            _VM.CurrRecipientVM.EntityAddress.CountryCode = _BaseIrsFormVM.DtTax.Rows(0)("AddressCountryCode").ToString

            ' This reads the country code straight from the row, which holds the same value just
            ' stored in the model.
            If UCase(_BaseIrsFormVM.DtTax.Rows(0)("AddressCountryCode").ToString) <> "US" Then
                Dim CountryName = ", " + _VM.GetCountry(_VM.CurrRecipientVM.EntityAddress.CountryCode)
                txtRecipientAddressCityStateZip.Text = _BaseIrsFormVM.DtTax.Rows(0)("AddressCity").ToString + ", " + _BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString + ", " +
                                                        _BaseIrsFormVM.DtTax.Rows(0)("AddressPostalCode").ToString + CountryName
            Else
                txtRecipientAddressCityStateZip.Text = _BaseIrsFormVM.DtTax.Rows(0)("AddressCity").ToString + ", " + _BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString + " " +
                                                        _BaseIrsFormVM.DtTax.Rows(0)("AddressPostalCode").ToString
            End If
            ' Removes the gap left by an empty state in the foreign layout. For example, "Paris, ,
            ' 75001, France" becomes "Paris, 75001, France". The US layout never contains " ,".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            ' Both ids go through CInt, so empty or non-numeric RecipientId or Id columns throw
            ' here.
            _VM.RecipientId = CInt(_BaseIrsFormVM.DtTax.Rows(0)("RecipientId").ToString)
            _VM.CurrRecipientVM.Id = CInt(_BaseIrsFormVM.DtTax.Rows(0)("Id").ToString)
            ' Unlike the address, Phone is not created here, so it must already exist on the
            ' recipient model.
            _VM.CurrRecipientVM.Phone.Number = _BaseIrsFormVM.DtTax.Rows(0)("Phone").ToString

            ' ControlId is only a fallback. An account number already in the box, for example one
            ' set by FillTaxData from AccountNumber, is kept.
            If String.IsNullOrEmpty(txtAccontNum.Text) Then txtAccontNum.Text = _BaseIrsFormVM.DtTax.Rows(0)("ControlId").ToString ' Account Num came from Control Id
        End If

#End Region

    End Sub
    ''' <summary>
    ''' Returns an empty string for empty input, so blank amounts stay blank instead of showing
    ''' 0.00. Otherwise it strips existing commas before converting, so already formatted text can
    ''' be formatted again; for example, "1,234.5" becomes "1234.5" and is shown as "1,234.50". Text
    ''' that CDec cannot convert throws.
    ''' </summary>
    Public Function GetNumEmpty(ByVal DBDataNum As String) As String
        If String.IsNullOrEmpty(DBDataNum) Then
            Return ""
        Else
            DBDataNum = Replace(DBDataNum, ",", String.Empty)
            Return CDec(DBDataNum).ToString("#,###,###,##0.00")
        End If
    End Function
#End Region

    ''' <summary>
    ''' Used when no recipient is selected: it disables the whole control, clears both payer and tax
    ''' fields, and leaves the form marked as unchanged.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        'Disable it and reset all of its data
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        ' Clearing the boxes can raise the change handlers that set bChange, so the flag is reset
        ' last.
        bChange = False
    End Sub

    ''' <summary>
    ''' Clears only the displayed text. The view model keeps its values, and FillData overwrites
    ''' them on the next fill.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        'Only reset User Input Data
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtFederalNum.Text = String.Empty

        txtCompanyName.Text = String.Empty

        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty


        txtTaxpayerNo.Text = String.Empty

        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub
    ''' <summary>
    ''' Also clears the corrected flag, the account number and _VM.TransId, so no earlier
    ''' transaction stays attached.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAccontNum.Text = String.Empty
        chkHasSameAddress.CheckState = CheckState.Unchecked
        txtMortage.Text = String.Empty
        txtOutStandingMor.Text = String.Empty
        dtpOrigination.Text = String.Empty
        txtRefundOverpaid.Text = String.Empty
        txtMortgageIns.Text = String.Empty
        txtPointPaid.Text = String.Empty
        txtPropetyDescription1.Text = String.Empty
        txtPropetyDescription2.Text = String.Empty
        txtPropetyDescription3.Text = String.Empty
        txtPropetyDescription4.Text = String.Empty
        txtMortgagedNum.Text = String.Empty
        txtOther1.Text = String.Empty
        txtOther2.Text = String.Empty
        _VM.TransId = String.Empty
    End Sub
    ''' <summary>
    ''' Same as ResetTaxData except that chkIsCorrected, txtAccontNum and _VM.TransId are left as
    ''' they are. A correction can then clear the amounts while keeping the transaction it belongs
    ''' to.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        chkHasSameAddress.CheckState = CheckState.Unchecked
        txtMortage.Text = String.Empty
        txtOutStandingMor.Text = String.Empty
        dtpOrigination.Text = String.Empty
        txtRefundOverpaid.Text = String.Empty
        txtMortgageIns.Text = String.Empty
        txtPointPaid.Text = String.Empty
        txtPropetyDescription1.Text = String.Empty
        txtPropetyDescription2.Text = String.Empty
        txtPropetyDescription3.Text = String.Empty
        txtPropetyDescription4.Text = String.Empty
        txtMortgagedNum.Text = String.Empty
        txtOther1.Text = String.Empty
        txtOther2.Text = String.Empty
    End Sub

#Region " Click and change event needed to handle "
    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' Builds the path from the application folder, _VM.StrFolder and _VM.F1098Instruction,
        ' then lets Process.Start open the file with its associated program.
        Process.Start(My.Application.Info.DirectoryPath + "\" + _VM.StrFolder + "\" + _VM.F1098Instruction)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' These three handlers have no Handles clause, so they only mark the form as edited once they
    ''' are attached to controls, for example by SetEventHandlers.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        bChange = True
    End Sub

    Private Sub ComboBox_SelectedValueChanged(sender As Object, e As EventArgs)
        bChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        bChange = True
    End Sub

    ''' <summary>
    ''' Strips thousands separators, then reformats the amount through ValidationList.FormatNumber,
    ''' passing whether the form is marked corrected. MaxLength is set on each leave, so typing is
    ''' limited to 16 characters from then on.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim tbAmt As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim strCorAmount = tbAmt.Text
        tbAmt.MaxLength = 16
        strCorAmount = Replace(strCorAmount, ",", String.Empty)

        If chkIsCorrected.Checked Then
            tbAmt.Text = ValidationList.FormatNumber(strCorAmount, True)
        Else
            tbAmt.Text = ValidationList.FormatNumber(strCorAmount, False)
        End If

    End Sub

    ''' <summary>
    ''' Does nothing when the tax table is empty. Otherwise it enables the void box and shows row 0.
    ''' </summary>
    Private Sub FillTaxData()
        If _BaseIrsFormVM.DtTax.Rows.Count > 0 Then
            chkIsVoid.Enabled = True
            ' CBool needs IsCorrected, IsVoid and IsSameAddress to hold convertible values; a null
            ' database value in any of them throws here.
            chkIsCorrected.CheckState = If(CBool(_BaseIrsFormVM.DtTax.Rows(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)

            _VM.RecipientId = CInt(_BaseIrsFormVM.DtTax.Rows(0)("RecipientId").ToString)
            ' TransId comes from the ClientId column, and ResetTaxData clears it again.
            _VM.TransId = _BaseIrsFormVM.DtTax.Rows(0)("ClientId").ToString

            chkIsVoid.CheckState = If(CBool(_BaseIrsFormVM.DtTax.Rows(0)("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            chkHasSameAddress.CheckState = If(CBool(_BaseIrsFormVM.DtTax.Rows(0)("IsSameAddress")), CheckState.Checked, CheckState.Unchecked)
            txtMortage.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("AmtMortgageInterest").ToString)
            txtOutStandingMor.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("AmtOutstanding").ToString)
            ' An empty date leaves the picker as it was. Otherwise the stored value is parsed and
            ' shown as MM/dd/yyyy in every culture, for example "03/07/2021".
            If Not String.IsNullOrEmpty(_BaseIrsFormVM.DtTax.Rows(0)("OriginationDate").ToString) Then
                dtpOrigination.Text = CDate(_BaseIrsFormVM.DtTax.Rows(0)("OriginationDate").ToString).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
            End If
            txtRefundOverpaid.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("AmtOverPaid").ToString)
            txtMortgageIns.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("AmtInsurance").ToString)
            txtPointPaid.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0)("AmtPointPaid").ToString)
            txtPropetyDescription1.Text = _BaseIrsFormVM.DtTax.Rows(0)("PropertyDesc1").ToString.Trim
            txtPropetyDescription2.Text = _BaseIrsFormVM.DtTax.Rows(0)("PropertyDesc2").ToString.Trim
            txtPropetyDescription3.Text = _BaseIrsFormVM.DtTax.Rows(0)("PropertyDesc3").ToString.Trim
            txtPropetyDescription4.Text = _BaseIrsFormVM.DtTax.Rows(0)("PropertyDesc4").ToString.Trim
            txtMortgagedNum.Text = _BaseIrsFormVM.DtTax.Rows(0)("NumberOfMortgage").ToString
            txtOther1.Text = _BaseIrsFormVM.DtTax.Rows(0)("Other1").ToString.Trim
            txtOther2.Text = _BaseIrsFormVM.DtTax.Rows(0)("Other2").ToString.Trim
            ' The grand Data 1098
            txtAccontNum.Text = _BaseIrsFormVM.DtTax.Rows(0)("AccountNumber").ToString


            ' The date picker text is reset to black whenever a row was loaded, even if its date
            ' stayed empty.
            dtpOrigination.ForeColor = Color.Black
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Applies the shared colour styling first, then clears bChange before SetEventHandlers, so no
    ''' change is recorded before the handlers are attached.
    ''' </summary>
    Private Sub IrsFor1098UC_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call LanraNix.Utilities.View.WinForms.Style.ChangeFormColors(Me)
        Call LanraNix.Utilities.View.WinForms.Style.ChangeControlColors(Me)
        bChange = False

        SetEventHandlers()
        ' The form year shown is the tax year of the software held on the base view model.
        lblFormYear.Text = ViewModel._BaseVM.SoftwareTaxYear
    End Sub
End Class
