' Manages user accounts in the Utilities area. Before each action it builds a data repository and
' a user repository bound to the signed-in user's name, then fills shared view data with division
' and group lists and rights objects. Create and Update write audit-log rows through the entity
' context around the base class's create and update. Division assignments arrive as
' comma-separated ID strings and are added to UserRepository.SelectedDivisions, which
' UpdateDivisions then applies. Membership supplies lockout status for Show, and small JSON or
' text actions serve password strength, duplicate-logon checks and lock removal.
Imports System.Web.Mvc
Imports System.Web.Routing
Imports System.Web.Security
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.SecureRepository

Namespace CAREWeb.Areas.UtilitiesArea.Controllers

Public Class UserController
    Inherits EntityController(Of CAREData.User)
    ''' <summary>
    ''' Set afresh in OnActionExecuting on every request, so every action depends on that method
    ''' having run first.
    ''' </summary>
    Public UserRepository As UserRepository

    ''' <summary>
    ''' Always 0; after a create, the new ID is read from the record that the repository's Create
    ''' returns.
    ''' </summary>
    Public Overrides Function GetNewID() As Integer
        Return 0
    End Function

    ''' <summary>
    ''' The repositories and the primary repository are set before MyBase.OnActionExecuting runs, so
    ''' the base class already finds them in place.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
        Me.CAREDataRepository = New CAREData.CAREDataRepository(Me._CAREContext, User.Identity.Name)
        Me.UserRepository = New UserRepository(Me.CAREDataRepository.Entities, User.Identity.Name)
        Me.SetPrimaryRepository(Me.UserRepository)
        Dim Divisions = Me.CAREDataRepository.Divisions()
        Dim Groups = Me.CAREDataRepository.Groups()

        ViewData("ASPPassword") = ""

        'Initialize a new SelectList to be populated below and add to ViewData
        ViewData("DivisionID") = New SelectList(Divisions, "ID", "Name", "")
        ViewData("AllowedUserDivisions") = New SelectList(Divisions, "ID", "Name", "")
        ' Division ID 0 is left out of the available list but stays in the other two lists.
        ViewData("AvailableUserDivisions") = New SelectList(Divisions.Where(Function(d) d.ID <> 0), "ID", "Name", "")

        'Membership rights; also used for restrict user Division rights selector
        ViewData("ShowAllowedDivision") = MyBase.CAREDataRepository.SecurityRepository.FindObjectRights("AllDivisionsForm") 'Passes a boolean; if True, then current user rights view of all divisions allowed
        ViewData("UserRestrictedRightsObj") = MyBase.CAREDataRepository.SecurityRepository.FindObjectRights("UserRestrictedRightsForm") 'Passes a SingleObjectRights object to View

        ViewData("Groups") = New SelectList(Groups, "ID", "Name", "")

        MyBase.OnActionExecuting(filterContext)
    End Sub

    Function Index() As ActionResult
        Return View()
    End Function
    
    ''' <summary>
    ''' When entityRecord is given, userRecord is that same object cast to User, so binding changes
    ''' the caller's record in place.
    ''' </summary>
    Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object
        Dim userRecord As User
        If entityRecord IsNot Nothing Then
            userRecord = CType(entityRecord, User)
        Else
            userRecord = New User
        End If
        ' Only these listed fields are copied from the form; TryUpdateModel records failures in
        ' ModelState and returns False instead of throwing.
        TryUpdateModel(userRecord, New String() {"FirstName", "LastName", "GroupID", "DivisionID", "DivisionAdmin", "Logon", "Password", "PasswordDate", "ForcePasswordChange", "PasswordExpirationDays", "PasswordExpirationDate", "Inactive", "Email", "SMSCaseloadOnly", "LoggedIn"}, form.ToValueProvider)

        ' This replaces any posted PasswordDate: with 90 expiration days the date becomes today
        ' plus 90, and with 0 or a negative value it becomes today.
        If userRecord.PasswordExpirationDays > 0 Then
            userRecord.PasswordDate = DateAdd(DateInterval.Day, userRecord.PasswordExpirationDays, Today)
        Else
            userRecord.PasswordDate = Today
        End If
        ' Expected as comma-separated IDs, such as "3,7", which adds 3 and 7; Int32.Parse throws
        ' on a token that is not a number, including the empty token in "3,,7".
        Dim UserDivision = form("UserDivision")

        If entityRecord IsNot Nothing Then
            'Add Division to user selection list in repository if one is selected in the view
            If UserDivision IsNot Nothing And UserDivision <> "" Then
                For Each div As String In UserDivision.Split(","c)
                    Me.UserRepository.SelectedDivisions.Add(Int32.Parse(div))
                Next
            End If

            userRecord.ID = entityRecord.id
        End If

        Return userRecord
    End Function
    
    ''' <summary>
    ''' Gives the empty Add form an empty locked-process list, the two password options and "Add"
    ''' mode before the base Add renders it.
    ''' </summary>
    Public Overrides Function Add() As System.Web.Mvc.ActionResult
        ViewData("LockedProcesses") = New List(Of CAREData.UserSecurity_LockedProcessesItem)
        ViewData("RequireStrongPswd") = Me.UserRepository.RequireStrongPswdOption()
        ViewData("PswdChangeDays") = Me.UserRepository.PasswordExpirationDaysOption()
        ViewData("Divisions") = New SelectList(Me.CAREDataRepository.Divisions, "ID", "Name", "")
        ViewData("Mode") = "Add"
        Return MyBase.Add()
    End Function

    ''' <summary>
    ''' The lock status changes only when the form posts InitialLogon, and it uses the IsLockedOut
    ''' checkbox value for that logon.
    ''' </summary>
    Public Overrides Function Update(ByVal id As Integer, ByVal form As System.Web.Mvc.FormCollection) As System.Web.Mvc.ActionResult
        If form("InitialLogon") <> "" Then
            Me.UserRepository.UpdateLockedStatus(form("InitialLogon"), Global.CAREWeb.Utilities.GetCheckboxValue(form("IsLockedOut")))
        End If

        Dim logon As String = form("Logon")
        Dim divisionId As String = form("DivisionID_Criteria")
        Dim firstName As String = form("FirstName")
        Dim lastName As String = form("LastName")
        Dim groupId As String = form("GroupID")
        ' CInt throws if DivisionID_Criteria or GroupID is empty or not numeric. The audit row is
        ' written before MyBase.Update runs, so it does not depend on that call's outcome.
        Me.CAREDataRepository.Entities.AuditLogUser_Update(id, logon, CInt(divisionId), firstName, lastName, CInt(groupId), Me.CAREDataRepository.UserID)

        ' The base update receives the form's UserID field rather than the route id.
        Return MyBase.Update(CInt(form("UserID")), form)
    End Function

    <HttpGet()> _
    Overrides Function Show(ByVal id As Integer) As ActionResult
        ' Show needs a membership user for selectedUser.Logon; Membership.GetUser returns Nothing
        ' when none exists, and reading IsLockedOut then throws.
        Dim selectedUser = Me.UserRepository.Find(id)

        Dim Divisions = Me.CAREDataRepository.Divisions()
        Dim Groups = Me.CAREDataRepository.Groups()
        Dim LockedProcesses = Me.UserRepository.LockedProcesses(id)

        Dim userSecurity = Membership.GetUser(selectedUser.Logon)
        ViewData("IsLockedOut") = userSecurity.IsLockedOut
        ViewData("Divisions") = New SelectList(Divisions, "ID", "Name", "")
        ViewData("Groups") = New SelectList(Groups, "ID", "Name", "")
        ViewData("LockedProcesses") = LockedProcesses
        ViewData("Mode") = "Edit"
        ViewData.Model = selectedUser

        ' Joins divisions to this user's UserDivisions rows to get the divisions already assigned.
        Dim allDivisions = (From d In Divisions
                            Join ud In Me.CAREDataRepository.Entities.UserDivisions
                            On d.ID Equals ud.DivisionID
                            Select d, ud
                            Where ud.UserID = id).Select(Function(c) c.d)

        Dim nonAllowedDivisions = Divisions.Except(allDivisions)
        ' Here AllowedUserDivisions becomes a plain ID string such as "2,5", replacing the
        ' SelectList set in OnActionExecuting, while the remaining divisions go out as a
        ' MultiSelectList.
        ViewData("AllowedUserDivisions") = String.Join(",", allDivisions.ToList.Select(Function(e) e.ID))
        ViewData("AvailableUserDivisions") = New MultiSelectList(nonAllowedDivisions.ToList, "ID", "Name", "")

        'Membership Rights
        ViewData("RequireStrongPswd") = Me.UserRepository.RequireStrongPswdOption()

        Return MyBase.View("Show", selectedUser)
    End Function

    <HttpPost()> _
    Overrides Function Create(ByVal form As System.Web.Mvc.FormCollection) As ActionResult
        SetClientSideValidations()

        Dim result As New Object
        Dim Entity As User
        Try
            ' If creating the blank entity raises validation errors, they are recorded and the
            ' call is retried with CancelValidation set, which is reset at once so only this retry
            ' skips validation.
            Entity = Me.RepositoryInterface.[New]()
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, Me.PrimaryRepository)
            Me.PrimaryRepository.SecurityValidations.CancelValidation = True
            Entity = Me.RepositoryInterface.[New]()
            Me.PrimaryRepository.SecurityValidations.CancelValidation = False
        End Try

        result = Entity
        ' BindModel gets a non-Nothing record here, so posted UserDivision IDs are added to
        ' SelectedDivisions too.
        result = Me.BindModel(result, form)
        Dim newID As Integer = 0
        Try
            result = Me.RepositoryInterface.Create(result)
            newID = result.ID
            ' The audit insert runs only after Create succeeds, because it needs the new ID.
            Me.CAREDataRepository.Entities.AuditLogUser_Insert(newID, Me.CAREDataRepository.UserID)
            Me.DisplayNotice(CreateSuccessMessage)
            Return MyBase.RedirectToAction("Show", New With {.id = newID})
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, Me.PrimaryRepository)
            Dim errorMessage As String = ex.Message
            Me.DisplayNotice(errorMessage)
            ' The Add view is re-rendered directly instead of redirecting, so the lists that Add
            ' normally supplies are filled again here.
            ViewData("Divisions") = New SelectList(Me.CAREDataRepository.Divisions, "ID", "Name", "")
            ViewData("LockedProcesses") = New List(Of CAREData.UserSecurity_LockedProcessesItem)
            ViewData("RequireStrongPswd") = Me.UserRepository.RequireStrongPswdOption()
            Return View("Add", result)
        Catch ex As Exception
            ViewData("ErrorSummary") = ex.Message
            Dim errorMessage As String = ex.Message
            Me.DisplayNotice(errorMessage)
            ViewData("Divisions") = New SelectList(Me.CAREDataRepository.Divisions, "ID", "Name", "")
            ViewData("LockedProcesses") = New List(Of CAREData.UserSecurity_LockedProcessesItem)
            ViewData("RequireStrongPswd") = Me.UserRepository.RequireStrongPswdOption()
            Return View("Add", result)
        End Try
    End Function

    Function ShowSearch() As ActionResult
        Return View("_Search")
    End Function

    Function Search(Name As String, UserName As String) As ActionResult
        Dim userList = Me.UserRepository.Search(Name, UserName)
        Return View("_SearchResults", userList)
    End Function

    ''' <summary>
    ''' Items is a comma-separated list of locks. String.Split always returns at least one element,
    ''' so a single item takes the ElseIf branch. The reply holds the user's refreshed
    ''' locked-process list.
    ''' </summary>
    Function DeleteLock(Items As String, SelectedUserID As Integer) As JsonResult
        Dim tokens = Items.Split(","c)
        If tokens.Length > 1 Then
            For Each Item As String In tokens
                UserRepository.DeleteLock(Item)
            Next
        ElseIf tokens.Length > 0 Then
            UserRepository.DeleteLock(tokens(0))
        End If

        Dim lockProcesses = UserRepository.LockedProcesses(SelectedUserID)

        Return Json(New With {.result = lockProcesses}, JsonRequestBehavior.AllowGet)
    End Function

    <HttpPost()>
    Function Deleteold(ByVal userID As Integer) As ActionResult
        Dim selectedUser = Me.UserRepository.Find(userID)
        Me.UserRepository.Delete(selectedUser)
        Return View("Index")
    End Function

    <HttpGet()>
    Function PasswordStrength(ByVal password As String) As JsonResult
        ' The repository's integer score goes back to the client as pswdStrength.
        Dim intScore As Integer = UserRepository.PasswordStrength(password)
        Return Json(New With {.pswdStrength = intScore}, JsonRequestBehavior.AllowGet)
    End Function

    <HttpGet()>
    Function UserExists(ByVal logon As String, ByVal id As Integer) As ActionResult
        ' Returns "true" only when a different user owns the logon: if user 12 holds "jdoe", id 12
        ' gets "false" and id 15 gets "true".
        Dim AnotherUser = Me.UserRepository.Entities.Users.Where(Function(u) u.Logon = logon).FirstOrDefault
        If AnotherUser IsNot Nothing AndAlso AnotherUser.ID <> id Then
            Return Content("true")
        Else
            Return Content("false")
        End If
    End Function

    <HttpGet()> _
    Function DivisionSelector(userID As Integer?, divisionID As Integer?, GroupID As Integer?, Logon As String, FirstName As String, LastName As String) As ActionResult
        ' Splits all divisions into those assigned to userID and the rest, and echoes the user's
        ' form fields into ViewData so the selector view can carry them along.
        Dim allDivisions = CAREDataRepository.Divisions()
        Dim allowedDivisions = (From d In allDivisions
                            Join ud In Me.CAREDataRepository.Entities.UserDivisions
                            On d.ID Equals ud.DivisionID
                            Select d, ud
                            Where ud.UserID = userID).Select(Function(c) c.d)
        Dim availableDivisions = allDivisions.Except(allowedDivisions)

        ViewData("AllowedUserDivisions") = New MultiSelectList(allowedDivisions.ToList, "ID", "Name", "")
        ViewData("AvailableUserDivisions") = New MultiSelectList(availableDivisions.ToList, "ID", "Name", "")
        ViewData("userID") = userID
        ViewData("divisionID") = divisionID
        ViewData("GroupID") = GroupID
        ViewData("Logon") = Logon
        ViewData("FirstName") = FirstName
        ViewData("LastName") = LastName

        Return View()
    End Function

    <HttpGet()> _
    Function RestrictRightsSelector(userID As Integer) As ActionResult
        ' Looks up the user only to show the name and ID in the _RightsRestriction partial view.
        Dim selectedUser = UserRepository.Find(userID)
        ViewData("FirstName") = selectedUser.FirstName
        ViewData("LastName") = selectedUser.LastName
        ViewData("UserID") = userID

        Return View("_RightsRestriction")
    End Function

    ''' <summary>
    ''' If no user exists with this id, one is created from the form first, and then the divisions
    ''' are applied to the record returned by Create. Otherwise the divisions are applied to the
    ''' existing user. Either way, the JSON reply carries the user's ID.
    ''' </summary>
    Function UpdateDivisions(id As Integer, form As FormCollection) As JsonResult
        ' Comma-separated division IDs. When this is Nothing, no IDs are added, and
        ' UpdateDivisions applies whatever SelectedDivisions already holds.
        Dim divisionString = form("AllowedUserDivisions")
        Dim userRecord = UserRepository.Find(id)
        If userRecord Is Nothing Then
            Try
                userRecord = New User With {.ID = id}
                ' Because the record is not Nothing, BindModel also adds the form's UserDivision
                ' IDs before the AllowedUserDivisions IDs are added below.
                userRecord = BindModel(userRecord, form)
                userRecord = Me.RepositoryInterface.Create(userRecord)
                If divisionString IsNot Nothing Then
                    For Each div As String In divisionString.Split(","c)
                        Me.UserRepository.SelectedDivisions.Add(Int32.Parse(div))
                    Next
                End If

                UserRepository.UpdateDivisions(userRecord.ID)
            Catch ex As ModelValidationException
                Dim validationException = ex
                Throw
            End Try
        Else
            If divisionString IsNot Nothing Then
                For Each div As String In divisionString.Split(","c)
                    Me.UserRepository.SelectedDivisions.Add(Int32.Parse(div))
                Next
            End If
            Try
                UserRepository.UpdateDivisions(id)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Throw
            End Try
        End If

        'Send back json with the id of the User record
        Return Json(New With {.userID = userRecord.ID}, JsonRequestBehavior.AllowGet)
    End Function
End Class

End Namespace
