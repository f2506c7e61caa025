Imports System.Data.SQLite
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports ExcelDataReader
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' The Excel import of recipients or of one tax form for a payer; one subclass per form names the
    ''' form, whose table QueryBuilder.FormTableNames gives. The workbook's columns are the
    ''' TemplateRelation rows of "Recipients List" (the recipient block every template starts with),
    ''' then those of the form: ExcelName is the header, FormDBName the BusinessEntity or form column
    ''' it fills.
    ''' </summary>
    Public MustInherit Class _BaseExcelImport
        Inherits _BaseVM

        Public Const RecipientsList As String = "Recipients List"
        Public Const RowNumberColumn As String = "RowNumber"
        ''' <summary>
        ''' The forms of employees: the recipient needs an SSN and a first and last name.
        ''' </summary>
        Private Shared ReadOnly EmployeeForms As String() = {"W-2", "W-2C", "1095-B", "1095-C"}

        Protected ReadOnly CurrentFilerVm As FilerVm
        Private _recipientColumns As Dictionary(Of String, String)
        Private _formColumns As Dictionary(Of String, String)
        ''' <summary>
        ''' No row of the form table: its columns with their types and NOT NULL flags (AllowDBNull).
        ''' </summary>
        Private _formTable As DataTable
        Private _rows As DataTable
        Private _errors As DataTable
        Private ReadOnly _formKeys As New Dictionary(Of DataRow, KeyValuePair(Of Integer, String))

        Protected Sub New(filer As FilerVm, formType As String)
            CurrentFilerVm = filer
            Me.FormType = formType
            If formType <> RecipientsList Then TableName = QueryBuilder.FormTableNames(formType)
        End Sub

        ''' <summary>
        ''' The form text of the import dialog.
        ''' </summary>
        Public ReadOnly Property FormType As String
        ''' <summary>
        ''' The form table filled; Nothing for the recipients list.
        ''' </summary>
        Public ReadOnly Property TableName As String

        ''' <summary>
        ''' The tax year of imported W-2C forms.
        ''' </summary>
        Public Property CorrectedYear As String

        ''' <summary>
        ''' The headers of the template, in order.
        ''' </summary>
        Public ReadOnly Property ExcelNames As List(Of String)
            Get
                LoadColumns()
                Return _recipientColumns.Keys.Concat(_formColumns.Keys).ToList()
            End Get
        End Property

        Private Sub LoadColumns()
            If _recipientColumns IsNot Nothing Then Return
            _recipientColumns = TemplateColumns(RecipientsList)
            _formColumns = If(TableName Is Nothing, New Dictionary(Of String, String), TemplateColumns(FormType))
            If TableName Is Nothing Then Return
            _formTable = New DataTable(TableName)
            Using adapter As New SQLiteDataAdapter(QueryBuilder.GetEmptyForm(FormType), ConnectionString)
                adapter.FillSchema(_formTable, SchemaType.Source)
            End Using
        End Sub

        Private Shared Function TemplateColumns(form As String) As Dictionary(Of String, String)
            Return GetTable(QueryBuilder.GetTemplateColumns(), {New SQLiteParameter("@FormType", form)}).Rows.Cast(Of DataRow).
                ToDictionary(Function(r) r("ExcelName").ToString(), Function(r) r("FormDBName").ToString())
        End Function

        Public Sub CleanUpTempFolder()
            MdiHostVM.CleanUpTempFolder()
        End Sub

        ''' <summary>
        ''' Copies the workbook to Temp and reads its first sheet: the header row, then up to count
        ''' filled rows into dt (RowNumber = the sheet's row number). Returns "" or an error text.
        ''' </summary>
        Public Function GetExcelData(fileName As String, count As Integer, ByRef dt As DataTable) As String
            LoadColumns()
            Dim copy = Path.Combine(ProgramDirectory, "Temp", Path.GetFileName(fileName))
            Try
                Directory.CreateDirectory(Path.GetDirectoryName(copy))
                File.Copy(fileName, copy, True)
                Using stream = File.OpenRead(copy), reader = ExcelReaderFactory.CreateReader(stream)
                    If Not reader.Read() Then Return "The workbook has no rows."
                    Dim headers = Enumerable.Range(0, reader.FieldCount).Select(Function(i) CellText(reader.GetValue(i))).ToList()
                    Dim missing = ExcelNames.Where(Function(n) Not headers.Contains(n)).ToList()
                    If missing.Count > 0 Then
                        Return "This workbook is not the " & FormType & " template. Missing columns: " & String.Join(", ", missing)
                    End If
                    Dim table As New DataTable(FormType)
                    table.Columns.Add(RowNumberColumn, GetType(Integer))
                    ExcelNames.ForEach(Sub(n) table.Columns.Add(n))
                    Dim rowNumber = 1
                    While table.Rows.Count < count AndAlso reader.Read()
                        rowNumber += 1
                        Dim row = table.NewRow()
                        row(RowNumberColumn) = rowNumber
                        For Each name In ExcelNames
                            Dim index = headers.IndexOf(name)
                            row(name) = If(index < reader.FieldCount, CellText(reader.GetValue(index)), String.Empty)
                        Next
                        If ExcelNames.Any(Function(n) row(n).ToString() <> String.Empty) Then table.Rows.Add(row)
                    End While
                    dt = table
                End Using
            Catch ex As Exception
                Return "The file could not be read as an Excel workbook: " & ex.Message
            End Try
            _rows = dt
            Return String.Empty
        End Function

        Private Shared Function CellText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return String.Empty
            If TypeOf value Is Date Then Return CDate(value).ToString("MM/dd/yyyy", CultureInfo.InvariantCulture)
            If TypeOf value Is Double Then Return CDbl(value).ToString(CultureInfo.InvariantCulture)
            Return value.ToString().Trim()
        End Function

        ''' <summary>
        ''' Overwrite: deletes the payer's forms of this kind, or for the recipients list its
        ''' recipients that have no form.
        ''' </summary>
        Public Sub DeleteData()
            Execute(If(TableName Is Nothing, QueryBuilder.DeleteRecipientsWithoutForms(), QueryBuilder.DeleteFormsOfFiler(FormType)),
                    {New SQLiteParameter("@FilerId", CurrentFilerVm.Id)})
        End Sub

        ''' <summary>
        ''' Checks each row: the TIN (formatted in place), the names, the address with its state and
        ''' country codes (country "US" when blank), and the type of every form value. The errors are
        ''' kept, one per field, for GetImportErrorData and SaveToErrorExcel.
        ''' </summary>
        Public Sub ValidateExcelData(dt As DataTable)
            LoadColumns()
            _rows = dt
            _errors = New DataTable("ErrorExcel")
            For Each column In {RowNumberColumn, "TaxId", "Name", "FieldName", "Message"}
                _errors.Columns.Add(column)
            Next
            Dim countries = GetTable(QueryBuilder.GetCountryCode(), Nothing).Rows.Cast(Of DataRow).Select(Function(r) r("Code").ToString().ToUpper()).ToList()
            Dim states = GetTable(QueryBuilder.GetStatesOrProvinces(), Nothing)
            Dim isEmployeeForm = EmployeeForms.Contains(FormType)
            For Each row As DataRow In dt.Rows
                Dim errorsOfRow As New List(Of KeyValuePair(Of String, String))
                Dim add = Sub(dbName As String, message As String) errorsOfRow.Add(New KeyValuePair(Of String, String)(ExcelName(dbName), message))

                Dim first = Value(row, "PersNameFirst"), last = Value(row, "PersNameLast")
                Dim hasPersonName = first <> String.Empty AndAlso last <> String.Empty
                Dim tin = Value(row, "TaxId")
                Dim digits = tin.Replace("-", "").Replace(" ", "")
                If tin = String.Empty Then
                    add("TaxId", "The Tax Id is required.")
                ElseIf Not Regex.IsMatch(digits, "^\d{9}$") Then
                    add("TaxId", "The Tax Id must have 9 digits.")
                Else
                    Dim isSsn = If(tin.Contains("-"), Regex.IsMatch(tin, "^\d{3}-\d{2}-\d{4}$"), isEmployeeForm OrElse hasPersonName)
                    tin = StringUtil.GetFormattedTaxId(digits, isSsn)
                    SetValue(row, "TaxId", tin)
                    If isEmployeeForm AndAlso Not isSsn Then
                        add("TaxId", "The employee must have an SSN (XXX-XX-XXXX).")
                    ElseIf Not ValidationTaxId.isValidTaxId(tin, isSsn, isEmployeeForm) Then
                        add("TaxId", If(isSsn, "Invalid SSN.", "Invalid EIN: the prefix is not a valid IRS prefix."))
                    End If
                End If
                If isEmployeeForm AndAlso Not hasPersonName Then
                    add("PersNameLast", "The employee's first and last name are required.")
                ElseIf Not hasPersonName AndAlso Value(row, "EntityName2") = String.Empty Then
                    add("PersNameLast", "The recipient's first and last name, or a company name, are required.")
                End If

                If Value(row, "AddressStreetLine1") = String.Empty Then add("AddressStreetLine1", "The address is required.")
                If Value(row, "AddressCity") = String.Empty Then add("AddressCity", "The city is required.")
                Dim country = Value(row, "AddressCountryCode").ToUpper()
                If country = String.Empty Then country = "US"
                SetValue(row, "AddressCountryCode", country)
                If Not countries.Contains(country) Then add("AddressCountryCode", "Unknown country code " & country & ".")
                Dim state = Value(row, "AddressStateOrProvince").ToUpper()
                SetValue(row, "AddressStateOrProvince", state)
                Dim statesOfCountry = states.Rows.Cast(Of DataRow).Where(Function(r) r("CountryCode").ToString().ToUpper() = country).
                    Select(Function(r) r("Code").ToString().ToUpper()).ToList()
                If statesOfCountry.Count > 0 AndAlso Not statesOfCountry.Contains(state) Then
                    add("AddressStateOrProvince", If(state = String.Empty, "The state is required.", "Unknown state code " & state & "."))
                End If
                Dim zip = Value(row, "AddressPostalCode")
                ' A number cell drops the leading zeros of a ZIP code.
                If country = "US" AndAlso Regex.IsMatch(zip, "^\d{3,4}$") Then zip = zip.PadLeft(5, "0"c)
                SetValue(row, "AddressPostalCode", zip)
                If zip = String.Empty Then
                    add("AddressPostalCode", "The ZIP/postal code is required.")
                ElseIf country = "US" AndAlso Not Regex.IsMatch(zip, "^\d{5}(-\d{4})?$") Then
                    add("AddressPostalCode", "The ZIP code must be 12345 or 12345-6789.")
                End If

                For Each column In _formColumns
                    If FormValue(row(column.Key).ToString(), column.Value) Is InvalidValue Then
                        errorsOfRow.Add(New KeyValuePair(Of String, String)(column.Key, "Not a valid " & ColumnKind(column.Value) & ": " & row(column.Key).ToString()))
                    End If
                Next

                Dim name = String.Join(" ", {first, last, Value(row, "EntityName2")}.Where(Function(p) p <> String.Empty))
                For Each e In errorsOfRow
                    _errors.Rows.Add(row(RowNumberColumn), tin, name, e.Key, e.Value)
                Next
            Next
        End Sub

        Private Function ExcelName(dbName As String) As String
            Return _recipientColumns.FirstOrDefault(Function(c) c.Value = dbName).Key
        End Function

        ''' <summary>
        ''' The text of the recipient column that fills dbName; "" when the template has none.
        ''' </summary>
        Private Function Value(row As DataRow, dbName As String) As String
            Dim column = ExcelName(dbName)
            Return If(column Is Nothing, String.Empty, row(column).ToString().Trim())
        End Function

        Private Sub SetValue(row As DataRow, dbName As String, text As String)
            Dim column = ExcelName(dbName)
            If column IsNot Nothing Then row(column) = text
        End Sub

        Private Shared ReadOnly InvalidValue As New Object

        Private Function ColumnKind(dbName As String) As String
            Select Case Type.GetTypeCode(_formTable.Columns(dbName).DataType)
                Case TypeCode.Decimal, TypeCode.Double, TypeCode.Single : Return "amount"
                Case TypeCode.Int16, TypeCode.Int32, TypeCode.Int64 : Return "number"
                Case TypeCode.Boolean : Return "yes/no value"
                Case TypeCode.DateTime : Return "date"
            End Select
            Return "text"
        End Function

        ''' <summary>
        ''' The value stored for the text of form column dbName: a Decimal, Integer, Boolean (Y, N, X,
        ''' Yes, No, True, False, 1, 0; blank is No), a Date or the text; Nothing when blank;
        ''' InvalidValue when the text does not fit the column.
        ''' </summary>
        Private Function FormValue(text As String, dbName As String) As Object
            text = text.Trim()
            Dim kind = ColumnKind(dbName)
            If kind = "yes/no value" Then
                Select Case text.ToUpper()
                    Case "", "0", "N", "NO", "FALSE" : Return False
                    Case "1", "X", "Y", "YES", "TRUE" : Return True
                    Case Else : Return InvalidValue
                End Select
            End If
            If text = String.Empty Then Return Nothing
            Select Case kind
                Case "amount"
                    Dim amount As Decimal
                    Return If(Decimal.TryParse(ValidationList.CheckAmtField(text), NumberStyles.Number, CultureInfo.InvariantCulture, amount), CObj(amount), InvalidValue)
                Case "number"
                    Dim number As Integer
                    Return If(Integer.TryParse(text, NumberStyles.Integer, CultureInfo.InvariantCulture, number), CObj(number), InvalidValue)
                Case "date"
                    Dim day As Date
                    Return If(Date.TryParse(text, CultureInfo.GetCultureInfo("en-US"), DateTimeStyles.None, day), CObj(day), InvalidValue)
            End Select
            Return text
        End Function

        ''' <summary>
        ''' The rows in error, one per row.
        ''' </summary>
        Public Sub GetImportErrorData(ByRef dtErr As DataTable)
            dtErr = _rows.Clone()
            For Each row In BadRows()
                dtErr.ImportRow(row)
            Next
        End Sub

        Private Function BadRows() As List(Of DataRow)
            Dim numbers = _errors.Rows.Cast(Of DataRow).Select(Function(e) e(RowNumberColumn).ToString()).ToList()
            Return _rows.Rows.Cast(Of DataRow).Where(Function(r) numbers.Contains(r(RowNumberColumn).ToString())).ToList()
        End Function

        ''' <summary>
        ''' Removes the rows in error from dt; the rest are imported.
        ''' </summary>
        Public Sub DeleteExcelErrorData(dt As DataTable)
            BadRows().ForEach(Sub(r) dt.Rows.Remove(r))
        End Sub

        ''' <summary>
        ''' Replaces the payer's recorded errors of this form type with this import's (TIN encrypted).
        ''' </summary>
        Public Sub SaveToErrorExcel(dt As DataTable)
            Execute(QueryBuilder.DeleteExcelErrors(), {New SQLiteParameter("@FilerId", CurrentFilerVm.Id), New SQLiteParameter("@FormType", FormType)})
            Dim importDate = Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
            For Each e As DataRow In _errors.Rows
                Execute(QueryBuilder.InsertExcelError(), {New SQLiteParameter("@FilerId", CurrentFilerVm.Id),
                                                          New SQLiteParameter("@FormType", FormType),
                                                          New SQLiteParameter("@RowNumber", CInt(e(RowNumberColumn))),
                                                          New SQLiteParameter("@TaxId", DataEncryption.Encrypt(e("TaxId").ToString())),
                                                          New SQLiteParameter("@Name", e("Name")),
                                                          New SQLiteParameter("@FieldName", e("FieldName")),
                                                          New SQLiteParameter("@Message", e("Message")),
                                                          New SQLiteParameter("@ImportDate", importDate)})
            Next
        End Sub

        ''' <summary>
        ''' Overwrite: updates the payer's recipients with the same TIN, inserts the others.
        ''' </summary>
        Public Sub Modify(dt As DataTable)
            SaveRecipients(dt, True)
        End Sub

        ''' <summary>
        ''' Add: inserts the recipients the payer does not have yet; the others stay as they are.
        ''' </summary>
        Public Sub Update(dt As DataTable)
            SaveRecipients(dt, False)
        End Sub

        Private Sub SaveRecipients(dt As DataTable, overwrite As Boolean)
            For Each row As DataRow In dt.Rows
                Dim tin = Value(row, "TaxId")
                Dim id = RecipientId(tin)
                If id <> 0 AndAlso Not overwrite Then Continue For
                Dim recipient As New RecipientVM() With {
                    .Id = id, .ParentFilerVm = CurrentFilerVm, .TaxId = tin, .IsTaxIdSsn = Regex.IsMatch(tin, "^\d{3}-\d{2}-\d{4}$"),
                    .PersonNameFirst = Value(row, "PersNameFirst"), .PersonNameLast = Value(row, "PersNameLast"),
                    .EntityName2 = Value(row, "EntityName2"), .Email = Value(row, "EMail"), .ControlId = Value(row, "ControlId"),
                    .Phone = New PhoneNumberVM() With {.Number = Value(row, "Phone")},
                    .EntityAddress = New AddressInfo() With {
                        .AddressLine1 = Value(row, "AddressStreetLine1"), .AddressLine2 = Value(row, "AddressStreetLine2"),
                        .City = Value(row, "AddressCity"), .StateOrProvince = Value(row, "AddressStateOrProvince"),
                        .PostalCode = Value(row, "AddressPostalCode"), .CountryCode = Value(row, "AddressCountryCode")}}
                recipient.Description = (tin & " " & recipient.PersonNameFirst & " " & recipient.PersonNameLast & " " & recipient.EntityName2).Trim()
                recipient.Update()
            Next
        End Sub

        Private Function RecipientId(tin As String) As Integer
            Dim dt = GetTable(QueryBuilder.GetRecipientOfPayerByTaxId(), {New SQLiteParameter("@FilerId", CurrentFilerVm.Id),
                                                                         New SQLiteParameter("@TaxId", DataEncryption.Encrypt(tin))})
            Return If(dt.Rows.Count = 0, 0, CInt(dt.Rows(0)("Id")))
        End Function

        ''' <summary>
        ''' Finds the recipient of each form row by its TIN and gives the form the recipient's next
        ''' free ClientId letter.
        ''' </summary>
        Public Sub PrepareData()
            _formKeys.Clear()
            If TableName Is Nothing Then Return
            Dim used As New Dictionary(Of Integer, List(Of String))
            For Each row As DataRow In _rows.Rows
                Dim id = RecipientId(Value(row, "TaxId"))
                If Not used.ContainsKey(id) Then used(id) = UsedClientIds(FormType, id)
                Dim clientId = FreeClientId(used(id))
                used(id).Add(clientId)
                _formKeys(row) = New KeyValuePair(Of Integer, String)(id, clientId)
            Next
        End Sub

        ''' <summary>
        ''' Inserts one finished form per row (as the entry screens save them: RecipientIrsFormDataId =
        ''' the payer, TaxYear, ClientId, not void, corrected, printed or e-filed); nothing for the
        ''' recipients list.
        ''' </summary>
        Public Sub UpdateTaxForm(dt As DataTable)
            If TableName Is Nothing Then Return
            Dim forms = _formTable.Clone()
            For Each row As DataRow In dt.Rows
                Dim form = forms.NewRow()
                For Each column As DataColumn In forms.Columns
                    If Not column.AllowDBNull AndAlso Not column.AutoIncrement Then form(column) = If(column.DataType Is GetType(Boolean), CObj(False), 0)
                Next
                For Each column In _formColumns
                    form(column.Value) = If(FormValue(row(column.Key).ToString(), column.Value), DBNull.Value)
                Next
                Dim values As New Dictionary(Of String, Object) From {
                    {"RecipientId", _formKeys(row).Key}, {"ClientId", _formKeys(row).Value}, {"RecipientIrsFormDataId", CurrentFilerVm.Id},
                    {"TaxYear", SoftwareTaxYear}, {"YearCorrected", CInt(Val(CorrectedYear))}, {"IsFinished", True}}
                For Each pair In values.Where(Function(v) forms.Columns.Contains(v.Key))
                    form(pair.Key) = pair.Value
                Next
                forms.Rows.Add(form)
            Next
            ' The command builder writes the INSERT of the form table, with the values as parameters.
            Using connection As New SQLiteConnection(ConnectionString)
                connection.Open()
                Using adapter As New SQLiteDataAdapter(QueryBuilder.GetEmptyForm(FormType), connection), builder As New SQLiteCommandBuilder(adapter)
                    adapter.InsertCommand = builder.GetInsertCommand()
                    Using transaction = connection.BeginTransaction()
                        adapter.InsertCommand.Transaction = transaction
                        adapter.Update(forms)
                        transaction.Commit()
                    End Using
                End Using
            End Using
        End Sub

        ''' <summary>
        ''' The recorded error lists (FilerId, FormType, ImportDate, P_NAME) for View Import Error List.
        ''' </summary>
        Public Shared Function GetErrorLists() As DataTable
            Return GetTable(QueryBuilder.GetExcelErrorLists(), Nothing)
        End Function

        ''' <summary>
        ''' The errors of one list: Row, TIN (decrypted), Name, Column, Message.
        ''' </summary>
        Public Shared Function GetErrors(filerId As Integer, formType As String) As DataTable
            Dim dt = GetTable(QueryBuilder.GetExcelErrors(), {New SQLiteParameter("@FilerId", filerId), New SQLiteParameter("@FormType", formType)})
            For Each row As DataRow In dt.Rows
                row("TIN") = DataEncryption.Decrypt(row("TIN").ToString())
            Next
            Return dt
        End Function
    End Class
End Namespace
