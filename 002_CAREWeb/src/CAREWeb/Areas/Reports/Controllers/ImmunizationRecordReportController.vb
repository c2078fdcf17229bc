' Serves two immunization reports from one controller: a per-child record report, and a
' center-based report over a date range for one provider. Here the action filter only sets the
' object name and security. Each criteria action, Index or CenterBasedCriteria, registers its own
' validation rules and publishes their client-side form for its view. Each display action fills a
' fixed-size parameter array for its stored procedure, stores the report, criteria and file name
' on inherited members, then calls Preview.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports System.Web.Mvc
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class ImmunizationRecordReportController
        Inherits ReportController


        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            Me.ObjectName = "ImmunizationRecordReport"
            ' No validations are added here. Each criteria action adds the set that matches its
            ' own view.
            Me.SetSecurityInformation()
        End Sub

        Function Index() As ActionResult

            Try

                ' The rights check runs before the rules are added. If it throws, the rules below
                ' are never registered and control goes straight to the catch.
                Me.CAREDataRepository.CheckSecurityRightsReport()

                ' The child ID and effective date rules match fields that DisplayReport reads. The
                ' program fields have no rule here.
                Me.Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
                Me.Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
                Me.Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid effective date is required."))

                Me.ViewData("ClientSideValidations") = Me.Validator.ClientSideValidations

                Return MyBase.View()

            Catch ex As ModelValidationException

                Me.ProcessValidationErrors(ex, Me.CAREDataRepository)

                Dim message As String = ex.Message
                Me.DisplayNotice(message)

                Return MyBase.View("Error")

            End Try

        End Function

        Function CenterBasedCriteria() As ActionResult
            ' Named view for the center-based criteria page, shown instead of the Index view.
            Const VIEW_NAME As String = "Criteria_CenterBased"

            Try
                ' Here the rules and their client-side form are set up before the rights check,
                ' the reverse of Index. The center-based page checks only provider ID and date
                ' format, with no range or not-empty rule.
                Me.Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
                Me.Validator.Validations.Add(New ValidateDate("StartDate", "A valid  start date is required."))
                Me.Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))

                Me.ViewData("ClientSideValidations") = Me.Validator.ClientSideValidations
                Me.CAREDataRepository.CheckSecurityRightsReport()

                Return MyBase.View(VIEW_NAME)
            Catch ex As ModelValidationException

                Me.ProcessValidationErrors(ex, Me.CAREDataRepository)

                Dim message As String = ex.Message
                Me.DisplayNotice(message)

                Return MyBase.View("Error")
            End Try
        End Function


        Public Function DisplayReport(ByVal form As FormCollection) As ActionResult

            '-----------------------------------------------------------
            ' DisplayReport
            '-----------------------------------------------------------

            Dim parms(4) As SqlParameter

            ' parms(4) declares five slots, indices 0 to 4, and each is filled below. Empty IDs
            ' fall back to 0 and an empty effective date to DBNull.
            parms(0) = New SqlParameter("@criEffectiveDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("EffectiveDate"), SqlDbType.Date), DBNull.Value))
            parms(1) = New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0))
            parms(2) = New SqlParameter("@criChildID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ChildID"), SqlDbType.Int), 0))
            parms(3) = New SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0))
            parms(4) = New SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), SqlDbType.Int), 0))

            Me.Report = New ImmunizationRecordReport
            Me.CriteriaData = form
            Me.StoredProcedureName = "srptImmunizationRecord"
            Me.Parameters = parms
            Me.FileName = "ImmunizationRecordReport"

            If form("isExcelExport") IsNot Nothing Then
                ' As in the other display actions, only the first comma-separated value is
                ' compared with 1 and 2 to pick the export kind.
                Dim exportValues() As String = form("isExcelExport").ToString.Split(",")
                If exportValues(0) = 1 Then
                    Return Me.Preview(True, exportValues(0), True)
                ElseIf exportValues(0) = 2 Then
                    Return Me.Preview(True, exportValues(0), False)
                End If
            Else
                ' Without isExcelExport, a plain preview is produced.
                Return Me.Preview(False, 0, False)  'just do regular preview
            End If

        End Function

        ''' <summary>
        ''' To Display Center Based Immunization Report
        ''' </summary>
        ''' <returns>Report in HTML, PDF, XLS or XLSx, etc. Format</returns>

        Public Function DisplayReport_CenterBased(ByVal form As FormCollection) As ActionResult

            ' Three slots, indices 0 to 2, hold the start date, stop date and provider ID. Empty
            ' dates become DBNull and an empty provider becomes 0.
            Dim parms(2) As SqlParameter

            '-----------------------------------------------------------
            ' DisplayReport
            '-----------------------------------------------------------
            parms(0) = New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value))
            parms(1) = New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value))
            parms(2) = New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), SqlDbType.Int), 0))
            ' The report object, procedure and file name all differ from DisplayReport, so the two
            ' reports share only this controller's security setup.
            Me.Report = New ImmunizationReport_Center
            Me.CriteriaData = form
            Me.StoredProcedureName = "srptImmunizationReport_CenterBased"
            Me.Parameters = parms
            Me.FileName = "ImmunizationReport_CenterBased"


            If form("isExcelExport") IsNot Nothing Then
                Dim exportValues() As String = form("isExcelExport").ToString.Split(",")
                ' Same export choice as DisplayReport: 1 or 2 in the first comma-separated value
                ' picks the export, and an absent field gives a plain preview.
                If exportValues(0) = 1 Then
                    Return Me.Preview(True, exportValues(0), True)
                ElseIf exportValues(0) = 2 Then
                    Return Me.Preview(True, exportValues(0), False)
                End If
            Else
                Return Me.Preview(False, 0, False)  'just do regular preview
            End If

        End Function

    End Class
End Namespace
