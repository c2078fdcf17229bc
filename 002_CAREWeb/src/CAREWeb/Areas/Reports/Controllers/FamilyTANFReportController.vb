Imports System.Web.Mvc
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports CAREWeb.Utilities
Imports CAREData.ModelValidation
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FamilyTANFReportController
        Inherits ReportController

        ''' <summary>
        ''' Base setup runs first. ObjectName is then set before SetSecurityInformation runs, and
        ''' the rule is added before ClientSideValidations is read into ViewData.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            'sets the ObjectName for a report
            ObjectName = "FamilyTANFReport"
            Me.SetSecurityInformation()

            Validator.Validations.Add(New Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        ''' <summary>Default view loading the index view of the FamilyTANFReport folder</summary>
        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch ex As ModelValidationException
                ' A ModelValidationException from the rights check produces a notice and the Error
                ' view instead of the criteria page.
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>Displays the report in the report viewer.</summary>
        ''' <param name="form"> The contents needed for the report being processed.</param>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            ' Division is the only criterion here. An empty value is sent to the procedure as
            ' DBNull.
            Dim _parameters As SqlParameter() = New List(Of SqlParameter) From {
                  New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), DBNull.Value))
                 }.ToArray()

            Report = New FamilyTANFReport()
            CriteriaData = form
            StoredProcedureName = "srptFamilyTANF"

            Parameters = _parameters
            FileName = "FamilyTANFReport"

            'set excel related option if this is a excel export
            'isExcelExport's value format: ExcelVersion X, ShowSummary Y, AmountBlack Z
            'ex: '2,1,0'
            If form("isExcelExport") IsNot Nothing Then
                ' Only the first item picks the output, so "2,1,0" yields "2" and an Excel export.
                ' The string is compared numerically, so a non-numeric first item raises
                ' InvalidCastException.
                Dim isExcelExport = form("isExcelExport").ToString().Split(",")

                'Microsoft Word
                If isExcelExport(0) = 1 Then
                    Return Preview(True, isExcelExport(0), True)
                    'Microsoft Excel
                ElseIf isExcelExport(0) = 2 Then
                    Return Preview(True, isExcelExport(0), False)
                End If
            Else
                Return Preview()
            End If
        End Function

    End Class
End Namespace
