' Stands in for an Entity Framework 6 provider for PostgreSQL (NuGet serves none), written for this project:
' the command EF runs for a query or a function import. It is an NpgsqlCommand whose rows are read whole before EF
' sees them: Npgsql runs one reader a connection, where SQL Server (MultipleActiveResultSets) lets EF query again while
' it reads (lazy loading in a loop). An import that returns no rows:
' EF reads the rows it affected from the reader, and SQL Server counts the rows a procedure changed, so the
' function's own integer result (its count) is handed back as RecordsAffected of an empty reader.
' OUT/INOUT values reach the output parameters through Npgsql as the function's row is read. Strings go in and come
' out through SqlGenerator.Escape/Unescape (character 0).
Imports System.Data.Common
Imports Npgsql

Friend NotInheritable Class BufferedCommand
    Inherits DbCommand
    Implements ICloneable

    Private ReadOnly _inner As NpgsqlCommand
    Private ReadOnly _nonQuery As Boolean

    Friend Sub New(inner As NpgsqlCommand, nonQuery As Boolean)
        _inner = inner
        _nonQuery = nonQuery
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        Return New BufferedCommand(_inner.Clone(), _nonQuery)
    End Function

    ''' <summary>
    ''' NpgsqlCommand.ExecuteNonQuery returns the rows an INSERT, UPDATE or DELETE changed. Here the
    ''' result is only the reader's count. A command made with nonQuery False goes through
    ''' ReadWhole, so it always gives -1. One made with nonQuery True gives the function's integer
    ''' result, or -1 when there is none.
    ''' </summary>
    Public Overrides Function ExecuteNonQuery() As Integer
        Using r = ExecuteDbDataReader(CommandBehavior.Default)
            Return r.RecordsAffected
        End Using
    End Function

    ' The strings EF set as parameter values, as SqlGenerator.Escape stores them.
    Private Sub EscapeParameters()
        For Each p As NpgsqlParameter In _inner.Parameters
            If p.Direction <> ParameterDirection.Output Then p.Value = SqlGenerator.Escape(p.Value)
        Next
    End Sub

    ''' <summary>
    ''' The behavior argument is ignored here: both paths call ExecuteReader with no behavior, so
    ''' CommandBehavior.CloseConnection, SingleRow or SequentialAccess has none of the effect it has
    ''' on NpgsqlCommand.ExecuteReader.
    ''' </summary>
    Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
        EscapeParameters()
        If Not _nonQuery Then Return ReadWhole(_inner.ExecuteReader())
        Dim count = -1
        Using r = _inner.ExecuteReader()
            If r.Read() AndAlso r.FieldCount = 1 AndAlso Not r.IsDBNull(0) AndAlso
               Not _inner.Parameters.Cast(Of NpgsqlParameter)().Any(Function(p) p.Direction <> ParameterDirection.Input AndAlso p.ParameterName = r.GetName(0)) Then
                Dim v = r.GetValue(0)
                If TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Short Then count = CInt(v)
            End If
        End Using
        Return New MemoryReader(New DataSet, count)
    End Function

    Public Overrides Function ExecuteScalar() As Object
        EscapeParameters()
        Return SqlGenerator.Unescape(_inner.ExecuteScalar())
    End Function

    Public Overrides Sub Prepare()
        _inner.Prepare()
    End Sub

    Public Overrides Sub Cancel()
        _inner.Cancel()
    End Sub

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return _inner.CreateParameter()
    End Function

    Public Overrides Property CommandText As String
        Get
            Return _inner.CommandText
        End Get
        Set(value As String)
            _inner.CommandText = value
        End Set
    End Property

    Public Overrides Property CommandTimeout As Integer
        Get
            Return _inner.CommandTimeout
        End Get
        Set(value As Integer)
            _inner.CommandTimeout = value
        End Set
    End Property

    Public Overrides Property CommandType As CommandType
        Get
            Return _inner.CommandType
        End Get
        Set(value As CommandType)
            _inner.CommandType = value
        End Set
    End Property

    Public Overrides Property UpdatedRowSource As UpdateRowSource
        Get
            Return _inner.UpdatedRowSource
        End Get
        Set(value As UpdateRowSource)
            _inner.UpdatedRowSource = value
        End Set
    End Property

    Public Overrides Property DesignTimeVisible As Boolean
        Get
            Return _inner.DesignTimeVisible
        End Get
        Set(value As Boolean)
            _inner.DesignTimeVisible = value
        End Set
    End Property

    Protected Overrides Property DbConnection As DbConnection
        Get
            Return _inner.Connection
        End Get
        Set(value As DbConnection)
            _inner.Connection = DirectCast(value, NpgsqlConnection)
        End Set
    End Property

    Protected Overrides Property DbTransaction As DbTransaction
        Get
            Return _inner.Transaction
        End Get
        Set(value As DbTransaction)
            _inner.Transaction = DirectCast(value, NpgsqlTransaction)
        End Set
    End Property

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return _inner.Parameters
        End Get
    End Property

    ' Every result set of the reader, in memory (a column whose name repeats, ignoring case, takes its ordinal too).
    Private Shared Function ReadWhole(reader As DbDataReader) As DbDataReader
        Dim data As New DataSet
        Using reader
            Do
                Dim table = data.Tables.Add()
                For i = 0 To reader.FieldCount - 1
                    Dim name = reader.GetName(i)
                    ' A repeated name gets its ordinal added, which Npgsql's reader does not do:
                    ' there GetName gives each column the name the query gave it. Columns "Id",
                    ' "Name", "ID", "id" read here as "Id", "Name", "ID_2", "id_3".
                    ' DataColumnCollection.Contains ignores case, so "ID" counts as a repeat.
                    table.Columns.Add(If(table.Columns.Contains(name), name & "_" & i, name), reader.GetFieldType(i))
                Next
                Dim values(reader.FieldCount - 1) As Object
                While reader.Read()
                    reader.GetValues(values)
                    For i = 0 To values.Length - 1
                        values(i) = SqlGenerator.Unescape(values(i))
                    Next
                    table.Rows.Add(values)
                End While
            Loop While reader.NextResult()
        End Using
        Return New MemoryReader(data, -1)
    End Function
End Class

' The rows of a command, read whole (none for an import that returns no rows, only the count it hands back).
' A value reaches EF as the type it asks for, as Npgsql's own getters convert (smallint to Byte and the like).
Friend NotInheritable Class MemoryReader
    Inherits DbDataReader

    Private ReadOnly _data As DataSet
    Private ReadOnly _count As Integer
    Private _table As Integer
    Private _row As Integer = -1
    Private _closed As Boolean

    Friend Sub New(data As DataSet, count As Integer)
        _data = data
        _count = count
    End Sub

    Private ReadOnly Property Table As DataTable
        Get
            Return If(_table < _data.Tables.Count, _data.Tables(_table), New DataTable())
        End Get
    End Property

    Public Overrides ReadOnly Property RecordsAffected As Integer
        Get
            Return _count
        End Get
    End Property

    Public Overrides ReadOnly Property IsClosed As Boolean
        Get
            Return _closed
        End Get
    End Property

    ''' <summary>
    ''' Only the flag changes: Read, GetValue and NextResult still work after Close. A closed
    ''' NpgsqlDataReader throws InvalidOperationException on them instead.
    ''' </summary>
    Public Overrides Sub Close()
        _closed = True
    End Sub

    Public Overrides Function Read() As Boolean
        _row += 1
        Return _row < Table.Rows.Count
    End Function

    Public Overrides Function NextResult() As Boolean
        _table += 1
        _row = -1
        Return _table < _data.Tables.Count
    End Function

    Public Overrides ReadOnly Property HasRows As Boolean
        Get
            Return Table.Rows.Count > 0
        End Get
    End Property

    Public Overrides ReadOnly Property FieldCount As Integer
        Get
            Return Table.Columns.Count
        End Get
    End Property

    Public Overrides ReadOnly Property Depth As Integer
        Get
            Return 0
        End Get
    End Property

    Public Overrides Function GetEnumerator() As IEnumerator
        Return New DbEnumerator(Me)
    End Function

    Public Overrides Function GetSchemaTable() As DataTable
        Return Table.CreateDataReader().GetSchemaTable()
    End Function

    Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
        Get
            Return GetValue(ordinal)
        End Get
    End Property

    Default Public Overrides ReadOnly Property Item(name As String) As Object
        Get
            Return GetValue(GetOrdinal(name))
        End Get
    End Property

    Public Overrides Function GetValue(ordinal As Integer) As Object
        If _row < 0 OrElse _row >= Table.Rows.Count Then Throw New InvalidOperationException("There is no row to read.")
        Return Table.Rows(_row)(ordinal)
    End Function

    Public Overrides Function GetFieldValue(Of T)(ordinal As Integer) As T
        Dim value = GetValue(ordinal)
        If TypeOf value Is T OrElse TypeOf value Is DBNull Then Return If(TypeOf value Is DBNull, Nothing, DirectCast(value, T))
        Dim target = If(Nullable.GetUnderlyingType(GetType(T)), GetType(T))
        Return DirectCast(If(target.IsEnum, [Enum].ToObject(target, value), Convert.ChangeType(value, target)), T)
    End Function

    Public Overrides Function GetValues(values() As Object) As Integer
        Dim n = Math.Min(values.Length, FieldCount)
        For i = 0 To n - 1
            values(i) = GetValue(i)
        Next
        Return n
    End Function

    Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
        Return TypeOf GetValue(ordinal) Is DBNull
    End Function

    Public Overrides Function GetName(ordinal As Integer) As String
        Return Table.Columns(ordinal).ColumnName
    End Function

    ''' <summary>
    ''' DataColumnCollection.IndexOf returns -1 for a name it does not hold. So an unknown column
    ''' gives -1 here, and the string indexer then fails inside DataRow. NpgsqlDataReader.GetOrdinal
    ''' throws IndexOutOfRangeException at once.
    ''' </summary>
    Public Overrides Function GetOrdinal(name As String) As Integer
        Return Table.Columns.IndexOf(name)
    End Function

    Public Overrides Function GetDataTypeName(ordinal As Integer) As String
        Return GetFieldType(ordinal).Name
    End Function

    Public Overrides Function GetFieldType(ordinal As Integer) As Type
        Return Table.Columns(ordinal).DataType
    End Function

    Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
        Return GetValue(ordinal)
    End Function

    Public Overrides Function GetByte(ordinal As Integer) As Byte
        Return GetValue(ordinal)
    End Function

    Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
        Dim bytes = DirectCast(GetValue(ordinal), Byte())
        If buffer Is Nothing Then Return bytes.Length
        Dim n = CInt(Math.Max(0, Math.Min(length, bytes.Length - dataOffset)))
        Array.Copy(bytes, dataOffset, buffer, bufferOffset, n)
        Return n
    End Function

    Public Overrides Function GetChar(ordinal As Integer) As Char
        Return GetValue(ordinal)
    End Function

    Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
        Dim chars = GetString(ordinal).ToCharArray()
        If buffer Is Nothing Then Return chars.Length
        Dim n = CInt(Math.Max(0, Math.Min(length, chars.Length - dataOffset)))
        Array.Copy(chars, dataOffset, buffer, bufferOffset, n)
        Return n
    End Function

    Public Overrides Function GetDateTime(ordinal As Integer) As Date
        Return GetValue(ordinal)
    End Function

    Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
        Return GetValue(ordinal)
    End Function

    Public Overrides Function GetDouble(ordinal As Integer) As Double
        Return GetValue(ordinal)
    End Function

    Public Overrides Function GetFloat(ordinal As Integer) As Single
        Return GetValue(ordinal)
    End Function

    Public Overrides Function GetGuid(ordinal As Integer) As Guid
        Return GetValue(ordinal)
    End Function

    Public Overrides Function GetInt16(ordinal As Integer) As Short
        Return GetValue(ordinal)
    End Function

    Public Overrides Function GetInt32(ordinal As Integer) As Integer
        Return GetValue(ordinal)
    End Function

    Public Overrides Function GetInt64(ordinal As Integer) As Long
        Return GetValue(ordinal)
    End Function

    Public Overrides Function GetString(ordinal As Integer) As String
        Return GetValue(ordinal)
    End Function
End Class
