Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' One W-2c (corrected wage and tax statement) of an employee, row of IrsFormDataW2c. Boxes 1 to
    ''' 20 are kept by their column names (QueryBuilder.W2cAmountColumns and W2cTextColumns in Boxes,
    ''' W2cFlagColumns in Flags), each previously reported and correct; amounts are the box texts.
    ''' The previously reported SSN is stored encrypted, as the tax IDs are.
    ''' </summary>
    Public Class IrsFormW2CVM
        Inherits _BaseIrsFormVM

        Public Sub New(ByVal currentRecipientVm As RecipientVM)
            CurrRecipientVm = currentRecipientVm
        End Sub

        ''' <summary>Box c, the tax year corrected.</summary>
        Public Property YearCorrected As String = String.Empty
        ''' <summary>Box e; boxes f and g hold what was reported before.</summary>
        Public Property IsCorrectedNameOrSSN As Boolean
        Public Property ReportedSSN As String = String.Empty
        Public Property ReportedName As String = String.Empty
        Public Property IsVoid As Boolean
        Public ReadOnly Property Boxes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Public ReadOnly Property Flags As New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)
        Public Property Fw2cInstruction As String = "iw2-w3-w2c-w3c.pdf"

        ''' <summary>
        ''' The text of a box column; "" when it was never set.
        ''' </summary>
        Public Function Box(ByVal column As String) As String
            Dim value As String = Nothing
            Return If(Boxes.TryGetValue(column, value) AndAlso value IsNot Nothing, value, String.Empty)
        End Function

        ''' <summary>
        ''' Loads the employee with the W-2c form whose ClientId is trans into DtTax and this view model.
        ''' </summary>
        Public Sub RetrieveTaxData(ByVal recipientId As Integer, ByVal filerId As Integer, ByVal trans As String)
            DtTax = GetTable(QueryBuilder.GetTaxDataW2C(), {New SQLiteParameter("@RecipientId", recipientId),
                                                            New SQLiteParameter("@FilerId", filerId),
                                                            New SQLiteParameter("@ClientId", trans)})
            If DtTax.Rows.Count = 0 Then Return
            Dim row = DtTax.Rows(0)
            Me.RecipientId = CInt(row("RecipientId"))
            TransId = row("ClientId").ToString().Trim()
            YearCorrected = row("YearCorrected").ToString()
            IsCorrectedNameOrSSN = IsTrue(row("IsCorrectedNameOrSSN"))
            ReportedSSN = DataEncryption.Decrypt(row("ReportedSSN").ToString())
            ReportedName = row("ReportedName").ToString().Trim()
            IsVoid = IsTrue(row("IsVoid"))
            For Each column In QueryBuilder.W2cAmountColumns.Concat(QueryBuilder.W2cTextColumns)
                Boxes(column) = row(column).ToString().Trim()
            Next
            For Each column In QueryBuilder.W2cFlagColumns
                Flags(column) = IsTrue(row(column))
            Next
        End Sub

        ''' <summary>
        ''' Inserts the form (new ClientId) when TransId is empty, else updates it. Returns an empty
        ''' dictionary.
        ''' </summary>
        Public Function UpdateTaxData() As Dictionary(Of String, String)
            Dim isNew = String.IsNullOrEmpty(TransId)
            If isNew Then TransId = NewClientId("W-2C")
            Dim values As New Dictionary(Of String, Object) From {
                {"YearCorrected", CInt(Val(YearCorrected))}, {"IsCorrectedNameOrSSN", IsCorrectedNameOrSSN},
                {"ReportedSSN", If(String.IsNullOrWhiteSpace(ReportedSSN), Nothing, DataEncryption.Encrypt(ReportedSSN.Trim()))},
                {"ReportedName", ReportedName.Trim()}, {"IsVoid", IsVoid}}
            For Each column In QueryBuilder.W2cAmountColumns
                values.Add(column, Amount(Box(column)))
            Next
            For Each column In QueryBuilder.W2cTextColumns
                values.Add(column, If(Box(column).Trim() = String.Empty, Nothing, Box(column).Trim()))
            Next
            For Each column In QueryBuilder.W2cFlagColumns
                values.Add(column, Flags.ContainsKey(column) AndAlso Flags(column))
            Next
            Dim parameters = values.Select(Function(v) New SQLiteParameter("@" & v.Key, v.Value)).ToList()
            parameters.Add(New SQLiteParameter("@RecipientId", RecipientId))
            parameters.Add(New SQLiteParameter("@ClientId", TransId))
            parameters.Add(New SQLiteParameter("@TaxYear", SoftwareTaxYear))
            Execute(If(isNew, QueryBuilder.InsertW2C(), QueryBuilder.UpdateW2C()), parameters.ToArray())
            Return New Dictionary(Of String, String)
        End Function

        ''' <summary>
        ''' Deletes the form RecipientId/TransId.
        ''' </summary>
        Public Sub Delete()
            DeleteForm("W-2C")
        End Sub

    End Class

End Namespace
