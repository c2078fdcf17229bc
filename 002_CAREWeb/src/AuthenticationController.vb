Imports System.Net
Imports System.Web.Mvc
Imports System.Web.Security
Imports CAREData

Public Class AuthenticationController
    Inherits System.Web.Mvc.Controller

    Public CAREDataRepository As CAREDataRepository
    Public SecurityRightRepository As SecurityRightRepository
    ''' <summary>
    ''' Logger used only by ResetPassword, which assigns it at the start of each call from the
    ''' declaring type of that method; it stays Nothing until then.
    ''' </summary>
    Private Log As log4net.ILog

    ''' <summary>
    ''' Shows the login form. A ReturnUrl in the query string means Forms Authentication sent the
    ''' browser here from a protected page, so a different message is shown and the target is passed
    ''' to the view for the POST to use.
    ''' </summary>
    <AcceptVerbs(HttpVerbs.Get)>
    Function Login() As ActionResult

        'If user has been logged out due to inactivity, display different text on log-in screen
        If Me.Request.QueryString("ReturnUrl") IsNot Nothing Then
            'Cross-application condition where a user hasn't logged out and therefore cannot log in
            Dim uname As String = Session("Username")
            ' A user name still in Session means the earlier session never went through
            ' EndSession, so that user's login status is cleared before the form is shown again;
            ' otherwise the stale logged-in flag would stay in the User table.
            If uname IsNot Nothing Then
                Using db As New CAREEntities
                    Dim e = (From u In db.Users
                             Where u.Logon = uname).FirstOrDefault
                    UpdateLoginStatus(e.ID, False, Nothing)
                End Using
            End If

            TempData("error") =
                "<p>You were logged out due to inactivity or you attempted to access the application without logging in.</p>" &
                "<p class='continuation_message'>Please log in below to continue.</p>"
            TempData("error_type") = "medium_error"
            ViewData("ReturnUrl") = Me.Request.QueryString("ReturnUrl")
            ' TimeOut is passed through from the query string and falls back to 0 when absent.
            ViewData("TimeOut") = If(Me.Request.QueryString("TimeOut") IsNot Nothing, Me.Request.QueryString("TimeOut"), 0)
        End If

        'If user was logged out and flagged because user logged in again on a different session/computer
        If Session("Multiple") = "Yes" Then
            TempData("error") =
                "<p>Your session has ended.</p>" &
                "<p class='continuation_message'>Same user has logged on another computer, or did not properly log out.</p>"
            TempData("error_type") = "medium_error"
        End If

        ' Fills the ViewData and TempData that the login view shows: license number, expiry, user
        ' counts, version text and version conflict flag.
        LicenseInfoPopulation()

        Return View()
    End Function

    ''' <summary>
    ''' Processes the posted credentials. The User row must exist and be active before
    ''' Membership.ValidateUser is consulted, and every failure path sets the same message so the
    ''' screen doesn't reveal which check failed.
    ''' </summary>
    <AcceptVerbs(HttpVerbs.Post)>
    Function Login(form As FormCollection) As ActionResult

        Dim strLoginInvalid As String = "You have entered an invalid or inactive user name or password, or your account has been locked.  Please contact your manager for assistance logging in."
        Dim strUsername As String = form("username")
        Dim strPassword As String = form("password")
        Dim LicExpired As Boolean
        Dim u As User = Nothing
        ' The ASP.NET session ID serves as the machine key stored with the login status, which
        ' lets a later login elsewhere be told apart from this session.
        Dim sMachineID As String = System.Web.HttpContext.Current.Session.SessionID
        Session("LogID") = strUsername
        'If user's username and password is found in the db, and the user account is active,
        '    then log the user onto the application.
        Try
            'Find user by strUsername
            Using db As New CAREEntities
                u = (From e In db.Users
                     Where e.Logon = strUsername).FirstOrDefault
                If u IsNot Nothing Then
                    ' Validate username and password against membership tables.
                    Dim aspUser As aspnetUsers = (From e In db.aspnetUsers.Include("aspnetMembership")
                                                  Where e.UserName = u.Logon).FirstOrDefault
                    ' Inactive accounts are turned away before the password is checked, so an
                    ' inactive user with a correct password still gets the invalid-login message.
                    If Not u.Inactive Then
                        If Membership.ValidateUser(strUsername, strPassword) Then
                            ' The cookie is not persistent (False), so it lasts only for the
                            ' browser session. Session("Username") set next is what EndSession and
                            ' the GET Login later read to clear the login status.
                            FormsAuthentication.SetAuthCookie(strUsername, False)
                            Session("Username") = strUsername
                            ' Each step below runs on every successful login: it creates any
                            ' missing dashboard preferences, logs a non-failed audit row, marks
                            ' the user logged in with this session ID, then runs the grade-level
                            ' procedure.
                            SetInitialDashboardFilters(strUsername)
                            UpdateLoginAuditLog(u.ID, False, False)
                            UpdateLoginStatus(u.ID, True, sMachineID)

                            UpdateChildGradeLevel()

                            ' License notices are shown only to users whose group has
                            ' DisplayLicenseExpirationNotice set. The expired flag and
                            ' days-to-expiry come from the posted form, not from a fresh license
                            ' lookup.
                            If u.Group.DisplayLicenseExpirationNotice Then
                                ' Display License Expiration Notice to every login for license that expired or in 31 days or less of expiration.
                                LicExpired = form("LicExpired")
                                If LicExpired = True Then
                                    TempData("notice") = "The software license has expired. Please contact NordaDex, Inc. to obtain a new license."
                                Else
                                    ' A notice appears when 31 days or fewer remain. For example,
                                    ' DaysFromExpiration of 10 gives "will expire in 10 day(s)",
                                    ' while 45 gives no notice.
                                    If form("DaysFromExpiration") <= 31 Then
                                        TempData("notice") = "The software license will expire in " & form("DaysFromExpiration") & " day(s). Please contact NordaDex, Inc. to obtain a new license."
                                    End If
                                End If
                            End If

                            ' Only a local URL from ReturnUrl is followed. Any other value, or
                            ' none, goes to the CaseManagementHome route, so the login form can't
                            ' send the browser to another site.
                            If form("ReturnUrl") IsNot Nothing AndAlso Url.IsLocalUrl(form("ReturnUrl")) Then
                                Return Redirect(form("ReturnUrl"))
                            Else
                                Return RedirectToRoute("CaseManagementHome")
                            End If
                        ElseIf String.IsNullOrEmpty(strUsername) Or String.IsNullOrEmpty(strPassword) Then

                            TempData("error") = strLoginInvalid
                            TempData("error_type") = "medium_error"

                            UpdateLoginAuditLog(u.ID, True, strLoginInvalid)
                            Return RedirectToAction("Login")
                        Else
                            ' The membership record looked up earlier lets the lock-out state be
                            ' read, but both branches set the same text, so a locked account and a
                            ' wrong password look alike to the user.
                            If aspUser IsNot Nothing Then
                                If aspUser.aspnetMembership.IsLockedOut Then
                                    TempData("error") = strLoginInvalid
                                    TempData("error_type") = "medium_error"
                                Else
                                    TempData("error") = strLoginInvalid
                                    TempData("error_type") = "medium_error"
                                End If

                                UpdateLoginAuditLog(u.ID, True, strLoginInvalid)
                                Return RedirectToAction("Login")
                            Else
                                ' With no matching membership user, the failure is audited and the
                                ' method goes on to the View() at the end instead of redirecting.
                                TempData("error") = strLoginInvalid
                                TempData("error_type") = "medium_error"

                                UpdateLoginAuditLog(u.ID, True, strLoginInvalid)
                            End If
                        End If
                    Else
                        TempData("error") = strLoginInvalid
                        TempData("error_type") = "medium_error"

                        UpdateLoginAuditLog(u.ID, True, strLoginInvalid)
                        Return RedirectToAction("Login")
                    End If
                Else
                    ' An unknown user name has no User ID, so no audit row is written on this
                    ' path.
                    TempData("error") = strLoginInvalid
                    TempData("error_type") = "medium_error"

                    Return RedirectToAction("Login")
                End If

            End Using
        Catch ex As Exception
            ' Any exception during login is shown to the user as a severe error, and the login
            ' view is rendered in place of a redirect.
            TempData("error") = ex.Message
            TempData("error_type") = "severe_error"
        End Try

        Return View()
    End Function

    ''' <summary>
    ''' Logs the user out: it clears the stored login status for the user in Session, removes the
    ''' Forms Authentication cookie and returns to the login form with a confirmation message.
    ''' </summary>
    <AcceptVerbs(HttpVerbs.Get)>
    Function EndSession() As ActionResult

        'Clear the login field in the User table on logout
        Dim bLoggedIn As String = Session("Username")
        If bLoggedIn IsNot Nothing Then
            Using db As New CAREEntities
                Dim e = (From u In db.Users
                         Where u.Logon = bLoggedIn).FirstOrDefault
                UpdateLoginStatus(e.ID, False, Nothing)
            End Using
        End If

        FormsAuthentication.SignOut()

        ' The message travels in TempData, so it survives exactly the one redirect to Login.
        TempData("error") = "You have successfully ended your session."

        Return RedirectToAction("Login")

    End Function

    'Transfers users to the aspnet_* tables the first time of use after an update
    <AcceptVerbs(HttpVerbs.Get)>
    Function updateOldUsers() As ActionResult
        Using db As New CAREEntities
            Dim groupRoles = (From n In db.Groups
                              Select New With {.roleName = n.Name})
            Dim CareUsers = (From n In db.Users
                             Select Username = n.Logon, pwd = n.Password)
            Dim password As String
            For Each rl In groupRoles
                Dim role As String = rl.roleName
                If Not db.aspnetRoles.Any(Function(n) n.RoleName = role) Then
                    Roles.CreateRole(rl.roleName)
                End If
            Next
            For Each use In CareUsers
                Dim userName As String = use.Username
                If Not db.aspnetUsers.Any(Function(n) n.UserName = userName) Then
                    ' The stored application password is decoded with Utilities.StrDecode so that
                    ' the new membership account gets the same password the user already had.
                    password = Utilities.StrDecode(use.pwd, 1, 1, True)
                    If password.Length = 0 Then
                        password = "password"
                    End If
                    Membership.CreateUser(userName, password)
                End If
            Next
        End Using
        Return Content("Users have been transferred.")
    End Function

    ''' <summary>
    ''' Writes one audit row through the sfrmLogon_Audit procedure. Login calls it with LoginFailed
    ''' False on success and True on each audited failure.
    ''' </summary>
    Sub UpdateLoginAuditLog(ByVal userID As Integer, ByVal LoginFailed As Boolean, ByVal ErrorMessage As String)
        Dim HostName As String = Dns.GetHostName()
        Dim IPAddress As String = ""
        ' The address comes from the host running this code. With two or more addresses the second
        ' is taken, otherwise the first; for example, three addresses give Math.Min(1, 2) = 1, and
        ' one address gives Math.Min(1, 0) = 0.
        If Dns.GetHostEntry(HostName).AddressList.Length > 0 Then
            IPAddress = Dns.GetHostEntry(HostName).AddressList(Math.Min(1, Dns.GetHostEntry(HostName).AddressList.Length - 1)).ToString()
        End If

        If IPAddress = "" Then
            IPAddress = Dns.GetHostEntry(HostName).AddressList(0).ToString().Substring(1, 15)
        End If

        ' The value sent as @criHostName is the ASP.NET session ID, not the machine name read
        ' above.
        HostName = System.Web.HttpContext.Current.Session.SessionID

        Dim userId_id As New SqlClient.SqlParameter("@criUserID", userID)
        Dim LoginFailed_id As New SqlClient.SqlParameter("@criLoginFailed", LoginFailed)
        Dim Error_id As New SqlClient.SqlParameter("@criError", ErrorMessage)
        Dim IPAddress_id As New SqlClient.SqlParameter("@criIPAddress", IPAddress)
        Dim Hostname_id As New SqlClient.SqlParameter("@criHostName", HostName)

        Dim pc As New DatabaseUtilities
        Dim params As New List(Of SqlClient.SqlParameter)
        params.Add(userId_id)
        params.Add(LoginFailed_id)
        params.Add(Error_id)
        params.Add(IPAddress_id)
        params.Add(Hostname_id)

        pc.ExecuteProcedure("sfrmLogon_Audit", params.ToArray)
    End Sub

    ''' <summary>
    ''' Runs the spUpdateGradeLevel procedure with no parameters; Login calls it once after each
    ''' successful sign-in.
    ''' </summary>
    Sub UpdateChildGradeLevel()

        Dim pc As New DatabaseUtilities
        Dim params As New List(Of SqlClient.SqlParameter)

        pc.ExecuteProcedure("spUpdateGradeLevel", params.ToArray)
    End Sub

    ''' <summary>
    ''' Procedure to update the user's log-in status in the "User" table based upon if the user is logging in or off.
    ''' </summary>
    ''' <param name="userID">User ID</param>
    ''' <param name="IsLoggingIn">LoggingIn field</param>
    ''' <param name="MachineKey">Machine key of the session</param>
    ''' <remarks></remarks>
    Sub UpdateLoginStatus(ByVal userID As Integer, ByVal IsLoggingIn As Boolean, ByVal MachineKey As String)
        ' The same address choice as UpdateLoginAuditLog: the second host address when there are
        ' at least two, otherwise the first.
        Dim HostName As String = Dns.GetHostName()
        Dim IPAddress As String = ""
        If Dns.GetHostEntry(HostName).AddressList.Length > 0 Then
            IPAddress = Dns.GetHostEntry(HostName).AddressList(Math.Min(1, Dns.GetHostEntry(HostName).AddressList.Length - 1)).ToString()
        End If

        If IPAddress = "" Then
            IPAddress = Dns.GetHostEntry(HostName).AddressList(0).ToString().Substring(1, 15)
        End If

        HostName = System.Web.HttpContext.Current.Session.SessionID
        ' The values sent to the procedure are also kept in Session, so other pages can read the
        ' address, session ID and machine key recorded for this login.
        Session("IPAddress") = IPAddress
        Session("HostName") = HostName
        Session("MachineKey") = MachineKey

        Dim userId_id As New SqlClient.SqlParameter("@criUserID", userID)
        Dim LoggedIn_id As New SqlClient.SqlParameter("@criLoggedIn", IsLoggingIn)
        Dim IPAddress_id As New SqlClient.SqlParameter("@criIPAddress", IPAddress)
        Dim Hostname_id As New SqlClient.SqlParameter("@criHostName", HostName)
        Dim MachineKey_id As New SqlClient.SqlParameter("@criMachineKey", MachineKey)

        Dim pc As New DatabaseUtilities
        Dim params As New List(Of SqlClient.SqlParameter)
        params.Add(userId_id)
        params.Add(LoggedIn_id)
        params.Add(IPAddress_id)
        params.Add(Hostname_id)
        params.Add(MachineKey_id)

        ' Login passes True with the session ID as MachineKey, and the logout paths pass False
        ' with Nothing.
        pc.ExecuteProcedure("supdLoginStatus_CARENet", params.ToArray)
    End Sub


    ''' <summary>
    ''' Shows the ChangePassword view when the credentials validate or when FromDashBoard is 1;
    ''' otherwise it returns a JSON failure carrying the usual invalid-login text.
    ''' </summary>
    <AcceptVerbs(HttpVerbs.Get)>
    Function ForcePasswordChange(ByVal username As String, ByVal password As String, Optional ByVal FromDashBoard As Integer = 0) As ActionResult
        Dim mu As MembershipUser = Membership.GetUser(username)
        Dim u As User = Nothing
        Dim RequireStrongPswd As Boolean = False
        Dim Passwordexpired As Boolean = False
        If Membership.ValidateUser(username, password) Or FromDashBoard = 1 Then
            Using db As New CAREEntities
                u = (From e In db.Users.Include("Group")
                     Where e.Logon = username).FirstOrDefault
                ' The password counts as expired only when the user has PasswordExpirationDays
                ' above zero and a PasswordDate before today. A value of 0 turns expiry off.
                If u.PasswordExpirationDays > 0 Then
                    Passwordexpired = CBool(u.PasswordDate < Date.Today)
                End If
                If u IsNot Nothing And mu IsNot Nothing Then
                    ' The view forces a change when the user is flagged ForcePasswordChange or the
                    ' password has expired, and only when both the User row and the membership
                    ' user exist.
                    ViewData("ForcePassWordChange") = u.ForcePasswordChange Or Passwordexpired
                End If
                Dim productVersion = (From e In db.SystemSetups
                                      Where e.Field = "Version").FirstOrDefault

                Dim patchNumber = (From e In db.SystemSetups
                                   Where e.Field = "Patch").FirstOrDefault
                ' The version label gets " Patch n" appended only when the Patch setting is above
                ' zero; for example, Version 6.1 with Patch 3 shows "6.1 Patch 3".
                If patchNumber.Value > 0 Then
                    TempData("Version") = Utilities.DefaultIfEmpty(productVersion.Value & " Patch " & patchNumber.Value, Nothing)
                Else
                    TempData("Version") = Utilities.DefaultIfEmpty(productVersion.Value, Nothing)
                End If
                ' Tells the view whether the EnableStrongPasswords system option is on, so it can
                ' apply the stricter password rules.
                RequireStrongPswd = New DatabaseUtilities(db.Connection).GetSystemOption("EnableStrongPasswords")
            End Using
            ViewData("RequireStrongPswd") = RequireStrongPswd
            ViewData("FromDashBoard") = FromDashBoard
            ' If no User row was found, an empty User is passed so the view still has a model.
            Return View("ChangePassword", If(u, New User))
        Else
            Return Json(New With {
                .result = False,
                .message = "You have entered an invalid or inactive user name or password, or your account has been locked.  Please contact your manager for assistance logging in."
                      }, JsonRequestBehavior.AllowGet
                )
        End If
    End Function

    ''' <summary>
    ''' Returns JSON result True only when a User with that ID exists and Membership accepts the
    ''' given password for its Logon. UserID arrives as text and is converted with CDbl for the
    ''' comparison.
    ''' </summary>
    <AcceptVerbs(HttpVerbs.Get)>
    Function ValidateCurrentPassword(ByVal UserID As String, ByVal CurentPassword As String) As JsonResult
        Dim bPassValidation As Boolean = False
        Using db As New CAREEntities
            Dim user = (From u In db.Users Where u.ID = CDbl(UserID)).FirstOrDefault
            If user IsNot Nothing Then
                If Membership.ValidateUser(user.Logon, CurentPassword) Then
                    bPassValidation = True
                End If
            End If
        End Using

        Return Json(New With {.result = bPassValidation}, JsonRequestBehavior.AllowGet)
    End Function

    ''' <summary>
    ''' Saves a new password after checking the current one against Membership. The User row gets
    ''' the new password, today's PasswordDate, expiry days reset to 0 and the force flag cleared,
    ''' and the session ID becomes its machine key.
    ''' </summary>
    <AcceptVerbs(HttpVerbs.Post)>
    Function ChangePassword(form As FormCollection) As ActionResult
        Dim UserId As String = form("UserID")
        Dim sMachineID As String = System.Web.HttpContext.Current.Session.SessionID
        Session("MachineKey") = sMachineID
        Dim u As User = Nothing
        Using db As New CAREEntities
            u = (From e In db.Users
                 Where e.ID = CDbl(UserId)).FirstOrDefault
            If u IsNot Nothing AndAlso Membership.ValidateUser(u.Logon, form("CurentPassword")) Then
                '#4536 _ System error when a user tied to more than one record changes password from Dashboard
                Dim repository As New UserRepository(db, u.Logon)
                ' The auth cookie is issued here as well, because this path can be reached from
                ' the forced-change screen before any normal login has set it.
                FormsAuthentication.SetAuthCookie(u.Logon, False)
                u.MachineKey = sMachineID
                u.ForcePasswordChange = False
                u.PasswordDate = Date.Today
                u.PasswordExpirationDays = 0
                u.Password = form("Password")
                ' The repository flag is set before UpdateObject so the repository treats this
                ' save as a password change from the dashboard.
                repository.PassWrdChangeFromDashbrd = True
                repository.UpdateObject(u)
            End If
        End Using
        ' After the change the user is treated as logged in: the user name goes into Session, the
        ' default dashboard preferences are ensured and the browser goes to the home route.
        Session("Username") = u.Logon
        TempData("notice") = "The password was changed successfully!"
        SetInitialDashboardFilters(u.Logon)
        Return RedirectToRoute("CaseManagementHome")
    End Function

    ''' <summary>
    ''' Resets a user's password to a temporary one and emails it. The JSON "error" field is an
    ''' empty string on success and otherwise holds the reason or the exception message.
    ''' </summary>
    <HttpGet>
    Function ResetPassword(UserName As String) As JsonResult
        Dim CurrentUser As MembershipUser = Membership.GetUser(UserName)
        Dim u As User = Nothing
        Dim ToMail As String = ""
        Dim APIKey As String = "YOUR_SENDGRID_API_KEY"
        Dim FromMail As String = "support@miberen.example"
        Dim Subject As String = "CARE 6: Password Reset Request"
        Dim strOtherError As String = ""
        Dim currentMethod As System.Reflection.MethodBase = Reflection.MethodInfo.GetCurrentMethod()
        Log = log4net.LogManager.GetLogger(currentMethod.DeclaringType)
        Try
            If CurrentUser IsNot Nothing Then
                Using db As New CAREEntities
                    u = (From e In db.Users
                         Where e.Logon = UserName).FirstOrDefault

                    ' A user without an email address is left unchanged. The membership password
                    ' is reset only when there is somewhere to send it.
                    ToMail = u.Email
                    If ToMail IsNot Nothing Then
                        Dim repository As New UserRepository(db, u.Logon)

                        ' MembershipUser.ResetPassword returns a newly generated password that
                        ' replaces the old one at once. The User row is then flagged to force a
                        ' change at the next login, and its stored Password is cleared.
                        Dim tempPassWord As String = CurrentUser.ResetPassword()
                        u.ForcePasswordChange = True
                        u.Password = Nothing
                        repository.PassWrdChangeFromDashbrd = True
                        repository.UpdateObject(u)

                        Dim client As New SendGrid.SendGridClient(APIKey)
                        Dim from As New SendGrid.Helpers.Mail.EmailAddress(FromMail)
                        Dim recipients As New SendGrid.Helpers.Mail.EmailAddress(ToMail)
                        Dim plainTextContent As String = "Your temporary password is: " & tempPassWord
                        Dim htmlContent As String = "<strong>Your temporary password is:  </strong>" & tempPassWord
                        Dim mailMsg = SendGrid.Helpers.Mail.MailHelper.CreateSingleEmail(from, recipients, Subject, plainTextContent, htmlContent)
                        ' Reading .Result blocks until the send finishes, so a failed send
                        ' surfaces as an exception in the Catch below after the password has
                        ' already been reset.
                        Dim response = client.SendEmailAsync(mailMsg).Result

                    Else
                        strOtherError = "No registered email found for this user."
                    End If
                End Using
            Else
                strOtherError = "User not found."
            End If
        Catch ex As Exception
            ' Only the stack trace is logged; the message text goes back to the caller in the
            ' JSON.
            Log.Error(ex.StackTrace.ToString())
            strOtherError = ex.Message
        End Try
        Return Json(New With {.[error] = strOtherError}, "text/json", JsonRequestBehavior.AllowGet)
    End Function

    ''' <summary>
    ''' Ensures the user has every default search option for the family, child and provider
    ''' dashboard panels. Missing entries are created with their default value, and existing ones
    ''' are left untouched so earlier choices by the user survive each login.
    ''' </summary>
    Private Sub SetInitialDashboardFilters(username)
        Using ctx As New CAREEntities

            ' The repository is built for the given user name, and its UserID becomes the owner of
            ' each preference created below.
            Dim repository As New CAREDataRepository(ctx, username)
            Dim upRepository = repository.UserPreferencesRepository
            Dim fcat = (From e In repository.Entities.UserPreferenceCategories
                Where e.Name = "Dashboard_Family_Search_Options"
                Select e).FirstOrDefault

            Dim fPrefs As New List(Of Object) From {
                    New With {.Name = "LimitToUser", .Value = "True"},
                    New With {.Name = "FamilyID", .Value = "True"},
                    New With {.Name = "FamilyName", .Value = "True"},
                    New With {.Name = "CaseNumber", .Value = "False"},
                    New With {.Name = "SSN", .Value = "False"},
                    New With {.Name = "PhoneNumber", .Value = "False"},
                    New With {.Name = "Address", .Value = "False"},
                    New With {.Name = "City", .Value = "False"},
                    New With {.Name = "State", .Value = "False"},
                    New With {.Name = "ZipCode", .Value = "False"}
                                   }

            For Each pref In fPrefs
                ' A lookup by preference name and category name decides whether to skip;
                ' "LimitToUser" exists in all three lists but counts as a separate preference in
                ' each category.
                Dim p = upRepository.FindByPreferenceName(pref.Name, fcat.Name)
                If p Is Nothing Then 'If already exists then skip
                    p = upRepository.[New]
                    p.UserID = repository.UserID
                    p.Name = pref.Name
                    p.Value = pref.Value
                    p.Category = fcat
                    p = upRepository.Create(p)
                End If
            Next

            ' The child panel uses the same create-if-missing loop with its own five defaults.
            Dim ccat = (From e In repository.Entities.UserPreferenceCategories
                Where e.Name = "Dashboard_Child_Search_Options"
                Select e).FirstOrDefault

            Dim cPrefs = New List(Of Object) From {
                    New With {.Name = "LimitToUser", .Value = "True"},
                    New With {.Name = "ChildID", .Value = "True"},
                    New With {.Name = "ChildName", .Value = "True"},
                    New With {.Name = "CaseNumber", .Value = "False"},
                    New With {.Name = "DOB", .Value = "False"}
            }

            For Each pref In cPrefs
                Dim p = upRepository.FindByPreferenceName(pref.Name, ccat.Name)
                If p Is Nothing Then 'If already exists then skip
                    p = upRepository.[New]
                    p.UserID = repository.UserID
                    p.Name = pref.Name
                    p.Value = pref.Value
                    p.Category = ccat
                    p = upRepository.Create(p)
                End If
            Next

            ' The provider panel repeats the pattern with its own defaults.
            Dim vcat = (From e In repository.Entities.UserPreferenceCategories
                Where e.Name = "Dashboard_Provider_Search_Options"
                Select e).FirstOrDefault

            Dim vPrefs As New List(Of Object) From {
                    New With {.Name = "LimitToUser", .Value = "True"},
                    New With {.Name = "ProviderID", .Value = "True"},
                    New With {.Name = "ProviderName", .Value = "True"},
                    New With {.Name = "PayeeName", .Value = "False"},
                    New With {.Name = "APID", .Value = "False"},
                    New With {.Name = "SSNTaxID", .Value = "False"},
                    New With {.Name = "License", .Value = "False"},
                    New With {.Name = "Phone", .Value = "False"},
                    New With {.Name = "Address", .Value = "False"},
                    New With {.Name = "City", .Value = "False"},
                    New With {.Name = "State", .Value = "False"},
                    New With {.Name = "ZipCode", .Value = "False"},
                    New With {.Name = "ChildInactive", .Value = "2"}
            }

            For Each pref In vPrefs
                Dim p = upRepository.FindByPreferenceName(pref.Name, vcat.Name)
                If p Is Nothing Then 'If already exists then skip
                    p = upRepository.[New]
                    p.UserID = repository.UserID
                    p.Name = pref.Name
                    p.Value = pref.Value
                    p.Category = vcat
                    p = upRepository.Create(p)
                End If
            Next

        End Using

    End Sub

    ''' <summary>
    ''' Loads version, license and user-count details into ViewData and TempData for the login view,
    ''' and refreshes the shared license figures in GlobalVariables when needed.
    ''' </summary>
    <HttpGet>
    Public Sub LicenseInfoPopulation()
        Dim VersionFromConfig As String
        Dim HotFixFromConfig As String
        Dim PatchFromConfig As String
        Dim IsVersionConflict As Boolean = False
        Dim LicenseStr As String
        Dim Patch, HotFix, ProductVersion As Object

        VersionFromConfig = System.Configuration.ConfigurationManager.AppSettings.Get("Version")
        PatchFromConfig = System.Configuration.ConfigurationManager.AppSettings.Get("Patch")
        HotFixFromConfig = System.Configuration.ConfigurationManager.AppSettings.Get("Hotfix")

        Using db As New CAREEntities
            ProductVersion = (From e In db.SystemSetups
                              Where e.Field = "Version").FirstOrDefault

            Patch = (From e In db.SystemSetups
                     Where e.Field = "Patch").FirstOrDefault

            HotFix = (From e In db.SystemSetups
                      Where e.Field = "HotFix").FirstOrDefault

            LicenseStr = (From n In db.SystemSetups Where n.Field = "LicenseNo" Select n.Value).FirstOrDefault

            ' The active-user count is cached process-wide; it is read from CountCurrentUsers only
            ' while the cached value is 0, so later calls reuse the stored number.
            If CAREData.GlobalVariables.CurrentActiveUsers = 0 Then
                CAREData.GlobalVariables.CurrentActiveUsers = db.CountCurrentUsers.FirstOrDefault
                CAREData.GlobalVariables.CurrentActiveUsers = Utilities.DefaultIfEmpty(CAREData.GlobalVariables.CurrentActiveUsers, 0)
            End If

        End Using

        ViewData("LicenseNo") = Trim(LicenseStr)
        ' Maximum users are parsed from the license only when the stored license string differs
        ' from the cached one, so the parse runs once per license change, not on every request.
        If LicenseStr <> GlobalVariables.gLicenseString Then
            GlobalVariables.MaxActiveUsers = CInt(GetMaxUsers(LicenseStr))
            GlobalVariables.gLicenseString = LicenseStr
        End If

        ViewData("MaxActiveUsers") = GlobalVariables.MaxActiveUsers
        ViewData("ExpirationDate") = Utilities.DecryptExpirationDate(ViewData("LicenseNo").ToString)
        ViewData("CurrentActiveUsers") = CAREData.GlobalVariables.CurrentActiveUsers
        ' DaysFromLicExpiration counts from today to the expiry date, so a date already past gives
        ' a negative number, and LicExpired is True in that case.
        ViewData("LicExpired") = ViewData("ExpirationDate") < Date.Today
        ViewData("DaysFromLicExpiration") = DateDiff(DateInterval.Day, Date.Today, ViewData("ExpirationDate"))

        ' The label shows Version alone, Version plus " Patch n", or Version plus " Patch n Hotfix
        ' m". The Hotfix part appears only when Patch is also above zero; Patch 0 with Hotfix 2
        ' shows the version alone.
        If Patch.Value > 0 Then
            If HotFix.Value > 0 Then
                TempData("Version") = Utilities.DefaultIfEmpty(ProductVersion.Value, Nothing) & " Patch " & Utilities.DefaultIfEmpty(Patch.Value, 0) & " Hotfix " & Utilities.DefaultIfEmpty(HotFix.Value, 0)
            Else
                TempData("Version") = Utilities.DefaultIfEmpty(ProductVersion.Value & " Patch " & Patch.Value, Nothing)
            End If
        Else
            TempData("Version") = Utilities.DefaultIfEmpty(ProductVersion.Value, Nothing)
        End If

        ' The database version, patch and hotfix are compared with the web.config values as
        ' decimals, so "3" and "3.0" count as equal, and any one difference sets the conflict
        ' flag.
        If CDec(ProductVersion.value) <> CDec(VersionFromConfig) Or CDec(Patch.value) <> CDec(PatchFromConfig) Or CDec(HotFix.value) <> CDec(HotFixFromConfig) Then
            IsVersionConflict = True
        End If

        TempData("IsVersionConflict") = IsVersionConflict
        ' The web build label is always written out in full, even when the patch or hotfix is
        ' zero.
        TempData("VersionWeb") = VersionFromConfig & " Patch " & PatchFromConfig & " Hotfix " & HotFixFromConfig
        TempData("BrowserName") = Request.Browser.Browser
    End Sub

    ''' <summary>
    ''' Reports as JSON whether the cached active-user count exceeds the licensed maximum. It first
    ''' refreshes that maximum when the license string in SystemSetups has changed; equal counts are
    ''' not treated as exceeded.
    ''' </summary>
    <HttpGet>
    Public Function ValidateActiveUsers(Optional userID As Integer = 0) As JsonResult
        Dim LicenseStr As String
        Using db As New CAREEntities
            LicenseStr = (From n In db.SystemSetups Where n.Field = "LicenseNo" Select n.Value).FirstOrDefault
        End Using
        If LicenseStr <> GlobalVariables.gLicenseString Then
            GlobalVariables.MaxActiveUsers = CInt(GetMaxUsers(LicenseStr))
            GlobalVariables.gLicenseString = LicenseStr
        End If

        Dim MaxExcedeed As Boolean = GlobalVariables.MaxActiveUsers < CAREData.GlobalVariables.CurrentActiveUsers

        'Return value
        Return Json(New With {.maxActiveUsersExceeded = MaxExcedeed,
                              .maxActiveUsers = GlobalVariables.MaxActiveUsers,
                              .currentActiveUsers = CAREData.GlobalVariables.CurrentActiveUsers},
                    "text/json", JsonRequestBehavior.AllowGet)
    End Function

    ''' <summary>
    ''' Reads a user limit from the license text starting at its 17th character. Without the "-DGI-"
    ''' marker the function returns 0. With it, the number before the marker, less 479 and less the
    ''' StripNum value of the text after the marker, is compared with the hex values of the first
    ''' one, two and three characters after the marker.
    ''' </summary>
    Private Function GetMaxUsers(ByRef strLicense As String) As Long
        Dim strOtherUsersInfo As String = Mid(strLicense, 17)
        Dim nOtherUsersInfo As Long, test As Long, hexDepend As Long, tempHex As String, i As Integer
        Dim nMaxUsers As Long

        If InStr(strOtherUsersInfo, "-DGI-") Then
            tempHex = Mid(strOtherUsersInfo, InStr(strOtherUsersInfo, "-DGI-") + 5)
            hexDepend = Utilities.StripNum(tempHex)
            nOtherUsersInfo = CLng(Left(strOtherUsersInfo, InStr(strOtherUsersInfo, "-DGI-") - 1) - 479 - hexDepend)

            ' For example, text after the marker starting "01A" is tried as &h0 = 0, &h01 = 1 and
            ' &h01A = 26. The adjusted number becomes the result only if it equals one of those,
            ' otherwise nMaxUsers stays 0.
            For i = 1 To 3
                test = CLng("&h" & Left(tempHex, i))
                If nOtherUsersInfo = test Then
                    nMaxUsers = nOtherUsersInfo
                End If
            Next
            GetMaxUsers = nMaxUsers
        End If
    End Function

End Class
