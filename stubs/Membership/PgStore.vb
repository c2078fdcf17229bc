' Stand-in for ASP.NET's SQL Server membership and role providers (SqlMembershipProvider, SqlRoleProvider):
' the database access both providers share, over the aspnet_* tables in PostgreSQL through Npgsql.
Imports System.Configuration
Imports System.Data.Common
Imports System.Security.Cryptography
Imports System.Text

Friend Module PgStore

    ''' <summary>
    ''' The connection string named by the provider's connectionStringName. An Entity Framework string
    ''' (CAREEntities) gives its inner "provider connection string".
    ''' </summary>
    Function ConnectionString(config As NameValueCollection) As String
        Dim name As String = config("connectionStringName")
        Dim setting = ConfigurationManager.ConnectionStrings(name)
        If setting Is Nothing Then Throw New ProviderException("The connection string '" & name & "' was not found.")
        Dim builder As New DbConnectionStringBuilder With {.ConnectionString = setting.ConnectionString}
        If builder.ContainsKey("provider connection string") Then Return CStr(builder("provider connection string"))
        Return setting.ConnectionString
    End Function

    ''' <summary>One application per configured name: its id is derived from the lowered name.</summary>
    Function ApplicationId(applicationName As String) As Guid
        Using md5 As MD5 = MD5.Create()
            Return New Guid(md5.ComputeHash(Encoding.UTF8.GetBytes(applicationName.ToLowerInvariant())))
        End Using
    End Function

    ''' <summary>A command whose values are the parameters @p0, @p1, ... in order.</summary>
    Function Command(cn As NpgsqlConnection, sql As String, ParamArray values() As Object) As NpgsqlCommand
        Dim cmd As New NpgsqlCommand(sql, cn)
        For i = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("p" & i, If(values(i), DBNull.Value))
        Next
        Return cmd
    End Function

    Function Open(cs As String) As NpgsqlConnection
        Dim cn As New NpgsqlConnection(cs)
        cn.Open()
        Return cn
    End Function

    Function Execute(cs As String, sql As String, ParamArray values() As Object) As Integer
        Using cn = Open(cs), cmd = Command(cn, sql, values)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Function Scalar(cs As String, sql As String, ParamArray values() As Object) As Object
        Using cn = Open(cs), cmd = Command(cn, sql, values)
            Return cmd.ExecuteScalar()
        End Using
    End Function

End Module
