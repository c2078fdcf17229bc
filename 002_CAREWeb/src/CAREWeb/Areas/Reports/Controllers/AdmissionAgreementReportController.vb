' Prints an admission agreement for one schedule in one of three layouts. Criteria checks rights
' and passes the schedule id from the route to its view. DisplayReport reads the posted ScheduleID
' and ReportFormat, picks the matching report class and runs every layout through the same stored
' procedure before calling Preview.
Imports System.Web.Mvc
Imports CAREWeb.ModelValidation
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class AdmissionAgreementReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            MyBase.OnActionExecuting(filterContext)

            ' The same name is reused as the export file name in DisplayReport.
            ObjectName = "Schedule_subAdmissionAgreementForm"
            SetSecurityInformation()

        End Sub

        Function Index() As ActionResult
            Return View()
        End Function

        Function Criteria(ByVal id As Integer?) As ActionResult

            Try

                CAREDataRepository.CheckSecurityRights()

                ' The nullable id is stored unchanged, so a request without an id puts Nothing
                ' here.
                ViewData("ScheduleID") = id

                Return View()

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try

        End Function

        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            'Set Stored Procedure Parameters

            Dim sqlParams = New List(Of SqlClient.SqlParameter)

            Dim reportFormat As String = form.Item("ReportFormat")
            sqlParams.Add(New SqlClient.SqlParameter("@criScheduleID", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("ScheduleID"), SqlDbType.Int), 0)))

            ' ReportFormat is a string compared with integers, so "2" converts to 2 and selects
            ' the second layout. The stored procedure and file name stay the same for every
            ' layout.
            If (reportFormat = 1) Then
                Report = New AdmissionAgreementReport_BradelorUSD_StatePreschool
            ElseIf (reportFormat = 2) Then
                Report = New AdmissionAgreementReport_BradelorUSD_Superstar
            ElseIf (reportFormat = 3) Then
                Report = New AdmissionAgreementReport_BradelorUSD_Cymeto
            End If

            CriteriaData = form
            StoredProcedureName = "srptAdmissionAgreement_Bradelor"
            Parameters = sqlParams.ToArray
            FileName = ObjectName

            'If export then do export
            If form.Item("isExcelExport") IsNot Nothing Then
                Dim value As String() = form.Item("isExcelExport").ToString().Split(",")
                ' Any non-null export flag leads to the same Preview call with a trailing True.
                ' Only the text before the first comma is passed on.
                Return Preview(True, value(0), True)
            End If

            'Run Report as normal
            Return Preview()

        End Function

    End Class
End Namespace
