' Serves the AR transaction report page and turns its posted criteria into report settings. Before
' each action, OnActionExecuting sets ObjectName, calls SetSecurityInformation and registers the
' field validations, and the view reads their client-side form from ViewData. Index checks report
' rights and shows the criteria view, or shows the Error view when a ModelValidationException is
' raised. DisplayReport maps form fields to stored procedure parameters and extra report values,
' then fills the inherited report settings. It then calls Preview with output flags chosen from
' the isExcelExport field.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.Utilities

Namespace CAREWeb.Areas.Reports.Controllers

    Public Class ARTransactionReportController
        Inherits ReportController

        ''' <summary>
        ''' Runs before every action in this controller, so Index and DisplayReport both see the
        ''' same ObjectName and validation list. The base call comes first, and ObjectName is
        ''' assigned before SetSecurityInformation runs.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "ARTransactionReport"
            SetSecurityInformation()

            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateAndTime("QueueSubmissionStartDate", "A valid submission start date Is required."))
            Validator.Validations.Add(New ValidateDateAndTime("QueueSubmissionStopDate", "A valid stop submission date Is required."))
            ' Each range rule names the start field first and the stop field second. The
            ' submission pair is also checked above with date-and-time rules, while StartDate and
            ' StopDate use date-only rules.
            Validator.Validations.Add(New ValidateDateRange("QueueSubmissionStartDate", "QueueSubmissionStopDate", "Submission stop date must be on Or after start date."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on Or after start date."))


            ' This is read only after every rule has been added, so the view receives the full set
            ' of client-side checks.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations

        End Sub

        ' GET: Reports/ARTransactionReport
        Function Index() As ActionResult
            Try
                ' Only a ModelValidationException is caught here. It is turned into a notice on
                ' the Error view, and any other exception propagates out of Index.
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function


        ' POST: Reports/ARTransactionReport/DisplayReport
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            ' Define the parameters that will be used for the SQL stored procedure.
            Dim parameters() As System.Data.SqlClient.SqlParameter = New System.Data.SqlClient.SqlParameter() {
                New System.Data.SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)),
                New System.Data.SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)),
                New System.Data.SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)),
                New System.Data.SqlClient.SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), DBNull.Value)),
                New System.Data.SqlClient.SqlParameter("@criTransactionTypeID", ReplaceValue(FixDataType(form("TransactionTypeID"), SqlDbType.Int), 0, DBNull.Value)),
                New System.Data.SqlClient.SqlParameter("@criProgramID", ReplaceValue(FixDataType(form("ProgramID"), SqlDbType.Int), 0, DBNull.Value)),
                New System.Data.SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)),
                New System.Data.SqlClient.SqlParameter("@criSortByProgram", DefaultIfEmpty(FixDataType(form("GroupBy"), SqlDbType.TinyInt), 0)),
                New System.Data.SqlClient.SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.TinyInt), 0)),
                New System.Data.SqlClient.SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)),
                New System.Data.SqlClient.SqlParameter("@criVoid", DefaultIfEmpty(FixDataType(form("Void"), SqlDbType.TinyInt), 0)),
                New System.Data.SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), DBNull.Value)),
                New System.Data.SqlClient.SqlParameter("@criPortalPayment", DefaultIfEmpty(FixDataType(form("PortalPayment"), SqlDbType.TinyInt), 0)),
                New System.Data.SqlClient.SqlParameter("@criQueueSubmissionStartDate", DefaultIfEmpty(FixDataType(form("QueueSubmissionStartDate"), SqlDbType.Date), DBNull.Value)),
                New System.Data.SqlClient.SqlParameter("@criQueueSubmissionStopDate", DefaultIfEmpty(FixDataType(form("QueueSubmissionStopDate"), SqlDbType.Date), DBNull.Value))}

            ' These underscore-named values are kept in their own AdditionalParameters array,
            ' apart from the @-prefixed stored procedure parameters built above. Both checkbox
            ' values go through GetCheckboxValue.
            Dim additionalParameters As New List(Of SqlClient.SqlParameter)
            additionalParameters.Add(New SqlClient.SqlParameter("_TestValue", "Test"))
            additionalParameters.Add(New SqlClient.SqlParameter("_PageBreakBetweenFamilies", GetCheckboxValue(form("PageBreakBetweenFamilies"))))
            additionalParameters.Add(New SqlClient.SqlParameter("_ShowTotalPaymentsByProgram", GetCheckboxValue(form("ShowTotalPaymentsByProgram"))))
            ' All of these inherited settings are filled before any of the Preview calls below,
            ' which pass only output flags.
            Report = New ARTransactionReport()
            CriteriaData = form
            StoredProcedureName = "srptARLedgerTransaction"
            ' In the array built above, most fields go through DefaultIfEmpty with 0 or
            ' DBNull.Value as the fallback. TransactionTypeID and ProgramID are instead passed to
            ' ReplaceValue with 0 and DBNull.Value.
            Me.Parameters = parameters
            Me.AdditionalParameters = additionalParameters.ToArray
            FileName = "ARTransactionReport"

            ' A missing field gives a plain preview. When the field is posted more than once, the
            ' form joins the values with commas, so only the first value decides. For example,
            ' "1,0" gives values(0) = "1" and Preview(True, 1, True), while "2" gives
            ' Preview(True, 2, False).
            If form("isExcelExport") IsNot Nothing Then
                ' This converts it to a string and checks the first value of that string as to check if it should be an exported excel file
                Dim values As String() = form("isExcelExport").ToString().Split(",")
                If values(0) = "1" Then
                    ' Preview as Excel
                    Return Preview(True, CInt(values(0)), True)
                ElseIf values(0) = "2" Then
                    Return Preview(True, CInt(values(0)), False)
                Else
                    ' Any other first value, such as "0" or an empty string, falls back to the
                    ' same call used when the field is missing.
                    Return Preview(False, 0, False)
                End If
            Else
                ' Call Preview function to generate report and send to Report Viewer for previewing.
                Return Preview(False, 0, False)
            End If
        End Function


    End Class

End Namespace
