' Produces the provider request-for-documentation printout for one request ID. Before each action
' it sets the ProviderForm security object and publishes client-side validations. Index checks
' report rights and shows the page. DisplayReport looks up the request, picks the letter layout
' and procedure when the request's template is flagged as a letter and the request layout
' otherwise, and then hands the settings to Preview.
Imports System.Web.Mvc
Imports CAREData
Imports System.Data.Entity
Imports CAREData.ModelValidation.Validations
Imports System.Data.SqlClient
Imports CAREWeb.Utilities
Imports System.Web
Imports log4net
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class ProviderRequestForDocumentationReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "ProviderForm"
            SetSecurityInformation()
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
        ''' The form's ID is used twice: as a string to find the request entity, and converted to
        ''' Int with a fallback of 0 as the only procedure parameter.
        ''' </summary>
        Public Function DisplayReport(form As System.Web.Mvc.FormCollection) As ActionResult
            Dim rfdID As String = form("ID")
            Dim rfd As ProviderRequestForDocumentation
            Dim showLetter As Boolean = False
            rfd = CAREDataRepository.Entities.ProviderRequestsForDocumentation.Where(Function(e) e.ID = rfdID).FirstOrDefault
            ' The default request layout is kept when the request is not found, has no TemplateID,
            ' or its template record is missing. Only a template with Letter set switches to the
            ' letter report.
            If rfd IsNot Nothing AndAlso rfd.TemplateID.HasValue Then
                Dim templateData = CAREDataRepository.Entities.ProviderNOATemplates.Where(Function(e) e.ID = rfd.TemplateID).FirstOrDefault
                If templateData IsNot Nothing Then
                    showLetter = templateData.Letter
                End If
            End If

            Dim params As New List(Of SqlParameter)
            params.Add(New SqlParameter("@criProviderRequestDocumentationID", DefaultIfEmpty(FixDataType(form("ID"), SqlDbType.Int), 0)))
            ' The report object and procedure name are always set as a pair, so each layout runs
            ' with its own procedure.
            If showLetter Then
                Report = New ProviderLetterReport()
                StoredProcedureName = "srptProviderLetter"
            Else
                Report = New ProviderRequestForDocumentationReport_Provider()
                StoredProcedureName = "srptProviderRequestForDocumentation_Provider"
            End If
            CriteriaData = form
            Parameters = params.ToArray()
            FileName = "ProviderRequestForDocumentationReport"

            'This code is used for excel export
            If form("isExcelExport") IsNot Nothing Then
                Dim asSource = form("isExcelExport").ToString.Split(",")  'Get export format, export type as source data might be used. 
                ' Any isExcelExport value triggers an export, using the first comma-separated part
                ' as the format and always True as the third Preview argument. For example, "3,1"
                ' passes format 3.
                Return Preview(True, CInt(asSource(0)), True)
            End If

            Return Preview(False, 0, False)

        End Function

    End Class
End Namespace
