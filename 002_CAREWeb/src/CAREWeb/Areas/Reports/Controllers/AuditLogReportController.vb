' Serves the audit log report: the criteria page, the report run and an Ajax lookup.
' OnActionExecuting names the object, sets security information and registers field rules before
' each action. Index checks report rights and loads audit log categories into ViewData for the
' criteria form, and RequeryAuditItem returns the items of one chosen category as JSON.
' DisplayReport builds eleven stored-procedure parameters from the posted form and sets the
' inherited report settings, including a report-server flag. It then calls Preview with the export
' mode taken from isExcelExport.
Imports Microsoft.VisualBasic
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREWeb.AuditLogReport
Imports Flurl.Http
Imports Newtonsoft.Json
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
Public Class AuditLogReportController
    Inherits ReportController

    Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        ObjectName = "AuditLogReport"
        SetSecurityInformation()

        ' DivisionID is the only field with a required-selection rule; the dates and the four
        ' record IDs get format rules, and no not-empty rule is registered for the dates.
        Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
        Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
        Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
        Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The stop date cannot occur earlier than the start date."))
        Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
        Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
        Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
        Validator.Validations.Add(New ValidateInteger("ScheduleID", "A valid schedule ID is required."))
        ViewData("ClientSideValidations") = Validator.ClientSideValidations
    End Sub

    ''' <summary>
    ''' Categories are loaded only after the rights check, so if that check throws they are never
    ''' queried and the Error view is shown instead.
    ''' </summary>
    Function Index() As ActionResult
        Try
            CAREDataRepository.CheckSecurityRightsReport()
            ViewData("Categories") = CAREDataRepository.AuditLogCategories()
            Return View()
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, CAREDataRepository)
            DisplayNotice(ex.Message)
            Return View("Error")
        End Try
    End Function

    Function DisplayReport(ByVal form As FormCollection) As ActionResult
        ' A List lets parameters be appended in order without fixed indexes; it is turned into an
        ' array when assigned to Parameters.
        Dim parms As New List(Of SqlClient.SqlParameter)
        parms.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
        parms.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
        ' These four IDs also pass through ReplaceValue with 0 and DBNull.Value, and their empty
        ' fallback is DBNull.Value rather than 0.
        parms.Add(New SqlParameter("@criAuditLogCategoryID", DefaultIfEmpty(ReplaceValue(FixDataType(form("AuditLogCategoryID"), SqlDbType.Int), 0, DBNull.Value), DBNull.Value)))
        parms.Add(New SqlParameter("@criAuditLogItemID", DefaultIfEmpty(ReplaceValue(FixDataType(form("AuditLogItemID"), SqlDbType.Int), 0, DBNull.Value), DBNull.Value)))
        parms.Add(New SqlParameter("@criAuditLogActionID", DefaultIfEmpty(ReplaceValue(FixDataType(form("AuditLogActionID"), SqlDbType.Int), 0, DBNull.Value), DBNull.Value)))
        parms.Add(New SqlParameter("@criUserID", DefaultIfEmpty(ReplaceValue(FixDataType(form("UserID"), SqlDbType.Int), 0, DBNull.Value), DBNull.Value)))
        ' The DivisionID field feeds @criUserDivisionID and, unlike the IDs around it, falls back
        ' to 0 when blank.
        parms.Add(New SqlParameter("@criUserDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
        ' Family, child, provider and schedule IDs skip ReplaceValue and fall back to
        ' DBNull.Value, so a blank ChildID is sent as NULL.
        parms.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), DBNull.Value)))
        parms.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), DBNull.Value)))
        parms.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), DBNull.Value)))
        parms.Add(New SqlParameter("@criScheduleID", DefaultIfEmpty(FixDataType(form("ScheduleID"), SqlDbType.Int), DBNull.Value)))

        Report = New AuditLogReport
        CriteriaData = form
        StoredProcedureName = "srptAuditLog"
        Parameters = parms.ToArray
        FileName = "AuditLogReport"
        Timeout = 6000
        ' RunOnReportServer is set to True only in this report among these controllers, and its
        ' Timeout of 6000 is far above the 120 used for the attendance summary.
        RunOnReportServer = True

        ' As in the other reports, only the first comma-separated isExcelExport value is compared
        ' with 1 (Excel) or 2 (data).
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

    'Ajax requery
    Function RequeryAuditItem(ByVal CategoryID As Integer) As JsonResult
        ' CategoryID is bound from the request, for example a GET with CategoryID=3, and selects
        ' which category's items are fetched.
        Dim AuditLogItemList = CAREDataRepository.AuditLogItems(CategoryID)
        ' Each item is projected to an anonymous object with lowercase id and name, which become
        ' the JSON property names, and the list is sorted by name before it is materialised.
        Dim AuditLogItems = (From e In AuditLogItemList Select New With {Key .id = e.ID, Key .name = e.Name}).OrderBy(Function(e) e.name).ToList
        ' The list is wrapped under auditItems; JsonRequestBehavior.AllowGet is required because
        ' MVC refuses to return JSON to GET requests by default.
        Return Json(New With {Key .auditItems = AuditLogItems}, JsonRequestBehavior.AllowGet)
    End Function

End Class
End Namespace
