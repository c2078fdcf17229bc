' Serves the provider payment request report screen. Index loads format options and rights into
' ViewData, and each posted filter form is turned into one ordered SQL parameter list by
' SetCriteria. That same list feeds three actions: Count returns a row count as JSON,
' PrintCountByProviderReport renders a per-provider count report, and DisplayReport renders the
' main report in a layout chosen from a system option. Every action first passes through
' OnActionExecuting, which registers the field validations and publishes their client-side form.
' The report actions fill inherited report state (Report, StoredProcedureName, CriteriaData,
' Parameters, FileName) and then hand off to Preview.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Controllers

Namespace CAREWeb.Areas.Reports.Controllers
    ''' <summary>
    ''' Relies on members inherited from ReportController, such as CAREDataRepository, Validator,
    ''' Preview and the report state properties, throughout.
    ''' </summary>
    Public Class ProviderPaymentRequestReportController
        Inherits ReportController


        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            ' The base handler runs first, and this report's name and rules are then layered on
            ' top of it.
            MyBase.OnActionExecuting(filterContext)

            ' ObjectName is assigned before SetSecurityInformation is called.
            ObjectName = "ProviderPaymentRequestReport"

            SetSecurityInformation()

            ' The rules are rebuilt on every action. Each key must match the form key read in
            ' SetCriteria, for example ChildID here and form("ChildID") there.
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))

            Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
            ' Each text range rule pairs a From field with its To field, so the To value cannot
            ' sort before the From value.
            Validator.Validations.Add(New ValidateTextRange("ChildNameFrom", "ChildNameTo", "The ending child name filter must be on or after the beginning child name filter."))
            Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ValidateTextRange("FamilyNameFrom", "FamilyNameTo", "The ending family name filter must be on or after the beginning family name filter."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateTextRange("ProviderNameFrom", "ProviderNameTo", "The ending provider name filter must be on or after the beginning provider name filter."))
            Validator.Validations.Add(New ValidateInteger("ScheduleID", "A valid schedule ID is required."))
            Validator.Validations.Add(New ValidateInteger("AttendanceSheetIDFrom", "A valid beginning attendance sheet ID is required."))
            Validator.Validations.Add(New ValidateInteger("AttendanceSheetIDTo", "A valid ending attendance sheet ID is required."))
            ' The numeric range check comes after both attendance sheet IDs have been checked as
            ' integers.
            Validator.Validations.Add(New ValidateNumericRange("AttendanceSheetIDFrom", "AttendanceSheetIDTo", "The ending attendance sheet ID must be greater than or equal to the beginning attendance sheet ID."))

            Validator.Validations.Add(New ValidateNotEmptyListItem("StartMonth", "You must select a start month."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("StartYear", "You must select a start year."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("StopMonth", "You must select a stop month."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("StopYear", "You must select a stop year."))
            ' The range rule is given only the two year fields. The month selections are checked
            ' only for being non-empty.
            Validator.Validations.Add(New ValidateNumericRange("StartYear", "StopYear", "The stop month/year must be on or after start month/year."))

            ' This runs after every Add, so the view receives the full rule set for client-side
            ' checking.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations
        End Sub

        Function Index() As ActionResult

            Try

                ' The rights check runs before any option is read. A ModelValidationException
                ' thrown here or below falls to the Catch and shows the Error view.
                Me.CAREDataRepository.CheckSecurityRightsReport()
                ViewData("Format") = Me.CAREDataRepository.GetSystemOption("ProviderPaymentRequestFormat")
                ViewData("DefaultPVAddress") = Me.CAREDataRepository.GetSystemOption("ProviderPaymentRequestProviderAddress")
                ' This is the same system option as Format, exposed to the view under a second
                ' key.
                ViewData("ProviderPaymentRequestReportFormat") = Me.CAREDataRepository.GetSystemOption("ProviderPaymentRequestFormat")
                ' These are the rights for the generate-history object, handed to the view for its
                ' use.
                Dim rbc = CAREDataRepository.SecurityRepository.FindObjectRights("ProviderPaymentRequest_GenerateHistoryReport")
                ViewData("GenIDStatSecurityObj") = rbc
                Return View()


            Catch ex As ModelValidationException

                ' Validation errors are recorded and the exception message is shown as a notice
                ' before the Error view is returned.
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")

            End Try

        End Function
        ''' <summary>
        ''' The GET request only renders the form. The posted form is handled by
        ''' PrintCountByProviderReport.
        ''' </summary>
        <HttpGet>
        Public Function CountByProvider() As ActionResult
            Return View()
        End Function

        ''' <summary>
        ''' Builds the shared parameter list used by Count and both report actions. Names and order
        ''' are fixed here, and unset inputs fall back to DBNull, 0, 1 or 2, depending on the
        ''' parameter.
        ''' </summary>
        Function SetCriteria(form As FormCollection) As List(Of SqlClient.SqlParameter)

            Dim params As New List(Of SqlClient.SqlParameter)

            Dim StartDate As Date?
            ' If either the start month or the start year is missing, there is no start date.
            ' Otherwise the date is the first day of the chosen month, so month 3 gives day 1 of
            ' March in the chosen year.
            If form("StartMonth") Is Nothing Or form("StartYear") Is Nothing Then
                StartDate = Nothing
            Else
                StartDate = DateSerial(CInt(form("StartYear")), CInt(form("StartMonth")), 1)
            End If

            Dim StopDate As Date?
            If form("StopMonth") Is Nothing Or form("StopYear") Is Nothing Then
                StopDate = Nothing
            Else
                ' The stop date is taken from the first of the stop month through LastDayOfMonth,
                ' so the stop bound sits at the end of that month, not its start.
                StopDate = LastDayOfMonth(DateSerial(CInt(form("StopYear")), CInt(form("StopMonth")), 1))
            End If

            ' A null start or stop date is sent as DBNull.Value through DefaultIfEmpty.
            params.Add(New SqlClient.SqlParameter("@dteStartDate", DefaultIfEmpty(FixDataType(StartDate, 31I), DBNull.Value)))
            params.Add(New SqlClient.SqlParameter("@dteStopDate", DefaultIfEmpty(FixDataType(StopDate, 31I), DBNull.Value)))
            params.Add(New SqlClient.SqlParameter("@intDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8I), 0I)))
            params.Add(New SqlClient.SqlParameter("@criVariable", DefaultIfEmpty(FixDataType(form("Variable"), 8I), 2I)))
            params.Add(New SqlClient.SqlParameter("@intProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), 8I), 0I)))
            params.Add(New SqlClient.SqlParameter("@criMultipleSites", DefaultIfEmpty(FixDataType(form("MultipleSites"), 8I), 2I)))

            Dim ProviderNameFrom As String = DefaultIfEmpty(form("ProviderNameFrom"), "")
            Dim ProviderNameTo As String = DefaultIfEmpty(form("ProviderNameTo"), "")
            ' When both bounds are blank, both are passed through ReplaceValue with "" and
            ' DBNull.Value. Once either bound is set, "zzz" is appended to the stop. For example,
            ' From "" and To "Smith" send "" and "Smithzzz", so names that start with "Smith"
            ' still fall inside the range, and To "" alone becomes "zzz".
            If ProviderNameFrom.Length = 0 And ProviderNameTo.Length = 0 Then
                params.Add(New SqlClient.SqlParameter("@varProviderStart", ReplaceValue(ProviderNameFrom, "", DBNull.Value)))
                params.Add(New SqlClient.SqlParameter("@varProviderStop", ReplaceValue(ProviderNameTo, "", DBNull.Value)))
            Else
                params.Add(New SqlClient.SqlParameter("@varProviderStart", ProviderNameFrom))
                params.Add(New SqlClient.SqlParameter("@varProviderStop", ProviderNameTo & "zzz"))
            End If

            ' The AP ID is sent as text, not through FixDataType, and a blank value goes through
            ' ReplaceValue the same way as the name bounds.
            Dim ItemString As String = DefaultIfEmpty(form("ProviderAPID"), "")
            params.Add(New SqlClient.SqlParameter("@criProviderAPID", ReplaceValue(ItemString, "", DBNull.Value)))
            params.Add(New SqlClient.SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeID"), 8I), 0I)))
            params.Add(New SqlClient.SqlParameter("@intFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), 8I), 0I)))


            Dim FamilyNameFrom As String = DefaultIfEmpty(form("FamilyNameFrom"), "")
            Dim FamilyNameTo As String = DefaultIfEmpty(form("FamilyNameTo"), "")
            ' The family name bounds follow the same blank and "zzz" handling as the provider name
            ' bounds.
            If FamilyNameFrom.Length = 0 And FamilyNameTo.Length = 0 Then
                params.Add(New SqlClient.SqlParameter("@varFamilyStart", ReplaceValue(FamilyNameFrom, "", DBNull.Value)))
                params.Add(New SqlClient.SqlParameter("@varFamilyStop", ReplaceValue(FamilyNameTo, "", DBNull.Value)))
            Else
                params.Add(New SqlClient.SqlParameter("@varFamilyStart", FamilyNameFrom))
                params.Add(New SqlClient.SqlParameter("@varFamilyStop", FamilyNameTo & "zzz"))
            End If

            params.Add(New SqlClient.SqlParameter("@intChildID", DefaultIfEmpty(FixDataType(form("ChildID"), 8I), 0I)))

            Dim ChildNameFrom As String = DefaultIfEmpty(form("ChildNameFrom"), "")
            Dim ChildNameTo As String = DefaultIfEmpty(form("ChildNameTo"), "")
            ' The child name bounds use the same blank and "zzz" handling.
            If ChildNameFrom.Length = 0 And ChildNameTo.Length = 0 Then
                params.Add(New SqlClient.SqlParameter("@varChildStart", ReplaceValue(ChildNameFrom, "", DBNull.Value)))
                params.Add(New SqlClient.SqlParameter("@varChildStop", ReplaceValue(ChildNameTo, "", DBNull.Value)))
            Else
                params.Add(New SqlClient.SqlParameter("@varChildStart", ChildNameFrom))
                params.Add(New SqlClient.SqlParameter("@varChildStop", ChildNameTo & "zzz"))
            End If

            params.Add(New SqlClient.SqlParameter("@intScheduleID", DefaultIfEmpty(FixDataType(form("ScheduleID"), 8I), 0I)))
            params.Add(New SqlClient.SqlParameter("@intProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), 8I), 0I)))
            ' The user ID comes from the repository, not from the posted form.
            params.Add(New SqlClient.SqlParameter("@intUserID", Me.CAREDataRepository.UserID))
            params.Add(New SqlClient.SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("ProviderAddress"), 20I), 1I)))
            params.Add(New SqlClient.SqlParameter("@criTimeSheetIDStart", DefaultIfEmpty(FixDataType(form("AttendanceSheetIDFrom"), 8I), 0I)))
            params.Add(New SqlClient.SqlParameter("@criTimeSheetIDStop", DefaultIfEmpty(FixDataType(form("AttendanceSheetIDTo"), 8I), 0I)))
            ' Both checkbox fields are converted by Utilities.GetCheckboxValue, not by
            ' FixDataType.
            params.Add(New SqlClient.SqlParameter("@criGenerateHistory", Utilities.GetCheckboxValue(form("GenerateHistory"))))
            params.Add(New SqlClient.SqlParameter("@intPreviouslyInvoiced", Utilities.GetCheckboxValue(form("IncludePreviouslyPrinted"))))
            params.Add(New SqlClient.SqlParameter("@criCountByProvider", DefaultIfEmpty(FixDataType(form("CountByProvider"), 8I), 0I)))
            params.Add(New SqlClient.SqlParameter("@criPaperless", DefaultIfEmpty(FixDataType(form("Paperless"), 20I), 2I)))
            Return params

        End Function

        ''' <summary>
        ''' Returns only a count for the current filters, built from the same SetCriteria parameters
        ''' as the reports, so the count matches what the report would select.
        ''' </summary>
        Function Count(form As FormCollection) As JsonResult

            Dim db As New CAREData.DatabaseUtilities(Me.CAREDataRepository.Entities.Connection)

            ' The procedure result is returned unchanged under the JSON property count.
            Dim results = db.ExecuteProcedureReturnField("srptProviderPaymentRequest_Count", SetCriteria(form).ToArray)

            Return Json(New With {.count = results})

        End Function

        Public Function PrintCountByProviderReport(form As FormCollection) As ActionResult

            ' The report class, procedure, criteria and parameters are assigned before Preview is
            ' called, the same pattern DisplayReport follows.
            Report = New ProviderPaymentRequestReport_CountByProvider
            StoredProcedureName = "srptProviderPaymentRequest_CountByProvider"
            CriteriaData = form
            Parameters = SetCriteria(form).ToArray

            FileName = "ProviderPaymentRequestCountByProviderReport"
            Return Preview(False, 0, False)

        End Function

        Function DisplayReport(form As FormCollection) As ActionResult

            ' The format option picks the report class. TALREVAN and VALSATRO have their own
            ' classes, and any other value gets ProviderPaymentRequestReport.
            Dim Format As Object = CAREDataRepository.GetSystemOption("ProviderPaymentRequestFormat")
            If Format = Enumerations.ProviderPaymentRequestReportFormat.TALREVAN Then
                Report = New ProviderPaymentRequestReport_TALREVAN
                StoredProcedureName = "srptProviderPaymentRequest_CARENET"
            ElseIf Format = Enumerations.ProviderPaymentRequestReportFormat.VALSATRO Then
                Report = New ProviderPaymentRequestReport_VALSATRO
            Else
                Report = New ProviderPaymentRequestReport
            End If

            ' This assignment follows the format branch, so it is the procedure name in effect
            ' when Preview runs.
            StoredProcedureName = "srptProviderPaymentRequest"
            CriteriaData = form
            Parameters = SetCriteria(form).ToArray

            FileName = "ProviderPaymentRequestReport"

            ' The timeout is set to 3600 for this report only. The count-by-provider action leaves
            ' it unchanged.
            Timeout = 3600

            If form("isExcelExport") IsNot Nothing Then
                ' A form key posted more than once arrives comma-joined, so only the first value
                ' is used. For example, "2,1" yields 2 and calls Preview(True, 2, False).
                Dim values As String() = form("isExcelExport").ToString().Split(",")
                If values(0) = 1 Then
                    ' A value of 1 passes True as the third argument, while 2 passes False. Any
                    ' other value, or a missing field, gives the plain Preview(False, 0, False).
                    Return Preview(True, CInt(values(0)), True)
                ElseIf values(0) = 2 Then
                    Return Preview(True, CInt(values(0)), False)
                Else
                    Return Preview(False, 0, False)
                End If
            Else
                Return Preview(False, 0, False)
            End If

        End Function

    End Class

End Namespace
