Imports System.Data.SQLite
Imports System.Text.RegularExpressions
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' Required-field checks of the payer/recipient dialog. An empty dictionary means valid.
    ''' </summary>
    Public Class RecipientAndFilerValidator
        Inherits _BaseVM

        ''' <summary>
        ''' Matched against the upper-cased state or province of an ACA address, so these codes must
        ''' stay upper case.
        ''' </summary>
        Private Shared ReadOnly AcaRefusedStates As String() = {"AS", "GU", "MP", "PR", "VI"}

        ''' <summary>
        ''' The bold fields of the payer dialog; formType "ACACompany" adds the ACA rules.
        ''' </summary>
        Public Function PayerValid(vm As BaseBusinessEntityVm, formType As String) As Dictionary(Of String, String)
            ' Each key joins a caption and a field tag with "|"; every key added in one call is
            ' distinct, so Dictionary.Add never meets a duplicate even when one field tag (rfin)
            ' collects several messages.
            Dim messages As New Dictionary(Of String, String)
            ' A blank Tax Id skips the format check, so at most one of the two Tax Id messages
            ' appears.
            If String.IsNullOrWhiteSpace(vm.TaxId) Then
                messages.Add("Validation Tax Id required|rfin", "Please enter the payer's Tax Id.")
            ElseIf Not ValidationTaxId.isValidTaxId(vm.TaxId, vm.IsTaxIdSsn, False) Then
                messages.Add("Validation Tax Id invalid|rfin", If(vm.IsTaxIdSsn, "Please enter a valid SSN (XXX-XX-XXXX).", "Please enter a valid EIN (XX-XXXXXXX) with a valid IRS prefix."))
            End If
            If String.IsNullOrWhiteSpace(vm.EntityName1) Then messages.Add("Validation payer name|rname1", "Please enter the payer's name.")
            If String.IsNullOrWhiteSpace(vm.OfficeLocationCode) Then messages.Add("Validation location code|rloc", "Please enter the location code.")
            AddressValid(vm, messages)
            ' The contact name is required only when the entity is a FilerVm; other types pass
            ' this check.
            Dim filer = TryCast(vm, FilerVm)
            If filer IsNot Nothing AndAlso String.IsNullOrWhiteSpace(filer.ContactPerson) Then messages.Add("Validation contact name|rcontact", "Please enter the contact name.")
            If String.IsNullOrWhiteSpace(vm.Phone.Number) Then messages.Add("Validation phone|rphone", "Please enter the phone number.")
            ' The comparison is exact and case-sensitive: only "ACACompany" adds the EIN and ACA
            ' address rules.
            If formType = "ACACompany" Then
                If vm.IsTaxIdSsn Then messages.Add("Validation ACA EIN|rfin", "ACA forms can only be filed by a company with an EIN.")
                AcaAddressValid(vm, messages)
            End If
            Return messages
        End Function

        ''' <summary>
        ''' The W-2, W-2C and ACA employee rules: a valid SSN, first and last name and a full address.
        ''' </summary>
        Public Function RecipientValid(vm As BaseBusinessEntityVm, formType As String) As Dictionary(Of String, String)
            Dim messages As New Dictionary(Of String, String)
            ' A recipient whose Tax Id is not marked as an SSN gets only the "must have an SSN"
            ' message; the format check runs just for SSNs, with IsFormLink as the third argument.
            If Not vm.IsTaxIdSsn Then
                messages.Add("Validation employee SSN|rfin", "The employee must have an SSN.")
            ElseIf Not ValidationTaxId.isValidTaxId(vm.TaxId, True, vm.IsFormLink) Then
                messages.Add("Validation Tax Id invalid|rfin", "Please enter a valid SSN (XXX-XX-XXXX).")
            End If
            ' The name rule applies only to a RecipientVM; a blank first or last name gives a
            ' single message.
            Dim recipient = TryCast(vm, RecipientVM)
            If recipient IsNot Nothing AndAlso (String.IsNullOrWhiteSpace(recipient.PersonNameFirst) OrElse String.IsNullOrWhiteSpace(recipient.PersonNameLast)) Then
                messages.Add("Validation employee name|rname", "Please enter the employee's first and last name.")
            End If
            AddressValid(vm, messages)
            ' Recipients use "ACA" here, whereas PayerValid expects "ACACompany".
            If formType = "ACA" Then AcaAddressValid(vm, messages)
            Return messages
        End Function

        ''' <summary>
        ''' Address line 1, city, country, ZIP, and a state when the country has listed states; a US ZIP
        ''' is 12345 or 12345-6789.
        ''' </summary>
        Private Shared Sub AddressValid(vm As BaseBusinessEntityVm, messages As Dictionary(Of String, String))
            Dim a = vm.EntityAddress
            If String.IsNullOrWhiteSpace(a.AddressLine1) Then messages.Add("Validation address|raddress1", "Please enter address line 1.")
            If String.IsNullOrWhiteSpace(a.City) Then messages.Add("Validation city|rcity", "Please enter the city.")
            ' A blank country stops the state check; the state is required only when the states
            ' table lists rows for that country, e.g. a US address with no state is flagged while
            ' a country with no listed states is not. The table is read again on each call, and
            ' apostrophes are doubled so the DataTable.Select filter stays a valid string literal.
            If String.IsNullOrWhiteSpace(a.CountryCode) Then
                messages.Add("Validation country|rcountry", "Please select the country.")
            ElseIf String.IsNullOrWhiteSpace(a.StateOrProvince) AndAlso
                GetTable(QueryBuilder.GetStatesOrProvinces(), Nothing).Select("CountryCode = '" & a.CountryCode.Replace("'", "''") & "'").Length > 0 Then
                messages.Add("Validation state|rstate", "Please select the state or province.")
            End If
            If String.IsNullOrWhiteSpace(a.PostalCode) Then
                messages.Add("Validation zip|rzip", "Please enter the ZIP/postal code.")
            ElseIf a.CountryCode = "US" AndAlso Not Regex.IsMatch(a.PostalCode, "^\d{5}(-\d{4})?$") Then
                messages.Add("Validation zip|rzip", "Please enter a 5- or 9-digit ZIP code (12345 or 12345-6789).")
            End If
        End Sub

        ''' <summary>
        ''' The country must be in the ACA list; AS, GU, MP, PR and VI are refused.
        ''' </summary>
        Private Shared Sub AcaAddressValid(vm As BaseBusinessEntityVm, messages As Dictionary(Of String, String))
            Dim a = vm.EntityAddress
            ' A blank country is left to AddressValid; a code with no row in the ACA country list
            ' is refused.
            If Not String.IsNullOrWhiteSpace(a.CountryCode) AndAlso
                GetTable(QueryBuilder.GetACACountryName(), {New SQLiteParameter("@CountryCode", a.CountryCode)}).Rows.Count = 0 Then
                messages.Add("Validation ACA country|rcountry", "ACA Forms can not be filed with this country.")
            End If
            ' A null state becomes "" and is upper-cased, so "pr" is refused like "PR".
            If AcaRefusedStates.Contains(If(a.StateOrProvince, String.Empty).ToUpper()) Then
                messages.Add("Validation ACA state|rstate", "ACA Forms cannot be filed with these states: AS, GU, MP, PR and VI.")
            End If
        End Sub
    End Class
End Namespace
