' Manages weekly-hour schedules that belong to one family employment record. It requires an
' authorized user and derives from SecureController, not the list base class. OnActionExecuting
' builds a FamilyEmploymentRepository bound to the schedule form and the request's parentId. Each
' action checks that repository's view, add, edit or delete rights before reading or changing
' data. Show calls MoveToTemp for the schedule, and a successful Update calls MoveFromTemp after
' saving, so edits are expected to pass through Show first. Create and Update finish with
' redirects, to Show on success or to Add when creation fails.
Imports CAREData
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Namespace CAREWeb.Areas.CaseManagement.Controllers
    <Authorize()>
    Public Class FamilyEmploymentScheduleController
        Inherits SecureController

        Dim _CAREDataRepository As CAREData.CAREDataRepository
        Dim _FamilyRepository As CAREData.FamilyRepository

        ''' <summary>
        ''' Holds the validation rules whose client-side form Add publishes to the view.
        ''' </summary>
        Public Validator As New CriteriaValidator

        Private _FamilyEmploymentRepository As FamilyEmploymentRepository
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            ' The base handler runs before the repositories here are built.
            MyBase.OnActionExecuting(filterContext)

            Dim parentId As Integer = filterContext.RouteData.Values("parentId")
            If parentId = 0 Then parentId = filterContext.HttpContext.Request.QueryString("parentId")

            _CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            _FamilyRepository = _CAREDataRepository.FamilyRepository(0)

            ' The repository is built directly with the "FamilyEmploymentScheduleForm" name, so
            ' the rights checks in every action refer to that form.
            _FamilyEmploymentRepository = New FamilyEmploymentRepository(_CAREContext, User.Identity.Name, "FamilyEmploymentScheduleForm", parentId)

            ViewData("AllSecurityRights") = _FamilyEmploymentRepository.ReturnSecurityRights()

        End Sub

        ' GET: Add Schedule 
        <HttpGet()>
        Function Add(ByVal Header As String, ByVal familyEmploymentID As Integer) As ActionResult

            ' The EffectiveDate date rule is added, and its client-side version goes to the view
            ' so the browser can check it before posting.
            Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid Effective Date is required."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations

            ViewData("Mode") = "Add"
            ViewData("familyEmploymentID") = familyEmploymentID
            ViewData("Header") = Header
            Dim model As FamilyEmploymentSchedule
            ' New schedules default to today's date and zero weekly hours.
            model = New FamilyEmploymentSchedule With {.FamilyEmploymentID = familyEmploymentID, .EffectiveDate = Now, .WeeklyHours = 0}
            Return View(model)
        End Function

        '' POST: Create Schedule
        <HttpPost()>
        Function Create(ByVal Header As String, ByVal familyEmploymentID As Integer, form As FormCollection) As ActionResult
            ' ShowAdd travels in TempData across the redirect and is copied into ViewData by Show.
            TempData("ShowAdd") = form("ShowAdd")
            Dim newSchedule As FamilyEmploymentSchedule
            Dim employment As FamilyEmployment = _FamilyEmploymentRepository.Find(familyEmploymentID)
            ' Without add rights the action returns Nothing, which MVC renders as an empty
            ' response.
            If _FamilyEmploymentRepository.SecurityValidations.HasAddRights("", 0) Then
                Try
                    ' Form strings are converted implicitly to a date and numbers; a value that
                    ' does not convert throws and lands in the catch.
                    employment.ScheduleEffectiveDate = form("EffectiveDate")
                    newSchedule = New FamilyEmploymentSchedule With {
                        .FamilyEmploymentID = familyEmploymentID,
                        .EffectiveDate = form("EffectiveDate"),
                        .WeeklyHours = form("WeeklyHours"),
                        .Memo = form("Memo")
                    }
                    newSchedule.ID = Utilities.GetNextID("FamilyEmploymentScheduleID")
                    ' The employment's ScheduleEffectiveDate is set before this call, and the
                    ' repository returns the stored schedule whose IDs drive the redirect.
                    newSchedule = _FamilyEmploymentRepository.AddFamilyEmploymentSchedule(employment, newSchedule)
                    ViewData("Header") = Header
                    Return RedirectToAction("Show", New With {.familyEmploymentID = newSchedule.FamilyEmploymentID, .FamilyEmploymentScheduleID = newSchedule.ID, .Header = Header})

                Catch ex As Exception
                    ' On any failure the message is shown as a notice and the user is sent back to
                    ' Add for the same employment.
                    DisplayNotice(ex.Message.ToString())
                    ViewData("Header") = Header
                    Return RedirectToAction("Add", New With {.familyEmploymentID = familyEmploymentID, .Header = Header})
                End Try
            End If

            Return Nothing
        End Function

        '' POST: Delete Schedule
        <HttpPost()>
        Function Delete(ByVal FamilyEmploymentScheduleID As Integer) As ActionResult
            ' Both outcomes return plain text, so the caller receives a message rather than a
            ' redirect or a status code.
            If _FamilyEmploymentRepository.SecurityValidations.HasDeleteRights("", 0) Then
                Dim schedule As FamilyEmploymentSchedule = _FamilyEmploymentRepository.FamilyEmploymentSchedule(FamilyEmploymentScheduleID)
                _FamilyEmploymentRepository.RemoveEmploymentSchedule(schedule)
                Return Content("The schedule was successfully deleted from the family.")
            Else
                Return Content("The schedule was not successfully deleted from the family.")
            End If


        End Function

        ' GET: Schedules for a family employment 
        <HttpGet()>
        Function List(ByVal Header As String, ByVal familyEmploymentID As Integer, Optional ByVal parentId As Integer = 0) As ActionResult
            ' Renders only the outer page; the schedule rows come from ListContent.
            ViewData("parentId") = parentId
            ViewData("familyEmploymentID") = familyEmploymentID
            ViewData("header") = Header
            Return View()
        End Function


        ' GET: List of schedules for a family employment (partial view part of the schedule sub component) 
        <HttpGet()>
        Function ListContent(ByVal Header As String, ByVal familyEmploymentID As Integer, Optional ByVal parentId As Integer = 0) As ActionResult
            Dim schedules As List(Of FamilyEmploymentSchedule)
            ' Without view rights the partial gets an empty list instead of an error.
            If _FamilyEmploymentRepository.SecurityValidations.HasViewRights("", 0) Then
                schedules = _FamilyEmploymentRepository.FamilyEmploymentSchedules(familyEmploymentID)
            Else
                schedules = New List(Of FamilyEmploymentSchedule)
            End If
            ViewData("parentId") = parentId
            ViewData("familyEmploymentID") = familyEmploymentID
            ViewData("header") = Header
            Return View(schedules)

        End Function

        ' GET: Show a familyEmploymentSchedule 
        <HttpGet()>
        Function Show(ByVal Header As String, ByVal familyEmploymentID As Integer, ByVal FamilyEmploymentScheduleID As Integer, Optional ByVal IsViewMode As Boolean = False) As ActionResult
            Dim schedule As FamilyEmploymentSchedule
            ' Without view rights a blank schedule is rendered, and MoveToTemp is not called.
            If _FamilyEmploymentRepository.SecurityValidations.HasViewRights("", 0) Then
                schedule = _FamilyEmploymentRepository.FamilyEmploymentSchedule(FamilyEmploymentScheduleID)
                ViewData("Mode") = "Edit"
                ViewData("ShowAdd") = TempData("ShowAdd")
                ' The employment id shown comes from the stored schedule, not from the
                ' familyEmploymentID argument.
                ViewData("familyEmploymentID") = schedule.FamilyEmploymentID
                ViewData("Header") = Header
                ViewData("IsViewMode") = IsViewMode
                _FamilyEmploymentRepository.MoveToTemp(FamilyEmploymentScheduleID)
            Else
                schedule = New FamilyEmploymentSchedule
            End If

            Return View(schedule)

        End Function


        ' POST: Update a family employment schedule 
        <HttpPost()>
        Function Update(ByVal Header As String, ByVal familyEmploymentID As Integer, ByVal FamilyEmploymentScheduleID As Integer, ByVal FamilyScheduleData As FormCollection) As ActionResult

            ' The schedule is loaded before the rights check, and its IDs are used in the final
            ' redirect even when no update happens.
            Dim schedule As FamilyEmploymentSchedule = _FamilyEmploymentRepository.FamilyEmploymentSchedule(FamilyEmploymentScheduleID)

            If _FamilyEmploymentRepository.SecurityValidations.HasEditRights("", 0) Then
                'The data binder was not working with weekly hours for some reason
                schedule.WeeklyHours = FamilyScheduleData("WeeklyHours_Total")

                If TryUpdateModel(schedule, New String() {"EffectiveDate", "WeeklyHours", "Memo"}, FamilyScheduleData.ToValueProvider) Then
                    Try
                        schedule = _FamilyEmploymentRepository.UpdateEmploymentSchedule(schedule)
                        ' MoveFromTemp runs only after the update succeeds, since an exception
                        ' from the update skips it.
                        _FamilyEmploymentRepository.MoveFromTemp(FamilyEmploymentScheduleID)
                    Catch ex As Exception
                        DisplayNotice(ex.Message.ToString())
                    End Try

                Else
                    DisplayNotice("There was an error updating the family employment schedule.")
                End If
            End If

            ViewData("Mode") = "Edit"
            ViewData("Header") = Header
            ViewData("familyEmploymentID") = familyEmploymentID
            ' The redirect uses the schedule's own employment and schedule IDs.
            Return RedirectToAction("Show", New With {.familyEmploymentID = schedule.FamilyEmploymentID, .FamilyEmploymentScheduleID = schedule.ID, .Header = Header})

        End Function

        'Returns the validation result for the requested schedule and the employment it belongs to
        Function ValidateEmploymentSchedule(ByVal FamilyEmploymentScheduleID As Integer) As JsonResult

            Dim FamilyEmploymentSchedule As FamilyEmploymentSchedule = Nothing
            Dim validationResult As Object = Nothing

            ' IDs of zero or below skip the lookup, so the JSON carries a null result and
            ' FamilyEmploymentID 0.
            If FamilyEmploymentScheduleID > 0 Then
                FamilyEmploymentSchedule = _FamilyEmploymentRepository.FamilyEmploymentSchedule(FamilyEmploymentScheduleID)
                validationResult = _FamilyEmploymentRepository.ValidateSchedule(FamilyEmploymentScheduleID)
            End If

            Return Json(New With {.result = validationResult, .FamilyEmploymentID = If(FamilyEmploymentSchedule IsNot Nothing, FamilyEmploymentSchedule.FamilyEmploymentID, 0)}, JsonRequestBehavior.AllowGet)
        End Function

    End Class
End Namespace
