' Serves the security utility screens: group permission views, granting, revoking and toggling
' rights, license updates, active-user counts, a user settings partial, and deleting users and
' groups. Before any action runs, OnActionExecuting builds a CAREDataRepository for the signed-in
' user and takes the security-right, group and user repositories from it, so every action reads
' and writes through that per-request chain. Index, Permissions and UpdateLicense share
' SetPermissionsInfoToviewData and SetLicenseInfoToViewData to fill ViewData, while several
' actions return short JSON or plain-text answers for client script. The active-user count is kept
' in the shared CAREData.GlobalVariables, so it outlives a single request. DeleteGroup saves
' through the controller's SaveChanges, which first sets the database user context.
Imports System.Data.Common
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports System.Web.Security
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.UtilitiesArea.Controllers

    Public Class SecurityController
        Inherits SecureController


#Region "Constructors"
        ''' <summary>
        ''' These repositories are assigned anew in OnActionExecuting for every request, so they are
        ''' only usable inside an action, never before that handler has run.
        ''' </summary>
        Public CAREDataRepository As CAREDataRepository
        Public SecurityRightRepository As SecurityRightRepository
        Public GroupRepository As GroupRepository
        Public UserRepository As UserRepository

#End Region

        ''' <summary>
        ''' Passing the signed-in user's name lets the repository attribute its work to that user.
        ''' UserRepository becomes the primary repository, which is the one
        ''' UpdateViewRightsAfterLicenseRenewal reaches through PrimaryRepository. The base handler
        ''' runs only after all repositories exist.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            SecurityRightRepository = CAREDataRepository.SecurityRightRepository()
            GroupRepository = CAREDataRepository.GroupRepository()
            UserRepository = CAREDataRepository.UserRepository()
            SetPrimaryRepository(UserRepository)

            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' Update the viewing rights of the app objects after a license renewal.
        ''' </summary>
        Protected Sub UpdateViewRightsAfterLicenseRenewal()
            ' The same list feeds both the update and the read-back below, so the rights shown in
            ' ViewData cover exactly the objects just refreshed.
            Dim listOfObjectNames As New List(Of String)
            listOfObjectNames.Add("FamilyForm")
            listOfObjectNames.Add("FamilyDashboardForm")
            listOfObjectNames.Add("ChildForm")
            listOfObjectNames.Add("ProviderForm")
            listOfObjectNames.Add("ScheduleForm")
            listOfObjectNames.Add("AttendanceEntryForm")
            listOfObjectNames.Add("AttendanceEntryForm_Daily")
            listOfObjectNames.Add("AttendanceEntryForm_ChildListing")
            listOfObjectNames.Add("AttendanceEntryForm_MonthAndClassroom")
            listOfObjectNames.Add("AttendanceHistoryForm")
            listOfObjectNames.Add("AttendanceHistoryForm_Daily")
            listOfObjectNames.Add("AttendanceSheetReport")
            listOfObjectNames.Add("AttendanceSheetStatusForm")
            listOfObjectNames.Add("ProviderPaymentEntryForm")
            listOfObjectNames.Add("ProviderPaymentEntry_MultipleForm")
            listOfObjectNames.Add("ProviderPaymentQueueForm")
            listOfObjectNames.Add("VoucherHistoryForm")
            listOfObjectNames.Add("CheckRegisterForm")
            listOfObjectNames.Add("FamilyFeeEntryForm")
            listOfObjectNames.Add("FamilyFeeQueueForm")
            listOfObjectNames.Add("FamilyFeeHistoryForm")
            listOfObjectNames.Add("CashReceiptEntryForm")
            listOfObjectNames.Add("FormMenu")
            listOfObjectNames.Add("ReportMenu")
            listOfObjectNames.Add("UtilityMenu")
            listOfObjectNames.Add("SetupMenu")
            listOfObjectNames.Add("ProviderPaymentMenu")
            listOfObjectNames.Add("FamilyFeeMenu")
            listOfObjectNames.Add("AttendanceTrackingMenu")
            listOfObjectNames.Add("SecurityUserForm")
            listOfObjectNames.Add("SetupOptionsForm")
            listOfObjectNames.Add("SetupCustomPropertyForm")
            listOfObjectNames.Add("Utilities_ArchiveForm")
            listOfObjectNames.Add("Utilities_UpdateForm")
            listOfObjectNames.Add("TransferSpecialistForm")
            listOfObjectNames.Add("ComplianceTaskBatchForm")
            listOfObjectNames.Add("ClearPPQLockForm")
            listOfObjectNames.Add("ProgramTransferForm")
            listOfObjectNames.Add("SMSUtilityForm")
            listOfObjectNames.Add("Family9600QueueForm")
            listOfObjectNames.Add("8501LockQueueForm")

            ' The update comes before the read so that ViewData("ApplicationSecurity") reflects
            ' the renewed view rights rather than the old ones.
            PrimaryRepository.SecurityRepository.UpdateObjectsViewRights(listOfObjectNames)
            ViewData("ApplicationSecurity") = PrimaryRepository.SecurityRepository.FindAllObjectRights(listOfObjectNames)

        End Sub

        <HttpGet>
        Function UserSettings(id As Integer) As ActionResult
            ' An id with no matching user leaves userRecord as Nothing, and the Logon lookup below
            ' then throws a NullReferenceException.
            Dim userRecord As CAREData.User = CAREDataRepository.Entities.Users.FirstOrDefault(Function(u) u.ID = id)
            Dim allDivisions As New List(Of CAREData.Division) (From d In CAREDataRepository.Entities.Divisions Select d)
            Dim allGroups As New List(Of CAREData.Group) (From d In CAREDataRepository.Entities.Groups Select d)
            Dim ASPUser As MembershipUser = Membership.GetUser(userRecord.Logon)
            ViewData("ASPPassword") = String.Empty
            ViewData("Divisions") = New SelectList(allDivisions, "ID", "Name", "")
            ViewData("Groups") = New SelectList(allGroups, "ID", "Name", "")

            ViewData.Model = userRecord
            ' Divisions linked to the user through UserDivisions rows; Except then yields every
            ' other division, giving the allowed and available lists for the two multi-select
            ' boxes.
            Dim AllowedUsers = (From d In CAREDataRepository.Entities.Divisions
                                Join ud In CAREDataRepository.Entities.UserDivisions On d.ID Equals
                                    ud.DivisionID
                                Where ud.UserID = id
                                Select d)
            Dim NonAllowedUsers = CAREDataRepository.Entities.Divisions.Except(AllowedUsers)

            ViewData("AllowedUserDivisions") = New MultiSelectList(AllowedUsers.ToList(), "ID", "Name", "")
            ViewData("AvailableUserDivisions") = New MultiSelectList(NonAllowedUsers.ToList(), "ID", "Name", "")
            Return PartialView()
        End Function

        ''' <summary>
        ''' Answers with the text True or False. Validation errors are recorded through
        ''' ProcessValidationErrors first, while any other exception just yields False.
        ''' </summary>
        <HttpPost>
        Public Function GrantAll(groupName As String) As ActionResult
            Try
                SecurityRightRepository.GrantAllRights(groupName)
                Return Content(True)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, SecurityRightRepository)
                Return Content(False)
            Catch ex As Exception
                Return Content(False)
            End Try
        End Function

        <HttpGet>
        Function Groups() As ActionResult
            ' The groups' own fields: their users and rights lead back to the group, which the serializer refuses.
            Return Json(GroupRepository.List().Select(Function(g) New With {g.ID, g.Name, g.DisplayLicenseExpirationNotice}), "text/json", JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Default page for Security mechanism
        ''' </summary>
        ''' <returns>Index page for security using role based approach</returns>
        <HttpGet>
        Function Index() As ActionResult
            ' An empty group name makes SetPermissionsInfoToviewData fall back to the first group.
            ' Whatever the outcome, the Index view is returned; a validation failure leaves an
            ' empty Users list so the view still has one to render.
            Try

                SetPermissionsInfoToviewData("")
                SetLicenseInfoToViewData()
                ViewData("UserAgent") = Request.Headers("User-Agent")

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, SecurityRightRepository)
                ProcessValidationErrors(ex, UserRepository)
                ViewData("Users") = New List(Of User)()
            Catch ex As Exception
                ProcessSystemError(ex)
            End Try
            Return View()
        End Function

        ''' <summary>
        ''' Redraws only the GroupPermissions partial for the chosen group, reusing the same
        ''' ViewData filling that Index does.
        ''' </summary>
        <HttpGet>
        Function Permissions(groupName As String) As ActionResult
            SetPermissionsInfoToviewData(groupName)
            Return PartialView("GroupPermissions")
        End Function

        ''' <summary>
        ''' Mirrors GrantAll: the text True on success, False on any failure, with validation errors
        ''' recorded first.
        ''' </summary>
        <HttpPost>
        Public Function RevokeAll(groupName As String) As ActionResult
            Try
                SecurityRightRepository.RevokeAllRights(groupName)
                Return Content(True)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, SecurityRightRepository)
                Return Content(False)
            Catch ex As Exception
                Return Content(False)
            End Try
        End Function

        ''' <summary>
        ''' FindByGroup takes a group name, so the group is first looked up by ID to obtain it. On
        ''' any failure the message, whether a right was found, the object ID and the group name go
        ''' into TempData("notice"), and the view is still rendered with whatever securityObject
        ''' holds.
        ''' </summary>
        <HttpPost>
        Public Function ToggleProperty(ObjectID As Integer, propertyType As String, GroupID As Integer) As ActionResult
            Dim securityGroup As Group = GroupRepository.Find(GroupID)
            ' Starting with an empty SecurityRight gives the view a model when FindByGroup throws;
            ' if FindByGroup returns Nothing instead, the notice reports False for the found flag.
            Dim securityObject As New SecurityRight
            Try
                securityObject = SecurityRightRepository.FindByGroup(ObjectID, securityGroup.Name)
                SecurityRightRepository.ToggleRight(securityObject, propertyType)
                ViewData("propertyType") = propertyType
            Catch ex As Exception
                TempData("notice") = ex.Message + " securityObject Found: " + (securityObject IsNot Nothing).ToString() +
                                     " group name and objectID =" + ObjectID.ToString() + " " + securityGroup.Name
            End Try

            Return View(securityObject)
        End Function

        <HttpPost>
        Function UpdateLicense(form As FormCollection) As ActionResult
            ViewData("LicenseNo") = form("LicenseNo")
            Try
                SecurityRightRepository.UpdateLicense(form("LicenseNo"))
                UpdateViewRightsAfterLicenseRenewal()
                TempData("notice") = "The license has been successfully updated!"
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, SecurityRightRepository)
            Catch ex As Exception
            End Try

            SetPermissionsInfoToviewData("")
            SetLicenseInfoToViewData()
            Return View("Index")
        End Function

        ''' <summary>
        ''' Users of the named group, inactive ones included only when showInactiveUsers is True,
        ''' returned as JSON for GET requests.
        ''' </summary>
        <HttpGet>
        Function Users(groupName As String, showInactiveUsers As Boolean) As ActionResult
            ViewData("Users") = UserRepository.GetUsersByRole(groupName, showInactiveUsers)
            Return Json(ViewData("Users"), "text/json", JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' The global count is queried only while it is 0, so after the first load it stays cached
        ''' until GetCurrentActiveUsers refreshes it. The expiration date is derived from the stored
        ''' license number through DecryptExpirationDate.
        ''' </summary>
        Private Sub SetLicenseInfoToViewData()
            If CAREData.GlobalVariables.CurrentActiveUsers = 0 Then
                CAREData.GlobalVariables.CurrentActiveUsers = CAREDataRepository.Entities.CountCurrentUsers.FirstOrDefault()
                CAREData.GlobalVariables.CurrentActiveUsers = DefaultIfEmpty(CAREData.GlobalVariables.CurrentActiveUsers, 0)
            End If

            ViewData("LicenseNo") = SecurityRightRepository.GetLicenseNumber()
            ViewData("MaxActiveUsers") = GetMaxUsers()
            ViewData("ExpirationDate") = DecryptExpirationDate(ViewData("LicenseNo").ToString())
            ViewData("CurrentActiveUsers") = CAREData.GlobalVariables.CurrentActiveUsers
        End Sub

        ''' <summary>
        ''' Refreshes the shared count, but the value returned comes from a second CountCurrentUsers
        ''' query.
        ''' </summary>
        <HttpGet>
        Function GetCurrentActiveUsers() As ActionResult
            CAREData.GlobalVariables.CurrentActiveUsers = CAREDataRepository.Entities.CountCurrentUsers.FirstOrDefault()
            Return Content(CAREDataRepository.Entities.CountCurrentUsers.FirstOrDefault())
        End Function

        ''' <summary>
        ''' The limit counts as reached when the maximum is at most the current count: a maximum of
        ''' 10 with 10 current users gives True, with 9 gives False. The maximum is re-read through
        ''' GetMaxUsers on every call and stored in GlobalVariables.
        ''' </summary>
        <HttpGet>
        Public Function MaxActiveUsersReached(Optional userID As Integer = 0) As JsonResult
            GlobalVariables.MaxActiveUsers = CInt(GetMaxUsers())
            CAREData.GlobalVariables.CurrentActiveUsers = CAREData.GlobalVariables.CurrentActiveUsers

            Dim reacheMax As Boolean = GlobalVariables.MaxActiveUsers <= CAREData.GlobalVariables.CurrentActiveUsers
            Return Json(
             (New With {.maxActiveUsersReached = reacheMax, .maxActiveUsers = GlobalVariables.MaxActiveUsers, .currentActiveUsers = CAREData.GlobalVariables.CurrentActiveUsers}),
                "text/json", JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Fill various ViewData lists with permissions infromation
        ''' </summary>
        Private Sub SetPermissionsInfoToviewData(groupName As String)
            ' Groups with DisplayLicenseExpirationNotice set get a marker in their display text,
            ' so a group named Admin shows as "Admin         |License Notification" while its
            ' Value stays its ID. An empty or Nothing name falls back to the name of whichever
            ' group Take(1) returns. Permissions are then loaded once with an empty category and
            ' once for each category code.
            Dim groupName_ As String
            Dim groupList As List(Of Group) = GroupRepository.List()
            Dim ds As IEnumerable(Of SelectListItem) = groupList.Select(Function(i) New SelectListItem With
                                                                   {
                                                                       .Value = i.ID,
                                                                       .Text = If(i.DisplayLicenseExpirationNotice = False, i.Name, i.Name.ToString() + "         |License Notification")
                                                                   })
            If String.IsNullOrEmpty(groupName) Then
                groupName_ = CAREDataRepository.Entities.Groups.Take(1).Select(Function(r) r.Name).FirstOrDefault()
            Else
                groupName_ = groupName
            End If

            ViewData("username") = User.Identity.Name
            ViewData("Group") = groupName_
            ViewData("Groups") = groupList
            ViewData("Groups_Display") = ds
            ViewData("Users") = UserRepository.GetUsersByRole(groupName_, False)
            ViewData("Permissions") = CAREDataRepository.SecurityRepository.GetPermissions(groupName_, "")
            ViewData("DataPermissions") = CAREDataRepository.SecurityRepository.GetPermissions(groupName_, "DATA")
            ViewData("FormPermissions") = CAREDataRepository.SecurityRepository.GetPermissions(groupName_, "FORM")
            ViewData("MenuPermissions") = CAREDataRepository.SecurityRepository.GetPermissions(groupName_, "MENU")
            ViewData("ReportPermissions") = CAREDataRepository.SecurityRepository.GetPermissions(groupName_, "REPORT")
            ViewData("SetupPermissions") = CAREDataRepository.SecurityRepository.GetPermissions(groupName_, "SETUP")
            ViewData("UtilityPermissions") = CAREDataRepository.SecurityRepository.GetPermissions(groupName_, "UTILITY")
        End Sub

        ''' <summary>
        ''' Returns {test: "1"} whatever userName is given.
        ''' </summary>
        <HttpGet>
        Function UserExists(userName As String) As ActionResult
            Return Json((New With {.test = "1"}), "text/json", JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' The audit entry is written before the user row is deleted and saved. The membership
        ''' account is removed only after that save succeeds, because any failure returns from the
        ''' Catch first.
        ''' </summary>
        <HttpPost>
        Function DeleteUser(id As Integer) As ActionResult
            Dim strReturn As String
            Dim userName As String
            Try
                Dim userRecord As User = CAREDataRepository.Entities.Users.FirstOrDefault(Function(u) u.ID = id)
                userName = userRecord.Logon
                CAREDataRepository.Entities.AuditLogUser_Delete(id, CAREDataRepository.UserID)
                CAREDataRepository.Entities.DeleteObject(userRecord)
                CAREDataRepository.Entities.SaveChanges()
                strReturn = "true"
            Catch
                ' -- this is ok because for now the only reason a user can't be deleted
                '    is that it is a reference in Audit_log. Set Status to Inactive instead
                Return Content("User has added data to system and cannot be deleted.")
            End Try

            Membership.DeleteUser(userName)

            Return Content(strReturn)
        End Function

        ''' <summary>
        ''' The group's security rights are marked for deletion together with the group, so a single
        ''' SaveChanges removes them all or, on failure, none of them; any failure returns the
        ''' assigned-users message.
        ''' </summary>
        <HttpPost>
        Function DeleteGroup(id As Integer) As ActionResult
            Dim groupName As String
            Dim strReturn As String
            Try
                Dim groupRecord As Group = CAREDataRepository.Entities.Groups.FirstOrDefault(Function(g) g.ID = id)
                Dim lst As List(Of SecurityRight) _
                        = (From g In CAREDataRepository.Entities.SecurityRights Where g.GroupID = id).ToList()
                For Each rec As SecurityRight In lst
                    CAREDataRepository.Entities.DeleteObject(rec)
                Next
                groupName = groupRecord.Name
                CAREDataRepository.Entities.DeleteObject(groupRecord)
                SaveChanges()
                strReturn = "true"
            Catch
                Return Content("One or more users are assigned to this group.  Please remove all users before deleting the group.")
            End Try

            Return Content(strReturn)
        End Function

        ''' <summary>
        ''' Renders its view with no model or ViewData of its own.
        ''' </summary>
        Function GroupRightCriteria() As ActionResult
            Return View()
        End Function

        ''' <summary>
        ''' Runs spSetUserContextInfo with the repository's UserID on the entity connection's
        ''' underlying store connection, then saves. Opening the EntityConnection explicitly keeps
        ''' it open, so the context function and the save use the same database session. Exceptions
        ''' are rethrown unchanged, and the connection is closed in Finally whether the save
        ''' succeeds or not.
        ''' </summary>
        Protected Sub SaveChanges()
            Dim entityConnection As EntityConnection =
                    CType(CAREDataRepository.Entities.Connection, EntityConnection)
            Dim connection As DbConnection = entityConnection.StoreConnection

            Try
                Dim command As DbCommand = connection.CreateCommand()
                command.CommandText = "SELECT * FROM ""spSetUserContextInfo""(""criUserID"" => @criUserID)"
                command.CommandType = CommandType.Text
                ' Npgsql parameter matching the @criUserID placeholder; the => syntax in the
                ' command text is PostgreSQL's named-argument form.
                command.Parameters.Add(New Npgsql.NpgsqlParameter("criUserID", CAREDataRepository.UserID))
                entityConnection.Open()
                command.ExecuteNonQuery()
                CAREDataRepository.Entities.SaveChanges()

            Catch ex As Exception
                Throw
            Finally
                entityConnection.Close()
            End Try

        End Sub

    End Class

End Namespace
