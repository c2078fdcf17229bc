' Serves the provider payment entry screens with popup partial views, JSON endpoints and
' attendance-editing views, all driven through the controller's shared _PPRepository plus
' _AttRepository and ScheduleOtherRatesRepository, which are created on first use from
' _CAREDataRepository. The popup and alert actions look up data and hand it to views, sometimes
' only through ViewData. The multi-payment actions validate, calculate and list payments for one
' division and date range, narrowed by optional child, provider, program and specialist filters.
' The RMR actions read system options and compare rates or totals against limits. Attendance first
' optionally defaults and then copies permanent attendance into temporary rows before listing
' them, and the listing and single-day actions later re-read that listing.
#Region "Namespaces"
Imports System
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.FileDownload
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Export.Word
Imports System.CodeDom
Imports System.Web.UI
Imports System.Net.Http

#End Region

Namespace CAREWeb.Areas.ProviderPayment.Controllers
    Partial Public Class ProviderPaymentEntryController
        Inherits SecureController

#Region "Properties"

#End Region
#Region "Enrollment Information Detail Popup"

        <HttpGet>
        Function EnrollmentInformation(ByVal childID As Integer, ByVal StartDate As Date?, ByVal StopDate As Date?, ByVal ProviderID As Integer, ByVal AttendanceID As Integer, ByVal AttendanceDetailID As Integer) As ActionResult
            ' These three ViewData entries and the two alert messages set below are what the
            ' _EnrollmentInformation view gets besides its model.
            ViewData("ChildID") = childID
            ViewData("StartDate") = StartDate
            ViewData("StopDate") = StopDate
            ' Created on first use and then kept in the controller field, so later actions on the
            ' same instance reuse it.
            If _AttRepository Is Nothing Then _AttRepository = _CAREDataRepository.AttendanceEntryRepository()
            Dim AlertMsg As String = _PPRepository.GetProviderAlerts(ProviderID, StartDate, StopDate)
            Dim SchedAlertMsg As String = _PPRepository.GetProviderScheduleAlerts(childID, ProviderID, StartDate, StopDate)
            Dim srtScheduleData As String = String.Join(",", _PPRepository.GetCalcSchedules(childID, ProviderID, StartDate, StopDate))
            Dim AttendanceList As List(Of CAREData.TimeSheetEntry_subAttendance_Item) = _PPRepository.AttendanceListing(New Integer?(childID), ProviderID, New Date?(StartDate.Value), New Date?(StopDate.Value))
            Dim sublist As New TimeSheetEntry_subAttendance_Item
            ' List.Find returns Nothing when no row has this AttendanceID, so the view can receive
            ' a Nothing model.
            sublist = AttendanceList.Find(Function(e) e.AttendanceID = AttendanceID)
            ViewData("AlertMsg") = AlertMsg
            ViewData("SchedAlertMsg") = SchedAlertMsg
            Return View("_EnrollmentInformation", sublist)


        End Function

#End Region

#Region "JsonResult Actions"
        <HttpGet>
        Function OtherRates(ScheduleID As Integer, ScheduleDetailID As Integer, PaymentTypeID As Integer, CareTimeID As Integer, Mode As String) As ActionResult
            ' The rates repository is built once with argument 0 and kept in the field for later
            ' calls.
            If ScheduleOtherRatesRepository Is Nothing Then ScheduleOtherRatesRepository = _CAREDataRepository.ScheduleOtherRateRepository(0)
            ViewData("ScheduleID") = ScheduleID
            ' Mode is turned into a flag: exactly "Add" gives 1, and any other value, including
            ' Nothing or "add" in another case, gives 0.
            Dim SchOtherRates As List(Of ScheduleOtherRatesItem) = ScheduleOtherRatesRepository.OtherRates(ScheduleID, ScheduleDetailID, PaymentTypeID, CareTimeID, If(Mode = "Add", 1, 0))
            Return View("_OtherRates", SchOtherRates)
        End Function


        <HttpGet()>
        Function PaymentAlerts(ByVal childID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?) As ActionResult

            'check for alerts
            Dim AlertMsg As String = _PPRepository.GetProviderAlerts(providerID, startDate, stopDate)
            Dim SchedAlertMsg As String = _PPRepository.GetProviderScheduleAlerts(childID, providerID, startDate, stopDate)

            ' The repository separates alert entries with "%%", and each separator becomes a blank
            ' line in HTML; for example "Late%%Closed" renders as "Late<br/><br/>Closed".
            AlertMsg = Replace(AlertMsg, "%%", "<br/><br/>")
            SchedAlertMsg = Replace(SchedAlertMsg, "%%", "<br/><br/>")

            ViewData("AlertMsg") = AlertMsg
            ViewData("SchedAlertMsg") = SchedAlertMsg

            Return View("_PaymentAlerts")
        End Function

        ''' <summary>
        ''' Has no verb attribute, so it answers any HTTP verb, and it only passes the four filter
        ''' values through ViewData without touching a repository.
        ''' </summary>
        Function RMRAlerts(ByVal childID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?) As ActionResult

            ViewData("ChildID") = childID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate

            Return View("RMRAlerts")

        End Function

        <HttpGet()>
        Function ScheduleNOACert(ByVal ScheduleIDs As String) As ActionResult
            ' Splits on commas with no trimming or parsing, so "12,15" gives "12" and "15", while
            ' "12, 15" keeps the leading space on " 15" and an empty string gives one empty entry.
            Dim sched As List(Of String) = ScheduleIDs.Split(","c).ToList
            Return View("_ScheduleNOACert", sched)
        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        Function CalculatePayment_Multiple(ByVal DivisionID As Integer, ByVal Startdate As DateTime, ByVal Stopdate As DateTime, ByVal ChildID As Integer?, ByVal ProviderID As Integer?, ByVal ProviderAPID As String, ByVal ProgramID As Integer?, ByVal SpecialistID As Integer?, ByVal PaymentSource As Integer, ByVal IncludeAttendance As Integer) As JsonResult

            ' Both failure paths return result = -1, but success returns a Boolean, so a caller
            ' has to tell -1 apart from False.
            Try
                Dim Success As Boolean = _PPRepository.Calculate_Multiple(DivisionID, Startdate, Stopdate, ChildID, ProviderID, ProviderAPID, ProgramID, SpecialistID, PaymentSource, IncludeAttendance)

                ' True or False comes straight from Calculate_Multiple.
                Return Json(New With {.result = Success})
            Catch ex As ModelValidation.ModelValidationException

                ' Model validation errors and all other exceptions produce the same JSON shape,
                ' with the exception text in message.
                Return Json(New With {.result = -1, .message = ex.Message})
            Catch ex As Exception

                Return Json(New With {.result = -1, .message = ex.Message})
            End Try

        End Function

        <AcceptVerbs(HttpVerbs.Get)>
        Public Function ShowDetail_Multiple(ByVal DivisionID As Integer, ByVal Startdate As DateTime, ByVal Stopdate As DateTime, ByVal ChildID As Integer?, ByVal ProviderID As Integer?, ByVal ProviderAPID As String, ByVal ProgramID As Integer?, ByVal SpecialistID As Integer?, ByVal IncludeAttendance As Integer) As ActionResult

            ' Any failure still renders _Detail, with an empty list, after posting the error text
            ' through DisplayNotice.
            Try

                ' Missing filters are normalised before the query: a Nothing child, provider,
                ' program or specialist ID becomes 0, and an empty ProviderAPID becomes Nothing.
                Dim Items As List(Of CAREData.ProviderPaymentEntry_Item) = _PPRepository.ReturnDetail_Multiple(DivisionID, Startdate, Stopdate, Utilities.DefaultIfEmpty(ChildID, 0), Utilities.DefaultIfEmpty(ProviderID, 0), Utilities.DefaultIfEmpty(ProviderAPID, Nothing), Utilities.DefaultIfEmpty(ProgramID, 0), Utilities.DefaultIfEmpty(SpecialistID, 0), IncludeAttendance)
                ' The _Detail view receives 2 under the "View" key for this multi-payment listing.
                ViewData("View") = 2
                Return View("_Detail", Items)
            Catch ex As Exception
                DisplayNotice(ex.Message)
                Return View("_Detail", New List(Of CAREData.ProviderPaymentEntry_Item))
            End Try

        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        Function ValidateMultiple(ByVal DivisionID As Integer, ByVal Startdate As DateTime, ByVal Stopdate As DateTime, ByVal ChildID As Integer?, ByVal ProviderID As Integer?, ByVal ProgramID As Integer?, ByVal SpecialistID As Integer?, ByVal IncludeAttendance As Integer) As JsonResult
            ' Runs two separate repository checks on the same filters and returns both integers
            ' together under payfamily and nullSchedExist.
            Dim PayFamily As Integer = _PPRepository.ValidatePayFamily(DivisionID, Startdate, Stopdate, ChildID, ProviderID, ProgramID, SpecialistID, IncludeAttendance)
            Dim Validate As Integer = _PPRepository.ValidateNullscheduleStartDate(DivisionID, Startdate, Stopdate, ChildID, ProviderID, ProgramID, SpecialistID, IncludeAttendance)
            Return Json(New With {.payfamily = PayFamily, .nullSchedExist = Validate}, JsonRequestBehavior.AllowGet)
        End Function
#End Region
#Region "TimeSheetEntry & ScheduleAttendance- RMR Edits"
        ''' <summary>
        ''' Returns defaultPos 2 when the TimeSheetEntryFormDefaultControl system option is exactly
        ''' "txtChildID", and 1 for any other value.
        ''' </summary>
        Public Function DefaultCursorOption() As JsonResult
            ' The database utility needs the underlying EntityConnection, so the Entities
            ' connection is cast to that type.
            Dim Connection As System.Data.Entity.Core.EntityClient.EntityConnection = CType(Me._CAREDataRepository.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection)
            Dim intDefaultOption As Integer = If(CStr(New CAREData.DatabaseUtilities(Connection).GetSystemOption("TimeSheetEntryFormDefaultControl")) = "txtChildID", 2, 1)
            Return Json((New With {.defaultPos = intDefaultOption}), JsonRequestBehavior.AllowGet)
        End Function

        Public Function RMRExcessOption() As JsonResult
            Dim Connection As System.Data.Entity.Core.EntityClient.EntityConnection = CType(Me._CAREDataRepository.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection)
            ' CInt requires the TimeSheetPreventExcessOfMonthlyRMR option to hold a numeric value,
            ' and that value is returned unchanged as option.
            Dim intRMRExcess As Integer = CInt(New CAREData.DatabaseUtilities(Connection).GetSystemOption("TimeSheetPreventExcessOfMonthlyRMR"))
            Return Json((New With {.[option] = intRMRExcess}), JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Reads every value from the posted form by name, so a missing or misnamed field fails
        ''' when it is converted.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)>
        Function ValidateRMR(ByVal entryData As System.Web.Mvc.FormCollection) As JsonResult

            Dim intChildID As Integer = entryData("ChildID")
            Dim intProviderID As Integer = entryData("ProviderID")
            ' Both lookups use FirstOrDefault, and their BirthDate and ProviderTypeID values are
            ' then read directly.
            Dim ChildRecord = _CAREDataRepository.Entities.Children.Where(Function(e) e.ID = intChildID).FirstOrDefault()
            Dim ProviderRecord = _CAREDataRepository.Entities.Providers.Where(Function(e) e.ID = intProviderID).FirstOrDefault()
            ' The child's age is measured at the entry's StartDate rather than today, and it is
            ' passed on as a Single.
            Dim intAge As Decimal = Utilities.CalculateAge(ChildRecord.BirthDate.Value, CDate(entryData("StartDate")))
            ' An empty ScheduleID becomes 0, checkboxes are turned into values by
            ' GetCheckboxValue, and the percent sign is removed from EveningWeekendPercent, so
            ' "15%" is sent as "15".
            Dim strErrorList As List(Of String) = _PPRepository.ValidateRMR(CInt(entryData("ProviderID")), CInt(entryData("ProgramID")), ProviderRecord.ProviderTypeID.Value, entryData("RateTypeID"), entryData("CareTimeID"), CSng(intAge), CDate(entryData("StartDate")), CDate(entryData("StopDate")), CDec(entryData("Rate")), Utilities.GetCheckboxValue(entryData("Weekend")), Utilities.GetCheckboxValue(entryData("Evening")), CInt(Utilities.Nz(Utilities.DefaultIfEmpty(entryData("ScheduleID"), 0), 0)), CInt(entryData("PaymentTypeID")), entryData("EveningWeekendPercent").Replace("%", ""))

            ' The returned list must hold at least three entries: index 0 is the valid flag, 1 is
            ' the warning and 2 is the message.
            Return Json((New With {.RMRValid = strErrorList.Item(0), .RMRWarn = strErrorList.Item(1), .RMRMsg = strErrorList.Item(2)}), JsonRequestBehavior.AllowGet)
        End Function

        Public Function ValidateMonthlyRMR(ByVal childID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date, ByVal stopDate As Date, ByVal intRMRExcess As Integer) As JsonResult
            ' A Nothing child or provider ID is sent as 0, and the first two ArrayList entries
            ' become curTotalRegular and curRMRRegular.
            Dim ChildCareMaxRates As ArrayList = _PPRepository.MonthlyRMRTotals(CInt(Utilities.DefaultIfEmpty(childID, 0)), CInt(Utilities.DefaultIfEmpty(providerID, 0)), startDate, stopDate, intRMRExcess)

            Return Json((New With {.curTotalRegular = ChildCareMaxRates.Item(0), .curRMRRegular = ChildCareMaxRates.Item(1)}), JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Passes the caller's total, RMR limit, excess option and both monthly flags to the
        ''' repository unchanged, and returns only its Boolean.
        ''' </summary>
        Public Function CompareTotalToRMR(ByVal childID As Integer, ByVal providerID As Integer, ByVal startDate As Date, ByVal stopDate As Date, ByVal curTotal As Decimal, ByVal curRMR As Decimal, ByVal intRMRExcess As Integer, Optional ByVal MonthlyRMR As Boolean = False, Optional ByVal OverrideMonthlyRMR As Boolean = False) As JsonResult
            Dim isValid As Boolean = _PPRepository.CompareTotalToRMR(childID, providerID, startDate, stopDate, curTotal, curRMR, intRMRExcess, MonthlyRMR, OverrideMonthlyRMR)
            Return Json(New With {.valid = isValid}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' ValidateInput(False) turns off ASP.NET request validation for this action, so
        ''' markup-like input reaches it without being rejected.
        ''' </summary>
        <ValidateInput(False)>
        Function Attendance(ByVal childID As Integer, ByVal providerID As Integer, ByVal startDate As Date?, ByVal stopDate As Date?, ByVal setDefault As Boolean) As ActionResult
            If _AttRepository Is Nothing Then _AttRepository = _CAREDataRepository.AttendanceEntryRepository()
            'load perm attendance into temp attendance for editing
            If setDefault = True Then
                ' Defaulting has to run before the copy on the next line, so the temporary rows
                ' start from the defaulted permanent attendance.
                _PPRepository.DefaultAttendance(childID, providerID, startDate, stopDate)
            End If
            'copy it to temp whether it's default or not
            _PPRepository.PermToTmpTransfer(childID, providerID, startDate, stopDate)

            ' The listing is read only after the transfer, so it reflects that step.
            Dim attDisplay As List(Of AttendanceHistoryDisplay) = _PPRepository.AttendanceListingDisplay(childID, providerID, startDate, stopDate)
            Dim AlertMsg As String = _PPRepository.GetProviderAlerts(providerID, startDate, stopDate)
            Dim SchedAlertMsg As String = _PPRepository.GetProviderScheduleAlerts(childID, providerID, startDate, stopDate)

            Dim ClassroomList As New List(Of CAREData.Classroom)
            ' Each dropdown list starts with an empty entry so that "no selection" is available
            ' before the real values.
            ClassroomList.Add(New CAREData.Classroom With {.Name = ""})
            ClassroomList.AddRange(_AttRepository.Classrooms(providerID))
            ViewData("Classrooms") = ClassroomList

            Dim AbsenceTypeList As New List(Of CAREData.AbsenceType)
            ' Absence types start with "Not Absent" as ID 0 and marked excused, ahead of the
            ' stored types.
            AbsenceTypeList.Add(New CAREData.AbsenceType With {.ID = 0, .Name = "Not Absent", .Excused = True})
            AbsenceTypeList.AddRange(_AttRepository.AbsenceTypes())
            ViewData("AbsenceTypes") = AbsenceTypeList

            Dim ProgramList As New List(Of CAREData.Program)
            ProgramList.Add(New CAREData.Program With {.Name = ""})
            ProgramList.AddRange(_AttRepository.Programs())
            ViewData("programs") = ProgramList

            Dim RateTypeList As New List(Of CAREData.RateType)
            RateTypeList.Add(New CAREData.RateType With {.Name = ""})
            ' Rate types are sorted by name, while the other lists keep the order the repository
            ' returns.
            RateTypeList.AddRange(_PPRepository.RateTypes().OrderBy(Function(n) n.Name))
            ViewData("RateTypes") = RateTypeList

            ViewData("ChildID") = childID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate
            ' In VB a Nothing string compares equal to "", so a Nothing alert counts as no alert,
            ' and ShowAlerts is 1 when either message has text.
            ViewData("ShowAlerts") = If(AlertMsg <> "" Or SchedAlertMsg <> "", 1, 0)

            Return View("Attendance", attDisplay)

        End Function
        ''' <summary>
        ''' Lists attendance without defaulting or transferring, so it shows whatever the listing
        ''' holds now, rendered as the _Att_Detail partial.
        ''' </summary>
        Function AttendanceListing(ByVal childID As Integer, ByVal providerID As Integer, ByVal startDate As String, ByVal stopDate As String) As ActionResult
            If _AttRepository Is Nothing Then _AttRepository = _CAREDataRepository.AttendanceEntryRepository()
            ' The date strings are converted with CDate, which follows the current culture and
            ' throws on text that cannot be parsed as a date.
            Dim attDisplay As List(Of AttendanceHistoryDisplay) = _PPRepository.AttendanceListingDisplay(childID, providerID, New Date?(CDate(startDate)), New Date?(CDate(stopDate)))

            Dim ClassroomList As New List(Of CAREData.Classroom)
            ClassroomList.Add(New CAREData.Classroom With {.Name = ""})
            ClassroomList.AddRange(_AttRepository.Classrooms(providerID))
            ViewData("Classrooms") = ClassroomList

            Dim AbsenceTypeList As New List(Of CAREData.AbsenceType)
            AbsenceTypeList.Add(New CAREData.AbsenceType With {.ID = 0, .Name = "Not Absent", .Excused = True})
            AbsenceTypeList.AddRange(_AttRepository.AbsenceTypes())
            ViewData("AbsenceTypes") = AbsenceTypeList

            Dim ProgramList As New List(Of CAREData.Program)
            ProgramList.Add(New CAREData.Program With {.Name = ""})
            ProgramList.AddRange(_AttRepository.Programs())
            ViewData("programs") = ProgramList

            Dim RateTypeList As New List(Of CAREData.RateType)
            RateTypeList.Add(New CAREData.RateType With {.Name = ""})
            RateTypeList.AddRange(_PPRepository.RateTypes().OrderBy(Function(n) n.Name))
            ViewData("RateTypes") = RateTypeList

            ViewData("ChildID") = childID
            ViewData("ProviderID") = providerID
            ' The raw date strings are put in ViewData, not the converted dates.
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate

            Return View("_Att_Detail", attDisplay)

        End Function

        ''' <summary>
        ''' Rebuilds one day's row by loading the full listing and picking the entry whose
        ''' TimeSheetEntryAttendance.AttendanceID equals id.
        ''' </summary>
        Function RequeryAttendanceDay(ByVal id As Integer, ByVal childID As Integer, ByVal providerID As Integer, ByVal startDate As Date, ByVal stopdate As Date) As ActionResult
            If _AttRepository Is Nothing Then _AttRepository = _CAREDataRepository.AttendanceEntryRepository()

            Dim item As CAREData.AttendanceHistoryDisplay = _PPRepository.AttendanceListingDisplay(childID, providerID, startDate, stopdate).Find(Function(m) m.TimeSheetEntryAttendance.AttendanceID = id)

            Dim ClassroomList As New List(Of CAREData.Classroom)
            ClassroomList.Add(New CAREData.Classroom With {.Name = ""})
            ClassroomList.AddRange(_AttRepository.Classrooms(providerID))
            ViewData("Classrooms") = ClassroomList

            Dim AbsenceTypeList As New List(Of CAREData.AbsenceType)
            AbsenceTypeList.Add(New CAREData.AbsenceType With {.ID = 0, .Name = "Not Absent", .Excused = True})
            AbsenceTypeList.AddRange(_AttRepository.AbsenceTypes())
            ViewData("AbsenceTypes") = AbsenceTypeList

            Dim ProgramList As New List(Of CAREData.Program)
            ProgramList.Add(New CAREData.Program With {.Name = ""})
            ProgramList.AddRange(_AttRepository.Programs())
            ViewData("programs") = ProgramList

            Dim RateTypeList As New List(Of CAREData.RateType)
            RateTypeList.Add(New CAREData.RateType With {.Name = ""})
            RateTypeList.AddRange(_PPRepository.RateTypes().OrderBy(Function(n) n.Name))
            ViewData("RateTypes") = RateTypeList

            ViewData("ChildID") = childID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopdate

            ' The view model is an anonymous object that pairs the attendance record with its
            ' temporary detail list.
            Return View("_Att_DetailDay", New With {.Attendance = item.TimeSheetEntryAttendance, .AttendanceDetail = item.tmpAttendanceDetailList})

        End Function

#End Region


    End Class

End Namespace
