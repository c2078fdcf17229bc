' Drives the rank data export report. OnActionExecuting runs before each action: it names the
' object, applies security and registers server rules, then puts their client-side form in
' ViewData for the view. Index lets the criteria page open only when the report rights check
' passes. DisplayReport turns the posted criteria into fifteen SQL parameters, sets the inherited
' report properties and picks a Preview call from the posted export format.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations


Namespace CAREWeb.Areas.Reports.Controllers
Public Class RankReportController
    Inherits ReportController

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        ' ObjectName is assigned ahead of the argument-less SetSecurityInformation call, whereas
        ' the other report controllers pass a setup form name instead.
        ObjectName = "RankReport"
        SetSecurityInformation()
        ' Only family size, the rank bounds, income and the two dates get rules, so the IDs and
        ' child age fields posted to DisplayReport are not validated here.
        Validator.Validations.Add(New ValidateNumeric("FamilySize", "The family size requires a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("RankStart", "The rank start requires a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("RankStop", "The rank stop requires a numeric value."))
        Validator.Validations.Add(New ValidateNumericDecimal("Income", "The income require a numeric or decimal value."))
        Validator.Validations.Add(New ValidateDate("StartDate", "A valid effective start date is required."))
        Validator.Validations.Add(New ValidateDate("StopDate", "A valid effective stop date is required."))
        Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The effective stop date cannot occur before the effective start date."))
        ' This must come after every Validations.Add, because rules added later would be missing
        ' from the client-side list.
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()
    End Sub

    Function Index() As ActionResult
        ' A ModelValidationException from the rights check leads to the Error view with a notice,
        ' and any other exception is left uncaught here.
        Try
            CAREDataRepository.CheckSecurityRightsReport()
            Return View()
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, CAREDataRepository)
            DisplayNotice(ex.Message)
            Return View("Error")
        End Try
    End Function

    Public Function DisplayReport(ByVal form As FormCollection) As ActionResult
        Dim sqlParameters = New List(Of SqlClient.SqlParameter)
        ' Each criterion goes through FixDataType and DefaultIfEmpty, falling back to 0 for IDs,
        ' income and counts and to DBNull.Value for the two dates. Parameter names must match
        ' those of srptRankDataExport.
        sqlParameters.Add(New SqlClient.SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criClassroomID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ClassroomID"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criChildID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ChildID"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criFamilyID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyID"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criIncome", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("Income"), Utilities.SRDataType.Decimal), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criFamilySize", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilySize"), Utilities.SRDataType.Int), 0)))
        ' The form's ChildAgeFrom and ChildAgeTo fields feed @criAgeStart and @criAgeStop.
        sqlParameters.Add(New SqlClient.SqlParameter("@criAgeStart", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ChildAgeFrom"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criAgeStop", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ChildAgeTo"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criRankStart", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("RankStart"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criRankStop", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("RankStop"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), Utilities.SRDataType.Date), DBNull.Value)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), Utilities.SRDataType.Date), DBNull.Value)))

        Report = New RankReport()
        CriteriaData = form
        StoredProcedureName = "srptRankDataExport"
        Parameters = sqlParameters.ToArray()
        FileName = "RankExportDataReport"

        If form("isExcelExport") IsNot Nothing Then
            ' A posted value such as "1,1" splits to "1", and only that first token is compared.
            Dim formatArray As String() = form("isExcelExport").ToString().Split(",")
            ' Format 1 calls Preview with True as the third argument and format 2 with False,
            ' while any other first token matches neither branch.
            If formatArray(0) = 1 Then
                Return Preview(True, formatArray(0), True)
            ElseIf formatArray(0) = 2 Then
                Return Preview(True, formatArray(0), False)
            End If
        Else
            Return Preview()
        End If
    End Function
End Class
End Namespace
