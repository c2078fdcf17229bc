' Builds the navigation menus for the report pages and the setup pages of an ASP.NET MVC
' application. BuildReportsList and BuildSetupFormsList follow the same path: wrap the current
' HttpContext, pair it with empty route data in a UrlHelper over the global route table, create
' one ReportCategoryGroup per category, fill it with ReportInfo entries whose URL comes from
' helper.Action with an explicit area, and sort it. Every category's entries are then appended
' into an All group, which is sorted once more and placed first in the list given to the public
' fields. The reports path takes three entries out of All before that final sort, while the setup
' path keeps all of them. The public fields are the only shared state, and each Build method
' writes only its own set.
Imports System.Web
Imports System.Web.Mvc
Imports System.Web.Routing

Namespace UtilityClasses
''' <summary>
''' Builds the report and setup menus as named category groups plus a combined "All" group for each.
''' Each menu entry holds a display name, an ID and a URL generated from the MVC routes of the
''' current application.
''' </summary>
Public Class MenuListBuilder

    ''' <summary>
    ''' Set by BuildReportsList. This is the same object as the first element of ReportsByCategory.
    ''' </summary>
    Public AllReports As ReportCategoryGroup
    ''' <summary>
    ''' Set by BuildReportsList. The first element is the All group, followed by each report
    ''' category.
    ''' </summary>
    Public ReportsByCategory As List(Of ReportCategoryGroup)

    ''' <summary>
    ''' Set by BuildSetupFormsList. The first element is the All setup group, followed by each setup
    ''' category.
    ''' </summary>
    Public setupFormCategories As List(Of ReportCategoryGroup)
    ''' <summary>
    ''' Set by BuildSetupFormsList, together with the per-category fields below. Each holds the same
    ''' object that appears in setupFormCategories.
    ''' </summary>
    Public AllSetups As ReportCategoryGroup
    ''' <summary>
    ''' Holds the group whose CategoryName is "Agency", with 5 entries. The nine per-category setup
    ''' fields are declared in the same order as elements 1 to 9 of setupFormCategories, so
    ''' AgencySetups matches element 1 and StatusSetups matches element 9.
    ''' </summary>
    Public AgencySetups As ReportCategoryGroup
    ''' <summary>
    ''' Holds the group whose CategoryName is "Demographics", with 21 entries; it matches element 2
    ''' of setupFormCategories.
    ''' </summary>
    Public DemographicSetups As ReportCategoryGroup
    ''' <summary>
    ''' Holds the group named "Eligibility", with 14 entries; element 3 of setupFormCategories.
    ''' </summary>
    Public EligibilitySetups As ReportCategoryGroup
    ''' <summary>
    ''' Holds the group named "NOA", with 5 entries; element 4 of setupFormCategories.
    ''' </summary>
    Public NOASetups As ReportCategoryGroup
    ''' <summary>
    ''' Holds the group named "Payment/Fees", not "Payment", with 6 entries; element 5 of
    ''' setupFormCategories.
    ''' </summary>
    Public PaymentSetups As ReportCategoryGroup
    ''' <summary>
    ''' Holds the group named "Program", with 4 entries; element 6 of setupFormCategories.
    ''' </summary>
    Public ProgramSetups As ReportCategoryGroup
    ''' <summary>
    ''' Holds the group named "Provider/Certificate", with 11 entries; element 7 of
    ''' setupFormCategories.
    ''' </summary>
    Public ProviderSetups As ReportCategoryGroup
    ''' <summary>
    ''' Holds the group named "Rates/Hours", with 9 entries; element 8 of setupFormCategories.
    ''' </summary>
    Public RatesSetups As ReportCategoryGroup
    ''' <summary>
    ''' Holds the group named "Status/Compliance", with 8 entries; element 9 and the last of
    ''' setupFormCategories.
    ''' </summary>
    Public StatusSetups As ReportCategoryGroup

    ''' <summary>
    ''' Builds nothing, so every field stays Nothing until BuildReportsList or BuildSetupFormsList
    ''' is called. The two methods are independent, and each fills only its own fields.
    ''' </summary>
    Public Sub New()
    End Sub


    ''' <summary>
    ''' Rebuilds all report menu groups from scratch on each call and replaces the report fields. It
    ''' must run during a request with routes registered.
    ''' </summary>
    Public Sub BuildReportsList()

        ' Needs a live request. Outside one HttpContext.Current is Nothing, HttpContextWrapper
        ' throws ArgumentNullException, and none of the report fields are assigned.
        Dim html As HttpContextBase = New HttpContextWrapper(HttpContext.Current)
        ' Empty route data means no ambient area, controller or action from the current request
        ' leaks into the generated URLs. Each link depends only on the values passed to Action, so
        ' the menu is the same whichever page builds it.
        Dim mockroutes As RouteData = New RouteData()
        ' URLs come from the application's registered route table, so routes must be registered
        ' before this runs. When no route matches, Action returns Nothing rather than throwing,
        ' and that entry gets an empty link.
        Dim helper As UrlHelper = New UrlHelper(New RequestContext(html, mockroutes), RouteTable.Routes)


        'REPORTS LIST
        Dim caseMgmtGroup As New ReportCategoryGroup
        ' Reports is used straight after New with no assignment, so ReportCategoryGroup has to
        ' create its own empty Reports list, or the first Add throws NullReferenceException.
        ' CategoryName is the label the group carries into ReportsByCategory. This group ends up
        ' with 34 entries.
        caseMgmtGroup.CategoryName = "Case Management"
        ' Every report link passes the Reports area explicitly. Because the route data above is
        ' empty, leaving the area out would produce a link outside that area.
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 29, .Name = "Attendance Sheets", .URL = helper.Action("Index", "AttendanceSheetReport", New With {.Area = "Reports"})})
        ' Each helper.Action call runs once here and its result is stored as a string, so every
        ' URL is fixed when the list is built. Routes added or changed later show up only after
        ' BuildReportsList runs again.
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 2, .Name = "Audit Log", .URL = helper.Action("Index", "AuditLogReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 11, .Name = "CalWORKs Expiration", .URL = helper.Action("Index", "CalWORKsExpirationReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 3, .Name = "Caseload", .URL = helper.Action("Index", "CaseloadReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 4, .Name = "Certificate", .URL = helper.Action("Index", "CertificateReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 5, .Name = "Certificate Status", .URL = helper.Action("Index", "CertificateStatusReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 6, .Name = "Child Absence", .URL = helper.Action("Index", "ChildAbsenceReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 7, .Name = "Child Aging", .URL = helper.Action("Index", "ChildAgingReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 8, .Name = "Compliance", .URL = helper.Action("Index", "ComplianceReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 9, .Name = "Evening/Weekend Schedules", .URL = helper.Action("Index", "EveningWeekendSchedulesReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 10, .Name = "Family", .URL = helper.Action("Index", "FamilyReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 12, .Name = "Family Contact Status", .URL = helper.Action("Index", "FamilyContactStatusReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 13, .Name = "Family Count", .URL = helper.Action("Index", "FamilyCountReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 14, .Name = "Family Recertification", .URL = helper.Action("Index", "FamilyRecertificationReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 15, .Name = "Family TANF", .URL = helper.Action("Index", "FamilyTANFReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 16, .Name = "Hourly FT Rates", .URL = helper.Action("Index", "HourlyFTRateReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 20, .Name = "Pending Cases", .URL = helper.Action("Index", "PendingCasesReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 21, .Name = "Provider", .URL = helper.Action("Index", "ProviderReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 22, .Name = "Provider Listing by Program", .URL = helper.Action("Index", "ProviderListingByProgramReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 23, .Name = "Provider NOA", .URL = helper.Action("Index", "ProviderNOAReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 24, .Name = "Rate Book Aging", .URL = helper.Action("Index", "RateBookAgingReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 25, .Name = "Rate Type Exception", .URL = helper.Action("Index", "RateTypeExceptionReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 26, .Name = "Reminders", .URL = helper.Action("Index", "ReminderReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 27, .Name = "RMR Exception", .URL = helper.Action("Index", "RMRExceptionReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 28, .Name = "Status Notes", .URL = helper.Action("Index", "StatusNoteReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 30, .Name = "Provider Count", .URL = helper.Action("Index", "ProviderCountReport", New With {.Area = "Reports"})})
        ' Report IDs are not unique in this method. 30 is used twice here, and 772, 775, 776 and
        ' 777-range values recur across groups. Anything that looks an entry up by ID alone gets
        ' the first match.
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 30, .Name = "Rank Data Export", .URL = helper.Action("Index", "RankReport", New With {.Area = "Reports"})})
        ' Route values are written into the generated URL as given, so this link's controller
        ' segment starts with a lowercase letter, unlike its neighbours. MVC's default controller
        ' factory matches controller names without regard to case, so the casing changes only the
        ' URL text.
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 772, .Name = "Provider Enrollment Count", .URL = helper.Action("Index", "providerEnrollmentCountReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 31, .Name = "Demographic Data Export", .URL = helper.Action("Index", "DemographicDataExportReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 777, .Name = "Restricted Right Report", .URL = helper.Action("Index", "RestrictedRightsReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 776, .Name = "Security Object Comparison Report", .URL = helper.Action("Index", "SecurityObjectComparisonReport", New With {.Area = "Reports"})})
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 774, .Name = "SSA Monthly Child Care Report", .URL = helper.Action("Index", "SSAMonthlyChildCareReport", New With {.Area = "Reports"})})
        ' ID 775 is shared with Subsidized Provider Report in Provider Payment. Both stay in All,
        ' because the only IDs removed from All are 341, 344 and 674.
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 775, .Name = "SMS Log Report", .URL = helper.Action("Index", "SMSUtilityReport", New With {.Area = "Reports"})})
        ' Shares ID 776 with Security Object Comparison Report a few entries above. Within Case
        ' Management alone an ID lookup for 776 therefore has two matches, and Find returns
        ' whichever comes first in the list's current order.
        caseMgmtGroup.Reports.Add(New ReportInfo() With {.ID = 776, .Name = "Provider Non-Operational Days Report", .URL = helper.Action("Index", "ProviderNonOpDaysReport", New With {.Area = "Reports"})})

        ' Sort uses ReportInfo's own default comparison, so the order in which entries are added
        ' above does not affect the menu. List.Sort is not stable, so entries that compare as
        ' equal can come out in either order.
        caseMgmtGroup.Reports.Sort()

        ' Center-Based ends up with 23 entries. Several of its controllers are also linked from
        ' Government or Provider Payment. For each of the three pairs removed from All, the
        ' Center-Based entry is the copy that All keeps.
        Dim centerBasedGroup As New ReportCategoryGroup
        centerBasedGroup.CategoryName = "Center-Based"
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 111, .Name = "Annual Immunization", .URL = helper.Action("Index", "AnnualImmunizationReport", New With {.Area = "Reports"})})
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 112, .Name = "Attendance and Enrollment", .URL = helper.Action("Index", "AttendanceEnrollmentReport", New With {.Area = "Reports"})})
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 113, .Name = "Attendance Summary", .URL = helper.Action("Index", "AttendanceSummaryReport", New With {.Area = "Reports"})})
        ' CD9400Report also appears in Government as ID 341, which is removed from All.
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 114, .Name = "CD-9400", .URL = helper.Action("Index", "CD9400Report", New With {.Area = "Reports"})})
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 115, .Name = "Attendance Hours By Month", .URL = helper.Action("Index", "AttendanceHoursByMonthReport", New With {.Area = "Reports"})})
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 117, .Name = "Enrollment Activity", .URL = helper.Action("Index", "EnrollmentActivityReport", New With {.Area = "Reports"})})
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 116, .Name = "Initial Sheet", .URL = helper.Action("Index", "InitialSheetReport", New With {.Area = "Reports"})})
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 119, .Name = "Monthly Attendance Billing", .URL = helper.Action("Index", "MonthlyAttendanceBillingReport", New With {.Area = "Reports"})})
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 181, .Name = "Enrollment and Attendance Register", .URL = helper.Action("Index", "EnrollmentAttendanceRegisterReport", New With {.Area = "Reports"})})
        ' Government entry 342, shown as "CDNFS 9500 Attendance", links to this same controller
        ' under another name. Only 341, 344 and 674 are removed from All, so All lists this report
        ' twice, once under each name.
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 121, .Name = "FENVARIO 9500 Attendance", .URL = helper.Action("Index", "FENVARIO9500AttendanceReport", New With {.Area = "Reports"})})
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 130, .Name = "Personal Rights", .URL = helper.Action("Index", "PersonalRightsReport", New With {.Area = "Reports"})})
        ' Government entry 346, shown as "CDNFS 8501 DORTANOR", uses this controller too. Both
        ' copies stay in All under their different names.
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 131, .Name = "FENVARIO 8501 DORTANOR", .URL = helper.Action("Index", "FENVARIO8501DORTANORReport", New With {.Area = "Reports"})})
        ' This is one of four uses of ID 772 across the report groups, and two of them are in this
        ' group. Government entry 347 links to the same controller under the name "CDNFS 9500
        ' DORTANOR", and All keeps both.
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 772, .Name = "FENVARIO 9500 DORTANOR", .URL = helper.Action("Index", "FENVARIO9500DORTANORReport", New With {.Area = "Reports"})})
        ' Government entry 344 has this same name and controller and is the copy removed from All.
        ' In All, this Center-Based entry is therefore the only FENVARIO 9516-D.
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 132, .Name = "FENVARIO 9516-D", .URL = helper.Action("Index", "FENVARIO9516DReport", New With {.Area = "Reports"})})
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 133, .Name = "Consent for Emergency Medical Treatment", .URL = helper.Action("Index", "ConsentForEmergencyMedicalTreatmentReport", New With {.Area = "Reports"})})
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 137, .Name = "Hourly Child Count", .URL = helper.Action("Index", "HourlyChildCountReport", New With {.Area = "Reports"})})
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 138, .Name = "Immunization Record", .URL = helper.Action("Index", "ImmunizationRecordReport", New With {.Area = "Reports"})})
        ' Uses the same controller as Immunization Record but a different action, so two menu
        ' entries open different pages of one controller.
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 772, .Name = "Immunization Report Center Based", .URL = helper.Action("CenterBasedCriteria", "ImmunizationRecordReport", New With {.Area = "Reports"})})
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 139, .Name = "Roster", .URL = helper.Action("Index", "RosterReport", New With {.Area = "Reports"})})
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 140, .Name = "Sign In Sheet", .URL = helper.Action("Index", "SignInSheetReport", New With {.Area = "Reports"})})
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 142, .Name = "Staff Sign In Sheet", .URL = helper.Action("Index", "StaffSignInSheetReport", New With {.Area = "Reports"})})
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 141, .Name = "Average Daily Attendance", .URL = helper.Action("Index", "AverageDailyAttendanceReport", New With {.Area = "Reports"})})
        ' The display name and the controller are set independently. This entry shows "Child Care
        ' Facility Roster" but routes to LIC9040Report, and changing one leaves the other as it
        ' is.
        centerBasedGroup.Reports.Add(New ReportInfo() With {.ID = 771, .Name = "Child Care Facility Roster", .URL = helper.Action("Index", "LIC9040Report", New With {.Area = "Reports"})})
        ' Sort with no comparer uses the default comparer for ReportInfo. That needs ReportInfo to
        ' implement IComparable(Of ReportInfo) or IComparable; without it, Sort throws
        ' InvalidOperationException as soon as two entries are compared. Every Sort call in this
        ' class relies on this.
        centerBasedGroup.Reports.Sort()

        Dim familyFeeGroup As New ReportCategoryGroup
        familyFeeGroup.CategoryName = "Family Fee"
        ' The first two Family Fee entries link to AR-named controllers (ARAgingReport,
        ' ARTransactionReport), while their shown names say Family Fee. To find the page behind a
        ' menu item, follow the controller value, not the name. The group ends up with 8 entries.
        familyFeeGroup.Reports.Add(New ReportInfo() With {.ID = 220, .Name = "Family Fee Aging", .URL = helper.Action("Index", "ARAgingReport", New With {.Area = "Reports"})})
        familyFeeGroup.Reports.Add(New ReportInfo() With {.ID = 221, .Name = "Family Fee Transaction", .URL = helper.Action("Index", "ARTransactionReport", New With {.Area = "Reports"})})
        familyFeeGroup.Reports.Add(New ReportInfo() With {.ID = 222, .Name = "Family Fee History", .URL = helper.Action("Index", "FamilyFeeHistoryReport", New With {.Area = "Reports"})})
        familyFeeGroup.Reports.Add(New ReportInfo() With {.ID = 223, .Name = "Family Fee Listing", .URL = helper.Action("Index", "FamilyFeeListingReport", New With {.Area = "Reports"})})
        familyFeeGroup.Reports.Add(New ReportInfo() With {.ID = 224, .Name = "Family Fees (by Classroom)", .URL = helper.Action("Index", "FamilyFeeSummaryByClassroomReport", New With {.Area = "Reports"})})
        familyFeeGroup.Reports.Add(New ReportInfo() With {.ID = 225, .Name = "Family Fee Activity Statement", .URL = helper.Action("Index", "FamilyFeeActivityStatementReport", New With {.Area = "Reports"})})
        familyFeeGroup.Reports.Add(New ReportInfo() With {.ID = 226, .Name = "Family Fee Tax Certificate", .URL = helper.Action("Index", "FamilyFeeTaxCertificateReport", New With {.Area = "Reports"})})
        familyFeeGroup.Reports.Add(New ReportInfo() With {.ID = 227, .Name = "Family Fee Payment Receipt", .URL = helper.Action("Index", "FamilyFeePaymentReceiptReport", New With {.Area = "Reports"})})
        familyFeeGroup.Reports.Sort()

        Dim foodProgramGroup As New ReportCategoryGroup
        foodProgramGroup.CategoryName = "Food Program"
        foodProgramGroup.Reports.Add(New ReportInfo() With {.ID = 120, .Name = "Child and Adult Care Food Program", .URL = helper.Action("Index", "ChildAndAdultCareFoodProgramReport", New With {.Area = "Reports"})})
        foodProgramGroup.Reports.Add(New ReportInfo() With {.ID = 134, .Name = "Food Program Application", .URL = helper.Action("Index", "FoodProgramApplicationReport", New With {.Area = "Reports"})})
        ' BuildSetupFormsList builds a setup page with the same display name, using controller
        ' FoodProgramEligibility in the Setup area. The two entries live in separate lists, so the
        ' shared name never appears twice in one menu.
        foodProgramGroup.Reports.Add(New ReportInfo() With {.ID = 135, .Name = "Food Program Eligibility", .URL = helper.Action("Index", "FoodProgramEligibilityReport", New With {.Area = "Reports"})})
        foodProgramGroup.Reports.Add(New ReportInfo() With {.ID = 136, .Name = "Food Program Snack", .URL = helper.Action("Index", "FoodProgramSnackReport", New With {.Area = "Reports"})})
        foodProgramGroup.Reports.Add(New ReportInfo() With {.ID = 118, .Name = "Meal Checklist", .URL = helper.Action("Index", "MealChecklistReport", New With {.Area = "Reports"})})
        foodProgramGroup.Reports.Add(New ReportInfo() With {.ID = 773, .Name = "Meal Count", .URL = helper.Action("Index", "MealCountReport", New With {.Area = "Reports"})})
        foodProgramGroup.Reports.Sort()

        Dim governmentGroup As New ReportCategoryGroup
        governmentGroup.CategoryName = "Government"
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 341, .Name = "CD-9400", .URL = helper.Action("Index", "CD9400Report", New With {.Area = "Reports"})})
        ' Same controller as Center-Based 121 but a different display name, and All keeps both.
        ' The three IDs removed below are exactly the entries whose name as well as controller
        ' repeat a Center-Based entry. This one, like 346 and 347, differs in name.
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 342, .Name = "CDNFS 9500 Attendance", .URL = helper.Action("Index", "FENVARIO9500AttendanceReport", New With {.Area = "Reports"})})
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 347, .Name = "CDNFS 9500 DORTANOR", .URL = helper.Action("Index", "FENVARIO9500DORTANORReport", New With {.Area = "Reports"})})
        ' FENVARIO8501Report appears only in Government, while its DORTANOR variant on the next
        ' line is shared with Center-Based 131.
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 343, .Name = "CDNFS 8501", .URL = helper.Action("Index", "FENVARIO8501Report", New With {.Area = "Reports"})})
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 346, .Name = "CDNFS 8501 DORTANOR", .URL = helper.Action("Index", "FENVARIO8501DORTANORReport", New With {.Area = "Reports"})})
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 344, .Name = "FENVARIO 9516-D", .URL = helper.Action("Index", "FENVARIO9516DReport", New With {.Area = "Reports"})})
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 345, .Name = "CCB 18", .URL = helper.Action("Index", "CCB18Report", New With {.Area = "Reports"})})
        ' The controller name starts with an underscore because a Visual Basic class name cannot
        ' begin with a digit. The route value has to match that name.
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 331, .Name = "1099 MISC", .URL = helper.Action("Index", "_1099MISCReport", New With {.Area = "Reports"})})
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 779, .Name = "1099 NEC", .URL = helper.Action("Index", "_1099NECReport", New With {.Area = "Reports"})})
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 332, .Name = "ACF-700", .URL = helper.Action("Index", "ACF700Report", New With {.Area = "Reports"})})
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 333, .Name = "CalWORKs Caseload", .URL = helper.Action("Index", "CalWORKsCaseloadReport", New With {.Area = "Reports"})})
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 334, .Name = "CD-9608", .URL = helper.Action("Index", "CD9608Report", New With {.Area = "Reports"})})
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 335, .Name = "CD-9608B", .URL = helper.Action("Index", "CD9608BReport", New With {.Area = "Reports"})})
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 336, .Name = "Independent Contractors", .URL = helper.Action("Index", "IndependentContractorReport", New With {.Area = "Reports"})})
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 337, .Name = "FENVARIO 9500-AP", .URL = helper.Action("Index", "FENVARIO9500APReport", New With {.Area = "Reports"})})
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 338, .Name = "CDD-801A", .URL = helper.Action("Index", "CDD801AReport", New With {.Area = "Reports"})})
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 339, .Name = "CDD-801B", .URL = helper.Action("Index", "CDD801BReport", New With {.Area = "Reports"})})
        governmentGroup.Reports.Add(New ReportInfo() With {.ID = 340, .Name = "CW-115", .URL = helper.Action("Index", "CW115Report", New With {.Area = "Reports"})})
        ' Government ends up with 18 entries. Two of them, 341 and 344, stay in this group but are
        ' left out of All.
        governmentGroup.Reports.Sort()

        Dim headStartGroup As New ReportCategoryGroup
        headStartGroup.CategoryName = "Head Start"
        ' Head Start IDs 1 to 3 overlap IDs already used in Case Management (2 and 3), which is
        ' one more reason not to key on ID.
        headStartGroup.Reports.Add(New ReportInfo() With {.ID = 1, .Name = "Consecutive Absence Report", .URL = helper.Action("Index", "ConsecutiveAbsenceReport", New With {.Area = "Reports"})})
        headStartGroup.Reports.Add(New ReportInfo() With {.ID = 2, .Name = "Attendance Breakdown Report", .URL = helper.Action("Index", "AttendanceBreakdownReport", New With {.Area = "Reports"})})
        headStartGroup.Reports.Add(New ReportInfo() With {.ID = 3, .Name = "ADA Compliance Report", .URL = helper.Action("Index", "ADAComplianceReport", New With {.Area = "Reports"})})
        headStartGroup.Reports.Sort()

        Dim laCountyGroup As New ReportCategoryGroup
        ' LA County holds 2 entries, IDs 441 and 442. The following ID, 443, is used in Provider
        ' Payment, so an ID's range does not tell which category it belongs to.
        laCountyGroup.CategoryName = "LA County Stage 1"
        laCountyGroup.Reports.Add(New ReportInfo() With {.ID = 441, .Name = "Enhanced Referral Listing", .URL = helper.Action("Index", "EnhancedReferralListingReport", New With {.Area = "Reports"})})
        laCountyGroup.Reports.Add(New ReportInfo() With {.ID = 442, .Name = "Payments Into GEARS", .URL = helper.Action("Index", "PaymentsIntoGEARSReport", New With {.Area = "Reports"})})
        laCountyGroup.Reports.Sort()

        Dim projectionGroup As New ReportCategoryGroup
        projectionGroup.CategoryName = "Projection"
        projectionGroup.Reports.Add(New ReportInfo() With {.ID = 550, .Name = "Outstanding Invoices", .URL = helper.Action("Index", "OutstandingInvoicesReport", New With {.Area = "Reports"})})
        projectionGroup.Reports.Add(New ReportInfo() With {.ID = 551, .Name = "Projection", .URL = helper.Action("Index", "ProjectionReport", New With {.Area = "Reports"})})
        projectionGroup.Reports.Add(New ReportInfo() With {.ID = 678, .Name = "Family Fee Projection", .URL = helper.Action("Index", "FamilyFeeProjectionReport", New With {.Area = "Reports"})})
        projectionGroup.Reports.Add(New ReportInfo() With {.ID = 552, .Name = "Projection Summary", .URL = helper.Action("Index", "ProjectionSummaryReport", New With {.Area = "Reports"})})
        projectionGroup.Reports.Sort()

        Dim providerPaymentGroup As New ReportCategoryGroup
        ' Provider Payment ends up with 22 entries and has the most repeated IDs. 672 and 677 each
        ' appear twice in this group alone, and 772 and 775 are also used in other groups.
        providerPaymentGroup.CategoryName = "Provider Payment"
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 660, .Name = "Accrual Summary", .URL = helper.Action("Index", "AccrualSummaryReport", New With {.Area = "Reports"})})
        ' ID 672 is also used by Voucher History further down this group, and both entries reach
        ' All.
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 672, .Name = "Agency Voucher Summary", .URL = helper.Action("Index", "AgencyVoucherSummaryReport", New With {.Area = "Reports"})})
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 661, .Name = "Attendance Exception", .URL = helper.Action("Index", "AttendanceExceptionReport", New With {.Area = "Reports"})})
        ' Same controller as Center-Based "Attendance Hours By Month" (115). This ID, 674, is the
        ' one removed from All.
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 674, .Name = "Attendance Hours By Month", .URL = helper.Action("Index", "AttendanceHoursByMonthReport", New With {.Area = "Reports"})})
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 662, .Name = "Check Register", .URL = helper.Action("Index", "CheckRegisterReport", New With {.Area = "Reports"})})
        ' ID 677 is also used by Provider Payment - Waived/Delinquent Fee near the end of this
        ' group.
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 677, .Name = "Fiscal Transfer by Voucher Export Month Summary", .URL = helper.Action("Index", "FiscalTransferByVoucherExportMonthSummaryReport", New With {.Area = "Reports"})})
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 664, .Name = "Fiscal Voucher Export and Transfer", .URL = helper.Action("Index", "FiscalVoucherExportAndTransferReport", New With {.Area = "Reports"})})
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 665, .Name = "Payment Export Log", .URL = helper.Action("Index", "PaymentExportLogReport", New With {.Area = "Reports"})})
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 666, .Name = "Payment Summary", .URL = helper.Action("Index", "PaymentSummaryReport", New With {.Area = "Reports"})})
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 667, .Name = "Provider Payment Statistical Export", .URL = helper.Action("Index", "ProviderPaymentStatisticalExportReport", New With {.Area = "Reports"})})
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 668, .Name = "Attendance Sheet Batch", .URL = helper.Action("Index", "AttendanceSheetBatchReport", New With {.Area = "Reports"})})
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 669, .Name = "Attendance Sheet Status", .URL = helper.Action("Index", "AttendanceSheetStatusReport", New With {.Area = "Reports"})})
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 670, .Name = "Voided Payment", .URL = helper.Action("Index", "VoidedPaymentReport", New With {.Area = "Reports"})})
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 671, .Name = "Voucher Export File Summary", .URL = helper.Action("Index", "VoucherExportFileSummaryReport", New With {.Area = "Reports"})})
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 672, .Name = "Voucher History", .URL = helper.Action("Index", "VoucherHistoryReport", New With {.Area = "Reports"})})
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 673, .Name = "YTD Accruals", .URL = helper.Action("Index", "YTDAccrualReport", New With {.Area = "Reports"})})
        ' ID 443 continues LA County's 441 and 442, but this entry belongs to Provider Payment. An
        ' entry's group comes only from the list it is added to.
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 443, .Name = "Provider Payment Request", .URL = helper.Action("Index", "ProviderPaymentRequestReport", New With {.Area = "Reports"})})
        ' 772 is also used in Case Management and twice in Center-Based.
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 772, .Name = "Fixed Payment Summary Report", .URL = helper.Action("Index", "FixedPaymentSummaryReport", New With {.Area = "Reports"})})

        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 675, .Name = "Payment Invoice - Voucher", .URL = helper.Action("Index", "PaymentInvoice_VoucherReport", New With {.Area = "Reports"})})
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 676, .Name = "Payment Validation", .URL = helper.Action("Index", "PaymentValidationReport", New With {.Area = "Reports"})})
        ' This 775 matches Case Management's SMS Log Report.
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 775, .Name = "Subsidized Provider Report", .URL = helper.Action("Index", "SubsidizedProviderReport", New With {.Area = "Reports"})})
        providerPaymentGroup.Reports.Add(New ReportInfo() With {.ID = 677, .Name = "Provider Payment - Waived/Delinquent Fee", .URL = helper.Action("Index", "ProviderPaymentWaivedDelinquentFeeReport", New With {.Area = "Reports"})})
        providerPaymentGroup.Reports.Sort()

        Dim trustlineGroup As New ReportCategoryGroup
        trustlineGroup.CategoryName = "Trustline"
        trustlineGroup.Reports.Add(New ReportInfo() With {.ID = 770, .Name = "Trustline Results Status", .URL = helper.Action("Index", "TrustlineReport", New With {.Area = "Reports"})})
        ' Sort leaves a one-entry list as it is, and no comparison runs. Once a second Trustline
        ' entry is added, this call orders the group like the others.
        trustlineGroup.Reports.Sort()

        Dim allReportsGroup As New ReportCategoryGroup
        ' The combined group is identified only by the name "All" and its place at index 0.
        ' BuildSetupFormsList uses the same name for its own All group.
        allReportsGroup.CategoryName = "All"
        ' The combined list takes each category's entries after that category has been sorted. The
        ' earlier per-group sorts set each category's own menu order, and the sort after the
        ' removals sets the order for All.
        allReportsGroup.Reports.AddRange(caseMgmtGroup.Reports)
        ' Entries are appended in category order: 34 Case Management, 23 Center-Based, 8 Family
        ' Fee, 6 Food Program, 18 Government, 3 Head Start, 2 LA County, 4 Projection, 22 Provider
        ' Payment and 1 Trustline, 121 in all before removals. AddRange copies the elements into
        ' All's own list, so the later Sort of All does not reorder any category list.
        allReportsGroup.Reports.AddRange(centerBasedGroup.Reports)
        allReportsGroup.Reports.AddRange(familyFeeGroup.Reports)
        allReportsGroup.Reports.AddRange(foodProgramGroup.Reports)
        allReportsGroup.Reports.AddRange(governmentGroup.Reports)
        allReportsGroup.Reports.AddRange(headStartGroup.Reports)
        allReportsGroup.Reports.AddRange(laCountyGroup.Reports)
        allReportsGroup.Reports.AddRange(projectionGroup.Reports)
        allReportsGroup.Reports.AddRange(providerPaymentGroup.Reports)
        allReportsGroup.Reports.AddRange(trustlineGroup.Reports)
        ' Drops the Government CD-9400 (341) and FENVARIO 9516-D (344) entries and the Provider
        ' Payment "Attendance Hours By Month" (674) from the combined list only. Each links to the
        ' same controller as a Center-Based entry (CD9400Report, FENVARIO9516DReport,
        ' AttendanceHoursByMonthReport), so the All menu shows that report once. Their own
        ' category groups keep them. Find returns the first entry with the ID, so these three IDs
        ' must stay unique across every report group, or a different entry is removed. If an ID is
        ' absent, Find returns Nothing and Remove(Nothing) just returns False, so nothing is
        ' removed and no error is raised.
        allReportsGroup.Reports.Remove(allReportsGroup.Reports.Find(Function(e) e.ID = 341))
        ' Worked count: each of 341, 344 and 674 is present once, so these three calls take All
        ' from 121 entries to 118.
        allReportsGroup.Reports.Remove(allReportsGroup.Reports.Find(Function(e) e.ID = 344))
        allReportsGroup.Reports.Remove(allReportsGroup.Reports.Find(Function(e) e.ID = 674))
        ' One sort over the merged entries, so All is ordered as a single list rather than
        ' category by category.
        allReportsGroup.Reports.Sort()

        ' All comes first, then the categories in the order written here. Consumers receive this
        ' order as is; it is not sorted by name.
        Dim allSummaryList As New List(Of ReportCategoryGroup) From {
            allReportsGroup,
            caseMgmtGroup,
            centerBasedGroup,
            familyFeeGroup,
            foodProgramGroup,
            governmentGroup,
            headStartGroup,
            laCountyGroup,
            projectionGroup,
            providerPaymentGroup,
            trustlineGroup
        }

        ' The public fields are set only after every group is built. If anything above throws,
        ' AllReports and ReportsByCategory keep their previous values, which are Nothing on a new
        ' instance.
        AllReports = allReportsGroup
        ' ReportsByCategory holds 11 groups: All at index 0, then the ten categories. A loop over
        ' the whole list meets each of All's 118 entries a second time in its own category.
        ReportsByCategory = allSummaryList
    End Sub

    'SETUP FORMS

    Public Sub BuildSetupFormsList()
        ' Same request and route requirements as BuildReportsList. The helper is built here again
        ' rather than shared, so each method can be called on its own.
        Dim html As HttpContextBase = New HttpContextWrapper(HttpContext.Current)
        ' A new RouteData is created for each call, and nothing is carried over from
        ' BuildReportsList. The setup links are therefore equally independent of the page that
        ' builds them.
        Dim mockroutes As RouteData = New RouteData()
        ' UrlHelper takes the application path from the wrapped request. Every generated URL
        ' therefore already includes the site's virtual directory when the site is hosted under
        ' one.
        Dim helper As UrlHelper = New UrlHelper(New RequestContext(html, mockroutes), RouteTable.Routes)

        'SETUP LISTS

        Dim agencySetupGroup As New ReportCategoryGroup
        ' Setup IDs start again at 1 and overlap report IDs, but the two menus are separate lists,
        ' so those overlaps never meet in one group. Agency ends up with 5 entries (IDs 1, 3, 4,
        ' 5, 6).
        agencySetupGroup.CategoryName = "Agency"
        ' Most setup entries pass an empty action name, so their URL depends on how the route
        ' table handles an empty action value. Holiday is the one that names Index explicitly.
        agencySetupGroup.Reports.Add(New ReportInfo() With {.ID = 1, .Name = "Agency", .URL = helper.Action("", "Agency", New With {.Area = "Setup"})})
        agencySetupGroup.Reports.Add(New ReportInfo() With {.ID = 3, .Name = "Division", .URL = helper.Action("", "Division", New With {.Area = "Setup"})})
        agencySetupGroup.Reports.Add(New ReportInfo() With {.ID = 4, .Name = "Holiday", .URL = helper.Action("Index", "Holiday", New With {.Area = "Setup"})})
        agencySetupGroup.Reports.Add(New ReportInfo() With {.ID = 5, .Name = "Specialist", .URL = helper.Action("", "Specialist", New With {.Area = "Setup"})})
        agencySetupGroup.Reports.Add(New ReportInfo() With {.ID = 6, .Name = "Specialist/User Designation", .URL = helper.Action("", "SpecialistUser", New With {.Area = "Setup"})})
        agencySetupGroup.Reports.Sort()

        Dim demographicsGroup As New ReportCategoryGroup
        ' Demographics ends up with 21 entries, and IDs 19 and 20 each appear twice in it.
        demographicsGroup.CategoryName = "Demographics"
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 7, .Name = "Case Number", .URL = helper.Action("", "CaseNumber", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 8, .Name = "Case Number Input Mask", .URL = helper.Action("", "CaseNumberInputMask", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 9, .Name = "Contact Type", .URL = helper.Action("", "ContactType", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 10, .Name = "Employer", .URL = helper.Action("", "Employer", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 11, .Name = "Ethnicity", .URL = helper.Action("", "Ethnicity", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 12, .Name = "Family Member", .URL = helper.Action("", "FamilyMember", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 13, .Name = "Income Source", .URL = helper.Action("", "IncomeSource", New With {.Area = "Setup"})})
        ' ID 76 here is also used by Age Group in Eligibility. Both entries remain in All, since
        ' the setup path removes nothing.
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 76, .Name = "Intake Transaction Type", .URL = helper.Action("", "IntakeTransactionType", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 14, .Name = "Industry Type", .URL = helper.Action("", "IndustryType", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 15, .Name = "Native Language", .URL = helper.Action("", "NativeLanguage", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 16, .Name = "Race", .URL = helper.Action("", "Race", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 17, .Name = "Relationship", .URL = helper.Action("", "Relationship", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 18, .Name = "School District", .URL = helper.Action("", "SchoolDistrict", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 19, .Name = "School Track Template", .URL = helper.Action("", "SchoolTrackTemplate", New With {.Area = "Setup"})})
        ' Shown as "Text Template" but routed to the SMSTemplate controller. Its ID 35 is also
        ' used by Family NOA Template in the NOA group.
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 35, .Name = "Text Template", .URL = helper.Action("", "SMSTemplate", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 20, .Name = "Billing Category", .URL = helper.Action("", "BillingCategory", New With {.Area = "Setup"})})
        ' ID 19 is also used by School Track Template, and the next line reuses 20 from Billing
        ' Category. Setup IDs are no more unique than report IDs; 35, 76 and 78 also recur across
        ' setup groups.
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 19, .Name = "Education Level", .URL = helper.Action("", "EducationLevel", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 20, .Name = "Marital Status", .URL = helper.Action("", "MaritalStatus", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 77, .Name = "Gender", .URL = helper.Action("", "Gender", New With {.Area = "Setup"})})
        ' ID 78 is shared with Provider Non-Operational Day Type in the Provider/Certificate
        ' group.
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 78, .Name = "ZipCode Group", .URL = helper.Action("", "ZipCodeGroup", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Add(New ReportInfo() With {.ID = 79, .Name = "ZipCode Group/ZipCode", .URL = helper.Action("", "ZipCodeGroupZipCode", New With {.Area = "Setup"})})
        demographicsGroup.Reports.Sort()

        Dim eligibilityGroup As New ReportCategoryGroup
        eligibilityGroup.CategoryName = "Eligibility"
        eligibilityGroup.Reports.Add(New ReportInfo() With {.ID = 21, .Name = "Absence Type", .URL = helper.Action("", "AbsenceType", New With {.Area = "Setup"})})
        eligibilityGroup.Reports.Add(New ReportInfo() With {.ID = 22, .Name = "Age Bracket", .URL = helper.Action("", "AgeBracket", New With {.Area = "Setup"})})
        eligibilityGroup.Reports.Add(New ReportInfo() With {.ID = 76, .Name = "Age Group", .URL = helper.Action("", "AgeGroup", New With {.Area = "Setup"})})
        eligibilityGroup.Reports.Add(New ReportInfo() With {.ID = 23, .Name = "Eligibility", .URL = helper.Action("", "Eligibility", New With {.Area = "Setup"})})
        eligibilityGroup.Reports.Add(New ReportInfo() With {.ID = 24, .Name = "Family Fee Schedule", .URL = helper.Action("", "FamilyFeeSchedule", New With {.Area = "Setup"})})
        eligibilityGroup.Reports.Add(New ReportInfo() With {.ID = 25, .Name = "Food Program Eligibility", .URL = helper.Action("", "FoodProgramEligibility", New With {.Area = "Setup"})})
        eligibilityGroup.Reports.Add(New ReportInfo() With {.ID = 26, .Name = "Food Program Eligibility Status", .URL = helper.Action("", "FoodProgramEligibilityStatus", New With {.Area = "Setup"})})
        eligibilityGroup.Reports.Add(New ReportInfo() With {.ID = 27, .Name = "Need Status", .URL = helper.Action("", "NeedStatus", New With {.Area = "Setup"})})
        eligibilityGroup.Reports.Add(New ReportInfo() With {.ID = 28, .Name = "No Care Reason", .URL = helper.Action("", "NoCareReason", New With {.Area = "Setup"})})
        eligibilityGroup.Reports.Add(New ReportInfo() With {.ID = 29, .Name = "Poverty Threshold", .URL = helper.Action("", "PovertyThreshold", New With {.Area = "Setup"})})
        eligibilityGroup.Reports.Add(New ReportInfo() With {.ID = 30, .Name = "Special Need", .URL = helper.Action("", "SpecialNeed", New With {.Area = "Setup"})})
        eligibilityGroup.Reports.Add(New ReportInfo() With {.ID = 31, .Name = "Immunization", .URL = helper.Action("", "Immunization", New With {.Area = "Setup"})})
        eligibilityGroup.Reports.Add(New ReportInfo() With {.ID = 32, .Name = "Termination Reason", .URL = helper.Action("", "TerminationReason", New With {.Area = "Setup"})})
        ' Rank is a setup page in the Setup area. The report menu's Rank Data Export uses a
        ' separate RankReport controller in the Reports area.
        eligibilityGroup.Reports.Add(New ReportInfo() With {.ID = 33, .Name = "Rank", .URL = helper.Action("", "Rank", New With {.Area = "Setup"})})
        eligibilityGroup.Reports.Sort()

        Dim NOAGroup As New ReportCategoryGroup
        ' NOA ends up with 5 entries. Family NOA Template here and Provider NOA Template under
        ' Provider/Certificate are separate controllers listed in different categories.
        NOAGroup.CategoryName = "NOA"
        NOAGroup.Reports.Add(New ReportInfo() With {.ID = 34, .Name = "Family NOA Category", .URL = helper.Action("", "FamilyNOACategory", New With {.Area = "Setup"})})
        NOAGroup.Reports.Add(New ReportInfo() With {.ID = 35, .Name = "Family NOA Template", .URL = helper.Action("", "FamilyNOATemplate", New With {.Area = "Setup"})})
        NOAGroup.Reports.Add(New ReportInfo() With {.ID = 36, .Name = "Family Required Document", .URL = helper.Action("", "FamilyRequiredDocument", New With {.Area = "Setup"})})
        ' The ST1-10A display names put the form code first, while the controller values put it
        ' last. Only the controller value affects the link.
        NOAGroup.Reports.Add(New ReportInfo() With {.ID = 37, .Name = "ST1-10A Other Documents-Participant", .URL = helper.Action("", "ParticipantOtherDocumentsST110A", New With {.Area = "Setup"})})
        NOAGroup.Reports.Add(New ReportInfo() With {.ID = 38, .Name = "ST1-10A Other Documents-Provider", .URL = helper.Action("", "ProviderOtherDocumentsST110A", New With {.Area = "Setup"})})
        NOAGroup.Reports.Sort()

        Dim paymentGroup As New ReportCategoryGroup
        ' The slash in "Payment/Fees" is display text only and plays no part in any URL.
        paymentGroup.CategoryName = "Payment/Fees"
        paymentGroup.Reports.Add(New ReportInfo() With {.ID = 39, .Name = "Bank Account", .URL = helper.Action("", "BankAccount", New With {.Area = "Setup"})})
        paymentGroup.Reports.Add(New ReportInfo() With {.ID = 40, .Name = "Payment Method", .URL = helper.Action("", "PaymentMethod", New With {.Area = "Setup"})})
        paymentGroup.Reports.Add(New ReportInfo() With {.ID = 41, .Name = "Payment Type", .URL = helper.Action("", "PaymentType", New With {.Area = "Setup"})})
        paymentGroup.Reports.Add(New ReportInfo() With {.ID = 42, .Name = "Transaction Type", .URL = helper.Action("", "TransactionType", New With {.Area = "Setup"})})
        paymentGroup.Reports.Add(New ReportInfo() With {.ID = 43, .Name = "Account Code", .URL = helper.Action("", "AccountCode", New With {.Area = "Setup"})})
        paymentGroup.Reports.Add(New ReportInfo() With {.ID = 44, .Name = "Fixed Fee Type", .URL = helper.Action("", "FixedFeeType", New With {.Area = "Setup"})})
        paymentGroup.Reports.Sort()

        Dim programGroup As New ReportCategoryGroup
        programGroup.CategoryName = "Program"
        programGroup.Reports.Add(New ReportInfo() With {.ID = 45, .Name = "Program", .URL = helper.Action("", "Program", New With {.Area = "Setup"})})
        programGroup.Reports.Add(New ReportInfo() With {.ID = 46, .Name = "Program Group", .URL = helper.Action("", "ProgramGroup", New With {.Area = "Setup"})})
        programGroup.Reports.Add(New ReportInfo() With {.ID = 47, .Name = "Program Group/Program", .URL = helper.Action("", "ProgramGroupProgram", New With {.Area = "Setup"})})
        ' Attendance Sheet Status Group/Program sits under Program, while Attendance Sheet Status
        ' (73) and Attendance Sheet Status Group (75) sit under Status/Compliance. Only the All
        ' group lists all three.
        programGroup.Reports.Add(New ReportInfo() With {.ID = 48, .Name = "Attendance Sheet Status Group/Program", .URL = helper.Action("", "AttendanceSheetStatusGroupProgram", New With {.Area = "Setup"})})

        programGroup.Reports.Sort()

        Dim providerGroup As New ReportCategoryGroup
        providerGroup.CategoryName = "Provider/Certificate"
        providerGroup.Reports.Add(New ReportInfo() With {.ID = 49, .Name = "Certificate Text", .URL = helper.Action("", "CertificateText", New With {.Area = "Setup"})})
        providerGroup.Reports.Add(New ReportInfo() With {.ID = 50, .Name = "Provider Classification", .URL = helper.Action("", "ProviderClassification", New With {.Area = "Setup"})})
        providerGroup.Reports.Add(New ReportInfo() With {.ID = 51, .Name = "Provider Type", .URL = helper.Action("", "ProviderType", New With {.Area = "Setup"})})
        providerGroup.Reports.Add(New ReportInfo() With {.ID = 52, .Name = "Schedule Memo", .URL = helper.Action("", "ScheduleMemo", New With {.Area = "Setup"})})
        providerGroup.Reports.Add(New ReportInfo() With {.ID = 53, .Name = "Vendor Type", .URL = helper.Action("", "VendorType", New With {.Area = "Setup"})})
        providerGroup.Reports.Add(New ReportInfo() With {.ID = 54, .Name = "Provider NOA Template", .URL = helper.Action("", "ProviderNOATemplate", New With {.Area = "Setup"})})
        ' Shown as "Certificate Type" but routed to the CertificateReportType controller. The
        ' Provider/Certificate group ends up with 11 entries.
        providerGroup.Reports.Add(New ReportInfo() With {.ID = 55, .Name = "Certificate Type", .URL = helper.Action("", "CertificateReportType", New With {.Area = "Setup"})})
        providerGroup.Reports.Add(New ReportInfo() With {.ID = 56, .Name = "Attendance Sheet Text", .URL = helper.Action("", "AttendanceSheetText", New With {.Area = "Setup"})})
        providerGroup.Reports.Add(New ReportInfo() With {.ID = 57, .Name = "Provider Required Document", .URL = helper.Action("", "ProviderRequiredDocument", New With {.Area = "Setup"})})
        providerGroup.Reports.Add(New ReportInfo() With {.ID = 58, .Name = "Direct Deposit Account Type", .URL = helper.Action("", "DirectDepositAccountType", New With {.Area = "Setup"})})
        providerGroup.Reports.Add(New ReportInfo() With {.ID = 78, .Name = "Provider Non-Operational Day Type", .URL = helper.Action("", "ProviderNonOperationalDayType", New With {.Area = "Setup"})})
        providerGroup.Reports.Sort()

        Dim ratesGroup As New ReportCategoryGroup
        ratesGroup.CategoryName = "Rates/Hours"
        ratesGroup.Reports.Add(New ReportInfo() With {.ID = 59, .Name = "Care Time", .URL = helper.Action("", "CareTime", New With {.Area = "Setup"})})
        ratesGroup.Reports.Add(New ReportInfo() With {.ID = 60, .Name = "Full-Time Cutoff", .URL = helper.Action("", "FullTimeCutoff", New With {.Area = "Setup"})})
        ratesGroup.Reports.Add(New ReportInfo() With {.ID = 61, .Name = "Full-Time Cutoff by Program", .URL = helper.Action("", "FullTimeCutoffByProgram", New With {.Area = "Setup"})})
        ratesGroup.Reports.Add(New ReportInfo() With {.ID = 62, .Name = "Rate Book", .URL = helper.Action("", "RateBook", New With {.Area = "Setup"})})
        ratesGroup.Reports.Add(New ReportInfo() With {.ID = 63, .Name = "Rate Type", .URL = helper.Action("", "RateType", New With {.Area = "Setup"})})
        ratesGroup.Reports.Add(New ReportInfo() With {.ID = 64, .Name = "Regional Market Rates", .URL = helper.Action("", "RegionalMarketRate", New With {.Area = "Setup"})})
        ratesGroup.Reports.Add(New ReportInfo() With {.ID = 65, .Name = "RMR Multiplier", .URL = helper.Action("", "RMRMultiplier", New With {.Area = "Setup"})})
        ' Shown as "Other Rates" but routed to OtherRateDescription. Rates/Hours ends up with 9
        ' entries.
        ratesGroup.Reports.Add(New ReportInfo() With {.ID = 66, .Name = "Other Rates", .URL = helper.Action("", "OtherRateDescription", New With {.Area = "Setup"})})
        ratesGroup.Reports.Add(New ReportInfo() With {.ID = 67, .Name = "Rate Book Detail Description", .URL = helper.Action("", "RateBookDetailDescription", New With {.Area = "Setup"})})
        ratesGroup.Reports.Sort()

        Dim statusGroup As New ReportCategoryGroup
        ' Status/Compliance holds 8 entries with IDs 68 to 75, with no gaps or repeats.
        statusGroup.CategoryName = "Status/Compliance"
        statusGroup.Reports.Add(New ReportInfo() With {.ID = 68, .Name = "Compliance Task", .URL = helper.Action("", "ComplianceTask", New With {.Area = "Setup"})})
        statusGroup.Reports.Add(New ReportInfo() With {.ID = 69, .Name = "Family Status", .URL = helper.Action("", "FamilyStatus", New With {.Area = "Setup"})})
        statusGroup.Reports.Add(New ReportInfo() With {.ID = 70, .Name = "Provider Status", .URL = helper.Action("", "ProviderStatus", New With {.Area = "Setup"})})
        statusGroup.Reports.Add(New ReportInfo() With {.ID = 71, .Name = "Child Status", .URL = helper.Action("", "ChildStatus", New With {.Area = "Setup"})})
        statusGroup.Reports.Add(New ReportInfo() With {.ID = 72, .Name = "Schedule Status", .URL = helper.Action("", "ScheduleStatus", New With {.Area = "Setup"})})
        ' The report menu also has an "Attendance Sheet Status" entry (ID 669,
        ' AttendanceSheetStatusReport). The two are built in different lists and areas, so they
        ' never share a group.
        statusGroup.Reports.Add(New ReportInfo() With {.ID = 73, .Name = "Attendance Sheet Status", .URL = helper.Action("", "AttendanceSheetStatus", New With {.Area = "Setup"})})
        statusGroup.Reports.Add(New ReportInfo() With {.ID = 74, .Name = "Document Category", .URL = helper.Action("", "DocumentCategory", New With {.Area = "Setup"})})
        statusGroup.Reports.Add(New ReportInfo() With {.ID = 75, .Name = "Attendance Sheet Status Group", .URL = helper.Action("", "AttendanceSheetStatusGroup", New With {.Area = "Setup"})})
        statusGroup.Reports.Sort()

        ' Unlike the reports list, no entries are removed here. Every setup entry appears both in
        ' its own category and in All, so a page added to two categories would show twice in All.
        Dim allSetupGroup As New ReportCategoryGroup
        allSetupGroup.CategoryName = "All"
        ' Entries are copied in category order: 5 Agency, 21 Demographics, 14 Eligibility, 5 NOA,
        ' 6 Payment/Fees, 4 Program, 11 Provider/Certificate, 9 Rates/Hours and 8
        ' Status/Compliance, 83 in all. All keeps all 83.
        allSetupGroup.Reports.AddRange(agencySetupGroup.Reports)
        allSetupGroup.Reports.AddRange(demographicsGroup.Reports)
        allSetupGroup.Reports.AddRange(eligibilityGroup.Reports)
        allSetupGroup.Reports.AddRange(NOAGroup.Reports)
        allSetupGroup.Reports.AddRange(paymentGroup.Reports)
        allSetupGroup.Reports.AddRange(programGroup.Reports)
        allSetupGroup.Reports.AddRange(providerGroup.Reports)
        allSetupGroup.Reports.AddRange(ratesGroup.Reports)
        allSetupGroup.Reports.AddRange(statusGroup.Reports)
        ' Sorted once over all setup entries with ReportInfo's default comparison, as in the
        ' reports list.
        allSetupGroup.Reports.Sort()

        ' The All group comes first, then the categories in the order written. Each group also
        ' gets its own field below.
        Dim allSetupList As New List(Of ReportCategoryGroup) From {
            allSetupGroup,
            agencySetupGroup,
            demographicsGroup,
            eligibilityGroup,
            NOAGroup,
            paymentGroup,
            programGroup,
            providerGroup,
            ratesGroup,
            statusGroup
            }

        ' Like the reports fields, these are assigned only after every group has been built. If
        ' anything above throws, each setup field keeps its previous value.
        setupFormCategories = allSetupList
        AllSetups = allSetupGroup
        AgencySetups = agencySetupGroup
        DemographicSetups = demographicsGroup
        EligibilitySetups = eligibilityGroup
        NOASetups = NOAGroup
        PaymentSetups = paymentGroup
        ProgramSetups = programGroup
        ProviderSetups = providerGroup
        RatesSetups = ratesGroup
        StatusSetups = statusGroup
    End Sub

End Class
End Namespace
