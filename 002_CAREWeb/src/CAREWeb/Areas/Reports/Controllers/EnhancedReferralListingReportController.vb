' Serves a report page where the user picks a month and year and gets that month's report, either
' as a preview or as an Excel export. OnActionExecuting runs before each action and fills
' inherited state: the object name, security information, the Month and Year validation rules and
' their client-side scripts. Index checks report rights and shows the criteria view. DisplayReport
' sets Report, CriteriaData, StoredProcedureName, Parameters and FileName on the base class before
' calling Preview, which reads them.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class EnhancedReferralListingReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "EnhancedReferralListingReport"

            SetSecurityInformation()

            ' Set validation rules.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("Month", "You must select a month."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("Year", "You must select a year."))

            ' Write client side validation scripts for all adds and all edits.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub
        Function Index() As ActionResult
            Try
                ' Check user's security rights to view this screen.
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function
        ''' <summary>
        ''' The start date is the first of the chosen month built with DateSerial. The stop date is
        ''' that same first day passed through utilities.LastDayOfMonth. CInt throws if Month or
        ''' Year is blank or not numeric.
        ''' </summary>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Const ReportName As String = "srptEnhancedReferralListing"

            ' Create the report parameters for excel and pdf
            Dim parms() As SqlParameter = New List(Of SqlParameter) From {
                New SqlParameter("@criStartDate", DateSerial(CInt(form("Year")), CInt(form("Month")), 1)),
                New SqlParameter("@criStopDate", utilities.LastDayOfMonth(DateSerial(CInt(form("Year")), CInt(form("Month")), 1)))
            }.ToArray()

            ' Set up report parameters to preview.
            Report = New EnhancedReferralListingReport()
            CriteriaData = form
            StoredProcedureName = ReportName
            Parameters = parms
            FileName = "EnhancedReferralListingReport"

            ' Export to excel if requested else default to Preview()
            If form("isExcelExport") IsNot Nothing Then
                ' FormCollection joins a repeated field's values with commas, so only the first
                ' value decides the layout. For example, "2,2" gives excelRequest(0) = "2" and a
                ' portrait export.
                Dim excelRequest As String() = form("isExcelExport").ToString().Split(",")
                Select Case CDbl(excelRequest(0))
                    Case 1
                        Return Preview(True, CInt(excelRequest(0)), True) ' Excel Landscape
                    Case 2
                        Return Preview(True, CInt(excelRequest(0)), False) ' Excel Portrait
                End Select
            Else
                ' Without an isExcelExport field the report is previewed, with no Excel flag and
                ' layout code 0.
                Return Preview(False, 0, False)
            End If
        End Function
    End Class
End Namespace
