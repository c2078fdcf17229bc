' Stand-in for ASP.NET's SqlRoleProvider, which needs SQL Server: the same aspnet_Roles and
' aspnet_UsersInRoles tables in PostgreSQL, through Npgsql. Only the members that CARE calls do work.

Public Class PgRoleProvider
    Inherits RoleProvider

    Private cs As String
    Private appName As String = "/"

    Public Overrides Sub Initialize(name As String, config As NameValueCollection)
        MyBase.Initialize(name, config)
        cs = PgStore.ConnectionString(config)
        If config("applicationName") IsNot Nothing Then appName = config("applicationName")
    End Sub

    Public Overrides Function RoleExists(roleName As String) As Boolean
        ' A null or empty name is not checked here: it only counts and gives False, unlike
        ' SqlRoleProvider, which throws for such a name.
        Return CLng(PgStore.Scalar(cs, "SELECT count(*) FROM ""aspnet_Roles"" WHERE lower(""LoweredRoleName"") = lower(@p0)", roleName)) > 0
    End Function

    Public Overrides Sub CreateRole(roleName As String)
        If String.IsNullOrEmpty(roleName) Then Throw New ArgumentException("The role name is empty.")
        If RoleExists(roleName) Then Throw New ProviderException("The role '" & roleName & "' already exists.")
        PgStore.Execute(cs, "INSERT INTO ""aspnet_Roles"" (""ApplicationId"", ""RoleId"", ""RoleName"", ""LoweredRoleName"") VALUES (@p0, @p1, @p2, lower(@p2))",
                        PgStore.ApplicationId(appName), Guid.NewGuid(), roleName)
    End Sub

    ''' <summary>Puts each user in each role; an unknown user or role, or a pairing that exists, throws.</summary>
    Public Overrides Sub AddUsersToRoles(usernames() As String, roleNames() As String)
        Using cn = PgStore.Open(cs), tx = cn.BeginTransaction()
            For Each user In usernames
                Dim userId = PgStore.Command(cn, "SELECT ""UserId"" FROM ""aspnet_Users"" WHERE lower(""LoweredUserName"") = lower(@p0)", user).ExecuteScalar()
                If userId Is Nothing Then Throw New ProviderException("The user '" & user & "' was not found.")
                For Each role In roleNames
                    Dim roleId = PgStore.Command(cn, "SELECT ""RoleId"" FROM ""aspnet_Roles"" WHERE lower(""LoweredRoleName"") = lower(@p0)", role).ExecuteScalar()
                    If roleId Is Nothing Then Throw New ProviderException("The role '" & role & "' was not found.")
                    If CLng(PgStore.Command(cn, "SELECT count(*) FROM ""aspnet_UsersInRoles"" WHERE ""UserId"" = @p0 AND ""RoleId"" = @p1", userId, roleId).ExecuteScalar()) > 0 Then
                        Throw New ProviderException("The user '" & user & "' is already in role '" & role & "'.")
                    End If
                    PgStore.Command(cn, "INSERT INTO ""aspnet_UsersInRoles"" (""UserId"", ""RoleId"") VALUES (@p0, @p1)", userId, roleId).ExecuteNonQuery()
                Next
            Next
            tx.Commit()
        End Using
    End Sub

    Public Overrides Property ApplicationName As String
        Get
            Return appName
        End Get
        Set(value As String)
            appName = value
        End Set
    End Property

    ' Not called by CARE.
    Public Overrides Function IsUserInRole(username As String, roleName As String) As Boolean
        ' IsUserInRole and every member below it throw NotSupportedException in this stub, unlike
        ' SqlRoleProvider, which answers or changes roles from its tables.
        Throw New NotSupportedException()
    End Function
    Public Overrides Function GetRolesForUser(username As String) As String()
        Throw New NotSupportedException()
    End Function
    Public Overrides Function DeleteRole(roleName As String, throwOnPopulatedRole As Boolean) As Boolean
        Throw New NotSupportedException()
    End Function
    Public Overrides Sub RemoveUsersFromRoles(usernames() As String, roleNames() As String)
        Throw New NotSupportedException()
    End Sub
    Public Overrides Function GetUsersInRole(roleName As String) As String()
        Throw New NotSupportedException()
    End Function
    Public Overrides Function GetAllRoles() As String()
        Throw New NotSupportedException()
    End Function
    Public Overrides Function FindUsersInRole(roleName As String, usernameToMatch As String) As String()
        Throw New NotSupportedException()
    End Function
End Class
