' Copies payer (filer) and recipient details from the first row of two data tables on the shared
' base form view model into the current recipient view model and into this control's text boxes.
' Missing nested view-model objects are created along the way. FillData loads both the filer row
' and the recipient row. FillPayerData repeats only the filer half; SetNewViewModelByBtn calls it
' after retrieving payer data for a chosen filer, then resets the recipient and tax fields. The
' Load handler applies the colors, clears the counters and flags, wires event handlers and shows
' the tax year.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm1099miscUC
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Only row 0 of DtFiler and DtTax is read. Each block is skipped when its table has no rows,
    ''' so the matching view-model and text-box values keep whatever they held before.
    ''' </summary>
    Private Sub FillData()

        ' Every later assignment goes through CurrRecipientVm, so it must exist before either
        ' block runs.
        If _VM.CurrRecipientVm Is Nothing Then
            _VM.CurrRecipientVm = New RecipientVM
        End If
        If _BaseIrsFormVM.DtFiler.Rows.Count > 0 Then
            If _VM.CurrRecipientVm.ParentFilerVm Is Nothing Then
                _VM.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            ' The stored TaxId passes through DataEncryption.Decrypt, and the decrypted value is
            ' what both the view model and the text box receive.
            _VM.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(_BaseIrsFormVM.DtFiler.Rows(0)("TaxId").ToString)
            txtFilerFederalTaxId.Text = _VM.CurrRecipientVm.ParentFilerVm.TaxId
            _VM.CurrRecipientVm.ParentFilerVm.EntityName1 = _BaseIrsFormVM.DtFiler.Rows(0)("EntityName1").ToString
            txtFilerEntityName1.Text = _BaseIrsFormVM.DtFiler.Rows(0)("EntityName1").ToString
            If _VM.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                _VM.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            End If
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine1").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine2").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.City = _BaseIrsFormVM.DtFiler.Rows(0)("AddressCity").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = _BaseIrsFormVM.DtFiler.Rows(0)("AddressCountryCode").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = _BaseIrsFormVM.DtFiler.Rows(0)("AddressPostalCode").ToString
            Dim CountryCode As String
            ' UCase makes the check case-insensitive, so "us" and "Us" count as domestic. For a US
            ' address the line reads "Austin, TX 78701". For any other code, the country name from
            ' GetCountry sits between commas before the postal code.
            If UCase(_VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then

                CountryCode = ", " & _VM.GetCountry(_VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                CountryCode = " "
            End If
            txtFilerAddressCityStateZip.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & CountryCode & _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            If _VM.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                _VM.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVM
            End If
            _VM.CurrRecipientVm.ParentFilerVm.Phone.Number = _BaseIrsFormVM.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = _BaseIrsFormVM.DtFiler.Rows(0)("Phone").ToString
            ' CInt on the filerId text throws if the column is empty or not numeric.
            _VM.CurrRecipientVm.ParentFilerVm.Id = CInt(_BaseIrsFormVM.DtFiler.Rows(0)("filerId").ToString)


        End If
        ' The recipient block fills the company name, tax id, SSN flag, personal name, address,
        ' ids, phone and the account and state fields.
        If _BaseIrsFormVM.DtTax.Rows.Count > 0 Then
            _VM.CurrRecipientVm.ParentCompany = _BaseIrsFormVM.DtTax.Rows(0)("EntityName2").ToString
            _VM.CurrRecipientVm.EntityName2 = _BaseIrsFormVM.DtTax.Rows(0)("EntityName2").ToString
            txtCompanyName.Text = _VM.CurrRecipientVm.ParentCompany
            _VM.CurrRecipientVm.TaxId = DataEncryption.Decrypt(_BaseIrsFormVM.DtTax.Rows(0)("TaxId").ToString)
            txtRecipientTaxId.Text = _VM.CurrRecipientVm.TaxId
            ' The isTaxIdSSN column must convert to Boolean. The same value drives both the view
            ' model flag and the checkbox state.
            _VM.CurrRecipientVm.IsTaxIdSsn = CBool(_BaseIrsFormVM.DtTax.Rows(0)("isTaxIdSSN"))
            chkIsSsnRecipient.CheckState = If(CBool(_BaseIrsFormVM.DtTax.Rows(0)("isTaxIdSSN")), CheckState.Checked, CheckState.Unchecked)
            _VM.CurrRecipientVm.PersonNameFirst = _BaseIrsFormVM.DtTax.Rows(0)("PersNameFirst").ToString
            txtRecipientNameFirst.Text = _BaseIrsFormVM.DtTax.Rows(0)("PersNameFirst").ToString
            _VM.CurrRecipientVm.PersonNameMiddle = _BaseIrsFormVM.DtTax.Rows(0)("PersNameMiddle").ToString
            txtRecipientNameMiddleInitial.Text = _BaseIrsFormVM.DtTax.Rows(0)("PersNameMiddle").ToString
            _VM.CurrRecipientVm.PersonNameLast = _BaseIrsFormVM.DtTax.Rows(0)("PersNameLast").ToString
            txtRecipientNameLast.Text = _BaseIrsFormVM.DtTax.Rows(0)("PersNameLast").ToString
            _VM.CurrRecipientVm.PersonNameSuffix = _BaseIrsFormVM.DtTax.Rows(0)("PersNameSuffix").ToString
            txtRecipientNameSuffix.Text = _BaseIrsFormVM.DtTax.Rows(0)("PersNameSuffix").ToString
            If _VM.CurrRecipientVm.EntityAddress Is Nothing Then
                _VM.CurrRecipientVm.EntityAddress = New AddressInfo
            End If
            _VM.CurrRecipientVm.EntityAddress.AddressLine1 = _BaseIrsFormVM.DtTax.Rows(0)("AddressStreetLine1").ToString
            txtRecipientAddressLine1.Text = _BaseIrsFormVM.DtTax.Rows(0)("AddressStreetLine1").ToString
            _VM.CurrRecipientVm.EntityAddress.AddressLine2 = _BaseIrsFormVM.DtTax.Rows(0)("AddressStreetLine2").ToString
            txtRecipientAddressLine2.Text = _BaseIrsFormVM.DtTax.Rows(0)("AddressStreetLine2").ToString
            _VM.CurrRecipientVm.EntityAddress.CountryCode = _BaseIrsFormVM.DtTax.Rows(0)("AddressCountryCode").ToString
            _VM.CurrRecipientVm.EntityAddress.City = _BaseIrsFormVM.DtTax.Rows(0)("AddressCity").ToString
            _VM.CurrRecipientVm.EntityAddress.StateOrProvince = _BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString
            _VM.CurrRecipientVm.EntityAddress.PostalCode = _BaseIrsFormVM.DtTax.Rows(0)("AddressPostalCode").ToString
            _VM.CurrRecipientVm.EntityAddress.CountryCode = _BaseIrsFormVM.DtTax.Rows(0)("AddressCountryCode").ToString
            Dim CountryCode As String
            ' This branch tests the raw table value, not the view model. For a non-US recipient,
            ' the country name comes after the postal code. For example, "Toronto", "ON", "M5V"
            ' and "CA" give "Toronto, ON, M5V, " followed by the country name.
            If UCase(_BaseIrsFormVM.DtTax.Rows(0)("AddressCountryCode").ToString) <> "US" Then

                CountryCode = ", " & _VM.GetCountry(_VM.CurrRecipientVm.EntityAddress.CountryCode)
                txtRecipientAddressCityStateCountryPostalCode.Text = _BaseIrsFormVM.DtTax.Rows(0)("AddressCity").ToString & ", " & _BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString & ", " & _BaseIrsFormVM.DtTax.Rows(0)("AddressPostalCode").ToString & CountryCode
            Else
                txtRecipientAddressCityStateCountryPostalCode.Text = _BaseIrsFormVM.DtTax.Rows(0)("AddressCity").ToString & ", " & _BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString & " " & _BaseIrsFormVM.DtTax.Rows(0)("AddressPostalCode").ToString
            End If
            ' Every space-comma pair is removed from the composed line, comma included. For
            ' example, "Paris , IDF" becomes "Paris IDF".
            txtRecipientAddressCityStateCountryPostalCode.Text = Replace(txtRecipientAddressCityStateCountryPostalCode.Text, " ,", "")
            ' Two different identifiers are kept. RecipientId goes to the form view model and the
            ' lbId label, while the Id column goes to the recipient view model.
            _VM.RecipientId = CInt(_BaseIrsFormVM.DtTax.Rows(0)("RecipientId").ToString)
            lbId.Text = _BaseIrsFormVM.DtTax.Rows(0)("RecipientId").ToString
            _VM.CurrRecipientVm.Id = CInt(_BaseIrsFormVM.DtTax.Rows(0)("Id").ToString)
            ' The recipient phone is stored only in the view model; no text box shows it.
            _VM.CurrRecipientVm.Phone.Number = _BaseIrsFormVM.DtTax.Rows(0)("Phone").ToString
            ' The ControlId column fills the account number only when the box is empty, so a value
            ' already typed is kept.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then txtAccountNumber.Text = _BaseIrsFormVM.DtTax.Rows(0)("ControlId").ToString()

            Dim em As New StateCodeVM
            ' The lookup pairs the recipient's trimmed state code with the filer id read from
            ' DtFiler row 0.
            Dim dt As DataTable = em.GetStateByStateCode(_BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString.Trim, CInt(_BaseIrsFormVM.DtFiler.Rows(0)("filerId").ToString))

            ' The state code and id are filled only when all three hold: the state box is blank,
            ' the lookup returned a row, and the recipient's country is US after trimming and
            ' upper-casing. An existing entry is never overwritten.
            If txtStateCode1.Text.Trim = "" AndAlso dt.Rows.Count > 0 AndAlso _BaseIrsFormVM.DtTax.Rows(0)("AddressCountryCode").ToString.ToUpper().Trim() = "US" Then
                txtStateCode1.Text = _BaseIrsFormVM.DtTax.Rows(0)("AddressStateOrProvince").ToString.ToUpper().Trim
                txtStateId1.Text = dt.Rows(0)("StateID").ToString.Trim
            End If
        End If
    End Sub
    ''' <summary>
    ''' Payer data for the given filer is retrieved before FillPayerData copies the filer row. After
    ''' that, the recipient and tax fields are cleared, and payerId takes the new filer. The change
    ''' flag is cleared last, and the control is re-enabled.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        _VM.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        payerId = filer
        bChange = False
        Me.Enabled = True
    End Sub
    ''' <summary>
    ''' Mirrors the filer half of FillData so only payer fields are refreshed when the payer
    ''' changes. Recipient text boxes are left to ResetOnlyRecipientData.
    ''' </summary>
    Private Sub FillPayerData()
        If _VM.CurrRecipientVm Is Nothing Then
            _VM.CurrRecipientVm = New RecipientVM
        End If
        If _BaseIrsFormVM.DtFiler.Rows.Count > 0 Then
            If _VM.CurrRecipientVm.ParentFilerVm Is Nothing Then
                _VM.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            _VM.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(_BaseIrsFormVM.DtFiler.Rows(0)("TaxId").ToString)
            txtFilerFederalTaxId.Text = _VM.CurrRecipientVm.ParentFilerVm.TaxId
            _VM.CurrRecipientVm.ParentFilerVm.EntityName1 = _BaseIrsFormVM.DtFiler.Rows(0)("EntityName1").ToString
            txtFilerEntityName1.Text = _BaseIrsFormVM.DtFiler.Rows(0)("EntityName1").ToString
            If _VM.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                _VM.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            End If
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine1").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStreetLine2").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = _BaseIrsFormVM.DtFiler.Rows(0)("AddressCountryCode").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.City = _BaseIrsFormVM.DtFiler.Rows(0)("AddressCity").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = _BaseIrsFormVM.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = _BaseIrsFormVM.DtFiler.Rows(0)("AddressPostalCode").ToString
            Dim CountryCode As String
            ' This comparison is case-sensitive, so a lowercase "us" takes the non-US path here.
            If _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode <> "US" Then
                CountryCode = ", " & _VM.GetCountry(_VM.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                CountryCode = ""
            End If

            ' A US filer produces "Austin, TX 78701". With a non-US code the space and the
            ' comma-wrapped country name both come before the postal code, giving "Toronto, ON , "
            ' followed by the country name, ", M5V".
            txtFilerAddressCityStateZip.Text = _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & " " & CountryCode & _VM.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            If _VM.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                _VM.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVM
            End If
            _VM.CurrRecipientVm.ParentFilerVm.Phone.Number = _BaseIrsFormVM.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = _BaseIrsFormVM.DtFiler.Rows(0)("Phone").ToString
            ' CInt throws if filerId is blank or not numeric.
            _VM.CurrRecipientVm.ParentFilerVm.Id = CInt(_BaseIrsFormVM.DtFiler.Rows(0)("filerId").ToString)

        End If
    End Sub

    Private Sub frm1099MISC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        ' The timer is stopped and mintCount and bChange are cleared before SetEventHandlers runs,
        ' so the handlers start from a clean state.
        Timer1.Enabled = False
        mintCount = 0
        bChange = False
        SetEventHandlers()
        ' The year label shows SoftwareTaxYear from the base view model.
        lblFormYear.Text = _BaseVM.SoftwareTaxYear
    End Sub

End Class
