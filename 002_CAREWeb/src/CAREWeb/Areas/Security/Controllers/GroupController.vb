' Runs the security administration screens for groups. It lists groups and their users, reads and
' toggles per-object rights, creates, edits and deletes users and groups, copies rights between
' groups and stores the license number. Each request first builds a repository bound to the
' signed-in user in OnActionExecuting, and the data actions then read and write through its
' Entities context. A user account lives in two stores side by side, the application's Users table
' and the ASP.NET Membership and Roles providers, so NewUser, UserSettings and DeleteUser touch
' both. Show gathers everything the main page needs into ViewData, while the other actions answer
' calls with partial views, JSON or a plain True/False string.
Imports System.Web.Mvc
Imports System.Web.Security
Imports CAREData
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Security.Controllers
    Partial Public Class GroupController
        Inherits SecureController

        ''' <summary>
        ''' Replaced on every request in OnActionExecuting, so actions can rely on it being set
        ''' before they run.
        ''' </summary>
        Public CAREDataRepository As CAREDataRepository

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ' Built only after the base handler has run, from the shared context and the signed-in
            ' user's name; its UserID is what GrantAll and RevokeAll pass to the database.
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            SetPrimaryRepository(CAREDataRepository)
        End Sub

#Region "Helper Functions"
        ''' <summary>
        ''' Fills the three license values that both Show and UpdateLicense send out.
        ''' ViewData("LicenseNo") must already be set, because the expiration date is decrypted from
        ''' it and ToString on a missing entry fails.
        ''' </summary>
        Private Sub SetLicenseInfo()

            ViewData("MaxActiveUsers") = Utilities.GetMaxUsers

            ViewData("ExpirationDate") = Utilities.DecryptExpirationDate(ViewData("LicenseNo").ToString)

            ViewData("CurrentActiveUsers") = CAREData.GlobalVariables.CurrentActiveUsers

        End Sub

        <HttpGet()> _
        Function ObjectDescription(securityID As Integer) As ActionResult
            ' Joins the right to its object so the description shown is the secured object's;
            ' FirstOrDefault yields Nothing when no right has this securityID.
            ViewData("ObjectDescription") = (From s In CAREDataRepository.Entities.SecurityRights
                                               Join o In CAREDataRepository.Entities.Objects
                                               On s.ObjectID Equals o.ID
                                               Where s.ID = securityID
                                               Select o.Description).FirstOrDefault

            ' Covers both an unknown securityID and an object whose description is blank.
            If String.IsNullOrEmpty(ViewData("ObjectDescription")) Then
                ViewData("ObjectDescription") = "There is no description available for this object."
            End If

            Return PartialView()
        End Function

        <HttpPost()>
        Function UpdateLicense(LicenseNo As String) As ActionResult

            ' The Using block disposes the shared Entities context when the action ends, so
            ' nothing later in this request can use it.
            Using CAREDataRepository.Entities

                ' Put in ViewData because SetLicenseInfo reads the number from there rather than
                ' taking a parameter.
                ViewData("LicenseNo") = LicenseNo

                ' Only updates the existing LicenseNo setup row; there is no insert path, so the
                ' row has to exist already.
                Dim myRecord = CAREDataRepository.Entities.SystemSetups.Where(Function(s) s.Field = "LicenseNo").FirstOrDefault
                myRecord.Value = LicenseNo
                CAREDataRepository.Entities.SaveChanges()

                SetLicenseInfo()

                ' Returns the values recomputed from the new number as JSON, with GET allowed by
                ' the serializer even though the action itself accepts only POST.
                Return Json(New With {.MaxActiveUsers = ViewData("MaxActiveUsers"), .ExpirationDate = ViewData("ExpirationDate"), .CurrentActiveUsers = ViewData("CurrentActiveUsers")}, "text/json", JsonRequestBehavior.AllowGet)
            End Using

        End Function

        <HttpPost()> _
        Function GrantAll(RoleName As String) As ActionResult
            ' The whole grant for the role is one call on the context, recorded against the
            ' current user's ID; the reply is True converted to text.
            CAREDataRepository.Entities.GrantAll(RoleName, CAREDataRepository.UserID)
            Return Content(True)
        End Function

        <HttpPost()> _
        Function RevokeAll(RoleName As String) As ActionResult
            ' Mirrors GrantAll, removing every right from the role in one call.
            CAREDataRepository.Entities.RevokeAll(RoleName, CAREDataRepository.UserID)
            Return Content(True)
        End Function

        <HttpPost()> _
        <ValidateAntiForgeryToken()> _
        Function Update(val As String) As ActionResult
            ' The values come from the posted form, not from val: the checkbox state, the
            ' SecurityRight ID and which of the four flags to change. VB converts the strings, so
            ' "true"/"false" and a numeric ID are expected.
            Dim Grant As Boolean = Request.Form("checked")
            Dim id As Integer = Request.Form("value")
            Dim type As String = Request.Form("type")

            Using CAREDataRepository.Entities
                ' First throws when no right has this ID, so a bad ID ends the request before any
                ' save.
                Dim r As CAREData.SecurityRight = (From s In CAREDataRepository.Entities.SecurityRights
                                        Where s.ID = id).First

                ' Any other type leaves the right as it was, yet SaveChanges still runs and the
                ' same success text is returned.
                Select Case type
                    Case "Add"
                        r.CanAdd = Grant
                    Case "Delete"
                        r.CanDelete = Grant
                    Case "Edit"
                        r.CanEdit = Grant
                    Case "View"
                        r.CanView = Grant
                End Select

                CAREDataRepository.Entities.SaveChanges()

            End Using

            Return Content("The update worked")
        End Function
#End Region

#Region "Show"
        <HttpGet()> _
        Function Show(ByVal rolename As String) As ActionResult

            Dim name As String

            ' An ordered, unexecuted query; the view enumerates it when it renders.
            Dim Roles = GetGroups()

            ' With no role given the page opens on the first group the store returns; Take 1 has
            ' no ordering here, unlike GetGroups, so this need not be the alphabetically first
            ' group.
            If String.IsNullOrEmpty(rolename) Then
                name = (From r In CAREDataRepository.Entities.Groups
                        Take 1
                        Select GroupName = r.Name).FirstOrDefault
            Else
                name = rolename
            End If

            ViewData("username") = User.Identity.Name
            ViewData("Role") = name
            ViewData("Roles") = Roles

            ' Data
            ViewData("users") = GetUsersByRole(name, False)

            ' Permissions
            ViewData("permissions") = GetPermissions(name, "")
            ' The empty filter above and the six category filters here each make a separate
            ' repository call for the same role, so the page runs seven permission queries.
            ViewData("DataPermissions") = GetPermissions(name, "DATA")
            ViewData("FormPermissions") = GetPermissions(name, "FORM")
            ViewData("MenuPermissions") = GetPermissions(name, "MENU")

            ViewData("ReportPermissions") = GetPermissions(name, "REPORT")
            ViewData("SetupPermissions") = GetPermissions(name, "SETUP")
            ViewData("UtilityPermissions") = GetPermissions(name, "UTILITY")

            ' Must be loaded before SetLicenseInfo, which decrypts the expiration date from it.
            ViewData("LicenseNo") = (From n In CAREDataRepository.Entities.SystemSetups
                                     Where n.Field = "LicenseNo"
                                     Select n.Value).FirstOrDefault

            SetLicenseInfo()

            Return View()
        End Function

        Private Function GetGroups() As IEnumerable
            ' Each enumeration runs the query again against the context, ordered by group name.
            Return (From g In CAREDataRepository.Entities.Groups Order By g.Name)
        End Function

        <HttpGet()> _
        Function Groups() As ActionResult

            ' Kept in ViewData only to be read back and projected on the next line.
            ViewData("Roles") = GetGroups()

            ' The groups' own fields: their users and rights lead back to the group, which the serializer refuses.
            Return Json((From g As Group In CType(ViewData("Roles"), IEnumerable) Select g.ID, g.Name, g.DisplayLicenseExpirationNotice), "text/json", JsonRequestBehavior.AllowGet)

        End Function

        <HttpGet()> _
        Function Users(rolename As String, ShowInactiveUsers As Boolean) As ActionResult

            ' Returns the UserID/Username pairs built by GetUsersByRole as a JSON array.
            ViewData("Users") = GetUsersByRole(rolename, ShowInactiveUsers)

            Return Json(ViewData("Users"), "text/json", JsonRequestBehavior.AllowGet)

        End Function

        Private Function GetPermissions(rolename As String, filter As String) As IList
            Return CAREDataRepository.SecurityRepository.GetPermissions(rolename, filter)
        End Function

        ''' <summary>
        ''' Builds display rows of ID and "Last, First (Active) " text, sorted by last name within
        ''' each part. Example: active user Ann Lee becomes "Lee, Ann (Active) ". The variables are
        ''' typed Object, so the Union below is resolved at run time.
        ''' </summary>
        Private Function GetUsersByRole(rolename As String, ShowInactiveUsers As Boolean) As IEnumerable
            ' Active
            Dim ActiveUsers As Object = (From r In CAREDataRepository.Entities.Users Where r.Group.Name = rolename And r.Inactive = False Order By r.LastName
                                         Select UserID = r.ID, Username = r.LastName & ", " & r.FirstName & " (Active) "
                                        ).AsEnumerable
            ' When inactive users are requested, the inactive rows follow all of the active ones,
            ' each set in its own last-name order.
            If ShowInactiveUsers = True Then
                ' Inactive
                Dim InactiveUsers As Object = (From r In CAREDataRepository.Entities.Users Where r.Group.Name = rolename And r.Inactive = True Order By r.LastName
                                               Select UserID = r.ID, Username = r.LastName & ", " & r.FirstName & " (Inactive) "
                                              ).AsEnumerable
                Return ActiveUsers.Union(InactiveUsers)
            Else
                ' Active only
                Return ActiveUsers
            End If
        End Function
#End Region

#Region "Rights"
        <HttpPost()> _
        Function Permissions(rolename As String) As ActionResult

            ' The unfiltered permission list for one role, rendered into the shared Permissions
            ' partial.
            ViewData("Permissions") = GetPermissions(rolename, "")

            Return PartialView("Permissions")
        End Function
#End Region

#Region "Users"
        <HttpPost()> _
        Function NewUser(form As FormCollection) As ActionResult

            ' Local Vars
            Dim ErrorStatus As String = String.Empty

            'Turn off LazyLoading!!
            CAREDataRepository.Entities.ContextOptions.LazyLoadingEnabled = False

            Dim Group As String = form("Role")
            ' FirstOrDefault yields 0 when no group has this name, and the user is then saved with
            ' GroupID 0.
            Dim GroupID As Integer = (From g In CAREDataRepository.Entities.Groups Where g.Name = Group Select g.ID).FirstOrDefault
            ' A new user is always placed in the division with the lowest ID; other divisions are
            ' granted later through UserDivisions.
            Dim DivisionID As Integer = (From d In CAREDataRepository.Entities.Divisions Order By d.ID Take 1 Select d.ID).FirstOrDefault
            Dim Logon As String = form("UserName")
            Dim Pw As String = form("Password")
            Dim FName As String = form("Firstname")
            Dim LName As String = form("Lastname")
            ' StartsWith accepts both "true" and the "true,false" pair that MVC checkbox helpers
            ' post when the box is ticked.
            Dim ForcePasswordChange As Boolean = form("ForcePasswordChange").ToLower.StartsWith("true")
            ' VB converts the form text here, so a blank or non-numeric value throws before
            ' anything is saved.
            Dim PasswordExpirationDays As Integer = form("PasswordExpirationDays")

            ' The logon must be free in the Users table, and that row is saved before the
            ' Membership account is created.
            If Not CAREDataRepository.Entities.Users.Where(Function(u) u.Logon = Logon).Any Then
                Dim userRecord As New User() With {.FirstName = FName, .LastName = LName, .Logon = Logon, .PasswordDate = System.DateTime.Today, .Password = Utilities.StrEncode(Pw, 1, 1, True), .ForcePasswordChange = ForcePasswordChange, .PasswordExpirationDays = PasswordExpirationDays, .DivisionID = DivisionID, .GroupID = GroupID}

                CAREDataRepository.Entities.AddToUsers(userRecord)

                CAREDataRepository.Entities.SaveChanges()

            Else
                ModelState.AddModelError("User", "Logon is already in use.  Please use a different logon.")
                Return Content(False)
            End If

            ' If Membership or Roles rejects the user, the error goes into ModelState so the block
            ' below can undo the Users insert. The user joins the "Default" role as well as the
            ' chosen group.
            Try
                ' Add to security
                Membership.CreateUser(Logon, Pw)
                Roles.AddUserToRole(Logon, "Default")
                Roles.AddUserToRole(Logon, Group)
            Catch ex As MembershipCreateUserException
                ' Status codes not listed leave ErrorStatus empty, but an error is still added and
                ' the rollback still happens.
                Select Case ex.StatusCode
                    Case MembershipCreateStatus.DuplicateUserName
                        ErrorStatus = "Username already exists."
                    Case MembershipCreateStatus.InvalidPassword
                        ErrorStatus = "Invalid password form."
                    Case MembershipCreateStatus.UserRejected
                        ErrorStatus = "User creation fail for unknown reasons."
                End Select
                ModelState.AddModelError("Add User", ErrorStatus)
            Catch ex As MembershipPasswordException
            End Try

            ' Any ModelState error, including one from model binding, deletes the just-saved Users
            ' row by its logon.
            If Not ModelState.IsValid Then
                ' Remove the user record so it stays in step with security
                CAREDataRepository.Entities.DeleteObject(CAREDataRepository.Entities.Users.First(Function(u) u.Logon = Logon))
                CAREDataRepository.Entities.SaveChanges()
                Return Content(False)
            End If

            Return Content(True)
        End Function

        <HttpGet()> _
        Function UserDivisions(userID As Integer) As ActionResult
            ' Except is applied to the query, so the database works out which divisions are not
            ' yet granted; the two lists feed a pair of multi-selects.
            Dim allowedDivs = (From d In CAREDataRepository.Entities.Divisions Join ud In CAREDataRepository.Entities.UserDivisions On d.ID Equals ud.DivisionID Where ud.UserID = userID Select d)
            Dim availableDivs = CAREDataRepository.Entities.Divisions.Except(allowedDivs)
            ViewData("AllowedUserDivisions") = New MultiSelectList(allowedDivs.ToList, "ID", "Name", "")
            ViewData("AvailableUserDivisions") = New MultiSelectList(availableDivs.ToList, "ID", "Name", "")

            Return PartialView()
        End Function

        <HttpPost()> _
        Function UserDivisions(userID As Integer, AllowedUserDivisions As List(Of Integer)) As ActionResult

            ' Replaces rather than merges: all existing rows are deleted and saved first, then the
            ' posted set is added, so an empty or missing list leaves the user with no divisions.
            For Each ud As UserDivision In (From u In CAREDataRepository.Entities.UserDivisions Where u.UserID = userID)
                CAREDataRepository.Entities.DeleteObject(ud)
            Next
            CAREDataRepository.Entities.SaveChanges()

            If AllowedUserDivisions IsNot Nothing Then
                For Each i As Integer In AllowedUserDivisions
                    CAREDataRepository.Entities.UserDivisions.AddObject(New UserDivision With {.UserID = userID, .DivisionID = i})
                Next
            End If
            CAREDataRepository.Entities.SaveChanges()

            Return Content(True)
        End Function

        <HttpGet()> _
        Function UserSettings(ByVal id As Integer) As ActionResult
            ' Local Vars
            Dim User = (From u In CAREDataRepository.Entities.Users Where u.ID = id).FirstOrDefault

            ' Repository Call
            Dim Divisions As List(Of Division) = CAREDataRepository.Entities.Divisions.ToList
            Dim Groups As List(Of Group) = CAREDataRepository.Entities.Groups.ToList

            Dim aspUser As MembershipUser = Membership.GetUser(User.Logon)

            ' The password box always opens blank; the POST treats a blank value as "keep the
            ' current password".
            ViewData("ASPPassword") = String.Empty
            ViewData("Divisions") = New SelectList(Divisions, "ID", "Name", "")
            ViewData("Groups") = New SelectList(Groups, "ID", "Name", "")
            ViewData.Model = User

            Dim allowedDivs = (From d In CAREDataRepository.Entities.Divisions Join ud In CAREDataRepository.Entities.UserDivisions On d.ID Equals ud.DivisionID Where ud.UserID = id Select d)
            Dim availableDivs = CAREDataRepository.Entities.Divisions.Except(allowedDivs)
            ViewData("AllowedUserDivisions") = New MultiSelectList(allowedDivs.ToList, "ID", "Name", "")
            ViewData("AvailableUserDivisions") = New MultiSelectList(availableDivs.ToList, "ID", "Name", "")

            Return PartialView()
        End Function

        <HttpPost()> _
        Function UserSettings(form As FormCollection) As ActionResult

            Dim Id As Integer = Int32.Parse(form("id"))
            Dim user As User = (From u In CAREDataRepository.Entities.Users Where u.ID = Id).FirstOrDefault

            Dim ASPPwd As String = form("ASPPassword")
            Dim aspuser As MembershipUser = System.Web.Security.Membership.GetUser(user.Logon)
            ' The current password is read back in clear text so ChangePassword below can be given
            ' the old value; this needs a membership provider that allows password retrieval.
            Dim ASPCurNew As String = aspuser.GetPassword()

            ' Update User record in User table
            If form("Logon") <> user.Logon Then
                ' Also Update the aspnetUser record
                Dim aspuserDeprec = (From au In CAREDataRepository.Entities.aspnetUsers Where au.UserName = user.Logon).FirstOrDefault
                ' A rename goes straight to the aspnet_Users row, since MembershipUser exposes no
                ' way to change a user name; both name columns are changed together so lookups by
                ' lowered name still match.
                aspuserDeprec.UserName = form("Logon")
                aspuserDeprec.LoweredUserName = LCase(form("Logon"))
            End If
            ' Only the listed fields are bound from the form, so Password and ID cannot be set
            ' this way; the aspnet rename above is saved by the same SaveChanges.
            TryUpdateModel(user, New String() {"FirstName", "LastName", "GroupID", "DivisionID", "DivisionAdmin", "Logon", "PasswordDate", "ForcePasswordChange", "PasswordExpirationDays", "PasswordExpirationDate", "Inactive", "LoggedIn"}, form.ToValueProvider)

            If ModelState.IsValid Then
                ' The membership password is changed only when a new value is given and it differs
                ' from the current one.
                If Not String.IsNullOrEmpty(ASPPwd) AndAlso ASPCurNew <> ASPPwd Then
                    aspuser.ChangePassword(ASPCurNew, ASPPwd)
                End If
                CAREDataRepository.Entities.SaveChanges()
            Else
                Return Content(False)
            End If

            Return Content(True)
        End Function

        <HttpGet()> _
        Function NewUser() As ActionResult
            Return PartialView()
        End Function

        <HttpPost()> _
        Function DeleteUser(userid As Integer) As ActionResult
            ' First throws for an unknown ID before anything is removed. The Users row is deleted
            ' before the Membership account, using the logon still held by the deleted entity.
            Dim user = CAREDataRepository.Entities.Users.First(Function(u) u.ID = userid)

            CAREDataRepository.Entities.DeleteObject(user)
            CAREDataRepository.Entities.SaveChanges()
            Membership.DeleteUser(user.Logon)

            Return Content("User deleted.")
        End Function

#End Region

#Region "Group"
        <HttpPost()> _
        Function DeleteGroup(rolename As String) As ActionResult

            ' Remove rights

            Dim dbUtil As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
            Dim CriGroup As New SqlParameter("criGroupName", rolename)
            ' A group is deleted only when no user belongs to it; otherwise nothing changes and
            ' the reply is still True.
            If (From g In CAREDataRepository.Entities.Users Where g.Group.Name = rolename).Any = False Then
                ' The group's rights are removed by stored procedure, keyed by group name, before
                ' the group row itself is deleted.
                dbUtil.ExecuteProcedure("sdelSecurityRights", CriGroup)

                ' Remove group
                Dim grp = CAREDataRepository.Entities.Groups.First(Function(g) g.Name = rolename)
                CAREDataRepository.Entities.DeleteObject(grp)
                CAREDataRepository.Entities.SaveChanges()
            End If

            Return Content(True)
        End Function

        <HttpPost()> _
        Function NewGroup(form As FormCollection) As ActionResult
            Dim grp As New Group With {.Name = form("groupName"), .DisplayLicenseExpirationNotice = Utilities.GetCheckboxValue(form("DisplayLicenseExpirationNotice"))}

            CAREDataRepository.Entities.AddToGroups(grp)

            CAREDataRepository.Entities.SaveChanges()

            Return Nothing
        End Function

        <HttpGet()> _
        Function NewGroup() As ActionResult
            Return PartialView()
        End Function

        <HttpGet()> _
        Function CopyGroupRights() As ActionResult

            ' Two lists are built from the same groups so each dropdown keeps its own selection.
            ViewData("GroupsFrom") = New SelectList(CAREDataRepository.Entities.Groups.ToList, "ID", "Name", "")
            ViewData("GroupsTo") = New SelectList(CAREDataRepository.Entities.Groups.ToList, "ID", "Name", "")

            Return PartialView()
        End Function

        <HttpPost()> _
        Function CopyGroupRights(groupNameFrom As Integer, groupNameTo As Integer) As ActionResult
            Dim dbUtil As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
            Dim FromGroup As New SqlParameter("intFromGroup", groupNameFrom)
            Dim ToGroup As New SqlParameter("intToGroup", groupNameTo)
            ' Both parameters are group IDs, posted as the values of the two dropdowns built in
            ' the GET action, and the whole copy runs in one stored procedure.
            dbUtil.ExecuteProcedure("spCopyGroupRights", FromGroup, ToGroup)

            Return Content(True)
        End Function
#End Region

    End Class
End Namespace
