' Serves the provider enrollment count report for a single month. OnActionExecuting sets the
' object name and security and adds a numeric ProviderID rule before exposing the client-side
' validations. Index checks report rights. DisplayReport converts the criteria and the chosen year
' and month into parameters for srptproviderEnrollmentCount, then calls Preview with the posted
' export format.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
Public Class providerEnrollmentCountReportController
    Inherits ReportController

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        ObjectName = "providerEnrollmentCountReport"
        SetSecurityInformation()
        ' ProviderID is the only field given a rule, so Year and Month reach DateSerial without
        ' any check here.
        Validator.Validations.Add(New ValidateNumeric("ProviderID", "The provider Id requires a numeric value."))
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()
    End Sub

    Function Index() As ActionResult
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
        sqlParameters.Add(New SqlClient.SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criClassroomID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ClassroomID"), Utilities.SRDataType.Int), 0)))
        sqlParameters.Add(New SqlClient.SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), Utilities.SRDataType.Int), 0)))
        ' The start date is the first day of the posted month, and DateSerial rolls overflowing
        ' values over, so Month 13 of year Y gives January of year Y+1.
        sqlParameters.Add(New SqlClient.SqlParameter("@criStartDate", DateSerial(form("Year"), form("Month"), 1)))
        ' The stop date comes from LastDayOfMonth applied to that same first day, so both bounds
        ' derive from one Year and Month pair.
        sqlParameters.Add(New SqlClient.SqlParameter("@criStopDate", Utilities.LastDayOfMonth(DateSerial(form("Year"), form("Month"), 1))))
        sqlParameters.Add(New SqlClient.SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), Utilities.SRDataType.Int), 0)))

        Report = New ProviderEnrollmentReport()
        CriteriaData = form
        StoredProcedureName = "srptproviderEnrollmentCount"
        Parameters = sqlParameters.ToArray()
        FileName = "providerEnrollmentCountReport"

        If form("isExcelExport") IsNot Nothing Then
            Dim formatArray As String() = form("isExcelExport").ToString().Split(",")
            ' Format 1 passes True and format 2 passes False as Preview's third argument, while
            ' other values fall through both branches.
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
