' Drives the voucher funding source transfer reports. On every action it registers integer and
' date validations for the criteria fields and publishes their client-side form. Criteria shows
' the criteria view and records which form called it. DisplayReport builds the common parameters
' and then uses CalledForm to choose the batch or transmittal report and procedure. It then sets
' the inherited report state and calls Preview.
Imports System.Web.Mvc
Imports CAREData
Imports System.Data.SqlClient
Imports CAREWeb.CAREWeb.Models.ViewModels
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Namespace CAREWeb.Areas.Reports.Controllers
  Public Class VoucherFundingSourceReportController
    Inherits ReportController
    Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)

      MyBase.OnActionExecuting(filterContext)

      ' Rights are taken from the voucher history object, which is named before
      ' SetSecurityInformation runs.
      ObjectName = "VoucherHistoryForm"
      SetSecurityInformation()

      'Summary Validations
      Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
      Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
      Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
      Validator.Validations.Add(New ValidateDate("ExportStart", "A valid beginning export date is required."))
      Validator.Validations.Add(New ValidateDate("ExportStop", "A valid ending export date is required."))
      Validator.Validations.Add(New ValidateDate("ServiceStart", "A valid beginning service date is required."))
      Validator.Validations.Add(New ValidateDate("ServiceStop", "A valid ending service date is required."))
      Validator.Validations.Add(New ValidateInteger("VoucherFrom", "A valid beginning voucher number is required."))
      Validator.Validations.Add(New ValidateInteger("VoucherTo", "A valid ending voucher number is required."))
      ' The client-side rules are read only after all nine validations above are added.
      ViewData("ClientSideValidations") = Validator.ClientSideValidations

    End Sub
    Function Criteria(ByVal calledForm As String) As ActionResult

      ' DisplayReport later branches on a posted field of the same name. This entry makes the
      ' value available to the criteria view.
      ViewData("CalledForm") = calledForm
      Return View()

    End Function
    Function DisplayReport(ByVal form As FormCollection) As ActionResult

      Dim parameters As New List(Of SqlParameter)
      ' A missing division falls back to 0 and a missing data source to 1. The remaining IDs and
      ' dates fall back to DBNull.Value.
      parameters.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
      parameters.Add(New SqlParameter("@criDataSource", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DataSource"), SqlDbType.Int), 1)))
      parameters.Add(New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), SqlDbType.Int), DBNull.Value)))
      ' TransferFrom and TransferTo skip FixDataType. ReplaceValue is called with 0 and Nothing
      ' before the DBNull.Value default is applied.
      parameters.Add(New SqlParameter("@criTransferFrom", Utilities.DefaultIfEmpty(Utilities.ReplaceValue(form("TransferFrom"), 0, Nothing), DBNull.Value)))
      parameters.Add(New SqlParameter("@criTransferTo", Utilities.DefaultIfEmpty(Utilities.ReplaceValue(form("TransferTo"), 0, Nothing), DBNull.Value)))
      parameters.Add(New SqlParameter("@criFamilyID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyID"), SqlDbType.Int), DBNull.Value)))
      parameters.Add(New SqlParameter("@criChildID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ChildID"), SqlDbType.Int), DBNull.Value)))
      parameters.Add(New SqlParameter("@criExportStart", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ExportStart"), SqlDbType.Date), DBNull.Value)))
      parameters.Add(New SqlParameter("@criExportStop", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ExportStop"), SqlDbType.Date), DBNull.Value)))
      parameters.Add(New SqlParameter("@criServiceStart", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ServiceStart"), SqlDbType.Date), DBNull.Value)))
      parameters.Add(New SqlParameter("@criServiceStop", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ServiceStop"), SqlDbType.Date), DBNull.Value)))

      ' The value "1" selects the batch report with a transfer date range. Any other value selects
      ' the transmittal report with a voucher number range. A missing field compares as an empty
      ' string, so it also selects the transmittal report. The two procedures therefore receive
      ' different parameter sets.
      If form("CalledForm") = "1" Then
        parameters.Add(New SqlParameter("@criTransferStart", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("TransferStart"), SqlDbType.Date), DBNull.Value)))
        parameters.Add(New SqlParameter("@criTransferStop", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("TransferStop"), SqlDbType.Date), DBNull.Value)))
        Me.Report = New TransferFundingSourceReport_Batch()
        Me.StoredProcedureName = "srptTransferFundingSourceBatch"
      Else
        parameters.Add(New SqlParameter("@criVoucherFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("VoucherFrom"), SqlDbType.Int), DBNull.Value)))
        parameters.Add(New SqlParameter("@criVoucherTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("VoucherTo"), SqlDbType.Int), DBNull.Value)))
        Me.Report = New TransferFundingSourceReport_Transmittal()
        Me.StoredProcedureName = "srptTransferFundingSourceTransmittal"
      End If

      ' These assignments come after the branch, so both reports share the same criteria,
      ' parameter array and file name.
      Me.CriteriaData = form
      Me.Parameters = parameters.ToArray()
      Me.FileName = "VoucherReport"


      If (form("isExcelExport") IsNot Nothing) Then
        Dim isExportString = form("isExcelExport").ToString.Split(",")
        ' The first comma-separated isExcelExport value is converted with CInt. Export passes True
        ' as the third flag, while the preview path passes False.
        Return Preview(True, CInt(isExportString(0)), True)
      Else
        Return Preview(False, Nothing, False)
      End If

    End Function

  End Class
End Namespace
