' Serves the family fee history report. OnActionExecuting runs ahead of each action: it sets
' ObjectName, calls SetSecurityInformation and registers the criteria validation rules, and those
' rules are then handed to the view for client-side checking. Index checks report rights and shows
' the criteria form, or the Error view when a ModelValidationException is raised. DisplayReport
' turns the posted criteria into parameters for the srptFamilyFeeHistory stored procedure and
' stores the report, file name, criteria and parameters in inherited ReportController state. It
' then calls Preview, with or without export arguments depending on the isExcelExport field.
Imports CAREData
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers

    Public Class FamilyFeeHistoryReportController
        Inherits ReportController

        ''' <summary>
        ''' Runs before every action in this controller, so the validation list and the
        ''' ClientSideValidations view data are set up again on each request; the base call runs
        ''' first, and this controller's settings are applied after it.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "FamilyFeeHistoryReport"


            SetSecurityInformation()

            ' Each From/To pair gets one type rule per field plus a range rule over both. For
            ' example, ServiceDateFrom 03/01 and ServiceDateTo 02/01 each pass ValidateDate but
            ' fail ValidateDateRange with the ending-date message.
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateDate("ServiceDateFrom", "A valid beginning service date is required."))
            Validator.Validations.Add(New ValidateDate("ServiceDateTo", "A valid ending service date is required."))
            Validator.Validations.Add(New ValidateDateRange("ServiceDateFrom", "ServiceDateTo", "The ending service date must be on or after the beginning service date."))
            Validator.Validations.Add(New ValidateInteger("BatchNumberFrom", "A valid beginning batch number is required."))
            Validator.Validations.Add(New ValidateInteger("BatchNumberTo", "A valid ending batch number is required."))
            Validator.Validations.Add(New ValidateNumericRange("BatchNumberFrom", "BatchNumberTo", "The ending batch number must be greater than or equal to the beginning batch number."))
            Validator.Validations.Add(New ValidateInteger("InvoiceNumberFrom", "A valid beginning invoice number is required."))
            Validator.Validations.Add(New ValidateInteger("InvoiceNumberTo", "A valid ending invoice number is required."))
            Validator.Validations.Add(New ValidateNumericRange("InvoiceNumberFrom", "InvoiceNumberTo", "The ending invoice number must be greater than or equal to the beginning invoice number."))
            Validator.Validations.Add(New ValidateDate("InvoiceDateFrom", "A valid beginning invoice date is required."))
            Validator.Validations.Add(New ValidateDate("InvoiceDateTo", "A valid ending invoice date is required."))
            Validator.Validations.Add(New ValidateDateRange("InvoiceDateFrom", "InvoiceDateTo", "The ending invoice date must be on or after the beginning invoice date."))

            ' Read only after every rule above is registered, so the view receives the full set of
            ' rules for client-side checking.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub

        Function Index() As ActionResult

            Try
                ' Any ModelValidationException from the rights check is recorded through
                ' ProcessValidationErrors, shown as a notice, and answered with the shared Error
                ' view instead of the criteria form.
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function 'Index()

        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            Dim sqlParameters As New List(Of SqlParameter)
            ' Each criterion is converted by FixDataType to the procedure's type and passed
            ' through DefaultIfEmpty with a fallback. Optional ranges and IDs fall back to
            ' DBNull.Value, while DivisionID and ProgramGroupID fall back to 0.
            sqlParameters.Add(New SqlParameter("@criBatchIDStart", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("BatchNumberFrom"), DataType.Int), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criBatchIDStop", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("BatchNumberTo"), DataType.Int), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criServiceStart", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ServiceDateFrom"), DataType.Date), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criServiceStop", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ServiceDateTo"), DataType.Date), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criInvoiceIDStart", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("InvoiceNumberFrom"), DataType.Int), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criInvoiceIDStop", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("InvoiceNumberTo"), DataType.Int), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criInvoiceStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("InvoiceDateFrom"), DataType.Date), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criInvoiceStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("InvoiceDateTo"), DataType.Date), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), DataType.Int), 0)))
            sqlParameters.Add(New SqlParameter("@criFamilyID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyID"), DataType.Int), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criChildID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ChildID"), DataType.Int), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), DataType.Int), 0)))
            ' ProgramID and TransactionTypeID go through ReplaceValue with 0 and DBNull.Value, so
            ' a converted 0 reaches the procedure as NULL rather than 0.
            sqlParameters.Add(New SqlParameter("@criProgramID", Utilities.ReplaceValue(Utilities.FixDataType(form("ProgramID"), DataType.Int), 0, DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criTransactionTypeID", Utilities.ReplaceValue(Utilities.FixDataType(form("TransactionTypeID"), DataType.Int), 0, DBNull.Value)))
            ' Void, DataSource and ReportFormat are converted as Boolean, with fallbacks of 0, 0
            ' and 1 respectively.
            sqlParameters.Add(New SqlParameter("@criVoid", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("Void"), DataType.Boolean), 0)))
            sqlParameters.Add(New SqlParameter("@criDataSource", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DataSource"), DataType.Boolean), 0)))
            sqlParameters.Add(New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), DataType.Int), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criReportFormat", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ReportFormat"), DataType.Boolean), 1)))

            ' This checkbox is read through GetCheckboxValue instead of FixDataType, and no
            ' fallback value is supplied.
            sqlParameters.Add(New SqlParameter("@criExcludeCreditBalances", Utilities.GetCheckboxValue(form("ExcludeCreditBalances"))))

            ' Create a Report object (compiled from the .rpx file created in the designer. 
            ' This Report object will be used to create the ReportExport object
            Report = New FamilyFeeHistoryReport
            StoredProcedureName = "srptFamilyFeeHistory"
            FileName = "FamilyFeeHistoryReport"

            ' The raw form is kept alongside the typed parameters, so the base class also holds
            ' the criteria exactly as submitted.
            CriteriaData = form

            ' Pass all stored procedure parameters. 

            Parameters = sqlParameters.ToArray()

            ' FormCollection joins repeated fields with commas, so only the first value decides
            ' the mode, compared with 1 and 2 through VB's implicit conversion. For example, "1,1"
            ' gives "1" and Preview(True, 1, True), while "2" gives Preview(True, 2, False). If
            ' the field is absent, a plain Preview() is returned.
            If (form("isExcelExport") IsNot Nothing) Then
                Dim tmp As String = form("isExcelExport").ToString()
                Dim tmpArray As String() = tmp.Split(","c)

                If tmpArray(0) = 1 Then '"1" means export to excel
                    Return Preview(True, CInt(tmpArray(0)), True)
                ElseIf tmpArray(0) = 2 Then '"2" means export to negative excel
                    Return Preview(True, CInt(tmpArray(0)), False)
                End If
            Else
                Return Preview()
            End If


        End Function

    End Class 'FamilyFeeHistoryReportController
End Namespace  'Namespace
