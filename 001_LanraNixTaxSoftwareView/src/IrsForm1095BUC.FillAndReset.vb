Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1095BUC
    Inherits UserControl

    ''' <summary>
    ''' Line 8, the origin of the health coverage; each item starts with its code letter.
    ''' </summary>
    Private Shared ReadOnly OriginCodes As String() = {"A - Small Business Health Options Program",
        "B - Employer-sponsored coverage", "C - Government-sponsored program", "D - Individual market insurance",
        "E - Multiemployer plan", "F - Other designated minimum essential coverage"}

    Private Const DatePlaceholder As String = "MM/DD/YYYY"

#Region "Fill Data"

    Private Sub LoadCbbData()
        cbbCodeA.Items.AddRange(OriginCodes)
        cboCountry.DisplayMember = "Name"
        cboCountry.ValueMember = "Code"
        cboCountry.DataSource = IrsForm1095BVM.GetAcaCountries()
    End Sub

    ''' <summary>
    ''' The payer into Part III and the recipient of DtTax (row 0) into Part I; an empty table leaves
    ''' that part as it was.
    ''' </summary>
    Private Sub FillData()
        FillPayerData()
        If _BaseIrsFormVM.DtTax.Rows.Count = 0 Then Return
        Dim row = _BaseIrsFormVM.DtTax.Rows(0)
        Dim recipient = _VM.CurrRecipientVm
        recipient.Id = CInt(row("Id"))
        recipient.TaxId = DataEncryption.Decrypt(row("TaxId").ToString())
        recipient.PersonNameFirst = row("PersNameFirst").ToString()
        recipient.PersonNameMiddle = row("PersNameMiddle").ToString()
        recipient.PersonNameLast = row("PersNameLast").ToString()
        recipient.PersonNameSuffix = row("PersNameSuffix").ToString()
        recipient.EntityAddress = AddressInfo.FromRow(row)
        _VM.RecipientId = CInt(row("RecipientId"))

        txtRecipientNameFirst.Text = recipient.PersonNameFirst
        txtRecipientNameMiddleInitial.Text = recipient.PersonNameMiddle
        txtRecipientNameLast.Text = recipient.PersonNameLast
        txtRecipientNameSuffix.Text = recipient.PersonNameSuffix
        txtTaxpayerNo.Text = recipient.TaxId
        txtRecipientAddressLine1.Text = recipient.EntityAddress.AddressLine1
        txtRecipientAddressLine2.Text = recipient.EntityAddress.AddressLine2
        txtRecipientAddressCity.Text = recipient.EntityAddress.City
        ' The designer put the ...Zip box under "State or province" and the ...State box under
        ' "Country and ZIP" (lines 6 and 7, 21 and 22); each gets what its line asks for.
        txtRecipientAddressZip.Text = recipient.EntityAddress.StateOrProvince
        txtRecipientAddressState.Text = CountryAndPostal(recipient.EntityAddress)
    End Sub

    ''' <summary>
    ''' The payer of DtFiler (row 0) into Part III, the issuer; kept on _VM.CurrRecipientVm.ParentFilerVm.
    ''' </summary>
    Private Sub FillPayerData()
        If _VM.CurrRecipientVm Is Nothing Then _VM.CurrRecipientVm = New RecipientVM()
        If _BaseIrsFormVM.DtFiler.Rows.Count = 0 Then Return
        Dim row = _BaseIrsFormVM.DtFiler.Rows(0)
        If _VM.CurrRecipientVm.ParentFilerVm Is Nothing Then _VM.CurrRecipientVm.ParentFilerVm = New FilerVm()
        Dim payer = _VM.CurrRecipientVm.ParentFilerVm
        payer.Id = CInt(row("filerId"))
        payer.TaxId = DataEncryption.Decrypt(row("TaxId").ToString())
        payer.EntityName1 = row("EntityName1").ToString()
        payer.EntityName2 = row("EntityName2").ToString()
        payer.EntityAddress = AddressInfo.FromRow(row)
        payer.Phone.Number = row("Phone").ToString()

        txtFilerName.Text = (payer.EntityName1 & " " & payer.EntityName2).Trim()
        txtFederalNum.Text = payer.TaxId
        txtFilerPhone.Text = payer.Phone.Number
        txtFilerAddressLine1.Text = payer.EntityAddress.AddressLine1
        txtFilerAddressLine2.Text = payer.EntityAddress.AddressLine2
        txtFilerCity.Text = payer.EntityAddress.City
        txtFilerAddressZip.Text = payer.EntityAddress.StateOrProvince
        txtFilerAddressState.Text = CountryAndPostal(payer.EntityAddress)
    End Sub

    ''' <summary>
    ''' The postal code, after the country name when the country is not the US.
    ''' </summary>
    Private Function CountryAndPostal(ByVal address As AddressInfo) As String
        If address.CountryCode = String.Empty OrElse UCase(address.CountryCode) = "US" Then Return address.PostalCode
        Return _VM.GetCountry(address.CountryCode) & " " & address.PostalCode
    End Function

    ''' <summary>
    ''' The form values _VM.RetrieveTaxData read; nothing when DtTax has no row.
    ''' </summary>
    Private Sub FillTaxData()
        If _BaseIrsFormVM.DtTax.Rows.Count = 0 Then Return
        ' ResetTaxData cleared it.
        _VM.TransId = _BaseIrsFormVM.DtTax.Rows(0)("ClientId").ToString().Trim()
        chkIsVoid.Enabled = True
        chkIsCorrected.Checked = _VM.IsCorrected
        chkIsVoid.Checked = _VM.IsVoid
        txtRecipientDob.Text = _VM.RecipientDob
        txtRecipientDob.ForeColor = Color.Black
        cbbCodeA.SelectedIndex = Array.FindIndex(OriginCodes, Function(c) c.StartsWith(_VM.OriginCoverage & " "))
        txtReaserved.Text = _VM.IRSBox9
        txtEmployerName.Text = _VM.EmployerName
        txtEmployerEin.Text = _VM.EmployerEin
        txtEmployerStreet.Text = _VM.EmployerStreet
        txtEmployerCity.Text = _VM.EmployerCity
        txtEmployerState.Text = _VM.EmployerState
        cboCountry.SelectedValue = If(_VM.EmployerCountry = String.Empty, "US", _VM.EmployerCountry)
        txtEmployerPostal.Text = _VM.EmployerPostal
        For n = FirstControlLine To LastControlLine
            Dim line = _VM.Lines(n - FirstControlLine)
            If line.FirstName = String.Empty AndAlso line.LastName = String.Empty Then Continue For
            SetCoveredIndividual(n, line.FirstName, line.MI, line.LastName, line.Suffix)
            LineBox(n, "TIN").Text = line.TIN
            LineBox(n, "Dob").Text = line.Dob
            For m = 0 To 11
                MonthBox(n, IrsForm1095BVM.MonthNames(m)).Checked = line.Months(m)
            Next
            ' Checked last: all 12 months clears the single months.
            MonthBox(n, "AllMonths").Checked = line.AllMonths
        Next
    End Sub

#End Region

#Region "Reset"

    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        bChange = False
    End Sub

    Private Sub ResetPayerAndRecipientData()
        txtFilerName.Text = String.Empty
        txtFederalNum.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerCity.Text = String.Empty
        txtFilerAddressState.Text = String.Empty
        txtFilerAddressZip.Text = String.Empty
        ResetOnlyRecipientData()
    End Sub

    Private Sub ResetOnlyRecipientData()
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCity.Text = String.Empty
        txtRecipientAddressState.Text = String.Empty
        txtRecipientAddressZip.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Clears the form values; chkIsVoid stays disabled until FillTaxData finds a saved form.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtRecipientDob.Text = String.Empty
        cbbCodeA.SelectedIndex = -1
        txtReaserved.Text = String.Empty
        txtEmployerName.Text = String.Empty
        txtEmployerEin.Text = String.Empty
        txtEmployerStreet.Text = String.Empty
        txtEmployerCity.Text = String.Empty
        txtEmployerState.Text = String.Empty
        cboCountry.SelectedValue = "US"
        txtEmployerPostal.Text = String.Empty
        For n = FirstControlLine To LastControlLine
            ClearCoveredIndividual(n)
        Next
        _VM.TransId = String.Empty
    End Sub

#End Region

#Region "Part IV lines"

    Private Function LineBox(ByVal n As Integer, ByVal part As String) As TextBox
        Return DirectCast(Controls.Find(If(part = "Dob", "DtpL", "txtL") & n & "_" & part, True)(0), TextBox)
    End Function

    Private Function LineLabel(ByVal n As Integer, ByVal part As String) As Label
        Return DirectCast(Controls.Find("lblL" & n & "_" & part, True)(0), Label)
    End Function

    ''' <summary>
    ''' The check box chkIs{n}{month} of a line; month is "AllMonths" or one of IrsForm1095BVM.MonthNames.
    ''' </summary>
    Private Function MonthBox(ByVal n As Integer, ByVal month As String) As CheckBox
        Return DirectCast(Controls.Find("chkIs" & n & month, True)(0), CheckBox)
    End Function

    ''' <summary>
    ''' Puts a covered individual on control line n (form line n + 6) and opens its TIN, DOB and
    ''' months for entry.
    ''' </summary>
    Friend Sub SetCoveredIndividual(ByVal n As Integer, ByVal firstName As String, ByVal mi As String, ByVal lastName As String, ByVal suffix As String)
        LineLabel(n, "FirstName").Text = firstName
        LineLabel(n, "MI").Text = mi
        LineLabel(n, "LastName").Text = lastName
        LineLabel(n, "Suffix").Text = suffix
        LineBox(n, "Name").Text = String.Join(" ", {firstName, mi, lastName, suffix}.Where(Function(p) p <> String.Empty))
        EnableLine(n, True)
    End Sub

    ''' <summary>
    ''' Empties control line n and closes it for entry.
    ''' </summary>
    Private Sub ClearCoveredIndividual(ByVal n As Integer)
        For Each part In {"FirstName", "MI", "LastName", "Suffix"}
            LineLabel(n, part).Text = String.Empty
        Next
        For Each part In {"Name", "TIN", "Dob"}
            LineBox(n, part).Text = String.Empty
        Next
        MonthBox(n, "AllMonths").Checked = False
        For Each coveredMonth In IrsForm1095BVM.MonthNames
            MonthBox(n, coveredMonth).Checked = False
        Next
        EnableLine(n, False)
    End Sub

    ''' <summary>
    ''' The single months stay disabled while all 12 months is checked.
    ''' </summary>
    Private Sub EnableLine(ByVal n As Integer, ByVal enabled As Boolean)
        LineBox(n, "TIN").ReadOnly = Not enabled
        LineBox(n, "Dob").ReadOnly = Not enabled
        Dim allMonths = MonthBox(n, "AllMonths")
        allMonths.Enabled = enabled
        For Each coveredMonth In IrsForm1095BVM.MonthNames
            MonthBox(n, coveredMonth).Enabled = enabled AndAlso Not allMonths.Checked
        Next
    End Sub

#End Region

    ''' <summary>
    ''' The text of a date box; "" for the placeholder.
    ''' </summary>
    Private Shared Function DateText(ByVal box As TextBox) As String
        Return If(box.Text = DatePlaceholder, String.Empty, box.Text.Trim())
    End Function

    ''' <summary>
    ''' The gray placeholder of a new form's line 3; a click or typing clears it, Save reads it as empty.
    ''' </summary>
    Private Sub ShowDatePlaceholder()
        txtRecipientDob.Text = DatePlaceholder
        ' Setting the text turns it black (DateBox_TextChanged), so the gray comes after.
        txtRecipientDob.ForeColor = Color.Gray
    End Sub

End Class
