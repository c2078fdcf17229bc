' Drives a compliance report. Before each action it registers the filter validations and gives
' their client-side form to the view. Index checks report rights and shows the page. DisplayReport
' turns the posted filters into parameters for the srptCompliance stored procedure and then calls
' the inherited Preview. UpdateComplainceTasks returns the compliance-task list as JSON, filtered
' by compliance type. Report, CriteriaData, StoredProcedureName, Parameters and FileName are
' inherited members that DisplayReport sets before it calls Preview.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
Public Class ComplianceReportController
    Inherits ReportController

    ''' <summary>
    ''' Runs before every action, so the validation list is rebuilt on each request. The base
    ''' handler runs first, then the object name and security information are set, and only then are
    ''' the validations added.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        ObjectName = "ComplianceReport"
        SetSecurityInformation()

        ' Validations for the page as a whole
        Validator.Validations.Add(New ValidateNotEmptyListItem("SpecialistID", "You must select a specialist."))
        Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
        Validator.Validations.Add(New ValidateNotEmptyListItem("CompletedStatus", "You must select a completed status."))
        Validator.Validations.Add(New ValidateNotEmptyListItem("SortBy", "You must select a sort option."))

        Validator.Validations.Add(New ValidateDate("CompletionDateFrom", "A valid beginning completion date is required."))
        Validator.Validations.Add(New ValidateDate("CompletionDateTo", "A valid ending completion date is required."))
        ' Each range rule uses the same From and To fields that the two lines above check as
        ' dates. Equal From and To dates pass, as the message's "on or after" states.
        Validator.Validations.Add(New ValidateDateRange("CompletionDateFrom", "CompletionDateTo", "Ending completion date must be on or after beginning completion date."))

        Validator.Validations.Add(New ValidateNotEmptyListItem("ComplianceTaskID", "You must select a compliance task."))

        Validator.Validations.Add(New ValidateNotEmptyListItem("ComplianceType", "You must select a compliance type."))

        Validator.Validations.Add(New ValidateDate("DueDateFrom", "A valid beginning due date is required."))
        Validator.Validations.Add(New ValidateDate("DueDateTo", "A valid ending due date is required."))
        Validator.Validations.Add(New ValidateDateRange("DueDateFrom", "DueDateTo", "Ending due date must be on or after beginning due date."))

        Validator.Validations.Add(New ValidateDate("ServiceDateFrom", "A valid beginning provider service date is required."))
        Validator.Validations.Add(New ValidateDate("ServiceDateTo", "A valid ending provider service date is required."))
        Validator.Validations.Add(New ValidateDateRange("ServiceDateFrom", "ServiceDateTo", "Ending provider service date must be on or after beginning provider service date."))

        ' Assigned only after all rules are added, so the view receives the complete client-side
        ' set.
        ViewData("ClientSideValidations") = Validator.ClientSideValidations
    End Sub

    Function Index() As ActionResult
        Try
            ' If the rights check throws a ModelValidationException, the errors are processed, the
            ' message is shown as a notice and the Error view is returned. Other exceptions are
            ' not caught here.
            CareDataRepository.CheckSecurityRightsReport()

            Return Me.View()
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, CareDataRepository)
            DisplayNotice(ex.Message)
            Return Me.View("Error")
        End Try
    End Function

    Function DisplayReport(ByVal form As FormCollection) As ActionResult

        'Punch the report parameters into a list
        Dim ParameterList As New List(Of SqlParameter)
        ' Each form value goes through FixDataType for its SQL type and then DefaultIfEmpty with a
        ' fallback: 0 for IDs and codes, DBNull.Value for dates and 1 for the sort option.
        ' Parameter names must match the ones srptCompliance declares.
        ParameterList.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
        ParameterList.Add(New SqlParameter("@criCompletedStatus", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("CompletedStatus"), SqlDbType.TinyInt), 0)))
        ParameterList.Add(New SqlParameter("@criCompletionDateFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("CompletionDateFrom"), SqlDbType.Date), DBNull.Value)))
        ParameterList.Add(New SqlParameter("@criCompletionDateTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("CompletionDateTo"), SqlDbType.Date), DBNull.Value)))
        ParameterList.Add(New SqlParameter("@criDueDateFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DueDateFrom"), SqlDbType.Date), DBNull.Value)))
        ParameterList.Add(New SqlParameter("@criDueDateTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DueDateTo"), SqlDbType.Date), DBNull.Value)))
        ParameterList.Add(New SqlParameter("@criServiceDateFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ServiceDateFrom"), SqlDbType.Date), DBNull.Value)))
        ParameterList.Add(New SqlParameter("@criServiceDateTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ServiceDateTo"), SqlDbType.Date), DBNull.Value)))
        ParameterList.Add(New SqlParameter("@criComplianceType", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ComplianceType"), SqlDbType.TinyInt), 0)))
        ParameterList.Add(New SqlParameter("@criSpecialistID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
        ParameterList.Add(New SqlParameter("@criSortOption", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SortBy"), SqlDbType.TinyInt), 1)))
        ParameterList.Add(New SqlParameter("@criComplianceTaskID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ComplianceTaskID"), SqlDbType.Int), 0)))

        'Show the report
        Report = New ComplianceReport()
        ' All of these inherited settings are assigned before any of the Preview calls below.
        CriteriaData = form
        StoredProcedureName = "srptCompliance"
        Parameters = ParameterList.ToArray()
        FileName = "ComplianceReport"

        ' When isExcelExport is not posted, the normal path runs Preview(False, 0, False).
        If Not form("isExcelExport") Is Nothing Then
            ' A field posted more than once arrives joined with commas, so only the first value is
            ' examined. It is compared to 1 and 2 through Visual Basic's implicit string-to-number
            ' conversion. For example, "2,2" gives "2", which leads to Preview(True, "2", False).
            Dim ArrExportV As String() = form("isExcelExport").ToString.Split(",")
            If ArrExportV(0) = 1 Then
                Return Preview(True, ArrExportV(0), True)
            ElseIf ArrExportV(0) = 2 Then
                Return Preview(True, ArrExportV(0), False)
            End If
        Else
            Return Preview(False, 0, False)
        End If
    End Function

    ''' <summary>
    ''' The compliance type selects a flag on ComplianceTasks: 1 picks Family tasks, 2 Schedule
    ''' tasks and 3 Provider tasks. Any other value leaves the list empty, which returns {tasks:
    ''' []}. Rows are projected to id and name and ordered by name, and AllowGet lets a GET request
    ''' receive the JSON.
    ''' </summary>
    Function UpdateComplainceTasks(ComplianceTypeID As Integer) As JsonResult
        Dim complianceTasks As IEnumerable(Of Object) = New List(Of Object)
        If ComplianceTypeID = 1 Then
            complianceTasks = (From e In CareDataRepository.Entities.ComplianceTasks Where e.Family = True Select New With {.id = e.ID, .name = e.Name}).OrderBy(Function(e) e.name).ToList()
        ElseIf ComplianceTypeID = 2 Then
            complianceTasks = (From e In CareDataRepository.Entities.ComplianceTasks Where e.Schedule = True Select New With {.id = e.ID, .name = e.Name}).OrderBy(Function(e) e.name).ToList()
        ElseIf ComplianceTypeID = 3 Then
            complianceTasks = (From e In CareDataRepository.Entities.ComplianceTasks Where e.Provider = True Select New With {.id = e.ID, .name = e.Name}).OrderBy(Function(e) e.name).ToList()
        End If
        Return Json(New With {.tasks = complianceTasks}, JsonRequestBehavior.AllowGet)
    End Function
End Class
End Namespace
