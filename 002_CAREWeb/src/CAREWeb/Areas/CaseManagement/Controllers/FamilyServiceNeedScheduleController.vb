' Manages weekly service-need schedules under a parent service need, along with their numbered
' detail rows (days, start and stop times, travel minutes, hours). OnActionExecuting runs before
' every action. It takes parentId from the route or the query string and builds the schedule
' repository scoped to it, and each action then works through that shared field. The Add and Edit
' screens collect client-side validations into ViewData. Posted schedule forms go through
' SaveScheduleInfo, which first checks the family's _8501QueueRepository entries for a lock date,
' then writes a header record followed by one detail per posted row. Single detail rows are
' re-rendered, updated or deleted through their own small endpoints.
Imports System.Web.Mvc
Imports CAREData


Namespace CAREWeb.Areas.CaseManagement.Controllers
    Public Class FamilyServiceNeedScheduleController
        Inherits EntityListController(Of CAREData.FamilyServiceNeedSchedule)

        ''' <summary>
        ''' Set per request in OnActionExecuting. UpdateDetail and SaveScheduleInfo rebuild it with
        ''' parent 0 if it is still Nothing when they run.
        ''' </summary>
        Private FamilyServiceNeedScheduleRepository As FamilyServiceNeedScheduleRepository
        Private Const pageSize As Int32 = 20
        ''' <summary>
        ''' Numeric checks are appended here by EditSchedule, AddSchedule and AddNewNeedSchedule, so
        ''' the list grows with each call made on the same controller instance.
        ''' </summary>
        Public Validator As CriteriaValidator = New CriteriaValidator()

        ''' <summary>
        ''' Runs before every action, so the repositories, validators and success messages exist
        ''' before any action body uses them.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            ' A missing route value converts to 0, which triggers the query-string fallback. For
            ' example, ?parentId=42 with no route value yields 42. If both are absent, the
            ' repository is built with parent 0.
            Dim parentId As Integer = filterContext.RouteData.Values("parentId")

            If parentId = 0 Then
                parentId = filterContext.HttpContext.Request.QueryString("parentId")
            End If

            ' Order matters: the scoped repository must exist before it becomes the primary
            ' repository and before its validations are registered. The base call comes last so it
            ' sees all of this setup.
            FamilyServiceNeedScheduleRepository = CAREDataRepository.FamilyServiceNeedScheduleRepository(parentId)
            SetPrimaryRepository(FamilyServiceNeedScheduleRepository)
            Me.AddValidator(FamilyServiceNeedScheduleRepository.FamilyServiceNeedScheduleValidations)

            ' Base-class messages. Create reuses CreateSuccessMessage when it redirects.
            Me.CreateSuccessMessage = "The schedule record was successfully created."
            Me.DeleteSuccessMessage = "The schedule record was successfully deleted."
            Me.UpdateSuccessMessage = "The schedule record was successfully updated."
            MyBase.OnActionExecuting(filterContext)

        End Sub

        ''' <summary>
        ''' Binds only the four whitelisted properties from the posted form onto the record, so
        ''' other posted fields cannot overwrite it. If TryUpdateModel reports failure, the original
        ''' record is returned instead of the bound model.
        ''' </summary>
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object
            Dim model As CAREData.FamilyServiceNeedSchedule = entityRecord
            PropertyList.Add("FamilyServiceNeedID")
            PropertyList.Add("EffectiveDate")
            PropertyList.Add("Memo")
            PropertyList.Add("WeeklyHoursTotal")
            If Me.TryUpdateModel(model, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return model
            Else
                Return entityRecord
            End If
        End Function
        ''' <summary>
        ''' View content of list
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides Function ListContent(Optional ByVal parentId As Integer = 0) As ActionResult

            ' Kept in ViewData so the list view can build links back to the parent need.
            ViewData("parentId") = parentId
            Dim FamilyServiceNeedSchedules As List(Of FamilyServiceNeedSchedule)
            ' A validation failure, such as a security check, or any other error is recorded for
            ' display, and the view gets an empty list instead of an error page.
            Try
                FamilyServiceNeedSchedules = FamilyServiceNeedScheduleRepository.List(parentId)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                'The user can't see the FamilyServiceNeedSchedule list, so return an empty result set.
                FamilyServiceNeedSchedules = New List(Of FamilyServiceNeedSchedule)
            Catch ex As Exception
                ProcessSystemError(ex)
                'The user can't see the FamilyServiceNeedSchedule list, so return an empty result set.
                FamilyServiceNeedSchedules = New List(Of FamilyServiceNeedSchedule)
            End Try

            Return View(FamilyServiceNeedSchedules)

        End Function
        ''' <summary>
        ''' Create a new FamilyServiceNeedSchedules
        ''' </summary>
        ''' <param name="form">Form values</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides Function Create(ByVal form As System.Web.Mvc.FormCollection, Optional ByVal parentId As Integer = 0) As System.Web.Mvc.ActionResult

            ' Client-side validations are set up before any work so that every returned view (Show
            ' or Add) has them.
            ViewData("parentId") = parentId
            SetClientSideValidations()

            Dim entityRecord As Object = New Object
            Try
                ' New may throw when security validations reject the user. The retry turns
                ' CancelValidation on only around the second New and turns it off right after, so
                ' later repository calls validate again.
                entityRecord = RepositoryInterface.[New]()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                'Simulate the entity repository New call but without the security validations
                Me.PrimaryRepository.SecurityValidations.CancelValidation = True
                entityRecord = RepositoryInterface.[New]()
                Me.PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try


            ' Form values are bound onto the fresh record before it is saved.
            entityRecord = BindModel(entityRecord, form)

            ' For an unsaved record (ID 0), the posted "ID" field is copied onto it.
            If entityRecord.ID IsNot Nothing And entityRecord.ID = 0 Then
                entityRecord.ID = form("ID")
            End If
            Try

                ' Create persists the record. InlineStyleListing then decides between redirecting
                ' to Show with a notice and rendering Show inline with the saved record.
                entityRecord = FamilyServiceNeedScheduleRepository.Create(entityRecord)

                If InlineStyleListing = False Then
                    DisplayNotice(CreateSuccessMessage)
                    Return RedirectToAction("Show", New With {.id = entityRecord.ID, .parentId = parentId})
                Else
                    Return View("Show", entityRecord)
                End If

            Catch ex As ModelValidation.ModelValidationException
                ' Both failure paths return the Add view with the bound record, so the user's
                ' entries are redisplayed together with the recorded errors.
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                Return View("Add", entityRecord)
            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("Add", entityRecord)

            End Try

        End Function

        ''' <summary>
        ''' Posted by the edit screen. NeedID is the parent need and NeedScheduleID the schedule
        ''' being changed; both arrive as strings and convert to Integer when passed. On success no
        ''' result is returned, which MVC sends as an empty response. On failure the body is the
        ''' exception message, including the lock message from SaveScheduleInfo.
        ''' </summary>
        <HttpPost()>
        Public Function UpdateSchedule(ByVal form As FormCollection) As System.Web.Mvc.ActionResult
            Dim parentId = form("NeedID")
            Dim ScheduleID = form("NeedScheduleID")
            ViewData("parentId") = parentId
            Try
                ' isCopy 0 and Mode "Edit" select the branch that updates the existing header.
                SaveScheduleInfo(ScheduleID, parentId, form, 0, "Edit")
            Catch ex As Exception
                ProcessSystemError(ex)
                Return Content(ex.Message)
            End Try

        End Function

        ''' <summary>
        ''' Posted by the add screen. The schedule id passed on is always 0 and Mode is "Add", so
        ''' SaveScheduleInfo creates a new header. Responses follow the same pattern as
        ''' UpdateSchedule.
        ''' </summary>
        <HttpPost()>
        Public Function CreateSchedule(ByVal form As FormCollection) As System.Web.Mvc.ActionResult
            Dim parentId = form("NeedID")
            Dim ScheduleID = form("NeedScheduleID")
            ViewData("parentId") = parentId
            Try
                SaveScheduleInfo(0, parentId, form, 0, "Add")
            Catch ex As Exception
                ProcessSystemError(ex)
                Return Content(ex.Message)
            End Try


        End Function
        ''' <summary>
        ''' Echoes every posted field back as hidden inputs in a JSON "result" string, with key and
        ''' value HTML-encoded. For example, Memo=a&lt;b becomes &lt;input type='hidden' name='Memo'
        ''' value='a&amp;lt;b'&gt;. An empty form leaves result as Nothing.
        ''' </summary>
        <HttpPost()> Public Function CloneScheduleContent(ByVal form As FormCollection) As JsonResult
            Dim html
            Dim formValue As String
            ' html starts as Nothing. The first += concatenation turns it into a string.
            html = Nothing
            For Each key As String In form.AllKeys
                formValue = form(key)
                html += "<input type='hidden' name='" & System.Web.HttpUtility.HtmlEncode(key) & "' value='" & System.Web.HttpUtility.HtmlEncode(formValue) & "'>"
            Next
            Return Json(New With {.result = html})
        End Function

        ''' <summary>
        ''' Edit a schedule
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function EditSchedule(ByVal id As Integer, Optional ByVal parentId As Integer = 0) As ActionResult
            ' Loads the schedule by id and renders the Edit view with numeric client-side checks
            ' for the two travel-time fields. The parentId argument is not read here.
            Dim scheduleRecord As FamilyServiceNeedSchedule
            scheduleRecord = FamilyServiceNeedScheduleRepository.Find(id)
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNumeric("TravelTimeStart", "You must enter a numeric value for start travel time."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNumeric("TravelTimeEnd", "You must enter a numeric value for end travel time."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
            Return View("Edit", scheduleRecord)
        End Function

        ''' <summary>
        ''' Add a schedule
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function AddSchedule(ByVal parentId As Integer) As ActionResult
            ViewData("parentId") = parentId
            Dim clientSideValidations As New List(Of ModelValidation.ValidationBase)
            Dim scheduleRecord As FamilyServiceNeedSchedule

            ' A blank record from the repository backs the Add form.
            scheduleRecord = FamilyServiceNeedScheduleRepository.[New]()

            ' Custom-property validations are loaded first and placed ahead of the numeric
            ' travel-time checks in the combined list handed to the view.
            FamilyServiceNeedScheduleRepository.CustomPropertiesValidations.GetCustomProperties(Nothing, False)
            clientSideValidations.AddRange(FamilyServiceNeedScheduleRepository.CustomPropertiesValidations.ClientSideValidations())

            Validator.Validations.Add(New ModelValidation.Validations.ValidateNumeric("StartTravelTime", "You must enter a numeric value for start travel time."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNumeric("EndTravelTime", "You must enter a numeric value for end travel time."))
            clientSideValidations.AddRange(Validator.ClientSideValidations())
            ViewData("ClientSideValidations") = clientSideValidations
            Return View("Add", scheduleRecord)
        End Function

        ''' <summary>
        ''' Add a schedule
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function AddNewNeedSchedule(ByVal parentId As Integer) As ActionResult
            ' Same setup as AddSchedule, but renders the AddNewNeedSchedule view.
            ViewData("parentId") = parentId
            Dim clientSideValidations As New List(Of ModelValidation.ValidationBase)
            Dim scheduleRecord As FamilyServiceNeedSchedule

            scheduleRecord = FamilyServiceNeedScheduleRepository.[New]()

            FamilyServiceNeedScheduleRepository.CustomPropertiesValidations.GetCustomProperties(Nothing, False)
            clientSideValidations.AddRange(FamilyServiceNeedScheduleRepository.CustomPropertiesValidations.ClientSideValidations())

            Validator.Validations.Add(New ModelValidation.Validations.ValidateNumeric("StartTravelTime", "You must enter a numeric value for start travel time."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNumeric("EndTravelTime", "You must enter a numeric value for end travel time."))
            clientSideValidations.AddRange(Validator.ClientSideValidations())
            ViewData("ClientSideValidations") = clientSideValidations
            Return View("AddNewNeedSchedule", scheduleRecord)
        End Function
        ''' <summary>
        ''' Render a new schedule detail row
        ''' </summary>
        ''' <param name="ScheduleID">Current detail row number</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <HttpGet()>
        Public Function DetailNew(ScheduleID As Integer) As ActionResult
            ' Returns the partial for the next detail row. The caller passes the current row
            ' number, so ScheduleID 3 renders row 4. These 1-based row numbers become the suffixes
            ' that SaveScheduleInfo loops over.
            Return View("_DetailNew", New With {.ScheduleID = (ScheduleID + 1)})
        End Function
        ''' <summary>
        ''' Delete FamilyServiceNeedScheduleDetail 
        ''' </summary>
        ''' <param name="id">Detail Id</param>
        ''' <returns></returns>
        <HttpPost()>
        Public Function DeleteDetail(ByVal id As Integer) As JsonResult
            ' Looks up the detail by id and deletes it, returning the repository's Boolean as
            ' {result: true/false}. AllowGet is set, although the attribute limits the action to
            ' POST.
            Dim detail As FamilyServiceNeedScheduleDetail = FamilyServiceNeedScheduleRepository.FindDetail(id)
            Dim deleted As Boolean = FamilyServiceNeedScheduleRepository.DeleteDetail(detail)
            Return Json(New With {.result = deleted}, JsonRequestBehavior.AllowGet)
        End Function
        ''' <summary>
        ''' Update a schedule detail
        ''' </summary>
        ''' <returns>View: Show</returns>
        ''' <remarks></remarks>
        <ValidateInput(False)>
        Public Function UpdateDetail(ByVal form As FormCollection) As ActionResult
            ' ValidateInput(False) turns off ASP.NET request validation, so markup-like text in
            ' the posted fields is not rejected before this code runs. The new instance is only a
            ' placeholder for the catch blocks if FindDetail fails.
            Dim detail As FamilyServiceNeedScheduleDetail = New FamilyServiceNeedScheduleDetail
            Dim ID As String = form("id")
            ' Times are parsed with the fixed date 1900-01-01 prepended so that only the time of
            ' day matters; "2:30 PM" becomes 1900-01-01 14:30. IIf evaluates both branches, so the
            ' parse also runs for an empty value. "1900-01-01 " alone parses to midnight and is
            ' then discarded in favour of Nothing.
            Dim StartTime = IIf(form("StartTime") = "", Nothing, DateTime.Parse("1900-01-01 " + form("StartTime")))
            Dim StopTime = IIf(form("StopTime") = "", Nothing, DateTime.Parse("1900-01-01 " + form("StopTime")))
            ' Guard for when the per-request setup did not assign the repository; parent 0 is used
            ' because a single detail is looked up by its own id.
            If FamilyServiceNeedScheduleRepository Is Nothing Then
                FamilyServiceNeedScheduleRepository = CAREDataRepository.FamilyServiceNeedScheduleRepository(0)
            End If
            Try

                ' The existing detail is loaded by the posted id, and every editable field is then
                ' overwritten from the form. Unchecked boxes are turned into values by
                ' Utilities.GetCheckboxValue.
                detail = FamilyServiceNeedScheduleRepository.FindDetail(ID)
                detail.Variable = Utilities.GetCheckboxValue(form("Variable"))
                detail.Sunday = Utilities.GetCheckboxValue(form("Sunday"))
                detail.Monday = Utilities.GetCheckboxValue(form("Monday"))
                detail.Tuesday = Utilities.GetCheckboxValue(form("Tuesday"))
                detail.Wednesday = Utilities.GetCheckboxValue(form("Wednesday"))
                detail.Thursday = Utilities.GetCheckboxValue(form("Thursday"))
                detail.Friday = Utilities.GetCheckboxValue(form("Friday"))
                detail.Saturday = Utilities.GetCheckboxValue(form("Saturday"))
                detail.StartTime = StartTime
                detail.StopTime = StopTime
                ' An empty travel-time field is stored as Nothing instead of as an empty string.
                detail.StartTravelTimeMinutes = If(form("StartTravelTime") = "", Nothing, form("StartTravelTime"))
                detail.EndTravelTimeMinutes = If(form("EndTravelTime") = "", Nothing, form("EndTravelTime"))

                ' CDec throws on an empty or non-numeric Hours value, and the general catch below
                ' then returns the Edit view.
                detail.Hours = CDec(form("Hours"))
                detail.WeeklyHours = CDec(form("WeeklyHours"))

                ' On success the saved detail is shown through the Show view.
                FamilyServiceNeedScheduleRepository.UpdateDetail(detail)
                Return View("Show", detail)

            Catch ex As CAREData.ModelValidation.ModelValidationException
                ' Errors are recorded and also shown as a notice. The Edit view gets the detail in
                ' whatever state it reached before the failure.
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                DisplayNotice(ex.Message)
                Return View("Edit", detail)

            Catch ex As Exception
                ProcessSystemError(ex)
                DisplayNotice(ex.Message)
                Return View("Edit", detail)
            End Try
        End Function
        ''' <summary>
        ''' Holds a list of validations and runs all of them against the form data with no early
        ''' exit. IsValid is only ever set to False here and never reset to True, so its starting
        ''' value comes from ValidatorBase.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits ModelValidation.ValidatorBase
            Implements ModelValidation.ICustomEntityValidator(Of Object)


            Public Sub New()
                Me.Validations = New List(Of ModelValidation.ValidationBase)
            End Sub

            Public FormData As Object

            Public Function Validate(ByRef FormData As Object) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Object).Validate
                ' The data is stored on the instance before looping, so each validation sees the
                ' same FormData.
                Me.FormData = FormData
                For Each v In Me.Validations
                    If v.Validate(Me.FormData) = False Then
                        Me.IsValid = False
                    End If
                Next
                Return Me.IsValid
            End Function

        End Class
        ''' <summary>
        ''' Locks first. The newest EffectiveDate among the family's _8501QueueRepository entries
        ''' (keyed by the posted FamilyID) becomes the lock date. The save goes ahead only if there
        ''' is no lock date, no posted EffectiveDate, or a posted date on or after the lock date;
        ''' otherwise a validation exception names the lock date. Then it writes one header and one
        ''' detail per posted row. The isCopy and Mode values pick which form-key names are read.
        ''' </summary>
        Public Sub SaveScheduleInfo(ByVal scheduleID As Integer, ByVal FamilyServiceNeedID As Integer, ByVal form As FormCollection, ByVal isCopy As Integer, ByVal Mode As String)
            Dim need As New FamilyServiceNeedSchedule()
            If FamilyServiceNeedScheduleRepository Is Nothing Then FamilyServiceNeedScheduleRepository = CAREDataRepository.FamilyServiceNeedScheduleRepository(0)

            Dim _8501EffectiveDate As DateTime = DateTime.MinValue

            Dim eLetters As List(Of FENVARIO8501Queue) = CAREDataRepository._8501QueueRepository.List(form("FamilyID"))
            ' Get the latest effective date from 8501
            If eLetters.Count > 0 Then
                ' Entries with no EffectiveDate become DateTime.MinValue through
                ' GetValueOrDefault, which counts the same as having no lock date.
                _8501EffectiveDate = eLetters.Max(Function(e) e.EffectiveDate).GetValueOrDefault()
                _8501EffectiveDate = Utilities.ReplaceValue(_8501EffectiveDate, DateTime.MinValue, Nothing)
            End If

            ' The posted EffectiveDate string is converted to a date for the >= comparison. For
            ' example, a posted date one day before the lock date fails and reaches the exception
            ' below, while the same day as the lock date passes.
            If _8501EffectiveDate = DateTime.MinValue OrElse String.IsNullOrEmpty(form("EffectiveDate")) OrElse form("EffectiveDate") >= _8501EffectiveDate Then
                Try
                    ' The copy branch reads underscore-suffixed keys (Hours_1, StartTime_1 and so
                    ' on), the row count from RowCnt, and the weekly total from
                    ' WeeklyHoursTotalCopy. Travel-time keys have no underscore in any branch.
                    If isCopy = 1 Then
                        need.FamilyServiceNeedID = FamilyServiceNeedID
                        need.WeeklyHours = If(form("WeeklyHoursTotalCopy") = "", Nothing, form("WeeklyHoursTotalCopy"))
                        need.EffectiveDate = form("EffectiveDate")
                        need.Memo = form("Memo")
                        ' The header is created first so its new ID can be stamped on each detail.
                        Dim newFsn = FamilyServiceNeedScheduleRepository.Create(need)
                        Dim newFSNID As Integer = newFsn.ID
                        ' Rows removed in the browser leave gaps, and the Hours check skips them.
                        ' With RowCnt 3 and only rows 1 and 3 posted, two details are created.
                        For i As Integer = 1 To CInt(form("RowCnt"))
                            Dim newDetail As New FamilyServiceNeedScheduleDetail
                            If form("Hours_" + i.ToString()) IsNot Nothing Then

                                Dim StartTime_ = IIf(form("StartTime_" + i.ToString()) = "", Nothing, DateTime.Parse("1900-01-01 " + form("StartTime_" + i.ToString())))
                                Dim StopTime_ = IIf(form("StopTime_" + i.ToString()) = "", Nothing, DateTime.Parse("1900-01-01 " + form("StopTime_" + i.ToString())))
                                newDetail.FamilyServiceNeedScheduleID = newFSNID
                                newDetail.Variable = Utilities.GetCheckboxValue(form("Variable_" + i.ToString()))
                                newDetail.Sunday = Utilities.GetCheckboxValue(form("Sunday_" + i.ToString()))
                                newDetail.Monday = Utilities.GetCheckboxValue(form("Monday_" + i.ToString()))
                                newDetail.Tuesday = Utilities.GetCheckboxValue(form("Tuesday_" + i.ToString()))
                                newDetail.Wednesday = Utilities.GetCheckboxValue(form("Wednesday_" + i.ToString()))
                                newDetail.Thursday = Utilities.GetCheckboxValue(form("Thursday_" + i.ToString()))
                                newDetail.Friday = Utilities.GetCheckboxValue(form("Friday_" + i.ToString()))
                                newDetail.Saturday = Utilities.GetCheckboxValue(form("Saturday_" + i.ToString()))
                                newDetail.StartTime = StartTime_
                                newDetail.StopTime = StopTime_
                                newDetail.StartTravelTimeMinutes = If(form("StartTravelTime" + i.ToString()) = "", Nothing, form("StartTravelTime" + i.ToString()))
                                newDetail.EndTravelTimeMinutes = If(form("EndTravelTime" + i.ToString()) = "", Nothing, form("EndTravelTime" + i.ToString()))
                                newDetail.Hours = CDec(form("Hours_" + i.ToString()))
                                ' Each detail copies the header's weekly hours, not a per-row
                                ' value.
                                newDetail.WeeklyHours = newFsn.WeeklyHours
                                Dim newDetailID = FamilyServiceNeedScheduleRepository.CreateDetail(newDetail).ID
                            End If
                        Next

                    ElseIf Mode = "Edit" Then
                        need = FamilyServiceNeedScheduleRepository.Find(scheduleID)
                        need.WeeklyHours = If(form("WeeklyHoursTotal") = "", Nothing, form("WeeklyHoursTotal"))
                        need.EffectiveDate = form("EffectiveDate")
                        need.Memo = form("Memo")
                        Dim newFsn = FamilyServiceNeedScheduleRepository.Update(need)
                        ' Edit and Add read unsuffixed-underscore keys (Hours1, StartTime1) with
                        ' the count taken from RowCount.
                        For i As Integer = 1 To CInt(form("RowCount"))
                            Dim newDetail As New FamilyServiceNeedScheduleDetail
                            If form("Hours" + i.ToString()) IsNot Nothing Then

                                Dim StartTime_ = IIf(form("StartTime" + i.ToString()) = "", Nothing, DateTime.Parse("1900-01-01 " + form("StartTime" + i.ToString())))
                                Dim StopTime_ = IIf(form("StopTime" + i.ToString()) = "", Nothing, DateTime.Parse("1900-01-01 " + form("StopTime" + i.ToString())))
                                newDetail.FamilyServiceNeedScheduleID = newFsn.ID
                                newDetail.Variable = Utilities.GetCheckboxValue(form("Variable" + i.ToString()))
                                newDetail.Sunday = Utilities.GetCheckboxValue(form("Sunday" + i.ToString()))
                                newDetail.Monday = Utilities.GetCheckboxValue(form("Monday" + i.ToString()))
                                newDetail.Tuesday = Utilities.GetCheckboxValue(form("Tuesday" + i.ToString()))
                                newDetail.Wednesday = Utilities.GetCheckboxValue(form("Wednesday" + i.ToString()))
                                newDetail.Thursday = Utilities.GetCheckboxValue(form("Thursday" + i.ToString()))
                                newDetail.Friday = Utilities.GetCheckboxValue(form("Friday" + i.ToString()))
                                newDetail.Saturday = Utilities.GetCheckboxValue(form("Saturday" + i.ToString()))
                                newDetail.StartTime = StartTime_
                                newDetail.StopTime = StopTime_
                                newDetail.StartTravelTimeMinutes = If(form("StartTravelTime" + i.ToString()) = "", Nothing, form("StartTravelTime" + i.ToString()))
                                newDetail.EndTravelTimeMinutes = If(form("EndTravelTime" + i.ToString()) = "", Nothing, form("EndTravelTime" + i.ToString()))
                                newDetail.Hours = CDec(form("Hours" + i.ToString()))
                                newDetail.WeeklyHours = newFsn.WeeklyHours
                                Dim newDetailID = FamilyServiceNeedScheduleRepository.CreateDetail(newDetail).ID
                            End If
                        Next
                    Else
                        ' Add creates a new header under the given need. An empty EffectiveDate
                        ' falls back to the posted ServiceStartDate.
                        need.FamilyServiceNeedID = FamilyServiceNeedID
                        need.WeeklyHours = If(form("WeeklyHoursTotal") = "", Nothing, form("WeeklyHoursTotal"))
                        need.EffectiveDate = If(form("EffectiveDate") = "", form("ServiceStartDate"), form("EffectiveDate"))
                        need.Memo = form("Memo")
                        Dim newFsn = FamilyServiceNeedScheduleRepository.Create(need)
                        Dim newFSNID As Integer = newFsn.ID
                        For i As Integer = 1 To CInt(form("RowCount"))
                            Dim newDetail As New FamilyServiceNeedScheduleDetail
                            If form("Hours" + i.ToString()) IsNot Nothing Then

                                Dim StartTime_ = IIf(form("StartTime" + i.ToString()) = "", Nothing, DateTime.Parse("1900-01-01 " + form("StartTime" + i.ToString())))
                                Dim StopTime_ = IIf(form("StopTime" + i.ToString()) = "", Nothing, DateTime.Parse("1900-01-01 " + form("StopTime" + i.ToString())))
                                newDetail.FamilyServiceNeedScheduleID = newFSNID
                                newDetail.Variable = Utilities.GetCheckboxValue(form("Variable" + i.ToString()))
                                newDetail.Sunday = Utilities.GetCheckboxValue(form("Sunday" + i.ToString()))
                                newDetail.Monday = Utilities.GetCheckboxValue(form("Monday" + i.ToString()))
                                newDetail.Tuesday = Utilities.GetCheckboxValue(form("Tuesday" + i.ToString()))
                                newDetail.Wednesday = Utilities.GetCheckboxValue(form("Wednesday" + i.ToString()))
                                newDetail.Thursday = Utilities.GetCheckboxValue(form("Thursday" + i.ToString()))
                                newDetail.Friday = Utilities.GetCheckboxValue(form("Friday" + i.ToString()))
                                newDetail.Saturday = Utilities.GetCheckboxValue(form("Saturday" + i.ToString()))
                                newDetail.StartTime = StartTime_
                                newDetail.StopTime = StopTime_
                                newDetail.StartTravelTimeMinutes = If(form("StartTravelTime" + i.ToString()) = "", Nothing, form("StartTravelTime" + i.ToString()))
                                newDetail.EndTravelTimeMinutes = If(form("EndTravelTime" + i.ToString()) = "", Nothing, form("EndTravelTime" + i.ToString()))
                                newDetail.Hours = CDec(form("Hours" + i.ToString()))
                                newDetail.WeeklyHours = newFsn.WeeklyHours
                                Dim newDetailID = FamilyServiceNeedScheduleRepository.CreateDetail(newDetail).ID
                            End If
                        Next
                    End If
                Catch ex As Exception
                    ' Rethrows unchanged, so UpdateSchedule and CreateSchedule receive the
                    ' original exception and message.
                    Throw
                End Try
            Else
                ' The Replace strips a midnight time portion from the date text for display, which
                ' only matches when the date's string form contains that exact text.
                Throw New CAREData.ModelValidation.ModelValidationException("This family's information has been locked as of " & _8501EffectiveDate.ToString().Replace("12:00:00 AM", "") & ". Please contact a system administrator to unlock the family's record.")
            End If

        End Sub

        ''' <summary>
        ''' Prepares the weekday popup. The counter and weekly schedule string are passed through,
        ''' and every day flag starts as False.
        ''' </summary>
        <HttpGet()>
        Public Function WeekDaysPopup(ByVal WeeklySchedule As String, ByVal Counter As Integer) As System.Web.Mvc.ActionResult
            ViewData("Counter") = Counter
            ViewData("WeeklyHours") = WeeklySchedule
            ViewData("Sun") = False
            ViewData("Mon") = False
            ViewData("Tue") = False
            ViewData("Wed") = False
            ViewData("Thu") = False
            ViewData("Fri") = False
            ViewData("Sat") = False
            ' No earlier line in this action sets WeekHours, so here it is always set to an empty
            ' string for the view.
            If String.IsNullOrEmpty(ViewData("WeekHours")) Then
                ViewData("WeekHours") = ""
            End If
            Return View()
        End Function
        ''' <summary>
        '''   Validate Effective Date
        ''' </summary>
        ''' <param name="ID">Schedule Id</param>
        ''' <param name="NeedID">FamilyServiceNeed Id</param>
        ''' <param name="EffectiveDate">EffectiveDate</param>
        ''' <returns>Count Duplicate existing date</returns>
        ''' <remarks></remarks>
        Public Function ValidateEffectiveDate(ByVal ID As Integer, ByVal NeedID As Integer, ByVal EffectiveDate As Date) As JsonResult
            ' Returns the repository's count for this schedule id, need and date as {result:
            ' count}. GET is allowed so the check can be called from the browser before
            ' submitting.
            Dim Count = FamilyServiceNeedScheduleRepository.ValidateEffectiveDate(ID, NeedID, EffectiveDate)

            Return Json(New With {.result = Count}, JsonRequestBehavior.AllowGet)

        End Function
    End Class

End Namespace
