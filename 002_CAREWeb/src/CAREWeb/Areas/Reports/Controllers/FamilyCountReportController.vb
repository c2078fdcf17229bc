' Runs the family count report by registering form validation rules for each request and guarding
' the criteria page with a report rights check. On post, it turns the submitted criteria into SQL
' parameters for the srptFamilyCount stored procedure, plus a second set of display values. The
' action fills the inherited Report, CriteriaData, StoredProcedureName, Parameters,
' AdditionalParameters and FileName members, then calls the inherited Preview.
Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports CAREData
Imports CAREWeb.Utilities
Imports System.Math

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FamilyCountReportController
        Inherits ReportController

        ''' <summary>
        ''' Runs before every action of this controller: the base setup comes first, then ObjectName
        ''' is assigned ahead of the SetSecurityInformation call.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "FamilyCountReport"
            SetSecurityInformation()

            ' Each rule pairs a form field with its failure message, and the four list rules
            ' demand a selection for division, report format and both family filters.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("ReportFormat", "You must select a report format."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("ActiveFamily", "You must select an active family filter."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("SingleParent", "You must select an single parent filter."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("ScheduleDateFrom", "A valid schedule start date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("ScheduleDateTo", "A valid schedule stop date is required."))
            ' Paired rules compare two fields, so a start date of 3/10 with a stop date of 3/1
            ' fails here, while equal dates pass, as the message states.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("ScheduleDateFrom", "ScheduleDateTo", "The schedule stop date must be on or after schedule start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNumeric("ChildAgeFrom", "The beginning child age must be a numeric value."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNumeric("ChildAgeTo", "The ending child age must be a numeric value."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNumericRange("ChildAgeFrom", "ChildAgeTo", "The ending child age must be greater than or equal to the beginning child age."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateTextRange("CityFrom", "CityTo", "The ending city must be alphabetically after the beginning city."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateTextRange("ZipCodeFrom", "ZipCodeTo", "The ending zip code must be after the beginning zip code."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("GroupBy", "You must select a grouping method."))
            ' Built only after every rule above is added, so the view receives the client-side
            ' form of the full list.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        ''' <summary>
        ''' Shows the criteria page only when the report rights check passes; a
        ''' ModelValidationException from that check is recorded through ProcessValidationErrors,
        ''' its message is shown as a notice, and the Error view is returned instead.
        ''' </summary>
        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        '
        ' POST: /Report/Display
        <HttpPost()> _
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            ' Builds 18 stored procedure parameters from the posted form, each @cri name fed by
            ' one form field. Some keys differ: NeedStatus feeds @criNeedStatusID and
            ' ScheduleDateFrom feeds @criStartDate. ID fields pass 0 as the DefaultIfEmpty
            ' fallback.
            Dim params As New List(Of SqlParameter)
            params.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), 8), 0)))
            params.Add(New SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), 8), 0)))
            params.Add(New SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), 8), 0)))
            params.Add(New SqlParameter("@criSpecialistID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SpecialistID"), 8), 0)))
            ' Text criteria go through ReplaceValue so an empty string becomes DBNull.Value; for
            ' example, an empty CityTo is sent as SQL NULL rather than as an empty string.
            params.Add(New SqlParameter("@criZipCodeFrom", ReplaceValue(Utilities.FixDataType(form("ZipCodeFrom"), 22), "", DBNull.Value)))
            params.Add(New SqlParameter("@criZipCodeTo", ReplaceValue(Utilities.FixDataType(form("ZipCodeTo"), 22), "", DBNull.Value)))
            params.Add(New SqlParameter("@criCityFrom", ReplaceValue(Utilities.FixDataType(form("CityFrom"), 22), "", DBNull.Value)))
            params.Add(New SqlParameter("@criCityTo", ReplaceValue(Utilities.FixDataType(form("CityTo"), 22), "", DBNull.Value)))
            params.Add(New SqlParameter("@criChildAgeFrom", ReplaceValue(Utilities.FixDataType(form("ChildAgeFrom"), 5), "", DBNull.Value)))
            params.Add(New SqlParameter("@criChildAgeTo", ReplaceValue(Utilities.FixDataType(form("ChildAgeTo"), 5), "", DBNull.Value)))
            ' The two family filters pass 2 as their DefaultIfEmpty fallback, GroupBy and
            ' ReportFormat pass 1, and the schedule dates pass DBNull.Value.
            params.Add(New SqlParameter("@criSingleParent", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SingleParent"), 20), 2)))
            params.Add(New SqlParameter("@criActiveFamily", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ActiveFamily"), 20), 2)))
            params.Add(New SqlParameter("@criNeedStatusID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("NeedStatus"), 8), 0)))
            params.Add(New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ScheduleDateFrom"), 31), DBNull.Value)))
            params.Add(New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ScheduleDateTo"), 31), DBNull.Value)))
            params.Add(New SqlParameter("@criGroupBy", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("GroupBy"), 20), 1)))
            params.Add(New SqlParameter("@criReportFormat", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ReportFormat"), 20), 1)))
            params.Add(New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), 8), 0)))

            'get additional parameters
            Dim addParams As New List(Of SqlParameter)
            ' These underscore-named values go to AdditionalParameters, kept apart from the stored
            ' procedure Parameters, and carry the summary checkbox and the grouping label.
            addParams.Add(New SqlParameter("_Summary", Utilities.GetCheckboxValue(form("Summary"))))
            Dim groupbyname As String = ""
            ' Maps the posted GroupBy value to its label: "1" gives City, "2" gives Zip Code, "3"
            ' gives Child Age, and any other value leaves the label empty.
            Select Case form("GroupBy")
                Case 1
                    groupbyname = "City"
                Case 2
                    groupbyname = "Zip Code"
                Case 3
                    groupbyname = "Child Age"
            End Select
            addParams.Add(New SqlParameter("_GroupByName", groupbyname))

            'Set report parameters
            Report = New FamilyCountReport()
            ' Fills the inherited report state that Preview works from; both parameter lists are
            ' copied into new arrays here, so later changes to the lists would not reach them.
            CriteriaData = form
            StoredProcedureName = "srptFamilyCount"
            Parameters = params.ToArray
            AdditionalParameters = addParams.ToArray
            FileName = "FamilyCountReport"

            ' Without isExcelExport the normal preview runs; with it, only the first
            ' comma-separated value matters: "1,0" leads to Preview(True, "1", True) and "2,0"
            ' leads to Preview(True, "2", False).
            If Not form("isExcelExport") Is Nothing Then
                Dim exportValues As String() = form("isExcelExport").ToString.Split(",")
                If exportValues(0) = 1 Then
                    Return Preview(True, exportValues(0), True)
                ElseIf exportValues(0) = 2 Then
                    Return Preview(True, exportValues(0), False)
                End If
            Else
                Return Preview()
            End If
        End Function

    End Class
End Namespace
