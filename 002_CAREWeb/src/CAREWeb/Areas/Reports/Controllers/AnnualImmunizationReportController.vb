' Produces the annual immunization report or its worksheet variant for a division and date range,
' optionally narrowed by specialist, program, provider and classroom. Each action first registers
' the criteria rules and publishes their client-side form in ViewData. DisplayReport builds seven
' stored-procedure parameters plus a separate confidential flag. It then chooses the report class,
' procedure and file name from ReportFormat, sets a timeout and report-server execution, and calls
' Preview in normal or export mode.
#Region "Imports Statements"

Imports System.Web.Mvc
Imports CAREWeb.ModelValidation
Imports System.Web
Imports CAREWeb.ReportModels
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

#End Region

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class AnnualImmunizationReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            MyBase.OnActionExecuting(filterContext)

            ObjectName = "AnnualImmunizationReport"
            SetSecurityInformation()

            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            ' ReportFormat is required here, but DisplayReport still falls back to the standard
            ' report for unexpected values.
            Validator.Validations.Add(New ValidateNotEmptyListItem("ReportFormat", "You must select a report format."))
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter a stop date."))

            ' This must follow every Validations.Add call, because only rules already registered
            ' are sent to the page.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub

        Function Index() As ActionResult

            Try

                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try

        End Function

        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            'Set Stored Procedure Parameters

            Dim sqlParams(6) As SqlClient.SqlParameter
            ' Optional filters left empty are sent as 0. For example, choosing no classroom gives
            ' @criClassroomID = 0. Empty dates become SQL NULL through DBNull.Value.
            sqlParams(0) = New SqlClient.SqlParameter("@criDivisionID", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("DivisionID"), SqlDbType.Int), 0))
            sqlParams(1) = New SqlClient.SqlParameter("@criSpecialistID", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("SpecialistID"), SqlDbType.Int), 0))
            sqlParams(2) = New SqlClient.SqlParameter("@criProgramID", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("ProgramID"), SqlDbType.Int), 0))
            sqlParams(3) = New SqlClient.SqlParameter("@criProviderID", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("ProviderID"), SqlDbType.Int), 0))
            sqlParams(4) = New SqlClient.SqlParameter("@criClassroomID", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("ClassroomID"), SqlDbType.Int), 0))
            sqlParams(5) = New SqlClient.SqlParameter("@criStartDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("StartDate"), SqlDbType.Date), DBNull.Value))
            sqlParams(6) = New SqlClient.SqlParameter("@criStopDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("StopDate"), SqlDbType.Date), DBNull.Value))

            Dim sqlParams2 = New List(Of SqlClient.SqlParameter)
            ' The confidential checkbox goes into its own list and is passed through
            ' AdditionalParameters rather than with the stored-procedure parameters above.
            sqlParams2.Add(New SqlClient.SqlParameter("_Confidential", Global.CAREWeb.Utilities.GetCheckboxValue(form.Item("Confidential"))))

            Dim reportFormat As String = form.Item("ReportFormat")
            ' This comparison is text against text, unlike the numeric comparisons in the other
            ' report controllers, so only the exact strings "1" or "2" match. A value such as "01"
            ' falls through to the Else branch.
            If reportFormat = CStr(1) Then
                Report = New AnnualImmunizationReport
                StoredProcedureName = "srptAnnualImmunization"
                FileName = "AnnualImmunizationReport"
            ElseIf reportFormat = CStr(2) Then
                Report = New AnnualImmunizationReport_Worksheet
                StoredProcedureName = "srptAnnualImmunizationWorksheet"
                FileName = "AnnualImmunizationWorksheetReport"
            Else
                Report = New AnnualImmunizationReport
                StoredProcedureName = "srptAnnualImmunization"
                FileName = "AnnualImmunizationReport"
            End If

            CriteriaData = form
            Parameters = sqlParams
            AdditionalParameters = sqlParams2.ToArray
            ' Timeout and RunOnReportServer are set after the report choice and before any Preview
            ' call, so both normal and export runs use them.
            Timeout = 5600

            RunOnReportServer = True

            'If export then do export
            If form.Item("isExcelExport") IsNot Nothing Then
                ' The first comma-separated value picks the mode. "1" calls Preview with a
                ' trailing True, and "2" calls it without one. The string is converted to a number
                ' for the comparison.
                Dim value As String() = form.Item("isExcelExport").ToString().Split(",")

                If value(0) = 1 Then
                    Return Preview(True, value(0), True)
                ElseIf value(0) = 2 Then
                    Return Preview(True, value(0))
                End If

            Else
                'Run Report as normal
                Return Preview()
            End If

        End Function

    End Class
End Namespace
