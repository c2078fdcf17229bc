' Serves the FENVARIO 9500 report screens and the header and accounting records behind them.
' OnActionExecuting runs before every action and prepares the two repositories and the security
' object name. Index shows the criteria form with default dates. DisplayReport and
' DisplayDetailReport turn the posted criteria into stored procedure parameters through
' SetCriteria, load the base report properties, and hand off to Preview. The header and accounting
' actions find the record for a division and program group (and, for accounting, a fiscal year),
' create one in memory when none exists, bind a limited set of form fields, then call Create or
' Update depending on whether the record was new.
Imports System.Web.Mvc
Imports System.Linq
Imports System.Collections.Generic
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.SqlClient
Imports gcar = GrapeCity.ActiveReports
Imports System.IO
Imports System.IO.Path
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Export.Excel
Imports System.Data
Imports CAREData


Namespace CAREWeb.Areas.Reports.Controllers


    ''' <summary>
    ''' Builds the FENVARIO 9500 attendance and fiscal report and its detail listing, and edits the
    ''' header and yearly accounting figures stored for each division and program group.
    ''' </summary>
    Public Class FENVARIO9500AttendanceReportController
        Inherits ReportController

        ''' <summary>
        ''' Assigned in OnActionExecuting on every request, using the shared entities and the
        ''' signed-in user's name, so no action sees a value left over from an earlier request.
        ''' </summary>
        Private HeaderRepository As CAREData.FENVARIO9500AttendanceReportHeaderRepository
        Private FENVARIO9500ReportAccountingEntryRepository As CAREData.FENVARIO9500ReportAccountingEntryRepository

        ''' <summary>
        ''' Repositories and security details are set here rather than in the constructor because
        ''' CAREDataRepository and User are read only after the base call has run for this request.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            HeaderRepository = New CAREData.FENVARIO9500AttendanceReportHeaderRepository(CAREDataRepository.Entities, Me.User.Identity.Name)
            FENVARIO9500ReportAccountingEntryRepository = CAREDataRepository.FENVARIO9500ReportAccountingEntryRepository()

            ' Setup security
            ObjectName = "FENVARIO9500AttendanceReport"
            ' ObjectName is assigned just before this call so the security setup runs with this
            ' report's object name.
            SetSecurityInformation()

        End Sub


        ''' <summary>Called to display reports as well as the criteria for the report</summary>
        ''' <returns>Result of reports via the criteria selections</returns>
        Function Index() As ActionResult
            ' Only ModelValidationException is caught, which then shows the Error view with the
            ' message; any other exception is not handled here.
            Try
                '' Check security
                CAREDataRepository.CheckSecurityRightsReport()

                'Set validations
                Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
                ' Each rule is keyed by form field name, and all rules must be added before
                ' ClientSideValidations is read below, or they are left out of the client-side
                ' rules.
                Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
                Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
                ' This range check pairs StartDate with StopDate, so an equal start and stop date
                ' passes.
                Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
                Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter a start date."))
                Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter a stop date."))
                Validator.Validations.Add(New ValidateNotEmptyListItem("AgencyOwnedCenter", "You must select an agency owned center filter."))
                ' Only the integer format is checked, so ProviderID is still optional.
                Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
                ViewData("ClientSideValidations") = Validator.ClientSideValidations()

                ' Initialize the default dates 
                Dim Year As Integer = DatePart(DateInterval.Year, Date.Today)
                Dim ReportStart? As Date = Nothing
                Dim ReportStop? As Date = Nothing

                ' The current month picks the quarter: in February the range runs from October 1
                ' to December 31 of the prior year, and in May it runs from January 1 to March 31
                ' of the current year.
                Select Case DatePart(DateInterval.Month, Date.Today)
                    Case 1, 2, 3
                        ReportStart = DateSerial(Year - 1, 10, 1)
                        ReportStop = DateSerial(Year - 1, 12, 31)

                    Case 4, 5, 6
                        ReportStart = DateSerial(Year, 1, 1)
                        ReportStop = DateSerial(Year, 3, 31)

                    Case 7, 8, 9
                        ReportStart = DateSerial(Year, 4, 1)
                        ReportStop = DateSerial(Year, 6, 30)

                    Case 10, 11, 12
                        ReportStart = DateSerial(Year, 7, 1)
                        ReportStop = DateSerial(Year, 9, 30)

                End Select

                ' These seed the date inputs on the criteria view; Index sets no other defaults.
                ViewData("StartDate") = ReportStart
                ViewData("StopDate") = ReportStop

                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, Me.CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary> Sets Criteria used by reports.</summary>
        Function SetCriteria(ByVal form As FormCollection) As List(Of SqlParameter)
            ' Each value is converted to its SQL type by FixDataType, and DefaultIfEmpty replaces
            ' an empty result: IDs become 0, dates become DBNull, AgencyOwnedCenter becomes 1, and
            ' @criLatchkey is always 0. Both report actions start from this list and then append
            ' their own parameters.
            Return New List(Of SqlParameter) From {
             New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)),
             New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)),
             New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)),
             New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)),
             New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)),
             New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)),
             New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)),
             New SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.Int), 1)),
             New SqlParameter("@criLatchkey", 0)}
        End Function

        ''' <summary>
        ''' Produces the summary report, as PDF by default or as Excel when isExcelExport is posted.
        ''' </summary>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            ' set up criteria for stored procedure and then call the base preview for do the rest
            Dim Parameters As List(Of SqlParameter) = SetCriteria(form)
            ' Only the summary report sends DataSource as @criOption, as a bit that defaults to 0.
            Parameters.Add(New SqlParameter("@criOption", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.Bit), 0)))

            ' get header information for the filters
            Dim resultHeader As FENVARIO9500AttendanceReportHeader = HeaderRepository.FindbyProgramGroup(form("DivisionID"), form("ProgramGroupID"))
            If IsNothing(resultHeader) Then
                resultHeader = HeaderRepository.[New](CInt(form("DivisionID")), CInt(form("ProgramGroupID")))
            End If

            ' set header for the report
            Dim HeaderParameters As New List(Of SqlParameter)
            ' These underscore-named values go into AdditionalParameters, not to the stored
            ' procedure, and carry the header text to the report layout.
            HeaderParameters.Add(New SqlParameter("_AgencyName", resultHeader.AgencyName))
            HeaderParameters.Add(New SqlParameter("_County", resultHeader.County))
            HeaderParameters.Add(New SqlParameter("_VendorCode", resultHeader.VendorCode))
            HeaderParameters.Add(New SqlParameter("_FENVARIOAnalyst", resultHeader.FENVARIOAnalyst))
            HeaderParameters.Add(New SqlParameter("_ContractNumber", resultHeader.ContractNumber))

            ' These base class properties are read by Preview, so they must all be set before it
            ' is called.
            Report = New FENVARIO9500AttendanceReport()
            CriteriaData = form
            StoredProcedureName = "srptFENVARIO9500_Center"
            Me.Parameters = Parameters.ToArray
            AdditionalParameters = HeaderParameters.ToArray
            FileName = "FENVARIO9500AttendanceReport"
            Timeout = 3600

            Dim resultInfo As ActionResult = Nothing

            ' FormCollection joins repeated fields with commas, so only the first value is used. A
            ' value of 1 calls Preview with True as its third argument, and a value of 2 calls it
            ' with False.
            If form("isExcelExport") IsNot Nothing Then ' Excel Export
                Dim excelOptions As String() = form("isExcelExport").ToString.Split(","c)
                If excelOptions(0) = 1 Then
                    resultInfo = Preview(True, excelOptions(0), True)
                ElseIf excelOptions(0) = 2 Then
                    resultInfo = Preview(True, excelOptions(0), False)
                End If
            Else
                ' PDF preview (default)
                resultInfo = Preview(False, 0, False)
            End If
            Return resultInfo
        End Function

        ''' <summary>
        ''' Produces the detail listing, always through the PDF preview path and on the report
        ''' server.
        ''' </summary>
        Function DisplayDetailReport(ByVal form As FormCollection) As ActionResult
            ' set up criteria for stored procedure and then call the base preview for do the rest
            Dim Parameters As List(Of SqlParameter) = SetCriteria(form)
            ' Certified defaults to 2, GroupByClassroom is sent as a tinyint, and SortBy is sent
            ' as an integer, each after the shared criteria.
            Parameters.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
            Parameters.Add(New SqlParameter("@criCertified", DefaultIfEmpty(FixDataType(form("Certified"), SqlDbType.Int), 2)))
            Parameters.Add(New SqlParameter("@criGroupByClassroom", DefaultIfEmpty(FixDataType(form("GroupByClassroom"), SqlDbType.TinyInt), 0)))
            Parameters.Add(New SqlParameter("@criSortChildBy", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.Int), 0)))
            Dim reportDataSourceString As String = ""
            ' Convert.ToByte returns 0 for a missing value, so no DataSource selects the
            ' enrollment procedure; a non-numeric value throws. Any nonzero value selects the
            ' attendance procedure instead.
            If (Convert.ToByte(form("DataSource")) = 0) Then
                reportDataSourceString = "Enrollment"
                ' Only the enrollment branch sends @criDataSource, and here it carries the posted
                ' 0. Both branches then add the same TANF and grouping parameters.
                Parameters.Add(New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.Bit), 0)))
                Parameters.Add(New SqlParameter("@criTANF", DefaultIfEmpty(FixDataType(form("TANF"), SqlDbType.Int), 2)))
                Parameters.Add(New SqlParameter("@criTANFStartDate", DefaultIfEmpty(FixDataType(form("TANFStartDate"), SqlDbType.DateTime), DBNull.Value)))
                Parameters.Add(New SqlParameter("@criTANFStopDate", DefaultIfEmpty(FixDataType(form("TANFStopDate"), SqlDbType.DateTime), DBNull.Value)))
                Parameters.Add(New SqlParameter("@criGroupAsMainReport", GetCheckboxValue(form("GroupAsMainReport"))))
                StoredProcedureName = "srptEnrollment"

            Else
                reportDataSourceString = "Attendance"
                Parameters.Add(New SqlParameter("@criTANF", DefaultIfEmpty(FixDataType(form("TANF"), SqlDbType.Int), 2)))
                Parameters.Add(New SqlParameter("@criTANFStartDate", DefaultIfEmpty(FixDataType(form("TANFStartDate"), SqlDbType.DateTime), DBNull.Value)))
                Parameters.Add(New SqlParameter("@criTANFStopDate", DefaultIfEmpty(FixDataType(form("TANFStopDate"), SqlDbType.DateTime), DBNull.Value)))
                Parameters.Add(New SqlParameter("@criGroupAsMainReport", GetCheckboxValue(form("GroupAsMainReport"))))
                StoredProcedureName = "srptAttendance"
            End If

            Dim HeaderParameters As New List(Of SqlParameter)
            ' These values go to the detail layout, and _DataSource carries the text chosen in the
            ' branch above.
            HeaderParameters.Add(New SqlParameter("_ReportName", "9500"))
            HeaderParameters.Add(New SqlParameter("_DataSource", reportDataSourceString))
            HeaderParameters.Add(New SqlParameter("_Summary", GetCheckboxValue(form("Summary"))))
            HeaderParameters.Add(New SqlParameter("_ShowCriteria", GetCheckboxValue(form("ShowCriteria"))))
            ' GroupByClassroom is passed as the raw posted string, unlike the checkbox values
            ' around it.
            HeaderParameters.Add(New SqlParameter("_GroupByClassroom", CStr(form("GroupByClassroom"))))
            HeaderParameters.Add(New SqlParameter("_GroupAsMain", GetCheckboxValue(form("GroupAsMainReport"))))
            ' The system option is converted with CBool, so a value that is not a boolean throws
            ' before the report runs.
            HeaderParameters.Add(New SqlParameter("_DisplayAdjustmentFactors", CBool(CAREDataRepository.GetSystemOption("DisplayAdjustmentFactors9500Detail"))))
            Report = New AttendanceFiscalReport_Detail
            CriteriaData = form
            Me.Parameters = Parameters.ToArray
            Me.AdditionalParameters = HeaderParameters.ToArray
            FileName = "FENVARIO9500AttendanceDetailListingReport"
            ' The detail listing gets a longer timeout than the summary report's 3600.
            Timeout = 5600
            ' Only the detail listing sets this flag; DisplayReport leaves RunOnReportServer
            ' untouched.
            RunOnReportServer = True

            Return Preview(False, 0, False)
        End Function

        ''' <summary>
        ''' Shows the detail criteria form on top of the criteria already chosen on the main form.
        ''' </summary>
        Public Function Detail(ByVal form As FormCollection) As ActionResult
            ViewData("UserName") = Me.User.Identity.Name

            'set validations for form
            Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
            ' The TANF dates get range and date-format checks only, with no emptiness check, so
            ' they can be left blank.
            Validator.Validations.Add(New ValidateDateRange("TANFStartDate", "TANFStopDate", " TANF Stop date must be on or after start date."))
            Validator.Validations.Add(New ValidateDate("TANFStartDate", "You must enter a TANF start date."))
            Validator.Validations.Add(New ValidateDate("TANFStopDate", "You must enter a TANF stop date."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ' Setup the filters so that when we navigate back we can remember the selections..
            ViewData("DivisionID") = form("DivisionID")
            ViewData("StartDate") = form("StartDate")
            ViewData("StopDate") = form("StopDate")
            ViewData("DataSource") = form("DataSource")
            ViewData("ProgramGroupID") = form("ProgramGroupID")
            ViewData("ProgramID") = form("ProgramID")
            ViewData("ProviderID") = form("ProviderID")
            ViewData("ClassroomID") = form("ClassroomID")
            ViewData("AgencyOwnedCenter") = form("AgencyOwnedCenter")

            Return View()
        End Function

        ''' <summary>
        ''' Here id is the division ID. ProgramGroupID is put in ViewData before the Try, so the
        ''' view has it even when the lookup fails.
        ''' </summary>
        Function ModifyHeader(ByVal id As Integer, ByVal ProgramGroupID As Integer) As ActionResult
            ViewData("ProgramGroupID") = ProgramGroupID
            Try
                ' Find the existing header.  If not found then create a new one
                Dim result As FENVARIO9500AttendanceReportHeader = HeaderRepository.FindbyProgramGroup(id, ProgramGroupID)
                If IsNothing(result) Then
                    ' A header built by New is only shown here and is not saved; SaveHeader
                    ' decides between Create and Update later.
                    result = HeaderRepository.[New](CInt(id), CInt(ProgramGroupID))
                End If
                ' Display the header form
                Return View("Header", result)
            Catch ex As Exception
                ' if there was an error then create a dummy report and display the record with the error message
                ViewData("ErrorSummary") = ex.Message
                ' Any failure shows a blank header together with the exception message, instead of
                ' the Error view.
                Return View("Header", New FENVARIO9500AttendanceReportHeader)
            End Try
        End Function

        ''' <summary>
        ''' Here id arrives as a Long and is narrowed with CInt inside the Try, so a value too large
        ''' for an Integer reaches the general Catch.
        ''' </summary>
        Function SaveHeader(ByVal id As Long, ByVal formData As FormCollection) As ActionResult

            ' Find an existing header or create a new one..
            Dim Result As FENVARIO9500AttendanceReportHeader
            ' Records whether the header came from New, so the save below calls Create for it and
            ' Update otherwise.
            Dim NewHeader As Boolean = False

            Dim Validations As New List(Of ValidationBase)
            ' An empty rule list is placed in ViewData so the Header view always finds a value
            ' under this key.
            ViewData("ClientSideValidations") = Validations

            Try
                Result = HeaderRepository.FindbyProgramGroup(CInt(id), CInt(formData("ProgramGroupID")))
                If IsNothing(Result) Then
                    Result = HeaderRepository.[New](CInt(id), CInt(formData("ProgramGroupID")))
                    NewHeader = True
                End If

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, HeaderRepository)
                Return View("Header", New FENVARIO9500AttendanceReportHeader)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("Header", New FENVARIO9500AttendanceReportHeader)
            End Try


            ' When binding fails, the record is redisplayed with whatever fields did bind, plus a
            ' model error.
            If UpdateHeaderInformation(formData, Result) Then

                ' Save the changes..
                Try
                    If (NewHeader = True) Then
                        HeaderRepository.Create(Result)
                    Else
                        HeaderRepository.Update(Result)
                    End If
                    ' The saved record is redisplayed, so after a successful save the user stays
                    ' on the same form.
                    Return View("Header", Result)

                Catch ex As ModelValidationException
                    ProcessValidationErrors(ex, HeaderRepository)
                    Return View("Header", Result)
                Catch ex As Exception
                    ViewData("ErrorSummary") = ex.Message
                    Return View("Header", Result)
                End Try

            Else
                ModelState.AddModelError("message", "There was an error updating the header information.  Please review the errors below.")
            End If


            Return View("Header", Result)

        End Function

        ''' <summary>
        ''' The include list limits binding to the five text fields the report prints, so posted IDs
        ''' or other properties cannot change the record.
        ''' </summary>
        Private Function UpdateHeaderInformation(ByVal formData As FormCollection, ByRef headerRecord As FENVARIO9500AttendanceReportHeader) As Boolean

            Dim TempForm As FormCollection = formData

            Return TryUpdateModel(headerRecord, {"AgencyName", "County", "VendorCode", "FENVARIOAnalyst", "ContractNumber"}, TempForm.ToValueProvider)

        End Function

        ''' <summary>
        ''' Finds or prepares the accounting entry for the fiscal year that CalculateFiscalYear
        ''' derives from the start and stop dates.
        ''' </summary>
        Function AccountingEntry(ByVal DivisionID As Integer, ByVal StartDate As Date, ByVal StopDate As Date, ByVal ProgramGroupID As Integer) As ActionResult

            ViewData("ParentId") = DivisionID
            ViewData("ProgramGroupID") = ProgramGroupID
            Try
                ' Find the existing record.  If not found then create a new one
                Dim Year As Date = CAREData.Utilities.CalculateFiscalYear(StartDate, StopDate)
                ' The fiscal year is stored in ViewData so the form can post it back;
                ' SaveAccounting reads it with CDate to find the same record.
                ViewData("FiscalYear") = Year

                Dim Result As FENVARIO9500ReportAccountingEntry = _
                    FENVARIO9500ReportAccountingEntryRepository.FindByFiscalProgramGroup(Year, DivisionID, ProgramGroupID)

                ' A new entry is filled with its three key values so that saving it later finds
                ' and stores it under the same keys.
                If IsNothing(Result) Then
                    Result = FENVARIO9500ReportAccountingEntryRepository.[New]
                    Result.DivisionID = DivisionID
                    Result.FiscalYear = Year
                    Result.ProgramGroupID = ProgramGroupID
                End If
                ' Display the form
                Return View(Result)

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' Validation is cancelled on the primary repository before the blank entry is
                ' returned for display.
                PrimaryRepository.SecurityValidations.CancelValidation = True
                Return View(FENVARIO9500ReportAccountingEntryRepository.[New])
            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                Return View(FENVARIO9500ReportAccountingEntryRepository.[New])
            End Try

        End Function

        ''' <summary>
        ''' Here id is the division ID; the fiscal year and program group come from the posted form.
        ''' </summary>
        Function SaveAccounting(ByVal id As Integer, ByVal formData As FormCollection) As ActionResult

            Dim result As FENVARIO9500ReportAccountingEntry
            Dim NewEntry As Boolean = False

            Dim indirectPercent As Decimal
            If (formData("SectionIVIndirectCostsPercentage") IsNot Nothing And formData("SectionIVIndirectCostsPercentage") <> "") Then
                ' The value is entered as a percent and stored as a fraction: "12.5%" has the sign
                ' stripped and is divided by 100, giving 0.125. An empty field is left as posted; a
                ' non-numeric one too, so binding below fails, and the message says why.
                If Decimal.TryParse(formData("SectionIVIndirectCostsPercentage").Replace("%", ""), indirectPercent) Then
                    ' The converted value is written back into the form so TryUpdateModel below
                    ' binds the fraction and not the typed percent.
                    formData("SectionIVIndirectCostsPercentage") = CStr(indirectPercent / 100)
                Else
                    ' Processing continues after this message, and the entry is still found or
                    ' created below.
                    ViewData("ErrorSummary") = "A valid indirect costs percentage is required."
                End If
            End If

            Try
                ' CDate and CInt throw on missing or malformed values, and those exceptions reach
                ' the general Catch, which shows an empty entry with the message.
                result = FENVARIO9500ReportAccountingEntryRepository.FindByFiscalProgramGroup(CDate(formData("FiscalYear")), id, CInt(formData("ProgramGroupID")))
                If IsNothing(result) Then
                    ' This call passes the division ID to New, unlike the parameterless call in
                    ' AccountingEntry; the key properties are then set explicitly.
                    result = FENVARIO9500ReportAccountingEntryRepository.[New](CInt(id))
                    result.DivisionID = id
                    result.FiscalYear = CDate(formData("FiscalYear"))
                    result.ProgramGroupID = CInt(formData("ProgramGroupID"))
                    NewEntry = True
                End If

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, HeaderRepository)
                Return View("AccountingEntry", New FENVARIO9500ReportAccountingEntry)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("AccountingEntry", New FENVARIO9500ReportAccountingEntry)
            End Try

            Dim TempForm As FormCollection = formData
            ' The exclude list stops the form from changing the three key properties set above.
            ' Every other property of the entry can be bound from the form.
            If TryUpdateModel(result, Nothing, Nothing, {"DivisionID", "FiscalYear", "ProgramGroupID"}, TempForm.ToValueProvider) Then

                ' Save the changes..
                Try
                    If (NewEntry = True) Then
                        FENVARIO9500ReportAccountingEntryRepository.Create(result)
                    Else
                        FENVARIO9500ReportAccountingEntryRepository.Update(result)
                    End If
                    Return View("AccountingEntry", result)

                Catch ex As ModelValidationException
                    ProcessValidationErrors(ex, HeaderRepository)
                    Return View("AccountingEntry", result)
                Catch ex As Exception
                    ViewData("ErrorSummary") = ex.Message
                    Return View("AccountingEntry", result)
                End Try

            Else
                ' On a binding failure nothing is saved, and the form is shown again with the
                ' values that did bind.
                ModelState.AddModelError("message", "There was an error updating the accounting information.  Please review the errors below.")
            End If

            Return View("AccountingEntry", result)  ' Return the same form

        End Function

    End Class

End Namespace
