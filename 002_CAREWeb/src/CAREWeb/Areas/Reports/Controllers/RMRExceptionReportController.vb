' Builds the RMR Exception report. On every action, the controller registers its form-field
' validation rules and hands their client-side versions to the view. Index renders the criteria
' page. DisplayReport turns the posted criteria into typed stored-procedure parameters and
' settings on the inherited report state, then calls Preview. Preview depends on Report,
' StoredProcedureName, Parameters and the other inherited settings being assigned first in
' DisplayReport.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Linq
Imports System.Web.Mvc
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
Public Class RMRExceptionReportController
    Inherits ReportController

    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)

        ' ObjectName is set before SetSecurityInformation runs, and it is later reused as the
        ' ReportName view value and the export file name.
        ObjectName = "RMRExceptionReport"
        SetSecurityInformation()

        'Validation specific to this controller
        Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
        Validator.Validations.Add(New ValidateNotEmptyListItem("RMRComparison", "You must select a rate comparison method."))
        Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid effective date is required."))
        Validator.Validations.Add(New ValidateNotEmpty("EffectiveDate", "You must enter an effective date."))

        ' This is read only after all four rules are added, so the view gets a client-side version
        ' of each of them.
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()
    End Sub

    Function Index() As ActionResult
        Try
            'Security
            CAREDataRepository.CheckSecurityRightsReport()

            ViewData("ReportName") = ObjectName
            ViewData("ReportDisplayName") = "RMR Exception"
            Return View()
        Catch ex As ModelValidationException
            ' A ModelValidationException raised inside the Try block is recorded and shown as a
            ' notice on the Error view instead of the report page.
            ProcessValidationErrors(ex, CAREDataRepository)
            DisplayNotice(ex.Message)
            Return View("Error")
        End Try
    End Function

    'Called from the report view page
    Function DisplayReport(form As FormCollection) As ActionResult
        Dim spParameters As New List(Of SqlParameter)

        ' Blank IDs are passed with 0 as the fallback, the effective date with DBNull, and the
        ' comparison method with 2.
        spParameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
        spParameters.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
        spParameters.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), SqlDbType.Date), DBNull.Value)))
        spParameters.Add(New SqlParameter("@criCompareRates", DefaultIfEmpty(FixDataType(form("RMRComparison"), SqlDbType.TinyInt), 2)))

        Dim additionalParameters As New List(Of SqlParameter)

        'Set a report instance and assign settings
        Report = New RMRExceptionReport()

        CriteriaData = form
        Timeout = 1200  '20 min
        StoredProcedureName = "srptRMRException"
        Parameters = spParameters.ToArray
        Me.AdditionalParameters = additionalParameters.ToArray

        FileName = ObjectName

        'Check if exporting to excel or other formats
        If Not form("isExcelExport") Is Nothing Then
            ' Only the first comma-separated value counts, because a field posted more than once
            ' arrives joined with commas. A value of 1 or 2 selects one of the two export calls,
            ' and 2 also passes False as a third argument.
            Dim isExcelExport() = form("isExcelExport").ToString.Split(",")
            If isExcelExport(0) = 1 Then
                Return Preview(True, CInt(isExcelExport(0)))
            ElseIf isExcelExport(0) = 2 Then
                Return Preview(True, CInt(isExcelExport(0)), False)
            End If
        Else
            Return Preview()
        End If
    End Function

End Class
End Namespace
