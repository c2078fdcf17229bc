' Serves the pages for the detail rows of one family school schedule. They add, create, edit,
' show, update, delete and list rows. The controller also serves a weekday picker popup and a JSON
' call that passes an ID to MoveToTemp and returns its result. Before any action runs,
' OnActionExecuting resolves the schedule ID from the route or query string and stores that
' schedule's security rights in ViewData. The actions load and save FamilySchoolScheduleDetailTemp
' objects through FamilySchoolRepository. Create and Update render the Show view directly rather
' than redirecting.
Imports System.Web.Mvc
Imports CAREData
Namespace CAREWeb.Areas.CaseManagement.Controllers
<Authorize>
Public Class FamilySchoolScheduleDetailController
    Inherits SecureController

    ''' <summary>
    ''' Built in OnActionExecuting before each action, all from one CAREDataRepository tied to the
    ''' signed-in user.
    ''' </summary>
    Private _CAREDataRepository As CAREDataRepository
    Private _FamilyRepository As FamilyRepository
    Private _FamilySchoolRepository As FamilySchoolRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)

        ' The route value is read first, then the query string. A missing value converts to 0, and
        ' that 0 is what ReturnSecurityRights then receives.
        Dim lFamilySchoolScheduleID As Integer = filterContext.RouteData.Values("FamilySchoolScheduleID")
        If lFamilySchoolScheduleID = 0 Then lFamilySchoolScheduleID = filterContext.HttpContext.Request.QueryString("FamilySchoolScheduleID")
        _CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        _FamilyRepository = _CAREDataRepository.FamilyRepository
        _FamilySchoolRepository = _CAREDataRepository.FamilySchoolRepository

        ViewData("SecurityRights") = _FamilySchoolRepository.ReturnSecurityRights(lFamilySchoolScheduleID)

    End Sub

    <System.Web.Mvc.HttpGet>
    Function WeekDaysPopup(ByVal WeeklySchedule As String) As ActionResult
        ViewData("WeeklyHours") = WeeklySchedule
        ' Every day flag starts False, and only the raw schedule string is passed through. A null
        ' or empty string is stored as an empty string, so the view never receives Nothing.
        ViewData("Sun") = False
        ViewData("Mon") = False
        ViewData("Tue") = False
        ViewData("Wed") = False
        ViewData("Thu") = False
        ViewData("Fri") = False
        ViewData("Sat") = False
        If String.IsNullOrEmpty(ViewData("WeeklyHours")) Then ViewData("WeeklyHours") = ""
        Return View()
    End Function

    <System.Web.Mvc.HttpGet>
    Function Add(ByVal FamilySchoolScheduleID As Integer) As ActionResult
        ViewData("FamilySchoolScheduleID") = FamilySchoolScheduleID
        Return View(New FamilySchoolScheduleDetailTemp)
    End Function

    <System.Web.Mvc.HttpPost>
    Function Create(ByVal FamilySchoolScheduleID As Integer, ByVal form As FormCollection) As ActionResult

        ViewData("FamilySchoolScheduleID") = FamilySchoolScheduleID

        Dim lFamilySchoolSchedule As FamilySchoolSchedule
        Dim lFamilySchoolScheduleDetail As FamilySchoolScheduleDetailTemp

        ' FirstOrDefault yields Nothing when no schedule has this ID, and that value is still
        ' passed to CreateDetail.
        lFamilySchoolSchedule = (From fe In _CAREDataRepository.Entities.FamilySchoolSchedules
                               Where fe.ID = FamilySchoolScheduleID
                               Select fe).FirstOrDefault
        ' NewDetail seeds a detail for this schedule, and the form fills in the rest. CreateDetail
        ' then receives both the parent schedule and the detail.
        lFamilySchoolScheduleDetail = _FamilySchoolRepository.NewDetail(FamilySchoolScheduleID)
        TryUpdateModel(lFamilySchoolScheduleDetail, form.ToValueProvider)

        Try
            lFamilySchoolScheduleDetail = _FamilySchoolRepository.CreateDetail(lFamilySchoolSchedule, lFamilySchoolScheduleDetail)
        Catch ex As Exception
            ' On failure the Add view shows the notice together with the detail as bound, so the
            ' user's entries are kept.
            DisplayNotice("There was an error creating the schedule detail.  " & ex.Message)
            Return View("Add", lFamilySchoolScheduleDetail)
        End Try


        Return View("Show", lFamilySchoolScheduleDetail)
    End Function

    <System.Web.Mvc.HttpPost>
    Function Delete(ByVal FamilySchoolScheduleID As Integer, ByVal FamilySchoolScheduleDetailID As Integer) As ActionResult
        Dim Retval As String
        ' The response text is the same whatever DeleteDetail returns.
        Retval = _FamilySchoolRepository.DeleteDetail(FamilySchoolScheduleDetailID)
        Return Content("The schedule detail was successfully deleted from the family.")
    End Function

    <System.Web.Mvc.HttpGet>
    Function Edit(ByVal FamilySchoolScheduleID As Integer, ByVal FamilySchoolScheduleDetailID As Integer) As ActionResult

        Dim lFamilySchoolScheduleDetail As FamilySchoolScheduleDetailTemp
        ' Edit and Show load the detail the same way and set the same ViewData; they differ only
        ' in the view they render.
        lFamilySchoolScheduleDetail = _FamilySchoolRepository.FindScheduleDetail(FamilySchoolScheduleDetailID)
        ViewData("FamilySchoolScheduleID") = FamilySchoolScheduleID
        ViewData("FamilySchoolScheduleDetailID") = FamilySchoolScheduleDetailID
        Return View(lFamilySchoolScheduleDetail)
    End Function

    ''' <summary>
    ''' List renders the page frame and ListContent renders the rows. IsViewMode defaults to False
    ''' when not given and is passed to the view unchanged.
    ''' </summary>
    <System.Web.Mvc.HttpGet>
    Function List(ByVal familySchoolID As Integer, ByVal FamilySchoolScheduleID As Integer, Optional ByVal IsViewMode As Boolean = False) As ActionResult
        ViewData("FamilySchoolScheduleID") = FamilySchoolScheduleID
        ViewData("familySchoolID") = familySchoolID
        ViewData("IsViewMode") = IsViewMode
        Return View()
    End Function

    <System.Web.Mvc.HttpGet>
    Function ListContent(ByVal FamilySchoolScheduleID As Integer, ByVal familySchoolID As Integer, Optional ByVal IsViewMode As Boolean = False) As ActionResult
        Dim lFamilySchoolScheduleDetails = _FamilySchoolRepository.ListDetail(FamilySchoolScheduleID)
        ViewData("FamilySchoolScheduleID") = FamilySchoolScheduleID
        ViewData("familySchoolID") = familySchoolID
        ViewData("IsViewMode") = IsViewMode
        Return View(lFamilySchoolScheduleDetails)
    End Function

    <System.Web.Mvc.HttpGet>
    Function Show(ByVal FamilySchoolScheduleID As Integer, ByVal FamilySchoolScheduleDetailID As Integer) As ActionResult

        Dim lFamilySchoolScheduleDetail As FamilySchoolScheduleDetailTemp
        lFamilySchoolScheduleDetail = _FamilySchoolRepository.FindScheduleDetail(FamilySchoolScheduleDetailID)
        ViewData("FamilySchoolScheduleID") = FamilySchoolScheduleID
        ViewData("FamilySchoolScheduleDetailID") = FamilySchoolScheduleDetailID
        Return View(lFamilySchoolScheduleDetail)

    End Function

    <System.Web.Mvc.HttpPost>
    Function Update(ByVal FamilySchoolScheduleID As Integer, ByVal FamilySchoolScheduleDetailID As Integer, ByVal FamilyScheduleDetailData As FormCollection) As ActionResult

        Dim lFamilySchoolScheduleDetail As FamilySchoolScheduleDetailTemp
        lFamilySchoolScheduleDetail = _FamilySchoolRepository.FindScheduleDetail(FamilySchoolScheduleDetailID)
        Dim newStartTime = If(FamilyScheduleDetailData("StartTime") = "" OrElse Not IsDate("1900-01-01 " + FamilyScheduleDetailData("StartTime")), "", Date.Parse("1900-01-01 " + FamilyScheduleDetailData("StartTime")))
        Dim newStopTime = If(FamilyScheduleDetailData("StopTime") = "" OrElse Not IsDate("1900-01-01 " + FamilyScheduleDetailData("StopTime")), "", Date.Parse("1900-01-01 " + FamilyScheduleDetailData("StopTime")))

        ' The loaded detail is overwritten with any matching form fields, and only a successful
        ' bind is saved. The Show view is returned either way. After a failed bind it shows the
        ' model errors, including the summary stored under the key message.
        If TryUpdateModel(lFamilySchoolScheduleDetail, FamilyScheduleDetailData.ToValueProvider) Then
            Try
                'get the values from the form which are not protected on the model
                lFamilySchoolScheduleDetail = _FamilySchoolRepository.UpdateDetail(lFamilySchoolScheduleDetail)
            Catch ex As Exception
                DisplayNotice("There was an error updating the schedule detail.  " & ex.Message)
            End Try
        Else
            ModelState.AddModelError("message", "There was an error updating the family school.  Please review the errors below.")
        End If
        ViewData("FamilySchoolScheduleID") = FamilySchoolScheduleID
        ViewData("FamilySchoolScheduleDetailID") = FamilySchoolScheduleDetailID
        Return View("Show", lFamilySchoolScheduleDetail)
    End Function

    ''' <summary>
    ''' Has no HTTP verb attribute, so any verb reaches it. The string from MoveToTemp comes back as
    ''' result in JSON, and AllowGet lets GET requests receive it.
    ''' </summary>
    Function RefreshTempSched(ByVal ID As Integer) As JsonResult
        Dim Retval As String
        Retval = _FamilySchoolRepository.MoveToTemp(ID)
        Return Json(New With {.result = Retval}, JsonRequestBehavior.AllowGet)
    End Function

End Class
End Namespace
