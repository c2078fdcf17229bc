' Validates sign-in sheet criteria and builds the report request, choosing a layout and stored
' procedure from the "SignInSheetFormat" system option. OnActionExecuting runs before each action:
' it sets the object name, applies security information and registers server validations along
' with their client-side version. Index checks report rights and passes the format option to the
' criteria view. DisplayReport turns the posted form into SQL parameters, fills the inherited
' report properties and hands off to Preview. The option is read separately in each of these three
' places.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.Utilities
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.Mvc.Html



Namespace CAREWeb.Areas.Reports.Controllers
    Public Class SignInSheetReportController
        Inherits ReportController
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ' ObjectName is set before SetSecurityInformation runs, and is reused later as the
            ' report name in Index and as the file name in DisplayReport.
            ObjectName = "SignInSheetReport"
            SetSecurityInformation()

            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("AgencyOwnedCenter", "You must select an agency owned center filter."))
            ' Sort order is only validated when the format option is not 1. Convert.ToInt32
            ' requires the stored option to be numeric.
            If Convert.ToInt32(CAREDataRepository.GetSystemOption("SignInSheetFormat")) <> 1 Then
                Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("SortBy", "You must select a sort order."))
            End If
            ' This runs after every rule has been added, so the client-side rules include the
            ' conditional sort check.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub
        ' GET: /Reports/SignInSheetReport/
        Function Index() As ActionResult
            ' Any ModelValidationException raised in this block is recorded and shown as a notice
            ' on the Error view instead of the criteria page.
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                ViewData("ReportName") = ObjectName
                ViewData("ReportDisplayName") = "Sign In Sheet"
                ' The view receives the format option as a Byte.
                ViewData("ReportFormatOption") = Convert.ToByte(CAREDataRepository.GetSystemOption("SignInSheetFormat"))
                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Dim paramList As New List(Of SqlParameter)
            ' DefaultIfEmpty supplies fallbacks for blank values: 0 for the division, provider and
            ' classroom IDs, 1 for the agency-owned center filter, and DBNull for the dates.
            paramList.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            paramList.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            paramList.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
            paramList.Add(New SqlParameter("@criChildCareCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.TinyInt), 1)))
            paramList.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            paramList.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

            Dim secondaryParamList As New List(Of SqlParameter)
            ' This flag is kept out of the stored-procedure parameter list and is passed through
            ' AdditionalParameters instead.
            secondaryParamList.Add(New SqlParameter("_ShowAbsenceTypeLegend", GetCheckboxValue(form("ShowAbsenceTypeLegend"))))
            Dim SignInSheetFormat As Object = CAREDataRepository.GetSystemOption("SignInSheetFormat")

            ' The Object option is compared against enum members. Any value that matches neither
            ' named format falls through to the default layout and the srptSignInSheet procedure.
            Select Case SignInSheetFormat
                Case Enumerations.SignInSheetReportFormat.LANDALIA
                    ' This format sends a report format choice instead of the sort order and
                    ' weekend-hiding parameters used by the other two branches.
                    paramList.Add(New SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(form("ReportFormat"), SqlDbType.TinyInt), 0)))
                    Report = New SignInSheetReport_LANDALIA
                    StoredProcedureName = "srptSignInSheet_LANDALIA"

                Case Enumerations.SignInSheetReportFormat.PRINOVIK
                    paramList.Add(New SqlParameter("@criSortBy", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.TinyInt), 0)))
                    paramList.Add(New SqlParameter("@criHideWeekendDays", GetCheckboxValue(form("HideWeekendDays"))))
                    Report = New SignInSheetReport_PRINOVIK
                    StoredProcedureName = "srptSignInSheet_PRINOVIK"
                Case Else
                    paramList.Add(New SqlParameter("@criSortBy", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.TinyInt), 0)))
                    paramList.Add(New SqlParameter("@criHideWeekendDays", GetCheckboxValue(form("HideWeekendDays"))))
                    Report = New SignInSheetReport
                    StoredProcedureName = "srptSignInSheet"
            End Select

            CriteriaData = form
            Parameters = paramList.ToArray
            AdditionalParameters = secondaryParamList.ToArray
            FileName = ObjectName
            Timeout = 3600
            RunOnReportServer = True

            ' isExcelExport can hold comma-separated values, and only the first is examined. For
            ' example, "1,1" previews with a final argument of True, while "2" passes False.
            If form("isExcelExport") IsNot Nothing Then
                Dim reportList As String() = form("isExcelExport").ToString.Split(",")
                ' The string element is compared to an integer through late-bound conversion, so
                ' "1" equals 1.
                If reportList(0) = 1 Then
                    Return Preview(True, reportList(0), True)
                ElseIf reportList(0) = 2 Then
                    Return Preview(True, reportList(0), False)
                End If
            Else
                Return Preview()
            End If

        End Function

    End Class
End Namespace
