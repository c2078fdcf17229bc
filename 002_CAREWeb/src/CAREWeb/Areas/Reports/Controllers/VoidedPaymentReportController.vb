' Sets up and runs the Voided Payment report. Before each action, the controller registers
' division, date-range and data-source validations and puts their client-side form in ViewData.
' Index checks report rights before showing the filter page. DisplayReport turns the posted
' filters into four SQL parameters for srptVoidedPayment, stores them with a VoidedPaymentReport
' in inherited members, and calls Preview in the mode chosen by isExcelExport.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData.SecureRepository

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class VoidedPaymentReportController
        Inherits ReportController


        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            MyBase.OnActionExecuting(filterContext)
            ObjectName = "VoidedPaymentReport"
            SetSecurityInformation()


            ' Division and data source must be picked from lists. The date-range check runs
            ' alongside the two single-date checks, and its message accepts a stop date equal to
            ' the start date.
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("DataSource", "You must select a data source."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub
        ' GET: Reports/VoidedPaymentReport/

        Function Index() As ActionResult
            ' Only ModelValidationException leads to the notice and the Error view; other
            ' exceptions are not caught here.
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                ' ObjectName is available here because OnActionExecuting sets it before every
                ' action.
                ViewData("ReportName") = ObjectName
                ViewData("ReportDisplayName") = "Voided Payment"
                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try

        End Function
        ' that allows us to preview the report with the filters specified.
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Dim Parameters As New List(Of SqlParameter)
            ' There is one report layout, so there is no format switch. The fallback given to
            ' DefaultIfEmpty is 0 for division, 1 for data source and DBNull.Value for each date.
            Parameters.Add(New SqlParameter("@criDivisionID", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            Parameters.Add(New SqlParameter("@criDataSource", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("DataSource"), SqlDbType.Int), 1)))
            Parameters.Add(New SqlParameter("@criStartDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            Parameters.Add(New SqlParameter("@criStopDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

            ' AdditionalParameters stays empty and is stored as an empty array below.
            Dim AdditionalParameters As New List(Of SqlParameter)

            Report = New VoidedPaymentReport

            CriteriaData = form
            StoredProcedureName = "srptVoidedPayment"
            Me.Parameters = Parameters.ToArray
            Me.AdditionalParameters = AdditionalParameters.ToArray
            ' The file name is the same text as ObjectName, "VoidedPaymentReport".
            FileName = ObjectName

            ' Only the first comma-separated value of isExcelExport is checked. For example, "1"
            ' leads to Preview(True, "1", True), and no field leads to Preview(False, 0, False).
            If Not form("isExcelExport") Is Nothing Then
                Dim parts() = form("isExcelExport").ToString().Split(",")

                If parts(0) = 1 Then
                    Return Preview(True, parts(0), True)
                ElseIf parts(0) = 2 Then
                    Return Preview(True, parts(0), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If

        End Function


    End Class
End Namespace
