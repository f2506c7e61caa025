Imports System.Data.SQLite
Imports System.Globalization
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' One Part IV line of a 1095-B: a covered individual. Dob is "MM/DD/YYYY" or "".
    ''' </summary>
    Public Class CoveredIndividualLine
        Public Property FirstName As String = String.Empty
        Public Property MI As String = String.Empty
        Public Property LastName As String = String.Empty
        Public Property Suffix As String = String.Empty
        Public Property TIN As String = String.Empty
        Public Property Dob As String = String.Empty
        Public Property AllMonths As Boolean
        ''' <summary>January to December.</summary>
        Public ReadOnly Property Months As Boolean() = New Boolean(11) {}
    End Class

    ''' <summary>
    ''' One 1095-B (health coverage) form of a recipient, the responsible individual of Part I; row of
    ''' IrsFormData1095B. Part III, the issuer, is the payer: its data is copied onto the row when the
    ''' form is saved. Dates are "MM/DD/YYYY" or "". The employer's country and postal code are
    ''' stored together in EmployerPostal as "code,  postal code", the way the 1095-B view joins the
    ''' payer's.
    ''' </summary>
    Public Class IrsForm1095BVM
        Inherits _BaseIrsFormVM

        ''' <summary>
        ''' The form line of Lines(0); Lines(17) is line 40.
        ''' </summary>
        Public Const FirstLine As Integer = 23
        ''' <summary>
        ''' The months as the columns and the controls spell them.
        ''' </summary>
        Public Shared ReadOnly MonthNames As String() = QueryBuilder.Months1095B
        Private Const PostalSeparator As String = ",  "

        Public Sub New(ByVal currentRecipientVm As RecipientVM)
            CurrRecipientVm = currentRecipientVm
            For i = 0 To Lines.Length - 1
                Lines(i) = New CoveredIndividualLine
            Next
        End Sub

        Public Property IsCorrected As Boolean
        Public Property IsVoid As Boolean
        Public Property RecipientDob As String
        ''' <summary>The origin-of-coverage code letter (line 8).</summary>
        Public Property OriginCoverage As String
        Public Property IRSBox9 As String
        Public Property EmployerName As String
        Public Property EmployerEin As String
        Public Property EmployerStreet As String
        Public Property EmployerCity As String
        Public Property EmployerState As String
        Public Property EmployerCountry As String
        Public Property EmployerPostal As String
        ''' <summary>Part IV, lines 23 to 40.</summary>
        Public ReadOnly Property Lines As CoveredIndividualLine() = New CoveredIndividualLine(17) {}
        Public Property F1095BInstruction As String = "i109495b.pdf"

        ''' <summary>
        ''' Loads the recipient with its 1095-B form whose ClientId is trans into DtTax and this view
        ''' model.
        ''' </summary>
        Public Sub RetrieveTaxData(ByVal recipientId As Integer, ByVal filerId As Integer, ByVal trans As String)
            DtTax = GetTable(QueryBuilder.GetTaxData1095B(), {New SQLiteParameter("@RecipientId", recipientId),
                                                              New SQLiteParameter("@FilerId", filerId),
                                                              New SQLiteParameter("@ClientId", trans)})
            If DtTax.Rows.Count = 0 Then Return
            Dim row = DtTax.Rows(0)
            Me.RecipientId = CInt(row("RecipientId"))
            TransId = Text(row("ClientId"))
            IsVoid = IsTrue(row("IsVoid"))
            IsCorrected = IsTrue(row("IsCorrected"))
            RecipientDob = ShownDate(row("RecipientDob"))
            OriginCoverage = Text(row("OriginCoverage"))
            IRSBox9 = Text(row("IRSBox9"))
            EmployerName = Text(row("EmployerName"))
            EmployerEin = Text(row("EmployerEin"))
            EmployerStreet = Text(row("EmployerStreet"))
            EmployerCity = Text(row("EmployerCity"))
            EmployerState = Text(row("EmployerState"))
            Dim postal = Text(row("EmployerPostal"))
            Dim cut = postal.IndexOf(PostalSeparator)
            EmployerCountry = If(cut < 0, String.Empty, postal.Substring(0, cut))
            EmployerPostal = If(cut < 0, postal, postal.Substring(cut + PostalSeparator.Length))
            For i = 0 To Lines.Length - 1
                Dim name = "L" & (FirstLine + i)
                Dim flag = "Is" & (FirstLine + i)
                Dim line = Lines(i)
                line.FirstName = Text(row(name & "_FirstName"))
                line.MI = Text(row(name & "_MI"))
                line.LastName = Text(row(name & "_LastName"))
                line.Suffix = Text(row(name & "_Suffix"))
                line.TIN = Text(row(name & "_TIN"))
                line.Dob = ShownDate(row(name & "_Dob"))
                line.AllMonths = IsTrue(row(flag & "AllMonths"))
                For m = 0 To 11
                    line.Months(m) = IsTrue(row(flag & MonthNames(m)))
                Next
            Next
        End Sub

        ''' <summary>
        ''' Inserts the form (new ClientId) when TransId is empty, else updates it; the issuer columns
        ''' get the payer currFilerId as it is now. Returns an empty dictionary.
        ''' </summary>
        Public Function UpdateTaxData() As Dictionary(Of String, String)
            Dim isNew = String.IsNullOrEmpty(TransId)
            If isNew Then TransId = NewClientId("1095-B")
            Dim payer = GetTable(QueryBuilder.GetFilerForForm(), {New SQLiteParameter("@FilerId", currFilerId)}).Rows(0)
            Dim values As New Dictionary(Of String, Object) From {
                {"RecipientDob", IsoDate(RecipientDob)}, {"OriginCoverage", OriginCoverage}, {"IRSBox9", IRSBox9},
                {"EmployerName", EmployerName}, {"EmployerEin", EmployerEin}, {"EmployerStreet", EmployerStreet},
                {"EmployerCity", EmployerCity}, {"EmployerState", EmployerState},
                {"EmployerPostal", If(String.IsNullOrWhiteSpace(EmployerName) AndAlso String.IsNullOrWhiteSpace(EmployerPostal), String.Empty,
                                      EmployerCountry & PostalSeparator & EmployerPostal)},
                {"ProviderName", (payer("EntityName1").ToString() & " " & payer("EntityName2").ToString()).Trim()},
                {"ProviderEin", DataEncryption.Decrypt(payer("TaxId").ToString())},
                {"ProviderPhone", payer("Phone").ToString()},
                {"ProviderStreet", (payer("AddressStreetLine1").ToString() & " " & payer("AddressStreetLine2").ToString()).Trim()},
                {"ProviderCity", payer("AddressCity").ToString()},
                {"ProviderState", payer("AddressStateOrProvince").ToString()},
                {"ProviderPostal", payer("AddressCountryCode").ToString() & PostalSeparator & payer("AddressPostalCode").ToString()},
                {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected}}
            For i = 0 To Lines.Length - 1
                Dim name = "L" & (FirstLine + i)
                Dim flag = "Is" & (FirstLine + i)
                Dim line = Lines(i)
                values.Add(name & "_FirstName", line.FirstName)
                values.Add(name & "_MI", line.MI)
                values.Add(name & "_LastName", line.LastName)
                values.Add(name & "_Suffix", line.Suffix)
                values.Add(name & "_TIN", line.TIN)
                values.Add(name & "_Dob", IsoDate(line.Dob))
                values.Add(flag & "AllMonths", line.AllMonths)
                For m = 0 To 11
                    values.Add(flag & MonthNames(m), line.Months(m))
                Next
            Next
            Dim parameters = values.Select(Function(v) New SQLiteParameter("@" & v.Key, v.Value)).ToList()
            parameters.Add(New SQLiteParameter("@RecipientId", RecipientId))
            parameters.Add(New SQLiteParameter("@ClientId", TransId))
            parameters.Add(New SQLiteParameter("@FilerId", currFilerId))
            parameters.Add(New SQLiteParameter("@TaxYear", SoftwareTaxYear))
            Execute(If(isNew, QueryBuilder.Insert1095B(), QueryBuilder.Update1095B()), parameters.ToArray())
            Return New Dictionary(Of String, String)
        End Function

        ''' <summary>
        ''' Deletes the form RecipientId/TransId.
        ''' </summary>
        Public Sub Delete()
            DeleteForm("1095-B")
        End Sub

        ''' <summary>
        ''' The ACA countries (Code, Name) for the employer's country.
        ''' </summary>
        Public Shared Function GetAcaCountries() As DataTable
            Return GetTable(QueryBuilder.GetACACountryCode(), Nothing)
        End Function

        ''' <summary>
        ''' The payer's 1094-B transmittal row (viewForm1094BPerRecipientPerFiler) with the count of its
        ''' 1095-B forms; no row when the payer's state is not in the state list.
        ''' </summary>
        Public Shared Function Get1094BSummary(ByVal filerId As Integer) As DataTable
            Return GetTable(QueryBuilder.Get1094BSummary(), {New SQLiteParameter("@FilerId", filerId)})
        End Function

        Private Shared Function Text(ByVal value As Object) As String
            Return If(IsDBNull(value), String.Empty, value.ToString().Trim())
        End Function

        ''' <summary>
        ''' A stored date (yyyy-MM-dd) as MM/dd/yyyy; "" when empty.
        ''' </summary>
        Private Shared Function ShownDate(ByVal value As Object) As String
            Dim stored = Text(value)
            If stored = String.Empty Then Return String.Empty
            Return CDate(stored).ToString("MM/dd/yyyy", CultureInfo.InvariantCulture)
        End Function

    End Class

End Namespace
