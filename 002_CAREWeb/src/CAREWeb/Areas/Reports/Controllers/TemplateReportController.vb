Option Explicit On
#Region "Imports"

Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.Utilities

#End Region


Namespace CAREWeb.Areas.Reports.Controllers
''' <summary>
''' Sample report controller. Its page security uses the FamilyReport object name, so access to it
''' follows the rights set for that report.
''' </summary>
Public Class TemplateReportController
    Inherits ReportController

#Region "Page Methods"

    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)

        ' Set the Object Name used in Page Security
        ObjectName = "FamilyReport"

        ' This runs after ObjectName is set, so the security lookup uses FamilyReport.
        SetSecurityInformation()


        ' Provide client side validations
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()

    End Sub

    ''' <summary>
    ''' Set the parameters for an ActiveReport and then display the report in the viewer if the user has access.
    ''' </summary>
    Function Index() As ActionResult

        Try

            'Throws SecurityException to base Catch if user does not have rights to report.
            CAREDataRepository.CheckSecurityRightsReport()

            Return View()


        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, CAREDataRepository)
            DisplayNotice(ex.Message)
            Return View("Error")
        End Try

    End Function


#End Region


#Region "Template"
    ''' <summary>
    ''' A partial view page allowing the user to select the various parameters
    ''' for Template report.
    ''' </summary>
    ''' <param name="form">Data values submitted by the user for the report.</param>
    ''' <remarks>Include parameters (if any) the stored procedure receives for
    '''  the report's data set. The ReportController.Preview method then calls
    '''  CAREDataRepository to return the data set.
    '''  Note: Report-wide parameter values are reserved for use in specific 
    '''  reports, so SimpleParameters should remain Null in this method.</remarks>
    Public Function DisplayReport(ByVal form As FormCollection) As ActionResult

        '' Collect the parameters that the report Stored procedure on the DB expects.
        Dim reportParameters As SqlParameter() = New List(Of SqlParameter) From
            {New SqlParameter("@criReportID", 1),
             New SqlParameter("@criReportName", "Template Only")}.ToArray()

        ' Determine any global form parameters:
        Report = New TemplateReport()
        CriteriaData = form
        StoredProcedureName = "srptTemplate"
        Parameters = reportParameters
        FileName = "TemplateReport"

        Dim actionReturned As ActionResult
        ' isExcelExport may carry several comma-separated values. Only the first is read, and it
        ' must parse as an integer or CInt throws.
        If form("isExcelExport") IsNot Nothing Then
            Dim ExportOption As String() = form("isExcelExport").ToString.Split(New Char() {CChar(",")})
            ' Every export from this report passes True as the third argument, whatever the first
            ' value is.
            actionReturned = Preview(True, CInt(ExportOption(0)), True)
        Else
            ' Without isExcelExport the report is shown in the viewer rather than exported.
            actionReturned = Preview(False, 0, False)
        End If
        Return actionReturned

    End Function

#End Region

End Class
End Namespace
