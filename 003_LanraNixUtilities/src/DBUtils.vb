Imports System.Threading
Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports System.Text.RegularExpressions

#Disable Warning BC42353
''' <summary>
''' Overloads that take a connection string open and dispose their own connection. Overloads
''' that take a connection close it afterwards only if the prepare step had to open it.
''' CommandTimeout is in seconds: 5 for every overload without a timeout argument, including all
''' dataset queries.
''' </summary>
Public Class DBUtils
	''' <summary>
	''' the default CommandTimeout
	''' </summary>
	Public Shared ReadOnly Property CommandTimeout As Integer = 5

	''' <summary>
	''' The private constructor keeps this class of shared helpers from being instantiated.
	''' </summary>
	Private Sub New()

	End Sub


	''' <summary>
	''' set the parameters values
	''' </summary>
	''' <param name="command">the <see cref="SQLiteCommand"/> to which the parameters will be added</param>
	''' <param name="commandParameters">an array of <see cref="SQLiteParameter"/> containing the parameters to set in the <paramref name="command"/></param>
	Private Shared Sub AttachSQLiteParameters(ByRef command As SQLiteCommand, ByRef commandParameters As SQLiteParameter())
		If command Is Nothing Then
			Throw New ArgumentNullException("command")
		End If
		If commandParameters IsNot Nothing Then
			For Each param In commandParameters
				' Nothing entries are skipped. Input and InputOutput parameters holding
				' Nothing, an empty string or only whitespace are sent as DBNull, so a blank
				' string reaches the database as NULL. The DBNull is written into the caller's
				' parameter object and stays there after the call.
				If param IsNot Nothing Then
					' Check for derived output value with no value assigned
					If ((param.Direction = ParameterDirection.InputOutput) Or (param.Direction = ParameterDirection.Input)) And ((param.Value Is Nothing) OrElse (TypeOf param.Value Is String AndAlso String.IsNullOrWhiteSpace(param.Value))) Then
						param.Value = DBNull.Value
					End If
					command.Parameters.Add(param)
				End If
			Next
		End If
	End Sub

       ''' <summary>
       ''' set the parameters values
       ''' </summary>
       ''' <param name="command">the <see cref="SqlClient.SqlCommand"/> to which the parameters will be added</param>
       ''' <param name="commandParameters">an array of <see cref="SqlClient.SqlParameter"/> containing the parameters to set in the <paramref name="command"/></param>
       Private Shared Sub AttachParameters(ByRef command As SqlCommand, ByRef commandParameters As SqlParameter())
           If command Is Nothing Then
               Throw New ArgumentNullException("command")
           End If
           If commandParameters IsNot Nothing Then
               For Each param In commandParameters
                   ' Same rule as the SQLite version: Nothing entries are skipped, and blank
                   ' Input or InputOutput values become DBNull in the caller's parameter object.
                   If param IsNot Nothing Then
                       ' Check for derived output value with no value assigned
                       If ((param.Direction = ParameterDirection.InputOutput) Or (param.Direction = ParameterDirection.Input)) And ((param.Value Is Nothing) OrElse (TypeOf param.Value Is String AndAlso String.IsNullOrWhiteSpace(param.Value))) Then
                           param.Value = DBNull.Value
                       End If
                       ' A SqlParameter can belong to only one collection at a time, which is why
                       ' every caller clears the command's parameters after use.
                       command.Parameters.Add(param)
                   End If
               Next
           End If
       End Sub

       ''' <summary>
       ''' Prepare a SQLiteCommand for query execution
       ''' </summary>
       ''' <param name="command">
       ''' The command to prepare.
       ''' </param>
       ''' <param name="connection">
       ''' The connection this command is associated with.
       ''' </param>
       ''' <param name="transaction">
       ''' The transaction which will scope this command.
       ''' </param>
       ''' <param name="commandText">
       ''' The command text (for example, the SELECT or UPDATE statement).
       ''' </param>
       ''' <param name="commandParameters">
       ''' The command parameters to be used; alternatively, supplying null for this parameter will result in nothing being added to the command.
       ''' </param>
       ''' <param name="mustCloseConnection">
       ''' Set to true if the connection was opened here, or false if the provided connection was already open.
       ''' </param>
       Private Shared Sub PrepareSQLiteCommand(ByRef command As SQLiteCommand, ByRef connection As SQLiteConnection, ByRef transaction As SQLiteTransaction, ByRef commandText As String, ByRef commandParameters As SQLiteParameter(), ByRef mustCloseConnection As Boolean)
           If command Is Nothing Then
               Throw New ArgumentNullException("command")
           End If
           If String.IsNullOrWhiteSpace(commandText) Then
               Throw New ArgumentNullException("commandText")
           End If
           ' mustCloseConnection tells the caller whether this call opened the connection.
           ' Callers close it only in that case, so a connection that was already open stays
           ' open.
           If connection.State <> ConnectionState.Open Then
               mustCloseConnection = True
               connection.Open()
           Else
               mustCloseConnection = False
           End If
           command.Connection = connection
           command.CommandText = commandText
           If transaction IsNot Nothing Then
               ' A committed or rolled-back transaction no longer reports a connection. Rejecting
               ' it here gives an argument error naming the transaction instead of a provider
               ' error at execution.
               If transaction.Connection Is Nothing Then
                   Throw New ArgumentException("The transaction was rollbacked or commited, please provide an open transaction.", "transaction")
               End If
               command.Transaction = transaction
           End If
           ' No CommandType is set, so SQLite commands always run as plain SQL text.
           If commandParameters IsNot Nothing Then
               AttachSQLiteParameters(command, commandParameters)
           End If
       End Sub

       ''' <summary>
       ''' Prepare a Command for execution
       ''' </summary>
       ''' <param name="command"></param>
       ''' <param name="connection"></param>
       ''' <param name="transaction"></param>
       ''' <param name="commandType"></param>
       ''' <param name="commandText"></param>
       ''' <param name="commandParameters"></param>
       ''' <param name="mustCloseConnection"></param>
       Private Shared Sub PrepareCommand(ByRef command As SqlCommand, ByRef connection As SqlConnection, ByRef transaction As SqlTransaction, ByRef commandType As CommandType, ByRef commandText As String, ByRef commandParameters As SqlParameter(), ByRef mustCloseConnection As Boolean)

           If command Is Nothing Then Throw New ArgumentNullException("command")
           If String.IsNullOrWhiteSpace(commandText) Then Throw New ArgumentNullException("commandText")

           ' If the provided connection is not open, we will open it
           If connection.State <> ConnectionState.Open Then
               mustCloseConnection = True
               connection.Open()
           Else
               mustCloseConnection = False
           End If

           ' Associate the connection with the command
           command.Connection = connection

           ' Set the command text (stored procedure name or SQL statement)
           command.CommandText = commandText

           ' If we were provided a transaction, assign it
           If (Not transaction Is Nothing) Then
               If transaction.Connection Is Nothing Then Throw New ArgumentException("The transaction was rollbacked or commited, please provide an open transaction.", "transaction")
               ' SQL Server refuses to run a command on a connection with a pending local
               ' transaction unless the command is enlisted in it, so this assignment is
               ' required.
               command.Transaction = transaction
           End If

           ' Set the command type
           command.CommandType = commandType

           ' Attach the command parameters if they are provided
           If commandParameters IsNot Nothing Then
               AttachParameters(command, commandParameters)
           End If
       End Sub

       ''' <summary>
       ''' Execute a SQLiteCommand -- (SQLiteCommand ExecuteNonQuery)
       ''' </summary>
       ''' <param name="connectionString">SQLiteConnection connectionString</param>
       ''' <param name="commandText">txt for sqlite command</param>
       ''' <param name="timeout">the cmd timeout</param>
       ''' <param name="commandParameters">SQLiteParameter()</param>
       ''' <returns>rows affected</returns>
       Public Shared Function ExecuteSQLiteNonQuery(ByRef connectionString As String, ByRef commandText As String, ByRef timeout As Integer,
                                                  ByRef commandParameters As SQLiteParameter()) As Integer
           If String.IsNullOrWhiteSpace(connectionString) Then Throw New ArgumentNullException("connectionString")

           Dim retVal As Integer

           Using connection As SQLiteConnection = New SQLiteConnection(connectionString)
               connection.Open()
               ' The connection is opened here, so the inner call never closes it; the Using
               ' block disposes it even when the inner call throws.
               retVal = ExecuteSQLiteNonQuery(connection, commandText, timeout, commandParameters)
           End Using
           Return retVal
       End Function

       ''' <summary>
       ''' execute a SQLiteCommand (that returns no resultset) against the database
       ''' </summary>
       ''' <param name="connectionString">a valid connection string for a SQLiteConnection</param>
       ''' <param name="commandText">the stored procedure name or T-SQL command</param>
       ''' <param name="commandParameters">an array of SQLParamters to be used with the SQLiteCommand</param>
       ''' <returns></returns>
       Public Shared Function ExecuteSQLiteNonQuery(ByRef connectionString As String,
           ByRef commandText As String,
           ByRef commandParameters As SQLiteParameter()) As Integer
           If String.IsNullOrWhiteSpace(connectionString) Then Throw New ArgumentNullException("connectionString")

           Dim retVal As Integer

           Using connection As SQLiteConnection = New SQLiteConnection(connectionString)
               connection.Open()
               ' Uses the 5-second CommandTimeout.
               retVal = ExecuteSQLiteNonQuery(connection, commandText, CommandTimeout, commandParameters)
           End Using
           Return retVal
       End Function

       ''' <summary>
       ''' Execute a SQLiteCommand (that returns no resultset) against the provided SQLiteConnection
       ''' </summary>
       ''' <param name="connection">a valid SQLiteConnection</param>
       ''' <param name="commandText">the stored procedure name or T-SQL command</param>
       ''' <param name="timeout">The command timeout</param>
       ''' <returns></returns>
       Public Shared Function ExecuteSQLiteNonQuery(ByRef connection As SQLiteConnection,
           ByRef commandText As String,
           ByRef timeout As Integer,
           ByRef commandParameters As SQLiteParameter()) As Integer

           ' Create a SQLiteCommand, and we'll prepare it
           Dim isDone As Boolean = False
           Dim rand As New Random
           ' Each attempt runs in its own transaction. An attempt whose error message mentions a
           ' deadlock is rolled back and repeated after a random wait, with no limit on the
           ' number of attempts.
           Do Until isDone = True
               ' The connection must already be open here, because the transaction is begun
               ' before the command is prepared.
               Dim transaction As SQLiteTransaction = connection.BeginTransaction()
               Try
                   If connection Is Nothing Then Throw New ArgumentNullException("connection")
                   Dim mustCloseConnection As Boolean = False
                   Dim val As Integer
                   Using cmd As SQLiteCommand = New SQLiteCommand()
                       ' The Finally block runs even when execution fails, so a retry can attach
                       ' the same parameter objects to the next command.
                       Try
                           cmd.CommandTimeout = timeout
                           PrepareSQLiteCommand(cmd, connection, transaction, commandText, commandParameters, mustCloseConnection)

                           ' Finally, execute the command
                           val = cmd.ExecuteNonQuery()
                       Finally
                           ' Detach the SQLiteParameters from the command object, so they can be used again.
                           cmd.Parameters.Clear()
                       End Try
                   End Using

                   ' Commit the transaction
                   transaction.Commit()
                   If mustCloseConnection Then connection.Close()
                   isDone = True
                   ' val is the count of changed rows as reported by the provider.
                   Return val
               Catch ex As Exception
                   Try
                       ' If the rollback itself fails, its exception propagates; the original
                       ' error is dropped and no retry happens.
                       transaction.Rollback()
                   Catch ex2 As Exception
                       ' This catch block will handle any errors that may have occurred
                       ' on the server that would cause the rollback to fail, such as
                       ' a closed connection.
                       Throw
                   End Try
                   ' Matching is on message text, ignoring case, not on an error code. Every
                   ' error without "deadlock" in its message is rethrown after the rollback.
                   If ex.Message.ToLower.Contains("deadlock") Then
                       ' Waits 1000 to 4999 ms. The random spread makes competing callers less
                       ' likely to retry at the same moment.
                       Thread.Sleep(rand.Next(1000, 5000))
                       Continue Do
                   Else
                       Throw
                   End If
               End Try
           Loop
           Return 0
       End Function

       ''' <summary>
       ''' Execute a SqlCommand (that returns no resultset) against the database specified in the connection string.
       ''' </summary>
       ''' <param name="connectionString">a valid connection string for a SqlConnection</param>
       ''' <param name="commandType">the CommandType ( stored procedure, T-SQL command,... ) </param>
       ''' <param name="commandText">the stored procedure name or T-SQL command</param>
       ''' <param name="commandParameters">an array of Sql parameters to be used with the SqlCommand</param>
       ''' <returns></returns>
       Public Shared Function ExecuteNonQuery(ByRef connectionString As String, ByRef commandType As CommandType,
           ByRef commandText As String, ByRef timeout As Integer,
           ByRef commandParameters As SqlParameter()) As Integer
           If String.IsNullOrWhiteSpace(connectionString) Then Throw New ArgumentNullException("connectionString")

           ' Create & open a SqlConnection, and dispose of it after we are done.
           Using cn As SqlConnection = New SqlConnection(connectionString)
               cn.Open()
               ' Returning inside Using still disposes the connection once the inner call
               ' finishes.
               Return ExecuteNonQuery(cn, commandType, commandText, timeout, commandParameters)
           End Using
       End Function

       ''' <summary>
       ''' Same as the overload above, but with the 5-second CommandTimeout.
       ''' </summary>
       Public Shared Function ExecuteNonQuery(ByRef connectionString As String, ByRef commandType As CommandType,
           ByRef commandText As String, ByRef commandParameters As SqlParameter()) As Integer
           If String.IsNullOrWhiteSpace(connectionString) Then Throw New ArgumentNullException("connectionString")
           ' Create & open a SqlConnection, and dispose of it after we are done.
           Using cn As SqlConnection = New SqlConnection(connectionString)
               cn.Open()

               ' Call the overload that takes a connection in place of the connection string
               Return ExecuteNonQuery(cn, commandType, commandText, CommandTimeout, commandParameters)
           End Using
       End Function

       ''' <summary>
       ''' Execute a SqlCommand (that returns no resultset) against the provided SqlConnection.
       ''' </summary>
       ''' <param name="connection"></param>
       ''' <param name="commandType">the CommandType ( stored procedure, T-SQL command,... ) </param>
       ''' <param name="commandText">the stored procedure name or T-SQL command</param>
       ''' <param name="timeout">The command timeout</param>
       ''' <param name="commandParameters">the commandParameters</param>
       ''' <returns></returns>
       Public Shared Function ExecuteNonQuery(ByRef connection As SqlConnection, ByRef commandType As CommandType,
           ByRef commandText As String, ByRef timeout As Integer,
           ByRef commandParameters As SqlParameter()) As Integer
           ' Create a SqlCommand, and we'll prepare it
           Dim isDone As Boolean = False
           Dim rand As New Random
           Do Until isDone = True
               ' SqlConnection.BeginTransaction throws InvalidOperationException on a closed
               ' connection, so the connection must be open before this call.
               Dim transaction As SqlTransaction = connection.BeginTransaction()
               Try
                   If connection Is Nothing Then Throw New ArgumentNullException("connection")

                   ' Create a command and prepare it for execution
                   Dim mustCloseConnection As Boolean = False
                   Dim val As Integer
                   Using cmd As SqlCommand = New SqlCommand()
                       Try
                           cmd.CommandTimeout = timeout
                           PrepareCommand(cmd, connection, transaction, commandType, commandText, commandParameters, mustCloseConnection)

                           ' Finally, execute the command
                           val = cmd.ExecuteNonQuery()
                       Finally
                           ' Detach the SqlParameters from the command object, so they can be used again.
                           cmd.Parameters.Clear()
                       End Try
                   End Using

                   ' Commit the transaction
                   transaction.Commit()
                   If mustCloseConnection Then connection.Close()
                   isDone = True
                   ' SQL Server reports -1 when no INSERT, UPDATE or DELETE counted rows, for
                   ' example under SET NOCOUNT ON.
                   Return val
               Catch ex As Exception
                   Try
                       ' A transaction the server has already rolled back, as it does for a
                       ' deadlock victim, has no connection and is not rolled back again. Any
                       ' other failed rollback ends the loop with the rollback's exception.
                       If transaction.Connection IsNot Nothing Then transaction.Rollback()
                   Catch ex2 As Exception
                       ' This catch block will handle any errors that may have occurred
                       ' on the server that would cause the rollback to fail, such as
                       ' a closed connection.
                       Throw
                   End Try
                   ' SQL Server's deadlock-victim error contains this word in its message, so it
                   ' is retried; other errors are rethrown.
                   If ex.Message.ToLower.Contains("deadlock") Then
                       ' Waits 1000 to 4999 ms before the next attempt.
                       Thread.Sleep(rand.Next(1000, 5000))
                       Continue Do
                   Else
                       Throw
                   End If
               End Try
           Loop
           Return 0
       End Function

       ''' <summary>
       ''' Execute a SQLiteCommand that returns a resultset against the database specified in the connection string.
       ''' </summary>
       ''' <param name="connectionString"></param>
       ''' <param name="commandText"></param>
       ''' <returns></returns>
       Public Shared Function ExecuteSQLiteDataset(ByRef connectionString As String, ByRef commandText As String) As DataSet
           If String.IsNullOrWhiteSpace(connectionString) Then Throw New ArgumentNullException("connectionString")

           ' Create & open a SQLiteConnection, and dispose of it after we are done
           Using cn As SQLiteConnection = New SQLiteConnection(connectionString)
               cn.Open()
               ' Call the overload that takes a connection in place of the connection string
               Return ExecuteSQLiteDataset(cn, commandText, Nothing)
           End Using
       End Function

       ''' <summary>
       ''' Execute a SQLiteCommand that returns a resultset against the database specified in the connection string.
       ''' the CommandTimeout will be used
       ''' </summary>
       ''' <param name="connectionString">a valid connection string for a <see cref="SQLiteConnection"/></param>
       ''' <param name="commandText">the stored procedure name or T-SQL command</param>
       ''' <param name="commandParameters">an array of SQLiteParamters to be used with the SQLiteCommand</param>
       ''' <returns>DataSet containing the resultset OF the command</returns>
       Public Shared Function ExecuteSQLiteDataset(ByRef connectionString As String,
           ByRef commandText As String,
           ByRef commandParameters As SQLiteParameter()) As DataSet
           If String.IsNullOrWhiteSpace(connectionString) Then Throw New ArgumentNullException("connectionString")
           ' Create & open a SQLiteConnection, and dispose of it after we are done.
           Using cn As SQLiteConnection = New SQLiteConnection(connectionString)
               cn.Open()

               ' Call the overload that takes a connection in place of the connection string
               Return ExecuteSQLiteDataset(cn, commandText, commandParameters)
           End Using
       End Function

       ''' <summary>
       ''' Execute a SQLiteCommand that returns a resultset against the specified SQLiteConnection.
       ''' </summary>
       ''' <param name="connection">a <seealso cref="SQLiteConnection"/></param>
       ''' <param name="commandText">the stored procedure name or T-SQL command</param>
       ''' <param name="commandParameters">an array of SQLParamters to be used with the SQLiteCommand</param>
       ''' <returns>DataSet containing the resultset of the commmand</returns>
       Public Shared Function ExecuteSQLiteDataset(ByRef connection As SQLiteConnection, ByRef commandText As String, ByRef commandParameters As SQLiteParameter()) As DataSet
           ' Queries run without a transaction and without deadlock retry, so any error reaches
           ' the caller.
           If connection Is Nothing Then Throw New ArgumentNullException("connection")

           ' Create a command and prepare it for execution
           Dim cmd As SQLiteCommand = New SQLiteCommand()
           ' Always the 5-second default; no dataset overload takes a timeout.
           cmd.CommandTimeout = CommandTimeout
           Dim mustCloseConnection = False
           ' If the connection was closed, it is opened here and closed again after the fill.
           PrepareSQLiteCommand(cmd, connection, Nothing, commandText, commandParameters, mustCloseConnection)

           ' Create the SQLiteDataAdapter & DataSet
           Using da As SQLiteDataAdapter = New SQLiteDataAdapter(cmd)
               ' Fill adds one table per result set, named Table, Table1, Table2 and so on.
               Dim ds As DataSet = New DataSet()

               ' Fill the DataSet using default values for DataTable names, etc.
               da.Fill(ds)

               ' Detach the SQLiteParameters from the command object, so they can be used again.
               cmd.Parameters.Clear()

               ' Only close the connection if we opened it
               If mustCloseConnection Then connection.Close()

               ' Return the dataset
               Return ds
           End Using
       End Function

       ''' <summary>
       ''' Creates the SQLite database named by the connection string's Data Source from the schema
       ''' script when that file does not exist yet. |DataDirectory| stands for the AppDomain's
       ''' DataDirectory, else the application base directory (as System.Data.SQLite reads it). A
       ''' script that fails leaves no database file behind.
       ''' </summary>
       ''' <param name="connectionString">a valid connection string for a <see cref="SQLiteConnection"/></param>
       ''' <param name="scriptPath">the schema and seed data script</param>
       ''' <returns>True when the database was created</returns>
       Public Shared Function CreateSQLiteDatabase(ByVal connectionString As String, ByVal scriptPath As String) As Boolean
           Dim builder As New Common.DbConnectionStringBuilder()
           builder.ConnectionString = connectionString
           Dim fileName As String = builder("Data Source").ToString()
           Const dataDirectoryToken As String = "|DataDirectory|"
           If fileName.StartsWith(dataDirectoryToken, StringComparison.OrdinalIgnoreCase) Then
               Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
               If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
               fileName = IO.Path.Combine(dataDirectory, fileName.Substring(dataDirectoryToken.Length).TrimStart("/"c, "\"c))
           End If
           If IO.File.Exists(fileName) Then Return False

           Dim script As String = IO.File.ReadAllText(scriptPath)
           IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.GetFullPath(fileName)))
           Try
               ExecuteSQLiteNonQuery(connectionString, script, Nothing)
           Catch
               SQLiteConnection.ClearAllPools()
               IO.File.Delete(fileName)
               Throw
           End Try
           Return True
       End Function

       ''' <summary>
       ''' execute a SqlCommand that returns a resultset against the database specified in the connection string.
       ''' </summary>
       ''' <param name="connectionString"></param>
       ''' <param name="commandType"></param>
       ''' <param name="commandText"></param>
       ''' <returns></returns>
       Public Shared Function ExecuteDataset(ByRef connectionString As String, ByRef commandType As CommandType, ByRef commandText As String) As DataSet
           If String.IsNullOrWhiteSpace(connectionString) Then Throw New ArgumentNullException("connectionString")

           ' Create & open a SqlConnection, and dispose of it after we are done
           Using cn As SqlConnection = New SqlConnection(connectionString)
               cn.Open()
               ' Call the overload that takes a connection in place of the connection string
               Return ExecuteDataset(cn, commandType, commandText, Nothing)
           End Using
       End Function

       ''' <summary>
       ''' execute a SqlCommand that returns a resultset against the database specified in the connection string.
       ''' </summary>
       ''' <param name="connectionString">a valid connection string for a SqlConnection</param>
       ''' <param name="commandText">the stored procedure name or T-SQL command</param>
       ''' <param name="commandParameters">an array of SqlParameters to be used with the SqlCommand</param>
       ''' <returns>DataSet containing the resultset of the command</returns>
       Public Shared Function ExecuteDataset(ByRef connectionString As String, ByRef commandType As CommandType, ByRef commandText As String, ByRef commandParameters As SqlParameter()) As DataSet
           If String.IsNullOrWhiteSpace(connectionString) Then Throw New ArgumentNullException("connectionString")

           ' Create & open a SqlConnection, and dispose of it after we are done
           Using cn As SqlConnection = New SqlConnection(connectionString)
               cn.Open()
               Return ExecuteDataset(cn, commandType, commandText, commandParameters)
           End Using
       End Function

       ''' <summary>
       ''' Execute a SqlCommand that returns a resultset against the specified SqlConnection.
       ''' </summary>
       ''' <param name="connection">a SqlConnection</param>
       ''' <param name="commandType"></param>
       ''' <param name="commandText">the stored procedure name or T-SQL command</param>
       ''' <param name="commandParameters">an array of SqlParameters to be used with the SqlCommand</param>
       ''' <returns>DataSet containing the resultset of the command</returns>
       Public Shared Function ExecuteDataset(ByRef connection As SqlConnection, ByRef commandType As CommandType, ByRef commandText As String, ByRef commandParameters As SqlParameter()) As DataSet
           If connection Is Nothing Then Throw New ArgumentNullException("connection")

           ' Create a command and prepare it for execution
           Dim cmd As SqlCommand = New SqlCommand()
           cmd.CommandTimeout = CommandTimeout
           Dim mustCloseConnection = False
           PrepareCommand(cmd, connection, Nothing, commandType, commandText, commandParameters, mustCloseConnection)

           ' Create the DataAdapter & DataSet
           Using da As SqlDataAdapter = New SqlDataAdapter(cmd)

               Dim ds As DataSet = New DataSet()

               ' Fill the DataSet using default values for DataTable names, etc.
               da.Fill(ds)

               ' Detach the SqlParameters from the command object, so they can be used again.
               cmd.Parameters.Clear()

               ' Only close the connection if we opened it
               If mustCloseConnection Then connection.Close()

               ' Return the dataset
               Return ds
           End Using
       End Function

       ''' <summary>
       ''' Runs a script through SMO, whose ServerConnection.ExecuteNonQuery splits the text on GO
       ''' separators and sends each batch in turn. No transaction or command timeout is set here.
       ''' </summary>
       Public Shared Sub ExecuteLongQuery(ByRef sqlConnectionString As String, ByRef commandText As String)
           Dim isDone As Boolean = False
           Dim rand As New Random
           Do Until isDone = True
               ' when we run in azure even though kentico calls it legacy and says not to use it, change it here.
               If sqlConnectionString.ToUpper.Contains("MULTIPLEACTIVERESULTSETS=TRUE") Then
                   ' Multiple active result sets are switched off before SMO gets the connection.
                   ' Case is ignored, but only the text with no spaces around "=" matches.
                   ' Because the argument is ByRef, the rewritten string is also written back to
                   ' the caller's variable.
                   sqlConnectionString = Regex.Replace(sqlConnectionString, "MULTIPLEACTIVERESULTSETS=TRUE", "MULTIPLEACTIVERESULTSETS=FALSE", RegexOptions.IgnoreCase)
               End If
               ' A new connection object is created for each attempt.
               Dim connection As New Microsoft.Data.SqlClient.SqlConnection(sqlConnectionString)
               Try
                   Dim serverConnection As Microsoft.SqlServer.Management.Common.ServerConnection = New Microsoft.SqlServer.Management.Common.ServerConnection(connection)

                   Dim server As Microsoft.SqlServer.Management.Smo.Server = New Microsoft.SqlServer.Management.Smo.Server(serverConnection)
                   server.ConnectionContext.ExecuteNonQuery(commandText)
                   isDone = True
               Catch ex As Exception
                   ' A retry runs the whole commandText again from its first batch; batches that
                   ' finished before the deadlock are not undone here.
                   If ex.Message.ToLower.Contains("deadlock") Then
                       Thread.Sleep(rand.Next(1000, 5000))
                       Continue Do
                   Else
                       Throw
                   End If
               End Try
           Loop
       End Sub

   End Class
