' Collects accounts-receivable aging criteria from a posted form, turns each field into a typed
' SqlParameter, and hands them to the inherited ReportController members along with the report
' object and stored procedure name. OnActionExecuting runs before each action. It sets ObjectName
' and security information, then registers the field validations and puts their client-side form
' in ViewData for the view. Index checks report rights and shows either the criteria view or the
' Error view. DisplayReport and ExportDisplayReport build the same parameter list. DisplayReport
' picks a plain preview or one of two export modes from the isExcelExport field, while
' ExportDisplayReport returns only Preview(True, 1, False).
Imports CAREData
Imports GrapeCity.ActiveReports
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class ARAgingReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            ' The base call comes first so inherited setup is finished before this controller
            ' assigns ObjectName and calls SetSecurityInformation.
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "ARAgingReport"
            SetSecurityInformation()
            ' The validation keys must match the form field names that DisplayReport and
            ' ExportDisplayReport read, or a rule checks a field the report never uses.
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid effective date is required."))
            Validator.Validations.Add(New ValidateDate("FamilyTermDateFrom", "A valid date is required for the beginning of the family termination date range."))
            Validator.Validations.Add(New ValidateDate("FamilyTermDateTo", "A valid date is required for the end of the family termination date range."))
            ' The range rule names the same two keys as the single-date rules above, so both ends
            ' are checked as dates and then compared as a pair.
            Validator.Validations.Add(New ValidateDateRange("FamilyTermDateFrom", "FamilyTermDateTo", "Ending family termination date must be on or after the beginning family termination date."))
            ' This runs after every Add so the client-side rules include all seven validations;
            ' adding a rule below this line would leave it out of the view.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                ' When the rights check raises ModelValidationException, the catch records the
                ' errors, shows the message and renders the shared Error view instead of the
                ' criteria page.
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function
        ''' <summary>
        ''' Runs the aging report from the submitted criteria; with an isExcelExport field it
        ''' exports instead of previewing.
        ''' </summary>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Dim Parameters As New List(Of SqlParameter)
            ' Each field is converted to its SQL type by FixDataType and replaced with the given
            ' default when that result is empty: 0 for division, program and flag filters,
            ' DBNull.Value for optional family, specialist, provider and termination-date
            ' criteria.
            Parameters.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            Parameters.Add(New SqlParameter("@criFamilyID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyID"), SqlDbType.Int), DBNull.Value)))
            Parameters.Add(New SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            Parameters.Add(New SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            ' The start date comes from the server's current date, not the form; the stop date
            ' comes from EffectiveDate and has no default.
            Parameters.Add(New SqlParameter("@criStartDate", Utilities.FixDataType(DateTime.Today(), SqlDbType.Date)))
            Parameters.Add(New SqlParameter("@criStopDate", Utilities.FixDataType(form("EffectiveDate"), SqlDbType.Date)))
            Parameters.Add(New SqlParameter("@criSpecialistID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SpecialistID"), SqlDbType.Int), DBNull.Value)))
            ' The form's GroupBy field feeds the @criSortBySpecialist parameter.
            Parameters.Add(New SqlParameter("@criSortBySpecialist", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("GroupBy"), SqlDbType.TinyInt), 0)))
            Parameters.Add(New SqlParameter("@criDataSource", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DataSource"), SqlDbType.TinyInt), 0)))
            Parameters.Add(New SqlParameter("@criARAgingCategory", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("AgingCategory"), SqlDbType.TinyInt), 0)))

            Dim intFamTerm As Byte = 0
            ' The form's 0/1/2 choice is translated to the 2/1/0 code the procedure takes; for
            ' example "0" (Current) sends 2. A missing field converts to 0 and so acts as Current,
            ' a non-numeric value throws, and any other number leaves intFamTerm at 0 (All).
            Select Case Convert.ToByte(form("ShowTerminated"))
                Case 0 'Current
                    intFamTerm = 2
                Case 1 'Terminated
                    intFamTerm = 1
                Case 2 'All
                    intFamTerm = 0
            End Select
            Parameters.Add(New SqlParameter("@criFamilyTermShow", Utilities.DefaultIfEmpty(Utilities.FixDataType(intFamTerm, SqlDbType.TinyInt), 0)))
            Parameters.Add(New SqlParameter("@criFamilyTermFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyTermDateFrom"), SqlDbType.Date), DBNull.Value)))
            Parameters.Add(New SqlParameter("@criFamilyTermTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyTermDateTo"), SqlDbType.Date), DBNull.Value)))
            Parameters.Add(New SqlParameter("@criExcludeBalance", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyBalance"), SqlDbType.TinyInt), 0)))
            ' TANF and Language fall back to 2 rather than 0 when empty.
            Parameters.Add(New SqlParameter("@criTANF", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("TANF"), SqlDbType.TinyInt), 2)))
            Parameters.Add(New SqlParameter("@criVoid", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("Void"), SqlDbType.TinyInt), 0)))
            Parameters.Add(New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), SqlDbType.Int), DBNull.Value)))

            Parameters.Add(New SqlParameter("@criLanguage", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("Language"), SqlDbType.TinyInt), 2)))

            ''Subreport Parameters
            Dim subParameters As New List(Of SqlParameter)
            ' _Summary is a checkbox value kept apart from the stored procedure parameters and
            ' handed to the report through AdditionalParameters.
            subParameters.Add(New SqlParameter("_Summary", Utilities.GetCheckboxValue(form("Summary"))))

            ' These inherited members are what Preview reads, so all of them must be set before
            ' any Preview call below.
            Me.Report = New ARAgingReport()
            Me.CriteriaData = form
            Me.StoredProcedureName = "srptARAging"
            Me.Parameters = Parameters.ToArray
            Me.AdditionalParameters = subParameters.ToArray
            Me.FileName = "ARAgingReport"

            If form("isExcelExport") IsNot Nothing Then
                ' Several inputs sharing the name isExcelExport post as a comma-joined string;
                ' only the first value decides the mode.
                Dim varSplit As String() = form("isExcelExport").ToString().Split(",")
                ' The string is compared with an integer. A first value of "1" calls Preview(True,
                ' 1, True), and "2" calls Preview(True, 2, False).
                If varSplit(0) = 1 Then
                    Return Me.Preview(True, CInt(varSplit(0)), True)
                ElseIf varSplit(0) = 2 Then
                    Return Me.Preview(True, CInt(varSplit(0)), False)
                End If
            Else
                ' With no isExcelExport field at all, the report renders through the base Preview
                ' defaults.
                Return Me.Preview()
            End If
        End Function

        ''' <summary>
        ''' Accepts only POST and repeats DisplayReport's parameter building line for line, so a
        ''' change to one parameter list must be made in both methods.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)>
        Function ExportDisplayReport(ByVal form As FormCollection) As ActionResult
            Dim Parameters As New List(Of SqlParameter)
            Parameters.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            Parameters.Add(New SqlParameter("@criFamilyID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyID"), SqlDbType.Int), DBNull.Value)))
            Parameters.Add(New SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            Parameters.Add(New SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            Parameters.Add(New SqlParameter("@criStartDate", Utilities.FixDataType(DateTime.Today(), SqlDbType.Date)))
            Parameters.Add(New SqlParameter("@criStopDate", Utilities.FixDataType(form("EffectiveDate"), SqlDbType.Date)))
            Parameters.Add(New SqlParameter("@criSpecialistID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SpecialistID"), SqlDbType.Int), DBNull.Value)))
            Parameters.Add(New SqlParameter("@criSortBySpecialist", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("GroupBy"), SqlDbType.TinyInt), 0)))
            Parameters.Add(New SqlParameter("@criDataSource", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DataSource"), SqlDbType.TinyInt), 0)))
            Parameters.Add(New SqlParameter("@criARAgingCategory", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("AgingCategory"), SqlDbType.TinyInt), 0)))

            Dim intFamTerm As Byte = 0
            Select Case Convert.ToByte(form("ShowTerminated"))
                Case 0 'Current
                    intFamTerm = 2
                Case 1 'Terminated
                    intFamTerm = 1
                Case 2 'All
                    intFamTerm = 0
            End Select
            Parameters.Add(New SqlParameter("@criFamilyTermShow", Utilities.DefaultIfEmpty(Utilities.FixDataType(intFamTerm, SqlDbType.TinyInt), 0)))
            Parameters.Add(New SqlParameter("@criFamilyTermFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyTermDateFrom"), SqlDbType.Date), DBNull.Value)))
            Parameters.Add(New SqlParameter("@criFamilyTermTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyTermDateTo"), SqlDbType.Date), DBNull.Value)))
            Parameters.Add(New SqlParameter("@criExcludeBalance", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyBalance"), SqlDbType.TinyInt), 0)))
            Parameters.Add(New SqlParameter("@criTANF", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("TANF"), SqlDbType.TinyInt), 2)))
            Parameters.Add(New SqlParameter("@criVoid", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("Void"), SqlDbType.TinyInt), 0)))
            Parameters.Add(New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), SqlDbType.Int), DBNull.Value)))

            Parameters.Add(New SqlParameter("@criLanguage", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("Language"), SqlDbType.TinyInt), 2)))

            ''Subreport Parameters
            Dim subParameters As New List(Of SqlParameter)
            subParameters.Add(New SqlParameter("_Summary", Utilities.GetCheckboxValue(form("Summary"))))

            Me.Report = New ARAgingReport()
            Me.CriteriaData = form
            Me.StoredProcedureName = "srptARAging"
            Me.Parameters = Parameters.ToArray
            Me.AdditionalParameters = subParameters.ToArray
            Me.FileName = "ARAgingReport"

            ' Unlike DisplayReport's "1" case, this always passes mode 1 with False as the third
            ' argument.
            Return Me.Preview(True, 1, False)

        End Function

    End Class
End Namespace
