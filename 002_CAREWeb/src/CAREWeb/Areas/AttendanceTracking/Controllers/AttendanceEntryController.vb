' Serves the attendance-entry screens of the AttendanceTracking area. It renders the entry page
' and its detail partials, calculates and submits attendance for one child, one day or a whole
' provider and classroom range, clears entered data, and answers small lookup calls from the page
' with JSON or HTML option lists. Before each action, OnActionExecuting builds a per-request
' CAREDataRepository and AttendanceEntryRepository that the actions then use, and fills the shared
' CriteriaValidator whose client-side rules are handed to the view. Submit actions check the
' user's division first, then check for duplicates. They then turn the posted form into
' AttendanceEntryDisplay objects with ParseAttendanceData, save them, run the repository's checks,
' and report the outcome as a numeric code.
Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.Utilities
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.Entity

Namespace CAREWeb.Areas.AttendanceTracking.Controllers

    Public Class AttendanceEntryController
        Inherits SecureController

        ''' <summary>
        ''' Built anew in OnActionExecuting from the inherited _CAREContext and the signed-in user's
        ''' name; lookups, entity sets and the security and provider repositories are all reached
        ''' through it.
        ''' </summary>
        Dim _CAREDataRepository As CAREDataRepository
        ''' <summary>
        ''' Taken from _CAREDataRepository on every request and also registered as the controller's
        ''' primary repository, so the base controller and the actions share the same instance.
        ''' </summary>
        Dim _AttRepository As AttendanceEntryRepository
        ''' <summary>
        ''' Stays Nothing until ChildListingSummary or ChildListingResult first needs it, and is
        ''' then created with 0 as its argument.
        ''' </summary>
        Dim ProviderRepository As CAREData.ProviderRepository
        ''' <summary>
        ''' Created in the constructor; OnActionExecuting, Index and ChildListing add rules to it
        ''' before its ClientSideValidations output is placed in ViewData.
        ''' </summary>
        Public Validator As CriteriaValidator

        ''' <summary>
        ''' Runs before every action, so the repositories must be assigned here before any action
        ''' body touches _AttRepository or _CAREDataRepository.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            _CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            _AttRepository = _CAREDataRepository.AttendanceEntryRepository()
            SetPrimaryRepository(_AttRepository)

            'set validations
            Validator.Validations.Add(New ValidateNotEmptyListItem("ProviderID", "You must select a provider."))
            ' These base rules cover the regular range form: ProviderID must be chosen and ChildID
            ' numeric, and StartDate and StopDate each get a date check, a not-empty check and a
            ' shared range check requiring stop on or after start.
            Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New ValidateDate("AttendanceDate", "A valid date is required."))
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The stop date must be on or after the start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter a stop date."))

            ' Read after all base rules are added; an action that adds more rules must read
            ' ClientSideValidations again and overwrite this ViewData entry, as Index and
            ' ChildListing do.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' The validator has to exist before OnActionExecuting adds rules to it, so it is created
        ''' here; MVC makes a new controller per request, so the rule list starts empty each time.
        ''' </summary>
        Public Sub New()
            Validator = New CriteriaValidator()
        End Sub

        ''' <summary>
        ''' Renders the main entry page; AttendanceView selects the layout, with 2 for daily, 3 for
        ''' child listing and 4 for month and classroom, going by the custom property names chosen
        ''' below.
        ''' </summary>
        Function Index(AttendanceView As Integer) As System.Web.Mvc.ActionResult
            ' The default criteria window is the whole previous calendar month: monthStart is the
            ' first of the current month, one month earlier gives the start and one day earlier
            ' gives the stop. Any day in January therefore yields December 1 through December 31
            ' of the year before.
            Dim today As DateTime = DateTime.Now
            Dim monthStart As New DateTime(today.Year, today.Month, 1)
            ViewData("StartDate") = DateAdd(DateInterval.Month, -1, monthStart)
            ViewData("StopDate") = DateAdd(DateInterval.Day, -1, monthStart)
            ' The accounting closing date is sent as a short date string ("d" format), ready for
            ' display.
            ViewData("AccountClosingDate") = _AttRepository.AccountingClosingDateOption().ToString("d")
            ViewData("View") = AttendanceView

            ' The child listing layout uses its own criteria fields suffixed _Criteria, so rules
            ' for them are added and the client-side rule set is generated again to include them.
            If AttendanceView = 3 Then
                'add validations for child listing view
                Validator.Validations.Add(New ValidateDate("StartDate_Criteria", "A valid start date is required."))
                Validator.Validations.Add(New ValidateDate("StopDate_Criteria", "A valid stop date is required."))
                Validator.Validations.Add(New ValidateDateRange("StartDate_Criteria", "StopDate_Criteria", "The stop date must be on or after the start date."))
                Validator.Validations.Add(New ValidateNotEmpty("StartDate_Criteria", "You must enter a start date."))
                Validator.Validations.Add(New ValidateNotEmpty("StopDate_Criteria", "You must enter a stop date."))
                Validator.Validations.Add(New ValidateNumeric("ProviderID", "Provider ID must be a numeric value."))

                ViewData("ClientSideValidations") = Validator.ClientSideValidations()
            End If


            ' CustomPropertyObjectName selects the custom-property form object for the view; for
            ' view 1 or any other value it is not set here.
            If AttendanceView = 2 Then
                'safe to add a custom property value here because daily attendance has only 2 tables to save
                CustomPropertyObjectName = "AttendanceEntryForm_Daily"
            ElseIf AttendanceView = 3 Then
                CustomPropertyObjectName = "AttendanceEntryForm_ChildListing"
            ElseIf AttendanceView = 4 Then
                CustomPropertyObjectName = "AttendanceEntryForm_MonthAndClassroom"
            End If

            'add security rights for total hours only (excluding it from regular form fields)
            Dim SecurityRepository As CAREData.SecurityRepository = _CAREDataRepository.SecurityRepository
            ' TotalHours is kept out of the regular form fields, so its rights are looked up on
            ' their own by object name.
            Dim totalhoursRights As SecurityRight = SecurityRepository.FindObjectRights("TotalHours")
            ' Either the edit or the delete right is enough for the view to treat total hours as
            ' changeable.
            ViewData("HasTotalHoursRights") = totalhoursRights.CanEdit Or totalhoursRights.CanDelete

            Return View()
        End Function

        ''' <summary>
        ''' Returns the _Detail partial for a child, provider and date range. Only view 4 narrows
        ''' the rows by ClassroomID; every other view passes 0 for the classroom. ClassroomID and
        ''' AttView default to 0 when they are not posted.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)>
        Function ShowDetail(childID As Integer?, providerID As Integer?, startDate As DateTime?, stopDate As DateTime?,
                            Optional ClassroomID As Integer? = 0, Optional AttView As Integer? = 0) As ActionResult

            Dim AttendanceEntryDetails As List(Of AttendanceEntryDisplay)
            If AttView = 4 Then
                AttendanceEntryDetails = _AttRepository.ReturnDetail(childID, providerID, startDate, stopDate, ClassroomID).ToList()
            Else
                AttendanceEntryDetails = _AttRepository.ReturnDetail(childID, providerID, startDate, stopDate, 0).ToList()
            End If

            'absence types
            Dim absTypes As New List(Of AbsenceType)
            ' The ID 0 "Not Absent" entry comes first so the drop-down starts on not absent;
            ' ParseAttendanceData stores an empty AbsenceTypeID as 0, which matches this entry.
            absTypes.Add(New AbsenceType With {.ID = 0, .Name = "Not Absent", .Excused = True})
            absTypes.AddRange(_AttRepository.AbsenceTypes())
            ViewData("AbsenceTypes") = absTypes
            ' The same absence choices also go to the view as ready-made option HTML from
            ' CustomAbsenceType, where each option carries the type's code attribute.
            ViewData("AbsTypes_Display") = CustomAbsenceType().Content

            'care times
            Dim careTimes As List(Of CareTime) = New List(Of CareTime)
            ' A blank first entry gives the care time, program and classroom drop-downs an empty
            ' choice ahead of the real values.
            careTimes.Add(New CareTime With {.Name = ""})
            careTimes.AddRange(_AttRepository.CareTimes())
            ViewData("CareTimes") = careTimes

            'programs
            Dim programs As New List(Of Program)
            programs.Add(New Program With {.Name = ""})
            programs.AddRange(_AttRepository.Programs())
            ViewData("Programs") = programs

            'classrooms
            Dim classrooms As New List(Of Classroom)
            classrooms.Add(New Classroom With {.Name = ""})
            classrooms.AddRange(_AttRepository.Classrooms(providerID))
            ViewData("Classrooms") = classrooms

            ' NewLine False tells the partial it is rendering loaded rows; DetailLine sets it True
            ' for a row added in the page.
            ViewData("NewLine") = False

            'security rights
            ViewData("SecurityRights") = _AttRepository.ReturnSecurityRights(DefaultIfEmpty(childID, 0), DefaultIfEmpty(providerID, 0))

            Return View("_Detail", AttendanceEntryDetails)
        End Function

        ''' <summary>
        ''' Daily counterpart of ShowDetail for one attendance date. It renders the same _Detail
        ''' partial, with rows sorted by child last name and then first name so the daily grid lists
        ''' children alphabetically.
        ''' </summary>
        Function ShowDetail_Daily(ChildID As Integer?, ProviderID As Integer?, ClassroomID As Integer?, AttendanceDate As DateTime?) As ActionResult
            Dim AttendanceEntryDetails As List(Of AttendanceEntryDisplay) = _AttRepository.ReturnDetail_Daily(ChildID, ProviderID, ClassroomID, AttendanceDate)

            AttendanceEntryDetails = (From e In AttendanceEntryDetails Order By e.Attendance._ChildLastName, e.Attendance._ChildFirstName).ToList()

            'absence types
            Dim absTypes As New List(Of AbsenceType)
            absTypes.Add(New AbsenceType With {.ID = 0, .Name = "Not Absent", .Excused = True})
            absTypes.AddRange(_AttRepository.AbsenceTypes())
            ViewData("AbsenceTypes") = absTypes
            ViewData("AbsTypes_Display") = CustomAbsenceType().Content

            'care times
            Dim careTimes As List(Of CareTime) = New List(Of CareTime)
            careTimes.Add(New CareTime With {.Name = ""})
            careTimes.AddRange(_AttRepository.CareTimes())
            ViewData("CareTimes") = careTimes

            'programs
            Dim programs As New List(Of Program)
            programs.Add(New Program With {.Name = ""})
            programs.AddRange(_AttRepository.Programs())
            ViewData("Programs") = programs

            'classrooms
            Dim classrooms As New List(Of Classroom)
            classrooms.Add(New Classroom With {.Name = ""})
            classrooms.AddRange(_AttRepository.Classrooms(ProviderID))
            ViewData("Classrooms") = classrooms

            ViewData("NewLine") = False
            ' Marks the partial as the daily layout, matching view 2 in Index.
            ViewData("View") = 2

            'security rights
            ViewData("SecurityRights") = _AttRepository.ReturnSecurityRights(DefaultIfEmpty(ChildID, 0), DefaultIfEmpty(ProviderID, 0))

            Return View("_Detail", AttendanceEntryDetails)
        End Function

        ''' <summary>
        ''' Builds option HTML from a list supplied by the caller, always starting with the ID 0
        ''' "Not Absent" choice; each further option carries the absence type's code attribute next
        ''' to its ID.
        ''' </summary>
        Function CustomAbsenceTypeList(ByRef absenceList As List(Of AbsenceType)) As ContentResult
            Dim writer As String = "<option value=""0"">Not Absent</option>"
            For Each e As AbsenceType In absenceList
                writer += "<option code=" & e.Code & " value=""" & e.ID.ToString & """>" & e.Name & "</option>"
            Next

            Return Content(writer, "text/html")
        End Function

        ''' <summary>
        ''' Wraps the repository's default daily attendance result under the result key of a JSON
        ''' object.
        ''' </summary>
        Function DefaultAttednace_Daily(ChildID As Integer?, ProviderID As Integer?, ClassroomID As Integer?, AttendanceDate As DateTime?) As JsonResult
            Return Json(New With {.result = _AttRepository.DefaultAttednace_Daily(ChildID, ProviderID, ClassroomID, AttendanceDate)})
        End Function

        ''' <summary>
        ''' Renders one added detail row for an attendance entry, echoing the posted times, hours,
        ''' program and classroom. counter becomes the row's ID so each row added in the page gets
        ''' its own key. counter must be supplied, because .Value on an empty Integer? throws.
        ''' </summary>
        <HttpPost>
        Function DetailLine(attendanceID As Integer, timeIn As DateTime?, timeOut As DateTime?, hours As Decimal?,
                       programID As Integer?, classroomID As Integer?, counter As Integer?) As ActionResult

            Dim attEntry As AttendanceEntry = _AttRepository.Find(attendanceID)
            Dim AttendanceDetail As AttendanceEntryDetail = _AttRepository.NewDetail(attendanceID)
            AttendanceDetail.ID = counter.Value

            AttendanceDetail.TimeIn = timeIn
            AttendanceDetail.TimeOut = timeOut
            AttendanceDetail.Hours = hours
            AttendanceDetail.ProgramID = programID
            AttendanceDetail.ClassroomID = classroomID

            'programs
            Dim programs As New List(Of Program)
            programs.Add(New Program With {.Name = ""})
            programs.AddRange(_AttRepository.Programs())
            ViewData("Programs") = programs

            'classrooms
            Dim classrooms As New List(Of Classroom)
            classrooms.Add(New Classroom With {.Name = ""})
            ' When the attendance ID is not found, the classroom list keeps only its blank entry.
            If Not attEntry Is Nothing Then
                classrooms.AddRange(_AttRepository.Classrooms(attEntry.ProviderID))
            End If
            ViewData("Classrooms") = classrooms

            ViewData("NewLine") = True

            ' The anonymous model pairs the parent attendance ID with the unsaved detail so the
            ' partial can name its fields.
            Return View("_DetailLine", New With {.AttendanceID = attendanceID, .Detail = AttendanceDetail})
        End Function

        <HttpGet>
        Function DetailNew(attendanceID As Integer) As ActionResult
            Dim attEntry As AttendanceEntry = _AttRepository.Find(attendanceID)

            'programs
            Dim programs As New List(Of Program)
            programs.Add(New Program With {.Name = ""})
            programs.AddRange(_AttRepository.Programs())
            ViewData("Programs") = programs

            'classrooms
            Dim classrooms As New List(Of Classroom)
            classrooms.Add(New Classroom With {.Name = ""})
            If Not attEntry Is Nothing Then
                If Not IsNothing(attEntry.ProviderID) Then
                    classrooms.AddRange(_AttRepository.Classrooms(attEntry.ProviderID))
                End If
            End If
            ViewData("Classrooms") = classrooms
            Return View("_DetailNew", New With {.AttendanceID = attendanceID})

        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        Function CalculateAttendance(childID As Integer?, providerID As Integer?, startDate As DateTime?, stopDate As DateTime?) As JsonResult
            Try
                If _AttRepository.ValidateDivision(childID, providerID, startDate, stopDate, Nothing, "Schedule") Then
                    Dim result As Boolean = _AttRepository.Calculate(childID, providerID, startDate, stopDate)
                    Dim canWriteToProvided As Integer = _AttRepository.ValidateRights(childID, providerID, "Edit")

                    Return Json(New With {.result = result, .isValidRights = canWriteToProvided})
                Else
                    Return Json(New With {.result = -1, .message = "You do not have permission to add data for families outside of your division."})
                End If
            Catch ex As ModelValidationException
                Return Json(New With {.result = -1, .message = ex.Message})
            Catch e As System.Exception
                Return Json(New With {.result = -1, .message = e.Message})
            End Try

        End Function

        ''' <summary>
        ''' Bulk calculation for a classroom and provider over a range. The response is whatever
        ''' CalculateBulk returns, and GET requests are answered too.
        ''' </summary>
        Function CalculateBulkAttendance(ClassroomID As Integer?, ProviderID As Integer?, StartDate As Date?, StopDate As Date?) As JsonResult
            Return Json(New With {.result = _AttRepository.CalculateBulk(ClassroomID, ProviderID, StartDate, StopDate)}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Daily counterpart of CalculateAttendance; the attendance date is passed as both start
        ''' and stop of the division check, and the JSON is also allowed for GET.
        ''' </summary>
        Function CalculateAttendanceDaily(childID As Integer?, providerID As Integer?, classroomID As Integer?, attendanceDate As DateTime?) As JsonResult
            Try
                If _AttRepository.ValidateDivision(childID, providerID, attendanceDate, attendanceDate, Nothing, "Schedule") Then
                    Dim result As Boolean = _AttRepository.CalculateDaily(childID, providerID, classroomID, attendanceDate)
                    Dim canWriteToProvided As Integer = _AttRepository.ValidateRights(DefaultIfEmpty(childID, 0), DefaultIfEmpty(providerID, 0), "Edit")

                    Return Json(New With {.result = result, .isValidRights = canWriteToProvided}, JsonRequestBehavior.AllowGet)
                Else
                    Return Json(New With {.result = -1, .message = "You do not have permission to add data for families outside of your division."}, JsonRequestBehavior.AllowGet)
                End If
            Catch ex As ModelValidationException
                Return Json(New With {.result = -1, .message = ex.Message}, JsonRequestBehavior.AllowGet)
            Catch e As System.Exception
                Return Json(New With {.result = -1, .message = e.Message}, JsonRequestBehavior.AllowGet)
            End Try
        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        Function SubmitAttendance(childID As Integer, providerID As Integer, startMonth As Int16, startDay As Int16, startYear As Integer,
                                  stopMonth As Int16, stopDay As Int16, stopYear As Integer, formData As FormCollection) As JsonResult
            ' Dates arrive as separate month, day and year parts; an impossible combination such
            ' as month 13 makes the DateTime constructor throw before any check runs.
            Dim startDate As Date = New DateTime(startYear, startMonth, startDay)
            Dim stopDate As Date = New DateTime(stopYear, stopMonth, stopDay)
            ' The layout and classroom criteria are read from the raw form, through DefaultIfEmpty
            ' with 1 and 0 as the fallbacks.
            Dim viewtype As Integer = DefaultIfEmpty(formData("View"), 1)
            Dim classroomID As Integer = DefaultIfEmpty(formData("ClassroomIDCriteria"), 0)
            Dim dup As String = ""
            Dim err As String = ""
            Dim validate As String = ""

            If _AttRepository.ValidateDivision(childID, providerID, startDate, stopDate, classroomID, "Attendance") Then
                ' View 1 checks for duplicates without a classroom (0), and view 3 checks within
                ' the chosen classroom; other views skip straight to saving. And evaluates both
                ' operands, so CheckDuplicateAttendance runs even when the view does not match.
                If ((_AttRepository.CheckDuplicateAttendance(childID, providerID, startDate, stopDate, 0)) And viewtype = 1) Then
                    dup = "-1" 'duplicate attendance exists
                ElseIf ((_AttRepository.CheckDuplicateAttendance(childID, providerID, startDate, stopDate, classroomID)) And viewtype = 3) Then
                    dup = "-1" 'duplicate attendance exists
                Else
                    Try
                        Dim attData As List(Of AttendanceEntryDisplay) = ParseAttendanceData(formData)
                        ' Posted rows are saved before the logic and program checks, so a "-2" or
                        ' "-3" answer still leaves the saved rows in place; only the final Submit
                        ' call is held back.
                        _AttRepository.Save(attData)

                        ' The logic check runs only when the posted PassValidation value compares
                        ' equal to False; its message, if any, decides the "-2" code and is sent
                        ' back as the message.
                        If formData("PassValidation") = False Then
                            err = _AttRepository.ValidateAttendance(childID, providerID, startDate, stopDate, classroomID)
                        End If
                        ' ValidateProgram always runs, but its result matters only when the logic
                        ' check returned no message.
                        validate = _AttRepository.ValidateProgram(childID, providerID, startDate, stopDate, classroomID, viewtype)
                        If err <> "" Then
                            dup = "-2" ' message for logic check
                        ElseIf validate <> "" Then
                            dup = "-3" ' message for corrected hours exceeded scheduled hours
                        Else
                            ' Submit receives 0 for the classroom whatever the view.
                            dup = _AttRepository.Submit(childID, providerID, startDate, stopDate, 0).ToString()
                        End If
                    Catch ex As ModelValidationException
                        Return Json(New With {.success = -5, .message = ex.Message})
                    Catch ex As Exception
                        ' Any other exception leaves dup empty, sends the exception text back as
                        ' the message, and also shows it through DisplayNotice.
                        err = ex.Message
                        DisplayNotice(ex.Message)
                    End Try


                End If
                ' message and parseErrorMsg carry the same text.
                Return Json(New With {.success = dup, .message = err, .parseErrorMsg = err})
            Else
                err = "You do not have permission to add data for families outside of your division."
                Return Json(New With {.success = -4, .message = err, .parseErrorMsg = err})
            End If

        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        Function SubmitAttendanceDaily(formData As FormCollection) As JsonResult
            Dim providerid As Integer
            Dim childid As Integer
            Dim classroomid As Integer
            Dim attendanceDate As DateTime
            Dim success As String
            Dim err As String = ""

            Try
                If Not formData("ProviderIDCriteria") Is Nothing Then
                    Dim repeatprovider() = formData("ProviderIDCriteria").Split(",")
                    ' The first item is converted implicitly from text to Integer on assignment.
                    providerid = If(repeatprovider(0) <> "", repeatprovider(0), 0)
                End If

                If Not formData("ChildIDCriteria") Is Nothing Then
                    Dim repeatchild() = formData("ChildIDCriteria").Split(",")
                    childid = If(repeatchild(0) <> "", repeatchild(0), 0)
                End If

                If Not formData("ClassroomIDCriteria") Is Nothing Then
                    Dim repeatclassroom() = formData("ClassroomIDCriteria").Split(",")
                    classroomid = If(repeatclassroom(0) <> "", repeatclassroom(0), 0)
                End If

                If Not formData("AttendanceDateCriteria") Is Nothing Then
                    Dim repeatdate() = formData("AttendanceDateCriteria").Split(",")
                    attendanceDate = If(repeatdate(0) <> "", repeatdate(0), Nothing)
                End If

                ' Start and stop of the division check are both the attendance date.
                If _AttRepository.ValidateDivision(childid, providerid, attendanceDate, attendanceDate, classroomid, "Attendance") Then
                    ' A duplicate day answers "-1" without saving anything.
                    If _AttRepository.CheckDuplicateAttendanceDaily(childid, providerid, classroomid, attendanceDate, attendanceDate) Then
                        success = "-1"
                    Else
                        Dim attdata As List(Of AttendanceEntryDisplay) = ParseAttendanceData(formData)
                        _AttRepository.Save(attdata)

                        ' success is the string form of Submit_Daily's result; the division-denied
                        ' branch below answers -4 instead.
                        success = _AttRepository.Submit_Daily(childid, providerid, classroomid, attendanceDate).ToString()
                    End If
                    Return Json(New With {.success = success, .message = err}, JsonRequestBehavior.AllowGet)
                Else
                    err = "You do not have permission to add data for families outside of your division."
                    Return Json(New With {.success = -4, .message = err, .parseErrorMsg = err}, JsonRequestBehavior.AllowGet)
                End If

            Catch ex As ModelValidationException
                Return Json(New With {.success = -5, .message = ex.Message})
            End Try
        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        <ValidateInput(False)>
        Function SubmitAttendanceBulk(formData As FormCollection) As JsonResult
            Dim providerid As Integer = formData("ProviderID")
            ' An empty classroom criteria assigns Nothing to an Integer, which makes it 0.
            Dim classroomid As Integer = If(formData("ClassroomIDCriteria") = "", Nothing, formData("ClassroomIDCriteria"))
            ' The range dates are converted implicitly from the posted strings.
            Dim StartDate As Date = formData("StartDateCriteria")
            Dim StopDate As Date = formData("StopDateCriteria")
            Dim AttendanceEntered As Integer = DefaultIfEmpty(formData("AttendanceEntered"), 0)
            Dim success As String

            Try
                ' A result of 1 means the attendance already exists as individually entered
                ' records; the answer is 0 and nothing is saved.
                Dim CheckDup As Integer = _AttRepository.CheckDuplicateBulkAttendance(providerid, classroomid, StartDate, StopDate, AttendanceEntered)
                If CheckDup = 1 Then
                    'means attendance was entered 'individually'
                    success = 0
                Else
                    Dim attData As List(Of AttendanceEntryDisplay) = ParseAttendanceData(formData)
                    _AttRepository.Save(attData)

                    ' After saving, a CheckBlankAttendance result of 0 means rows were entered
                    ' without an absence mark; the answer is -2 and the bulk submit does not run.
                    Dim CheckBlank = _AttRepository.CheckBlankAttendance(providerid, StartDate, StopDate)
                    If CheckBlank = 0 Then
                        'means attendance was entered but did not have 'absent' check 
                        success = -2
                    Else
                        Dim submitSuccess As String = _AttRepository.SubmitBulk(classroomid, providerid, StartDate, StopDate).ToString()
                        ' SubmitBulk's result goes through its string form into CBool, so the code
                        ' is 1 when it converts to True and -1 when it converts to False.
                        success = If(CBool(submitSuccess), 1, -1)
                    End If
                End If
                Return Json(New With {.success = success}, JsonRequestBehavior.AllowGet)
            Catch ex As ModelValidationException
                Return Json(New With {.success = -1, .message = ex.Message})
            Catch ex As Exception
                Return Json(New With {.success = -1, .message = ex.Message})
            End Try

        End Function

        ''' <summary>
        ''' Returns one AttendanceEntryDisplay per attendance ID found in the form keys, each
        ''' holding the parent entry fields and a list of detail rows. Keys are read in form order,
        ''' and a display or detail is created the first time its ID appears, so later keys with the
        ''' same ID fill in the same object. Any failure is rethrown as a new Exception whose
        ''' message names the field and value being read.
        ''' </summary>
        Private Function ParseAttendanceData(formData As FormCollection) As List(Of AttendanceEntryDisplay)
            Dim attEntryDisplayList As IList(Of AttendanceEntryDisplay) = New List(Of AttendanceEntryDisplay)()
            Dim msg As String = ""
            Try
                'loop through all form data posted back
                For Each key As Object In formData.Keys
                    'viewmodel properties (not null value) will post with name of
                    '{FieldName}_{ID} or {FieldName}_{ID}_{DetailID}
                    'separate the field name from the rest of the key and
                    'check whether the form data key has a unique ID included
                    Dim name As String = key
                    Dim hasUniqueID As Boolean
                    Dim isNew As Boolean
                    Dim fieldName As String = ""
                    Dim deliminatorIndex As Int16
                    ' msg is reset for every key so that on failure it describes only the key that
                    ' threw; a bad Hours value gives "Invalid Data Entered:  Hours: abc:" followed
                    ' by the exception text.
                    msg = "Invalid Data Entered: "

                    ' Keys ending in "New", and keys without an underscore such as View or
                    ' ProviderIDCriteria, are left with hasUniqueID False and so are skipped
                    ' entirely.
                    If Right(name, 3) = "New" Then
                        hasUniqueID = False
                        isNew = False
                    Else
                        deliminatorIndex = name.IndexOf("_")
                        If deliminatorIndex = -1 Then
                            hasUniqueID = False
                            isNew = False
                        Else
                            hasUniqueID = True
                            fieldName = Left(name, deliminatorIndex)
                            ' name now holds the text after the first underscore: for
                            ' "TimeIn_15_2", fieldName is "TimeIn" and name is "15_2".
                            name = Right(name, Len(name) - (deliminatorIndex + 1))
                            msg = msg & " " & fieldName & ":"
                        End If
                    End If
                    If hasUniqueID Then
                        'value with unique id

                        Dim uniqueID As Integer
                        ' A second underscore separates the attendance ID from the detail ID, so
                        ' "15_2" gives attendance 15 and detail "2". A lone "15", as from
                        ' "Breakfast_15", gives attendance 15 and an empty name, which marks a
                        ' field of the parent entry. The IDs are converted implicitly from text.
                        deliminatorIndex = name.IndexOf("_")
                        If deliminatorIndex = -1 Then
                            'detail (line item) value
                            uniqueID = name
                            name = ""
                        Else
                            uniqueID = Left(name, deliminatorIndex)
                            name = Right(name, Len(name) - (deliminatorIndex + 1))
                        End If

                        ' An empty string equals Nothing in VB, so isNew is True only when a
                        ' detail ID followed the attendance ID; it marks a detail-row field, not a
                        ' record that is new to the database.
                        If name <> Nothing Then
                            isNew = True
                        Else
                            isNew = False
                        End If
                        Dim tempAttendance_ofid As Integer = uniqueID 'Attendance ID
                        Dim tempAttendance_ogname As String = name 'detail part of the field name
                        ' Rows added in the page post as "{Field}_{AttendanceID}_{n}_Add". The
                        ' suffix is stripped and a minus sign added, so "Hours_15_1_Add" yields
                        ' detail ID -1, keeping an added row apart from a loaded detail 1.
                        If Right(tempAttendance_ogname, 4) = "_Add" Then
                            tempAttendance_ogname = "-" & Left(tempAttendance_ogname, Len(tempAttendance_ogname) - 4)
                        End If

                        'determine if an AttendanceEntryDisplay record has already been created for
                        'a value with the same Form Field ID.  This identifies as the 'parent' record for
                        'a collections of items - i.e., all items belonging to a particular section
                        Dim attEntryDisplay As AttendanceEntryDisplay = attEntryDisplayList.Where(Function(i) i.Attendance.ID = tempAttendance_ofid).FirstOrDefault()
                        'if record hasn't yet been created for a form field ID, create a new one
                        If (attEntryDisplay Is Nothing) Then
                            ' The new display gets its attendance ID at once, so the Where lookup
                            ' above finds it for every later key of the same entry.
                            attEntryDisplay = New AttendanceEntryDisplay
                            attEntryDisplay.Attendance.ID = tempAttendance_ofid
                            attEntryDisplayList.Add(attEntryDisplay)
                        End If
                        Dim attendanceparent As AttendanceEntry = attEntryDisplay.Attendance
                        Dim attendancedetaillist As IList(Of AttendanceEntryDetail) = attEntryDisplay.AttendanceDetailList

                        ' formData(key) returns the posted string; several values under one name
                        ' arrive comma-joined.
                        Dim value As String = formData(key)
                        msg = msg & " " & value & ":"

                        ' a line item value
                        If isNew = True Then
                            'a new item.  look to see if it is already added; if not, add it
                            Dim tempAttDetail As AttendanceEntryDetail = attendancedetaillist.Where(Function(i) i.ID = tempAttendance_ogname).FirstOrDefault()
                            'if record hasn't yet been created for a collection item key, create a new one
                            If tempAttDetail Is Nothing Then
                                ' The detail ID is converted implicitly from its text, and the
                                ' detail is linked to its parent entry.
                                tempAttDetail = New AttendanceEntryDetail() With {.ID = tempAttendance_ogname, .AttendanceEntry = attendanceparent}
                                attendancedetaillist.Add(tempAttDetail)
                            End If
                            'field-specific logic.  put at the 'leaf' level
                            Select Case fieldName
                                Case "TimeIn"
                                    If value <> Nothing Then
                                        ' Only hour, minute and second are kept, on January 1,
                                        ' 1900, so stored times carry the time of day and none of
                                        ' the date the browser sent.
                                        tempAttDetail.TimeIn = New Date(1900, 1, 1, DateTime.Parse(value).Hour, DateTime.Parse(value).Minute, DateTime.Parse(value).Second)
                                    Else
                                        tempAttDetail.TimeIn = Nothing
                                    End If
                                Case "TimeOut"
                                    If value <> Nothing Then
                                        tempAttDetail.TimeOut = New Date(1900, 1, 1, DateTime.Parse(value).Hour, DateTime.Parse(value).Minute, DateTime.Parse(value).Second)
                                    Else
                                        tempAttDetail.TimeOut = Nothing
                                    End If
                                Case "Hours"
                                    If value <> Nothing Then
                                        ' Hours and ProgramID are converted implicitly from text;
                                        ' an empty value stores Nothing.
                                        tempAttDetail.Hours = value
                                    Else
                                        tempAttDetail.Hours = Nothing
                                    End If
                                Case "ProgramID"
                                    If value <> Nothing Then
                                        tempAttDetail.ProgramID = value
                                    Else
                                        tempAttDetail.ProgramID = Nothing
                                    End If
                                Case "ClassroomID"
                                    ' A posted classroom of 0 is stored as Nothing, so picking no
                                    ' classroom leaves the detail without one.
                                    If (value <> Nothing And value <> 0) Then
                                        tempAttDetail.ClassroomID = value
                                    Else
                                        tempAttDetail.ClassroomID = Nothing
                                    End If

                            End Select

                        Else
                            Select Case fieldName
                                Case "AbsenceTypeID"
                                    If value <> Nothing Then
                                        ' An empty AbsenceTypeID becomes 0, the "Not Absent"
                                        ' choice offered by the drop-downs.
                                        attEntryDisplay.AbsenceTypeID = value
                                    Else
                                        attEntryDisplay.AbsenceTypeID = 0
                                    End If
                                Case "TotalHours"
                                    If value <> Nothing Then
                                        attendanceparent.TotalHours = value
                                    Else
                                        attendanceparent.TotalHours = Nothing
                                    End If
                                Case "AttendanceTypeID"
                                    If value <> Nothing Then
                                        ' The posted AttendanceTypeID fills the entry's
                                        ' CareTimeID; an empty value gives 0.
                                        attendanceparent.CareTimeID = value
                                    Else
                                        attendanceparent.CareTimeID = 0
                                    End If
                                Case "Breakfast"
                                    If value <> Nothing Then
                                        ' The meal checkboxes go through GetCheckboxValue, and an
                                        ' empty value stores False.
                                        attendanceparent.Breakfast = GetCheckboxValue(value)
                                    Else
                                        attendanceparent.Breakfast = False
                                    End If
                                Case "Lunch"
                                    If value <> Nothing Then
                                        attendanceparent.Lunch = GetCheckboxValue(value)
                                    Else
                                        attendanceparent.Lunch = False
                                    End If
                                Case "Snack"
                                    If value <> Nothing Then
                                        attendanceparent.Snack = GetCheckboxValue(value)
                                    Else
                                        attendanceparent.Snack = False
                                    End If
                                Case "Dinner"
                                    If value <> Nothing Then
                                        attendanceparent.Dinner = GetCheckboxValue(value)
                                    Else
                                        attendanceparent.Dinner = False
                                    End If
                            End Select
                        End If

                    End If
                Next
            Catch ex As Exception
                msg = msg & " " & ex.Message
                ' The original exception type is lost, so in SubmitAttendance a parsing failure
                ' reaches the general Exception handler rather than the ModelValidationException
                ' one.
                Throw New Exception(msg)
            End Try

            Return attEntryDisplayList
        End Function

        ''' <summary>
        ''' Clears a child's entries for a range after an "Attendance" division check; a failed
        ''' check answers success False and leaves the data untouched.
        ''' </summary>
        Function Clear(childID As Integer?, providerID As Integer?, StartDate As Date, stopdate As Date) As JsonResult
            If Not _AttRepository.ValidateDivision(childID, providerID, StartDate, stopdate, Nothing, "Attendance") Then
                Return Json(New With {.success = False, .message = "You do not have permission to change data for families outside of your division."}, JsonRequestBehavior.AllowGet)
            End If
            _AttRepository.Clear(childID, providerID, StartDate, stopdate)
            Return Json(New With {.success = True}, JsonRequestBehavior.AllowGet)
        End Function

        Function ClearBulk(ProviderID As Integer, ClassroomID As Integer?, StartDate As Date, Stopdate As Date) As JsonResult
            ' The bulk clear passes 0 as the child ID to the division check, since it covers a
            ' whole provider or classroom.
            If Not _AttRepository.ValidateDivision(0, ProviderID, StartDate, Stopdate, ClassroomID, "Attendance") Then
                Return Json(New With {.success = False, .message = "You do not have permission to change data for families outside of your division."}, JsonRequestBehavior.AllowGet)
            End If
            _AttRepository.ClearBulk(ProviderID, ClassroomID, StartDate, Stopdate)
            Return Json(New With {.success = True}, JsonRequestBehavior.AllowGet)
        End Function

        Function Clear_Daily(ChildID As Integer?, ProviderID As Integer, ClassroomID As Integer?, AttendanceDate As Date) As JsonResult
            ' Null child or classroom IDs become 0 for both the division check and the clear
            ' itself.
            If Not _AttRepository.ValidateDivision(If(IsNothing(ChildID), 0, ChildID), ProviderID, AttendanceDate, AttendanceDate, If(IsNothing(ClassroomID), 0, ClassroomID), "Attendance") Then
                Return Json(New With {.success = False, .message = "You do not have permission to change data for families outside of your division."}, JsonRequestBehavior.AllowGet)
            End If
            _AttRepository.ClearDaily(If(IsNothing(ChildID), 0, ChildID), ProviderID, If(IsNothing(ClassroomID), 0, ClassroomID), AttendanceDate)
            Return Json(New With {.success = True}, JsonRequestBehavior.AllowGet)
        End Function

        <HttpGet>
        Function AbsenceEnableAttendance(absenceTypeID As Short, providerID As Integer) As JsonResult
            Return Json(New With {.enable = _AttRepository.AbsenceEnableAttendance(absenceTypeID, providerID)}, JsonRequestBehavior.AllowGet)
        End Function

        Function RestCaretime(Hours As Decimal) As JsonResult
            ' Maps entered hours to a care time ID for the page to select.
            Dim Results As Integer = _AttRepository.ResetCareTimeID(Hours)
            Return Json(New With {.caretimeID = Results}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Collects the absence checks for one child and date. The absence type's code is looked up
        ''' by ID and is 0 when no type matches.
        ''' </summary>
        Function ValidateAbsence(ChildID As Integer, AbsenceTypeID As Integer, AbsenceDate As Date?, View As Integer) As JsonResult
            Dim AbsID = AbsenceTypeID
            Dim exist = _CAREDataRepository.Entities.AbsenceTypes.Where(Function(e) e.ID = AbsID).FirstOrDefault()
            Dim resultType As Object = If(exist IsNot Nothing, exist.Code, 0)
            Dim AbsenceLimit As Byte = _AttRepository.LimitBestInterestOption()
            ' BestInterest and Unexcused are read by position in the response: 0 is whether the
            ' absence is valid, 1 the limit and 2 the current count, so both lists must hold at
            ' least three items.
            Dim BestInterest As List(Of String) = _AttRepository.ValidateBestInterest(ChildID, AbsID, AbsenceDate, View)
            Dim Unexcused As List(Of String) = _AttRepository.ValidateUnexcused(ChildID, AbsID, AbsenceDate)

            Return Json(New With {.bestInterestIsValid = BestInterest(0), .maxBestInterest = BestInterest(1), .currBestInterest = BestInterest(2),
                                  .unexcusedIsValid = Unexcused(0), .maxUnexcused = Unexcused(1), .currUnexcused = Unexcused(2),
                                  .absCode = resultType, .limitBIOpt = AbsenceLimit}, JsonRequestBehavior.AllowGet)
        End Function

#Region "Child Listing"

        <HttpGet>
        Function ChildListing() As ActionResult
            'add validations for child listing view
            Validator.Validations.Add(New ValidateDate("StartDate_Criteria", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate_Criteria", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate_Criteria", "StopDate_Criteria", "The stop date must be on or after the start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StartDate_Criteria", "You must enter a start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StopDate_Criteria", "You must enter a stop date."))
            Validator.Validations.Add(New ValidateNumeric("ProviderID", "Provider ID must be a numeric value."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ViewData("StartDate") = DateAdd(DateInterval.Month, -1, FirstDayOfMonth)
            ViewData("StopDate") = DateAdd(DateInterval.Day, -1, FirstDayOfMonth)

            Return View("_ChildListing")
        End Function

        <HttpGet>
        Function ChildListingSummary(ProviderID As Integer?, ClassroomID As Integer?, StartDate As Date, Stopdate As Date, AttendanceEntered As Integer?) As ActionResult
            ' The provider repository is created on first use and kept in the field for the rest
            ' of the request.
            If ProviderRepository Is Nothing Then
                ProviderRepository = _CAREDataRepository.ProviderRepository(0)
            End If
            If ProviderRepository Is Nothing Then
                ProviderRepository = _CAREDataRepository.ProviderRepository(0)
            End If
            Dim prov = ProviderRepository.Find(ProviderID)
            ViewData("ProviderName") = prov.Name
            ViewData("ProviderID") = ProviderID
            ViewData("StartDate") = StartDate
            ViewData("StopDate") = Stopdate

            ' If(ClassroomID, Nothing) passes the nullable value through, so a missing classroom
            ' reaches the entity call as Nothing; the repository's user ID is passed along with
            ' the criteria.
            ViewData("ChildListing") = _CAREDataRepository.Entities.AttendanceEntryChildList(ProviderID, If(ClassroomID, Nothing), StartDate, Stopdate, AttendanceEntered, _AttRepository.UserID) _
                                        .Select(Function(e) New With {.id = e.ID, .name = e.ChildName, .lastname = e.LastName, .firstname = e.FirstName, .programName = e.ProgramName, .TotalHours = e.TotalHours, .AttendanceEntered = e.AttendanceEntered}) _
                                        .OrderBy(Function(e) e.lastname).ThenBy(Function(e) e.firstname).ToList()

            'classrooms
            ViewData("providerClassrooms") = (From c In _CAREDataRepository.Entities.Classrooms Where c.ProviderID = ProviderID
                                              Select id = c.ID, name = c.Name Order By name).ToList()

            Return View("_ChildListingSummary")
        End Function

        <HttpGet>
        Function ChildListingResult(ProviderID As Integer, ClassroomID As Integer?, StartDate As Date, Stopdate As Date, AttendanceEntered As Integer) As JsonResult
            If ProviderRepository Is Nothing Then
                ProviderRepository = _CAREDataRepository.ProviderRepository(0)
            End If

            Dim result As IEnumerable(Of Object) = New List(Of Object)
            Dim ChildListing As IEnumerable(Of Object) = New List(Of Object)
            Dim prov = ProviderRepository.Find(ProviderID)
            'classrooms
            result = (From c In _CAREDataRepository.Entities.Classrooms Where c.ProviderID = ProviderID
                      Select id = c.ID, name = c.Name Order By name).ToList()

            ChildListing = _CAREDataRepository.Entities.AttendanceEntryChildList(ProviderID, If(ClassroomID, Nothing), StartDate, Stopdate, AttendanceEntered, _AttRepository.UserID) _
                            .Select(Function(e) New With {.id = e.ID, .name = e.ChildName, .lastname = e.LastName, .firstname = e.FirstName, .programName = e.ProgramName, .AttendanceEntered = e.AttendanceEntered}) _
                            .OrderBy(Function(e) e.lastname).ThenBy(Function(e) e.firstname).ToList()

            Return Json(New With {.providerName = prov.Name, .classrooms = result.ToList(), .childListing = ChildListing.ToList()}, JsonRequestBehavior.AllowGet)

        End Function

        <AcceptVerbs(HttpVerbs.Get)>
        Function PopulateChildName(childID As Integer?) As ContentResult
            Return Content(_AttRepository.ChildName(childID))
        End Function

        <HttpGet>
        Function PopulateProviderName_Classroom(providerID As Integer) As JsonResult
            Dim classroomlist As IEnumerable(Of Object) = New List(Of Object)
            Dim proName As String = _AttRepository.ProviderName(providerID)

            'classrooms
            classroomlist = (From c In _CAREDataRepository.Entities.Classrooms Where c.ProviderID = providerID
                             Select id = c.ID, name = c.Name Order By name).ToList()

            Return Json(New With {.name = proName, .classrooms = classroomlist}, JsonRequestBehavior.AllowGet)
        End Function

        <AcceptVerbs(HttpVerbs.Get)>
        Function PopulateProviderList(childID As Integer?, startDate As Date?, stopDate As Date?) As ContentResult
            Dim writer As String = ""
            For Each e As Provider In _AttRepository.Providers(childID, startDate, stopDate)
                writer += "<option value=""" & e.ID.ToString & """>" & Server.HtmlEncode(e.Name) & "</option>"
            Next

            Return Content(writer, "text/html")
        End Function

        <AcceptVerbs(HttpVerbs.Get)>
        Function PopulateClassroomList(ProviderID As Integer?) As JsonResult
            Dim classrooms As IEnumerable(Of Object) = New List(Of Object)

            'classrooms
            classrooms = (From c In _CAREDataRepository.Entities.Classrooms Where c.ProviderID = ProviderID
                          Select id = c.ID, name = c.Name Order By name).ToList()

            Return Json(New With {.classrooms = classrooms.ToList()}, JsonRequestBehavior.AllowGet)

        End Function

#End Region

#Region "Custom Absence Type List for Drop Down"

        ''' <summary>
        ''' Builds option HTML for every absence type from _CAREDataRepository, led by a "Not
        ''' Absent" option with code 0 and value 0; ShowDetail and ShowDetail_Daily put its content
        ''' in ViewData.
        ''' </summary>
        Function CustomAbsenceType() As ContentResult
            Dim writer As String = "<option code =0 value=0>Not Absent</option>"
            Dim absencelist As List(Of AbsenceType) = _CAREDataRepository.AbsenceTypes()
            For Each e As AbsenceType In absencelist
                writer += "<option code=" & e.Code & " value=""" & e.ID.ToString & """>" & e.Name & "</option>"
            Next

            Return Content(writer, "text/html")
        End Function

#End Region

        ''' <summary>
        ''' Rule set for the criteria forms; the controller fills its Validations list and reads
        ''' ClientSideValidations from it.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits ValidatorBase
            Implements ICustomEntityValidator(Of Object)

            ''' <summary>
            ''' Holds the last object passed to Validate.
            ''' </summary>
            Public FormData As Object

            Public Sub New()
                Validations = New List(Of ValidationBase)()
            End Sub

            ''' <summary>
            ''' Runs every rule without stopping at the first failure and sets IsValid False if any
            ''' rule fails. This method never sets IsValid True, so the result also depends on the
            ''' value it held before the call.
            ''' </summary>
            Public Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData

                For Each validation As ValidationBase In Validations
                    If validation.Validate(Me.FormData) = False Then
                        Me.IsValid = False
                    End If
                Next

                Return Me.IsValid
            End Function

        End Class

    End Class

End Namespace
