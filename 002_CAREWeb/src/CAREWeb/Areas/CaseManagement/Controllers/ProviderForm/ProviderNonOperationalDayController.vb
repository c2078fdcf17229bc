' Serves the add, edit, list and copy screens for a provider's non-operational days (days a
' provider is closed, optionally paid and reimbursed), plus JSON endpoints for holiday copying and
' limit checks. OnActionExecuting runs before every action and builds the provider and non-op-day
' repositories for the parent provider, so every action depends on it having run first. Create and
' Update call ValidateNonOpDays to enforce the system's cap on paid non-op days inside the
' projection range. ValidateHolidaysExceedNonOpDaysLimit applies the same cap to a batch of dates
' for the client. The list actions share one pattern: load the days, count the reimbursed ones
' into ViewData, then page the result.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREWeb.CAREWeb.Areas.Reports.Controllers.ReportController
Imports CAREWeb.Helpers
Imports CAREWeb.Utilities
Imports log4net

Namespace CAREWeb.Areas.CaseManagement.Controllers.ProviderForm
    ''' <summary>
    ''' The base EntityListController supplies the generic Create/Update/Show plumbing, property
    ''' binding list and messages that the overrides below customise.
    ''' </summary>
    Public Class ProviderNonOperationalDayController
        Inherits EntityListController(Of ProviderNonOperationalDay)

        ''' <summary>
        ''' Both repositories are rebuilt per request in OnActionExecuting, scoped to the parent
        ''' provider ID found for that request.
        ''' </summary>
        Private ProviderRepository As ProviderRepository
        Private ProviderNonOperatinalDayRepository As ProviderNonOperationalDayRepository
        ''' <summary>
        ''' Holds date rules for the search form only; its client-side form is pushed to ViewData so
        ''' the view can validate SearchStartDate and SearchStopDate before posting.
        ''' </summary>
        Public Validator As ReportValidator = New ReportValidator
        ''' <summary>
        ''' Rows per page for every paged list this controller returns.
        ''' </summary>
        Const pageSize As Integer = 20

        ''' <summary>
        ''' Prepares shared request state: repositories, validators, success messages, projection
        ''' dates and the classroom drop-down, before the action runs.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            ' A missing route value converts to 0, which triggers the query-string fallback; if
            ' both are absent the repositories are scoped to provider 0.
            Dim parentID As Integer = filterContext.RouteData.Values("parentid")
            If parentID = 0 Then parentID = filterContext.HttpContext.Request.QueryString("parentid")
            ProviderRepository = CAREDataRepository.ProviderRepository(parentID)
            ProviderNonOperatinalDayRepository = CAREDataRepository.ProviderNonOperationalDayRepository(parentID)
            SetPrimaryRepository(ProviderNonOperatinalDayRepository)
            CustomPropertyObjectName = "Provider_subNonOperationalDaysForm"
            AddValidator(ProviderNonOperatinalDayRepository.ProviderNonOperationDaysValidations)
            ' These rules are added on every request, so the Validator holds only this request's
            ' rules as long as the controller is created per request.
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("SearchStartDate", "A valid date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("SearchStopDate", "A valid date is required."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations

            CreateSuccessMessage = "The non-operational day was successfully created."
            DeleteSuccessMessage = "The non-operational day was successfully deleted."
            UpdateSuccessMessage = "The non-operational day was successfully updated."

            ' Classroom ID 0 named "All" heads the drop-down; BindModel and Create turn 0 back
            ' into no classroom.
            Dim lstClassrooms = New List(Of Classroom)
            lstClassrooms.Add(New Classroom With {.ID = 0, .Name = "All"})

            ' Add projection range dates in the ViewData
            Dim ProjectionStartDate = Convert.ToDateTime(CAREDataRepository.GetSystemOption("ProjectionStart"))
            Dim ProjectionStopDate = Convert.ToDateTime(CAREDataRepository.GetSystemOption("ProjectionStop"))
            ViewData("ProjectionStartDate") = ProjectionStartDate
            ViewData("ProjectionStopDate") = ProjectionStopDate

            ' Classrooms come from the parentId route value when present, otherwise from Id, so
            ' the list also fills on pages where the provider itself is the routed record.
            If filterContext.RouteData.Values("parentId") <> Nothing Then
                lstClassrooms.AddRange(ProviderRepository.Classrooms(CInt(filterContext.RouteData.Values("parentId"))))
            Else
                lstClassrooms.AddRange(ProviderRepository.Classrooms(filterContext.RouteData.Values("Id")))
            End If

            ViewData("Classrooms") = lstClassrooms
            MyBase.OnActionExecuting(filterContext)
        End Sub


        ''' <summary>
        ''' Binds only the whitelisted fields from the posted form onto the record, then normalises
        ''' the "All" classroom.
        ''' </summary>
        Public Overrides Function BindModel(ByVal entityRecord As Object, form As FormCollection) As Object
            Dim record As ProviderNonOperationalDay = entityRecord
            ' These names are appended to the base PropertyList that TryUpdateModel uses as its
            ' include list; fields not named here are never bound from the form.
            PropertyList.Add("ProviderID")
            PropertyList.Add("ClassroomID")
            PropertyList.Add("NonOperationalDate")
            PropertyList.Add("NonOperationalPay")
            PropertyList.Add("NonOperationalDayReimbursed")
            PropertyList.Add("Description")
            PropertyList.Add("TypeID")
            Dim bindFieldList As String() = PropertyList.ToArray()
            ' On a binding failure the original object is returned unchanged and the errors stay
            ' in ModelState for the view.
            If TryUpdateModel(record, bindFieldList, form.ToValueProvider()) Then
                ' Example: choosing "All" posts ClassroomID=0, which is stored as Nothing so the
                ' day applies to no single classroom.
                If record.ClassroomID = 0 Then
                    record.ClassroomID = Nothing
                End If
                Return record
            End If
            Return entityRecord

        End Function
        ''' <summary>
        ''' Creates one or many non-op day records from the add form, depending on how many
        ''' classrooms and dates were posted and whether a stop date was given.
        ''' </summary>
        <HttpPost()>
        Public Overrides Function Create(form As FormCollection, Optional parentId As Integer = 0) As ActionResult

            ViewData("parentId") = parentId
            SetClientSideValidations()

            ' The stop date counts as set only when it is non-empty and not the placeholder text
            ' the form posts by default.
            Dim isSearchStopDateSet = form("StopDate") <> "" And form("StopDate") <> "Enter Stop Date"
            ' NonOperationalDate may hold several comma-separated dates; more than one selects the
            ' multiple-date path below.
            Dim nonOpDates = form("NonOperationalDate").Split(",").ToList
            Dim isMultiNonOpDate = nonOpDates.Count > 1

            ' Multi-select classrooms post as one comma-separated string, e.g. "3,5" gives two
            ' entries.
            Dim classroomList As List(Of String) = form("ClassroomID").Split(",").ToList
            Dim newRecord As ProviderNonOperationalDay
            ' If creating a blank record fails a security validation, the errors are recorded and
            ' a blank record is still created with validation switched off, then switched back on,
            ' so the form can be redisplayed.
            Try
                newRecord = RepositoryInterface.[New]()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                newRecord = RepositoryInterface.[New]()
                PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try

            ' Typed as Object so the late-bound repository calls below can replace it with
            ' whatever record they return.
            Dim record As Object = newRecord
            record = BindModel(record, form)
            ' we have UI issue with bind model when the classrom is required
            'when classroom is required ID is null otherwise ID=0
            If record.ID IsNot Nothing And record.ID = 0 Then
                record.ID = form("ID")
            End If

            Try
                ' The cap is checked once, against the first bound date and the pay checkbox; a
                ' result other than 1 redisplays the form with the message ValidateNonOpDays left
                ' in TempData.
                If ValidateNonOpDays(record.ProviderID, record.NonOperationalDate, Utilities.GetCheckboxValue(form("NonOperationalPay"))) = 1 Then
                    If classroomList.Count > 1 Then

                        ' Precedence when several options are filled: a stop date wins over a list
                        ' of dates, which wins over a single day.
                        If (isSearchStopDateSet) Then
                            record = ProviderNonOperatinalDayRepository.CreateRangedHolidays(record, form("StopDate"), classroomList)
                        ElseIf (isMultiNonOpDate) Then
                            record = ProviderNonOperatinalDayRepository.CreateMultipleHolidays(record, nonOpDates, classroomList)
                        Else
                            record = ProviderNonOperatinalDayRepository.CreateNonOpDays(record, classroomList)
                        End If
                    Else
                        ' No classroom (empty) or All (0) is saved as none, as BindModel leaves it.
                        record.classroomID = If(Val(classroomList(0)) = 0, Nothing, classroomList(0))

                        ' Same precedence as the multi-classroom branch, but without a classroom
                        ' list, so the repository uses the record's single classroom.
                        If (isSearchStopDateSet) Then
                            record = ProviderNonOperatinalDayRepository.CreateRangedHolidays(record, form("StopDate"))
                        ElseIf (isMultiNonOpDate) Then
                            record = ProviderNonOperatinalDayRepository.CreateMultipleHolidays(record, nonOpDates)
                        Else
                            record = ProviderNonOperatinalDayRepository.CreateNonOpDays(record)
                        End If
                    End If
                Else
                    Return View("Add", record)
                End If

                ' With standard listing the user is redirected to the new record's Show page; with
                ' inline listing the Show view is rendered directly.
                If Me.InlineStyleListing = False Then
                    DisplayNotice(CreateSuccessMessage)
                    Return RedirectToAction("Show", New With {.id = record.ID,
                                                    .parentId = parentId})
                Else
                    Return View("Show", record)
                End If
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                Return View("Add", record)
            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("Add", record)
            End Try

        End Function

        ''' <summary>
        ''' Re-checks the paid-day cap only when an edit turns pay on for a day that was not paid
        ''' before; every other edit goes straight to the base Update.
        ''' </summary>
        Public Overrides Function Update(id As Integer, form As FormCollection, Optional parentId As Integer = 0) As ActionResult

            Dim ProviderID As Integer = parentId
            Dim IspublicHoliday As Boolean = Utilities.GetCheckboxValue(form("NonOperationalPay"))
            Dim nonOpDate As String = form("NonOperationalDate")
            Dim ProviderNonOpDay As ProviderNonOperationalDay = ProviderNonOperatinalDayRepository.Find(id)
            ' The parent ID from the route is used as the provider ID, and the posted date string
            ' is converted to the nullable date ValidateNonOpDays expects.
            If IspublicHoliday = True And Not ProviderNonOpDay.NonOperationalPay Then
                If ValidateNonOpDays(ProviderID, nonOpDate, IspublicHoliday) = 1 Then
                    Return MyBase.Update(id, form, parentId)
                Else
                    Return View("Show", ProviderNonOpDay)
                End If
            Else
                Return MyBase.Update(id, form, parentId)
            End If
        End Function
        ''' <summary>
        ''' Renders the list shell for a search; DaysReimbursed starts at 0 until the content
        ''' partial computes the real count.
        ''' </summary>
        Function ListBySearchQuery(Optional ByVal parentId As Integer = 0, Optional ByVal query As String() = Nothing) As ActionResult
            ViewData("parentId") = parentId
            ViewData("query") = query
            ViewData("DaysReimbursed") = 0
            Return View("List")
        End Function
        'NonOpDaysListContentBySearchQuery action is used for filtered list content partial view
        Function NonOpDaysListContentBySearchQuery(Optional ByVal parentId As Integer = 0, Optional ByVal query As String = Nothing) As ActionResult

            ' The raw query is comma-separated; the view receives it split into an array, while
            ' the repository receives the unsplit string.
            ViewData("parentId") = parentId
            ViewData("query") = If(query Is Nothing, Nothing, query.Split(","))
            Dim lstNonOpDays As List(Of ProviderNonOperationalDay)

            Try
                Dim totalRecords As Integer? = 0
                lstNonOpDays = ProviderNonOperatinalDayRepository.ListByQuery(parentId, query)

                If lstNonOpDays IsNot Nothing Then totalRecords = lstNonOpDays.Count()

                ' Counts days flagged as reimbursed for the summary shown with the list.
                Dim DaysReimbursed As List(Of ProviderNonOperationalDay) = lstNonOpDays.Where(Function(e) e.NonOperationalDayReimbursed.Value = True).ToList()
                If DaysReimbursed IsNot Nothing Then
                    ViewData("DaysReimbursed") = DaysReimbursed.Count
                End If

                ' Always starts on page 1; later pages are requested through
                ' NonOpDaysListContentPage, named here with the parent and query as route values.
                Dim PaginatedList = New PaginatedList(Of ProviderNonOperationalDay)(lstNonOpDays.AsQueryable(), "NonOpDaysSummary", 1, pageSize, 9, "ProviderNonOperationalDay", "NonOpDaysListContentPage", New With {.Page = -1, .parentID = parentId, .query = query}, True, totalRecords)
                Return View("ListContent", PaginatedList)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                lstNonOpDays = New List(Of CAREData.ProviderNonOperationalDay)
            Catch ex As Exception
                ProcessSystemError(ex)
                lstNonOpDays = New List(Of CAREData.ProviderNonOperationalDay)
            End Try

            Return View("ListContent", lstNonOpDays)
        End Function

        ''' <summary>
        ''' Returns the requested page of the same filtered list, recomputing the total and
        ''' reimbursed count on every call.
        ''' </summary>
        Function NonOpDaysListContentPage(ByVal Page? As Integer, Optional ByVal parentId As Integer = 0, Optional ByVal query As String = Nothing) As ActionResult

            Dim totalRecords? As Integer = 0
            Dim lstNonOpDays = ProviderNonOperatinalDayRepository.ListByQuery(parentId, query)

            If lstNonOpDays IsNot Nothing Then totalRecords = lstNonOpDays.Count()

            Dim DaysReimbursed As List(Of ProviderNonOperationalDay) = lstNonOpDays.Where(Function(e) e.NonOperationalDayReimbursed.Value = True).ToList()
            If DaysReimbursed IsNot Nothing Then
                ViewData("DaysReimbursed") = DaysReimbursed.Count
            End If


            ' Passes the requested Page where the first-page actions pass 1, and 5 in place of 9
            ' for the next constructor argument.
            Dim PaginatedList = New PaginatedList(Of ProviderNonOperationalDay)(lstNonOpDays.AsQueryable(), "NonOpDaysSummary", Page, pageSize, 5, "ProviderNonOperationalDay", "NonOpDaysListContentPage", New With {.Page = -1, .parentID = parentId, .query = query}, True, totalRecords)
            Return View("ListContent", PaginatedList)
        End Function

        'This action method can be removed when the parent is not the routedvalue and parentId as url parameter
        Function NonOpDaysListContent(Optional ByVal parentId As Integer = 0) As ActionResult

            ' Unfiltered variant: lists all non-op days for the parent provider without a search
            ' query.
            ViewData("parentId") = parentId
            Dim lstNonOpDays As List(Of ProviderNonOperationalDay)

            Try
                Dim totalRecords? As Integer = 0
                lstNonOpDays = ProviderNonOperatinalDayRepository.List(parentId)

                If lstNonOpDays IsNot Nothing Then totalRecords = lstNonOpDays.Count()

                Dim PaginatedList = New PaginatedList(Of ProviderNonOperationalDay)(lstNonOpDays.AsQueryable(), "NonOpDaysSummary", 1, pageSize, 9, "ProviderNonOperationalDay", "NonOpDaysListContentPage", New With {.Page = -1, .parentID = parentId}, True, totalRecords)
                Return View("ListContent", PaginatedList)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                lstNonOpDays = New List(Of CAREData.ProviderNonOperationalDay)
            Catch ex As Exception
                ProcessSystemError(ex)
                lstNonOpDays = New List(Of CAREData.ProviderNonOperationalDay)
            End Try

            Return View("ListContent", lstNonOpDays)
        End Function

        ''' <summary>
        ''' Shows the copy-holidays preview only when the repository's security check passes;
        ''' otherwise the Error view is shown with the check's message.
        ''' </summary>
        Function CopyHolidaysPreview(parentId As Integer?) As ActionResult
            Try
                ProviderNonOperatinalDayRepository.CheckSecurityRights()
            Catch ex As ModelValidationException
                ProcessValidationErrors(CType(ex, Exception), ProviderNonOperatinalDayRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try

            Return View()
        End Function

        ''' <summary>
        ''' Copies holidays over a date range into the provider's non-op days and reports the
        ''' outcome as JSON for client script.
        ''' </summary>
        <HttpGet>
        Public Function CopyHolidays(classroomId As String, Startdate As String, StopDate As String, Pay As Integer, parentId As Integer) As Object
            ViewData("parentId") = parentId

            Dim success As Boolean

            Try
                ' Only validation exceptions are turned into result=false; any other exception
                ' propagates to the caller.
                ProviderNonOperatinalDayRepository.CopyHolidays(parentId, Startdate, StopDate, classroomId, Pay)
                success = True
            Catch ex As ModelValidationException
                ProcessValidationErrors(CType(ex, Exception), ProviderNonOperatinalDayRepository)
                success = False
            End Try

            Return Json(New With {.result = success}, JsonRequestBehavior.AllowGet)

        End Function
        ''' <summary>
        ''' Returns 1 when the date may be saved and 0 when it would push the provider past the paid
        ''' non-op day cap, leaving a message in TempData for the next view.
        ''' </summary>
        Public Function ValidateNonOpDays(ProviderID As Integer, nonOpDate As DateTime?, reimbursable As Boolean) As Integer
            Dim MaxnonOpSysOpt As Integer = ProviderNonOperatinalDayRepository.MaxnonOpSysOpt()
            Dim LimitnonOpDays As Byte = ProviderNonOperatinalDayRepository.LimitnonOpDaysOption()
            Dim ProjectionStart = Convert.ToDateTime(CAREDataRepository.GetSystemOption("ProjectionStart"))
            Dim ProjectionStop = Convert.ToDateTime(CAREDataRepository.GetSystemOption("ProjectionStop"))

            ' Counts as 1 extra day only when the date falls inside the projection range, since
            ' only those days count toward the cap.
            Dim NewNonOpDay = If(nonOpDate >= ProjectionStart And nonOpDate <= ProjectionStop, 1, 0)
            Dim NewNonOpDayValid = 1

            ' Cleared first, so a message from an earlier check never survives a passing one.
            TempData("DaysExceedtheAllowedLimitMsg") = ""

            'Does the system limit paid non-op days
            If nonOpDate >= ProjectionStart And nonOpDate <= ProjectionStop AndAlso reimbursable Then

                ' Existing days counted are those inside the projection range with pay set; unpaid
                ' or out-of-range days never count.
                Dim PaidNonOpDaysList As List(Of ProviderNonOperationalDay) = ProviderNonOperatinalDayRepository.List(ProviderID).ToList

                If PaidNonOpDaysList IsNot Nothing Then
                    PaidNonOpDaysList = PaidNonOpDaysList _
                                    .Where(
                                    Function(e) e.NonOperationalDate >= ProjectionStart And e.NonOperationalDate <= ProjectionStop) _
                                    .Where(Function(e) e.NonOperationalPay = True) _
                                    .ToList
                End If

                'Add the current day to check, if the current count = max allowed - 1
                If LimitnonOpDays = 1 AndAlso PaidNonOpDaysList.Count + NewNonOpDay > MaxnonOpSysOpt Then
                    ' The cap applies only when the limit option equals 1. Example: max 10 with 10
                    ' paid days already gives 10+1=11>10, rejected; with 9 paid gives 10,
                    ' accepted.
                    NewNonOpDayValid = 0
                    ' The time part is stripped from the date's text so the message shows only the
                    ' date.
                    TempData("DaysExceedtheAllowedLimitMsg") = "<strong>" + "The maximum number of paid non-op days (" + MaxnonOpSysOpt.ToString() + ") for the current fiscal year has exceeded. <br><br> Day " + nonOpDate.ToString().Replace("12:00:00 AM", "") + " is not saved." + "</strong>"
                End If
            End If
            Return NewNonOpDayValid
        End Function

        ''' <summary>
        ''' Batch form of the cap check for client script: it reports whether the entered dates
        ''' exceed the cap and returns the dates that may still go on to be saved.
        ''' </summary>
        Function ValidateHolidaysExceedNonOpDaysLimit(ProviderID As Integer, nonOpDates As String) As JsonResult

            Dim MaxnonOpSysOpt As Integer = ProviderNonOperatinalDayRepository.MaxnonOpSysOpt()
            Dim LimitnonOpDays As Byte = ProviderNonOperatinalDayRepository.LimitnonOpDaysOption()
            Dim ProjectionStart = Convert.ToDateTime(CAREDataRepository.GetSystemOption("ProjectionStart"))
            Dim ProjectionStop = Convert.ToDateTime(CAREDataRepository.GetSystemOption("ProjectionStop"))
            Dim NewNonOpDay As Integer = 0 ' this variable is used to add non-op daye in projection range to the existing Non-Op days to check if it gets exceeded.
            Dim valid As Integer = 1
            Dim NonOpDaysExceedLimit As String = ""
            Dim NonOpDaysExceedLimitcDates As String = ""
            Dim NonOpDaysToBeValidated As String = ""
            ' Empty entries, such as one after a trailing comma, are skipped in the loop below.
            Dim EnteredNonOpDaysList As String() = nonOpDates.Split(",")
            Dim dateValue As DateTime

            ' Same baseline as ValidateNonOpDays: existing paid days inside the projection range.
            Dim PaidNonOpDaysList As List(Of ProviderNonOperationalDay) = ProviderNonOperatinalDayRepository.List(ProviderID).ToList

            If PaidNonOpDaysList IsNot Nothing Then
                PaidNonOpDaysList = PaidNonOpDaysList _
                                .Where(
                                Function(e) e.NonOperationalDate >= ProjectionStart And e.NonOperationalDate <= ProjectionStop) _
                                .Where(Function(e) e.NonOperationalPay = True) _
                                .ToList
            End If

            ' Calculate Non-Op days in projection range: As long as we only care about projection rage, it does not matter if the Pay is checked or not.
            For Each nonOpDay As String In EnteredNonOpDaysList
                ' Each in-range date raises the running count whether or not pay is checked; CDate
                ' throws on text that is not a date.
                If nonOpDay <> "" Then
                    dateValue = CDate(nonOpDay)
                    If dateValue >= ProjectionStart And dateValue <= ProjectionStop Then
                        NewNonOpDay += 1
                        ' Example: max 10 with 8 paid and three in-range dates entered gives
                        ' running totals 9, 10 and 11, so only the third goes to the exceeded
                        ' list.
                        If PaidNonOpDaysList.Count + NewNonOpDay > MaxnonOpSysOpt Then
                            NonOpDaysExceedLimitcDates += nonOpDay + ","
                        Else
                            NonOpDaysToBeValidated += nonOpDay + ","
                        End If
                    Else ' Non-Op days outside projection range
                        NonOpDaysToBeValidated += nonOpDay + ","
                    End If
                End If
            Next

            'Does the system limit paid non-op days
            If LimitnonOpDays = 1 AndAlso PaidNonOpDaysList.Count + NewNonOpDay > MaxnonOpSysOpt Then
                ' The flag and message depend on the final running total and on the limit option
                ' being 1; validDateList always excludes the dates past the cap.
                valid = 0
                NonOpDaysExceedLimit = "<strong>" + "The maximum number of paid non-op days (" + MaxnonOpSysOpt.ToString() + ") for the current fiscal year has exceeded. <br><br> Day(s) " + NonOpDaysExceedLimitcDates.TrimEnd(",") + " will not be saved.</strong>"
            End If
            ' Both date lists are built with a trailing comma; only the exceeded list is trimmed
            ' before it goes into the message.
            Return Json(New With {.result = valid, .message = NonOpDaysExceedLimit, .validDateList = NonOpDaysToBeValidated}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Adds the chosen federal holidays for the year to the provider; the JSON result is always
        ''' 0 and carries no success information.
        ''' </summary>
        Public Function CopyFedsHolidays(Dates As String, Year As Integer, ProviderID As Integer?) As JsonResult
            ProviderNonOperatinalDayRepository.CreateFedsHolidays(Dates, Year, ProviderID)
            Return Json(New With {.result = 0}, JsonRequestBehavior.AllowGet)

        End Function
        <HttpGet>
        Function HolidaySelector(ProviderID As Integer?) As ActionResult
            ' Uses the year one month ahead, so from December the selector already offers next
            ' year; e.g. 15 Dec gives 15 Jan of the next year.
            Dim yearholiday As Integer = DatePart(DateInterval.Year, DateAdd(DateInterval.Month, 1, System.DateTime.Today))
            ViewData("Year") = yearholiday
            ViewData("HolidayList") = CAREDataRepository.Entities.lstFederalHolidays(yearholiday)
            ViewData("ProviderID") = ProviderID

            Return View()

        End Function
        ''' <summary>
        ''' Partial view that reloads the holiday list when the user picks another year in the
        ''' selector.
        ''' </summary>
        <HttpGet>
        Function HolidaySelectorDetail(Year As Integer) As ActionResult
            ViewData("Year") = Year
            ViewData("HolidayList") = CAREDataRepository.Entities.lstFederalHolidays(Year)
            Return View("_HolidaySelectorDetail")
        End Function
    End Class
End Namespace
