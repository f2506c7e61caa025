' Fills and clears the fields of this form control. FillData copies row 0 of the filer table and
' row 0 of the tax table from _BaseIrsFormVM into _VM.CurrRecipientVm, creating any missing child
' objects. It mirrors each value into its text box, decrypting tax IDs and building the
' city/state/postal lines along the way. ResetWithoutRecipient clears every field and disables the
' control. ResetTaxDataForCorrection clears only the amount, state and local fields, keeping the
' account number, the corrected box and _VM.TransId. The change handlers set the shared bChange
' flag, which ResetWithoutRecipient clears last.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.WinForms
Imports System
Imports LanraNix.TaxSoftware.UpdateCheck

Partial Public Class IrsForm1099RUC
    Inherits System.Windows.Forms.UserControl

#Region "Methods"
    ''' <summary>
    ''' Only row 0 of each table is read, and any later rows are ignored. Each value is written to
    ''' the view model first and then copied into its text box, so the control and
    ''' _VM.CurrRecipientVm agree after the call.
    ''' </summary>
    Private Sub FillData()

        ' A recipient object must exist before either block below assigns into it or its nested
        ' filer and address objects.
        If _VM.CurrRecipientVm Is Nothing Then _VM.CurrRecipientVm = New RecipientVM

        ' When DtFiler is empty the filer fields and view model are left as they were rather than
        ' cleared.
        If _BaseIrsFormVM.DtFiler.Rows.Count > 0 Then
            If _VM.CurrRecipientVm.ParentFilerVm Is Nothing Then _VM.CurrRecipientVm.ParentFilerVm = New FilerVm
            ' The tax ID is stored encrypted in the table and is decrypted before it goes into
            ' both the view model and txtFederalNum.
            _VM.CurrRecipientVm.ParentFilerVm.TaxId = CStr(LanraNix.Utilities.DataEncryption.Decrypt(_BaseIrsFormVM.DtFiler.Rows(0)("TaxId").ToString()))
            _VM.CurrRecipientVm.ParentFilerVm.EntityName1 = _BaseIrsFormVM.DtFiler.Rows(0)("EntityName1").ToString()
            _VM.CurrRecipientVm.ParentFilerVm.EntityName2 = _BaseIrsFormVM.DtFiler.Rows(0)("EntityName2").ToString()
            txtFederalNum.Text = _VM.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are always joined by a space, so an empty EntityName2 leaves a
            ' trailing space in the text box.
            txtFilerName.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & _VM.CurrRecipientVm.ParentFilerVm.EntityName2
            If (_VM.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing) Then _VM.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = _BaseIrsFormVM.DtFiler.Rows(0)("AddressCountryCode").ToString()
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.City = _BaseIrsFormVM.DtFiler.Rows(0)("AddressCity").ToString()
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = _BaseIrsFormVM.DtFiler.Rows(0)("AddressPostalCode").ToString()
            Dim strCountry As String
            ' For a filer, a non-US country goes between state and postal code, e.g. Toronto, ON,
            ' Canada, M5V 2T6. A US address gives Austin, TX 78701. UCase makes "us" count as US.
            If UCase(_VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                strCountry = ", " & _VM.GetCountry(_VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                strCountry = " "
            End If
            txtFilerAddressCityStateZip.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & strCountry & _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            If _VM.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then _VM.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVM
            _VM.CurrRecipientVm.ParentFilerVm.Phone.Number = _BaseIrsFormVM.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = _VM.CurrRecipientVm.ParentFilerVm.Phone.Number
            _VM.CurrRecipientVm.ParentFilerVm.KindOfPayer = _BaseIrsFormVM.DtFiler.Rows(0)("CompKindOfPayer").ToString()
            _VM.CurrRecipientVm.ParentFilerVm.KindOfEmployer = _BaseIrsFormVM.DtFiler.Rows(0)("CompKindOfEmployer").ToString()
            ' CInt raises an exception if filerId is blank or not numeric, which stops the rest of
            ' FillData.
            _VM.CurrRecipientVm.ParentFilerVm.Id = CInt(_BaseIrsFormVM.DtFiler.Rows(0)("filerId").ToString())
        End If
        If _BaseIrsFormVM.DtTax.Rows.Count > 0 Then
            ' ParentCompany and the recipient's EntityName2 both come from the same EntityName2
            ' column, and txtCompanyName shows that value.
            _VM.CurrRecipientVm.ParentCompany = _BaseIrsFormVM.DtTax.Rows(0)("EntityName2").ToString()
            _VM.CurrRecipientVm.EntityName2 = _BaseIrsFormVM.DtTax.Rows(0)("EntityName2").ToString()
            txtCompanyName.Text = _VM.CurrRecipientVm.ParentCompany
            ' The recipient tax ID is decrypted the same way as the filer's before it reaches
            ' txtTaxpayerNo.
            _VM.CurrRecipientVm.TaxId = CStr(LanraNix.Utilities.DataEncryption.Decrypt(_BaseIrsFormVM.DtTax.Rows(0)("TaxId").ToString()))
            txtTaxpayerNo.Text = _VM.CurrRecipientVm.TaxId
            _VM.CurrRecipientVm.PersonNameFirst = _BaseIrsFormVM.DtTax.Rows(0)("PersNameFirst").ToString()
            txtRecipientNameFirst.Text = _VM.CurrRecipientVm.PersonNameFirst.ToString()
            _VM.CurrRecipientVm.PersonNameMiddle = _BaseIrsFormVM.DtTax.Rows(0)("PersNameMiddle").ToString()
            txtRecipientNameMiddleInitial.Text = _VM.CurrRecipientVm.PersonNameMiddle.ToString()
            _VM.CurrRecipientVm.PersonNameLast = _BaseIrsFormVM.DtTax.Rows(0)("PersNameLast").ToString()
            txtRecipientNameLast.Text = _VM.CurrRecipientVm.PersonNameLast.ToString()
            _VM.CurrRecipientVm.PersonNameSuffix = _BaseIrsFormVM.DtTax.Rows(0)("PersNameSuffix").ToString()
            txtRecipientNameSuffix.Text = _VM.CurrRecipientVm.PersonNameSuffix.ToString()
            If (_VM.CurrRecipientVm.EntityAddress Is Nothing) Then _VM.CurrRecipientVm.EntityAddress = New AddressInfo
            _VM.CurrRecipientVm.EntityAddress.AddressLine1 = _BaseIrsFormVM.DtTax.Rows(0)("AddressStreetLine1").ToString()
            txtRecipientAddressLine1.Text = _VM.CurrRecipientVm.EntityAddress.AddressLine1.ToString()
            _VM.CurrRecipientVm.EntityAddress.AddressLine2 = _BaseIrsFormVM.DtTax.Rows(0)("AddressStreetLine2").ToString()
            txtRecipientAddressLine2.Text = _VM.CurrRecipientVm.EntityAddress.AddressLine2.ToString()
            _VM.CurrRecipientVm.EntityAddress.City = _BaseIrsFormVM.DtTax.Rows(0)("AddressCity").ToString()
            _VM.CurrRecipientVm.EntityAddress.CountryCode = _BaseIrsFormVM.DtTax.Rows(0)("AddressCountryCode").ToString()
            _VM.CurrRecipientVm.EntityAddress.StateOrProvince = _BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString()
            _VM.CurrRecipientVm.EntityAddress.PostalCode = _BaseIrsFormVM.DtTax.Rows(0)("AddressPostalCode").ToString()
            _VM.CurrRecipientVm.EntityAddress.CountryCode = _BaseIrsFormVM.DtTax.Rows(0)("AddressCountryCode").ToString()

            Dim strCountry As String
            ' The US test reads the raw column rather than the view model, but both hold the same
            ' value here. For a recipient, the country name comes after the postal code, unlike
            ' the filer line.
            If UCase(_BaseIrsFormVM.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                strCountry = ", " & _VM.GetCountry(_VM.CurrRecipientVm.EntityAddress.CountryCode)
                txtRecipientAddressCityStateZip.Text = _BaseIrsFormVM.DtTax.Rows(0)("AddressCity").ToString() & ", " & _BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString() & ", " & _BaseIrsFormVM.DtTax.Rows(0)("AddressPostalCode").ToString() & strCountry
            Else
                txtRecipientAddressCityStateZip.Text = _BaseIrsFormVM.DtTax.Rows(0)("AddressCity").ToString() & ", " & _BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString() & " " & _BaseIrsFormVM.DtTax.Rows(0)("AddressPostalCode").ToString()
            End If
            ' Removing " ," drops the gap left by an empty part. For example, a non-US row with a
            ' blank state gives "Paris, , 75001, France", which becomes "Paris, 75001, France". US
            ' lines with all parts filled contain no " ," and are unchanged.
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")
            ' RecipientId goes onto _VM itself, while the row's Id goes onto the recipient object.
            ' These are two separate keys.
            _VM.RecipientId = CInt(_BaseIrsFormVM.DtTax.Rows(0)("RecipientId").ToString())
            _VM.CurrRecipientVm.Id = CInt(_BaseIrsFormVM.DtTax.Rows(0)("Id").ToString())
            _VM.CurrRecipientVm.Phone.Number = _BaseIrsFormVM.DtTax.Rows(0)("Phone").ToString()
            ' The filer ID is read from DtFiler row 0 even inside this recipient block, so the
            ' state lookup is skipped when DtFiler is empty.
            Dim dt As DataTable = Nothing
            ' The state lookup is keyed by the recipient's trimmed state code together with the
            ' filer ID.
            If _BaseIrsFormVM.DtFiler.Rows.Count > 0 Then dt = (New StateCodeVM).GetStateByStateCode(_BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString().Trim(), CInt(_BaseIrsFormVM.DtFiler.Rows(0)("filerId").ToString()))
            ' Box 1 state data is filled only when the box is blank, so a value already shown is
            ' kept. After ResetTaxData or ResetTaxDataForCorrection it is blank and will be
            ' filled. It is filled only for US addresses whose state lookup returned a row.
            If txtStateIdNo1.Text = "" Then
                If (dt IsNot Nothing AndAlso dt.Rows.Count > 0) AndAlso (_BaseIrsFormVM.DtTax.Rows(0)("AddressCountryCode").ToString().ToUpper().Trim() = "US") Then
                    txtStateIdNo1.Text = dt.Rows(0)("StateID").ToString().Trim()
                    txtState1.Text = _BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString().ToUpper().Trim()
                End If
            End If
            ' The account number is filled from ControlId only when empty, so an existing entry is
            ' kept.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = _BaseIrsFormVM.DtTax.Rows(0)("ControlId").ToString()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns blank for empty or all-whitespace input. Otherwise it strips thousands separators
    ''' and reformats with two decimals, e.g. "1,234.5" gives "1,234.50" and "0" gives "0.00". Text
    ''' that CDec cannot parse raises an exception to the caller.
    ''' </summary>
    Public Function GetNumEmpty(ByVal DBDataNum As String) As String
        Dim returnString As String
        If String.IsNullOrEmpty(DBDataNum.Trim()) Then
            returnString = ""
        Else
            DBDataNum = Replace(DBDataNum, ",", String.Empty)
            returnString = CDec(DBDataNum).ToString("#,###,###,##0.00")
        End If
        Return returnString
    End Function

    ''' <summary>
    ''' Disabling the whole control stops entry until something re-enables it.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        ' bChange is cleared after the fields are blanked, so any change handlers raised by the
        ' clearing do not leave the form marked as modified.
        bChange = False
    End Sub

    ''' <summary>
    ''' Clears only the displayed payer and recipient text. The view model's recipient and filer
    ''' objects keep their values.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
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
    ''' Clears every tax field, including the account number and the corrected box. It also empties
    ''' _VM.TransId, so the next save is not tied to the previous transaction.
    ''' </summary>
    Private Sub ResetTaxData()

        chkIsCorrected.CheckState = CheckState.Unchecked
        ' The void box is disabled here and is not re-enabled anywhere in this code.
        chkIsVoid.Enabled = False
        txtAccountNumber.Text = String.Empty
        txtPercentOther.Text = String.Empty
        txtState2.Text = String.Empty
        txtState1.Text = String.Empty
        txtLocal2.Text = String.Empty
        txtLocal1.Text = String.Empty
        txtLocalDistribution2.Text = String.Empty
        txtLocalDistribution1.Text = String.Empty
        txtLocalTaxWithheld2.Text = String.Empty
        txtLocalTaxWithheld1.Text = String.Empty
        txtStateDistribution2.Text = String.Empty
        txtStateDistribution1.Text = String.Empty
        txtStateIdNo2.Text = String.Empty
        txtStateIdNo1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtFirstYearOfRoth.Text = String.Empty
        txtAmtTotalContribution.Text = String.Empty
        txtAmtToIRR.Text = String.Empty
        txtYourPercentage.Text = String.Empty
        txtAmtOther.Text = String.Empty
        txtDistributionCode.Text = String.Empty
        txtAmtSecurities.Text = String.Empty
        txtAmtInsurance.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtAmtCapitalGain.Text = String.Empty
        txtAmtGrossDistribution.Text = String.Empty
        txtAmtTaxable.Text = String.Empty
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsNotDetermined.CheckState = CheckState.Unchecked
        chkIsTotalDistribution.CheckState = CheckState.Unchecked
        chkIsIRASEPSIMPLE.CheckState = CheckState.Unchecked
        chkIsFATCA.CheckState = CheckState.Unchecked
        chkIsVoid.CheckState = CheckState.Unchecked
        dtpPaymentDate.Text = String.Empty
        _VM.TransId = String.Empty
    End Sub
    ''' <summary>
    ''' Matches ResetTaxData except that txtAccountNumber, chkIsCorrected and _VM.TransId are kept.
    ''' This lets a correction start from blank amounts while staying linked to the same account and
    ''' transaction.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()

        chkIsVoid.Enabled = False
        txtPercentOther.Text = String.Empty
        txtState2.Text = String.Empty
        txtState1.Text = String.Empty
        txtLocal2.Text = String.Empty
        txtLocal1.Text = String.Empty
        txtLocalDistribution2.Text = String.Empty
        txtLocalDistribution1.Text = String.Empty
        txtLocalTaxWithheld2.Text = String.Empty
        txtLocalTaxWithheld1.Text = String.Empty
        txtStateDistribution2.Text = String.Empty
        txtStateDistribution1.Text = String.Empty
        txtStateIdNo2.Text = String.Empty
        txtStateIdNo1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtFirstYearOfRoth.Text = String.Empty
        txtAmtTotalContribution.Text = String.Empty
        txtAmtToIRR.Text = String.Empty
        txtYourPercentage.Text = String.Empty
        txtAmtOther.Text = String.Empty
        txtDistributionCode.Text = String.Empty
        txtAmtSecurities.Text = String.Empty
        txtAmtInsurance.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtAmtCapitalGain.Text = String.Empty
        txtAmtGrossDistribution.Text = String.Empty
        txtAmtTaxable.Text = String.Empty
        chkIsNotDetermined.CheckState = CheckState.Unchecked
        chkIsTotalDistribution.CheckState = CheckState.Unchecked
        chkIsIRASEPSIMPLE.CheckState = CheckState.Unchecked
        chkIsFATCA.CheckState = CheckState.Unchecked
        chkIsVoid.CheckState = CheckState.Unchecked
        dtpPaymentDate.Text = String.Empty
    End Sub

#End Region

#Region "EventHandlers"

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' The path is built from the application folder, _VM.StrFolder and _VM.F1099RInstruction.
        ' Process.Start hands it to the shell, which opens it with the program associated with its
        ' file type, and throws if the file is missing.
        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\" & _VM.StrFolder & "\" & _VM.F1099RInstruction)
        ' The cursor is set back to the default after the document is launched.
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it fires only for controls it is attached to at run time. Any text
    ''' edit marks the form as changed.
    ''' </summary>
    Private Sub TextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        bChange = True
    End Sub

    ''' <summary>
    ''' Any check box change marks the form as changed, just like the text handler.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        bChange = True

    End Sub

#End Region

End Class
