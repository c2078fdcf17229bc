' Serves a report of payments filtered by division, a check date range and a batch number range.
' OnActionExecuting runs before each action. It sets the object name and security information,
' then registers the field rules and the two range rules, and stores their client scripts in
' ViewData. Index checks report rights and shows the criteria view. DisplayReport maps the posted
' criteria onto typed stored-procedure parameters, puts them with the report class and file name
' into inherited state, and calls Preview for a screen or Excel result.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class PaymentsIntoGEARSReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "PaymentsIntoGEARSReport"

            SetSecurityInformation()

            ' Set validation rules.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "A valid check start date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "A valid check stop date is required."))
            ' Both dates are first checked as valid dates on their own; this rule then rejects a
            ' stop date earlier than the start date.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate",
                                                                                        "The stop date must be on or after the start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("BatchNumberFrom", "A valid beginning batch number is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("BatchNumberTo", "A valid ending batch number is required."))
            ' Each batch field must be an integer, and the pair must be ordered. For example, From
            ' 10 and To 5 fails with the message below, while 5 and 5 passes.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNumericRange("BatchNumberFrom", "BatchNumberTo",
                                                                                        "The ending batch number must be greater than or equal to the beginning batch number."))

            ' Write client side validation scripts for all adds and all edits.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub
        Function Index() As ActionResult
            Try
                ' Check user's security rights to view this screen.
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Const ReportName As String = "srptPaymentsIntoGEARS"

            ' Create the report parameters for excel and pdf
            Dim parms() As SqlParameter = New List(Of SqlParameter) From {
                New SqlParameter("@criLedgerStartDate", utilities.DefaultIfEmpty(utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)),
                New SqlParameter("@criLedgerStopDate", utilities.DefaultIfEmpty(utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)),
                New SqlParameter("@criDivisionID", utilities.DefaultIfEmpty(utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)),
                New SqlParameter("@criBatchIDStart", utilities.DefaultIfEmpty(utilities.FixDataType(form("BatchNumberFrom"), SqlDbType.Int), 0)),
                New SqlParameter("@criBatchIDStop", utilities.DefaultIfEmpty(utilities.FixDataType(form("BatchNumberTo"), SqlDbType.Int), 0))
            }.ToArray()

            ' Set up report parameters to preview.
            Report = New PaymentsIntoGEARSReport()
            CriteriaData = form
            StoredProcedureName = ReportName
            Parameters = parms
            FileName = "PaymentsIntoGEARSReport"

            ' Export to excel if requested else default to Preview()
            If form("isExcelExport") IsNot Nothing Then
                ' Multiple posted values arrive comma-joined; the first decides landscape (1) or
                ' portrait (2).
                Dim excelRequest As String() = form("isExcelExport").ToString().Split(",")
                Select Case CDbl(excelRequest(0))
                    Case 1
                        Return Preview(True, CInt(excelRequest(0)), True) ' Excel Landscape
                    Case 2
                        Return Preview(True, CInt(excelRequest(0)), False) ' Excel Portrait
                End Select
            Else
                ' Without an export request the report is previewed.
                Return Preview(False, 0, False)
            End If
        End Function
    End Class
End Namespace
