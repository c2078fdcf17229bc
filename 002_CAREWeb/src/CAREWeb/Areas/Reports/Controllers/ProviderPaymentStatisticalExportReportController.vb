' Serves a report export: before every action it sets the report's security context and form
' validation rules, then Index shows the criteria page. SetCriteria turns the posted form into
' stored-procedure parameters and is shared by ExportHasData and Export, so both run
' srptProviderPaymentStatisticalExport with the same filters. Export writes each result row as one
' uppercased line, joins the lines with newlines, and returns the UTF-8 bytes as a file whose type
' comes from the isExcelExport field.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
  Public Class ProviderPaymentStatisticalExportReportController
    Inherits ReportController

    ''' <summary>
    ''' Runs before each action; ObjectName is set after the base call and before
    ''' SetSecurityInformation, and Index reuses it as the report name.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
      MyBase.OnActionExecuting(filterContext)
      ObjectName = "ProviderPaymentStatisticalExportReport"
      SetSecurityInformation()

      'Report validations
      Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
      ' Only the service dates also get a ValidateNotEmpty rule; voucher dates and child ages are
      ' checked just for format and order.
      Validator.Validations.Add(New ValidateDate("ServiceDateFrom", "A valid beginning service date is required."))
      Validator.Validations.Add(New ValidateDate("ServiceDateTo", "A valid ending service date is required."))
      Validator.Validations.Add(New ValidateDateRange("ServiceDateFrom", "ServiceDateTo", "The ending service date must be on or after the beginning service date."))
      Validator.Validations.Add(New ValidateNotEmpty("ServiceDateFrom", "You must enter a beginning service date."))
      Validator.Validations.Add(New ValidateNotEmpty("ServiceDateTo", "You must enter an ending service date."))
      Validator.Validations.Add(New ValidateDate("VoucherDateFrom", "A valid beginning voucher date is required."))
      Validator.Validations.Add(New ValidateDate("VoucherDateTo", "A valid ending voucher date is required."))
      Validator.Validations.Add(New ValidateDateRange("VoucherDateFrom", "VoucherDateTo", "The ending voucher date must be on or after the beginning voucher date."))
      Validator.Validations.Add(New ValidateNumeric("ChildAgeFrom", "The beginning child age must be a numeric value."))
      Validator.Validations.Add(New ValidateNumeric("ChildAgeTo", "The ending child age must be a numeric value."))
      Validator.Validations.Add(New ValidateNumericRange("ChildAgeFrom", "ChildAgeTo", "The ending child age must be greater than or equal to the beginning child age."))


      ' Client-side rules are built after all validations are added, so a rule added after this
      ' line would not reach the view.
      ViewData("ClientSideValidations") = Validator.ClientSideValidations()
    End Sub

    Function Index() As ActionResult
      Try
        ' A ModelValidationException thrown here shows the Error view instead of the criteria
        ' page.
        CAREDataRepository.CheckSecurityRightsReport()
        ViewData("ReportName") = ObjectName
        ViewData("ReportDisplayName") = "Provider Payment Statistical Export"
        Return View()
      Catch ex As ModelValidationException
        ProcessValidationErrors(ex, CAREDataRepository)
        DisplayNotice(ex.Message)
        Return View("Error")
      End Try
    End Function


    Function SetCriteria(form As FormCollection) As List(Of SqlParameter)
      Return New List(Of SqlParameter) From {
        New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)),
        New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.Int), 0)),
        New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)),
        New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)),
        New SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeID"), SqlDbType.Int), 0)),
        New SqlParameter("@criChildAgeFrom", DefaultIfEmpty(FixDataType(form("ChildAgeFrom"), SqlDbType.Decimal), DBNull.Value)),
        New SqlParameter("@criChildAgeTo", DefaultIfEmpty(FixDataType(form("ChildAgeTo"), SqlDbType.Decimal), DBNull.Value)),
        New SqlParameter("@criServiceDateFrom", DefaultIfEmpty(FixDataType(form("ServiceDateFrom"), SqlDbType.Date), DBNull.Value)),
        New SqlParameter("@criServiceDateTo", DefaultIfEmpty(FixDataType(form("ServiceDateTo"), SqlDbType.Date), DBNull.Value)),
        New SqlParameter("@criVoucherDateFrom", DefaultIfEmpty(FixDataType(form("VoucherDateFrom"), SqlDbType.Date), DBNull.Value)),
        New SqlParameter("@criVoucherDateTo", DefaultIfEmpty(FixDataType(form("VoucherDateTo"), SqlDbType.Date), DBNull.Value)),
        New SqlParameter("@criIncludeFamilyFee", GetCheckboxValue(form("IncludeFamilyFee")))
      }
    End Function

    Function ExportHasData(form As FormCollection) As Boolean
      Dim param = SetCriteria(form)

      ' Runs the full procedure only to count rows in the first table.
      Dim result = New DatabaseUtilities(CAREDataRepository.Entities.Connection).ExecuteProcedureReturnDataSet("srptProviderPaymentStatisticalExport", CAREDataRepository.UserID, param.ToArray)
      ' The count must exceed one, so a result with exactly one row returns False.
      Return result.Tables(0).Rows.Count > 1
    End Function

    Function Export(form As FormCollection) As ActionResult
      Dim param = SetCriteria(form)
      ' Only the first comma-separated value of isExcelExport is used to pick the format below.
      Dim exportParam As String() = form("isExcelExport").ToString().Split(",")
      Dim contentType As String = Nothing
      Dim fileName As String = Nothing
      Dim dsResults = New DatabaseUtilities(CAREDataRepository.Entities.Connection).ExecuteProcedureReturnDataSet("srptProviderPaymentStatisticalExport", CAREDataRepository.UserID, param.ToArray)
      Dim listToCSV As New List(Of String)
      For Each dr As DataRow In dsResults.Tables(0).Rows
        Dim line As String = ""
        For Each dc As DataColumn In dsResults.Tables(0).Columns
          ' Column values are appended with no separator, each converted to text and uppercased; a
          ' DBNull value adds an empty string.
          line += dr.Item(dc.ColumnName).ToString().ToUpper
        Next
        listToCSV.Add(line)
      Next
      ' The dataset is released once every row has been copied into listToCSV.
      dsResults.Dispose()
      Dim csvOut As String = ""
      For Each line In listToCSV
        ' A newline goes only between lines, so the file has no trailing newline, and an empty
        ' result gives an empty file.
        If csvOut <> "" Then
          csvOut += System.Environment.NewLine
        End If
        csvOut += line
      Next
      Dim byteOutput = System.Text.Encoding.UTF8.GetBytes(csvOut)

      Dim ExportFileName = form("FileName")

      ' A first value of 1 gives a CSV file and 2 gives a .doc file with the msword type; any
      ' other value leaves contentType and fileName as Nothing.
      If exportParam(0) = 1 Then
        contentType = "text/csv"
        ' The extension is replaced from the first dot onward, so "Payments.xlsx" becomes
        ' "Payments.csv".
        fileName = ExportFileName.Substring(0, ExportFileName.IndexOf(".")) & ".csv"
      ElseIf exportParam(0) = 2 Then
        contentType = "application/msword"
        fileName = ExportFileName.Substring(0, ExportFileName.IndexOf(".")) & ".doc"
      End If

      Return File(byteOutput, contentType, fileName)
    End Function

  End Class

End Namespace
