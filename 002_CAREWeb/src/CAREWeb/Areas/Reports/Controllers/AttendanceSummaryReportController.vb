' Serves the attendance summary report: the criteria page and the request that runs it. Before
' each action, OnActionExecuting names the report object, sets security information and registers
' field rules, whose client-side form the view reads from ViewData. Index checks report rights and
' shows the criteria form. DisplayReport turns the posted form into eight stored-procedure
' parameters and stores them, with the report settings, in inherited properties. It then calls the
' inherited Preview, choosing Excel, data or default output from the isExcelExport field.
Imports Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREWeb.AttendanceSummaryReport
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
Public Class AttendanceSummaryReportController
    Inherits ReportController

    ''' <summary>
    ''' The base handler runs first, and ObjectName is assigned before SetSecurityInformation is
    ''' called.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        ObjectName = "AttendanceSummaryReport"
        SetSecurityInformation()

        ' Each date has both a format rule and a not-empty rule, and the range rule requires
        ' StopDate on or after StartDate; SpecialistID, ClassroomID, ProgramGroupID and ProgramID
        ' get no rule here.
        Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
        Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
        Validator.Validations.Add(New ValidateDate("StartDate", "A valid attendance period start date is required."))
        Validator.Validations.Add(New ValidateDate("StopDate", "A valid attendance period stop date is required."))
        Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter an attendance period start date."))
        Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter an attendance period stop date."))
        Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The attendance period stop date must be on or after the attendance period start date."))
        ViewData("ClientSideValidations") = Validator.ClientSideValidations
    End Sub

    ''' <summary>
    ''' A ModelValidationException from the rights check is handled here: its errors are processed,
    ''' its message is shown as a notice and the Error view is returned in place of the criteria
    ''' form.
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

        ' parms(7) declares eight slots, indexes 0 through 7. Each field is converted with
        ' FixDataType and then passed to DefaultIfEmpty: the dates fall back to DBNull.Value and
        ' every ID to 0, so a blank ClassroomID is sent as @criClassroomID = 0.
        Dim parms(7) As SqlParameter
        parms(0) = New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value))
        parms(1) = New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value))
        parms(2) = New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0))
        parms(3) = New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0))
        parms(4) = New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0))
        parms(5) = New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0))
        parms(6) = New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0))
        parms(7) = New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0))

        ' All of these inherited settings are assigned before any Preview call below.
        Report = New AttendanceSummaryReport
        CriteriaData = form
        StoredProcedureName = "srptAttendanceSummary"
        Parameters = parms
        FileName = "AttendanceSummaryReport"
        Timeout = 120
        ' When several fields share the name isExcelExport, the form returns their values joined
        ' by commas, so only the first is read. "1" yields Preview(True, "1", True) and "2" yields
        ' Preview(True, "2", False); the "1" = 1 test relies on VB converting the string to a
        ' number.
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
