' Serves the AJAX and form endpoints of the provider payment entry page. One endpoint re-checks a
' user's credentials before it lets a duplicate payment go to `_PPRepository.Submit`. Others look
' up a child's name and authorized absence count, build HTML option lists for providers, schedules
' and schedule details, and clip the entered dates to a schedule's dates. The rest clear pending
' entries or render the absences view. `ChildAbsenceRepository` and `ScheduleRepository` are
' created from `_CAREDataRepository` on first use, and `_PPRepository` supplies most of the
' payment data.
#Region " Imports "

Imports CAREWeb.ViewModels
Imports CAREData
Imports Newtonsoft.Json

#End Region

Namespace CAREWeb.Areas.ProviderPayment.Controllers

    Partial Public Class ProviderPaymentEntryController
        Inherits SecureController

#Region "Fields"

#Region " CARE Data Repositories "

#End Region

#End Region

#Region "Public Methods"

        ''' <summary>
        ''' Approves a duplicate submission with credentials posted alongside the `_Authorize`
        ''' fields, not with the session user. The user must exist in `Users` by `Logon`, must not
        ''' be inactive, and must pass `Membership.ValidateUser`. Only then is `Submit` called with
        ''' that user's ID. Every rejection returns `failure` True with the same message, so the
        ''' client cannot tell which check failed.
        ''' </summary>
        Function ValidateDuplicateSubmissionAuthorization(formData As FormCollection) As JsonResult

            ' Read in the data
            Dim childID As Integer = Utilities.DefaultIfEmpty(formData("ChildID_Authorize"), 0)
            Dim providerID As Integer = Utilities.DefaultIfEmpty(formData("ProviderID_Authorize"), 0)
            ' An empty APID becomes Nothing rather than an empty value, unlike the numeric fields,
            ' which default to 0.
            Dim providerAPID As String = Utilities.DefaultIfEmpty(formData("ProviderAPID_Authorize"), Nothing)
            Dim programID As Integer = Utilities.DefaultIfEmpty(formData("ProgramID_Authorize"), 0)
            Dim divisionID As Integer = Utilities.DefaultIfEmpty(formData("DivisionID_Authorize"), 0)
            ' The form strings become Dates through VB implicit conversion, before the Try block
            ' begins.
            Dim startDate As Date = formData("StartDate_Authorize")
            Dim stopDate As Date = formData("StopDate_Authorize")
            Dim controlNumber As String = formData("ControlNumber_Authorize")

            Dim username = formData("username")
            Dim password = formData("password")

            Dim validatedUser As User = Nothing

            Try

                Using _db As New CAREEntities

                    ' One shared text is used for the unknown-user, inactive and bad-password
                    ' results alike.
                    Dim userMessage = "You have entered an invalid or inactive user name or password, or your account has been locked.  Please contact your manager for assistance logging in."

                    ' `Include("Group")` loads the user's group in the same query.
                    validatedUser = (From e In _db.Users.Include("Group")
                                     Where e.Logon = username
                                     ).FirstOrDefault()

                    If validatedUser IsNot Nothing Then
                        Dim userData = (From e In _db.aspnetUsers.Include("aspnetMembership") Where e.UserName = validatedUser.Logon).FirstOrDefault()
                        If validatedUser.Inactive = False Then

                            ' The active flag comes from the CARE `Users` table, while the
                            ' password is checked by the ASP.NET Membership provider. Both must
                            ' pass before anything is submitted.
                            Dim pwdCheck = System.Web.Security.Membership.ValidateUser(username, password)

                            If pwdCheck = True Then

                                Dim userID = validatedUser.ID

                                ' On this path `Submit`'s return value itself becomes `failure`,
                                ' and no `message` is sent.
                                Return Json(New With {.failure = _PPRepository.Submit(childID, providerID, providerAPID, programID, divisionID, startDate, stopDate, controlNumber, userID)})
                            Else
                                'Invalid The Login credentials entered by user, or the User Is Disable
                                If String.IsNullOrEmpty(username) Or String.IsNullOrEmpty(password) Then
                                    Return Json(New With {.failure = True, .message = userMessage})
                                Else
                                    Return Json(New With {.failure = True, .message = userMessage})
                                End If
                            End If
                        Else
                            'The user account is Inactive
                            Return Json(New With {.failure = True, .message = userMessage})
                        End If
                    Else
                        'User doesn’t exist in our db
                        Return Json(New With {.failure = True, .message = userMessage})

                    End If
                End Using

            Catch ex As Exception
                ' Any exception, including one raised inside `Submit`, returns its message text to
                ' the client.
                Return Json(New With {.failure = True, .message = ex.Message})
            End Try

        End Function

        ''' <summary>
        ''' Returns the child's full name and the authorized absence count in one call, and always
        ''' answers with `name`, `abs` and `error`. The lookup comes before the count, so if
        ''' counting throws, `name` stays Nothing even when the child exists. A null `childID`
        ''' throws on `.Value` inside the Try, giving a null name and the exception message.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)>
        Public Function PopulateChildName(childID As Integer?, StartDate As Date?, StopDate As Date?) As JsonResult

            'Determine Count of Authorized Absences

            If ChildAbsenceRepository Is Nothing Then
                ' The repository field is created on first use and reused by the absence methods
                ' below.
                ChildAbsenceRepository = _CAREDataRepository.ChildAbsenceRepository(0)
            End If

            Dim _cr = _CAREDataRepository.ChildRepository(0)
            Dim _child As Child = Nothing
            Dim _childName As String = Nothing
            Dim message As String = ""
            Dim result = Nothing

            Try
                _child = _cr.Find(childID.Value)
                result = ChildAbsenceRepository.CountAbsences_ProviderPaymentEntry(childID.Value, StartDate.Value, StopDate.Value)

                If _child IsNot Nothing Then
                    _childName = _child.FirstName & " " & _child.LastName
                End If


            Catch ex As Exception
                message = ex.Message
            End Try

            ' `DenyGet` keeps this JSON reachable only by POST.
            Return Json(New With {.name = _childName, .abs = result, .[error] = message}, JsonRequestBehavior.DenyGet)

        End Function


        ''' <summary>
        ''' Gives the same count as `PopulateChildName` but without a Try, so a null argument raises
        ''' to the caller instead of returning an error field.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)>
        Public Function GetChildAbsenceCount(childID As Integer?, StartDate As Date?, StopDate As Date?) As JsonResult

            If ChildAbsenceRepository Is Nothing Then
                ChildAbsenceRepository = _CAREDataRepository.ChildAbsenceRepository(0)
            End If

            Dim result As Integer = ChildAbsenceRepository.CountAbsences_ProviderPaymentEntry(childID.Value, StartDate.Value, StopDate.Value)
            Return Json(New With {.count = result}, JsonRequestBehavior.DenyGet)
        End Function


        <AcceptVerbs(HttpVerbs.Post)>
        Public Function PopulateAbsCount(childID As Integer?, StartDate As Date?, StopDate As Date?) As ContentResult

            If ChildAbsenceRepository Is Nothing Then
                ChildAbsenceRepository = _CAREDataRepository.ChildAbsenceRepository(0)
            End If

            Dim result As Integer = ChildAbsenceRepository.CountAbsences_ProviderPaymentEntry(childID.Value, StartDate.Value, StopDate.Value)
            ' The integer is converted implicitly to a string and sent as plain content.
            Return Content(result)

        End Function

        ''' <summary>
        ''' Builds `&lt;option&gt;` markup for a provider dropdown. With more than one provider, a
        ''' blank option valued -1 and a labelled `optgroup` header go first. So 3 providers give
        ''' the blank option, the header, 3 options and a closing tag. A single provider yields just
        ''' its own option. Text fields are HTML-encoded, and a missing city, type or APID shows a
        ''' bracketed placeholder.
        ''' </summary>
        Public Function CreateProviderList(providerList As List(Of Provider)) As String
            ' Build the new Html string from the Providers we found
            Dim html As String = Nothing
            If providerList.Count > 1 Then
                html = "<option value=-1></option>"
                html &= "<optgroup label=""Provider Name | Provider ID | City | Provider Type | Provider APID| On Hold"">"
            End If


            For Each p As Provider In providerList

                html &= "<option value=""" & p.ID.ToString & """>" & System.Web.HttpUtility.HtmlEncode(p.Name) & "| " & p.ID & " | " & If(p.City Is Nothing, "[No City Entered]", System.Web.HttpUtility.HtmlEncode(p.City)) _
                      & " | " & If(p.ProviderType Is Nothing, "[No type Entered]", System.Web.HttpUtility.HtmlEncode(p.ProviderType.Name)) & " | " & If(p.APID Is Nothing, "[No APID Entered]", System.Web.HttpUtility.HtmlEncode(p.APID)) _
                      & " | " & System.Web.HttpUtility.HtmlEncode(p.HoldPayments) & "</option>"

            Next

            ' With an empty list `html` is still Nothing, and VB's `=` treats Nothing as equal to
            ' "", so an empty string is returned.
            If html = "" Then Return ""
            If providerList.Count > 1 Then html &= "</optgroup>"

            Return html

        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        Public Function DefaultPaymentSource(ChildID As Integer?, StartDate As Date?, StopDate As Date?, ProviderID As Integer?) As JsonResult
            ' The nullable arguments are passed to the repository unchanged.
            Dim DefPaymentSource As Integer = _PPRepository.DefaultPaymentSource(ChildID, ProviderID, StartDate, StopDate)
            Return Json(New With {.source = DefPaymentSource}, JsonRequestBehavior.DenyGet)

        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        Public Function PopulateProviderList(childID As Integer?, startDate As Date?, stopDate As Date?) As ContentResult

            Dim html As String = CreateProviderList(_PPRepository.Providers(childID, startDate, stopDate))

            Return Content(html, "text/html")

        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        Public Function PopulateScheduleDetailList(scheduleID As Integer?) As ContentResult

            ' A leading empty option leaves nothing preselected.
            Dim scheduleDetailList As String = "<option value=""""></option>"

            Dim scheduleDetails = _PPRepository.ScheduleDetails(scheduleID)

            For Each c As ScheduleDetail In scheduleDetails

                ' The label joins only the parts that have values, separated by pipes. For ID 12,
                ' payment type Daily, 5 hours and a full-time rate of 30, it reads
                ' `12|Daily|5hrs|FT $30.00|`. The separators follow the current culture.
                Dim displayName As String = c.ID.ToString + "|"
                If c.PaymentType IsNot Nothing Then
                    displayName = displayName + c.PaymentType.Name.ToString + "|"
                End If
                If c.RateType IsNot Nothing Then
                    displayName = displayName + c.RateType.Name.ToString() + "|"
                End If
                If c.StartTime.HasValue Then
                    ' The `t` format prints the short time pattern of the current culture. A stop
                    ' time is appended only when a start time exists.
                    displayName = displayName + String.Format("{0:t}", c.StartTime) + "-"
                    If c.StopTime.HasValue Then
                        displayName = displayName + String.Format("{0:t}", c.StopTime)
                    End If
                    displayName = displayName + "|"
                End If
                If c.Hours.HasValue Then
                    displayName = displayName + c.Hours.ToString + "hrs|"
                End If
                If c.FullTimeRate.HasValue Then
                    displayName = displayName + "FT $" + String.Format("{0:N2}", Double.Parse(c.FullTimeRate)) + "|"
                End If
                If c.PartTimeRate.HasValue Then
                    displayName = displayName + "PT $" + String.Format("{0:N2}", Double.Parse(c.PartTimeRate))
                End If
                ' The variable, evening and weekend flags ride along as custom attributes with
                ' True/False text for client script. Only the display text is encoded.
                scheduleDetailList = scheduleDetailList + "<option isvar=" + c.Variable.ToString() + " isevening= " + c.Evening.ToString + " isweekend= " + c.Weekend.ToString + " value=""" & c.ID.ToString & """>" & System.Web.HttpUtility.HtmlEncode(displayName) & "</option>"


            Next

            Return Content(scheduleDetailList, "text/html")

        End Function

        '
        ' POST: /ProviderPayment/ProviderPaymentEntry/PopulateSchedule
        ' Used by Provider Payment Entry Page
        <AcceptVerbs(HttpVerbs.Post)>
        Public Function PopulateSchedule(ChildID As Integer?, ProviderID As Integer?, StartDate As Date?, StopDate As Date?) As JsonResult

            ' The two lists are built in the same ID order with the same values, so a notes option
            ' lines up with its schedule option.
            Dim scheduleList As String = "<option value=""""></option>"
            Dim notesList As String = "<option value=""""></option>"

            Dim schedules = _PPRepository.Schedules(ChildID, ProviderID, StartDate, StopDate)
            Dim displayName As String
            For Each c As Schedule In schedules.OrderBy(Function(i) i.ID)
                ' Removing the midnight time text leaves only the date where a culture prints
                ' midnight as `12:00:00 AM`.
                displayName = "ID:" + c.ID.ToString + "  Dates:" + c.StartDate.ToString.Replace("12:00:00 AM", "") + "-" + c.StopDate.ToString.Replace("12:00:00 AM", "")
                scheduleList = scheduleList + "<option  value=""" & c.ID.ToString & """>" & System.Web.HttpUtility.HtmlEncode(displayName) & "</option>"
                notesList = notesList + "<option  value=""" & c.ID.ToString & """>" & System.Web.HttpUtility.HtmlEncode(c.ProviderPaymentNotes) & "</option>"
            Next

            Return Json(New With {.schedList = scheduleList, .notesList = notesList}, JsonRequestBehavior.DenyGet)

        End Function

        ''' <summary>
        ''' Narrows the entered range to its overlap with the schedule, taking the later start and
        ''' the earlier stop. For example, entered 3/1–3/31 against a schedule of 3/10–4/15 gives
        ''' 3/10–3/31. A null schedule date keeps the entered date, and `CStr` formats the results
        ''' in the current culture.
        ''' </summary>
        Function PopulateStartAndStopDate(ScheduleID As Integer, StartDate As Date, StopDate As Date) As JsonResult
            If ScheduleRepository Is Nothing Then
                ScheduleRepository = _CAREDataRepository.ScheduleRepository(0)
            End If

            Dim scheduleData As Schedule = ScheduleRepository.Find(ScheduleID)
            Dim stdate, stpdate As Nullable(Of Date)

            ' Assigning the entered dates first covers equal dates, where neither branch below
            ' changes the value.
            stdate = StartDate
            stpdate = StopDate
            '1. If Schedule Start Date is NULL OR Schedule Start Date < Start Date Entered, default Start Date filed to Start Date Entered
            If IsNothing(scheduleData.StartDate) OrElse scheduleData.StartDate < StartDate Then
                stdate = StartDate
            ElseIf scheduleData.StartDate > StartDate Then
                stdate = scheduleData.StartDate
            End If

            '2. If Schedule Stop Date is NULL OR Schedule Stop Date > Stop Date Entered, default Stop Date filed to Stop Date Entered
            If IsNothing(scheduleData.StopDate) OrElse scheduleData.StopDate > StopDate Then
                stpdate = StopDate
            ElseIf scheduleData.StopDate < StopDate Then
                stpdate = scheduleData.StopDate
            ElseIf scheduleData.StopDate < StopDate AndAlso scheduleData.StartDate > stpdate Then
                stpdate = scheduleData.StopDate
            End If
            Return Json(New With {.StartDate = CStr(stdate), .StopDate = CStr(stpdate)}, JsonRequestBehavior.DenyGet)
        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        Public Function Clear(ControlNumber As String, PPEntryView As Integer) As ActionResult
            ' After clearing, the control number goes into `TempData`, which survives the redirect
            ' for the next request. `PPEntryView` travels as a route value back to Index.
            _PPRepository.Clear()
            TempData("ControlNumber") = ControlNumber
            Return RedirectToAction("Index", New With {.PPEntryView = PPEntryView})
        End Function

        '
        ' GET: /ProviderPayment/ProviderPaymentEntry/ChildAbsences         Read-only - Used by ProviderPaymentEntryDetailPage
        <HttpGet()>
        Public Function ChildAbsences(childID As Integer, StartDate As Date?, StopDate As Date?) As ActionResult

            ' The view receives these values as given, so the dates may be Nothing.
            ViewData("ChildID") = childID
            ViewData("StartDate") = StartDate
            ViewData("StopDate") = StopDate

            Return View()

        End Function

#End Region

    End Class

End Namespace
