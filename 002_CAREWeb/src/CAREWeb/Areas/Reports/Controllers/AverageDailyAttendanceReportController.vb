' Serves the average daily attendance report: the criteria page and the request that runs it.
' OnActionExecuting names the object, sets security information and registers field rules before
' each action, and Index checks report rights before showing the form. DisplayReport maps the
' posted form to eight stored-procedure parameters, with every ID falling back to 0 and the dates
' to DBNull.Value. It stores them with the report settings in inherited properties and calls
' Preview in the mode chosen by isExcelExport.
Imports Microsoft.VisualBasic
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREWeb.AverageDailyAttendanceReport
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Namespace CAREWeb.Areas.Reports.Controllers
Public Class AverageDailyAttendanceReportController
    Inherits ReportController

    Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        ObjectName = "AverageDailyAttendanceReport"
        SetSecurityInformation()

        ' ProviderID gets a numeric rule rather than the integer rule the other reports use, and
        ' no field here, DivisionID included, has a not-empty or required-selection rule.
        Validator.Validations.Add(New ValidateNumeric("ProviderID", "The provider Id requires a numeric value."))
        Validator.Validations.Add(New ValidateDate("StartDate", "A valid effective start date is required."))
        Validator.Validations.Add(New ValidateDate("StopDate", "A valid effective stop date is required."))
        Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The Attendance period stop date must be on or after the Attendance Period start date."))
        ViewData("ClientSideValidations") = Validator.ClientSideValidations
    End Sub

    ''' <summary>
    ''' On ModelValidationException the errors are processed, the message is shown and the Error
    ''' view is returned.
    ''' </summary>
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
        ' Each field is typed by FixDataType and then defaulted by DefaultIfEmpty: a blank
        ' ProviderID is sent as 0, and a blank StartDate as DBNull.Value.
        Dim parms As New List(Of SqlClient.SqlParameter)
        parms.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
        parms.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
        parms.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
        parms.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
        parms.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
        parms.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
        parms.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
        parms.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))

        ' Unlike the other two reports, neither Timeout nor RunOnReportServer is assigned here
        ' before Preview.
        Report = New AverageDailyAttendanceReport
        CriteriaData = form
        StoredProcedureName = "srptAverageDailyAttendance"

        Parameters = parms.ToArray
        FileName = "AverageDailyAttendanceReport"
        ' The export dispatch matches the other reports: a first comma-separated value of "1"
        ' selects Excel, "2" selects data, and a request without the field uses Preview().
        If form("isExcelExport") IsNot Nothing Then
            Dim excelExportOptions = form("isExcelExport").ToString.Split(",")
            If excelExportOptions(0) = 1 Then   'Return Excel
                Return Preview(True, excelExportOptions(0), True)
            ElseIf excelExportOptions(0) = 2 Then   'Return Data
                Return Preview(True, excelExportOptions(0), False)
            End If
        Else
            Return Preview()
        End If
    End Function
End Class
End Namespace
