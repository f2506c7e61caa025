Imports System.Data.SQLite
Imports System.IO
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' The prior-year rollover (dialog RollOverData): finds last year's database, lists its payers
    ''' and recipients, and copies them into this year's. RolloverDataVM inherits it.
    ''' Last year's rows are staged in the Temp* tables with their Ids moved past this year's, so
    ''' that a payer and its recipients and state IDs keep their links when copied in.
    ''' </summary>
    Public Class BaseFormPopup
        Inherits _BaseVM

        ''' <summary>
        ''' Raised by CheckIsRegistration when the program is not registered; the dialog opens the
        ''' registration.
        ''' </summary>
        Public Event RegistrationNeeded As EventHandler

        ''' <summary>
        ''' Last year's database file, as the Link... calls got it, for CreateEfileAccountforPreparer.
        ''' </summary>
        Private _priorPath As String

        ''' <summary>
        ''' The file name of last year's database.
        ''' </summary>
        Public ReadOnly Property PriorDB As String
            Get
                Return "TaxSoftware_" & CStr(SoftwareTaxYear - 1) & ".db"
            End Get
        End Property

        ''' <summary>
        ''' The folder to start browsing for last year's database: the one it was found in, else
        ''' this program's data folder.
        ''' </summary>
        Public ReadOnly Property LocalDirectory As String
            Get
                Dim file = FindPriorYearFile()
                If file = String.Empty Then Return MdiHostVM.DatabaseDirectory()
                Return Path.GetDirectoryName(file)
            End Get
        End Property

        ''' <summary>
        ''' Last year's database in Setting's PriorVersion_DirectoryName, else in the folder last
        ''' year's program recorded on exit; "" when there is none.
        ''' </summary>
        Protected Shared Function FindPriorYearFile() As String
            Dim dt = GetTable(QueryBuilder.GetApplicationSettings(), Nothing)
            Dim priorYear = CStr(SoftwareTaxYear - 1)
            Dim folder = If(dt.Rows.Count = 0, String.Empty, dt.Rows(0)("PriorVersion_DirectoryName").ToString())
            If folder = String.Empty Then folder = GetSetting("LanraNix", "DataPath", priorYear, "")
            If folder = String.Empty Then Return String.Empty
            Dim file = Path.Combine(folder, "TaxSoftware_" & priorYear & ".db")
            If IO.File.Exists(file) Then Return file
            Return String.Empty
        End Function

        ''' <summary>
        ''' The title of last year's edition.
        ''' </summary>
        Public Function GetPriorYearVersion() As String
            Return SoftwareName.Replace(CStr(SoftwareTaxYear), CStr(SoftwareTaxYear - 1))
        End Function

        ''' <summary>
        ''' The full path of last year's database, or "Not Found".
        ''' </summary>
        Public Function DisplayPriorYearLocation() As String
            Dim file = FindPriorYearFile()
            Return If(file = String.Empty, "Not Found", file)
        End Function

        ''' <summary>
        ''' Records that the rollover was done or declined, so start-up stops offering it, and the
        ''' folder of the file used.
        ''' </summary>
        Public Sub UpdatePriorYearImportWhenExit(path As String)
            Dim folder = If(String.IsNullOrEmpty(path), Nothing, IO.Path.GetDirectoryName(path))
            Execute(QueryBuilder.UpdatePriorYearImport(), {New SQLiteParameter("@Folder", folder), New SQLiteParameter("@Status", "Done")})
        End Sub

        ''' <summary>
        ''' True when this year's database already has payers.
        ''' </summary>
        Public Function PayerTableExist() As Boolean
            Return CInt(GetTable(QueryBuilder.CountFilers(), Nothing).Rows(0)(0)) > 0
        End Function

        ''' <summary>
        ''' Runs a query on last year's database, opened read-only.
        ''' </summary>
        Private Function PriorYearTable(path As String, sql As String) As DataTable
            _priorPath = path
            Dim builder As New SQLiteConnectionStringBuilder With {.DataSource = path, .ReadOnly = True}
            Return DBUtils.ExecuteSQLiteDataset(builder.ConnectionString, sql).Tables(0)
        End Function

        ''' <summary>
        ''' Inserts the rows into a staging table, one insertSql per row with the columns as
        ''' parameters, in one transaction.
        ''' </summary>
        Private Shared Sub Stage(rows As DataTable, insertSql As String)
            Using connection As New SQLiteConnection(ConnectionString)
                connection.Open()
                Using transaction = connection.BeginTransaction()
                    For Each row As DataRow In rows.Rows
                        Using command As New SQLiteCommand(insertSql, connection, transaction)
                            For Each column As DataColumn In rows.Columns
                                command.Parameters.AddWithValue("@" & column.ColumnName, row(column))
                            Next
                            command.ExecuteNonQuery()
                        End Using
                    Next
                    transaction.Commit()
                End Using
            End Using
        End Sub

        ''' <summary>
        ''' Stages last year's BusinessEntity rows; their count as text, "" when path is not a
        ''' usable tax database.
        ''' </summary>
        Public Function LinkPreviousBusinessEntity(path As String, o As Object) As String
            If Not IO.File.Exists(path) Then Return String.Empty
            Try
                If CInt(PriorYearTable(path, QueryBuilder.CountPriorYearTaxTables()).Rows(0)(0)) < 3 Then Return String.Empty
            Catch ex As SQLiteException
                Return String.Empty
            End Try
            Execute(QueryBuilder.ClearRolloverStaging(), Nothing)
            Dim rows = PriorYearTable(path, QueryBuilder.GetPriorYearBusinessEntity())
            Stage(rows, QueryBuilder.InsertTempBusinessEntity())
            Return CStr(rows.Rows.Count)
        End Function

        ''' <summary>
        ''' Stages last year's payers; the list (items with TaxIdAndName and CompanyId) into
        ''' oPayers; their count as text, "" for none.
        ''' </summary>
        Public Function LinkPreviousPayers(path As String, ByRef oPayers As Object) As String
            Stage(PriorYearTable(path, QueryBuilder.GetPriorYearFilers()), QueryBuilder.InsertTempFiler())
            Dim dt = GetTable(QueryBuilder.GetTempPayers(), Nothing)
            dt.Columns.Add("TaxIdAndName", GetType(String))
            For Each row As DataRow In dt.Rows
                row("TaxIdAndName") = (DataEncryption.Decrypt(row("TaxId").ToString()) & "  " & row("EntityName1").ToString()).Trim()
            Next
            oPayers = dt
            Return If(dt.Rows.Count = 0, String.Empty, CStr(dt.Rows.Count))
        End Function

        ''' <summary>
        ''' Stages last year's recipients; all of them into oRecipients; their count as text, ""
        ''' for none.
        ''' </summary>
        Public Function LinkPreviousRecipients(path As String, ByRef oRecipients As Object) As String
            Stage(PriorYearTable(path, QueryBuilder.GetPriorYearRecipients()), QueryBuilder.InsertTempRecipient())
            Return ListOfRecipientsPerPayer(Nothing, oRecipients)
        End Function

        ''' <summary>
        ''' Last year's preparer rows (its e-file account) into oEfile.
        ''' </summary>
        Public Sub LinkPreviousEfile(path As String, ByRef oEfile As Object)
            oEfile = PriorYearTable(path, QueryBuilder.GetPriorYearPreparer())
        End Sub

        ''' <summary>
        ''' Stages last year's state IDs of the payers; them into oStateId.
        ''' </summary>
        Public Sub LinkPreviousStateId(path As String, ByRef oStateId As Object)
            Stage(PriorYearTable(path, QueryBuilder.GetPriorYearStateIds()), QueryBuilder.InsertTempStateId())
            oStateId = GetTable(QueryBuilder.GetTempStateIds(), Nothing)
        End Sub

        ''' <summary>
        ''' Copies every staged payer that this year lacks, with its state IDs.
        ''' </summary>
        Public Sub CreateBusinessEntityAllPayers()
            CreateBusinessEntitySinglePayer(Nothing)
        End Sub

        ''' <summary>
        ''' Copies the staged recipients of the payers copied in.
        ''' </summary>
        Public Sub CreateBusinessEntityAllRecipients()
            CreateBusinessEntityRecipientsOfOnePayer(Nothing)
        End Sub

        ''' <summary>
        ''' Clears the Description of the payers, which does not use it.
        ''' </summary>
        Public Sub ResetBusinessEntityDescription()
            Execute(QueryBuilder.ResetPayerDescription(), Nothing)
        End Sub

        ''' <summary>
        ''' Copies staged payer compId (every payer for Nothing) with its state IDs, unless this
        ''' year has it.
        ''' </summary>
        Public Sub CreateBusinessEntitySinglePayer(compId As String)
            Execute(QueryBuilder.InsertRolloverPayers(), {New SQLiteParameter("@CompanyId", If(compId Is Nothing, Nothing, CObj(CInt(compId))))})
        End Sub

        ''' <summary>
        ''' Copies the staged recipients of payer compId (of every payer for Nothing) once that
        ''' payer is copied in.
        ''' </summary>
        Public Sub CreateBusinessEntityRecipientsOfOnePayer(compId As String)
            Execute(QueryBuilder.InsertRolloverRecipients(), {New SQLiteParameter("@CompanyId", If(compId Is Nothing, Nothing, CObj(CInt(compId))))})
        End Sub

        ''' <summary>
        ''' Copies last year's e-file account into the preparer row when this year has none.
        ''' </summary>
        Public Sub CreateEfileAccountforPreparer()
            Dim accounts = PriorYearTable(_priorPath, QueryBuilder.GetPriorYearPreparer())
            If accounts.Rows.Count = 0 Then Return
            Execute(QueryBuilder.CopyPriorYearEfileAccount(), accounts.Columns.Cast(Of DataColumn)().
                Select(Function(c) New SQLiteParameter("@" & c.ColumnName, accounts.Rows(0)(c))).ToArray())
        End Sub

        ''' <summary>
        ''' The staged recipients of payer compId (of all payers for Nothing) into oData, TINs
        ''' decrypted; their count as text, "" for none.
        ''' </summary>
        Public Function ListOfRecipientsPerPayer(compId As String, ByRef oData As Object) As String
            Dim dt = GetTable(QueryBuilder.GetTempRecipients(), {New SQLiteParameter("@CompanyId", If(compId Is Nothing, Nothing, CObj(CInt(compId))))})
            For Each row As DataRow In dt.Rows
                row("TaxId") = DataEncryption.Decrypt(row("TaxId").ToString())
            Next
            oData = dt
            Return If(dt.Rows.Count = 0, String.Empty, CStr(dt.Rows.Count))
        End Function

        ''' <summary>
        ''' True when staged payer payerId (same TIN and location code) is already in this year's
        ''' database.
        ''' </summary>
        Public Function PayerExist(payerId As String) As Boolean
            Return CInt(GetTable(QueryBuilder.CountPresentRolloverPayer(), {New SQLiteParameter("@CompanyId", CInt(payerId))}).Rows(0)(0)) > 0
        End Function

        ''' <summary>
        ''' After a rollover: asks for the registration when the program is not registered.
        ''' </summary>
        Public Sub CheckIsRegistration()
            If New MdiHostVM().CheckRegistration() = "False" Then RaiseEvent RegistrationNeeded(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
