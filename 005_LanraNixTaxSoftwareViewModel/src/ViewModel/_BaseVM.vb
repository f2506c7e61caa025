Imports System.Configuration
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' Values shared by every view model: the edition's title from the Setting row, the tax year and
    ''' the flags the forms pass to each other.
    ''' </summary>
    Public Class _BaseVM

        ''' <summary>
        ''' Setting.SoftwareTitle; empty until the settings are read.
        ''' </summary>
        Public Shared Property SoftwareTitle As String = String.Empty
        ''' <summary>
        ''' Setting.SoftwareId; 0 until the settings are read.
        ''' </summary>
        Protected Shared Property SoftwareId As Integer
        Public Shared Property SoftwareTaxYear As Integer = 2018
        ''' <summary>
        ''' Set after a rollover so the host reloads its payers.
        ''' </summary>
        Public Shared Property BRollover As Boolean
        ''' <summary>
        ''' True while the backup chosen on exit runs; the backup dialog then ends the program.
        ''' </summary>
        Public Shared Property BExit As Boolean

        ''' <summary>
        ''' Same text as SoftwareTitle; the settings are read when they have not been yet.
        ''' </summary>
        Public ReadOnly Property SoftwareName As String
            Get
                If String.IsNullOrEmpty(SoftwareTitle) Then ReadSettings()
                Return SoftwareTitle
            End Get
        End Property

        ''' <summary>
        ''' The folder of the program (where this assembly lies beside the exe).
        ''' </summary>
        Public Shared ReadOnly Property ProgramDirectory As String = IO.Path.GetDirectoryName(GetType(_BaseVM).Assembly.Location)

        Protected Shared ReadOnly Property ConnectionString As String
            Get
                Return ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ConnectionString
            End Get
        End Property

        ''' <summary>
        ''' Reads the Setting row into SoftwareTitle and SoftwareId. Returns the title, or "" when
        ''' there is no row.
        ''' </summary>
        Protected Shared Function ReadSettings() As String
            Dim dt = GetTable(QueryBuilder.GetApplicationSettings(), Nothing)
            If dt.Rows.Count = 0 Then Return String.Empty
            SoftwareTitle = dt.Rows(0)("SoftwareTitle").ToString()
            SoftwareId = If(IsDBNull(dt.Rows(0)("SoftwareId")), 0, CInt(dt.Rows(0)("SoftwareId")))
            Return SoftwareTitle
        End Function

        Protected Shared Function GetTable(sql As String, parameters As SQLiteParameter()) As DataTable
            Return DBUtils.ExecuteSQLiteDataset(ConnectionString, sql, parameters).Tables(0)
        End Function

        Protected Shared Function GetPreparerRow() As DataRow
            Dim dt = GetTable(QueryBuilder.GetPreparer(), Nothing)
            If dt.Rows.Count = 0 Then Return Nothing
            Return dt.Rows(0)
        End Function

        Protected Shared Sub Execute(sql As String, parameters As SQLiteParameter())
            DBUtils.ExecuteSQLiteNonQuery(ConnectionString, sql, parameters)
        End Sub

        ''' <summary>
        ''' The ClientIds (trimmed, upper case) of the recipient's forms of a form type (menu text).
        ''' </summary>
        Protected Shared Function UsedClientIds(formType As String, recipientId As Integer) As List(Of String)
            Return GetTable(QueryBuilder.GetClientIdsOfForm(formType), {New SQLiteParameter("@RecipientId", recipientId)}).
                Rows.Cast(Of DataRow).Select(Function(r) r("ClientId").ToString().Trim().ToUpper()).ToList()
        End Function

        ''' <summary>
        ''' The first letter code (GetLetter) that is not in used.
        ''' </summary>
        Protected Shared Function FreeClientId(used As List(Of String)) As String
            Dim i = 0
            While used.Contains(GetLetter(i))
                i += 1
            End While
            Return GetLetter(i)
        End Function

        ''' <summary>
        ''' True for a BIT column holding 1 or the text 'TRUE' in any case.
        ''' </summary>
        Protected Shared Function IsTrue(value As Object) As Boolean
            If value Is Nothing OrElse IsDBNull(value) Then Return False
            Dim text = value.ToString().Trim()
            Return text = "1" OrElse text.Equals("True", StringComparison.OrdinalIgnoreCase)
        End Function

    End Class

End Namespace
