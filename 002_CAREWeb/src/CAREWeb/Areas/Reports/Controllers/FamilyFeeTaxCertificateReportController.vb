' Runs the family fee tax certificate report. OnActionExecuting registers the required start and
' stop dates and the optional family termination range, and passes their client-side form to the
' view. Index checks report rights, names the report for the view and proposes the whole previous
' calendar year as the range. DisplayReport inverts the FamilyTermShow choice and builds
' parameters for srptFamilyFeeTaxCertificateReport. It stores them on the base controller with a
' FamilyFeeTaxCertificateReport and lets Preview render or export the result.
Imports System.Web.Mvc
Imports CAREWeb.Utilities
Imports CAREWeb.CAREWeb.Areas.Reports.ReportModels
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FamilyFeeTaxCertificateReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "FamilyFeeTaxCertificateReport"
            SetSecurityInformation()

            ' StartDate and StopDate each get a date check, a not-empty check and an ordering
            ' check.
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "The effective stop date cannot occur before the effective start date."))

            ' FamilyTermFrom and FamilyTermTo get date and range checks but no ValidateNotEmpty,
            ' unlike StartDate and StopDate.
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("FamilyTermFrom", "A valid family termination start date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("FamilyTermTo", "A valid family termination stop date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("FamilyTermFrom", "FamilyTermTo", "The ending family termination date must be on or after the beginning family termination date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations
        End Sub

        Function Index() As ActionResult
            Try
                ' The rights check runs before any ViewData is set; a ModelValidationException
                ' leads to a notice and the Error view.
                CAREDataRepository.CheckSecurityRightsReport()
                ViewData("ReportName") = "FamilyFeeTaxCertificateReport"
                ViewData("ReportDisplayName") = "Family Fee Tax Certificate"
                ' If the current year is Y, the default range runs from January 1 to December 31
                ' of Y−1.
                ViewData("StartDate") = CDate("01/01/" + Date.Today.AddYears(-1).Year.ToString)
                ViewData("StopDate") = CDate("12/31/" + Date.Today.AddYears(-1).Year.ToString)
                Return View()


            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                Dim strMessage As String = ex.Message
                DisplayNotice(strMessage)
                Return View("Error")
            End Try
        End Function
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            ' The posted code is inverted: 0 becomes 2, 1 stays 1 and 2 becomes 0. A missing field
            ' converts to 0 and therefore sends 2. Any other byte value leaves 0, and non-numeric
            ' or out-of-range text makes Convert.ToByte throw.
            Dim intFamilyTermShow As Byte = 0
            Select Case Convert.ToByte(form("FamilyTermShow"))
                Case 0
                    intFamilyTermShow = 2
                Case 1
                    intFamilyTermShow = 1
                Case 2
                    intFamilyTermShow = 0
            End Select

            Dim sqlParametersList As New List(Of SqlClient.SqlParameter)
            ' For these criteria, IDs fall back to 0 and dates to DBNull.Value when DefaultIfEmpty
            ' receives an empty converted value.
            sqlParametersList.Add(New SqlClient.SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            ' This is the inverted code from the Select Case, not the raw form value.
            sqlParametersList.Add(New SqlClient.SqlParameter("@criFamilyTermShow", DefaultIfEmpty(FixDataType(intFamilyTermShow, SqlDbType.Int), 0)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criFamilyTermFrom", DefaultIfEmpty(FixDataType(form("FamilyTermFrom"), SqlDbType.Date), DBNull.Value)))
            sqlParametersList.Add(New SqlClient.SqlParameter("@criFamilyTermTo", DefaultIfEmpty(FixDataType(form("FamilyTermTo"), SqlDbType.Date), DBNull.Value)))

            Report = New FamilyFeeTaxCertificateReport
            CriteriaData = form
            StoredProcedureName = "srptFamilyFeeTaxCertificateReport"
            Parameters = sqlParametersList.ToArray
            ' This export file name differs from the ObjectName used for security.
            FileName = "FamilyFeeTaxCertificateExportDataReport"

            If form("isExcelExport") IsNot Nothing Then
                ' Only the first of any comma-joined values counts: 1 gives Preview(True, value,
                ' True) and 2 gives Preview(True, value, False).
                Dim isExcelExport As String() = form("isExcelExport").ToString().Split(",")
                If isExcelExport(0) = 1 Then
                    Return Preview(True, isExcelExport(0), True)
                ElseIf isExcelExport(0) = 2 Then
                    Return Preview(True, isExcelExport(0), False)
                End If

            Else
                ' With no export field, the report is previewed without export.
                Return Preview(False, 0, False)
            End If

        End Function
    End Class
End Namespace
