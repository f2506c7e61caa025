Imports System.Data.SQLite
Imports System.Globalization
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' One 1098 (mortgage interest) form of a recipient, row of IrsFormData1098. Amounts are the
    ''' box texts without commas; Origination is "MM/DD/YYYY" or "".
    ''' </summary>
    Public Class IrsForm1098VM
        Inherits _BaseIrsFormVM

        Public Sub New(ByVal currentRecipientVm As RecipientVM)
            CurrRecipientVm = currentRecipientVm
        End Sub

        Public Property IsCorrected As Boolean
        Public Property IsVoid As Boolean
        Public Property HasSameAddress As Boolean
        Public Property Mortage As String
        Public Property OutStandingMor As String
        Public Property Origination As String
        Public Property RefundOverpaid As String
        Public Property AccountNumber As String
        Public Property MortgageIns As String
        Public Property PointPaid As String
        Public Property PropetyDescription1 As String
        Public Property PropetyDescription2 As String
        Public Property PropetyDescription3 As String
        Public Property PropetyDescription4 As String
        ''' <summary>
        ''' The number of mortgaged properties as text. UpdateTaxData turns it into an integer with
        ''' CInt, so it must be blank or numeric, or saving throws InvalidCastException.
        ''' </summary>
        Public Property MortgagedNum As String
        Public Property Other1 As String
        Public Property Other2 As String
        Public Property F1098Instruction As String = "i1098.pdf"

        ''' <summary>
        ''' Loads the recipient with its 1098 form whose ClientId is trans into DtTax.
        ''' </summary>
        Public Sub RetrieveTaxData(ByVal recipientId As Integer, ByVal filerId As Integer, ByVal trans As String)
            ' Only DtTax is filled. The properties keep whatever values they had, and RecipientId
            ' and TransId are not set from the row.
            DtTax = GetTable(QueryBuilder.GetTaxData1098(), {New SQLiteParameter("@RecipientId", recipientId),
                                                             New SQLiteParameter("@FilerId", filerId),
                                                             New SQLiteParameter("@ClientId", trans)})
        End Sub

        ''' <summary>
        ''' Inserts the form (new ClientId) when TransId is empty, else updates it. Returns an empty
        ''' dictionary.
        ''' </summary>
        Public Function UpdateTaxData() As Dictionary(Of String, String)
            ' TransId is the ClientId. Empty or Nothing means the form has not been saved yet, so
            ' it is inserted rather than updated.
            Dim isNew = String.IsNullOrEmpty(TransId)
            ' The new ClientId is assigned before the parameters are built, because @ClientId
            ' reads TransId. The id then stays on this view model for later updates.
            If isNew Then TransId = NewClientId("1098")
            ' CObj on @NumberOfMortgage types the If as Object, so blank text stores null. Typed
            ' as Integer, Nothing would become 0. Text " 3 " is trimmed by CInt's parsing and
            ' stored as 3.
            Execute(If(isNew, QueryBuilder.Insert1098(), QueryBuilder.Update1098()), {
                New SQLiteParameter("@RecipientId", RecipientId),
                New SQLiteParameter("@ClientId", TransId),
                New SQLiteParameter("@FilerId", currFilerId),
                New SQLiteParameter("@TaxYear", SoftwareTaxYear),
                New SQLiteParameter("@AccountNumber", AccountNumber),
                New SQLiteParameter("@AmtMortgageInterest", Amount(Mortage)),
                New SQLiteParameter("@AmtOutstanding", Amount(OutStandingMor)),
                New SQLiteParameter("@OriginationDate", IsoDate(Origination)),
                New SQLiteParameter("@AmtOverPaid", Amount(RefundOverpaid)),
                New SQLiteParameter("@AmtInsurance", Amount(MortgageIns)),
                New SQLiteParameter("@AmtPointPaid", Amount(PointPaid)),
                New SQLiteParameter("@IsSameAddress", HasSameAddress),
                New SQLiteParameter("@PropertyDesc1", PropetyDescription1),
                New SQLiteParameter("@PropertyDesc2", PropetyDescription2),
                New SQLiteParameter("@PropertyDesc3", PropetyDescription3),
                New SQLiteParameter("@PropertyDesc4", PropetyDescription4),
                New SQLiteParameter("@NumberOfMortgage", If(String.IsNullOrWhiteSpace(MortgagedNum), Nothing, CObj(CInt(MortgagedNum)))),
                New SQLiteParameter("@Other1", Other1),
                New SQLiteParameter("@Other2", Other2),
                New SQLiteParameter("@IsVoid", IsVoid),
                New SQLiteParameter("@IsCorrected", IsCorrected)})
            ' No values are checked here, so callers always get an empty dictionary back.
            Return New Dictionary(Of String, String)
        End Function

        ''' <summary>
        ''' Deletes the form RecipientId/TransId.
        ''' </summary>
        Public Sub Delete()
            ' Uses the same form name, 1098, that NewClientId received when the form was inserted.
            DeleteForm("1098")
        End Sub

    End Class

End Namespace
