' Adds, shows, updates, deletes and lists the weekly schedules of a family's school. Before each
' action it builds a school repository scoped to the parent family id and stores that repository's
' security rights in ViewData. Add renders a blank schedule, and Create saves it. Create then
' redirects to Show on success or back to Add on failure, and TempData carries the ShowAdd flag
' across that redirect. Show calls MoveToTemp on the schedule, and Update calls MoveFromTemp only
' after its save succeeds. Add and Show each append an effective-date rule to the shared validator
' before reading its client-side rules.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.CaseManagement.Controllers
    ''' <summary>
    ''' Only authenticated users can reach these actions.
    ''' </summary>
    <Authorize>
    Public Class FamilySchoolScheduleController
        Inherits SecureController

        ''' <summary>
        ''' These three fields are assigned fresh in OnActionExecuting for every request.
        ''' </summary>
        Private _CAREDataRepository As CAREDataRepository
        Private _FamilyRepository As FamilyRepository
        Private _FamilySchoolRepository As FamilySchoolRepository

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            _CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            _FamilyRepository = _CAREDataRepository.FamilyRepository

            'Get the Id if it is passed in
            Dim parentId As Integer = filterContext.RouteData.Values("parentId")
            ' For an Integer, Nothing equals 0, so this only tests for zero. If neither the route
            ' nor the query string supplies a parentId, the value stays 0.
            If parentId = Nothing OrElse parentId = 0 Then
                parentId = filterContext.HttpContext.Request.QueryString("parentId")
            End If

            ' Every action below goes through this repository, which is scoped to the family id
            ' found above.
            _FamilySchoolRepository = _CAREDataRepository.FamilySchoolRepository(parentId)
            ViewData("SecurityRights") = _FamilySchoolRepository.ReturnSecurityRights
        End Sub
        ''' <summary>
        ''' Validate runs every rule in Validations, even after one has failed. It only ever lowers
        ''' IsValid to False, so the result starts from whatever IsValid already held.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits ValidatorBase
            Implements ICustomEntityValidator(Of Object)
            Public FormData As Object
            Public Sub New()
                Validations = New List(Of CAREData.ModelValidation.ValidationBase)
            End Sub

            Public Function Validate(ByRef FormData As Object) As Boolean _
                Implements ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData
                For Each validation In Validations
                    If validation.Validate(Me.FormData) = False Then IsValid = False
                Next
                Return IsValid
            End Function

        End Class

        ''' <summary>
        ''' A new validator is created with each controller instance. Add and Show append their date
        ''' rule to it before generating the client-side validations.
        ''' </summary>
        Public Validator As New CriteriaValidator()

        <HttpGet>
        Public Function Add(Header As String, familySchoolID As Integer) As ActionResult
            Validator.Validations.Add(New Validations.ValidateDate("EffectiveDate", "A valid Effective Date is invalid."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ViewData("Mode") = "Add"
            ViewData("familySchoolID") = familySchoolID
            ViewData("Header") = Header
            Dim newFamilySchoolSchedule As New CAREData.FamilySchoolSchedule
            With newFamilySchoolSchedule
                .FamilySchoolID = familySchoolID
                .EffectiveDate = Date.Now
                .WeeklyHours = 0 'Deprecated - add total of the individual days
            End With

            Return View(newFamilySchoolSchedule)
        End Function

        <HttpPost>
        Public Function Create(Header As String, familySchoolID As Integer, form As FormCollection) As ActionResult
            ' TempData keeps the ShowAdd value through the redirect, and Show copies it into
            ' ViewData.
            TempData("ShowAdd") = form("ShowAdd")

            Dim fs As FamilySchool = _FamilySchoolRepository.Find(familySchoolID)
            Dim fss As New FamilySchoolSchedule With {
                .FamilySchoolID = familySchoolID,
                .Memo = form("Memo")
                }
            Try
                ' Form values are strings that VB converts implicitly here. A value that cannot be
                ' converted to a date or number throws, and the catch below sends the user back to
                ' Add.
                fss.EffectiveDate = form("EffectiveDate")
                fss.WeeklyHours = form("WeeklyHours")

                ' The new ID is obtained and set on the record before the repository adds it.
                Dim nextID = Utilities.GetNextID("FamilySchoolScheduleID")

                fss.ID = nextID

                fss = _FamilySchoolRepository.AddFamilySchoolSchedule(fs, fss)

                ViewData("Header") = Header
                ViewData("familySchoolID") = familySchoolID
                ' On success the user goes to Show with the newly assigned ID. Header is passed as
                ' a route value under its own name.
                Return RedirectToAction("Show", New With {.familySchoolID = fss.FamilySchoolID, .FamilySchoolScheduleID = fss.ID, Header})
            Catch ex As Exception
                ' The exception message becomes the notice shown after the redirect to Add with
                ' the same family school.
                DisplayNotice(ex.Message.ToString())

                ViewData("Header") = Header
                ViewData("familySchoolID") = familySchoolID
                Return RedirectToAction("Add", New With {.familySchoolID = fss.FamilySchoolID, Header})
            End Try
        End Function

        <HttpPost>
        Function Delete(FamilySchoolScheduleID As Integer) As ActionResult
            ' A plain-text message is returned rather than a view.
            Dim fss As FamilySchoolSchedule = _FamilySchoolRepository.FamilySchoolSchedule(FamilySchoolScheduleID)
            _FamilySchoolRepository.RemoveSchoolSchedule(fss)
            Return Content("The schedule was successfully deleted from the family.")
        End Function
        <HttpGet>
        Function List(Header As String, familySchoolID As Integer, Optional parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId
            ViewData("familySchoolID") = familySchoolID
            ViewData("header") = Header
            Return View()
        End Function

        <HttpGet>
        Function ListContent(Header As String, familySchoolID As Integer, Optional parentId As Integer = 0) As ActionResult
            Dim schedule As List(Of FamilySchoolSchedule) = _FamilySchoolRepository.FamilySchoolSchedules(familySchoolID)
            ViewData("parentId") = parentId
            ViewData("familySchoolID") = familySchoolID
            ViewData("header") = Header
            Return View(schedule)
        End Function
        <HttpGet>
        Function Show(Header As String, familySchoolID As Integer, FamilySchoolScheduleID As Integer, Optional IsViewMode As Boolean = False) As ActionResult
            Dim fss As FamilySchoolSchedule = _FamilySchoolRepository.FamilySchoolSchedule(FamilySchoolScheduleID)
            Validator.Validations.Add(New Validations.ValidateDate("EffectiveDate", "A valid Effective Date is invalid."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ViewData("Mode") = "Edit"
            ViewData("ShowAdd") = TempData("ShowAdd")
            ' The family school id shown comes from the stored record, not from the familySchoolID
            ' parameter.
            ViewData("familySchoolID") = fss.FamilySchoolID
            ViewData("Header") = Header
            ViewData("IsViewMode") = IsViewMode

            ' MoveToTemp runs each time the schedule is shown. Update calls MoveFromTemp after a
            ' successful save.
            _FamilySchoolRepository.MoveToTemp(FamilySchoolScheduleID)

            Return View(fss)
        End Function

        <HttpPost>
        Public Function Update(Header As String, familySchoolID As Integer, FamilySchoolScheduleID As Integer, FamilyScheduleData As FormCollection) As ActionResult
            Dim fss As FamilySchoolSchedule = _FamilySchoolRepository.FamilySchoolSchedule(FamilySchoolScheduleID)
            ' The weekly total comes from the WeeklyHours_Total field. If the form also posts a
            ' WeeklyHours field, TryUpdateModel below replaces this value.
            fss.WeeklyHours = FamilyScheduleData("WeeklyHours_Total")

            If TryUpdateModel(fss, New String() {"EffectiveDate", "WeeklyHours", "Memo"}, FamilyScheduleData.ToValueProvider) Then
                Try
                    fss = _FamilySchoolRepository.UpdateSchoolSchedule(fss)

                    ' MoveFromTemp runs only when UpdateSchoolSchedule did not throw, so a failed
                    ' save skips it.
                    _FamilySchoolRepository.MoveFromTemp(FamilySchoolScheduleID)

                Catch ex As Exception
                    DisplayNotice(ex.Message.ToString())
                End Try
            Else
                DisplayNotice("There was an error updating the family school schedule.")
            End If

            ViewData("Mode") = "Edit"
            ViewData("Header") = Header
            ViewData("familySchoolID") = familySchoolID

            ' The redirect to Show happens whether the update succeeded or not. Any failure is
            ' reported through the notice.
            Return RedirectToAction("Show", New With {.familySchoolID = fss.FamilySchoolID, .FamilySchoolScheduleID = fss.ID, Header})
        End Function

        'Validate the schedule
        Function ValidateSchoolSchedule(ByVal FamilyschoolScheduleID As Integer) As JsonResult

            Dim scheduleForm As FamilySchoolSchedule
            Dim errors

            ' For an ID of zero or less, scheduleForm and errors stay Nothing. The JSON then has a
            ' null result and FamilyschoolID 0.
            If FamilyschoolScheduleID > 0 Then
                scheduleForm = _FamilySchoolRepository.FamilySchoolSchedule(FamilyschoolScheduleID)
                errors = _FamilySchoolRepository.ValidateSchedule(FamilyschoolScheduleID)
            End If

            ' AllowGet is needed so this JSON can be returned to a GET request.
            Return Json(New With {.result = errors, .FamilyschoolID = If(scheduleForm IsNot Nothing, scheduleForm.FamilySchoolID, 0)}, JsonRequestBehavior.AllowGet)
        End Function
    End Class
End Namespace
