' Edits one payer/company or one recipient in a WinForms dialog by copying a business-entity view
' model into the controls and back again. The constructor turns the caller's entity type into
' Filer or Recipient, picks or creates the view model, binds the country and kind lists, and then
' calls CopyVmToView. Saving runs through SaveData, which calls CopyViewToVm, then the validators,
' then the view model's Update. The selected country drives the state/province list, which
' switches between a combo of codes and a free-text box. The "New"/"Edit" word in the form title
' and the GetFormType string are shared state that later handlers read to decide lookups, ACA
' checks and validation.
Imports System.ComponentModel
Imports System.Configuration
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms

Partial Friend Class Filer
    ''' <summary>
    ''' Last KeyCode seen by the KeyDown handler that the phone and postal code boxes share. Both
    ''' formatters read it so they can skip auto-formatting while Backspace is being used.
    ''' </summary>
    Private changeCode As Integer
    Private ClearChange As Integer
    Private ReadOnly _currMdiHostVm As MdiHostVM
    Private ReadOnly _currFilerVm As FilerVm
    ''' <summary>
    ''' The entity being edited. It holds either a FilerVm or a RecipientVM matching _entityType,
    ''' and Save and Set New replaces it with a fresh instance.
    ''' </summary>
    Private _vm As BaseBusinessEntityVm
    Private ReadOnly _isNewEntity As Boolean = False
    ''' <summary>
    ''' After the constructor this is only ever Filer or Recipient, because every F-prefixed input
    ''' value is turned into one of those two.
    ''' </summary>
    Private ReadOnly _entityType As EntityTypeEnum
    ''' <summary>
    ''' Used only for the lookup of an existing recipient by tax id. It never becomes the entity
    ''' being edited.
    ''' </summary>
    Private _CurrentRecipientVM As RecipientVM

    ''' <summary>
    ''' currentFilerVm is the payer in scope, and a new recipient is created under it.
    ''' currentRecipientVm is Nothing when a new recipient is to be created, and currentFilerVm is
    ''' Nothing for a new payer.
    ''' </summary>
    Public Sub New(currentMdiHostVm As MdiHostVM, currentFilerVm As FilerVm, currentRecipientVm As RecipientVM, entityType As EntityTypeEnum)
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
        Cursor = Cursors.WaitCursor
        ' Host data is refreshed before anything below reads from _currMdiHostVm, including the
        ' state list that CopyVmToView uses at the end of this constructor.
        _currMdiHostVm.GetData()
        Cursor = Cursors.Default
        _currFilerVm = currentFilerVm

        ' Each F-prefixed type disables Delete and Save and Set New and becomes Filer or
        ' Recipient. Most of them also record a GetFormType string that later selects the country
        ' list, the ACA checks and recipient validation. FFiler and F1099Recipient leave
        ' GetFormType unchanged.
        If entityType = EntityTypeEnum.FFiler Then
            btnDelete.Enabled = False
            btnSaveAndSetNew.Enabled = False
            entityType = EntityTypeEnum.Filer
        ElseIf entityType = EntityTypeEnum.FACAFiler Then
            btnDelete.Enabled = False
            btnSaveAndSetNew.Enabled = False
            entityType = EntityTypeEnum.Filer
            GetFormType = "ACACompany"
        ElseIf entityType = EntityTypeEnum.FACARecipient Then
            btnDelete.Enabled = False
            btnSaveAndSetNew.Enabled = False
            entityType = EntityTypeEnum.Recipient
            GetFormType = "ACA"
        ElseIf entityType = EntityTypeEnum.FRecipient Then
            btnDelete.Enabled = False
            btnSaveAndSetNew.Enabled = False
            entityType = EntityTypeEnum.Recipient
            GetFormType = "save"
        ElseIf entityType = EntityTypeEnum.FW2Recipient Then
            btnDelete.Enabled = False
            btnSaveAndSetNew.Enabled = False
            entityType = EntityTypeEnum.Recipient
            GetFormType = "w2"
        ElseIf entityType = EntityTypeEnum.FW2CRecipient Then
            btnDelete.Enabled = False
            btnSaveAndSetNew.Enabled = False
            entityType = EntityTypeEnum.Recipient
            GetFormType = "w2c"
        ElseIf entityType = EntityTypeEnum.F1099Recipient Then
            btnDelete.Enabled = False
            btnSaveAndSetNew.Enabled = False
            entityType = EntityTypeEnum.Recipient
        End If

        _entityType = entityType
        ' A Filer is new when no payer VM is passed, and a Recipient is new when no recipient VM
        ' is passed. For example, Recipient with currentRecipientVm Nothing creates a RecipientVM
        ' with id 0 under currentFilerVm.
        _isNewEntity = (entityType = EntityTypeEnum.Filer AndAlso currentFilerVm Is Nothing) _
                       Or (entityType = EntityTypeEnum.Recipient AndAlso currentRecipientVm Is Nothing)
        If _isNewEntity Then
            btnDelete.Enabled = False
            _vm = If(entityType = EntityTypeEnum.Filer, _
                    DirectCast(New FilerVm(_currMdiHostVm, 0), BaseBusinessEntityVm), _
                    DirectCast(New RecipientVM(_currMdiHostVm, currentFilerVm, 0), BaseBusinessEntityVm))
        Else
            ' When editing, the caller's own VM instance is reused, so the values that
            ' CopyViewToVm writes land in the object the caller holds.
            _vm = DirectCast(If(entityType = EntityTypeEnum.Filer, DirectCast(currentFilerVm, BaseBusinessEntityVm), currentRecipientVm), BaseBusinessEntityVm)
        End If

        ' Thread sleep is added to avoid overlap of keydown 
        ' enter event with cbo selectedindexchanged event between 
        ' form loads.
        System.Threading.Thread.Sleep(50)

        ' The standard country list is always queried first. It is replaced by the ACA list for
        ' the ACA consumer edition or for the ACACompany and ACA form types, and CopyVmToView
        ' repeats the same test so its name lookup matches the bound list.
        Dim connString = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
        Dim ds = DBUtils.ExecuteSQLiteDataset(connString, QueryBuilder.GetCountryCode)
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.AcaConsumer Or (GetFormType = "ACACompany") Or (GetFormType = "ACA") Then
            connString = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
            ds = DBUtils.ExecuteSQLiteDataset(connString, QueryBuilder.GetACACountryCode)
        End If
        ' When the query returns no rows, the country combo keeps no data source, and CopyVmToView
        ' then skips its country lookup entirely.
        If (Not ds.Tables(0) Is Nothing) AndAlso (ds.Tables(0).Rows.Count > 0) Then
            cboCountry.DisplayMember = "Name"
            cboCountry.ValueMember = "Code"
            cboCountry.DataSource = ds.Tables(0)
        End If

        ' Only the member names are set here; the state data source is assigned per country each
        ' time SetListOfStateOrProvince runs.
        cboStateOrProvince.DisplayMember = "Name"
        cboStateOrProvince.ValueMember = "Code"
        ' Both kind combos are bound to the enum description list, showing its Value and storing
        ' its Key.
        cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        cboKindOfPayer.DisplayMember = "Value"
        cboKindOfPayer.ValueMember = "Key"
        cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        cboKindOfEmployer.DisplayMember = "Value"
        cboKindOfEmployer.ValueMember = "Key"
        ' Thread sleep is added to avoid overlap of keydown 
        ' enter event with cbo selectedindexchanged event between 
        ' form loads.
        System.Threading.Thread.Sleep(100)

        ' The title starts with "New" or "Edit", for example "New Recipient" or "Edit
        ' Payer/Company". frmCompany_Load, optTax_CheckedChanged and txtTaxId_Leave test for those
        ' words, so rewording the title changes their behavior.
        Text = $"{If(_isNewEntity, "New", "Edit")} {If(entityType = EntityTypeEnum.Filer, "Payer/Company", "Recipient")}"
        ' Only when TaxSoftware equals this one ACA product title does the caption name Company or
        ' Employee instead, chosen by whether GetFormType is "ACACompany".
        If _currMdiHostVm.TaxSoftware = "2018 ACA Software by LanraNix" Then
            Text = $"{If(_isNewEntity, "New", "Edit")} {If(GetFormType = "ACACompany", "Company", "Employee")}"
        End If
        lbTaxId.Text = $"{If(entityType = EntityTypeEnum.Filer, "Payer/Company", "Recipient")} Tax Id:"
        If _currMdiHostVm.TaxSoftware = "2018 ACA Software by LanraNix" Then
            lbTaxId.Text = $"{If(GetFormType = "ACACompany", "Company Tax Id:", "Employee TIN:")}"
        End If

        ' For ACA recipients only the SSN option is offered: EIN is hidden and SSN is checked
        ' before CopyVmToView applies the stored choice.
        If _currMdiHostVm.TaxSoftware = "2018 ACA Software by LanraNix" And entityType = EntityTypeEnum.Recipient Then
            optEIN.Visible = False
            optSSN.Checked = True
        End If

        If GetFormType = "ACA" Then
            optEIN.Visible = False
            optSSN.Checked = True
        End If

        ' Panel1 of each split is shown only for a Filer and Panel2 only for a Recipient, so
        ' exactly one half of each pair is visible.
        splitFilerVsRecipientName.Panel1Collapsed = (entityType <> EntityTypeEnum.Filer)
        splitFilerVsRecipientName.Panel2Collapsed = Not splitFilerVsRecipientName.Panel1Collapsed
        splitFilerVsRecipientContactInfo.Panel1Collapsed = (entityType <> EntityTypeEnum.Filer)
        splitFilerVsRecipientContactInfo.Panel2Collapsed = Not splitFilerVsRecipientContactInfo.Panel1Collapsed
        ' Controls are filled last, after the lists are bound, so stored country and state codes
        ' can be selected by value.
        CopyVmToView()
    End Sub

    ''' <summary>
    ''' The phone box accepts only digits, Backspace and '.'. The parentheses, space and hyphen are
    ''' inserted by txtPhone_TextChanged, and typing them by hand is rejected.
    ''' </summary>
    Private Sub IrsFormFilerPhone_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPhone.KeyPress
        ' Allow numbers (0-9) , decimal and backspace.

        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." Then
            ' If Not decimal, Not number And not Backspace
            e.Handled = True
        End If


    End Sub

    ''' <summary>
    ''' Shared by the contact number and tax id boxes. Tax id hyphens are never typed;
    ''' GetFormattedTaxId adds them when the box is left or the SSN/EIN option changes.
    ''' </summary>
    Private Sub IrsFormFiler_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtContactNumber.KeyPress, txtTaxId.KeyPress
        ' Allow numbers (0-9) And backSpace.

        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back Then
            ' If Not number And not Backspace
            e.Handled = True
        End If


    End Sub
    ''' <summary>
    ''' Public entry point that fills the controls again from the current _vm.
    ''' </summary>
    Public Sub GetData()
        CopyVmToView()
    End Sub
    Public Enum CustomerType
        <Description("Corporate Customer")> CorpCustomer
        <Description("Individual or Family")> IndividualorFamily
        <Description("School or University")> SchoolorUniversity
        <Description("Charity")> Charity
        <Description("Kingdom")> Kingdom
    End Enum
    ''' <summary>
    ''' Rebuilds the state list for the selected country and tries to keep the previous selection.
    ''' If the new list lacks the previous code, nothing ends up selected.
    ''' </summary>
    Private Sub SetListOfStateOrProvince()
        ' The previous code is captured before the data source is swapped. When nothing was
        ' selected, the typed text is used instead.
        Dim lastSelectedStateOrProvinceCode As String = If(cboStateOrProvince.SelectedValue Is Nothing, cboStateOrProvince.Text, cboStateOrProvince.SelectedValue.ToString())
        cboStateOrProvince.SelectedItem = Nothing
        ' With no country chosen, the old state list stays bound and nothing is restored.
        If cboCountry.Items.Count = 0 OrElse cboCountry.SelectedIndex < 0 Then
            Exit Sub
        End If
        ' We need to update list of StateOrProvince with the selected country
        Dim l = _currMdiHostVm.ListOfStatesOrProvinces.Where(Function(s) CObj(s.CountryCode) = cboCountry.SelectedValue).ToList
        cboStateOrProvince.DataSource = l
        ' A country with no states switches to the free-text province box and clears it, so a
        ' province typed for the previous country does not carry over.
        If l.Count = 0 Then
            tbProvince.Text = ""
            tbProvince.Visible = True
            cboStateOrProvince.Visible = False
        ElseIf lastSelectedStateOrProvinceCode <> String.Empty Then
            System.Threading.Thread.Sleep(50)
            cboStateOrProvince.SelectedValue = lastSelectedStateOrProvinceCode
            cboStateOrProvince.Visible = True
            tbProvince.Visible = False
        Else
            cboStateOrProvince.Visible = True
            tbProvince.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Shows a stored state value in whichever control fits the current list: the free-text box
    ''' when the list is empty, otherwise a selection by code. SetListOfStateOrProvince must already
    ''' have run for the current country.
    ''' </summary>
    Private Sub SetStateOrProvince(Optional selectedStateOrProvince As String = "")
        If cboStateOrProvince.Items.Count = 0 Then
            tbProvince.Text = selectedStateOrProvince
            cboStateOrProvince.Visible = False
            tbProvince.Visible = True
        Else
            ' Upper-casing lets a lower-case stored code still match upper-case codes such as
            ' those tested in cboStateOrProvince_SelectedIndexChanged.
            cboStateOrProvince.SelectedValue = selectedStateOrProvince.ToUpper()
            cboStateOrProvince.Visible = True
            tbProvince.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Loads the controls from _vm according to _entityType: base properties first, then the
    ''' FilerVm or RecipientVM extras. The stored country code is looked up in the database before
    ''' states are listed, because the state list depends on the selected country.
    ''' </summary>
    Private Sub CopyVmToView()
        If _entityType = EntityTypeEnum.Filer Then
            Dim theFilerVm = TryCast(_vm, FilerVm)
            txtTaxId.Text = _vm.TaxIdFormatted
            optEIN.Checked = Not _vm.IsTaxIdSsn
            optSSN.Checked = _vm.IsTaxIdSsn
            txtOfficeLocationCode.Text = _vm.OfficeLocationCode
            ' An empty office code shows "0001". CopyViewToVm writes the box back unchanged, so
            ' saving stores "0001".
            If txtOfficeLocationCode.Text = "" Then
                txtOfficeLocationCode.Text = "0001"
            End If
            txtAddressLine1.Text = _vm.EntityAddress.AddressLine1
            txtAddressLine2.Text = _vm.EntityAddress.AddressLine2

            Dim dataT = cboCountry.DataSource
            If Not cboCountry.DataSource Is Nothing Then
                If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.AcaConsumer Or (GetFormType = "ACACompany") Or (GetFormType = "ACA") Then
                    ' The lookup passes a two-slot parameter array with the country code in slot
                    ' 1.
                    Dim param1(1) As System.Data.SQLite.SQLiteParameter
                    param1(1) = New System.Data.SQLite.SQLiteParameter("@CountryCode", _vm.EntityAddress.CountryCode)
                    Dim connString = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
                    Dim ds = DBUtils.ExecuteSQLiteDataset(connString, QueryBuilder.GetACACountryName, param1)
                    ' If the code is found, the combo is selected by the row's Code column.
                    ' Otherwise the selection is cleared and the raw stored code is shown as text
                    ' so it stays visible.
                    If (Not ds.Tables(0) Is Nothing) AndAlso (ds.Tables(0).Rows.Count > 0) Then
                        cboCountry.SelectedValue = ds.Tables(0).Rows(0)("Code").ToString()
                    Else
                        cboCountry.SelectedValue = String.Empty
                        cboCountry.Text = _vm.EntityAddress.CountryCode
                    End If
                Else
                    Dim param1(1) As System.Data.SQLite.SQLiteParameter
                    param1(1) = New System.Data.SQLite.SQLiteParameter("@CountryCode", _vm.EntityAddress.CountryCode)
                    Dim connString = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
                    Dim ds = DBUtils.ExecuteSQLiteDataset(connString, QueryBuilder.GetCountryName, param1)
                    If (Not ds.Tables(0) Is Nothing) AndAlso (ds.Tables(0).Rows.Count > 0) Then
                        cboCountry.SelectedValue = ds.Tables(0).Rows(0)("Code").ToString()
                    Else
                        cboCountry.SelectedValue = String.Empty
                        cboCountry.Text = _vm.EntityAddress.CountryCode
                    End If
                End If
            End If
            txtCity.Text = _vm.EntityAddress.City
            txtPostalCode.Text = _vm.EntityAddress.PostalCode
            txtPhone.Text = _vm.Phone.Number
            txtFilerName1.Text = _vm.EntityName1
            txtFilerName2.Text = _vm.EntityName2
            ' A payer identified by SSN cannot choose a kind of payer or employer, so both combos
            ' are disabled, as in optTax_CheckedChanged.
            If _vm.IsTaxIdSsn = True Then
                cboKindOfPayer.Enabled = False
                cboKindOfEmployer.Enabled = False
            Else
                cboKindOfPayer.Enabled = True
                cboKindOfEmployer.Enabled = True
            End If
            ' States are listed for the just-selected country before the stored state is applied;
            ' reversing these two calls would select against the old list.
            SetListOfStateOrProvince()
            SetStateOrProvince(_vm.EntityAddress.StateOrProvince)
            If theFilerVm IsNot Nothing Then
                txtContactName.Text = theFilerVm.ContactPerson
                txtContactEmail.Text = theFilerVm.ContactEmail
                txtContactNumber.Text = theFilerVm.Fax
                cboKindOfPayer.Text = theFilerVm.KindOfPayer
                cboKindOfEmployer.Text = theFilerVm.KindOfEmployer
                ' The recipient email and account fields are hidden when editing a payer.
                lbRecipientEmail.Visible = False
                txtEmail.Visible = False
                lbAccount.Visible = False
                txtAccount.Visible = False
            End If
            ' A stored value longer than two characters is written as the combo's text, so a full
            ' name that a code selection could not match still shows.
            If Len(_vm.EntityAddress.StateOrProvince) > 2 Then
                cboStateOrProvince.Text = _vm.EntityAddress.StateOrProvince
            End If

        ElseIf _entityType = EntityTypeEnum.Recipient Then
            Dim theRecipientVm = TryCast(_vm, RecipientVM)
            txtTaxId.Text = theRecipientVm.TaxIdFormatted
            ' In VB, comparing a String with Nothing using = is also true for an empty string, so
            ' a recipient with no tax id defaults to SSN.
            If theRecipientVm.TaxIdFormatted = Nothing Then
                optSSN.Checked = True
            Else
                optEIN.Checked = Not theRecipientVm.IsTaxIdSsn
                optSSN.Checked = theRecipientVm.IsTaxIdSsn
            End If
            txtOfficeLocationCode.Text = theRecipientVm.OfficeLocationCode
            If txtOfficeLocationCode.Text = "" Then
                txtOfficeLocationCode.Text = "0001"
            End If
            txtAddressLine1.Text = theRecipientVm.EntityAddress.AddressLine1
            txtAddressLine2.Text = theRecipientVm.EntityAddress.AddressLine2
            ' Recipients always look up the standard country table, even in ACA modes where the
            ' combo was bound to the ACA list.
            If Not cboCountry.DataSource Is Nothing Then
                Dim param1(1) As System.Data.SQLite.SQLiteParameter
                param1(1) = New System.Data.SQLite.SQLiteParameter("@CountryCode", _vm.EntityAddress.CountryCode)
                Dim connString = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
                Dim ds = DBUtils.ExecuteSQLiteDataset(connString, QueryBuilder.GetCountryName, param1)
                If (Not ds.Tables(0) Is Nothing) AndAlso (ds.Tables(0).Rows.Count > 0) Then
                    cboCountry.SelectedValue = ds.Tables(0).Rows(0)("Code").ToString()
                Else
                    cboCountry.SelectedValue = String.Empty
                    cboCountry.Text = _vm.EntityAddress.CountryCode
                End If
            End If
            txtCity.Text = theRecipientVm.EntityAddress.City
            txtPostalCode.Text = theRecipientVm.EntityAddress.PostalCode
            txtPhone.Text = theRecipientVm.Phone.Number
            If theRecipientVm IsNot Nothing Then
                txtRecipientNameFirst.Text = theRecipientVm.PersonNameFirst
                txtRecipientNameMiddle.Text = theRecipientVm.PersonNameMiddle
                txtRecipientNameLast.Text = theRecipientVm.PersonNameLast
                txtRecipientNameSuffix.Text = theRecipientVm.PersonNameSuffix
                ' Same order as for a payer: list the states for the country first, then select
                ' the stored state.
                SetListOfStateOrProvince()
                SetStateOrProvince(theRecipientVm.EntityAddress.StateOrProvince)
                txtRecipientNameAlternate.Text = theRecipientVm.EntityName2
                'This is needed to initialize the txtEmail
                txtEmail.Text = theRecipientVm.Email
                txtAccount.Text = theRecipientVm.ControlId
            End If
            If Len(theRecipientVm.EntityAddress.StateOrProvince) > 2 Then
                cboStateOrProvince.Text = theRecipientVm.EntityAddress.StateOrProvince
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes the controls back into _vm. SaveData calls it before validation so the validators and
    ''' Update see what was typed. Names, address lines and city have repeated spaces collapsed,
    ''' middle name, suffix and email are only trimmed, and tax id, postal code and phone are copied
    ''' as shown.
    ''' </summary>
    Private Sub CopyViewToVm()
        ' checkSave and FormLink are public fields that a caller sets on this form; they are
        ' forwarded to the VM with every save.
        _vm.checkSave = checkSave
        _vm.TaxId = txtTaxId.Text
        _vm.IsTaxIdSsn = optSSN.Checked
        _vm.IsFormLink = FormLink
        _vm.OfficeLocationCode = txtOfficeLocationCode.Text
        _vm.EntityAddress.AddressLine1 = StringUtil.RemoveDupSpaces(txtAddressLine1.Text)
        _vm.EntityAddress.AddressLine2 = StringUtil.RemoveDupSpaces(txtAddressLine2.Text)
        _vm.EntityAddress.CountryCode = CStr(cboCountry.SelectedValue)
        ' With a non-empty state list the code comes from the combo, and is empty when nothing is
        ' selected. Otherwise the free text in tbProvince is stored.
        If cboStateOrProvince.Items.Count > 0 Then
            _vm.EntityAddress.StateOrProvince = If(cboStateOrProvince.SelectedValue Is Nothing, String.Empty, cboStateOrProvince.SelectedValue)
        Else
            _vm.EntityAddress.StateOrProvince = tbProvince.Text
        End If

        _vm.EntityAddress.City = StringUtil.RemoveDupSpaces(txtCity.Text)
        _vm.EntityAddress.PostalCode = txtPostalCode.Text
        _vm.Phone.Number = txtPhone.Text
        If _entityType = EntityTypeEnum.Filer Then
            Dim theFilerVm = TryCast(_vm, FilerVm)
            _vm.EntityName1 = StringUtil.RemoveDupSpaces(txtFilerName1.Text)
            _vm.EntityName2 = StringUtil.RemoveDupSpaces(txtFilerName2.Text)
            If theFilerVm IsNot Nothing Then
                theFilerVm.ContactPerson = StringUtil.RemoveDupSpaces(txtContactName.Text)
                theFilerVm.ContactEmail = txtContactEmail.Text
                theFilerVm.Fax = txtContactNumber.Text
                theFilerVm.KindOfPayer = cboKindOfPayer.Text
                theFilerVm.KindOfEmployer = cboKindOfEmployer.Text
            End If
        ElseIf _entityType = EntityTypeEnum.Recipient Then
            Dim theRecipientVm = TryCast(_vm, RecipientVM)
            If theRecipientVm IsNot Nothing Then
                theRecipientVm.PersonNameFirst = StringUtil.RemoveDupSpaces(txtRecipientNameFirst.Text)
                theRecipientVm.PersonNameMiddle = txtRecipientNameMiddle.Text.Trim()
                theRecipientVm.PersonNameLast = StringUtil.RemoveDupSpaces(txtRecipientNameLast.Text)
                theRecipientVm.PersonNameSuffix = txtRecipientNameSuffix.Text.Trim()
                ' Description joins the tax id, first name, last name and alternate name with
                ' single spaces and trims the ends. With no alternate name the trailing space is
                ' dropped. It uses the raw box text, not the space-collapsed values.
                theRecipientVm.Description = (txtTaxId.Text + " " + txtRecipientNameFirst.Text + " " + txtRecipientNameLast.Text + " " + txtRecipientNameAlternate.Text).Trim()
                theRecipientVm.EntityName2 = StringUtil.RemoveDupSpaces(txtRecipientNameAlternate.Text)
                theRecipientVm.Email = txtEmail.Text.Trim()
                theRecipientVm.ControlId = txtAccount.Text
            End If
        End If
    End Sub
    ''' <summary>
    ''' Every country change rebuilds the state list and sets the postal code limit. The limit is 10
    ''' for United States, enough for "12345-6789", and 15 for any other country; the test uses the
    ''' displayed text.
    ''' </summary>
    Private Sub cboCountry_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedValueChanged
        SetListOfStateOrProvince()
        If cboCountry.Text.ToUpper() = "UNITED STATES" Then
            txtPostalCode.MaxLength = 10
        Else
            txtPostalCode.MaxLength = 15
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click
        ' Cancel leaves reload at 0 and closes the form.
        _vm.reload = 0
        Me.Close()
    End Sub
    ''' <summary>
    ''' Validates and then saves, with three outcomes. It returns Nothing when the recipient note
    ''' dialog was shown here, a non-empty dictionary when validation failed, or whatever
    ''' _vm.Update() returns. The ContainsKey checks drop validator messages whose key is already
    ''' present.
    ''' </summary>
    Function SaveData() As Dictionary(Of String, String)
        Dim changes As New Dictionary(Of String, String)()

        ' Only a fully formatted SSN of 11 characters, "XXX-XX-XXXX", is checked here, with False
        ' as the third argument.
        If txtTaxId.Text.Length = 11 Then
            If ValidationTaxId.isValidTaxId(txtTaxId.Text, optSSN.Checked, False) = False Then
                changes.Add("Validation Tax Id invalid|rfin", "Please enter a valid SSN.   SSN could not be:  First 3-digit: 666.  000-XX-XXXX, XXX-00-XXXX, XXX-XX-0000.  123-45-6789, 219-09-9999, 078-05-1120.   111-11-1111, 222-22-2222, 333-33-3333, etc.")
            End If
        End If

        ' CopyViewToVm must run before the validators, which read _vm rather than the controls.
        CopyViewToVm()
        If _entityType = EntityTypeEnum.Filer Then
            Dim rafValidator = New RecipientAndFilerValidator()
            For Each message In rafValidator.PayerValid(_vm, GetFormType)
                If Not changes.ContainsKey(message.Key) Then changes.Add(message.Key, message.Value)
            Next
        End If
        If _entityType = EntityTypeEnum.Recipient Then
            ' For a recipient that already has forms counted by GetW298TFormByRecipient, notes are
            ' collected about changes that may affect those forms.
            Dim W298TFormCount As DataSet
            Dim param1(3) As System.Data.SQLite.SQLiteParameter
            param1(1) = New System.Data.SQLite.SQLiteParameter("@RecipientId", _vm.Id)
            Dim connString = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
            W298TFormCount = DBUtils.ExecuteSQLiteDataset(connString, QueryBuilder.GetW298TFormByRecipient, param1)

            ' The count comes from the first row's W298tcount column. With no rows, or a count of
            ' 0, no notes are added.
            If (W298TFormCount.Tables(0).Rows.Count > 0) AndAlso (Integer.Parse(W298TFormCount.Tables(0).Rows(0).Item("W298tcount").ToString()) > 0) Then
                If Me.GetFormType = "w2" Or Me.GetFormType = "w2c" Or Me.GetFormType = "ACA" Then
                    ' For w2, w2c and ACA types, a tax id starting with "9", "000" or "666", or
                    ' ending in "00-0000", adds a note.
                    If (_vm.TaxId.StartsWith("9") Or _vm.TaxId.StartsWith("000") Or _vm.TaxId.StartsWith("666") Or _vm.TaxId.EndsWith("00-0000")) Then
                        changes.Add("Validation tax id is ssn|rstate", "NOTE: Changing from using an SSN starts with 9/666/000 may impact forms that may have already been created for this user. Some forms cannot be filed using a recipient with an invalid SSN.")
                    End If
                End If
                If _vm.IsTaxIdSsn = False Then
                    changes.Add("Validation tax is ssn|rstate", "NOTE: Changing from using an SSN to an EIN may impact forms that may have already been created for this user. Some forms cannot be filed using a recipient with an EIN.")
                End If
                If String.IsNullOrEmpty(_vm.EntityName2) = False Then
                    changes.Add("Validation alternate name|rname2", "NOTE: Changing from adding Alternate Name may impact forms that may have already been created for this user. Some forms cannot be filed using a recipient with an Alternate Name.")
                End If

                ' Any message collected so far, including an invalid-SSN message from above, is
                ' shown in this dialog, and SaveData returns Nothing. Update is therefore not
                ' called on this pass.
                If changes.Count > 0 Then
                    Dim msgPresenter = New MessagePresenter(changes)
                    msgPresenter.ShowDialog()
                    Return Nothing
                End If
            End If

            ' Any software title containing "ACA" overwrites the form type with "ACA". The change
            ' stays on this form for later calls and handlers.
            If _currMdiHostVm.TaxSoftware.Contains("ACA") Then
                Me.GetFormType = "ACA"
            End If
            ' The recipient validator runs only for w2, w2c and ACA; any other recipient type is
            ' saved after the SSN check alone.
            If Me.GetFormType = "w2" Or Me.GetFormType = "w2c" Or Me.GetFormType = "ACA" Then
                Dim rafValidator = New RecipientAndFilerValidator()
                For Each message In rafValidator.RecipientValid(_vm, GetFormType)
                    If Not changes.ContainsKey(message.Key) Then changes.Add(message.Key, message.Value)
                Next
            End If
        End If
        If changes.Count > 0 Then
            Return changes
        Else
            changes = _vm.Update()
            Return changes
        End If
    End Function
    ''' <summary>
    ''' Saves and closes on success, or keeps the form open and shows the messages. reload is set to
    ''' 1 and the payer's data is refreshed whether or not the save succeeded.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim changes As New Dictionary(Of String, String)()
        changes = SaveData()
        _vm.reload = 1
        If _currFilerVm IsNot Nothing Then
            _currFilerVm.GetPayerRecipientData(_currFilerVm.Id)
        End If

        ' Nothing means SaveData already showed its note dialog; the form stays open with reload
        ' left at 1.
        If changes IsNot Nothing Then
            If changes.Count > 0 Then
                _vm.reload = 0
                If _currFilerVm IsNot Nothing Then
                    _currFilerVm.GetPayerRecipientData(_currFilerVm.Id)
                End If
                Dim msgPresenter = New MessagePresenter(changes)
                StartPosition = FormStartPosition.CenterParent
                msgPresenter.ShowDialog()
            Else
                ' Setting reload after Close keeps it at 1 even if the FormClosing handler set it
                ' to 0.
                Me.Close()
                _vm.reload = 1
            End If

        End If
    End Sub
    ''' <summary>
    ''' Saves the same way as btnSave_Click, but on success it starts a fresh VM of the same type,
    ''' fills the controls with its defaults, and keeps the form open. The constructor disables this
    ''' button for every F-prefixed type, so it works only when the form is built with Filer or
    ''' Recipient directly.
    ''' </summary>
    Private Sub btnSaveAndSetNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndSetNew.Click
        Dim changes As New Dictionary(Of String, String)()
        changes = SaveData()
        If changes IsNot Nothing Then
            If changes.Count = 0 Then
                If _entityType = EntityTypeEnum.Filer Then
                    ' A new payer gets id 0; a new recipient gets id 0 under the same payer as
                    ' before.
                    _vm = New FilerVm(_currMdiHostVm, 0)
                Else
                    _vm = New RecipientVM(_currMdiHostVm, _currFilerVm, 0)
                End If
                ' load up view with default vm data
                CopyVmToView()
                btnDelete.Enabled = False
            Else
                ' Unlike btnSave_Click, the payer data is refreshed on failure only when editing a
                ' payer.
                If _entityType = EntityTypeEnum.Filer AndAlso _currFilerVm IsNot Nothing Then
                    _currFilerVm.GetPayerRecipientData(_currFilerVm.Id)
                End If
                Dim msgPresenter = New MessagePresenter(changes)
                StartPosition = FormStartPosition.CenterParent
                msgPresenter.ShowDialog()
            End If
        End If
    End Sub

    Private Sub cboCountry_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboCountry.TextChanged

    End Sub
    Private Sub cmdStateID_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStateID.Click
        MsgBox("ABC: need to understand and work on 'StateId' form.")
    End Sub

    ''' <summary>
    ''' New entities were created with id 0, so the state id button is enabled only when the title
    ''' does not contain "New".
    ''' </summary>
    Private Sub frmCompany_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        If Me.Text.Contains("New") Then
            btStateId.Enabled = False
        Else
            btStateId.Enabled = True
        End If

        ' Double-click handlers are attached each time the Load event runs.
        AddHandlers()
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' A user close is refused while _vm.IsDirty. Otherwise it proceeds and reload is set to 0, and
    ''' a close for any other reason always proceeds.
    ''' </summary>
    Private Sub frmCompany_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim cancelClosing = eventArgs.Cancel
        Select Case eventArgs.CloseReason
            Case CloseReason.UserClosing
                If _vm.IsDirty Then
                    cancelClosing = True
                Else
                    cancelClosing = False
                    'forces a reload since something might have changed
                    _vm.reload = 0
                End If
            Case Else
                cancelClosing = False
        End Select
        eventArgs.Cancel = cancelClosing
    End Sub
    ''' <summary>
    ''' While SSN is checked, any kind chosen is cleared and the combo locked; with EIN it stays
    ''' enabled.
    ''' </summary>
    Private Sub cboKindOfEmployer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboKindOfEmployer.SelectedIndexChanged
        If optSSN.Checked Then
            cboKindOfEmployer.Text = ""
            cboKindOfEmployer.Enabled = False
        Else
            cboKindOfEmployer.Enabled = True
        End If


    End Sub

    Private Sub cboKindOfPayer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboKindOfPayer.SelectedIndexChanged
        If optSSN.Checked Then
            cboKindOfPayer.Text = ""
            cboKindOfPayer.Enabled = False
        Else
            cboKindOfPayer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs for both radio buttons, so one toggle fires it once for the button being unchecked and
    ''' once for the one being checked. Both calls reformat according to whichever option is checked
    ''' at that moment.
    ''' </summary>
    Private Sub optTax_CheckedChanged(sender As Object, e As EventArgs) Handles optEIN.CheckedChanged, optSSN.CheckedChanged
        txtTaxId.Text = StringUtil.GetFormattedTaxId(txtTaxId.Text, optSSN.Checked)
        If Not optSSN.Checked Then
            ' Choosing EIN re-enables the kind combos only when they are visible.
            If cboKindOfPayer.Visible Then
                cboKindOfPayer.Enabled = True
                cboKindOfEmployer.Enabled = True
            End If

        Else
            cboKindOfPayer.Enabled = False
            cboKindOfEmployer.Enabled = False
            cboKindOfPayer.Text = String.Empty
            cboKindOfEmployer.Text = String.Empty
        End If
        ' For a new recipient with a non-empty tax id other than "000-00-0000", this looks up
        ' stored recipients and copies the first match's names, address, phone and email into the
        ' controls. The account number is left empty.
        If txtTaxId.Text <> "000-00-0000" AndAlso _entityType = EntityTypeEnum.Recipient AndAlso Not String.IsNullOrEmpty(txtTaxId.Text) AndAlso Me.Text.Contains("New") Then
            _CurrentRecipientVM = New RecipientVM()
            ' The formatted tax id is encrypted before the lookup, so the match is made against
            ' its encrypted form.
            Dim recipdt As DataTable = _CurrentRecipientVM.GetRecipientByTaxId(DataEncryption.Encrypt(txtTaxId.Text))
            If recipdt.Rows.Count > 0 Then
                ' IIf evaluates both arguments. The IsNullOrEmpty test turns an empty or DBNull
                ' column into "" and otherwise assigns the column value.
                txtRecipientNameFirst.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("PersNameFirst").ToString()), "", recipdt.Rows(0)("PersNameFirst"))
                txtRecipientNameMiddle.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("PersNameMiddle").ToString()), "", recipdt.Rows(0)("PersNameMiddle"))
                txtRecipientNameLast.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("PersNameLast").ToString()), "", recipdt.Rows(0)("PersNameLast"))
                txtRecipientNameSuffix.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("PersNameSuffix").ToString()), "", recipdt.Rows(0)("PersNameSuffix"))
                txtRecipientNameAlternate.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("EntityName2").ToString()), "", recipdt.Rows(0)("EntityName2"))

                txtAddressLine1.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("AddressStreetLine1").ToString()), "", recipdt.Rows(0)("AddressStreetLine1"))
                txtAddressLine2.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("AddressStreetLine2").ToString()), "", recipdt.Rows(0)("AddressStreetLine2"))
                ' The country is set before the state so that cboCountry_SelectedValueChanged
                ' rebuilds the state list for that country before the state code is selected.
                cboCountry.SelectedValue = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("AddressCountryCode").ToString()), "", recipdt.Rows(0)("AddressCountryCode"))

                cboStateOrProvince.SelectedValue =
                IIf(String.IsNullOrEmpty(recipdt.Rows(0)("AddressStateOrProvince").ToString()), "", recipdt.Rows(0)("AddressStateOrProvince"))

                txtCity.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("AddressCity").ToString()), "", recipdt.Rows(0)("AddressCity"))
                txtPostalCode.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("AddressPostalCode").ToString()), "", recipdt.Rows(0)("AddressPostalCode"))
                txtPhone.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("Phone").ToString()), "", recipdt.Rows(0)("Phone"))
                'This is needed to initialize the txtEmail
                txtEmail.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("Email").ToString()), "", recipdt.Rows(0)("Email"))
                txtAccount.Text = String.Empty
            End If
        End If
    End Sub
    ''' <summary>
    ''' The confirmation text warns that deleting a payer also deletes its recipients and all forms.
    ''' reload becomes 1 only when the delete actually ran.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim msgString As String = String.Empty

        If _entityType = EntityTypeEnum.Filer Then
            msgString = "Do you want to Delete this payer?" & vbNewLine & "This action will delete ALL its payees' information as well as ALL tax forms."
        Else
            msgString = "Do you want to Delete this Recipient?" & vbNewLine & "This action will also delete ALL tax forms for this recipient."
        End If

        If MsgBox(msgString, MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, "Delete?") = MsgBoxResult.Yes Then
            Cursor = Cursors.WaitCursor
            _vm.Delete()
            _vm.reload = 1
            Cursor = Cursors.Default
        End If

        ' The form is disposed whether or not the deletion was confirmed.
        ' Closed first: under Mono only closing gives the main window back from ShowDialog.
        Me.Close()
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' On leaving the tax id box, reformats it for the selected type and skips validation for
    ''' "Applied For" or blank. It then validates an SSN at 11 characters or an EIN at 10, and for a
    ''' new recipient pre-fills the fields from a stored match.
    ''' </summary>
    Private Sub txtTaxId_Leave(sender As Object, e As EventArgs) Handles txtTaxId.Leave
        txtTaxId.Text = StringUtil.GetFormattedTaxId(txtTaxId.Text, optSSN.Checked)
        If (txtTaxId.Text = "Applied For") Then
            Exit Sub
        End If
        If (txtTaxId.Text.Trim = String.Empty) Then
            Exit Sub
        End If
        Dim failedTest As Boolean = False
        ' An SSN of any other length shows "Invalid TIN." but does not return, so the lookup below
        ' still runs.
        If (optSSN.Checked = True) Then
            ''check ssn
            If (txtTaxId.Text.Length = 11) Then
                failedTest = True
                If ValidationTaxId.isValidTaxId(txtTaxId.Text, optSSN.Checked, False) = False Then
                    MsgBox("Invalid TIN." + vbCrLf + "-SSN could not be:" + vbCrLf + "*First 3-digit: 666. " + vbCrLf + "*000-XX-XXXX, XXX-00-XXXX, XXX-XX-0000." + vbCrLf + "*123-45-6789, 219-09-9999, 078-05-1120." + vbCrLf + "*111-11-1111, 222-22-2222, 333-33-3333, etc.", MsgBoxStyle.Exclamation, "Error")
                    Return
                End If
            ElseIf (txtTaxId.Text.Length <> 11) Then
                MsgBox("Invalid TIN.", MsgBoxStyle.Exclamation, "Error")
            End If
        End If
        If (optSSN.Checked = False) Then

            ''check ein
            If (txtTaxId.Text.Length = 10) Then

                ' failedTest is False here, so the validator is called in EIN mode, where other
                ' calls pass optSSN.Checked as the second argument.
                failedTest = False
                If ValidationTaxId.isValidTaxId(txtTaxId.Text, failedTest, False) = False Then
                    MsgBox("Invalid EIN.", MsgBoxStyle.Exclamation, "Error")
                    Return
                End If
            Else
                ' An EIN that is not 10 characters, "XX-XXXXXXX", stops here, so no lookup is
                ' made.
                MsgBox("Invalid EIN.", MsgBoxStyle.Exclamation, "Error")
                Return
            End If
        End If
        ' As in optTax_CheckedChanged, only a new recipient is pre-filled from the first matching
        ' stored row; an edited one keeps its own fields and account number.
        If txtTaxId.Text <> "000-00-0000" AndAlso _entityType = EntityTypeEnum.Recipient AndAlso Me.Text.Contains("New") Then
            _CurrentRecipientVM = New RecipientVM()
            Dim recipdt As DataTable = _CurrentRecipientVM.GetRecipientByTaxId(DataEncryption.Encrypt(txtTaxId.Text))
            If recipdt.Rows.Count > 0 Then
                txtRecipientNameFirst.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("PersNameFirst").ToString()), "", recipdt.Rows(0)("PersNameFirst"))
                txtRecipientNameMiddle.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("PersNameMiddle").ToString()), "", recipdt.Rows(0)("PersNameMiddle"))
                txtRecipientNameLast.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("PersNameLast").ToString()), "", recipdt.Rows(0)("PersNameLast"))
                txtRecipientNameSuffix.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("PersNameSuffix").ToString()), "", recipdt.Rows(0)("PersNameSuffix"))
                txtRecipientNameAlternate.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("EntityName2").ToString()), "", recipdt.Rows(0)("EntityName2"))

                txtAddressLine1.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("AddressStreetLine1").ToString()), "", recipdt.Rows(0)("AddressStreetLine1"))
                txtAddressLine2.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("AddressStreetLine2").ToString()), "", recipdt.Rows(0)("AddressStreetLine2"))
                cboCountry.SelectedValue = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("AddressCountryCode").ToString()), "", recipdt.Rows(0)("AddressCountryCode"))

                cboStateOrProvince.SelectedValue =
                    IIf(String.IsNullOrEmpty(recipdt.Rows(0)("AddressStateOrProvince").ToString()), "", recipdt.Rows(0)("AddressStateOrProvince"))
                txtCity.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("AddressCity").ToString()), "", recipdt.Rows(0)("AddressCity"))
                txtPostalCode.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("AddressPostalCode").ToString()), "", recipdt.Rows(0)("AddressPostalCode"))
                txtPhone.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("Phone").ToString()), "", recipdt.Rows(0)("Phone"))
                'This is needed to initialize the txtEmail
                txtEmail.Text = IIf(String.IsNullOrEmpty(recipdt.Rows(0)("Email").ToString()), "", recipdt.Rows(0)("Email"))
                txtAccount.Text = String.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' Walks the form's controls three levels deep (children, grandchildren and
    ''' great-grandchildren) and gives each TextBox a double-click that selects all of its text. A
    ''' text box nested deeper is not reached.
    ''' </summary>
    Private Sub AddHandlers()
        For Each c As Control In Me.Controls
            If TypeOf c Is TextBox Then
                Dim t As TextBox = DirectCast(c, TextBox)
                AddHandler t.DoubleClick, AddressOf txt_DoubleClick
            End If

            If c.HasChildren Then
                For Each c1 As Control In c.Controls
                    If TypeOf c1 Is TextBox Then
                        Dim t1 As TextBox = DirectCast(c1, TextBox)
                        AddHandler t1.DoubleClick, AddressOf txt_DoubleClick
                    End If

                    If c1.HasChildren Then
                        For Each c2 As Control In c1.Controls
                            If TypeOf c2 Is TextBox Then
                                Dim t2 As TextBox = DirectCast(c2, TextBox)
                                AddHandler t2.DoubleClick, AddressOf txt_DoubleClick
                            End If


                        Next
                    End If
                Next
            End If
        Next
    End Sub
    Private Sub txt_DoubleClick(sender As Object, e As EventArgs)
        Dim s As TextBox = TryCast(sender, TextBox)
        If s IsNot Nothing Then
            s.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' A new FilerVm is created only to call its combo autocomplete helpers; this form keeps no
    ''' state between keystrokes.
    ''' </summary>
    Private Sub cboCountry_KeyUp(sender As Object, e As KeyEventArgs) Handles cboCountry.KeyUp

        Dim d As FilerVm = New FilerVm
        d.AutoCompleteCombo_KeyUp(cboCountry, e)
    End Sub

    ''' <summary>
    ''' An empty country defaults to "UNITED STATES" before autocomplete resolves the text, and the
    ''' state list is then rebuilt for the result.
    ''' </summary>
    Private Sub cboCountry_Leave(sender As Object, e As EventArgs) Handles cboCountry.Leave
        Dim d As FilerVm = New FilerVm
        If cboCountry.Text = String.Empty Then
            cboCountry.Text = "UNITED STATES"
        End If
        d.AutoCompleteCombo_Leave(cboCountry)
        SetListOfStateOrProvince()
    End Sub

    Private Sub cboStateOrProvince_KeyUp(sender As Object, e As KeyEventArgs) Handles cboStateOrProvince.KeyUp
        Dim d As FilerVm = New FilerVm

        d.AutoCompleteCombo_KeyUp(cboStateOrProvince, e)
    End Sub

    Private Sub cboStateOrProvince_Leave(sender As Object, e As EventArgs) Handles cboStateOrProvince.Leave
        Dim d As FilerVm = New FilerVm
        d.AutoCompleteCombo_Leave(cboStateOrProvince)
    End Sub

    ''' <summary>
    ''' Entering the combo selects its whole text, so typing replaces the country instead of
    ''' appending to it.
    ''' </summary>
    Private Sub cboCountry_Enter(sender As Object, e As EventArgs) Handles cboCountry.Enter
        cboCountry.SelectionStart = 0
        cboCountry.SelectionLength = cboCountry.Text.Length
    End Sub

    ''' <summary>
    ''' Formats the phone number as it is typed. The first digit gets a "(" prefix, at 4 characters
    ''' ") " is appended, and at 9 characters "-" is appended, so typing 5551234567 gives "(555)
    ''' 123-4567". Each Len minus Len(Replace) counts a character, so a mark already present is not
    ''' added twice. Setting Text raises this handler again, but the nested call sees lengths 2, 6
    ''' or 10, which match no rule.
    ''' </summary>
    Private Sub txtPhone_TextChanged(sender As Object, e As EventArgs) Handles txtPhone.TextChanged

        ' After Backspace, or with an empty box, no formatting is applied, so deleting a bracket
        ' or hyphen does not put it straight back.
        If changeCode = Keys.Back Or String.IsNullOrEmpty(sender.text) Then
            Exit Sub
        End If
        If sender.text.Length = 1 And sender.text.StartsWith("(") = False Then
            sender.text = "(" + sender.text
            sender.SelectionStart = Len(sender.Text)
        End If

        If sender.text.Length = 4 And Len(sender.text) - Len(Replace(sender.text, ")", "")) = 0 Then
            sender.text = sender.text + ") "

            sender.SelectionStart = Len(sender.Text)

        End If

        If sender.text.Length = 9 And Len(sender.text) - Len(Replace(sender.text, "-", "")) = 0 Then
            sender.text = sender.text + "-"
            sender.SelectionStart = Len(sender.Text)
        End If


    End Sub

    ''' <summary>
    ''' KeyDown runs before KeyPress and TextChanged, so the formatters see the current key in
    ''' changeCode.
    ''' </summary>
    Private Sub txtPhone_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPostalCode.KeyDown, txtPhone.KeyDown
        changeCode = e.KeyCode
    End Sub
    ''' <summary>
    ''' For w2 forms or United States, postal code keys are limited to digits, Backspace and '.'.
    ''' With exactly five characters and no hyphen, a key other than '.' first appends "-", so
    ''' "12345" followed by 6 gives "12345-6". For other countries any character is allowed.
    ''' </summary>
    Private Sub IrsFormFilerChange_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPostalCode.KeyPress
        If changeCode = Keys.Back Then
            Exit Sub
        End If
        If GetFormType = "w2" OrElse cboCountry.Text.ToUpper() = "UNITED STATES" Then
            If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." Then
                ' If Not decimal, Not number And not Backspace
                e.Handled = True
            End If
            If sender.text.Length = 5 And Len(sender.text) - Len(Replace(sender.text, "-", "")) = 0 Then
                If e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> "." Then
                    sender.text = sender.text + "-"
                    sender.SelectionStart = Len(sender.Text)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' When leaving the SSN option with an 11-character tax id, validates it with FormLink as the
    ''' third argument, where the other checks pass False. It only shows a message and changes
    ''' nothing.
    ''' </summary>
    Private Sub optSSN_Leave(sender As Object, e As EventArgs) Handles optSSN.Leave

        If txtTaxId.Text.Length = 11 Then
            If Not ValidationTaxId.isValidTaxId(txtTaxId.Text, optSSN.Checked, FormLink) Then
                MsgBox("Please enter a valid SSN." + vbCrLf + "-SSN could not be:" + vbCrLf + "*First 3-digit:666. " + vbCrLf + "*000-XX-XXXX,XXX-00-XXXX,XXX-XX-0000." + vbCrLf + "*First 3-digit 900-999." + vbCrLf + "*123-45-6789,219-09-9999,078-05-1120." + vbCrLf + "*111-11-1111,222-22-2222,333-33-3333,etc", MsgBoxStyle.Exclamation, "Error")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The ACA consumer edition uses the ACA help file. The help topic is chosen by entity type,
    ''' and the file is resolved under the application's directory.
    ''' </summary>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Dim HelpFile As String
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.AcaConsumer Then
            HelpFile = _currMdiHostVm.HelpFileACA
        Else
            HelpFile = _currMdiHostVm.Helpfile
        End If
        If _entityType = EntityTypeEnum.Filer Then
            System.Windows.Forms.Help.ShowHelp(Me,
                                               My.Application.Info.DirectoryPath & "\" & HelpFile,
                                               HelpNavigator.Topic, _currMdiHostVm.PayerHelpTopic)
        Else
            System.Windows.Forms.Help.ShowHelp(Me,
                                               My.Application.Info.DirectoryPath & "\" & HelpFile,
                                               HelpNavigator.Topic, _currMdiHostVm.RecipientHelpTopic)
        End If

    End Sub

    ''' <summary>
    ''' Attached at run time by cboCountry_Click instead of through Handles. In ACA modes, for a
    ''' payer, it checks whether the chosen country is in the ACA filing list and tells the user if
    ''' not. GetIfMsgbox then becomes 1, so later index changes stay silent until the next click.
    ''' </summary>
    Private Sub cboCountry_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim GetCountriesList As DataSet
        Dim param1(1) As System.Data.SQLite.SQLiteParameter
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.AcaConsumer Or (GetFormType = "ACACompany") Or (GetFormType = "ACA") Then
            If _entityType = EntityTypeEnum.Filer Then
                If GetIfMsgbox = 0 Then
                    param1(1) = New System.Data.SQLite.SQLiteParameter("@CountryCode", cboCountry.SelectedValue.ToString())
                    Dim connString = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
                    GetCountriesList = DBUtils.ExecuteSQLiteDataset(connString, QueryBuilder.GetACASelfCountryName, param1)
                    If (GetCountriesList.Tables(0) Is Nothing) OrElse (GetCountriesList.Tables(0).Rows.Count <= 0) Then
                        MsgBox("ACA Forms can not be filed with this country.", MsgBoxStyle.Information, "ACA Forms")
                    End If
                    GetIfMsgbox = 1
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' In ACA modes, choosing one of the five territory codes shows a message and resets the combo.
    ''' It moves to index 0 first, then clears the value and text, leaving no state chosen.
    ''' </summary>
    Private Sub cboStateOrProvince_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboStateOrProvince.SelectedIndexChanged
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.AcaConsumer Or (GetFormType = "ACACompany") Or (GetFormType = "ACA") Then
            If cboStateOrProvince.SelectedValue IsNot Nothing Then
                If cboStateOrProvince.SelectedValue.ToString() = "AS" Or cboStateOrProvince.SelectedValue.ToString() = "GU" Or cboStateOrProvince.SelectedValue.ToString() = "MP" Or cboStateOrProvince.SelectedValue.ToString() = "PR" Or cboStateOrProvince.SelectedValue.ToString() = "VI" Then
                    MsgBox("ACA Forms cannot be filed with these states: AS, GU, MP, PR and VI.", MsgBoxStyle.Information, "Payer Data")
                    cboStateOrProvince.SelectedIndex = 0
                    cboStateOrProvince.SelectedValue = ""
                    cboStateOrProvince.Text = String.Empty
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each click resets the message flag and attaches the ACA country check to
    ''' SelectedIndexChanged.
    ''' </summary>
    Private Sub cboCountry_Click(sender As Object, e As EventArgs) Handles cboCountry.Click
        GetIfMsgbox = 0
        AddHandler cboCountry.SelectedIndexChanged, New System.EventHandler(AddressOf Me.cboCountry_SelectedIndexChanged)
    End Sub

    Private Sub cboCountry_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles cboCountry.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Opens the StateId dialog for the payer's id when editing. frmCompany_Load disables btStateId
    ''' for new entities.
    ''' </summary>
    Private Sub btStateId_Click(sender As Object, e As EventArgs) Handles btStateId.Click
        If Me.Text.Contains("Edit") Then
            Dim stateid As New StateId(_currFilerVm.Id)
            stateid.ShowDialog(Me)
        Else
            MsgBox(_currFilerVm.Id)
            Return
        End If
    End Sub

    Private Sub lbAccount_Click(sender As Object, e As EventArgs) Handles lbAccount.Click

    End Sub

    Private Sub txtPostalCode_TextChanged(sender As Object, e As EventArgs) Handles txtPostalCode.TextChanged

    End Sub

    Private Sub txtTaxId_TextChanged(sender As Object, e As EventArgs) Handles txtTaxId.TextChanged

    End Sub

    ''' <summary>
    ''' Any edit to the payer name or office location sets reload to 1. These handlers also fire
    ''' while CopyVmToView fills the boxes.
    ''' </summary>
    Private Sub txtFilerName1_TextChanged(sender As Object, e As EventArgs) Handles txtFilerName1.TextChanged
        _vm.reload = 1
    End Sub

    Private Sub txtFilerName2_TextChanged(sender As Object, e As EventArgs) Handles txtFilerName2.TextChanged
        _vm.reload = 1
    End Sub

    Private Sub txtOfficeLocationCode_TextChanged(sender As Object, e As EventArgs) Handles txtOfficeLocationCode.TextChanged
        _vm.reload = 1
    End Sub

    Private Sub txtTaxId_Resize(sender As Object, e As EventArgs) Handles txtTaxId.Resize

    End Sub

    Private Sub txtTaxId_DragLeave(sender As Object, e As EventArgs) Handles txtTaxId.DragLeave

    End Sub


    ''' <summary>
    ''' Values a caller passes to the constructor. The F-prefixed ones are turned into Filer or
    ''' Recipient there, and the rest of the form tests only those two.
    ''' </summary>
    Public Enum EntityTypeEnum
        FACARecipient = 0
        FACAFiler = 1
        Filer = 2
        Recipient = 3
        FFiler = 4
        FRecipient = 5
        FW2Recipient = 6
        FW2CRecipient = 7
        F1099Recipient = 8
    End Enum
    Public VM As New StateCodeVM()
    Public fileruc As FilerUC
    ''' <summary>
    ''' 0 lets the ACA country check in cboCountry_SelectedIndexChanged run once; 1 suppresses it
    ''' until cboCountry_Click resets it.
    ''' </summary>
    Public GetIfMsgbox As Integer
    Public checkSave As String
    ''' <summary>
    ''' Forwarded to _vm.IsFormLink by CopyViewToVm, and passed to the SSN check in optSSN_Leave.
    ''' </summary>
    Public FormLink As Boolean = False
    Private _IsChangeMade As Boolean = False

    Public Property IsChangeMade() As Boolean
        Get
            Return _IsChangeMade
        End Get

        Set(value As Boolean)
            _IsChangeMade = value
        End Set
    End Property
    Private _GetFormType As String = String.Empty

    ''' <summary>
    ''' The values set in this form are "ACACompany", "ACA", "save", "w2" and "w2c". They choose the
    ''' country list, ACA checks, title wording, postal code filtering and recipient validation, and
    ''' SaveData may overwrite the value with "ACA".
    ''' </summary>
    Public Property GetFormType() As String
        Get
            Return _GetFormType
        End Get

        Set(value As String)
            _GetFormType = value
        End Set
    End Property

End Class
