Imports System.Configuration

' The database is found through the process-wide DataDirectory, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test its own database, made from the shipped schema script by the program's code, and
''' the rows the tests start from.
''' </summary>
Public NotInheritable Class TestDatabase
    ''' <summary>
    ''' The schema script copied beside the tests.
    ''' </summary>
    Public Shared ReadOnly ScriptPath As String = Path.Combine(Path.GetDirectoryName(GetType(TestDatabase).Assembly.Location), "Database", "Script_CreateDb", "Create New LanraNix Tables _NEWEST.sql")

    ''' <summary>
    ''' The product key of the tests' own partner row (no key ships with the program).
    ''' </summary>
    Public Const OwnKey As String = "QWER 1234 TYUI"

    Private Sub New()

    End Sub

    ''' <summary>
    ''' The TaxSoftwareConnection connection string of the tests' App.config.
    ''' </summary>
    Public Shared ReadOnly Property ConnectionString As String
        Get
            Return ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ConnectionString
        End Get
    End Property

    ''' <summary>
    ''' A new empty folder under the temporary folder's LanraNix.Tests.
    ''' </summary>
    Public Shared Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "LanraNix.Tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Makes a new empty folder the DataDirectory, where no database is yet.
    ''' </summary>
    Public Shared Function NewDataDirectory() As String
        Dim folder = NewFolder()
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Return folder
    End Function

    ''' <summary>
    ''' Makes a new temporary folder the DataDirectory, creates the database there and returns the
    ''' connection string.
    ''' </summary>
    Public Shared Function Create() As String
        NewDataDirectory()
        DBUtils.CreateSQLiteDatabase(ConnectionString, ScriptPath)
        Return ConnectionString
    End Function

    ''' <summary>
    ''' A partner row holding the key for the edition group (LSL, TFP, ACA).
    ''' </summary>
    Public Shared Sub AddProductKey(key As String, group As String)
        Execute("INSERT INTO SoftwareProductKey (CodeNumber, PartnerName, PartnerSite, SoftwareTitle) VALUES (@Code, 'Test partner', 'localhost', @Group);",
            New SQLite.SQLiteParameter("@Code", key), New SQLite.SQLiteParameter("@Group", group))
    End Sub

    ''' <summary>
    ''' Create, then a key and registration of the test's own and e-filing declined, so that the main
    ''' window starts without the registration and e-file dialogs.
    ''' </summary>
    Public Shared Function CreateRegistered() As String
        Create()
        AddProductKey(OwnKey, "LSL")
        Dim registration As New RegistrationVM
        registration.UpdateProductKey(OwnKey, "LaserLink for 2018", "LSL", "tester@example.test")
        registration.HasRegistered()
        Execute("UPDATE Preparer SET OptionToEfile = 'Denied';")
        Return ConnectionString
    End Function

    ''' <summary>
    ''' The database file the connection string names in the current DataDirectory.
    ''' </summary>
    Public Shared Function DataFile() As String
        Dim builder As New Common.DbConnectionStringBuilder() With {.ConnectionString = ConnectionString}
        Return Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), builder("Data Source").ToString().Replace("|DataDirectory|", "").TrimStart("/"c, "\"c))
    End Function

    Public Shared Sub Execute(sql As String, ParamArray parameters As SQLite.SQLiteParameter())
        DBUtils.ExecuteSQLiteNonQuery(ConnectionString, sql, parameters)
    End Sub

    Public Shared Function Query(sql As String, ParamArray parameters As SQLite.SQLiteParameter()) As DataTable
        Return DBUtils.ExecuteSQLiteDataset(ConnectionString, sql, parameters).Tables(0)
    End Function

    ''' <summary>
    ''' The first column of the query's first row, as text.
    ''' </summary>
    Public Shared Function Value(sql As String, ParamArray parameters As SQLite.SQLiteParameter()) As String
        Return Query(sql, parameters).Rows(0)(0).ToString()
    End Function

    ''' <summary>
    ''' Every row of a table, in the order of their Id.
    ''' </summary>
    Public Shared Function TableRows(table As String) As DataTable
        Return Query("SELECT * FROM " & table & " ORDER BY Id;")
    End Function

    ''' <summary>
    ''' Inserts a row of the values; the NOT NULL columns without a default that values leaves out
    ''' get 0. Returns the new row's id.
    ''' </summary>
    Public Shared Function InsertRow(table As String, values As IDictionary(Of String, Object)) As Integer
        Dim row As New Dictionary(Of String, Object)(values, StringComparer.OrdinalIgnoreCase)
        For Each column As DataRow In Query("PRAGMA table_info(" & table & ");").Rows
            If CLng(column("notnull")) = 1 AndAlso IsDBNull(column("dflt_value")) AndAlso CLng(column("pk")) = 0 AndAlso Not row.ContainsKey(column("name").ToString()) Then
                row(column("name").ToString()) = 0
            End If
        Next
        Dim names = row.Keys.ToList()
        Return CInt(Value("INSERT INTO " & table & " (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", names.Select(Function(n, i) "@p" & i)) & "); SELECT last_insert_rowid();",
            names.Select(Function(n, i) New SQLiteParameter("@p" & i, row(n))).ToArray()))
    End Function

    ''' <summary>
    ''' Inserts a payer straight into the tables: its BusinessEntity at 1 Main St, Austin, TX 78701
    ''' (no state outside the US) with the TIN encrypted, and its Filer row. Returns the Filer id.
    ''' </summary>
    Public Shared Function InsertPayer(tin As String, name As String, Optional isSsn As Boolean = True, Optional country As String = "US") As Integer
        Return InsertEntity("INSERT INTO Filer (FilerEntityId) VALUES (last_insert_rowid());", tin, isSsn, country, name, "", "", "")
    End Function

    ''' <summary>
    ''' Inserts a recipient of the payer as InsertPayer does: a person, or with company a company
    ''' (EntityName2). Returns the Recipient id.
    ''' </summary>
    Public Shared Function InsertRecipient(payerId As Integer, tin As String, first As String, last As String, Optional company As String = "") As Integer
        Return InsertEntity("INSERT INTO Recipient (RecipientEntityId, FilerId) VALUES (last_insert_rowid(), " & payerId & ");", tin, True, "US", "", company, first, last)
    End Function

    Private Shared Function InsertEntity(linkSql As String, tin As String, isSsn As Boolean, country As String, name1 As String, name2 As String, first As String, last As String) As Integer
        Dim sql = "INSERT INTO BusinessEntity (EntityName1, EntityName2, TaxId, IsTaxIdSSN, PersNameFirst, PersNameLast, AddressStreetLine1, AddressCity,
                   AddressStateOrProvince, AddressPostalCode, AddressCountryCode, Phone) VALUES (@Name1, @Name2, @TaxId, @IsSsn, @First, @Last, '1 Main St', 'Austin',
                   @State, '78701', @Country, '5125550100');" & linkSql & " SELECT last_insert_rowid();"
        Return CInt(Value(sql,
            New SQLite.SQLiteParameter("@Name1", name1), New SQLite.SQLiteParameter("@Name2", name2), New SQLite.SQLiteParameter("@TaxId", DataEncryption.Encrypt(tin)),
            New SQLite.SQLiteParameter("@IsSsn", isSsn), New SQLite.SQLiteParameter("@First", first), New SQLite.SQLiteParameter("@Last", last),
            New SQLite.SQLiteParameter("@State", If(country = "US", "TX", "")), New SQLite.SQLiteParameter("@Country", country)))
    End Function

    ''' <summary>
    ''' A payer saved through FilerVm as the Filer dialog saves it: office 0001 at 1 Main St,
    ''' Springfield, IL 62701, phone (555) 123-4567, contact Pat Contact, kind of payer 941.
    ''' </summary>
    Public Shared Function NewPayer(host As MdiHostVM, name As String, tin As String) As FilerVm
        Dim payer As New FilerVm(host, 0) With {.TaxId = tin, .EntityName1 = name, .OfficeLocationCode = "0001",
            .EntityAddress = New AddressInfo With {.AddressLine1 = "1 Main St", .City = "Springfield", .StateOrProvince = "IL", .PostalCode = "62701", .CountryCode = "US"}}
        payer.Phone.Number = "(555) 123-4567"
        payer.ContactPerson = "Pat Contact"
        payer.KindOfPayer = "941"
        Assert.Empty(payer.Update())
        Return payer
    End Function

    ''' <summary>
    ''' A recipient of the payer saved through RecipientVM: an SSN, 2 Oak Ave, Austin, TX 73301 and
    ''' the e-mail first@example.test.
    ''' </summary>
    Public Shared Function NewRecipient(host As MdiHostVM, payer As FilerVm, first As String, last As String, tin As String) As RecipientVM
        Dim recipient As New RecipientVM(host, payer, 0) With {.TaxId = tin, .IsTaxIdSsn = True, .PersonNameFirst = first, .PersonNameLast = last,
            .EntityAddress = New AddressInfo With {.AddressLine1 = "2 Oak Ave", .City = "Austin", .StateOrProvince = "TX", .PostalCode = "73301", .CountryCode = "US"},
            .Email = first.ToLower() & "@example.test"}
        Assert.Empty(recipient.Update())
        Return recipient
    End Function

    ''' <summary>
    ''' An employer for W-2 forms saved through FilerVm: Acme Payroll, 12-3456789, office 0001 at
    ''' 1 Main St, Austin, TX 78701, kind of payer 941 and kind of employer None apply.
    ''' </summary>
    Public Shared Function NewEmployer() As FilerVm
        Dim employer As New FilerVm With {.TaxId = "12-3456789", .EntityName1 = "Acme Payroll", .OfficeLocationCode = "0001",
                                          .KindOfPayer = "941", .KindOfEmployer = "None apply"}
        employer.EntityAddress = New AddressInfo With {.AddressLine1 = "1 Main St", .City = "Austin", .StateOrProvince = "TX", .PostalCode = "78701", .CountryCode = "US"}
        employer.Update()
        Return employer
    End Function

    ''' <summary>
    ''' An employee of the employer saved through RecipientVM: the SSN, the first name, last name Lee,
    ''' 2 Oak Ave, Austin, TX 78702. Returns the Recipient id.
    ''' </summary>
    Public Shared Function NewEmployee(employer As FilerVm, ssn As String, first As String) As Integer
        Dim employee As New RecipientVM(Nothing, employer, 0) With {.TaxId = ssn, .IsTaxIdSsn = True, .PersonNameFirst = first, .PersonNameLast = "Lee"}
        employee.EntityAddress = New AddressInfo With {.AddressLine1 = "2 Oak Ave", .City = "Austin", .StateOrProvince = "TX", .PostalCode = "78702", .CountryCode = "US"}
        employee.Update()
        Return employee.Id
    End Function
End Class
