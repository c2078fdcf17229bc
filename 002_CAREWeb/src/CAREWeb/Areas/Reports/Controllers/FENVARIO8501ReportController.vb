' Drives the FENVARIO8501 report screen. Before every action it registers the form validation
' rules. It fills the criteria form with a default date range covering the previous quarter.
' Posted criteria become stored-procedure parameters plus report-only values, which are set as
' ReportController properties before Preview renders the report. The summary and detail actions
' share SetCriteria for the common filters, and each picks its stored procedure from the
' FENVARIO8501Format system option. Header records (per division and program group) and accounting
' entries (per fiscal year, division and program group) are edited with the same sequence: find or
' create new, bind the form, then Create or Update.
Imports CAREData
Imports CAREData.ModelValidation.Validations
Imports GrapeCity.ActiveReports.Core.Rendering
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers
    ''' <summary>
    ''' Report actions only assign properties inherited from ReportController (Report, Parameters,
    ''' AdditionalParameters, StoredProcedureName and so on) and then return Preview, so each
    ''' property must be set before Preview is called.
    ''' </summary>
    Public Class FENVARIO8501ReportController
        Inherits ReportController

        ''' <summary>
        ''' Set in OnActionExecuting, so it is populated for every action before the action body
        ''' runs.
        ''' </summary>
        Private HeaderRepository As FENVARIO8501ReportHeaderRepository
        Private FENVARIO8501ReportAccountingEntryRepository As FENVARIO8501ReportAccountingEntryRepository

        ''' <summary>
        ''' Runs ahead of every action in this controller, so the repositories, ObjectName and the
        ''' validation rules are in place for each request.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ' The base call comes first, and the repositories are fetched from CAREDataRepository
            ' only after it.
            HeaderRepository = CAREDataRepository.FENVARIO8501ReportHeaderRepository()
            FENVARIO8501ReportAccountingEntryRepository = CAREDataRepository.FENVARIO8501ReportAccountingEntryRepository()

            ObjectName = "FENVARIO8501Report"

            SetSecurityInformation()

            ' StartDate and StopDate each get a date rule, a not-empty rule and a range rule. The
            ' TANF dates get only the date and range rules, so they may be left blank.
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDate("TANFStartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("TANFStopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("TANFStartDate", "TANFStopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter a stop date."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("AgencyOwnedCenter", "You must select an agency owned center filter."))

            ' Hands the same rule set to the view so the browser can check the form before
            ' posting. SaveHeader replaces this entry with an empty list.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        ''' <summary>
        ''' Prepares the criteria form: it checks report rights, computes the default date range,
        ''' and passes the lock-fields rights and the format option to the view.
        ''' </summary>
        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                ' The 'today' date filter should default to the appropriate quarter based on today's date.
                Dim year As Integer = DatePart(DateInterval.Year, Date.Today)
                Dim StartDate As Date? = Nothing
                Dim StopDate As Date? = Nothing
                ' Each case picks the whole quarter before the one containing today, so the
                ' default range always ends before today. For example, a month of 5 gives January
                ' 1 to March 31 of the same year, and a month of 2 wraps back to October 1 to
                ' December 31 of the previous year.
                Select Case DatePart(DateInterval.Month, Date.Today)
                    Case 1, 2, 3 ' Jan 1 thru Mar 31 should display previous year's Q4 (this is for backwards compatibility with users who work during the year being filtered).
                        StartDate = DateSerial(year - 1, 10, 1) ' October 1 of previous year
                        StopDate = DateSerial(year - 1, 12, 31) ' December 31 of previous year
                    Case 4, 5, 6 ' Apr 1 thru Jun 30
                        StartDate = DateSerial(year, 1, 1) ' January 1 of current year
                        StopDate = DateSerial(year, 3, 31) ' March 31 of current year
                    Case 7, 8, 9 ' Jul 1 thru Sep 30
                        StartDate = DateSerial(year, 4, 1) ' April 1 of current year
                        StopDate = DateSerial(year, 6, 30) ' June 30 of current year
                    Case 10, 11, 12 ' Oct 1 thru Dec 31
                        StartDate = DateSerial(year, 7, 1) ' July 1 of current year
                        StopDate = DateSerial(year, 9, 30) ' September 30 of current year
                End Select
                ViewData("StartDate") = StartDate
                ViewData("StopDate") = StopDate

                ' The rights on this security object are passed to the view, which decides whether
                ' the lock-fields option can be used.
                Dim LockFamilySecurityObj = CAREDataRepository.SecurityRepository.FindObjectRights("FENVARIO8501ReportLockFields")
                Dim Format = CAREDataRepository.GetSystemOption("FENVARIO8501Format")

                ViewData("LockFamilySecurityObj") = LockFamilySecurityObj
                ViewData("Format") = Format

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>
        ''' Builds the summary report. It takes the shared criteria, adds the data-source option and
        ''' the lock flag, chooses the procedure and format flags, and loads the header values
        ''' printed on the report.
        ''' </summary>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Dim sqlparams As List(Of SqlClient.SqlParameter) = SetCriteria(form)
            ' An empty DataSource value is sent as False rather than a number.
            sqlparams.Add(New SqlClient.SqlParameter("@criOption", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DataSource"), 2), False)))
            sqlparams.Add(New SqlClient.SqlParameter("@criLockData", Utilities.GetCheckboxValue(form("LockFields"))))

            'Format 2,3,4 reflects SanMateo Version which requires the  _SanFransico / _RenroRio or _SanMateo flag for the stored procedure to
            'correctly format the data
            Dim blnSanMateo As Boolean = False
            Dim blnSanFransico As Boolean = False
            Dim blnRenroRio As Boolean = False
            Dim Format = CAREDataRepository.GetSystemOption("FENVARIO8501Format")

            StoredProcedureName = "srptFENVARIO8501"

            ' Formats 2, 3 and 4 all use the SanMateo procedure and set exactly one flag. For
            ' example, Format 3 sets only blnSanFransico. Any other format keeps srptFENVARIO8501
            ' with all three flags False.
            If Format = 2 Or Format = 3 Or Format = 4 Then
                If Format = 2 Then
                    blnSanMateo = True
                ElseIf Format = 3 Then
                    blnSanFransico = True
                Else
                    blnRenroRio = True
                End If
                StoredProcedureName = "srptFENVARIO8501_SanMateo"
            End If

            ' When no header is stored for this division and program group, the object from
            ' HeaderRepository.New supplies the header values, so the report always receives the
            ' five header fields.
            Dim header = HeaderRepository.FindByprogramgroup(CInt(form("DivisionID")), CInt(form("ProgramGroupID")))
            If IsNothing(header) Then
                header = HeaderRepository.[New](CInt(form("DivisionID")), CInt(form("ProgramGroupID")))
            End If
            ' These underscore-named values go to the report through AdditionalParameters,
            ' separate from the @cri parameters sent to the stored procedure.
            Dim headerInfo As New List(Of SqlClient.SqlParameter)
            headerInfo.Add(New SqlClient.SqlParameter("_SanMateo", blnSanMateo))
            headerInfo.Add(New SqlClient.SqlParameter("_SanFransico", blnSanFransico))
            headerInfo.Add(New SqlClient.SqlParameter("_RenroRio", blnRenroRio))
            headerInfo.Add(New SqlClient.SqlParameter("_AgencyName", header.AgencyName))
            headerInfo.Add(New SqlClient.SqlParameter("_County", header.County))
            headerInfo.Add(New SqlClient.SqlParameter("_VendorCode", header.VendorCode))
            headerInfo.Add(New SqlClient.SqlParameter("_FENVARIOAnalyst", header.FENVARIOAnalyst))
            headerInfo.Add(New SqlClient.SqlParameter("_ContractNumber", header.ContractNumber))


            Report = New FENVARIO8501Report()
            CriteriaData = form
            Parameters = sqlparams.ToArray()
            AdditionalParameters = headerInfo.ToArray()
            FileName = "FENVARIO8501Report"
            Timeout = 4800
            RunOnReportServer = True

            'Check for excel export and send appropriately
            If form("isExcelExport") IsNot Nothing Then
                Dim values = form("isExcelExport").ToString().Split(",")
                If values(0) = 1 Then ' Complete
                    Return Preview(True, values(0), True)
                ElseIf values(0) = 2 Then ' Detail Only
                    Return Preview(True, values(0))
                End If
            Else
                ' With no export requested, the report is rendered as a normal preview.
                Return Preview()
            End If
        End Function

        ''' <summary>
        ''' Creates the eight filter parameters shared by the summary and detail reports. Both
        ''' callers append their own parameters after these, so this list always comes first. Empty
        ''' dates become DBNull, and empty division, agency-owned-center, program group, program,
        ''' provider and classroom values become 0.
        ''' </summary>
        Public Function SetCriteria(ByVal form As FormCollection) As List(Of SqlClient.SqlParameter)
            Dim sqlParams As New List(Of SqlClient.SqlParameter)
            sqlParams.Add(New SqlClient.SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), 31), DBNull.Value)))
            sqlParams.Add(New SqlClient.SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), 31), DBNull.Value)))
            sqlParams.Add(New SqlClient.SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), 8), 0)))
            sqlParams.Add(New SqlClient.SqlParameter("@criAgencyOwnedCenter", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("AgencyOwnedCenter"), 8), 0)))
            sqlParams.Add(New SqlClient.SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), 8), 0)))
            sqlParams.Add(New SqlClient.SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), 8), 0)))
            sqlParams.Add(New SqlClient.SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), 8), 0)))
            sqlParams.Add(New SqlClient.SqlParameter("@criClassroomID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ClassroomID"), 8), 0)))
            Return sqlParams
        End Function

        ''' <summary>
        ''' Builds the detail listing. It adds child, certification, sort and grouping filters to
        ''' the shared criteria, then picks an enrollment or attendance procedure based on
        ''' DataSource.
        ''' </summary>
        Function DisplayDetailReport(ByVal form As FormCollection) As ActionResult
            Dim sqlParams As List(Of SqlClient.SqlParameter) = SetCriteria(form)
            sqlParams.Add(New SqlClient.SqlParameter("@criChildID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ChildID"), 8), 0)))
            ' When Certified is empty it defaults to 2 rather than 0; the TANF filter below uses
            ' the same default.
            sqlParams.Add(New SqlClient.SqlParameter("@criCertified", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("Certified"), 8), 2)))
            sqlParams.Add(New SqlClient.SqlParameter("@criSortChildBy", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SortBy"), 8), 0)))
            sqlParams.Add(New SqlClient.SqlParameter("@criGroupByClassroom", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("GroupByClassroom"), 8), 0)))
            sqlParams.Add(New SqlClient.SqlParameter("@criGroupAsMainReport", Utilities.GetCheckboxValue(form("GroupAsMainReport"))))

            Dim DataSource = ""
            ' Only format 2 switches this report to the SanMateo procedures. Formats 3 and 4,
            ' which use the SanMateo procedure in DisplayReport, fall back to the standard
            ' procedures here.
            Dim blnSanMateo As Boolean = CAREDataRepository.GetSystemOption("FENVARIO8501Format") = 2

            ' Any DataSource value other than Enrollment, including Attendance, takes the
            ' attendance branch. Both branches add the same TANF parameters and differ only in the
            ' DataSource label and the procedure name.
            If Convert.ToByte(form("DataSource")) = FENVARIO8501ReportDataSource.Enrollment Then
                DataSource = "Enrollment"
                sqlParams.Add(New SqlClient.SqlParameter("@criTANF", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("TANF"), 8), 2)))
                sqlParams.Add(New SqlClient.SqlParameter("@criTANFStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("TANFStartDate"), 4), DBNull.Value)))
                sqlParams.Add(New SqlClient.SqlParameter("@criTANFStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("TANFStopDate"), 4), DBNull.Value)))

                If blnSanMateo = True Then
                    StoredProcedureName = "srptEnrollment_8501_SanMateo"
                Else
                    StoredProcedureName = "srptEnrollment_8501"
                End If
            Else
                DataSource = "Attendance"
                sqlParams.Add(New SqlClient.SqlParameter("@criTANF", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("TANF"), 8), 2)))
                sqlParams.Add(New SqlClient.SqlParameter("@criTANFStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("TANFStartDate"), 4), DBNull.Value)))
                sqlParams.Add(New SqlClient.SqlParameter("@criTANFStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("TANFStopDate"), 4), DBNull.Value)))

                If blnSanMateo = True Then
                    StoredProcedureName = "srptAttendance_8501_SanMateo"
                Else
                    StoredProcedureName = "srptAttendance_8501"
                End If
            End If

            Dim detailParams As New List(Of SqlClient.SqlParameter)
            detailParams.Add(New SqlClient.SqlParameter("_ReportName", "8501"))
            ' Unlike @criGroupByClassroom, which goes through FixDataType with a default of 0,
            ' this value passes the posted GroupByClassroom string unchanged.
            detailParams.Add(New SqlClient.SqlParameter("_GroupByClassroom", form("GroupByClassroom")))
            detailParams.Add(New SqlClient.SqlParameter("_GroupAsMain", Utilities.GetCheckboxValue(form("GroupAsMainReport"))))
            detailParams.Add(New SqlClient.SqlParameter("_DataSource", DataSource))
            detailParams.Add(New SqlClient.SqlParameter("_Summary", Utilities.GetCheckboxValue(form("Summary"))))
            detailParams.Add(New SqlClient.SqlParameter("_ShowCriteria", Utilities.GetCheckboxValue(form("ShowCriteria"))))
            ' The adjustment-factor display is controlled by a system option converted to Boolean,
            ' not by a form field.
            detailParams.Add(New SqlClient.SqlParameter("_DisplayAdjustmentFactors", CBool(CAREDataRepository.GetSystemOption("DisplayAdjustmentFactors8501Detail"))))

            Report = New AttendanceFiscalReport_Detail()
            CriteriaData = form
            Parameters = sqlParams.ToArray()
            AdditionalParameters = detailParams.ToArray()
            FileName = "FENVARIO8501DetailListingReport"
            Timeout = 3600
            RunOnReportServer = True
            Return Preview()
        End Function

        ''' <summary>
        ''' Shows the Detail view with the signed-in user's name; the posted form is not used.
        ''' </summary>
        Function Detail(ByVal form As FormCollection) As ActionResult
            ViewData("UserName") = User.Identity.Name
            Return View("Detail")
        End Function

        ''' <summary>
        ''' id is the division ID, matched with programgroupID to find the header. Every path sets
        ''' ProgramGroupID in ViewData, including the error paths that return a blank header, so the
        ''' Header form always gets that value.
        ''' </summary>
        Function ModifyHeader(ByVal id As Integer, ByVal programgroupID As Integer) As ActionResult
            Try
                Dim header = HeaderRepository.FindByprogramgroup(id, programgroupID)
                If IsNothing(header) Then
                    header = HeaderRepository.[New](id, programgroupID)
                End If
                ViewData("ProgramGroupID") = programgroupID
                Return View("Header", header)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, HeaderRepository)
                ViewData("ProgramGroupID") = programgroupID
                Return View("Header", New FENVARIO8501ReportHeader)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                ViewData("ProgramGroupID") = programgroupID
                Return View("Header", New FENVARIO8501ReportHeader)
            End Try
        End Function

        ''' <summary>
        ''' Saves the header for division id and the posted ProgramGroupID. It finds or creates the
        ''' record, binds the posted fields, and then calls Create or Update according to isNew.
        ''' </summary>
        Function SaveHeader(ByVal id As Long, ByVal formData As FormCollection) As ActionResult
            Dim isNew = False
            Dim validations As New List(Of ModelValidation.ValidationBase)
            ' Replaces the rule set from OnActionExecuting with an empty list, so the Header view
            ' receives no client-side rules.
            ViewData("ClientSideValidations") = validations

            Dim current As FENVARIO8501ReportHeader
            Try
                ' An id outside the Integer range makes CInt throw, which the general handler
                ' below turns into an ErrorSummary message.
                current = HeaderRepository.FindByprogramgroup(CInt(id), CInt(formData("ProgramGroupID")))
                If IsNothing(current) Then
                    current = HeaderRepository.[New](CInt(id), CInt(formData("ProgramGroupID")))
                    isNew = True
                End If
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, HeaderRepository)
                Return View("Header", New FENVARIO8501ReportHeader)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("Header", New FENVARIO8501ReportHeader)
            End Try

            ' Binding happens outside the lookup Try, so a failed lookup returns before current is
            ' used.
            Dim success = UpdateHeaderInformation(formData, current)

            If success Then
                Try
                    If isNew Then
                        HeaderRepository.Create(current)
                    Else
                        HeaderRepository.Update(current)
                    End If
                    Return View("Header", current)
                Catch ex As ModelValidation.ModelValidationException
                    ProcessValidationErrors(ex, HeaderRepository)
                    Return View("Header", current)
                Catch ex As Exception
                    ViewData("ErrorSummary") = ex.Message
                    Return View("Header", current)
                End Try
            Else
                'There was errors when updating the record so return a message and send the record back to the view
                ModelState.AddModelError("message", "There was an error updating the header information.  Please review the errors below.")
                Return View("Header", current)
            End If
        End Function

        ''' <summary>
        ''' Binds only the five listed header fields, so posted values cannot change any other
        ''' property of the header (such as its division or program group). Returns False when
        ''' binding or validation fails.
        ''' </summary>
        Private Function UpdateHeaderInformation(ByVal formData As FormCollection, ByRef headerRecord As FENVARIO8501ReportHeader) As Boolean
            Dim success = TryUpdateModel(headerRecord, New String() {"AgencyName", "County", "VendorCode", "FENVARIOAnalyst", "ContractNumber"}, formData.ToValueProvider())
            Return success
        End Function

        ''' <summary>
        ''' Loads the accounting entry for the fiscal year that CalculateFiscalYear derives from the
        ''' report dates. ParentId and ProgramGroupID are set before the Try, so the error views
        ''' also receive them.
        ''' </summary>
        Function AccountingEntry(ByVal DivisionID As Integer, ByVal StartDate As Date, ByVal StopDate As Date, ByVal ProgramGroupID As Integer) As ActionResult
            ViewData("ParentId") = DivisionID
            ViewData("ProgramGroupID") = ProgramGroupID
            Try
                Dim FiscalYear = CAREData.Utilities.CalculateFiscalYear(StartDate, StopDate)
                ViewData("FiscalYear") = FiscalYear
                Dim account = FENVARIO8501ReportAccountingEntryRepository.FindByFiscalProgramGroup(FiscalYear, DivisionID, ProgramGroupID)
                ' A new entry is given its division, fiscal year and program group, so saving it
                ' creates the record for the same keys that this lookup used.
                If IsNothing(account) Then
                    account = FENVARIO8501ReportAccountingEntryRepository.[New]()
                    account.DivisionID = DivisionID
                    account.FiscalYear = FiscalYear
                    account.ProgramGroupID = ProgramGroupID
                End If
                Return View(account)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                Return View(FENVARIO8501ReportAccountingEntryRepository.[New])
            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                Return View(FENVARIO8501ReportAccountingEntryRepository.[New])
            End Try
        End Function

        ''' <summary>
        ''' Saves the accounting entry for division id. The fiscal year and program group come from
        ''' the posted form, the percentage is normalised first, and the record is then found or
        ''' created, bound and saved.
        ''' </summary>
        Function SaveAccounting(ByVal id As Integer, ByVal formData As FormCollection) As ActionResult
            Dim isNew = False

            'Percent values
            Dim indirectPercent As Decimal
            If Not formData("SectionIVIndirectCostsPercentage") Is Nothing And formData("SectionIVIndirectCostsPercentage") <> "" Then
                ' A non-numeric value is left as posted, so binding below fails, and the message says why.
                If Decimal.TryParse(formData("SectionIVIndirectCostsPercentage").Replace("%", ""), indirectPercent) Then
                    formData("SectionIVIndirectCostsPercentage") = indirectPercent / 100
                Else
                    ViewData("ErrorSummary") = "A valid indirect costs percentage is required."
                End If
            End If

            Dim accounting As FENVARIO8501ReportAccountingEntry
            Try
                accounting = FENVARIO8501ReportAccountingEntryRepository.FindByFiscalProgramGroup(formData("FiscalYear"), id, formData("ProgramGroupID"))
                If IsNothing(accounting) Then
                    ' Unlike AccountingEntry, this path passes only id to New; the other fields
                    ' are expected to come from the bind below.
                    accounting = FENVARIO8501ReportAccountingEntryRepository.[New](id)
                    isNew = True
                End If
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, HeaderRepository)
                Return View("AccountingEntry", New FENVARIO8501ReportAccountingEntry)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("AccountingEntry", New FENVARIO8501ReportAccountingEntry)
            End Try

            ' There is no include list here, so every entry property with a matching form key is
            ' bound.
            Dim success = TryUpdateModel(accounting, formData.ToValueProvider())

            If success Then
                Try
                    If isNew Then
                        FENVARIO8501ReportAccountingEntryRepository.Create(accounting)
                    Else
                        FENVARIO8501ReportAccountingEntryRepository.Update(accounting)
                    End If
                    Return View("AccountingEntry", accounting)
                Catch ex As ModelValidation.ModelValidationException
                    ProcessValidationErrors(ex, HeaderRepository)
                    Return View("AccountingEntry", accounting)
                Catch ex As Exception
                    ViewData("ErrorSummary") = ex.Message
                    Return View("AccountingEntry", accounting)
                End Try
            Else
                'There was errors when updating the record so return a message and send the record back to the view
                ModelState.AddModelError("message", "There was an error updating the accounting information.  Please review the errors below.")
                Return View("AccountingEntry", accounting)
            End If
        End Function

    End Class
End Namespace
