' Serves the child care service agreement report page. Before each action it sets up security
' under the FamilyReport object name. DisplayReport ignores the posted criteria when it builds
' parameters: it always runs the template procedure with a fixed report ID and name, then calls
' Preview.
Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports CAREData
Imports CAREData.ModelValidation
Namespace CAREWeb.Areas.Reports.Controllers
    Public Class ChildCareServiceAgreementReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ' Uses the FamilyReport object name rather than a name of its own, so this page's
            ' security setup runs under that object.
            ObjectName = "FamilyReport"
            SetSecurityInformation()

            ''Client side validations
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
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


        ''' <summary>
        ''' Only these two fixed parameters are sent. The form is stored as CriteriaData, but none
        ''' of its fields reach the procedure.
        ''' </summary>
        Function DisplayReport(form As FormCollection) As ActionResult
            Dim lstParameters As New List(Of SqlParameter) From {
                New SqlParameter("@criReportID", 1),
                New SqlParameter("@criReportName", "Template Only")
            }
            Report = New TemplateReport()
            CriteriaData = form
            StoredProcedureName = "srptTemplate"
            Parameters = lstParameters.ToArray()
            FileName = "TemplateReport"
            ' Any isExcelExport value leads to the export path, and only its first comma-separated
            ' item is passed on; there is no check for 1 or 2 here.
            If form.Item("isExcelExport") IsNot Nothing Then
                Dim isExcelExport() As String = form.Item("isExcelExport").ToString.Split(","c)
                Return Preview(True, isExcelExport(0), True)
            Else
                Return Preview(False, 0, False)
            End If
        End Function

    End Class


End Namespace
