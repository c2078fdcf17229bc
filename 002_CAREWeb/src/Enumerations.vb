''' <summary>
''' Collects the program's shared enums and two small classes in one module, so other code can name
''' them without a module qualifier. The enums name numbers held by system options, report choices,
''' screen choices and list kinds, so each explicit number is a value other code may already hold,
''' and renumbering a member changes what that value means. Many member names recur across enums
''' with different numbers. Some enums are tied to others: ENUM_NOA_FORMAT takes its values from
''' ProviderNOAReportFormat, and the ZENROVEX and ZALDEMEX NOA formats mirror each other, so a
''' change to one must be checked against its partner.
''' </summary>
Public Module Enumerations

    ''' <summary>
    ''' Numbers are explicit and do not follow the listed order. Every number from 1 to 72 is
    ''' taken, so a new format needs 73 or above. An unset variable holds 0, which matches no
    ''' member here.
    ''' </summary>
    Public Enum AttendanceSheetReportFormat
        Calendar = 1
        TALREVAN = 2
        BrileBex = 3
        SELVITOR = 4
        DorreRix = 5
        LANTEMEX = 6
        ELRATIA = 7
        ''' <summary>
        ''' DORVAVAN is listed between 7 and 8 but holds 42, so list position is not the value;
        ''' Enum.GetValues returns members in value order and places it between MIVORIAMonthly (41)
        ''' and WelvorixCollege (43).
        ''' </summary>
        DORVAVAN = 42
        LanneNia = 8
        QUADELIO = 9
        Lordavel = 10
        Standard = 11
        ZENLELIX = 12
        DailyByClassroom = 13
        MIVORIA = 14
        DradeRen = 15
        Evvavik = 16
        Beanstalk = 17
        EvtaTo = 18
        LandeVik = 19
        GARNEVIA = 20
        IxroToCenterBased = 21
        BriraRio = 22
        MideZo = 23
        Dortadex = 24
        VALSATRO = 25
        SYNORIX = 26
        ICES = 27
        GARLAVIO = 28
        ZalvaDor = 29
        GaldeVo = 30
        ObleLio = 31
        GarleTro = 32
        Placer = 33
        TALNOZO = 34
        GartaDex = 35
        ''' <summary>
        ''' A monthly layout is its own member: TALREVANMonthly is 36 while TALREVAN is 2, so a test
        ''' for the value 2 does not match the monthly one. MIVORIAMonthly (41) and MIVORIA (14)
        ''' likewise share no number.
        ''' </summary>
        TALREVANMonthly = 36
        BRIMEDORMonthly = 37
        PELRELIA = 38
        DefaultMonthly = 39
        Welvorix = 40
        MIVORIAMonthly = 41
        ''' <summary>
        ''' Takes 43 after 41 because 42 is DORVAVAN's, listed near the top.
        ''' </summary>
        WelvorixCollege = 43
        SyneTor = 44
        GarriVo = 45
        RalvoRia = 46
        GARBEMEX = 47
        CALNEREL = 48
        NORRARA = 49
        NorreZa = 50
        SyneTor2 = 51
        SOLRORIA = 52
        Bananas = 53
        ZalveVex = 54
        ''' <summary>
        ''' GARBEMEX_DORROVO (55) and GARBEMEX (47) are unrelated numbers, so the suffixed name is a
        ''' separate format that no test for 47 matches.
        ''' </summary>
        GARBEMEX_DORROVO = 55
        ValneLix = 56
        TALREVANBridge = 57
        JALTEMEX = 58
        ZenvoTra = 59
        CAVellalin = 60
        FENRONOR = 61
        KCSOSII = 62
        JALLEBEX = 63
        CommunityConnectionsForChildCare = 64
        PrironoCommunityCollege = 65
        MinovioCDC = 66
        EducationalEnrichmentSystem = 67
        LCOE = 68
        MOAFMonthly = 69
        PeninsulaFamilyServices = 70
        RiverToCoastChildrensServices = 71
        SouthOfMarketChildrenCenter = 72
    End Enum

    ''' <summary>
    ''' Numbers run 0 to 69 without gaps, in listed order, so the next free number is 70.
    ''' </summary>
    Public Enum CalledFrom
        ''' <summary>
        ''' A VB name cannot begin with a digit, hence the leading underscore; ToString and
        ''' Enum.Parse use the name with the underscore, "_1099MISCReport".
        ''' </summary>
        _1099MISCReport = 0
        ARAgingReport = 1
        ARTransactionReport = 2
        CaseloadReport = 3
        CashReceiptReport = 4
        CD9400Report = 5
        CDD801AReport = 6
        ChildAgingReport = 7
        DashBoardFamilySearch = 8
        AnnualImmunizationReport = 9
        CD9608Report = 10
        EnrollmentAttendanceRegisterReport = 11
        FamilyContactStatusReport = 12
        FamilyFeeListingReport = 13
        FamilyCountReport = 14
        FamilyFeeHistoryReport = 15
        FamilyFeeHistoryForm = 16
        ''' <summary>
        ''' VB ignores case for this name in code, but ToString returns it exactly as written, with
        ''' a lower-case f, and Enum.Parse without ignoreCase rejects "FamilyFeeProjectionEditForm".
        ''' </summary>
        familyfeeProjectionEditForm = 17
        ProviderPaymentHistoryForm = 18
        CashReceiptEntryForm = 19
        CheckRegisterReport = 20
        FENVARIO9500APReport = 21
        FENVARIO9500AttendanceReport = 22
        FENVARIO9500Report = 23
        FENVARIO9516DReport = 24
        CertificateReport = 25
        ChildAbsenceReport = 26
        ChildSchoolForm = 27
        CW115Report = 28
        ProviderPaymentQueueForm = 29
        ProviderReport = 30
        ChildAdultCareFoodProgramReport = 31
        ComplianceReport = 32
        PaymentExportLogReport = 33
        PaymentSummaryReport = 34
        FamilyRecertificationReport = 35
        FiscalTransferByVoucherExportMonthSummaryReport = 36
        FiscalVoucherExportTransferReport = 37
        FoodProgramEligibilityReport = 38
        FoodProgramSnackReport = 39
        HourlyChildCountReport = 40
        IndependentContractorReport = 41
        ProviderNOAReport = 42
        ProviderPaymentStatisticalExportReport = 43
        RateTypeExceptionReport = 44
        RosterReport = 45
        ReminderReport = 46
        SignInSheetReport = 47
        AttendanceSheetStatusReport = 48
        VoidedPaymentReport = 49
        VoucherHistoryReport = 50
        StatusNoteReport = 51
        TrustlineReport = 52
        FENVARIO8501Report = 53
        CheckRegisterForm = 54
        AttendanceSheetReport = 55
        InitialSheetReport = 56
        EveningWeekendSchedulesReport = 57
        ScheduleDetailForm = 58
        AdmissionAgreementReport = 59
        ProviderCountReport = 60
        AttendanceHoursByMonthReport = 61
        PaymentInvoice_VoucherReport = 62
        SubsidizedProviderReport = 63
        RestrictedRightsReport = 64
        ''' <summary>
        ''' The print variant is 65, not next to ProviderPaymentHistoryForm (18), so a check for 18
        ''' does not match it and each needs its own case.
        ''' </summary>
        ProviderPaymentHistoryForm_Print = 65
        DashBoardProviderSearch = 66
        ProviderNonOpDays = 67
        Search = 68
        Report = 69
    End Enum

    ''' <summary>
    ''' 7 to 9 are unassigned, and ZalveVex and ZenvoTra continue at 10 and 11. An unset value
    ''' of 0 matches no member.
    ''' </summary>
    Public Enum CertificateReportFormat
        Standard = 1
        ''' <summary>
        ''' Brackets let the keyword Default serve as a name. It shares 1 with Standard, so the two
        ''' are equal, either name works in code, and ToString on a value of 1 cannot show which
        ''' name was written.
        ''' </summary>
        [Default] = 1
        CombinedSchedule = 2
        DradaBex = 3
        IxroTo = 4
        ELRATIA = 5
        Bananas = 6
        ZalveVex = 10
        ZenvoTra = 11
    End Enum

    ''' <summary>
    ''' The certificate types of the certificate records (CertificateReportTypeID). NotSet matches none.
    ''' </summary>
    Public Enum CertificateReportType
        ''' <summary>
        ''' NOA is 0, so a CertificateReportType left unassigned reads as NOA rather than NotSet;
        ''' code that needs the unset state has to assign NotSet explicitly.
        ''' </summary>
        NOA = 0
        NOATermination = 1
        ''' <summary>
        ''' These numbers differ from CertificateReportFormat for the same names (Default 1 there, 2
        ''' here; Bananas 6 there, 9 here), so casting a format to this type by number picks the
        ''' wrong member: format Bananas (6) becomes IxroTo.
        ''' </summary>
        [Default] = 2
        CombinedSchedule = 3
        Family = 4
        DradaBex = 5
        IxroTo = 6
        Agreement = 7
        ELRATIA_CareNet = 8
        Bananas = 9
        RequestforDocument = 10
        ''' <summary>
        ''' With 0 to 10 taken and NotSet at 255, new types can use 11 to 254.
        ''' </summary>
        NotSet = 255
    End Enum

    ''' <summary>
    ''' Standard starts at 1 here, so an unset value names nothing; QUADELIO is 2 here but 4 in
    ''' CheckReportFormat, so a value cast between the two changes meaning.
    ''' </summary>
    Public Enum CheckRegisterReportFormat
        Standard = 1
        QUADELIO = 2
    End Enum

    ''' <summary>
    ''' Standard is 0, so an unset CheckReportFormat already means Standard, unlike
    ''' CheckRegisterReportFormat above.
    ''' </summary>
    Public Enum CheckReportFormat
        Standard = 0
        LANTEMEX = 1
        IxroTo = 2
        Bananas = 3
        QUADELIO = 4
        ZalreNia = 5
        JalreLia = 6
        SelriTor = 7
    End Enum

    ''' <summary>
    ''' Starts at 1, so 0 is neither method. DataListType also has a ClaimingMethod member (77);
    ''' that is a separate name with no numeric link to 1 or 2.
    ''' </summary>
    Public Enum ClaimingMethod
        ActualCount = 1
        FixedPercentage = 2
    End Enum

    ''' <summary>
    ''' The class has no members of its own and only scopes the nested enums, which callers name as
    ''' CriteriaFields.PrintAddressOption.All and
    ''' CriteriaFields.CertificateSortOption.LocationThenChild; each starts at 1, so 0 matches
    ''' neither member.
    ''' </summary>
    Public Class CriteriaFields
        Public Enum PrintAddressOption
            All = 1
        End Enum

        Public Enum CertificateSortOption
            LocationThenChild = 1
        End Enum
    End Class

    ''' <summary>
    ''' Numbers run 0 to 221 without gaps, in listed order, so a new kind takes 222, and an unset
    ''' value means AbsenceType.
    ''' </summary>
    Public Enum DataListType
        AbsenceType = 0
        Address = 1
        ApplyToFixedFee = 2
        ContactType = 3
        FamilyFeeAgingCategory = 4
        FamilyFeeBalanceType = 5
        FamilyFeeEffectiveDate = 6
        AuditLogAction = 7
        AuditLogCategory = 8
        AuditLogItem = 9
        CalWORKsStage = 10
        Classroom = 11
        Race = 12
        RMREffectiveDate = 13
        ReminderType = 14
        DataSource = 15
        DefaultIncomeNOAEffectiveDate = 16
        Division = 17
        FixedFeeType = 18
        GroupingSorting = 19
        Language = 20
        Month = 21
        ParentType = 22
        PaymentSource = 23
        ProgramGroup = 24
        ProgramNOAType = 25
        Program = 26
        ProviderClassification = 27
        ProviderType = 28
        RankEffectiveDate = 29
        ReportFormat = 30
        RateBook = 31
        RateDisplay = 32
        RateBookDescriptionPaymentType = 33
        Specialist = 34
        SpecialNeed = 35
        Terminated = 36
        TermDenied = 37
        TransactionType = 38
        User = 39
        Year = 40
        YesNo = 41
        Ethnicity = 42
        Eligibility = 43
        EligibilityEffectiveDate = 44
        EducationLevel = 45
        ExportType = 46
        NeedStatus = 47
        NativeLanguage = 48
        FamilyStatus = 49
        ChildStatus = 50
        SortOrder = 51
        FixedFeeReccurence = 52
        School = 53
        SchoolTrackTemplate = 54
        ProviderPaymentBatch = 55
        ProviderPaymentVoucher = 56
        Immunization = 57
        ImmunizationExemptReason = 58
        NoCareReason = 59
        FamilyFeeBillingStatus = 60
        ComplianceType = 61
        FamilyFeeInvoice = 62
        Agency = 63
        BankAccount = 64
        ProviderCategory = 65
        ProviderPaymentMethodOfPayment = 66
        ProviderPaymentEntryDuplicateCheck = 67
        Payee = 68
        CareTime = 69
        RateType = 70
        Child = 71
        CertificateStatus = 72
        CertificateType = 73
        GarnishmentType = 74
        ProviderStatus = 75
        CheckType = 76
        ClaimingMethod = 77
        VoucherExportFormat = 78
        ComplianceTask = 79
        CompletionStatus = 80
        ProgramsOffered = 81
        AutomaticGenerationOption = 82
        FamilyNOAMethod = 83
        RMRComparison = 84
        AttendanceSheetStatus = 85
        ComparisonType = 86
        AllowWarnPrevent = 87
        InactiveProviderValidation = 88
        RMROverride = 89
        InactiveSpecialistValidation = 90
        ProgramSource = 91
        FamilyNOAType = 92
        ProviderNOATemplate = 93
        AttendanceSheetStatusGroup = 94
        IndustryType = 95
        FamilyFeeDescription = 96
        FoodProgramEligibilityStatus = 97
        RMRDescription = 98
        AgeBracket = 99
        FamilyNOACategory = 100
        RateTypeCode = 101
        CutoffType = 102
        PaymentType = 103
        ''' <summary>
        ''' These two are separate kinds at 104 and 105; neither is derived from ComparisonType
        ''' (86), so code handling 86 does not cover them.
        ''' </summary>
        ComparisonType_GreaterThan = 104
        ComparisonType_LessThan = 105
        BillingCategory = 106
        RMRMultiplierCode = 107
        IncomeCalculationMultiplierOption = 108
        TrustlineResult = 109
        ProjectionReportFormat = 110
        ''' <summary>
        ''' Several members share a name with an enum in this module (AttendanceSheetReportFormat,
        ''' CheckReportFormat, CertificateReportFormat, VoucherExportFormat, ScheduleDetailView,
        ''' ClaimingMethod). Here the name is only a kind with its own number, 111, unrelated to the
        ''' values of the enum of the same name.
        ''' </summary>
        AttendanceSheetReportFormat = 111
        FixedDays = 112
        TypeOfDay = 113
        ProviderPaymentRequestFormat = 114
        PPRCalculationMethod = 115
        TimeSheetEntryFormat = 116
        TimeSheetEntrySortBy = 117
        PreVoucherTSReportFormat = 118
        PreVoucherReportFormat = 119
        VoucherReportFormat = 120
        CheckReportFormat = 121
        CheckStubReportFormat = 122
        CheckRegisterFormat = 123
        DirectDepositExportFormat = 124
        FamilyFeeSchedule = 125
        FamilyFeeStatementReportFormat = 126
        FamilyFeeStatementDefaultInvoiceDate = 127
        HourlyChildCountReportFormat = 128
        SignInSheetFormat = 129
        NineDataElementsReportFormat = 130
        FamilyNOATabFormat = 131
        FixedFeeSortOrder = 132
        SearchChildFormControls = 133
        SearchFamilyFormControls = 134
        SearchProviderFormControls = 135
        SearchTimeSheetEntryFormControls = 136
        AdjustmentFactor = 137
        PendingApplicationStatus = 138
        ApplicationApprovalStatus = 139
        MealType = 140
        ReportPhoneDisplay = 141
        FENVARIO8501ReportFormat = 142
        CertificateReportFormat = 143
        CertificateReportProviderName = 144
        FamilyNOAReportFormatZENROVEX = 145
        FamilyNOAReportFormatDALLAFEN = 146
        ProviderNOAReportFormat = 147
        ProviderNOACertificateReportTitle = 148
        RequestForDocumentationReportFormat = 149
        VoucherGenerateBy = 150
        VoucherVoidBy = 151
        VoucherHistoryFilter = 152
        ''' <summary>
        ''' PayeeORProvider (153) and ProviderORPayee (154) are distinct kinds; the order of the
        ''' words selects a different number.
        ''' </summary>
        PayeeORProvider = 153
        ProviderORPayee = 154
        ProviderPaymentQueueField = 155
        VoucherExportFileFormat = 156
        VoucherHistoryField = 157
        PaymentDetailSummary = 158
        ProjectPreventExcessOfMonthlyRMR = 159
        TimeSheetPreventExcessOfMonthlyRMR = 160
        ProrationMethod = 161
        TimeSheetAttendanceProrationMethod = 162
        DirectDepositAccountType = 163
        ScheduleDetailView = 164
        IncomeAssessments = 165
        FamilyMember = 166
        IncomeSource = 167
        IncomeCalculationMethod = 168
        IncomePayPeriod = 169
        IncomePayPeriodMultiplier = 170
        County = 171
        AccreditationStatus = 172
        QRISParticipationStatus = 173
        DocumentCategory = 174
        RemittanceDeliveryType = 175
        RequestType = 176
        AgeGroup = 177
        ScheduleMemo = 178
        ScheduleGAINNumber = 179
        ChildSearchFormControl = 180
        FamilySearchFormControl = 181
        ProviderPaymentEntryFormControl = 182
        ProviderSearchFormControl = 183
        ReportVersion = 184
        DaysOfWeek = 185
        FamilyNOAEffectiveDate = 186
        EListImportFormat = 187
        Inactive = 188
        Group = 189
        DelinquencyNotice = 190
        OtherApproval = 191
        FamilyFeeType = 192
        FeeType = 193
        ScheduleType = 194
        SpecialistStatus = 195
        ProviderPaymentSource = 196
        PhoneCarrier = 197
        FamilyNoteType = 198
        SMSContact = 199
        SMSStatus = 200
        SMSTemplateCategory = 201
        InvoiceListing = 202
        FixedPaymentRecurrence = 203
        MaritalStatus = 204
        FixedPaymentType = 205
        ConfirmationImageID = 206
        ObjectType = 207
        ProviderNoteType = 208
        ContactInfoType = 209
        FamilyFeeReceiptFormat = 210
        RosterReportFormat = 211
        HolidaysYear = 212
        StatusNotesReport = 213
        ProviderNonOperationalDayType = 214
        ProviderRequestForDocTemplateType = 215
        ProgramStatus = 216
        SpecialistType = 217
        ScheduleFamilyNeedComparison = 218
        ScheduleProviderHoursValidation = 219
        WaivedDelinquentFee = 220
        ZipCodeGroup = 221
    End Enum

    ''' <summary>
    ''' Blank is 0, so an unset value means Blank.
    ''' </summary>
    Public Enum DefaultOptionLabel
        Blank = 0
        All = 1
        None = 2
    End Enum

    ''' <summary>
    ''' DialogHeight and PanelHeight use the same numbers (Auto 0, Fixed 1), so a value cast from
    ''' one to the other keeps its meaning; unset means Auto.
    ''' </summary>
    Public Enum DialogHeight
        Auto = 0
        Fixed = 1
    End Enum

    ''' <summary>
    ''' The system option DirectDepositExportFormat. TD Bank takes the ACH file (format 2).
    ''' </summary>
    Public Enum DirectDepositExportFormats
        ''' <summary>
        ''' Only 2 has a name. Any other option value is still a valid value of this type, and
        ''' ToString on it gives its digits, so 1 prints as "1".
        ''' </summary>
        TDBank = 2
    End Enum

    ''' <summary>
    ''' The CW 115 report's Initial or Revised box (_InitialRevised).
    ''' </summary>
    Public Enum DocInitialRevised
        ''' <summary>
        ''' Starts at 1, so 0 is neither Initial nor Revised.
        ''' </summary>
        Initial = 1
        Revised = 2
    End Enum

    ''' <summary>
    ''' The proc's family status filter: 0 terminated, 1 active, 2 both.
    ''' </summary>
    Public Enum FamilyMonthlyBillingFilter
        ''' <summary>
        ''' The same three choices as FamilyTerminationStatus, with the ends swapped: there 0 is all
        ''' and 2 terminated. Casting FamilyTerminationStatus.all (0) to this type gives Terminated,
        ''' so convert between them by name, not by number.
        ''' </summary>
        Terminated = 0
        Active = 1
        All = 2
    End Enum

    ''' <summary>
    ''' Numbers run 0 to 23 in listed order, so a new layout takes 24 and an unset value means
    ''' Standard. ValnoTia_RenroRio is 20 here but 23 in VoucherExportFormat.
    ''' </summary>
    Public Enum FamilyFeeStatementReportFormat
        Standard = 0
        NorreZa = 1
        DorreRix = 2
        ZENLELIX = 3
        TALREVAN = 4
        IxroTo = 5
        DradeRen = 6
        Beanstalk = 7
        SELVITOR = 8
        Lordavel = 9
        OBTETRA = 10
        SelvaVex = 11
        TaldaNix = 12
        TalviRex = 13
        DrateFen = 14
        GARLAVIO = 15
        Placer = 16
        GARNEVIA = 17
        CALNEREL = 18
        ZenvoTra = 19
        ValnoTia_RenroRio = 20
        MimeNo = 21
        FENRONOR = 22
        WellaTec = 23
    End Enum

    ''' <summary>
    ''' Members and numbers match FamilyNOAReport_ZALDEMEX_Format exactly. If one changes without
    ''' the other, a value cast between them names a different layout. The gaps at 3, 5, 8, 9
    ''' and 11 are the DALLAFEN numbers, so no number is shared with that enum.
    ''' </summary>
    Public Enum FamilyNOAReport_ZENROVEX_Format
        StandardOriginal = 1
        DradaBex = 2
        Standard = 4
        StandardWindow = 6
        TALREVAN = 7
        Default_New = 10
    End Enum

    ''' <summary>
    ''' Kept identical to FamilyNOAReport_ZENROVEX_Format; see the note there before changing either.
    ''' </summary>
    Public Enum FamilyNOAReport_ZALDEMEX_Format
        StandardOriginal = 1
        DradaBex = 2
        Standard = 4
        StandardWindow = 6
        TALREVAN = 7
        Default_New = 10
    End Enum

    ''' <summary>
    ''' Uses only numbers absent from the ZENROVEX and ZALDEMEX enums, and none of them is 0, so an unset
    ''' value matches no member.
    ''' </summary>
    Public Enum FamilyNOAReport_DALLAFEN_Format
        Consortium = 3
        ''' <summary>
        ''' Standard is 5 here and 4 in the ZENROVEX and ZALDEMEX enums, so a value of 4 or 5 names
        ''' a Standard layout in exactly one family; TALREVAN likewise is 8 here against 7 there.
        ''' </summary>
        Standard = 5
        TALREVAN = 8
        ELRATIA = 9
        VALSATRO = 11
    End Enum

    ''' <summary>
    ''' The screen's FamilyTerminationStatus choice: 0 both, 1 active, 2 terminated.
    ''' </summary>
    Public Enum FamilyTerminationStatus
        ''' <summary>
        ''' Lower-case names are legal because VB ignores case in code, but ToString returns "all",
        ''' "active" and "terminated" as written. The numbers match TerminatedAndDeletedStatus, so a
        ''' direct cast keeps the meaning: terminated (2) becomes OnlyTerminated (2).
        ''' </summary>
        all = 0
        active = 1
        terminated = 2
    End Enum

    ''' <summary>
    ''' Enrollment is 0, so an unset source means Enrollment.
    ''' </summary>
    Public Enum FENVARIO8501ReportDataSource
        Enrollment = 0
        Attendance = 1
    End Enum

    Public Enum FamilyRequestForDocumentationReportFormat
        Standard = 1
        TALREVAN = 2
        Bananas = 3
    End Enum

    ''' <summary>
    ''' Numbers run 0 to 3, so an unset value means Standard.
    ''' </summary>
    Public Enum HourlyChildCountReportFormat
        Standard = 0
        Beanstalk = 1
        SelvaVex = 2
        ElmeVik = 3
    End Enum

    Public Enum IconSize
        Small = 0
        Medium = 1
        Large = 2
    End Enum

    ''' <summary>
    ''' Icons come in groups of up to 19, one group per hundred, with the disabled form 50 higher in
    ''' most cases: Calendar 2 and CalendarDisabled 52, Undo 118 and UndoDisabled 168. Arithmetic
    ''' between an icon and its disabled form should be checked against the listed numbers.
    ''' AddressBook is 0, so an unset icon is AddressBook.
    ''' </summary>
    Public Enum IconType
        AddressBook = 0
        SwitchSetting = 1
        Calendar = 2
        PasteClipboard = 3
        Switches = 4
        Dialog = 5
        SwitchScreen = 6
        Image = 7
        Information = 8
        Globe = 9
        SwitchApp = 10
        Palette = 11
        AppSwitch = 12
        Graph = 13
        GlobeDialog = 14
        HardDrive = 15
        SaveToHardDrive = 16
        SaveAsToHardDrive = 17
        AddressBookDisabled = 50
        SwitchSettingDisabled = 51
        CalendarDisabled = 52
        PasteClipboardDisabled = 53
        SwitchesDisabled = 54
        DialogDisabled = 55
        SwitchScreenDisabled = 56
        ImageDisabled = 57
        InformationDisabled = 58
        GlobeDisabled = 59
        SwitchAppDisabled = 60
        PaletteDisabled = 61
        AppSwitchDisabled = 62
        GraphDisabled = 63
        GlobeDialogDisabled = 64
        HardDriveDisabled = 65
        SaveToHardDriveDisabled = 66
        SaveAsToHardDriveDisabled = 77
        ''' <summary>
        ''' This group starts at 101, not 100, and later groups likewise start at 201, 301 and 401;
        ''' 100, 200, 300 and 400 name nothing.
        ''' </summary>
        LargeIcons = 101
        Cut = 102
        Documents = 103
        EditDocument = 104
        Notepad = 105
        Copy = 106
        Refresh = 107
        Print = 108
        PrintPreview = 109
        Fax = 110
        Family = 111
        Parent = 112
        Child = 113
        Grandparent = 114
        Guardian = 115
        Fosterparent = 116
        Redo = 117
        Undo = 118
        LargeIconsDisabled = 151
        CutDisabled = 152
        DocumentsDisabled = 153
        EditDocumentDisabled = 154
        NotepadDisabled = 155
        CopyDisabled = 156
        RefreshDisabled = 157
        PrintDisabled = 158
        PrintPreviewDisabled = 159
        FaxDisabled = 160
        FamilyDisabled = 161
        ParentDisabled = 162
        ChildDisabled = 163
        GrandparentDisabled = 164
        GuardianDisabled = 165
        FosterparentDisabled = 166
        RedoDisabled = 167
        UndoDisabled = 168
        AddFavorite = 201
        Favorites = 202
        Folder = 203
        CopyFolder = 204
        PasteFolder = 205
        OpenFolder = 206
        Lock = 207
        Unlock = 208
        MagnifyingGlass = 209
        ZoomIn = 210
        ZoomOut = 211
        Cancel = 212
        Close = 213
        Delete = 214
        StopSign = 215
        RedFlag = 216
        Star = 217
        Checkmark = 218
        AddFavoriteDisabled = 251
        FavoritesDisabled = 252
        FolderDisabled = 253
        CopyFolderDisabled = 254
        PasteFolderDisabled = 255
        OpenFolderDisabled = 256
        LockDisabled = 257
        UnlockDisabled = 258
        MagnifyingGlassDisabled = 259
        ZoomInDisabled = 260
        ZoomOutDisabled = 261
        CancelDisabled = 262
        CloseDisabled = 263
        DeleteDisabled = 264
        StopSignDisabled = 265
        RedFlagDisabled = 266
        StarDisabled = 267
        CheckmarkDisabled = 268
        Calculator = 301
        Camera = 302
        ShoppingCart = 303
        Time = 304
        Disc = 305
        GamePiece = 306
        TrafficLight = 307
        LifePreserver = 308
        Home = 309
        Mail = 310
        NewIcon = 311
        Phone = 312
        Gear = 313
        Music = 314
        AlarmClock = 315
        Wrench = 316
        TrashCan = 317
        Wizard = 318
        CalculatorDisabled = 351
        CameraDisabled = 352
        ShoppingCartDisabled = 353
        TimeDisabled = 354
        DiscDisabled = 355
        GamePieceDisabled = 356
        TrafficLightDisabled = 357
        LifePreserverDisabled = 358
        HomeDisabled = 359
        MailDisabled = 360
        NewIconDisabled = 361
        PhoneDisabled = 362
        GearDisabled = 363
        MusicDisabled = 364
        AlarmClockDisabled = 365
        WrenchDisabled = 366
        TrashCanDisabled = 367
        WizardDisabled = 368
        DoubleUpArrows = 401
        DoubleDownArrows = 402
        DoubleRightArrows = 403
        DoubleLeftArrows = 404
        PlusSign = 405
        MinusSign = 406
        PlayButton = 407
        PauseButton = 408
        StopButton = 409
        UpArrow = 410
        RightArrow = 411
        DownArrow = 412
        LeftArrow = 413
        MoveEndArrow = 414
        MoveStartArrow = 415
        SingleUpArrow = 416
        SingleDownArrow = 417
        SingleRightArrow = 418
        SingleLeftArrow = 419
        DoubleUpArrowsDisabled = 451
        DoubleDownArrowsDisabled = 452
        DoubleRightArrowsDisabled = 453
        DoubleLeftArrowsDisabled = 454
        PlusSignDisabled = 455
        MinusSignDisabled = 456
        PlayButtonDisabled = 457
        PauseButtonDisabled = 458
        StopButtonDisabled = 459
        UpArrowDisabled = 460
        RightArrowDisabled = 461
        DownArrowDisabled = 462
        LeftArrowDisabled = 463
        MoveEndArrowDisabled = 464
        MoveStartArrowDisabled = 465
        SingleUpArrowDisabled = 466
        SingleDownArrowDisabled = 467
        SingleRightArrowDisabled = 468
        SingleLeftArrowDisabled = 469
    End Enum

    ''' <summary>
    ''' Normal is 0, so an unset importance is Normal.
    ''' </summary>
    Public Enum ImportanceType
        Normal = 0
        High = 1
    End Enum

    ''' <summary>
    ''' Color names recur with different numbers: Orange is 2 here, 1 in LabelColor and 2 in
    ''' PanelColor; Blue is 3 here but 0 in PanelColor. Casting Blue (3) from here to PanelColor
    ''' gives Purple, so convert colors by name.
    ''' </summary>
    Public Enum InlineButtonColor
        White = 0
        Yellow = 1
        Orange = 2
        Blue = 3
    End Enum

    ''' <summary>
    ''' Add is 0, so an unset button type is Add.
    ''' </summary>
    Public Enum InlineButtonType
        Add = 0
        Edit = 1
        Delete = 2
        Cancel = 3
        Save = 4
        Print = 5
        History = 6
        Search = 7
    End Enum

    ''' <summary>
    ''' White is 0 here as in InlineButtonColor, and it is the only color whose meaning survives a
    ''' cast between the two; Orange (1) would become Yellow.
    ''' </summary>
    Public Enum LabelColor
        White = 0
        Orange = 1
        LightBlue = 2
        Pink = 3
        Red = 4
        Yellow = 5
    End Enum

    ''' <summary>
    ''' Starts at 1, so 0 is neither layout.
    ''' </summary>
    Public Enum NineDataElementsReportFormat
        Standard = 1
        TALREVAN = 2
    End Enum

    ''' <summary>
    ''' The payment entry screen's View: 1 one provider's payment, 2 a list across providers.
    ''' </summary>
    Public Enum PaymentEntryView
        ''' <summary>
        ''' Starts at 1, so an unset view is neither provider nor list.
        ''' </summary>
        Provider = 1
        List = 2
    End Enum

    ''' <summary>
    ''' Blue is 0, so an unset panel color is Blue; PlainPanelColor also puts Blue at 0.
    ''' </summary>
    Public Enum PanelColor
        Blue = 0
        Green = 1
        Orange = 2
        Purple = 3
        Yellow = 4
    End Enum

    Public Enum PanelHeight
        Auto = 0
        Fixed = 1
    End Enum

    ''' <summary>
    ''' The numbers are positions, not percentages: Percent50 is 3 and Percent100 is 0, so code that
    ''' needs the width must map each member rather than use its value.
    ''' </summary>
    Public Enum PanelWidth
        Percent100 = 0
        Percent80 = 1
        Percent66 = 2
        Percent50 = 3
        Percent33 = 4
    End Enum

    Public Enum PlainPanelColor
        Blue = 0
        Gray = 1
    End Enum

    ''' <summary>
    ''' The system option ProviderNOAFormat: it picks the report (8, Windows, has no name here),
    ''' and the NOA reports hide the rates at 0 and the schedules at 3.
    ''' </summary>
    Public Enum ProviderNOAReportFormat
        Regular_NonLegacy = 0
        ''' <summary>
        ''' Default is 1, not 0; the value 0 is Regular_NonLegacy, so an unset format falls on
        ''' Regular_NonLegacy.
        ''' </summary>
        [Default] = 1
        Evvavik = 2
        RateOnly = 3
        TALREVAN = 4
        MIVORIA = 5
        Placer = 6
        ''' <summary>
        ''' GARNOBEX at 7 is the last name, so 8 has no member and ToString on it gives "8".
        ''' </summary>
        GARNOBEX = 7
    End Enum

    ''' <summary>
    ''' Each member copies its value from ProviderNOAReportFormat, SERVICE_AUTHORIZATION_ONLY as 0
    ''' and FIXED_FEES_ONLY as 3, the two values the summary above ties to hidden rates and hidden
    ''' schedules; renumbering those members there moves these too.
    ''' </summary>
    Public Enum ENUM_NOA_FORMAT
        SERVICE_AUTHORIZATION_ONLY = ProviderNOAReportFormat.Regular_NonLegacy
        FIXED_FEES_ONLY = ProviderNOAReportFormat.RateOnly
    End Enum

    ''' <summary>
    ''' Starts at 1, so an unset value names neither layout.
    ''' </summary>
    Public Enum PreVoucherProviderPaymentEntryReportFormat
        DefaultTS = 1
        KCSS = 2
    End Enum

    ''' <summary>
    ''' Standard is 1 and NorreZa 2 in both this enum and VoucherReportFormat, but 3 is LANTEMEX
    ''' here and GARNEVIA there, so a cast between the two keeps its meaning only for 1 and 2.
    ''' </summary>
    Public Enum PreVoucherReportFormat
        Standard = 1
        NorreZa = 2
        LANTEMEX = 3
        DradeRen = 4
    End Enum

    ''' <summary>
    ''' Starts at 1, so 0 matches neither layout.
    ''' </summary>
    Public Enum ProjectionReportFormat
        Standard = 1
        ELRATIA = 2
    End Enum

    ''' <summary>
    ''' Starts at 1; TALREVAN is 2 here, as in NineDataElementsReportFormat and
    ''' FamilyRequestForDocumentationReportFormat.
    ''' </summary>
    Public Enum ProviderPaymentRequestReportFormat
        Standard = 1
        TALREVAN = 2
        VALSATRO = 3
    End Enum

    ''' <summary>
    ''' The Trustline report's ReportFormat choice.
    ''' </summary>
    Public Enum ReportFormats
        ''' <summary>
        ''' Numbers run 1 to 5, so 0 names no layout.
        ''' </summary>
        Receipt = 1
        Reply = 2
        ReOpen = 3
        ReOpenSummary = 4
        ResultStatus = 5
    End Enum

    ''' <summary>
    ''' RTF is the only member, at 1, so 0 names no type.
    ''' </summary>
    Public Enum ReportType
        RTF = 1
    End Enum

    ''' <summary>
    ''' Numbers rise with the length of the period, 1 for Hourly to 4 for Monthly, and 0 names no
    ''' rate type.
    ''' </summary>
    Public Enum RateTypeName
        Hourly = 1
        Daily = 2
        Weekly = 3
        Monthly = 4
    End Enum

    ''' <summary>
    ''' Payment is 0, so an unset view is Payment. DataListType also names a ScheduleDetailView
    ''' kind, 164, unrelated to these values.
    ''' </summary>
    Public Enum ScheduleDetailView
        Payment = 0
        Fee = 1
    End Enum

    ''' <summary>
    ''' Payment technicians are picked from the active specialists (InactiveStatus.Active).
    ''' </summary>
    Public Enum SpecialistDepartment
        ''' <summary>
        ''' PaymentTech is the only member, at 1, so 0 names no department.
        ''' </summary>
        PaymentTech = 1
    End Enum

    ''' <summary>
    ''' Holds an option name as a text constant, written SystemOptionName.NineDataElementsFormat by
    ''' callers; the class has no other members.
    ''' </summary>
    Public Class SystemOptionName
        Public Const NineDataElementsFormat As String = "NineDataElementsFormat"
    End Class

    ''' <summary>
    ''' The screen's FamilyTerminationStatus choice as the family fee statement reads it: 0 all,
    ''' 1 without the terminated, 2 only the terminated.
    ''' </summary>
    Public Enum TerminatedAndDeletedStatus
        ''' <summary>
        ''' All is 0, so an unset status covers every family.
        ''' </summary>
        All = 0
        ExcludeTerminated = 1
        OnlyTerminated = 2
    End Enum

    ''' <summary>
    ''' Numbers run 0 to 2, so an unset layout means Standard.
    ''' </summary>
    Public Enum SignInSheetReportFormat
        Standard = 0
        LANDALIA = 1
        PRINOVIK = 2
    End Enum

    ''' <summary>
    ''' Numbers run 1 to 27 without gaps, so a new format takes 28 and 0 names none. Names repeat
    ''' across enums with other numbers: TALREVAN is 3 here, 2 in AttendanceSheetReportFormat and 4
    ''' in FamilyFeeStatementReportFormat.
    ''' </summary>
    Public Enum VoucherExportFormat
        Standard = 1
        Quicken = 2
        TALREVAN = 3
        DratarexDALLAFEN = 4
        ELRATIA = 5
        TELRAVAN = 6
        SELVITOR = 7
        NorreZa = 8
        ''' <summary>
        ''' TALREVANStage1 is 9, a separate format from TALREVAN at 3.
        ''' </summary>
        TALREVANStage1 = 9
        DorreRix = 10
        LanneNia = 11
        Lordavel = 12
        ZENLELIX = 13
        TorsaTo = 14
        EvtaTo = 15
        LandeVik = 16
        OBTETRA = 17
        DradeRen = 18
        ValnoTia = 19
        VALSATRO = 20
        Norrodex = 21
        GARBEMEX = 22
        ValnoTia_RenroRio = 23
        ZalveVex = 24
        ObsarioMIRATIX = 25
        ZenvoTra = 26
        IXROREL = 27
    End Enum

    ''' <summary>
    ''' Starts at 1, so an unset value names no layout.
    ''' </summary>
    Public Enum VoucherReportFormat
        Standard = 1
        NorreZa = 2
        GARNEVIA = 3
    End Enum

End Module
