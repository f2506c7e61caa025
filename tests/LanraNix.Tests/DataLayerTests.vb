Imports System.Reflection
Imports System.Text.RegularExpressions

''' <summary>
''' The data layer: database creation, the SQL texts of QueryBuilder, DBUtils' parameter rules and
''' DataEncryption.
''' </summary>
Public Class DataLayerTests
    ''' <summary>
    ''' Each of these values is passed to every "formtype" parameter that has no special case in
    ''' ArgumentSets, so each form-type branch of those SQL builders is compiled.
    ''' </summary>
    Private Shared ReadOnly DisplayFormTypes As String() = {"W-2", "1099-MISC", "1099-DIV", "1099-INT", "1099-B", "1099-C", "1099-R", "1099-S", "1098", "1098-T", "1095-B", "1095-C"}
    ''' <summary>
    ''' Table names passed as "taxform" only to methods whose name starts with Get1096Data; all
    ''' other "taxform" parameters get the IsFiled columns of IrsFormData1096 instead.
    ''' </summary>
    Private Shared ReadOnly FormTables As String() = {"IrsFormData1098", "IrsFormData1098E", "IrsFormData1098T", "IrsFormData1099A", "IrsFormData1099B", "IrsFormData1099C", "IrsFormData1099Cap", "IrsFormData1099Div", "IrsFormData1099G", "IrsFormData1099Int", "IrsFormData1099Ltc", "IrsFormData1099Misc", "IrsFormData1099Oid", "IrsFormData1099Patr", "IrsFormData1099Q", "IrsFormData1099R", "IrsFormData1099S", "IrsFormData1099Sa", "IrsFormData3921", "IrsFormData3922", "IrsFormData5498", "IrsFormData5498Esa", "IrsFormData5498Sa", "IrsFormDataW2G"}

    ''' <summary>
    ''' Upgrade scripts that only run on the older table shape they convert; a new database already
    ''' has the final shape.
    ''' </summary>
    Private Shared ReadOnly OlderShapeOnly As String() = {"CreateTable1099Ltc"}

    <Fact>
    Public Sub DatabaseIsCreatedFromTheScriptOnlyWhenMissing()
        ' A fresh database is made, then one Preparer value is changed so that a rebuild from the
        ' script would be visible as a lost value.
        Dim cs = TestDatabase.Create()
        Assert.True(File.Exists(TestDatabase.DataFile()))
        DBUtils.ExecuteSQLiteNonQuery(cs, "UPDATE Preparer SET PreparerEmail = 'kept@example.test';", Nothing)

        ' With the data file already present, CreateSQLiteDatabase returns False, and the
        ' surviving e-mail shows the script did not run again.
        Assert.False(DBUtils.CreateSQLiteDatabase(cs, TestDatabase.ScriptPath))
        Assert.Equal("kept@example.test", DBUtils.ExecuteSQLiteDataset(cs, QueryBuilder.GetPreparer).Tables(0).Rows(0)("PreparerEmail").ToString())
    End Sub

    <Fact>
    Public Sub FailingScriptLeavesNoDatabaseFile()
        Dim badScript = Path.GetTempFileName()
        ' The first statement succeeds and the second fails on a missing table, so a partial file
        ' exists before the failure and must be removed.
        File.WriteAllText(badScript, "CREATE TABLE A (Id INT); INSERT INTO Missing VALUES (1);")
        ' DataDirectory is pointed at a new unique folder, so TestDatabase.DataFile resolves to a
        ' path that no earlier test has created.
        AppDomain.CurrentDomain.SetData("DataDirectory", Path.Combine(Path.GetTempPath(), "LanraNix.Tests", Guid.NewGuid().ToString("N")))

        ' ThrowsAny accepts SQLiteException or any subclass of it.
        Assert.ThrowsAny(Of SQLiteException)(Sub() DBUtils.CreateSQLiteDatabase(TestDatabase.ConnectionString, badScript))
        Assert.False(File.Exists(TestDatabase.DataFile()))
    End Sub

    <Fact>
    Public Sub EveryQueryBuilderTextCompilesAgainstTheSchema()
        Dim cs = TestDatabase.Create()
        Dim failures As New List(Of String)
        Dim count As Integer = 0
        Using conn As New SQLiteConnection(cs)
            conn.Open()
            ' These IsFiled columns become the "taxform" values for the non-1096 methods; NotEmpty
            ' stops the test passing while compiling none of those branches.
            Dim flagColumns = ColumnNames(conn, "IrsFormData1096").Where(Function(c) c.StartsWith("IsFiled", StringComparison.OrdinalIgnoreCase)).ToArray()
            Assert.NotEmpty(flagColumns)
            ' Every public shared QueryBuilder function returning String is treated as an SQL
            ' builder, so a new builder is covered without editing this test.
            For Each method In GetType(QueryBuilder).GetMethods(BindingFlags.Public Or BindingFlags.Static).Where(Function(m) m.ReturnType Is GetType(String))
                If OlderShapeOnly.Contains(method.Name) Then Continue For
                For Each args In ArgumentSets(method, flagColumns)
                    ' Nothing is the target because the methods are shared; each argument set
                    ' yields one SQL text.
                    Dim sql = CStr(method.Invoke(Nothing, args))
                    count += 1
                    Try
                        Compile(conn, sql)
                    Catch ex As SQLiteException
                        ' A constraint failure comes from the NULLs bound for the test, not from the SQL.
                        If (CInt(ex.ResultCode) And &HFF) <> SQLiteErrorCode.Constraint Then
                            ' The message carries the method and its arguments, so the failing
                            ' branch can be found; masking with &HFF reduces an extended SQLite
                            ' result code to its primary code before the comparison.
                            failures.Add(method.Name & "(" & String.Join(", ", args) & "): " & ex.Message)
                        End If
                    End Try
                Next
            Next
        End Using
        ' A floor on the number of texts catches reflection or ArgumentSets silently covering far
        ' fewer branches; 250 or fewer fails.
        Assert.True(count > 250, "only " & count & " texts")
        ' All failures are reported together in one message instead of stopping at the first.
        Assert.True(failures.Count = 0, String.Join(Environment.NewLine, failures))
    End Sub

    <Fact>
    Public Sub W3StateAndLocalTotalsCountAnUnusedSecondSlotAsZero()
        Dim cs = TestDatabase.Create()
        Dim filerId = NewPayer()
        TestDatabase.InsertRow("IrsFormDataW2", New Dictionary(Of String, Object) From {
            {"RecipientId", NewRecipient(filerId)}, {"IsFinished", 1}, {"AmtWages", 1000}, {"StateCode1", "CA"},
            {"AmtStateWages1", 900}, {"AmtStateIncome1", 40}, {"AmtLocalWages1", 800}, {"AmtLocalIncome1", 8}})
        ' CreateTempW3 runs before the W-3 print query is read.
        DBUtils.ExecuteSQLiteNonQuery(cs, QueryBuilder.CreateTempW3, Nothing)

        ' With one W-2 whose second state and local slots are unset, blank and "CA" must both give
        ' the slot-1 totals, so the empty slot adds zero instead of making the sum NULL.
        For Each stateCode In {"", "CA"}
            Dim row = DBUtils.ExecuteSQLiteDataset(cs, QueryBuilder.GetW3DataForPrint(filerId, stateCode, "123")).Tables(0).Rows(0)
            Assert.Equal(900D, CDec(row("SumStateWages")))
            Assert.Equal(40D, CDec(row("SumStateIncome")))
            Assert.Equal(800D, CDec(row("SumLocalWages")))
            Assert.Equal(8D, CDec(row("SumLocalincome")))
        Next
        ' A W-2 of NY in slot 1 and CA in slot 2 adds only its CA slot to the CA totals.
        TestDatabase.InsertRow("IrsFormDataW2", New Dictionary(Of String, Object) From {
            {"RecipientId", NewRecipient(filerId)}, {"IsFinished", 1}, {"AmtWages", 500}, {"StateCode1", "NY"}, {"AmtStateWages1", 300},
            {"AmtStateIncome1", 30}, {"StateCode2", "CA"}, {"AmtStateWages2", 200}, {"AmtStateIncome2", 20}})
        ' For CA: wages 900 + 200 = 1100 and income 40 + 20 = 60; the NY slot's 300 and 30 are
        ' left out.
        Dim california = DBUtils.ExecuteSQLiteDataset(cs, QueryBuilder.GetW3DataForPrint(filerId, "CA", "123")).Tables(0).Rows(0)
        Assert.Equal(1100D, CDec(california("SumStateWages")))
        Assert.Equal(60D, CDec(california("SumStateIncome")))
    End Sub

    <Fact>
    Public Sub UpdateTaxTableWithStateIdFillsTheStateIdsOfThePayersForms()
        Dim cs = TestDatabase.Create()
        Dim filerId = NewPayer()
        Dim otherFilerId = NewPayer()
        ' The StateID is tied to CA for the first payer only.
        TestDatabase.InsertRow("StateCode", New Dictionary(Of String, Object) From {{"StateCode", "CA"}, {"StateID", "CA-777"}, {"FilerID", filerId}})
        TestDatabase.InsertRow("IrsFormDataW2", New Dictionary(Of String, Object) From {{"RecipientId", NewRecipient(filerId)}, {"StateCode1", "CA"}, {"StateCode2", "NY"}})
        TestDatabase.InsertRow("IrsFormDataW2", New Dictionary(Of String, Object) From {{"RecipientId", NewRecipient(otherFilerId)}, {"StateCode1", "CA"}})

        DBUtils.ExecuteSQLiteNonQuery(cs, QueryBuilder.UpdateTaxTableWithStateId, Nothing)

        Dim rows = DBUtils.ExecuteSQLiteDataset(cs, "SELECT Id, StateId1, StateId2 FROM IrsFormDataW2 ORDER BY Id").Tables(0).Rows
        ' Slot 1 (CA) of the first payer's W-2 gets the id; Trim allows for padding in the stored
        ' value.
        Assert.Equal("CA-777", rows(0)("StateId1").ToString().Trim())
        ' NY has no StateCode row, so slot 2 stays NULL.
        Assert.True(IsDBNull(rows(0)("StateId2")))
        ' The second W-2 also has CA, but its payer has no StateCode row, so it gets no id.
        Assert.True(IsDBNull(rows(1)("StateId1")))
    End Sub

    <Fact>
    Public Sub GetPreparerGivesTheOneRowWithTheColumnsCallersRead()
        Dim cs = TestDatabase.Create()
        Dim table = DBUtils.ExecuteSQLiteDataset(cs, QueryBuilder.GetPreparer).Tables(0)
        ' Exactly one Preparer row exists after creation.
        Assert.Equal(1, table.Rows.Count)
        For Each column In {"ProductKey", "InstallGuid", "PartnerSite", "PreparerEmail", "ProductName", "UserId", "ErrorLink", "IsUsed"}
            Assert.True(table.Columns.Contains(column), column)
        Next

        ' The array ends in a Nothing entry, and the call must still succeed with it.
        DBUtils.ExecuteSQLiteNonQuery(cs, QueryBuilder.UpdatePreparer, {New SQLiteParameter("@IsUsed", True), Nothing})
        ' A Boolean True written to IsUsed is read back as the text "True".
        Assert.Equal("True", DBUtils.ExecuteSQLiteDataset(cs, QueryBuilder.GetPreparer).Tables(0).Rows(0)("IsUsed").ToString())
    End Sub

    <Fact>
    Public Sub ResetDatabaseDeletesOnlyThePayersRecipientsAndForms()
        Dim cs = TestDatabase.Create()
        Dim filerId = NewPayer()
        Dim otherFilerId = NewPayer()
        TestDatabase.InsertRow("IrsFormDataW2", New Dictionary(Of String, Object) From {{"RecipientId", NewRecipient(filerId)}})
        TestDatabase.InsertRow("IrsFormData1098t", New Dictionary(Of String, Object) From {{"RecipientId", NewRecipient(filerId)}})
        TestDatabase.InsertRow("IrsFormDataW2", New Dictionary(Of String, Object) From {{"RecipientId", NewRecipient(otherFilerId)}})
        ' One parameter array serves all three statements that follow.
        Dim p = {New SQLiteParameter("@FilerId", filerId), New SQLiteParameter("@IsDelete", "0"), Nothing}

        ' The three statements run in the same order a reset of one payer uses: forms, then
        ' recipient entities, then recipients.
        DBUtils.ExecuteSQLiteNonQuery(cs, QueryBuilder.DeleteAllFormsByFiler, p)
        DBUtils.ExecuteSQLiteNonQuery(cs, QueryBuilder.UpdateRecipientEntity, p)
        DBUtils.ExecuteSQLiteNonQuery(cs, QueryBuilder.DeleteRecipientsOfFiler, p)

        ' One query returns all three counts as R, F and E.
        Dim counts = DBUtils.ExecuteSQLiteDataset(cs, "SELECT (SELECT COUNT(*) FROM Recipient) AS R, (SELECT COUNT(*) FROM IrsFormDataW2) + (SELECT COUNT(*) FROM IrsFormData1098t) AS F, (SELECT COUNT(*) FROM BusinessEntity) AS E").Tables(0).Rows(0)
        ' Only the other payer's recipient and its W-2 remain; the deleted payer's W-2 and 1098-T
        ' are both gone.
        Assert.Equal(1L, CLng(counts("R")))
        Assert.Equal(1L, CLng(counts("F")))
        Assert.Equal(3L, CLng(counts("E")))
    End Sub

    <Fact>
    Public Sub W298TCountsTheRecipientsW2And1098TForms()
        Dim cs = TestDatabase.Create()
        Dim recipientId = NewRecipient(NewPayer())
        TestDatabase.InsertRow("IrsFormDataW2", New Dictionary(Of String, Object) From {{"RecipientId", recipientId}})
        TestDatabase.InsertRow("IrsFormData1098t", New Dictionary(Of String, Object) From {{"RecipientId", recipientId}})
        ' The first array entry is Nothing, and the call must still succeed with it.
        Dim row = DBUtils.ExecuteSQLiteDataset(cs, QueryBuilder.GetW298TFormByRecipient, {Nothing, New SQLiteParameter("@RecipientId", recipientId)}).Tables(0).Rows(0)
        ' One W-2 and one 1098-T for the recipient give 1 + 1 = 2.
        Assert.Equal(2, Integer.Parse(row("W298tcount").ToString()))
    End Sub

    <Fact>
    Public Sub BlankStringParametersBecomeNullAndDbNullOrBytesPassUnchanged()
        Dim cs = TestDatabase.Create()
        ' "   " is blank and should reach SQL as NULL, DBNull stays NULL, the bytes keep their
        ' length of 3, and " a " keeps its spaces because it is not blank.
        Dim p = {New SQLiteParameter("@Blank", "   "), New SQLiteParameter("@Null", DBNull.Value), New SQLiteParameter("@Bytes", New Byte() {1, 2, 3}), New SQLiteParameter("@Text", " a ")}
        Dim row = DBUtils.ExecuteSQLiteDataset(cs, "SELECT @Blank IS NULL AS BlankIsNull, @Null IS NULL AS NullIsNull, length(@Bytes) AS ByteCount, @Text AS Text", p).Tables(0).Rows(0)
        Assert.Equal(1L, CLng(row("BlankIsNull")))
        Assert.Equal(1L, CLng(row("NullIsNull")))
        Assert.Equal(3L, CLng(row("ByteCount")))
        Assert.Equal(" a ", row("Text").ToString())

        ' The same DBNull and byte-array values pass through the non-query path; the test passes
        ' as long as no exception is thrown.
        DBUtils.ExecuteSQLiteNonQuery(cs, "UPDATE Preparer SET ErrorLink = @Null, InstallGuid = @Bytes;", {New SQLiteParameter("@Null", DBNull.Value), New SQLiteParameter("@Bytes", New Byte() {1})})
    End Sub

    <Fact>
    Public Sub EncryptionIsReversibleAndDeterministic()
        Dim encrypted = DataEncryption.Encrypt("123-45-6789")
        Assert.NotEqual("123-45-6789", encrypted)
        ' The same input gives the same output, and changing a single digit changes it.
        Assert.Equal(encrypted, DataEncryption.Encrypt("123-45-6789"))
        Assert.NotEqual(encrypted, DataEncryption.Encrypt("123-45-6780"))
        Assert.Equal("123-45-6789", DataEncryption.Decrypt(encrypted))
        ' Nothing and "" both decrypt to "".
        Assert.Equal("", DataEncryption.Decrypt(Nothing))
        Assert.Equal("", DataEncryption.Decrypt(""))
    End Sub

    <Fact>
    Public Sub CheckMd5ComparesTheFileHashIgnoringCase()
        Dim file = Path.GetTempFileName()
        IO.File.WriteAllText(file, "abc")
        ' Lowercase and uppercase hex are both accepted; the third expected value differs only in
        ' its last digit and must fail.
        Assert.True(DataEncryption.CheckMd5(file, "900150983cd24fb0d6963f7d28e17f72"))
        Assert.True(DataEncryption.CheckMd5(file, "900150983CD24FB0D6963F7D28E17F72"))
        Assert.False(DataEncryption.CheckMd5(file, "900150983cd24fb0d6963f7d28e17f73"))
        IO.File.Delete(file)
    End Sub

    ''' <summary>
    ''' Argument lists for one QueryBuilder function: every supported value of its form-type and
    ''' branch parameters, combined.
    ''' </summary>
    Private Shared Function ArgumentSets(method As MethodInfo, flagColumns As String()) As List(Of Object())
        ' Starting from one empty list lets the cross product below build on it; each parameter
        ' multiplies the number of sets by its number of values.
        Dim sets As New List(Of Object()) From {New Object() {}}
        For Each parameter In method.GetParameters()
            Dim values As Object()
            ' The test goes by the type name, which also catches a ByRef Int32 shown as "Int32&".
            Dim isInteger = parameter.ParameterType.Name.StartsWith("Int32")
            Select Case parameter.Name.ToLowerInvariant()
                Case "formtype"
                    If method.Name = "GetTaxData1094CByFiler" Then
                        values = {"1094-C"}
                    ElseIf method.Name = "GetFormTypeByRecipient" Then
                        ' Only these form types are passed to GetFormTypeByRecipient.
                        values = {"1099-Q", "1099-G", "5498-Esa", "5498-Sa", "1095-B", "1095-C"}
                    Else
                        ' GetTaxDataByFiler/-Recipient's "1094-C" branch is dead (the VM uses GetTaxData1094CByFiler).
                        values = DisplayFormTypes
                    End If
                Case "taxform"
                    ' Get1096Data methods take a table name; the others take an IsFiled column
                    ' name.
                    values = If(method.Name.StartsWith("Get1096Data"), FormTables, flagColumns)
                Case "filingmethod" : values = {"0", "1"}
                Case "sort" : values = {"TIN", "First Name", "Last Name", "Company Name"}
                ' "X" stands for a state with no data and "" for no state, so each state-code
                ' branch is reached.
                Case "statecode" : values = {"CA", "X", ""}
                Case "statecodecorrected", "statecodecorrect" : values = {"CA", ""}
                Case "yearcorrected", "yearcorrect" : values = {"2017"}
                Case Else
                    If isInteger Then
                        ' Integer flags whose names start with "is" get 0, 1 and 2 to reach each
                        ' branch; other integers get 1.
                        values = If(parameter.Name.StartsWith("is", StringComparison.OrdinalIgnoreCase), New Object() {0, 1, 2}, New Object() {1})
                    Else
                        values = {"12345"}
                    End If
            End Select
            ' Cross product: for example, 2 sets times 3 values give 6 sets, each with the value
            ' appended in parameter order.
            sets = (From s In sets, v In values Select s.Concat({v}).ToArray()).ToList()
        Next
        Return sets
    End Function

    ''' <summary>
    ''' A single SELECT is compiled by EXPLAIN; anything else runs inside a savepoint that is rolled
    ''' back. Named parameters are bound to NULL.
    ''' </summary>
    Private Shared Sub Compile(conn As SQLiteConnection, sql As String)
        ' Trailing semicolons are trimmed, so "SELECT ...;" still counts as one statement, while a
        ' body that still holds ';' is treated as several.
        Dim body = sql.Trim().TrimEnd(";"c).Trim()
        Dim isSelect = body.StartsWith("select", StringComparison.OrdinalIgnoreCase) AndAlso Not body.Contains(";")
        ' EXPLAIN makes SQLite prepare a SELECT and return its program without reading table data.
        Using cmd As New SQLiteCommand(If(isSelect, "EXPLAIN " & body, sql), conn)
            ' Each distinct @name in the text is bound once, to DBNull.
            For Each name In Regex.Matches(sql, "@\w+").Cast(Of Match)().Select(Function(m) m.Value).Distinct()
                cmd.Parameters.AddWithValue(name, DBNull.Value)
            Next
            If isSelect Then
                ' Opening the reader is enough to compile; the EXPLAIN rows are never read.
                cmd.ExecuteReader().Dispose()
                Return
            End If
            ' A savepoint keeps the writes temporary, so each text runs against the same schema
            ' and data.
            Execute(conn, "SAVEPOINT compile;")
            Try
                cmd.ExecuteNonQuery()
            Finally
                ' This runs in Finally, so a failing statement still rolls back; RELEASE then
                ' removes the savepoint.
                Execute(conn, "ROLLBACK TO compile; RELEASE compile;")
            End Try
        End Using
    End Sub

    Private Shared Sub Execute(conn As SQLiteConnection, sql As String)
        Using cmd As New SQLiteCommand(sql, conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function ColumnNames(conn As SQLiteConnection, table As String) As List(Of String)
        Dim names As New List(Of String)
        Using cmd As New SQLiteCommand("PRAGMA table_info(" & table & ");", conn), reader = cmd.ExecuteReader()
            While reader.Read()
                names.Add(reader("name").ToString())
            End While
        End Using
        Return names
    End Function

    Private Shared Function NewPayer() As Integer
        Return TestDatabase.InsertPayer("12-3456789", "Payer Inc")
    End Function

    Private Shared Function NewRecipient(filerId As Integer) As Integer
        Return TestDatabase.InsertRecipient(filerId, "123-45-6789", "Ann", "Lee")
    End Function
End Class
