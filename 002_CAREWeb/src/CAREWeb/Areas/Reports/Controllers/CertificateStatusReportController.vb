' Serves the certificate status report: Index checks report rights and shows the criteria page,
' and DisplayReport turns the posted criteria into parameters for srptCertificateStatus and hands
' them to the inherited Preview with the report object. OnActionExecuting runs before either
' action, registering the division and date validations and exposing their client-side form to the
' view through ViewData.
Imports CAREData

Namespace CAREWeb.Areas.Reports.Controllers
Public Class CertificateStatusReportController
Inherits ReportController

Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
   MyBase.OnActionExecuting(filterContext)

   ObjectName = "CertificateStatusReport"

   SetSecurityInformation
   
   Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
   Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
   Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
   Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))

   ViewData("ClientSideValidations") = Validator.ClientSideValidations
End Sub

   Function Index() As ActionResult
      Try
         ' A ModelValidationException from the rights check is passed to ProcessValidationErrors,
         ' and its message is shown on the shared Error view instead of the criteria page.
         CAREDataRepository.CheckSecurityRightsReport()
      Return View()
      Catch ex As ModelValidation.ModelValidationException
         ProcessValidationErrors(ex, CAREDataRepository)
         DisplayNotice(ex.Message)
         Return View("Error")
      End Try
   End Function

   Function DisplayReport(form As FormCollection) As ActionResult

      Dim _Parameters As New List(Of SqlClient.SqlParameter)

      _Parameters.Add(New SqlClient.SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
      _Parameters.Add(New SqlClient.SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
      _Parameters.Add(New SqlClient.SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
      ' A status of 0 is replaced with DBNull and an empty one defaults to DBNull, so both send
      ' NULL: posting "0" gives NULL and posting "3" gives 3. Division, by contrast, falls back to
      ' 0.
      _Parameters.Add(New SqlClient.SqlParameter("@criCertificateStatusID", Utilities.DefaultIfEmpty(Utilities.ReplaceValue(Utilities.FixDataType(form("CertificateStatusID"), SqlDbType.Int), 0, DBNull.Value), DBNull.Value)))

      Report = New CertificateStatusReport
      CriteriaData = form
      StoredProcedureName = "srptCertificateStatus"
      Parameters = _Parameters.ToArray
      FileName = "CertificateStatusReport"

      ' The mere presence of isExcelExport picks the export path, and only its first
      ' comma-separated part goes to Preview, so a posted "true,false" passes "true".
      If form("isExcelExport") IsNot Nothing Then
         'Export the report to Excel format
         Dim _splitExportInfo As String() = form("isExcelExport").ToString().Split(",")
         Return Preview(True, _splitExportInfo(0), True)
      Else
         'Show the requested report
         Return Preview(False)
      End If

   End Function

End Class
End Namespace
