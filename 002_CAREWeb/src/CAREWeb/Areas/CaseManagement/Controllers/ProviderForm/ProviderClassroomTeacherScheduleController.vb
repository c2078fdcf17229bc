' Serves the schedule entries of a teacher, each with a day, start and stop times, and hours.
' OnActionExecuting builds the schedule repository from the route or query id and registers its
' validator. ListContent and updateHours both list the entries for a parent id and total their
' Hours: the first for the rendered list, the second as JSON for refreshing that total.
' ValidateCopy and CopyDay let a page check for an existing entry and then copy a day's times
' through GET calls that return JSON.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.CaseManagement.Controllers.ProviderForm
    Public Class ProviderClassroomTeacherScheduleController
        Inherits EntityListController(Of TeacherSchedule)

        Dim ProviderClassroomTeacherScheduleRepository As ProviderClassroomTeacherScheduleRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = New CAREDataRepository(Me._CAREContext, User.Identity.Name)

            Dim Id As Integer = filterContext.RouteData.Values.Item("id")
            ' Only the id is consulted, first from the route and then from the query string. It
            ' stays 0 when neither is present.
            If Id = 0 Then Id = filterContext.HttpContext.Request.QueryString("id")
            ProviderClassroomTeacherScheduleRepository = CAREDataRepository.ProviderClassroomTeacherScheduleRepository(Id)

            SetPrimaryRepository(ProviderClassroomTeacherScheduleRepository)
            CustomPropertyObjectName = "FamilyForm"
            AddValidator(ProviderClassroomTeacherScheduleRepository.TeacherScheduleValidator)

            CreateSuccessMessage = "The FamilyNOA DALLAFEN Referral record was successfully created."
            DeleteSuccessMessage = "The FamilyNOA DALLAFEN Referral record was successfully deleted."
            UpdateSuccessMessage = "The FamilyNOA DALLAFEN Referral record was successfully updated."

            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

            Dim editRecord As TeacherSchedule = CType(entityRecord, TeacherSchedule)

            ' Hours is bound as posted, together with the day and times; nothing here derives it
            ' from the start and stop times.
            PropertyList.Add("TeacherID")
            PropertyList.Add("Day")
            PropertyList.Add("StartTime")
            PropertyList.Add("StopTime")
            PropertyList.Add("Hours")

            If TryUpdateModel(Of TeacherSchedule)(editRecord, PropertyList.ToArray, form.ToValueProvider) Then
                Return editRecord
            Else
                Return entityRecord
            End If


        End Function

        Public Overrides Function ListContent(Optional parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId

            'FSS3 - 105 Adding total hours for the day/week - START
            Dim sumHours As Decimal = 0.00

            Dim schedule As List(Of TeacherSchedule)
            ' A validation error is recorded for display, and any other error goes to
            ' ProcessSystemError. Either way an empty list is used, so the view still renders with
            ' a total of 0.
            Try
                schedule = ListRepositoryInterface.List(parentId)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                schedule = New List(Of TeacherSchedule)
            Catch ex As Exception
                ProcessSystemError(ex)
                schedule = New List(Of TeacherSchedule)
            End Try

            ' Each entry's Hours is added. For example, entries of 2.5, 3 and 4 give 9.5, which is
            ' stored as WeeklyHrs.
            For Each FamSch In schedule
                sumHours += FamSch.Hours
            Next

            ViewData("WeeklyHrs") = sumHours
            'FSS3 - 105 Adding total hours for the day/week - END

            Return View(schedule)
        End Function

        Public Function updateHours(ByVal parentId As Integer) As JsonResult
            ' This is the same sum as ListContent, returned as {weeklyHours}. There is no try
            ' block here, so an error from List leaves the action rather than producing a total.
            Dim schedule As List(Of TeacherSchedule) = ListRepositoryInterface.List(parentId)
            Dim sumHours As Decimal = 0.00

            For Each FamSch In schedule
                sumHours += FamSch.Hours
            Next

            Return Json(New With {.weeklyHours = sumHours}, JsonRequestBehavior.AllowGet)
        End Function

        <HttpGet()>
        Public Function ValidateCopy(ByVal TeacherID As Integer) As JsonResult

            ' Only the first entry listed for the teacher is examined.
            Dim CopyValues = ProviderClassroomTeacherScheduleRepository.List(TeacherID).FirstOrDefault
            Dim DayName As String = Nothing

            If CopyValues IsNot Nothing Then

                ' Day numbers 1 to 7 map to Sunday through Saturday, so 3 gives Tuesday. Any other
                ' number leaves DayName as Nothing, while dayID still carries the raw value.
                Select Case CopyValues.Day
                    Case 1
                        DayName = "Sunday"
                    Case 2
                        DayName = "Monday"
                    Case 3
                        DayName = "Tuesday"
                    Case 4
                        DayName = "Wednesday"
                    Case 5
                        DayName = "Thursday"
                    Case 6
                        DayName = "Friday"
                    Case 7
                        DayName = "Saturday"
                End Select

                ' recordExist is 1, and the first entry's fields are included, with the times
                ' turned to text by ToString.
                Return Json(New With {.recordExist = 1, .teacherID = CopyValues.TeacherID, .startTime = CopyValues.StartTime.ToString, .stopTime = CopyValues.StopTime.ToString, .day = DayName, .dayID = CopyValues.Day, .hours = CopyValues.Hours}, JsonRequestBehavior.AllowGet)
            Else
                ' With no entry, recordExist is 0 and every value except teacherID is null, so the
                ' caller can tell there is nothing to copy.
                Return Json(New With {.recordExist = 0, .teacherID = TeacherID, .startTime = Nothing, .stopTime = Nothing, .day = Nothing, .dayID = Nothing, .hours = Nothing}, JsonRequestBehavior.AllowGet)
            End If

        End Function

        <HttpGet()>
        Public Function CopyDay(ByVal TeacherID As Integer, ByVal StartTime As DateTime?, ByVal StopTime As DateTime?, ByVal Day As Byte, ByVal Hours As Decimal?) As JsonResult
            ' All copying happens in the repository. success is 1 whenever that call returns
            ' without throwing.
            ProviderClassroomTeacherScheduleRepository.CopyDay(TeacherID, StartTime, StopTime, Day, Hours)
            Return Json(New With {.success = 1}, JsonRequestBehavior.AllowGet)
        End Function


    End Class
End Namespace
