' Serves the family report screen: it fills the criteria form's option lists, checks the posted
' criteria and hands a parameter set to the report pipeline inherited from ReportController.
' OnActionExecuting runs before every action and sets the security object names, calls
' SetSecurityInformation and registers the server-side validation rules, whose client-side form
' goes into ViewData. Index builds the dropdown data for the form. DisplayReport and ExportReport
' turn the posted FormCollection into "@cri" parameters for the "srptFamily" stored procedure plus
' underscore-named layout flags, pick one of three report layouts from ReportFormat, store
' everything on inherited properties and finish through Preview. GetSchoolTracks is a JSON lookup
' that returns the tracks of one school, and the Fix helpers format single values as SQL literal
' text.
Imports System.Web.Mvc
Imports System.Web.Routing
Imports CAREData
Imports CAREWeb.Utilities
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.SqlClient
Imports System.Web

Namespace CAREWeb.Areas.Reports.Controllers
  ''' <summary>
  ''' Declares no fields of its own; all report state it sets (Report, Parameters,
  ''' AdditionalParameters, Timeout and so on) lives in inherited members that each report action
  ''' assigns before calling Preview.
  ''' </summary>
  Public Class FamilyReportController
    Inherits ReportController

    ''' <summary>
    ''' MVC creates a controller per request, so these rules are added to this instance's Validator
    ''' once per request, before whichever action runs.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)

      MyBase.OnActionExecuting(filterContext)

      ' Set the class variables for this controller
      ObjectName = "FamilyReport"
      ' Index looks up the rights on this object: a user without view rights on it gets
      ' RestrictSpecialistByUser set to True.
      RestrictSpecialistByUserSecurityObject = "FamilyReport_AllowAllSpecialists"

      ' Called only after ObjectName and the specialist security object name are assigned, so keep
      ' those two assignments ahead of this call.
      SetSecurityInformation()

      ' Set up validation rules
      Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
      ' Each ValidateInteger, ValidateDate or ValidateNumeric rule checks one named form field
      ' with its own message; the Range rule after a pair compares the From field with the To
      ' field, so most criteria pairs get three rules.
      Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
      Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
      Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
      Validator.Validations.Add(New ValidateDate("FamilyStatusFrom", "A valid family status start date is required."))
      Validator.Validations.Add(New ValidateDate("FamilyStatusTo", "A valid family status stop date is required."))
      Validator.Validations.Add(New ValidateDateRange("FamilyStatusEntryDateFrom", "FamilyStatusEntryDateTo", "The family status stop date cannot occur earlier than the family status start date."))
      Validator.Validations.Add(New ValidateDate("CurrentFeeEffectiveDateFrom", "A valid beginning family fee effective date is required."))
      Validator.Validations.Add(New ValidateDate("CurrentFeeEffectiveDateTo", "A valid ending family fee effective date is required."))
      Validator.Validations.Add(New ValidateDateRange("CurrentFeeEffectiveDateFrom", "CurrentFeeEffectiveDateTo", "The ending family fee effective date cannot occur earlier than the beginning family fee effective date."))
      Validator.Validations.Add(New ValidateDate("NeedStatusStartDate", "A valid need status start date is required."))
      Validator.Validations.Add(New ValidateDate("NeedStatusStopDate", "A valid need status stop date is required."))
      Validator.Validations.Add(New ValidateDateRange("NeedStatusStartDate", "NeedStatusStopDate", "The need status stop date cannot occur earlier than the need status start date."))
      Validator.Validations.Add(New ValidateDate("CashAidTermDateFrom", "A valid cash aid term start date is required."))
      Validator.Validations.Add(New ValidateDate("CashAidTermDateTo", "A valid cash aid term stop date is required."))
      Validator.Validations.Add(New ValidateDateRange("CashAidTermDateFrom", "CashAidTermDateTo", "The ending cash aid term date must be on or after the beginning cash aid term date."))
      Validator.Validations.Add(New ValidateDate("IneligibilityDateFrom", "A valid ineligibility start date is required."))
      Validator.Validations.Add(New ValidateDate("IneligibilityDateTo", "A valid ineligibility stop date is required."))
      Validator.Validations.Add(New ValidateDateRange("IneligibilityDateFrom", "IneligibilityDateTo", "The ending ineligibility date must be on or after the beginning ineligibility date."))
      Validator.Validations.Add(New ValidateDate("FirstServedFrom", "A valid first served start date is required."))
      Validator.Validations.Add(New ValidateDate("FirstServedTo", "A valid first served stop date is required."))
      Validator.Validations.Add(New ValidateDateRange("FirstServedFrom", "FirstServedTo", "The ending first served date must be on or after the beginning first served date."))
      Validator.Validations.Add(New ValidateDate("FamilyTermFrom", "A valid family termination start date is required."))
      Validator.Validations.Add(New ValidateDate("FamilyTermTo", "A valid family termination stop date is required."))
      Validator.Validations.Add(New ValidateDateRange("FamilyTermFrom", "FamilyTermTo", "The ending family termination date must be on or after the beginning family termination date."))
      Validator.Validations.Add(New ValidateDate("CertStartDateFrom", "A valid beginning certification start date is required."))
      Validator.Validations.Add(New ValidateDate("CertStartDateTo", "A valid ending certification start date is required."))
      Validator.Validations.Add(New ValidateDateRange("CertStartDateFrom", "CertStartDateTo", "The ending certification start date must be on or after the beginning certification start date."))
      Validator.Validations.Add(New ValidateDate("CertStopDateFrom", "A valid beginning certification stop date is required."))
      Validator.Validations.Add(New ValidateDate("CertStopDateTo", "A valid ending certification stop date is required."))
      Validator.Validations.Add(New ValidateDateRange("CertStopDateFrom", "CertStopDateTo", "The ending certification stop date must be on or after the beginning certification stop date."))
      ' Income and percentile use ValidateNumeric, so decimals pass, while size and rank use
      ' ValidateInteger; this matches the Decimal and Int parameter types DisplayReport sends for
      ' them.
      Validator.Validations.Add(New ValidateNumeric("IncomeTotalFrom", "The beginning income total must be a numeric value."))
      Validator.Validations.Add(New ValidateNumeric("IncomeTotalTo", "The ending income total must be a numeric value."))
      Validator.Validations.Add(New ValidateNumericRange("IncomeTotalFrom", "IncomeTotalTo", "The ending income total must be greater than or equal to the beginning income total."))
      Validator.Validations.Add(New ValidateInteger("SizeFrom", "The beginning family size must be an integer value."))
      Validator.Validations.Add(New ValidateInteger("SizeTo", "The ending family size must be an integer value."))
      Validator.Validations.Add(New ValidateNumericRange("SizeFrom", "SizeTo", "The ending family size must be greater than or equal to the beginning family size."))
      Validator.Validations.Add(New ValidateInteger("RankFrom", "The beginning rank must be an integer value."))
      Validator.Validations.Add(New ValidateInteger("RankTo", "The ending rank must be an integer value."))
      Validator.Validations.Add(New ValidateNumericRange("RankFrom", "RankTo", "The ending rank must be greater than or equal to the beginning rank."))
      Validator.Validations.Add(New ValidateNumeric("PercentileFrom", "The beginning percentile must be a numeric value."))
      Validator.Validations.Add(New ValidateNumeric("PercentileTo", "The ending percentile must be a numeric value."))
      Validator.Validations.Add(New ValidateNumericRange("PercentileFrom", "PercentileTo", "The ending percentile must be greater than or equal to the beginning percentile."))
      ' Zip codes get only a text range check and no single-field format rule, so the ordering is
      ' by characters rather than by number.
      Validator.Validations.Add(New ValidateTextRange("ZipCodeFrom", "ZipCodeTo", "The ending zip code must be after the beginning zip code."))
      Validator.Validations.Add(New ValidateDate("LOAStartFrom", "A valid beginning child LOA start date is required."))
      Validator.Validations.Add(New ValidateDate("LOAStartTo", "A valid ending child LOA start date is required."))
      Validator.Validations.Add(New ValidateDateRange("LOAStartFrom", "LOAStartTo", "The ending child LOA start date must be on or after the beginning child LOA start date."))
      Validator.Validations.Add(New ValidateDate("LOAStopFrom", "A valid beginning child LOA stop date is required."))
      Validator.Validations.Add(New ValidateDate("LOAStopTo", "A valid ending child LOA stop date is required."))
      Validator.Validations.Add(New ValidateDateRange("LOAStopFrom", "LOAStopTo", "The ending child LOA stop date must be on or after the beginning child LOA stop date."))
      Validator.Validations.Add(New ValidateDate("ChildStatusFrom", "A valid child status start date is required."))
      Validator.Validations.Add(New ValidateDate("ChildStatusTo", "A valid child status stop date is required."))
      Validator.Validations.Add(New ValidateDateRange("ChildStatusDateFrom", "ChildStatusDateTo", "The child status stop date must be on or after child status start date."))
      Validator.Validations.Add(New ValidateDate("ChildTermFrom", "A valid child termination start date is required."))
      Validator.Validations.Add(New ValidateDate("ChildTermTo", "A valid child termination stop date is required."))
      Validator.Validations.Add(New ValidateDateRange("ChildTermFrom", "ChildTermTo", "The ending child termination date must be on or after the beginning child termination date."))
      Validator.Validations.Add(New ValidateDate("ScheduleEffectiveDateFrom", "A valid schedule effective start date is required."))
      Validator.Validations.Add(New ValidateDate("ScheduleEffectiveDateTo", "A valid schedule effective stop date is required."))
      Validator.Validations.Add(New ValidateDateRange("ScheduleEffectiveDateFrom", "ScheduleEffectiveDateTo", "The schedule effective stop date cannot occur earlier than the schedule effective start date."))
      ' The enrolled dates are validated as date-and-time values, but DisplayReport sends them as
      ' SqlDbType.Date.
      Validator.Validations.Add(New ValidateDateAndTime("EnrolledStartDate", "A valid enrolled start date Is required."))
      Validator.Validations.Add(New ValidateDateAndTime("EnrolledStopDate", "A valid  enrolled stop date Is required."))
      Validator.Validations.Add(New ValidateDateRange("EnrolledStartDate", "EnrolledStopDate", "Enrolled stop date must be on Or after start date."))
      Validator.Validations.Add(New ValidateNumeric("ChildAgeFrom", "The beginning child age must be a numeric value."))
      Validator.Validations.Add(New ValidateNumeric("ChildAgeTo", "The ending child age must be a numeric value."))
      Validator.Validations.Add(New ValidateNumericRange("ChildAgeFrom", "ChildAgeTo", "The ending child age must be greater than or equal to the beginning child age."))

      ' Must stay after the last Add: ClientSideValidations is read once here, so a rule added
      ' later would not appear in the client-side set the view receives.
      ViewData("ClientSideValidations") = Validator.ClientSideValidations()

    End Sub

    ' GET: Reports/FamilyReport
    Function Index() As ActionResult

      ' Builds the option lists for the criteria form; any ModelValidationException raised inside
      ' this block sends the user to the Error view instead.
      Try
        ' The rights check comes first, so no lookup data is loaded for a user it rejects.
        CAREDataRepository.CheckSecurityRightsReport()

        ' Each dictionary maps the integer a choice posts back to its display text; DisplayReport
        ' reads FamilyTermShow, ChildTermShow, ReportFormat and UseMainAddress by these keys.
        Dim FamilyTermShow As New Dictionary(Of Integer, String)
        Dim ChildSearchTermShow As New Dictionary(Of Integer, String)
        Dim ReportFormat As New Dictionary(Of Integer, String)
        Dim UseMainAddress As New Dictionary(Of Integer, String)


        ' These keys are what the user sees; DisplayReport flips them into the stored procedure's
        ' codes (0 becomes 2, 2 becomes 0, 1 stays 1).
        FamilyTermShow.Add(0, "All Families")
        FamilyTermShow.Add(1, "No Term Date Entered")
        FamilyTermShow.Add(2, "Terminated Families")

        ChildSearchTermShow.Add(0, "All Children")
        ChildSearchTermShow.Add(1, "No Term Date Entered")
        ChildSearchTermShow.Add(2, "Terminated Children")

        ' DisplayReport picks the layout from these keys: 2 and 3 select the family and provider
        ' mailing-label reports, and 1 or any other value selects the standard report.
        ReportFormat.Add(1, "Default")
        ReportFormat.Add(2, "Family Mailing Labels")
        ReportFormat.Add(3, "Provider Mailing Labels")

        ' DisplayReport falls back to 1 (Main) when this field posts nothing.
        UseMainAddress.Add(1, "Main")
        UseMainAddress.Add(2, "Mailing")

        ' The last SelectList argument is the preselected key: 0 selects All Families here,
        ' Nothing leaves the child choice unset, and 1 selects the main address.
        ViewData("FamilyTermShow") = New SelectList(FamilyTermShow.ToArray, "Key", "Value", 0)
        ViewData("ChildSearchTermShow") = New SelectList(ChildSearchTermShow.ToArray, "Key", "Value", Nothing)
        ViewData("ReportFormat") = New SelectList(ReportFormat.ToArray, "Key", "Value", 0)
        ViewData("UseMainAddress") = New SelectList(UseMainAddress.ToArray, "Key", "Value", 1)

        ' Starts as an empty list of Dropdown; the tracks of a chosen school are served as JSON by
        ' GetSchoolTracks.
        ViewData("SchoolTracks") = New List(Of FamilyReportController.Dropdown)()

        ViewData("ProviderTypes") = CAREDataRepository.ProviderTypes_MultiSelect(False)


        ' Sorted alphabetically by Name for display.
        ViewData("TerminationReasons") = CAREDataRepository.TerminationReasons().OrderBy(Function(n) n.Name)

        ' True when the user lacks view rights on the FamilyReport_AllowAllSpecialists object
        ' named in OnActionExecuting, so the view is told to restrict the specialist choice.
        ViewData("RestrictSpecialistByUser") = Not CAREDataRepository.SecurityRepository.FindObjectRights(RestrictSpecialistByUserSecurityObject).CanView

      Catch ex As ModelValidationException

        ' The repository is passed along with the exception, and the exception's message is then
        ' shown as a notice; the plain View() below is reached only when the Try block completes.
        ProcessValidationErrors(ex, CAREDataRepository)

        DisplayNotice(ex.Message)

        Return View("Error")

      End Try

      Return View()

    End Function

    ''' <summary>
    ''' Maps each posted criterion to a stored procedure parameter, sets the inherited report
    ''' properties and returns what Preview produces. Most values go through FixDataType with a
    ''' target SqlDbType and then DefaultIfEmpty with a fallback: 0 for IDs, flags and numbers,
    ''' DBNull for dates and child ages.
    ''' </summary>
    Function DisplayReport(form As FormCollection) As ActionResult

      ' Parameters go to srptFamily under "@cri" names; AdditionalParameters carry display flags
      ' under "_" names and are stored separately.
      Dim Parameters As New List(Of SqlParameter)
      Dim AdditionalParameters As New List(Of SqlParameter)


      ' Get the report parameters entered by the user
      Dim _zipCodeTo As String = form("ZipCodeTo")
      ' Pads a five-character upper zip bound to nine characters: "93721" becomes "937219999",
      ' which as text sorts after every nine-digit code starting with 93721; other lengths pass
      ' unchanged.
      If _zipCodeTo.ToString().Length = 5 Then _zipCodeTo += "9999"

      Parameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criFamilyStatusID", DefaultIfEmpty(FixDataType(form("FamilyStatusID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criFamilyStatusFrom", DefaultIfEmpty(FixDataType(form("FamilyStatusFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criFamilyStatusTo", DefaultIfEmpty(FixDataType(form("FamilyStatusTo"), SqlDbType.Date), DBNull.Value)))
      ' The form field here is FamilyEthnicityID, while the parameter is @criEthnicityID; the
      ' child ethnicity has its own field further down.
      Parameters.Add(New SqlParameter("@criEthnicityID", DefaultIfEmpty(FixDataType(form("FamilyEthnicityID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criNativeLanguageID", DefaultIfEmpty(FixDataType(form("NativeLanguageID"), SqlDbType.Int), 0)))
      ' Flag criteria such as Spanish, SingleParent and TANF are sent as Int, with 0 when the
      ' field is empty.
      Parameters.Add(New SqlParameter("@criSpanish", DefaultIfEmpty(FixDataType(form("Spanish"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSingleParent", DefaultIfEmpty(FixDataType(form("SingleParent"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criNeedStatusID", DefaultIfEmpty(FixDataType(form("NeedStatusID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criNeedStatusStartDate", DefaultIfEmpty(FixDataType(form("NeedStatusStartDate"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criNeedStatusStopDate", DefaultIfEmpty(FixDataType(form("NeedStatusStopDate"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criEligibilityID", DefaultIfEmpty(FixDataType(form("EligibilityID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criTANF", DefaultIfEmpty(FixDataType(form("TANF"), SqlDbType.Int), 0)))
      ' Zip codes are sent as VarChar, and ReplaceValue turns an empty string into DBNull instead
      ' of the 0 used for IDs.
      Parameters.Add(New SqlParameter("@criZipCodeFrom", ReplaceValue(FixDataType(form("ZipCodeFrom"), SqlDbType.VarChar), "", DBNull.Value)))
      ' The padded _zipCodeTo is passed as it is, without going through FixDataType.
      Parameters.Add(New SqlParameter("@criZipCodeTo", ReplaceValue(_zipCodeTo, "", DBNull.Value)))
      Parameters.Add(New SqlParameter("@criCashAidTermDateFrom", DefaultIfEmpty(FixDataType(form("CashAidTermDateFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criCashAidTermDateTo", DefaultIfEmpty(FixDataType(form("CashAidTermDateTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criFirstServedFrom", DefaultIfEmpty(FixDataType(form("FirstServedFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criFirstServedTo", DefaultIfEmpty(FixDataType(form("FirstServedTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criCertStartFrom", DefaultIfEmpty(FixDataType(form("CertStartDateFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criCertStartTo", DefaultIfEmpty(FixDataType(form("CertStartDateTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criCertStopFrom", DefaultIfEmpty(FixDataType(form("CertStopDateFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criCertStopTo", DefaultIfEmpty(FixDataType(form("CertStopDateTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criZipCodeGroupID", DefaultIfEmpty(FixDataType(form("ZipCodeGroupID"), SqlDbType.Int), 0)))

      ' Convert.ToByte of a missing field (Nothing) gives 0. A posted 0 (All Families) becomes 2,
      ' 1 (No Term Date Entered) stays 1, and 2 (Terminated Families) becomes 0; any other byte
      ' leaves the initial 0.
      Dim familyTermShow As Byte = 0
      Select Case Convert.ToByte(form("FamilyTermShow"))
        Case 0
          familyTermShow = 2
        Case 1
          familyTermShow = 1
        Case 2
          familyTermShow = 0
      End Select

      ' After the flip, 0 is a real choice (terminated families), not only the DefaultIfEmpty
      ' fallback.
      Parameters.Add(New SqlParameter("@criFamilyTermShow", DefaultIfEmpty(FixDataType(familyTermShow, SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criFamilyTerminationReasonID", DefaultIfEmpty(FixDataType(form("FamilyTerminationReasonID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criFamilyTermFrom", DefaultIfEmpty(FixDataType(form("FamilyTermFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criFamilyTermTo", DefaultIfEmpty(FixDataType(form("FamilyTermTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criIneligibilityDateFrom", DefaultIfEmpty(FixDataType(form("IneligibilityDateFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criIneligibilityDateTo", DefaultIfEmpty(FixDataType(form("IneligibilityDateTo"), SqlDbType.Date), DBNull.Value)))
      ' Income and percentile bounds fall back to 0, so an empty From and an empty To both send 0.
      Parameters.Add(New SqlParameter("@criIncomeTotalFrom", DefaultIfEmpty(FixDataType(form("IncomeTotalFrom"), SqlDbType.Decimal), 0)))
      Parameters.Add(New SqlParameter("@criIncomeTotalTo", DefaultIfEmpty(FixDataType(form("IncomeTotalTo"), SqlDbType.Decimal), 0)))
      Parameters.Add(New SqlParameter("@criRankFrom", DefaultIfEmpty(FixDataType(form("RankFrom"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criRankTo", DefaultIfEmpty(FixDataType(form("RankTo"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSizeFrom", DefaultIfEmpty(FixDataType(form("SizeFrom"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSizeTo", DefaultIfEmpty(FixDataType(form("SizeTo"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criPercentileFrom", DefaultIfEmpty(FixDataType(form("PercentileFrom"), SqlDbType.Decimal), 0)))
      Parameters.Add(New SqlParameter("@criPercentileTo", DefaultIfEmpty(FixDataType(form("PercentileTo"), SqlDbType.Decimal), 0)))
      Parameters.Add(New SqlParameter("@criCurrentFeeEffectiveDateFrom", DefaultIfEmpty(FixDataType(form("CurrentFeeEffectiveDateFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criCurrentFeeEffectiveDateTo", DefaultIfEmpty(FixDataType(form("CurrentFeeEffectiveDateTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSpecialNeeds", DefaultIfEmpty(FixDataType(form("SpecialNeeds"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criExceptionalNeeds", DefaultIfEmpty(FixDataType(form("ExceptionalNeeds"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSeverelyHandicapped", DefaultIfEmpty(FixDataType(form("SeverelyHandicapped"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criChildStatusID", DefaultIfEmpty(FixDataType(form("ChildStatusID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criChildStatusFrom", DefaultIfEmpty(FixDataType(form("ChildStatusFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criChildStatusTo", DefaultIfEmpty(FixDataType(form("ChildStatusTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criProtectiveServices", DefaultIfEmpty(FixDataType(form("ProtectiveServices"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.Int), 0)))
      ' Child ages fall back to DBNull rather than 0, so an empty age bound is sent as null while
      ' an entered age of 0 stays 0.
      Parameters.Add(New SqlParameter("@criChildAgeFrom", DefaultIfEmpty(FixDataType(form("ChildAgeFrom"), SqlDbType.Decimal), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criChildAgeTo", DefaultIfEmpty(FixDataType(form("ChildAgeTo"), SqlDbType.Decimal), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criEnrolledStartDate", DefaultIfEmpty(FixDataType(form("EnrolledStartDate"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criEnrolledStopDate", DefaultIfEmpty(FixDataType(form("EnrolledStopDate"), SqlDbType.Date), DBNull.Value)))

      ' The same flip as for families: 0 (All Children) becomes 2, 1 stays 1, 2 (Terminated
      ' Children) becomes 0.
      Dim childTermShow As Byte = 0
      Select Case Convert.ToByte(form("ChildTermShow"))
        Case 0
          childTermShow = 2
        Case 1
          childTermShow = 1
        Case 2
          childTermShow = 0
      End Select

      Parameters.Add(New SqlParameter("@criChildTermShow", DefaultIfEmpty(FixDataType(childTermShow, SqlDbType.Int), 0)))

      Parameters.Add(New SqlParameter("@criChildTerminationReasonID", DefaultIfEmpty(FixDataType(form("ChildTerminationReasonID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criChildTermFrom", DefaultIfEmpty(FixDataType(form("ChildTermFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criChildTermTo", DefaultIfEmpty(FixDataType(form("ChildTermTo"), SqlDbType.Date), DBNull.Value)))
      ' The LOA parameters read the LOAStartFrom, LOAStartTo, LOAStopFrom and LOAStopTo fields
      ' that the validation rules check.
      Parameters.Add(New SqlParameter("@criChildLOAStartFrom", DefaultIfEmpty(FixDataType(form("LOAStartFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criChildLOAStartTo", DefaultIfEmpty(FixDataType(form("LOAStartTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criChildLOAStopFrom", DefaultIfEmpty(FixDataType(form("LOAStopFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criChildLOAStopTo", DefaultIfEmpty(FixDataType(form("LOAStopTo"), SqlDbType.Date), DBNull.Value)))
      ' FormCollection joins repeated values with commas, so several selected provider types
      ' arrive as one string such as "3,7" and are sent as a single NVarChar value, or DBNull when
      ' none is chosen.
      Parameters.Add(New SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeIDs"), SqlDbType.NVarChar), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criChildEthnicityID", DefaultIfEmpty(FixDataType(form("ChildEthnicityID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criChildRaceID", DefaultIfEmpty(FixDataType(form("ChildRaceID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSchoolID", DefaultIfEmpty(FixDataType(form("SchoolID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSchoolTrackID", DefaultIfEmpty(FixDataType(form("SchoolTrackID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criScheduleDateFrom", DefaultIfEmpty(FixDataType(form("ScheduleEffectiveDateFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criScheduleDateTo", DefaultIfEmpty(FixDataType(form("ScheduleEffectiveDateTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
      ' The SortByRank checkbox feeds both this parameter and the _SortByRank layout flag below.
      Parameters.Add(New SqlParameter("@criSortBy", GetCheckboxValue(form("SortByRank"))))
      ' Both fall back to 1, the keys Index uses for the Default format and the Main address.
      Parameters.Add(New SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(form("ReportFormat"), SqlDbType.Int), 1)))
      Parameters.Add(New SqlParameter("@criUseMainAddress", DefaultIfEmpty(FixDataType(form("UseMainAddress"), SqlDbType.Int), 1)))

      ' Only the presence of isExcelExport matters for @criExport; its value decides the Preview
      ' arguments at the end.
      If form("isExcelExport") IsNot Nothing Then
        'atach the parameter value for ExcelExportFlag with the created famliy stored procedure 
        Parameters.Add(New SqlParameter("@criExport", 1))
      Else
        Parameters.Add(New SqlParameter("@criExport", 0))
      End If

      ' Each flag comes from GetCheckboxValue; the "_" names set these apart from the "@cri"
      ' parameters.
      AdditionalParameters.Add(New SqlParameter("_ShowCriteria", GetCheckboxValue(form("ShowCriteria"))))
      AdditionalParameters.Add(New SqlParameter("_ShowChildren", GetCheckboxValue(form("ShowChildren"))))
      AdditionalParameters.Add(New SqlParameter("_ShowSchedules", GetCheckboxValue(form("ShowSchedules"))))
      AdditionalParameters.Add(New SqlParameter("_SortByRank", GetCheckboxValue(form("SortByRank"))))

      ' ReportFormat is read again with the same fallback of 1: 2 gives MailingLabelReport_Family,
      ' 3 gives MailingLabelReport_Provider, and anything else gives FamilyReport. All three use
      ' the same srptFamily parameters.
      If DefaultIfEmpty(FixDataType(form("ReportFormat"), SqlDbType.Int), 1) = 2 Then
        Report = New MailingLabelReport_Family()
      ElseIf DefaultIfEmpty(FixDataType(form("ReportFormat"), SqlDbType.Int), 1) = 3 Then
        Report = New MailingLabelReport_Provider()
      Else
        Report = New FamilyReport()
      End If

      ' These inherited properties are what Preview works from, so every one must be set before
      ' the Preview call; CriteriaData keeps the whole raw form.
      Me.Parameters = Parameters.ToArray
      Me.AdditionalParameters = AdditionalParameters.ToArray
      Me.StoredProcedureName = "srptFamily"
      Me.CriteriaData = form
      Me.FileName = "FamilyReport"
      ' Set to 5600 here; ExportReport uses 3600.
      Me.Timeout = 5600
      Me.RunOnReportServer = True

      If form("isExcelExport") IsNot Nothing Then
        ' Split on commas because FormCollection joins repeated fields that way; only the first
        ' value is used, so "2,2" is read as "2".
        Dim parameter As String() = form("isExcelExport").ToString().Split(",")
        ' The string is compared with the integers 1 and 2 through Visual Basic's implicit
        ' conversion. A value of 1 calls Preview(True, "1", True), 2 calls Preview(True, "2",
        ' False), and a missing flag calls Preview(False, 0, False).
        If parameter(0) = 1 Then
          Return Preview(True, parameter(0), True)
        ElseIf parameter(0) = 2 Then
          Return Preview(True, parameter(0), False)
        End If
      Else
        Return Preview(False, 0, False)
      End If


    End Function

    ''' <summary>
    ''' Builds the same srptFamily parameter set as DisplayReport with these differences: ZipCodeTo
    ''' is not padded, the ethnicity and LOA criteria come from the EthnicityID and ChildLOA*
    ''' fields, provider type is one Int, the timeout is 3600, and any isExcelExport value leads to
    ''' Preview(True, first value, True).
    ''' </summary>
    Function ExportReport(form As FormCollection) As ActionResult
      Dim Parameters As New List(Of SqlParameter)
      Dim AdditionalParameters As New List(Of SqlParameter)

      ' Get the report parameters entered by the user
      Parameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criFamilyStatusID", DefaultIfEmpty(FixDataType(form("FamilyStatusID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criFamilyStatusFrom", DefaultIfEmpty(FixDataType(form("FamilyStatusFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criFamilyStatusTo", DefaultIfEmpty(FixDataType(form("FamilyStatusTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criEthnicityID", DefaultIfEmpty(FixDataType(form("EthnicityID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criNativeLanguageID", DefaultIfEmpty(FixDataType(form("NativeLanguageID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSpanish", DefaultIfEmpty(FixDataType(form("Spanish"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSingleParent", DefaultIfEmpty(FixDataType(form("SingleParent"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criNeedStatusID", DefaultIfEmpty(FixDataType(form("NeedStatusID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criNeedStatusStartDate", DefaultIfEmpty(FixDataType(form("NeedStatusStartDate"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criNeedStatusStopDate", DefaultIfEmpty(FixDataType(form("NeedStatusStopDate"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criEligibilityID", DefaultIfEmpty(FixDataType(form("EligibilityID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criTANF", DefaultIfEmpty(FixDataType(form("TANF"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criZipCodeFrom", ReplaceValue(FixDataType(form("ZipCodeFrom"), SqlDbType.VarChar), "", DBNull.Value)))
      ' Passed as entered through FixDataType, with empty text turned into DBNull by ReplaceValue.
      Parameters.Add(New SqlParameter("@criZipCodeTo", ReplaceValue(FixDataType(form("ZipCodeTo"), SqlDbType.VarChar), "", DBNull.Value)))
      Parameters.Add(New SqlParameter("@criCashAidTermDateFrom", DefaultIfEmpty(FixDataType(form("CashAidTermDateFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criCashAidTermDateTo", DefaultIfEmpty(FixDataType(form("CashAidTermDateTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criFirstServedFrom", DefaultIfEmpty(FixDataType(form("FirstServedFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criFirstServedTo", DefaultIfEmpty(FixDataType(form("FirstServedTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criCertStartFrom", DefaultIfEmpty(FixDataType(form("CertStartDateFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criCertStartTo", DefaultIfEmpty(FixDataType(form("CertStartDateTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criCertStopFrom", DefaultIfEmpty(FixDataType(form("CertStopDateFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criCertStopTo", DefaultIfEmpty(FixDataType(form("CertStopDateTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criZipCodeGroupID", DefaultIfEmpty(FixDataType(form("ZipCodeGroupID"), SqlDbType.Int), 0)))


      Dim familyTermShow As Byte = 0
      ' The same flip as in DisplayReport: 0 becomes 2, 1 stays 1, 2 becomes 0, and a missing
      ' field gives 0.
      Select Case Convert.ToByte(form("FamilyTermShow"))
        Case 0
          familyTermShow = 2
        Case 1
          familyTermShow = 1
        Case 2
          familyTermShow = 0
      End Select

      Parameters.Add(New SqlParameter("@criFamilyTermShow", DefaultIfEmpty(FixDataType(familyTermShow, SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criFamilyTerminationReasonID", DefaultIfEmpty(FixDataType(form("FamilyTerminationReasonID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criFamilyTermFrom", DefaultIfEmpty(FixDataType(form("FamilyTermFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criFamilyTermTo", DefaultIfEmpty(FixDataType(form("FamilyTermTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criIneligibilityDateFrom", DefaultIfEmpty(FixDataType(form("IneligibilityDateFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criIneligibilityDateTo", DefaultIfEmpty(FixDataType(form("IneligibilityDateTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criIncomeTotalFrom", DefaultIfEmpty(FixDataType(form("IncomeTotalFrom"), SqlDbType.Decimal), 0)))
      Parameters.Add(New SqlParameter("@criIncomeTotalTo", DefaultIfEmpty(FixDataType(form("IncomeTotalTo"), SqlDbType.Decimal), 0)))
      Parameters.Add(New SqlParameter("@criRankFrom", DefaultIfEmpty(FixDataType(form("RankFrom"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criRankTo", DefaultIfEmpty(FixDataType(form("RankTo"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSizeFrom", DefaultIfEmpty(FixDataType(form("SizeFrom"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSizeTo", DefaultIfEmpty(FixDataType(form("SizeTo"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criPercentileFrom", DefaultIfEmpty(FixDataType(form("PercentileFrom"), SqlDbType.Decimal), 0)))
      Parameters.Add(New SqlParameter("@criPercentileTo", DefaultIfEmpty(FixDataType(form("PercentileTo"), SqlDbType.Decimal), 0)))
      Parameters.Add(New SqlParameter("@criCurrentFeeEffectiveDateFrom", DefaultIfEmpty(FixDataType(form("CurrentFeeEffectiveDateFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criCurrentFeeEffectiveDateTo", DefaultIfEmpty(FixDataType(form("CurrentFeeEffectiveDateTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSpecialNeeds", DefaultIfEmpty(FixDataType(form("SpecialNeeds"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criExceptionalNeeds", DefaultIfEmpty(FixDataType(form("ExceptionalNeeds"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSeverelyHandicapped", DefaultIfEmpty(FixDataType(form("SeverelyHandicapped"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criChildStatusID", DefaultIfEmpty(FixDataType(form("ChildStatusID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criChildStatusFrom", DefaultIfEmpty(FixDataType(form("ChildStatusFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criChildStatusTo", DefaultIfEmpty(FixDataType(form("ChildStatusTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criProtectiveServices", DefaultIfEmpty(FixDataType(form("ProtectiveServices"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criChildAgeFrom", DefaultIfEmpty(FixDataType(form("ChildAgeFrom"), SqlDbType.Decimal), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criChildAgeTo", DefaultIfEmpty(FixDataType(form("ChildAgeTo"), SqlDbType.Decimal), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criEnrolledStartDate", DefaultIfEmpty(FixDataType(form("EnrolledStartDate"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criEnrolledStopDate", DefaultIfEmpty(FixDataType(form("EnrolledStopDate"), SqlDbType.Date), DBNull.Value)))

      Dim childTermShow As Byte = 0
      ' The child choice is flipped the same way, so a posted 2 (Terminated Children) is sent as
      ' 0.
      Select Case Convert.ToByte(form("ChildTermShow"))
        Case 0
          childTermShow = 2
        Case 1
          childTermShow = 1
        Case 2
          childTermShow = 0
      End Select

      Parameters.Add(New SqlParameter("@criChildTermShow", DefaultIfEmpty(FixDataType(childTermShow, SqlDbType.Int), 0)))

      Parameters.Add(New SqlParameter("@criChildTerminationReasonID", DefaultIfEmpty(FixDataType(form("ChildTerminationReasonID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criChildTermFrom", DefaultIfEmpty(FixDataType(form("ChildTermFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criChildTermTo", DefaultIfEmpty(FixDataType(form("ChildTermTo"), SqlDbType.Date), DBNull.Value)))
      ' These read the ChildLOAStartFrom, ChildLOAStartTo, ChildLOAStopFrom and ChildLOAStopTo
      ' form fields.
      Parameters.Add(New SqlParameter("@criChildLOAStartFrom", DefaultIfEmpty(FixDataType(form("ChildLOAStartFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criChildLOAStartTo", DefaultIfEmpty(FixDataType(form("ChildLOAStartTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criChildLOAStopFrom", DefaultIfEmpty(FixDataType(form("ChildLOAStopFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criChildLOAStopTo", DefaultIfEmpty(FixDataType(form("ChildLOAStopTo"), SqlDbType.Date), DBNull.Value)))
      ' Sent as an Int from ProviderTypeID with a fallback of 0, not as the comma-joined NVarChar
      ' list DisplayReport sends.
      Parameters.Add(New SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criChildEthnicityID", DefaultIfEmpty(FixDataType(form("ChildEthnicityID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criChildRaceID", DefaultIfEmpty(FixDataType(form("ChildRaceID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSchoolID", DefaultIfEmpty(FixDataType(form("SchoolID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSchoolTrackID", DefaultIfEmpty(FixDataType(form("SchoolTrackID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criScheduleDateFrom", DefaultIfEmpty(FixDataType(form("ScheduleEffectiveDateFrom"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criScheduleDateTo", DefaultIfEmpty(FixDataType(form("ScheduleEffectiveDateTo"), SqlDbType.Date), DBNull.Value)))
      Parameters.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
      Parameters.Add(New SqlParameter("@criSortBy", GetCheckboxValue(form("SortByRank"))))
      Parameters.Add(New SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(form("ReportFormat"), SqlDbType.Int), 1)))
      Parameters.Add(New SqlParameter("@criUseMainAddress", DefaultIfEmpty(FixDataType(form("UseMainAddress"), SqlDbType.Int), 1)))
      ' As in DisplayReport, the presence of isExcelExport sets @criExport to 1.
      If form("isExcelExport") IsNot Nothing Then
        Parameters.Add(New SqlParameter("@criExport", 1))
      Else
        Parameters.Add(New SqlParameter("@criExport", 0))
      End If


      ' The report's flags, under the names the family layout reads (as DisplayReport passes them).
      AdditionalParameters.Add(New SqlParameter("_ShowCriteria", GetCheckboxValue(form("ShowCriteria"))))
      AdditionalParameters.Add(New SqlParameter("_ShowChildren", GetCheckboxValue(form("ShowChildren"))))
      AdditionalParameters.Add(New SqlParameter("_ShowSchedules", GetCheckboxValue(form("ShowSchedules"))))
      AdditionalParameters.Add(New SqlParameter("_SortByRank", GetCheckboxValue(form("SortByRank"))))

      ' The same layout choice: 2 gives family labels, 3 gives provider labels, and anything else
      ' gives the standard family report.
      If DefaultIfEmpty(FixDataType(form("ReportFormat"), SqlDbType.Int), 1) = 2 Then
        Report = New MailingLabelReport_Family()
      ElseIf DefaultIfEmpty(FixDataType(form("ReportFormat"), SqlDbType.Int), 1) = 3 Then
        Report = New MailingLabelReport_Provider()
      Else
        Report = New FamilyReport()
      End If

      ' Assigned before Preview for the same reason as in DisplayReport.
      Me.Parameters = Parameters.ToArray
      Me.AdditionalParameters = AdditionalParameters.ToArray
      Me.StoredProcedureName = "srptFamily"
      Me.CriteriaData = form
      Me.FileName = "FamilyReport"
      Me.Timeout = 3600
      Me.RunOnReportServer = True

      If form("isExcelExport") IsNot Nothing Then
        ' Takes the first comma-separated value, and the third Preview argument is True whatever
        ' that value is.
        Dim parameter As String() = form("isExcelExport").ToString().Split(",")
        Return Preview(True, parameter(0), True)
      Else
        Return Preview(False, 0, False)
      End If
    End Function
    ''' <summary>
    ''' Builds a quoted SQL literal from text, doubling embedded single quotes: O'Neil becomes
    ''' 'O''Neil'. Null or empty input gives the unquoted word NULL. The text is not checked to be a
    ''' date.
    ''' </summary>
    Protected Function FixDate(strDate As String) As String
      If Not String.IsNullOrEmpty(strDate) Then
        Return "'" + strDate.ToString().Replace("'", "''") + "'"
      Else
        Return "NULL"
      End If
    End Function

    ''' <summary>
    ''' An empty string gives "0", otherwise the value's own text. IIf evaluates both branches
    ''' before choosing, so value.ToString() runs whatever the test result.
    ''' </summary>
    Protected Function FixInteger(value As Object) As String
      Return IIf(String.IsNullOrEmpty(value), "0", value.ToString())
    End Function

    ''' <summary>
    ''' Only the exact text "false" gives "0"; anything else, including an empty string or a joined
    ''' checkbox value such as "true,false", gives "1".
    ''' </summary>
    Protected Function FixBoolean(value As String) As String
      Return IIf(value = "false", "0", "1")
    End Function

    ''' <summary>
    ''' The item shape for the SchoolTracks list Index puts in ViewData; a Byte ID holds values from
    ''' 0 to 255.
    ''' </summary>
    Public Class Dropdown
      Public Property ID() As Byte
      Public Property Name() As String
    End Class

    ''' <summary>
    ''' Returns a JSON object whose tracks member maps track IDs to names for one school. AllowGet
    ''' is required because MVC refuses to return JSON to a GET request without it.
    ''' </summary>
    <HttpGet>
    Function GetSchoolTracks(SchoolId As Integer?) As JsonResult

      ' The empty list is replaced by the query result on the next statement.
      Dim schoolTracks As IEnumerable(Of Object) = New List(Of Object)

      ' The query orders by name, and its result is typed as Object, so the id and name members
      ' are read late-bound in the loop below.
      schoolTracks = (From e In CAREDataRepository.Entities.SchoolTracks
                      Where e.SchoolID = SchoolId
                      Select id = e.ID, name = e.Name
                      Order By name).ToList

      ' "0" with empty text goes in first as a blank choice, before the name-ordered tracks.
      ' Dictionary.Add throws on a repeated key, so this relies on track IDs being unique and none
      ' being 0.
      Dim dropdown As New Dictionary(Of String, String)
      dropdown.Add("0", "")
      For Each trackValues In schoolTracks
        dropdown.Add(trackValues.id.ToString(), trackValues.name)
      Next

      ' The result looks like {"tracks": {"0": "", "12": "Track name"}}, with string keys.
      Return Json(New With {.tracks = dropdown}, JsonRequestBehavior.AllowGet)

    End Function

  End Class

End Namespace
