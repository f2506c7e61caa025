Imports System.Configuration
Imports System.Data.SQLite
Imports System.IO
Imports System.Net
Imports LanraNix.TaxSoftware.Common
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel.Forms.Popups
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' View model of the main window: settings and edition, start-up database work, registration
    ''' state, and the values the menus and dialogs read.
    ''' </summary>
    Public Class MdiHostVM
        Inherits _BaseVM

        Private _softwareVersion As ApplicationPermissionEnum

#Region " Plain values "

        ''' <summary>
        ''' True while an update is downloading or waiting to be installed.
        ''' </summary>
        Public Shared Property bUpdate As Boolean
        ''' <summary>
        ''' The host's window title.
        ''' </summary>
        Public Property TaxSoftware As String = String.Empty
        Public Property bTutorial As Boolean
        Public Property DefaultPrinter As String = String.Empty
        Public Property ResetReg As Boolean
        Public Property Filers As New List(Of FilerVm)

        Public Property ProductIDlaserlink As Integer = 1
        Public Property ProductIDtfp As Integer = 2
        Public Property ProductIDaca As Integer = 3

        Public Property Helpfile As String = "LaserLink.chm"
        Public Property HelpFileACA As String = "ACA.chm"
        Public Property EfileHelpTopic As String = "efile.htm"
        Public Property ExcelImportHelpTopic As String = "import.htm"
        Public Property PayerHelpTopic As String = "payer.htm"
        Public Property RecipientHelpTopic As String = "recipient.htm"
        Public Property VideoFile As String = "http://127.0.0.1/videos/laserlink"
        Public Property VideoFileACA As String = "http://127.0.0.1/videos/aca"
        Public Property ExtensionRequest As String = "http://127.0.0.1/extension"
        Public Property QuickHelp As String = "QuickHelp.pdf"
        Public Property webservice As String = "/WS/EfileService.svc"
        Public Property efilePrice As String = "$1.49"
        Public Property efileACAprice As String = "$0.99"
        Public Property efileInfoPath As String = Path.Combine(ProgramDirectory, "E-file", "efileinfo.xml")
        Public Property InternetConnection As String = "Unable to connect to the Internet.  " & vbNewLine & "Please check your Internet connection and try again."

        ''' <summary>
        ''' The registration page, from the App.config setting RegistrationSite.
        ''' </summary>
        Public ReadOnly Property RegisterSite As String
            Get
                Return ConfigurationManager.AppSettings("RegistrationSite")
            End Get
        End Property

#End Region

#Region " Settings and edition "

        ''' <summary>
        ''' Reads the Setting row; sets SoftwareTitle and SoftwareVersion. Returns the title, or ""
        ''' when there is no row.
        ''' </summary>
        Public Function GetApplicationSettings() As String
            ' This is the first database call at start; opening a missing file would leave it empty.
            CreateDatabase()
            Dim title = ReadSettings()
            If title <> String.Empty Then _softwareVersion = CType(SoftwareId, ApplicationPermissionEnum)
            Return title
        End Function

        ''' <summary>
        ''' The edition from Setting.SoftwareId; read on first use.
        ''' </summary>
        Public Property SoftwareVersion As ApplicationPermissionEnum
            Get
                If _softwareVersion = 0 Then GetApplicationSettings()
                Return _softwareVersion
            End Get
            Set(value As ApplicationPermissionEnum)
                _softwareVersion = value
            End Set
        End Property

#End Region

#Region " Start-up and exit "

        ''' <summary>
        ''' Creates the database from the script beside the program when it is missing, then runs the
        ''' upgrade checks: a probe that fails means the table or column is missing and it is rebuilt.
        ''' </summary>
        Public Sub UpdateDatabaseBeforeLaunch()
            CreateDatabase()

            Probe(QueryBuilder.isExistedOptionToEfile(), QueryBuilder.CreateOptionToEfilePreparer())
            Execute(QueryBuilder.CreateFilingDeadlineTable(), Nothing)
            If GetTable(QueryBuilder.CheckDeadlineTable(), Nothing).Rows.Count = 0 Then
                Execute(QueryBuilder.FillUpDeadLines(), Nothing)
            End If
            Probe(QueryBuilder.CheckStateIdStatus(), QueryBuilder.CreateNewStateIdTable(), QueryBuilder.UpdateTaxTableWithStateId())
            Probe(QueryBuilder.Check1094Ctable(), QueryBuilder.CreateTable1094C(), QueryBuilder.CreateView1094C())
            Probe(QueryBuilder.Check1095Btable(), QueryBuilder.CreateTable1095B(), QueryBuilder.CreateView1095B(), QueryBuilder.CreateView1094B())
            Probe(QueryBuilder.Check1099Ltctable(), QueryBuilder.CreateTable1099Ltc(), QueryBuilder.CreateView1099Ltc())
            Execute(QueryBuilder.CreateExportPayer(), Nothing)

            Execute(QueryBuilder.UpdateCountryList(), Nothing)
            Execute(QueryBuilder.UpdateFedIdList(), Nothing)
            Execute(QueryBuilder.ResetBusinessEntityExport(), Nothing)
        End Sub

        ''' <summary>
        ''' Creates the database from the script beside the program when the file is missing; it is
        ''' then current, so its version is stamped.
        ''' </summary>
        Private Shared Sub CreateDatabase()
            If File.Exists(DatabaseFile()) Then Return
            Dim scriptPath = Path.Combine(ProgramDirectory, ConstantString.UpdateScriptFilePath, ConstantString.UpdateScriptFileName)
            If DBUtils.CreateSQLiteDatabase(ConnectionString, scriptPath) Then DbUpdateVm.Stamp()
        End Sub

        Private Shared Sub Probe(probeSql As String, ParamArray rebuildSql As String())
            Try
                GetTable(probeSql, Nothing)
                Return
            Catch ex As SQLiteException
            End Try
            For Each statement In rebuildSql
                Execute(statement, Nothing)
            Next
        End Sub

        ''' <summary>
        ''' "False" when the preparer has no valid product key of the edition or has not registered,
        ''' else "True".
        ''' </summary>
        Public Function CheckRegistration() As String
            Dim row = GetPreparerRow()
            If row Is Nothing Then Return "False"
            Dim registration As New RegistrationVM
            If Not registration.CheckProductKey() OrElse Not IsTrue(row("IsRegistered")) Then Return "False"
            Return "True"
        End Function

        ''' <summary>
        ''' The XL keys are the SoftwareProductKey rows of the LaserLink XL partner.
        ''' </summary>
        Private Shared Function GetXLKeys() As List(Of String)
            Dim dt = GetTable(QueryBuilder.GetProductKeysByPartnerName(), {New SQLiteParameter("@PartnerName", "%XL%")})
            Return dt.Rows.Cast(Of DataRow).Select(Function(r) r("CodeNumber").ToString()).ToList()
        End Function

        Public ReadOnly Property XLproductKey As String
            Get
                Return If(GetXLKeys().FirstOrDefault(Function(k) Not k.Contains("TEST")), String.Empty)
            End Get
        End Property

        Public ReadOnly Property LLXLTestKey As String
            Get
                Return If(GetXLKeys().FirstOrDefault(Function(k) k.Contains("TEST")), String.Empty)
            End Get
        End Property

        ''' <summary>
        ''' True when the preparer's key is an XL key.
        ''' </summary>
        Public Function CheckXLversion() As Boolean
            Dim row = GetPreparerRow()
            If row Is Nothing Then Return False
            Dim key = row("ProductKey").ToString()
            Return key <> String.Empty AndAlso GetXLKeys().Contains(key)
        End Function

        ''' <summary>
        ''' Removes the test partner rows of the product key table.
        ''' </summary>
        Public Sub DeleteTestSiteList()
            Execute(QueryBuilder.DeleteProductKeys(), {
                New SQLiteParameter("@Key1", "3818 7698 TEST"),
                New SQLiteParameter("@Key2", "2233 9290 TEST"),
                New SQLiteParameter("@Key3", "5290 2730 TEST"),
                New SQLiteParameter("@Key4", "2233 9292 TEST")})
        End Sub

        ''' <summary>
        ''' Makes sure Preparer has its OptionToEfile column; True while the user has neither declined
        ''' the offer ("Denied") nor exported after it ("Showed").
        ''' </summary>
        Public Function CheckOptionToEfile() As Boolean
            Probe(QueryBuilder.isExistedOptionToEfile(), QueryBuilder.CreateOptionToEfilePreparer())
            Dim row = GetPreparerRow()
            If row Is Nothing Then Return False
            Dim value = row("OptionToEfile").ToString()
            Return value = String.Empty OrElse value.Equals("NotNow", StringComparison.OrdinalIgnoreCase)
        End Function

        Public Sub GoldeMasterMessage()
            MsgBox("This form is not available in " & SoftwareTitle & ".", MsgBoxStyle.Information, SoftwareTitle)
        End Sub

        ''' <summary>
        ''' Probes the address of the App.config setting InternetCheckAddress: a URL, or a path
        ''' relative to the program folder.
        ''' </summary>
        Public Function HaveInternetConnection() As Boolean
            Dim address = ConfigurationManager.AppSettings("InternetCheckAddress")
            If String.IsNullOrEmpty(address) Then Return False
            Try
                Dim uri As Uri = Nothing
                If Not Uri.TryCreate(address, UriKind.Absolute, uri) Then
                    Dim localPath = Path.Combine(ProgramDirectory, address)
                    Return Directory.Exists(localPath) OrElse File.Exists(localPath)
                End If
                If uri.IsFile Then Return Directory.Exists(uri.LocalPath) OrElse File.Exists(uri.LocalPath)
                Dim request = WebRequest.Create(uri)
                request.Timeout = 3000
                Using response = request.GetResponse()
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Records this year's data folder so next year's rollover finds it.
        ''' </summary>
        Public Sub SaveDataPathLocation()
            SaveSetting("LanraNix", "DataPath", CStr(SoftwareTaxYear), DatabaseDirectory())
        End Sub

        ''' <summary>
        ''' The folder of the database file named by the connection string.
        ''' </summary>
        Friend Shared Function DatabaseDirectory() As String
            Return Path.GetDirectoryName(DatabaseFile())
        End Function

        Friend Shared Function DatabaseFile() As String
            Dim builder As New SQLiteConnectionStringBuilder(ConnectionString)
            Dim fileName = builder.DataSource
            Const token As String = "|DataDirectory|"
            If fileName.StartsWith(token, StringComparison.OrdinalIgnoreCase) Then
                Dim dataDirectory = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
                fileName = Path.Combine(dataDirectory, fileName.Substring(token.Length).TrimStart("/"c, "\"c))
            End If
            Return Path.GetFullPath(fileName)
        End Function

        ''' <summary>
        ''' Empties the Temp folder beside the program: files first, then subfolders.
        ''' </summary>
        Public Shared Sub CleanUpTempFolder()
            Dim info As New DirectoryInfo(Path.Combine(ProgramDirectory, "Temp"))
            If Not info.Exists Then
                info.Create()
                Return
            End If
            For Each file As FileInfo In info.GetFiles
                file.Delete()
            Next
            For Each dir As DirectoryInfo In info.GetDirectories()
                dir.Delete(True)
            Next
        End Sub

        ''' <summary>
        ''' VACUUM on its own connection: SQLite refuses it inside a transaction, and DBUtils runs
        ''' every statement in one.
        ''' </summary>
        Public Sub CompactDB()
            Using connection As New SQLiteConnection(ConnectionString)
                connection.Open()
                Using command As New SQLiteCommand("VACUUM;", connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        ''' <summary>
        ''' Copies the database into the backup folder before an installer runs.
        ''' </summary>
        Public Sub BackupDatabasePriorUpdate()
            Dim backup As New BackupRestoreVm
            Directory.CreateDirectory(backup.BackupPath)
            backup.BackupDb(Path.Combine(backup.BackupPath, "TaxSoftware_2018_" & Date.Now.ToString("MMddyyyyHHmmss") & ".bak"))
        End Sub

#End Region

#Region " Data "

        ''' <summary>
        ''' Reloads the cached payers.
        ''' </summary>
        Public Sub GetData()
            GetFilers()
        End Sub

        ''' <summary>
        ''' Loads Filers (with their details, which the import's checks read) and returns their count.
        ''' </summary>
        Public Function GetFilers() As Integer
            Dim dt = GetTable(QueryBuilder.GetPayers(), Nothing)
            Filers = New List(Of FilerVm)
            For Each row As DataRow In dt.Rows
                Filers.Add(New FilerVm(row))
            Next
            BRollover = False
            Return Filers.Count
        End Function

        Public Function GetDetails(sql As String) As DataTable
            Return GetTable(sql, Nothing)
        End Function

        Public Sub UpdateDetails(sql As String)
            Execute(sql, Nothing)
        End Sub

        ''' <summary>
        ''' The states and provinces with their country codes (payers job).
        ''' </summary>
        Public ReadOnly Property ListOfStatesOrProvinces As IEnumerable(Of Object)
            Get
                Return GetTable(QueryBuilder.GetStatesOrProvinces(), Nothing).Rows.Cast(Of DataRow)().
                    Select(Function(r) New StateOrProvinceInfo With {.CountryCode = r("CountryCode").ToString(), .Code = r("Code").ToString(), .Name = r("Name").ToString()}).ToList()
            End Get
        End Property

#End Region

#Region " E-file "

        ''' <summary>
        ''' The e-file site of the key's partner, with its scheme, or "".
        ''' </summary>
        Public Function GetEFile1Site(productKey As String) As String
            Dim dt = GetTable(QueryBuilder.GetPartnerSiteByKey(), {New SQLiteParameter("@ProductKey", productKey)})
            If dt.Rows.Count = 0 OrElse dt.Rows(0)("PartnerSite").ToString() = String.Empty Then Return String.Empty
            Return "https://" & dt.Rows(0)("PartnerSite").ToString()
        End Function

        Public Sub UpdatePartnerSite()
            Execute(QueryBuilder.UpdatePartnerSiteFromKey(), Nothing)
        End Sub

        ''' <summary>
        ''' Creates the export list of payers and recipients when it is missing, and marks the
        ''' business entities without an export flag as not exported.
        ''' </summary>
        Public Sub CreateExportPayerTable()
            Execute(QueryBuilder.CreateExportPayer(), Nothing)
            Execute(QueryBuilder.ResetBusinessEntityExport(), Nothing)
        End Sub

        ''' <summary>
        ''' Writes the signed-in e-file account of the Preparer row (email, user id, e-file site) to
        ''' the account file at efileInfoPath.
        ''' </summary>
        Public Sub CheckEfileInfoExist()
            Dim row = GetPreparerRow()
            If row Is Nothing Then Return
            Dim site = GetEFile1Site(row("ProductKey").ToString())
            If site = String.Empty Then site = "https://" & row("PartnerSite").ToString()
            Directory.CreateDirectory(Path.GetDirectoryName(efileInfoPath))
            Dim account As New XElement("EfileAccount",
                New XElement("Email", row("PreparerEmail").ToString()),
                New XElement("UserId", row("UserId").ToString()),
                New XElement("Site", site))
            account.Save(efileInfoPath)
        End Sub

        ''' <summary>
        ''' The account file's text for About Your E-file Account.
        ''' </summary>
        Public Function RetrieveEfileAccount() As String
            Dim account = XElement.Load(efileInfoPath)
            Return "E-file account: " & account.<Email>.Value & vbNewLine &
                   "User ID: " & account.<UserId>.Value & vbNewLine &
                   "E-file site: " & account.<Site>.Value
        End Function

#End Region

    End Class

End Namespace
