' Partial MVC controller for provider payment entry: it prepares repositories, validation rules
' and security rights before each action, then serves the index page, the detail list for a child,
' provider and date range, and the edit form for one payment entry. OnActionExecuting must run
' first, because every action reads _CAREDataRepository and _PPRepository, which it sets; the RMR
' alert and schedule repositories are fetched from it lazily on first use. EditDetail builds its
' dropdown lists from the entry's schedules and schedule details, and it reuses the ChildPrograms
' JSON action as a data source. Lookup failures are caught and reported through DisplayNotice or
' ViewData("Errors") instead of failing the request.
#Region "Imports"
Imports System.Linq.Expressions
Imports System.Web.Mvc
Imports System.Web.UI.WebControls
Imports CAREData
Imports Newtonsoft.Json
Imports Resources
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports Printing = System.Drawing.Printing
Imports System.Web

#End Region

Namespace CAREWeb.Areas.ProviderPayment.Controllers
    Partial Public Class ProviderPaymentEntryController
        Inherits SecureController

#Region "Properties"

        ''' <summary>
        ''' Created per request in OnActionExecuting for the current user name; the other
        ''' repositories used here are taken from it.
        ''' </summary>
        Private _CAREDataRepository As CAREDataRepository
        Private _PPRepository As ProviderPaymentEntryRepository
        ''' <summary>
        ''' Left empty until ShowDetail first needs it, then taken from _CAREDataRepository.
        ''' </summary>
        Private _PPEntryRMRRepository As ProviderPaymentRMRAlertRepository
        Private _AttRepository As AttendanceEntryRepository
        Private ProviderRepository As ProviderRepository
        Private ChildAbsenceRepository As ChildAbsenceRepository
        Private ScheduleOtherRatesRepository As ScheduleOtherRateRepository
        ''' <summary>
        ''' Filled lazily in EditDetail from _CAREDataRepository.
        ''' </summary>
        Private ScheduleRepository As ScheduleRepository
        ''' <summary>
        ''' One instance per controller: OnActionExecuting adds the filter rules and EditDetail
        ''' appends its own, so the edit form's client-side rules hold both sets.
        ''' </summary>
        Private Validator As New CriteriaValidator
        Private LockRepository As LockRepository
#End Region

#Region "Override"
        ''' <summary>
        ''' Runs before every action and sets up the state the actions depend on;
        ''' SetPrimaryRepository at the end hands _PPRepository to the base controller.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            _CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            _PPRepository = _CAREDataRepository.ProviderPaymentEntryRepository

            LockRepository = _CAREDataRepository.LockRepository

            ' These rules target the criteria filter fields; ClientSideValidations is read only
            ' after all of them are added, so rules added later in an action need their own read.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNumeric("ChildID", "The Child ID must be a numeric value."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate_filter", "A valid start date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate_filter", "A valid stop date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate_filter", "StopDate_filter", "The stop date must be on or after the start date."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations

            ViewData("UserAgent") = CType(Request.Headers.Get("User-Agent"), String)

            ' The rights for the single-entry and multiple-entry forms are looked up by name and
            ' exposed separately so views can check each.
            Dim SecurityRights = _PPRepository.ReturnSecurityRights()
            ViewData("ProviderPaymentEntryRights") = SecurityRights.Item("ProviderPaymentEntryForm")
            ViewData("ProviderPaymentEntryMultipleRights") = SecurityRights.Item("ProviderPaymentEntry_MultipleForm")

            SetPrimaryRepository(_PPRepository)
        End Sub

        Public Sub New()
            MyBase.New()

        End Sub
#End Region

#Region "Index View"

        ''' <summary>
        ''' Sets the default criteria to the whole previous month: the first day of the current
        ''' month, one month back, is the start, and the day before that first day is the stop. In
        ''' the first month of a year, both dates fall in the last month of the year before.
        ''' </summary>
        Public Function Index(PPEntryView As Integer) As ActionResult
            SetClientSideValidations()

            Dim Today As DateTime = DateTime.Now
            Dim FirstDayTwoMonths As DateTime = New DateTime(Today.Year, Today.Month, 1)
            ViewData("StartDate") = DateAdd(DateInterval.Month, -1, FirstDayTwoMonths)
            ViewData("StopDate") = DateAdd(DateInterval.Day, -1, FirstDayTwoMonths)
            ' The option is numeric; any nonzero value enables the attendance calculation.
            ViewData("EnableAttCalc") = (_PPRepository.EnableAttendancecalculationOpt() <> 0)
            ViewData("DuplicateOpt") = _PPRepository.DuplicatePaymentOpt
            ViewData("View") = PPEntryView

            TempData.CopyTo(ViewData)

            ' Rights for the criteria, RMR notes and waived delinquent fee forms are passed to the
            ' view so it can show or hide those parts.
            ViewData("PPEntryCriteriaRights") = _CAREDataRepository.SecurityRepository.FindObjectRights("ProviderPaymentEntryCriteriaForm")
            ViewData("PPEntryRMRNotesRights") = _CAREDataRepository.SecurityRepository.FindObjectRights("ProviderPaymentRMRAlerts")
            ViewData("PPEntryWaivedDelinquentFeeRights") = _CAREDataRepository.SecurityRepository.FindObjectRights("ProviderPaymentWaivedDelinquentFeeForm")

            Return View()

        End Function
#End Region

#Region "Details View and Partial Views"
        ''' <summary>
        ''' Returns the _Detail partial with the payment entries for the criteria; alerts, rights
        ''' and schedule data are added only when a provider is given.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Get)>
        Function ShowDetail(childID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?, page As Integer?) As ActionResult

            ' Read outside the Try, so a failure here is not turned into a notice.
            Dim DisableSchedPvAlert As Integer = _PPRepository.DisableScheduleProviderAlertsOpt()

            If _PPEntryRMRRepository Is Nothing Then
                _PPEntryRMRRepository = _CAREDataRepository.ProviderPaymentRMRAlertRepository
            End If
            Try

                Dim x As List(Of ProviderPaymentEntry) = _PPRepository.ReturnDetail(childID, providerID, startDate, stopDate)

                ' With a Nothing providerID, the comparison yields Nothing, which If treats as
                ' False, so a missing provider skips this block the same way zero does.
                If providerID > 0 Then

                    Dim DateErrorMsg As String = _PPRepository.ValidateTimeSheetDates(childID, providerID, startDate, stopDate)
                    Dim AlertMsg As String = _PPRepository.GetProviderAlerts(providerID, startDate, stopDate)
                    Dim SchedAlertMsg As String = _PPRepository.GetProviderScheduleAlerts(childID, providerID, startDate, stopDate)
                    Dim CalcSchedules As List(Of Integer) = _PPRepository.GetCalcSchedules(childID, providerID, startDate, stopDate)
                    Dim PPEntryRMRlist As List(Of ProviderPaymentRMRAlert) = _PPEntryRMRRepository.ListByChildProvider(childID, providerID, startDate, stopDate)

                    ' Add, edit and delete rights are checked per child and provider, not taken
                    ' from the form-level rights set in OnActionExecuting.
                    ViewData("HasDeleteRights") = _PPRepository.ValidateRights(childID, providerID, "Delete")
                    ViewData("HasAddRights") = _PPRepository.ValidateRights(childID, providerID, "Add")
                    ViewData("HasEditRights") = _PPRepository.ValidateRights(childID, providerID, "Edit")
                    ' Holds the number of RMR alerts, not a flag; the view gets zero when there
                    ' are none.
                    ViewData("HasRMRAlertMsg") = PPEntryRMRlist.Count
                    ViewData("DateErrorMsg") = DateErrorMsg
                    ViewData("DisableSchedPvAlert") = DisableSchedPvAlert
                    ViewData("AlertMsg") = AlertMsg
                    ViewData("SchedAlertMsg") = SchedAlertMsg
                    ViewData("ScheduleIDsCnt") = CalcSchedules.Count
                    ' Schedule IDs are sent as one comma-separated string, e.g. IDs 3 and 7 become
                    ' "3,7".
                    ViewData("CalcScheduleIDs") = String.Join(",", CalcSchedules.ToArray()).ToString

                End If

                ViewData("View") = 1

                Return View("_Detail", x)
            Catch ex As Exception
                ' On any failure, the message is shown as a notice and the partial renders with an
                ' empty list instead of an error page.
                DisplayNotice(ex.Message)
                Return View("_Detail", New List(Of ProviderPaymentEntry))
            End Try
        End Function

        ''' <summary>
        ''' Builds the _DetailEdit form for one payment entry, with dropdown data taken from the
        ''' schedules that overlap the entry's dates.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Get)>
        Function EditDetail(id As Integer) As ActionResult
            ' These rules are appended to the shared Validator after the filter rules from
            ' OnActionExecuting and must be added before ClientSideValidations is read below.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "The stop date must be on or after the start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateCurrency("Total", "A valid start date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNumericDecimal("Units", "Units require a numeric or decimal value."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("ProgramID", "You must select a program."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("PaymentTypeID", "You must select a Payment Type."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("RateTypeID", "You must select a Rate Type."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("CareTimeID", "You must select a Care Time."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Units", "You must enter Units."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Rate", "You must enter a Rate."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "The stop date must be on or after the start date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            SetClientSideValidations()
            If ScheduleRepository Is Nothing Then
                ScheduleRepository = _CAREDataRepository.ScheduleRepository()
            End If

            Dim ppEntry As ProviderPaymentEntry = _PPRepository.Find(id)

            ' Schedules are ordered by ID so that FirstOrDefault below picks the lowest matching
            ' ID.
            Dim schedDtl As List(Of Schedule) = _PPRepository.Schedules(ppEntry.ChildID, ppEntry.ProviderID, ppEntry.StartDate, ppEntry.StopDate)
            Dim FindSchedule As IOrderedEnumerable(Of Schedule) = schedDtl.OrderBy(Function(i) i.ID)
            Dim schedDtlDtl As List(Of ScheduleDetail) = _PPRepository.ScheduleDetails(ppEntry.ScheduleID)
            Dim _Dtl As IOrderedEnumerable(Of ScheduleDetail) = schedDtlDtl.OrderBy(Function(i) i.ID)

            ' Picks the first schedule whose range fully contains the entry's range, with an open
            ' stop date counting as unbounded. For example, a schedule from the 1st to the 15th
            ' and one from the 1st with no stop date, given an entry from the 5th to the 20th,
            ' give the second. The result is Nothing when none match.
            Dim schedule As Schedule = FindSchedule.Where(Function(i) i.StartDate <= ppEntry.StartDate AndAlso (i.StopDate >= ppEntry.StopDate OrElse i.StopDate Is Nothing)).FirstOrDefault

            Dim p_Notes As Object = FindSchedule _
              .Select(Function(i) New SelectListItem With {.Value = i.ID, .Text = i.ProviderPaymentNotes})

            ' Option text is "ID  start  stop", with the midnight time text stripped from each
            ' date's string form.
            Dim p_Scheds As Object = FindSchedule.Select(Function(i) New SelectListItem With {.Value = i.ID, .Text = i.ID.ToString() + "  " + (i.StartDate.ToString().Replace("12:00:00 AM", "")) + "  " + (i.StopDate.ToString().Replace("12:00:00 AM", ""))})
            ' Each schedule detail becomes a pipe-separated summary of ID, payment type, rate
            ' type, time span, hours and full-time and part-time rates; segments whose source
            ' value is Nothing are left out, and rates are formatted with two decimals.
            Dim p_SchedDtls As Object = _Dtl.Select(Function(i) New SelectListItem With {.Value = i.ID, .Text = i.ID.ToString() + "|" + i.PaymentType.Name.ToString() + "|" + If(Not i.RateType Is Nothing, i.RateType.Name + "|", "") + CStr(If(Not i.StartTime Is Nothing, String.Format("{0:t}", i.StartTime), "")) + "-" + CStr(If(Not i.StopTime Is Nothing, String.Format("{0:t}", i.StopTime), "")) + "|" + CStr(If(Not i.Hours Is Nothing, i.Hours.ToString() + "hrs|", "")) + CStr(If(i.FullTimeRate Is Nothing, "", "FT $" + String.Format("{0:N2}", Double.Parse(i.FullTimeRate)) + "|")) + CStr(If(CType(i.PartTimeRate, Boolean?), "PT $" + String.Format("{0:N2}", Double.Parse(i.PartTimeRate)), ""))})

            ViewData("ppNotes_Display") = p_Notes
            ViewData("Schedules_Display") = p_Scheds
            ViewData("ScheduleDetails_Display") = p_SchedDtls

            ' 1 when some detail covering the entry's range is not evenly spread and has no
            ' per-day rate entries; otherwise 0.
            ViewData("SchedIsVariable") = CBool(If(_Dtl _
            .Where(Function(i) i.StartDate <= ppEntry.StartDate AndAlso (i.StopDate >= ppEntry.StopDate OrElse i.StopDate Is Nothing) AndAlso
                               (i.IsEvenlySpread Is Nothing OrElse Not i.IsEvenlySpread) AndAlso i.RateEntryDay1 Is Nothing AndAlso i.RateEntryDay2 Is Nothing AndAlso
                               i.RateEntryDay3 Is Nothing AndAlso i.RateEntryDay4 Is Nothing AndAlso i.RateEntryDay5 Is Nothing AndAlso i.RateEntryDay6 Is Nothing AndAlso
                               i.RateEntryDay7 Is Nothing) _
            .FirstOrDefault Is Nothing, 0, 1))

            Dim CurrentProgOpt As ObjectControlProperty = _CAREDataRepository.CustomPropsObjectProp("frmTimeSheetEdit", "IncludeCurrProgram", "Locked")
            ' 0 when the custom property is not defined.
            ViewData("LockCurrProgOpt") = If(Not CurrentProgOpt Is Nothing, CurrentProgOpt.Value, 0)

            Try
                Dim sr As SecurityRight = _PPRepository.EveningWeekendRights
                ' When no evening/weekend right is found, both edit and view default to allowed.
                ViewData("AllowEdit_EveningWeekend") = If(Not sr Is Nothing, sr.CanEdit, True)
                ViewData("AllowView_EveningWeekend") = If(Not sr Is Nothing, sr.CanView, True)
                ' If no schedule matched above, schedule is Nothing, the ID access throws, and the
                ' message lands in ViewData("Errors"), leaving the percent unset.
                ViewData("EveningWeekendPercent") = _PPRepository.EveningWeekendPercent(schedule.ID, ppEntry.PaymentTypeID)

            Catch ex As Exception
                ViewData("Errors") = ex.Message
            End Try
            Try
                ' Reuses the ChildPrograms action and reads the programs list from its anonymous
                ' result by late binding, with a blank first entry.
                ViewData("Programs") = ChildPrograms(True, ppEntry.ChildID, ppEntry.StartDate, ppEntry.StopDate).Data.programs

                ' These lists are fetched again and ordered for the editable dropdowns, separately
                ' from the display lists built above.
                ViewData("Schedules") = _PPRepository.Schedules(ppEntry.ChildID, ppEntry.ProviderID, ppEntry.StartDate, ppEntry.StopDate).OrderBy(Function(i) i.ID)
                ViewData("ScheduleDetails") = _PPRepository.ScheduleDetails(ppEntry.ScheduleID).OrderBy(Function(i) i.ID)
                ViewData("PaymentTypes") = _PPRepository.PaymentTypes().OrderBy(Function(n) n.Name)
                ViewData("RateTypes") = _PPRepository.RateTypes().OrderBy(Function(n) n.Name)
                ViewData("CareTimes") = _PPRepository.CareTimes().OrderBy(Function(n) n.Name)
                ViewData("DuplicateOpt") = _PPRepository.DuplicatePaymentOpt
                ViewData("Mode") = "Edit"

            Catch ex As Exception
                ViewData("Errors") = ex.Message
            End Try

            Return View("_DetailEdit", ppEntry)

        End Function

        ''' <summary>
        ''' The programs the child is in during the period (JSON "programs"), led by a blank entry
        ''' when includeBlank is True.
        ''' </summary>
        Function ChildPrograms(includeBlank As Boolean, childID As Integer?, startDate As Date?, stopDate As Date?) As JsonResult
            ' The leading blank Program has only an empty name, so a dropdown can start with no
            ' selection.
            Dim programs As New List(Of Program)
            If includeBlank Then programs.Add(New Program() With {.Name = ""})
            ' A program is included when some child-program row for the child overlaps the period:
            ' it starts on or before stopDate and stops on or after startDate, with an open start
            ' or stop counting as unbounded. For example, a row from the 10th with no stop
            ' overlaps a period from the 1st to the 15th.
            programs.AddRange(From p In _CAREDataRepository.Entities.Programs
                              Where _CAREDataRepository.Entities.ChildPrograms.Any(Function(cp) cp.ProgramID = p.ID And cp.ChildID = childID And
                                  (cp.StartDate Is Nothing Or cp.StartDate <= stopDate) And (cp.StopDate Is Nothing Or cp.StopDate >= startDate))
                              Order By p.Name
                              Select p)
            ' AllowGet lets a GET request receive the JSON, which the client-side program lookup
            ' needs.
            Return Json(New With {.programs = programs}, JsonRequestBehavior.AllowGet)
        End Function

#End Region
    End Class
End Namespace
