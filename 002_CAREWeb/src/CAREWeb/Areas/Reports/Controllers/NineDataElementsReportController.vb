' Serves the Nine Data Elements report. Index checks report rights and passes the configured
' layout to the criteria view, and DisplayReport turns the posted form into stored procedure
' parameters. The NineDataElementsFormat system option picks both the report class and the
' procedure, and adds one more parameter for the TALREVAN layout. OnActionExecuting runs before
' each action, setting ObjectName, which is later reused as the export file name, and registering
' the effective date validation.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Models

Imports System.Data.SqlClient
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers

Public Class NineDataElementsReportController
    Inherits ReportController

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        ObjectName = "FoodProgramApplicationReport"
        SetSecurityInformation()

        Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid effective date is required."))
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()

    End Sub

    Function Index() As ActionResult
        Try
            CareDataRepository.CheckSecurityRightsReport()
            ViewData("ReportName") = "NineDataElementsReport"
            ViewData("ReportDisplayName") = "Nine Data Elements"
            ViewData("ReportFormat") = New DatabaseUtilities(CareDataRepository.Entities.Connection).GetSystemOption(SystemOptionName.NineDataElementsFormat)

            Return View()
        Catch mex As ModelValidationException
            ProcessValidationErrors(mex, CareDataRepository)
            DisplayNotice(mex.Message)
            Return View("Error")
        End Try
    End Function

    Function DisplayReport(form As FormCollection) As ActionResult
        Dim params As New List(Of SqlParameter)()
        Dim AdditionalParams As New List(Of SqlParameter)

        Dim utils As New DatabaseUtilities(CareDataRepository.Entities.Connection)
        Dim nineDataElementsFormat As Short = utils.GetSystemOption(SystemOptionName.NineDataElementsFormat)

        ' An empty FamilyID is sent as 0 rather than NULL, while an empty EffectiveDate below is
        ' sent as DBNull.
        params.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
        params.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), SqlDbType.SmallDateTime), DBNull.Value)))
        ' The exclusion flag is added only for the TALREVAN layout, so the standard procedure
        ' never receives it.
        If nineDataElementsFormat = Enumerations.NineDataElementsReportFormat.TALREVAN Then
            params.Add(New SqlParameter("@criExcludefrom9600", DefaultIfEmpty(GetCheckboxValue(form("Excludefrom9600")), 0)))
        End If
        ' The option is read again here, and each recognised format pairs a report class with its
        ' own procedure.
        Select Case utils.GetSystemOption(SystemOptionName.NineDataElementsFormat)
            Case Enumerations.NineDataElementsReportFormat.Standard
                Report = New NineDataElementsReport_Default()
                StoredProcedureName = "srptNineDataElements"
            Case Enumerations.NineDataElementsReportFormat.TALREVAN
                Report = New NineDataElementsReport_TALREVAN()
                StoredProcedureName = "srptNineDataElements_TALREVAN"
        End Select
        CriteriaData = form
        Parameters = params.ToArray
        AdditionalParameters = AdditionalParams.ToArray
        ' ObjectName was set in OnActionExecuting, so the file is named
        ' "FoodProgramApplicationReport".
        FileName = ObjectName
        'Display report
        If Not form("isExcelExport") Is Nothing Then
            ' isExcelExport holds a comma-separated value, and only its first element is parsed as
            ' an integer and passed to Preview with the export flags set; for example, "2,x" gives
            ' Preview(True, 2, True).
            Dim args As String() = CStr(form("isExcelExport")).Split(","c)
            Return Preview(True, CInt(args(0)), True)
        Else
            ' Without the export field, the report is previewed with the base class's default
            ' arguments.
            Return Preview()
        End If
    End Function
End Class
End Namespace
