' Serves the non-subsidized enrollment report. Index checks report rights and shows the criteria
' page. DisplayReport passes the family and effective date criteria, the stored procedure name and
' a report object to Preview in the ReportController base.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Web.Mvc
Imports System.Data.SqlClient
Namespace CAREWeb.Areas.Reports.Controllers
Public Class NonSubsidizedEnrollmentReportController
    Inherits ReportController

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        Me.ObjectName = "ChildAgingReport"
        Me.SetSecurityInformation()
    End Sub

    Function Index() As ActionResult
        Try
            Me.CAREDataRepository.CheckSecurityRightsReport()
            Return View()
        Catch ex As ModelValidationException
            Me.ProcessValidationErrors(ex, Me.CAREDataRepository)
            Me.DisplayNotice(ex.Message)
            Return View("Error")
        End Try
    End Function
    Function DisplayReport(form As FormCollection) As ActionResult
        Dim parameters As New List(Of SqlParameter)

        ' A blank family ID becomes 0 and a blank effective date becomes DBNull.
        parameters.Add(New SqlParameter("@criFamilyID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criEffectiveDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("EffectiveDate"), SqlDbType.Date), DBNull.Value)))

        Me.Report = New NonSubsidizedEnrollmentReport
        Me.CriteriaData = form
        Me.StoredProcedureName = "srptNonSubsidizedEnrollment"
        Me.Parameters = parameters.ToArray
        Me.FileName = "NonSubsedizedEmploymnetReport"

        ' Any isExcelExport value, judged by its first comma-separated part, produces the Excel
        ' output with the overview. With no such field, the normal preview is shown.
        If form("isExcelExport") IsNot Nothing Then
            Dim s As String() = form("isExcelExport").ToString().Split(","c)
            Dim obj As String = s(0)
            Return Preview(True, obj, True)

        Else
            Return Preview()
        End If
    End Function
End Class
End Namespace
