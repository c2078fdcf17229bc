' Serves the regional market rate setup report. Index checks report rights before showing the
' criteria view. DisplayReport builds six criteria parameters for slkpRegionalMarketRate, stores
' them with the report object and file name in inherited properties, and then calls Preview for
' screen output or export.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
Public Class RegionalMarketRateReportController
    Inherits ReportController

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        ' No rules are set here, so this page gets no client-side validation list; the rights are the setup form's.
        MyBase.OnActionExecuting(filterContext)
        SetSecurityInformation("SetupRegionalMarketRateForm")
    End Sub

    Function Index() As ActionResult
        ' Only ModelValidationException is handled: its errors are processed and the Error view is
        ' shown with the message.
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
        Dim sqlParameters = New List(Of SqlClient.SqlParameter)
        ' The effective date and description criteria fall back to DBNull.Value when empty, while
        ' the four type, bracket and time IDs fall back to 0.
        sqlParameters.Add(New SqlClient.SqlParameter("@criEffectiveDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("RMREffectiveDate"), Utilities.SRDataType.Date), DBNull.Value)))
        ' The form field RMRDescription holds the ID that is sent as @criRMRDescriptionID.
        sqlParameters.Add(New SqlClient.SqlParameter("@criRMRDescriptionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("RMRDescription"), Utilities.SRDataType.Int), DBNull.Value)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criProviderTypeID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderTypeID"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criAgeBracketID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("AgeBracketID"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criCareTimeID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("CareTimeID"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criRateTypeID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("RateTypeID"), Utilities.SRDataType.Int), 0)))

        Report = New SetupRegionalMarketRateReport()
        CriteriaData = form
        StoredProcedureName = "slkpRegionalMarketRate"
        Parameters = sqlParameters.ToArray()
        FileName = "RegionalMarketRateReport"

        If form("isExcelExport") IsNot Nothing Then
            ' Only the first comma-separated token of isExcelExport is used as the format, and
            ' every export passes True as the third argument.
            Dim formatArray As String() = form("isExcelExport").ToString().Split(",")
            Return Preview(True, formatArray(0), True)
        End If

        Return Preview()
    End Function

   
End Class
End Namespace
