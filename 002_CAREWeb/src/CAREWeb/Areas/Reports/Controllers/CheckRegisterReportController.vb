' Serves the check register: Index checks report rights, DisplayReport renders srptCheckRegister
' through the inherited Preview, and Export runs srptCheckRegister_Export directly and returns its
' rows as comma-separated text. Both data actions build their parameters from SetCriteria, so a
' criterion added there reaches the report and the export alike. OnActionExecuting runs before
' each action, registering the field validations and publishing their client-side form in
' ViewData.
Imports CAREData

Namespace CAREWeb.Areas.Reports.Controllers
Public Class CheckRegisterReportController
Inherits ReportController

   Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
      MyBase.OnActionExecuting(filterContext)

      ObjectName = "CheckRegisterReport"

      SetSecurityInformation

      Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
      Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))
      Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("CheckNumberFrom", "A valid beginning check number is required."))
      Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("CheckNumberTo", "A valid ending check number is required."))
      ' Check numbers, check dates and print dates are each validated singly and then as a from/to
      ' pair, with each pair naming the same two fields as its single checks.
      Validator.Validations.Add(New ModelValidation.Validations.ValidateNumericRange("CheckNumberFrom", "CheckNumberTo", "The ending check number must be greater than or equal to the beginning check number."))
      Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("CheckDateFrom", "A valid starting check date is required."))
      Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("CheckDateTo", "A valid ending check date is required."))
      Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("CheckDateFrom", "CheckDateTo", "Ending check date must be on or after starting check date."))
      Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("DatePrintedFrom", "A valid starting print date is required."))
      Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("DatePrintedTo", "A valid ending print date is required."))
      Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("DatePrintedFrom", "DatePrintedTo", "Ending print date must be on or after starting print date."))

      ViewData("ClientSideValidations") = Validator.ClientSideValidations
   End Sub


   Function Index() As ActionResult
      Try
         ' As in the other report controllers, a ModelValidationException from the rights check
         ' goes to ProcessValidationErrors, and its message is shown on the Error view.
         CAREDataRepository.CheckSecurityRightsReport()
         Return View()
      Catch ex As ModelValidation.ModelValidationException
         ProcessValidationErrors(ex, CAREDataRepository)
         DisplayNotice(ex.Message)
         Return View("Error")
      End Try
   End Function


   Function SetCriteria(form As FormCollection) As List(Of SqlClient.SqlParameter)


       Return New List(Of SqlClient.SqlParameter) From {
           New SqlClient.SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)),
            New SqlClient.SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), SqlDbType.Int), 0)),
            New SqlClient.SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), SqlDbType.Int), 0)),
            New SqlClient.SqlParameter("@criBankAccountID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("BankAccountID"), SqlDbType.Int), 0)),
            New SqlClient.SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("CheckDateFrom"), SqlDbType.Date), DBNull.Value)),
            New SqlClient.SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("CheckDateTo"), SqlDbType.Date), DBNull.Value)),
            New SqlClient.SqlParameter("@criDatePrintedFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DatePrintedFrom"), SqlDbType.Date), DBNull.Value)),
            New SqlClient.SqlParameter("@criDatePrintedTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DatePrintedTo"), SqlDbType.Date), DBNull.Value)),
            New SqlClient.SqlParameter("@criCheckNumberFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("CheckNumberFrom"), SqlDbType.Int), 0)),
            New SqlClient.SqlParameter("@criCheckNumberTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("CheckNumberTo"), SqlDbType.Int), 0)),
            New SqlClient.SqlParameter("@criCheckType", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("CheckType"), SqlDbType.TinyInt), 2)),
            New SqlClient.SqlParameter("@criVoid", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("Void"), SqlDbType.TinyInt), 2)),
            New SqlClient.SqlParameter("@criReconciled", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("Reconciled"), SqlDbType.TinyInt), 2)),
            New SqlClient.SqlParameter("@criPrintDetail", Utilities.DefaultIfEmpty(Utilities.FixDataType(Utilities.GetCheckboxValue(form("PrintDetail")), SqlDbType.Int), 0)),
            New SqlClient.SqlParameter("@criDataSource", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DataSource"), SqlDbType.TinyInt), 1))}

   End Function

   
   Function Export(form As FormCollection) As ActionResult

      ' Get the Parameters used for this report
        Dim _Parameters As List(Of SqlClient.SqlParameter) = SetCriteria(form)

        Dim _db As New DatabaseUtilities("CAREReports")
        ' The export runs on the CAREReports connection and passes the current user ID along with
        ' the same criteria the report uses.
        Dim _orig As DataSet = _db.ExecuteProcedureReturnDataSet("srptCheckRegister_Export", CAREDataRepository.UserID, _Parameters.ToArray)

        Dim _rows As New List(Of String)
      
        ' Only the first table is read and no header line of column names is written. Each cell is
        ' turned to text, upper-cased and passed through CsvField, and a comma precedes every
        ' column but ordinal 0, so cells "abc" and "x" give CsvField("ABC") & "," & CsvField("X").
        For Each _row As DataRow In _orig.Tables(0).Rows
            Dim _cols As String = ""
            For Each _col As DataColumn In _orig.Tables(0).Columns
                If _col.Ordinal > 0 Then
                    _cols += ","
                End If
                _cols += CsvField(_row(_col.ColumnName).ToString.ToUpper)
            Next
            _rows.Add(_cols)
        Next

        ' The DataSet is disposed once all rows have been copied into strings, before the text is
        ' assembled.
        _orig.Dispose()

        Dim _buff As String = ""
        ' Rows are joined with Environment.NewLine and nothing follows the last one, so three rows
        ' give two line breaks and an empty result gives an empty file.
        For Each _row As String In _rows
          If _buff <> "" Then
            _buff += Environment.NewLine
          End If
            _buff += _row
        Next

        ' GetBytes yields UTF-8 without a byte order mark. The file is sent as text/plain named
        ' CheckRegisterExport.txt, although its content is comma-separated.
        Dim _final As Byte() = System.Text.Encoding.UTF8.GetBytes(_buff)
        
        Return File(_final, "text/plain", "CheckRegisterExport.txt")

   End Function

   Function DisplayReport(form As FormCollection) As ActionResult

        Dim _ReportFormat As Enumerations.CheckRegisterReportFormat
        Dim _AdditionalParameters As New List(Of SqlClient.SqlParameter)

        ' The layout comes from the CheckRegisterFormat system option, converted with CInt into
        ' the format enumeration. It is handed to the report as an additional parameter, not added
        ' to the stored procedure's parameter list.
        _ReportFormat = CInt(CAREDataRepository.GetSystemOption("CheckRegisterFormat"))

        _AdditionalParameters.Add(New SqlClient.SqlParameter("_CheckRegisterReportFormat", _ReportFormat))

        Report = New CheckRegisterReport
        StoredProcedureName = "srptCheckRegister"
        CriteriaData = form
        Parameters = SetCriteria(form).ToArray()
        AdditionalParameters = _AdditionalParameters.ToArray
        FileName = "CheckRegisterReport"

        '10/24/2019 Added to accommodate longer timeout that was necessary for one division
        Timeout = 120000
        ' Timeout and RunOnReportServer are set here, after the other report settings and before
        ' Preview is called.
        RunOnReportServer = True

        ' As in DisplayReport of the certificate status report, the presence of isExcelExport
        ' picks the Excel path, and only its first comma-separated part is passed to Preview.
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
