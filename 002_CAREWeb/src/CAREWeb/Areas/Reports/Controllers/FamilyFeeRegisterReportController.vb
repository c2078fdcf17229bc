' Builds the criteria for a family fee register report from a posted form and passes them to the
' inherited report pipeline. OnActionExecuting sets the security object name and publishes
' client-side validation rules before any action runs. DisplayReport converts each form field into
' a stored procedure parameter and turns the selected division into a display name. It then sets
' the report, procedure and file name on the base controller and calls Preview for either an
' on-screen report or an Excel export.
Imports CAREData
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports System.Data.SqlClient
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
Public Class FamilyFeeRegisterReportController
    Inherits ReportController

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

        ' The base setup runs first, and ObjectName is assigned next, so it is already set when
        ' SetSecurityInformation runs.
        MyBase.OnActionExecuting(filterContext)

        ObjectName = "FamilyFeeQueueForm"

        SetSecurityInformation()

        ' This controller adds no page-specific rules, so the view receives only the rules the
        ' Validator already holds.
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()


    End Sub

    Function DisplayReport(form As FormCollection) As ActionResult

        ' Collect the parameters

        Dim Parameters As New List(Of System.Data.SqlClient.SqlParameter)

        ' Division falls back to 0 when empty, while the other ID and date fields below fall back
        ' to DBNull, so the procedure gets NULL rather than 0 for those.
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), 8), 0)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criFamilyID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyID"), 8), DBNull.Value)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), 31), DBNull.Value)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), 31), DBNull.Value)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criChildID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ChildID"), 8), DBNull.Value)))
        ' For program, specialist and user, a converted value of 0 is replaced with DBNull, so a 0
        ' from the form reaches the procedure as NULL.
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criProgramID", Utilities.ReplaceValue(Utilities.FixDataType(form("ProgramID"), 8), 0, DBNull.Value)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criSpecialistID", Utilities.ReplaceValue(Utilities.FixDataType(form("SpecialistID"), 8), 0, DBNull.Value)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criUserID", Utilities.ReplaceValue(Utilities.FixDataType(form("UserID"), 8), 0, DBNull.Value)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criInvoiceDate", DBNull.Value)) ' Always send NULL
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), 8), DBNull.Value)))

        ' Collect the additional translated (text) parameter values

        Dim AdditionalParameters As New List(Of System.Data.SqlClient.SqlParameter)

        ' A missing or empty field converts to 0 and shows "All". Text that is not a number throws here.
        Dim DivisionID As Integer = Convert.ToInt32(If(String.IsNullOrEmpty(form("DivisionID")), "0", form("DivisionID")))
        Dim selectedDivision As CAREData.Division
        Dim DivisionName As String

        If DivisionID = 0 Then
            DivisionName = "All"
        Else
            ' A nonzero ID with no matching division leaves the name empty instead of throwing;
            ' for example, DivisionID 5 when no division has ID 5 gives "".
            selectedDivision = (From d In CAREDataRepository.Divisions() Where d.ID = DivisionID).FirstOrDefault()
            If selectedDivision IsNot Nothing Then
                DivisionName = selectedDivision.Name
            Else
                DivisionName = ""
            End If
        End If

        ' Display values are kept in a separate array from the procedure parameters, and their
        ' names have no @ prefix.
        AdditionalParameters.Add(New System.Data.SqlClient.SqlParameter("_DivisionName", DivisionName))
        ' InvoiceDate is passed on as posted text, even though @criInvoiceDate above is always
        ' NULL.
        AdditionalParameters.Add(New System.Data.SqlClient.SqlParameter("_InvoiceDate", form("InvoiceDate")))

        Report = New FamilyFeeRegisterReport()
        CriteriaData = form
        StoredProcedureName = "srptFamilyFeeSummary"
        Me.Parameters = Parameters.ToArray()
        Me.AdditionalParameters = AdditionalParameters.ToArray()
        FileName = "FamilyFeeRegisterReport"

        ' Generate the report thru the report generator page (Index) view or excel download
        If form("isExcelExport") IsNot Nothing Then
            ' Only the first comma-separated value is used: a posted "1,1" gives selections(0) =
            ' "1" and CInt gives 1. A non-numeric first value makes CInt throw.
            Dim selections As String() = form("isExcelExport").ToString().Split(","c)

            Return Preview(True, CInt(selections(0)), True)
        Else

            Return Preview(False, 0, False)
        End If

    End Function


End Class
End Namespace
