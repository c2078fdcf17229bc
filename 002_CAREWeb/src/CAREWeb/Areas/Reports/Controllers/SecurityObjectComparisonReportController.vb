' Serves a report comparing two security objects. Index loads every object as an id/name pair
' ordered by alias for the two selectors, and OnActionExecuting requires both selections.
' DisplayReport passes the two IDs to the comparison stored procedure, then returns the inherited
' Preview result.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.ReportDefinitions
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports.Export.Excel.Section.XlsxSpreadsheetMLElements

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class SecurityObjectComparisonReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "SecurityObjectComparisonReport"

            SetSecurityInformation()

            'Declare what validations that we want in place for this report
            Validator.Validations.Add(New ValidateNotEmptyListItem("ObjectID", "A valid object is required to compare to."))
            ' Both selectors must be non-empty; no rule compares them, so the same object may be
            ' picked twice.
            Validator.Validations.Add(New ValidateNotEmptyListItem("ComparisonObjectID", "A valid object is required to compare with."))

            ViewData("ClientSideValidations") = Me.Validator.ClientSideValidations
        End Sub

        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()

                ' ToList loads all Objects rows before Order By runs, so the sort and the
                ' projection to anonymous id/name objects happen in memory.
                ViewData("SecurityObject") = (From e In CAREDataRepository.Entities.Objects.ToList Order By e.Alias Select New With {.id = e.ID, .name = e.Alias}).ToList

                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)

                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            'Build out the parameters for the SQL Stored Procedure

            '@criObjectID INT = NULL,
            '@criComparisonObjectID INT = NULL,
            Dim reportParameters As New List(Of SqlParameter)
            ' A blank or unconvertible ID reaches the procedure as 0, not NULL.
            reportParameters.Add(New SqlParameter("@criObjectID", DefaultIfEmpty(FixDataType(form("ObjectID"), System.Data.SqlDbType.Int), 0)))
            reportParameters.Add(New SqlParameter("@criComparisonObjectID", DefaultIfEmpty(FixDataType(form("ComparisonObjectID"), System.Data.SqlDbType.Int), 0)))

            ' Left empty, so AdditionalParameters becomes a zero-length array rather than Nothing.
            Dim reportAdditionalParameters As New List(Of SqlParameter)

            Me.StoredProcedureName = "srptSecurityObjectComparison"
            Me.Report = New SecurityObjectComparisonReport
            Me.CriteriaData = form
            Me.Parameters = reportParameters.ToArray
            Me.AdditionalParameters = reportAdditionalParameters.ToArray

            ' The first comma-separated value picks the export call: 1 adds a third True argument,
            ' 2 omits it. With no field present, the parameterless Preview runs.
            If (form("isExcelExport")) IsNot Nothing Then
                Dim isExcelExport As String() = form("isExcelExport").ToString().Split(",")
                If (isExcelExport(0) = 1) Then
                    Return Preview(True, isExcelExport(0), True)
                ElseIf (isExcelExport(0) = 2) Then
                    Return Preview(True, isExcelExport(0))
                End If
            Else
                Return Preview()
            End If
        End Function

    End Class
End Namespace
