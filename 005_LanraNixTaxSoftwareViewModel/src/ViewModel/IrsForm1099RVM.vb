Imports System.Data.SQLite
Imports System.Globalization
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' One 1099-R (distributions from pensions, annuities, IRAs...) form of a recipient, row of
    ''' IrsFormData1099R. Amounts are the box texts without commas; the percentages and the Roth year
    ''' are whole numbers as text; PaymentDate is a date as typed ("MM/DD/YYYY") or "".
    ''' </summary>
    Public Class IrsForm1099RVM
        Inherits _BaseIrsFormVM

        ''' <summary>
        ''' Keeps the recipient view model in the base class. Nothing is loaded here.
        ''' </summary>
        Public Sub New(ByVal currentRecipientVm As RecipientVM)
            CurrRecipientVm = currentRecipientVm
        End Sub

        Public Property IsCorrected As Boolean
        Public Property IsVoid As Boolean
        Public Property IsNotDetermined As Boolean
        Public Property IsTotalDistribution As Boolean
        Public Property IsIRASEPSIMPLE As Boolean
        Public Property IsFATCA As Boolean
        ''' <summary>
        ''' AmtGrossDistribution to AmtTotalContribution, and the state and local tax and
        ''' distribution boxes below, are saved only through Amounts(), keyed by column name. A new
        ''' amount box needs an entry there to be saved at all.
        ''' </summary>
        Public Property AmtGrossDistribution As String
        Public Property AmtTaxable As String
        Public Property AmtCapitalGain As String
        Public Property AmtFederalTax As String
        Public Property AmtInsurance As String
        Public Property AmtSecurities As String
        Public Property DistributionCode As String
        Public Property AmtOther As String
        ''' <summary>
        ''' PercentOther, YourPercentage and FirstYearOfRoth are saved through WholeNumber, so each
        ''' must be blank or integer text.
        ''' </summary>
        Public Property PercentOther As String
        Public Property YourPercentage As String
        Public Property AmtToIRR As String
        Public Property AmtTotalContribution As String
        Public Property FirstYearOfRoth As String
        Public Property StateTaxWithheld1 As String
        Public Property StateTaxWithheld2 As String
        Public Property StateIdNo1 As String
        Public Property StateIdNo2 As String
        Public Property StateDistribution1 As String
        Public Property StateDistribution2 As String
        Public Property LocalTaxWithheld1 As String
        Public Property LocalTaxWithheld2 As String
        Public Property LocalDistribution1 As String
        Public Property LocalDistribution2 As String
        Public Property Local1 As String
        Public Property Local2 As String
        Public Property State1 As String
        Public Property State2 As String
        Public Property AccountNumber As String
        ''' <summary>
        ''' Parsed with CDate on save and stored as yyyy-MM-dd text. Blank text stores null.
        ''' </summary>
        Public Property PaymentDate As String
        Public Property F1099RInstruction As String = "i1099r and 5498.pdf"

        ''' <summary>
        ''' Loads the recipient with its 1099-R form whose ClientId is trans into DtTax.
        ''' </summary>
        Public Sub RetrieveTaxData(ByVal recipientId As Integer, ByVal filerId As Integer, ByVal trans As String)
            ' Only DtTax is filled. This method does not copy the properties from the row.
            DtTax = GetTable(QueryBuilder.GetTaxData1099R(), {New SQLiteParameter("@RecipientId", recipientId),
                                                              New SQLiteParameter("@FilerId", filerId),
                                                              New SQLiteParameter("@ClientId", trans)})
        End Sub

        ''' <summary>
        ''' Inserts the form (new ClientId) when TransId is empty, else updates it. Returns an empty
        ''' dictionary.
        ''' </summary>
        Public Function UpdateTaxData() As Dictionary(Of String, String)
            ' An empty or Nothing TransId marks an unsaved form, which decides insert versus
            ' update.
            Dim isNew = String.IsNullOrEmpty(TransId)
            ' Set before the parameter list is built, so @ClientId carries the new id into the
            ' insert.
            If isNew Then TransId = NewClientId("1099-R")
            ' The fixed columns are named here and the amount columns are appended below. Every
            ' parameter is named, so their order in the list does not matter to the query. A blank
            ' PaymentDate becomes Nothing, so no date is stored; any other text must parse with
            ' CDate, or saving throws.
            Dim parameters As New List(Of SQLiteParameter) From {
                New SQLiteParameter("@RecipientId", RecipientId),
                New SQLiteParameter("@ClientId", TransId),
                New SQLiteParameter("@FilerId", currFilerId),
                New SQLiteParameter("@TaxYear", SoftwareTaxYear),
                New SQLiteParameter("@AccountNumber", AccountNumber),
                New SQLiteParameter("@PaymentDate", If(String.IsNullOrWhiteSpace(PaymentDate), Nothing, CDate(PaymentDate).ToString("yyyy-MM-dd"))),
                New SQLiteParameter("@DistributionCode", DistributionCode),
                New SQLiteParameter("@PercentOther", WholeNumber(PercentOther)),
                New SQLiteParameter("@YourPercentage", WholeNumber(YourPercentage)),
                New SQLiteParameter("@FirstYearOfRoth", WholeNumber(FirstYearOfRoth)),
                New SQLiteParameter("@State1", State1),
                New SQLiteParameter("@State2", State2),
                New SQLiteParameter("@StateIdNo1", StateIdNo1),
                New SQLiteParameter("@StateIdNo2", StateIdNo2),
                New SQLiteParameter("@Local1", Local1),
                New SQLiteParameter("@Local2", Local2),
                New SQLiteParameter("@IsFATCA", IsFATCA),
                New SQLiteParameter("@IsNotDetermined", IsNotDetermined),
                New SQLiteParameter("@IsTotalDistribution", IsTotalDistribution),
                New SQLiteParameter("@IsIRASEPSIMPLE", IsIRASEPSIMPLE),
                New SQLiteParameter("@IsVoid", IsVoid),
                New SQLiteParameter("@IsCorrected", IsCorrected)}
            ' Each key becomes the parameter name, so it must match the name used in the insert
            ' and update queries. For example, AmtTaxable is sent as @AmtTaxable.
            For Each box In Amounts()
                parameters.Add(New SQLiteParameter("@" & box.Key, Amount(box.Value)))
            Next
            ' One call writes every column. The query is chosen by isNew, which was computed
            ' before TransId was filled in.
            Execute(If(isNew, QueryBuilder.Insert1099R(), QueryBuilder.Update1099R()), parameters.ToArray())
            ' Always empty, because nothing is validated here.
            Return New Dictionary(Of String, String)
        End Function

        ''' <summary>
        ''' The amount boxes by column name.
        ''' </summary>
        Public Function Amounts() As Dictionary(Of String, String)
            ' A new dictionary is built on each call from the current property values, so edits to
            ' it do not reach the properties. The 17 keys are distinct; a repeated key would throw
            ' ArgumentException when the initializer runs.
            Return New Dictionary(Of String, String) From {
                {"AmtGrossDistribution", AmtGrossDistribution}, {"AmtTaxable", AmtTaxable}, {"AmtCapitalGain", AmtCapitalGain},
                {"AmtFederalTax", AmtFederalTax}, {"AmtInsurance", AmtInsurance}, {"AmtSecurities", AmtSecurities},
                {"AmtOther", AmtOther}, {"AmtTotalContribution", AmtTotalContribution}, {"AmtToIRR", AmtToIRR},
                {"StateTaxWithheld1", StateTaxWithheld1}, {"StateTaxWithheld2", StateTaxWithheld2},
                {"StateDistribution1", StateDistribution1}, {"StateDistribution2", StateDistribution2},
                {"LocalTaxWithheld1", LocalTaxWithheld1}, {"LocalTaxWithheld2", LocalTaxWithheld2},
                {"LocalDistribution1", LocalDistribution1}, {"LocalDistribution2", LocalDistribution2}}
        End Function

        ''' <summary>
        ''' Deletes the form RecipientId/TransId.
        ''' </summary>
        Public Sub Delete()
            ' Uses the form name 1099-R, as given to NewClientId on insert.
            DeleteForm("1099-R")
        End Sub

        ''' <summary>
        ''' Blank or whitespace text gives Nothing, which is stored as null. Otherwise CInt converts
        ''' the trimmed text: 25 gives 25, 12.5 rounds to even and gives 12, and non-numeric text
        ''' throws InvalidCastException.
        ''' </summary>
        Private Shared Function WholeNumber(ByVal text As String) As Object
            If String.IsNullOrWhiteSpace(text) Then Return Nothing
            Return CInt(text.Trim())
        End Function

    End Class

End Namespace
