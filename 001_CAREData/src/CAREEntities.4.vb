' Gives CAREEntities, an ObjectContext, one strongly typed insertion method per entity set, and
' each method passes its argument to the base AddObject with a fixed set name string. Control
' always takes the same short path. The caller builds an entity, passes it to the matching AddTo
' method, and later calls SaveChanges on the same context instance to write everything queued. The
' only shared state is the base context's object state manager: each method writes to it, and none
' reads it directly. The compiler checks only the parameter type, so each string has to be kept in
' step with the model by hand.
Imports Microsoft.VisualBasic
Imports System.Data.Entity
Imports System.Web
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext
#Region "generated routines: entity sets"

    ''' <summary>
    ''' Each AddTo method below only calls ObjectContext.AddObject, which puts the entity into the
    ''' Added state in this context. Nothing reaches the database until SaveChanges runs on this
    ''' same context. A Nothing entity throws ArgumentNullException, and an entity still tracked by
    ''' another context throws InvalidOperationException. Related objects reachable through
    ''' navigation properties that this context does not yet track are added along with it. The set
    ''' name is a plain string that is only checked at run time against the entity container, so a
    ''' name the model does not define fails when the method is called, not at build time.
    ''' </summary>
    Public Sub AddToFoodProgramEligibilityStatuses(ByVal foodProgramEligibilityStatus As FoodProgramEligibilityStatus)
        ' The string carries no container prefix, so AddObject looks it up in the container named
        ' by the context's DefaultContainerName. Every method in this region depends on that
        ' property naming the container that holds these sets.
        MyBase.AddObject("FoodProgramEligibilityStatuses", foodProgramEligibilityStatus)
    End Sub
    ''' <summary>
    ''' Each method is a Sub and returns nothing, so the caller's own reference is the only handle
    ''' on the queued entity. After SaveChanges succeeds, any store-generated key values are written
    ''' back into that same instance.
    ''' </summary>
    Public Sub AddToFullTimeCutoffs(ByVal fullTimeCutoff As FullTimeCutoff)
        ' While the entity is Added it carries a temporary EntityKey. Reading its key property
        ' before SaveChanges gives whatever the caller assigned, often the type's default such as
        ' 0, not a value taken from the database.
        MyBase.AddObject("FullTimeCutoffs", fullTimeCutoff)
    End Sub
    ''' <summary>
    ''' The set name is "FullTimeCutoffsByProgram", not a plural formed from the type name, so a set
    ''' name cannot be derived from the entity type by adding an "s".
    ''' </summary>
    Public Sub AddToFullTimeCutoffsByProgram(ByVal fullTimeCutoffByProgram As FullTimeCutoffByProgram)
        MyBase.AddObject("FullTimeCutoffsByProgram", fullTimeCutoffByProgram)
    End Sub
    ''' <summary>
    ''' No key or uniqueness check happens here. Two Holiday objects with the same key values can
    ''' both be queued, and the clash is reported no earlier than SaveChanges.
    ''' </summary>
    Public Sub AddToHolidays(ByVal holiday As Holiday)
        MyBase.AddObject("Holidays", holiday)
    End Sub
    ''' <summary>
    ''' Calling this method three times and then SaveChanges once gives three inserts in one save.
    ''' SaveChanges wraps them in one transaction by default, so if the second insert fails, none of
    ''' the three is kept and all three remain Added in this context.
    ''' </summary>
    Public Sub AddToIncomeAssessments(ByVal incomeAssessment As IncomeAssessment)
        MyBase.AddObject("IncomeAssessments", incomeAssessment)
    End Sub
    ''' <summary>
    ''' The order of AddTo calls does not set the order of inserts. SaveChanges sorts its commands
    ''' by the relationships in the model, so a dependent entity may be queued before the entity it
    ''' refers to.
    ''' </summary>
    Public Sub AddToScheduleOtherRates(ByVal scheduleOtherRate As ScheduleOtherRate)
        MyBase.AddObject("ScheduleOtherRates", scheduleOtherRate)
    End Sub
    ''' <summary>
    ''' FamilyNOACategories, FamilyNOAFormatItems and FamilyNOATypes use plain plural set names. The
    ''' FamilyNOA_ sets further down are named with the bare type name instead.
    ''' </summary>
    Public Sub AddToFamilyNOACategories(ByVal familyNOACategory As FamilyNOACategory)
        MyBase.AddObject("FamilyNOACategories", familyNOACategory)
    End Sub
    Public Sub AddToFamilyNOAFormatItems(ByVal familyNOAFormatItem As FamilyNOAFormatItem)
        MyBase.AddObject("FamilyNOAFormatItems", familyNOAFormatItem)
    End Sub
    Public Sub AddToFamilyNOATypes(ByVal familyNOAType As FamilyNOAType)
        MyBase.AddObject("FamilyNOATypes", familyNOAType)
    End Sub
    ''' <summary>
    ''' The entity is queued exactly as passed. No property on it is read or validated here, so any
    ''' check on its contents has to happen before the call.
    ''' </summary>
    Public Sub AddToCaseNumberInputMasks(ByVal caseNumberInputMask As CaseNumberInputMask)
        MyBase.AddObject("CaseNumberInputMasks", caseNumberInputMask)
    End Sub
    ''' <summary>
    ''' Property values changed after this call but before SaveChanges are the ones inserted,
    ''' because the insert is built from the entity's current values when SaveChanges runs.
    ''' </summary>
    Public Sub AddToFamilyFeeDescriptions(ByVal familyFeeDescription As FamilyFeeDescription)
        MyBase.AddObject("FamilyFeeDescriptions", familyFeeDescription)
    End Sub
    Public Sub AddToFamilyFeeSchedules(ByVal familyFeeSchedule As FamilyFeeSchedule)
        MyBase.AddObject("FamilyFeeSchedules", familyFeeSchedule)
    End Sub
    Public Sub AddToProviderRequiredDocuments(ByVal providerRequiredDocument As ProviderRequiredDocument)
        MyBase.AddObject("ProviderRequiredDocuments", providerRequiredDocument)
    End Sub
    Public Sub AddToFamilyRequiredDocuments(ByVal familyRequiredDocument As FamilyRequiredDocument)
        MyBase.AddObject("FamilyRequiredDocuments", familyRequiredDocument)
    End Sub
    ''' <summary>
    ''' RateBooks, RateBookDetails, RateBookDetailRates and RateBookDetailDescriptions are four
    ''' separate sets, each with its own method and entity type. Passing an instance to the wrong
    ''' method does not compile, because every parameter is typed.
    ''' </summary>
    Public Sub AddToRateBooks(ByVal rateBook As RateBook)
        MyBase.AddObject("RateBooks", rateBook)
    End Sub
    Public Sub AddToRateBookDetails(ByVal rateBookDetail As RateBookDetail)
        MyBase.AddObject("RateBookDetails", rateBookDetail)
    End Sub
    ''' <summary>
    ''' The parameter accepts RateBookDetailRate or any type derived from it. AddObject then checks
    ''' the run-time type against the set's element type, so a derived entity type that the model
    ''' defines for this set is accepted as well.
    ''' </summary>
    Public Sub AddToRateBookDetailRates(ByVal rateBookDetailRate As RateBookDetailRate)
        MyBase.AddObject("RateBookDetailRates", rateBookDetailRate)
    End Sub
    Public Sub AddToOtherRateDescriptions(ByVal otherRateDescription As OtherRateDescription)
        MyBase.AddObject("OtherRateDescriptions", otherRateDescription)
    End Sub
    ''' <summary>
    ''' Queuing a threshold here does not change any value read elsewhere until SaveChanges runs.
    ''' Code that reads thresholds through another context does not see it before then.
    ''' </summary>
    Public Sub AddToPovertyThresholds(ByVal povertyThreshold As PovertyThreshold)
        MyBase.AddObject("PovertyThresholds", povertyThreshold)
    End Sub
    Public Sub AddToProviderNOATemplates(ByVal providerNOATemplate As ProviderNOATemplate)
        MyBase.AddObject("ProviderNOATemplates", providerNOATemplate)
    End Sub
    Public Sub AddToRanks(ByVal rank As Rank)
        MyBase.AddObject("Ranks", rank)
    End Sub
    Public Sub AddToRateBookDetailDescriptions(ByVal rateBookDetailDescription As RateBookDetailDescription)
        MyBase.AddObject("RateBookDetailDescriptions", rateBookDetailDescription)
    End Sub
    Public Sub AddToRegionalMarketRates(ByVal regionalMarketRate As RegionalMarketRate)
        MyBase.AddObject("RegionalMarketRates", regionalMarketRate)
    End Sub
    ''' <summary>
    ''' The parameter is spelled rMRMultiplier, which lower-cases only the first letter of the type
    ''' name; qRISParticipationStatus, cCB18ReportHeader and sMSTemplate follow the same rule.
    ''' Callers that pass the argument by position are unaffected by these spellings, but a caller
    ''' using a named argument such as rMRMultiplier:= breaks if the parameter is renamed.
    ''' </summary>
    Public Sub AddToRMRMultipliers(ByVal rMRMultiplier As RMRMultiplier)
        MyBase.AddObject("RMRMultipliers", rMRMultiplier)
    End Sub
    Public Sub AddToSchoolDistricts(ByVal schoolDistrict As SchoolDistrict)
        MyBase.AddObject("SchoolDistricts", schoolDistrict)
    End Sub
    Public Sub AddToSchoolDistrictVacations(ByVal schoolDistrictVacation As SchoolDistrictVacation)
        MyBase.AddObject("SchoolDistrictVacations", schoolDistrictVacation)
    End Sub
    ''' <summary>
    ''' SchoolDistrictVacations and SchoolTrackVacations share the ending "Vacations" but are
    ''' separate strings. AddObject matches the whole set name, so a shared ending never routes an
    ''' entity to a neighbouring set.
    ''' </summary>
    Public Sub AddToSchoolTrackVacations(ByVal schoolTrackVacation As SchoolTrackVacation)
        MyBase.AddObject("SchoolTrackVacations", schoolTrackVacation)
    End Sub
    Public Sub AddToSchoolTrackTemplates(ByVal schoolTrackTemplate As SchoolTrackTemplate)
        MyBase.AddObject("SchoolTrackTemplates", schoolTrackTemplate)
    End Sub
    Public Sub AddToSchoolTrackVacationTemplates(ByVal schoolTrackVacationTemplate As SchoolTrackVacationTemplate)
        MyBase.AddObject("SchoolTrackVacationTemplates", schoolTrackVacationTemplate)
    End Sub
    ''' <summary>
    ''' This set name is the full type name plus "s", underscores included. It must match the model
    ''' character for character.
    ''' </summary>
    Public Sub AddToFamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocuments(ByVal familyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument As FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)
        MyBase.AddObject("FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocuments", familyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)
    End Sub
    ''' <summary>
    ''' This method differs from the Participant one above only by the word Provider, which appears
    ''' in the method name, the parameter type and the string. Changing it in one place without the
    ''' others breaks either the callers or the run-time lookup.
    ''' </summary>
    Public Sub AddToFamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocuments(ByVal familyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument As FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)
        MyBase.AddObject("FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocuments", familyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)
    End Sub
    Public Sub AddToScheduleMemos(ByVal scheduleMemo As ScheduleMemo)
        MyBase.AddObject("ScheduleMemos", scheduleMemo)
    End Sub
    Public Sub AddToAttendanceSheetTexts(ByVal attendanceSheetText As AttendanceSheetText)
        MyBase.AddObject("AttendanceSheetTexts", attendanceSheetText)
    End Sub
    Public Sub AddToVendorTypes(ByVal vendorType As VendorType)
        MyBase.AddObject("VendorTypes", vendorType)
    End Sub
    Public Sub AddToTrustlineResults(ByVal trustlineResult As TrustlineResult)
        MyBase.AddObject("TrustlineResults", trustlineResult)
    End Sub
    Public Sub AddToCertificates(ByVal certificate As Certificate)
        MyBase.AddObject("Certificates", certificate)
    End Sub
    ''' <summary>
    ''' ObjectContext is not thread-safe, so these methods and SaveChanges must be called on one
    ''' CAREEntities instance from one thread at a time.
    ''' </summary>
    Public Sub AddToCertificateSchedules(ByVal certificateSchedule As CertificateSchedule)
        MyBase.AddObject("CertificateSchedules", certificateSchedule)
    End Sub
    ''' <summary>
    ''' AttendanceHistoryItems and AttendanceHistoryDetailItems are queued independently. Any rule
    ''' that a detail needs a matching item is enforced by the model's relationships or by the store
    ''' when SaveChanges runs, not by this method.
    ''' </summary>
    Public Sub AddToAttendanceHistoryItems(ByVal attendanceHistoryItem As AttendanceHistoryItem)
        MyBase.AddObject("AttendanceHistoryItems", attendanceHistoryItem)
    End Sub
    Public Sub AddToAttendanceHistoryDetailItems(ByVal attendanceHistoryDetailItem As AttendanceHistoryDetailItem)
        MyBase.AddObject("AttendanceHistoryDetailItems", attendanceHistoryDetailItem)
    End Sub
    Public Sub AddToFamilyFeeAdjustmentItems(ByVal familyFeeAdjustmentItem As FamilyFeeAdjustmentItem)
        MyBase.AddObject("FamilyFeeAdjustmentItems", familyFeeAdjustmentItem)
    End Sub
    Public Sub AddToChecks(ByVal check As Check)
        MyBase.AddObject("Checks", check)
    End Sub
    Public Sub AddToChildRaces(ByVal childRace As ChildRace)
        MyBase.AddObject("ChildRaces", childRace)
    End Sub
    ''' <summary>
    ''' PersonalRightsReportHeaders is plural, like FoodProgramApplicationReportHeaders,
    ''' CCB18ReportHeaders and SubsidizedProviderReportHeaders, so not every header set shares the
    ''' singular form of the FENVARIO ones.
    ''' </summary>
    Public Sub AddToPersonalRightsReportHeaders(ByVal personalRightsReportHeader As PersonalRightsReportHeader)
        MyBase.AddObject("PersonalRightsReportHeaders", personalRightsReportHeader)
    End Sub
    Public Sub AddToProviderPaymentQueueDisplayItems(ByVal providerPaymentQueueDisplayItem As ProviderPaymentQueueDisplayItem)
        MyBase.AddObject("ProviderPaymentQueueDisplayItems", providerPaymentQueueDisplayItem)
    End Sub
    Public Sub AddToVoucherHistoryDisplayItems(ByVal voucherHistoryDisplayItem As VoucherHistoryDisplayItem)
        MyBase.AddObject("VoucherHistoryDisplayItems", voucherHistoryDisplayItem)
    End Sub
    Public Sub AddToClassroomLogNotes(ByVal classroomLogNote As ClassroomLogNote)
        MyBase.AddObject("ClassroomLogNotes", classroomLogNote)
    End Sub
    ''' <summary>
    ''' Once the context has been disposed, AddObject throws ObjectDisposedException, so a
    ''' CAREEntities instance cannot take new entities after it is disposed.
    ''' </summary>
    Public Sub AddToClassroomTeachers(ByVal classroomTeacher As ClassroomTeacher)
        MyBase.AddObject("ClassroomTeachers", classroomTeacher)
    End Sub
    Public Sub AddToProviderPrograms(ByVal providerProgram As ProviderProgram)
        ' When SaveChanges succeeds, the entity's state changes from Added to Unchanged in this
        ' context, so a second SaveChanges does not insert it again.
        MyBase.AddObject("ProviderPrograms", providerProgram)
    End Sub
    Public Sub AddToProviderPaymentHistoryArchiveItems(ByVal providerPaymentHistoryArchiveItem As ProviderPaymentHistoryArchiveItem)
        MyBase.AddObject("ProviderPaymentHistoryArchiveItems", providerPaymentHistoryArchiveItem)
    End Sub
    Public Sub AddToFamilyFeeHistoryArchiveItems(ByVal familyFeeHistoryArchiveItem As FamilyFeeHistoryArchiveItem)
        ' To drop a queued entity before saving, call DeleteObject on it. An Added entity has no
        ' database row yet, so it is removed from the context and no command is sent.
        MyBase.AddObject("FamilyFeeHistoryArchiveItems", familyFeeHistoryArchiveItem)
    End Sub
    Public Sub AddToFamilyReminders(ByVal familyReminder As FamilyReminder)
        MyBase.AddObject("FamilyReminders", familyReminder)
    End Sub
    ''' <summary>
    ''' AccreditationStatus and QRISParticipationStatus end in "s", so their set names add "es" to
    ''' give "Statuses". ImportFamilyNeedStatus and MaritalStatus further down keep the bare type
    ''' name instead.
    ''' </summary>
    Public Sub AddToAccreditationStatuses(ByVal accreditationStatus As AccreditationStatus)
        MyBase.AddObject("AccreditationStatuses", accreditationStatus)
    End Sub
    Public Sub AddToQRISParticipationStatuses(ByVal qRISParticipationStatus As QRISParticipationStatus)
        MyBase.AddObject("QRISParticipationStatuses", qRISParticipationStatus)
    End Sub
    ''' <summary>
    ''' The plural falls on "Requests", giving "ProviderRequestsForDocumentation", not on the last
    ''' word of the type name.
    ''' </summary>
    Public Sub AddToProviderRequestsForDocumentation(ByVal providerRequestForDocumentation As ProviderRequestForDocumentation)
        MyBase.AddObject("ProviderRequestsForDocumentation", providerRequestForDocumentation)
    End Sub
    ''' <summary>
    ''' Here the plural sits on the last word, "Documents", while ProviderRequestsForDocumentation
    ''' puts it on "Requests". The two strings differ in both places, and each must stay with its
    ''' own method.
    ''' </summary>
    Public Sub AddToProviderRequestForDocumentationRequiredDocuments(ByVal providerRequestForDocumentationRequiredDocument As ProviderRequestForDocumentationRequiredDocument)
        MyBase.AddObject("ProviderRequestForDocumentationRequiredDocuments", providerRequestForDocumentationRequiredDocument)
    End Sub
    Public Sub AddToRemittanceDeliveryTypes(ByVal remittanceDeliveryType As RemittanceDeliveryType)
        MyBase.AddObject("RemittanceDeliveryTypes", remittanceDeliveryType)
    End Sub
    ''' <summary>
    ''' Here the entity type name is already plural, and the set name is the same string as the type
    ''' name.
    ''' </summary>
    Public Sub AddToScheduleProviderRequiredDocuments(ByVal scheduleProviderRequiredDocuments As ScheduleProviderRequiredDocuments)
        MyBase.AddObject("ScheduleProviderRequiredDocuments", scheduleProviderRequiredDocuments)
    End Sub
    Public Sub AddToScheduleCompliances(ByVal scheduleCompliance As ScheduleCompliance)
        ' ScheduleCompliances and ScheduleComplianceTasks differ by one word, but the longer name
        ' is not nested under the shorter one. Entity set names form one flat list in the
        ' container.
        MyBase.AddObject("ScheduleCompliances", scheduleCompliance)
    End Sub
    Public Sub AddToScheduleComplianceTasks(ByVal scheduleComplianceTask As ScheduleComplianceTask)
        MyBase.AddObject("ScheduleComplianceTasks", scheduleComplianceTask)
    End Sub
    ''' <summary>
    ''' The set name is identical to the type name with no plural added. The same holds for the
    ''' other FamilyNOA_ sets and the singular report header sets below.
    ''' </summary>
    Public Sub AddToFamilyNOA_DALLAFEN_TALREVAN_ST110A(ByVal familyNOA_DALLAFEN_TALREVAN_ST110A As FamilyNOA_DALLAFEN_TALREVAN_ST110A)
        MyBase.AddObject("FamilyNOA_DALLAFEN_TALREVAN_ST110A", familyNOA_DALLAFEN_TALREVAN_ST110A)
    End Sub
    Public Sub AddToFamilyNOA_DALLAFEN_TALREVAN_ST110B(ByVal familyNOA_DALLAFEN_TALREVAN_ST110B As FamilyNOA_DALLAFEN_TALREVAN_ST110B)
        MyBase.AddObject("FamilyNOA_DALLAFEN_TALREVAN_ST110B", familyNOA_DALLAFEN_TALREVAN_ST110B)
    End Sub
    ''' <summary>
    ''' This set and FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocuments are built from much
    ''' the same words in a different order. They are separate sets with their own entity types, so
    ''' an entity passed to one method cannot be stored in the other's set.
    ''' </summary>
    Public Sub AddToFamilyNOAParticipantOtherDocuments_ST110A(ByVal familyNOAParticipantOtherDocuments_ST110A As FamilyNOAParticipantOtherDocuments_ST110A)
        MyBase.AddObject("FamilyNOAParticipantOtherDocuments_ST110A", familyNOAParticipantOtherDocuments_ST110A)
    End Sub
    Public Sub AddToFamilyNOAProviderOtherDocuments_ST110A(ByVal familyNOAProviderOtherDocuments_ST110A As FamilyNOAProviderOtherDocuments_ST110A)
        MyBase.AddObject("FamilyNOAProviderOtherDocuments_ST110A", familyNOAProviderOtherDocuments_ST110A)
    End Sub
    Public Sub AddToSearchFormControls(ByVal searchFormControl As SearchFormControl)
        MyBase.AddObject("SearchFormControls", searchFormControl)
    End Sub
    ''' <summary>
    ''' The argument may also be an entity that was loaded by another context and then detached from
    ''' it. Once added here it is in the Added state, so SaveChanges inserts it as a new row and
    ''' does not update the row it was loaded from.
    ''' </summary>
    Public Sub AddToTeacherSchedules(ByVal teacherSchedule As TeacherSchedule)
        MyBase.AddObject("TeacherSchedules", teacherSchedule)
    End Sub
    ''' <summary>
    ''' The lower-case "tmp" prefix is part of both the method name and the set name and is used
    ''' exactly as written.
    ''' </summary>
    Public Sub AddTotmpFamilyNOAChildProviders(ByVal tmpFamilyNOAChildProvider As tmpFamilyNOAChildProvider)
        MyBase.AddObject("tmpFamilyNOAChildProviders", tmpFamilyNOAChildProvider)
    End Sub
    Public Sub AddTotmpFamilyNOAChildSchedules(ByVal tmpFamilyNOAChildSchedule As tmpFamilyNOAChildSchedule)
        MyBase.AddObject("tmpFamilyNOAChildSchedules", tmpFamilyNOAChildSchedule)
    End Sub
    ''' <summary>
    ''' The context keeps a reference to every entity added through these methods until that entity
    ''' is detached or the context is disposed. Adding many large entities through one long-lived
    ''' context therefore keeps them all in memory.
    ''' </summary>
    Public Sub AddToAgencyImages(ByVal agencyImage As AgencyImage)
        MyBase.AddObject("AgencyImages", agencyImage)
    End Sub
    ''' <summary>
    ''' The Import methods queue one entity per call, and SaveChanges then issues one insert command
    ''' per Added entity. Loading N rows this way costs N state entries and N commands within a
    ''' single save.
    ''' </summary>
    Public Sub AddToImportAttendanceHistories(ByVal importAttendanceHistory As ImportAttendanceHistory)
        MyBase.AddObject("ImportAttendanceHistories", importAttendanceHistory)
    End Sub
    ''' <summary>
    ''' ImportChildren is an irregular plural of ImportChild, so this string cannot be formed by
    ''' adding "s" or "es" to the type name.
    ''' </summary>
    Public Sub AddToImportChildren(ByVal importChild As ImportChild)
        MyBase.AddObject("ImportChildren", importChild)
    End Sub
    Public Sub AddToImportChildAbsences(ByVal importChildAbsence As ImportChildAbsence)
        MyBase.AddObject("ImportChildAbsences", importChildAbsence)
    End Sub
    Public Sub AddToImportChildLOAs(ByVal importChildLOA As ImportChildLOA)
        MyBase.AddObject("ImportChildLOAs", importChildLOA)
    End Sub
    Public Sub AddToImportChildNoCareReasons(ByVal importChildNoCareReason As ImportChildNoCareReason)
        MyBase.AddObject("ImportChildNoCareReasons", importChildNoCareReason)
    End Sub
    Public Sub AddToImportChildRaces(ByVal importChildRace As ImportChildRace)
        MyBase.AddObject("ImportChildRaces", importChildRace)
    End Sub
    Public Sub AddToImportChildSchools(ByVal importChildSchool As ImportChildSchool)
        MyBase.AddObject("ImportChildSchools", importChildSchool)
    End Sub
    Public Sub AddToImportChildSpecialNeeds(ByVal importChildSpecialNeed As ImportChildSpecialNeed)
        MyBase.AddObject("ImportChildSpecialNeeds", importChildSpecialNeed)
    End Sub
    Public Sub AddToImportClassrooms(ByVal importClassroom As ImportClassroom)
        MyBase.AddObject("ImportClassrooms", importClassroom)
    End Sub
    ''' <summary>
    ''' The method name and the set name both read "ImporFamilies", while the parameter type is
    ''' ImportFamily. Callers bind to the method name, and the context resolves the string at run
    ''' time. Renaming one without the other, or without the matching set in the model, breaks
    ''' either the callers or the call.
    ''' </summary>
    Public Sub AddToImporFamilies(ByVal importFamily As ImportFamily)
        MyBase.AddObject("ImporFamilies", importFamily)
    End Sub
    Public Sub AddToImportFamilyEligibilities(ByVal importFamilyEligibility As ImportFamilyEligibility)
        ' The final "y" of ImportFamilyEligibility becomes "ies" in the set name. The same rule
        ' gives FamilySecurities and ProviderSecurities further down.
        MyBase.AddObject("ImportFamilyEligibilities", importFamilyEligibility)
    End Sub
    Public Sub AddToImportFamilyEmployments(ByVal importFamilyEmployment As ImportFamilyEmployment)
        MyBase.AddObject("ImportFamilyEmployments", importFamilyEmployment)
    End Sub
    Public Sub AddToImportFamilyIncomes(ByVal importFamilyIncome As ImportFamilyIncome)
        MyBase.AddObject("ImportFamilyIncomes", importFamilyIncome)
    End Sub
    ''' <summary>
    ''' The set name equals the type name "ImportFamilyNeedStatus", with no plural, unlike the other
    ''' Import sets around it.
    ''' </summary>
    Public Sub AddToImportFamilyNeedStatus(ByVal importFamilyNeedStatus As ImportFamilyNeedStatus)
        MyBase.AddObject("ImportFamilyNeedStatus", importFamilyNeedStatus)
    End Sub
    Public Sub AddToImportFamilyNotes(ByVal importFamilyNote As ImportFamilyNote)
        MyBase.AddObject("ImportFamilyNotes", importFamilyNote)
    End Sub
    Public Sub AddToImportFamilySchools(ByVal importFamilySchool As ImportFamilySchool)
        MyBase.AddObject("ImportFamilySchools", importFamilySchool)
    End Sub
    Public Sub AddToImportFamilySpecialists(ByVal importFamilySpecialist As ImportFamilySpecialist)
        MyBase.AddObject("ImportFamilySpecialists", importFamilySpecialist)
    End Sub
    Public Sub AddToImportProviders(ByVal importProvider As ImportProvider)
        MyBase.AddObject("ImportProviders", importProvider)
    End Sub
    Public Sub AddToImportProviderLogs(ByVal importProviderLog As ImportProviderLog)
        MyBase.AddObject("ImportProviderLogs", importProviderLog)
    End Sub
    Public Sub AddToImportProviderNonOperationalDays(ByVal importProviderNonOperationalDay As ImportProviderNonOperationalDay)
        MyBase.AddObject("ImportProviderNonOperationalDays", importProviderNonOperationalDay)
    End Sub
    Public Sub AddToImportSchedules(ByVal importSchedule As ImportSchedule)
        MyBase.AddObject("ImportSchedules", importSchedule)
    End Sub
    Public Sub AddToImportScheduleFixedFees(ByVal importScheduleFixedFee As ImportScheduleFixedFee)
        MyBase.AddObject("ImportScheduleFixedFees", importScheduleFixedFee)
    End Sub
    Public Sub AddToFamilyNOA_TALREVAN_ST106_Termination(ByVal familyNOA_TALREVAN_ST106_Termination As FamilyNOA_TALREVAN_ST106_Termination)
        MyBase.AddObject("FamilyNOA_TALREVAN_ST106_Termination", familyNOA_TALREVAN_ST106_Termination)
    End Sub
    ''' <summary>
    ''' The six ZENROVEX methods differ only in the word after "Default_", for example Approval
    ''' here. In each method that word appears in the method name, the parameter type and the
    ''' string, and all three must agree for a call to compile and then find its set.
    ''' </summary>
    Public Sub AddToFamilyNOA_ZENROVEX_Default_Approval(ByVal familyNOA_ZENROVEX_Default_Approval As FamilyNOA_ZENROVEX_Default_Approval)
        MyBase.AddObject("FamilyNOA_ZENROVEX_Default_Approval", familyNOA_ZENROVEX_Default_Approval)
    End Sub
    Public Sub AddToFamilyNOA_ZENROVEX_Default_Change(ByVal familyNOA_ZENROVEX_Default_Change As FamilyNOA_ZENROVEX_Default_Change)
        MyBase.AddObject("FamilyNOA_ZENROVEX_Default_Change", familyNOA_ZENROVEX_Default_Change)
    End Sub
    Public Sub AddToFamilyNOA_ZENROVEX_Default_DelinquentFee(ByVal familyNOA_ZENROVEX_Default_DelinquentFee As FamilyNOA_ZENROVEX_Default_DelinquentFee)
        MyBase.AddObject("FamilyNOA_ZENROVEX_Default_DelinquentFee", familyNOA_ZENROVEX_Default_DelinquentFee)
    End Sub
    Public Sub AddToFamilyNOA_ZENROVEX_Default_Denial(ByVal familyNOA_ZENROVEX_Default_Denial As FamilyNOA_ZENROVEX_Default_Denial)
        MyBase.AddObject("FamilyNOA_ZENROVEX_Default_Denial", familyNOA_ZENROVEX_Default_Denial)
    End Sub
    Public Sub AddToFamilyNOA_ZENROVEX_Default_Recertification(ByVal familyNOA_ZENROVEX_Default_Recertification As FamilyNOA_ZENROVEX_Default_Recertification)
        MyBase.AddObject("FamilyNOA_ZENROVEX_Default_Recertification", familyNOA_ZENROVEX_Default_Recertification)
    End Sub
    Public Sub AddToFamilyNOA_ZENROVEX_Default_Termination(ByVal familyNOA_ZENROVEX_Default_Termination As FamilyNOA_ZENROVEX_Default_Termination)
        MyBase.AddObject("FamilyNOA_ZENROVEX_Default_Termination", familyNOA_ZENROVEX_Default_Termination)
    End Sub
    Public Sub AddToSpecialistWorkerNumbers(ByVal specialistWorkerNumber As SpecialistWorkerNumber)
        MyBase.AddObject("SpecialistWorkerNumbers", specialistWorkerNumber)
    End Sub
    Public Sub AddToIntakeTransactionTypes(ByVal intakeTransactionType As IntakeTransactionType)
        MyBase.AddObject("IntakeTransactionTypes", intakeTransactionType)
    End Sub
    Public Sub AddToProgramTransfers(ByVal programTransfer As ProgramTransfer)
        MyBase.AddObject("ProgramTransfers", programTransfer)
    End Sub
    Public Sub AddToProviderReminders(ByVal providerReminder As ProviderReminder)
        MyBase.AddObject("ProviderReminders", providerReminder)
    End Sub
    Public Sub AddToFamilyNOA_DALLAFEN_Default_ST111(ByVal familyNOA_DALLAFEN_Default_ST111 As FamilyNOA_DALLAFEN_Default_ST111)
        MyBase.AddObject("FamilyNOA_DALLAFEN_Default_ST111", familyNOA_DALLAFEN_Default_ST111)
    End Sub
    Public Sub AddToFamilyNOA_DALLAFEN_Default_ST112(ByVal familyNOA_DALLAFEN_Default_ST112 As FamilyNOA_DALLAFEN_Default_ST112)
        MyBase.AddObject("FamilyNOA_DALLAFEN_Default_ST112", familyNOA_DALLAFEN_Default_ST112)
    End Sub
    Public Sub AddToFamilyNOA_DALLAFEN_Default_ST113(ByVal familyNOA_DALLAFEN_Default_ST113 As FamilyNOA_DALLAFEN_Default_ST113)
        MyBase.AddObject("FamilyNOA_DALLAFEN_Default_ST113", familyNOA_DALLAFEN_Default_ST113)
    End Sub
    Public Sub AddToFamilyNOA_DALLAFEN_Default_ST114(ByVal familyNOA_DALLAFEN_Default_ST114 As FamilyNOA_DALLAFEN_Default_ST114)
        MyBase.AddObject("FamilyNOA_DALLAFEN_Default_ST114", familyNOA_DALLAFEN_Default_ST114)
    End Sub
    ''' <summary>
    ''' ST110 comes after ST114 in this region. Method order has no effect, because each method
    ''' stands alone and none calls another.
    ''' </summary>
    Public Sub AddToFamilyNOA_DALLAFEN_Default_ST110(ByVal familyNOA_DALLAFEN_Default_ST110 As FamilyNOA_DALLAFEN_Default_ST110)
        MyBase.AddObject("FamilyNOA_DALLAFEN_Default_ST110", familyNOA_DALLAFEN_Default_ST110)
    End Sub
    Public Sub AddToFamilyNOA_DALLAFEN_Default_ST115(ByVal familyNOA_DALLAFEN_Default_ST115 As FamilyNOA_DALLAFEN_Default_ST115)
        MyBase.AddObject("FamilyNOA_DALLAFEN_Default_ST115", familyNOA_DALLAFEN_Default_ST115)
    End Sub
    ''' <summary>
    ''' The set name is singular, "FENVARIO8501ReportHeader", while the FoodProgram and CCB18 report
    ''' header sets are plural. Each string has to match its own set.
    ''' </summary>
    Public Sub AddToFENVARIO8501ReportHeader(ByVal fenvaRio8501ReportHeader As FENVARIO8501ReportHeader)
        MyBase.AddObject("FENVARIO8501ReportHeader", fenvaRio8501ReportHeader)
    End Sub
    Public Sub AddToFoodProgramApplicationReportHeaders(ByVal foodProgramApplicationReportHeader As FoodProgramApplicationReportHeader)
        MyBase.AddObject("FoodProgramApplicationReportHeaders", foodProgramApplicationReportHeader)
    End Sub
    Public Sub AddToFENVARIO9500ReportAccountingEntries(ByVal fenvaRio9500ReportAccountingEntry As FENVARIO9500ReportAccountingEntry)
        ' The type ends in "Entry" and the set in "Entries". The parameter name
        ' fenvaRio9500ReportAccountingEntry has a capital R in the middle, but it is only a local
        ' name and does not affect the lookup.
        MyBase.AddObject("FENVARIO9500ReportAccountingEntries", fenvaRio9500ReportAccountingEntry)
    End Sub
    Public Sub AddToFamilyPaymentPlans(ByVal familyPaymentPlan As FamilyPaymentPlan)
        MyBase.AddObject("FamilyPaymentPlans", familyPaymentPlan)
    End Sub
    ''' <summary>
    ''' A Lock added here exists only in this context until SaveChanges succeeds. Other contexts and
    ''' processes cannot see it before then.
    ''' </summary>
    Public Sub AddToLocks(ByVal lock As Lock)
        MyBase.AddObject("Locks", lock)
    End Sub
    Public Sub AddToFamilyCaseNumbers(ByVal familyCaseNumber As FamilyCaseNumber)
        ' FamilyCaseNumbers and CaseNumberInputMasks are separate sets. This method does not check
        ' a case number against any mask; it only queues the entity.
        MyBase.AddObject("FamilyCaseNumbers", familyCaseNumber)
    End Sub
    Public Sub AddToPhoneCarriers(ByVal phoneCarrier As PhoneCarrier)
        MyBase.AddObject("PhoneCarriers", phoneCarrier)
    End Sub
    Public Sub AddToFamilyNoteTypes(ByVal familyNoteType As FamilyNoteType)
        MyBase.AddObject("FamilyNoteTypes", familyNoteType)
    End Sub
    ''' <summary>
    ''' FixedPayments and FixedPaymentResults are separate sets. Nothing in this method creates or
    ''' computes a FixedPaymentResult.
    ''' </summary>
    Public Sub AddToFixedPayments(ByVal fixedPayment As FixedPayment)
        MyBase.AddObject("FixedPayments", fixedPayment)
    End Sub
    Public Sub AddToFixedPaymentResults(ByVal fixedPaymentResult As FixedPaymentResult)
        MyBase.AddObject("FixedPaymentResults", fixedPaymentResult)
    End Sub
    Public Sub AddToEducationLevels(ByVal educationLevel As EducationLevel)
        MyBase.AddObject("EducationLevels", educationLevel)
    End Sub
    ''' <summary>
    ''' The set name is "MaritalStatus", the same as the type, not a plural form.
    ''' </summary>
    Public Sub AddToMaritalStatus(ByVal maritalStatus As MaritalStatus)
        MyBase.AddObject("MaritalStatus", maritalStatus)
    End Sub
    Public Sub AddToProviderPaymentAlerts(ByVal providerPaymentAlert As ProviderPaymentAlert)
        MyBase.AddObject("ProviderPaymentAlerts", providerPaymentAlert)
    End Sub
    Public Sub AddToCCB18ReportHeaders(ByVal cCB18ReportHeader As CCB18ReportHeader)
        MyBase.AddObject("CCB18ReportHeaders", cCB18ReportHeader)
    End Sub
    Public Sub AddToFamilyATSLogins(ByVal familyATSLogin As FamilyATSLogin)
        ' Every property on the entity is inserted as the caller left it, because these methods
        ' change no property before the entity is queued.
        MyBase.AddObject("FamilyATSLogins", familyATSLogin)
    End Sub
    Public Sub AddToProviderATSLogins(ByVal providerATSLogin As ProviderATSLogin)
        MyBase.AddObject("ProviderATSLogins", providerATSLogin)
    End Sub
    Public Sub AddToFamilyDivisionHistoryItems(ByVal familyDivisionHistoryItem As FamilyDivisionHistoryItem)
        MyBase.AddObject("FamilyDivisionHistoryItems", familyDivisionHistoryItem)
    End Sub
    Public Sub AddToFamilyIncomeCalculations(ByVal familyIncomeCalculation As FamilyIncomeCalculation)
        ' Queuing a FamilyIncomeCalculation performs no calculation. Its stored values are those
        ' on the entity when SaveChanges runs, and FamilyIncomeCalculationDetail entities are
        ' queued separately through the next method.
        MyBase.AddObject("FamilyIncomeCalculations", familyIncomeCalculation)
    End Sub
    Public Sub AddToFamilyIncomeCalculationDetails(ByVal familyIncomeCalculationDetail As FamilyIncomeCalculationDetail)
        MyBase.AddObject("FamilyIncomeCalculationDetails", familyIncomeCalculationDetail)
    End Sub
    ''' <summary>
    ''' The set name ends in "IDs", an upper-case "ID" plus "s", matching the type name
    ''' ConfirmationImageID. Set names are matched with case, so "ConfirmationImageIds" would not
    ''' find this set.
    ''' </summary>
    Public Sub AddToConfirmationImageIDs(ByVal confirmationImageID As ConfirmationImageID)
        MyBase.AddObject("ConfirmationImageIDs", confirmationImageID)
    End Sub
    Public Sub AddToIncomePeriods(ByVal incomePeriod As IncomePeriod)
        MyBase.AddObject("IncomePeriods", incomePeriod)
    End Sub
    Public Sub AddToIncomeCalculationMethods(ByVal incomeCalculationMethod As IncomeCalculationMethod)
        MyBase.AddObject("IncomeCalculationMethods", incomeCalculationMethod)
    End Sub
    Public Sub AddToFamilySecurities(ByVal familySecurity As FamilySecurity)
        MyBase.AddObject("FamilySecurities", familySecurity)
    End Sub
    Public Sub AddToProviderSecurities(ByVal providerSecurity As ProviderSecurity)
        MyBase.AddObject("ProviderSecurities", providerSecurity)
    End Sub
    Public Sub AddToProviderNoteTypes(ByVal providerNoteType As ProviderNoteType)
        MyBase.AddObject("ProviderNoteTypes", providerNoteType)
    End Sub
    Public Sub AddToProviderContacts(ByVal providerContact As ProviderContact)
        MyBase.AddObject("ProviderContacts", providerContact)
    End Sub
    Public Sub AddToFENVARIO8501DORTANORReportAccountingEntries(ByVal fenvaRio8501DORTANORReportAccountingEntry As FENVARIO8501DORTANORReportAccountingEntry)
        MyBase.AddObject("FENVARIO8501DORTANORReportAccountingEntries", fenvaRio8501DORTANORReportAccountingEntry)
    End Sub
    ''' <summary>
    ''' Both DORTANOR header set names are singular while their accounting entry sets are plural. Keep
    ''' the two spellings apart when calling or changing these methods.
    ''' </summary>
    Public Sub AddToFENVARIO8501DORTANORReportHeader(ByVal fenvaRio8501DORTANORReportHeader As FENVARIO8501DORTANORReportHeader)
        MyBase.AddObject("FENVARIO8501DORTANORReportHeader", fenvaRio8501DORTANORReportHeader)
    End Sub
    Public Sub AddToChildEmergencyContacts(ByVal childEmergencyContact As ChildEmergencyContact)
        MyBase.AddObject("ChildEmergencyContacts", childEmergencyContact)
    End Sub
    Public Sub AddToSubsidizedProviderReportHeaders(ByVal subsidizedProviderReportHeader As SubsidizedProviderReportHeader)
        MyBase.AddObject("SubsidizedProviderReportHeaders", subsidizedProviderReportHeader)
    End Sub
    Public Sub AddToFENVARIO9500DORTANORReportHeader(ByVal fenvaRio9500DORTANORReportHeader As FENVARIO9500DORTANORReportHeader)
        MyBase.AddObject("FENVARIO9500DORTANORReportHeader", fenvaRio9500DORTANORReportHeader)
    End Sub
    Public Sub AddToFENVARIO9500DORTANORReportAccountingEntries(ByVal fenvaRio9500DORTANORReportAccountingEntry As FENVARIO9500DORTANORReportAccountingEntry)
        MyBase.AddObject("FENVARIO9500DORTANORReportAccountingEntries", fenvaRio9500DORTANORReportAccountingEntry)
    End Sub
    Public Sub AddToFamilyNOA_VALSATRO_ST106(ByVal familyNOA_VALSATRO_ST106 As FamilyNOA_VALSATRO_ST106)
        ' ST106 and ST112 also appear with other prefixes, TALREVAN and DALLAFEN. The prefix is
        ' part of the set name, so each prefix-and-suffix pair is its own set with its own entity
        ' type.
        MyBase.AddObject("FamilyNOA_VALSATRO_ST106", familyNOA_VALSATRO_ST106)
    End Sub
    Public Sub AddToFamilyNOA_VALSATRO_ST112(ByVal familyNOA_VALSATRO_ST112 As FamilyNOA_VALSATRO_ST112)
        MyBase.AddObject("FamilyNOA_VALSATRO_ST112", familyNOA_VALSATRO_ST112)
    End Sub
    Public Sub AddToFamilyNOA_VALSATRO_ST106_Denied(ByVal familyNOA_VALSATRO_ST106_Denied As FamilyNOA_VALSATRO_ST106_Denied)
        ' FamilyNOA_VALSATRO_ST106, FamilyNOA_VALSATRO_ST106_Denied and
        ' FamilyNOA_VALSATRO_ST106_Termination are three sets with three types. Adding a suffix
        ' after ST106 gives a different name, not a variant of the first set.
        MyBase.AddObject("FamilyNOA_VALSATRO_ST106_Denied", familyNOA_VALSATRO_ST106_Denied)
    End Sub
    Public Sub AddToFamilyNOA_VALSATRO_ST106_Termination(ByVal familyNOA_VALSATRO_ST106_Termination As FamilyNOA_VALSATRO_ST106_Termination)
        MyBase.AddObject("FamilyNOA_VALSATRO_ST106_Termination", familyNOA_VALSATRO_ST106_Termination)
    End Sub
    Public Sub AddToFamilyServiceNeeds(ByVal familyServiceNeed As FamilyServiceNeed)
        MyBase.AddObject("FamilyServiceNeeds", familyServiceNeed)
    End Sub
    Public Sub AddToFamilyServiceNeedSchedules(ByVal familyServiceNeedSchedule As FamilyServiceNeedSchedule)
        MyBase.AddObject("FamilyServiceNeedSchedules", familyServiceNeedSchedule)
    End Sub
    Public Sub AddToCalendars(ByVal calendar As Calendar)
        MyBase.AddObject("Calendars", calendar)
    End Sub
    Public Sub AddToFamilyPaymentPlanQueues(ByVal familyPaymentPlanQueue As FamilyPaymentPlanQueue)
        MyBase.AddObject("FamilyPaymentPlanQueues", familyPaymentPlanQueue)
    End Sub
    Public Sub AddTotmpAttendanceHistoryDetails(ByVal tmpAttendanceHistoryDetail As tmpAttendanceHistoryDetail)
        MyBase.AddObject("tmpAttendanceHistoryDetails", tmpAttendanceHistoryDetail)
    End Sub
    Public Sub AddToSchedulePaymentNotes(ByVal schedulePaymentNote As SchedulePaymentNote)
        MyBase.AddObject("SchedulePaymentNotes", schedulePaymentNote)
    End Sub
    ''' <summary>
    ''' The set names "MELRATIA9600" and "MELRATIA9600Image" equal their type names with no plural.
    ''' </summary>
    Public Sub AddToMELRATIA9600(ByVal melraTia9600 As MELRATIA9600)
        MyBase.AddObject("MELRATIA9600", melraTia9600)
    End Sub
    Public Sub AddToMELRATIA9600Image(ByVal melraTia9600Image As MELRATIA9600Image)
        MyBase.AddObject("MELRATIA9600Image", melraTia9600Image)
    End Sub
    Public Sub AddToFamilyServiceNeedScheduleDetails(ByVal familyServiceNeedScheduleDetail As FamilyServiceNeedScheduleDetail)
        MyBase.AddObject("FamilyServiceNeedScheduleDetails", familyServiceNeedScheduleDetail)
    End Sub
    Public Sub AddToFamilyServiceNeedContacts(ByVal familyServiceNeedContact As FamilyServiceNeedContact)
        MyBase.AddObject("FamilyServiceNeedContacts", familyServiceNeedContact)
    End Sub
    Public Sub AddToProviderNonOperationalDayTypes(ByVal providerNonOperationalDayType As ProviderNonOperationalDayType)
        MyBase.AddObject("ProviderNonOperationalDayTypes", providerNonOperationalDayType)
    End Sub
    Public Sub AddToProviderPaymentRMRAlerts(ByVal providerPaymentRMRAlert As ProviderPaymentRMRAlert)
        ' ProviderPaymentRMRAlerts and ProviderPaymentAlerts are separate sets. The added "RMR"
        ' changes the whole string, so neither method can store into the other's set.
        MyBase.AddObject("ProviderPaymentRMRAlerts", providerPaymentRMRAlert)
    End Sub
    Public Sub AddToSMSTemplates(ByVal sMSTemplate As SMSTemplate)
        MyBase.AddObject("SMSTemplates", sMSTemplate)
    End Sub
    Public Sub AddToFamilyNOAImages(ByVal familyNOAImage As FamilyNOAImage)
        MyBase.AddObject("FamilyNOAImages", familyNOAImage)
    End Sub
    Public Sub AddToCertificateImages(ByVal certificateImage As CertificateImage)
        MyBase.AddObject("CertificateImages", certificateImage)
    End Sub
    Public Sub AddToSchoolHours(ByVal schoolHour As SchoolHour)
        ' The type is SchoolHour and the set is SchoolHours. Most methods here follow this
        ' type-plus-"s" rule, but the exceptions must be copied exactly as written, not derived
        ' from the type name.
        MyBase.AddObject("SchoolHours", schoolHour)
    End Sub
    ''' <summary>
    ''' All methods in this region follow the same pattern. A new entity set needs a method whose
    ''' string matches the set name in the model exactly, or the added entity cannot be queued.
    ''' </summary>
    Public Sub AddToProviderPaymentWaivedDelinquentFees(ByVal providerPaymentWaivedDelinquentFee As ProviderPaymentWaivedDelinquentFee)
        MyBase.AddObject("ProviderPaymentWaivedDelinquentFees", providerPaymentWaivedDelinquentFee)
    End Sub

#End Region

End Class
