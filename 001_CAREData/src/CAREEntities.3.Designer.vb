Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

    Public ReadOnly Property ProviderDirectDepositNotifications() As ObjectSet(Of ProviderDirectDepositNotification)
        Get
            If _ProviderDirectDepositNotifications Is Nothing Then
                _ProviderDirectDepositNotifications = CreateObjectSet(Of ProviderDirectDepositNotification)("ProviderDirectDepositNotifications")
            End If
            Return _ProviderDirectDepositNotifications
        End Get
    End Property

    Public Sub AddToFamilies(ByVal family As Family)
        MyBase.AddObject("Families", family)
    End Sub

    Public Sub AddToFamilyIncomeFeeHistories(ByVal familyIncomeFeeHistory As FamilyIncomeFeeHistory)
        MyBase.AddObject("FamilyIncomeFeeHistories", familyIncomeFeeHistory)
    End Sub

    Public Sub AddToIncomeCalculators(ByVal incomeCalculator As IncomeCalculator)
        MyBase.AddObject("IncomeCalculators", incomeCalculator)
    End Sub

    Public Sub AddToBillingCategories(ByVal billingCategory As BillingCategory)
        MyBase.AddObject("BillingCategories", billingCategory)
    End Sub

    Public Sub AddToDivisions(ByVal division As Division)
        MyBase.AddObject("Divisions", division)
    End Sub

    Public Sub AddToEthnicities(ByVal ethnicity As Ethnicity)
        MyBase.AddObject("Ethnicities", ethnicity)
    End Sub

    Public Sub AddToFamilyMembers(ByVal familyMember As FamilyMember)
        MyBase.AddObject("FamilyMembers", familyMember)
    End Sub

    Public Sub AddToGenders(ByVal gender As Gender)
        MyBase.AddObject("Genders", gender)
    End Sub

    Public Sub AddToIncomeSources(ByVal incomeSource As IncomeSource)
        MyBase.AddObject("IncomeSources", incomeSource)
    End Sub

    Public Sub AddToNativeLanguages(ByVal nativeLanguage As NativeLanguage)
        MyBase.AddObject("NativeLanguages", nativeLanguage)
    End Sub

    Public Sub AddToPayPeriods(ByVal payPeriod As PayPeriod)
        MyBase.AddObject("PayPeriods", payPeriod)
    End Sub

    Public Sub AddToRelationships(ByVal relationship As Relationship)
        MyBase.AddObject("Relationships", relationship)
    End Sub

    Public Sub AddToTerminationReasons(ByVal terminationReason As TerminationReason)
        MyBase.AddObject("TerminationReasons", terminationReason)
    End Sub

    Public Sub AddToFamilyIncomes(ByVal familyIncome As FamilyIncome)
        MyBase.AddObject("FamilyIncomes", familyIncome)
    End Sub

    Public Sub AddToCounties(ByVal county As County)
        MyBase.AddObject("Counties", county)
    End Sub

    Public Sub AddToGroups(ByVal group As Group)
        MyBase.AddObject("Groups", group)
    End Sub

    Public Sub AddToUsers(ByVal user As User)
        MyBase.AddObject("Users", user)
    End Sub

    Public Sub AddToObjects(ByVal [object] As [Object])
        MyBase.AddObject("Objects", [object])
    End Sub

    Public Sub AddToObjectControls(ByVal objectControl As ObjectControl)
        MyBase.AddObject("ObjectControls", objectControl)
    End Sub

    Public Sub AddToObjectTypes(ByVal objectType As ObjectType)
        MyBase.AddObject("ObjectTypes", objectType)
    End Sub

    Public Sub AddToSecurityRights(ByVal securityRight As SecurityRight)
        MyBase.AddObject("SecurityRights", securityRight)
    End Sub

    Public Sub AddToChildren(ByVal child As Child)
        MyBase.AddObject("Children", child)
    End Sub

    Public Sub AddToProviders(ByVal provider As Provider)
        MyBase.AddObject("Providers", provider)
    End Sub

    Public Sub AddToSchedules(ByVal schedule As Schedule)
        MyBase.AddObject("Schedules", schedule)
    End Sub

    Public Sub AddToRaces(ByVal race As Race)
        MyBase.AddObject("Races", race)
    End Sub

    Public Sub AddToProviderPaymentEntries(ByVal providerPaymentEntry As ProviderPaymentEntry)
        MyBase.AddObject("ProviderPaymentEntries", providerPaymentEntry)
    End Sub

    Public Sub AddToClassrooms(ByVal classroom As Classroom)
        MyBase.AddObject("Classrooms", classroom)
    End Sub

    Public Sub AddToChildStatuses(ByVal childStatus As ChildStatus)
        MyBase.AddObject("ChildStatuses", childStatus)
    End Sub

    Public Sub AddToEligibilities(ByVal eligibility As Eligibility)
        MyBase.AddObject("Eligibilities", eligibility)
    End Sub

    Public Sub AddToNeedStatuses(ByVal needStatus As NeedStatus)
        MyBase.AddObject("NeedStatuses", needStatus)
    End Sub

    Public Sub AddToProviderTypes(ByVal providerType As ProviderType)
        MyBase.AddObject("ProviderTypes", providerType)
    End Sub

    Public Sub AddToSchoolTracks(ByVal schoolTrack As SchoolTrack)
        MyBase.AddObject("SchoolTracks", schoolTrack)
    End Sub

    Public Sub AddToFamilyStatuses(ByVal familyStatus As FamilyStatus)
        MyBase.AddObject("FamilyStatuses", familyStatus)
    End Sub

    Public Sub AddToChildStatusEntries(ByVal childStatusEntry As ChildStatusEntry)
        MyBase.AddObject("ChildStatusEntries", childStatusEntry)
    End Sub

    Public Sub AddToFamilyNeedStatuses(ByVal familyNeedStatus As FamilyNeedStatus)
        MyBase.AddObject("FamilyNeedStatuses", familyNeedStatus)
    End Sub

    Public Sub AddToFamilyStatusEntries(ByVal familyStatusEntry As FamilyStatusEntry)
        MyBase.AddObject("FamilyStatusEntries", familyStatusEntry)
    End Sub

    Public Sub AddToSchools(ByVal school As School)
        MyBase.AddObject("Schools", school)
    End Sub

    Public Sub AddToChildSchools(ByVal childSchool As ChildSchool)
        MyBase.AddObject("ChildSchools", childSchool)
    End Sub

    Public Sub AddToFamilyContacts(ByVal familyContact As FamilyContact)
        MyBase.AddObject("FamilyContacts", familyContact)
    End Sub

    Public Sub AddToContactTypes(ByVal contactType As ContactType)
        MyBase.AddObject("ContactTypes", contactType)
    End Sub

    Public Sub AddToFamilyCompliances(ByVal familyCompliance As FamilyCompliance)
        MyBase.AddObject("FamilyCompliances", familyCompliance)
    End Sub

    Public Sub AddToFamilyComplianceTasks(ByVal familyComplianceTask As FamilyComplianceTask)
        MyBase.AddObject("FamilyComplianceTasks", familyComplianceTask)
    End Sub

    Public Sub AddToComplianceTasks(ByVal complianceTask As ComplianceTask)
        MyBase.AddObject("ComplianceTasks", complianceTask)
    End Sub

    Public Sub AddToSpecialists(ByVal specialist As Specialist)
        MyBase.AddObject("Specialists", specialist)
    End Sub

    Public Sub AddToFamilySpecialists(ByVal familySpecialist As FamilySpecialist)
        MyBase.AddObject("FamilySpecialists", familySpecialist)
    End Sub

    Public Sub AddToSpecialistUsers(ByVal specialistUser As SpecialistUser)
        MyBase.AddObject("SpecialistUsers", specialistUser)
    End Sub

    Public Sub AddToFamilyDocuments(ByVal familyDocument As FamilyDocument)
        MyBase.AddObject("FamilyDocuments", familyDocument)
    End Sub

    Public Sub AddToDocumentCategories(ByVal documentCategory As DocumentCategory)
        MyBase.AddObject("DocumentCategories", documentCategory)
    End Sub

    Public Sub AddToFamilyEmployments(ByVal familyEmployment As FamilyEmployment)
        MyBase.AddObject("FamilyEmployments", familyEmployment)
    End Sub

    Public Sub AddToFamilySchools(ByVal familySchool As FamilySchool)
        MyBase.AddObject("FamilySchools", familySchool)
    End Sub

    Public Sub AddToIndustryTypes(ByVal industryType As IndustryType)
        MyBase.AddObject("IndustryTypes", industryType)
    End Sub

    Public Sub AddToFamilySocialWorkers(ByVal familySocialWorker As FamilySocialWorker)
        MyBase.AddObject("FamilySocialWorkers", familySocialWorker)
    End Sub

    Public Sub AddToProviderCompliances(ByVal providerCompliance As ProviderCompliance)
        MyBase.AddObject("ProviderCompliances", providerCompliance)
    End Sub

    Public Sub AddToProviderComplianceTasks(ByVal providerComplianceTask As ProviderComplianceTask)
        MyBase.AddObject("ProviderComplianceTasks", providerComplianceTask)
    End Sub

    Public Sub AddToProviderDocuments(ByVal providerDocument As ProviderDocument)
        MyBase.AddObject("ProviderDocuments", providerDocument)
    End Sub

    Public Sub AddToProviderGAINs(ByVal providerGAIN As ProviderGAIN)
        MyBase.AddObject("ProviderGAINs", providerGAIN)
    End Sub

    Public Sub AddToProviderGarnishments(ByVal providerGarnishment As ProviderGarnishment)
        MyBase.AddObject("ProviderGarnishments", providerGarnishment)
    End Sub

    Public Sub AddToCareTimes(ByVal careTime As CareTime)
        MyBase.AddObject("CareTimes", careTime)
    End Sub

    Public Sub AddToPaymentTypes(ByVal paymentType As PaymentType)
        MyBase.AddObject("PaymentTypes", paymentType)
    End Sub

    Public Sub AddToRateTypes(ByVal rateType As RateType)
        MyBase.AddObject("RateTypes", rateType)
    End Sub

    Public Sub AddToPrograms(ByVal program As Program)
        MyBase.AddObject("Programs", program)
    End Sub

    Public Sub AddToScheduleDetails(ByVal scheduleDetail As ScheduleDetail)
        MyBase.AddObject("ScheduleDetails", scheduleDetail)
    End Sub

    Public Sub AddToFamilyFeeEntries(ByVal familyFeeEntry As FamilyFeeEntry)
        MyBase.AddObject("FamilyFeeEntries", familyFeeEntry)
    End Sub

    Public Sub AddToProviderPaymentQueueItems(ByVal providerPaymentQueueItem As ProviderPaymentQueueItem)
        MyBase.AddObject("ProviderPaymentQueueItems", providerPaymentQueueItem)
    End Sub

    Public Sub AddToAttendanceEntries(ByVal attendanceEntry As AttendanceEntry)
        MyBase.AddObject("AttendanceEntries", attendanceEntry)
    End Sub

    Public Sub AddToAttendanceEntryDetails(ByVal attendanceEntryDetail As AttendanceEntryDetail)
        MyBase.AddObject("AttendanceEntryDetails", attendanceEntryDetail)
    End Sub

    Public Sub AddToProviderStatuses(ByVal providerStatus As ProviderStatus)
        MyBase.AddObject("ProviderStatuses", providerStatus)
    End Sub

    Public Sub AddToProviderStatusEntries(ByVal providerStatusEntry As ProviderStatusEntry)
        MyBase.AddObject("ProviderStatusEntries", providerStatusEntry)
    End Sub

    Public Sub AddToChildAbsences(ByVal childAbsence As ChildAbsence)
        MyBase.AddObject("ChildAbsences", childAbsence)
    End Sub

    Public Sub AddToAbsenceTypes(ByVal absenceType As AbsenceType)
        MyBase.AddObject("AbsenceTypes", absenceType)
    End Sub

    Public Sub AddToScheduleStatuses(ByVal scheduleStatus As ScheduleStatus)
        MyBase.AddObject("ScheduleStatuses", scheduleStatus)
    End Sub

    Public Sub AddToProviderClassifications(ByVal providerClassification As ProviderClassification)
        MyBase.AddObject("ProviderClassifications", providerClassification)
    End Sub

    Public Sub AddToRMRDescriptions(ByVal rMRDescription As RMRDescription)
        MyBase.AddObject("RMRDescriptions", rMRDescription)
    End Sub

    Public Sub AddToaspnetUsers(ByVal aspnetUsers As aspnetUsers)
        MyBase.AddObject("aspnetUsers", aspnetUsers)
    End Sub

    Public Sub AddToaspnetMemberships(ByVal aspnetMembership As aspnetMembership)
        MyBase.AddObject("aspnetMemberships", aspnetMembership)
    End Sub

    Public Sub AddToaspnetRoles(ByVal aspnetRole As aspnetRole)
        MyBase.AddObject("aspnetRoles", aspnetRole)
    End Sub

    Public Sub AddToFamilyEligibilities(ByVal familyEligibility As FamilyEligibility)
        MyBase.AddObject("FamilyEligibilities", familyEligibility)
    End Sub

    Public Sub AddToSystemSetups(ByVal systemSetup As SystemSetup)
        MyBase.AddObject("SystemSetups", systemSetup)
    End Sub

    Public Sub AddToEmployers(ByVal employer As Employer)
        MyBase.AddObject("Employers", employer)
    End Sub

    Public Sub AddToFamilyEmploymentSchedules(ByVal familyEmploymentSchedule As FamilyEmploymentSchedule)
        MyBase.AddObject("FamilyEmploymentSchedules", familyEmploymentSchedule)
    End Sub

    Public Sub AddToFamilyEmploymentScheduleDetails(ByVal familyEmploymentScheduleDetail As FamilyEmploymentScheduleDetail)
        MyBase.AddObject("FamilyEmploymentScheduleDetails", familyEmploymentScheduleDetail)
    End Sub

    Public Sub AddToFamilyEmploymentScheduleDetailDays(ByVal familyEmploymentScheduleDetailDay As FamilyEmploymentScheduleDetailDay)
        MyBase.AddObject("FamilyEmploymentScheduleDetailDays", familyEmploymentScheduleDetailDay)
    End Sub

    Public Sub AddToFamilyEmploymentContacts(ByVal familyEmploymentContact As FamilyEmploymentContact)
        MyBase.AddObject("FamilyEmploymentContacts", familyEmploymentContact)
    End Sub

    Public Sub AddToFamilyCaseNotes(ByVal familyCaseNote As FamilyCaseNote)
        MyBase.AddObject("FamilyCaseNotes", familyCaseNote)
    End Sub

    Public Sub AddToFamilySchoolContacts(ByVal familySchoolContact As FamilySchoolContact)
        MyBase.AddObject("FamilySchoolContacts", familySchoolContact)
    End Sub

    Public Sub AddToFamilySchoolSchedules(ByVal familySchoolSchedule As FamilySchoolSchedule)
        MyBase.AddObject("FamilySchoolSchedules", familySchoolSchedule)
    End Sub

    Public Sub AddToFamilySchoolScheduleDetails(ByVal familySchoolScheduleDetail As FamilySchoolScheduleDetail)
        MyBase.AddObject("FamilySchoolScheduleDetails", familySchoolScheduleDetail)
    End Sub

    Public Sub AddToFamilySchoolScheduleDetailDays(ByVal familySchoolScheduleDetailDay As FamilySchoolScheduleDetailDay)
        MyBase.AddObject("FamilySchoolScheduleDetailDays", familySchoolScheduleDetailDay)
    End Sub

    Public Sub AddToFamilyReviewDates(ByVal familyReviewDate As FamilyReviewDate)
        MyBase.AddObject("FamilyReviewDates", familyReviewDate)
    End Sub

    Public Sub AddToUserDivisions(ByVal userDivision As UserDivision)
        MyBase.AddObject("UserDivisions", userDivision)
    End Sub

    Public Sub AddToProperties(ByVal [property] As [Property])
        MyBase.AddObject("Properties", [property])
    End Sub

    Public Sub AddToObjectControlProperties(ByVal objectControlProperty As ObjectControlProperty)
        MyBase.AddObject("ObjectControlProperties", objectControlProperty)
    End Sub

    Public Sub AddToFamilyNOAs(ByVal familyNOA As FamilyNOA)
        MyBase.AddObject("FamilyNOAs", familyNOA)
    End Sub

    Public Sub AddToFamilyNOA_TALREVAN_ST106_Denied(ByVal familyNOA_TALREVAN_ST106_Denied As FamilyNOA_TALREVAN_ST106_Denied)
        MyBase.AddObject("FamilyNOA_TALREVAN_ST106_Denied", familyNOA_TALREVAN_ST106_Denied)
    End Sub

    Public Sub AddToFamilyNOA_TALREVAN_ST106_InitialApproval(ByVal familyNOA_TALREVAN_ST106_InitialApproval As FamilyNOA_TALREVAN_ST106_InitialApproval)
        MyBase.AddObject("FamilyNOA_TALREVAN_ST106_InitialApproval", familyNOA_TALREVAN_ST106_InitialApproval)
    End Sub

    Public Sub AddToFamilyNOA_DALLAFEN_TALREVAN_ST109(ByVal familyNOA_DALLAFEN_TALREVAN_ST109 As FamilyNOA_DALLAFEN_TALREVAN_ST109)
        MyBase.AddObject("FamilyNOA_DALLAFEN_TALREVAN_ST109", familyNOA_DALLAFEN_TALREVAN_ST109)
    End Sub

    Public Sub AddToFamilyNOA_DALLAFEN_TALREVAN_ST110(ByVal familyNOA_DALLAFEN_TALREVAN_ST110 As FamilyNOA_DALLAFEN_TALREVAN_ST110)
        MyBase.AddObject("FamilyNOA_DALLAFEN_TALREVAN_ST110", familyNOA_DALLAFEN_TALREVAN_ST110)
    End Sub

    Public Sub AddToFamilyNOA_DALLAFEN_TALREVAN_ST111(ByVal familyNOA_DALLAFEN_TALREVAN_ST111 As FamilyNOA_DALLAFEN_TALREVAN_ST111)
        MyBase.AddObject("FamilyNOA_DALLAFEN_TALREVAN_ST111", familyNOA_DALLAFEN_TALREVAN_ST111)
    End Sub

    Public Sub AddToFamilyNOA_DALLAFEN_TALREVAN_ST112(ByVal familyNOA_DALLAFEN_TALREVAN_ST112 As FamilyNOA_DALLAFEN_TALREVAN_ST112)
        MyBase.AddObject("FamilyNOA_DALLAFEN_TALREVAN_ST112", familyNOA_DALLAFEN_TALREVAN_ST112)
    End Sub

    Public Sub AddToFamilyNOA_DALLAFEN_TALREVAN_ST113(ByVal familyNOA_DALLAFEN_TALREVAN_ST113 As FamilyNOA_DALLAFEN_TALREVAN_ST113)
        MyBase.AddObject("FamilyNOA_DALLAFEN_TALREVAN_ST113", familyNOA_DALLAFEN_TALREVAN_ST113)
    End Sub

    Public Sub AddToFamilyNOA_DALLAFEN_TALREVAN_ST114(ByVal familyNOA_DALLAFEN_TALREVAN_ST114 As FamilyNOA_DALLAFEN_TALREVAN_ST114)
        MyBase.AddObject("FamilyNOA_DALLAFEN_TALREVAN_ST114", familyNOA_DALLAFEN_TALREVAN_ST114)
    End Sub

    Public Sub AddToFamilyNOA_DALLAFEN_TALREVAN_ST115(ByVal familyNOA_DALLAFEN_TALREVAN_ST115 As FamilyNOA_DALLAFEN_TALREVAN_ST115)
        MyBase.AddObject("FamilyNOA_DALLAFEN_TALREVAN_ST115", familyNOA_DALLAFEN_TALREVAN_ST115)
    End Sub

    Public Sub AddToFamilyNOA_ELRATIA_ST106_Denied(ByVal familyNOA_ELRATIA_ST106_Denied As FamilyNOA_ELRATIA_ST106_Denied)
        MyBase.AddObject("FamilyNOA_ELRATIA_ST106_Denied", familyNOA_ELRATIA_ST106_Denied)
    End Sub

    Public Sub AddToFamilyNOA_ELRATIA_ST106_InitialApproval(ByVal familyNOA_ELRATIA_ST106_InitialApproval As FamilyNOA_ELRATIA_ST106_InitialApproval)
        MyBase.AddObject("FamilyNOA_ELRATIA_ST106_InitialApproval", familyNOA_ELRATIA_ST106_InitialApproval)
    End Sub

    Public Sub AddToFamilyNOA_DALLAFEN_ELRATIA_ST110(ByVal familyNOA_DALLAFEN_ELRATIA_ST110 As FamilyNOA_DALLAFEN_ELRATIA_ST110)
        MyBase.AddObject("FamilyNOA_DALLAFEN_ELRATIA_ST110", familyNOA_DALLAFEN_ELRATIA_ST110)
    End Sub

    Public Sub AddToFamilyNOA_DALLAFEN_ELRATIA_ST111(ByVal familyNOA_DALLAFEN_ELRATIA_ST111 As FamilyNOA_DALLAFEN_ELRATIA_ST111)
        MyBase.AddObject("FamilyNOA_DALLAFEN_ELRATIA_ST111", familyNOA_DALLAFEN_ELRATIA_ST111)
    End Sub

    Public Sub AddToFamilyNOA_DALLAFEN_ELRATIA_ST112(ByVal familyNOA_DALLAFEN_ELRATIA_ST112 As FamilyNOA_DALLAFEN_ELRATIA_ST112)
        MyBase.AddObject("FamilyNOA_DALLAFEN_ELRATIA_ST112", familyNOA_DALLAFEN_ELRATIA_ST112)
    End Sub

    Public Sub AddToFamilyNOA_DALLAFEN_ELRATIA_ST113(ByVal familyNOA_DALLAFEN_ELRATIA_ST113 As FamilyNOA_DALLAFEN_ELRATIA_ST113)
        MyBase.AddObject("FamilyNOA_DALLAFEN_ELRATIA_ST113", familyNOA_DALLAFEN_ELRATIA_ST113)
    End Sub

    Public Sub AddToFamilyNOA_DALLAFEN_ELRATIA_ST114(ByVal familyNOA_DALLAFEN_ELRATIA_ST114 As FamilyNOA_DALLAFEN_ELRATIA_ST114)
        MyBase.AddObject("FamilyNOA_DALLAFEN_ELRATIA_ST114", familyNOA_DALLAFEN_ELRATIA_ST114)
    End Sub

    Public Sub AddToFamilyNOA_DALLAFEN_ELRATIA_ST115(ByVal familyNOA_DALLAFEN_ELRATIA_ST115 As FamilyNOA_DALLAFEN_ELRATIA_ST115)
        MyBase.AddObject("FamilyNOA_DALLAFEN_ELRATIA_ST115", familyNOA_DALLAFEN_ELRATIA_ST115)
    End Sub

    Public Sub AddTotlnkFamilyNOAChildProviders(ByVal tlnkFamilyNOAChildProvider As tlnkFamilyNOAChildProvider)
        MyBase.AddObject("tlnkFamilyNOAChildProviders", tlnkFamilyNOAChildProvider)
    End Sub

    Public Sub AddTotlnkFamilyNOAChildSchedules(ByVal tlnkFamilyNOAChildSchedule As tlnkFamilyNOAChildSchedule)
        MyBase.AddObject("tlnkFamilyNOAChildSchedules", tlnkFamilyNOAChildSchedule)
    End Sub

    Public Sub AddTotlnkFamilyNOARequiredDocuments(ByVal tlnkFamilyNOARequiredDocument As tlnkFamilyNOARequiredDocument)
        MyBase.AddObject("tlnkFamilyNOARequiredDocuments", tlnkFamilyNOARequiredDocument)
    End Sub

    Public Sub AddToFamilyCalWorksHistory_Details(ByVal familyCalWorksHistory_Detail As FamilyCalWorksHistory_Detail)
        MyBase.AddObject("FamilyCalWorksHistory_Details", familyCalWorksHistory_Detail)
    End Sub

    Public Sub AddToFamilyEmploymentScheduleDetailsTemp(ByVal familyEmploymentScheduleDetailTemp As FamilyEmploymentScheduleDetailTemp)
        MyBase.AddObject("FamilyEmploymentScheduleDetailsTemp", familyEmploymentScheduleDetailTemp)
    End Sub

    Public Sub AddToFamilyEmploymentScheduleDetailDaysTemp(ByVal familyEmploymentScheduleDetailDayTemp As FamilyEmploymentScheduleDetailDayTemp)
        MyBase.AddObject("FamilyEmploymentScheduleDetailDaysTemp", familyEmploymentScheduleDetailDayTemp)
    End Sub

    Public Sub AddToFamilySchoolScheduleDetailsTemp(ByVal familySchoolScheduleDetailTemp As FamilySchoolScheduleDetailTemp)
        MyBase.AddObject("FamilySchoolScheduleDetailsTemp", familySchoolScheduleDetailTemp)
    End Sub

    Public Sub AddToFamilySchoolScheduleDetailDaysTemp(ByVal familySchoolScheduleDetailDayTemp As FamilySchoolScheduleDetailDayTemp)
        MyBase.AddObject("FamilySchoolScheduleDetailDaysTemp", familySchoolScheduleDetailDayTemp)
    End Sub

    Public Sub AddToScheduleDetailDays(ByVal scheduleDetailDay As ScheduleDetailDay)
        MyBase.AddObject("ScheduleDetailDays", scheduleDetailDay)
    End Sub

    Public Sub AddToScheduleDetailsTemp(ByVal scheduleDetailTemp As ScheduleDetailTemp)
        MyBase.AddObject("ScheduleDetailsTemp", scheduleDetailTemp)
    End Sub

    Public Sub AddToScheduleDetailDaysTemp(ByVal scheduleDetailDayTemp As ScheduleDetailDayTemp)
        MyBase.AddObject("ScheduleDetailDaysTemp", scheduleDetailDayTemp)
    End Sub

    Public Sub AddToChildNoCareReasons(ByVal childNoCareReason As ChildNoCareReason)
        MyBase.AddObject("ChildNoCareReasons", childNoCareReason)
    End Sub

    Public Sub AddToNoCareReasons(ByVal noCareReason As NoCareReason)
        MyBase.AddObject("NoCareReasons", noCareReason)
    End Sub

    Public Sub AddToChildTransfers(ByVal childTransfer As ChildTransfer)
        MyBase.AddObject("ChildTransfers", childTransfer)
    End Sub

    Public Sub AddToChildLOAs(ByVal childLOA As ChildLOA)
        MyBase.AddObject("ChildLOAs", childLOA)
    End Sub

    Public Sub AddToImmunizations(ByVal immunization As Immunization)
        MyBase.AddObject("Immunizations", immunization)
    End Sub

    Public Sub AddToChildImmunizations(ByVal childImmunization As ChildImmunization)
        MyBase.AddObject("ChildImmunizations", childImmunization)
    End Sub

    Public Sub AddToChildSpecialNeeds(ByVal childSpecialNeed As ChildSpecialNeed)
        MyBase.AddObject("ChildSpecialNeeds", childSpecialNeed)
    End Sub

    Public Sub AddToSpecialNeeds(ByVal specialNeed As SpecialNeed)
        MyBase.AddObject("SpecialNeeds", specialNeed)
    End Sub

    Public Sub AddToProviderNonOperationalDays(ByVal providerNonOperationalDay As ProviderNonOperationalDay)
        MyBase.AddObject("ProviderNonOperationalDays", providerNonOperationalDay)
    End Sub

    Public Sub AddToChildPrograms(ByVal childProgram As ChildProgram)
        MyBase.AddObject("ChildPrograms", childProgram)
    End Sub

    Public Sub AddToFamilyNOATemplates(ByVal familyNOATemplate As FamilyNOATemplate)
        MyBase.AddObject("FamilyNOATemplates", familyNOATemplate)
    End Sub

    Public Sub AddToFamilyFeeHistoryItems(ByVal familyFeeHistoryItem As FamilyFeeHistoryItem)
        MyBase.AddObject("FamilyFeeHistoryItems", familyFeeHistoryItem)
    End Sub

    Public Sub AddToCashReceiptEntries(ByVal cashReceiptEntry As CashReceiptEntry)
        MyBase.AddObject("CashReceiptEntries", cashReceiptEntry)
    End Sub

    Public Sub AddToPaymentMethods(ByVal paymentMethod As PaymentMethod)
        MyBase.AddObject("PaymentMethods", paymentMethod)
    End Sub

    Public Sub AddToTransactionTypes(ByVal transactionType As TransactionType)
        MyBase.AddObject("TransactionTypes", transactionType)
    End Sub

    Public Sub AddToUserPreferences(ByVal userPreference As UserPreference)
        MyBase.AddObject("UserPreferences", userPreference)
    End Sub

    Public Sub AddToUserPreferenceCategories(ByVal userPreferenceCategory As UserPreferenceCategory)
        MyBase.AddObject("UserPreferenceCategories", userPreferenceCategory)
    End Sub

    Public Sub AddToMonths(ByVal month As Month)
        MyBase.AddObject("Months", month)
    End Sub

    Public Sub AddToYears(ByVal year As Year)
        MyBase.AddObject("Years", year)
    End Sub

    Public Sub AddToAuditLogEntries(ByVal auditLogEntry As AuditLogEntry)
        MyBase.AddObject("AuditLogEntries", auditLogEntry)
    End Sub

    Public Sub AddToAuditLogActions(ByVal auditLogAction As AuditLogAction)
        MyBase.AddObject("AuditLogActions", auditLogAction)
    End Sub

    Public Sub AddToAuditLogCategories(ByVal auditLogCategory As AuditLogCategory)
        MyBase.AddObject("AuditLogCategories", auditLogCategory)
    End Sub

    Public Sub AddToAuditLogItems(ByVal auditLogItem As AuditLogItem)
        MyBase.AddObject("AuditLogItems", auditLogItem)
    End Sub

    Public Sub AddToCalWORKsCaseloadReportHeaders(ByVal calWORKsCaseloadReportHeader As CalWORKsCaseloadReportHeader)
        MyBase.AddObject("CalWORKsCaseloadReportHeaders", calWORKsCaseloadReportHeader)
    End Sub

    Public Sub AddToCD9400ReportHeaders(ByVal cD9400ReportHeader As CD9400ReportHeader)
        MyBase.AddObject("CD9400ReportHeaders", cD9400ReportHeader)
    End Sub

    Public Sub AddToCD9608BReportHeaders(ByVal cD9608BReportHeader As CD9608BReportHeader)
        MyBase.AddObject("CD9608BReportHeaders", cD9608BReportHeader)
    End Sub

    Public Sub AddToCDD801AReportHeaders(ByVal cDD801AReportHeader As CDD801AReportHeader)
        MyBase.AddObject("CDD801AReportHeaders", cDD801AReportHeader)
    End Sub

    Public Sub AddToFENVARIO8501ReportAccountingEntries(ByVal fenvaRio8501ReportAccountingEntry As FENVARIO8501ReportAccountingEntry)
        MyBase.AddObject("FENVARIO8501ReportAccountingEntries", fenvaRio8501ReportAccountingEntry)
    End Sub

    Public Sub AddToFENVARIO9500AttendanceReportHeaders(ByVal fenvaRio9500AttendanceReportHeader As FENVARIO9500AttendanceReportHeader)
        MyBase.AddObject("FENVARIO9500AttendanceReportHeaders", fenvaRio9500AttendanceReportHeader)
    End Sub

    Public Sub AddToFENVARIO9516DReportHeaders(ByVal fenvaRio9516DReportHeader As FENVARIO9516DReportHeader)
        MyBase.AddObject("FENVARIO9516DReportHeaders", fenvaRio9516DReportHeader)
    End Sub

    Public Sub AddToCW115ReportHeaders(ByVal cW115ReportHeader As CW115ReportHeader)
        MyBase.AddObject("CW115ReportHeaders", cW115ReportHeader)
    End Sub

    Public Sub AddToProviderPaymentHistoryItems(ByVal providerPaymentHistoryItem As ProviderPaymentHistoryItem)
        MyBase.AddObject("ProviderPaymentHistoryItems", providerPaymentHistoryItem)
    End Sub

    Public Sub AddToFamilyFeeQueueItems(ByVal familyFeeQueueItem As FamilyFeeQueueItem)
        MyBase.AddObject("FamilyFeeQueueItems", familyFeeQueueItem)
    End Sub

    Public Sub AddToProviderLogs(ByVal providerLog As ProviderLog)
        MyBase.AddObject("ProviderLogs", providerLog)
    End Sub

    Public Sub AddToAgencies(ByVal agency As Agency)
        MyBase.AddObject("Agencies", agency)
    End Sub

    Public Sub AddToBankAccounts(ByVal bankAccount As BankAccount)
        MyBase.AddObject("BankAccounts", bankAccount)
    End Sub

    Public Sub AddToProgramGroups(ByVal programGroup As ProgramGroup)
        MyBase.AddObject("ProgramGroups", programGroup)
    End Sub

    Public Sub AddToProgramGroupPrograms(ByVal programGroupProgram As ProgramGroupProgram)
        MyBase.AddObject("ProgramGroupPrograms", programGroupProgram)
    End Sub

    Public Sub AddToSystemOptions(ByVal systemOption As SystemOption)
        MyBase.AddObject("SystemOptions", systemOption)
    End Sub

    Public Sub AddToAgeGroups(ByVal ageGroup As AgeGroup)
        MyBase.AddObject("AgeGroups", ageGroup)
    End Sub

    Public Sub AddToAttendanceSheets(ByVal attendanceSheet As AttendanceSheet)
        MyBase.AddObject("AttendanceSheets", attendanceSheet)
    End Sub

    Public Sub AddToAttendanceSheetReportFormatItems(ByVal attendanceSheetReportFormatItem As AttendanceSheetReportFormatItem)
        MyBase.AddObject("AttendanceSheetReportFormatItems", attendanceSheetReportFormatItem)
    End Sub

    Public Sub AddToAttendanceSheetStatuses(ByVal attendanceSheetStatus As AttendanceSheetStatus)
        MyBase.AddObject("AttendanceSheetStatuses", attendanceSheetStatus)
    End Sub

    Public Sub AddToAttendanceSheetStatusGroups(ByVal attendanceSheetStatusGroup As AttendanceSheetStatusGroup)
        MyBase.AddObject("AttendanceSheetStatusGroups", attendanceSheetStatusGroup)
    End Sub

    Public Sub AddToAttendanceSheetStatusGroupPrograms(ByVal attendanceSheetStatusGroupProgram As AttendanceSheetStatusGroupProgram)
        MyBase.AddObject("AttendanceSheetStatusGroupPrograms", attendanceSheetStatusGroupProgram)
    End Sub

    Public Sub AddToAttendanceSheetStatusEntries(ByVal attendanceSheetStatusEntry As AttendanceSheetStatusEntry)
        MyBase.AddObject("AttendanceSheetStatusEntries", attendanceSheetStatusEntry)
    End Sub

    Public Sub AddToAccountCodes(ByVal accountCode As AccountCode)
        MyBase.AddObject("AccountCodes", accountCode)
    End Sub

    Public Sub AddToAgeBrackets(ByVal ageBracket As AgeBracket)
        MyBase.AddObject("AgeBrackets", ageBracket)
    End Sub

    Public Sub AddToCaseNumbers(ByVal caseNumber As CaseNumber)
        MyBase.AddObject("CaseNumbers", caseNumber)
    End Sub

    Public Sub AddToCD9608Reasons(ByVal cD9608Reason As CD9608Reason)
        MyBase.AddObject("CD9608Reasons", cD9608Reason)
    End Sub

    Public Sub AddToCertificateTexts(ByVal certificateText As CertificateText)
        MyBase.AddObject("CertificateTexts", certificateText)
    End Sub

    Public Sub AddToCertificateReportTypes(ByVal certificateReportType As CertificateReportType)
        MyBase.AddObject("CertificateReportTypes", certificateReportType)
    End Sub

    Public Sub AddToCheckReportFormatItems(ByVal checkReportFormatItem As CheckReportFormatItem)
        MyBase.AddObject("CheckReportFormatItems", checkReportFormatItem)
    End Sub

    Public Sub AddToDirectDepositAccountTypes(ByVal directDepositAccountType As DirectDepositAccountType)
        MyBase.AddObject("DirectDepositAccountTypes", directDepositAccountType)
    End Sub

    Public Sub AddToVoucherExportFormats(ByVal voucherExportFormat As VoucherExportFormat)
        MyBase.AddObject("VoucherExportFormats", voucherExportFormat)
    End Sub

    Public Sub AddToScheduleFixedFees(ByVal scheduleFixedFee As ScheduleFixedFee)
        MyBase.AddObject("ScheduleFixedFees", scheduleFixedFee)
    End Sub

    Public Sub AddToFamilyFeeStatementReportFormatItems(ByVal familyFeeStatementReportFormatItem As FamilyFeeStatementReportFormatItem)
        MyBase.AddObject("FamilyFeeStatementReportFormatItems", familyFeeStatementReportFormatItem)
    End Sub

    Public Sub AddToFixedFeeTypes(ByVal fixedFeeType As FixedFeeType)
        MyBase.AddObject("FixedFeeTypes", fixedFeeType)
    End Sub

    Public Sub AddToFoodProgramEligibilities(ByVal foodProgramEligibility As FoodProgramEligibility)
        MyBase.AddObject("FoodProgramEligibilities", foodProgramEligibility)
    End Sub

End Class
