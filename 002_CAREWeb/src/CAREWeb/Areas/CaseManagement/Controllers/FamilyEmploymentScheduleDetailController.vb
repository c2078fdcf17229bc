' Serves the pages and AJAX calls for editing the detail rows of a family employment schedule,
' working on temporary copies of the details and their days through the family employment
' repository. OnActionExecuting builds the repositories for every action and puts the schedule's
' security rights in ViewData. Create, Update, Delete, Edit and Show each act on one detail row,
' List and ListContent render the rows, and RefreshTempSched asks the repository to move a record
' into the temporary tables. detailDays compares the stored days of a detail with the days checked
' on the form, then adds or removes day rows to match.
Imports CAREData
Imports CAREWeb.CAREWeb.Utilities
Imports System.Web.Mvc

'Please refer to ECMTest.docx for testing steps.
Namespace CAREWeb.Areas.CaseManagement.Controllers
<Authorize()>
Public Class FamilyEmploymentScheduleDetailController
    Inherits SecureController
    Private _CAREDataRepository As CAREDataRepository
    Private _FamilyRepository As CAREData.FamilyRepository
    Private _FamilyEmploymentRepository As CAREData.FamilyEmploymentRepository

    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        ' The schedule ID is read from the route, with the query string used when the route value
        ' is missing and converts to 0. It is used only to look up the security rights below.
        Dim FamilyEmploymentScheduleID As Integer = filterContext.RouteData.Values("FamilyEmploymentScheduleID")
        If FamilyEmploymentScheduleID = 0 Then
            FamilyEmploymentScheduleID = filterContext.HttpContext.Request.QueryString("FamilyEmploymentScheduleID")
        End If

        _CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        _FamilyRepository = _CAREDataRepository.FamilyRepository
        _FamilyEmploymentRepository = _CAREDataRepository.FamilyEmploymentRepository()

        ' Rights are loaded on every action, so each view can read SecurityRights from ViewData.
        ViewData("SecurityRights") = _FamilyEmploymentRepository.ReturnSecurityRights(FamilyEmploymentScheduleID)
    End Sub

    <HttpGet()>
    Function WeekDaysPopup(WeeklySchedule As String) As System.Web.Mvc.ActionResult
        ViewData("WeeklyHours") = WeeklySchedule
        ViewData("Sun") = False
        ViewData("Mon") = False
        ViewData("Tue") = False
        ViewData("Wed") = False
        ViewData("Thu") = False
        ViewData("Fri") = False
        ViewData("Sat") = False
        ' The view gets an empty string rather than Nothing when no weekly schedule was passed,
        ' and every day box starts unchecked.
        If String.IsNullOrEmpty(ViewData("WeeklyHours")) Then
            ViewData("WeeklyHours") = ""
        End If
        Return View()
    End Function

    <HttpGet()>
    Function Add(FamilyEmploymentScheduleID As Integer) As System.Web.Mvc.ActionResult
        ViewData("FamilyEmploymentScheduleID") = FamilyEmploymentScheduleID
        Return View(New FamilyEmploymentScheduleDetailTemp)

    End Function

    <HttpPost()>
    Function Create(FamilyEmploymentScheduleID As Integer, form As System.Web.Mvc.FormCollection) As System.Web.Mvc.ActionResult
        ' FirstOrDefault yields Nothing when no schedule has this ID, and that value is still
        ' passed to CreateDetail.
        Dim family = (From fe In _CAREDataRepository.Entities.FamilyEmploymentSchedules Where fe.ID = FamilyEmploymentScheduleID Select fe).FirstOrDefault()

        Dim RetVal As FamilyEmploymentScheduleDetailTemp

        ' NewDetail supplies the starting record for the schedule. TryUpdateModel then binds every
        ' matching form value onto it, with no property list.
        RetVal = _FamilyEmploymentRepository.NewDetail(FamilyEmploymentScheduleID)


        'set the employment to get to the repository
        If TryUpdateModel(RetVal, form.ToValueProvider()) Then
            Try
                RetVal = _FamilyEmploymentRepository.CreateDetail(family, RetVal)
                ViewData("FamilyEmploymentScheduleID") = FamilyEmploymentScheduleID

            Catch ex As Exception
                DisplayNotice("There was an error creating the schedule detail.  " & ex.Message)
                ViewData("FamilyEmploymentScheduleID") = FamilyEmploymentScheduleID
                ' On a save error, the Add view is shown again with the bound record and the
                ' notice. If binding itself fails, no save is tried and Show renders the unsaved
                ' record.
                Return View("Add", RetVal)
            End Try
        End If
        Return View("Show", RetVal)

    End Function

    <HttpPost()>
    Function Delete(FamilyEmploymentScheduleID As Integer, FamilyEmploymentScheduleDetailID As Integer) As System.Web.Mvc.ActionResult
        Dim resp As String = _FamilyEmploymentRepository.DeleteDetail(FamilyEmploymentScheduleDetailID)

        ' Returns plain text rather than a view, with the same message whatever DeleteDetail
        ' returns.
        Return Content("The schedule detail was successfully deleted from the family.")
    End Function


    <HttpGet()>
    Function Edit(FamilyEmploymentScheduleID As Integer, FamilyEmploymentScheduleDetailID As Integer) As System.Web.Mvc.ActionResult

        Dim erec = _FamilyEmploymentRepository.FindScheduleDetail(FamilyEmploymentScheduleDetailID)

        ViewData("FamilyEmploymentScheduleID") = FamilyEmploymentScheduleID
        ViewData("FamilyEmploymentScheduleDetailID") = FamilyEmploymentScheduleDetailID
        Return View(erec)

    End Function
    <HttpGet()>
    Function List(familyEmploymentID As Integer, FamilyEmploymentScheduleID As Integer, Optional IsViewMode As Boolean = False) As System.Web.Mvc.ActionResult
        ViewData("IsViewMode") = IsViewMode
        ViewData("FamilyEmploymentScheduleID") = FamilyEmploymentScheduleID
        ViewData("familyEmploymentID") = familyEmploymentID
        Return View()
    End Function

    <HttpGet()>
    Function ListContent(FamilyEmploymentScheduleID As Integer, familyEmploymentID As Integer, Optional IsViewMode As Boolean = False) As System.Web.Mvc.ActionResult
        Dim erec As List(Of FamilyEmploymentScheduleDetailTemp)
        ' ListContent loads the temporary detail rows for the schedule, while List only renders
        ' the outer page with the IDs and view mode.
        erec = _FamilyEmploymentRepository.ListDetail(FamilyEmploymentScheduleID)
        ViewData("FamilyEmploymentScheduleID") = FamilyEmploymentScheduleID
        ViewData("familyEmploymentID") = familyEmploymentID
        ViewData("IsViewMode") = IsViewMode
        Return View(erec)
    End Function


    <HttpGet()>
    Function Show(FamilyEmploymentScheduleID As Integer, FamilyEmploymentScheduleDetailID As Integer) As System.Web.Mvc.ActionResult


        Dim erec = _FamilyEmploymentRepository.FindScheduleDetail(FamilyEmploymentScheduleDetailID)

        ViewData("FamilyEmploymentScheduleID") = FamilyEmploymentScheduleID
        ViewData("FamilyEmploymentScheduleDetailID") = FamilyEmploymentScheduleDetailID
        Return View(erec)
    End Function
    <HttpPost()>
    Function Update(FamilyEmploymentScheduleID As Integer, FamilyEmploymentScheduleDetailID As Integer, FamilyScheduleDetailData As System.Web.Mvc.FormCollection) As System.Web.Mvc.ActionResult

        Dim erec = _FamilyEmploymentRepository.FindScheduleDetail(FamilyEmploymentScheduleDetailID)

        Dim StartTime = If(FamilyScheduleDetailData("StartTime") = "" OrElse Not IsDate("1900-01-01 " & FamilyScheduleDetailData("StartTime")), "", Date.Parse("1900-01-01 " & FamilyScheduleDetailData("StartTime")))
        Dim StopTIme = If(FamilyScheduleDetailData("StopTime") = "" OrElse Not IsDate("1900-01-01 " & FamilyScheduleDetailData("StopTime")), "", Date.Parse("1900-01-01 " & FamilyScheduleDetailData("StopTime")))

        ' A binding failure adds a model error, and a repository exception becomes a notice. In
        ' every case the Show view is returned with the record as it now stands.
        If TryUpdateModel(erec, FamilyScheduleDetailData.ToValueProvider()) Then
            Try
                erec = _FamilyEmploymentRepository.UpdateDetail(erec)
            Catch ex As Exception
                DisplayNotice("There was an error updating the schedule detail.  " & ex.Message)
            End Try
        Else
            'handle model state exception
            ModelState.AddModelError("message", "There was an error updating the family employment.  Please review the errors below.")

        End If
        ViewData("FamilyEmploymentScheduleID") = FamilyEmploymentScheduleID
        ViewData("FamilyEmploymentScheduleDetailID") = FamilyEmploymentScheduleDetailID
        Return View("Show", erec)

    End Function

    ''' <summary>
    ''' Brings the temporary day rows of one detail in line with the form's seven day checkboxes and
    ''' returns a log of the changes. Days are numbered 1 for Sunday to 7 for Saturday and are
    ''' matched by digit with InStr, which works because each ID is a single digit. With stored days
    ''' 1, 3 and 5 and only Sunday and Monday checked, day 2 is added and days 3 and 5 are removed,
    ''' giving "Add 2Delete 3Delete 5".
    ''' </summary>
    Public Function detailDays(FamilyEmploymentScheduleID As Integer, FamilyEmploymentScheduleDetailID As Integer, Form As FormCollection) As String
        Dim msg As String = ""
        Dim oldDays = ReturnSheduleDays(FamilyEmploymentScheduleDetailID)
        Dim newDays = FormSheduleDays(Form)
        Dim FamilyEmploymentScheduleDetailTemp = (From fe In _CAREDataRepository.Entities.FamilyEmploymentScheduleDetailsTemp Where fe.ID = FamilyEmploymentScheduleDetailID Select fe).FirstOrDefault()
        Dim day As Integer = 0
        For day = 1 To 7
            If InStr(newDays, day) > 0 Then ''check what day was checked 
                If InStr(oldDays, day) = 0 Then 'only add if it has previously not been added 
                    msg = msg + "Add " & day.ToString()
                    ''then add day to temp 
                    Dim FamilyEmploymentScheduleDetailDayTemp As New FamilyEmploymentScheduleDetailDayTemp With {.FamilyEmploymentScheduleDetailID = FamilyEmploymentScheduleDetailID, .DayID = day}
                    ' Each new day row takes its ID from GetNextID before the repository adds it
                    ' under the detail loaded above.
                    FamilyEmploymentScheduleDetailDayTemp.ID = GetNextID("FamilyEmploymentScheduleDay")
                    FamilyEmploymentScheduleDetailDayTemp = _FamilyEmploymentRepository.AddTempFamilyEmploymentScheduleDetailDay(FamilyEmploymentScheduleDetailTemp, FamilyEmploymentScheduleDetailDayTemp)


                End If

            End If


            If InStr(oldDays, day) > 0 And InStr(newDays, day) = 0 Then ''check what day was unchecked 
                msg = msg + "Delete " & day.ToString()


                ''then delete day from temp 
                Dim FamilyEmploymentScheduleDayTemp = (From fe In _CAREDataRepository.Entities.FamilyEmploymentScheduleDetailDaysTemp Where fe.FamilyEmploymentScheduleDetailID = FamilyEmploymentScheduleDetailID And fe.DayID = day Select fe).FirstOrDefault()
                _FamilyEmploymentRepository.RemoveTempEmploymentScheduleDetailDay(FamilyEmploymentScheduleDayTemp)


            End If

        Next
        Return msg
    End Function
    Public Function RefreshTempSched(ID As Integer) As System.Web.Mvc.JsonResult

        ' The result of MoveToTemp for the given ID is returned as JSON, and GET requests are
        ' allowed.
        Dim retVal = _FamilyEmploymentRepository.MoveToTemp(ID)
        Return Json(New With {.result = retVal}, JsonRequestBehavior.AllowGet)

    End Function

    ''' <summary>
    ''' Concatenates the DayID of each temporary day row of the detail, in the order the repository
    ''' returns them, so rows for days 1, 3 and 5 give "135".
    ''' </summary>
    Public Function ReturnSheduleDays(ByRef FamilyEmploymentScheduleDetailID) As String

        Dim msg As String = ""

        For Each FamilyEmploymentScheduleDetailDayTemp In _FamilyEmploymentRepository.TempFamilyEmploymentSchedDetailDays(FamilyEmploymentScheduleDetailID)

            msg = msg & FamilyEmploymentScheduleDetailDayTemp.DayID
        Next

        Return msg

    End Function

    ''' <summary>
    ''' Builds a string that holds the digit of each checked day, from 1 for Sun through 7 for Sat.
    ''' A substring test is used instead of equality, so a posted value such as "true,false" still
    ''' counts as checked. detailDays only tests which digits occur in the result.
    ''' </summary>
    Public Function FormSheduleDays(ByRef Form) As String

        Dim msg As String = ""
        If InStr(Form("Sun"), "true") > 0 Then

            msg = msg + msg & "1"

        End If
        If InStr(Form("Mon"), "true") > 0 Then

            msg = msg + msg & "2"

        End If
        If InStr(Form("Tue"), "true") > 0 Then

            msg = msg + msg & "3"

        End If
        If InStr(Form("Wed"), "true") > 0 Then

            msg = msg + msg & "4"

        End If
        If InStr(Form("Thu"), "true") > 0 Then

            msg = msg + msg & "5"

        End If
        If InStr(Form("Fri"), "true") > 0 Then

            msg = msg + msg & "6"

        End If
        If InStr(Form("Sat"), "true") > 0 Then

            msg = msg + msg & "7"

        End If

        Return msg

    End Function

End Class
End Namespace
