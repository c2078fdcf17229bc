Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class HourlyFTRateReportController
        Inherits ReportController
#Region "Controller Setup"
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ' Only DivisionID is validated and passed to the procedure, so this report has no
            ' date, provider or classroom criteria.
            ObjectName = "HourlyFTRateReport"

            'Set security information (used to check security rights)
            SetSecurityInformation()

            'Add any control validations
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))

            'Require client validation in views
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub
#End Region

#Region "Default page for the report"
        ''' <summary>
        ''' No date defaults are set, because the procedure takes no date parameters.
        ''' </summary>
        Function Index() As ActionResult
            Try
                'Check security rights for run report
                CAREDataRepository.CheckSecurityRightsReport()

                'Set labels on the index (request criteria) page
                'Set any defaults (calculated values) before the view is displayed
                'Setting default values here will overwrite any values in the ViewData

                'You need to set report name and display name in the index view
                ViewData("ReportName") = "HourlyFTRateReport"
                ' ReportName here and FileName below repeat this literal instead of using
                ' ObjectName, so renaming ObjectName also means changing both.
                ViewData("ReportDisplayName") = "Hourly FT Rate"


                'Add any additional ViewData values before rendering the view

                Return View()
            Catch ex As ModelValidationException
                'NOTE: This does not happen normally for the Index and DisplayReport
                ProcessValidationErrors(ex, CAREDataRepository)
                ' Only ModelValidationException is caught, so any other exception from the
                ' security check propagates.
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function
#End Region

#Region "Display report here"
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            'Build parameters from form values
            '   Use FixDataType and FixDefaultDate to convert empty parameters
            Dim Parameters As New List(Of SqlParameter) From {
                New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0))
            }

            Dim AdditionalParameters As New List(Of SqlParameter)

            'Initialize the Report object
            Report = New HourlyFTRateReport()

            'The variable CriteriaData is published automatically when the criteria form is submitted.
            ' It is available to the default data extraction if the stored procedure name is "Default"
            CriteriaData = form

            'Set stored procedure name here
            StoredProcedureName = "srptHourlyFTRates"

            'Add report parameters into the parameter list using the assigned parameter name
            Me.Parameters = Parameters.ToArray()

            Me.AdditionalParameters = AdditionalParameters.ToArray()

            FileName = "HourlyFTRateReport"

            If form("isExcelExport") IsNot Nothing Then
                Dim args = form("isExcelExport").ToString().Split(",")
                ' Only the first comma-separated value of isExcelExport matters. 1 and 2 both
                ' export and differ in the third Preview argument. Other values end at Return
                ' Nothing.
                If args(0) = 1 Then
                    Return Preview(True, args(0), True)
                ElseIf args(0) = 2 Then
                    Return Preview(True, args(0), False)
                End If
            Else
                Return Preview()
            End If

            Return Nothing
        End Function
#End Region
    End Class
End Namespace
