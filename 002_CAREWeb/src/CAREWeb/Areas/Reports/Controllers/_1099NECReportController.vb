' Serves the 1099 NEC report for the Reports area. Before each action, OnActionExecuting sets the
' security object, applies rights and registers the criteria validations, then renders them as
' client-side scripts. Index checks report rights and shows the criteria view, or the error view
' if the check fails. DisplayReport maps the posted criteria onto parameters for srpt1099MISC,
' sets the inherited report state and calls Preview. Export runs sp1099MiscExport directly and
' returns the first result table as comma-separated text.
Imports System.Web.Mvc
Imports CAREData
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Partial Public Class _1099NECReportController

        Inherits ReportController

        ''' <summary>
        ''' Runs code before every action.
        ''' </summary>
        ''' <param name="filterContext"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            ' Run the default behavior first.
            MyBase.OnActionExecuting(filterContext)

            ' Set object (for security control)
            ObjectName = "1099NECReport"

            ' Set security rights
            SetSecurityInformation()

            ' Setup validation summary and validations for this report
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))

            ' These rules are added before ClientSideValidations is called further down, so any
            ' rule added after that call gets no client-side script.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
            ' The range rule compares StartDate and StopDate, which the two rules above it each
            ' check as a date.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))

            ' Set javascript validations used for client side validation
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub

        ''' <summary>
        ''' Default view for report.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Function Index() As ActionResult
            ' CheckSecurityRightsReport reports a failure by throwing ModelValidationException, so
            ' the catch below is the denied path.
            Try
                ' Check security
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ' DAL - Add validations supplied by the DAL
                Me.ProcessValidationErrors(ex, CAREDataRepository)

                ' The exception message is shown as a notice, and its DAL validations are merged
                ' into the controller first.
                DisplayNotice(ex.Message)

                Return View("Error")
            End Try
        End Function

#Region " Report Methods "

        ''' <summary>
        ''' Every inherited property below (Report, CriteriaData, StoredProcedureName, Parameters,
        ''' AdditionalParameters, FileName) is set before Preview runs, which reads them from the
        ''' controller's state.
        ''' </summary>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            ' Get parameters (items must match corresponding stored procedure input parameters)
            Dim prmDivisionID As New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0))
            ' Blank numeric IDs become 0, while blank dates and the minimum payment become
            ' DBNull.Value.
            Dim prmProviderID As New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0))
            Dim prmProviderNameStart As New SqlParameter("@criProviderNameStart", FixDataType(form("ProviderNameFrom"), SqlDbType.VarChar))
            ' The suffix widens the upper name bound, so an entered "Smith" is sent as
            ' "Smithzzzzzz" and longer names starting with "Smith" still fall inside a text range.
            Dim prmProviderNameStop As New SqlParameter("@criProviderNameStop", FixDataType(form("ProviderNameTo"), SqlDbType.VarChar) & "zzzzzz")
            Dim prmProviderTypeID As New SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeID"), SqlDbType.Int), 0))
            Dim prmExcludeGarnishments As New SqlParameter("@criExcludeGarnishments", GetCheckboxValue(form("ExcludeGarnishments")))
            Dim prmClassificationID As New SqlParameter("@criClassificationID", DefaultIfEmpty(FixDataType(form("ClassificationID"), SqlDbType.Int), 0))
            Dim prmMinPaymentAmount As New SqlParameter("@criMinPaymentAmount", DefaultIfEmpty(FixDataType(form("MinimumPayment"), SqlDbType.Money), DBNull.Value))
            Dim prmStartDate As New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value))
            Dim prmStopDate As New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value))
            ' The form fields PaymentSource, DataSource and PrintAddress feed parameters with
            ' different names, and each defaults to 1 when blank.
            Dim prmReportFormat As New SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(form("PaymentSource"), SqlDbType.TinyInt), 1))
            Dim prmDataSource As New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.TinyInt), 1))
            Dim prmUseMainAddress As New SqlParameter("@criUseMainAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), SqlDbType.TinyInt), 1))

            Dim additionalParams As New List(Of SqlParameter)
            ' The page-break choice goes in AdditionalParameters with a leading underscore instead
            ' of in Parameters with the stored procedure's inputs.
            additionalParams.Add(New SqlParameter("_PageBreak", GetCheckboxValue(form("PageBreakAfterProvider"))))

            ' Set report name
            Report = New _1099NECReport()

            ' Set criteria data
            CriteriaData = form

            ' Set the stored procedure name
            StoredProcedureName = "srpt1099MISC"

            ' Set parameters to be used by SP.
            Parameters = {prmDivisionID, prmProviderID, prmProviderNameStart, prmProviderNameStop, prmProviderTypeID, prmExcludeGarnishments, prmClassificationID, prmMinPaymentAmount,
                prmStartDate, prmStopDate, prmReportFormat, prmDataSource, prmUseMainAddress}
            ' Parameters stays in the order of the array above.
            AdditionalParameters = additionalParams.ToArray()

            ' Set report filename (for excel export)
            FileName = "1099NECReport"

            ' Without an isExcelExport field the report is previewed normally.
            If form("isExcelExport") IsNot Nothing Then
                ' Only the first comma-separated item is used, so a posted "1,0" is read as "1".
                Dim param = form("isExcelExport").ToString.Split(",")
                ' The string item is compared with the numbers 1 and 2; "1" passes a third True
                ' argument to Preview and "2" does not.
                If param(0) = 1 Then
                    Return Preview(True, param(0), True)
                ElseIf param(0) = 2 Then
                    Return Preview(True, param(0))
                End If
            Else
                Return Preview()
            End If
        End Function

        ''' <summary>
        ''' The same criteria as DisplayReport are built here, but they go to a different stored
        ''' procedure and bypass Preview.
        ''' </summary>
        Function Export(ByVal form As FormCollection) As ActionResult
            ' Get parameters (items must match corresponding stored procedure input parameters)
            Dim prmDivisionID As New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0))
            Dim prmProviderID As New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0))
            Dim prmProviderNameStart As New SqlParameter("@criProviderNameStart", FixDataType(form("ProviderNameFrom"), SqlDbType.VarChar))
            Dim prmProviderNameStop As New SqlParameter("@criProviderNameStop", FixDataType(form("ProviderNameTo"), SqlDbType.VarChar) & "zzzzzz")
            Dim prmProviderTypeID As New SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeID"), SqlDbType.Int), 0))
            ' ExcludeGarnishments is read here with FixDataType as Bit, while DisplayReport uses
            ' GetCheckboxValue.
            Dim prmExcludeGarnishments As New SqlParameter("@criExcludeGarnishments", FixDataType(form("ExcludeGarnishments"), SqlDbType.Bit))
            Dim prmClassificationID As New SqlParameter("@criClassificationID", DefaultIfEmpty(FixDataType(form("ClassificationID"), SqlDbType.Int), 0))
            Dim prmMinPaymentAmount As New SqlParameter("@criMinPaymentAmount", DefaultIfEmpty(FixDataType(form("MinimumPayment"), SqlDbType.Money), DBNull.Value))
            Dim prmStartDate As New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value))
            Dim prmStopDate As New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value))

            Dim prmReportFormat As New SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(form("PaymentSource"), SqlDbType.TinyInt), 1))
            Dim prmDataSource As New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.TinyInt), 1))
            Dim prmUseMainAddress As New SqlParameter("@criUseMainAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), SqlDbType.TinyInt), 1))

            Dim Parameters() As SqlParameter = New SqlParameter() {prmDivisionID, prmProviderID, prmProviderNameStart, prmProviderNameStop, prmProviderTypeID, prmExcludeGarnishments, prmClassificationID, prmMinPaymentAmount,
                        prmStartDate, prmStopDate, prmReportFormat, prmDataSource, prmUseMainAddress}

            ' The procedure runs on the repository's entity connection, and only Tables(0) of the
            ' returned DataSet is used.
            Dim dsResults As DataSet = (New DatabaseUtilities(CAREDataRepository.Entities.Connection)).ExecuteProcedureReturnDataSet("sp1099MiscExport", Parameters.ToArray())
            Dim content As String = ""
            Dim csv As New List(Of String)
            Dim separator As String = ""
            ' The header line joins column names with " , ", so columns A and B give "A , B".
            For Each column As DataColumn In dsResults.Tables(0).Columns
                If separator <> "" Then
                    separator = separator & " , "
                End If
                separator = separator + column.ColumnName

            Next
            ' With no data rows, the output is just this header line.
            csv.Add(separator)
            For Each row As DataRow In dsResults.Tables(0).Rows
                Dim str As String = ""
                For Each col As DataColumn In dsResults.Tables(0).Columns
                    ' Ordinal 0 is the first column, so commas go only between fields and never at
                    ' the start of a line.
                    If col.Ordinal > 0 Then
                        str += ","
                    End If
                    ' Each value is converted to text, made upper case and then passed through
                    ' CsvField.
                    str += CsvField(row(col.ColumnName).ToString.ToUpper())
                Next
                csv.Add(str)
            Next

            ' The DataSet is disposed once every row has been copied into the csv list.
            dsResults.Dispose()
            ' Lines are joined with Environment.NewLine, and no newline is added after the last
            ' line.
            For Each row As String In csv
                If content <> "" Then
                    content += Environment.NewLine
                End If
                content += row
            Next
            ' The text is encoded as UTF-8 and returned as a plain-text download named
            ' 1099NECExport.txt.
            Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes(content)
            Return File(bytes, "text/plain", "1099NECExport.txt")
        End Function

#End Region

    End Class


End Namespace
