' Report controller for the FENVARIO9500AP report. Before every action it registers security and
' four required-field rules. Index shows the criteria form. DisplayReport turns the posted
' criteria into stored-procedure parameters and passes them to the base Preview, either on screen
' or as an export.
Option Explicit On

Imports System.Data.SqlClient
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.Utilities

Namespace CAREWeb.Areas.Reports.Controllers
Public Class FENVARIO9500APReportController
	Inherits ReportController

	Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
		MyBase.OnActionExecuting(filterContext)

		' ObjectName is assigned before SetSecurityInformation runs, so that call sees this
		' report's name.
		ObjectName = "FENVARIO9500APReport"
		SetSecurityInformation()

		Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
		Validator.Validations.Add(New ValidateNotEmptyListItem("Month", "You must select a month."))
		Validator.Validations.Add(New ValidateNotEmptyListItem("Year", "You must select a year."))
		Validator.Validations.Add(New ValidateNotEmptyListItem("DataSource", "You must select a data source."))

		' This runs after all four rules are added, so the view receives client-side checks for
		' every required field.
		ViewData("ClientSideValidations") = Validator.ClientSideValidations()

	End Sub

	' GET: Reports/FENVARIO9500APReport
	Function Index() As ActionResult

		Try
			CAREDataRepository.CheckSecurityRights()
			Return View()
		Catch ex As ModelValidationException
			ProcessValidationErrors(ex, CAREDataRepository)
			DisplayNotice(ex.Message)
			Return View("Error")
		End Try
	End Function

	Function DisplayReport(form As System.Web.Mvc.FormCollection) As ActionResult

		Dim sqlParameters As New List(Of SqlParameter)

		' Set the SQL parameters

		sqlParameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))
		' Both dates are built from the same Month and Year fields; an empty result is sent as
		' DBNull.Value rather than a default.
		sqlParameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(GetFirstDayOfMonth(form("Month"), form("Year")), 31), DBNull.Value)))
		sqlParameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(GetLastDayOfMonth(form("Month"), form("Year")), 31), DBNull.Value)))
		sqlParameters.Add(New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), 20), 1)))
		sqlParameters.Add(New SqlParameter("@criUseIssueDate", GetCheckboxValue(form("UseIssueDate"))))

		Report = New FENVARIO9500APReport

		CriteriaData = form

		StoredProcedureName = "srptFENVARIO9500AP"
		Parameters = sqlParameters.ToArray()
		FileName = "FENVARIO9500APReport"

		' Only the first comma-separated value selects the export mode; for example, "2,x" calls
		' Preview(True, 2, False), while a missing field uses the default Preview.
		If form("isExcelExport") IsNot Nothing Then
			Dim exportArray As String() = form("isExcelExport").ToString().Split(CChar(","))
			If exportArray(0) = 1 Then
				Return Preview(True, CInt(exportArray(0)), True)
			ElseIf exportArray(0) = 2 Then
				Return Preview(True, CInt(exportArray(0)), False)
			End If
		Else
			Return Preview()
		End If

	End Function

	Function AccountingEntry(DivisionID As Integer) As ActionResult
		Return View()
	End Function


End Class
End Namespace
