' Serves the Attendance Sheet Batch report. Index checks report rights, registers the date rules
' and renders the criteria form. DisplayReport turns the posted form into parameters for the
' srptTimeSheetBatch stored procedure, fills the report settings inherited from ReportController,
' and hands off to Preview. OnActionExecuting runs before each action and sets ObjectName, which
' both actions then reuse.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class AttendanceSheetBatchReportController
        Inherits ReportController

        ''' <summary>
        ''' The base setup runs first, then ObjectName is assigned before SetSecurityInformation is
        ''' called. Index and DisplayReport later read ObjectName for ViewData and FileName.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "AttendanceSheetBatchReport"
            Me.SetSecurityInformation()
        End Sub
        ''' <summary>
        ''' The validation rules are registered only in this action, so they shape
        ''' ClientSideValidations for the form page, and a DisplayReport request does not add them.
        ''' </summary>
        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()

                'Add validation rules for required fields
                Me.Validator.Validations.Add(New ValidateDate("StartDate", "A valid batch start date is required."))
                Me.Validator.Validations.Add(New ValidateDate("StopDate", "A valid batch stop date is required."))
                Me.Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Batch stop date must be on or after batch start date."))
                Me.ViewData("ClientSideValidations") = Me.Validator.ClientSideValidations()

                'Place any other code needed by the view (e.g. lookups) in the ViewData dictionary
                Me.ViewData("ReportName") = Me.ObjectName
                Me.ViewData("ReportDisplayName") = "Attendance Sheet Batch"

                'Return the view
                Return View()
            Catch ex As ModelValidationException
                ' Any ModelValidationException from the try block is recorded through
                ' ProcessValidationErrors and its message is shown as a notice. The Error view is
                ' returned in place of the form.
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        Public Function DisplayReport(ByVal form As FormCollection) As ActionResult
            ' Define parameters that will be passed to stored proc
            Dim sqlParameters As New Generic.List(Of SqlClient.SqlParameter)
            ' VB compares a string with Nothing as if Nothing were an empty string, so a missing
            ' or a blank control number both take the Else branch. A given number is sent alone.
            ' Otherwise division, user and dates are sent with a control number of 0, where the
            ' IDs fall back to 0 and the dates to DBNull.Value.
            If form("TimeSheetControlNumber") <> Nothing Then
                sqlParameters.Add(New SqlClient.SqlParameter("@criTimeSheetControlNumber", DefaultIfEmpty(form("TimeSheetControlNumber"), 0)))
            Else
                sqlParameters.Add(New SqlClient.SqlParameter("@criDivision", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
                sqlParameters.Add(New SqlClient.SqlParameter("@criUserID", DefaultIfEmpty(FixDataType(form("UserID"), SqlDbType.Int), 0)))
                sqlParameters.Add(New SqlClient.SqlParameter("@criStartRangeDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
                sqlParameters.Add(New SqlClient.SqlParameter("@criEndRangeDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
                sqlParameters.Add(New SqlClient.SqlParameter("@criTimeSheetControlNumber", 0))
            End If
            ' Define parameters that print on the report
            Dim criteriaParameters As New Generic.List(Of SqlClient.SqlParameter)
#Region "Pass parameters to report control"
            Me.Report = New AttendanceSheetBatchReport
            Me.CriteriaData = form
            Me.StoredProcedureName = "srptTimeSheetBatch"
            Me.Parameters = sqlParameters.ToArray
            Me.AdditionalParameters = criteriaParameters.ToArray
            Me.FileName = Me.ObjectName
#End Region
            ' Only the text before the first comma decides the call. For example "2,x" gives "2",
            ' which equals 2, so Preview(True, "2", False) is called.
            If form("isExcelExport") IsNot Nothing Then
                Dim arrParams() As String
                arrParams = form("isExcelExport").ToString().Split(",")
                If arrParams(0) = 1 Then
                    Return Preview(True, arrParams(0), True)
                ElseIf arrParams(0) = 2 Then
                    Return Preview(True, arrParams(0), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If
        End Function

    End Class
End Namespace
