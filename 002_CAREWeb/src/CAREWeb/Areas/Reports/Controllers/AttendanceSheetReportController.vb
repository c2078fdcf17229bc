' Serves the attendance sheet report screens of an ASP.NET MVC area. It registers field validation
' rules, fills the entry views, counts the sheets the filters select, and renders or exports the
' sheets through stored procedures. The TimeSheetReportFormat system option steers almost every
' step: the rule set and the month check in OnActionExecuting, the view in Index and Criteria, and
' the report class, procedure and parameter arrays in DisplayReport. SetCriteria turns the posted
' FormCollection into the shared SqlParameter list. Count sends that list to srptTimeSheet_Count
' one month at a time. PrintCountByProviderReport and DisplayReport extend the list and place it
' in the Report, StoredProcedureName, Parameters and AdditionalParameters members before calling
' Preview. Validator is shared state: OnActionExecuting and GetAttendanceSheetCustomProperty fill
' it before its client-side rules are copied into ViewData, and Criteria adds more rules and
' copies them again.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports FieldValidations = CAREData.ModelValidation.Validations
Imports GrapeCity.ActiveReports

Namespace CAREWeb.Areas.Reports.Controllers
    ''' <summary>
    ''' Controller for the attendance sheet report screen. It adds field rules per format, counts
    ''' sheets month by month, picks the sheet layout and procedure from the TimeSheetReportFormat
    ''' system option, and exports QUADELIO sheets as plain text. The option is read again on each
    ''' request.
    ''' </summary>
    Public Class AttendanceSheetReportController
        Inherits ReportController
        Private ObjectControlPropertyRepository As CAREData.ObjectControlPropertyRepository

        ''' <summary>
        ''' Runs before every action in this controller, Criteria included, so the field rules below
        ''' are always in Validator. ObjectName must be set before SetSecurityInformation and
        ''' GetAttendanceSheetCustomProperty; the latter finds the report's controls by this name.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            ' The base handler runs before this method assigns ObjectName, so anything it does
            ' sees ObjectName as it stood before this request's assignment below.
            MyBase.OnActionExecuting(filterContext)

            ' Index and Criteria pass the object name frptTimeSheet to CustomPropsObjectProp, not
            ' this value. The agency and specialist defaults and the custom-property rules are
            ' therefore looked up under two different keys, and renaming one does not move the
            ' other.
            ObjectName = "AttendanceSheetReport"
            SetSecurityInformation()

            ' The format number is converted with CInt so it can be matched against the integer
            ' Case values below.
            Dim reportFormat As Integer = CInt(CAREDataRepository.GetSystemOption("TimeSheetReportFormat"))

            ' CInt turns a Nothing option into 0, which takes Case Else and gets the full rule
            ' set. Non-numeric text such as an empty string throws InvalidCastException here,
            ' before any rule is added, and the action then never runs.
            Select Case reportFormat
                ' Format 13 checks a single start date plus provider, schedule and sheet ID
                ' filters. It has no stop date, child or family rule, and DueDate is checked for
                ' format only.
                Case 13
                    ' Format 13 keeps its own copies of the division, provider, schedule and sheet
                    ' ID rules. A change to one of these rules must be made both here and in the
                    ' default1 block, because nothing is shared between the two lists.
                    Validator.Validations.Add(New FieldValidations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
                    Validator.Validations.Add(New FieldValidations.ValidateDate("StartDate", "A valid start date is required."))
                    Validator.Validations.Add(New FieldValidations.ValidateNotEmpty("StartDate", "You must enter a start date."))
                    Validator.Validations.Add(New FieldValidations.ValidateDate("DueDate", "A valid due date is required."))
                    Validator.Validations.Add(New FieldValidations.ValidateInteger("ProviderID", "A valid provider ID is required."))
                    ' Only the provider name pair gets a range rule under format 13. The child and
                    ' family name filters and IDs have no rule at all for this format, so any text
                    ' posted in them goes to SetCriteria unchecked.
                    Validator.Validations.Add(New FieldValidations.ValidateTextRange("ProviderNameFrom", "ProviderNameTo", "The ending provider name filter must be on or after the beginning provider name filter."))
                    Validator.Validations.Add(New FieldValidations.ValidateInteger("ScheduleID", "A valid schedule ID is required."))
                    Validator.Validations.Add(New FieldValidations.ValidateInteger("AttendanceSheetIDFrom", "A valid beginning attendance sheet ID is required."))
                    Validator.Validations.Add(New FieldValidations.ValidateInteger("AttendanceSheetIDTo", "A valid ending attendance sheet ID is required."))
                    Validator.Validations.Add(New FieldValidations.ValidateNumericRange("AttendanceSheetIDFrom", "AttendanceSheetIDTo", "The ending attendance sheet ID must be greater than or equal to the beginning attendance sheet ID."))
                ' These formats also make DueDate required and then jump into the Case Else rules.
                ' VB Select Case has no fall-through, so the GoTo to the label shares that block.
                Case 15, 20, 17, 5, 42, 8, 21, 46
                    ' Example: format 15 gets this required-DueDate rule and, through default1,
                    ' the DueDate format rule as well. A format that reaches Case Else directly,
                    ' such as 0 from an unset option, gets only the format rule, so its DueDate
                    ' may be left blank.
                    Validator.Validations.Add(New FieldValidations.ValidateNotEmpty("DueDate", "You must enter a due date."))
                    GoTo default1
                Case Else
default1:
                    ' Every format except 13 reaches these rules, so StopDate is required and must
                    ' fall on or after StartDate for all of them. This matches the CDate call on
                    ' StopDate in SetCriteria, which throws on an empty value.
                    Validator.Validations.Add(New FieldValidations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
                    Validator.Validations.Add(New FieldValidations.ValidateDate("StartDate", "A valid start date is required."))
                    Validator.Validations.Add(New FieldValidations.ValidateNotEmpty("StartDate", "You must enter a start date."))
                    Validator.Validations.Add(New FieldValidations.ValidateDate("StopDate", "A valid stop date is required."))
                    Validator.Validations.Add(New FieldValidations.ValidateNotEmpty("StopDate", "You must enter a stop date."))
                    Validator.Validations.Add(New FieldValidations.ValidateDate("DueDate", "A valid due date is required."))
                    Validator.Validations.Add(New FieldValidations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
                    Validator.Validations.Add(New FieldValidations.ValidateInteger("ChildID", "A valid child ID is required."))
                    Validator.Validations.Add(New FieldValidations.ValidateTextRange("ChildNameFrom", "ChildNameTo", "The ending child name filter must be on or after the beginning child name filter."))
                    Validator.Validations.Add(New FieldValidations.ValidateInteger("FamilyID", "A valid family ID is required."))
                    Validator.Validations.Add(New FieldValidations.ValidateTextRange("FamilyNameFrom", "FamilyNameTo", "The ending family name filter must be on or after the beginning family name filter."))
                    Validator.Validations.Add(New FieldValidations.ValidateInteger("ProviderID", "A valid provider ID is required."))
                    Validator.Validations.Add(New FieldValidations.ValidateTextRange("ProviderNameFrom", "ProviderNameTo", "The ending provider name filter must be on or after the beginning provider name filter."))
                    Validator.Validations.Add(New FieldValidations.ValidateInteger("ScheduleID", "A valid schedule ID is required."))
                    Validator.Validations.Add(New FieldValidations.ValidateInteger("AttendanceSheetIDFrom", "A valid beginning attendance sheet ID is required."))
                    Validator.Validations.Add(New FieldValidations.ValidateInteger("AttendanceSheetIDTo", "A valid ending attendance sheet ID is required."))
                    Validator.Validations.Add(New FieldValidations.ValidateNumericRange("AttendanceSheetIDFrom", "AttendanceSheetIDTo", "The ending attendance sheet ID must be greater than or equal to the beginning attendance sheet ID."))
            End Select

            ' Adds the custom-property rules before ClientSideValidations reads Validator further
            ' down, so these rules reach the browser as well.
            GetAttendanceSheetCustomProperty(Nothing)

            ' Formats 1, 2, 3, 12, 36 and 57 clear the single-month flag for the view. Every other
            ' format sets it, including an unset option read as 0. Count splits any range into
            ' months whatever this flag holds, so the flag only affects what the page does with
            ' it.
            Select Case reportFormat
                Case 1, 2, 3, 12, 36, 57
                    ViewData("CheckSingleMonth") = False
                Case Else
                    ViewData("CheckSingleMonth") = True
            End Select

            ' Must come after every Validator.Validations.Add above; a rule added later is missing
            ' from this client-side set.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
            ' A missing or empty system option falls back to 1 before Convert.ToInt32. This
            ' matches the 1 that SetCriteria sends when the address fields are empty.
            ViewData("FamilyAddressDefault") = Convert.ToInt32(DefaultIfEmpty(CAREDataRepository.GetSystemOption("TimeSheetFamilyAddress"), 1))
            ' The provider address default follows the same fallback to 1 as the family default,
            ' which is also what @criProviderAddress receives in SetCriteria when the form leaves
            ' the field empty.
            ViewData("ProviderAddressDefault") = Convert.ToInt32(DefaultIfEmpty(CAREDataRepository.GetSystemOption("TimeSheetProviderAddress"), 1))

        End Sub

        ''' <summary>
        ''' Entry screen. The rights check runs before any data is read. Only
        ''' ModelValidationException is caught and shown through the Error view; other exceptions
        ''' propagate.
        ''' </summary>
        Function Index() As ActionResult
            ' If CheckSecurityRightsReport raises a ModelValidationException, it also ends on the
            ' Error view, since the rights check sits inside this Try.
            Try
                CAREDataRepository.CheckSecurityRightsReport()

                ' The option is converted implicitly to the enum. Any integer converts, even one
                ' with no matching member, and FormatString then holds the digits rather than a
                ' member name; a value of 999, for example, gives "999".
                Dim reportFormat As Enumerations.AttendanceSheetReportFormat = CAREDataRepository.GetSystemOption("TimeSheetReportFormat")
                ViewData("AttendanceSheetReportFormat") = reportFormat
                ViewData("FormatString") = reportFormat.ToString
                ' A missing property row comes back as Nothing here, and the If blocks below then
                ' supply the defaults. The object name is fixed text and does not follow
                ' ObjectName.
                Dim objPropertyAgencyDefault As ObjectControlProperty = CAREDataRepository.CustomPropsObjectProp("frptTimeSheet", "Agency", "DefaultValue")
                Dim objPropertyAgencyLocked As ObjectControlProperty = CAREDataRepository.CustomPropsObjectProp("frptTimeSheet", "Agency", "Locked")
                Dim objPropertySpecialistBasedDefault As ObjectControlProperty = CAREDataRepository.CustomPropsObjectProp("frptTimeSheet", "SpecialistBased", "DefaultValue")
                Dim objPropertySpecialistBasedLocked As ObjectControlProperty = CAREDataRepository.CustomPropsObjectProp("frptTimeSheet", "SpecialistBased", "Locked")
                ' The right is only looked up and handed to the view in GenIDStatSecurityObj; this
                ' action makes no decision from it.
                Dim objSecurity As SecurityRight = CAREDataRepository.SecurityRepository.FindObjectRights("AttendanceSheet_GenerateHistoryReport")
                ' DateAdd moves today one calendar month ahead and clamps the day, so on 31
                ' January it gives the last day of February. LastDayOfMonth of that date goes to
                ' GetDueDate, which is called here as a plain method; its JsonResult is opened
                ' through Data, and dueDate is read late-bound from the anonymous object.
                ViewData("DueDateBySysOptn") = GetDueDate(LastDayOfMonth(DateAdd(DateInterval.Month, 1, Date.Today))).Data.dueDate
                ViewData("AttendanceSheetStatus") = CAREDataRepository.AttendanceSheetStatuses()
                ViewData("GenIDStatSecurityObj") = objSecurity

                If objPropertyAgencyDefault IsNot Nothing Then
                    ' AgencyID gets the stored text unconverted, or 0 when no default property
                    ' exists. The Locked and SpecialistBased values go through CBool and must
                    ' convert.
                    ViewData("AgencyID") = objPropertyAgencyDefault.Value
                Else
                    ViewData("AgencyID") = 0
                End If
                If objPropertyAgencyLocked IsNot Nothing Then
                    ' CBool accepts "True", "False" or numeric text. Text such as "yes" throws
                    ' InvalidCastException, which the ModelValidationException handler below does
                    ' not catch.
                    ViewData("AgencyIDLocked") = CBool(objPropertyAgencyLocked.Value)
                Else
                    ViewData("AgencyIDLocked") = False
                End If
                If objPropertySpecialistBasedDefault IsNot Nothing Then
                    ViewData("SpecialistBased") = CBool(objPropertySpecialistBasedDefault.Value)
                Else
                    ViewData("SpecialistBased") = False
                End If
                If objPropertySpecialistBasedLocked IsNot Nothing Then
                    ViewData("SpecialistBasedLocked") = CBool(objPropertySpecialistBasedLocked.Value)
                Else
                    ViewData("SpecialistBasedLocked") = False
                End If

                ' These three formats use the DailyByClassroom view; all others use the default
                ' Index view.
                Select Case reportFormat
                    ' Criteria makes the same three-way view choice with its own copy of these
                    ' Case values, so adding a format to one list leaves the other unchanged.
                    Case Enumerations.AttendanceSheetReportFormat.CommunityConnectionsForChildCare,
                            Enumerations.AttendanceSheetReportFormat.PrironoCommunityCollege,
                        Enumerations.AttendanceSheetReportFormat.DailyByClassroom
                        Return View("DailyByClassroom")

                    Case Else
                        ' View() with no name resolves to the view named after the action, Index
                        ' in this case.
                        Return View()
                End Select
            Catch ex As ModelValidation.ModelValidationException
                ' The repository is passed along with the exception. DisplayNotice then carries
                ' the exception's message to the Error view returned next.
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>
        ''' Opens the criteria screen prefilled from schedule Id. OnActionExecuting has already
        ''' added the main field rules; the _Criteria rules are added on top, and
        ''' ClientSideValidations is read again so ViewData holds both sets. Id must match a
        ''' Schedules row, or SchedulePrefilled is Nothing and reading ChildID throws a
        ''' NullReferenceException that the ModelValidationException handler does not catch. Unlike
        ''' Index, GenIDStatSecurityObj is not set.
        ''' </summary>
        Function Criteria(ByVal Id As Integer, Optional CallerForm As Integer? = 0) As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()

                ' These rules use the _Criteria field names, so they check the criteria screen's
                ' own inputs. The StartDate and StopDate rules from OnActionExecuting stay in
                ' Validator beside them.
                Validator.Validations.Add(New FieldValidations.ValidateDate("StartDate_Criteria", "A valid start date is required."))
                Validator.Validations.Add(New FieldValidations.ValidateNotEmpty("StartDate_Criteria", "You must enter a start date."))
                Validator.Validations.Add(New FieldValidations.ValidateDate("StopDate_Criteria", "A valid stop date is required."))
                Validator.Validations.Add(New FieldValidations.ValidateNotEmpty("StopDate_Criteria", "You must enter a stop date."))
                Validator.Validations.Add(New FieldValidations.ValidateInteger("ScheduleID_Criteria", "A valid schedule ID is required."))

                ViewData("ClientSideValidations") = Validator.ClientSideValidations()

                Dim reportFormat As Enumerations.AttendanceSheetReportFormat = CAREDataRepository.GetSystemOption("TimeSheetReportFormat")
                Dim SchedulePrefilled As Schedule = (From e In CAREDataRepository.Entities.Schedules Where e.ID = Id).FirstOrDefault()

                ViewData("AttendanceSheetReportFormat") = reportFormat
                ViewData("FormatString") = reportFormat.ToString
                Dim objPropertyAgencyDefault As ObjectControlProperty = CAREDataRepository.CustomPropsObjectProp("frptTimeSheet", "Agency", "DefaultValue")
                Dim objPropertyAgencyLocked As ObjectControlProperty = CAREDataRepository.CustomPropsObjectProp("frptTimeSheet", "Agency", "Locked")
                Dim objPropertySpecialistBasedDefault As ObjectControlProperty = CAREDataRepository.CustomPropsObjectProp("frptTimeSheet", "SpecialistBased", "DefaultValue")
                Dim objPropertySpecialistBasedLocked As ObjectControlProperty = CAREDataRepository.CustomPropsObjectProp("frptTimeSheet", "SpecialistBased", "Locked")
                ' This is the same due-date lookup as in Index: one call to spGetTimeSheetDueDate
                ' through GetDueDate each time the screen loads.
                ViewData("DueDateBySysOptn") = GetDueDate(LastDayOfMonth(DateAdd(DateInterval.Month, 1, Date.Today))).Data.dueDate
                ViewData("AttendanceSheetStatus") = CAREDataRepository.AttendanceSheetStatuses()
                If objPropertyAgencyDefault IsNot Nothing Then
                    ViewData("AgencyID") = objPropertyAgencyDefault.Value
                Else
                    ViewData("AgencyID") = 0
                End If
                If objPropertyAgencyLocked IsNot Nothing Then
                    ViewData("AgencyIDLocked") = CBool(objPropertyAgencyLocked.Value)
                Else
                    ViewData("AgencyIDLocked") = False
                End If
                If objPropertySpecialistBasedDefault IsNot Nothing Then
                    ViewData("SpecialistBased") = CBool(objPropertySpecialistBasedDefault.Value)
                Else
                    ViewData("SpecialistBased") = False
                End If
                If objPropertySpecialistBasedLocked IsNot Nothing Then
                    ViewData("SpecialistBasedLocked") = CBool(objPropertySpecialistBasedLocked.Value)
                Else
                    ViewData("SpecialistBasedLocked") = False
                End If
                ' ChildID comes from the schedule row, while ScheduleID is the Id argument echoed
                ' back. The view therefore gets both the schedule and its child without a second
                ' query.
                ViewData("ChildID") = SchedulePrefilled.ChildID
                ViewData("ScheduleID") = Id

                Select Case reportFormat
                    Case Enumerations.AttendanceSheetReportFormat.CommunityConnectionsForChildCare,
                            Enumerations.AttendanceSheetReportFormat.PrironoCommunityCollege,
                            Enumerations.AttendanceSheetReportFormat.DailyByClassroom
                        ' CallerForm 1 selects the criteria variant of the view. Nothing or any
                        ' other value selects DailyByClassroom, because a Nothing comparison is
                        ' not True.
                        If CallerForm = 1 Then
                            Return View("DailyByClassroomCriteria")
                        Else
                            Return View("DailyByClassroom")
                        End If

                    Case Else
                        Return View()
                End Select

            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>
        ''' Passes TALREVANFormatID to the view as TALREVANFormat; no data is read.
        ''' </summary>
        <HttpGet()>
        Function CountByProvider(ByVal TALREVANFormatID As Integer) As ActionResult
            ViewData("TALREVANFormat") = TALREVANFormatID
            Return View()
        End Function

        ''' <summary>
        ''' Both dates go through CDate, so StartDate and StopDate must be present and parseable. An
        ''' empty or invalid value throws here, before any parameter is built. DisplayReport and
        ''' PrintCountByProviderReport call this overload for every layout.
        ''' </summary>
        Function SetCriteria(form As FormCollection) As List(Of SqlClient.SqlParameter)
            Return SetCriteria(CDate(form("StartDate")), CDate(form("StopDate")), form)
        End Function

        ''' <summary>
        ''' Builds the parameter list shared by the count, count-by-provider and sheet procedures.
        ''' Each name must match a parameter of the procedure it is sent to, because SQL Server
        ''' rejects unknown parameter names. Empty fields fall back to fixed values: 0 for the ID
        ''' filters; 2 for Premium, Variable, MultipleSites, AgencyOwnedCenter and Paperless; 1 for
        ''' SortBy, the two address fields and Agency. The dates come in as arguments so Count can
        ''' pass one month at a time. The result is returned through the function name, and each Add
        ''' appends to it.
        ''' </summary>
        Function SetCriteria(stardate As Date, stopdate As Date, form As FormCollection) As List(Of SqlClient.SqlParameter)

            SetCriteria = New List(Of SqlClient.SqlParameter)

            ' Each ID filter follows one pattern: FixDataType converts the form text to the SQL
            ' type, and DefaultIfEmpty swaps an empty result for the fallback. A DivisionID posted
            ' as "" is sent as 0.
            SetCriteria.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(stardate, SqlDbType.Date), DBNull.Value)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(stopdate, SqlDbType.Date), DBNull.Value)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criPremium", DefaultIfEmpty(FixDataType(form("Premium"), SqlDbType.Int), 2)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criVariable", DefaultIfEmpty(FixDataType(form("Variable"), SqlDbType.Int), 2)))
            ' The three Limit flags, and the other checkbox fields further down, go through
            ' GetCheckboxValue instead of FixDataType and DefaultIfEmpty. Their values come from
            ' that helper alone, with no fallback applied in this method.
            SetCriteria.Add(New SqlClient.SqlParameter("@criLimitByCertDates", GetCheckboxValue(form("LimitByCertificationDates"))))
            SetCriteria.Add(New SqlClient.SqlParameter("@criLimitByChildTermDate", GetCheckboxValue(form("LimitByChildTerminationDate"))))
            SetCriteria.Add(New SqlClient.SqlParameter("@criLimitByFamilyTermDate", GetCheckboxValue(form("LimitByFamilyTerminationDate"))))
            SetCriteria.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            ' Unlike the numeric ID filters, ProviderAPID is sent as the posted text with no
            ' FixDataType step. An empty value falls back to DBNull rather than 0.
            SetCriteria.Add(New SqlClient.SqlParameter("@criProviderAPID", DefaultIfEmpty(form("ProviderAPID"), DBNull.Value)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criMultipleSites", DefaultIfEmpty(FixDataType(form("MultipleSites"), SqlDbType.Int), 2)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criReprint", GetCheckboxValue(form("Reprint"))))

            ' The name bounds are read with "" as the fallback, so the Length tests below work on
            ' strings even when the form omits these fields.
            Dim ProviderNameFrom As String = DefaultIfEmpty(form("ProviderNameFrom"), "")
            Dim ProviderNameTo As String = DefaultIfEmpty(form("ProviderNameTo"), "")

            ' With both provider name filters empty, the pair goes through ReplaceValue with
            ' DBNull.Value as the replacement for "", so no name bounds reach the procedure.
            If ProviderNameFrom.Length = 0 And ProviderNameTo.Length = 0 Then
                SetCriteria.Add(New SqlClient.SqlParameter("@criProviderStart", ReplaceValue(ProviderNameFrom, "", DBNull.Value)))
                SetCriteria.Add(New SqlClient.SqlParameter("@criProviderStop", ReplaceValue(ProviderNameTo, "", DBNull.Value)))
            Else
                ' When either name bound is given, "zzz" is appended to the upper bound so names
                ' that begin with the To text still fall inside. From "Smith" To "Smith" is sent
                ' as "Smith" to "Smithzzz", which includes "Smithson". A filled From with an empty
                ' To gives a stop value of "zzz".
                SetCriteria.Add(New SqlClient.SqlParameter("@criProviderStart", ProviderNameFrom))
                ' An empty From with a filled To also takes this branch. The start then goes out
                ' as an empty string, not DBNull, so From "" To "Brown" is sent as "" to
                ' "Brownzzz".
                SetCriteria.Add(New SqlClient.SqlParameter("@criProviderStop", ProviderNameTo & "zzz"))
            End If

            SetCriteria.Add(New SqlClient.SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeID"), SqlDbType.Int), 0)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.Int), 2)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))

            Dim FamilyNameFrom As String = DefaultIfEmpty(form("FamilyNameFrom"), "")
            Dim FamilyNameTo As String = DefaultIfEmpty(form("FamilyNameTo"), "")

            ' Same rule for family names: both empty go through ReplaceValue, otherwise the upper
            ' bound gets "zzz".
            If FamilyNameFrom.Length = 0 And FamilyNameTo.Length = 0 Then
                SetCriteria.Add(New SqlClient.SqlParameter("@criFamilyStart", ReplaceValue(FamilyNameFrom, "", DBNull.Value)))
                SetCriteria.Add(New SqlClient.SqlParameter("@criFamilyStop", ReplaceValue(FamilyNameTo, "", DBNull.Value)))
            Else
                SetCriteria.Add(New SqlClient.SqlParameter("@criFamilyStart", FamilyNameFrom))
                SetCriteria.Add(New SqlClient.SqlParameter("@criFamilyStop", FamilyNameTo & "zzz"))
            End If

            SetCriteria.Add(New SqlClient.SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))

            Dim ChildNameFrom As String = DefaultIfEmpty(form("ChildNameFrom"), "")
            Dim ChildNameTo As String = DefaultIfEmpty(form("ChildNameTo"), "")

            ' Same rule for child names.
            If ChildNameFrom.Length = 0 And ChildNameTo.Length = 0 Then
                SetCriteria.Add(New SqlClient.SqlParameter("@criChildStart", ReplaceValue(ChildNameFrom, "", DBNull.Value)))
                SetCriteria.Add(New SqlClient.SqlParameter("@criChildStop", ReplaceValue(ChildNameTo, "", DBNull.Value)))
            Else
                SetCriteria.Add(New SqlClient.SqlParameter("@criChildStart", ChildNameFrom))
                SetCriteria.Add(New SqlClient.SqlParameter("@criChildStop", ChildNameTo & "zzz"))
            End If

            SetCriteria.Add(New SqlClient.SqlParameter("@criScheduleID", DefaultIfEmpty(FixDataType(form("ScheduleID"), SqlDbType.Int), 0)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
            ' @criUserID is taken from the repository; no form field feeds it.
            SetCriteria.Add(New SqlClient.SqlParameter("@criUserID", CAREDataRepository.UserID))
            ' SortBy and the two address choices are converted as TinyInt rather than Int. A
            ' posted value outside the TinyInt range depends on FixDataType for how it is handled.
            SetCriteria.Add(New SqlClient.SqlParameter("@criSortBy", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.TinyInt), 1)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criLogJob", GetCheckboxValue(form("LogJob"))))
            SetCriteria.Add(New SqlClient.SqlParameter("@criBlank", GetCheckboxValue(form("PrintBlank"))))
            SetCriteria.Add(New SqlClient.SqlParameter("@criProviderAddress", DefaultIfEmpty(FixDataType(form("ProviderAddress"), SqlDbType.TinyInt), 1)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criFamilyAddress", DefaultIfEmpty(FixDataType(form("FamilyAddress"), SqlDbType.TinyInt), 1)))
            ' The two ends of the sheet ID range default separately. Entering only
            ' AttendanceSheetIDFrom = 500 sends 500 as the start and 0 as the stop.
            SetCriteria.Add(New SqlClient.SqlParameter("@criTimeSheetIDStart", DefaultIfEmpty(FixDataType(form("AttendanceSheetIDFrom"), SqlDbType.Int), 0)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criTimeSheetIDStop", DefaultIfEmpty(FixDataType(form("AttendanceSheetIDTo"), SqlDbType.Int), 0)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criGenerateHistory", GetCheckboxValue(form("GenerateHistory"))))
            SetCriteria.Add(New SqlClient.SqlParameter("@criIncludePreviouslyPrintedTimesheets", GetCheckboxValue(form("IncludePreviouslyPrintedAttendanceSheets"))))
            SetCriteria.Add(New SqlClient.SqlParameter("@criCountByProvider", DefaultIfEmpty(FixDataType(form("CountByProvider"), SqlDbType.Int), 0)))
            SetCriteria.Add(New SqlClient.SqlParameter("@criBasedFamilySpecialist", GetCheckboxValue(form("SpecialistBased"))))
            ' An empty Agency sends 1. Index and Criteria, by contrast, put 0 into
            ' ViewData("AgencyID") when no default property exists.
            SetCriteria.Add(New SqlClient.SqlParameter("@criAgencyID", DefaultIfEmpty(FixDataType(form("Agency"), SqlDbType.TinyInt), 1)))
            ' Every field adds exactly one entry, so the list always holds 40 parameters in a
            ' fixed order whatever the form contains. Callers then append their own: Count sends
            ' 44, most DisplayReport branches 41, and the ValneLix branches 43.
            SetCriteria.Add(New SqlClient.SqlParameter("@criPaperless", DefaultIfEmpty(FixDataType(form("Paperless"), SqlDbType.TinyInt), 2)))
        End Function

        ''' <summary>
        ''' Serves both as a GET action and as a helper for Index and Criteria, which read
        ''' .Data.dueDate. The procedure result is converted to Date and sent through
        ''' ToShortDateString, so the text follows the server's current culture. A Nothing StopDate
        ''' leaves the parameter without a value, so SQL Server uses the procedure's default or
        ''' reports the parameter missing.
        ''' </summary>
        Function GetDueDate(ByVal StopDate As Date?) As JsonResult
            Dim params As New List(Of SqlClient.SqlParameter)
            ' Index and Criteria always pass a computed date. Only a direct request can leave
            ' StopDate as Nothing.
            params.Add(New SqlClient.SqlParameter("@criStopDate", StopDate))
            ' The returned field is converted implicitly to Date. If the procedure yields DBNull
            ' or a value that is not a date, the conversion throws here, before any JSON is built.
            Dim dueDateString As Date = New DatabaseUtilities(CAREDataRepository.Entities.Connection).ExecuteProcedureReturnField("spGetTimeSheetDueDate", params.ToArray)
            Return Json(New With {.dueDate = dueDateString.ToShortDateString}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Returns whatever spGetTimeSheetFormat yields, unconverted, as format. GET requests are
        ''' allowed.
        ''' </summary>
        Function SetFormatFromProgramGroup(ByVal ProgramGroupID As Integer) As JsonResult
            Dim params As New List(Of SqlClient.SqlParameter)
            ' ProgramGroupID is bound from the request and is the only parameter
            ' spGetTimeSheetFormat receives.
            params.Add(New SqlClient.SqlParameter("@criProgramGroupID", ProgramGroupID))
            Dim format As Object = New DatabaseUtilities(CAREDataRepository.Entities.Connection).ExecuteProcedureReturnField("spGetTimeSheetFormat", params.ToArray)
            Return Json(New With {.format = format}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Returns, as JSON, the number of sheets the current filters select together with the
        ''' format option. It builds the SetCriteria list again for each month piece and appends the
        ''' format ID, ProgramGroupID, ProviderSpecialistID and PaymentTechnician. Of these,
        ''' DisplayReport sends ProgramGroupID in most branches and the last two only for ValneLix;
        ''' the format ID goes only to srptTimeSheet_Count.
        ''' </summary>
        Function Count(form As FormCollection) As JsonResult
            ' total starts at 0, and each month's result is added to it. A procedure result that
            ' does not convert to Integer throws at the assignment to sheetCount, and no partial
            ' total is returned.
            Dim total As Integer
            Dim sheetCount As Integer
            ' Read once and returned as format. The implicit conversion to Integer throws if the
            ' option holds non-numeric text.
            Dim attsheetformat As Integer = CAREDataRepository.GetSystemOption("TimeSheetReportFormat")
            ' CDate throws on an empty or unparsable StartDate or StopDate before any count is
            ' run.
            Dim currentmonth As Date = CDate(form("StartDate"))
            Dim rangeEnd As Date = CDate(form("StopDate"))

            ' Counts month by month. The range is cut at each month end, srptTimeSheet_Count runs
            ' once per piece, and the results are summed. StartDate 15 January and StopDate 10
            ' March give three calls: 15–31 January, 1–28 February in a non-leap year, and 1–10
            ' March. When StopDate is before StartDate the loop never runs and the count is 0.
            While currentmonth <= rangeEnd
                ' DateTime.DaysInMonth accounts for the year, so a leap-year February ends on the
                ' 29th and that day is included in the February piece.
                Dim currentlastDay As Date = New DateTime(currentmonth.Year, currentmonth.Month, DateTime.DaysInMonth(currentmonth.Year, currentmonth.Month))
                ' The last piece ends at StopDate, not at the month end, so days after StopDate
                ' are never counted.
                Dim currentEnd As Date = If(rangeEnd < currentlastDay, rangeEnd, currentlastDay)
                ' A new list is built for each piece because its dates differ. Reusing one list
                ' would also stack the four Add calls below once more every month.
                Dim params As List(Of SqlClient.SqlParameter) = SetCriteria(currentmonth, currentEnd, form)
                ' Reads the system option again rather than using attsheetformat. Both come from
                ' the same TimeSheetReportFormat option.
                params.Add(New SqlClient.SqlParameter("@criReportFormatID", CAREDataRepository.GetSystemOption("TimeSheetReportFormat")))
                ' ProgramGroupID uses the same 0 fallback as DisplayReport, so the count and the
                ' sheets filter program groups alike.
                params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                params.Add(New SqlClient.SqlParameter("@criProviderSpecialistID", DefaultIfEmpty(FixDataType(form("ProviderSpecialistID"), SqlDbType.Int), 0)))
                ' The form field is named PaymentTechnician while the parameter is
                ' @criPaymentTechnicianID. The ValneLix branches of DisplayReport read the same
                ' field name.
                params.Add(New SqlClient.SqlParameter("@criPaymentTechnicianID", DefaultIfEmpty(FixDataType(form("PaymentTechnician"), SqlDbType.Int), 0)))
                ' A new DatabaseUtilities is created on the same connection for every month, so a
                ' twelve-month range makes twelve procedure calls in sequence.
                sheetCount = New DatabaseUtilities(CAREDataRepository.Entities.Connection).ExecuteProcedureReturnField("srptTimeSheet_Count", params.ToArray)
                total += sheetCount
                ' Moves to the first of the next month, so only the first piece can start
                ' mid-month. Adding a month to currentmonth itself would keep the start day: 15
                ' January would become 15 February, and 1–14 February would never be counted.
                currentmonth = New Date(currentmonth.Year, currentmonth.Month, 1).AddMonths(1)
            End While

            ' Json is called without JsonRequestBehavior.AllowGet, so MVC refuses this result on a
            ' GET request and Count must be posted. The format value goes back with the total so
            ' the caller can act on the layout.
            Return Json(New With {.format = attsheetformat, .count = total})
        End Function

        Function PrintCountByProviderReport(form As FormCollection) As ActionResult
            Dim params As List(Of SqlClient.SqlParameter) = SetCriteria(form)
            params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            Report = New AttendanceSheetReport_CountByProvider
            StoredProcedureName = "srptTimeSheet_CountByProvider"
            ' Report, StoredProcedureName, CriteriaData, Parameters and FileName are all assigned
            ' on the controller before Preview, which receives only the three flag arguments.
            CriteriaData = form
            Parameters = params.ToArray()
            FileName = "AttendanceSheetCountByProviderReport"
            ' Unlike DisplayReport, this action reads no Export or isExcelExport field, so this
            ' report only ever takes this preview call.
            Return Me.Preview(False, 0, False)
        End Function
        ''' <summary>
        ''' Builds and renders the attendance sheets. It first sets the members every layout shares
        ''' and runs SetCriteria. The TimeSheetReportFormat option then picks the report class,
        ''' procedure and parameter arrays, and for the TALREVAN formats the TALREVANFormat field
        ''' makes that choice. Finally it writes the QUADELIO plain-text export, previews for Excel
        ''' export, or previews normally.
        ''' </summary>
        Function DisplayReport(form As FormCollection) As ActionResult
            Dim AdditionalParams As New List(Of SqlClient.SqlParameter)
            Dim exportAsExcel As Boolean

            ' These go to AdditionalParameters, separate from the procedure's Parameters, and
            ' their names carry no @. An empty DueDate or StopDate gives Nothing.
            AdditionalParams.Add(New SqlClient.SqlParameter("_PrintSlipSheet", GetCheckboxValue(form("PrintSlipSheet"))))
            AdditionalParams.Add(New SqlClient.SqlParameter("_DueDate", DefaultIfEmpty(FixDataType(form("DueDate"), SqlDbType.Date), Nothing)))
            AdditionalParams.Add(New SqlClient.SqlParameter("_StopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), Nothing)))
            ' This default procedure is replaced only in the branches that name their own.
            StoredProcedureName = "srptTimeSheet_Default"
            CriteriaData = form
            Me.Timeout = 7000    'timesheets may timeout

            ' Runs for every layout, including those that build their own list below. StartDate
            ' and StopDate must therefore parse even when the branch never sends this list.
            Dim params As List(Of SqlClient.SqlParameter) = SetCriteria(form)

            ' The plain-text export path ignores this value and names its download file itself.
            FileName = "AttendanceSheetReport"

            ' The layout is chosen by the TimeSheetReportFormat system option. Each branch sets
            ' Report and both parameter arrays. A branch that does not set StoredProcedureName
            ' keeps srptTimeSheet_Default from above. ToArray copies the list, so any Add to
            ' params or AdditionalParams must come before that branch's ToArray, or the report
            ' never sees the value.
            Select Case CAREDataRepository.GetSystemOption("TimeSheetReportFormat")
                ' The option is read once more for this switch and matched against enum members,
                ' so the branch follows the numeric value stored in the option. A value no Case
                ' names, including a number with no enum member, reaches Case Else at the end and
                ' gets the Default report.
                Case Enumerations.AttendanceSheetReportFormat.LanneNia
                    ' TALREVAN sub-layout 8 builds this same report. It names
                    ' srptTimeSheet_Default explicitly, while this branch relies on the default
                    ' set before the switch.
                    Report = New AttendanceSheetReport_LanneNia
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.Bananas
                    ' TALREVAN sub-layout 53 builds the same report with the same default
                    ' procedure and the same 41 parameters.
                    Report = New AttendanceSheetReport_Bananas
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.Dortadex
                    ' TALREVAN sub-layout 24 repeats this branch. Both keep srptTimeSheet_Default,
                    ' since neither names a procedure.
                    Report = New AttendanceSheetReport_Dortadex
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.Beanstalk
                    Report = New AttendanceSheetReport_Beanstalk
                    ' srptTimeSheet_Beanstalk receives the 40 SetCriteria entries with
                    ' @criProgramGroupID appended. TALREVAN sub-layout 17 sends the same list to
                    ' the same procedure.
                    StoredProcedureName = "srptTimeSheet_Beanstalk"
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    AdditionalParameters = AdditionalParams.ToArray
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.Calendar
                    Report = New AttendanceSheetReport_Calendar
                    ' srptTimeSheet_Calendar also feeds the ZENLELIX and BrileBex reports. A
                    ' change to its result set therefore reaches three system formats and TALREVAN
                    ' sub-layouts 1, 12 and 3.
                    StoredProcedureName = "srptTimeSheet_Calendar"
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.CAVellalin
                    ' The enum member and the report class carry different names here. No TALREVAN
                    ' sub-layout selects AttendanceSheetReport_MimeNo, so this system format is
                    ' its only route, and it runs srptTimeSheet_Default.
                    Report = New AttendanceSheetReport_MimeNo
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.GARBEMEX
                    ' The GARBEMEX report reads srptTimeSheet_SELVITOR, the procedure the SELVITOR
                    ' format also uses. TALREVAN sub-layout 47 makes the same pairing.
                    Report = New AttendanceSheetReport_GARBEMEX
                    StoredProcedureName = "srptTimeSheet_SELVITOR"
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    AdditionalParameters = AdditionalParams.ToArray
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.GARBEMEX_DORROVO
                    ' This report has a procedure of its own, which TALREVAN sub-layout 55 also
                    ' selects.
                    Report = New AttendanceSheetReport_GARBEMEX_DORROVO
                    StoredProcedureName = "srptTimeSheet_GARBEMEX_DORROVO"
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    AdditionalParameters = AdditionalParams.ToArray
                    Parameters = params.ToArray()

                ' For the TALREVAN system formats, the sub-layout comes from the TALREVANFormat form
                ' field. The form string is compared with integers, so it is converted to a number
                ' first: a missing field compares as 0 and reaches the Default layout at the end,
                ' while an empty or non-numeric value throws InvalidCastException. The first
                ' matching branch wins.
                Case Enumerations.AttendanceSheetReportFormat.TALREVAN, Enumerations.AttendanceSheetReportFormat.TALREVANMonthly,
                        Enumerations.AttendanceSheetReportFormat.TALREVANBridge
                    ' Sub-layout 8 uses the LanneNia report and sets srptTimeSheet_Default
                    ' explicitly.
                    If form("TALREVANFormat") = 8 Then
                        ' Each ElseIf below converts form("TALREVANFormat") again. A value that
                        ' matches nothing, such as 60, is therefore converted and compared once
                        ' per branch before it reaches the Else.
                        Report = New AttendanceSheetReport_LanneNia
                        ' Naming srptTimeSheet_Default here has the same effect as leaving the
                        ' procedure set before the switch in place.
                        StoredProcedureName = "srptTimeSheet_Default"
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 53 Then
                        Report = New AttendanceSheetReport_Bananas
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 24 Then
                        Report = New AttendanceSheetReport_Dortadex
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 17 Then
                        Report = New AttendanceSheetReport_Beanstalk
                        StoredProcedureName = "srptTimeSheet_Beanstalk"
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 1 Then 'Calendar
                        Report = New AttendanceSheetReport_Calendar
                        StoredProcedureName = "srptTimeSheet_Calendar"
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 47 Then
                        Report = New AttendanceSheetReport_GARBEMEX
                        StoredProcedureName = "srptTimeSheet_SELVITOR"
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 55 Then
                        Report = New AttendanceSheetReport_GARBEMEX_DORROVO
                        StoredProcedureName = "srptTimeSheet_GARBEMEX_DORROVO"
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 2 Then
                        ' No system format in this switch builds the TALREVAN_DailySignature
                        ' report, so sub-layout 2 is its only route.
                        Report = New AttendanceSheetReport_TALREVAN_DailySignature
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        ' Sub-layouts 2, 57 and 36 also hand the report the raw StartDate as an
                        ' additional parameter, defaulting to 0 when empty. It is added before
                        ' AdditionalParams.ToArray so it is in the copy. The two signature layouts
                        ' share srptTimeSheet_TALREVAN.
                        AdditionalParams.Add(New SqlClient.SqlParameter("StartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.DateTime), 0)))
                        ' srptTimeSheet_TALREVAN receives the usual 41-entry params. The extra
                        ' StartDate goes only to the report through AdditionalParameters, not to
                        ' the procedure.
                        StoredProcedureName = "srptTimeSheet_TALREVAN"
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 57 Then
                        ' Sub-layout 57 pairs the Bridge report with its own procedure,
                        ' srptTimeSheet_TALREVANBridge. It passes StartDate to the report the same
                        ' way sub-layouts 2 and 36 do, and no system format reaches this report.
                        Report = New AttendanceSheetReport_TALREVAN_Bridge
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        AdditionalParams.Add(New SqlClient.SqlParameter("StartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.DateTime), 0)))
                        StoredProcedureName = "srptTimeSheet_TALREVANBridge"
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 36 Then
                        ' The monthly signature report shares srptTimeSheet_TALREVAN with
                        ' sub-layout 2 and differs from it only in the report class. No system
                        ' format builds it directly.
                        Report = New AttendanceSheetReport_TALREVAN_MonthlySignature
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        AdditionalParams.Add(New SqlClient.SqlParameter("StartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.DateTime), 0)))
                        StoredProcedureName = "srptTimeSheet_TALREVAN"
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 6 Then
                        Report = New AttendanceSheetReport_LANTEMEX
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 28 Then
                        Report = New AttendanceSheetReport_GARLAVIO
                        StoredProcedureName = "srptTimeSheet_GARLAVIO"
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 14 Then
                        Report = New AttendanceSheetReport_MIVORIA
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 41 Then
                        Report = New AttendanceSheetReport_MIVORIA_MonthlySignature
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 7 Then
                        Report = New AttendanceSheetReport_ELRATIA
                        StoredProcedureName = "srptTimeSheet_ELRATIA"
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 15 Then
                        Report = New AttendanceSheetReport_DradeRen
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 22 Then
                        Report = New AttendanceSheetReport_BriraRio
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 35 Then
                        Report = New AttendanceSheetReport_ZennonoCDC
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 19 Then
                        Report = New AttendanceSheetReport_LandeVik
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 18 Then
                        ' Sub-layout 18 sends its own list instead of params. Its dates go as
                        ' @criDateFrom and @criDateTo, and only these eight filters reach the
                        ' procedure; every other form filter is ignored. The specialist flag here
                        ' goes through FixDataType as a Bit, not through GetCheckboxValue.
                        Report = New AttendanceSheetReport_CCC
                        StoredProcedureName = "srptTimeSheet_CCC"
                        Dim CCCparams As New List(Of SqlClient.SqlParameter)
                        CCCparams.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
                        CCCparams.Add(New SqlClient.SqlParameter("@criDateFrom", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
                        CCCparams.Add(New SqlClient.SqlParameter("@criDateTo", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
                        CCCparams.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
                        CCCparams.Add(New SqlClient.SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
                        ' @criPrintAddress here comes from a PrintAddress field, not from the
                        ' ProviderAddress and FamilyAddress fields that SetCriteria reads.
                        CCCparams.Add(New SqlClient.SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), SqlDbType.TinyInt), 1)))
                        CCCparams.Add(New SqlClient.SqlParameter("@criBasedFamilySpecialist", DefaultIfEmpty(FixDataType(form("SpecialistBased"), SqlDbType.Bit), 0)))
                        CCCparams.Add(New SqlClient.SqlParameter("@criAgencyID", DefaultIfEmpty(FixDataType(form("Agency"), SqlDbType.TinyInt), 1)))
                        Parameters = CCCparams.ToArray

                        ' AdditionalParams is still passed, so the report receives
                        ' _PrintSlipSheet, _DueDate and _StopDate even though the procedure takes
                        ' its own date pair.
                        AdditionalParameters = AdditionalParams.ToArray

                    ElseIf form("TALREVANFormat") = 23 Then
                        Report = New AttendanceSheetReport_MideZo
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 42 Then
                        Report = New AttendanceSheetReport_DORVAVAN
                        StoredProcedureName = "srptTimeSheet_DORVAVAN"
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 32 Then
                        Report = New AttendanceSheetReport_EES
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 12 Then
                        Report = New AttendanceSheetReport_ZENLELIX
                        AdditionalParameters = AdditionalParams.ToArray
                        StoredProcedureName = "srptTimeSheet_Calendar"
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 13 Then 'Daily By Classroom
                        ' Sub-layout 13 covers a single day: @criDate comes from StartDate, and
                        ' StopDate is not sent.
                        Report = New AttendanceSheetReport_DailyByClassroom
                        ' Because only StartDate reaches @criDate, StopDate has no effect on the
                        ' data. SetCriteria has still parsed StopDate with CDate above, so it must
                        ' hold a valid date.
                        StoredProcedureName = "srptTimeSheet_DailyByClassroom"
                        Dim DBCparams As New List(Of SqlClient.SqlParameter)
                        DBCparams.Add(New SqlClient.SqlParameter("@criDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
                        DBCparams.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
                        DBCparams.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
                        DBCparams.Add(New SqlClient.SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
                        DBCparams.Add(New SqlClient.SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), SqlDbType.TinyInt), 1)))
                        DBCparams.Add(New SqlClient.SqlParameter("@criBasedFamilySpecialist", DefaultIfEmpty(FixDataType(form("SpecialistBased"), SqlDbType.Bit), 0)))
                        DBCparams.Add(New SqlClient.SqlParameter("@criAgencyID", DefaultIfEmpty(FixDataType(form("Agency"), SqlDbType.TinyInt), 1)))
                        Parameters = DBCparams.ToArray

                        ' The report still receives _StopDate through AdditionalParameters, even
                        ' though the procedure never sees a stop date.
                        AdditionalParameters = AdditionalParams.ToArray

                    ElseIf form("TALREVANFormat") = 4 Then
                        ' Sub-layout 4 and the system SELVITOR branch set the same report and
                        ' procedure.
                        Report = New AttendanceSheetReport_SELVITOR
                        StoredProcedureName = "srptTimeSheet_SELVITOR"
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 9 Then
                        Report = New AttendanceSheetReport_QUADELIO
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 61 Then
                        Report = New AttendanceSheetReport_FENRONOR
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 49 Then
                        Report = New AttendanceSheetReport_NORRARA
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 27 Then
                        Report = New AttendanceSheetReport_ICES
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 20 Then
                        Report = New AttendanceSheetReport_GARNEVIA
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 62 Then
                        Report = New AttendanceSheetReportGARNEVIA_2
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 58 Then
                        Report = New AttendanceSheetReport_Obderix
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 25 Then
                        Report = New AttendanceSheetReport_VALSATRO
                        StoredProcedureName = "srptTimeSheet_VALSATRO"
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 37 Then
                        ' Sub-layouts 25 and 37 both call srptTimeSheet_VALSATRO with the same
                        ' parameters and differ only in the report class.
                        Report = New AttendanceSheetReport_VALSATRO_Monthly_Signature
                        StoredProcedureName = "srptTimeSheet_VALSATRO"
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 40 Then
                        ' Sub-layout 40 sends its own six parameters. No address choice or
                        ' specialist flag reaches the procedure.
                        Report = New AttendanceSheetReport_WelvorixWeekly
                        ' The dates keep the SetCriteria names @criStartDate and @criStopDate.
                        ' ProgramGroupID, the name filters and every checkbox flag are left out of
                        ' this list.
                        StoredProcedureName = "srptTimeSheet_Welvorix_Weekly"
                        Dim MWparams As New List(Of SqlClient.SqlParameter)
                        MWparams.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
                        MWparams.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
                        MWparams.Add(New SqlClient.SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
                        MWparams.Add(New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
                        MWparams.Add(New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
                        MWparams.Add(New SqlClient.SqlParameter("@criAgencyID", DefaultIfEmpty(FixDataType(form("Agency"), SqlDbType.TinyInt), 1)))

                        Parameters = MWparams.ToArray
                        AdditionalParameters = AdditionalParams.ToArray

                    ElseIf form("TALREVANFormat") = 43 Then
                        Report = New AttendanceSheetReport_WelvorixCollege
                        StoredProcedureName = "srptTimeSheet_WelvorixCollege"
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 59 Then
                        Report = New AttendanceSheetReport_ZenvoTra
                        StoredProcedureName = "srptTimeSheet_ZenvoTra"
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 30 Then
                        Report = New AttendanceSheetReport_PFS
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 33 Then
                        Report = New AttendanceSheetReport_Placer
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 29 Then
                        Report = New AttendanceSheetReport_OBLATIX
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 3 Then
                        Report = New AttendanceSheetReport_BrileBex
                        StoredProcedureName = "srptTimeSheet_Calendar"
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 21 Then
                        Report = New AttendanceSheetReport_IxroTo_CenterBased
                        ' srptTimeSheet_4CsRenroRio_CenterBased serves both the IxroTo_CenterBased
                        ' report here and the RENLATIX report of sub-layout 46, each with the same
                        ' 41 parameters.
                        StoredProcedureName = "srptTimeSheet_4CsRenroRio_CenterBased"
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 52 Then
                        ' Sub-layouts 52 and 32 both use the EES report.
                        Report = New AttendanceSheetReport_EES
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 46 Then
                        Report = New AttendanceSheetReport_RENLATIX
                        StoredProcedureName = "srptTimeSheet_4CsRenroRio_CenterBased"
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 10 Then
                        ' The procedure is assigned before the report here. The order of the two
                        ' assignments has no effect, because Preview runs only after the switch.
                        StoredProcedureName = "srptTimeSheet_Lordavel"
                        Report = New AttendanceSheetReport_Lordavel
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 54 Then
                        Report = New AttendanceSheetReport_ZalveVex
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 26 Then
                        Report = New AttendanceSheetReport_SYNORIX
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 63 Then
                        Report = New AttendanceSheetReport_JALLEBEX
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 56 Then
                        Report = New AttendanceSheetReport_ValneLix
                        StoredProcedureName = "srptTimeSheet_ValneLix"
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        ' The ValneLix branches are the only sheet layouts that also send
                        ' @criProviderSpecialistID and @criPaymentTechnicianID, the same two
                        ' filters Count sends to srptTimeSheet_Count.
                        params.Add(New SqlClient.SqlParameter("@criProviderSpecialistID", DefaultIfEmpty(FixDataType(form("ProviderSpecialistID"), SqlDbType.Int), 0)))
                        params.Add(New SqlClient.SqlParameter("@criPaymentTechnicianID", DefaultIfEmpty(FixDataType(form("PaymentTechnician"), SqlDbType.Int), 0)))
                        ' With the two extra filters this branch sends 43 parameters: the 40 from
                        ' SetCriteria, ProgramGroupID, and these two.
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 50 Then
                        Report = New AttendanceSheetReport_NorreZa
                        ' srptTimeSheet_4CsVelvora is named only here and in the system NorreZa
                        ' branch.
                        StoredProcedureName = "srptTimeSheet_4CsVelvora"
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 11 Then 'Standard
                        ' Sub-layout 11 and the final Else build identical settings. Value 11 and
                        ' an unmatched TALREVANFormat therefore produce the same sheets.
                        Report = New AttendanceSheetReport_Default
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 16 Then
                        Report = New AttendanceSheetReport_Evvavik
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 48 Then
                        Report = New AttendanceSheetReport_CALNEREL
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 5 Then
                        Report = New AttendanceSheetReport_DorreRix
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 34 Then
                        Report = New AttendanceSheetReport_TALNOZO
                        StoredProcedureName = "srptTimeSheet_TALNOZO"
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 38 Then
                        Report = New AttendanceSheetReport_PELRELIA
                        StoredProcedureName = "srptTimeSheet_PELRELIA"
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 44 Then
                        ' Sub-layouts 44 and 51, like 28, read srptTimeSheet_GARLAVIO; only the
                        ' report class differs between them.
                        Report = New AttendanceSheetReport_SyneTor
                        StoredProcedureName = "srptTimeSheet_GARLAVIO"
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 51 Then
                        Report = New AttendanceSheetReport_SyneTor2
                        StoredProcedureName = "srptTimeSheet_GARLAVIO"
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        AdditionalParameters = AdditionalParams.ToArray
                        Parameters = params.ToArray()

                    ElseIf form("TALREVANFormat") = 31 Then
                        ' Sub-layout 31 sends its own eight-parameter list, as sub-layout 18 does,
                        ' but with @criStartDate and @criStopDate as the date names.
                        Report = New AttendanceSheetReport_GARMEZA
                        StoredProcedureName = "srptTimeSheet_GARMEZA"
                        Dim YuParams As New List(Of SqlClient.SqlParameter)
                        YuParams.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
                        YuParams.Add(New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
                        YuParams.Add(New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
                        YuParams.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
                        YuParams.Add(New SqlClient.SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
                        YuParams.Add(New SqlClient.SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), SqlDbType.TinyInt), 1)))
                        YuParams.Add(New SqlClient.SqlParameter("@criBasedFamilySpecialist", DefaultIfEmpty(FixDataType(form("SpecialistBased"), SqlDbType.Bit), 0)))
                        YuParams.Add(New SqlClient.SqlParameter("@criAgencyID", DefaultIfEmpty(FixDataType(form("Agency"), SqlDbType.TinyInt), 1)))
                        Parameters = YuParams.ToArray
                        AdditionalParameters = AdditionalParams.ToArray

                    ElseIf form("TALREVANFormat") = 39 Then
                        ' The monthly default report keeps srptTimeSheet_Default, the same
                        ' procedure as the standard layout; only the report class changes.
                        Report = New AttendanceSheetReport_DefaultMonthly
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()

                    Else
                        Report = New AttendanceSheetReport_Default
                        AdditionalParameters = AdditionalParams.ToArray
                        params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                        Parameters = params.ToArray()
                    End If

                Case Enumerations.AttendanceSheetReportFormat.LANTEMEX
                    ' TALREVAN sub-layout 6 builds the same report with the default procedure and
                    ' the same parameters.
                    Report = New AttendanceSheetReport_LANTEMEX
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.GARLAVIO
                    ' TALREVAN sub-layout 28 sets this same report and procedure.
                    Report = New AttendanceSheetReport_GARLAVIO
                    StoredProcedureName = "srptTimeSheet_GARLAVIO"
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.MIVORIA
                    ' TALREVAN sub-layout 14 repeats this branch, default procedure included.
                    Report = New AttendanceSheetReport_MIVORIA
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.MIVORIAMonthly
                    ' The system member and the report class differ in name. TALREVAN sub-layout
                    ' 41 selects the same monthly signature report.
                    Report = New AttendanceSheetReport_MIVORIA_MonthlySignature
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.ELRATIA
                    ' TALREVAN sub-layout 7 sets this same report and srptTimeSheet_ELRATIA.
                    Report = New AttendanceSheetReport_ELRATIA
                    StoredProcedureName = "srptTimeSheet_ELRATIA"
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    AdditionalParameters = AdditionalParams.ToArray
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.DradeRen
                    ' TALREVAN sub-layout 15 repeats this branch.
                    Report = New AttendanceSheetReport_DradeRen
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.BriraRio
                    ' TALREVAN sub-layout 22 repeats this branch.
                    Report = New AttendanceSheetReport_BriraRio
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.MinovioCDC
                    ' The system member and the report class carry different names here. TALREVAN
                    ' sub-layout 35 selects the same ZennonoCDC report.
                    Report = New AttendanceSheetReport_ZennonoCDC
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.LandeVik
                    ' TALREVAN sub-layout 19 repeats this branch.
                    Report = New AttendanceSheetReport_LandeVik
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.CommunityConnectionsForChildCare
                    ' This system format and TALREVAN sub-layout 18 build the same eight-entry
                    ' list from separate copies of the code, so a change to one list does not
                    ' reach the other.
                    Report = New AttendanceSheetReport_CCC
                    StoredProcedureName = "srptTimeSheet_CCC"
                    ' Same own list as sub-layout 18; the params from SetCriteria are not sent.
                    Dim CCCparams As New List(Of SqlClient.SqlParameter)
                    CCCparams.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
                    CCCparams.Add(New SqlClient.SqlParameter("@criDateFrom", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
                    CCCparams.Add(New SqlClient.SqlParameter("@criDateTo", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
                    CCCparams.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
                    CCCparams.Add(New SqlClient.SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
                    CCCparams.Add(New SqlClient.SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), SqlDbType.TinyInt), 1)))
                    CCCparams.Add(New SqlClient.SqlParameter("@criBasedFamilySpecialist", DefaultIfEmpty(FixDataType(form("SpecialistBased"), SqlDbType.Bit), 0)))
                    CCCparams.Add(New SqlClient.SqlParameter("@criAgencyID", DefaultIfEmpty(FixDataType(form("Agency"), SqlDbType.TinyInt), 1)))
                    Parameters = CCCparams.ToArray

                    AdditionalParameters = AdditionalParams.ToArray

                Case Enumerations.AttendanceSheetReportFormat.MideZo
                    ' TALREVAN sub-layout 23 repeats this branch.
                    Report = New AttendanceSheetReport_MideZo
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.DORVAVAN
                    ' TALREVAN sub-layout 42 sets the same report and srptTimeSheet_DORVAVAN.
                    Report = New AttendanceSheetReport_DORVAVAN
                    StoredProcedureName = "srptTimeSheet_DORVAVAN"
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.EducationalEnrichmentSystem
                    ' The system branch is a third route to the EES report, next to sub-layouts 32
                    ' and 52, and all three keep srptTimeSheet_Default.
                    Report = New AttendanceSheetReport_EES
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.ZENLELIX
                    Report = New AttendanceSheetReport_ZENLELIX
                    AdditionalParameters = AdditionalParams.ToArray
                    StoredProcedureName = "srptTimeSheet_Calendar"
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.DailyByClassroom
                    ' Index and Criteria show the DailyByClassroom view for this format, and this
                    ' branch pairs that view with the single-date parameter list.
                    Report = New AttendanceSheetReport_DailyByClassroom
                    StoredProcedureName = "srptTimeSheet_DailyByClassroom"
                    ' Same single-day list as sub-layout 13.
                    Dim DBCparams As New List(Of SqlClient.SqlParameter)
                    DBCparams.Add(New SqlClient.SqlParameter("@criDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
                    DBCparams.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
                    DBCparams.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
                    DBCparams.Add(New SqlClient.SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
                    DBCparams.Add(New SqlClient.SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), SqlDbType.TinyInt), 1)))
                    DBCparams.Add(New SqlClient.SqlParameter("@criBasedFamilySpecialist", DefaultIfEmpty(FixDataType(form("SpecialistBased"), SqlDbType.Bit), 0)))
                    DBCparams.Add(New SqlClient.SqlParameter("@criAgencyID", DefaultIfEmpty(FixDataType(form("Agency"), SqlDbType.TinyInt), 1)))
                    Parameters = DBCparams.ToArray

                    AdditionalParameters = AdditionalParams.ToArray

                Case Enumerations.AttendanceSheetReportFormat.SELVITOR
                    Report = New AttendanceSheetReport_SELVITOR
                    StoredProcedureName = "srptTimeSheet_SELVITOR"
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    AdditionalParameters = AdditionalParams.ToArray
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.QUADELIO
                    ' The plain-text export below reuses the Parameters this branch sets. When
                    ' Export converts to True, the report created here is never rendered.
                    Report = New AttendanceSheetReport_QUADELIO
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.FENRONOR
                    ' TALREVAN sub-layout 61 repeats this branch.
                    Report = New AttendanceSheetReport_FENRONOR
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.NORRARA
                    ' TALREVAN sub-layout 49 repeats this branch.
                    Report = New AttendanceSheetReport_NORRARA
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.ICES
                    ' TALREVAN sub-layout 27 repeats this branch.
                    Report = New AttendanceSheetReport_ICES
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.GARNEVIA
                    ' TALREVAN sub-layout 20 repeats this branch.
                    Report = New AttendanceSheetReport_GARNEVIA
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.KCSOSII
                    ' This member builds the GARNEVIA_2 report, as sub-layout 62 does, with the
                    ' default procedure.
                    Report = New AttendanceSheetReportGARNEVIA_2
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.LCOE
                    ' The member and the report class differ in name. TALREVAN sub-layout 58
                    ' selects the same Obderix report.
                    Report = New AttendanceSheetReport_Obderix
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.VALSATRO
                    ' TALREVAN sub-layout 25 sets this same report and procedure.
                    Report = New AttendanceSheetReport_VALSATRO
                    StoredProcedureName = "srptTimeSheet_VALSATRO"
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    AdditionalParameters = AdditionalParams.ToArray
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.MOAFMonthly
                    ' This monthly member shares srptTimeSheet_VALSATRO with the VALSATRO branch
                    ' above and swaps only the report class, as sub-layout 37 does.
                    Report = New AttendanceSheetReport_VALSATRO_Monthly_Signature
                    StoredProcedureName = "srptTimeSheet_VALSATRO"
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    AdditionalParameters = AdditionalParams.ToArray
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.Welvorix
                    Report = New AttendanceSheetReport_WelvorixWeekly
                    StoredProcedureName = "srptTimeSheet_Welvorix_Weekly"
                    ' Same list as sub-layout 40.
                    Dim MWparams As New List(Of SqlClient.SqlParameter)
                    MWparams.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
                    MWparams.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
                    MWparams.Add(New SqlClient.SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
                    MWparams.Add(New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
                    MWparams.Add(New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
                    MWparams.Add(New SqlClient.SqlParameter("@criAgencyID", DefaultIfEmpty(FixDataType(form("Agency"), SqlDbType.TinyInt), 1)))

                    Parameters = MWparams.ToArray
                    AdditionalParameters = AdditionalParams.ToArray

                Case Enumerations.AttendanceSheetReportFormat.WelvorixCollege
                    ' TALREVAN sub-layout 43 sets the same report and
                    ' srptTimeSheet_WelvorixCollege.
                    Report = New AttendanceSheetReport_WelvorixCollege
                    StoredProcedureName = "srptTimeSheet_WelvorixCollege"
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.ZenvoTra
                    ' TALREVAN sub-layout 59 sets the same report and srptTimeSheet_ZenvoTra.
                    Report = New AttendanceSheetReport_ZenvoTra
                    StoredProcedureName = "srptTimeSheet_ZenvoTra"
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.PeninsulaFamilyServices
                    ' TALREVAN sub-layout 30 selects the same PFS report with the default
                    ' procedure.
                    Report = New AttendanceSheetReport_PFS
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.Placer
                    ' TALREVAN sub-layout 33 selects this same report class.
                    Report = New AttendanceSheetReport_Placer
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.RiverToCoastChildrensServices
                    ' The member and the report class differ in name. TALREVAN sub-layout 29
                    ' selects the same OBLATIX report.
                    Report = New AttendanceSheetReport_OBLATIX
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.BrileBex
                    ' TALREVAN sub-layout 3 repeats this branch, including srptTimeSheet_Calendar.
                    Report = New AttendanceSheetReport_BrileBex
                    StoredProcedureName = "srptTimeSheet_Calendar"
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.IxroToCenterBased
                    ' TALREVAN sub-layout 21 repeats this branch.
                    Report = New AttendanceSheetReport_IxroTo_CenterBased
                    StoredProcedureName = "srptTimeSheet_4CsRenroRio_CenterBased"
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    AdditionalParameters = AdditionalParams.ToArray
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.SOLRORIA
                    ' No TALREVAN sub-layout builds the SOLRORIA report, so this system format is
                    ' its only route, with srptTimeSheet_Default.
                    Report = New AttendanceSheetReport_SOLRORIA
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.SouthOfMarketChildrenCenter
                    ' The RENLATIX report shares its procedure with the IxroTo_CenterBased report,
                    ' and sub-layout 46 sets this same pairing.
                    Report = New AttendanceSheetReport_RENLATIX
                    StoredProcedureName = "srptTimeSheet_4CsRenroRio_CenterBased"
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    AdditionalParameters = AdditionalParams.ToArray
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.Lordavel
                    ' TALREVAN sub-layout 10 sets the same report and procedure.
                    Report = New AttendanceSheetReport_Lordavel
                    StoredProcedureName = "srptTimeSheet_Lordavel"
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.SYNORIX
                    ' TALREVAN sub-layout 26 repeats this branch.
                    Report = New AttendanceSheetReport_SYNORIX
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.JALLEBEX
                    ' TALREVAN sub-layout 63 repeats this branch.
                    Report = New AttendanceSheetReport_JALLEBEX
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.ValneLix
                    ' This branch sends the same 43 parameters as sub-layout 56: the SetCriteria
                    ' list, ProgramGroupID and the two filters that Count also sends.
                    Report = New AttendanceSheetReport_ValneLix
                    StoredProcedureName = "srptTimeSheet_ValneLix"
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    params.Add(New SqlClient.SqlParameter("@criProviderSpecialistID", DefaultIfEmpty(FixDataType(form("ProviderSpecialistID"), SqlDbType.Int), 0)))
                    params.Add(New SqlClient.SqlParameter("@criPaymentTechnicianID", DefaultIfEmpty(FixDataType(form("PaymentTechnician"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.NorreZa
                    ' TALREVAN sub-layout 50 sets the same report and srptTimeSheet_4CsVelvora.
                    Report = New AttendanceSheetReport_NorreZa
                    StoredProcedureName = "srptTimeSheet_4CsVelvora"
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.Standard
                    ' Standard builds the same settings as the Case Else below and as TALREVAN
                    ' sub-layout 11.
                    Report = New AttendanceSheetReport_Default
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.ZalveVex
                    ' TALREVAN sub-layout 54 repeats this branch.
                    Report = New AttendanceSheetReport_ZalveVex
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.Evvavik
                    ' TALREVAN sub-layout 16 repeats this branch.
                    Report = New AttendanceSheetReport_Evvavik
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.CALNEREL
                    ' TALREVAN sub-layout 48 repeats this branch.
                    Report = New AttendanceSheetReport_CALNEREL
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.DorreRix
                    ' TALREVAN sub-layout 5 repeats this branch.
                    Report = New AttendanceSheetReport_DorreRix
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.TALNOZO
                    ' TALREVAN sub-layout 34 sets the same report and srptTimeSheet_TALNOZO.
                    Report = New AttendanceSheetReport_TALNOZO
                    StoredProcedureName = "srptTimeSheet_TALNOZO"
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    AdditionalParameters = AdditionalParams.ToArray
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.PELRELIA
                    ' TALREVAN sub-layout 38 sets the same report and srptTimeSheet_PELRELIA.
                    Report = New AttendanceSheetReport_PELRELIA
                    StoredProcedureName = "srptTimeSheet_PELRELIA"
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    AdditionalParameters = AdditionalParams.ToArray
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.SyneTor
                    ' TALREVAN sub-layout 44 repeats this branch.
                    Report = New AttendanceSheetReport_SyneTor
                    StoredProcedureName = "srptTimeSheet_GARLAVIO"
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    AdditionalParameters = AdditionalParams.ToArray
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.SyneTor2
                    ' TALREVAN sub-layout 51 repeats this branch.
                    Report = New AttendanceSheetReport_SyneTor2
                    StoredProcedureName = "srptTimeSheet_GARLAVIO"
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    AdditionalParameters = AdditionalParams.ToArray
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.PrironoCommunityCollege
                    ' This member builds the GARMEZA report, as sub-layout 31 does, and its name
                    ' does not match the report class.
                    Report = New AttendanceSheetReport_GARMEZA
                    StoredProcedureName = "srptTimeSheet_GARMEZA"
                    ' Same list as sub-layout 31, sent to the GARMEZA report and procedure.
                    Dim YuParams As New List(Of SqlClient.SqlParameter)
                    YuParams.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
                    YuParams.Add(New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
                    YuParams.Add(New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
                    YuParams.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
                    YuParams.Add(New SqlClient.SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
                    YuParams.Add(New SqlClient.SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), SqlDbType.TinyInt), 1)))
                    YuParams.Add(New SqlClient.SqlParameter("@criBasedFamilySpecialist", DefaultIfEmpty(FixDataType(form("SpecialistBased"), SqlDbType.Bit), 0)))
                    YuParams.Add(New SqlClient.SqlParameter("@criAgencyID", DefaultIfEmpty(FixDataType(form("Agency"), SqlDbType.TinyInt), 1)))
                    Parameters = YuParams.ToArray
                    AdditionalParameters = AdditionalParams.ToArray

                Case Enumerations.AttendanceSheetReportFormat.GarriVo
                    ' No TALREVAN sub-layout selects the GarriVo report, and this branch keeps
                    ' srptTimeSheet_Default.
                    Report = New AttendanceSheetReport_GarriVo
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    AdditionalParameters = AdditionalParams.ToArray
                    Parameters = params.ToArray()

                Case Enumerations.AttendanceSheetReportFormat.DefaultMonthly
                    ' TALREVAN sub-layout 39 repeats this branch.
                    Report = New AttendanceSheetReport_DefaultMonthly
                    AdditionalParameters = AdditionalParams.ToArray
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    Parameters = params.ToArray()

                ' Formats without a branch of their own use the Default layout and
                ' srptTimeSheet_Default, with @criProgramGroupID added.
                Case Else
                    Report = New AttendanceSheetReport_Default
                    params.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
                    AdditionalParameters = AdditionalParams.ToArray
                    Parameters = params.ToArray()
            End Select

            ' A missing Export field is Nothing, which VB treats as equal to "", so exportAsExcel
            ' stays False. A present value must convert with CBool: "True", "False" or a number.
            If form("Export") <> "" Then
                ' CBool("1") gives True and CBool("0") gives False. Text such as "yes" throws
                ' InvalidCastException, and nothing in this method catches it.
                exportAsExcel = CBool(form("Export"))
            End If

            ' Plain-text export happens only when the system format itself is QUADELIO. TALREVAN
            ' sub-layout 9, which uses the QUADELIO report, does not take this path. The export runs
            ' srptTimeSheet_Export with the Parameters array the QUADELIO branch set, and no report is
            ' rendered.
            If exportAsExcel And CAREDataRepository.GetSystemOption("TimeSheetReportFormat") = Enumerations.AttendanceSheetReportFormat.QUADELIO Then
                ' Parameters is already an array, and ToArray makes one more copy for the call.
                ' srptTimeSheet_Export receives the same 41 entries as the QUADELIO sheet
                ' procedure, so it must accept every one of those names.
                Dim ds As DataSet = New DatabaseUtilities(CAREDataRepository.Entities.Connection).ExecuteProcedureReturnDataSet("srptTimeSheet_Export", Parameters.ToArray)
                Dim timesheets As New List(Of String)
                ' Only the first result table is read. Each column value goes on its own line,
                ' upper-cased with the current culture, and each sheet ends with a form feed. A
                ' row ("Ann", NULL) becomes "ANN", NewLine, an empty line for the DBNull, then the
                ' form feed.
                For Each dr As DataRow In ds.Tables(0).Rows
                    ' record starts empty for each row, so no values carry over from one sheet to
                    ' the next.
                    Dim record As String = ""
                    For Each dc As DataColumn In ds.Tables(0).Columns
                        ' Values are written in the column order the procedure returns, so
                        ' reordering its select list reorders the lines of every sheet in the
                        ' file.
                        record &= String.Format("{0}{1}", DefaultIfEmpty(dr(dc.ColumnName).ToString.ToUpper, ""), Environment.NewLine)
                    Next
                    record &= vbFormFeed
                    timesheets.Add(record)
                Next
                Dim fileContent As String = ""
                For Each s In timesheets
                    ' A NewLine is added only between sheets, so the file has no leading separator
                    ' and ends with the last sheet's form feed.
                    If fileContent <> "" Then fileContent &= Environment.NewLine
                    fileContent &= s
                Next
                ' Encoding.UTF8.GetBytes writes no byte order mark, so the file starts directly
                ' with the first value.
                Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(fileContent)
                ' This File overload sends the bytes as a download named
                ' Export-TimeSheet_Export.txt with a text/plain content type.
                Return File(bytes, "text/plain", "Export-TimeSheet_Export.txt")

            ElseIf Not form("isExcelExport") Is Nothing Then
                ' FormCollection joins repeated keys with commas, so a field posted twice arrives
                ' as, for example, "1,0". Only the first value is passed to Preview.
                Dim arrIsExcelExportVal = form("isExcelExport").ToString.Split(",")
                ' Only presence is tested above, so an empty isExcelExport also takes this path;
                ' Split then gives one empty piece, which becomes the second argument. When Export
                ' is True but the format is not QUADELIO, control also reaches this test.
                Return Preview(True, arrIsExcelExportVal(0), True)
            Else
                ' This plain path is used when isExcelExport is absent. PrintCountByProviderReport
                ' calls Preview with the same arguments.
                Return Preview(False, 0, False)
            End If

        End Function

        ''' <summary>
        ''' Adds validation rules from the custom properties stored for this report's controls. A
        ''' subObject of Nothing selects only controls with no sub-object. An Objects row whose
        ''' CARENETObjectName equals ObjectName must exist; otherwise ReportObject is Nothing and
        ''' the query throws once ToList runs it. DefaultValue, InputMask and MaxLength always add a
        ''' rule. Required and Locked add one only when true, Visible only when false, and other
        ''' property names are ignored.
        ''' </summary>
        Sub GetAttendanceSheetCustomProperty(subObject As String)

            ' FirstOrDefault runs this lookup at once. The control query below reads
            ' ReportObject.CARENETObjectName from it, which equals ObjectName whenever a row is
            ' found.
            Dim ReportObject As CAREData.Object = (From e In CAREDataRepository.Entities.Objects Where e.CARENETObjectName = Me.ObjectName Select e).FirstOrDefault
            Dim ReportControlsQuery As IQueryable(Of CAREData.ObjectControl) = From n In CAREDataRepository.Entities.ObjectControls
                                                                                Where n.Object.CARENETObjectName = ReportObject.CARENETObjectName
            ' OnActionExecuting passes Nothing, so only controls without a CARENETObjectSub reach
            ' Validator there. A non-Nothing subObject keeps only the controls of that one
            ' sub-object.
            If subObject IsNot Nothing Then
                ReportControlsQuery = ReportControlsQuery.Where(Function(s) s.CARENETObjectSub = subObject)
            Else
                ReportControlsQuery = ReportControlsQuery.Where(Function(s) s.CARENETObjectSub Is Nothing)
            End If
            ' The Where filters are composed on the IQueryable first, so the database returns only
            ' the matching controls when ToList runs.
            Dim ReportControls As List(Of CAREData.ObjectControl) = ReportControlsQuery.ToList
            For Each control As CAREData.ObjectControl In ReportControls
                ' One query runs per control. Include loads Property and ObjectControl with each
                ' row, since the loop reads their names and aliases.
                Dim controlproperties As List(Of CAREData.ObjectControlProperty) = (From e In CAREDataRepository.Entities.ObjectControlProperties.Include("Property").Include("ObjectControl")
                                                                                    Where e.ObjectControlID = control.ID Select e).ToList
                ' Properties are handled in the order the query returns them, and one control may
                ' add several rules. A control with Required "True", Visible "True" and MaxLength
                ' "10" adds a required rule and a max-length rule naming 10 characters; Visible
                ' adds nothing.
                For Each controlproperty As CAREData.ObjectControlProperty In controlproperties
                    If controlproperty.Property.Name = "DefaultValue" Then
                        ' DefaultValue adds a rule whatever the stored value is, an empty one
                        ' included.
                        Validator.Validations.Add(New CustomPropertiesValidator.SetDefaultValueProperty(controlproperty.ObjectControl.CARENETControlName, controlproperty.Value))
                    ElseIf controlproperty.Property.Name = "Required" Then
                        ' The stored value must convert with CBool, or this throws
                        ' InvalidCastException; the same applies to Locked and Visible below.
                        If CBool(controlproperty.Value) Then
                            Validator.Validations.Add(New CustomPropertiesValidator.SetRequiredProperty(controlproperty.ObjectControl.CARENETControlName, $"This field is required: {controlproperty.ObjectControl.ControlAlias}"))
                        End If
                    ElseIf controlproperty.Property.Name = "InputMask" Then
                        ' InputMask, like DefaultValue, passes the stored text to its rule
                        ' unchanged.
                        Validator.Validations.Add(New CustomPropertiesValidator.SetInputMaskProperty(controlproperty.ObjectControl.CARENETControlName, controlproperty.Value))
                    ElseIf controlproperty.Property.Name = "Locked" Then
                        ' The Locked message is fixed text. Unlike the Required and MaxLength
                        ' messages, it does not name the control's alias.
                        If CBool(controlproperty.Value) Then Validator.Validations.Add(New CustomPropertiesValidator.SetLockedProperty(controlproperty.ObjectControl.CARENETControlName, "This field is locked."))
                    ElseIf controlproperty.Property.Name = "Visible" Then
                        If Not CBool(controlproperty.Value) Then Validator.Validations.Add(New CustomPropertiesValidator.SetVisibleProperty(controlproperty.ObjectControl.CARENETControlName, "This field has a visibility property."))
                    ElseIf controlproperty.Property.Name = "MaxLength" Then
                        ' The stored MaxLength text is placed into the message as is. The rule
                        ' receives only the control name and this message, not a separate number.
                        Validator.Validations.Add(New CustomPropertiesValidator.SetMaxLengthProperty(controlproperty.ObjectControl.CARENETControlName, $"You cannot enter more than {controlproperty.Value} characters into {controlproperty.ObjectControl.ControlAlias} field."))
                    End If
                Next
            Next

        End Sub

    End Class
End Namespace
