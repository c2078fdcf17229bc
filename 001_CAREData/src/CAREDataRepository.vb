' Gives the rest of the program one place to reach the data layer. The constructor hands an Entity
' Framework context and a user name to the base class. Factory functions then wrap that same
' context and user in new per-entity repository objects, and the list functions read lookup rows
' straight from the context. Every repository built here shares one context with this object, so
' they share its change tracking, and each acts under the same user name. Each list is run with
' ToList or ToDictionary when it is called, so every call queries again and returns a new
' collection. Filters, ID-0 wildcards and sort order differ from list to list, so each must be
' read on its own before it is changed.
Imports System.Linq.Expressions
Imports Microsoft.VisualBasic.CallType
Imports System.Data.Entity

Partial Public Class CAREDataRepository
    Inherits SecureRepository

    ''' <summary>
    ''' The context and user name go to SecureRepository. Every factory below passes these same
    ''' Entities and Username on.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, UserName As String)
        ' Entities and Username, which every method below reads, come from the base class once
        ' this call has run, so the base constructor must run before any factory or list is used.
        MyBase.New(EntityData, UserName)
    End Sub

#Region "Single Object Functions"

    ''' <summary>
    ''' Each factory call builds a new repository, and nothing is cached. All of them get this
    ''' instance's Entities and Username, so they share one context and act as one user.
    ''' </summary>
    Public Function AttendanceEntryRepository() As AttendanceEntryRepository
        Return New AttendanceEntryRepository(Entities, Username)
    End Function

    ''' <summary>
    ''' The attendance factories, like the one above, take no ID and pass only the shared context
    ''' and user name, so the new repository starts without any record key from this class.
    ''' </summary>
    Public Function AttendanceSheetRepository() As AttendanceSheetRepository
        Return New AttendanceSheetRepository(Entities, Username)
    End Function

    Public Function AttendanceSheetStatusEntryRepository() As AttendanceSheetStatusEntryRepository
        Return New AttendanceSheetStatusEntryRepository(Entities, Username)
    End Function

    ''' <summary>
    ''' The ID defaults to 0 when not given and is passed to the repository's constructor unchanged.
    ''' </summary>
    Public Function ChildRepository(Optional childID As Integer = 0) As ChildRepository
        ' The child factories that follow all have this shape: the optional childID is passed
        ' unchanged as the constructor's third argument, and what the repository does with 0 is up
        ' to its own constructor.
        Return New ChildRepository(Entities, Username, childID)
    End Function

    Public Function ChildEmergencyContactRepository(Optional childID As Integer = 0) As ChildEmergencyContactRepository
        Return New ChildEmergencyContactRepository(Entities, Username, childID)
    End Function

    Public Function ChildAbsenceRepository(Optional childID As Integer = 0) As ChildAbsenceRepository
        Return New ChildAbsenceRepository(Entities, Username, childID)
    End Function

    Public Function ChildImmunizationRepository(Optional childID As Integer = 0) As ChildImmunizationRepository
        Return New ChildImmunizationRepository(Entities, Username, childID)
    End Function

    Public Function ChildLOARepository(Optional childID As Integer = 0) As ChildLOARepository
        Return New ChildLOARepository(Entities, Username, childID)
    End Function

    Public Function ChildNoCareReasonRepository(Optional childID As Integer = 0) As ChildNoCareReasonRepository
        Return New ChildNoCareReasonRepository(Entities, Username, childID)
    End Function

    Public Function ChildRaceRepository(Optional childID As Integer = 0) As ChildRaceRepository
        Return New ChildRaceRepository(Entities, Username, childID)
    End Function

    Public Function ChildProgramRepository(Optional childID As Integer = 0) As ChildProgramRepository
        Return New ChildProgramRepository(Entities, Username, childID)
    End Function

    Public Function ChildProgramScheduleRepository(Optional childID As Integer = 0) As ChildProgramScheduleRepository
        Return New ChildProgramScheduleRepository(Entities, Username, childID)
    End Function

    Public Function ChildSchoolRepository(Optional childID As Integer = 0) As ChildSchoolRepository
        Return New ChildSchoolRepository(Entities, Username, childID)
    End Function

    Public Function ChildSpecialNeedRepository(Optional childID As Integer = 0) As ChildSpecialNeedRepository
        Return New ChildSpecialNeedRepository(Entities, Username, childID)
    End Function

    Public Function ChildStatusEntryRepository(Optional childID As Integer = 0) As ChildStatusEntryRepository
        Return New ChildStatusEntryRepository(Entities, Username, childID)
    End Function

    Public Function ChildTransferRepository(Optional childID As Integer = 0) As ChildTransferRepository
        Return New ChildTransferRepository(Entities, Username, childID)
    End Function

    Public Function Family9600SignatureQueueRepository(Optional familyID As Integer = 0) As Family9600SignatureQueueRepository
        Return New Family9600SignatureQueueRepository(Entities, Username, familyID)
    End Function

    ''' <summary>
    ''' The family factories repeat the child pattern with familyID as the third constructor
    ''' argument, and the default is again 0.
    ''' </summary>
    Public Function FamilyRepository(Optional familyID As Integer = 0) As FamilyRepository
        Return New FamilyRepository(Entities, Username, familyID)
    End Function

    Public Function FamilyATSLoginRepository(Optional familyID As Integer = 0) As FamilyATSLoginRepository
        Return New FamilyATSLoginRepository(Entities, Username, familyID)
    End Function

    Public Function FamilyCalWORKsHistoryRepository(Optional familyID As Integer = 0) As FamilyCalWORKsHistoryRepository
        Return New FamilyCalWORKsHistoryRepository(Entities, Username, familyID)
    End Function

    Public Function FamilyCaseNoteRepository(Optional familyID As Integer = 0) As FamilyCaseNoteRepository
        Return New FamilyCaseNoteRepository(Entities, Username, familyID)
    End Function

    Public Function FamilyCaseNumberRepository(Optional familyID As Integer = 0) As FamilyCaseNumberRepository
        Return New FamilyCaseNumberRepository(Entities, Username, familyID)
    End Function

    Public Function FamilyContactRepository(Optional familyID As Integer = 0) As FamilyContactRepository
        Return New FamilyContactRepository(Entities, Username, familyID)
    End Function

    Public Function FamilyDivisionHistoryRepository(Optional familyID As Integer = 0) As FamilyDivisionHistoryRepository
        Return New FamilyDivisionHistoryRepository(Entities, Username, familyID)
    End Function

    Public Function FamilyDocumentRepository(Optional familyID As Integer = 0) As FamilyDocumentRepository
        Return New FamilyDocumentRepository(Entities, Username, familyID)
    End Function
    Public Function FamilyLaserficheDocumentRepository(Optional familyID As Integer = 0) As FamilyLaserficheDocumentRepository
        Return New FamilyLaserficheDocumentRepository(Entities, Username, familyID)
    End Function
    Public Function FamilyEligibilityRepository(Optional familyID As Integer = 0) As FamilyEligibilityRepository
        Return New FamilyEligibilityRepository(Entities, Username, familyID)
    End Function

    ''' <summary>
    ''' The income, income calculation and fee factories take no family ID at all, unlike the family
    ''' factories above. Callers therefore cannot key these repositories through this class and must
    ''' use whatever the repository itself exposes.
    ''' </summary>
    Public Function FamilyIncomeRepository() As FamilyIncomeRepository
        Return New FamilyIncomeRepository(Entities, Username)
    End Function

    Public Function FamilyIncomeCalculationRepository() As FamilyIncomeCalculationRepository
        Return New FamilyIncomeCalculationRepository(Entities, Username)
    End Function

    Public Function FamilyIncomeCalculationDetailRepository() As FamilyIncomeCalculationDetailRepository
        Return New FamilyIncomeCalculationDetailRepository(Entities, Username)
    End Function
    Public Function FamilyNeedStatusRepository(Optional familyID As Integer = 0) As FamilyNeedStatusRepository
        Return New FamilyNeedStatusRepository(Entities, Username, familyID)
    End Function
    Public Function FamilyServiceNeedRepository(Optional familyID As Integer = 0) As FamilyServiceNeedRepository
        Return New FamilyServiceNeedRepository(Entities, Username, familyID)
    End Function
    Public Function FamilyServiceNeedScheduleRepository(Optional familyID As Integer = 0) As FamilyServiceNeedScheduleRepository
        Return New FamilyServiceNeedScheduleRepository(Entities, Username, familyID)
    End Function

    Public Function FamilyNOAChildProviderTmpRepository() As FamilyNOAChildProviderTmpRepository
        Return New FamilyNOAChildProviderTmpRepository(Entities, Username)
    End Function

    Public Function FamilyNOAChildScheduleTmpRepository() As FamilyNOAChildScheduleTmpRepository
        Return New FamilyNOAChildScheduleTmpRepository(Entities, Username)
    End Function

    Public Function FamilyFeeEntryRepository() As FamilyFeeEntryRepository
        Return New FamilyFeeEntryRepository(Entities, Username)
    End Function

    Public Function FamilyFeeHistoryRepository() As FamilyFeeHistoryRepository
        Return New FamilyFeeHistoryRepository(Entities, Username)
    End Function

    Public Function FamilyFeeProjectionResultRepository() As FamilyFeeProjectionResultRepository
        Return New FamilyFeeProjectionResultRepository(Entities, Username)
    End Function

    Public Function FamilyFeeQueueRepository() As FamilyFeeQueueRepository
        Return New FamilyFeeQueueRepository(Entities, Username)
    End Function

    Public Function CashReceiptEntryRepository() As CashReceiptEntryRepository
        Return New CashReceiptEntryRepository(Entities, Username)
    End Function

    Public Function FamilyIncomeFeeHistoryRepository(Optional familyID As Integer = 0) As FamilyIncomeFeeHistoryRepository
        Return New FamilyIncomeFeeHistoryRepository(Entities, Username, familyID)
    End Function

    Public Function FamilyEmploymentRepository(Optional familyID As Integer = 0) As FamilyEmploymentRepository
        ' Nothing goes in as the third argument and familyID as the fourth.
        Return New FamilyEmploymentRepository(Entities, Username, Nothing, familyID)
    End Function

    Public Function FamilyEmploymentContactsRepository(Optional familyID As Integer = 0) As FamilyEmploymentContactsRepository
        Return New FamilyEmploymentContactsRepository(Entities, Username)
    End Function

    Public Function FamilyServiceNeedContactsRepository(Optional familyID As Integer = 0) As FamilyServiceNeedContactsRepository
        Return New FamilyServiceNeedContactsRepository(Entities, Username)
    End Function

    Public Function FamilyPaymentPlanRepository(Optional familyID As Integer = 0) As FamilyPaymentPlanRepository
        Return New FamilyPaymentPlanRepository(Entities, Username, familyID)
    End Function

    Public Function FamilyPaymentPlanqueueRepository(Optional familyID As Integer = 0) As FamilyPaymentPlanQueueRepository
        Return New FamilyPaymentPlanQueueRepository(Entities, Username, familyID)
    End Function

    Public Function FamilySchoolRepository(Optional familyID As Integer = 0) As FamilySchoolRepository
        Return New FamilySchoolRepository(Entities, Username, familyID)
    End Function
    Public Function FamilySchoolContactRepository() As FamilySchoolContactRepository
        Return New FamilySchoolContactRepository(Entities, Username)
    End Function
    Public Function FamilyNOARepository(Optional familyID As Integer = 0) As FamilyNOARepository
        Return New FamilyNOARepository(Entities, Username, familyID)
    End Function
    Public Function FamilyNOA_DALLAFEN_TALREVAN_ST109Repository() As FamilyNOA_DALLAFEN_TALREVAN_ST109Repository
        Return New FamilyNOA_DALLAFEN_TALREVAN_ST109Repository(Entities, Username)
    End Function
    Public Function FamilyComplianceRepository() As FamilyComplianceRepository
        Return New FamilyComplianceRepository(Entities, Username)
    End Function
    Public Function FamilyComplianceTaskRepository() As FamilyComplianceTaskRepository
        Return New FamilyComplianceTaskRepository(Entities, Username)
    End Function
    Public Function FamilyReminderRepository(Optional familyID As Integer = 0) As FamilyReminderRepository
        Return New FamilyReminderRepository(Entities, Username, familyID)
    End Function

    Public Function FamilyStatusEntryRepository(Optional familyID As Integer = 0) As FamilyStatusEntryRepository
        Return New FamilyStatusEntryRepository(Entities, Username, familyID)
    End Function

    ''' <summary>
    ''' Sits among the family and provider factories but is keyed by a child ID, which defaults to 0
    ''' and is passed unchanged as the third argument.
    ''' </summary>
    Public Function FixedPaymentRepository(Optional childID As Integer = 0) As FixedPaymentRepository
        Return New FixedPaymentRepository(Entities, Username, childID)
    End Function

    Public Function FixedPaymentEntryRepository() As FixedPaymentEntryRepository
        Return New FixedPaymentEntryRepository(Entities, Username)
    End Function

    Public Function HolidayRepository() As HolidayRepository
        Return New HolidayRepository(Entities, Username)
    End Function

    ''' <summary>
    ''' The provider factories follow the same pattern. The optional providerID, default 0, is the
    ''' third constructor argument, and each call builds a new instance over the shared context.
    ''' </summary>
    Public Function ProviderRepository(Optional providerID As Integer = 0) As ProviderRepository
        Return New ProviderRepository(Entities, Username, providerID)
    End Function

    Public Function ProviderATSLoginRepository(Optional providerID As Integer = 0) As ProviderATSLoginRepository
        Return New ProviderATSLoginRepository(Entities, Username, providerID)
    End Function

    Public Function ProviderClassroomRepository(Optional providerID As Integer = 0) As ProviderClassroomRepository
        Return New ProviderClassroomRepository(Entities, Username, providerID)
    End Function

    Public Function ProviderClassroomTeacherRepository(Optional providerID As Integer = 0) As ProviderClassroomTeacherRepository
        Return New ProviderClassroomTeacherRepository(Entities, Username, providerID)
    End Function

    Public Function ProviderClassroomTeacherScheduleRepository(Optional providerID As Integer = 0) As ProviderClassroomTeacherScheduleRepository
        Return New ProviderClassroomTeacherScheduleRepository(Entities, Username, providerID)
    End Function

    Public Function ProviderClassroomLogNoteRepository(Optional providerID As Integer = 0) As ProviderClassroomLogNoteRepository
        Return New ProviderClassroomLogNoteRepository(Entities, Username, providerID)
    End Function

    Public Function ProviderReminderRepository(Optional providerID As Integer = 0) As ProviderReminderRepository
        Return New ProviderReminderRepository(Entities, Username, providerID)
    End Function
    ''' <summary>
    ''' Only tasks flagged for providers, sorted by name. ScheduleComplianceTasks and
    ''' FamilyComplianceTasks follow the same pattern with their own flag.
    ''' </summary>
    Public Function ProviderComplianceTasks() As List(Of ComplianceTask)
        ' The flag test and the sort both go to the database in the one query that ToList sends. A
        ' task whose Provider flag is False or not set is never returned.
        Dim q = (From ct In Entities.ComplianceTasks
                 Where ct.Provider = True
                 Select ct Order By ct.Name).ToList
        Return q
    End Function

    ''' <summary>
    ''' The lower-case first letter in this function's name does not affect callers much, because VB
    ''' matches names without regard to case, but it is the name that appears in IntelliSense and
    ''' reflection.
    ''' </summary>
    Public Function providerContactRepository(Optional providerID As Integer = 0) As ProviderContactRepository
        Return New ProviderContactRepository(Entities, Username, providerID)
    End Function

    Public Function ProviderComplianceTaskRepository() As ProviderComplianceTaskRepository
        Return New ProviderComplianceTaskRepository(Entities, Username)
    End Function

    Public Function ProviderDirectDepositNotificationRepository(Optional providerID As Integer = 0) As ProviderDirectDepositNotificationRepository
        Return New ProviderDirectDepositNotificationRepository(Entities, Username, providerID)
    End Function

    Public Function ProviderDocumentRepository(Optional providerID As Integer = 0) As ProviderDocumentRepository
        Return New ProviderDocumentRepository(Entities, Username, providerID)
    End Function
    Public Function ProviderLaserficheDocumentRepository(Optional providerID As Integer = 0) As ProviderLaserficheDocumentRepository
        Return New ProviderLaserficheDocumentRepository(Entities, Username, providerID)
    End Function
    Public Function ProviderGainRepository(Optional providerID As Integer = 0) As ProviderGainRepository
        Return New ProviderGainRepository(Entities, Username, providerID)
    End Function

    Public Function ProviderGarnishmentsRepository(Optional providerID As Integer = 0) As ProviderGarnishmentsRepository
        Return New ProviderGarnishmentsRepository(Entities, Username, providerID)
    End Function

    Public Function ProviderLogNotesRepository(Optional providerID As Integer = 0) As ProviderLogNotesRepository
        Return New ProviderLogNotesRepository(Entities, Username, providerID)
    End Function

    Public Function ProviderNonOperationalDayRepository(Optional providerID As Integer = 0) As ProviderNonOperationalDayRepository
        Return New ProviderNonOperationalDayRepository(Entities, Username, providerID)
    End Function

    Public Function ProviderStatusEntryRepository(Optional providerID As Integer = 0) As ProviderStatusEntryRepository
        Return New ProviderStatusEntryRepository(Entities, Username, providerID)
    End Function
    Public Function ProviderPaymentAlertRepository(Optional providerID As Integer = 0) As ProviderPaymentAlertRepository
        Return New ProviderPaymentAlertRepository(Entities, Username, providerID)
    End Function
    Public Function ProviderPaymentRMRAlertRepository(Optional providerID As Integer = 0) As ProviderPaymentRMRAlertRepository
        Return New ProviderPaymentRMRAlertRepository(Entities, Username, providerID)
    End Function

    Public Function ProviderPaymentEntryRepository(Optional childID As Integer = 0) As ProviderPaymentEntryRepository
        Return New ProviderPaymentEntryRepository(Entities, Username)
    End Function

    Public Function ProviderPaymentHistoryRepository() As ProviderPaymentHistoryRepository
        Return New ProviderPaymentHistoryRepository(Entities, Username)
    End Function

    Public Function ProviderPaymentQueueRepository() As ProviderPaymentQueueRepository
        Return New ProviderPaymentQueueRepository(Entities, Username)
    End Function

    Public Function ProviderRequestForDocumentationRepository(Optional providerID As Integer = 0) As ProviderRequestForDocumentationRepository
        Return New ProviderRequestForDocumentationRepository(Entities, Username, providerID)
    End Function

    ''' <summary>
    ''' The schedule factories take an optional scheduleID, default 0, passed unchanged as the third
    ''' constructor argument, in the same way as the child, family and provider keys.
    ''' </summary>
    Public Function ScheduleComplianceRepository(Optional scheduleID As Integer = 0) As ScheduleComplianceRepository
        Return New ScheduleComplianceRepository(Entities, Username, scheduleID)
    End Function
    Public Function ScheduleComplianceTasks() As List(Of ComplianceTask)
        ' This uses the same query shape as ProviderComplianceTasks with the Schedule flag. The
        ' flags are tested one per list, so a task with both flags set shows up in both lists.
        Dim q = (From ct In Entities.ComplianceTasks
                 Where ct.Schedule = True
                 Select ct Order By ct.Name).ToList
        Return q
    End Function

    Public Function ScheduleComplianceTaskRepository() As ScheduleComplianceTaskRepository
        Return New ScheduleComplianceTaskRepository(Entities, Username)
    End Function

    Public Function ScheduleRepository(Optional scheduleID As Integer = 0) As ScheduleRepository
        Return New ScheduleRepository(Entities, Username, scheduleID)
    End Function

    Public Function ScheduleDetailTempRepository(Optional scheduleID As Integer = 0) As ScheduleDetailTempRepository
        Return New ScheduleDetailTempRepository(Entities, Username, scheduleID)
    End Function

    Public Function FamilySpecialistRepository(Optional familyID As Integer = 0) As FamilySpecialistRepository
        Return New FamilySpecialistRepository(Entities, Username, familyID)
    End Function
    Public Function ScheduleDetailRepository() As ScheduleDetailRepository
        Return New ScheduleDetailRepository(Entities, Username)
    End Function
    Public Function ScheduleOtherRateRepository(Optional scheduleID As Integer = 0) As ScheduleOtherRateRepository
        Return New ScheduleOtherRateRepository(Entities, Username, scheduleID)
    End Function
    Public Function ScheduleFixedFeeRepository(Optional scheduleID As Integer = 0) As ScheduleFixedFeeRepository
        Return New ScheduleFixedFeeRepository(Entities, Username, scheduleID)
    End Function
    Public Function ScheduleNOACertificateRepository(Optional scheduleID As Integer = 0) As ScheduleNOACertificateRepository
        Return New ScheduleNOACertificateRepository(Entities, Username, scheduleID)
    End Function

    ''' <summary>
    ''' None of the report header and accounting entry factories in this block take an ID. Each call
    ''' still builds a new repository over the shared context and user.
    ''' </summary>
    Public Function CalWORKsCaseloadReportHeaderRepository() As CalWORKsCaseloadReportHeaderRepository
        Return New CalWORKsCaseloadReportHeaderRepository(Entities, Username)
    End Function
    Public Function CCB18ReportHeaderRepository() As CCB18ReportHeaderRepository
        Return New CCB18ReportHeaderRepository(Entities, Username)
    End Function
    Public Function CD9400ReportHeaderRepository() As CD9400ReportHeaderRepository
        Return New CD9400ReportHeaderRepository(Entities, Username)
    End Function
    Public Function CD9608BReportHeaderRepository() As CD9608BReportHeaderRepository
        Return New CD9608BReportHeaderRepository(Entities, Username)
    End Function
    Public Function CDD801AReportHeaderRepository() As CDD801AReportHeaderRepository
        Return New CDD801AReportHeaderRepository(Entities, Username)
    End Function
    Public Function FENVARIO8501DORTANORReportHeaderRepository() As FENVARIO8501DORTANORReportHeaderRepository
        Return New FENVARIO8501DORTANORReportHeaderRepository(Entities, Username)
    End Function
    Public Function FENVARIO8501DORTANORReportAccountingEntryRepository() As FENVARIO8501DORTANORReportAccountingEntryRepository
        Return New FENVARIO8501DORTANORReportAccountingEntryRepository(Entities, Username)
    End Function
    Public Function FENVARIO8501ReportHeaderRepository() As FENVARIO8501ReportHeaderRepository
        Return New FENVARIO8501ReportHeaderRepository(Entities, Username)
    End Function
    Public Function FENVARIO8501ReportAccountingEntryRepository() As FENVARIO8501ReportAccountingEntryRepository
        Return New FENVARIO8501ReportAccountingEntryRepository(Entities, Username)
    End Function
    Public Function FENVARIO9500DORTANORReportAccountingEntryRepository() As FENVARIO9500DORTANORReportAccountingEntryRepository
        Return New FENVARIO9500DORTANORReportAccountingEntryRepository(Entities, Username)
    End Function
    Public Function FENVARIO9500DORTANORReportHeaderRepository() As FENVARIO9500DORTANORReportHeaderRepository
        Return New FENVARIO9500DORTANORReportHeaderRepository(Entities, Username)
    End Function
    Public Function FENVARIO9500ReportAccountingEntryRepository() As FENVARIO9500ReportAccountingEntryRepository
        Return New FENVARIO9500ReportAccountingEntryRepository(Entities, Username)
    End Function
    Public Function FENVARIO9500AttendanceReportHeaderRepository() As FENVARIO9500AttendanceReportHeaderRepository
        Return New FENVARIO9500AttendanceReportHeaderRepository(Entities, Username)
    End Function
    Public Function FENVARIO9516DReportHeaderRepository() As FENVARIO9516DReportHeaderRepository
        Return New FENVARIO9516DReportHeaderRepository(Entities, Username)
    End Function
    Public Function CW115ReportHeaderRepository() As CW115ReportHeaderRepository
        Return New CW115ReportHeaderRepository(Entities, Username)
    End Function
#End Region

#Region "Repository Connecting Functions"

    ''' <summary>
    ''' The factories in this region build repositories for setup and reference tables, and none of
    ''' them take an ID. Like the others, they hand on the shared Entities and Username.
    ''' </summary>
    Public Function AgencyRepository() As AgencyRepository
        Return New AgencyRepository(Entities, Username)
    End Function

    Public Function AgencyImageRepository() As AgencyImageRepository
        Return New AgencyImageRepository(Entities, Username)
    End Function

    Public Function AbsenceTypeRepository() As AbsenceTypeRepository
        Return New AbsenceTypeRepository(Entities, Username)
    End Function
    Public Function OtherRateDescriptionRepository() As OtherRateDescriptionRepository
        Return New OtherRateDescriptionRepository(Entities, Username)
    End Function

    Public Function ProgramRepository() As ProgramRepository
        Return New ProgramRepository(Entities, Username)
    End Function

    Public Function RateBookRepository() As RateBookRepository
        Return New RateBookRepository(Entities, Username)
    End Function

    Public Function RatebookDetailRepository() As RateBookDetailRepository
        Return New RateBookDetailRepository(Entities, Username)
    End Function
    Public Function SchoolRepository() As SchoolRepository
        Return New SchoolRepository(Entities, Username)
    End Function
    Public Function SchoolDistrictRepository() As SchoolDistrictRepository
        Return New SchoolDistrictRepository(Entities, Username)
    End Function
    Public Function SchoolTrackRepository() As SchoolTrackRepository
        Return New SchoolTrackRepository(Entities, Username)
    End Function
    Public Function SchoolTrackVacationRepository() As SchoolTrackVacationRepository
        Return New SchoolTrackVacationRepository(Entities, Username)
    End Function
    Public Function SchoolTrackVacationtemplateRepository() As SchoolTrackVacationTemplateRepository
        Return New SchoolTrackVacationTemplateRepository(Entities, Username)
    End Function
    Public Function SMSTemplateRepository() As SMSTemplateRepository
        Return New SMSTemplateRepository(Entities, Username)
    End Function
    Public Function zipcodeGroupzipcodeRepository() As ZipcodeGroupZipcodeRepository
        Return New ZipcodeGroupZipcodeRepository(Entities, Username)
    End Function
    Public Function zipcodeGroupRepository() As ZipcodeGroupRepository
        Return New ZipcodeGroupRepository(Entities, Username)
    End Function
    Public Function SpecialistWorkerNumberRepository() As SpecialistWorkerNumberRepository
        Return New SpecialistWorkerNumberRepository(Entities, Username)
    End Function

    Public Function _8501QueueRepository() As _8501QueueRepository
        ' 0 is passed as the ID argument.
        Return New _8501QueueRepository(Entities, Username, 0)
    End Function

    Public Function GroupRepository() As GroupRepository
        Return New GroupRepository(Entities, Username)
    End Function

    Public Function LockRepository() As LockRepository
        Return New LockRepository(Entities, Username)
    End Function

    ''' <summary>
    ''' CustomPropsObject and CustomPropsObjectProp below call this factory by name, so each of
    ''' their calls builds a fresh ObjectControlPropertyRepository, and nothing carries over between
    ''' calls.
    ''' </summary>
    Public Function ObjectControlPropertyRepository() As ObjectControlPropertyRepository
        Return New ObjectControlPropertyRepository(Entities, Username)
    End Function

    Public Function ProgramTransferRepository() As ProgramTransferRepository
        Return New ProgramTransferRepository(Entities, Username)
    End Function

    Public Function SecurityRightRepository() As SecurityRightRepository
        Return New SecurityRightRepository(Entities, Username)
    End Function

    Public Function SpecialistRepository() As SpecialistRepository
        Return New SpecialistRepository(Entities, Username)
    End Function

    Public Function Stage1InvoicingRepository() As Stage1InvoicingRepository
        Return New Stage1InvoicingRepository(Entities, Username)
    End Function
    Public Function SystemOptionRepository() As SystemOptionRepository
        Return New SystemOptionRepository(Entities, Username)
    End Function
    ''' <summary>
    ''' UserRepository is also called inside Divisions(userID) to find the user, so a change to this
    ''' factory changes how that lookup is done.
    ''' </summary>
    Public Function UserRepository() As UserRepository
        Return New UserRepository(Entities, Username)
    End Function

    Public Function UserPreferencesRepository() As UserPreferencesRepository
        Return New UserPreferencesRepository(Entities, Username)
    End Function

#End Region

#Region "Custom Properties"

    Public Function CustomProps(ByVal formName As String) As List(Of ObjectControlProperty)
        CustomProps(formName, Nothing)
        Return New List(Of ObjectControlProperty)
    End Function

    Public Function CustomProps(ByVal formName As String, ByVal objectName As String) As List(Of ObjectControlProperty)
        Return New List(Of ObjectControlProperty)
    End Function

    Public Function CustomPropsObject(ByVal formName As String, ByVal objectName As String) As List(Of ObjectControlProperty)
        ' ObjectControlPropertyRepository here is the factory above, so each call builds a fresh
        ' repository over the shared context.
        Return ObjectControlPropertyRepository.FindObject(formName, objectName)
    End Function

    Public Function CustomPropsObjectProp(ByVal formName As String, ByVal objectName As String, ByVal PropertyName As String) As ObjectControlProperty
        ' The form, object and property names are passed on in the same order, and whatever
        ' FindObjectProp returns, including Nothing if it gives that, comes back unchanged.
        Return ObjectControlPropertyRepository.FindObjectProp(formName, objectName, PropertyName)
    End Function

#End Region

#Region "DropDown Lists"

    ''' <summary>
    ''' Inactive absence types are left out.
    ''' </summary>
    Public Function AbsenceTypes() As List(Of AbsenceType)

        ' The Inactive test is sent to the database with the query. No sort is applied, so rows
        ' come back in whatever order the database picks.
        Dim q = (From a In Entities.AbsenceTypes
                 Where a.Inactive = False
                 Select a).ToList

        Return q

    End Function

    Public Function AgeBrackets() As List(Of AgeBracket)

        ' Like many of the plain lookups that follow, this loads the whole table with no filter
        ' and no Order By, so the caller gets every row in the database's own order.
        Dim q = (From ag In Entities.AgeBrackets
                 Select ag).ToList

        Return q

    End Function

    Public Function AgeGroups() As List(Of AgeGroup)

        Dim q = (From ag In Entities.AgeGroups
                 Select ag).ToList

        Return q

    End Function

    Public Function Agencies() As List(Of Agency)

        Dim q = (From a In Entities.Agencies
                 Select a).ToList

        Return q

    End Function

    Public Function AttendanceSheetReportFormatItems() As List(Of AttendanceSheetReportFormatItem)

        Dim q = (From asr In Entities.AttendanceSheetReportFormatItems
                 Select asr).ToList

        Return q

    End Function

    Public Function AttendanceSheetStatuses() As List(Of AttendanceSheetStatus)

        Dim q = (From ass In Entities.AttendanceSheetStatuses
                 Select ass).ToList

        Return q

    End Function

    Public Function AttendanceSheetStatusGroups() As List(Of AttendanceSheetStatusGroup)

        Dim q = (From assg In Entities.AttendanceSheetStatusGroups
                 Select assg).ToList

        Return q

    End Function

    Public Function AuditLogActions() As List(Of AuditLogAction)
        ' The three audit log lists are sorted by Name. Actions and categories have no filter, so
        ' inactive or unused entries are listed as well.
        Dim q = (From a In Entities.AuditLogActions
                 Order By a.Name
                 Select a).ToList
        Return q
    End Function

    Public Function AuditLogCategories() As List(Of AuditLogCategory)
        Dim q = (From a In Entities.AuditLogCategories
                 Order By a.Name
                 Select a).ToList
        Return q
    End Function

    Public Function AuditLogItems() As List(Of AuditLogItem)
        Dim q = (From a In Entities.AuditLogItems
                 Order By a.Name
                 Select a).ToList
        Return q
    End Function

    ''' <summary>
    ''' categoryID 0 returns items from every category.
    ''' </summary>
    Public Function AuditLogItems(ByVal categoryID As Integer) As List(Of AuditLogItem)
        ' The Or is checked for each row in SQL. For example, categoryID 3 keeps only items whose
        ' CategoryID is 3, while with 0 the second test is true for every row. This means a real
        ' category stored with ID 0 can never be listed on its own through this overload.
        Dim q = (From c In Entities.AuditLogItems
            Where c.CategoryID = categoryID Or categoryID = 0
            Order By c.Name
            Select c).ToList
        Return q
    End Function

    Public Function BankAccounts() As List(Of BankAccount)

        Dim q = (From ba In Entities.BankAccounts
                 Select ba).ToList

        Return q

    End Function

    Public Function BillingCategories() As List(Of BillingCategory)

        Dim bc As List(Of BillingCategory)

        bc = (From b In Entities.BillingCategories
              Select b).ToList

        Return bc

    End Function

    Public Function CareTimes() As List(Of CareTime)

        ' This is the unfiltered list, sorted by Name, and it matches the False branch of the
        ' overload below.
        Dim n = (From c In Entities.CareTimes
                 Order By c.Name
                 Select c).ToList

        Return n

    End Function

    ''' <summary>
    ''' Both branches sort by name. PTFTOnly True keeps only codes 01 and 02.
    ''' </summary>
    Public Function CareTimes(ByVal PTFTOnly As Boolean) As List(Of CareTime)
        Dim n As List(Of CareTime)

        If PTFTOnly = True Then

            ' Code is compared as an exact string, so a row stored as "1" rather than "01" does
            ' not match and is left out.
            n = (From e In Entities.CareTimes
                 Where e.Code = "01" Or e.Code = "02"
                 Order By e.Name
                 Select e).ToList

        Else

            n = (From c In Entities.CareTimes
                 Order By c.Name
                 Select c).ToList

        End If

        Return n

    End Function

    ''' <summary>
    ''' The Where is applied to the query before ToList, so it still runs in the database.
    ''' </summary>
    Public Function CertificateType() As List(Of CertificateReportType)

        Dim q = (From e In Entities.CertificateReportTypes
                 Select e).Where(Function(e) e.Show = True).ToList()

        Return q

    End Function

    Public Function CheckReportFormatItems() As List(Of CheckReportFormatItem)

        Dim q = (From crf In Entities.CheckReportFormatItems
                 Select crf).ToList

        Return q

    End Function

    ''' <summary>
    ''' Matches through the Family navigation. An unknown FamilyID gives an empty list.
    ''' </summary>
    Public Function Children(ByVal FamilyID As Integer) As List(Of Child)
        ' The test goes through the Family navigation, which Entity Framework turns into a join or
        ' key comparison in SQL. Children of other families are never loaded into the context by
        ' this call.
        Dim q = (From c In Entities.Children
                 Where c.Family.ID = FamilyID
                 Select c).ToList
        Return q
    End Function

    ''' <summary>
    ''' The form name literal has to match the SearchForm value stored for the child search
    ''' controls.
    ''' </summary>
    Public Function ChildSearchFormControl() As List(Of SearchFormControl)
        Dim q = (From sfc In Entities.SearchFormControls
              Where sfc.SearchForm = "frmSearch_Child"
              Order By sfc.ControlName
              Select sfc).ToList
        Return q
    End Function

    Public Function ChildStatuses() As List(Of ChildStatus)
        ' This passes InactiveStatus.All to the overload, so any change to that overload's Case
        ' Else branch changes this list too.
        Return ChildStatuses(InactiveStatus.All)
    End Function

    ''' <summary>
    ''' Only the All branch sorts by name. Active and Inactive come back in whatever order the
    ''' database returns.
    ''' </summary>
    Public Function ChildStatuses(ByVal active As Integer) As List(Of ChildStatus)

        Dim q As List(Of  ChildStatus)
        ' active is a plain Integer matched against the InactiveStatus members, so any number that
        ' is not Inactive or Active falls through to Case Else and returns every status.
        Select Case active
            Case InactiveStatus.Inactive
                q = (From e In Entities.ChildStatuses
                     Where e.Inactive = True
                     Select e).ToList
            Case InactiveStatus.Active
                q = (From e In Entities.ChildStatuses
                     Where e.Inactive = False
                     Select e).ToList
            Case Else
                q = (From c In Entities.ChildStatuses
                     Order By c.Name
                     Select c).ToList
        End Select
        Return q

    End Function
    Public Function CD9608Reasons() As List(Of CD9608Reason)
        ' This list has no filter and no sort, and it is returned exactly as the database gives
        ' it.
        Dim q = (From r In Entities.CD9608Reasons
                 Select r).ToList
        Return q
    End Function
    ''' <summary>
    ''' providerID 0 lists the classrooms of every provider. Active treats a null Inactive as
    ''' active. Inactive requires Inactive = True, so rows with a null value appear only under
    ''' Active and All.
    ''' </summary>
    Public Function Classrooms(ByVal providerID As Integer, ByVal active As Integer) As List(Of Classroom)

        Dim q As List(Of Classroom)
        Select Case active
            Case InactiveStatus.Inactive
                ' The parentheses around the provider test matter. VB's And binds tighter than Or,
                ' so without them providerID 0 would satisfy the whole Where and return classrooms
                ' whatever their Inactive value.
                q = (From c In Entities.Classrooms
                          Where (c.Provider.ID = providerID Or providerID = 0) And c.Inactive = True
                          Order By c.Name Select c).ToList
            Case InactiveStatus.Active
                q = (From c In Entities.Classrooms
                          Where (c.Provider.ID = providerID Or providerID = 0) And (c.Inactive = False Or c.Inactive Is Nothing)
                          Order By c.Name Select c).ToList
            Case Else
                ' This branch drops the status test but keeps the provider wildcard. Example:
                ' providerID 0 with an active value that is neither Inactive nor Active returns
                ' every classroom, sorted by name.
                q = (From c In Entities.Classrooms
                          Where (c.Provider.ID = providerID Or providerID = 0)
                          Order By c.Name Select c).ToList
        End Select

        Return q

    End Function

    Public Function ConfirmationImageIDs() As List(Of ConfirmationImageID)

        Dim q = (From i In Entities.ConfirmationImageIDs
                Select i).ToList

        Return q

    End Function

    Public Function ContactTypes() As List(Of ContactType)

        Dim q = (From i In Entities.ContactTypes
                Select i).ToList

        Return q

    End Function

    Public Function Counties() As List(Of County)
        Dim q = (From c In Entities.Counties
                    Select c).ToList
        Return q
    End Function

    Public Function DirectDepositAccountTypes() As List(Of DirectDepositAccountType)
        ' ToList called on the set loads the table in the same way a From/Select query would, with
        ' no filter and no sort.
        Return (Entities.DirectDepositAccountTypes.ToList)
    End Function

    ''' <summary>
    ''' Only active divisions.
    ''' </summary>
    Public Function Divisions() As List(Of Division)

        ' Unlike the user overload below, this neither sorts nor looks at rights or user links.
        Dim q = (From d In Entities.Divisions
                    Where d.Inactive = False
                    Select d).ToList
        Return q

    End Function

    ''' <summary>
    ''' The user's own division goes in first if it exists and is active, so it always comes before
    ''' the extra divisions added below.
    ''' </summary>
    Public Function Divisions(ByVal userID As Integer) As List(Of Division)
        Dim u As User
        Dim d As List(Of Division) = New List(Of Division)
        Dim div As Division

        ' Find may return Nothing when no user has this ID. In that case no primary division is
        ' added.
        u = UserRepository.Find(userID)

        If u IsNot Nothing Then
            ' FirstOrDefault gives Nothing when the user's DivisionID points at an inactive or
            ' missing division. In that case the list holds only the extra divisions, if the right
            ' check adds any.
            div = (From z In Entities.Divisions
                                Where z.ID = u.DivisionID And z.Inactive = False
                                Select z).FirstOrDefault()

            If div IsNot Nothing Then
                d.Add(div)
            End If
        End If

        ' This right check takes no user argument, so it does not depend on userID. The extra
        ' divisions come from UserDivisions for userID. The user's own DivisionID is excluded so
        ' it is not listed twice, and inactive divisions are left out.
        If SecurityRepository.FindObjectRights("AllDivisionsForm").CanView Then
            Dim extra As IQueryable(Of Division) = (From i In Entities.Divisions
                         Join s In Entities.UserDivisions
                            On i.ID Equals s.DivisionID
                         Where s.UserID = userID And
                                i.Inactive = False
                         Select i)
            If u IsNot Nothing Then
                ' The Where is applied to the IQueryable before ToList, so the exclusion becomes
                ' part of the SQL. Example: a user whose DivisionID is 4, with UserDivisions rows
                ' for 4 and 9 that are both active and with the right granted, gets division 4
                ' first and then 9.
                extra = extra.Where(Function(i) i.ID <> u.DivisionID)
            End If
            ' ToList runs the join here. The extra divisions follow the user's own division in the
            ' order the database returns them, because the query has no Order By.
            d.AddRange(extra.ToList)
        End If

        Return d

    End Function
    ''' <summary>
    ''' Code is compared in lower case, so "PT", "Pt" and "pt" are all excluded.
    ''' </summary>
    Public Function DocumentCategory() As List(Of DocumentCategory)

        ' ToLower is translated into the SQL so the case-insensitive test runs in the database,
        ' not in memory. No sort is applied.
        Dim q = (From d In Entities.DocumentCategories
                 Where d.Code.ToLower <> "pt"
                Select d).ToList

        Return q

    End Function

    Public Function Ethnicities() As List(Of Ethnicity)

        Dim q = (From e In Entities.Ethnicities
                Select e).ToList

        Return q

    End Function

    Public Function Eligibilities() As List(Of Eligibility)

        Dim q = (From e In Entities.Eligibilities
                 Select e).ToList

        Return q

    End Function

    Public Function EducationLevels() As List(Of EducationLevel)

        Dim q = (From e In Entities.EducationLevels
                 Select e).ToList

        Return q

    End Function

    Public Function FoodProgramEligibilityEffectiveDate() As Dictionary(Of String, String)
        ' The dates come from a call on the context that returns rows with an EffectiveDate
        ' member. ToList runs it once before the loop reads the rows.
        Dim data = Entities.FoodProgramEligibilityEffectiveDate().ToList

        Dim dropDownList As Dictionary(Of String, String) = New Dictionary(Of String, String)()
        ' Key and text are both the effective date. A repeated date from the call would make Add
        ' throw ArgumentException.
        For Each item In data
            dropDownList.Add(item.EffectiveDate, item.EffectiveDate)
        Next

        Return dropDownList
    End Function

    Public Function FamilyComplianceTasks() As List(Of ComplianceTask)
        ' This uses the same query shape as the provider and schedule task lists, keyed on the
        ' Family flag. A task with the Family flag set appears here whatever its other flags are.
        Dim q = (From ct In Entities.ComplianceTasks
                 Where ct.Family = True
                 Select ct Order By ct.Name).ToList
        Return q
    End Function

    Public Function FamilyFeeDescriptions() As List(Of FamilyFeeDescription)

        Dim q = (From d In Entities.FamilyFeeDescriptions
                 Select d).ToList

        Return q

    End Function

    ''' <summary>
    ''' DescriptionID must match a FamilyFeeDescription whenever the effective-date call returns
    ''' rows, because feeDescription.Name is read for every row. Each entry maps an effective date
    ''' to the description name, a space, and that date.
    ''' </summary>
    Public Function FamilyFeeEffectiveDate(ByVal DescriptionID As Integer?) As Dictionary(Of String, String)

        ' FirstOrDefault gives Nothing when DescriptionID matches no description, for example when
        ' it is Nothing. This only matters once the loop below reads Name.
        Dim feeDescription = Entities.FamilyFeeDescriptions.Where(Function(e) e.ID = DescriptionID).FirstOrDefault()
        ' The effective dates come from a separate call on the context for the same DescriptionID,
        ' so this method makes two round trips, one for the name and one for the dates.
        Dim data = Entities.FamilyFeeScheduleEffectiveDate(DescriptionID).ToList()


        Dim dropDownList As Dictionary(Of String, String) = New Dictionary(Of String, String)()
        ' Dictionary.Add throws ArgumentException if the call returns the same effective date
        ' twice.
        For Each item In data
            dropDownList.Add(item.EffectiveDate, feeDescription.Name & " " & item.EffectiveDate)
        Next

        Return dropDownList
    End Function

    ''' <summary>
    ''' This defaults to the current table, whereas ProviderPaymentBatches() defaults to the history
    ''' table.
    ''' </summary>
    Public Function FamilyFeeInvoices() As List(Of FamilyFeeHistory_InvoiceID)

        Return FamilyFeeInvoices(UIDataSource.CurrentTable)

    End Function

    Public Function FamilyFeeInvoices(ByVal dataSource As Byte) As List(Of FamilyFeeHistory_InvoiceID)

        ' dataSource is passed to the context call unchanged. The only values this class itself
        ' supplies are the UIDataSource members used by the parameterless overloads.
        Dim q = (From f In Entities.FamilyFeeHistory_InvoiceIDList(dataSource)
                 Select f).ToList

        Return q

    End Function

    ''' <summary>
    ''' Nothing when no member has this ID.
    ''' </summary>
    Public Function FamilyMember(ByVal familyMemberID As Integer) As FamilyMember
        Dim q = (From f In Entities.FamilyMembers
                 Where f.ID = familyMemberID
                 Select f).FirstOrDefault

        Return q
    End Function

    Public Function FamilyMembers() As List(Of FamilyMember)
        ' Unlike FamilyMember(ID), this returns every member of every family, with no filter and
        ' no sort.
        Dim q = (From f In Entities.FamilyMembers
                 Select f).ToList
        Return q
    End Function

    Public Function FamilyNOACategories() As List(Of FamilyNOACategory)

        Dim q = (From c In Entities.FamilyNOACategories
                 Select c).ToList

        Return q

    End Function

    ''' <summary>
    ''' The format item with ID 1 is left out for every NOA type.
    ''' </summary>
    Public Function FamilyNOAFormatItems(ByVal noaTypeID As Integer) As List(Of FamilyNOAFormatItem)

        ' noaTypeID is compared exactly, so a type ID that has no format items gives an empty list
        ' rather than an error.
        Dim q = (From f In Entities.FamilyNOAFormatItems
                 Where f.FamilyNOATypeID = noaTypeID And f.ID <> 1
                 Select f).ToList

        Return q

    End Function

    ''' <summary>
    ''' Only IDs above zero are listed.
    ''' </summary>
    Public Function FamilyNOATypes() As List(Of FamilyNOAType)
        ' The query has no Select clause. VB query syntax then returns the range variable itself,
        ' so the list holds the full FamilyNOAType entities.
        Dim q = (From i In Entities.FamilyNOATypes Where i.ID > 0).ToList()
        Return q
    End Function

    ''' <summary>
    ''' Distinct compares whole rows, and only IDs above zero are listed.
    ''' </summary>
    Public Function FamilyNoteTypes() As List(Of FamilyNoteType)
        Dim q = (From i In Entities.FamilyNoteTypes Where i.ID > 0 Select i).Distinct().ToList()
        Return q
    End Function

    Public Function FamilyFeeStatementReportFormatItems() As List(Of FamilyFeeStatementReportFormatItem)

        Dim q = (From fs In Entities.FamilyFeeStatementReportFormatItems
                 Select fs).ToList

        Return q

    End Function

    Public Function FamilySearchFormControl() As List(Of SearchFormControl)
        ' The literal has to match the SearchForm value stored for the family search controls. If
        ' it does not, the result is an empty list, otherwise the controls come sorted by
        ' ControlName.
        Dim q = (From sfc In Entities.SearchFormControls
              Where sfc.SearchForm = "frmSearch_Family"
              Order By sfc.ControlName
              Select sfc).ToList
        Return q
    End Function

    Public Function FamilyStatuses() As List(Of FamilyStatus)
        Return FamilyStatuses(InactiveStatus.All)
    End Function

    ''' <summary>
    ''' None of the branches sort, unlike lists such as ProviderStatuses().
    ''' </summary>
    Public Function FamilyStatuses(ByVal active As Integer) As List(Of FamilyStatus)

        Dim q As List(Of FamilyStatus)
        Select Case active
            Case InactiveStatus.Inactive
                q = (From e In Entities.FamilyStatuses
                     Where e.Inactive = True
                     Select e).ToList
            Case InactiveStatus.Active
                q = (From e In Entities.FamilyStatuses
                     Where e.Inactive = False
                     Select e).ToList
            Case Else
                ' This branch has no status test, so it returns every family status regardless of
                ' Inactive.
                q = (From e In Entities.FamilyStatuses
                     Select e).ToList
        End Select

        Return q
    End Function

    Public Function FixedFeeTypes() As List(Of FixedFeeType)
        ' Fixed fee types are sorted by Name, unlike most of the neighbouring lookups, which keep
        ' the database's order.
        Dim q = (From fs In Entities.FixedFeeTypes
                 Order By fs.Name
                 Select fs).ToList
        Return q
    End Function

    Public Function FoodProgramEligibilityStatuses() As List(Of FoodProgramEligibilityStatus)
        Dim q = (From fs In Entities.FoodProgramEligibilityStatuses
                Select fs).ToList
        Return q
    End Function

    Public Function Genders() As List(Of Gender)

        Dim q = (From g In Entities.Genders
                 Select g).ToList

        Return q

    End Function

    Public Function GradeLevels() As List(Of GradeLevel)

        Dim q = (From g In Entities.GradeLevels
                 Select g).ToList

        Return q

    End Function

    Public Function Groups() As List(Of Group)

        ' Groups are sorted by Name. GroupRepository above gives full repository access, while
        ' this list is read-only lookup data.
        Dim q = (From g In Entities.Groups
                 Order By g.Name
                 Select g).ToList

        Return q

    End Function

    ''' <summary>
    ''' Years are made distinct before Add, so Add never sees a repeated key. Key and value are both
    ''' the year, and the result is built from the year-sorted sequence.
    ''' </summary>
    Public Function HolidaysYears() As Dictionary(Of Integer, Integer)
        Dim dlist As New Dictionary(Of Integer, Integer)

        ' Only the year part of each CalendarDate is projected, and Distinct runs in SQL, so the
        ' loop sees one row per year however many dates the calendar holds. Example: calendar rows
        ' spread across two years give two entries.
        Dim q = (From s In Entities.Calendars
                Select New With {.Year = s.CalendarDate.Year}).Distinct.ToList

        For Each item In q
            dlist.Add(item.Year, item.Year)
        Next

        Return (From x In dlist
                Order By x.Value
                Select x).ToDictionary(Function(s) s.Key, Function(s) s.Value)

    End Function

    Public Function Immunizations() As List(Of Immunization)

        Dim q = (From i In Entities.Immunizations
                Select i).ToList

        Return q

    End Function

    Public Function IncomeCalculationMethods() As List(Of IncomeCalculationMethod)

        Dim q = (From i In Entities.IncomeCalculationMethods
                Select i).ToList

        Return q

    End Function

    Public Function IncomePeriods() As List(Of IncomePeriod)

        Dim q = (From i In Entities.IncomePeriods
                Select i).ToList

        Return q

    End Function

    Public Function IncomeSources() As List(Of IncomeSource)

        Dim q = (From i In Entities.IncomeSources
                 Select i).ToList

        Return q

    End Function

    Public Function IndustryTypes() As List(Of IndustryType)
        Dim q = Entities.IndustryTypes.ToList

        Return q

    End Function

    Public Function MaritalStatus() As List(Of MaritalStatus)
        ' The entity set and the method share the name MaritalStatus, and the query reads the set
        ' on Entities. No filter or sort is applied.
        Dim q = (From e In Entities.MaritalStatus
                  Select e).ToList

        Return q
    End Function

    ''' <summary>
    ''' Ordered by ID, not by name.
    ''' </summary>
    Public Function Months() As List(Of Month)

        Dim q = (From m In Entities.Months
                 Order By m.ID
                 Select m).ToList

        Return q

    End Function

    ''' <summary>
    ''' ShowDefault False restricts the list to codes 00 and 01. The default True returns all
    ''' languages.
    ''' </summary>
    Public Function NativeLanguages(Optional ByVal ShowDefault As Boolean = True) As List(Of NativeLanguage)
        Dim q As List(Of NativeLanguage)

        If ShowDefault = False Then
            q = (From n In Entities.NativeLanguages
                 Where n.Code = "00" Or n.Code = "01"
                 Select n).ToList
        Else
            q = (From nl In Entities.NativeLanguages
                 Select nl).ToList
        End If

        Return q

    End Function

    ''' <summary>
    ''' This takes a plain Integer rather than InactiveStatus. 0 returns active only, 1 returns
    ''' inactive only, and any other value, including the default 2, returns all.
    ''' </summary>
    Public Function NeedStatuses(Optional ByVal IncludeInactive As Integer = 2) As List(Of NeedStatus)

        Dim q As List(Of NeedStatus)

        Select Case IncludeInactive
            Case 0
                q = (From n In Entities.NeedStatuses
                     Where n.Inactive = False
                     Select n).ToList
            Case 1
                q = (From n In Entities.NeedStatuses
                     Where n.Inactive = True
                     Select n).ToList
            Case Else
                q = (From n In Entities.NeedStatuses
                     Select n).ToList
        End Select

        Return q

    End Function

    Public Function NoCareReasons() As List(Of NoCareReason)

        Dim q = (From ncr In Entities.NoCareReasons
                 Select ncr).ToList

        Return q

    End Function

    Public Function ObjectControls() As List(Of ObjectControl)
        Dim q As List(Of ObjectControl)

        ' This list is sorted by ControlAlias rather than by a Name column.
        q = (From e In Entities.ObjectControls
             Order By e.ControlAlias
             Select e).ToList

        Return q
    End Function

    Public Function Objects() As List(Of [Object])
        ' The square brackets let the entity type named Object be used even though Object is a VB
        ' keyword. Properties below does the same for Property.
        Dim q As List(Of [Object])

        q = (From bc In Entities.Objects
             Order By bc.Name
             Select bc).ToList

        Return q
    End Function

    Public Function ObjectTypes() As List(Of ObjectType)
        Dim q As List(Of ObjectType)

        q = (From e In Entities.ObjectTypes
             Order By e.Name
             Select e).ToList

        Return q
    End Function

    Public Function PaymentMethods() As List(Of PaymentMethod)

        Dim q = (From n In Entities.PaymentMethods
                 Order By n.Name
                 Select n).ToList

        Return q

    End Function

    Public Function PaymentTypes() As List(Of PaymentType)

        ' ToList called on the set loads every payment type, with no sort.
        Dim q = Entities.PaymentTypes.ToList

        Return q

    End Function

    Public Function PayPeriods() As List(Of PayPeriod)
        Return Entities.PayPeriods.ToList
    End Function

    Public Function PhoneCarriers() As List(Of PhoneCarrier)

        Dim q = (From r In Entities.PhoneCarriers
                 Select r).ToList

        Return q

    End Function

    Public Function ProgramGroups() As List(Of ProgramGroup)

        Dim q = Entities.ProgramGroups.ToList

        Return q

    End Function
    ''' <summary>
    ''' Only active programs, sorted by name.
    ''' </summary>
    Public Function Programs() As List(Of Program)

        ' This is the active-only counterpart of Programs_MultiSelect, and it returns full Program
        ' entities rather than ID and name pairs.
        Dim q = (From p In Entities.Programs
                 Where p.Inactive = False
                 Order By p.Name
                 Select p).ToList

        Return q

    End Function

    ''' <summary>
    ''' Unlike Programs, this list includes inactive programs. Keys are program IDs converted to
    ''' strings, values are names, and entries are sorted by name.
    ''' </summary>
    Public Function Programs_MultiSelect() As Dictionary(Of String, String)

        Dim uiList As New Dictionary(Of String, String)

        ' Projecting ID and Name before Distinct means only those two columns are read. Distinct
        ' runs in SQL over the pair.
        Dim q = (From s In Entities.Programs
                Select New With {.ID = s.ID, .Name = s.Name}).Distinct.ToList

        For Each item In q
            ' item.ID is an Integer stored under a String key by implicit conversion, so callers
            ' look entries up by the ID's text, for example "12" for ID 12. Add throws
            ' ArgumentException if the same ID text appears twice.
            uiList.Add(item.ID, item.Name)
        Next

        Return (From x In uiList
                    Order By x.Value
                    Select x).ToDictionary(Function(s) s.Key, Function(s) s.Value)

    End Function

    Public Function Properties() As List(Of [Property])

        ' Property is bracketed because it is a VB keyword. The entities are sorted by Name.
        Dim q = (From e In Entities.Properties
             Order By e.Name
             Select e).ToList

        Return q

    End Function

    ''' <summary>
    ''' Returns the child's schedules with Provider loaded, not Provider rows. A schedule with no
    ''' StopDate is kept whatever its StartDate, including one that starts later. Otherwise a
    ''' schedule must start on or before today and stop after today. One whose StopDate is today is
    ''' dropped, because the test is StopDate &gt; today.
    ''' </summary>
    Public Function Providers(ByVal ChildID As Integer) As List(Of Schedule)
        ' Example with today as reference: a schedule that started last month and stops next week
        ' is kept. One that stopped yesterday fails the StopDate test, and one that starts next
        ' month with a StopDate set fails the StartDate test.
        Dim q = (From p In Entities.Schedules.Include("Provider")
                      Where p.ChildID = ChildID And (p.StartDate <= Date.Today Or p.StopDate Is Nothing) And (p.StopDate > Date.Today Or p.StopDate Is Nothing) Select p).ToList
        Return q
    End Function

    Public Function ProviderClassifications() As List(Of ProviderClassification)
        ' Sorted by Code, not by Name, so the list follows the classification codes.
        Dim q = (From pc In Entities.ProviderClassifications
                    Order By pc.Code).ToList
        Return q
    End Function
    ''' <summary>
    ''' An NOATypeID not listed below gets no filter, so every template in both languages is
    ''' returned. Types 2 and 11 use the same Certificate filter.
    ''' </summary>
    Public Function ProviderNOATemplates(ByVal NOATypeID As Integer, ByVal spanish As Boolean) As List(Of ProviderNOATemplate)

        ' q starts as the whole template set. Each case narrows it by adding a Where to the
        ' IQueryable, so the chosen filter and the Spanish test are sent together in one query.
        Dim q As IQueryable(Of ProviderNOATemplate) = Entities.ProviderNOATemplates
        Select Case NOATypeID
            Case 0 ' Provider Intake NOA
                q = q.Where(Function(pc) pc.NOA = True And pc.Spanish = spanish)
            Case 1 ' Provider Termination
                q = q.Where(Function(pc) pc.NOATermination = True And pc.Spanish = spanish)
            Case 2 ' Provider Nonparticipation
                q = q.Where(Function(pc) pc.Certificate = True And pc.Spanish = spanish)
            Case 10 ' Request for Documentation
                q = q.Where(Function(pc) pc.RequestForDocumentation = True And pc.Spanish = spanish)
            Case 11 ' Child Day Care Request Certificate of Nonparticipation Provider
                q = q.Where(Function(pc) pc.Certificate = True And pc.Spanish = spanish)
            Case 12 ' Excuse for Provider
                ' Type 12 is the only case that accepts either of two flags. The parentheses keep
                ' the Spanish test applied to both flags, because VB's And binds tighter than Or.
                q = q.Where(Function(pc) (pc.Letter = True Or pc.RequestForDocumentation = True) And pc.Spanish = spanish)
        End Select

        ' The query runs only here. For an unlisted NOATypeID no Where was added, so this loads
        ' every template in the table.
        Return q.ToList

    End Function

    ''' <summary>
    ''' Builds new ProviderNoteType objects that hold only ID and the type text. They are not the
    ''' entities the context loaded, so changing them does not touch the context.
    ''' </summary>
    Public Function ProviderNoteTypes() As List(Of ProviderNoteType)

        Dim itemList As New List(Of ProviderNoteType)

        ' Distinct over the ID and type pair runs in SQL, and only those two columns are read.
        Dim q = (From u In Entities.ProviderNoteTypes
                    Select New With {.ID = u.ID, .Type = u.providerNoteType}).Distinct.ToList

        For Each item In q
            itemList.Add(New ProviderNoteType With {.ID = item.ID, .providerNoteType = item.Type})
        Next

        ' The second ToList copies itemList into a new list that holds the same ProviderNoteType
        ' objects.
        Dim providerNoteTypeList = (From notes In itemList Select notes).ToList

        Return providerNoteTypeList

    End Function

    ''' <summary>
    ''' This defaults to the history table, whereas FamilyFeeInvoices() defaults to the current
    ''' table.
    ''' </summary>
    Public Function ProviderPaymentBatches() As List(Of ProviderPaymentHistory_BatchID)

        Return ProviderPaymentBatches(UIDataSource.HistoryTable)

    End Function

    Public Function ProviderPaymentBatches(ByVal dataSource As Byte) As List(Of ProviderPaymentHistory_BatchID)

        ' dataSource is passed to the context call unchanged, in the same way as
        ' FamilyFeeInvoices(dataSource).
        Dim q = (From p In Entities.ProviderPaymentHistory_BatchIDList(dataSource)
                 Select p).ToList

        Return q

    End Function

    Public Function ProviderPaymentQueueDisplayItems() As List(Of ProviderPaymentQueueDisplayItem)

        Dim q = (From p In Entities.ProviderPaymentQueueDisplayItems
                 Select p).ToList

        Return q

    End Function

    Public Function ProviderPaymentQueueSortBy() As List(Of ProviderPaymentQueueSortItem)

        ' The sort choices come from a call on the context, not from a table, and are returned in
        ' the order that call gives.
        Dim q = (From s In Entities.ProviderPaymentQueueSortList()).ToList

        Return q

    End Function

    ''' <summary>
    ''' Uses the history table and passes no batch range to the call.
    ''' </summary>
    Public Function ProviderPaymentVouchers() As List(Of ProviderPaymentHistory_VoucherID)

        Return ProviderPaymentVouchers(UIDataSource.HistoryTable, Nothing, Nothing)

    End Function

    Public Function ProviderPaymentVouchers(ByVal dataSource As Byte, ByVal batchIDFrom As Integer?, ByVal batchIDTo As Integer?) As List(Of ProviderPaymentHistory_VoucherID)

        ' The argument order differs from this method's own: the batch range goes first and
        ' dataSource last. Reordering the parameters here would silently swap values of matching
        ' type.
        Dim q = (From p In Entities.ProviderPaymentHistory_VoucherIDList(batchIDFrom, batchIDTo, dataSource)
                 Select p).ToList

        Return q

    End Function

    Public Function ProviderSearchFormControl() As List(Of SearchFormControl)
        Dim q = (From sfc In Entities.SearchFormControls
              Where sfc.SearchForm = "frmSearch_Provider"
              Order By sfc.ControlName
              Select sfc).ToList
        Return q
    End Function

    Public Function ProviderStatuses() As List(Of ProviderStatus)

        ' This overload sorts by Name and has no status filter, so inactive provider statuses are
        ' included.
        Dim q = (From pt In Entities.ProviderStatuses
                 Order By pt.Name
                 Select pt).ToList
        Return q

    End Function

    ''' <summary>
    ''' Unlike the parameterless overload, no branch here sorts by name.
    ''' </summary>
    Public Function ProviderStatuses(ByVal active As Integer) As List(Of ProviderStatus)
        Dim q As List(Of ProviderStatus)
        Select Case active
            Case InactiveStatus.Inactive
                ' active is a plain Integer, so a value that is neither Inactive nor Active falls
                ' through to Case Else and returns every status, in the database's order.
                q = (From e In Entities.ProviderStatuses
                     Where e.Inactive = True
                     Select e).ToList
            Case InactiveStatus.Active
                q = (From e In Entities.ProviderStatuses
                     Where e.Inactive = False
                     Select e).ToList
            Case Else
                q = (From e In Entities.ProviderStatuses
                     Select e).ToList
        End Select
        Return q
    End Function

    Public Function ProviderTypes() As List(Of ProviderType)

        ' Provider types are sorted by Name, whereas ProviderClassifications above is sorted by
        ' Code.
        Dim q = (From pt In Entities.ProviderTypes
                 Order By pt.Name
                 Select pt).ToList
        Return q

    End Function
    ''' <summary>
    ''' ExcludeLicensed True drops the types coded 11 and 04. Keys are type IDs converted to
    ''' strings, and entries are sorted by name. The For Each over q is late-bound because q is
    ''' declared As Object.
    ''' </summary>
    Public Function ProviderTypes_MultiSelect(ByVal ExcludeLicensed As Boolean) As Dictionary(Of String, String)

        Dim uiList As New Dictionary(Of String, String)

        Dim q As Object

        If ExcludeLicensed = True Then
            ' VB's And needs both tests to hold, so a type is kept only when its code is neither
            ' 11 nor 04. Example: types with codes 01, 04 and 11 leave only the 01 type.
            q = (From p In Entities.ProviderTypes
                    Where p.Code <> "11" And p.Code <> "04"
                Select New With {.ID = p.ID, .Name = p.Name}).Distinct.ToList
        Else
            q = (From s In Entities.ProviderTypes
                Select New With {.ID = s.ID, .Name = s.Name}).Distinct.ToList
        End If

        For Each item In q
            ' Under late binding, item.ID is converted to String for the key. Add throws
            ' ArgumentException if the same ID text appears twice, which would stop the whole
            ' list.
            uiList.Add(item.ID, item.Name)
        Next

        Return (From x In uiList
               Order By x.Value
               Select x).ToDictionary(Function(s) s.Key, Function(s) s.Value)

    End Function
    Public Function Races() As List(Of Race)

        Dim q = (From r In Entities.Races
                 Select r).ToList

        Return q

    End Function

    Public Function RankEffectiveDate() As List(Of SetupRankEffectiveDate_Item)
        Return Entities.SetupRankEffectiveDate.ToList
    End Function

    Public Function RateTypes() As List(Of RateType)

        ' Rate types are sorted by Code rather than by Name.
        Dim q = (From r In Entities.RateTypes
                 Order By r.Code
                 Select r).ToList
        Return q

    End Function

    ''' <summary>
    ''' ProviderID -1 returns every rate book. Any other value returns that provider's rate books
    ''' plus those whose ProviderID is Nothing or 0. Example: ProviderID 5 gives provider 5's books
    ''' and the unassigned ones. The default 0 gives only the unassigned ones.
    ''' </summary>
    Public Function RateBooks(Optional ProviderID As Integer = 0) As List(Of RateBook)

        If ProviderID = -1 Then
            ' Only this branch ignores the provider entirely. Both branches sort by Name.
            Dim q = (From r In Entities.RateBooks
                     Order By r.Name
                    Select r).ToList
            Return q
        Else
            Dim q = (From e In Entities.RateBooks
                          Where (e.ProviderID = ProviderID Or e.ProviderID Is Nothing Or e.ProviderID = 0) Order By e.Name Select e).ToList
            Return q
        End If

    End Function

    Public Function Relationships() As List(Of Relationship)

        Dim q = (From r In Entities.Relationships
                 Select r).ToList
        Return q

    End Function

    Public Function RMRDescriptions() As List(Of RMRDescription)

        Return (From r In Entities.RMRDescriptions
                Select r).ToList

    End Function

    Public Function RMREffectiveDate(ByVal DescriptionID As Integer?) As List(Of RMREffectiveDate_Item)

        ' DescriptionID may be Nothing, and it is passed to the context call unchanged. The rows
        ' come back in the order that call returns them.
        Return Entities.RMREffectiveDate(DescriptionID).ToList

    End Function

    ''' <summary>
    ''' Only this provider's GAIN rows that have a GAIN number.
    ''' </summary>
    Public Function ScheduleGAINNumber(ByVal providerID As Integer) As List(Of ProviderGAIN)
        ' Not (e.GAINNumber Is Nothing) is the IsNot test written another way, and both conditions
        ' go to SQL. A provider with no GAIN rows gives an empty list.
        Return (From e In Entities.ProviderGAINs
                Where e.ProviderID = providerID And Not (e.GAINNumber Is Nothing) Select e).ToList
    End Function

    ''' <summary>
    ''' The loop rewrites Text on untracked entities loaded for this call, so the change does not
    ''' reach the shared Entities context. Example: Type "A" with Text "Note" comes
    ''' back with Text "A | Note".
    ''' </summary>
    Public Function ScheduleMemo() As List(Of ScheduleMemo)
        Dim q = (From e In Entities.ScheduleMemos.AsNoTracking()
                 Order By e.Type
                 Select e).ToList

        'change the text property

        Dim newList As New List(Of ScheduleMemo)
        For Each item In q
            ' Each item is changed in place and the same object is added to newList, so newList
            ' holds the very instances the query loaded, in Type order.
            item.Text = String.Format("{0} | {1}", item.Type, item.Text)
            newList.Add(item)
        Next


        Return newList

    End Function

    Public Function ScheduleStatuses() As List(Of ScheduleStatus)
        Dim q = Entities.ScheduleStatuses.ToList
        Return q
    End Function

    ''' <summary>
    ''' Only named, active schools, with SchoolDistrict loaded in the same query.
    ''' </summary>
    Public Function Schools() As List(Of School)
        Dim q As List(Of School)
        q = (From e In Entities.Schools.Include("SchoolDistrict")
                Where e.Name IsNot Nothing And e.Inactive = False).ToList
        Return q

    End Function

    ''' <summary>
    ''' Returns at most one school: the one with this ID, and only when it is inactive and named. An
    ''' active school gives an empty list.
    ''' </summary>
    Public Function SchoolsInactive(ByVal ID As Integer) As List(Of School)
        Dim q As List(Of School)
        q = (From e In Entities.Schools.Include("SchoolDistrict")
                Where e.Name IsNot Nothing And e.Inactive = True And e.ID = ID).ToList

        Return q

    End Function

    ''' <summary>
    ''' Only templates that have a name.
    ''' </summary>
    Public Function SchoolTrackTemplate() As List(Of SchoolTrackTemplate)
        Dim q = (From s In Entities.SchoolTrackTemplates).Where(Function(e) e.Name IsNot Nothing).ToList()
        Return q
    End Function

    Public Function Specialists() As List(Of Specialist)
        ' Nothing for the two optional Integers becomes 0. The overload then takes its Case Else
        ' branch for InactiveStatus.All and skips the user filter, so every specialist is
        ' returned.
        Return Specialists(InactiveStatus.All, Nothing, Nothing)
    End Function

    ''' <summary>
    ''' The specialists that are the primary specialist of some family, by name.
    ''' </summary>
    Public Function FamilyPrimarySpecialist() As List(Of Specialist)
        ' Any becomes a subquery tested per specialist, so a specialist who is primary for several
        ' families still appears once. The list is sorted by last name, then first name.
        Return (From s In Entities.Specialists
                Where Entities.FamilySpecialists.Any(Function(f) f.SpecialistID = s.ID And f.PrimarySpecialist = True)
                Order By s.LastName, s.FirstName
                Select s).ToList
    End Function

    ''' <summary>
    ''' The Optional Integer parameters default to 0 here. inactiveToInclude only takes effect in
    ''' the Active branch.
    ''' </summary>
    Public Function Specialists(ByVal RecordStatus As Integer, Optional inactiveToInclude As Integer = Nothing, Optional restrictByUserID As Integer = Nothing) As List(Of Specialist)
        'inactiveToInclude - ID of inactive specialist to be included in query.
        'restrictByUserID - if set, only specialists attached to indicated user will be returned.

        Dim q As List(Of Specialist)

        Select Case RecordStatus
            Case InactiveStatus.Inactive
                ' This branch and Case Else have no sort, so inactive specialists and the full
                ' list come back in the database's order.
                q = (From e In Entities.Specialists
                     Where e.Active = False
                     Select e).ToList
            Case InactiveStatus.Active
                q = (From e In Entities.Specialists
                     Where e.Active = True
                     Select e).ToList
                ' The lookup only searches inactive rows, so passing the ID of an active
                ' specialist adds nothing and cannot create a duplicate. A match is appended after
                ' the active specialists.
                Dim inactiveSp As Specialist = (From e In Entities.Specialists
                                                Where e.ID = inactiveToInclude And e.Active = False
                                                Select e).FirstOrDefault()
                If inactiveSp IsNot Nothing Then q.Add(inactiveSp)
            Case Else
                q = (From s In Entities.Specialists
                     Select s).ToList
        End Select

        ' An Integer in an If test counts as true when it is nonzero, so restrictByUserID 0 turns
        ' this filter off. Filtering runs in memory over the list already loaded and keeps the
        ' order of q. Example: restrictByUserID 7 keeps only specialists that have a
        ' SpecialistUsers row with UserID 7.
        If restrictByUserID Then

            ' The user's SpecialistUsers rows are loaded once, and the loop then searches that
            ' in-memory list for each specialist instead of querying per specialist.
            Dim specialistUsers = (From su In Entities.SpecialistUsers
                 Where su.UserID = restrictByUserID
                 Select su).ToList()

            Dim filteredList As New List(Of Specialist)
            For Each sp In q
                ' FirstOrDefault Is Nothing = False is true exactly when a link row exists.
                ' Example: for specialists 3 and 5 with only 5 linked to the user, filteredList
                ' keeps only 5.
                If (From su In specialistUsers
                    Where su.SpecialistID = sp.ID
                    Select su).FirstOrDefault() Is Nothing = False Then
                    filteredList.Add(sp)
                End If
            Next

            q = filteredList

        End If

        Return q

    End Function

    Public Function SpecialNeeds() As List(Of SpecialNeed)

        Dim q = (From s In Entities.SpecialNeeds
                 Select s).ToList

        Return q

    End Function

    Public Function SystemOptions() As List(Of SystemOption)
        Dim q = (From so In Entities.SystemOptions
                 Select so).ToList
        Return q
    End Function

    Public Function TerminationReasons() As List(Of TerminationReason)

        Dim q = (From t In Entities.TerminationReasons
                 Select t).ToList

        Return q

    End Function

    Public Function TransactionTypes() As List(Of TransactionType)

        ' Transaction types and the intake variant below are both sorted by Name. Neither has a
        ' filter.
        Dim q = (From n In Entities.TransactionTypes
                 Order By n.Name
                 Select n).ToList

        Return q

    End Function
    Public Function TransactionType_Intake() As List(Of IntakeTransactionType)

        Dim q = (From n In Entities.IntakeTransactionTypes
                 Order By n.Name
                 Select n).ToList

        Return q

    End Function

    Public Function TrustlineResults() As List(Of TrustlineResult)

        Dim q = Entities.TrustlineResults.ToList

        Return q

    End Function

    Public Function VoucherHistoryDisplayItems() As List(Of VoucherHistoryDisplayItem)
        Return Entities.VoucherHistoryDisplayItems.ToList()
    End Function

    Public Function Users() As List(Of User)

        ' This passes InactiveStatus.All, so it returns every user, active or not, with no sort.
        Return Users(InactiveStatus.All)

    End Function

    Public Function Users(ByVal active As Integer) As List(Of User)

        Dim q As List(Of User)
        ' As with the other status switches, active is a plain Integer. A value other than
        ' Inactive or Active returns all users, and no branch sorts.
        Select Case active
            Case InactiveStatus.Inactive
                q = (From e In Entities.Users
                     Where e.Inactive = True
                     Select e).ToList
            Case InactiveStatus.Active
                q = (From e In Entities.Users
                     Where e.Inactive = False
                     Select e).ToList
            Case Else
                q = (From e In Entities.Users
                     Select e).ToList
        End Select

        Return q

    End Function


    ''' <summary>
    ''' Returns each user who appears on at least one cash receipt entry, once. The User objects are
    ''' newly built and carry only ID, FirstName, LastName and Name_SurnameFirst. Name_SurnameFirst
    ''' is the last name, a comma and the first name, with no space between.
    ''' </summary>
    Public Function Users_CashReceipt() As List(Of User)

        'get list of users, return them as user objects (in case UI requires more data)
        Dim get_u = (From u In Entities.Users
                        Join ppu In Entities.CashReceiptEntries.Include("User") On u.ID Equals ppu.User.ID
                        Select New With {.ID = u.ID,
                                            .Name_SurnameFirst = String.Concat(u.LastName, ",", u.FirstName),
                                            .FirstName = u.FirstName, .LastName = u.LastName}).Distinct.ToList

        Dim returnList As New List(Of User)

        For Each item In get_u
            ' One new User is built per distinct row. Distinct compares all four projected fields,
            ' so each user who has receipt entries appears once.
            returnList.Add(New User With {.ID = item.ID, .Name_SurnameFirst = item.Name_SurnameFirst,
                                          .FirstName = item.FirstName, .LastName = item.LastName})
        Next

        ' ToList copies returnList into a new list that holds the same User objects.
        Return returnList.ToList

    End Function

    ''' <summary>
    ''' Returns each user who appears on at least one provider payment queue item, once. The User
    ''' objects are newly built and carry only ID, FirstName, LastName and Name_SurnameFirst.
    ''' Name_SurnameFirst is the last name, a comma and the first name, with no space between.
    ''' </summary>
    Public Function Users_PPQ() As List(Of User)

        'get list of users, return them as user objects (in case UI requires more data)
        Dim get_u = (From u In Entities.Users
                        Join ppu In Entities.ProviderPaymentQueueItems.Include("User") On u.ID Equals ppu.User.ID
                        Select New With {.ID = u.ID,
                                            .Name_SurnameFirst = String.Concat(u.LastName, ",", u.FirstName),
                                            .FirstName = u.FirstName, .LastName = u.LastName}).Distinct.ToList

        Dim returnList As New List(Of User)

        For Each item In get_u
            ' The same build step as Users_CashReceipt, over users joined to payment queue items
            ' instead of cash receipt entries.
            returnList.Add(New User With {.ID = item.ID, .Name_SurnameFirst = item.Name_SurnameFirst,
                                          .FirstName = item.FirstName, .LastName = item.LastName})
        Next

        Return returnList.ToList

    End Function


    Public Function Years() As List(Of Year)

        ' Years are sorted by Name, not by ID.
        Dim q = (From y In Entities.Years
                    Order By y.Name
                    Select y).ToList

        Return q

    End Function

    Public Function ZipCodeGroups() As List(Of ZipcodeGroup)
        ' Loads every zip code group, with no sort. The factories above give repository access to
        ' the groups and their zip codes.
        Return Entities.ZipCodeGroups.ToList
    End Function

    ''' <summary>
    ''' Returns Nothing both when no option has this name and when its Value is Nothing, so callers
    ''' cannot tell the two apart. If names repeat, the first match wins.
    ''' </summary>
    Public Function GetSystemOption(ByVal optionName As String) As Object

        Dim setting = (From n In Entities.SystemOptions
                       Where n.Name = optionName
                       Select n).FirstOrDefault

        If setting IsNot Nothing Then
            ' Value is returned as Object, so callers must cast it to the type they expect for
            ' this option.
            Return setting.Value
        Else
            Return Nothing
        End If

    End Function

#End Region

End Class
