' Renders the family fee activity statement for a division, a date range and optional provider,
' family, specialist and program filters. OnActionExecuting registers the division and date-range
' validations and publishes them for client-side checking. DisplayReport converts each posted
' field with its own fallback and adds the display checkboxes as additional parameters. It then
' sets the inherited report fields and calls Preview, choosing the export mode from the first
' isExcelExport value.
Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.Utilities
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.Altova.RaptorXML
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FamilyFeeActivityStatementReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "FamilyFeeActivityStatementReport"
            SetSecurityInformation()
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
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

        Function DisplayReport(form As System.Web.Mvc.FormCollection) As ActionResult
            Dim reportParams As New List(Of SqlParameter)
            'Create report parameters
            reportParams.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), FixtureOptions.Int64), 0)))
            reportParams.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), FixtureOptions.DateTime), DBNull.Value)))
            reportParams.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), FixtureOptions.DateTime), DBNull.Value)))
            ' Provider and family fall back to DBNull.Value, while specialist and program group
            ' fall back to 0. The procedure therefore sees NULL for the first pair and zero for
            ' the second when they are left empty.
            reportParams.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), FixtureOptions.Int64), DBNull.Value)))
            reportParams.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), FixtureOptions.Int64), DBNull.Value)))
            reportParams.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), FixtureOptions.Int64), 0)))
            reportParams.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), FixtureOptions.Int64), 0)))
            ' ProgramID goes through ReplaceValue with 0 and DBNull.Value, so a posted 0 reaches
            ' the procedure as NULL rather than zero.
            reportParams.Add(New SqlParameter("@criProgramID", ReplaceValue(FixDataType(form("ProgramID"), FixtureOptions.Int64), 0, DBNull.Value)))
            ' LimitToProgram is converted as a bit and falls back to 0 when missing or empty.
            reportParams.Add(New SqlParameter("@criLimitToProgram", DefaultIfEmpty(FixDataType(form("LimitToProgram"), FixtureOptions.Bit), 0)))

            Dim additionalParams As New List(Of SqlParameter)
            ''Create additional report parameters - these are used, but not passed to the stored procedures
            additionalParams.Add(New SqlParameter("_TestValue", "Test"))
            ' Both display checkboxes are read with GetCheckboxValue and travel only in
            ' AdditionalParameters, not in Parameters.
            additionalParams.Add(New SqlParameter("_PageBreakBetweenFamilies", GetCheckboxValue(form("PageBreakBetweenFamilies"))))
            additionalParams.Add(New SqlParameter("_ShowTotalPaymentsByProgram", GetCheckboxValue(form("ShowTotalPaymentsByProgram"))))

            Report = New FamilyFeeActivityStatementReport
            CriteriaData = form
            StoredProcedureName = "srptFamilyFeeActivityStatement"
            Parameters = reportParams.ToArray
            AdditionalParameters = additionalParams.ToArray
            FileName = "FamilyFeeActivityStatementReport"

            ' Unlike the other controllers here, the third Preview argument depends on the type:
            ' True for 1 and False for 2.
            If form("isExcelExport") IsNot Nothing Then
                Dim strings As String() = form("isExcelExport").ToString().Split(",")
                If strings(0) = 1 Then
                    Return Preview(True, CInt(strings(0)), True)
                ElseIf strings(0) = 2 Then
                    Return Preview(True, CInt(strings(0)), False)
                End If
            Else
                Return Preview()
            End If

        End Function

    End Class
End Namespace
