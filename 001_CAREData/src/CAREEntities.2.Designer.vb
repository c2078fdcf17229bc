Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

    Public ReadOnly Property FoodProgramEligibilities() As ObjectSet(Of FoodProgramEligibility)
        Get
            If _FoodProgramEligibilities Is Nothing Then
                _FoodProgramEligibilities = MyBase.CreateObjectSet(Of FoodProgramEligibility)("FoodProgramEligibilities")
            End If
            Return _FoodProgramEligibilities
        End Get
    End Property

    Public ReadOnly Property FoodProgramEligibilityStatuses() As ObjectSet(Of FoodProgramEligibilityStatus)
        Get
            If _FoodProgramEligibilityStatuses Is Nothing Then
                _FoodProgramEligibilityStatuses = MyBase.CreateObjectSet(Of FoodProgramEligibilityStatus)("FoodProgramEligibilityStatuses")
            End If
            Return _FoodProgramEligibilityStatuses
        End Get
    End Property

    Public ReadOnly Property FullTimeCutoffs() As ObjectSet(Of FullTimeCutoff)
        Get
            If _FullTimeCutoffs Is Nothing Then
                _FullTimeCutoffs = MyBase.CreateObjectSet(Of FullTimeCutoff)("FullTimeCutoffs")
            End If
            Return _FullTimeCutoffs
        End Get
    End Property

    Public ReadOnly Property FullTimeCutoffsByProgram() As ObjectSet(Of FullTimeCutoffByProgram)
        Get
            If _FullTimeCutoffsByProgram Is Nothing Then
                _FullTimeCutoffsByProgram = MyBase.CreateObjectSet(Of FullTimeCutoffByProgram)("FullTimeCutoffsByProgram")
            End If
            Return _FullTimeCutoffsByProgram
        End Get
    End Property

    Public ReadOnly Property Holidays() As ObjectSet(Of Holiday)
        Get
            If _Holidays Is Nothing Then
                _Holidays = MyBase.CreateObjectSet(Of Holiday)("Holidays")
            End If
            Return _Holidays
        End Get
    End Property

    Public ReadOnly Property IncomeAssessments() As ObjectSet(Of IncomeAssessment)
        Get
            If _IncomeAssessments Is Nothing Then
                _IncomeAssessments = MyBase.CreateObjectSet(Of IncomeAssessment)("IncomeAssessments")
            End If
            Return _IncomeAssessments
        End Get
    End Property

    Public ReadOnly Property ScheduleOtherRates() As ObjectSet(Of ScheduleOtherRate)
        Get
            If _ScheduleOtherRates Is Nothing Then
                _ScheduleOtherRates = MyBase.CreateObjectSet(Of ScheduleOtherRate)("ScheduleOtherRates")
            End If
            Return _ScheduleOtherRates
        End Get
    End Property

    Public ReadOnly Property FamilyNOACategories() As ObjectSet(Of FamilyNOACategory)
        Get
            If _FamilyNOACategories Is Nothing Then
                _FamilyNOACategories = MyBase.CreateObjectSet(Of FamilyNOACategory)("FamilyNOACategories")
            End If
            Return _FamilyNOACategories
        End Get
    End Property

    Public ReadOnly Property FamilyNOAFormatItems() As ObjectSet(Of FamilyNOAFormatItem)
        Get
            If _FamilyNOAFormatItems Is Nothing Then
                _FamilyNOAFormatItems = MyBase.CreateObjectSet(Of FamilyNOAFormatItem)("FamilyNOAFormatItems")
            End If
            Return _FamilyNOAFormatItems
        End Get
    End Property

    Public ReadOnly Property FamilyNOATypes() As ObjectSet(Of FamilyNOAType)
        Get
            If _FamilyNOATypes Is Nothing Then
                _FamilyNOATypes = MyBase.CreateObjectSet(Of FamilyNOAType)("FamilyNOATypes")
            End If
            Return _FamilyNOATypes
        End Get
    End Property

    Public ReadOnly Property CaseNumberInputMasks() As ObjectSet(Of CaseNumberInputMask)
        Get
            If _CaseNumberInputMasks Is Nothing Then
                _CaseNumberInputMasks = MyBase.CreateObjectSet(Of CaseNumberInputMask)("CaseNumberInputMasks")
            End If
            Return _CaseNumberInputMasks
        End Get
    End Property

    Public ReadOnly Property FamilyFeeDescriptions() As ObjectSet(Of FamilyFeeDescription)
        Get
            If _FamilyFeeDescriptions Is Nothing Then
                _FamilyFeeDescriptions = MyBase.CreateObjectSet(Of FamilyFeeDescription)("FamilyFeeDescriptions")
            End If
            Return _FamilyFeeDescriptions
        End Get
    End Property

    Public ReadOnly Property FamilyFeeSchedules() As ObjectSet(Of FamilyFeeSchedule)
        Get
            If _FamilyFeeSchedules Is Nothing Then
                _FamilyFeeSchedules = MyBase.CreateObjectSet(Of FamilyFeeSchedule)("FamilyFeeSchedules")
            End If
            Return _FamilyFeeSchedules
        End Get
    End Property

    Public ReadOnly Property ProviderRequiredDocuments() As ObjectSet(Of ProviderRequiredDocument)
        Get
            If _ProviderRequiredDocuments Is Nothing Then
                _ProviderRequiredDocuments = MyBase.CreateObjectSet(Of ProviderRequiredDocument)("ProviderRequiredDocuments")
            End If
            Return _ProviderRequiredDocuments
        End Get
    End Property

    Public ReadOnly Property FamilyRequiredDocuments() As ObjectSet(Of FamilyRequiredDocument)
        Get
            If _FamilyRequiredDocuments Is Nothing Then
                _FamilyRequiredDocuments = MyBase.CreateObjectSet(Of FamilyRequiredDocument)("FamilyRequiredDocuments")
            End If
            Return _FamilyRequiredDocuments
        End Get
    End Property

    Public ReadOnly Property RateBooks() As ObjectSet(Of RateBook)
        Get
            If _RateBooks Is Nothing Then
                _RateBooks = MyBase.CreateObjectSet(Of RateBook)("RateBooks")
            End If
            Return _RateBooks
        End Get
    End Property

    Public ReadOnly Property RateBookDetails() As ObjectSet(Of RateBookDetail)
        Get
            If _RateBookDetails Is Nothing Then
                _RateBookDetails = MyBase.CreateObjectSet(Of RateBookDetail)("RateBookDetails")
            End If
            Return _RateBookDetails
        End Get
    End Property

    Public ReadOnly Property RateBookDetailRates() As ObjectSet(Of RateBookDetailRate)
        Get
            If _RateBookDetailRates Is Nothing Then
                _RateBookDetailRates = MyBase.CreateObjectSet(Of RateBookDetailRate)("RateBookDetailRates")
            End If
            Return _RateBookDetailRates
        End Get
    End Property

    Public ReadOnly Property OtherRateDescriptions() As ObjectSet(Of OtherRateDescription)
        Get
            If _OtherRateDescriptions Is Nothing Then
                _OtherRateDescriptions = MyBase.CreateObjectSet(Of OtherRateDescription)("OtherRateDescriptions")
            End If
            Return _OtherRateDescriptions
        End Get
    End Property

    Public ReadOnly Property PovertyThresholds() As ObjectSet(Of PovertyThreshold)
        Get
            If _PovertyThresholds Is Nothing Then
                _PovertyThresholds = MyBase.CreateObjectSet(Of PovertyThreshold)("PovertyThresholds")
            End If
            Return _PovertyThresholds
        End Get
    End Property

    Public ReadOnly Property ProviderNOATemplates() As ObjectSet(Of ProviderNOATemplate)
        Get
            If _ProviderNOATemplates Is Nothing Then
                _ProviderNOATemplates = MyBase.CreateObjectSet(Of ProviderNOATemplate)("ProviderNOATemplates")
            End If
            Return _ProviderNOATemplates
        End Get
    End Property

    Public ReadOnly Property Ranks() As ObjectSet(Of Rank)
        Get
            If _Ranks Is Nothing Then
                _Ranks = MyBase.CreateObjectSet(Of Rank)("Ranks")
            End If
            Return _Ranks
        End Get
    End Property

    Public ReadOnly Property RateBookDetailDescriptions() As ObjectSet(Of RateBookDetailDescription)
        Get
            If _RateBookDetailDescriptions Is Nothing Then
                _RateBookDetailDescriptions = MyBase.CreateObjectSet(Of RateBookDetailDescription)("RateBookDetailDescriptions")
            End If
            Return _RateBookDetailDescriptions
        End Get
    End Property

    Public ReadOnly Property RegionalMarketRates() As ObjectSet(Of RegionalMarketRate)
        Get
            If _RegionalMarketRates Is Nothing Then
                _RegionalMarketRates = MyBase.CreateObjectSet(Of RegionalMarketRate)("RegionalMarketRates")
            End If
            Return _RegionalMarketRates
        End Get
    End Property

    Public ReadOnly Property RMRMultipliers() As ObjectSet(Of RMRMultiplier)
        Get
            If _RMRMultipliers Is Nothing Then
                _RMRMultipliers = MyBase.CreateObjectSet(Of RMRMultiplier)("RMRMultipliers")
            End If
            Return _RMRMultipliers
        End Get
    End Property

    Public ReadOnly Property SchoolDistricts() As ObjectSet(Of SchoolDistrict)
        Get
            If _SchoolDistricts Is Nothing Then
                _SchoolDistricts = MyBase.CreateObjectSet(Of SchoolDistrict)("SchoolDistricts")
            End If
            Return _SchoolDistricts
        End Get
    End Property

    Public ReadOnly Property SchoolDistrictVacations() As ObjectSet(Of SchoolDistrictVacation)
        Get
            If _SchoolDistrictVacations Is Nothing Then
                _SchoolDistrictVacations = MyBase.CreateObjectSet(Of SchoolDistrictVacation)("SchoolDistrictVacations")
            End If
            Return _SchoolDistrictVacations
        End Get
    End Property

    Public ReadOnly Property SchoolTrackVacations() As ObjectSet(Of SchoolTrackVacation)
        Get
            If _SchoolTrackVacations Is Nothing Then
                _SchoolTrackVacations = MyBase.CreateObjectSet(Of SchoolTrackVacation)("SchoolTrackVacations")
            End If
            Return _SchoolTrackVacations
        End Get
    End Property

    Public ReadOnly Property SchoolTrackTemplates() As ObjectSet(Of SchoolTrackTemplate)
        Get
            If _SchoolTrackTemplates Is Nothing Then
                _SchoolTrackTemplates = MyBase.CreateObjectSet(Of SchoolTrackTemplate)("SchoolTrackTemplates")
            End If
            Return _SchoolTrackTemplates
        End Get
    End Property

    Public ReadOnly Property SchoolTrackVacationTemplates() As ObjectSet(Of SchoolTrackVacationTemplate)
        Get
            If _SchoolTrackVacationTemplates Is Nothing Then
                _SchoolTrackVacationTemplates = MyBase.CreateObjectSet(Of SchoolTrackVacationTemplate)("SchoolTrackVacationTemplates")
            End If
            Return _SchoolTrackVacationTemplates
        End Get
    End Property

    Public ReadOnly Property FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocuments() As ObjectSet(Of FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)
        Get
            If _FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocuments Is Nothing Then
                _FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocuments = MyBase.CreateObjectSet(Of FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)("FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocuments")
            End If
            Return _FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocuments
        End Get
    End Property

    Public ReadOnly Property FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocuments() As ObjectSet(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)
        Get
            If _FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocuments Is Nothing Then
                _FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocuments = MyBase.CreateObjectSet(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)("FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocuments")
            End If
            Return _FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocuments
        End Get
    End Property

    Public ReadOnly Property ScheduleMemos() As ObjectSet(Of ScheduleMemo)
        Get
            If _ScheduleMemos Is Nothing Then
                _ScheduleMemos = MyBase.CreateObjectSet(Of ScheduleMemo)("ScheduleMemos")
            End If
            Return _ScheduleMemos
        End Get
    End Property

    Public ReadOnly Property AttendanceSheetTexts() As ObjectSet(Of AttendanceSheetText)
        Get
            If _AttendanceSheetTexts Is Nothing Then
                _AttendanceSheetTexts = MyBase.CreateObjectSet(Of AttendanceSheetText)("AttendanceSheetTexts")
            End If
            Return _AttendanceSheetTexts
        End Get
    End Property

    Public ReadOnly Property VendorTypes() As ObjectSet(Of VendorType)
        Get
            If _VendorTypes Is Nothing Then
                _VendorTypes = MyBase.CreateObjectSet(Of VendorType)("VendorTypes")
            End If
            Return _VendorTypes
        End Get
    End Property

    Public ReadOnly Property TrustlineResults() As ObjectSet(Of TrustlineResult)
        Get
            If _TrustlineResults Is Nothing Then
                _TrustlineResults = MyBase.CreateObjectSet(Of TrustlineResult)("TrustlineResults")
            End If
            Return _TrustlineResults
        End Get
    End Property

    Public ReadOnly Property Certificates() As ObjectSet(Of Certificate)
        Get
            If _Certificates Is Nothing Then
                _Certificates = MyBase.CreateObjectSet(Of Certificate)("Certificates")
            End If
            Return _Certificates
        End Get
    End Property

    Public ReadOnly Property CertificateSchedules() As ObjectSet(Of CertificateSchedule)
        Get
            If _CertificateSchedules Is Nothing Then
                _CertificateSchedules = MyBase.CreateObjectSet(Of CertificateSchedule)("CertificateSchedules")
            End If
            Return _CertificateSchedules
        End Get
    End Property

    Public ReadOnly Property AttendanceHistoryItems() As ObjectSet(Of AttendanceHistoryItem)
        Get
            If _AttendanceHistoryItems Is Nothing Then
                _AttendanceHistoryItems = MyBase.CreateObjectSet(Of AttendanceHistoryItem)("AttendanceHistoryItems")
            End If
            Return _AttendanceHistoryItems
        End Get
    End Property

    Public ReadOnly Property AttendanceHistoryDetailItems() As ObjectSet(Of AttendanceHistoryDetailItem)
        Get
            If _AttendanceHistoryDetailItems Is Nothing Then
                _AttendanceHistoryDetailItems = MyBase.CreateObjectSet(Of AttendanceHistoryDetailItem)("AttendanceHistoryDetailItems")
            End If
            Return _AttendanceHistoryDetailItems
        End Get
    End Property

    Public ReadOnly Property FamilyFeeAdjustmentItems() As ObjectSet(Of FamilyFeeAdjustmentItem)
        Get
            If _FamilyFeeAdjustmentItems Is Nothing Then
                _FamilyFeeAdjustmentItems = MyBase.CreateObjectSet(Of FamilyFeeAdjustmentItem)("FamilyFeeAdjustmentItems")
            End If
            Return _FamilyFeeAdjustmentItems
        End Get
    End Property

    Public ReadOnly Property Checks() As ObjectSet(Of Check)
        Get
            If _Checks Is Nothing Then
                _Checks = MyBase.CreateObjectSet(Of Check)("Checks")
            End If
            Return _Checks
        End Get
    End Property

    Public ReadOnly Property ChildRaces() As ObjectSet(Of ChildRace)
        Get
            If _ChildRaces Is Nothing Then
                _ChildRaces = MyBase.CreateObjectSet(Of ChildRace)("ChildRaces")
            End If
            Return _ChildRaces
        End Get
    End Property

    Public ReadOnly Property PersonalRightsReportHeaders() As ObjectSet(Of PersonalRightsReportHeader)
        Get
            If _PersonalRightsReportHeaders Is Nothing Then
                _PersonalRightsReportHeaders = MyBase.CreateObjectSet(Of PersonalRightsReportHeader)("PersonalRightsReportHeaders")
            End If
            Return _PersonalRightsReportHeaders
        End Get
    End Property

    Public ReadOnly Property ProviderPaymentQueueDisplayItems() As ObjectSet(Of ProviderPaymentQueueDisplayItem)
        Get
            If _ProviderPaymentQueueDisplayItems Is Nothing Then
                _ProviderPaymentQueueDisplayItems = MyBase.CreateObjectSet(Of ProviderPaymentQueueDisplayItem)("ProviderPaymentQueueDisplayItems")
            End If
            Return _ProviderPaymentQueueDisplayItems
        End Get
    End Property

    Public ReadOnly Property VoucherHistoryDisplayItems() As ObjectSet(Of VoucherHistoryDisplayItem)
        Get
            If _VoucherHistoryDisplayItems Is Nothing Then
                _VoucherHistoryDisplayItems = MyBase.CreateObjectSet(Of VoucherHistoryDisplayItem)("VoucherHistoryDisplayItems")
            End If
            Return _VoucherHistoryDisplayItems
        End Get
    End Property

    Public ReadOnly Property ClassroomLogNotes() As ObjectSet(Of ClassroomLogNote)
        Get
            If _ClassroomLogNotes Is Nothing Then
                _ClassroomLogNotes = MyBase.CreateObjectSet(Of ClassroomLogNote)("ClassroomLogNotes")
            End If
            Return _ClassroomLogNotes
        End Get
    End Property

    Public ReadOnly Property ClassroomTeachers() As ObjectSet(Of ClassroomTeacher)
        Get
            If _ClassroomTeachers Is Nothing Then
                _ClassroomTeachers = MyBase.CreateObjectSet(Of ClassroomTeacher)("ClassroomTeachers")
            End If
            Return _ClassroomTeachers
        End Get
    End Property

    Public ReadOnly Property ProviderPrograms() As ObjectSet(Of ProviderProgram)
        Get
            If _ProviderPrograms Is Nothing Then
                _ProviderPrograms = MyBase.CreateObjectSet(Of ProviderProgram)("ProviderPrograms")
            End If
            Return _ProviderPrograms
        End Get
    End Property

    Public ReadOnly Property ProviderPaymentHistoryArchiveItems() As ObjectSet(Of ProviderPaymentHistoryArchiveItem)
        Get
            If _ProviderPaymentHistoryArchiveItems Is Nothing Then
                _ProviderPaymentHistoryArchiveItems = MyBase.CreateObjectSet(Of ProviderPaymentHistoryArchiveItem)("ProviderPaymentHistoryArchiveItems")
            End If
            Return _ProviderPaymentHistoryArchiveItems
        End Get
    End Property

    Public ReadOnly Property FamilyFeeHistoryArchiveItems() As ObjectSet(Of FamilyFeeHistoryArchiveItem)
        Get
            If _FamilyFeeHistoryArchiveItems Is Nothing Then
                _FamilyFeeHistoryArchiveItems = MyBase.CreateObjectSet(Of FamilyFeeHistoryArchiveItem)("FamilyFeeHistoryArchiveItems")
            End If
            Return _FamilyFeeHistoryArchiveItems
        End Get
    End Property

    Public ReadOnly Property FamilyReminders() As ObjectSet(Of FamilyReminder)
        Get
            If _FamilyReminders Is Nothing Then
                _FamilyReminders = MyBase.CreateObjectSet(Of FamilyReminder)("FamilyReminders")
            End If
            Return _FamilyReminders
        End Get
    End Property

    Public ReadOnly Property AccreditationStatuses() As ObjectSet(Of AccreditationStatus)
        Get
            If _AccreditationStatuses Is Nothing Then
                _AccreditationStatuses = MyBase.CreateObjectSet(Of AccreditationStatus)("AccreditationStatuses")
            End If
            Return _AccreditationStatuses
        End Get
    End Property

    Public ReadOnly Property QRISParticipationStatuses() As ObjectSet(Of QRISParticipationStatus)
        Get
            If _QRISParticipationStatuses Is Nothing Then
                _QRISParticipationStatuses = MyBase.CreateObjectSet(Of QRISParticipationStatus)("QRISParticipationStatuses")
            End If
            Return _QRISParticipationStatuses
        End Get
    End Property

    Public ReadOnly Property ProviderRequestsForDocumentation() As ObjectSet(Of ProviderRequestForDocumentation)
        Get
            If _ProviderRequestsForDocumentation Is Nothing Then
                _ProviderRequestsForDocumentation = MyBase.CreateObjectSet(Of ProviderRequestForDocumentation)("ProviderRequestsForDocumentation")
            End If
            Return _ProviderRequestsForDocumentation
        End Get
    End Property

    Public ReadOnly Property ProviderRequestForDocumentationRequiredDocuments() As ObjectSet(Of ProviderRequestForDocumentationRequiredDocument)
        Get
            If _ProviderRequestForDocumentationRequiredDocuments Is Nothing Then
                _ProviderRequestForDocumentationRequiredDocuments = MyBase.CreateObjectSet(Of ProviderRequestForDocumentationRequiredDocument)("ProviderRequestForDocumentationRequiredDocuments")
            End If
            Return _ProviderRequestForDocumentationRequiredDocuments
        End Get
    End Property

    Public ReadOnly Property RemittanceDeliveryTypes() As ObjectSet(Of RemittanceDeliveryType)
        Get
            If _RemittanceDeliveryTypes Is Nothing Then
                _RemittanceDeliveryTypes = MyBase.CreateObjectSet(Of RemittanceDeliveryType)("RemittanceDeliveryTypes")
            End If
            Return _RemittanceDeliveryTypes
        End Get
    End Property

    Public ReadOnly Property ScheduleProviderRequiredDocuments() As ObjectSet(Of ScheduleProviderRequiredDocuments)
        Get
            If _ScheduleProviderRequiredDocuments Is Nothing Then
                _ScheduleProviderRequiredDocuments = MyBase.CreateObjectSet(Of ScheduleProviderRequiredDocuments)("ScheduleProviderRequiredDocuments")
            End If
            Return _ScheduleProviderRequiredDocuments
        End Get
    End Property

    Public ReadOnly Property ScheduleCompliances() As ObjectSet(Of ScheduleCompliance)
        Get
            If _ScheduleCompliances Is Nothing Then
                _ScheduleCompliances = MyBase.CreateObjectSet(Of ScheduleCompliance)("ScheduleCompliances")
            End If
            Return _ScheduleCompliances
        End Get
    End Property

    Public ReadOnly Property ScheduleComplianceTasks() As ObjectSet(Of ScheduleComplianceTask)
        Get
            If _ScheduleComplianceTasks Is Nothing Then
                _ScheduleComplianceTasks = MyBase.CreateObjectSet(Of ScheduleComplianceTask)("ScheduleComplianceTasks")
            End If
            Return _ScheduleComplianceTasks
        End Get
    End Property

    Public ReadOnly Property FamilyNOA_DALLAFEN_TALREVAN_ST110A() As ObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST110A)
        Get
            If _FamilyNOA_DALLAFEN_TALREVAN_ST110A Is Nothing Then
                _FamilyNOA_DALLAFEN_TALREVAN_ST110A = MyBase.CreateObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST110A)("FamilyNOA_DALLAFEN_TALREVAN_ST110A")
            End If
            Return _FamilyNOA_DALLAFEN_TALREVAN_ST110A
        End Get
    End Property

    Public ReadOnly Property FamilyNOA_DALLAFEN_TALREVAN_ST110B() As ObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST110B)
        Get
            If _FamilyNOA_DALLAFEN_TALREVAN_ST110B Is Nothing Then
                _FamilyNOA_DALLAFEN_TALREVAN_ST110B = MyBase.CreateObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST110B)("FamilyNOA_DALLAFEN_TALREVAN_ST110B")
            End If
            Return _FamilyNOA_DALLAFEN_TALREVAN_ST110B
        End Get
    End Property

    Public ReadOnly Property FamilyNOAParticipantOtherDocuments_ST110A() As ObjectSet(Of FamilyNOAParticipantOtherDocuments_ST110A)
        Get
            If _FamilyNOAParticipantOtherDocuments_ST110A Is Nothing Then
                _FamilyNOAParticipantOtherDocuments_ST110A = MyBase.CreateObjectSet(Of FamilyNOAParticipantOtherDocuments_ST110A)("FamilyNOAParticipantOtherDocuments_ST110A")
            End If
            Return _FamilyNOAParticipantOtherDocuments_ST110A
        End Get
    End Property

    Public ReadOnly Property FamilyNOAProviderOtherDocuments_ST110A() As ObjectSet(Of FamilyNOAProviderOtherDocuments_ST110A)
        Get
            If _FamilyNOAProviderOtherDocuments_ST110A Is Nothing Then
                _FamilyNOAProviderOtherDocuments_ST110A = MyBase.CreateObjectSet(Of FamilyNOAProviderOtherDocuments_ST110A)("FamilyNOAProviderOtherDocuments_ST110A")
            End If
            Return _FamilyNOAProviderOtherDocuments_ST110A
        End Get
    End Property

    Public ReadOnly Property SearchFormControls() As ObjectSet(Of SearchFormControl)
        Get
            If _SearchFormControls Is Nothing Then
                _SearchFormControls = MyBase.CreateObjectSet(Of SearchFormControl)("SearchFormControls")
            End If
            Return _SearchFormControls
        End Get
    End Property

    Public ReadOnly Property TeacherSchedules() As ObjectSet(Of TeacherSchedule)
        Get
            If _TeacherSchedules Is Nothing Then
                _TeacherSchedules = MyBase.CreateObjectSet(Of TeacherSchedule)("TeacherSchedules")
            End If
            Return _TeacherSchedules
        End Get
    End Property

    Public ReadOnly Property tmpFamilyNOAChildProviders() As ObjectSet(Of tmpFamilyNOAChildProvider)
        Get
            If _tmpFamilyNOAChildProviders Is Nothing Then
                _tmpFamilyNOAChildProviders = MyBase.CreateObjectSet(Of tmpFamilyNOAChildProvider)("tmpFamilyNOAChildProviders")
            End If
            Return _tmpFamilyNOAChildProviders
        End Get
    End Property

    Public ReadOnly Property tmpFamilyNOAChildSchedules() As ObjectSet(Of tmpFamilyNOAChildSchedule)
        Get
            If _tmpFamilyNOAChildSchedules Is Nothing Then
                _tmpFamilyNOAChildSchedules = MyBase.CreateObjectSet(Of tmpFamilyNOAChildSchedule)("tmpFamilyNOAChildSchedules")
            End If
            Return _tmpFamilyNOAChildSchedules
        End Get
    End Property

    Public ReadOnly Property AgencyImages() As ObjectSet(Of AgencyImage)
        Get
            If _AgencyImages Is Nothing Then
                _AgencyImages = MyBase.CreateObjectSet(Of AgencyImage)("AgencyImages")
            End If
            Return _AgencyImages
        End Get
    End Property

    Public ReadOnly Property ImportAttendanceHistories() As ObjectSet(Of ImportAttendanceHistory)
        Get
            If _ImportAttendanceHistories Is Nothing Then
                _ImportAttendanceHistories = MyBase.CreateObjectSet(Of ImportAttendanceHistory)("ImportAttendanceHistories")
            End If
            Return _ImportAttendanceHistories
        End Get
    End Property

    Public ReadOnly Property ImportChildren() As ObjectSet(Of ImportChild)
        Get
            If _ImportChildren Is Nothing Then
                _ImportChildren = MyBase.CreateObjectSet(Of ImportChild)("ImportChildren")
            End If
            Return _ImportChildren
        End Get
    End Property

    Public ReadOnly Property ImportChildAbsences() As ObjectSet(Of ImportChildAbsence)
        Get
            If _ImportChildAbsences Is Nothing Then
                _ImportChildAbsences = MyBase.CreateObjectSet(Of ImportChildAbsence)("ImportChildAbsences")
            End If
            Return _ImportChildAbsences
        End Get
    End Property

    Public ReadOnly Property ImportChildLOAs() As ObjectSet(Of ImportChildLOA)
        Get
            If _ImportChildLOAs Is Nothing Then
                _ImportChildLOAs = MyBase.CreateObjectSet(Of ImportChildLOA)("ImportChildLOAs")
            End If
            Return _ImportChildLOAs
        End Get
    End Property

    Public ReadOnly Property ImportChildNoCareReasons() As ObjectSet(Of ImportChildNoCareReason)
        Get
            If _ImportChildNoCareReasons Is Nothing Then
                _ImportChildNoCareReasons = MyBase.CreateObjectSet(Of ImportChildNoCareReason)("ImportChildNoCareReasons")
            End If
            Return _ImportChildNoCareReasons
        End Get
    End Property

    Public ReadOnly Property ImportChildRaces() As ObjectSet(Of ImportChildRace)
        Get
            If _ImportChildRaces Is Nothing Then
                _ImportChildRaces = MyBase.CreateObjectSet(Of ImportChildRace)("ImportChildRaces")
            End If
            Return _ImportChildRaces
        End Get
    End Property

    Public ReadOnly Property ImportChildSchools() As ObjectSet(Of ImportChildSchool)
        Get
            If _ImportChildSchools Is Nothing Then
                _ImportChildSchools = MyBase.CreateObjectSet(Of ImportChildSchool)("ImportChildSchools")
            End If
            Return _ImportChildSchools
        End Get
    End Property

    Public ReadOnly Property ImportChildSpecialNeeds() As ObjectSet(Of ImportChildSpecialNeed)
        Get
            If _ImportChildSpecialNeeds Is Nothing Then
                _ImportChildSpecialNeeds = MyBase.CreateObjectSet(Of ImportChildSpecialNeed)("ImportChildSpecialNeeds")
            End If
            Return _ImportChildSpecialNeeds
        End Get
    End Property

    Public ReadOnly Property ImportClassrooms() As ObjectSet(Of ImportClassroom)
        Get
            If _ImportClassrooms Is Nothing Then
                _ImportClassrooms = MyBase.CreateObjectSet(Of ImportClassroom)("ImportClassrooms")
            End If
            Return _ImportClassrooms
        End Get
    End Property

    Public ReadOnly Property ImporFamilies() As ObjectSet(Of ImportFamily)
        Get
            If _ImporFamilies Is Nothing Then
                _ImporFamilies = MyBase.CreateObjectSet(Of ImportFamily)("ImporFamilies")
            End If
            Return _ImporFamilies
        End Get
    End Property

    Public ReadOnly Property ImportFamilyEligibilities() As ObjectSet(Of ImportFamilyEligibility)
        Get
            If _ImportFamilyEligibilities Is Nothing Then
                _ImportFamilyEligibilities = MyBase.CreateObjectSet(Of ImportFamilyEligibility)("ImportFamilyEligibilities")
            End If
            Return _ImportFamilyEligibilities
        End Get
    End Property

    Public ReadOnly Property ImportFamilyEmployments() As ObjectSet(Of ImportFamilyEmployment)
        Get
            If _ImportFamilyEmployments Is Nothing Then
                _ImportFamilyEmployments = MyBase.CreateObjectSet(Of ImportFamilyEmployment)("ImportFamilyEmployments")
            End If
            Return _ImportFamilyEmployments
        End Get
    End Property

    Public ReadOnly Property ImportFamilyIncomes() As ObjectSet(Of ImportFamilyIncome)
        Get
            If _ImportFamilyIncomes Is Nothing Then
                _ImportFamilyIncomes = MyBase.CreateObjectSet(Of ImportFamilyIncome)("ImportFamilyIncomes")
            End If
            Return _ImportFamilyIncomes
        End Get
    End Property

    Public ReadOnly Property ImportFamilyNeedStatus() As ObjectSet(Of ImportFamilyNeedStatus)
        Get
            If _ImportFamilyNeedStatus Is Nothing Then
                _ImportFamilyNeedStatus = MyBase.CreateObjectSet(Of ImportFamilyNeedStatus)("ImportFamilyNeedStatus")
            End If
            Return _ImportFamilyNeedStatus
        End Get
    End Property

    Public ReadOnly Property ImportFamilyNotes() As ObjectSet(Of ImportFamilyNote)
        Get
            If _ImportFamilyNotes Is Nothing Then
                _ImportFamilyNotes = MyBase.CreateObjectSet(Of ImportFamilyNote)("ImportFamilyNotes")
            End If
            Return _ImportFamilyNotes
        End Get
    End Property

    Public ReadOnly Property ImportFamilySchools() As ObjectSet(Of ImportFamilySchool)
        Get
            If _ImportFamilySchools Is Nothing Then
                _ImportFamilySchools = MyBase.CreateObjectSet(Of ImportFamilySchool)("ImportFamilySchools")
            End If
            Return _ImportFamilySchools
        End Get
    End Property

End Class
