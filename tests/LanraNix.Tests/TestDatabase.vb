Imports System.Configuration
Imports System.IO
Imports LanraNix.Utilities

' The database is found through the process-wide DataDirectory, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test its own database, made from the shipped schema script by the program's code.
''' </summary>
Public NotInheritable Class TestDatabase
    ''' <summary>
    ''' The schema script copied beside the tests.
    ''' </summary>
    Public Shared ReadOnly ScriptPath As String = Path.Combine(Path.GetDirectoryName(GetType(TestDatabase).Assembly.Location), "Database", "Script_CreateDb", "Create New LanraNix Tables _NEWEST.sql")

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
    ''' Makes a new temporary folder the DataDirectory, creates the database there and returns the
    ''' connection string.
    ''' </summary>
    Public Shared Function Create() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "LanraNix.Tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        DBUtils.CreateSQLiteDatabase(ConnectionString, ScriptPath)
        Return ConnectionString
    End Function

    ''' <summary>
    ''' Create, then a key and registration of the test's own and e-filing declined, so that the main
    ''' window starts without the registration and e-file dialogs.
    ''' </summary>
    Public Shared Function CreateRegistered() As String
        Create()
        Const key As String = "QWER 1234 TYUI"
        DBUtils.ExecuteSQLiteNonQuery(ConnectionString, "INSERT INTO SoftwareProductKey (CodeNumber, PartnerName, PartnerSite, SoftwareTitle) VALUES (@Code, 'Test partner', 'localhost', 'LSL');",
            {New SQLite.SQLiteParameter("@Code", key)})
        Dim registration As New LanraNix.TaxSoftware.ViewModel.RegistrationVM
        registration.UpdateProductKey(key, "LaserLink for 2018", "LSL", "tester@example.test")
        registration.HasRegistered()
        DBUtils.ExecuteSQLiteNonQuery(ConnectionString, "UPDATE Preparer SET OptionToEfile = 'Denied';", Nothing)
        Return ConnectionString
    End Function

    ''' <summary>
    ''' The database file the connection string names in the current DataDirectory.
    ''' </summary>
    Public Shared Function DataFile() As String
        Dim builder As New Common.DbConnectionStringBuilder() With {.ConnectionString = ConnectionString}
        Return Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), builder("Data Source").ToString().Replace("|DataDirectory|", "").TrimStart("/"c, "\"c))
    End Function
End Class
