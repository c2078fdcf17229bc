' Runs the family fee by classroom report. OnActionExecuting runs before every action: it gets a
' lock repository from CAREDataRepository and registers all the criteria checks, so both actions
' share them and the client-side list in ViewData. Index checks report rights and names the report
' and data source for its view. DisplayReport maps each posted filter to a stored-procedure
' parameter, sets the inherited report fields, deletes the "Family Fee Entry" lock and calls
' Preview for the screen or for an Excel export.
Option Strict Off

Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports System.Web.Script.Serialization

Imports CAREData
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.Utilities
Imports CAREWeb.ClientData


Namespace CAREWeb.Areas.Reports.Controllers
Public Class FamilyFeesByClassroomReportController
    Inherits ReportController

    ''' <summary>
    ''' Assigned per request in OnActionExecuting and used by DisplayReport to delete the fee-entry
    ''' lock; it is Nothing until that hook has run.
    ''' </summary>
    Private LockRepository As LockRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

        MyBase.OnActionExecuting(filterContext)

        ObjectName = "FamilyFeeSummaryByClassroomReport"
        SetSecurityInformation()
        LockRepository = CAREDataRepository.LockRepository()

        ' The rules are registered in the hook rather than in an action, so the same set is in
        ' place for every action on this controller.
        Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
        Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
        Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
        Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
        Validator.Validations.Add(New ValidateInteger("BatchNumberFrom", "A valid beginning batch number is required."))
        Validator.Validations.Add(New ValidateInteger("BatchNumberTo", "A valid ending batch number is required."))
        ' Each range rule comes after the integer checks on its two ends and compares From against
        ' To, or Start against Stop.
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

        ' Built once all rules are added and set on every request, so Index needs no validation
        ' code of its own.
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()

    End Sub

    ' GET: FamilyFeesByClassroomReport
    Function Index() As ActionResult
        Try
            'Check Security
            CAREDataRepository.CheckSecurityRightsReport()

            ViewData("ReportName") = "FamilyFeesByClassroomReport"
            ViewData("ReportDisplayName") = "Family Fee by Classroom"
            ' Index hands the view a DataSource of 2; DisplayReport passes the posted DataSource
            ' value straight through, with no FixDataType or fallback.
            ViewData("DataSource") = 2

            Return View()
        Catch vex As ModelValidation.ModelValidationException
            Call ProcessValidationErrors(vex, CAREDataRepository)
            Call DisplayNotice(vex.Message)
            Return View("Error")
        End Try
    End Function

    ''' <summary>
    ''' Apart from DataSource, a missing filter falls back through DefaultIfEmpty: 0 for IDs,
    ''' invoice and batch numbers and Void; DBNull for the four dates; 2 for PreviouslyBilled. A
    ''' form that posts only DivisionID still yields the full parameter set.
    ''' </summary>
    Function DisplayReport(ByVal form As FormCollection) As ActionResult

        Dim parameters As New List(Of SqlParameter)
        parameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
        parameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
        parameters.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criDataSource", form("DataSource")))

        parameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criInvoiceIDStart", DefaultIfEmpty(FixDataType(form("InvoiceIDStart"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criInvoiceIDStop", DefaultIfEmpty(FixDataType(form("InvoiceIDStop"), SqlDbType.Int), 0)))
        ' The form fields BatchNumberFrom and BatchNumberTo feed @criBatchIDStart and
        ' @criBatchIDStop, under different names.
        parameters.Add(New SqlParameter("@criBatchIDStart", DefaultIfEmpty(FixDataType(form("BatchNumberFrom"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criBatchIDStop", DefaultIfEmpty(FixDataType(form("BatchNumberTo"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criTransactionTypeID", DefaultIfEmpty(FixDataType(form("TransactionTypeID"), SqlDbType.Int), 0)))
        ' Void is converted as TinyInt and becomes 0 when not posted.
        parameters.Add(New SqlParameter("@criVoid", DefaultIfEmpty(FixDataType(form("Void"), SqlDbType.TinyInt), 0)))
        parameters.Add(New SqlParameter("@criInvoiceStartDate", DefaultIfEmpty(FixDataType(form("InvoiceStartDate"), SqlDbType.Date), DBNull.Value)))
        parameters.Add(New SqlParameter("@criInvoiceStopDate", DefaultIfEmpty(FixDataType(form("InvoiceStopDate"), SqlDbType.Date), DBNull.Value)))
        ' PreviouslyBilled skips FixDataType, so the posted value goes as it is; when it is
        ' missing, 2 is used.
        parameters.Add(New SqlParameter("@criPreviouslyBilled", DefaultIfEmpty(form("PreviouslyBilled"), 2)))

        ' Nothing is added to this list, so AdditionalParameters is set to a zero-length array.
        Dim additionalParameters As New List(Of SqlParameter)

        Report = New FamilyFeesByClassroomReport()
        CriteriaData = form
        StoredProcedureName = "srptFamilyFeesByClassroom"
        Me.Parameters = parameters.ToArray()
        Me.AdditionalParameters = additionalParameters.ToArray()
        FileName = "FamilyFeesByClassroomReport"

        ' Every display of this report, on screen or as an export, deletes the "Family Fee Entry"
        ' lock after the report fields are set and before Preview.
        LockRepository.DeleteLock("Family Fee Entry")

        ' Only the first comma-separated value of isExcelExport counts: 1 exports with grid data
        ' and 2 exports without it.
        Dim isExcelExport() As String
        If form("isExcelExport") IsNot Nothing Then
            isExcelExport = form("isExcelExport").ToString().Split(",")
            If isExcelExport(0) = 1 Then
                Return Preview(True, isExcelExport(0), True) ' With grid data
            ElseIf isExcelExport(0) = 2 Then
                Return Preview(True, isExcelExport(0), False) ' Without grid data
            End If
        Else
            Return Preview()
        End If
    End Function

End Class
End Namespace
