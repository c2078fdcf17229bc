' Runs PostgreSQL functions through Npgsql, while callers describe arguments as SqlClient
' SqlParameter objects. Each query method opens the one shared connection and has PrepareCommand
' turn the name and parameters into a SELECT on the function. It then runs the command and closes
' the connection in Finally, except the two reader methods, which leave it open while the reader
' is read. Several overloads first call spSetUserContextInfo with a user ID on the same open
' connection. The connection string comes from the CAREEntities context unless a named
' configuration entry is found, and Import bulk-loads a DataTable with COPY.
Imports System.Data.SqlClient
Imports System.Reflection
Imports log4net
Imports System.Configuration

Public Class DatabaseUtilities

#Region "Constructor, Declarations, Properties"
    ''' <summary>
    ''' Assigned and used only inside ExecuteProcedure(procName, retVal, procParams); no other
    ''' method body logs.
    ''' </summary>
    Private Log As ILog

    ''' <summary>
    ''' Set by the second and third constructors; the parameterless one leaves it Nothing, and
    ''' nothing after construction reads it.
    ''' </summary>
    Private Property _EntityCon As Data.Entity.Core.EntityClient.EntityConnection

    ''' <summary>
    ''' Set only by the string constructor. OpenConnection retries with it when Open fails; with the
    ''' other constructors it stays Nothing, which VB compares equal to "", so no retry happens.
    ''' </summary>
    Private Property _EntityConString As String

    ''' <summary>
    ''' The one connection every query method opens and closes; OpenConnection may replace it with a
    ''' new instance.
    ''' </summary>
    Private Property _SQLCon As Npgsql.NpgsqlConnection

    ''' <summary>
    ''' Command timeout in seconds used by the overloads that take a timeout, unless the caller's
    ''' value overrides it; the dataset overloads without a timeout set the same 5600 directly.
    ''' </summary>
    Private Property _TimeOut As Integer = 5600

    ''' <summary>
    ''' Copies only the store connection string out of a short-lived CAREEntities context, so the
    ''' Npgsql connection outlives the disposed context. If the context has no connection, the
    ''' Npgsql connection is built with an empty string.
    ''' </summary>
    Public Sub New()
        Dim ecSQLCon As Data.Entity.Core.EntityClient.EntityConnection = Nothing
        Dim EntitySQLConn As String = ""

        Using e As New CAREEntities()
            ' get the underlying connection out of the Entity Framework Connection
            ecSQLCon = e.Connection

            If Not ecSQLCon Is Nothing Then
                ' get the ADO.NET connection string
                EntitySQLConn = ecSQLCon.StoreConnection.ConnectionString

            End If
        End Using

        _SQLCon = New Npgsql.NpgsqlConnection(EntitySQLConn)
    End Sub

    ''' <summary>
    ''' Shares the caller's store connection instead of creating one, so the methods here open and
    ''' close the caller's connection. The store connection must be an NpgsqlConnection, as it is
    ''' converted implicitly.
    ''' </summary>
    Public Sub New(ByRef EntityCon As Data.Entity.Core.EntityClient.EntityConnection)
        _EntityCon = EntityCon
        _SQLCon = _EntityCon.StoreConnection
    End Sub

    ''' <summary>
    ''' The argument is the name of a ConnectionStrings entry, not a connection string. A found
    ''' entry wins; otherwise the entity context's store string is used, and either way that store
    ''' string is kept for the OpenConnection retry.
    ''' </summary>
    Public Sub New(connectionString As String)
        Dim connSettings As ConnectionStringSettings
        Using e As New CAREEntities()
            _EntityCon = e.Connection
            _EntityConString = _EntityCon.StoreConnection.ConnectionString
        End Using

        connSettings = ConfigurationManager.ConnectionStrings(connectionString)
        If Not connSettings Is Nothing Then
            _SQLCon = New Npgsql.NpgsqlConnection(connSettings.ConnectionString)
        Else
            _SQLCon = New Npgsql.NpgsqlConnection(_EntityConString)

        End If
    End Sub

#End Region

#Region "Connection"

    ''' <summary>
    ''' Closes only an open connection, so the second call the ExecuteProcedure overloads make in
    ''' Finally does nothing after a successful run.
    ''' </summary>
    Private Sub CloseConnection()
        If _SQLCon.State = ConnectionState.Open Then
            _SQLCon.Close()
        End If
    End Sub

    ''' <summary>
    ''' If Open throws and a fallback string exists, a fresh connection to that string replaces
    ''' _SQLCon and is opened, and an error there propagates. With no fallback the first error is
    ''' swallowed and the failure shows when the command runs.
    ''' </summary>
    Private Sub OpenConnection()
        If _SQLCon.State <> ConnectionState.Open Then
            Try
                _SQLCon.Open()
            Catch ex As Exception
                If _EntityConString <> "" Then
                    _SQLCon = New Npgsql.NpgsqlConnection(_EntityConString)
                    _SQLCon.Open()
                End If
            End Try
        End If
    End Sub

#End Region

#Region "Query Functions"

    ''' <summary>
    ''' Passes retVal False, so the result is 0 on success and -1 on any error.
    ''' </summary>
    Public Function ExecuteProcedure(procName As String, ParamArray procParams() As SqlParameter) As Integer
        Return ExecuteProcedure(procName, False, procParams)
    End Function

    ''' <summary>
    ''' Returns the function's integer result when retVal is True, read from the "RetVal" parameter
    ''' PrepareCommand adds, 0 otherwise, and -1 after logging when anything inside the Try throws.
    ''' </summary>
    Public Function ExecuteProcedure(procName As String, retVal As Boolean, ParamArray procParams() As SqlParameter) As Integer

        Dim Query As New Npgsql.NpgsqlCommand()
        Dim RetValue As Integer

        Log = LogManager.GetLogger(MethodBase.GetCurrentMethod().DeclaringType)
        Try
            Call OpenConnection()

            Query = PrepareCommand(procName, retVal, procParams)

            Query.ExecuteNonQuery()

            If retVal Then
                RetValue = Query.Parameters("RetVal").Value
            Else
                RetValue = 0
            End If

            Call Query.Parameters.Clear()
            Call Query.Dispose()
            Call CloseConnection()

        Catch ex As Exception
            RetValue = -1
            Log.Error(procName.ToString() & " " & ex.Message() & " " & ex.ToString())
        Finally
            ' The cleanup repeats here so it also runs after an exception; clearing an empty
            ' collection and closing a closed connection do nothing.
            Call Query.Parameters.Clear()
            Call Query.Dispose()
            Call CloseConnection()
        End Try

        Return RetValue
    End Function

    ''' <summary>
    ''' Same results as the overload above, but errors are not logged, and spSetUserContextInfo runs
    ''' first with the user ID.
    ''' </summary>
    Public Function ExecuteProcedure(procName As String, userID As Integer, retVal As Boolean, ParamArray procParams() As SqlParameter) As Integer
        Dim Query As New Npgsql.NpgsqlCommand()
        Dim RetValue As Integer

        Try
            Call OpenConnection()

            ' Set User ID 
            Using uQuery = PrepareCommand("spSetUserContextInfo", False, New SqlParameter("@criUserID", userID))
                ' Both commands use _SQLCon and nothing closes it between them, so the main
                ' command runs in the same session the user ID was set in.
                Call uQuery.ExecuteNonQuery()
                Call uQuery.Parameters.Clear()
            End Using

            Query = PrepareCommand(procName, retVal, procParams)
            Call Query.ExecuteNonQuery()
            If retVal Then
                RetValue = Query.Parameters("RetVal").Value
            Else
                RetValue = 0
            End If

            Call Query.Parameters.Clear()
            Call Query.Dispose()
            Call CloseConnection()

        Catch
            RetValue = -1
        Finally
            Call Query.Parameters.Clear()
            Call Query.Dispose()
            Call CloseConnection()
        End Try

        Return RetValue
    End Function

    ''' <summary>
    ''' Same results as ExecuteProcedure(procName, retVal, procParams), without logging. A Nothing
    ''' timeout leaves Npgsql's own default rather than _TimeOut, which the reader and dataset
    ''' timeout overloads fall back to.
    ''' </summary>
    Public Function ExecuteProcedure(procName As String, retVal As Boolean, timeout As Integer?, ParamArray procParams() As SqlParameter) As Integer
        Dim RetValue As Integer

        Try
            Call OpenConnection()

            Using Query = PrepareCommand(procName, retVal, procParams)

                If timeout.HasValue Then
                    Query.CommandTimeout = timeout
                End If
                Call Query.ExecuteNonQuery()
                If retVal Then
                    RetValue = Query.Parameters("RetVal").Value
                Else
                    RetValue = 0
                End If

                Call Query.Parameters.Clear()
            End Using
        Catch
            RetValue = -1
        Finally
            Call CloseConnection()
        End Try

        Return RetValue
    End Function

    ''' <summary>
    ''' Exceptions are not caught and reach the caller after Finally closes the connection. The
    ''' first result set is loaded into a table named "TableName".
    ''' </summary>
    Public Function ExecuteProcedureReturnDataSet(procName As String, UserId As Integer, ParamArray procParams() As SqlParameter) As Data.DataSet
        Dim DS As New Data.DataSet

        Dim tbNames(0) As String
        tbNames(0) = "TableName"

        Try
            Call OpenConnection()

            Using uQuery = PrepareCommand("spSetUserContextInfo", False, New SqlParameter("@criUserID", UserId))
                Call uQuery.ExecuteNonQuery()
                Call uQuery.Parameters.Clear()
            End Using

            Using Query = PrepareCommand(procName, False, procParams)
                Query.CommandTimeout = 5600
                DS.Load(Query.ExecuteReader(CommandBehavior.CloseConnection), LoadOption.OverwriteChanges, tbNames)
                Query.Parameters.Clear()
            End Using
        Finally
            Call CloseConnection()
        End Try
        Return DS
    End Function

    Public Function ExecuteProcedureReturnDataSet(procName As String, ParamArray procParams() As SqlParameter) As Data.DataSet
        Dim DS As New Data.DataSet

        Dim tbNames(0) As String
        tbNames(0) = "TableName"

        Try
            Call OpenConnection()
            Using Query = PrepareCommand(procName, False, procParams)
                Query.CommandTimeout = 5600
                DS.Load(Query.ExecuteReader(CommandBehavior.CloseConnection), LoadOption.OverwriteChanges, tbNames)
                Query.Parameters.Clear()
            End Using
        Finally
            Call CloseConnection()
        End Try
        Return DS
    End Function

    ''' <summary>
    ''' Loads each result set as its own table, in order, with no table names given.
    ''' </summary>
    Public Function ExecuteProcedureReturnDataSetWithMultipleTables(procName As String, ParamArray procParams() As SqlParameter) As Data.DataSet

        Dim DS As New Data.DataSet
        Dim Table As Data.DataTable

        Try
            Call OpenConnection()

            Using Query = PrepareCommand(procName, False, procParams)
                Query.CommandTimeout = 5600
                Using MyDataReader = Query.ExecuteReader(CommandBehavior.CloseConnection)


                    ' DataTable.Load moves the reader to the next result set and closes it after
                    ' the last one, so IsClosed ends the loop; a function returning one result set
                    ' gives one table.
                    While Not MyDataReader.IsClosed
                        Table = New Data.DataTable()
                        Table.Load(MyDataReader)
                        DS.Tables.Add(Table)
                    End While
                End Using
                Call Query.Parameters.Clear()
            End Using

        Finally
            Call CloseConnection()
        End Try

        Return DS
    End Function

    ''' <summary>
    ''' Returns Nothing if anything fails, and an open reader otherwise. This overload does not pass
    ''' CommandBehavior.CloseConnection, so closing the reader does not close the connection.
    ''' </summary>
    Public Function ExecuteProcedureReturnReader(procName As String, ParamArray procParams() As SqlParameter) As Npgsql.NpgsqlDataReader
        Dim MyDataReader As Npgsql.NpgsqlDataReader = Nothing

        Try
            Call OpenConnection()
            Using Query = PrepareCommand(procName, False, procParams)
                MyDataReader = Query.ExecuteReader
                Call Query.Parameters.Clear()
            End Using
        Catch ex As Exception

        End Try

        Return MyDataReader
    End Function

    ''' <summary>
    ''' Returns Nothing on failure. With CommandBehavior.CloseConnection, closing the returned
    ''' reader also closes the connection; a Nothing timeout keeps _TimeOut.
    ''' </summary>
    Public Function ExecuteProcedureReturnReader(procName As String, timeout As Integer?, ParamArray procParams() As SqlParameter) As Npgsql.NpgsqlDataReader
        Dim MyDataReader As Npgsql.NpgsqlDataReader = Nothing

        Try
            Call OpenConnection()

            Using Query = PrepareCommand(procName, False, procParams)
                Query.CommandTimeout = _TimeOut
                If timeout.HasValue Then
                    Query.CommandTimeout = timeout
                End If

                MyDataReader = Query.ExecuteReader(CommandBehavior.CloseConnection)

                Call Query.Parameters.Clear()
            End Using
        Catch ex As Exception

        End Try

        Return MyDataReader
    End Function

    ''' <summary>
    ''' Same as the dataset overload without a timeout, except the command timeout is _TimeOut
    ''' unless the caller gives one.
    ''' </summary>
    Public Function ExecuteProcedureReturnDataSet(procName As String, timeout As Integer?, ParamArray procParams() As SqlParameter) As Data.DataSet
        Dim DS As New Data.DataSet

        Dim tbNames(0) As String
        tbNames(0) = "TableName"

        Try
            Call OpenConnection()

            Using Query = PrepareCommand(procName, False, procParams)
                Query.CommandTimeout = _TimeOut
                If timeout.HasValue Then
                    Query.CommandTimeout = timeout
                End If
                DS.Load(Query.ExecuteReader(CommandBehavior.CloseConnection), LoadOption.OverwriteChanges, tbNames)
                Call Query.Parameters.Clear()
            End Using
        Finally
            Call CloseConnection()
        End Try
        Return DS
    End Function

    ''' <summary>
    ''' Combines the user context call with the timeout rule of the overload above.
    ''' </summary>
    Public Function ExecuteProcedureReturnDataSet(procName As String, timeout As Integer?, UserId As Integer, ParamArray procParams() As SqlParameter) As Data.DataSet
        Dim DS As New Data.DataSet

        Dim tbNames(0) As String
        tbNames(0) = "TableName"

        Try
            Call OpenConnection()

            Using uQuery = PrepareCommand("spSetUserContextInfo", False, New SqlParameter("@criUserID", UserId))
                Call uQuery.ExecuteNonQuery()
                Call uQuery.Parameters.Clear()
            End Using

            Using Query = PrepareCommand(procName, False, procParams)
                Query.CommandTimeout = _TimeOut
                If timeout.HasValue Then
                    Query.CommandTimeout = timeout
                End If
                DS.Load(Query.ExecuteReader(CommandBehavior.CloseConnection), LoadOption.OverwriteChanges, tbNames)
                Call Query.Parameters.Clear()
            End Using
        Finally
            Call CloseConnection()
        End Try
        Return DS
    End Function

    Public Function ExecuteProcedureReturnField(procName As String, ParamArray procParams() As SqlParameter) As Object
        ' An empty field name makes the other overload return the first column.
        Return ExecuteProcedureReturnField(procName, "", procParams)
    End Function

    ''' <summary>
    ''' Returns the named column, or the first one when fieldName is "", from the first row of the
    ''' first result set. For rows (5, "x") and (6, "y") with fieldName "", the result is 5. No rows
    ''' gives "" rather than Nothing, and errors from the dataset call propagate.
    ''' </summary>
    Public Function ExecuteProcedureReturnField(procName As String, fieldName As String, ParamArray procParams() As SqlParameter) As Object
        Dim DS As Data.DataSet

        DS = ExecuteProcedureReturnDataSet(procName, procParams)
        If DS.Tables(0).Rows.Count > 0 Then
            If fieldName <> "" Then
                Return DS.Tables(0).Rows(0).Item(fieldName)
            Else
                Return DS.Tables(0).Rows(0).Item(0)
            End If
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Returns the value of the last Output parameter, which Npgsql fills from the result column of
    ''' the same name. With no Output parameter the result is a plain New Object, and any error
    ''' gives -1.
    ''' </summary>
    Public Function ExecuteProcedureReturnOutput(procName As String, ParamArray procParams() As SqlParameter) As Object
        Dim pm As Object
        Dim RetValue As Object = New Object
        Try
            Call OpenConnection()

            Using Query = PrepareCommand(procName, False, procParams)
                Call Query.ExecuteNonQuery()

                ' pm is Object, so Direction and Value are late-bound; if several parameters are
                ' Output, the last one's value is kept.
                For Each pm In Query.Parameters
                    If pm.Direction = ParameterDirection.Output Then
                        RetValue = pm.Value
                    End If
                Next

                Call Query.Parameters.Clear()
            End Using
        Catch
            RetValue = -1
        Finally
            Call CloseConnection()
        End Try

        Return RetValue
    End Function

    ''' <summary>
    ''' The caller's parameters are copied into the new command, so they can be used again.
    ''' </summary>
    Private Function PrepareCommand(procName As String, retVal As Boolean, ParamArray procParameters() As SqlParameter) As Npgsql.NpgsqlCommand
        Dim Query As New Npgsql.NpgsqlCommand()
        Dim pm As SqlParameter
        Dim QueryStr As String
        Dim Arguments As New List(Of String)

        Query.Connection = _SQLCon

        ' The procedure is a PostgreSQL function, called with each parameter by its name without
        ' the "@". A parameter with no value is left out, so the function's default applies. A name written with a trailing space is trimmed, as SQL Server ignores it.
        ' Output parameters are read back from the result columns of the same names.
        For Each pm In procParameters
            ' InputOutput and Output parameters with no value are still sent, as DBNull.
            If pm.Value Is Nothing AndAlso pm.Direction = ParameterDirection.Input Then Continue For
            ' TrimStart drops the leading "@", so "@criUserID" becomes "criUserID", the argument
            ' name in the function call.
            Dim storeParm = Query.Parameters.AddWithValue(pm.ParameterName.TrimStart("@"c), If(pm.Value, DBNull.Value))
            ' A string (a form value passed on as typed) goes untyped, so PostgreSQL converts it to the parameter's type as SQL Server does.
            If TypeOf pm.Value Is String Then storeParm.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Unknown
            ' An enumeration value goes as its number, as SqlClient sends it.
            If TypeOf pm.Value Is [Enum] Then storeParm.Value = Convert.ToInt32(pm.Value)
            storeParm.Direction = pm.Direction
            ' Output parameters get no argument in the call; Input and InputOutput ones are passed
            ' as name => value.
            If pm.Direction <> ParameterDirection.Output Then Arguments.Add("""" & storeParm.ParameterName & """ => @" & storeParm.ParameterName)
        Next
        ' For "spX" with @a = 1, @b = Nothing as Input and @c as Output, the text is SELECT * FROM
        ' "spX"("a" => @a): b is left out and c is filled from the result column c. The quotes
        ' keep the function name's case exactly.
        Query.CommandText = "SELECT * FROM """ & procName.Trim() & """(" & String.Join(", ", Arguments) & ")"

        If retVal Then
            ' make room for the retVal if it's going to be returned
            Dim retParm As Npgsql.NpgsqlParameter
            ' ExecuteProcedure reads the result back by this exact name. The function's integer
            ' result is the column RetVal, which Npgsql reads back into an Output parameter.
            Query.CommandText &= " AS ""RetVal"""
            retParm = New Npgsql.NpgsqlParameter("RetVal", Data.DbType.Int32)
            Query.Parameters.Add(retParm)
            retParm.Direction = Data.ParameterDirection.Output
        End If

        QueryStr = "EXEC " & procName & " "
        For Each pm In procParameters
            QueryStr = QueryStr & pm.ParameterName & " = " & Utilities.DefaultIfEmpty(pm.Value, "NULL").ToString() & ", "
        Next
        QueryStr = Left(QueryStr, Len(QueryStr) - 2)

        Return Query
    End Function
#End Region

#Region "Setup Options"
    Public Function GetSystemOption(optionName As String) As Object

        Dim p(1) As SqlParameter
        p(0) = New SqlParameter("@criOption", optionName)
        ' PrepareCommand copies only name, value and direction, so the VarChar type and the length
        ' of 100 set here do not reach Npgsql.
        p(1) = New SqlParameter("@criValue", Data.SqlDbType.VarChar, 100)
        p(1).Direction = ParameterDirection.Output

        Return ExecuteProcedureReturnOutput("spGetSetupOption", p)
    End Function
#End Region

#Region "Runtime Utility Functions"

    'Imports given data table to given schema, table
    Public Function Import(dt As DataTable, tableName As String)

        ' The function declares no return type, so it returns this Boolean as Object: True only
        ' when every row was written and the COPY ended without error.
        Dim importSuccessful As Boolean = False

        Try

            OpenConnection()

            Dim sourceColumns As New List(Of String)
            Dim tableColumns As New List(Of String)

            ' The restrictions are catalog, schema, table and column, so this lists the columns of
            ' tableName in any schema, matched by exact name.
            Dim tableSchema As DataTable = _SQLCon.GetSchema("Columns", {Nothing, Nothing, tableName, Nothing})

            ' Source columns id, Name and Extra against table columns ID and name give
            ' sourceColumns id, Name and tableColumns "ID", "name"; Extra is not copied.
            For Each col In dt.Columns
                For Each row In tableSchema.Rows

                    ' Columns are matched by name, ignoring case. Source columns with no match are
                    ' left out. If nothing matches, no mapping is added and the columns are copied by
                    ' position.
                    If String.Equals(col.ColumnName, row("COLUMN_NAME"), StringComparison.OrdinalIgnoreCase) Then
                        sourceColumns.Add(col.ColumnName)
                        tableColumns.Add("""" & row("COLUMN_NAME") & """")
                    End If

                Next

            Next

            ' The rows go in through COPY as CSV, where an empty field is a null and every value is quoted.
            If sourceColumns.Count = 0 Then sourceColumns = (From c As DataColumn In dt.Columns Select c.ColumnName).ToList()
            ' Both names are quoted, so tableName must match the table's exact case. sourceColumns
            ' and tableColumns were filled together, so each CSV field lands in its matching
            ' column.
            Using writer = _SQLCon.BeginTextImport("COPY """ & tableName & """" & If(tableColumns.Count > 0, " (" & String.Join(", ", tableColumns) & ")", "") & " FROM STDIN (FORMAT csv)")
                For Each dataRow As DataRow In dt.Rows
                    ' DBNull becomes an empty unquoted field, which CSV COPY reads as null. Every
                    ' other value is quoted with inner quotes doubled, so an empty string stays an
                    ' empty string, and He said "hi" is written as "He said ""hi""".
                    writer.WriteLine(String.Join(",", sourceColumns.Select(Function(c) If(IsDBNull(dataRow(c)), "", """" & dataRow(c).ToString().Replace("""", """""") & """"))))
                Next
            End Using
            ' Leaving the Using block disposes the writer, which finishes the COPY; an error there
            ' lands in Catch, so this line is reached only after the rows were accepted.
            importSuccessful = True

        Catch

            importSuccessful = False

        Finally

            CloseConnection()

        End Try

        Return importSuccessful

    End Function

#End Region

End Class
