' Builds the search page for the SSA monthly child care report and turns its posted criteria into
' stored procedure parameters for the ReportController base class. Before each action,
' OnActionExecuting registers field-level validation rules and hands their client-side form to the
' view. Index fills the dropdown lists the search page needs. DisplayReport and ExportReport each
' read the posted form, convert every field into an SqlParameter with a fallback for blank input,
' store the parameters, report object and run settings on inherited properties, and then call
' Preview. GetSchoolTracks returns the school track choices for one school as JSON.
Imports CAREData
Imports CAREData.Enums
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Linq
Imports System.Web
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers

    ''' <summary>
    ''' Shared state lives in inherited properties: Validator, Report, Parameters,
    ''' AdditionalParameters, StoredProcedureName, CriteriaData, FileName, Timeout and
    ''' RunOnReportServer. Each report action assigns all of them before its call to Preview, and a
    ''' new report action should keep that order.
    ''' </summary>
    Public Class SSAMonthlyChildCareReportController : Inherits ReportController

        ''' <summary>
        ''' Runs before every action of this controller, so each request registers the same rule
        ''' list. A rule added here applies whichever action is then invoked.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            ' The base implementation runs first, so its per-request setup is in place before the
            ' settings made here.
            MyBase.OnActionExecuting(filterContext)

            ' ObjectName is assigned before SetSecurityInformation is called. Keep the assignment
            ' ahead of that call if either line moves.
            ObjectName = "SSAMonthlyChildCareReport"
            SetSecurityInformation()

            '----------------------------------------------------------------------------------------------
            ' value is required
            '----------------------------------------------------------------------------------------------
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))

            '----------------------------------------------------------------------------------------------
            ' check for integer
            '----------------------------------------------------------------------------------------------
            Validator.Validations.Add(New ValidateInteger("SSAMonthlyChildCareID", "A valid SSAMonthlyChildCare ID is required."))
            ' Each rule is keyed by a form field name given as a string. The string must match the
            ' name the view posts, or the rule will not see the value.
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))

            '----------------------------------------------------------------------------------------------
            ' check for a valid date
            '----------------------------------------------------------------------------------------------
            Validator.Validations.Add(New ValidateDate("SSAMonthlyChildCareStatusFrom", "A valid SSAMonthlyChildCare status start date is required."))
            ' Each date pair follows the same three-rule pattern: a date check on the start field,
            ' a date check on the stop field, and then a ValidateDateRange that compares the two
            ' by name. These status field names are the ones ExportReport reads. DisplayReport
            ' reads FamilyStatusFrom and FamilyStatusTo instead.
            Validator.Validations.Add(New ValidateDate("SSAMonthlyChildCareStatusTo", "A valid SSAMonthlyChildCare status stop date is required."))
            ' The range rule takes the start field first and the stop field second. Swapping the
            ' two names would reverse the comparison that its message describes.
            Validator.Validations.Add(New ValidateDateRange("SSAMonthlyChildCareStatusFrom", "SSAMonthlyChildCareStatusTo", "The SSAMonthlyChildCare status stop date cannot occur earlier than the SSAMonthlyChildCare status start date."))
            ' The fee effective pair is read by both report actions as
            ' @criCurrentFeeEffectiveDateFrom and @criCurrentFeeEffectiveDateTo, with DBNull.Value
            ' sent when the field is blank.
            Validator.Validations.Add(New ValidateDate("CurrentFeeEffectiveDateFrom", "A valid beginning SSAMonthlyChildCare fee effective date is required."))
            Validator.Validations.Add(New ValidateDate("CurrentFeeEffectiveDateTo", "A valid ending SSAMonthlyChildCare fee effective date is required."))
            Validator.Validations.Add(New ValidateDateRange("CurrentFeeEffectiveDateFrom", "CurrentFeeEffectiveDateTo", "The ending SSAMonthlyChildCare fee effective date cannot occur earlier than the beginning SSAMonthlyChildCare fee effective date."))
            ' Need status uses StartDate and StopDate rather than From and To. Both report actions
            ' read these same names.
            Validator.Validations.Add(New ValidateDate("NeedStatusStartDate", "A valid need status start date is required."))
            Validator.Validations.Add(New ValidateDate("NeedStatusStopDate", "A valid need status stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("NeedStatusStartDate", "NeedStatusStopDate", "The need status stop date cannot occur earlier than the need status start date."))
            ' The cash aid, ineligibility, first served, termination and certification pairs use
            ' the wording "on or after", so by their messages an equal start and stop is allowed.
            Validator.Validations.Add(New ValidateDate("CashAidTermDateFrom", "A valid cash aid term start date is required."))
            Validator.Validations.Add(New ValidateDate("CashAidTermDateTo", "A valid cash aid term stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("CashAidTermDateFrom", "CashAidTermDateTo", "The ending cash aid term date must be on or after the beginning cash aid term date."))
            Validator.Validations.Add(New ValidateDate("IneligibilityDateFrom", "A valid ineligibility start date is required."))
            Validator.Validations.Add(New ValidateDate("IneligibilityDateTo", "A valid ineligibility stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("IneligibilityDateFrom", "IneligibilityDateTo", "The ending ineligibility date must be on or after the beginning ineligibility date."))
            ' First served bounds map to @criFirstServedFrom and @criFirstServedTo in both report
            ' actions.
            Validator.Validations.Add(New ValidateDate("FirstServedFrom", "A valid first served start date is required."))
            Validator.Validations.Add(New ValidateDate("FirstServedTo", "A valid first served stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("FirstServedFrom", "FirstServedTo", "The ending first served date must be on or after the beginning first served date."))
            ' Termination bounds with these names are read only by ExportReport. DisplayReport
            ' sends family termination dates from FamilyTermFrom and FamilyTermTo.
            Validator.Validations.Add(New ValidateDate("SSAMonthlyChildCareTermFrom", "A valid SSAMonthlyChildCare termination start date is required."))
            Validator.Validations.Add(New ValidateDate("SSAMonthlyChildCareTermTo", "A valid SSAMonthlyChildCare termination stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("SSAMonthlyChildCareTermFrom", "SSAMonthlyChildCareTermTo", "The ending SSAMonthlyChildCare termination date must be on or after the beginning SSAMonthlyChildCare termination date."))
            ' Certification has two independent pairs: one bounds the certification start date and
            ' one bounds the certification stop date. The report actions send them as
            ' @criCertStartFrom/To and @criCertStopFrom/To.
            Validator.Validations.Add(New ValidateDate("CertStartDateFrom", "A valid beginning certification start date is required."))
            Validator.Validations.Add(New ValidateDate("CertStartDateTo", "A valid ending certification start date is required."))
            Validator.Validations.Add(New ValidateDateRange("CertStartDateFrom", "CertStartDateTo", "The ending certification start date must be on or after the beginning certification start date."))
            Validator.Validations.Add(New ValidateDate("CertStopDateFrom", "A valid beginning certification stop date is required."))
            Validator.Validations.Add(New ValidateDate("CertStopDateTo", "A valid ending certification stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("CertStopDateFrom", "CertStopDateTo", "The ending certification stop date must be on or after the beginning certification stop date."))

            '----------------------------------------------------------------------------------------------
            ' check for a valid numeric
            '----------------------------------------------------------------------------------------------
            Validator.Validations.Add(New ValidateNumeric("IncomeTotalFrom", "The beginning income total must be a numeric value."))
            ' Income uses ValidateNumeric on both ends, so fractional amounts pass. Both report
            ' actions send these values as Decimal and fall back to 0 when the field is blank.
            Validator.Validations.Add(New ValidateNumeric("IncomeTotalTo", "The ending income total must be a numeric value."))
            Validator.Validations.Add(New ValidateNumericRange("IncomeTotalFrom", "IncomeTotalTo", "The ending income total must be greater than or equal to the beginning income total."))
            ' Size and rank must be integers, but their ordering is checked with
            ' ValidateNumericRange, the same rule used for the decimal pairs. For example,
            ' RankFrom 10 with RankTo 5 fails the range rule and shows the rank message.
            Validator.Validations.Add(New ValidateInteger("SizeFrom", "The beginning SSAMonthlyChildCare size must be an integer value."))
            Validator.Validations.Add(New ValidateInteger("SizeTo", "The ending SSAMonthlyChildCare size must be an integer value."))
            Validator.Validations.Add(New ValidateNumericRange("SizeFrom", "SizeTo", "The ending SSAMonthlyChildCare size must be greater than or equal to the beginning SSAMonthlyChildCare size."))
            Validator.Validations.Add(New ValidateInteger("RankFrom", "The beginning rank must be an integer value."))
            Validator.Validations.Add(New ValidateInteger("RankTo", "The ending rank must be an integer value."))
            Validator.Validations.Add(New ValidateNumericRange("RankFrom", "RankTo", "The ending rank must be greater than or equal to the beginning rank."))
            ' Percentile, like income, may hold a fraction and is sent as Decimal by both report
            ' actions.
            Validator.Validations.Add(New ValidateNumeric("PercentileFrom", "The beginning percentile must be a numeric value."))
            Validator.Validations.Add(New ValidateNumeric("PercentileTo", "The ending percentile must be a numeric value."))
            Validator.Validations.Add(New ValidateNumericRange("PercentileFrom", "PercentileTo", "The ending percentile must be greater than or equal to the beginning percentile."))

            '----------------------------------------------------------------------------------------------
            ' check for a valid string
            '----------------------------------------------------------------------------------------------
            Validator.Validations.Add(New ValidateTextRange("ZipCodeFrom", "ZipCodeTo", "The ending zip code must be after the beginning zip code."))
            ' The zip code rule just above compares the two bounds as text. The five-character
            ' widening in DisplayReport is applied to a local copy, not to the form field this
            ' rule reads. The child LOA start and stop pairs that follow use the same date, date,
            ' range pattern.
            Validator.Validations.Add(New ValidateDate("ChildLOAStartFrom", "A valid beginning child LOA start date is required."))
            Validator.Validations.Add(New ValidateDate("ChildLOAStartTo", "A valid ending child LOA start date is required."))
            Validator.Validations.Add(New ValidateDateRange("ChildLOAStartFrom", "ChildLOAStartTo", "The ending child LOA start date must be on or after the beginning child LOA start date."))
            Validator.Validations.Add(New ValidateDate("ChildLOAStopFrom", "A valid beginning child LOA stop date is required."))
            Validator.Validations.Add(New ValidateDate("ChildLOAStopTo", "A valid ending child LOA stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("ChildLOAStopFrom", "ChildLOAStopTo", "The ending child LOA stop date must be on or after the beginning child LOA stop date."))

            '----------------------------------------------------------------------------------------------
            ' check for a valid date
            '----------------------------------------------------------------------------------------------
            Validator.Validations.Add(New ValidateDate("ChildStatusFrom", "A valid child status start date is required."))
            ' The child status pair reaches both report actions as @criChildStatusFrom and
            ' @criChildStatusTo.
            Validator.Validations.Add(New ValidateDate("ChildStatusTo", "A valid child status stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("ChildStatusFrom", "ChildStatusTo", "The child status stop date must be on or after child status start date."))
            ' Child termination bounds are sent as @criChildTermFrom and @criChildTermTo, next to
            ' the remapped @criChildTermShow filter.
            Validator.Validations.Add(New ValidateDate("ChildTermFrom", "A valid child termination start date is required."))
            Validator.Validations.Add(New ValidateDate("ChildTermTo", "A valid child termination stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("ChildTermFrom", "ChildTermTo", "The ending child termination date must be on or after the beginning child termination date."))
            ' The schedule fields are posted as ScheduleEffectiveDateFrom/To but sent to the
            ' procedure as @criScheduleDateFrom/To.
            Validator.Validations.Add(New ValidateDate("ScheduleEffectiveDateFrom", "A valid schedule effective start date is required."))
            Validator.Validations.Add(New ValidateDate("ScheduleEffectiveDateTo", "A valid schedule effective stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("ScheduleEffectiveDateFrom", "ScheduleEffectiveDateTo", "The schedule effective stop date cannot occur earlier than the schedule effective start date."))

            '----------------------------------------------------------------------------------------------
            ' check for a valid numeric
            '----------------------------------------------------------------------------------------------
            Validator.Validations.Add(New ValidateNumeric("ChildAgeFrom", "The beginning child age must be a numeric value."))
            ' Child age is numeric, so fractional ages pass. Unlike income or rank, a blank age is
            ' sent as DBNull.Value rather than 0.
            Validator.Validations.Add(New ValidateNumeric("ChildAgeTo", "The ending child age must be a numeric value."))
            Validator.Validations.Add(New ValidateNumericRange("ChildAgeFrom", "ChildAgeTo", "The ending child age must be greater than or equal to the beginning child age."))

            ' This runs after every Add above, so the view receives the complete rule set. A rule
            ' registered after this line would be missing from what the view gets.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        ''' <summary>
        ''' Serves the empty search form. The security check sits inside the Try, so a
        ''' ModelValidationException raised by it or by any later step becomes a notice and the
        ''' Error view.
        ''' </summary>
        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()

                ' The keys are the numbers the form posts back: 0, 1 and 2 for the two termination
                ' filters, and 1 and 2 for the address choice. The report actions remap the
                ' termination keys before sending them.
                Dim termed As New Dictionary(Of Integer, String)
                Dim childTerm As New Dictionary(Of Integer, String)
                Dim useMailingAddress As New Dictionary(Of Integer, String)
                termed.Add(0, "All Families")
                termed.Add(1, "No Term Date Entered")
                termed.Add(2, "Terminated Families")
                childTerm.Add(0, "All Children")
                childTerm.Add(1, "No Term Date Entered")
                childTerm.Add(2, "Terminated Children")
                useMailingAddress.Add(1, "Main")
                useMailingAddress.Add(2, "Mailing")

                ' The family filter preselects 0 ("All Families"), the child filter has no
                ' selected value, and the address list preselects 1. ExportReport reads the family
                ' filter under this same name, SSAMonthlyChildCareTermShow. DisplayReport reads
                ' FamilyTermShow.
                ViewData("SSAMonthlyChildCareTermShow") = New SelectList(termed.ToArray, "Key", "Value", 0)
                ViewData("ChildSearchTermShow") = New SelectList(childTerm.ToArray, "Key", "Value", Nothing)
                ' Preselecting 1 matches the fallback of 1 that both report actions apply to
                ' @criUseMainAddress when the field is blank.
                ViewData("UseMainAddress") = New SelectList(useMailingAddress.ToArray, "Key", "Value", 1)
                ' The school track list starts empty. GetSchoolTracks supplies the choices for one
                ' school, and the Dropdown class holds this list's element type.
                ViewData("SchoolTracks") = New List(Of Dropdown)()
                ' The program list is a multi-select. DisplayReport reads its posted selections
                ' from the ProgramIDs field as text.
                ViewData("Programs") = CAREDataRepository.Programs_MultiSelect()
                Return View()
            Catch ex As ModelValidationException
                ' The repository is passed with the exception to ProcessValidationErrors. The
                ' exception message is then shown as a notice before the Error view is returned.
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function


#Region "Reports"

        ''' <summary>
        ''' Builds the parameter set for the on-screen report or the spreadsheet export. Each form
        ''' field goes through FixDataType with its SQL type and then DefaultIfEmpty with a
        ''' fallback. That fallback is 0 for IDs, flags, income, rank, size and percentile, and
        ''' DBNull.Value for dates and child age.
        ''' </summary>
        Function DisplayReport(ByVal form As System.Web.Mvc.FormCollection) As ActionResult
            ' The first list becomes Parameters for srptSSAMonthlyChildCare. The second becomes
            ' AdditionalParameters and carries only the two display switches.
            Dim SSAMonthlyChildCareSearchCriteria As New List(Of SqlClient.SqlParameter)
            Dim ChildSearchCriteria As New List(Of SqlClient.SqlParameter)
            Dim zipcodeTo As String = form("ZipCodeTo")
            ' A five-character upper zip code is widened to cover every ZIP+4 under it. For
            ' example, "92101" becomes "921019999", so a nine-digit value such as "921010042"
            ' still falls at or below the bound in a text comparison. Values of any other length
            ' are left as typed.
            zipcodeTo = If(zipcodeTo.ToString.Length = 5, zipcodeTo & "9999", zipcodeTo)
            ' DivisionID is the one field the validator requires, and it falls back to 0 like the
            ' other IDs.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criFamilyStatusID", DefaultIfEmpty(FixDataType(form("FamilyStatusID"), SqlDbType.Int), 0)))
            ' In this action the family status dates come from FamilyStatusFrom and
            ' FamilyStatusTo. Blank dates become DBNull.Value rather than 0.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criFamilyStatusFrom", DefaultIfEmpty(FixDataType(form("FamilyStatusFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criFamilyStatusTo", DefaultIfEmpty(FixDataType(form("FamilyStatusTo"), SqlDbType.Date), DBNull.Value)))
            ' The form field FamilyEthnicityID feeds @criEthnicityID. The child's ethnicity goes
            ' separately to @criChildEthnicityID further down.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criEthnicityID", DefaultIfEmpty(FixDataType(form("FamilyEthnicityID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criNativeLanguageID", DefaultIfEmpty(FixDataType(form("NativeLanguageID"), SqlDbType.Int), 0)))
            ' Yes/no style filters such as Spanish, SingleParent and TANF are sent as Int with a
            ' fallback of 0 when blank.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSpanish", DefaultIfEmpty(FixDataType(form("Spanish"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSingleParent", DefaultIfEmpty(FixDataType(form("SingleParent"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criNeedStatusID", DefaultIfEmpty(FixDataType(form("NeedStatusID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criNeedStatusStartDate", DefaultIfEmpty(FixDataType(form("NeedStatusStartDate"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criNeedStatusStopDate", DefaultIfEmpty(FixDataType(form("NeedStatusStopDate"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criEligibilityID", DefaultIfEmpty(FixDataType(form("EligibilityID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criTANF", DefaultIfEmpty(FixDataType(form("TANF"), SqlDbType.Int), 0)))
            ' The zip bounds use ReplaceValue with "" and DBNull.Value instead of DefaultIfEmpty.
            ' The upper bound on the next line is the widened local copy, not the raw field.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criZipCodeFrom", ReplaceValue(FixDataType(form("ZipCodeFrom"), SqlDbType.VarChar), "", DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criZipCodeTo", ReplaceValue(zipcodeTo, "", DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCashAidTermDateFrom", DefaultIfEmpty(FixDataType(form("CashAidTermDateFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCashAidTermDateTo", DefaultIfEmpty(FixDataType(form("CashAidTermDateTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criFirstServedFrom", DefaultIfEmpty(FixDataType(form("FirstServedFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criFirstServedTo", DefaultIfEmpty(FixDataType(form("FirstServedTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCertStartFrom", DefaultIfEmpty(FixDataType(form("CertStartDateFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCertStartTo", DefaultIfEmpty(FixDataType(form("CertStartDateTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCertStopFrom", DefaultIfEmpty(FixDataType(form("CertStopDateFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCertStopTo", DefaultIfEmpty(FixDataType(form("CertStopDateTo"), SqlDbType.Date), DBNull.Value)))
            ' The family termination key is inverted before sending: 0 (All Families) becomes 2, 1
            ' (No Term Date Entered) stays 1, and 2 (Terminated Families) becomes 0.
            ' Convert.ToByte returns 0 for a missing field, which gives the All Families mapping.
            ' A number from 3 to 255 matches no case and leaves term at 0. Text that is not a byte
            ' makes Convert.ToByte throw.
            Dim term As Byte = 0
            Select Case Convert.ToByte(form("FamilyTermShow"))
                Case 0 'all families
                    term = 2
                Case 1 'no term date entered
                    term = 1
                Case 2 'terminated families
                    term = 0
            End Select
            ' The remapped number is sent, not the raw form value.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criFamilyTermShow", DefaultIfEmpty(FixDataType(term, SqlDbType.Int), 0)))
            ' Family termination dates are read from FamilyTermFrom and FamilyTermTo in this
            ' action.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criFamilyTermFrom", DefaultIfEmpty(FixDataType(form("FamilyTermFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criFamilyTermTo", DefaultIfEmpty(FixDataType(form("FamilyTermTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criIneligibilityDateFrom", DefaultIfEmpty(FixDataType(form("IneligibilityDateFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criIneligibilityDateTo", DefaultIfEmpty(FixDataType(form("IneligibilityDateTo"), SqlDbType.Date), DBNull.Value)))

            ' Income, rank, size and percentile bounds fall back to 0 when blank, so an open bound
            ' reaches the procedure as 0 rather than NULL.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criIncomeTotalFrom", DefaultIfEmpty(FixDataType(form("IncomeTotalFrom"), SqlDbType.Decimal), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criIncomeTotalTo", DefaultIfEmpty(FixDataType(form("IncomeTotalTo"), SqlDbType.Decimal), 0)))

            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criRankFrom", DefaultIfEmpty(FixDataType(form("RankFrom"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criRankTo", DefaultIfEmpty(FixDataType(form("RankTo"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSizeFrom", DefaultIfEmpty(FixDataType(form("SizeFrom"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSizeTo", DefaultIfEmpty(FixDataType(form("SizeTo"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criPercentileFrom", DefaultIfEmpty(FixDataType(form("PercentileFrom"), SqlDbType.Decimal), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criPercentileTo", DefaultIfEmpty(FixDataType(form("PercentileTo"), SqlDbType.Decimal), 0)))
            ' Fee effective bounds are dates and fall back to DBNull.Value.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCurrentFeeEffectiveDateFrom", DefaultIfEmpty(FixDataType(form("CurrentFeeEffectiveDateFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCurrentFeeEffectiveDateTo", DefaultIfEmpty(FixDataType(form("CurrentFeeEffectiveDateTo"), SqlDbType.Date), DBNull.Value)))

            ' From here on the criteria describe the child, the program and the provider
            ' placement, not the family.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
            ' ProgramIDs comes from the multi-select list and is sent as NVarChar. The
            ' FormCollection indexer joins repeated values with commas, so several selected
            ' programs arrive as one text value such as "3,7". ExportReport sends a single integer
            ' ProgramID under the same parameter name instead.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramIDs"), SqlDbType.NVarChar), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            ' The special needs, exceptional needs and severely handicapped flags are Int filters
            ' with a 0 fallback.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSpecialNeeds", DefaultIfEmpty(FixDataType(form("SpecialNeeds"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criExceptionalNeeds", DefaultIfEmpty(FixDataType(form("ExceptionalNeeds"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSeverelyHandicapped", DefaultIfEmpty(FixDataType(form("SeverelyHandicapped"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildStatusID", DefaultIfEmpty(FixDataType(form("ChildStatusID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildStatusFrom", DefaultIfEmpty(FixDataType(form("ChildStatusFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildStatusTo", DefaultIfEmpty(FixDataType(form("ChildStatusTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criProtectiveServices", DefaultIfEmpty(FixDataType(form("ProtectiveServices"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.Int), 0)))
            ' Child age falls back to DBNull.Value, unlike the other numeric bounds, so an empty
            ' age bound reaches the procedure as NULL.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildAgeFrom", DefaultIfEmpty(FixDataType(form("ChildAgeFrom"), SqlDbType.Decimal), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildAgeTo", DefaultIfEmpty(FixDataType(form("ChildAgeTo"), SqlDbType.Decimal), DBNull.Value)))
            ' The child key gets the same inversion as the family key: 0 (All Children) becomes 2,
            ' 1 stays 1, and 2 (Terminated Children) becomes 0. A missing field converts to 0 and
            ' so becomes 2.
            Dim childTerm As Byte = 0
            Select Case Convert.ToByte(form("ChildTermShow"))
                Case 0 'all children
                    childTerm = 2
                Case 1 'no term date entered
                    childTerm = 1
                Case 2 'terminated children
                    childTerm = 0
            End Select
            ' The remapped childTerm value is sent, not the posted key.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildTermShow", DefaultIfEmpty(FixDataType(childTerm, SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildTermFrom", DefaultIfEmpty(FixDataType(form("ChildTermFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildTermTo", DefaultIfEmpty(FixDataType(form("ChildTermTo"), SqlDbType.Date), DBNull.Value)))
            ' The child LOA start and stop ranges are four separate date bounds, each falling back
            ' to DBNull.Value.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildLOAStartFrom", DefaultIfEmpty(FixDataType(form("ChildLOAStartFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildLOAStartTo", DefaultIfEmpty(FixDataType(form("ChildLOAStartTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildLOAStopFrom", DefaultIfEmpty(FixDataType(form("ChildLOAStopFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildLOAStopTo", DefaultIfEmpty(FixDataType(form("ChildLOAStopTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildEthnicityID", DefaultIfEmpty(FixDataType(form("ChildEthnicityID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildRaceID", DefaultIfEmpty(FixDataType(form("ChildRaceID"), SqlDbType.Int), 0)))
            ' School and school track IDs come from the school dropdown and the track list that
            ' GetSchoolTracks fills. A track value of "0" is that list's blank entry and matches
            ' the 0 fallback.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSchoolID", DefaultIfEmpty(FixDataType(form("SchoolID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSchoolTrackID", DefaultIfEmpty(FixDataType(form("SchoolTrackID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            ' The form's ScheduleEffectiveDate fields map to the shorter @criScheduleDate
            ' parameter names.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criScheduleDateFrom", DefaultIfEmpty(FixDataType(form("ScheduleEffectiveDateFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criScheduleDateTo", DefaultIfEmpty(FixDataType(form("ScheduleEffectiveDateTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))

            ' The fallback of 1 matches the "Main" choice that Index preselects.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criUseMainAddress", DefaultIfEmpty(FixDataType(form("UseMainAddress"), SqlDbType.Int), 1)))

            ' @criExport is 1 whenever the isExcelExport field is present at all, whatever its
            ' value, and 0 otherwise.
            If form("isExcelExport") IsNot Nothing Then
                SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criExport", 1))
            Else
                SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criExport", 0))
            End If

            ' The on-screen report always turns both the children and schedules sections on. These
            ' two values go into AdditionalParameters and, unlike the procedure parameters, have
            ' no @ prefix.
            ChildSearchCriteria.Add(New SqlClient.SqlParameter("_ShowChildren", True))
            ChildSearchCriteria.Add(New SqlClient.SqlParameter("_ShowSchedules", True))

            ' The report object and every inherited setting are assigned before Preview runs
            ' below.
            Report = New SSAMonthlyChildCareReport

            ' ToArray copies the built lists into the arrays the base class holds, so later
            ' changes to the local lists would not reach them.
            Parameters = SSAMonthlyChildCareSearchCriteria.ToArray
            AdditionalParameters = ChildSearchCriteria.ToArray
            ' DisplayReport and ExportReport call the same procedure name with different parameter
            ' sets. This action sends @criFamilyID and @criExport, while ExportReport sends
            ' @criSSAMonthlyChildCareID, @criSortBy and @criReportFormat. A change to the
            ' procedure's parameters needs checking against both lists.
            StoredProcedureName = "srptSSAMonthlyChildCare"

            ' The whole posted form is kept as CriteriaData alongside the typed parameters.
            CriteriaData = form

            FileName = "SSAMonthlyChildCareReport"
            ' Timeout is 5600 here, against 3600 in ExportReport.
            Timeout = 5600
            RunOnReportServer = True
            ' isExcelExport may carry comma-separated values, and only the first is used. A first
            ' value of "1" calls Preview with True as the third argument, and "2" calls it with
            ' False. Both pass that first value through as the second argument.
            If form("isExcelExport") IsNot Nothing Then
                Dim Args = form("isExcelExport").ToString().Split(",")
                ' Args(0) is a string compared with an Integer, so VB converts the string for the
                ' comparison. Text that cannot convert makes the comparison throw.
                If Args(0) = 1 Then
                    Return Preview(True, Args(0), True)
                ElseIf Args(0) = 2 Then
                    Return Preview(True, Args(0), False)
                End If
            Else
                ' Without the isExcelExport field, Preview is called with no arguments.
                Return Preview()
            End If
        End Function

        Function ExportReport(ByVal form As System.Web.Mvc.FormCollection) As ActionResult

            Dim SSAMonthlyChildCareSearchCriteria As New List(Of SqlClient.SqlParameter)
            Dim ChildSearchCriteria As New List(Of SqlClient.SqlParameter)

            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            ' @criSSAMonthlyChildCareID reads the field that OnActionExecuting validates as an
            ' integer.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSSAMonthlyChildCareID", DefaultIfEmpty(FixDataType(form("SSAMonthlyChildCareID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSSAMonthlyChildCareStatusID", DefaultIfEmpty(FixDataType(form("SSAMonthlyChildCareStatusID"), SqlDbType.Int), 0)))
            ' Status dates here come from the SSAMonthlyChildCareStatus fields named in the
            ' validator.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSSAMonthlyChildCareStatusFrom", DefaultIfEmpty(FixDataType(form("SSAMonthlyChildCareStatusFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSSAMonthlyChildCareStatusTo", DefaultIfEmpty(FixDataType(form("SSAMonthlyChildCareStatusTo"), SqlDbType.Date), DBNull.Value)))
            ' This action reads EthnicityID, whereas DisplayReport reads FamilyEthnicityID for the
            ' same @criEthnicityID parameter.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criEthnicityID", DefaultIfEmpty(FixDataType(form("EthnicityID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criNativeLanguageID", DefaultIfEmpty(FixDataType(form("NativeLanguageID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSpanish", DefaultIfEmpty(FixDataType(form("Spanish"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSingleParent", DefaultIfEmpty(FixDataType(form("SingleParent"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criNeedStatusID", DefaultIfEmpty(FixDataType(form("NeedStatusID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criNeedStatusStartDate", DefaultIfEmpty(FixDataType(form("NeedStatusStartDate"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criNeedStatusStopDate", DefaultIfEmpty(FixDataType(form("NeedStatusStopDate"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criEligibilityID", DefaultIfEmpty(FixDataType(form("EligibilityID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criTANF", DefaultIfEmpty(FixDataType(form("TANF"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criZipCodeFrom", ReplaceValue(FixDataType(form("ZipCodeFrom"), SqlDbType.VarChar), "", DBNull.Value)))
            ' Unlike DisplayReport, the upper zip code is passed as typed, so "92101" stays five
            ' characters.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criZipCodeTo", ReplaceValue(FixDataType(form("ZipCodeTo"), SqlDbType.VarChar), "", DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCashAidTermDateFrom", DefaultIfEmpty(FixDataType(form("CashAidTermDateFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCashAidTermDateTo", DefaultIfEmpty(FixDataType(form("CashAidTermDateTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criFirstServedFrom", DefaultIfEmpty(FixDataType(form("FirstServedFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criFirstServedTo", DefaultIfEmpty(FixDataType(form("FirstServedTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCertStartFrom", DefaultIfEmpty(FixDataType(form("CertStartDateFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCertStartTo", DefaultIfEmpty(FixDataType(form("CertStartDateTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCertStopFrom", DefaultIfEmpty(FixDataType(form("CertStopDateFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCertStopTo", DefaultIfEmpty(FixDataType(form("CertStopDateTo"), SqlDbType.Date), DBNull.Value)))
            Dim term As Byte = 0
            ' Reads SSAMonthlyChildCareTermShow, the name Index binds its family termination list
            ' to. It applies the same inversion: 0 becomes 2, 1 stays 1, 2 becomes 0, and a
            ' missing field converts to 0.
            Select Case Convert.ToByte(form("SSAMonthlyChildCareTermShow"))
                Case 0 'all famlilies 
                    term = 2
                Case 1 'no term date entered
                    term = 1
                Case 2 'terminated families
                    term = 0
            End Select
            ' The parameter name here is @criSSAMonthlyChildCareTermShow, not the
            ' @criFamilyTermShow used by DisplayReport.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSSAMonthlyChildCareTermShow", DefaultIfEmpty(FixDataType(term, SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSSAMonthlyChildCareTermFrom", DefaultIfEmpty(FixDataType(form("SSAMonthlyChildCareTermFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSSAMonthlyChildCareTermTo", DefaultIfEmpty(FixDataType(form("SSAMonthlyChildCareTermTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criIneligibilityDateFrom", DefaultIfEmpty(FixDataType(form("IneligibilityDateFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criIneligibilityDateTo", DefaultIfEmpty(FixDataType(form("IneligibilityDateTo"), SqlDbType.Date), DBNull.Value)))

            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criIncomeTotalFrom", DefaultIfEmpty(FixDataType(form("IncomeTotalFrom"), SqlDbType.Decimal), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criIncomeTotalTo", DefaultIfEmpty(FixDataType(form("IncomeTotalTo"), SqlDbType.Decimal), 0)))

            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criRankFrom", DefaultIfEmpty(FixDataType(form("RankFrom"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criRankTo", DefaultIfEmpty(FixDataType(form("RankTo"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSizeFrom", DefaultIfEmpty(FixDataType(form("SizeFrom"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSizeTo", DefaultIfEmpty(FixDataType(form("SizeTo"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criPercentileFrom", DefaultIfEmpty(FixDataType(form("PercentileFrom"), SqlDbType.Decimal), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criPercentileTo", DefaultIfEmpty(FixDataType(form("PercentileTo"), SqlDbType.Decimal), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCurrentFeeEffectiveDateFrom", DefaultIfEmpty(FixDataType(form("CurrentFeeEffectiveDateFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criCurrentFeeEffectiveDateTo", DefaultIfEmpty(FixDataType(form("CurrentFeeEffectiveDateTo"), SqlDbType.Date), DBNull.Value)))

            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
            ' ProgramID here is a single integer with a 0 fallback, not the comma-joined text
            ' DisplayReport sends.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))

            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSpecialNeeds", DefaultIfEmpty(FixDataType(form("SpecialNeeds"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criExceptionalNeeds", DefaultIfEmpty(FixDataType(form("ExceptionalNeeds"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSeverelyHandicapped", DefaultIfEmpty(FixDataType(form("SeverelyHandicapped"), SqlDbType.Int), 0)))

            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildStatusID", DefaultIfEmpty(FixDataType(form("ChildStatusID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildStatusFrom", DefaultIfEmpty(FixDataType(form("ChildStatusFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildStatusTo", DefaultIfEmpty(FixDataType(form("ChildStatusTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criProtectiveServices", DefaultIfEmpty(FixDataType(form("ProtectiveServices"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildAgeFrom", DefaultIfEmpty(FixDataType(form("ChildAgeFrom"), SqlDbType.Decimal), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildAgeTo", DefaultIfEmpty(FixDataType(form("ChildAgeTo"), SqlDbType.Decimal), DBNull.Value)))
            ' Child termination remapping is identical to DisplayReport, so the two copies must
            ' stay in step.
            Dim childTerm As Byte = 0
            Select Case Convert.ToByte(form("ChildTermShow"))
                Case 0 'all children
                    childTerm = 2
                Case 1 'no term date entered
                    childTerm = 1
                Case 2 'terminated children
                    childTerm = 0
            End Select

            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildTermShow", DefaultIfEmpty(FixDataType(childTerm, SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildTermFrom", DefaultIfEmpty(FixDataType(form("ChildTermFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildTermTo", DefaultIfEmpty(FixDataType(form("ChildTermTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildLOAStartFrom", DefaultIfEmpty(FixDataType(form("ChildLOAStartFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildLOAStartTo", DefaultIfEmpty(FixDataType(form("ChildLOAStartTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildLOAStopFrom", DefaultIfEmpty(FixDataType(form("ChildLOAStopFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildLOAStopTo", DefaultIfEmpty(FixDataType(form("ChildLOAStopTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildEthnicityID", DefaultIfEmpty(FixDataType(form("ChildEthnicityID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criChildRaceID", DefaultIfEmpty(FixDataType(form("ChildRaceID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSchoolID", DefaultIfEmpty(FixDataType(form("SchoolID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSchoolTrackID", DefaultIfEmpty(FixDataType(form("SchoolTrackID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criScheduleDateFrom", DefaultIfEmpty(FixDataType(form("ScheduleEffectiveDateFrom"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criScheduleDateTo", DefaultIfEmpty(FixDataType(form("ScheduleEffectiveDateTo"), SqlDbType.Date), DBNull.Value)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))

            ' GetCheckboxValue turns the SortByRank checkbox into the sort parameter. No
            ' DefaultIfEmpty fallback is applied.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criSortBy", GetCheckboxValue(form("SortByRank"))))
            ' ReportFormat falls back to 1 when blank.
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(form("ReportFormat"), SqlDbType.Int), 1)))
            SSAMonthlyChildCareSearchCriteria.Add(New SqlClient.SqlParameter("@criUseMainAddress", DefaultIfEmpty(FixDataType(form("UseMainAddress"), SqlDbType.Int), 1)))


            ' The children and schedules sections follow the user's checkboxes here, unlike
            ' DisplayReport, which always turns both on.
            ChildSearchCriteria.Add(New SqlClient.SqlParameter("_ShowChildren", GetCheckboxValue(form("ShowChildren"))))
            ChildSearchCriteria.Add(New SqlClient.SqlParameter("_ShowSchedules", GetCheckboxValue(form("ShowSchedules"))))

            Parameters = SSAMonthlyChildCareSearchCriteria.ToArray
            AdditionalParameters = ChildSearchCriteria.ToArray

            ' Report is assigned after the parameter arrays here, which is fine because Preview is
            ' still called last.
            Report = New SSAMonthlyChildCareReport
            StoredProcedureName = "srptSSAMonthlyChildCare"

            CriteriaData = form

            FileName = "SSAMonthlyChildCareReport"
            Timeout = 3600
            RunOnReportServer = True
            ' Any isExcelExport value exports with True as the third argument. Only the first
            ' comma-separated value is passed on, and it is not checked for 1 or 2 as in
            ' DisplayReport.
            If form("isExcelExport") IsNot Nothing Then
                Dim Args = form("isExcelExport").ToString().Split(",")
                Return Preview(True, Args(0), True)
            Else
                Return Preview()
            End If

        End Function

        ''' <summary>
        ''' Quotes a value as an SQL text literal. Embedded single quotes are doubled and the whole
        ''' value is wrapped in quotes, so ab'c becomes 'ab''c'. A null or empty value gives the
        ''' bare word NULL with no quotes.
        ''' </summary>
        Protected Function FixDate(strDate As String) As String
            If Not String.IsNullOrEmpty(strDate) Then
                Return "'" & strDate.ToString.Replace("'", "''") & "'"
            Else
                Return "NULL"
            End If
        End Function

        ''' <summary>
        ''' Returns "0" for a null or empty value and the value's text otherwise. IIf evaluates both
        ''' branches before choosing, so value.ToString is evaluated in every case.
        ''' </summary>
        Protected Function FixInteger(value As Object) As String
            Return IIf(String.IsNullOrEmpty(value), "0", value.ToString)
        End Function


        ''' <summary>
        ''' Only the exact lowercase text "false" maps to "0". "False", "0", an empty string or
        ''' Nothing all give "1", because VB compares Nothing as an empty string.
        ''' </summary>
        Protected Function FixBoolean(value As String) As String
            Return IIf(value = "false", "0", "1")
        End Function

#End Region

        ''' <summary>
        ''' A small ID and name pair. Index stores an empty list of these as the initial school
        ''' track choices. ID is a Byte, so it holds 0 to 255.
        ''' </summary>
        Public Class Dropdown
            Public Property ID As Byte
            Public Property Name As String
        End Class

        <HttpGet>
        Function GetSchoolTracks(SchoolId As Integer?) As JsonResult
            Dim data As IEnumerable(Of Object) = New List(Of Object)
            ' Keeps the tracks whose SchoolID equals SchoolId, projects each to an id and a name,
            ' sorts by name, and materializes the result with ToList before the loop. The CType
            ' makes SchoolID an Integer? so it compares with the nullable argument.
            data = CAREDataRepository.Entities.SchoolTracks.Where(Function(e) CType(e.SchoolID, Integer?) = SchoolId).Select(Function(e) New With {.id = e.ID, .name = e.Name}).OrderBy(Function(e) e.name).ToList()
            ' Keys are track IDs as text. The "0" entry with an empty name is added first, so the
            ' choices begin with a blank option ahead of the name-sorted tracks. Dictionary.Add
            ' throws on a repeated key.
            Dim trackOptions As New Dictionary(Of String, String)
            trackOptions.Add("0", "")
            For Each track In data
                trackOptions.Add(track.id.ToString(), track.name)
            Next
            ' AllowGet is needed because MVC refuses to return JSON to a GET request unless told
            ' otherwise, and this action is GET only. The result is an object with a single tracks
            ' member that maps each key to its name.
            Return Json(New With {.tracks = trackOptions}, JsonRequestBehavior.AllowGet)
        End Function

    End Class

End Namespace
