' Serves the family fee by classroom report: it registers field validation rules, shows the
' criteria page and turns a posted form into stored procedure parameters. OnActionExecuting runs
' before each action. It sets the security object name and loads the page's rules, then publishes
' them to the view as client-side validations. Index checks report rights before rendering, and
' routes a ModelValidationException to the Error view. DisplayReport builds the parameter list,
' sets the report, procedure and file name on the inherited controller, and calls Preview for
' either an on-screen view or an Excel export.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Models

Namespace CAREWeb.Areas.Reports.Controllers
Public Class FamilyFeeSummaryByClassroomReportController
    Inherits ReportController

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

        MyBase.OnActionExecuting(filterContext)

        ' ObjectName is assigned after the base setup and before SetSecurityInformation runs.
        ObjectName = "FamilyFeeSummaryByClassroomReport"

        SetSecurityInformation()

        ' Initialize Validations library with the page-specific rules.  Literal values are required for the field names in order for these functions to work correctly

        ' DivisionID
        Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
        ' Each rule names a form field by a literal key. These keys must match the ones
        ' DisplayReport reads; for example, BatchNumberFrom is the field that feeds
        ' @criBatchIDStart.
        Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
        Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
        Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
        Validator.Validations.Add(New ValidateInteger("BatchNumberFrom", "A valid beginning batch number is required."))
        Validator.Validations.Add(New ValidateInteger("BatchNumberTo", "A valid ending batch number is required."))
        ' Each range rule is added after the single-field checks for both of its ends.
        ' BatchNumberFrom = 10 with BatchNumberTo = 5 breaks this rule, while 5 and 10 satisfy it.
        Validator.Validations.Add(New ValidateNumericRange("BatchNumberFrom", "BatchNumberTo", "The ending batch number must be greater than or equal to the beginning batch number."))
        Validator.Validations.Add(New ValidateInteger("InvoiceIDStart", "A valid beginning invoice number is required."))
        Validator.Validations.Add(New ValidateInteger("InvoiceIDStop", "A valid ending invoice number is required."))
        Validator.Validations.Add(New ValidateNumericRange("InvoiceIDStart", "InvoiceIDStop", "The ending invoice number must be greater than or equal to the beginning invoice number."))
        Validator.Validations.Add(New ValidateDate("InvoiceStartDate", "A valid beginning invoice date is required."))
        Validator.Validations.Add(New ValidateDate("InvoiceStopDate", "A valid ending invoice date is required."))
        Validator.Validations.Add(New ValidateDateRange("InvoiceStartDate", "InvoiceStopDate", "The ending invoice date must be on or after the beginning invoice date."))
        Validator.Validations.Add(New ValidateDate("StartDate", "A valid service start date is required."))
        Validator.Validations.Add(New ValidateDate("StopDate", "A valid service stop date is required."))
        Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The service stop date must be on or after the service start date."))

        ' The rules are published only after all of them are added, so the view gets the full set.
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()


    End Sub

    ' GET: /reports/familyfeesummarybyclassroomreport
    Function Index() As ActionResult

        Try


            ' The rights check runs before any ViewData is set. A ModelValidationException thrown
            ' anywhere in this block goes to the catch, which records the errors, shows the
            ' message and returns the Error view instead of the page.
            CAREDataRepository.CheckSecurityRightsReport()

            ViewData("ReportName") = "FamilyFeesByClassroomReport"
            ViewData("ReportDisplayName") = "Family Fee by Classroom"
            ' DisplayReport does not read ViewData; it takes DataSource from the posted form
            ' instead.
            ViewData("DataSource") = 2



            Return View()


        Catch ex As CAREData.ModelValidation.ModelValidationException

            ProcessValidationErrors(ex, CAREDataRepository)

            DisplayNotice(ex.Message)

            Return View("Error")

        End Try

    End Function

    Function DisplayReport(form As FormCollection) As ActionResult

        ' Collect the parameters

        Dim Parameters As New List(Of System.Data.SqlClient.SqlParameter)

        ' Unlike the register report, empty ID and number fields here fall back to 0 rather than
        ' DBNull. Only the four date fields fall back to DBNull.
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), 8), 0)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criFamilyID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyID"), 8), 0)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), 31), DBNull.Value)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), 31), DBNull.Value)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criChildID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ChildID"), 8), 0)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), 8), 0)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), 8), 0)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criSpecialistID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SpecialistID"), 8), 0)))
        ' DataSource is the only criterion passed exactly as posted, with no FixDataType
        ' conversion and no default.
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criDataSource", form("DataSource")))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), 8), 0)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criClassroomID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ClassroomID"), 8), 0)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criInvoiceIDStart", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("InvoiceIDStart"), 8), 0)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criInvoiceIDStop", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("InvoiceIDStop"), 8), 0)))
        ' Form field names differ from parameter names here: BatchNumberFrom and BatchNumberTo
        ' feed @criBatchIDStart and @criBatchIDStop.
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criBatchIDStart", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("BatchNumberFrom"), 8), 0)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criBatchIDStop", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("BatchNumberTo"), 8), 0)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criTransactionTypeID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("TransactionTypeID"), 8), 0)))
        ' Void is converted with its own type code, unlike the ID fields, but still falls back to
        ' 0 when empty.
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criVoid", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("Void"), 20), 0)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criInvoiceStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("InvoiceStartDate"), 31), DBNull.Value)))
        Parameters.Add(New System.Data.SqlClient.SqlParameter("@criInvoiceStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("InvoiceStopDate"), 31), DBNull.Value)))

        ' No display-only values are collected for this report, so an empty array is assigned
        ' below.
        Dim AdditionalParameters As New List(Of System.Data.SqlClient.SqlParameter)

        Report = New FamilyFeesByClassroomReport()
        CriteriaData = form
        StoredProcedureName = "srptFamilyFeesByClassroom"
        Me.Parameters = Parameters.ToArray()
        Me.AdditionalParameters = AdditionalParameters.ToArray()
        ' FileName is the same string that Index gives the view as ReportName.
        FileName = "FamilyFeesByClassroomReport"

        ' Generate the report thru the report generator page (Index) view or excel download
        If form("isExcelExport") IsNot Nothing Then
            ' Only the first comma-separated value is used: a posted "2,2" gives selections(0) =
            ' "2" and CInt gives 2. A non-numeric first value makes CInt throw.
            Dim selections As String() = form("isExcelExport").ToString().Split(","c)

            Return Preview(True, CInt(selections(0)), True)
        Else

            Return Preview(False, 0, False)
        End If

    End Function


End Class
End Namespace
