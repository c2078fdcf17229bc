' A controller for the outstanding invoices report that checks report rights, collects criteria
' and hands them to the shared report preview. Before each action it adds validations for
' division, provider, month and year and puts their client-side form in ViewData. Index shows the
' criteria view, or the Error view when the rights check fails. DisplayReport and ExportReport
' build the same parameters, with the chosen month turned into its first and last day. Each sets
' the inherited Report, CriteriaData, StoredProcedureName, Parameters and FileName before calling
' Preview.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Models

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class OutstandingInvoicesReportController
        Inherits ReportController
        ''' <summary>
        ''' The base handler runs first, and ObjectName is set before SetSecurityInformation is
        ''' called. ViewData is filled only after the last validation is added, so the client-side
        ''' rules include all four.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "OutstandingInvoicesReport"
            SetSecurityInformation()

            ' Validations
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            ' ProviderID is checked as an integer, while division, month and year are checked as
            ' non-empty list selections.
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("Month", "You must select a month."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("Year", "You must select a year."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations
        End Sub

        Function Index() As ActionResult
            Try
                ' Only a ModelValidationException is caught here. It is registered through
                ' ProcessValidationErrors, its message is shown as a notice, and the Error view is
                ' returned.
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch vex As ModelValidationException
                'register the error and redirect
                ProcessValidationErrors(vex, CAREDataRepository)
                DisplayNotice(vex.Message)
                Return View("Error")
            End Try
        End Function

        Function DisplayReport(form As FormCollection) As ActionResult
            ' Each ID passes through FixDataType with code 8 and then DefaultIfEmpty with 0 as the
            ' fallback. ProgramID and SpecialistID are read here even though no validation is
            ' registered for them.
            Dim parms As New List(Of SqlParameter) From {
                New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)),
                New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), 8), 0)),
                New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), 8), 0)),
                New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), 8), 0))
            }

            ' Deal with month/year selections
            Dim fromDate As Date?
            Dim toDate As Date?

            ' If either Month or Year is absent, both dates stay Nothing rather than forming a
            ' partial range.
            If form("Month") Is Nothing Or form("Year") Is Nothing Then
                fromDate = Nothing
                toDate = Nothing
            Else
                ' The range starts on day 1 of the chosen month. For example, month 2 gives day 1
                ' of February of the chosen year.
                fromDate = DateSerial(CInt(form("Year")), CInt(form("Month")), 1)
                ' One month is added to day 1 and then one day is taken away, which gives the last
                ' day of the month. For February this is day 29 in a leap year and day 28
                ' otherwise, with no day count table needed.
                toDate = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(CInt(form("Year")), CInt(form("Month")), 1)))
            End If

            ' A Nothing date is given DBNull.Value as its DefaultIfEmpty fallback, not 0 as the
            ' IDs use.
            parms.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(fromDate, 31), DBNull.Value)))
            parms.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(toDate, 31), DBNull.Value)))

            ' All five inherited properties are set here, before any of the Preview calls below.
            Report = New OutstandingInvoicesReport()
            CriteriaData = form
            StoredProcedureName = "srptOutstandingInvoices"
            Parameters = parms.ToArray
            FileName = "OutstandingInvoicesReport"

            If form("isExcelExport") IsNot Nothing Then
                ' When a form field is posted more than once, its values arrive joined by commas,
                ' so only the first value decides the output mode.
                Dim isExcelExport() = form("isExcelExport").ToString().Split(",")
                ' A value of 1 calls Preview(True, 1, True) and a value of 2 calls Preview(True,
                ' 2, False). With no isExcelExport field at all, Preview(False, 0, False) is
                ' called.
                If isExcelExport(0) = 1 Then
                    Return Preview(True, CInt(isExcelExport(0)), True)
                ElseIf isExcelExport(0) = 2 Then
                    Return Preview(True, CInt(isExcelExport(0)), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If

        End Function


        ''' <summary>
        ''' Only POST requests reach this action.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)>
        Function ExportReport(form As FormCollection) As ActionResult
            ' This parameter build repeats the one in DisplayReport. Any change to names, codes or
            ' fallbacks must be made in both.
            Dim parms As New List(Of SqlParameter) From {
                New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)),
                New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), 8), 0)),
                New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), 8), 0)),
                New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), 8), 0))
            }

            ' Deal with month/year selections
            Dim fromDate As Date?
            Dim toDate As Date?

            If form("Month") Is Nothing Or form("Year") Is Nothing Then
                fromDate = Nothing
                toDate = Nothing
            Else
                fromDate = DateSerial(CInt(form("Year")), CInt(form("Month")), 1)
                ' This is the same last-day calculation as in DisplayReport.
                toDate = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(CInt(form("Year")), CInt(form("Month")), 1)))
            End If

            parms.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(fromDate, 31), DBNull.Value)))
            parms.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(toDate, 31), DBNull.Value)))

            Report = New OutstandingInvoicesReport()
            CriteriaData = form
            StoredProcedureName = "srptOutstandingInvoices"
            Parameters = parms.ToArray
            FileName = "OutstandingInvoicesReport"

            ' The mode is fixed here, so the form's isExcelExport is ignored. The third argument
            ' is False, while in DisplayReport a value of 1 passes True.
            Return Preview(True, 1, False)
        End Function
    End Class
End Namespace
