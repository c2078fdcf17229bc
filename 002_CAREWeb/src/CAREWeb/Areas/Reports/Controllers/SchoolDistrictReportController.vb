' Shows the school district setup listing for one district chosen by ID. Security follows the
' district setup form, and Index gates on report rights. DisplayReport and ExportReport load
' identical report state with an empty criteria collection and differ only in how they call
' Preview.
Namespace CAREWeb.Areas.Reports.Controllers
    Public Class SchoolDistrictReportController
        Inherits ReportController


        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            SetSecurityInformation("SetupSchoolDistrictForm")
        End Sub

        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        Function DisplayReport(ByVal ID As Integer) As ActionResult
            Dim parameter As New List(Of SqlClient.SqlParameter)
            ' ID is bound from the request, so the stored procedure always gets a district; a
            ' request lacking it cannot bind to the non-nullable Integer.
            parameter.Add(New SqlClient.SqlParameter("@criSchoolDistrictID", ID))
            Report = New SetupSchoolDistrictReport
            CriteriaData = New FormCollection()
            StoredProcedureName = "srptSchoolDistrict_CARENet"
            Parameters = parameter.ToArray
            FileName = "SchoolDistrictReport"
            Return Preview()
        End Function

        Function ExportReport(ByVal ID As Integer) As ActionResult
            Dim parameter As New List(Of SqlClient.SqlParameter)
            parameter.Add(New SqlClient.SqlParameter("@criSchoolDistrictID", ID))
            Report = New SetupSchoolDistrictReport
            CriteriaData = New FormCollection()
            StoredProcedureName = "srptSchoolDistrict_CARENet"
            Parameters = parameter.ToArray
            FileName = "SchoolDistrictReport"
            ' Passes True and 1 with no third argument, unlike the form-driven exports, which pass
            ' the Excel choice and True.
            Return Preview(True, 1)
        End Function

    End Class
End Namespace
