' Serves the family NOA template report. Index checks report rights and shows the criteria view.
' DisplayReport fills the inherited report settings with the template-list procedure and then
' hands off to Preview, either for on-screen output or for an export.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Reports.Controllers
Public Class FamilyNOATemplateReportController
    Inherits ReportController


    ''' <summary>
    ''' This page registers no validation rules; its rights are those of the NOA template setup screen.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        SetSecurityInformation("SetupFamilyNOATemplateForm")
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

    Public Function DisplayReport(ByVal form As FormCollection) As ActionResult
        ' The list stays empty, so the procedure is called with no criteria, even though the
        ' posted form is still kept as CriteriaData.
        Dim sqlParameters = New List(Of SqlClient.SqlParameter)
        Report = New SetupFamilyNOATemplateReport
        CriteriaData = form
        StoredProcedureName = "sfrmSetupNOATemplate_lstNOATemplate"
        Parameters = sqlParameters.ToArray()
        FileName = "FamilyNOATemplateReport"

        If form("isExcelExport") IsNot Nothing Then
            ' Only the first comma-separated token is used as the format, and every export here
            ' passes True as the third argument.
            Dim formatArray As String() = form("isExcelExport").ToString().Split(",")
            Return Preview(True, formatArray(0), True)
        End If
        Return Preview()
    End Function
End Class
End Namespace
