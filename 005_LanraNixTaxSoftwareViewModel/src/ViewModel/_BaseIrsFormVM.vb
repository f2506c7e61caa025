Imports System.Data.SQLite
Imports System.Globalization
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' Shared base of the IRS form view models. DtFiler holds the payer row and DtTax the
    ''' recipient (and form) row of the form being edited.
    ''' </summary>
    Public MustInherit Class _BaseIrsFormVM
        Inherits _BaseVM

        Public Shared DtFiler As New DataTable
        Public Shared DtTax As New DataTable

        Public Property RecipientId As Integer
        ''' <summary>ClientId of the form row; empty for a new form.</summary>
        Public Property TransId As String = String.Empty
        Public Property currFilerId As Integer
        Public Property StrFolder As String = "Instructions"
        Public Property CurrRecipientVm As RecipientVM

        ''' <summary>
        ''' Loads the payer into DtFiler.
        ''' </summary>
        Public Sub RetrievePayerData(ByVal filerId As Integer)
            DtFiler = GetTable(QueryBuilder.GetFilerForForm(), {New SQLiteParameter("@FilerId", filerId)})
        End Sub

        ''' <summary>
        ''' Loads the recipient alone into DtTax.
        ''' </summary>
        Public Sub RetrieveRecipientData(ByVal recipientId As Integer, ByVal filerId As Integer)
            DtTax = GetTable(QueryBuilder.GetRecipientForForm(), {New SQLiteParameter("@RecipientId", recipientId), New SQLiteParameter("@FilerId", filerId)})
        End Sub

        ''' <summary>
        ''' The country name of a code; the code itself when unknown.
        ''' </summary>
        Public Function GetCountry(ByVal code As String) As String
            Dim dt = GetTable(QueryBuilder.GetCountryName(), {New SQLiteParameter("@CountryCode", code)})
            Return If(dt.Rows.Count = 0, code, dt.Rows(0)("Name").ToString())
        End Function

        ''' <summary>
        ''' The first letter code (GetLetter) that none of the recipient's forms of formType (menu
        ''' text) uses yet.
        ''' </summary>
        Protected Function NewClientId(ByVal formType As String) As String
            Return FreeClientId(UsedClientIds(formType, RecipientId))
        End Function

        ''' <summary>
        ''' Deletes the form RecipientId/TransId of formType (menu text) and forgets its ClientId.
        ''' </summary>
        Protected Sub DeleteForm(ByVal formType As String)
            Execute(QueryBuilder.DeleteForm(formType), {New SQLiteParameter("@RecipientId", RecipientId), New SQLiteParameter("@ClientId", TransId)})
            TransId = String.Empty
        End Sub

        ''' <summary>
        ''' The amount as a Decimal without commas; Nothing (NULL) when blank.
        ''' </summary>
        Protected Shared Function Amount(ByVal text As String) As Object
            Dim value = ValidationList.CheckAmtField(text)
            If value = String.Empty Then Return Nothing
            Return Decimal.Parse(value, NumberStyles.Number, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' A "MM/DD/YYYY" date as "yyyy-MM-dd"; Nothing (NULL) when blank.
        ''' </summary>
        Protected Shared Function IsoDate(ByVal text As String) As String
            If String.IsNullOrWhiteSpace(text) Then Return Nothing
            Return Date.ParseExact(text.Trim(), "MM/dd/yyyy", CultureInfo.InvariantCulture).ToString("yyyy-MM-dd")
        End Function

        ''' <summary>
        ''' The payer's recipients for a form type (menu text): RecipientId, TaxIdAndEntityName
        ''' ("TIN-name") and ClientId; ready gives the saved forms, else the recipients without one.
        ''' </summary>
        Public Shared Function GetFormRecipients(ByVal filerId As Integer, ByVal formType As String, ByVal ready As Boolean) As DataTable
            Dim result As New DataTable
            result.Columns.Add("RecipientId", GetType(Integer))
            result.Columns.Add("TaxIdAndEntityName", GetType(String))
            result.Columns.Add("ClientId", GetType(String))
            For Each row As DataRow In GetTable(QueryBuilder.GetRecipientsForForm(formType, If(ready, 1, 0)), {New SQLiteParameter("@FilerId", filerId)}).Rows
                Dim name = String.Join(" ", {row("PersNameFirst").ToString(), row("PersNameMiddle").ToString(), row("PersNameLast").ToString()}.
                                       Where(Function(p) p.Trim() <> String.Empty))
                If name = String.Empty Then name = row("EntityName2").ToString()
                result.Rows.Add(CInt(row("RecipientId")), DataEncryption.Decrypt(row("TaxId").ToString()) & "-" & name, row("ClientId").ToString().Trim())
            Next
            Return result
        End Function

        ''' <summary>
        ''' The payer's 1096 summary of a form type (Get1096Data): TotalFormCount, TotalPrinted,
        ''' FederalTaxWithheld, TotalReportedAmount, WithNEC.
        ''' </summary>
        Public Shared Function Get1096Summary(ByVal filerId As Integer, ByVal formType As String) As DataTable
            Return GetTable(QueryBuilder.Get1096Data(filerId, QueryBuilder.FormTableNames(formType), 0, 2), Nothing)
        End Function

        ''' <summary>
        ''' The payer's W-3 totals (GetW3DataForPrint over all states); no row without W-2 forms.
        ''' </summary>
        Public Shared Function GetW3Summary(ByVal filerId As Integer) As DataTable
            Return GetTable(QueryBuilder.GetW3DataForPrint(filerId, String.Empty, String.Empty), Nothing)
        End Function

    End Class

End Namespace
