' Renders the security group rights report. Its security information comes from the SecurityForm
' object rather than an ObjectName, and Index uses CheckSecurityRights instead of the
' report-specific check. DisplayReport sends the group, the show-users flag and the active filter
' to srptGroupRights. It also passes the show-users setting again in AdditionalParameters.
Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports CAREData
Imports CAREWeb.Utilities
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.Altova.RaptorXML

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class GroupRightsReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            SetSecurityInformation("SecurityForm")
        End Sub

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
            Dim reportParams As New List(Of SqlParameter)
            'Create report parameters
            reportParams.Add(New SqlParameter("@criGroupID", DefaultIfEmpty(FixDataType(form("SecurityGroup"), FixtureOptions.Int64), 0)))
            ' ShowUsers is read in two ways: through GetCheckboxValue for the procedure, and as a
            ' Bit defaulting to 0 for the additional parameter. If the field changes, both
            ' readings must be changed together.
            reportParams.Add(New SqlParameter("@criShowUsers", GetCheckboxValue(form("ShowUsers"))))
            ' ActiveInactive is converted as an Int and falls back to 0 when missing or empty.
            reportParams.Add(New SqlParameter("@criInactive", DefaultIfEmpty(FixDataType(form("ActiveInactive"), FixtureOptions.Int), 0)))

            Dim additionalParams As New List(Of SqlParameter)
            ''Create additional report parameters - these are used, but not passed to the stored procedures
            additionalParams.Add(New SqlParameter("_ShowUsers", DefaultIfEmpty(FixDataType(form("ShowUsers"), FixtureOptions.Bit), 0)))

            Report = New GroupRightsReport
            CriteriaData = form
            StoredProcedureName = "srptGroupRights"
            Parameters = reportParams.ToArray
            AdditionalParameters = additionalParams.ToArray
            FileName = "GroupRightsReport"

            ' For an export, the first comma-separated value of isExcelExport becomes the export
            ' type, and True is always passed as the third argument.
            If form("isExcelExport") IsNot Nothing Then
                Dim strings As String() = form("isExcelExport").ToString().Split(",")
                Return Preview(True, CInt(strings(0)), True)
            Else
                Return Preview()
            End If

        End Function

    End Class
End Namespace
