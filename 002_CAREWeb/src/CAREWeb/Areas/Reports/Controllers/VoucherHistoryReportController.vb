' Serves the voucher history report: OnActionExecuting registers the criteria checks before every
' action, Index shows the criteria page, and DisplayReport turns the posted criteria into SQL
' parameters and hands them to the inherited Preview. Control always passes through
' OnActionExecuting first, so ObjectName, the validator list and the client-side rules in ViewData
' are ready before either action runs. DisplayReport uses no return values from helper calls to
' pass data along. It works through shared inherited state instead: it sets Report,
' StoredProcedureName, Parameters, AdditionalParameters, CriteriaData, FileName and Timeout, and
' only then calls Preview. If no layout can be chosen, it returns the Error view before any of
' that state is set.
Imports System.Data.SqlClient
Imports System.ComponentModel.DataAnnotations
Imports CAREWeb.Utilities
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports CAREData

Namespace CAREWeb.Areas.Reports.Controllers

    Public Class VoucherHistoryReportController
        Inherits ReportController

        ''' <summary>
        ''' The base call runs first. ObjectName is then set before SetSecurityInformation, and
        ''' Index later reads the same value into ViewData("ReportName").
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "VoucherHistoryReport"
            SetSecurityInformation()

            'Declare validations here, include validations on any field used by multiple report formats

            Validator.Validations.Add(New Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            ' Each field name given here must match the form key that DisplayReport reads.
            ' Otherwise the rule checks a field the report never uses.
            Validator.Validations.Add(New Validations.ValidateDate("ReportDate", "A valid report date is required."))
            Validator.Validations.Add(New Validations.ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New Validations.ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New Validations.ValidateDate("ServiceStartDate", "A valid service start date is required."))
            Validator.Validations.Add(New Validations.ValidateDate("ServiceStopDate", "A valid service stop date is required."))
            ' For each start/stop pair, the format rule for each side is registered before the
            ' range rule that compares them. For example, a service start of 3/10 and a stop of
            ' 3/1 passes both date checks but fails this one.
            Validator.Validations.Add(New Validations.ValidateDateRange("ServiceStartDate", "ServiceStopDate", "The service stop date must be on or after the service start date."))
            Validator.Validations.Add(New Validations.ValidateDate("FiscalStartDate", "A valid fiscal year start date is required."))
            Validator.Validations.Add(New Validations.ValidateDate("FiscalStopDate", "A valid fiscal year stop date is required."))
            Validator.Validations.Add(New Validations.ValidateDateRange("FiscalStartDate", "FiscalStopDate", "The fiscal year stop date must be on or after the fiscal year start date."))
            ' In this list, only the fiscal dates get a plain NotEmpty rule, and DivisionID gets a
            ' NotEmptyListItem rule. Every other field may be left blank, and DisplayReport then
            ' substitutes 0, 1 or DBNull for it.
            Validator.Validations.Add(New Validations.ValidateNotEmpty("FiscalStartDate", "You must enter a fiscal year start date."))
            Validator.Validations.Add(New Validations.ValidateNotEmpty("FiscalStopDate", "You must enter a fiscal year stop date."))
            Validator.Validations.Add(New Validations.ValidateDate("VoucherStartDate", "A valid beginning voucher date is required."))
            Validator.Validations.Add(New Validations.ValidateDate("VoucherStopDate", "A valid ending voucher date is required."))
            Validator.Validations.Add(New Validations.ValidateDateRange("VoucherStartDate", "VoucherStopDate", "The ending voucher date must be on or after the beginning voucher date."))
            Validator.Validations.Add(New Validations.ValidateInteger("BatchNumberFrom", "A valid beginning batch number is required."))
            Validator.Validations.Add(New Validations.ValidateInteger("BatchNumberTo", "A valid ending batch number is required."))
            ' The batch, voucher and check pairs are compared as numbers. For example, a From of 9
            ' and a To of 10 passes, although compared as text "10" would sort before "9".
            Validator.Validations.Add(New Validations.ValidateNumericRange("BatchNumberFrom", "BatchNumberTo", "The ending batch number must be greater than or equal to the beginning batch number."))
            Validator.Validations.Add(New Validations.ValidateInteger("VoucherIDStart", "A valid beginning voucher number is required."))
            Validator.Validations.Add(New Validations.ValidateInteger("VoucherIDStop", "A valid ending voucher number is required."))
            Validator.Validations.Add(New Validations.ValidateNumericRange("VoucherIDStart", "VoucherIDStop", "The ending voucher number must be greater than or equal to the beginning voucher number."))
            Validator.Validations.Add(New Validations.ValidateInteger("CheckNumberFrom", "A valid beginning check number is required."))
            Validator.Validations.Add(New Validations.ValidateInteger("CheckNumberTo", "A valid ending check number is required."))
            Validator.Validations.Add(New Validations.ValidateNumericRange("CheckNumberFrom", "CheckNumberTo", "The ending check number must be greater than or equal to the beginning check number."))
            ' The control number and payee bounds are free text, so they get no format rule and
            ' are compared alphabetically. For example, a start of "B" and a stop of "A" fails.
            Validator.Validations.Add(New Validations.ValidateTextRange("ControlNumberStart", "ControlNumberStop", "The ending control number must be alphabetically after the beginning control number."))
            Validator.Validations.Add(New Validations.ValidateTextRange("PayeeStart", "PayeeStop", "The ending payee name must be alphabetically after the beginning payee name."))
            ' This runs after every Add, so the view receives the full rule set. A rule added
            ' below this line would be checked on the server only.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub

        ''' <summary>
        ''' Builds the criteria page. The security check runs first, so a ModelValidationException
        ''' it raises sends the user to the Error view before any ViewData is filled.
        ''' </summary>
        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                ViewData("ReportName") = ObjectName
                ViewData("ReportDisplayName") = "Voucher History"

                'For date controls
                ViewData("FiscalStartDate") = Convert.ToDateTime(CAREDataRepository.GetSystemOption("ProjectionStart"))
                ViewData("FiscalStopDate") = Convert.ToDateTime(CAREDataRepository.GetSystemOption("ProjectionStop"))

                Return View()
            Catch ex As ModelValidationException
                ' Validation failures are recorded through ProcessValidationErrors and shown as a
                ' notice, and the generic Error view is returned.
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function


        ''' <summary>
        ''' Displays Voucher history report based on the provided parameters.
        ''' </summary>
        ''' <param name="form">Form data containing Voucher history report selection parameters</param>
        ''' <returns>Active Reports document</returns>
        Function DisplayReport(form As FormCollection) As ActionResult
            ' Every layout's stored procedure receives this same criteria set. A blank field
            ' becomes a neutral value: integer criteria become 0 (DataSource and ReportFormat
            ' become 1), dates become DBNull, and text becomes DBNull. For example, an empty
            ' BatchNumberFrom is sent as @criBatchIDStart = 0.
            Dim criReportParameters As New List(Of SqlParameter)
            criReportParameters.Add(New SqlParameter("@criReportDate", DefaultIfEmpty(FixDataType(form("ReportDate"), SqlDbType.Date), DBNull.Value)))
            criReportParameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            ' DataSource falls back to 1, not the 0 used by the ID filters, so a missing selection
            ' still picks a source.
            criReportParameters.Add(New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.Int), 1)))
            criReportParameters.Add(New SqlParameter("@dteProjectionStart", DefaultIfEmpty(FixDataType(form("FiscalStartDate"), SqlDbType.Date), DBNull.Value)))
            criReportParameters.Add(New SqlParameter("@dteProjectionStop", DefaultIfEmpty(FixDataType(form("FiscalStopDate"), SqlDbType.Date), DBNull.Value)))
            criReportParameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            ' ReplaceValue turns an empty string into DBNull, so a blank APID is sent as NULL
            ' rather than as an empty VarChar.
            criReportParameters.Add(New SqlParameter("@criProviderAPID", ReplaceValue(FixDataType(form("APID"), SqlDbType.VarChar), "", DBNull.Value)))
            criReportParameters.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            criReportParameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            ' Checkbox fields go through GetCheckboxValue instead of FixDataType, because an
            ' unticked box is simply absent from the form.
            criReportParameters.Add(New SqlParameter("@criIncludeAllProgramActivity", GetCheckboxValue(form("IncludeAllProgramActivity"))))
            criReportParameters.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
            criReportParameters.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
            criReportParameters.Add(New SqlParameter("@criBatchIDStart", DefaultIfEmpty(FixDataType(form("BatchNumberFrom"), SqlDbType.Int), 0)))
            criReportParameters.Add(New SqlParameter("@criBatchIDStop", DefaultIfEmpty(FixDataType(form("BatchNumberTo"), SqlDbType.Int), 0)))
            criReportParameters.Add(New SqlParameter("@criVoucherIDStart", DefaultIfEmpty(FixDataType(form("VoucherIDStart"), SqlDbType.Int), 0)))
            criReportParameters.Add(New SqlParameter("@criVoucherIDStop", DefaultIfEmpty(FixDataType(form("VoucherIDStop"), SqlDbType.Int), 0)))
            criReportParameters.Add(New SqlParameter("@criCheckStart", DefaultIfEmpty(FixDataType(form("CheckNumberFrom"), SqlDbType.Int), 0)))
            criReportParameters.Add(New SqlParameter("@criCheckStop", DefaultIfEmpty(FixDataType(form("CheckNumberTo"), SqlDbType.Int), 0)))
            criReportParameters.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
            criReportParameters.Add(New SqlParameter("@criUserID", DefaultIfEmpty(FixDataType(form("UserID"), SqlDbType.Int), 0)))
            criReportParameters.Add(New SqlParameter("@criPaymentTypeID", DefaultIfEmpty(FixDataType(form("PaymentTypeID"), SqlDbType.Int), 0)))
            criReportParameters.Add(New SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeID"), SqlDbType.Int), 0)))
            criReportParameters.Add(New SqlParameter("@criMethodOfPayment", DefaultIfEmpty(FixDataType(form("MethodOfPayment"), SqlDbType.Int), 0)))
            ' The ReportFormat field is sent to the procedure as @criGrouping. The Select below
            ' reads the same field again to choose the layout.
            criReportParameters.Add(New SqlParameter("@criGrouping", DefaultIfEmpty(FixDataType(form("ReportFormat"), SqlDbType.Int), 1)))
            criReportParameters.Add(New SqlParameter("@criVoucherDateStart", DefaultIfEmpty(FixDataType(form("VoucherStartDate"), SqlDbType.Date), DBNull.Value)))
            criReportParameters.Add(New SqlParameter("@criVoucherDateStop", DefaultIfEmpty(FixDataType(form("VoucherStopDate"), SqlDbType.Date), DBNull.Value)))
            criReportParameters.Add(New SqlParameter("@criServDateStart", DefaultIfEmpty(FixDataType(form("ServiceStartDate"), SqlDbType.Date), DBNull.Value)))
            criReportParameters.Add(New SqlParameter("@criServDateStop", DefaultIfEmpty(FixDataType(form("ServiceStopDate"), SqlDbType.Date), DBNull.Value)))
            criReportParameters.Add(New SqlParameter("@criPayeeStart", ReplaceValue(FixDataType(form("PayeeStart"), SqlDbType.VarChar), "", DBNull.Value)))
            criReportParameters.Add(New SqlParameter("@criPayeeStop", ReplaceValue(FixDataType(form("PayeeStop"), SqlDbType.VarChar), "", DBNull.Value)))
            criReportParameters.Add(New SqlParameter("@criControlNumberStart", ReplaceValue(FixDataType(form("ControlNumberStart"), SqlDbType.VarChar), "", DBNull.Value)))
            criReportParameters.Add(New SqlParameter("@criControlNumberStop", ReplaceValue(FixDataType(form("ControlNumberStop"), SqlDbType.VarChar), "", DBNull.Value)))
            criReportParameters.Add(New SqlParameter("@criExcludeGarnishments", GetCheckboxValue(form("ExcludeGarnishment"))))

            ' Underscore-named values for display options are kept apart from the criteria and
            ' assigned to AdditionalParameters, not Parameters.
            Dim ReportParameters As New List(Of SqlParameter)
            ReportParameters.Add(New SqlParameter("_ShowCriteria", GetCheckboxValue(form("ShowCriteria"))))
            ReportParameters.Add(New SqlParameter("_Summary", GetCheckboxValue(form("Summary"))))
            ReportParameters.Add(New SqlParameter("_HideTaxID", GetCheckboxValue(form("HideTaxID"))))

            ' Only formats 1 through 6 pick a layout, and each layout is paired with its own
            ' stored procedure, so a new grouping needs both assignments. This reads the raw
            ' field, falling back to 1 when it is empty as @criGrouping above does.
            Dim reportFormat As Integer = 1
            ' TryParse sets reportFormat to 0 when parsing fails, so a value such as "abc" ends in
            ' Case Else just as "7" does, while an empty field keeps the default of 1.
            If Not String.IsNullOrEmpty(form("ReportFormat")) Then Integer.TryParse(form("ReportFormat"), reportFormat)
            Select Case reportFormat
                Case 1
                    Report = New VoucherHistoryReport_Provider()
                    StoredProcedureName = "srptVoucherHistoryByProvider"
                Case 2
                    Report = New VoucherHistoryReport_Family()
                    StoredProcedureName = "srptVoucherHistoryByFamily"
                Case 3
                    Report = New VoucherHistoryReport_Program()
                    StoredProcedureName = "srptVoucherHistoryByProgram"
                Case 4
                    Report = New VoucherHistoryReport_Payee()
                    StoredProcedureName = "srptVoucherHistoryByPayee"
                Case 5
                    Report = New VoucherHistoryReport_ChildMonth()
                    StoredProcedureName = "srptVoucherHistoryByChildMonth"
                Case 6
                    Report = New VoucherHistoryReport_ControlNumber()
                    StoredProcedureName = "srptVoucherHistoryByControlNumber"
                Case Else
                    ' This returns before CriteriaData, Parameters and the other inherited values
                    ' are assigned, so no preview is attempted with an unset Report.
                    DisplayNotice("You must select a valid report format.")
                    Return View("Error")
            End Select

            ' All of these inherited values must be in place before Preview is called below,
            ' because Preview takes only the export flags as arguments.
            CriteriaData = form
            Parameters = criReportParameters.ToArray
            AdditionalParameters = ReportParameters.ToArray
            FileName = ObjectName
            Timeout = 5600

            ' When no isExcelExport key is posted, the report is previewed without export.
            ' FormCollection joins repeated keys with commas, so only the first value is used.
            If form("isExcelExport") IsNot Nothing Then
                Dim str As String() = form("isExcelExport").ToString().Split(","c)
                ' Under Visual Basic rules, the string is converted to a number for this
                ' comparison. A value of "1" calls Preview with export on, mode 1 and the third
                ' flag True.
                If str(0) = 1 Then
                    Return Preview(True, CInt(str(0)), True)
                Else
                    ' A value of "2" exports with mode 2 and the third flag False.
                    If str(0) = 2 Then
                        Return Preview(True, CInt(str(0)), False)
                    End If
                End If
            Else
                Return Preview(False, 0, False)
            End If

            ' This is reached only when isExcelExport is present but its first value is neither 1
            ' nor 2.
            Return Nothing
        End Function

    End Class

End Namespace
