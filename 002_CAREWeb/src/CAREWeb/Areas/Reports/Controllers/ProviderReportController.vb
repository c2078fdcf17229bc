' Builds the provider report. Before each action it registers the filter-field validation rules
' and publishes their client-side form. Index checks report rights and loads the provider status
' list for the filter page. DisplayReport turns the posted filter form into parameters for the
' srptProvider stored procedure and fills the inherited report settings: report object, procedure
' name, parameters, file name and timeout. It then hands off to Preview, so every setting is
' assigned before that call. The ReportFormat field picks the layout, and the isExcelExport field
' decides between an export and an on-screen preview.
Imports System.Web.Mvc
Imports CAREData
Imports System.Data.Entity
Imports CAREData.ModelValidation.Validations
Imports System.Data.SqlClient
Imports CAREWeb.Utilities
Imports System.Web
Imports log4net
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class ProviderReportController
        Inherits ReportController

        ''' <summary>
        ''' Runs before each action of this controller, so Index and DisplayReport both start with
        ''' the base setup, the ProviderReport security object and a freshly built list of
        ''' validation rules.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "ProviderReport"
            SetSecurityInformation()
            ' Each date filter is a pair. Both ends are first checked as dates on their own, and
            ' then ValidateDateRange rejects a stop date earlier than its start. For example,
            ' StartDate 03/01 with StopDate 02/15 fails the range rule even though both are valid
            ' dates.
            Validator.Validations.Add(New ValidateDate("StartDate", "You must enter a valid contract start date."))
            Validator.Validations.Add(New ValidateDate("StopDate", "You must enter a valid contract stop date."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The contract stop date cannot occur earlier than the contract start date."))
            Validator.Validations.Add(New ValidateDate("ProviderStatusStartDate", "You must enter a valid provider status start date."))
            Validator.Validations.Add(New ValidateDate("ProviderStatusStopDate", "You must enter a valid provider status stop date."))
            Validator.Validations.Add(New ValidateDateRange("ProviderStatusStartDate", "ProviderStatusStopDate", "The provider status stop date cannot occur earlier than the provider status start date."))
            Validator.Validations.Add(New ValidateDate("ServiceStartDate", "You must enter a valid service start date."))
            Validator.Validations.Add(New ValidateDate("ServiceStopDate", "You must enter a valid service stop date."))
            Validator.Validations.Add(New ValidateDateRange("ServiceStartDate", "ServiceStopDate", "The service stop date cannot occur earlier than the service start date."))
            Validator.Validations.Add(New ValidateDate("EffectiveDateFrom", "You must enter a valid effective start date."))
            Validator.Validations.Add(New ValidateDate("EffectiveDateTo", "You must enter a valid effective stop date."))
            Validator.Validations.Add(New ValidateDateRange("EffectiveDateFrom", "EffectiveDateTo", "The Effective stop date must be on or after the Effective start date."))
            ' ProviderID must be an integer, the name and zip code start/stop values are compared
            ' as text ranges, and a division and a program must both be chosen from their lists.
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateTextRange("ProviderNameStart", "ProviderNameStop", "The ending provider name filter must be on or after the beginning provider name filter."))
            Validator.Validations.Add(New ValidateTextRange("ZipCodeStart", "ZipCodeStop", "The ending zip code must be after the beginning zip code."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("ProgramID", "You must select a program."))
            ' Computed after every rule above is added, so the view receives client-side data for
            ' all of them.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        ''' <summary>
        ''' Shows the filter page. If the rights check throws ModelValidationException, the errors
        ''' are processed, a notice is shown, and the Error view replaces the filter page.
        ''' </summary>
        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                ' Loaded only after the rights check has passed, so a user without report rights
                ' never receives the status list.
                ViewData("ProviderStatus") = CAREDataRepository.ProviderStatuses()
                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>
        ''' Maps each posted filter field to a named parameter of srptProvider. A blank field is
        ''' sent with a fixed fallback value rather than left out, so the procedure always receives
        ''' the full parameter set.
        ''' </summary>
        Public Function DisplayReport(form As System.Web.Mvc.FormCollection) As ActionResult
            Dim params As New List(Of SqlParameter)
            ' ID filters fall back to 0 and date filters fall back to DBNull. For example, a blank
            ' ProviderID is sent as @criProviderID = 0.
            params.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            ' Text filters go through ReplaceValue, so an empty string is sent as DBNull instead
            ' of "".
            params.Add(New SqlParameter("@criProviderNameStart", ReplaceValue(FixDataType(form("ProviderNameStart"), SqlDbType.VarChar), "", DBNull.Value)))
            params.Add(New SqlParameter("@criProviderNameStop", ReplaceValue(FixDataType(form("ProviderNameStop"), SqlDbType.VarChar), "", DBNull.Value)))
            ' The status IDs travel as one NVarChar value, unlike the other ID filters, which are
            ' sent as Int.
            params.Add(New SqlParameter("@criProviderStatusID", DefaultIfEmpty(FixDataType(form("ProviderStatusIDs"), SqlDbType.NVarChar), DBNull.Value)))
            params.Add(New SqlParameter("@criProviderStatusStartDate", DefaultIfEmpty(FixDataType(form("ProviderStatusStartDate"), SqlDbType.Date), DBNull.Value)))
            params.Add(New SqlParameter("@criProviderStatusStopDate", DefaultIfEmpty(FixDataType(form("ProviderStatusStopDate"), SqlDbType.Date), DBNull.Value)))
            params.Add(New SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeID"), SqlDbType.Int), 0)))
            params.Add(New SqlParameter("@criZipCodeStart", ReplaceValue(FixDataType(form("ZipCodeStart"), SqlDbType.VarChar), "", DBNull.Value)))
            params.Add(New SqlParameter("@criZipCodeStop", ReplaceValue(FixDataType(form("ZipCodeStop"), SqlDbType.VarChar), "", DBNull.Value)))
            params.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            params.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            ' Yes/no flags fall back to 2 when blank. The same fallback of 2 is used for OnHold,
            ' Purge, SpanishSpeaking, DirectDeposit, AgencyOwnedCenter and the Denied field.
            params.Add(New SqlParameter("@criOnHold", DefaultIfEmpty(FixDataType(form("OnHold"), SqlDbType.TinyInt), 2)))
            params.Add(New SqlParameter("@criPurge", DefaultIfEmpty(FixDataType(form("Purge"), SqlDbType.TinyInt), 2)))
            params.Add(New SqlParameter("@criSpanishSpeaking", DefaultIfEmpty(FixDataType(form("SpanishSpeaking"), SqlDbType.TinyInt), 2)))
            params.Add(New SqlParameter("@criDirectDeposit", DefaultIfEmpty(FixDataType(form("DirectDeposit"), SqlDbType.TinyInt), 2)))
            params.Add(New SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.TinyInt), 2)))
            ' Form field names do not always match parameter names: Address feeds
            ' @criUseMainAddress with a fallback of 1, and Denied feeds @criInactive.
            params.Add(New SqlParameter("@criUseMainAddress", DefaultIfEmpty(FixDataType(form("Address"), SqlDbType.TinyInt), 1)))
            ' SortBy and ReportFormat both fall back to 1 when blank.
            params.Add(New SqlParameter("@criSortBy", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.Int), 1)))
            params.Add(New SqlParameter("@criInactive", DefaultIfEmpty(FixDataType(form("Denied"), SqlDbType.Int), 2)))
            params.Add(New SqlParameter("@criFamilySpecialistID", DefaultIfEmpty(FixDataType(form("FamilySpecialistID"), SqlDbType.Int), 0)))
            params.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            params.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            params.Add(New SqlParameter("@criZipCodeGroupID", DefaultIfEmpty(FixDataType(form("ZipCodeGroupID"), SqlDbType.Int), 0)))
            params.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            params.Add(New SqlParameter("@criEffectiveDateFrom", DefaultIfEmpty(FixDataType(form("EffectiveDateFrom"), SqlDbType.Date), DBNull.Value)))
            params.Add(New SqlParameter("@criEffectiveDateTo", DefaultIfEmpty(FixDataType(form("EffectiveDateTo"), SqlDbType.Date), DBNull.Value)))
            params.Add(New SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(form("ReportFormat"), SqlDbType.Int), 1)))
            params.Add(New SqlParameter("@criProviderLanguageID", DefaultIfEmpty(FixDataType(form("ProviderLanguageID"), SqlDbType.Int), 0)))
            params.Add(New SqlParameter("@criServiceStartDate", DefaultIfEmpty(FixDataType(form("ServiceStartDate"), SqlDbType.Date), DBNull.Value)))
            params.Add(New SqlParameter("@criServiceStopDate", DefaultIfEmpty(FixDataType(form("ServiceStopDate"), SqlDbType.Date), DBNull.Value)))
            params.Add(New SqlParameter("@criProviderSpecialistID", DefaultIfEmpty(FixDataType(form("ProviderSpecialistID"), SqlDbType.Int), 0)))
            params.Add(New SqlParameter("@criPaymentTechnicianID", DefaultIfEmpty(FixDataType(form("PaymentTechnicianID"), SqlDbType.Int), 0)))
            params.Add(New SqlParameter("@criAccreditationStatusID", DefaultIfEmpty(FixDataType(form("AccreditationStatusID"), SqlDbType.Int), 0)))
            params.Add(New SqlParameter("@criQRISParticipationStatusID", DefaultIfEmpty(FixDataType(form("QRISParticipationStatusID"), SqlDbType.Int), 0)))

            ' ShowCriteria is read as a checkbox value and kept in a separate list assigned to
            ' AdditionalParameters, apart from the stored procedure parameters.
            Dim additionalParams As New List(Of SqlParameter)
            additionalParams.Add(New SqlParameter("_ShowCriteria", GetCheckboxValue(form("ShowCriteria"))))
            ' A ReportFormat of 2 selects the mailing label layout; any other value selects the
            ' standard provider report. The same srptProvider procedure and parameters are used
            ' for both layouts.
            If form("ReportFormat") = 2 Then
                Report = New MailingLabelReport_Provider()
            Else
                Report = New ProviderReport()
            End If
            ' The raw posted form is kept as CriteriaData alongside the typed parameters.
            CriteriaData = form
            StoredProcedureName = "srptProvider"
            Parameters = params.ToArray()
            AdditionalParameters = additionalParams.ToArray()
            FileName = "ProviderReport"
            Timeout = 3600 'set timeout value for this report
            RunOnReportServer = True

            'This code is used for excel export
            If form("isExcelExport") IsNot Nothing Then
                ' Only the first comma-separated part of isExcelExport is used. For example, "2,1"
                ' yields format 2.
                Dim asSource = form("isExcelExport").ToString.Split(",")  'Get export format, export type as source data might be used. 
                ' Formats 1 and 2 both pass that number to Preview as an export and differ only in
                ' the third argument, which is True for 1 and False for 2.
                If asSource(0) = 1 Then
                    'excel export
                    Return Preview(True, CInt(asSource(0)), True)
                ElseIf asSource(0) = 2 Then
                    Return Preview(True, CInt(asSource(0)), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If

            ' Reached only when isExcelExport is present but its first part is neither 1 nor 2, in
            ' which case no result is returned.
            Return Nothing

        End Function

    End Class
End Namespace
