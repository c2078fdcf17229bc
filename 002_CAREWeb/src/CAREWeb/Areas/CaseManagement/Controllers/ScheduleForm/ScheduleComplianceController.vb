' Handles adding, editing and updating compliance records that belong to one schedule, plus a task
' picker and a JSON lookup of a completion date. Each request first runs OnActionExecuting, which
' builds the data repository for the signed-in user and a compliance repository scoped to the
' parent schedule id. The actions then read those fields. Create and Update bind a fixed set of
' form fields through BindModel and save through the scoped repository. Both then send the user
' back to Edit, and after a create the selected-task value is carried along as DocumentSelector.
' TaskSelector and UpdateTasks split the full task list into assigned and unassigned sets for the
' same view.
Imports CAREData
Imports CAREData.ModelValidation
Imports System.Web.Mvc

Namespace CAREWeb.Areas.CaseManagement.Controllers.ScheduleForm
    Public Class ScheduleComplianceController
        Inherits EntityListController(Of ScheduleCompliance)

#Region "Declarations"
        ''' <summary>
        ''' Scoped to the parent schedule id in OnActionExecuting; it becomes the primary repository
        ''' and supplies the validator registered there.
        ''' </summary>
        Private ScheduleComplianceRepository As ScheduleComplianceRepository
        Private ScheduleComplianceTAskRepository As ScheduleComplianceTaskRepository
        Private ScheduleRepository As ScheduleRepository

#End Region


        ''' <summary>
        ''' Runs before every action, so each repository field is rebuilt per request; the base
        ''' handler is called last so it sees the primary repository, validator and messages already
        ''' set.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            Dim ParentID As Integer = CInt(filterContext.RouteData.Values("parentId"))
            ' A parentId missing from the route data converts to 0, so the query string is tried
            ' next; if both lack it, the repository is scoped to 0.
            If ParentID = 0 Then ParentID = CInt(filterContext.HttpContext.Request.QueryString("parentId"))
            ScheduleComplianceRepository = CAREDataRepository.ScheduleComplianceRepository(ParentID)

            ScheduleComplianceTAskRepository = CAREDataRepository.ScheduleComplianceTaskRepository()

            ScheduleRepository = CAREDataRepository.ScheduleRepository()

            SetPrimaryRepository(ScheduleComplianceRepository)
            CustomPropertyObjectName = PrimaryRepository.ObjectName
            AddValidator(ScheduleComplianceRepository.ScheduleComplianceValidator)

            CreateSuccessMessage = "The Schedule compliance was successfully created."
            DeleteSuccessMessage = "The Schedule compliance was successfully deleted."
            UpdateSuccessMessage = "The Schedule compliance was successfully updated."

            MyBase.OnActionExecuting(filterContext)

        End Sub

        ''' <summary>
        ''' Only ScheduleID, DueDate and SpecialistID are copied from the form, so other properties
        ''' keep their current values. Both branches return the same object, since AssignedSchedule
        ''' is entityRecord itself cast to ScheduleCompliance; a failed bind is reported through
        ''' ModelState rather than through the return value.
        ''' </summary>
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object
            Dim AssignedSchedule As ScheduleCompliance = entityRecord
            PropertyList.Add("ScheduleID")
            PropertyList.Add("DueDate")
            PropertyList.Add("SpecialistID")

            If TryUpdateModel(AssignedSchedule, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return AssignedSchedule
            Else
                Return entityRecord
            End If
        End Function

        ''' <summary>
        ''' The child's name for the view comes from the parent schedule, looked up by parentId
        ''' before the base Add runs.
        ''' </summary>
        Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
            Dim Schedule As Schedule = ScheduleRepository.Find(parentId)
            ViewData("ChildName") = Schedule.ChildFirstName + " " + Schedule.ChildLastName
            ViewData("Mode") = "Add"

            Return MyBase.Add(parentId)
        End Function

        ''' <summary>
        ''' View data is set up front because the validation and error paths below re-render the Add
        ''' view directly instead of redirecting.
        ''' </summary>
        Public Overrides Function Create(ByVal form As FormCollection, Optional parentId As Integer = 0) As ActionResult
            Dim Schedule As Schedule = ScheduleRepository.Find(parentId)
            ViewData("ChildName") = Schedule.ChildFirstName + " " + Schedule.ChildLastName
            ViewData("Mode") = "Add"

            ViewData("SelectTasks") = form("SelectTasks")
            ViewData("parentId") = parentId
            SetClientSideValidations()

            Dim ScheduleCompliance As Object = New Object()

            ' A validation failure on New is recorded, then New is retried with security
            ' validation cancelled so there is still a blank record to bind; the flag is reset
            ' right after so later calls validate again.
            Try
                ScheduleCompliance = RepositoryInterface.New()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ScheduleCompliance = RepositoryInterface.New()
                PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try

            ScheduleCompliance = BindModel(ScheduleCompliance, form)
            ' When binding leaves ID at 0, the posted ScheduleComplianceID value is used instead.
            If Not ScheduleCompliance.ID Is Nothing And ScheduleCompliance.ID = 0 Then ScheduleCompliance.ID = form("ScheduleComplianceID")
            Try
                ' SubmitFromAdd is passed through as posted; the record Create returns supplies
                ' the ID used in the redirect.
                ScheduleCompliance = ScheduleComplianceRepository.Create(ScheduleCompliance, form("SubmitFromAdd"))
                ' Both listing styles redirect to Edit, and DocumentSelector carries the posted
                ' SelectTasks so Edit can put it back into view data; only the non-inline branch
                ' shows the success notice.
                If InlineStyleListing = False Then
                    DisplayNotice(CreateSuccessMessage)
                    Return RedirectToAction("Edit", New With {.id = ScheduleCompliance.ID, .DocumentSelector = ViewData("SelectTasks"), .parentId = parentId})
                Else
                    Return RedirectToAction("Edit", New With {.id = ScheduleCompliance.ID, .DocumentSelector = ViewData("SelectTasks"), .parentId = parentId})
                End If

            Catch ex As ModelValidationException
                ' The message goes to TempData and the field errors to ModelState, then Add is
                ' re-rendered with the bound record so the user's input is kept.
                TempData("notice") = ex.Message
                ProcessValidationErrors(ex, PrimaryRepository)
                Return View("Add", ScheduleCompliance)
            Catch ex As Exception
                ' Other failures are reported as system errors and also re-render Add.
                ProcessSystemError(ex)
                Return View("Add", ScheduleCompliance)
            End Try

        End Function

        ''' <summary>
        ''' DocumentSelector is placed in view data here, and the base Edit is given an empty
        ''' selector instead.
        ''' </summary>
        Public Overrides Function Edit(ByVal id As Integer, Optional parentId As Integer = 0, Optional ByVal DocumentSelector As String = "") As ActionResult
            Dim Schedule As Schedule = ScheduleRepository.Find(parentId)
            ViewData("ChildName") = Schedule.ChildFirstName + " " + Schedule.ChildLastName
            ViewData("Mode") = "Edit"
            ViewData("SelectTasks") = DocumentSelector
            Return MyBase.Edit(id, parentId, "")

        End Function

        Public Overrides Function Update(ByVal id As Integer, ByVal form As System.Web.Mvc.FormCollection, Optional parentId As Integer = 0) As ActionResult
            Dim Schedule As Schedule = ScheduleRepository.Find(parentId)
            ViewData("ChildName") = Schedule.ChildFirstName + " " + Schedule.ChildLastName
            ViewData("Mode") = "Edit"
            ViewData("SelectTasks") = form("SelectTasks")
            ViewData("parentId") = parentId
            SetClientSideValidations()
            ViewData.CopyTo(TempData)
            Dim ScheduleCompliance As Object = New Object()

            Try
                ' If loading fails, a blank record is created with validation cancelled, and the
                ' requested id is used for the redirect back to Edit.
                ScheduleCompliance = RepositoryInterface.Find(id)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ScheduleCompliance = RepositoryInterface.New()
                PrimaryRepository.SecurityValidations.CancelValidation = False
                If InlineStyleListing = False Then
                    Return RedirectToAction("Edit", New With {.id = id, .parentId = parentId})
                Else
                    Return View("Edit", ScheduleCompliance)
                End If
            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ScheduleCompliance = RepositoryInterface.New()
                PrimaryRepository.SecurityValidations.CancelValidation = False
                If InlineStyleListing = False Then
                    Return RedirectToAction("Edit", New With {.id = id, .parentId = parentId})
                Else
                    Return View("Edit", ScheduleCompliance)
                End If
            End Try
            ' Form values are bound onto the loaded record, so fields outside the BindModel list
            ' keep their stored values.
            ScheduleCompliance = BindModel(ScheduleCompliance, form)
            Try
                ScheduleCompliance = ScheduleComplianceRepository.Update(ScheduleCompliance, form("SubmitFromAdd"))
                ' Non-inline listing redirects back to Edit with a notice; inline listing renders
                ' Edit directly with the updated record.
                If InlineStyleListing = False Then
                    DisplayNotice(UpdateSuccessMessage)
                    Return RedirectToAction("Edit", New With {.id = ScheduleCompliance.ID, .parentId = parentId})
                Else
                    Return View("Edit", ScheduleCompliance)
                End If
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' The message goes through TempData so it survives the redirect below.
                TempData("notice") = ex.Message
                If InlineStyleListing = False Then
                    Return RedirectToAction("Edit", New With {.id = ScheduleCompliance.ID, .parentId = parentId})
                Else
                    Return View("Edit", ScheduleCompliance)
                End If
            Catch ex As Exception
                ProcessSystemError(ex)
                If InlineStyleListing = False Then
                    Return RedirectToAction("Edit", New With {.id = ScheduleCompliance.ID, .parentId = parentId})
                Else
                    Return View("Edit", ScheduleCompliance)
                End If
            End Try

        End Function

        ''' <summary>
        ''' A missing ScheduleComplianceID becomes 0 through GetValueOrDefault, and that 0 is the id
        ''' whose tasks are looked up.
        ''' </summary>
        <System.Web.Mvc.HttpGet()>
        Public Function TaskSelector(ByVal ScheduleID As Integer, ByVal ScheduleComplianceID As Integer?) As ActionResult
            ViewData("ScheduleID") = ScheduleID
            ViewData("ScheduleComplianceID") = ScheduleComplianceID

            ' The record's own tasks are offered ticked, so a save keeps them.
            Dim assignedIDs = ScheduleComplianceRepository.FindComplianceTasks(ScheduleComplianceID.GetValueOrDefault()).Select(Function(e) e.ComplianceTaskID).ToList()
            Dim complianceTasks = CAREDataRepository.ScheduleComplianceTasks()
            ' Each task lands in exactly one list: with tasks 1, 2 and 3 and assigned ids {2},
            ' AssignedTasks holds task 2 and UnassignedTasks holds tasks 1 and 3.
            ViewData("AssignedTasks") = complianceTasks.Where(Function(e) assignedIDs.Contains(e.ID)).ToList()
            ViewData("UnassignedTasks") = complianceTasks.Where(Function(e) Not assignedIDs.Contains(e.ID)).ToList()

            Return View()
        End Function

        ''' <summary>
        ''' Replaces the record's task set with the posted comma-separated ids and shows the
        ''' selector again, with any error message in place of a redirect.
        ''' </summary>
        <System.Web.Mvc.HttpPost()>
        Public Function UpdateTasks(ByVal ScheduleID As Integer, ByVal ScheduleComplianceID As Integer, ByVal form As FormCollection) As ActionResult
            ViewData("ScheduleID") = ScheduleID
            ViewData("ScheduleComplianceID") = ScheduleComplianceID

            ' The selector shown again offers the posted tasks ticked, as they are saved.
            Dim postedIDs = If(form("assigned_tasks"), "").Split(","c)
            Dim complianceTasks = CAREDataRepository.ScheduleComplianceTasks()
            ' Ids are matched as strings against the comma-split form value. For example, "3,7"
            ' assigns tasks 3 and 7, while a missing field splits to one empty string, matches
            ' nothing and leaves every task unassigned.
            ViewData("AssignedTasks") = complianceTasks.Where(Function(e) postedIDs.Contains(e.ID.ToString())).ToList()
            ViewData("UnassignedTasks") = complianceTasks.Where(Function(e) Not postedIDs.Contains(e.ID.ToString())).ToList()

            Dim ScheduleCompliance As New ScheduleCompliance
            Dim assignedTasks As String() = {}

            ' Without assigned_tasks the repository receives an empty array rather than Nothing.
            If Not form("assigned_tasks") Is Nothing Then
                assignedTasks = form("assigned_tasks").Split(","c)
            End If

            Try
                ScheduleCompliance = ScheduleComplianceRepository.Find(ScheduleComplianceID)
                ScheduleComplianceRepository.UpdateTasks(ScheduleComplianceID, assignedTasks)
                Return View("TaskSelector")
            Catch ex As Exception
                ' Any failure is shown as ErrorSummary in the same selector view rather than
                ' propagating.
                ViewData("ErrorSummary") = ex.Message
                Return View("TaskSelector")
            End Try

        End Function

        ''' <summary>
        ''' Returns the owning compliance record's completion date as a short date in the current
        ''' culture. The result is an empty string when the task, its record or the date is missing.
        ''' </summary>
        <System.Web.Mvc.HttpGet()>
        Public Function RequeryCompletionDate(ByVal scheduleComplianceTaskID As Integer) As JsonResult
            Dim ReturnVal = ""

            Dim ScheduleComplianceTask = ScheduleComplianceTAskRepository.Find(scheduleComplianceTaskID)

            If Not ScheduleComplianceTask Is Nothing Then
                Dim scheduleCompliance = ScheduleComplianceRepository.Find(ScheduleComplianceTask.ScheduleComplianceID)
                If Not scheduleCompliance Is Nothing Then
                    If scheduleCompliance.CompletionDate.HasValue Then
                        ReturnVal = scheduleCompliance.CompletionDate.Value.ToString("d")
                    End If
                End If
            End If

            ' AllowGet is required because MVC refuses to send JSON to GET requests by default.
            Return Json(New With {.completionDate = ReturnVal}, JsonRequestBehavior.AllowGet)
        End Function
    End Class
End Namespace
