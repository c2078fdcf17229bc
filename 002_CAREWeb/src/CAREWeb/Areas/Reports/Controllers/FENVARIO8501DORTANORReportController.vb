' Serves the 8501 DORTANOR report screens: a criteria page, a summary report, a detail listing,
' and forms that edit a header record per division and program group and an accounting entry per
' fiscal year, division and program group. OnActionExecuting runs before every action. It creates
' the two repositories held in fields and registers the criteria validations, so each action can
' rely on both being set. The report actions turn posted form values into SqlParameter lists and
' pick a stored procedure from the FENVARIO8501Format system option and the posted data source.
' They then fill the inherited Report, Parameters, AdditionalParameters and timing properties and
' hand off to Preview. The header and accounting actions look up an existing record, build one
' with New when none is found, bind posted fields onto it, and call Create or Update depending on
' which path produced the record.
Imports System.Web.Mvc
Imports CAREData
Imports System.Linq
Imports System.Collections.Generic
Imports CAREWeb.Utilities
Imports System.Web
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports System.Data.SqlClient
Imports System.Web.UI.WebControls
Imports System.Web.UI

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FENVARIO8501DORTANORReportController
        Inherits ReportController

        ''' <summary>
        ''' Both repositories are assigned in OnActionExecuting on every request, so they are only
        ''' valid inside actions and never carry over between requests.
        ''' </summary>
        Dim HeaderRepository As FENVARIO8501DORTANORReportHeaderRepository
        Dim FENVARIO8501DORTANORReportAccountingEntryRepository As FENVARIO8501DORTANORReportAccountingEntryRepository

        ''' <summary>
        ''' The validator's rule list is filled before ClientSideValidations is read at the end, so
        ''' the view receives every rule registered here.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            HeaderRepository = CAREDataRepository.FENVARIO8501DORTANORReportHeaderRepository()
            FENVARIO8501DORTANORReportAccountingEntryRepository = CAREDataRepository.FENVARIO8501DORTANORReportAccountingEntryRepository

            ObjectName = "FENVARIO8501DORTANORReport"

            SetSecurityInformation()

            'Validate criteria
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
            ' Unlike StartDate and StopDate, the TANF date pair has no ValidateNotEmpty rule, only
            ' format and range checks.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("TANFStartDate", "A valid start date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("TANFStopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("TANFStartDate", "TANFStopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("AgencyOwnedCenter", "You must select an agency owned center filter."))

            ' Actions that post other forms can overwrite this entry; SaveHeader replaces it with
            ' its own empty list.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                ' The security check sits inside the Try, so a ModelValidationException it raises
                ' is caught below and shows the Error view instead of the criteria page.
                CAREDataRepository.CheckSecurityRightsReport()

                ' The default dates are the last complete calendar quarter before today. Run in
                ' February of year Y, month 2 picks 1 Oct to 31 Dec of Y-1. Run in August of Y,
                ' month 8 picks 1 Apr to 30 Jun of Y.
                Dim TimePeriod As Integer = DatePart(DateInterval.Year, Date.Today)
                Dim StartDate As Date? = Nothing
                Dim StopDate As Date? = Nothing
                Select Case DatePart(DateInterval.Month, Date.Today)
                    Case 1, 2, 3    'Jan-Mar
                        StartDate = DateSerial(TimePeriod - 1, 10, 1)
                        StopDate = DateSerial(TimePeriod - 1, 12, 31)
                    Case 4, 5, 6    ' Apr-Jun
                        StartDate = DateSerial(TimePeriod, 1, 1)
                        StopDate = DateSerial(TimePeriod, 3, 31)
                    Case 7, 8, 9    'Jul-Sep
                        StartDate = DateSerial(TimePeriod, 4, 1)
                        StopDate = DateSerial(TimePeriod, 6, 30)
                    Case 10, 11, 12 'Oct-Dec
                        StartDate = DateSerial(TimePeriod, 7, 1)
                        StopDate = DateSerial(TimePeriod, 9, 30)
                End Select

                ViewData("StartDate") = StartDate
                ViewData("StopDate") = StopDate

                ' The same FENVARIO8501Format option read here for the view also decides the
                ' stored procedure when DisplayReport is posted.
                Dim LockFamilySecurityObj As SecurityRight = CAREDataRepository.SecurityRepository.FindObjectRights("FENVARIO8501ReportLockFields")
                Dim ReportFormat As Integer = CAREDataRepository.GetSystemOption("FENVARIO8501Format")

                ViewData("LockFamilySecurityObj") = LockFamilySecurityObj
                ViewData("Format") = ReportFormat
                Return View()

            Catch ModelValidationExc As ModelValidation.ModelValidationException
                ProcessValidationErrors(ModelValidationExc, CAREDataRepository)
                DisplayNotice(ModelValidationExc.Message)
                Return View("Error")
            End Try

        End Function


        <HttpPost>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Dim criteriaList As List(Of SqlClient.SqlParameter) = SetCriteria(form)
            criteriaList.Add(New SqlParameter("@criOption", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.Bit), False)))
            criteriaList.Add(New SqlParameter("@criLockData", GetCheckboxValue(form("LockFields"))))

            ' All three flags start False, so for any format other than 2, 3 or 4 the report
            ' receives three false flags.
            Dim SanMateo As Boolean = False
            Dim SanFransico As Boolean = False
            Dim RenroRio As Boolean = False

            ' Kept as Object, so the comparisons below are late-bound. If the option comes back as
            ' the string "3", it still equals 3.
            Dim ReportFormat As Object = CAREDataRepository.GetSystemOption("FENVARIO8501Format")
            StoredProcedureName = "srptFENVARIO8501DORTANOR"
            ' Formats 2, 3 and 4 all run the _SanMateo procedure. The three flags passed to the
            ' report tell it which variant to render, and at most one of them is true. Any other
            ' format uses srptFENVARIO8501DORTANOR.
            If ReportFormat = 2 Or ReportFormat = 3 Or ReportFormat = 4 Then
                If ReportFormat = 2 Then
                    SanMateo = True
                ElseIf ReportFormat = 3 Then
                    SanFransico = True
                Else
                    RenroRio = True
                End If
                StoredProcedureName = "srptFENVARIO8501DORTANOR_SanMateo"
            End If


            ' The header is keyed by the division and program group taken straight from the form.
            ' When none is stored, New supplies one, so the five header parameters below still
            ' have a record to read from.
            Dim Header As FENVARIO8501DORTANORReportHeader = HeaderRepository.FindbyProgramGroup(form("DivisionID"), form("ProgramGroupID"))
            If IsNothing(Header) Then
                Header = HeaderRepository.[New](form("DivisionID"), form("ProgramGroupID"))
            End If

            ' These names carry no @ prefix and go to AdditionalParameters, while criteriaList
            ' goes to Parameters.
            Dim criteriaGenericList As New List(Of SqlClient.SqlParameter)

            criteriaGenericList.Add(New SqlParameter("_SanMateo", SanMateo))
            criteriaGenericList.Add(New SqlParameter("_SanFransico", SanFransico))
            criteriaGenericList.Add(New SqlParameter("_RenroRio", RenroRio))
            criteriaGenericList.Add(New SqlParameter("_AgencyName", Header.AgencyName))
            criteriaGenericList.Add(New SqlParameter("_County", Header.County))
            criteriaGenericList.Add(New SqlParameter("_VendorCode", Header.VendorCode))
            criteriaGenericList.Add(New SqlParameter("_FENVARIOAnalyst", Header.FENVARIOAnalyst))
            criteriaGenericList.Add(New SqlParameter("_ContractNumber", Header.ContractNumber))

            Report = New FENVARIO8501DORTANORReport()
            CriteriaData = form
            Parameters = criteriaList.ToArray
            AdditionalParameters = criteriaGenericList.ToArray

            FileName = "FENVARIO8501DORTANORReport"
            Timeout = 4800
            RunOnReportServer = True

            ' The field can post several comma-joined values, so only the first is checked. "1"
            ' calls Preview(True, 1, True), "2" calls Preview(True, 2, False), and with no field
            ' at all Preview(False, 0, False) runs.
            If form("isExcelExport") IsNot Nothing Then
                Dim formvar As String() = form("isExcelExport").ToString().Split(","c)
                If (formvar(0) = 1) Then
                    Return Preview(True, formvar(0), True)
                ElseIf (formvar(0) = 2) Then
                    Return Preview(True, formvar(0), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If

        End Function

        ''' <summary>
        ''' Shared by both report actions, so any parameter added here reaches every procedure
        ''' either of them selects. Each value goes through FixDataType with its target SQL type.
        ''' DefaultIfEmpty is given DBNull.Value for the two dates and 0 for every ID.
        ''' </summary>
        Function SetCriteria(ByVal form As FormCollection) As List(Of SqlClient.SqlParameter)

            Dim criteriaList As New List(Of SqlClient.SqlParameter)
            criteriaList.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            criteriaList.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            criteriaList.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            criteriaList.Add(New SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.Int), 0)))
            criteriaList.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            criteriaList.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            criteriaList.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            criteriaList.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))

            Return criteriaList
        End Function

        ''' <summary>
        ''' Detail listing. It extends the shared criteria with child, certification, sort and
        ''' grouping values, then adds the TANF parameters and picks one of four procedures by data
        ''' source and format.
        ''' </summary>
        <HttpPost>
        Function DisplayDetailReport(ByVal form As FormCollection) As ActionResult

            Dim criteriaList As List(Of SqlClient.SqlParameter) = SetCriteria(form)
            criteriaList.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
            ' Certified, and the TANF values further down, are given 2 as their DefaultIfEmpty
            ' value, where the ID criteria get 0.
            criteriaList.Add(New SqlParameter("@criCertified", DefaultIfEmpty(FixDataType(form("Certified"), SqlDbType.Int), 2)))
            criteriaList.Add(New SqlParameter("@criSortChildBy", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.Int), 0)))
            criteriaList.Add(New SqlParameter("@criGroupByClassroom", DefaultIfEmpty(FixDataType(form("GroupByClassroom"), SqlDbType.Int), 0)))
            criteriaList.Add(New SqlParameter("@criGroupAsMainReport", GetCheckboxValue(form("GroupAsMainReport"))))

            Dim dataSource As String = ""
            ' Only format 2 selects the _SanMateo detail procedures. Formats 3 and 4, which
            ' DisplayReport routes to the _SanMateo summary procedure, use the plain detail
            ' procedures here.
            Dim SanMateo As Boolean = CAREDataRepository.GetSystemOption("FENVARIO8501Format") = 2

            ' Convert.ToByte returns 0 for a null string, so a missing DataSource picks
            ' Enrollment. Any other value from 1 to 255 picks Attendance, and a non-numeric or
            ' out-of-range value throws. Both branches add the same three TANF parameters; only
            ' the procedure name and the dataSource label differ.
            If Convert.ToByte(form("DataSource")) = 0 Then
                dataSource = "Enrollment"
                criteriaList.Add(New SqlParameter("@criTANF", DefaultIfEmpty(FixDataType(form("TANF"), SqlDbType.Int), 2)))
                criteriaList.Add(New SqlParameter("@criTANFStartDate", DefaultIfEmpty(FixDataType(form("TANFStartDate"), SqlDbType.DateTime), DBNull.Value)))
                criteriaList.Add(New SqlParameter("@criTANFStopDate", DefaultIfEmpty(FixDataType(form("TANFStopDate"), SqlDbType.DateTime), DBNull.Value)))
                If SanMateo Then
                    StoredProcedureName = "srptEnrollment_8501DORTANOR_SanMateo"
                Else
                    StoredProcedureName = "srptEnrollment_8501DORTANOR"
                End If
            Else
                dataSource = "Attendance"
                criteriaList.Add(New SqlParameter("@criTANF", DefaultIfEmpty(FixDataType(form("TANF"), SqlDbType.Int), 2)))
                criteriaList.Add(New SqlParameter("@criTANFStartDate", DefaultIfEmpty(FixDataType(form("TANFStartDate"), SqlDbType.DateTime), DBNull.Value)))
                criteriaList.Add(New SqlParameter("@criTANFStopDate", DefaultIfEmpty(FixDataType(form("TANFStopDate"), SqlDbType.DateTime), DBNull.Value)))
                If SanMateo Then
                    StoredProcedureName = "srptAttendance_8501DORTANOR_SanMateo"
                Else
                    StoredProcedureName = "srptAttendance_8501DORTANOR"
                End If
            End If

            Dim additionalCriteriaList As New List(Of SqlClient.SqlParameter)
            additionalCriteriaList.Add(New SqlParameter("_ReportName", "8501"))
            ' This passes the raw form string, while @criGroupByClassroom above passes the value
            ' converted to an integer.
            additionalCriteriaList.Add(New SqlParameter("_GroupByClassroom", form("GroupByClassroom")))
            additionalCriteriaList.Add(New SqlParameter("_GroupAsMain", GetCheckboxValue(form("GroupAsMainReport"))))
            additionalCriteriaList.Add(New SqlParameter("_DataSource", dataSource))
            additionalCriteriaList.Add(New SqlParameter("_Summary", GetCheckboxValue(form("Summary"))))
            additionalCriteriaList.Add(New SqlParameter("_ShowCriteria", GetCheckboxValue(form("ShowCriteria"))))
            ' CBool throws here if the system option's value cannot be converted to Boolean.
            additionalCriteriaList.Add(New SqlParameter("_DisplayAdjustmentFactors", CBool(CAREDataRepository.GetSystemOption("DisplayAdjustmentFactors8501Detail"))))

            Report = New AttendanceFiscal_DORTANOR_Report_Detail()
            CriteriaData = form
            Parameters = criteriaList.ToArray
            AdditionalParameters = additionalCriteriaList.ToArray

            FileName = "FENVARIO8501DORTANORDetailListingReport"
            Timeout = 3600
            RunOnReportServer = True

            ' The detail listing always previews with the export arguments off, because
            ' isExcelExport is not read in this action.
            Return Preview(False, 0, False)

        End Function


        ''' <summary>
        ''' This only renders the Detail view with the signed-in user's name; the posted form values
        ''' are not used.
        ''' </summary>
        <HttpPost>
        Function Detail(ByVal form As FormCollection) As ActionResult
            ViewData("UserName") = User.Identity.Name

            Return View("Detail")
        End Function

#Region "   Header  "
        ''' <summary>
        ''' id is the division, matching how DisplayReport passes DivisionID to FindbyProgramGroup.
        ''' ProgramGroupID is put in ViewData before the Try, so the view has it on the error path
        ''' too.
        ''' </summary>
        Function ModifyHeader(ByVal id As Integer, ByVal ProgramGroupID As Integer) As ActionResult
            ViewData("ProgramGroupID") = ProgramGroupID
            Try
                Dim headerRecord As FENVARIO8501DORTANORReportHeader = HeaderRepository.FindbyProgramGroup(id, ProgramGroupID)
                If IsNothing(headerRecord) Then
                    headerRecord = HeaderRepository.[New](id, ProgramGroupID)
                End If

                Return View("Header", headerRecord)
            Catch ex As Exception
                ' Any failure while loading shows an empty header form with the error message rather than an error page.
                ViewData("ErrorSummary") = ex.Message
                Return View("Header", New FENVARIO8501DORTANORReportHeader)
            End Try

        End Function

        ''' <summary>
        ''' id is the division. createNew records whether the record came from New, and after
        ''' binding it decides between Create and Update.
        ''' </summary>
        <HttpPost>
        Function SaveHeader(ByVal id As Long, ByVal formData As FormCollection) As ActionResult

            Dim createNew As Boolean = False
            ' This empty list replaces the ClientSideValidations stored in OnActionExecuting, so
            ' the header view gets none of the report criteria rules.
            Dim ClientSideValidations As New List(Of ModelValidation.ValidationBase)
            ViewData("ClientSideValidations") = ClientSideValidations

            Dim headerRecord As FENVARIO8501DORTANORReportHeader
            Try
                headerRecord = HeaderRepository.FindbyProgramGroup(id, formData("ProgramGroupID"))
                If IsNothing(headerRecord) Then
                    headerRecord = HeaderRepository.[New](id, formData("ProgramGroupID"))
                    createNew = True
                End If
            Catch ModelValidationExc As ModelValidation.ModelValidationException
                ProcessValidationErrors(ModelValidationExc, HeaderRepository)
                Return View("Header", New FENVARIO8501DORTANORReportHeader)
            Catch ee As Exception
                ViewData("ErrorSummary") = ee.Message
                Return View("Header", New FENVARIO8501DORTANORReportHeader)
            End Try
            ' If binding fails, nothing is saved and the record is shown again with a general
            ' model error.
            If UpdateHeaderInformation(formData, headerRecord) Then
                Try
                    If createNew Then
                        HeaderRepository.Create(headerRecord)
                    Else
                        HeaderRepository.Update(headerRecord)
                    End If

                    Return View("Header", headerRecord)
                Catch ModelValidationExc As ModelValidation.ModelValidationException
                    ProcessValidationErrors(ModelValidationExc, HeaderRepository)
                    Return View("Header", headerRecord)
                Catch ee As Exception
                    ViewData("ErrorSummary") = ee.Message
                    Return View("Header", headerRecord)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error updating the header information.  Please review the errors below.")
                Return View("Header", headerRecord)
            End If

        End Function

        ''' <summary>
        ''' Only these five properties are bound, so posted values such as DivisionID or
        ''' ProgramGroupID cannot change which division or group the header belongs to.
        ''' </summary>
        Private Function UpdateHeaderInformation(ByVal formData As FormCollection, ByRef headerRecord As FENVARIO8501DORTANORReportHeader) As Boolean
            Return TryUpdateModel(headerRecord, New String() {"AgencyName", "County", "VendorCode", "FENVARIOAnalyst", "ContractNumber"}, formData.ToValueProvider)
        End Function


#End Region

#Region "   Accounting Entry  "
        ''' <summary>
        ''' The fiscal year is derived from the report's start and stop dates. Together with the
        ''' division and program group, it keys the lookup.
        ''' </summary>
        Function AccountingEntry(ByVal DivisionID As Integer, ByVal StartDate As Date, ByVal StopDate As Date, ByVal programgroupID As Integer) As ActionResult
            ' ParentId and ProgramGroupID are stored before the Try, so they reach the view on
            ' every path, including the error paths.
            ViewData("ParentId") = DivisionID
            ViewData("ProgramGroupID") = programgroupID
            Dim accountingEntryRecord As FENVARIO8501DORTANORReportAccountingEntry
            Try
                Dim FiscalYear As Date = CAREData.Utilities.CalculateFiscalYear(StartDate, StopDate)
                ViewData("FiscalYear") = FiscalYear

                accountingEntryRecord = FENVARIO8501DORTANORReportAccountingEntryRepository.FindByFiscalProgramGroup(FiscalYear, DivisionID, programgroupID)

                ' A record made by New is given all three keys. SaveAccounting later finds or
                ' creates the record using id together with the posted FiscalYear and
                ' ProgramGroupID.
                If IsNothing(accountingEntryRecord) Then
                    accountingEntryRecord = FENVARIO8501DORTANORReportAccountingEntryRepository.[New]()
                    accountingEntryRecord.DivisionID = DivisionID
                    accountingEntryRecord.FiscalYear = FiscalYear
                    accountingEntryRecord.ProgramGroupID = programgroupID
                End If

            Catch ModelValidationExc As ModelValidation.ModelValidationException
                ProcessValidationErrors(ModelValidationExc, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                accountingEntryRecord = FENVARIO8501DORTANORReportAccountingEntryRepository.[New]
            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                accountingEntryRecord = FENVARIO8501DORTANORReportAccountingEntryRepository.[New]
            End Try

            Return View(accountingEntryRecord)

        End Function

        ''' <summary>
        ''' id is the division. The posted FiscalYear and ProgramGroupID complete the key used to
        ''' find the record.
        ''' </summary>
        <HttpPost>
        Function SaveAccounting(ByVal id As Integer, ByVal formData As FormCollection) As ActionResult

            Dim createNew As Boolean = False
            ' The conversion runs only for a posted, non-empty value. A blank field skips it and
            ' is bound as posted.
            If Not IsNothing(formData("SectionIVIndirectCostsPercentage")) And formData("SectionIVIndirectCostsPercentage") <> "" Then
                ' A percentage typed as "12.5%" or "12.5" is stored as the fraction 0.125. The
                ' form value is rewritten here, before TryUpdateModel binds it, so the record
                ' never receives the raw percent figure. A non-numeric value is left as posted, so
                ' binding below fails, and the message says why.
                Dim indirectPercent As Decimal
                If Decimal.TryParse(formData("SectionIVIndirectCostsPercentage").Replace("%", ""), indirectPercent) Then
                    formData("SectionIVIndirectCostsPercentage") = indirectPercent / 100
                Else
                    ' This message can be replaced by an exception message further down, because
                    ' the lookup and save failure paths also set ErrorSummary.
                    ViewData("ErrorSummary") = "A valid indirect costs percentage is required."
                End If
            End If
            Dim accountingEntryRecord As FENVARIO8501DORTANORReportAccountingEntry

            Try
                ' The posted FiscalYear and ProgramGroupID are passed as strings from the form,
                ' unlike AccountingEntry, which passes a computed Date and an Integer.
                accountingEntryRecord = FENVARIO8501DORTANORReportAccountingEntryRepository.FindByFiscalProgramGroup(formData("FiscalYear"), id, formData("ProgramGroupID"))
                If IsNothing(accountingEntryRecord) Then
                    accountingEntryRecord = FENVARIO8501DORTANORReportAccountingEntryRepository.[New](id)
                    createNew = True
                End If
            Catch ModelValidationExc As ModelValidation.ModelValidationException
                ProcessValidationErrors(ModelValidationExc, HeaderRepository)
                ' When the lookup fails, an empty record is shown, and the posted values are not
                ' redisplayed.
                Return View("AccountingEntry", New FENVARIO8501DORTANORReportAccountingEntry)
            Catch ee As Exception
                ViewData("ErrorSummary") = ee.Message
                Return View("AccountingEntry", New FENVARIO8501DORTANORReportAccountingEntry)
            End Try
            ' Every posted field with a matching property is bound except the record keys. A
            ' new record gets its FiscalYear and ProgramGroupID from the posted values here,
            ' because New(id) is given only the division.
            Dim excludedKeys As String() = If(createNew, New String() {"DivisionID"}, New String() {"DivisionID", "ProgramGroupID", "FiscalYear"})
            If TryUpdateModel(accountingEntryRecord, Nothing, Nothing, excludedKeys, formData.ToValueProvider) Then

                Try
                    ' createNew is True only when the lookup returned nothing, so an existing
                    ' record is always updated rather than duplicated.
                    If createNew Then
                        FENVARIO8501DORTANORReportAccountingEntryRepository.Create(accountingEntryRecord)
                    Else
                        FENVARIO8501DORTANORReportAccountingEntryRepository.Update(accountingEntryRecord)
                    End If

                    Return View("AccountingEntry", accountingEntryRecord)
                Catch ModelValidationExc As ModelValidation.ModelValidationException
                    ProcessValidationErrors(ModelValidationExc, HeaderRepository)
                    Return View("AccountingEntry", accountingEntryRecord)
                Catch ee As Exception
                    ViewData("ErrorSummary") = ee.Message
                    Return View("AccountingEntry", accountingEntryRecord)
                End Try
            Else
                ' If binding fails, nothing is saved. The partly bound record is redisplayed with
                ' a general model error.
                ModelState.AddModelError("message", "There was an error updating the accounting information.  Please review the errors below.")
                Return View("AccountingEntry", accountingEntryRecord)
            End If

        End Function

#End Region

    End Class
End Namespace
