Imports System.Data.Entity.Core.EntityClient
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Models.ReportsModels

Namespace CAREWeb.Areas.Reports.Controllers
    ''' <summary>
    ''' Builds the 1099-MISC report through the base ReportController and serves a separate
    ''' comma-separated text download.
    ''' </summary>
    Public Class _1099MISCReportController
        Inherits ReportController
        ''' <summary>
        '''     OnActionExecuting method override to set some common properties needed by all methods.
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            ' The base setup runs first. The object name set below drives the permission checks.
            MyBase.OnActionExecuting(filterContext)

            'Set the object name for permission control
            ObjectName = "1099MISCReport"

            'these items will always be needed
            SetSecurityInformation()

            ' Validations are added on every request, before any action runs.
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))

            'This model only has server side validations, so no client vaildations will be performed.
            ' But if the model does have client side validations, we can set them here.
            'NOTE:  Db validations (uniqueness) cannot/should not be done on the client side.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        ''' <summary>
        '''     Main entry point for the 1099-MISC report
        ''' </summary>
        ''' <returns>Index view</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Index() As ActionResult
            Try
                ' A ModelValidationException from the security check is shown through the Error
                ' view instead of the criteria page.
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>
        '''     Display the report specific to this controller.  Checks security and gets the criteria from the form
        '''     collection and passes them to the database to produce a report.
        ''' </summary>
        ''' <param name="form">Form collection containing all fields passed to the server from the poster form.</param>
        ''' <returns>Rendered report contained in a view.</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function DisplayReport(ByVal form As FormCollection) As ActionResult
            'Set all parameters needed for the report (even optional ones)
            Dim sqlParameters(12) As SqlParameter
            ' Empty integer filters are sent as 0, not as NULL.
            sqlParameters(0) = New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0))
            sqlParameters(1) = New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0))
            sqlParameters(2) = New SqlParameter("@criProviderNameStart", FixDataType(form("ProviderNameFrom"), SqlDbType.VarChar))
            ' Appending "zzzzzz" makes the stop value sort after any name that begins with the
            ' entered text, e.g. "Smith" becomes "Smithzzzzzz", so "Smithson" still falls inside
            ' the range.
            sqlParameters(3) = New SqlParameter("@criProviderNameStop", FixDataType(form("ProviderNameTo"), SqlDbType.VarChar) & "zzzzzz")
            sqlParameters(4) = New SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeID"), SqlDbType.Int), 0))
            sqlParameters(5) = New SqlParameter("@criExcludeGarnishments", GetCheckboxValue(form("ExcludeGarnishments")))
            sqlParameters(6) = New SqlParameter("@criClassificationID", DefaultIfEmpty(FixDataType(form("ClassificationID"), SqlDbType.Int), 0))
            sqlParameters(7) = New SqlParameter("@criMinPaymentAmount", DefaultIfEmpty(FixDataType(form("MinimumPayment"), SqlDbType.Money), DBNull.Value))
            ' Empty dates are sent as DBNull.
            sqlParameters(8) = New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value))
            sqlParameters(9) = New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value))
            ' The PaymentSource field feeds @criReportFormat and defaults to 1 when empty.
            sqlParameters(10) = New SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(form("PaymentSource"), SqlDbType.TinyInt), 1))
            sqlParameters(11) = New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.TinyInt), 1))
            sqlParameters(12) = New SqlParameter("@criUseMainAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), SqlDbType.TinyInt), 1))


            ' The page-break flag has no "@cri" prefix and travels apart from the procedure
            ' parameters, as an additional parameter.
            Dim moreSqlParameters As New List(Of SqlParameter)
            'now the ones specific to this view and controller
            moreSqlParameters.Add(New SqlParameter("_PageBreak", GetCheckboxValue(form("PageBreakAfterProvider"))))

            'Tell the base controller what needs to be run.
            Report = New _1099MISCReport
            ' These properties must be set before Preview is called, because the base controller
            ' reads them to run the report.
            CriteriaData = form
            StoredProcedureName = "srpt1099MISC"
            Parameters = sqlParameters
            AdditionalParameters = moreSqlParameters.ToArray()
            FileName = "1099MISCReport"

            If Not form("isExcelExport") Is Nothing Then
                ' A field posted more than once arrives comma-joined, so only the first value
                ' decides the export mode.
                Dim strArrayFullExport As String() = form("isExcelExport").ToString.Split(","c)
                ' The string is compared with an integer through implicit conversion. Modes 1 and
                ' 2 differ only in the third Preview argument.
                If strArrayFullExport(0) = 1 Then
                    Return Preview(True, strArrayFullExport(0), True)
                ElseIf strArrayFullExport(0) = 2 Then
                    Return Preview(True, strArrayFullExport(0), False)
                End If
            Else
                'Run the report and display the result back to the browser
                Return Preview(False, 0, False)
            End If
            ' Reached only when isExcelExport is present but its first value is neither 1 nor 2.
            Return Nothing
        End Function

        ''' <summary>
        ''' Returns the export rows as a plain-text file. The first line holds the column names and
        ''' each later line holds one row.
        ''' </summary>
        Public Function Export(form As FormCollection) As ActionResult

            'Set all parameters needed for the export (even optional ones)
            Dim sqlParameters(12) As SqlParameter
            sqlParameters(0) = New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0))
            sqlParameters(1) = New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0))
            sqlParameters(2) = New SqlParameter("@criProviderNameStart", FixDataType(form("ProviderNameFrom"), SqlDbType.VarChar))
            sqlParameters(3) = New SqlParameter("@criProviderNameStop", FixDataType(form("ProviderNameTo"), SqlDbType.VarChar) & "zzzzzz")
            sqlParameters(4) = New SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeID"), SqlDbType.Int), 0))
            sqlParameters(5) = New SqlParameter("@criExcludeGarnishments", FixDataType(form("ExcludeGarnishments"), SqlDbType.Bit))
            sqlParameters(6) = New SqlParameter("@criClassificationID", DefaultIfEmpty(FixDataType(form("ClassificationID"), SqlDbType.Int), 0))
            sqlParameters(7) = New SqlParameter("@criMinPaymentAmount", DefaultIfEmpty(FixDataType(form("MinimumPayment"), SqlDbType.Money), DBNull.Value))
            sqlParameters(8) = New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value))
            sqlParameters(9) = New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value))
            sqlParameters(10) = New SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(form("PaymentSource"), SqlDbType.TinyInt), 1))
            sqlParameters(11) = New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.TinyInt), 1))
            sqlParameters(12) = New SqlParameter("@criUseMainAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), SqlDbType.TinyInt), 1))

            ' Runs a different procedure from DisplayReport, with the same thirteen parameters in
            ' the same order, over the Entity Framework connection.
            Dim ds As DataSet = New DatabaseUtilities(CType(CAREDataRepository.Entities.Connection, EntityConnection)).ExecuteProcedureReturnDataSet("sp1099MiscExport", sqlParameters.ToArray)
            Dim lines As List(Of String) = New List(Of String)
            Dim line As String = ""
            For Each colHeader As DataColumn In ds.Tables.Item(0).Columns
                If line <> "" Then line += " , "
                line += colHeader.ColumnName
            Next
            lines.Add(line)
            For Each row As DataRow In ds.Tables.Item(0).Rows
                Dim line2 As String = ""
                For Each column As DataColumn In ds.Tables.Item(0).Columns
                    If column.Ordinal > 0 Then line2 += ","
                    ' Every value is upper-cased. A DBNull value becomes an empty string.
                    line2 += CsvField(row.Item(column.ColumnName).ToString.ToUpper)
                Next
                lines.Add(line2)
            Next
            ' The data set is disposed once its rows have been copied into strings.
            ds.Dispose()
            ' Lines are joined with Environment.NewLine, so the file has no trailing newline. An
            ' empty result still yields the header line.
            Dim toWrite As String = ""
            For Each asLine As String In lines
                If toWrite <> "" Then toWrite += Environment.NewLine
                toWrite += asLine
            Next

            ' GetBytes writes no byte-order mark.
            Dim fileBytes() As Byte = System.Text.Encoding.UTF8.GetBytes(toWrite)
            Return File(fileBytes, "text/plain", "1099MISCExport.txt")
        End Function
    End Class
End Namespace
