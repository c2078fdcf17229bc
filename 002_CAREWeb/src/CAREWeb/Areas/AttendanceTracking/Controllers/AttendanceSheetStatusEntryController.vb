' Serves attendance sheet status entries: an entry page with optional batching, creation of a
' status record from a posted form, and a month-based search. OnActionExecuting runs before each
' action and sets up the per-request repositories and validator that every action relies on.
' Create fills a new record through BindModel, completes its status date and ID, saves it through
' the base class repository interface and always redisplays the Index view. UpdateControlNumber
' hands the page a fresh control number as JSON, while ShowSearch and Search supply the search
' partial views.
Imports CAREData
Imports System.IO
Imports System.Web
Imports System.Web.Mvc
Imports System.Net.Mail

Namespace CAREWeb.Areas.AttendanceTracking.Controllers
    Public Class AttendanceSheetStatusEntryController : Inherits EntityListController(Of AttendanceSheetStatusEntry)
        Private AttendanceSheetStatusEntryRepository As AttendanceSheetStatusEntryRepository

        ''' <summary>
        ''' The data repository is built anew on each request with the signed-in user's name, and
        ''' PrimaryRepository and the validator must be set before the base handler runs.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            AttendanceSheetStatusEntryRepository = CAREDataRepository.AttendanceSheetStatusEntryRepository
            PrimaryRepository = AttendanceSheetStatusEntryRepository

            CustomPropertyObjectName = "AttendanceSheetStatusForm"
            AddValidator(AttendanceSheetStatusEntryRepository.AttendanceSheetStatusEntryValidator)
            InlineStyleListing = False

            ViewData("UserAgent") = Request.Headers("User-Agent")
            Dim ObjectRightNames As New List(Of String)
            ObjectRightNames.Add("NewAttendanceSheetIDForm")
            ' The first right found for the new-attendance-sheet form, or the default value when
            ' none is found, goes into ViewData for every action; Index looks it up again.
            ViewData("NewAttSheetRights") = CAREDataRepository.SecurityRepository.FindAllObjectRights(ObjectRightNames).FirstOrDefault

            MyBase.OnActionExecuting(filterContext)
        End Sub

        Function Index() As ActionResult
            SetClientSideValidations()

            ViewData("TotalScanned") = 0
            ViewData("EnableBatching") = AttendanceSheetStatusEntryRepository.getBatchingEnabledOpt()
            ' A control number is drawn only when batching is on; with batching off, ControlNumber
            ' stays unset.
            If ViewData("EnableBatching") = True Then
                ViewData("ControlNumber") = Utilities.GetNextID("TimeSheetControlID")
            End If
            ViewData("BatchCount") = AttendanceSheetStatusEntryRepository.getBatchingCountOpt()

            Dim ObjectRightNames As New List(Of String)
            ObjectRightNames.Add("NewAttendanceSheetIDForm")
            ViewData("NewAttSheetRights") = CAREDataRepository.SecurityRepository.FindAllObjectRights(ObjectRightNames).FirstOrDefault

            Return View()
        End Function

        ''' <summary>
        ''' Only these four properties are copied from the form. The same record object is returned
        ''' whether or not binding succeeds, and any binding errors are left in ModelState.
        ''' </summary>
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object
            Dim AttendanceSheetStatus = CType(entityRecord, AttendanceSheetStatusEntry)
            PropertyList.Add("AttendanceSheetID")
            PropertyList.Add("AttendanceSheetStatusID")
            PropertyList.Add("StatusDate")
            PropertyList.Add("ControlNumber")
            If TryUpdateModel(AttendanceSheetStatus, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return AttendanceSheetStatus
            End If
            Return entityRecord
        End Function

        Public Overrides Function Create(form As FormCollection, Optional ByVal parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId
            SetClientSideValidations()
            Dim newRecord As AttendanceSheetStatusEntry
            Dim entityRecord As Object = New Object()

            Try
                newRecord = RepositoryInterface.[New]()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' Since we returned a new record, make sure any edits are cancelled so the record can actually be saved after the user fixes the error
                PrimaryRepository.SecurityValidations.CancelValidation = True
                newRecord = RepositoryInterface.[New]()
                ' Validation is switched back on at once, so the save below is still checked.
                PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try

            entityRecord = newRecord
            entityRecord = BindModel(entityRecord, form)

            'Set current date & time to status date if user hasn't entered a value for status date
            If entityRecord.StatusDate <> Nothing Then
                ' A date posted with no time equals its own short-date form, so the current time
                ' of day is added to it: a date saved at 10:30 gets 10:30 as its time. A time of
                ' exactly midnight is treated the same way.
                If CDate(entityRecord.StatusDate.ToShortDateString) = entityRecord.StatusDate Then 'No time was added to Date, so defaultg to current time
                    entityRecord.StatusDate = entityRecord.StatusDate.Add(Date.Now.TimeOfDay) 'Add Current time to the date
                End If
            Else
                entityRecord.StatusDate = Date.Now 'Full Date time with current time set
            End If


            ' A zero ID from binding is replaced with the form's ID value; ID is not in
            ' BindModel's property list, so this is where it is read from the form.
            If entityRecord.ID IsNot Nothing And entityRecord.ID = 0 Then
                entityRecord.ID = form("ID")
            End If

            Try

                ' Every path returns the Index view. Model validation errors are added to the
                ' page, and any other exception adds a general error message to it.
                entityRecord = RepositoryInterface.Create(entityRecord)

                Return View("Index", entityRecord)

            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)

                Return View("Index", entityRecord)

            Catch ex As Exception
                ModelState.AddModelError(String.Empty, "The status entry could not be saved.")
                Return View("Index", entityRecord)
            End Try


        End Function

        Function UpdateControlNumber() As JsonResult
            ' Each call draws the next number from the TimeSheetControlID sequence, and AllowGet
            ' lets the page fetch it with a GET request.
            Dim numberretrive As Integer = Utilities.GetNextID("TimeSheetControlID")
            Return Json(New With {.controlNumber = numberretrive}, JsonRequestBehavior.AllowGet)
        End Function

        Function ShowSearch() As ActionResult
            ' The defaults point to the previous month: in January, searchdate falls in December,
            ' and the year default is the year before.
            Dim searchdate As DateTime = DateAdd(DateInterval.Month, -1, Date.Today)
            ViewData("SearchMonthDefault") = DatePart(DateInterval.Month, searchdate)
            ViewData("SearchYearDefault") = DatePart(DateInterval.Year, searchdate)
            Return View("_Search")
        End Function

        Function Search(ByVal ID As Integer?, ChildID As Integer?, ProviderID As Integer?, ByVal Month As Integer?, ByVal Year As Integer?) As ActionResult
            Dim searchResults As List(Of Search_AttendanceSheetStatus_Result)

            Dim searchstart, searchend As System.Nullable(Of Date)

            ' When both month and year are given, the range covers the whole month: Month 4 gives
            ' April 1 through April 30 (one month after the first, minus one day). If either is
            ' missing, both bounds stay Nothing and the search gets no date range.
            If Month.HasValue And Year.HasValue Then
                searchstart = DateSerial(Year.Value, Month.Value, 1)
                searchend = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(Year.Value, Month.Value, 1)))
            End If

            searchResults = AttendanceSheetStatusEntryRepository.Search(ID, ChildID, ProviderID, searchstart, searchend)
            Return View("_SearchResults", searchResults)
        End Function

    End Class
End Namespace
