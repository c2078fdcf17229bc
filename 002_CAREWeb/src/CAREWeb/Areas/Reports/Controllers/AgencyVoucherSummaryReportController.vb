' Serves the agency voucher summary report as a downloadable file. On each request,
' OnActionExecuting registers the field validations and hands their client-side form to the view.
' Index checks report rights and pre-fills the fiscal year from system options. Export turns the
' posted form into stored-procedure parameters through SetCriteria and runs
' srptAgencyVoucherSummary. It then writes the first result table as comma-separated lines, served
' as .csv or .doc depending on the first value of isExcelExport.
Imports System.Web.Mvc
Imports CAREWeb.Utilities
Imports System.Data.SqlClient
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class AgencyVoucherSummaryReportController
        Inherits ReportController

        ''' <summary>
        ''' Runs before every action in this controller. The base call comes first, and objectName
        ''' is assigned before SetSecurityInformation is called. The validation rules are added to
        ''' Validator again on each request.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            objectName = "AgencyVoucherSummary"
            SetSecurityInformation()

            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateDate("ReportDate", "A valid report date is required."))
            Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateDate("ServiceStartDate", "A valid service start date is required."))
            Validator.Validations.Add(New ValidateDate("ServiceStopDate", "A valid service stop date is required."))
            ' Dates and numbers are checked in pairs: each end gets a type rule and the pair gets
            ' a range rule. For ServiceStartDate 03/01 and ServiceStopDate 02/15, both dates are
            ' valid but the range message applies.
            Validator.Validations.Add(New ValidateDateRange("ServiceStartDate", "ServiceStopDate", "The service stop date must be on or after the service start date."))

            Validator.Validations.Add(New ValidateDate("FiscalStartDate", "A valid fiscal year start date is required."))
            Validator.Validations.Add(New ValidateDate("FiscalStopDate", "A valid fiscal year stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("FiscalStartDate", "FiscalStopDate", "The fiscal year stop date must be on or after the fiscal year start date."))
            ' The fiscal dates are the only fields here with not-empty rules, so they are the only
            ' required dates. Index pre-fills both, so the form opens with values in them.
            Validator.Validations.Add(New ValidateNotEmpty("FiscalStartDate", "You must enter a fiscal year start date."))
            Validator.Validations.Add(New ValidateNotEmpty("FiscalStopDate", "You must enter a fiscal year stop date."))


            Validator.Validations.Add(New ValidateDate("VoucherStartDate", "A valid beginning voucher date is required."))
            Validator.Validations.Add(New ValidateDate("VoucherStopDate", "A valid ending voucher date is required."))
            Validator.Validations.Add(New ValidateDateRange("VoucherStartDate", "VoucherStopDate", "The ending voucher date must be on or after the beginning voucher date."))


            Validator.Validations.Add(New ValidateInteger("BatchNumberFrom", "A valid beginning batch number is required."))
            Validator.Validations.Add(New ValidateInteger("BatchNumberTo", "A valid ending batch number is required."))
            Validator.Validations.Add(New ValidateNumericRange("BatchNumberFrom", "BatchNumberTo", "The ending batch number must be greater than or equal to the beginning batch number."))


            Validator.Validations.Add(New ValidateInteger("VoucherIDStart", "A valid beginning voucher number is required."))
            Validator.Validations.Add(New ValidateInteger("VoucherIDStop", "A valid ending voucher number is required."))
            Validator.Validations.Add(New ValidateNumericRange("VoucherIDStart", "VoucherIDStop", "The ending voucher number must be greater than or equal to the beginning voucher number."))


            Validator.Validations.Add(New ValidateInteger("CheckNumberFrom", "A valid beginning check number is required."))
            Validator.Validations.Add(New ValidateInteger("CheckNumberTo", "A valid ending check number is required."))
            Validator.Validations.Add(New ValidateNumericRange("CheckNumberFrom", "CheckNumberTo", "The ending check number must be greater than or equal to the beginning check number."))


            ' Control numbers are text, so they get no type rule, only an alphabetical ordering
            ' rule; SetCriteria passes them on as strings.
            Validator.Validations.Add(New ValidateTextRange("ControlNumberStart", "ControlNumberStop", "The ending control number must be alphabetically after the beginning control number."))

            ' Built after every rule has been added, so a rule registered below this line would be
            ' missing from the client-side validations.
            ViewData("ClientSideValidations") = validator.ClientSideValidations()

        End Sub
        ''' <summary>
        ''' Only a ModelValidationException raised in the Try is turned into a notice and the Error
        ''' view; any other exception propagates.
        ''' </summary>
        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()

                ' The ProjectionStart and ProjectionStop system options become the default fiscal
                ' year on the form. The posted values come back through SetCriteria as
                ' @dteProjectionStart and @dteProjectionStop.
                ViewData("FiscalStartDate") = Convert.ToDateTime(CAREDataRepository.GetSystemOption("ProjectionStart"))
                ViewData("FiscalStopDate") = Convert.ToDateTime(CAREDataRepository.GetSystemOption("ProjectionStop"))

                Return View()


            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function
        Function SetCriteria(form As FormCollection) As List(Of SqlParameter)
            'Collect criteria for report
            Return New List(Of SqlParameter) From {
                New SqlParameter("@criReportDate", DefaultIfEmpty(FixDataType(CType(form("ReportDate"), String), DataTypes.DateTime), DBNull.Value)),
                New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(CType(form("DivisionID"), String), DataTypes.Int), 0)),
                New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(CType(form("DataSource"), String), DataTypes.Int), 1)),
                New SqlParameter("@dteProjectionStart", DefaultIfEmpty(FixDataType(CType(form("FiscalStartDate"), String), DataTypes.DateTime), DBNull.Value)),
                New SqlParameter("@dteProjectionStop", DefaultIfEmpty(FixDataType(CType(form("FiscalStopDate"), String), DataTypes.DateTime), DBNull.Value)),
                New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(CType(form("ProviderID"), String), DataTypes.Int), 0)),
                New SqlParameter("@criProviderAPID", ReplaceValue(FixDataType(CType(form("APID"), String), DataTypes.Random), "", DBNull.Value)),
                New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(CType(form("ProgramGroupID"), String), DataTypes.Int), 0)),
                New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(CType(form("ProgramID"), String), DataTypes.Int), 0)),
                New SqlParameter("@criIncludeAllProgramActivity", GetCheckboxValue(CType(form("IncludeAllProgramActivity"), String))),
                New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(CType(form("FamilyID"), String), DataTypes.Int), 0)),
                New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(CType(form("ChildID"), String), DataTypes.Int), 0)),
                New SqlParameter("@criBatchIDStart", DefaultIfEmpty(FixDataType(CType(form("BatchNumberFrom"), String), DataTypes.Int), 0)),
                New SqlParameter("@criBatchIDStop", DefaultIfEmpty(FixDataType(CType(form("BatchNumberTo"), String), DataTypes.Int), 0)),
                New SqlParameter("@criVoucherIDStart", DefaultIfEmpty(FixDataType(CType(form("VoucherIDStart"), String), DataTypes.Int), 0)),
                New SqlParameter("@criVoucherIDStop", DefaultIfEmpty(FixDataType(CType(form("VoucherIDStop"), String), DataTypes.Int), 0)),
                New SqlParameter("@criCheckStart", DefaultIfEmpty(FixDataType(CType(form("CheckNumberFrom"), String), DataTypes.Int), 0)),
                New SqlParameter("@criCheckStop", DefaultIfEmpty(FixDataType(CType(form("CheckNumberTo"), String), DataTypes.Int), 0)),
                New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(CType(form("SpecialistID"), String), DataTypes.Int), 0)),
                New SqlParameter("@criUserID", DefaultIfEmpty(FixDataType(CType(form("UserID"), String), DataTypes.Int), 0)),
                New SqlParameter("@criPaymentTypeID", DefaultIfEmpty(FixDataType(CType(form("PaymentTypeID"), String), DataTypes.Int), 0)),
                New SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(CType(form("ProviderTypeID"), String), DataTypes.Int), 0)),
                New SqlParameter("@criMethodOfPayment", DefaultIfEmpty(FixDataType(CType(form("MethodOfPayment"), String), DataTypes.Int), 0)),
                New SqlParameter("@criGrouping", DefaultIfEmpty(FixDataType(CType(form("ReportFormat"), String), DataTypes.Int), 1)),
                New SqlParameter("@criVoucherDateStart", DefaultIfEmpty(FixDataType(CType(form("VoucherStartDate"), String), DataTypes.DateTime), DBNull.Value)),
                New SqlParameter("@criVoucherDateStop", DefaultIfEmpty(FixDataType(CType(form("VoucherStopDate"), String), DataTypes.DateTime), DBNull.Value)),
                New SqlParameter("@criServDateStart", DefaultIfEmpty(FixDataType(CType(form("ServiceStartDate"), String), DataTypes.DateTime), DBNull.Value)),
                New SqlParameter("@criServDateStop", DefaultIfEmpty(FixDataType(CType(form("ServiceStopDate"), String), DataTypes.DateTime), DBNull.Value)),
                New SqlParameter("@criPayeeStart", ReplaceValue(FixDataType(CType(form("PayeeStart"), String), DataTypes.Random), "", DBNull.Value)),
                New SqlParameter("@criPayeeStop", ReplaceValue(FixDataType(CType(form("PayeeStop"), String), DataTypes.Random), "", DBNull.Value)),
                New SqlParameter("@criControlNumberStart", ReplaceValue(FixDataType(CType(form("ControlNumberStart"), String), DataTypes.Random), "", DBNull.Value)),
                New SqlParameter("@criControlNumberStop", ReplaceValue(FixDataType(CType(form("ControlNumberStop"), String), DataTypes.Random), "", DBNull.Value)),
                New SqlParameter("@criExcludeGarnishments", GetCheckboxValue(CType(form("ExcludeGarnishment"), String)))
             }
        End Function

        ''' <summary>
        ''' Builds the export from the same posted criteria as the report. isExcelExport is split on
        ''' commas, and only its first value picks the format.
        ''' </summary>
        Function Export(ByVal form As FormCollection) As ActionResult

            Dim colCriteria As List(Of SqlParameter) = SetCriteria(form)
            Dim formatType As String() = Convert.ToString(form("isExcelExport")).Split(",")

            Dim contentType As String = Nothing
            Dim fileName As String = Nothing

            'Get Data
            Dim dataSet As DataSet = New CAREData.DatabaseUtilities(CType(CAREDataRepository.Entities, System.Data.Entity.Core.Objects.ObjectContext).Connection).ExecuteProcedureReturnDataSet("srptAgencyVoucherSummary", CAREDataRepository.UserID, colCriteria.ToArray)

            'Build rows
            Dim rows As List(Of String) = New List(Of String)
            ' Rows are written without a header line. A value holding a comma, quote or line break
            ' is quoted. Values appear in the result set's column order.
            For Each dataRow As DataRow In dataSet.Tables(0).Rows
                Dim row As String = ""
                Dim started As Boolean = False
                For Each dataColumn As DataColumn In dataSet.Tables(0).Columns
                    If started Then row &= ","
                    ' A column whose name contains "RowID" (case-sensitive) adds no value. A
                    ' separator is still added once a value has been written (even an empty one),
                    ' so columns Name, RowID, Amount give "Smith,,12.50", while a leading RowID
                    ' column leaves no empty field.
                    If Not dataColumn.ColumnName.Contains("RowID") Then
                        row &= CsvField(dataRow(dataColumn.ColumnName).ToString)
                        started = True
                    End If
                Next
                ' Every data row produces a line. A row whose columns all contain "RowID" yields
                ' an empty string.
                rows.Add(row)
            Next
            ' The data set is released once its values have been copied into strings; nothing
            ' after this reads it.
            dataSet.Dispose()

            'Add rows to columns
            Dim fileContents As String = ""
            ' Lines are joined with Environment.NewLine and no trailing line break, so rows a, b,
            ' c give "a", newline, "b", newline, "c".
            For Each line As String In rows
                If fileContents <> "" Then fileContents &= Environment.NewLine
                fileContents &= line
            Next

            ' formatType(0) is a string compared with an integer, so "1" selects CSV and "2"
            ' selects Word. Both get the same comma-separated text; only the content type and file
            ' extension differ.
            If ((formatType(0) = 1)) Then ' csv
                contentType = "text/csv"
                fileName = "AgencyVoucherSummaryReport.csv"
            ElseIf ((formatType(0) = 2)) Then ' word
                contentType = "application/msword"
                fileName = "AgencyVoucherSummaryReport.doc"
            End If

            ' Encoding.UTF8.GetBytes emits no byte order mark, so the bytes are the UTF-8 text
            ' alone.
            Dim fileStream As Byte() = System.Text.Encoding.UTF8.GetBytes(fileContents)
            ' Sends the bytes as a download named by fileName with the chosen content type.
            Return File(fileStream, contentType, fileName)

        End Function
    End Class
End Namespace
