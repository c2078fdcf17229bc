' Drives the report pages for the FENVARIO 9500 DORTANOR report: the criteria form, the summary
' and detail report runs, and the forms for editing the report's header and accounting entries.
' OnActionExecuting runs before every action, so the repositories, security information and
' validation rules are in place before any action method uses them. SetCriteria builds the
' parameter list that both report actions share, and each action then adds its own parameters. The
' report actions fill the inherited Report, Parameters, AdditionalParameters and related
' properties before calling Preview. The header and accounting saves find an existing record by
' its keys, or start a new one, then bind the form onto it and either create or update it.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.BaseClasses
Imports CAREWeb.CAREWeb.Areas.Reports.Controllers
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports System.Web.Routing
Imports System.Web.UI.WebControls

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FENVARIO9500DORTANORReportController
		Inherits ReportController

		Private HeaderRepository As FENVARIO9500DORTANORReportHeaderRepository
		Private FENVARIO9500DORTANORReportAccountingEntryRepository As FENVARIO9500DORTANORReportAccountingEntryRepository

		''' <summary>
		''' Runs before each action, so the repository fields are freshly assigned for every
		''' request. The validation rules registered here also feed the client-side rules placed in
		''' ViewData for the criteria view.
		''' </summary>
		Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
			MyBase.OnActionExecuting(filterContext)
			HeaderRepository = CAREDataRepository.FENVARIO9500DORTANORReportHeaderRepository()
			FENVARIO9500DORTANORReportAccountingEntryRepository = CAREDataRepository.FENVARIO9500DORTANORReportAccountingEntryRepository()
			ObjectName = "FENVARIO9500DORTANORReport"
			SetSecurityInformation()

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

			ViewData("ClientSideValidations") = Validator.ClientSideValidations()
		End Sub

		''' <summary>
		''' Shows the criteria form, with the dates preset to the calendar quarter before the
		''' current one. For example, in May the range is January 1 to March 31 of this year. In
		''' February it is October 1 to December 31 of the previous year.
		''' </summary>
		Function Index() As ActionResult
			Try
				' check security
				CAREDataRepository.CheckSecurityRightsReport()
				' set default start and stop date.
				' default date range is by quarter
				Dim year As Integer = DatePart(DateInterval.Year, DateTime.Today)
				' Left as Nothing only until the Select Case runs; every month from 1 to 12 is
				' covered, so both dates are always set before reaching ViewData.
				Dim selectedStartDate As DateTime? = Nothing
				Dim selectedStopDate As DateTime? = Nothing
				' set the date range based on the month
				Select Case (DatePart(DateInterval.Month, DateTime.Today))
					Case 1, 2, 3
						selectedStartDate = DateSerial(year - 1, 10, 1)
						selectedStopDate = DateSerial(year - 1, 12, 31)
					Case 4, 5, 6
						selectedStartDate = DateSerial(year, 1, 1)
						selectedStopDate = DateSerial(year, 3, 31)
					Case 7, 8, 9
						selectedStartDate = DateSerial(year, 4, 1)
						selectedStopDate = DateSerial(year, 6, 30)
					Case 10, 11, 12
						selectedStartDate = DateSerial(year, 7, 1)
						selectedStopDate = DateSerial(year, 9, 30)
				End Select
				ViewData("StartDate") = selectedStartDate
				ViewData("StopDate") = selectedStopDate
				' load form for selection criteria
				Return View()
			Catch se As ModelValidationException
				ProcessValidationErrors(se, CAREDataRepository)
				Dim ErrorMessage As String = se.Message
				DisplayNotice(ErrorMessage)
				Return View("Error")
			End Try
		End Function


		''' <summary>
		''' Runs the summary report. It picks the stored procedure from a system option, fills
		''' header values for the report layout, and then returns a preview or an export, depending
		''' on the form.
		''' </summary>
		Function DisplayReport(ByVal form As FormCollection) As ActionResult
			Dim parameters As List(Of SqlParameter) = SetCriteria(form)
			' The same DataSource form value that chooses between enrollment and attendance in
			' DisplayDetailReport is passed here as @criOption; when it is empty, False is used.
			parameters.Add(New SqlParameter("@criOption", DefaultIfEmpty(FixDataType(form("DataSource"), CAREWeb.DataType.ByteInput), False)))

			Dim sanMateo As Boolean = False
			Dim sanFransico As Boolean = False
			Dim renroRio As Boolean = False

			Dim value As Object = CAREDataRepository.GetSystemOption("FENVARIO9500Format")

			StoredProcedureName = "srptFENVARIO9500DORTANOR"
			' A format option of 2, 3 or 4 selects the _SanMateo procedure and sets exactly one of
			' the three layout flags. Any other value keeps the base procedure, and all three
			' flags stay False.
			If (value = 2 Or value = 3 Or value = 4) Then
				If value = 2 Then
					sanMateo = True
				ElseIf value = 3 Then
					sanFransico = True
				Else
					renroRio = True
				End If
				StoredProcedureName = "srptFENVARIO9500DORTANOR_SanMateo"
			End If


			' When no header has been saved for this division and program group, the repository's
			' New record supplies the values, so the header parameters below always have a record
			' to read from.
			Dim hearder As FENVARIO9500DORTANORReportHeader = HeaderRepository.FindbyProgramGroup(form("DivisionID"), form("ProgramGroupID"))
			If IsNothing(hearder) Then
				hearder = HeaderRepository.[New](form("DivisionID"), form("ProgramGroupID"))

			End If

			Dim header_parameters As List(Of SqlClient.SqlParameter) = New List(Of SqlClient.SqlParameter)
			header_parameters.Add(New SqlParameter("_SanMateo", sanMateo))
			header_parameters.Add(New SqlParameter("_SanFransico", sanFransico))
			header_parameters.Add(New SqlParameter("_RenroRio", renroRio))

			header_parameters.Add(New SqlParameter("_AgencyName", hearder.AgencyName))
			header_parameters.Add(New SqlParameter("_County", hearder.County))
			header_parameters.Add(New SqlParameter("_VendorCode", hearder.VendorCode))
			header_parameters.Add(New SqlParameter("_FENVARIOAnalyst", hearder.FENVARIOAnalyst))
			header_parameters.Add(New SqlParameter("_ContractNumber", hearder.ContractNumber))

			Report = New FENVARIO9500DORTANORReport
			CriteriaData = form
			Me.Parameters = parameters.ToArray()
			AdditionalParameters = header_parameters.ToArray
			FileName = "FENVARIO9500DORTANORReport"
			Timeout = 4800
			RunOnReportServer = True

			' Only the first comma-separated token is examined, so a posted value such as
			' "1,false" is read as 1. A value of 1 or 2 calls Preview with True for its first
			' argument and the token as its second; the third argument is True only for 1. Any
			' other value reaches Return Nothing.
			If (form("isExcelExport") IsNot Nothing) Then
				Dim model = form("isExcelExport").ToString().Split(",")
				If model(0) = 1 Then
					Return Preview(True, model(0), True)
				ElseIf model(0) = 2 Then
					Return Preview(True, model(0), False)
				End If
			Else
				Return Preview(False, 0, False)
			End If

			Return Nothing

		End Function

		Function SetCriteria(ByVal form As FormCollection) As List(Of SqlParameter)
			Dim parameters As New List(Of SqlParameter)	' save criteria for reuse
			parameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), CAREWeb.DataType.Integer), 0)))
			parameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), CAREWeb.DataType.String), DBNull.Value)))
			parameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), CAREWeb.DataType.String), DBNull.Value)))
			parameters.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), CAREWeb.DataType.Integer), 0)))
			parameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), CAREWeb.DataType.Integer), 0)))
			parameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), CAREWeb.DataType.Integer), 0)))
			parameters.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), CAREWeb.DataType.Integer), 0)))
			parameters.Add(New SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), CAREWeb.DataType.Integer), 1)))
			parameters.Add(New SqlParameter("@criLatchkey", CObj(0)))
			Return parameters
		End Function
		''' <summary>
		''' Runs the detail listing. On top of the shared criteria it adds child, sort and grouping
		''' options, then picks the enrollment or attendance procedure based on DataSource.
		''' </summary>
		Function DisplayDetailReport(ByVal form As FormCollection) As ActionResult

			Dim parameters As List(Of SqlParameter) = SetCriteria(form)
			parameters.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), CAREWeb.DataType.Integer), 0)))
			parameters.Add(New SqlParameter("@criCertified", DefaultIfEmpty(FixDataType(form("Certified"), CAREWeb.DataType.Integer), 2)))
			parameters.Add(New SqlParameter("@criSortChildBy", DefaultIfEmpty(FixDataType(form("SortBy"), CAREWeb.DataType.Integer), 0)))
			parameters.Add(New SqlParameter("@criGroupByClassroom", DefaultIfEmpty(FixDataType(form("GroupByClassroom"), CAREWeb.DataType.Integer), 0)))
			parameters.Add(New SqlParameter("@criGroupAsMainReport", GetCheckboxValue(form("GroupAsMainReport"))))

			Dim datasource As String = ""
			' Convert.ToByte returns 0 for a missing (Nothing) string, so when DataSource is
			' absent the enrollment branch runs. Only that branch sends @criDataSource.
			If Convert.ToByte(form("DataSource")) = 0 Then
				datasource = "Enrollment"
				parameters.Add(New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), CAREWeb.DataType.ByteInput), 0)))
				parameters.Add(New SqlParameter("@criTANF", DefaultIfEmpty(FixDataType(form("TANF"), CAREWeb.DataType.Integer), 2)))
				parameters.Add(New SqlParameter("@criTANFStartDate", DefaultIfEmpty(FixDataType(form("TANFStartDate"), CAREWeb.DataType.DateTime), DBNull.Value)))
				parameters.Add(New SqlParameter("@criTANFStopDate", DefaultIfEmpty(FixDataType(form("TANFStopDate"), CAREWeb.DataType.DateTime), DBNull.Value)))
				StoredProcedureName = "srptEnrollmentDORTANOR"
			Else
				datasource = "Attendance"
				parameters.Add(New SqlParameter("@criTANF", DefaultIfEmpty(FixDataType(form("TANF"), CAREWeb.DataType.Integer), 2)))
				parameters.Add(New SqlParameter("@criTANFStartDate", DefaultIfEmpty(FixDataType(form("TANFStartDate"), CAREWeb.DataType.DateTime), DBNull.Value)))
				parameters.Add(New SqlParameter("@criTANFStopDate", DefaultIfEmpty(FixDataType(form("TANFStopDate"), CAREWeb.DataType.DateTime), DBNull.Value)))
				StoredProcedureName = "srptAttendanceDORTANOR"
			End If

			Dim extraParameters As List(Of SqlParameter) = New List(Of SqlParameter)
			extraParameters.Add(New SqlParameter("_ReportName", "9500"))
			' This passes the raw form string, unlike @criGroupByClassroom above, which is
			' converted to an integer with a default of 0.
			extraParameters.Add(New SqlParameter("_GroupByClassroom", form("GroupByClassroom")))
			extraParameters.Add(New SqlParameter("_GroupAsMain", GetCheckboxValue(form("GroupAsMainReport"))))
			extraParameters.Add(New SqlParameter("_DataSource", datasource))
			extraParameters.Add(New SqlParameter("_Summary", GetCheckboxValue(form("Summary"))))
			extraParameters.Add(New SqlParameter("_ShowCriteria", GetCheckboxValue(form("ShowCriteria"))))
			extraParameters.Add(New SqlParameter("_DisplayAdjustmentFactors", CBool(CAREDataRepository.GetSystemOption("DisplayAdjustmentFactors9500Detail"))))

			Report = New AttendanceFiscal_DORTANOR_Report_Detail()
			CriteriaData = form
			Me.Parameters = parameters.ToArray()
			AdditionalParameters = extraParameters.ToArray
			FileName = "FENVARIO9500DORTANORDetailListingReport"
			Timeout = 3600
			RunOnReportServer = True

			Return Preview(False, 0, False)

		End Function

		Function Detail(ByVal form As FormCollection) As ActionResult
			ViewData("UserName") = User.Identity.Name
			Return View("Detail")
		End Function

		''' <summary>
		''' Here id is the division ID. If no header exists for it and the program group, an unsaved
		''' New record is shown so the form can be filled in. Any exception shows an empty header
		''' together with the error message.
		''' </summary>
		Function ModifyHeader(ByVal id As Integer, ByVal programgroupID As Integer) As ActionResult
			ViewData("ProgramGroupID") = programgroupID
			Try
				Dim record As FENVARIO9500DORTANORReportHeader = HeaderRepository.FindbyProgramGroup(id, programgroupID)
				If IsNothing(record) Then
					record = HeaderRepository.[New](id, programgroupID)
				End If
				Return View("Header", record)
			Catch ex As Exception
				ViewData("ErrorSummary") = ex.Message
				Return View("Header", New FENVARIO9500DORTANORReportHeader)
			End Try
		End Function

		''' <summary>
		''' Finds or starts the header record for the division and program group, binds the posted
		''' fields onto it, then creates or updates it. Each path returns the Header view, with
		''' errors added to ModelState or ViewData.
		''' </summary>
		Function SaveHeader(ByVal id As Long, ByVal formData As FormCollection) As ActionResult
			Dim record As FENVARIO9500DORTANORReportHeader
			Dim newRecord As Boolean = False

			Dim validations As New List(Of ValidationBase)
			' This replaces the rules that OnActionExecuting placed in ViewData with an empty
			' list, so the header form gets no client-side rules.
			ViewData("ClientSideValidations") = validations
			Try
				record = HeaderRepository.FindbyProgramGroup(id, formData("ProgramGroupID"))
				If IsNothing(record) Then
					record = HeaderRepository.[New](id, formData("ProgramGroupID"))
					' Records whether to call Create or Update once binding succeeds.
					newRecord = True
				End If
			Catch se As ModelValidationException
				ProcessValidationErrors(se, HeaderRepository)
				Return View("Header", New FENVARIO9500DORTANORReportHeader)
			Catch ex As Exception
				ViewData("ErrorSummary") = ex.Message
				Return View("Header", New FENVARIO9500DORTANORReportHeader)
			End Try

			If UpdateHeaderInformation(formData, record) Then
				Try
					If newRecord Then
						HeaderRepository.Create(record)
					Else
						HeaderRepository.Update(record)
					End If
					Return View("Header", record)
				Catch se As ModelValidationException
					ProcessValidationErrors(se, HeaderRepository)
					Return View("Header", record)
				Catch ex As Exception
					ViewData("ErrorSummary") = ex.Message
					Return View("Header", record)
				End Try
			Else
				ModelState.AddModelError("message", "There was an error updating the header information.  Please review the errors below.")
				Return View("Header", record)
			End If

		End Function

		''' <summary>
		''' Binds only the five listed properties, so other posted fields, such as ProgramGroupID,
		''' cannot overwrite the record's keys.
		''' </summary>
		Private Function UpdateHeaderInformation(ByVal formData As FormCollection, ByRef headerRecord As FENVARIO9500DORTANORReportHeader) As Boolean
			Return TryUpdateModel(Of FENVARIO9500DORTANORReportHeader)(headerRecord, New String() {"AgencyName", "County", "VendorCode", "FENVARIOAnalyst", "ContractNumber"}, formData.ToValueProvider())
		End Function

		''' <summary>
		''' Derives the fiscal year from the date range and shows the accounting entry saved for
		''' that year, division and program group. When none is found, it starts a new record with
		''' those three keys filled in. On failure, it cancels security validation on the primary
		''' repository and shows a blank record.
		''' </summary>
		Public Function AccountingEntry(ByVal DivisionID As Integer, ByVal StartDate As DateTime, ByVal StopDate As DateTime, ByVal ProgramGroupID As Integer) As ActionResult
			ViewData("ParentId") = DivisionID
			ViewData("ProgramGroupID") = ProgramGroupID
			Try
				Dim fiscalYear As DateTime = CAREData.Utilities.CalculateFiscalYear(StartDate, StopDate)
				ViewData("FiscalYear") = fiscalYear
				Dim Record As FENVARIO9500DORTANORReportAccountingEntry = FENVARIO9500DORTANORReportAccountingEntryRepository.FindByFiscalProgramGroup(fiscalYear, DivisionID, ProgramGroupID)
				If IsNothing(Record) Then
					Record = FENVARIO9500DORTANORReportAccountingEntryRepository.[New]()
					Record.DivisionID = DivisionID
					Record.FiscalYear = fiscalYear
					Record.ProgramGroupID = ProgramGroupID
				End If
				Return View(Record)
			Catch se As ModelValidationException
				ProcessValidationErrors(se, PrimaryRepository)
				PrimaryRepository.SecurityValidations.CancelValidation = True
				Return View(FENVARIO9500DORTANORReportAccountingEntryRepository.[New]())
			Catch ex As Exception
				ProcessSystemError(ex)
				PrimaryRepository.SecurityValidations.CancelValidation = True
				Return View(FENVARIO9500DORTANORReportAccountingEntryRepository.[New]())
			End Try
		End Function

		Function SaveAccounting(ByVal id As Integer, ByVal formData As FormCollection) As ActionResult

			Dim Record As FENVARIO9500DORTANORReportAccountingEntry
			Dim newRecord As Boolean = False

			' Converts a percentage entry into a fraction before binding. For example, "12.5%"
			' becomes 12.5 after removing the percent sign, then "0.125" after dividing by 100. If
			' the conversion fails, the error message is set, but processing continues and the
			' original text is left in place for binding.
			If formData("SectionIVIndirectCostsPercentage") IsNot Nothing And formData("SectionIVIndirectCostsPercentage") <> "" Then
				Try
					formData("SectionIVIndirectCostsPercentage") = CStr(CDec(formData("SectionIVIndirectCostsPercentage").Replace("%", "")) / 100)
				Catch ex As InvalidCastException
					ViewData("ErrorSummary") = "A valid indirect costs percentage is required."
				Catch ex As OverflowException
					ViewData("ErrorSummary") = "A valid indirect costs percentage is required."
				End Try
			End If

			Try
				' The posted FiscalYear is converted to a Date to form the lookup key, together
				' with id as the division ID. A miss creates the record through New(id) and marks
				' it as new.
				Record = FENVARIO9500DORTANORReportAccountingEntryRepository.FindByFiscalProgramGroup(CType(formData("FiscalYear"), Date), id, formData("ProgramGroupID"))
				If IsNothing(Record) Then
					Record = FENVARIO9500DORTANORReportAccountingEntryRepository.[New](id)
					newRecord = True
				End If
			Catch se As ModelValidationException
				ProcessValidationErrors(se, HeaderRepository)
				Return View("AccountingEntry", New FENVARIO9500DORTANORReportAccountingEntry)
			Catch ex As Exception
				ViewData("ErrorSummary") = ex.Message
				Return View("AccountingEntry", New FENVARIO9500DORTANORReportAccountingEntry)
			End Try
			' Unlike the header save, no property list is given here, so every posted field that
			' matches a property of the record is bound.
			If TryUpdateModel(Record, formData.ToValueProvider()) Then
				Try
					If newRecord Then
						FENVARIO9500DORTANORReportAccountingEntryRepository.Create(Record)
					Else
						FENVARIO9500DORTANORReportAccountingEntryRepository.Update(Record)
					End If
					Return View("AccountingEntry", Record)
				Catch se As ModelValidationException
					ProcessValidationErrors(se, HeaderRepository)
					Return View("AccountingEntry", Record)
				Catch ex As Exception
					ViewData("ErrorSummary") = ex.Message
					Return View("AccountingEntry", Record)
				End Try
			Else
				ModelState.AddModelError("message", "There was an error updating the accounting information.  Please review the errors below.")
				Return View("AccountingEntry", Record)
			End If
		End Function
	End Class
End Namespace
