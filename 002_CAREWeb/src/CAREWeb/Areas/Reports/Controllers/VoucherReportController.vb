' Two report controllers share one pattern: each action fills the report state (Report,
' StoredProcedureName, Parameters, AdditionalParameters, CriteriaData, FileName) and then calls
' Preview to render it. VoucherReportController builds its SQL criteria from the posted form
' through SetCriteria and checks the user's divisions before the garnishment and check reports. It
' chooses the report layout and stored procedure from system options or from form choices.
' CheckVoucherErrorReport answers an AJAX-style request with lock status and whether pre-export
' errors exist. YTDAccrualReportController requires a division, month and year, and turns the
' month and year into a date range for the accrual procedure.
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports CAREData
Imports System.Data.SqlClient
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class VoucherReportController
        Inherits ReportController

        ''' <summary>
        ''' Set in OnActionExecuting before every action runs, so the actions can use it without
        ''' checking for Nothing.
        ''' </summary>
        Private LockRepository As LockRepository
        Private ProviderPaymentHistoryRepository As ProviderPaymentHistoryRepository

        ''' <summary>
        ''' Runs before each action and calls the base setup first, then assigns ObjectName ahead of
        ''' SetSecurityInformation and fetches the repositories the actions depend on.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "VoucherHistoryForm"
            LockRepository = CAREDataRepository.LockRepository()
            ProviderPaymentHistoryRepository = CAREDataRepository.ProviderPaymentHistoryRepository()
            SetSecurityInformation()

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        ''' <summary>
        ''' Callers add their own extra parameters to the returned list and only then convert it to
        ''' an array for the report.
        ''' </summary>
        Public Function SetCriteria(form As FormCollection) As List(Of SqlParameter)
            Return GenerateProviderPaymentHistorySQLParameters(form)
        End Function

        Public Function CheckVoucherErrorReport(form As FormCollection) As JsonResult
            ' Both locks are looked up by name, and the lock holder is fetched only when the lock
            ' is set, so the JSON carries Nothing for an unlocked area.
            Dim voucherHistoryIsLocked As Boolean = LockRepository.IsLocked("Provider Payment History")
            Dim voucherQueueIsLocked As Boolean = LockRepository.IsLocked("Provider Payment Queue")
            Dim voucherHistoryWhoLocked As String = If(voucherHistoryIsLocked, LockRepository.WhoLocked("Provider Payment History"), Nothing)
            Dim voucherQueueWhoLocked As String = If(voucherQueueIsLocked, LockRepository.WhoLocked("Provider Payment Queue"), Nothing)

            Dim hasPreError As Boolean = False
            Dim dbUtilities As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
            ' The pre-export check runs only when this system option is on; otherwise the error
            ' flag stays False. When it runs, any row in the first result table counts as an
            ' error.
            If dbUtilities.GetSystemOption("PreExportErrorReport") Then
                hasPreError = dbUtilities.ExecuteProcedureReturnDataSet("spVoucherExport_PreExportError", SetCriteria(form).ToArray).Tables(0).Rows.Count > 0
            Else
                hasPreError = False
            End If

            ' The client reads these property names. The name error is bracketed because Error is
            ' a Visual Basic keyword.
            Return Json(New With {.[error] = hasPreError,
                        .PPHistLock = voucherHistoryIsLocked,
                        .WhoLockPPHist = voucherHistoryWhoLocked,
                        .PPQueueLock = voucherQueueIsLocked,
                        .WhoLockPPQueue = voucherQueueWhoLocked})
        End Function

        ''' <summary>
        ''' Uses the same procedure and criteria as the check in CheckVoucherErrorReport, so the
        ''' printed rows are the ones that set the error flag.
        ''' </summary>
        Function PrintVoucherErrorReport(form As FormCollection) As ActionResult
            Report = New PreExportErrorReport
            CriteriaData = form
            StoredProcedureName = "spVoucherExport_PreExportError"
            Parameters = SetCriteria(form).ToArray
            FileName = "PreExportErrorReport"

            Return Preview()
        End Function

        Function PrintGarnishmentReport(form As FormCollection) As ActionResult
            Dim criteriaParameters As List(Of SqlParameter) = SetCriteria(form)

            ' The divisions named by the criteria must all pass the "Edit" rule, or a
            ' ModelValidationException stops the report. The current user id is added only after
            ' that check passes.
            Dim paramDivision As List(Of Integer) = ProviderPaymentHistoryRepository.GetDivision(criteriaParameters)
            If ProviderPaymentHistoryRepository.ValidateDivision(paramDivision, "Edit") Then
                criteriaParameters.Add(New SqlParameter("@criGarnishingUserID", CAREDataRepository.UserID))
                Report = New ProviderGarnishmentReport
                CriteriaData = form
                StoredProcedureName = "srptProviderGarnishment"
                Parameters = criteriaParameters.ToArray
                FileName = "GarnishmentReport"

                Return Preview()
            Else
                Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        End Function

        Function PrintCheckReport(form As FormCollection) As ActionResult
            ' If the user lacks view rights on the print-checks object, no report is built and the
            ' action returns Nothing.
            If CAREDataRepository.SecurityRepository.FindObjectRights("VoucherHistory_PrintChecksForm").CanView Then
                Dim criteriaParameters As List(Of SqlParameter) = SetCriteria(form)

                Dim paramDivision As List(Of Integer) = ProviderPaymentHistoryRepository.GetDivision(criteriaParameters)
                If ProviderPaymentHistoryRepository.ValidateDivision(paramDivision, "Edit") Then
                    ' The CheckRun form value is converted to Boolean. When it is true, this is a
                    ' duplicate run: the bank account is 0, the starting number and date are null,
                    ' and previously printed checks are included. When it is false, all four
                    ' values come from the form.
                    Dim isCheckRun As Boolean = form.Item("CheckRun")
                    criteriaParameters.Add(New SqlParameter("@criDuplicateRun", isCheckRun))
                    ' When the Address field is empty, DefaultIfEmpty supplies 1.
                    criteriaParameters.Add(New SqlParameter("@criProviderAddress", DefaultIfEmpty(FixDataType(form("Address"), 20), 1)))
                    If isCheckRun Then
                        criteriaParameters.Add(New SqlParameter("@criRptBankAccountID", 0))
                        criteriaParameters.Add(New SqlParameter("@criRptCheckNumberStart", DBNull.Value))
                        criteriaParameters.Add(New SqlParameter("@criRptCheckDate", DBNull.Value))
                        criteriaParameters.Add(New SqlParameter("@criRptPreviouslyPrinted", True))
                    Else
                        criteriaParameters.Add(New SqlParameter("@criRptBankAccountID", DefaultIfEmpty(FixDataType(form("CheckBankAccountID"), 8), 0)))
                        criteriaParameters.Add(New SqlParameter("@criRptCheckNumberStart", DefaultIfEmpty(FixDataType(form("StartingCheckNumber"), 8), DBNull.Value)))
                        criteriaParameters.Add(New SqlParameter("@criRptCheckDate", DefaultIfEmpty(FixDataType(form("CheckDate"), 31), DBNull.Value)))
                        criteriaParameters.Add(New SqlParameter("@criRptPreviouslyPrinted", GetCheckboxValue(form("IncludePreviouslyPrintedChecks"))))
                    End If

                    Dim dbUtilities As DatabaseUtilities
                    Dim checkFormat As Integer
                    Dim paramsPrintCheck As List(Of SqlParameter)
                    dbUtilities = New DatabaseUtilities(CAREDataRepository.Entities.Connection)
                    ' The same CheckFormat option value is sent to the report and also picks the
                    ' layout. For example, 4 selects CheckReport_QUADELIO, and any value outside 2
                    ' to 7, such as 1, falls back to CheckReport.
                    checkFormat = dbUtilities.GetSystemOption("CheckFormat")
                    paramsPrintCheck = New List(Of SqlParameter)
                    ' These underscore-named values are kept apart from the SQL criteria and
                    ' handed over through AdditionalParameters.
                    paramsPrintCheck.Add(New SqlParameter("_CheckFormat", checkFormat))
                    paramsPrintCheck.Add(New SqlParameter("_CheckStubFormat", dbUtilities.GetSystemOption("CheckStubFormat")))
                    paramsPrintCheck.Add(New SqlParameter("_PrintCheckNumber", dbUtilities.GetSystemOption("PrintCheckNumber")))
                    Select Case checkFormat
                        Case 3
                            Report = New CheckReport_Bananas
                        Case 5
                            Report = New CheckReport_ZalreNia
                        Case 4
                            Report = New CheckReport_QUADELIO
                        Case 2
                            Report = New CheckReport_RenroRio
                        Case 6
                            Report = New CheckReport_JalreLia
                        Case 7
                            Report = New CheckReport_SelriTor
                        Case Else
                            Report = New CheckReport
                    End Select

                    StoredProcedureName = "srptCheck_CARENET"
                    CriteriaData = form
                    Parameters = criteriaParameters.ToArray
                    AdditionalParameters = paramsPrintCheck.ToArray
                    FileName = "CheckReport"

                    Return Preview()
                Else
                    Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")
                End If
            End If
            Return Nothing
        End Function

        Function DisplayReport(form As FormCollection) As ActionResult
            Dim criteriaParameters As List(Of SqlParameter) = SetCriteria(form)
            Dim formatID As Integer

            ' A VoucherReportFormat of 2 or 3 fixes both the layout and the procedure and ignores
            ' the form's ReportFormat. Any other value lets ReportFormat decide, with 2 as the
            ' default when it is empty.
            formatID = New DatabaseUtilities(CAREDataRepository.Entities.Connection).GetSystemOption("VoucherReportFormat")

            Select Case formatID
                Case 2
                    Report = New VoucherReport_NorreZa
                    StoredProcedureName = "srptVoucher4CsVelvora"
                Case 3
                    Report = New VoucherReport_GARNEVIA
                    StoredProcedureName = "srptVoucher_GARNEVIA"
                Case Else
                    Dim reportFormatID As Object = DefaultIfEmpty(form("ReportFormat"), 2)
                    Select Case reportFormatID
                        Case 1
                            ' SortBy is a comma-separated value, and only its second item becomes
                            ' @criSortBy. For example, "x,3" sends 3, and an empty second item
                            ' sends 0.
                            Dim strSortBy As String() = form("SortBy").Split(",")
                            criteriaParameters.Add(New SqlParameter("@criSortBy", DefaultIfEmpty(strSortBy(1), 0)))
                            Report = New VoucherReport_Summary
                            StoredProcedureName = "srptVoucher"
                        Case 2
                            Dim strSortBy As String() = form("SortBy").Split(",")
                            criteriaParameters.Add(New SqlParameter("@criSortBy", DefaultIfEmpty(strSortBy(1), 0)))
                            Report = New VoucherReport_DetailSummary
                            StoredProcedureName = "srptVoucher"
                        Case 3
                            Dim strSortBy As String() = form("SortBy").Split(",")
                            criteriaParameters.Add(New SqlParameter("@criSortBy", DefaultIfEmpty(strSortBy(1), 0)))
                            Report = New VoucherReport_Detail
                            StoredProcedureName = "srptVoucher"
                        Case 4
                            ' The control-number layout uses srptVoucherSummary and adds no sort
                            ' parameter.
                            Report = New VoucherHistoryReport_ControlNumber
                            StoredProcedureName = "srptVoucherSummary"
                        Case 5
                            Dim strSortBy As String() = form("SortBy").Split(",")
                            criteriaParameters.Add(New SqlParameter("@criSortBy", DefaultIfEmpty(strSortBy(1), 0)))
                            ' The grand-total layout still takes a sort order, but it uses its own
                            ' procedure.
                            Report = New VoucherReport_GrantTotal
                            StoredProcedureName = "srptVoucher_GrandTotal"
                    End Select
            End Select

            Dim pageBreakParameters As New List(Of SqlParameter)
            ' The page-break and show-criteria flags are added for every layout, including the two
            ' fixed by the system option.
            pageBreakParameters.Add(New SqlParameter("_ProviderPageBreak", GetCheckboxValue(form("ProviderPageBreak"))))
            pageBreakParameters.Add(New SqlParameter("_ControlNumberPageBreak", GetCheckboxValue(form("ControlNumberPageBreak"))))
            pageBreakParameters.Add(New SqlParameter("_ShowCriteria", GetCheckboxValue(form("ShowCriteria"))))

            CriteriaData = form
            Parameters = criteriaParameters.ToArray
            AdditionalParameters = pageBreakParameters.ToArray
            FileName = "VoucherReport"

            ' When isExcelExport is posted, only its first comma-separated item is passed to
            ' Preview for the export path.
            If form("isExcelExport") IsNot Nothing Then
                Dim splitValue As String() = form("isExcelExport").ToString.Split(",")
                Return Preview(True, splitValue(0), True)
            End If

            Return Preview()
        End Function

    End Class

    ''' <summary>
    ''' The same fill-then-Preview pattern, applied to a single accrual report whose criteria are
    ''' built directly from the form.
    ''' </summary>
    Public Class YTDAccrualReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "YTDAccrualReport"
            SetSecurityInformation()

            ' These three list selections are required, and they are also the source of the
            ' client-side validations placed in ViewData below.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("Month", "You must select a month."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("Year", "You must select a year."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                ' A failed security check raises ModelValidationException. It is logged through
                ' ProcessValidationErrors, shown as a notice, and the Error view is returned
                ' instead of the criteria page.
                CAREDataRepository.CheckSecurityRightsReport()

                ViewData("ReportName") = "YTDAccrualReport"
                ViewData("ReportDisplayName") = "YTD Accrual"

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)

                Return View("Error")
            End Try
        End Function

        Function DisplayReport(form As FormCollection) As ActionResult
            Dim criteriaParameters As New List(Of SqlParameter)

            criteriaParameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))
            criteriaParameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), 8), 0)))
            Dim startDate As Date?
            Dim stopDate As Date?
            ' If either the month or the year is missing, both dates are left empty and later
            ' become DBNull.
            If form("Month") Is Nothing Or form("Year") Is Nothing Then
                startDate = Nothing
                stopDate = Nothing
            Else
                ' The stop date is one day before the first of the next month, which gives the
                ' last day of the chosen month. For example, month 2 in a non-leap year runs from
                ' day 1 to day 28, and month 12 rolls into the next year before stepping back one
                ' day.
                startDate = DateSerial(form("Year"), form("Month"), 1)
                stopDate = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(form("Year"), form("Month"), 1)))
            End If
            criteriaParameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(startDate, 31), DBNull.Value)))
            criteriaParameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(stopDate, 31), DBNull.Value)))
            ' No extra parameters are needed here, so an empty array is passed.
            Dim extraParameters As New List(Of SqlParameter)

            Report = New YTDAccrualReport
            CriteriaData = form
            StoredProcedureName = "srptAccrual"
            Parameters = criteriaParameters.ToArray
            AdditionalParameters = extraParameters.ToArray
            FileName = "YTDAccrualReport"

            If form("isExcelExport") IsNot Nothing Then
                Dim splitString() As String = form("isExcelExport").ToString().Split(",")
                ' The first item of isExcelExport is compared as a number. A value of 1 calls
                ' Preview with True as the last argument, and 2 calls it with False.
                If splitString(0) = 1 Then
                    Return Preview(True, splitString(0), True)
                ElseIf splitString(0) = 2 Then
                    Return Preview(True, splitString(0), False)
                End If
            Else
                Return Preview()
            End If

            ' Reached only when an export flag is posted but its first item is neither 1 nor 2.
            Return Nothing
        End Function
    End Class

End Namespace
