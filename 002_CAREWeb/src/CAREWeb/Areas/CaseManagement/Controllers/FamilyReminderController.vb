' Serves the case-management pages for a family's reminders. They add, edit, list, show and delete
' reminders, and assign compliance tasks to a reminder. Before any action runs, OnActionExecuting
' resolves the family ID from the request. It then builds every repository the actions use from
' one CAREDataRepository tied to the signed-in user. Add and Edit fill the ViewData keys that the
' reminder form reads. Create and Update post back to that form and, on success or failure, render
' the Edit or Add view directly instead of redirecting. TaskSelector and UpdateTasks split the
' full compliance task list into assigned and unassigned groups for the task selector view.
Imports System.Linq.Expressions
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Namespace CAREWeb.Areas.CaseManagement.Controllers
<Authorize>
Public Class FamilyReminderController
    Inherits SecureController

    ''' <summary>
    ''' Set afresh in OnActionExecuting before each action. The reminder repository is built for the
    ''' family ID resolved there.
    ''' </summary>
    Private _CAREDataRepository As CAREDataRepository
    Private _FamilyComplianceTaskRepository As FamilyComplianceTaskRepository
    Private _FamilyReminderRepository As FamilyReminderRepository
    Private _FamilyRepository As FamilyRepository

    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        _CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

        ' The family ID comes from the first source that yields a nonzero value, in this order:
        ' route parentId, query parentId, route familyID, query familyID. A missing value converts
        ' to 0, so the next source is tried. If all are missing, the reminder repository is built
        ' for family 0.
        Dim lFamilyID As Integer = filterContext.RouteData.Values("parentId")
        If lFamilyID = 0 Then lFamilyID = filterContext.HttpContext.Request.QueryString("parentId")
        If lFamilyID = 0 Then lFamilyID = filterContext.RouteData.Values("familyID")
        If lFamilyID = 0 Then lFamilyID = filterContext.HttpContext.Request.QueryString("familyID")
        _FamilyReminderRepository = _CAREDataRepository.FamilyReminderRepository(lFamilyID)
        _FamilyComplianceTaskRepository = _CAREDataRepository.FamilyComplianceTaskRepository
        _FamilyRepository = _CAREDataRepository.FamilyRepository

        SetPrimaryRepository(_FamilyReminderRepository)

        ViewData("UserName") = User.Identity.Name
        ViewData("SubFormSecurity") = _FamilyReminderRepository.ReturnSecurityRights()
    End Sub

    <HttpGet>
    Function Add(ByVal familyID As Integer) As ActionResult
        ' Starts the form with a blank reminder. Unlike Create and Edit, this action also puts the
        ' family's specialist ID into ViewData.
        Dim lFamilyReminder As New FamilyReminder
        'build the validators on the client side
        Dim lClientSideValidations As New List(Of ValidationBase)
        lClientSideValidations.AddRange(_FamilyReminderRepository.FamilyReminderValidator.ClientSideValidations)
        ViewData("ClientSideValidations") = lClientSideValidations

        Dim lFamily As Family = _FamilyRepository.Find(familyID)
        ViewData("FamilySpecialistID") = _FamilyReminderRepository.GetFamilySpecialistID(familyID)
        ViewData("FamilyID") = familyID
        ViewData("FamilyName") = IIf(lFamily IsNot Nothing, lFamily.PrimaryName, "")
        ViewData("SelectTasks") = "" 'default to blank, only used in the error trapping during create, but is needed by the view
        ViewData("ComplianceTaskError") = False
        ViewData("RequireDueDate") = _FamilyReminderRepository.RequireDueDateOpt()
        Return View("Add", lFamilyReminder)
    End Function

    <HttpPost>
    Function Create(ByVal familyID As Integer, ByVal form As FormCollection) As ActionResult
        'build the validators on the client side
        Dim lClientSideValidations As New List(Of ValidationBase)
        lClientSideValidations.AddRange(_FamilyReminderRepository.FamilyReminderValidator.ClientSideValidations)
        ViewData("ClientSideValidations") = lClientSideValidations
        'get family name
        Dim lFamily As Family = _FamilyRepository.Find(familyID)
        ViewData("FamilyName") = IIf(lFamily IsNot Nothing, lFamily.PrimaryName, "")
        ViewData("FamilyID") = familyID
        ViewData("SelectTasks") = form("SelectTasks")

        Dim lReminder As FamilyReminder
        Try
            ' ComplianceEntry arrives as a form string that CBool converts. If that conversion or
            ' NewReminder throws, the Add view is shown with only the error summary and no model.
            lReminder = _FamilyReminderRepository.NewReminder(CBool(form("ComplianceEntry")))
        Catch ex As Exception
            ViewData("ErrorSummary") = ex.Message
            Return View("Add")
        End Try
        'set the values directly from the create, include read only values
        lReminder.FamilyID = familyID
        ' Only these four properties are bound from the form. FamilyID is set from the route
        ' argument just above and is not in the list, so a posted FamilyID is ignored.
        If TryUpdateModel(lReminder, New String() {"SpecialistID", "DueDate", "CompletionDate", "Description"}, form.ToValueProvider()) Then
            Try
                ' The ID is assigned from GetNextID with the FamilyReviewID key before the
                ' repository call, so CreateReminder receives a reminder whose ID is already set.
                lReminder.ID = Global.CAREWeb.Utilities.GetNextID("FamilyReviewID")
                lReminder = _FamilyReminderRepository.CreateReminder(lReminder, form("SubmitFromAdd"))
                ViewData("ComplianceTaskError") = False
                ViewData("RequireDueDate") = _FamilyReminderRepository.RequireDueDateOpt()
                TempData("Notice") = "The reminder was successfully added to the family!"
                ' On success the Edit view is rendered at once with the reminder CreateReminder
                ' returned. The ViewData keys set here match the ones the Edit action sets.
                Return View("Edit", lReminder)
            Catch ex As Exception
                TempData("Notice") = ex.Message
                ViewData("ErrorSummary") = ex.Message
                'this is for when the COL is not checked and the daterange analysis throws an error
                ViewData("ComplianceTaskError") = True
                Return View("Add", lReminder)
            End Try
        Else
            ' A failed bind leaves its errors in ModelState and redisplays Add with the partly
            ' bound reminder.
            Return View("Add", lReminder)
        End If

    End Function

    <HttpPost>
    Function Delete(ByVal familyID As Integer, ByVal FamilyReminderID As Integer) As ActionResult
        Dim lFamilyReminder As FamilyReminder = _FamilyReminderRepository.Find(FamilyReminderID)
        _FamilyReminderRepository.Delete(lFamilyReminder)
        ' Returns plain text rather than a view.
        Return Content("The reminder was successfully deleted.")
    End Function

    <HttpGet>
    Function Edit(ByVal familyID As Integer, ByVal familyReminderID As Integer) As ActionResult
        Dim lFamilyReminder As FamilyReminder
        'build the validators on the client side
        Dim lClientSideValidations As New List(Of ValidationBase)
        Dim lFamily As Family = _FamilyRepository.Find(familyID)
        lClientSideValidations.AddRange(_FamilyReminderRepository.FamilyReminderValidator.ClientSideValidations)
        ViewData("ClientSideValidations") = lClientSideValidations

        ' Edit sets the same ViewData keys as Create, so the Edit view works whether it is reached
        ' from here or straight after a create.
        lFamilyReminder = _FamilyReminderRepository.Find(familyReminderID)
        ViewData("FamilyID") = familyID
        ViewData("FamilyName") = IIf(lFamily IsNot Nothing, lFamily.PrimaryName, "")
        ViewData("SelectTasks") = "" 'default to blank, only used in the error trapping during create, but is needed by the view
        ViewData("ComplianceTaskError") = False
        ViewData("RequireDueDate") = _FamilyReminderRepository.RequireDueDateOpt()
        Return View(lFamilyReminder)
    End Function

    Function List(ByVal familyID As Integer) As ActionResult
        ViewData("FamilyID") = familyID
        Return View()
    End Function

    Function ListContent(ByVal familyID As Integer) As ActionResult
        ViewData("FamilyID") = familyID
        Dim familyList As New List(Of FamilyReminder)
        ' List renders the page with only the family ID. This action renders the reminders
        ' themselves, turned into a List before the view gets them.
        Dim families = _FamilyReminderRepository.List(familyID).ToList
        familyList.AddRange(families)
        Return View(familyList)
    End Function

    <HttpGet>
    Function Show(ByVal familyID As Integer, ByVal familyReviewDateID As Integer) As ActionResult
        ViewData("FamilyID") = familyID

        Dim lFamily As Family = _FamilyRepository.Find(familyID)
        ViewData("FamilyName") = IIf(lFamily IsNot Nothing, lFamily.PrimaryName, "")

        Dim lFamilyReviewDate As FamilyReminder
        ' A failed lookup goes to ProcessSystemError, and a blank reminder is shown instead of an
        ' error page.
        Try
            lFamilyReviewDate = _FamilyReminderRepository.Find(familyReviewDateID)
        Catch ex As Exception
            ProcessSystemError(ex)
            lFamilyReviewDate = New FamilyReminder
        End Try
        Return View("Show", lFamilyReviewDate)
    End Function

    <HttpPost>
    Function Update(ByVal familyID As Integer, ByVal familyReminderID As Integer, ByVal form As FormCollection) As ActionResult
        'build the validators on the client side
        Dim lClientSideValidations As New List(Of ValidationBase)
        lClientSideValidations.AddRange(_FamilyReminderRepository.FamilyReminderValidator.ClientSideValidations)
        ViewData("ClientSideValidations") = lClientSideValidations
        'get family name
        Dim lFamily As Family = _FamilyRepository.Find(familyID)
        ViewData("FamilyID") = familyID
        ViewData("FamilyName") = IIf(lFamily IsNot Nothing, lFamily.PrimaryName, "")
        ViewData("Specialists") = _CAREDataRepository.Specialists
        ViewData("SelectTasks") = form("SelectTasks")


        'set the values directly from the create, include read only values
        Dim lFamilyReminder As New FamilyReminder
        ' Fields are copied by hand instead of bound. If Find throws, the Edit view gets the blank
        ' reminder created above. If a later step throws, it gets the loaded reminder with
        ' whatever fields were already applied. A blank or non-numeric SpecialistID makes CInt
        ' throw into that branch.
        Try
            lFamilyReminder = _FamilyReminderRepository.Find(familyReminderID)
            lFamilyReminder.SpecialistID = CInt(form("SpecialistID"))
            Dim newDueDate As Date
            ' An empty or unparseable DueDate clears the stored due date rather than keeping the
            ' old one.
            If Date.TryParse(form("DueDate"), newDueDate) Then
                lFamilyReminder.DueDate = newDueDate
            Else
                lFamilyReminder.DueDate = Nothing
            End If
            ' The completion date comes from CompletionDate if it parses, otherwise from
            ' CompletionDateCompliance, and is cleared if neither parses. For example, with
            ' CompletionDate blank and CompletionDateCompliance holding a valid date, the
            ' compliance date is saved.
            If Date.TryParse(form("CompletionDate"), newDueDate) Then
                lFamilyReminder.CompletionDate = newDueDate
            ElseIf Date.TryParse(form("CompletionDateCompliance"), newDueDate) Then
                lFamilyReminder.CompletionDate = newDueDate
            Else
                lFamilyReminder.CompletionDate = Nothing
            End If
            lFamilyReminder.Description = form("Description")
            ' UpdateReminder receives the SubmitFromAdd form value as posted, and the reminder it
            ' returns replaces the local one for the view.
            lFamilyReminder = _FamilyReminderRepository.UpdateReminder(lFamilyReminder, form("SubmitFromAdd"))

            ViewData("ComplianceTaskError") = False
            ViewData("RequireDueDate") = _FamilyReminderRepository.RequireDueDateOpt()
            TempData("Notice") = "The reminder was successfully updated!"
        Catch ex As Exception
            TempData("Notice") = ex.Message
            ViewData("ErrorSummary") = ex.Message
            'this is for when the COL is not checked and the daterange analysis throws an error
            ViewData("ComplianceTaskError") = True
            Return View("Edit", lFamilyReminder)
        End Try
        Return View("Edit", lFamilyReminder)
    End Function

    <HttpPost>
    Function UpdateTasks(ByVal familyID As Integer, ByVal familyReminderID As Integer, ByVal form As FormCollection) As ActionResult

        ViewData("FamilyID") = familyID
        ViewData("FamilyReminderID") = familyReminderID
        ' The selector shown again offers the posted tasks ticked, as they are saved.
        Dim postedIDs = If(form("assigned_tasks"), "").Split(","c)
        Dim complianceTasks = _CAREDataRepository.FamilyComplianceTasks()
        ViewData("AssignedTasks") = complianceTasks.Where(Function(e) postedIDs.Contains(e.ID.ToString())).ToList()
        ViewData("UnassignedTasks") = complianceTasks.Where(Function(e) Not postedIDs.Contains(e.ID.ToString())).ToList()
        Dim lFamilyReminder As New FamilyReminder

        ' This is the array passed to the repository. It stays empty when nothing was posted,
        ' unlike postedIDs above.
        Dim lAssignedTasks As String() = {}
        If form("assigned_tasks") IsNot Nothing Then
            lAssignedTasks = form("assigned_tasks").Split(",")
        End If

        Try
            lFamilyReminder = _FamilyReminderRepository.Find(familyReminderID)
            lFamilyReminder.ComplianceEntry = True
            _FamilyReminderRepository.UpdateTasks(familyReminderID, lAssignedTasks)
            ' The task selector is rendered on both success and failure; only ErrorSummary tells
            ' the two apart.
            Return View("TaskSelector")
        Catch ex As Exception
            ViewData("ErrorSummary") = ex.Message
            Return View("TaskSelector")
        End Try

    End Function

    <HttpGet>
    Function RequeryCompletionDate(ByVal familyComplianceTaskID As Integer) As JsonResult
        ' Goes from the compliance task to its reminder through FamilyComplianceID and returns the
        ' reminder's completion date as a short date string in the current culture. An unknown
        ' task, a missing reminder or an empty completion date each yield an empty string.
        ' AllowGet is needed because MVC refuses JSON responses to GET requests by default.
        Dim lCompletionDate As String = ""
        Dim lFamilyComplianceTask = _FamilyComplianceTaskRepository.Find(familyComplianceTaskID)
        If lFamilyComplianceTask IsNot Nothing Then
            Dim lFamilyReminder = _FamilyReminderRepository.Find(lFamilyComplianceTask.FamilyComplianceID)
            If lFamilyReminder IsNot Nothing Then
                If lFamilyReminder.CompletionDate.HasValue Then
                    lCompletionDate = lFamilyReminder.CompletionDate.Value.ToString("d")
                End If
            End If
        End If
        Return Json(New With {.completionDate = lCompletionDate}, JsonRequestBehavior.AllowGet)
    End Function

    <HttpGet>
    Public Function TaskSelector(ByVal familyID As Integer, ByVal familyReminderID As Integer?) As ActionResult
        ViewData("FamilyID") = familyID
        ViewData("FamilyReminderID") = familyReminderID
        ' The reminder's own tasks are offered ticked, so a save keeps them.
        Dim assignedIDs = _FamilyReminderRepository.FindComplianceTasks(familyReminderID.GetValueOrDefault()).Select(Function(e) e.ComplianceTaskID).ToList()
        Dim complianceTasks = _CAREDataRepository.FamilyComplianceTasks()
        ViewData("AssignedTasks") = complianceTasks.Where(Function(e) assignedIDs.Contains(e.ID)).ToList()
        ViewData("UnassignedTasks") = complianceTasks.Where(Function(e) Not assignedIDs.Contains(e.ID)).ToList()
        Return View()
    End Function
End Class
End Namespace
