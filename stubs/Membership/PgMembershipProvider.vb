' Stand-in for ASP.NET's SqlMembershipProvider, which needs SQL Server: the same aspnet_Users and
' aspnet_Membership tables in PostgreSQL, through Npgsql. Only the members that CARE calls do work.
' Passwords are kept retrievable (PasswordFormat 0, clear), as the code reads them back with GetPassword.
Imports System.Data

Public Class PgMembershipProvider
    Inherits MembershipProvider

    Private cs As String
    Private appName As String = "/"
    Private maxAttempts As Integer = 5
    ''' <summary>
    ''' Unset limits default to a minimum length of 1 and no required non-alphanumeric characters,
    ''' whereas SqlMembershipProvider defaults to 7 and 1.
    ''' </summary>
    Private minLength As Integer = 1
    Private minNonAlphanumeric As Integer = 0

    Private Const UserQuery As String =
        "SELECT u.""UserId"", u.""UserName"", m.""Email"", m.""PasswordQuestion"", m.""Comment"", m.""IsApproved"", m.""IsLockedOut"", " &
        "m.""CreateDate"", m.""LastLoginDate"", u.""LastActivityDate"", m.""LastPasswordChangedDate"", m.""LastLockoutDate"", " &
        "m.""Password"", m.""FailedPasswordAttemptCount"" " &
        "FROM ""aspnet_Users"" u JOIN ""aspnet_Membership"" m ON m.""UserId"" = u.""UserId"" "

    Public Overrides Sub Initialize(name As String, config As NameValueCollection)
        MyBase.Initialize(name, config)
        cs = PgStore.ConnectionString(config)
        If config("applicationName") IsNot Nothing Then appName = config("applicationName")
        If config("maxInvalidPasswordAttempts") IsNot Nothing Then maxAttempts = CInt(config("maxInvalidPasswordAttempts"))
        If config("minRequiredPasswordLength") IsNot Nothing Then minLength = CInt(config("minRequiredPasswordLength"))
        If config("minRequiredNonalphanumericCharacters") IsNot Nothing Then minNonAlphanumeric = CInt(config("minRequiredNonalphanumericCharacters"))
    End Sub

    ''' <summary>The user's row (see UserQuery), or Nothing.</summary>
    Private Function FindRow(username As String) As DataRow
        ' The lookup ignores appName and matches users of every application, unlike
        ' SqlMembershipProvider, which scopes each query to ApplicationName. FindUsersByName does
        ' the same.
        Using cn = PgStore.Open(cs), cmd = PgStore.Command(cn, UserQuery & "WHERE lower(u.""LoweredUserName"") = lower(@p0)", username)
            Dim table As New DataTable
            table.Load(cmd.ExecuteReader())
            Return If(table.Rows.Count > 0, table.Rows(0), Nothing)
        End Using
    End Function

    Private Function ToUser(row As DataRow) As MembershipUser
        Return New MembershipUser(Name, row("UserName"), row("UserId"), If(IsDBNull(row("Email")), Nothing, row("Email")),
                                  If(IsDBNull(row("PasswordQuestion")), Nothing, row("PasswordQuestion")), If(IsDBNull(row("Comment")), Nothing, row("Comment")),
                                  row("IsApproved"), row("IsLockedOut"), row("CreateDate"), row("LastLoginDate"), row("LastActivityDate"),
                                  row("LastPasswordChangedDate"), row("LastLockoutDate"))
    End Function

    ''' <summary>
    ''' True for an approved, unlocked user with this password. A wrong password counts a failed attempt
    ''' (an empty one is refused before any look-up); at maxInvalidPasswordAttempts the account is locked out.
    ''' </summary>
    Public Overrides Function ValidateUser(username As String, password As String) As Boolean
        If String.IsNullOrEmpty(username) OrElse String.IsNullOrEmpty(password) Then Return False
        Dim row = FindRow(username)
        If row Is Nothing OrElse row("IsLockedOut") OrElse Not row("IsApproved") Then Return False
        If String.Equals(row("Password"), password) Then
            PgStore.Execute(cs, "UPDATE ""aspnet_Membership"" SET ""LastLoginDate"" = @p1, ""FailedPasswordAttemptCount"" = 0 WHERE ""UserId"" = @p0", row("UserId"), Date.Now)
            PgStore.Execute(cs, "UPDATE ""aspnet_Users"" SET ""LastActivityDate"" = @p1 WHERE ""UserId"" = @p0", row("UserId"), Date.Now)
            Return True
        End If
        ' The count keeps rising whatever PasswordAttemptWindow says, whereas
        ' SqlMembershipProvider starts counting again once the window has passed.
        Dim failures As Integer = row("FailedPasswordAttemptCount") + 1
        PgStore.Execute(cs, "UPDATE ""aspnet_Membership"" SET ""FailedPasswordAttemptCount"" = @p1, ""FailedPasswordAttemptWindowStart"" = @p2, " &
                        """IsLockedOut"" = @p3, ""LastLockoutDate"" = CASE WHEN @p3 THEN @p2 ELSE ""LastLockoutDate"" END WHERE ""UserId"" = @p0",
                        row("UserId"), failures, Date.Now, failures >= maxAttempts)
        Return False
    End Function

    Public Overloads Overrides Function GetUser(username As String, userIsOnline As Boolean) As MembershipUser
        Dim row = FindRow(username)
        If row Is Nothing Then Return Nothing
        If userIsOnline Then PgStore.Execute(cs, "UPDATE ""aspnet_Users"" SET ""LastActivityDate"" = @p1 WHERE ""UserId"" = @p0", row("UserId"), Date.Now)
        Return ToUser(row)
    End Function

    Public Overrides Function GetPassword(username As String, answer As String) As String
        Dim row = FindRow(username)
        If row Is Nothing Then Throw New ProviderException("The user was not found.")
        If row("IsLockedOut") Then Throw New MembershipPasswordException("The user is locked out.")
        Return row("Password")
    End Function

    Public Overrides Function ChangePassword(username As String, oldPassword As String, newPassword As String) As Boolean
        Dim row = FindRow(username)
        ' A wrong old password is not counted as a failed attempt here, unlike in
        ' SqlMembershipProvider. Only the length is checked, not
        ' MinRequiredNonAlphanumericCharacters, and no ValidatingPassword event is raised.
        If row Is Nothing OrElse row("IsLockedOut") OrElse Not String.Equals(row("Password"), oldPassword) Then Return False
        If newPassword Is Nothing OrElse newPassword.Length < minLength Then Throw New ArgumentException("The new password is shorter than " & minLength & " characters.")
        SetPassword(row("UserId"), newPassword)
        Return True
    End Function

    ''' <summary>Gives the user a new generated password and returns it.</summary>
    Public Overrides Function ResetPassword(username As String, answer As String) As String
        Dim row = FindRow(username)
        If row Is Nothing Then Throw New ProviderException("The user was not found.")
        If row("IsLockedOut") Then Throw New MembershipPasswordException("The user is locked out.")
        ' As SqlMembershipProvider does, a password that request validation would refuse (Mono's generator allows them) is drawn again.
        Dim password As String
        Do
            password = Membership.GeneratePassword(Math.Max(8, minLength), minNonAlphanumeric)
        Loop While System.Text.RegularExpressions.Regex.IsMatch(password, "<[a-zA-Z!/?]|&#")
        SetPassword(row("UserId"), password)
        Return password
    End Function

    Private Sub SetPassword(userId As Guid, password As String)
        PgStore.Execute(cs, "UPDATE ""aspnet_Membership"" SET ""Password"" = @p1, ""PasswordFormat"" = 0, ""LastPasswordChangedDate"" = @p2 WHERE ""UserId"" = @p0",
                        userId, password, Date.Now)
    End Sub

    Public Overrides Function CreateUser(username As String, password As String, email As String, passwordQuestion As String, passwordAnswer As String,
                                         isApproved As Boolean, providerUserKey As Object, ByRef status As MembershipCreateStatus) As MembershipUser
        If String.IsNullOrEmpty(username) Then status = MembershipCreateStatus.InvalidUserName : Return Nothing
        ' As in ChangePassword, only the length is checked. A providerUserKey that is not a Guid
        ' throws an InvalidCastException below, where SqlMembershipProvider returns
        ' InvalidProviderUserKey.
        If password Is Nothing OrElse password.Length < minLength Then status = MembershipCreateStatus.InvalidPassword : Return Nothing
        If FindRow(username) IsNot Nothing Then status = MembershipCreateStatus.DuplicateUserName : Return Nothing

        Dim userId As Guid = If(providerUserKey, Guid.NewGuid())
        Dim appId = PgStore.ApplicationId(appName)
        Dim now = Date.Now
        Dim never As New Date(1754, 1, 1)
        Using cn = PgStore.Open(cs), tx = cn.BeginTransaction()
            PgStore.Command(cn, "INSERT INTO ""aspnet_Users"" (""ApplicationId"", ""UserId"", ""UserName"", ""LoweredUserName"", ""IsAnonymous"", ""LastActivityDate"") " &
                            "VALUES (@p0, @p1, @p2, lower(@p2), FALSE, @p3)", appId, userId, username, now).ExecuteNonQuery()
            PgStore.Command(cn, "INSERT INTO ""aspnet_Membership"" (""ApplicationId"", ""UserId"", ""Password"", ""PasswordFormat"", ""PasswordSalt"", ""Email"", ""LoweredEmail"", " &
                            """PasswordQuestion"", ""PasswordAnswer"", ""IsApproved"", ""IsLockedOut"", ""CreateDate"", ""LastLoginDate"", ""LastPasswordChangedDate"", " &
                            """LastLockoutDate"", ""FailedPasswordAttemptCount"", ""FailedPasswordAttemptWindowStart"", ""FailedPasswordAnswerAttemptCount"", " &
                            """FailedPasswordAnswerAttemptWindowStart"") VALUES (@p0, @p1, @p2, 0, '', @p3, @p9, @p4, @p5, @p6, FALSE, @p7, @p7, @p7, @p8, 0, @p8, 0, @p8)",
                            appId, userId, password, email, passwordQuestion, passwordAnswer, isApproved, now, never, email?.ToLowerInvariant()).ExecuteNonQuery()
            tx.Commit()
        End Using
        status = MembershipCreateStatus.Success
        Return GetUser(username, False)
    End Function

    Public Overrides Function DeleteUser(username As String, deleteAllRelatedData As Boolean) As Boolean
        Dim row = FindRow(username)
        If row Is Nothing Then Return False
        Using cn = PgStore.Open(cs), tx = cn.BeginTransaction()
            ' deleteAllRelatedData is ignored, and role links and the user row are always removed,
            ' whereas SqlMembershipProvider removes only membership data when it is False.
            PgStore.Command(cn, "DELETE FROM ""aspnet_UsersInRoles"" WHERE ""UserId"" = @p0", row("UserId")).ExecuteNonQuery()
            PgStore.Command(cn, "DELETE FROM ""aspnet_Membership"" WHERE ""UserId"" = @p0", row("UserId")).ExecuteNonQuery()
            PgStore.Command(cn, "DELETE FROM ""aspnet_Users"" WHERE ""UserId"" = @p0", row("UserId")).ExecuteNonQuery()
            tx.Commit()
        End Using
        Return True
    End Function

    ''' <summary>Users whose name matches the pattern (SQL LIKE, case-insensitive), by name.</summary>
    Public Overrides Function FindUsersByName(usernameToMatch As String, pageIndex As Integer, pageSize As Integer, ByRef totalRecords As Integer) As MembershipUserCollection
        Dim users As New MembershipUserCollection
        Using cn = PgStore.Open(cs), cmd = PgStore.Command(cn, UserQuery & "WHERE lower(u.""LoweredUserName"") LIKE lower(@p0) ORDER BY u.""UserName""", usernameToMatch)
            Dim table As New DataTable
            table.Load(cmd.ExecuteReader())
            totalRecords = table.Rows.Count
            For i = CLng(pageIndex) * pageSize To Math.Min(totalRecords, (CLng(pageIndex) + 1) * pageSize) - 1
                users.Add(ToUser(table.Rows(CInt(i))))
            Next
        End Using
        Return users
    End Function

    Public Overrides Property ApplicationName As String
        Get
            Return appName
        End Get
        Set(value As String)
            appName = value
        End Set
    End Property

    ''' <summary>
    ''' These values are fixed and never read from config. SqlMembershipProvider defaults to
    ''' retrieval off, a required question and answer, a unique email and hashed passwords.
    ''' </summary>
    Public Overrides ReadOnly Property EnablePasswordRetrieval As Boolean = True
    Public Overrides ReadOnly Property EnablePasswordReset As Boolean = True
    Public Overrides ReadOnly Property RequiresQuestionAndAnswer As Boolean = False
    Public Overrides ReadOnly Property RequiresUniqueEmail As Boolean = False
    Public Overrides ReadOnly Property PasswordFormat As MembershipPasswordFormat = MembershipPasswordFormat.Clear
    Public Overrides ReadOnly Property PasswordAttemptWindow As Integer = 10
    Public Overrides ReadOnly Property PasswordStrengthRegularExpression As String = ""

    Public Overrides ReadOnly Property MaxInvalidPasswordAttempts As Integer
        Get
            Return maxAttempts
        End Get
    End Property

    Public Overrides ReadOnly Property MinRequiredPasswordLength As Integer
        Get
            Return minLength
        End Get
    End Property

    Public Overrides ReadOnly Property MinRequiredNonAlphanumericCharacters As Integer
        Get
            Return minNonAlphanumeric
        End Get
    End Property

    ' Not called by CARE.
    Public Overrides Function ChangePasswordQuestionAndAnswer(username As String, password As String, newPasswordQuestion As String, newPasswordAnswer As String) As Boolean
        ' SqlMembershipProvider implements this and the members below; in this stub every one of
        ' them throws NotSupportedException.
        Throw New NotSupportedException()
    End Function
    Public Overrides Function GetAllUsers(pageIndex As Integer, pageSize As Integer, ByRef totalRecords As Integer) As MembershipUserCollection
        Throw New NotSupportedException()
    End Function
    Public Overrides Function GetNumberOfUsersOnline() As Integer
        Throw New NotSupportedException()
    End Function
    Public Overloads Overrides Function GetUser(providerUserKey As Object, userIsOnline As Boolean) As MembershipUser
        Throw New NotSupportedException()
    End Function
    Public Overrides Function GetUserNameByEmail(email As String) As String
        Throw New NotSupportedException()
    End Function
    Public Overrides Function UnlockUser(userName As String) As Boolean
        Throw New NotSupportedException()
    End Function
    Public Overrides Sub UpdateUser(user As MembershipUser)
        Throw New NotSupportedException()
    End Sub
    Public Overrides Function FindUsersByEmail(emailToMatch As String, pageIndex As Integer, pageSize As Integer, ByRef totalRecords As Integer) As MembershipUserCollection
        Throw New NotSupportedException()
    End Function
End Class
