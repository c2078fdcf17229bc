-- CARE seed: only what a first user needs. Loaded by tools/db.sh once, into an empty database.
-- An agency and a division; the group "Administrator" with view/add/edit/delete rights on every security
-- object the code names; the user "admin" (password "CareAdmin1", kept in clear by the membership provider
-- in stubs/Membership, application "/"); the system setups and options the sign-in and pages read.
-- The licence number is the vendor's expired number with no seats (the code reports it expired).

INSERT INTO "tblAgency" ("AgencyID", "AgencyName") VALUES (1, 'Child Care Agency');
-- Its image row as the Agency screen's save writes it with no logo or signatures uploaded (a one-byte array each).
INSERT INTO "tblAgencyImage" ("AgencyID", "ImageType", "Signature1Type", "Signature2Type", "Image", "Signature1", "Signature2")
VALUES (1, 'application/octet-stream', 'application/octet-stream', 'application/octet-stream', '\x00', '\x00', '\x00');
INSERT INTO "tlkpDivision" ("DivisionID", "Division", "DivisionCode", "ReferenceNumberRequired", "Inactive") VALUES (1, 'Main', 'MAIN', false, false);
INSERT INTO "tlkpGroup" ("GroupID", "GroupName", "DisplayLicenseExpirationNotice") VALUES (1, 'Administrator', true);

INSERT INTO "tlkpUser" ("UserID", "FirstName", "LastName", "Logon", "PasswordDate", "PasswordExpirationDays", "ForcePasswordChange",
    "LoggedIn", "WLLoggedIn", "DivisionAdmin", "CELDivisionID", "CELDivisionAdmin", "Inactive", "GroupID", "DivisionID")
VALUES (1, 'System', 'Administrator', 'admin', current_date, 0, false, false, false, true, 0, false, false, 1, 1);
INSERT INTO "tlnkUserDivision" ("UserDivisionID", "UserID", "DivisionID") VALUES (1, 1, 1);

-- Membership: the application id is the one stubs/Membership derives from the application name "/".
INSERT INTO "aspnet_Users" ("ApplicationId", "UserId", "UserName", "LoweredUserName", "IsAnonymous", "LastActivityDate")
VALUES ('76cd6666-69f9-4656-9e7b-e39d750cc7d9', 'c4a8e3f2-5b1d-4e6a-9f7c-2d8b0a1e3c51', 'admin', 'admin', false, localtimestamp);
INSERT INTO "aspnet_Membership" ("ApplicationId", "UserId", "Password", "PasswordFormat", "PasswordSalt", "IsApproved", "IsLockedOut",
    "CreateDate", "LastLoginDate", "LastPasswordChangedDate", "LastLockoutDate", "FailedPasswordAttemptCount",
    "FailedPasswordAttemptWindowStart", "FailedPasswordAnswerAttemptCount", "FailedPasswordAnswerAttemptWindowStart")
VALUES ('76cd6666-69f9-4656-9e7b-e39d750cc7d9', 'c4a8e3f2-5b1d-4e6a-9f7c-2d8b0a1e3c51', 'CareAdmin1', 0, '', true, false,
    localtimestamp, localtimestamp, localtimestamp, '1754-01-01', 0, '1754-01-01', 0, '1754-01-01');
INSERT INTO "aspnet_Roles" ("ApplicationId", "RoleId", "RoleName", "LoweredRoleName")
VALUES ('76cd6666-69f9-4656-9e7b-e39d750cc7d9', '0b6f2d4e-8a3c-4f1b-b7e5-6c9d2a4f8e10', 'Administrator', 'administrator'),
-- The role that the Security area's new user (Security/Group NewUser) joins besides its group's.
       ('76cd6666-69f9-4656-9e7b-e39d750cc7d9', '5d2e7a91-3c4b-4f8e-a6d1-9b0c8e2f7a43', 'Default', 'default');
INSERT INTO "aspnet_UsersInRoles" ("UserId", "RoleId") VALUES ('c4a8e3f2-5b1d-4e6a-9f7c-2d8b0a1e3c51', '0b6f2d4e-8a3c-4f1b-b7e5-6c9d2a4f8e10');

-- Version, Patch and HotFix equal the site's appSettings Version, Patch and Hotfix.
INSERT INTO "tblSystemSetup" ("Field", "Value") VALUES
    ('Version', '8.0'), ('Patch', '0'), ('HotFix', '0'), ('LicenseNo', '00002-00000000000-DGI-0');
-- The document languages that the family's case information offers (codes 00 and 01, CAREDataRepository.NativeLanguages);
-- the notices take 56 for Spanish (FamilyNOAController).
INSERT INTO "tlkpNativeLanguage" ("NativeLanguageID", "NativeLanguage", "NativeLanguageCode") VALUES (1, 'English', '00'), (56, 'Spanish', '01');

INSERT INTO "tlkpOption" ("OptionID", "OptionName", "OptionValue") VALUES
    (1, 'ApplicationTitle', 'CARE'), (2, 'EnableStrongPasswords', 'False'), (3, 'SaveDataNotification', '0'),
    (4, 'PasswordExpirationDays', '0'), (5, 'ProjectionStart', '07/01/2026'), (6, 'ProjectionStop', '06/30/2027'),
    (7, 'RequireReviewDate', '0'), (8, 'OverridePacketDueDate', 'False');

INSERT INTO "tlkpUserPreferenceCategory" ("UserPreferenceCategoryID", "UserPreferenceCategoryName") VALUES
    (1, 'Dashboard_Family_Search_Options'), (2, 'Dashboard_Child_Search_Options'), (3, 'Dashboard_Provider_Search_Options'),
    (4, 'Report_Favorites');

INSERT INTO "tlkpObjectType" ("ObjectTypeID", "ObjectType") VALUES (1, 'Form'), (2, 'Report'), (3, 'Menu');

-- The security objects the code names; a report carries the report menu's name as its alias.
INSERT INTO "tlkpObject" ("ObjectID", "ObjectName", "ObjectAlias", "ObjectTypeID", "CARENETObjectName") VALUES
    (1, 'Family9600SignatureQueueForm', 'Family9600SignatureQueueForm', 1, 'Family9600SignatureQueueForm'),
    (2, '1099MISCReport', '1099 MISC', 2, '1099MISCReport'),
    (3, '1099NECReport', '1099 NEC', 2, '1099NECReport'),
    (4, '8501LockQueueForm', '8501LockQueueForm', 1, '8501LockQueueForm'),
    (5, '8501QueueForm', '8501QueueForm', 1, '8501QueueForm'),
    (6, 'ACF700Report', 'ACF-700', 2, 'ACF700Report'),
    (7, 'ADAComplianceReport', 'ADA Compliance Report', 2, 'ADAComplianceReport'),
    (8, 'ARAgingReport', 'Family Fee Aging', 2, 'ARAgingReport'),
    (9, 'ARTransactionReport', 'Family Fee Transaction', 2, 'ARTransactionReport'),
    (10, 'AccrualSummaryReport', 'Accrual Summary', 2, 'AccrualSummaryReport'),
    (11, 'AgencyForm', 'AgencyForm', 1, 'AgencyForm'),
    (12, 'AllDivisionsForm', 'AllDivisionsForm', 1, 'AllDivisionsForm'),
    (13, 'AnnualImmunizationReport', 'Annual Immunization', 2, 'AnnualImmunizationReport'),
    (14, 'AttendanceBreakdownReport', 'Attendance Breakdown Report', 2, 'AttendanceBreakdownReport'),
    (15, 'AttendanceEnrollmentReport', 'Attendance and Enrollment', 2, 'AttendanceEnrollmentReport'),
    (16, 'AttendanceEntryForm', 'AttendanceEntryForm', 1, 'AttendanceEntryForm'),
    (17, 'AttendanceEntryForm_ChildListing', 'AttendanceEntryForm_ChildListing', 1, 'AttendanceEntryForm_ChildListing'),
    (18, 'AttendanceEntryForm_Daily', 'AttendanceEntryForm_Daily', 1, 'AttendanceEntryForm_Daily'),
    (19, 'AttendanceEntryForm_MonthAndClassroom', 'AttendanceEntryForm_MonthAndClassroom', 1, 'AttendanceEntryForm_MonthAndClassroom'),
    (20, 'AttendanceExceptionReport', 'Attendance Exception', 2, 'AttendanceExceptionReport'),
    (21, 'AttendanceHistoryForm', 'AttendanceHistoryForm', 1, 'AttendanceHistoryForm'),
    (22, 'AttendanceHistoryForm_Daily', 'AttendanceHistoryForm_Daily', 1, 'AttendanceHistoryForm_Daily'),
    (23, 'AttendanceHistoryForm_daily', 'AttendanceHistoryForm_daily', 1, 'AttendanceHistoryForm_daily'),
    (24, 'AttendanceHoursByMonthReport', 'Attendance Hours By Month', 2, 'AttendanceHoursByMonthReport'),
    (25, 'AttendanceSheetBatchReport', 'Attendance Sheet Batch', 2, 'AttendanceSheetBatchReport'),
    (26, 'AttendanceSheetReport', 'Attendance Sheets', 2, 'AttendanceSheetReport'),
    (27, 'AttendanceSheetStatusForm', 'AttendanceSheetStatusForm', 1, 'AttendanceSheetStatusForm'),
    (28, 'AttendanceSheetStatusReport', 'Attendance Sheet Status', 2, 'AttendanceSheetStatusReport'),
    (29, 'AttendanceSheetTextReport', 'AttendanceSheetTextReport', 2, 'AttendanceSheetTextReport'),
    (30, 'AttendanceSheet_GenerateHistoryReport', 'AttendanceSheet_GenerateHistoryReport', 2, 'AttendanceSheet_GenerateHistoryReport'),
    (31, 'AttendanceSummaryReport', 'Attendance Summary', 2, 'AttendanceSummaryReport'),
    (32, 'AttendanceTrackingMenu', 'AttendanceTrackingMenu', 3, 'AttendanceTrackingMenu'),
    (33, 'AuditLogReport', 'Audit Log', 2, 'AuditLogReport'),
    (34, 'AverageDailyAttendanceReport', 'Average Daily Attendance', 2, 'AverageDailyAttendanceReport'),
    (35, 'BirthDate', 'BirthDate', 1, 'BirthDate'),
    (36, 'CCB18Report', 'CCB 18', 2, 'CCB18Report'),
    (37, 'CD9400Report', 'CD-9400', 2, 'CD9400Report'),
    (38, 'CD9608BReport', 'CD-9608B', 2, 'CD9608BReport'),
    (39, 'CD9608Report', 'CD-9608', 2, 'CD9608Report'),
    (40, 'CDD801AReport', 'CDD-801A', 2, 'CDD801AReport'),
    (41, 'CDD801BReport', 'CDD-801B', 2, 'CDD801BReport'),
    (42, 'CW115Report', 'CW-115', 2, 'CW115Report'),
    (43, 'CalWORKsCaseloadReport', 'CalWORKs Caseload', 2, 'CalWORKsCaseloadReport'),
    (44, 'CalWORKsExpirationReport', 'CalWORKs Expiration', 2, 'CalWORKsExpirationReport'),
    (45, 'CaseloadReport', 'Caseload', 2, 'CaseloadReport'),
    (46, 'CashReceiptEntryForm', 'CashReceiptEntryForm', 1, 'CashReceiptEntryForm'),
    (47, 'CertificateReport', 'Certificate', 2, 'CertificateReport'),
    (48, 'CertificateStatusReport', 'Certificate Status', 2, 'CertificateStatusReport'),
    (49, 'CertificateTextReport', 'CertificateTextReport', 2, 'CertificateTextReport'),
    (50, 'CheckRegisterForm', 'CheckRegisterForm', 1, 'CheckRegisterForm'),
    (51, 'CheckRegisterReport', 'Check Register', 2, 'CheckRegisterReport'),
    (52, 'ChildAbsenceForm', 'ChildAbsenceForm', 1, 'ChildAbsenceForm'),
    (53, 'ChildAbsenceReport', 'Child Absence', 2, 'ChildAbsenceReport'),
    (54, 'ChildAgingReport', 'Child Aging', 2, 'ChildAgingReport'),
    (55, 'ChildAndAdultCareFoodProgramReport', 'Child and Adult Care Food Program', 2, 'ChildAndAdultCareFoodProgramReport'),
    (56, 'ChildEmergencyContactForm', 'ChildEmergencyContactForm', 1, 'ChildEmergencyContactForm'),
    (57, 'ChildEmergencyContactInfoForm', 'ChildEmergencyContactInfoForm', 1, 'ChildEmergencyContactInfoForm'),
    (58, 'ChildFixedPaymentForm', 'ChildFixedPaymentForm', 1, 'ChildFixedPaymentForm'),
    (59, 'ChildForm', 'ChildForm', 1, 'ChildForm'),
    (60, 'ChildImmunizationForm', 'ChildImmunizationForm', 1, 'ChildImmunizationForm'),
    (61, 'ChildLOAForm', 'ChildLOAForm', 1, 'ChildLOAForm'),
    (62, 'ChildNoCareReasonForm', 'ChildNoCareReasonForm', 1, 'ChildNoCareReasonForm'),
    (63, 'ChildProgramForm', 'ChildProgramForm', 1, 'ChildProgramForm'),
    (64, 'ChildProgramsForm', 'ChildProgramsForm', 1, 'ChildProgramsForm'),
    (65, 'ChildSchool', 'ChildSchool', 1, 'ChildSchool'),
    (66, 'ChildSchoolDatesForm', 'ChildSchoolDatesForm', 1, 'ChildSchoolDatesForm'),
    (67, 'ChildStatusForm', 'ChildStatusForm', 1, 'ChildStatusForm'),
    (68, 'ChildTransferForm', 'ChildTransferForm', 1, 'ChildTransferForm'),
    (69, 'Child_subCD9608Form', 'Child_subCD9608Form', 1, 'Child_subCD9608Form'),
    (70, 'Child_subRaceForm', 'Child_subRaceForm', 1, 'Child_subRaceForm'),
    (71, 'Child_subSpecialNeedsForm', 'Child_subSpecialNeedsForm', 1, 'Child_subSpecialNeedsForm'),
    (72, 'ClassroomForm', 'ClassroomForm', 1, 'ClassroomForm'),
    (73, 'ClearPPQLockForm', 'ClearPPQLockForm', 1, 'ClearPPQLockForm'),
    (74, 'ComplianceReport', 'Compliance', 2, 'ComplianceReport'),
    (75, 'ComplianceTaskBatchForm', 'ComplianceTaskBatchForm', 1, 'ComplianceTaskBatchForm'),
    (76, 'ConsecutiveAbsenceReport', 'Consecutive Absence Report', 2, 'ConsecutiveAbsenceReport'),
    (77, 'ConsentForEmergencyMedicalTreatmentReport', 'Consent for Emergency Medical Treatment', 2, 'ConsentForEmergencyMedicalTreatmentReport'),
    (78, 'ContractingDataReport', 'ContractingDataReport', 2, 'ContractingDataReport'),
    (79, 'DemographicDataExportReport', 'Demographic Data Export', 2, 'DemographicDataExportReport'),
    (80, 'EnhancedReferralListingReport', 'Enhanced Referral Listing', 2, 'EnhancedReferralListingReport'),
    (81, 'EnrollmentActivityReport', 'Enrollment Activity', 2, 'EnrollmentActivityReport'),
    (82, 'EnrollmentAttendanceRegisterReport', 'Enrollment and Attendance Register', 2, 'EnrollmentAttendanceRegisterReport'),
    (83, 'EveningWeekendSchedulesReport', 'Evening/Weekend Schedules', 2, 'EveningWeekendSchedulesReport'),
    (84, 'FENVARIO8501DORTANORReport', 'FENVARIO 8501 DORTANOR', 2, 'FENVARIO8501DORTANORReport'),
    (85, 'FENVARIO8501Report', 'CDNFS 8501', 2, 'FENVARIO8501Report'),
    (86, 'FENVARIO8501ReportLockFields', 'FENVARIO8501ReportLockFields', 1, 'FENVARIO8501ReportLockFields'),
    (87, 'FENVARIO9500APReport', 'FENVARIO 9500-AP', 2, 'FENVARIO9500APReport'),
    (88, 'FENVARIO9500AttendanceReport', 'FENVARIO 9500 Attendance', 2, 'FENVARIO9500AttendanceReport'),
    (89, 'FENVARIO9500DORTANORReport', 'FENVARIO 9500 DORTANOR', 2, 'FENVARIO9500DORTANORReport'),
    (90, 'FENVARIO9516DReport', 'FENVARIO 9516-D', 2, 'FENVARIO9516DReport'),
    (91, 'Family9600QueueForm', 'Family9600QueueForm', 1, 'Family9600QueueForm'),
    (92, 'FamilyATSLoginForm', 'FamilyATSLoginForm', 1, 'FamilyATSLoginForm'),
    (93, 'FamilyCaseNumberForm', 'FamilyCaseNumberForm', 1, 'FamilyCaseNumberForm'),
    (94, 'FamilyCommunicationForm', 'FamilyCommunicationForm', 1, 'FamilyCommunicationForm'),
    (95, 'FamilyComplianceForm', 'FamilyComplianceForm', 1, 'FamilyComplianceForm'),
    (96, 'FamilyComplianceTaskForm', 'FamilyComplianceTaskForm', 1, 'FamilyComplianceTaskForm'),
    (97, 'FamilyContactForm', 'FamilyContactForm', 1, 'FamilyContactForm'),
    (98, 'FamilyContactStatusReport', 'Family Contact Status', 2, 'FamilyContactStatusReport'),
    (99, 'FamilyCountReport', 'Family Count', 2, 'FamilyCountReport'),
    (100, 'FamilyDashboardForm', 'FamilyDashboardForm', 1, 'FamilyDashboardForm'),
    (101, 'FamilyDivisionHistoryForm', 'FamilyDivisionHistoryForm', 1, 'FamilyDivisionHistoryForm'),
    (102, 'FamilyDocumentForm', 'FamilyDocumentForm', 1, 'FamilyDocumentForm'),
    (103, 'FamilyEligibilityForm', 'FamilyEligibilityForm', 1, 'FamilyEligibilityForm'),
    (104, 'FamilyEmploymentContacts', 'FamilyEmploymentContacts', 1, 'FamilyEmploymentContacts'),
    (105, 'FamilyEmploymentForm', 'FamilyEmploymentForm', 1, 'FamilyEmploymentForm'),
    (106, 'FamilyFeeActivityStatementReport', 'Family Fee Activity Statement', 2, 'FamilyFeeActivityStatementReport'),
    (107, 'FamilyFeeAdjustmentUtilityForm', 'FamilyFeeAdjustmentUtilityForm', 1, 'FamilyFeeAdjustmentUtilityForm'),
    (108, 'FamilyFeeEntryForm', 'FamilyFeeEntryForm', 1, 'FamilyFeeEntryForm'),
    (109, 'FamilyFeeHistoryForm', 'FamilyFeeHistoryForm', 1, 'FamilyFeeHistoryForm'),
    (110, 'FamilyFeeHistoryReport', 'Family Fee History', 2, 'FamilyFeeHistoryReport'),
    (111, 'FamilyFeeListingReport', 'Family Fee Listing', 2, 'FamilyFeeListingReport'),
    (112, 'FamilyFeeMenu', 'FamilyFeeMenu', 3, 'FamilyFeeMenu'),
    (113, 'FamilyFeeProcessProjectionReport', 'FamilyFeeProcessProjectionReport', 2, 'FamilyFeeProcessProjectionReport'),
    (114, 'FamilyFeeProjectionReport', 'Family Fee Projection', 2, 'FamilyFeeProjectionReport'),
    (115, 'FamilyFeeProjectionResultForm', 'FamilyFeeProjectionResultForm', 1, 'FamilyFeeProjectionResultForm'),
    (116, 'FamilyFeeQueueForm', 'FamilyFeeQueueForm', 1, 'FamilyFeeQueueForm'),
    (117, 'FamilyFeeSummaryByClassroomReport', 'Family Fees (by Classroom)', 2, 'FamilyFeeSummaryByClassroomReport'),
    (118, 'FamilyFeeTaxCertificateReport', 'Family Fee Tax Certificate', 2, 'FamilyFeeTaxCertificateReport'),
    (119, 'FamilyFeeprojectionForm_9600', 'FamilyFeeprojectionForm_9600', 1, 'FamilyFeeprojectionForm_9600'),
    (120, 'FamilyForm', 'FamilyForm', 1, 'FamilyForm'),
    (121, 'FamilyIncomeFeeForm', 'FamilyIncomeFeeForm', 1, 'FamilyIncomeFeeForm'),
    (122, 'FamilyIncomeFeeHistoryForm', 'FamilyIncomeFeeHistoryForm', 1, 'FamilyIncomeFeeHistoryForm'),
    (123, 'FamilyIntakeForm', 'FamilyIntakeForm', 1, 'FamilyIntakeForm'),
    (124, 'FamilyNOAEditForm', 'FamilyNOAEditForm', 1, 'FamilyNOAEditForm'),
    (125, 'FamilyNeedStatusForm', 'FamilyNeedStatusForm', 1, 'FamilyNeedStatusForm'),
    (126, 'FamilyNotesForm', 'FamilyNotesForm', 1, 'FamilyNotesForm'),
    (127, 'FamilyNotesForm_SMS', 'FamilyNotesForm_SMS', 1, 'FamilyNotesForm_SMS'),
    (128, 'FamilyPaymentPlan', 'FamilyPaymentPlan', 1, 'FamilyPaymentPlan'),
    (129, 'FamilyPaymentPlanForm', 'FamilyPaymentPlanForm', 1, 'FamilyPaymentPlanForm'),
    (130, 'FamilyRecertificationReport', 'Family Recertification', 2, 'FamilyRecertificationReport'),
    (131, 'FamilyReport', 'Family', 2, 'FamilyReport'),
    (132, 'FamilyReviewForm', 'FamilyReviewForm', 1, 'FamilyReviewForm'),
    (133, 'FamilySchoolContact', 'FamilySchoolContact', 1, 'FamilySchoolContact'),
    (134, 'FamilySchoolForm', 'FamilySchoolForm', 1, 'FamilySchoolForm'),
    (135, 'FamilySchoolScheduleForm', 'FamilySchoolScheduleForm', 1, 'FamilySchoolScheduleForm'),
    (136, 'FamilyServiceNeedContacts', 'FamilyServiceNeedContacts', 1, 'FamilyServiceNeedContacts'),
    (137, 'FamilyServiceNeedForm', 'FamilyServiceNeedForm', 1, 'FamilyServiceNeedForm'),
    (138, 'FamilyServiceNeedScheduleForm', 'FamilyServiceNeedScheduleForm', 1, 'FamilyServiceNeedScheduleForm'),
    (139, 'FamilySpecialistForm', 'FamilySpecialistForm', 1, 'FamilySpecialistForm'),
    (140, 'FamilyStatusEntryForm', 'FamilyStatusEntryForm', 1, 'FamilyStatusEntryForm'),
    (141, 'FamilyStatusForm', 'FamilyStatusForm', 1, 'FamilyStatusForm'),
    (142, 'FamilyTANFReport', 'Family TANF', 2, 'FamilyTANFReport'),
    (143, 'Family_subCalWORKsForm', 'Family_subCalWORKsForm', 1, 'Family_subCalWORKsForm'),
    (144, 'FamilyschoolForm', 'FamilyschoolForm', 1, 'FamilyschoolForm'),
    (145, 'FiscalTransferByVoucherExportMonthSummaryReport', 'Fiscal Transfer by Voucher Export Month Summary', 2, 'FiscalTransferByVoucherExportMonthSummaryReport'),
    (146, 'FiscalVoucherExportAndTransferReport', 'Fiscal Voucher Export and Transfer', 2, 'FiscalVoucherExportAndTransferReport'),
    (147, 'FixedPaymentEntryForm', 'FixedPaymentEntryForm', 1, 'FixedPaymentEntryForm'),
    (148, 'FixedPaymentSummaryReport', 'Fixed Payment Summary Report', 2, 'FixedPaymentSummaryReport'),
    (149, 'FoodProgramApplicationReport', 'Food Program Application', 2, 'FoodProgramApplicationReport'),
    (150, 'FoodProgramEligibilityReport', 'Food Program Eligibility', 2, 'FoodProgramEligibilityReport'),
    (151, 'FoodProgramSnackReport', 'Food Program Snack', 2, 'FoodProgramSnackReport'),
    (152, 'FormMenu', 'FormMenu', 3, 'FormMenu'),
    (153, 'HourlyChildCountReport', 'Hourly Child Count', 2, 'HourlyChildCountReport'),
    (154, 'HourlyFTRateReport', 'Hourly FT Rates', 2, 'HourlyFTRateReport'),
    (155, 'ImmunizationRecordReport', 'Immunization Record', 2, 'ImmunizationRecordReport'),
    (156, 'IncomeCalculatorForm', 'IncomeCalculatorForm', 1, 'IncomeCalculatorForm'),
    (157, 'IndependentContractorReport', 'Independent Contractors', 2, 'IndependentContractorReport'),
    (158, 'InitialSheetReport', 'Initial Sheet', 2, 'InitialSheetReport'),
    (159, 'LIC9040Report', 'Child Care Facility Roster', 2, 'LIC9040Report'),
    (160, 'MealChecklistReport', 'Meal Checklist', 2, 'MealChecklistReport'),
    (161, 'MealCountReport', 'Meal Count', 2, 'MealCountReport'),
    (162, 'MonthlyAttendanceBillingReport', 'Monthly Attendance Billing', 2, 'MonthlyAttendanceBillingReport'),
    (163, 'OutstandingInvoicesReport', 'Outstanding Invoices', 2, 'OutstandingInvoicesReport'),
    (164, 'PaymentExportLogReport', 'Payment Export Log', 2, 'PaymentExportLogReport'),
    (165, 'PaymentInvoice_VoucherReport', 'Payment Invoice - Voucher', 2, 'PaymentInvoice_VoucherReport'),
    (166, 'PaymentSummaryReport', 'Payment Summary', 2, 'PaymentSummaryReport'),
    (167, 'PaymentValidationReport', 'Payment Validation', 2, 'PaymentValidationReport'),
    (168, 'PaymentsIntoGEARSReport', 'Payments Into GEARS', 2, 'PaymentsIntoGEARSReport'),
    (169, 'PendingCasesReport', 'Pending Cases', 2, 'PendingCasesReport'),
    (170, 'PersonalRightsReport', 'Personal Rights', 2, 'PersonalRightsReport'),
    (171, 'PrimaryDOB', 'PrimaryDOB', 1, 'PrimaryDOB'),
    (172, 'ProcessProjectionReport', 'ProcessProjectionReport', 2, 'ProcessProjectionReport'),
    (173, 'ProgramTransferForm', 'ProgramTransferForm', 1, 'ProgramTransferForm'),
    (174, 'ProjectionReport', 'Projection', 2, 'ProjectionReport'),
    (175, 'ProjectionSummaryReport', 'Projection Summary', 2, 'ProjectionSummaryReport'),
    (176, 'ProviderAPID', 'ProviderAPID', 1, 'ProviderAPID'),
    (177, 'ProviderATSLoginForm', 'ProviderATSLoginForm', 1, 'ProviderATSLoginForm'),
    (178, 'ProviderBankDataForm', 'ProviderBankDataForm', 1, 'ProviderBankDataForm'),
    (179, 'ProviderCommunicationForm', 'ProviderCommunicationForm', 1, 'ProviderCommunicationForm'),
    (180, 'ProviderComplianceForm', 'ProviderComplianceForm', 1, 'ProviderComplianceForm'),
    (181, 'ProviderComplianceTaskForm', 'ProviderComplianceTaskForm', 1, 'ProviderComplianceTaskForm'),
    (182, 'ProviderContactForm', 'ProviderContactForm', 1, 'ProviderContactForm'),
    (183, 'ProviderCountReport', 'Provider Count', 2, 'ProviderCountReport'),
    (184, 'ProviderDirectDepositNotificationForm', 'ProviderDirectDepositNotificationForm', 1, 'ProviderDirectDepositNotificationForm'),
    (185, 'ProviderDocumentForm', 'ProviderDocumentForm', 1, 'ProviderDocumentForm'),
    (186, 'ProviderForm', 'ProviderForm', 1, 'ProviderForm'),
    (187, 'ProviderGarnishmentForm', 'ProviderGarnishmentForm', 1, 'ProviderGarnishmentForm'),
    (188, 'ProviderInformationForm', 'ProviderInformationForm', 1, 'ProviderInformationForm'),
    (189, 'ProviderListingByProgramReport', 'Provider Listing by Program', 2, 'ProviderListingByProgramReport'),
    (190, 'ProviderLogForm', 'Provider Non-Operational Days Report', 2, 'ProviderLogForm'),
    (191, 'ProviderNOAReport', 'Provider NOA', 2, 'ProviderNOAReport'),
    (192, 'ProviderPaymentAlertsForm', 'ProviderPaymentAlertsForm', 1, 'ProviderPaymentAlertsForm'),
    (193, 'ProviderPaymentEditForm', 'ProviderPaymentEditForm', 1, 'ProviderPaymentEditForm'),
    (194, 'ProviderPaymentEntryCriteriaForm', 'ProviderPaymentEntryCriteriaForm', 1, 'ProviderPaymentEntryCriteriaForm'),
    (195, 'ProviderPaymentEntryForm', 'ProviderPaymentEntryForm', 1, 'ProviderPaymentEntryForm'),
    (196, 'ProviderPaymentEntry_DuplicateSubmissionForm', 'ProviderPaymentEntry_DuplicateSubmissionForm', 1, 'ProviderPaymentEntry_DuplicateSubmissionForm'),
    (197, 'ProviderPaymentEntry_MultipleForm', 'ProviderPaymentEntry_MultipleForm', 1, 'ProviderPaymentEntry_MultipleForm'),
    (198, 'ProviderPaymentEntry_OnHoldProviderPaymentForm', 'ProviderPaymentEntry_OnHoldProviderPaymentForm', 1, 'ProviderPaymentEntry_OnHoldProviderPaymentForm'),
    (199, 'ProviderPaymentMenu', 'ProviderPaymentMenu', 3, 'ProviderPaymentMenu'),
    (200, 'ProviderPaymentQueueForm', 'ProviderPaymentQueueForm', 1, 'ProviderPaymentQueueForm'),
    (201, 'ProviderPaymentQueueForm_FixedPayments', 'ProviderPaymentQueueForm_FixedPayments', 1, 'ProviderPaymentQueueForm_FixedPayments'),
    (202, 'ProviderPaymentQueueForm_Lock', 'ProviderPaymentQueueForm_Lock', 1, 'ProviderPaymentQueueForm_Lock'),
    (203, 'ProviderPaymentRMRAlerts', 'ProviderPaymentRMRAlerts', 1, 'ProviderPaymentRMRAlerts'),
    (204, 'ProviderPaymentRequestReport', 'Provider Payment Request', 2, 'ProviderPaymentRequestReport'),
    (205, 'ProviderPaymentRequest_GenerateHistoryReport', 'ProviderPaymentRequest_GenerateHistoryReport', 2, 'ProviderPaymentRequest_GenerateHistoryReport'),
    (206, 'ProviderPaymentStatisticalExportReport', 'Provider Payment Statistical Export', 2, 'ProviderPaymentStatisticalExportReport'),
    (207, 'ProviderPaymentWaivedDelinquentFeeForm', 'ProviderPaymentWaivedDelinquentFeeForm', 1, 'ProviderPaymentWaivedDelinquentFeeForm'),
    (208, 'ProviderPaymentWaivedDelinquentFeeReport', 'Provider Payment - Waived/Delinquent Fee', 2, 'ProviderPaymentWaivedDelinquentFeeReport'),
    (209, 'ProviderReport', 'Provider', 2, 'ProviderReport'),
    (210, 'ProviderRequestDocumentationForm', 'ProviderRequestDocumentationForm', 1, 'ProviderRequestDocumentationForm'),
    (211, 'ProviderRequestForDocumentationForm', 'ProviderRequestForDocumentationForm', 1, 'ProviderRequestForDocumentationForm'),
    (212, 'ProviderStatusForm', 'ProviderStatusForm', 1, 'ProviderStatusForm'),
    (213, 'Provider_GAINEditForm', 'Provider_GAINEditForm', 1, 'Provider_GAINEditForm'),
    (214, 'Provider_subNonOperationalDaysForm', 'Provider_subNonOperationalDaysForm', 1, 'Provider_subNonOperationalDaysForm'),
    (215, 'Provider_subProgramsForm', 'Provider_subProgramsForm', 1, 'Provider_subProgramsForm'),
    (216, 'Provider_subRatebookForm', 'Provider_subRatebookForm', 1, 'Provider_subRatebookForm'),
    (217, 'Provider_subTrustlineForm', 'Provider_subTrustlineForm', 1, 'Provider_subTrustlineForm'),
    (218, 'RMRExceptionReport', 'RMR Exception', 2, 'RMRExceptionReport'),
    (219, 'RankReport', 'Rank Data Export', 2, 'RankReport'),
    (220, 'RateBookAgingReport', 'Rate Book Aging', 2, 'RateBookAgingReport'),
    (221, 'RateTypeExceptionReport', 'Rate Type Exception', 2, 'RateTypeExceptionReport'),
    (222, 'ReminderReport', 'Reminders', 2, 'ReminderReport'),
    (223, 'ReportMenu', 'ReportMenu', 3, 'ReportMenu'),
    (224, 'RestrictedRightReport', 'RestrictedRightReport', 2, 'RestrictedRightReport'),
    (225, 'RosterReport', 'Roster', 2, 'RosterReport'),
    (226, 'SMSLogReport', 'SMS Log Report', 2, 'SMSLogReport'),
    (227, 'SSAMonthlyChildCareReport', 'SSA Monthly Child Care Report', 2, 'SSAMonthlyChildCareReport'),
    (228, 'ScheduleComplianceForm', 'ScheduleComplianceForm', 1, 'ScheduleComplianceForm'),
    (229, 'ScheduleComplianceTaskForm', 'ScheduleComplianceTaskForm', 1, 'ScheduleComplianceTaskForm'),
    (230, 'ScheduleEnrollment_ScheduleAutomation', 'ScheduleEnrollment_ScheduleAutomation', 1, 'ScheduleEnrollment_ScheduleAutomation'),
    (231, 'ScheduleFixedFeeForm', 'ScheduleFixedFeeForm', 1, 'ScheduleFixedFeeForm'),
    (232, 'ScheduleForm', 'ScheduleForm', 1, 'ScheduleForm'),
    (233, 'ScheduleInformationForm', 'ScheduleInformationForm', 1, 'ScheduleInformationForm'),
    (234, 'ScheduleNOACertificateForm', 'ScheduleNOACertificateForm', 1, 'ScheduleNOACertificateForm'),
    (235, 'Schedule_subAdmissionAgreementForm', 'Schedule_subAdmissionAgreementForm', 1, 'Schedule_subAdmissionAgreementForm'),
    (236, 'Schedule_subDetailEditForm', 'Schedule_subDetailEditForm', 1, 'Schedule_subDetailEditForm'),
    (237, 'Schedule_subOtherRates', 'Schedule_subOtherRates', 1, 'Schedule_subOtherRates'),
    (238, 'SchoolDistrictForm', 'SchoolDistrictForm', 1, 'SchoolDistrictForm'),
    (239, 'SchoolDistrictVacationForm', 'SchoolDistrictVacationForm', 1, 'SchoolDistrictVacationForm'),
    (240, 'SchoolForm', 'SchoolForm', 1, 'SchoolForm'),
    (241, 'SchoolHoursForm', 'SchoolHoursForm', 1, 'SchoolHoursForm'),
    (242, 'SchoolTrackForm', 'SchoolTrackForm', 1, 'SchoolTrackForm'),
    (243, 'SchoolTrackVacationForm', 'SchoolTrackVacationForm', 1, 'SchoolTrackVacationForm'),
    (244, 'SecondaryDOB', 'SecondaryDOB', 1, 'SecondaryDOB'),
    (245, 'SecurityForm', 'SecurityForm', 1, 'SecurityForm'),
    (246, 'SecurityObjectComparisonReport', 'Security Object Comparison Report', 2, 'SecurityObjectComparisonReport'),
    (247, 'SecurityUserForm', 'SecurityUserForm', 1, 'SecurityUserForm'),
    (248, 'SetupAbsenceTypeForm', 'SetupAbsenceTypeForm', 1, 'SetupAbsenceTypeForm'),
    (249, 'SetupAccountCodeForm', 'SetupAccountCodeForm', 1, 'SetupAccountCodeForm'),
    (250, 'SetupAgeBracketForm', 'SetupAgeBracketForm', 1, 'SetupAgeBracketForm'),
    (251, 'SetupAgeGroupForm', 'SetupAgeGroupForm', 1, 'SetupAgeGroupForm'),
    (252, 'SetupAttendanceSheetStatusForm', 'SetupAttendanceSheetStatusForm', 1, 'SetupAttendanceSheetStatusForm'),
    (253, 'SetupAttendanceSheetStatusGroupForm', 'SetupAttendanceSheetStatusGroupForm', 1, 'SetupAttendanceSheetStatusGroupForm'),
    (254, 'SetupAttendanceSheetStatusGroupProgramForm', 'SetupAttendanceSheetStatusGroupProgramForm', 1, 'SetupAttendanceSheetStatusGroupProgramForm'),
    (255, 'SetupAttendanceSheetTextForm', 'SetupAttendanceSheetTextForm', 1, 'SetupAttendanceSheetTextForm'),
    (256, 'SetupBankAccountForm', 'SetupBankAccountForm', 1, 'SetupBankAccountForm'),
    (257, 'SetupBillingCategoryForm', 'SetupBillingCategoryForm', 1, 'SetupBillingCategoryForm'),
    (258, 'SetupCareTimeForm', 'SetupCareTimeForm', 1, 'SetupCareTimeForm'),
    (259, 'SetupCaseNumberForm', 'SetupCaseNumberForm', 1, 'SetupCaseNumberForm'),
    (260, 'SetupCaseNumberInputMaskForm', 'SetupCaseNumberInputMaskForm', 1, 'SetupCaseNumberInputMaskForm'),
    (261, 'SetupCertificateReportTypeForm', 'SetupCertificateReportTypeForm', 1, 'SetupCertificateReportTypeForm'),
    (262, 'SetupCertificateTextForm', 'SetupCertificateTextForm', 1, 'SetupCertificateTextForm'),
    (263, 'SetupCertificateTypeForm', 'SetupCertificateTypeForm', 1, 'SetupCertificateTypeForm'),
    (264, 'SetupChildStatusForm', 'SetupChildStatusForm', 1, 'SetupChildStatusForm'),
    (265, 'SetupComplianceTaskForm', 'SetupComplianceTaskForm', 1, 'SetupComplianceTaskForm'),
    (266, 'SetupContactTypeForm', 'SetupContactTypeForm', 1, 'SetupContactTypeForm'),
    (267, 'SetupCustomPropertyForm', 'SetupCustomPropertyForm', 1, 'SetupCustomPropertyForm'),
    (268, 'SetupDirectDepositAccountTypeForm', 'SetupDirectDepositAccountTypeForm', 1, 'SetupDirectDepositAccountTypeForm'),
    (269, 'SetupDivisionForm', 'SetupDivisionForm', 1, 'SetupDivisionForm'),
    (270, 'SetupDocumentCategoryForm', 'SetupDocumentCategoryForm', 1, 'SetupDocumentCategoryForm'),
    (271, 'SetupEducationLevelForm', 'SetupEducationLevelForm', 1, 'SetupEducationLevelForm'),
    (272, 'SetupEligibilityForm', 'SetupEligibilityForm', 1, 'SetupEligibilityForm'),
    (273, 'SetupEmployerForm', 'SetupEmployerForm', 1, 'SetupEmployerForm'),
    (274, 'SetupEthnicityForm', 'SetupEthnicityForm', 1, 'SetupEthnicityForm'),
    (275, 'SetupFTCutoffForm', 'SetupFTCutoffForm', 1, 'SetupFTCutoffForm'),
    (276, 'SetupFTCutoffProgramForm', 'SetupFTCutoffProgramForm', 1, 'SetupFTCutoffProgramForm'),
    (277, 'SetupFamilyFeeDescriptionForm', 'SetupFamilyFeeDescriptionForm', 1, 'SetupFamilyFeeDescriptionForm'),
    (278, 'SetupFamilyFeeForm', 'SetupFamilyFeeForm', 1, 'SetupFamilyFeeForm'),
    (279, 'SetupFamilyFeeScheduleForm', 'SetupFamilyFeeScheduleForm', 1, 'SetupFamilyFeeScheduleForm'),
    (280, 'SetupFamilyMemberForm', 'SetupFamilyMemberForm', 1, 'SetupFamilyMemberForm'),
    (281, 'SetupFamilyNOATemplateForm', 'SetupFamilyNOATemplateForm', 1, 'SetupFamilyNOATemplateForm'),
    (282, 'SetupFamilyRequiredDocumentForm', 'SetupFamilyRequiredDocumentForm', 1, 'SetupFamilyRequiredDocumentForm'),
    (283, 'SetupFamilyStatusForm', 'SetupFamilyStatusForm', 1, 'SetupFamilyStatusForm'),
    (284, 'SetupFixedFeeTypeForm', 'SetupFixedFeeTypeForm', 1, 'SetupFixedFeeTypeForm'),
    (285, 'SetupFoodProgramEligibilityForm', 'SetupFoodProgramEligibilityForm', 1, 'SetupFoodProgramEligibilityForm'),
    (286, 'SetupFoodProgramEligibilityStatusForm', 'SetupFoodProgramEligibilityStatusForm', 1, 'SetupFoodProgramEligibilityStatusForm'),
    (287, 'SetupForm', 'SetupForm', 1, 'SetupForm'),
    (288, 'SetupFullTimeCutoffByProgramForm', 'SetupFullTimeCutoffByProgramForm', 1, 'SetupFullTimeCutoffByProgramForm'),
    (289, 'SetupFullTimeCutoffForm', 'SetupFullTimeCutoffForm', 1, 'SetupFullTimeCutoffForm'),
    (290, 'SetupHolidayForm', 'SetupHolidayForm', 1, 'SetupHolidayForm'),
    (291, 'SetupImmunizationForm', 'SetupImmunizationForm', 1, 'SetupImmunizationForm'),
    (292, 'SetupIncomeSourceForm', 'SetupIncomeSourceForm', 1, 'SetupIncomeSourceForm'),
    (293, 'SetupIndustryTypeForm', 'SetupIndustryTypeForm', 1, 'SetupIndustryTypeForm'),
    (294, 'SetupIntakeTransactionTypeForm', 'SetupIntakeTransactionTypeForm', 1, 'SetupIntakeTransactionTypeForm'),
    (295, 'SetupMaritalStatusForm', 'SetupMaritalStatusForm', 1, 'SetupMaritalStatusForm'),
    (296, 'SetupMenu', 'SetupMenu', 3, 'SetupMenu'),
    (297, 'SetupNOACategoryForm', 'SetupNOACategoryForm', 1, 'SetupNOACategoryForm'),
    (298, 'SetupNOATemplateForm', 'SetupNOATemplateForm', 1, 'SetupNOATemplateForm'),
    (299, 'SetupNativeLanguageForm', 'SetupNativeLanguageForm', 1, 'SetupNativeLanguageForm'),
    (300, 'SetupNeedStatusForm', 'SetupNeedStatusForm', 1, 'SetupNeedStatusForm'),
    (301, 'SetupNoCareReasonForm', 'SetupNoCareReasonForm', 1, 'SetupNoCareReasonForm'),
    (302, 'SetupOptionsForm', 'SetupOptionsForm', 1, 'SetupOptionsForm'),
    (303, 'SetupOtherRateDescriptionForm', 'SetupOtherRateDescriptionForm', 1, 'SetupOtherRateDescriptionForm'),
    (304, 'SetupOtherRateTypeForm', 'SetupOtherRateTypeForm', 1, 'SetupOtherRateTypeForm'),
    (305, 'SetupParticipantOtherDocumentsForm', 'SetupParticipantOtherDocumentsForm', 1, 'SetupParticipantOtherDocumentsForm'),
    (306, 'SetupParticipantOtherDocuments_ST110AForm', 'SetupParticipantOtherDocuments_ST110AForm', 1, 'SetupParticipantOtherDocuments_ST110AForm'),
    (307, 'SetupPaymentMethodForm', 'SetupPaymentMethodForm', 1, 'SetupPaymentMethodForm'),
    (308, 'SetupPaymentTypeForm', 'SetupPaymentTypeForm', 1, 'SetupPaymentTypeForm'),
    (309, 'SetupPovertyThresholdForm', 'SetupPovertyThresholdForm', 1, 'SetupPovertyThresholdForm'),
    (310, 'SetupProgramForm', 'SetupProgramForm', 1, 'SetupProgramForm'),
    (311, 'SetupProgramGroupForm', 'SetupProgramGroupForm', 1, 'SetupProgramGroupForm'),
    (312, 'SetupProgramGroupProgramForm', 'SetupProgramGroupProgramForm', 1, 'SetupProgramGroupProgramForm'),
    (313, 'SetupProviderClassificationForm', 'SetupProviderClassificationForm', 1, 'SetupProviderClassificationForm'),
    (314, 'SetupProviderNOATemplateForm', 'SetupProviderNOATemplateForm', 1, 'SetupProviderNOATemplateForm'),
    (315, 'SetupProviderNonOperationalDayTypeForm', 'SetupProviderNonOperationalDayTypeForm', 1, 'SetupProviderNonOperationalDayTypeForm'),
    (316, 'SetupProviderOtherDocumentsForm', 'SetupProviderOtherDocumentsForm', 1, 'SetupProviderOtherDocumentsForm'),
    (317, 'SetupProviderOtherDocuments_ST110AForm', 'SetupProviderOtherDocuments_ST110AForm', 1, 'SetupProviderOtherDocuments_ST110AForm'),
    (318, 'SetupProviderRequiredDocumentForm', 'SetupProviderRequiredDocumentForm', 1, 'SetupProviderRequiredDocumentForm'),
    (319, 'SetupProviderStatusForm', 'SetupProviderStatusForm', 1, 'SetupProviderStatusForm'),
    (320, 'SetupProviderTypeForm', 'SetupProviderTypeForm', 1, 'SetupProviderTypeForm'),
    (321, 'SetupRMRDescriptionForm', 'SetupRMRDescriptionForm', 1, 'SetupRMRDescriptionForm'),
    (322, 'SetupRMRMultiplierForm', 'SetupRMRMultiplierForm', 1, 'SetupRMRMultiplierForm'),
    (323, 'SetupRaceForm', 'SetupRaceForm', 1, 'SetupRaceForm'),
    (324, 'SetupRankForm', 'SetupRankForm', 1, 'SetupRankForm'),
    (325, 'SetupRateBookDetailDescriptionForm', 'SetupRateBookDetailDescriptionForm', 1, 'SetupRateBookDetailDescriptionForm'),
    (326, 'SetupRateBookDetailForm', 'SetupRateBookDetailForm', 1, 'SetupRateBookDetailForm'),
    (327, 'SetupRateBookForm', 'SetupRateBookForm', 1, 'SetupRateBookForm'),
    (328, 'SetupRateTypeForm', 'SetupRateTypeForm', 1, 'SetupRateTypeForm'),
    (329, 'SetupRegionalMarketRateForm', 'SetupRegionalMarketRateForm', 1, 'SetupRegionalMarketRateForm'),
    (330, 'SetupRelationshipForm', 'SetupRelationshipForm', 1, 'SetupRelationshipForm'),
    (331, 'SetupRequiredDocumentForm', 'SetupRequiredDocumentForm', 1, 'SetupRequiredDocumentForm'),
    (332, 'SetupSMSTemplateForm', 'SetupSMSTemplateForm', 1, 'SetupSMSTemplateForm'),
    (333, 'SetupScheduleMemoForm', 'SetupScheduleMemoForm', 1, 'SetupScheduleMemoForm'),
    (334, 'SetupScheduleStatusForm', 'SetupScheduleStatusForm', 1, 'SetupScheduleStatusForm'),
    (335, 'SetupSchoolDistrictForm', 'SetupSchoolDistrictForm', 1, 'SetupSchoolDistrictForm'),
    (336, 'SetupSchoolDistrictVacationForm', 'SetupSchoolDistrictVacationForm', 1, 'SetupSchoolDistrictVacationForm'),
    (337, 'SetupSchoolForm', 'SetupSchoolForm', 1, 'SetupSchoolForm'),
    (338, 'SetupSchoolHoursForm', 'SetupSchoolHoursForm', 1, 'SetupSchoolHoursForm'),
    (339, 'SetupSchoolTrackForm', 'SetupSchoolTrackForm', 1, 'SetupSchoolTrackForm'),
    (340, 'SetupSchoolTrackTemplateForm', 'SetupSchoolTrackTemplateForm', 1, 'SetupSchoolTrackTemplateForm'),
    (341, 'SetupSchoolTrackVacationForm', 'SetupSchoolTrackVacationForm', 1, 'SetupSchoolTrackVacationForm'),
    (342, 'SetupSchoolVacationTrackTemplateForm', 'SetupSchoolVacationTrackTemplateForm', 1, 'SetupSchoolVacationTrackTemplateForm'),
    (343, 'SetupSpecialNeedForm', 'SetupSpecialNeedForm', 1, 'SetupSpecialNeedForm'),
    (344, 'SetupSpecialistForm', 'SetupSpecialistForm', 1, 'SetupSpecialistForm'),
    (345, 'SetupSpecialistUserForm', 'SetupSpecialistUserForm', 1, 'SetupSpecialistUserForm'),
    (346, 'SetupSpecialistWorkerNumberForm', 'SetupSpecialistWorkerNumberForm', 1, 'SetupSpecialistWorkerNumberForm'),
    (347, 'SetupTerminationReasonForm', 'SetupTerminationReasonForm', 1, 'SetupTerminationReasonForm'),
    (348, 'SetupTransactionTypeForm', 'SetupTransactionTypeForm', 1, 'SetupTransactionTypeForm'),
    (349, 'SetupVendorTypeForm', 'SetupVendorTypeForm', 1, 'SetupVendorTypeForm'),
    (350, 'SetupZipCodeGroupZipForm', 'SetupZipCodeGroupZipForm', 1, 'SetupZipCodeGroupZipForm'),
    (351, 'SetupzipcodeGroupForm', 'SetupzipcodeGroupForm', 1, 'SetupzipcodeGroupForm'),
    (352, 'SetupzipcodeGroupzipcodeForm', 'SetupzipcodeGroupzipcodeForm', 1, 'SetupzipcodeGroupzipcodeForm'),
    (353, 'SignInSheetReport', 'Sign In Sheet', 2, 'SignInSheetReport'),
    (354, 'StaffSignInSheetReport', 'Staff Sign In Sheet', 2, 'StaffSignInSheetReport'),
    (355, 'Stage1InvoicingForm', 'Stage1InvoicingForm', 1, 'Stage1InvoicingForm'),
    (356, 'StatusNoteReport', 'Status Notes', 2, 'StatusNoteReport'),
    (357, 'SubsidizedProviderReport', 'Subsidized Provider Report', 2, 'SubsidizedProviderReport'),
    (358, 'TeacherScheduleForm', 'TeacherScheduleForm', 1, 'TeacherScheduleForm'),
    (359, 'TemplateSchoolTrackForm', 'TemplateSchoolTrackForm', 1, 'TemplateSchoolTrackForm'),
    (360, 'TemplateSchoolTrackVacationForm', 'TemplateSchoolTrackVacationForm', 1, 'TemplateSchoolTrackVacationForm'),
    (361, 'TotalHours', 'TotalHours', 1, 'TotalHours'),
    (362, 'TransferSpecialistForm', 'TransferSpecialistForm', 1, 'TransferSpecialistForm'),
    (363, 'TrustlineReport', 'Trustline Results Status', 2, 'TrustlineReport'),
    (364, 'UserRestrictedRightsForm', 'UserRestrictedRightsForm', 1, 'UserRestrictedRightsForm'),
    (365, 'Utilities_ArchiveForm', 'Utilities_ArchiveForm', 1, 'Utilities_ArchiveForm'),
    (366, 'Utilities_UpdateForm', 'Utilities_UpdateForm', 1, 'Utilities_UpdateForm'),
    (367, 'UtilityMenu', 'UtilityMenu', 3, 'UtilityMenu'),
    (368, 'VoidedPaymentReport', 'Voided Payment', 2, 'VoidedPaymentReport'),
    (369, 'VoucherExportFileSummaryReport', 'Voucher Export File Summary', 2, 'VoucherExportFileSummaryReport'),
    (370, 'VoucherHistoryForm', 'VoucherHistoryForm', 1, 'VoucherHistoryForm'),
    (371, 'VoucherHistoryForm_FixedPayments', 'VoucherHistoryForm_FixedPayments', 1, 'VoucherHistoryForm_FixedPayments'),
    (372, 'VoucherHistoryReport', 'Voucher History', 2, 'VoucherHistoryReport'),
    (373, 'VoucherHistory_PrintChecksForm', 'VoucherHistory_PrintChecksForm', 1, 'VoucherHistory_PrintChecksForm'),
    (374, 'YTDAccrualReport', 'YTD Accruals', 2, 'YTDAccrualReport'),
    (375, 'providerEnrollmentCountReport', 'Provider Enrollment Count', 2, 'providerEnrollmentCountReport'),
    (376, 'SMSUtilityForm', 'SMSUtilityForm', 1, 'SMSUtilityForm');

-- The security objects that the family case file names for its fields and tabs (FamilyController
-- SubFormSecurity; SSN, birth date and attendance code are saved only where their object grants it; the income/fee
-- record's fee type and schedule fields), and the option
-- that picks where a family's children's programs are read (0: child programs).
INSERT INTO "tlkpObject" ("ObjectID", "ObjectName", "ObjectAlias", "ObjectTypeID", "CARENETObjectName")
SELECT (SELECT max("ObjectID") FROM "tlkpObject") + row_number() OVER (), n, n, 1, n
FROM unnest(ARRAY['PrimaryDOB', 'SecondaryDOB', 'PrimarySSN', 'SecondarySSN', 'PrimaryAttendanceCode', 'SecondaryAttendanceCode',
                  'FamilyLaserficheDocumentForm', 'FamilyFeeForm', 'frmFamilyIncomeFee_FamilyFeeType', 'frmFamilyIncomeFee_FamilyFeeSchedule']) n
WHERE NOT EXISTS (SELECT 1 FROM "tlkpObject" o WHERE o."CARENETObjectName" = n);
INSERT INTO "tlkpOption" ("OptionID", "OptionName", "OptionValue")
SELECT (SELECT max("OptionID") FROM "tlkpOption") + 1, 'ProgramSource', '0';

-- The security object that the agency voucher summary report names.
INSERT INTO "tlkpObject" ("ObjectID", "ObjectName", "ObjectAlias", "ObjectTypeID", "CARENETObjectName")
SELECT (SELECT max("ObjectID") FROM "tlkpObject") + 1, 'AgencyVoucherSummary', 'Agency Voucher Summary', 2, 'AgencyVoucherSummary'
WHERE NOT EXISTS (SELECT 1 FROM "tlkpObject" o WHERE o."CARENETObjectName" = 'AgencyVoucherSummary');

-- The security object that the family fee payment receipt report names, and the family fee statement's
-- layout (0: the standard statement), which the statement report compares without a default.
INSERT INTO "tlkpOption" ("OptionID", "OptionName", "OptionValue")
SELECT (SELECT max("OptionID") FROM "tlkpOption") + 1, 'FamilyFeeStatement', '0'
WHERE NOT EXISTS (SELECT 1 FROM "tlkpOption" WHERE "OptionName" = 'FamilyFeeStatement');
INSERT INTO "tlkpObject" ("ObjectID", "ObjectName", "ObjectAlias", "ObjectTypeID", "CARENETObjectName")
SELECT (SELECT max("ObjectID") FROM "tlkpObject") + 1, 'FamilyFeePaymentReceipt', 'Family Fee Payment Receipt', 2, 'FamilyFeePaymentReceipt'
WHERE NOT EXISTS (SELECT 1 FROM "tlkpObject" o WHERE o."CARENETObjectName" = 'FamilyFeePaymentReceipt');

-- The security object of the report preview (PreviewReportController checks the report's view right).
INSERT INTO "tlkpObject" ("ObjectID", "ObjectName", "ObjectAlias", "ObjectTypeID", "CARENETObjectName")
SELECT (SELECT max("ObjectID") FROM "tlkpObject") + 1, 'PreviewReport', 'Preview Report', 2, 'PreviewReport'
WHERE NOT EXISTS (SELECT 1 FROM "tlkpObject" o WHERE o."CARENETObjectName" = 'PreviewReport');

-- The other security objects the code looks rights up by (FindObjectRights/FindAllObjectRights): the child's, family
-- employment's, provider's, schedule's, attendance sheet's and program's subforms and fields, the payment queue's voucher
-- date, the reports' "all specialists" rights and the data right by which a user's divisions apply (SecurityValidator
-- .CheckDivisionRights: with it the user's divisions, without it the user's own).
INSERT INTO "tlkpObject" ("ObjectID", "ObjectName", "ObjectAlias", "ObjectTypeID", "CARENETObjectName")
SELECT (SELECT max("ObjectID") FROM "tlkpObject") + row_number() OVER (), n, n, 1, n
FROM unnest(ARRAY['ChildRaceForm', 'Child_subPaymentsForm', 'SSN', 'FamilyEmploymentScheduleForm', 'NewAttendanceSheetIDForm',
                  'ProviderLaserficheDocumentForm', 'ProviderLogNotesForm_SMS', 'ProviderOnScheduleForm', 'ProviderRMRForm',
                  'ProviderTaxID', 'ScheduleClassroomForm', 'ScheduleCopyForm', 'ScheduleRates', 'Schedule_subInvoiceForm',
                  'SetupProgramForm_ExtraFields', 'ProviderPaymentQueueVoucherDateForm', 'CaseloadReport_AllowAllSpecialists',
                  'FamilyReport_AllowAllSpecialists', 'FamilyRecertificationReport_AllowAllSpecialists', 'DATA All Divisions']) n
WHERE NOT EXISTS (SELECT 1 FROM "tlkpObject" o WHERE o."CARENETObjectName" = n);

INSERT INTO "tlnkSecurity" ("SecurityID", "GroupID", "ObjectID", "CanView", "CanAdd", "CanEdit", "CanDelete")
SELECT "ObjectID", 1, "ObjectID", true, true, true, true FROM "tlkpObject";

-- Identity columns go on after the rows given here.
DO $$
DECLARE c record;
BEGIN
    FOR c IN SELECT table_name, column_name, pg_get_serial_sequence(format('%I', table_name), column_name) AS seq
             FROM information_schema.columns
             WHERE table_schema = current_schema() AND (is_identity = 'YES' OR column_default LIKE 'nextval%') LOOP
        EXECUTE format('SELECT setval(%L, coalesce(max(%I), 0) + 1, false) FROM %I', c.seq, c.column_name, c.table_name);
    END LOOP;
END
$$;

-- The schedule screens list the family fee descriptions after their own "Private/Full Fee",
-- keyed 1 (ScheduleController.Show, Enrollment): the descriptions are numbered from 2.
SELECT setval(pg_get_serial_sequence('"tblFamilyFeeDescription"', 'FamilyFeeDescriptionID'),
              greatest(2, (SELECT coalesce(max("FamilyFeeDescriptionID"), 0) + 1 FROM "tblFamilyFeeDescription")), false);

-- The form control properties the child screens read (ChildController reads
-- frmChild.Dec2Age's Visible property to decide whether the fiscal-year age shows; hidden here).
INSERT INTO "tlkpProperty" ("PropertyType", "PropertyName", "PropertyAlias")
    SELECT 1, 'Visible', 'Visible' WHERE NOT EXISTS (SELECT 1 FROM "tlkpProperty" WHERE "PropertyName" = 'Visible');
INSERT INTO "tlkpObject" ("ObjectTypeID", "ObjectName", "ObjectAlias", "CARENETObjectName")
    SELECT 1, 'frmChild', 'Child', 'frmChild' WHERE NOT EXISTS (SELECT 1 FROM "tlkpObject" WHERE "ObjectName" = 'frmChild');
INSERT INTO "tlkpObjectControl" ("ObjectID", "ControlName", "ControlAlias", "CARENETControlName")
    SELECT o."ObjectID", 'Dec2Age', 'Age as of fiscal year', 'Dec2Age' FROM "tlkpObject" o WHERE o."ObjectName" = 'frmChild'
      AND NOT EXISTS (SELECT 1 FROM "tlkpObjectControl" c WHERE c."ObjectID" = o."ObjectID" AND c."CARENETControlName" = 'Dec2Age');
INSERT INTO "tlnkObjectControlProperty" ("ObjectControlID", "PropertyID", "Value", "SysLock")
    SELECT c."ObjectControlID", p."PropertyID", 'False', false FROM "tlkpObjectControl" c JOIN "tlkpObject" o ON o."ObjectID" = c."ObjectID", "tlkpProperty" p
    WHERE o."ObjectName" = 'frmChild' AND c."CARENETControlName" = 'Dec2Age' AND p."PropertyName" = 'Visible'
      AND NOT EXISTS (SELECT 1 FROM "tlnkObjectControlProperty" x WHERE x."ObjectControlID" = c."ObjectControlID" AND x."PropertyID" = p."PropertyID");
-- System options that the child, provider and schedule screens read without a default (0: off).
INSERT INTO "tlkpOption" ("OptionName", "OptionValue")
    SELECT v.n, v.v FROM (VALUES
        ('RequireChildRace', '0'), ('RequireChildSpecialNeed', '0'), ('RequireChildSchool', '0'),
        ('RequireChildSchoolAge', '0'), ('ReqChildEnrollDateAfterFamilyFirstSrvDate', '0'),
        ('MissingChildEnrolledDate', '0'), ('InactiveProviderValidation', '0'), ('IgnoreRateBookRateType', '0'),
        ('RMROverride', '0'), ('PreventChangesPostPaymentSubmit', '0'), ('PreventCopySchedule', '0'),
        ('GenerateNewProgramNOA', '0'), ('GenerateChangeProgramNOA', '0'), ('GenerateNewScheduleNOA', '0'),
        ('ValidateScheduleWithProviderHours', '0'), ('ValidateScheduleWithFamilyNeed', '0'),
        ('ValidateScheduleTimeOverlap', '0'), ('SyncScheduleRateBook', '0'), ('SetSpecialNeedsRMRCheckBoxes', '0'),
        ('DefaultSpecialNeedsRMRCheckBox', '0'), ('ScheduleGAINNumber', '0'),
        ('ScheduleChangeFamilyFeeNotification', '0'), ('ScheduleCopyCurrentDate', '0'),
        ('RequireScheduleWithinCertificationDates', '0'), ('AllowChildTermGreaterThanCertStop', '0'),
        ('AllowDupChildSSN', '0'), ('AutoUpdateEveningWeekend', '0'),
        ('AllowModificationToDailyAndWeeklyTotalHours', '0'), ('DefaultCaseNumber', '0'),
        ('ChildGetsFamilyCaseNumber', '0'), ('MaximumUnexcusedDays', '0'), ('MaximumBestInterestDays', '0'),
        ('LimitationOnPaymentWhenChildExceedsBIDays', '0'), ('DatePacketGiven', '0'),
        ('ProviderDisableNotificationOfCopyMainAddress', '0'), ('AllowAPIDDuplicate', '0'),
        ('AllowDupProviderEmail', '0'), ('ProgramSource', '2')) v(n, v)
    WHERE NOT EXISTS (SELECT 1 FROM "tlkpOption" o WHERE o."OptionName" = v.n);
-- System options that the provider payment screens, the voucher export and check printing read without a default
-- (formats: the standard ones; switches off).
INSERT INTO "tlkpOption" ("OptionName", "OptionValue")
    SELECT v.n, v.v FROM (VALUES
        ('VoucherExportFormat', '0'), ('ExportFileSummaryReport', 'False'), ('DirectDepositExportFormat', '1'),
        ('EnableDirectDepositExport', 'False'), ('CheckFormat', '1'), ('CheckStubFormat', '0'), ('PrintCheckNumber', '1'),
        ('TimeSheetPreventExcessOfMonthlyRMR', '0'), ('IgnoreEveningWeekend', '0'), ('PreVoucherReportFormat', '0'),
        ('VoucherReportFormat', '0'), ('ApplyProviderPaymentQueueFilter', 'False')) v(n, v)
    WHERE NOT EXISTS (SELECT 1 FROM "tlkpOption" o WHERE o."OptionName" = v.n);
-- The payment types that the schedule code names by code: 01 regular, 02 vacation.
INSERT INTO "tlkpPaymentType" ("PaymentType", "PaymentTypeCode", "ShowTSE")
    SELECT v.n, v.c, true FROM (VALUES ('Regular', '01'), ('Vacation', '02')) v(n, c)
    WHERE NOT EXISTS (SELECT 1 FROM "tlkpPaymentType" t WHERE t."PaymentTypeCode" = v.c);
-- The document category that the 9600 report files its signed report under (MELRATIA9600ReportController: code 96).
INSERT INTO "tlkpDocumentCategory" ("DocumentCategory", "DocumentCategoryCode")
    SELECT '9600 Report', '96' WHERE NOT EXISTS (SELECT 1 FROM "tlkpDocumentCategory" WHERE "DocumentCategoryCode" = '96');
-- The payment type that the waived/delinquent fee form takes by its code WF (ProviderPaymentEntryController
-- WaivedDelinquentFee); its own form, so not listed on the payment entry.
INSERT INTO "tlkpPaymentType" ("PaymentType", "PaymentTypeCode", "ShowTSE")
    SELECT 'Waived Fee', 'WF', false WHERE NOT EXISTS (SELECT 1 FROM "tlkpPaymentType" WHERE "PaymentTypeCode" = 'WF');
-- The payment type that family fee lines take by its code 05 (FamilyFeeEntry, FamilyFeeQueue, FamilyFeeHistory and
-- FamilyFeeAdjustment repositories); a family's fee, so not listed on the provider payment entry.
INSERT INTO "tlkpPaymentType" ("PaymentType", "PaymentTypeCode", "ShowTSE")
    SELECT 'Family Fee', '05', false WHERE NOT EXISTS (SELECT 1 FROM "tlkpPaymentType" WHERE "PaymentTypeCode" = '05');
-- The relationship that the child's emergency contacts give the family's parents (code 01).
INSERT INTO "tlkpRelationship" ("Relationship", "RelationshipCode")
    SELECT 'Parent', '01' WHERE NOT EXISTS (SELECT 1 FROM "tlkpRelationship" WHERE "RelationshipCode" = '01');
-- The system options that the pre-voucher, nine data elements and 9600 reports read without a default
-- (the standard formats; switches off).
INSERT INTO "tlkpOption" ("OptionName", "OptionValue")
    SELECT v.n, v.v FROM (VALUES ('PreVoucherTSReportFormat', '1'), ('PreVoucherErrorReport', 'False'), ('NineDataElementsFormat', '1'),
        ('HideEffectiveDate', 'False'), ('ShowEmploymentNotes', 'False'), ('Enable9600FamilyFeeProjection', '0')) v(n, v)
    WHERE NOT EXISTS (SELECT 1 FROM "tlkpOption" o WHERE o."OptionName" = v.n);
-- The case number input mask switch that the system options screen reads without a default (off: one mask).
INSERT INTO "tlkpOption" ("OptionName", "OptionValue")
    SELECT 'MultipleCaseNumberMask', 'False' WHERE NOT EXISTS (SELECT 1 FROM "tlkpOption" o WHERE o."OptionName" = 'MultipleCaseNumberMask');
-- The family notice of action's layout options, read without a default (ZENROVEX 10: the default layout,
-- whose action forms the notice screen has; the others their standard ones; fee projections off), and the NOA screen's "print first page only" default
-- (frmFamilyNOAEdit.PrintFirstPageOnly's DefaultValue, off) that the NOA report reads.
INSERT INTO "tlkpOption" ("OptionName", "OptionValue")
    SELECT v.n, v.v FROM (VALUES ('FamilyNOAFormatZENROVEX', '10'), ('FamilyNOAFormatZALDEMEX', '0'), ('FamilyNOAFormatDALLAFEN', '0'),
        ('RequestForDocumentationFormat', '0'), ('EnableNOAFamilyFeeProjection', '0'), ('EnableCDSSNOAFamilyFeeProjection', '0'),
        ('FamilyNOADefaultNOAType', '1')) v(n, v)
    WHERE NOT EXISTS (SELECT 1 FROM "tlkpOption" o WHERE o."OptionName" = v.n);
-- DefaultValue is property 5: the custom properties screen (Create/Update) reads property 5's value from the editor of its control.
INSERT INTO "tlkpProperty" ("PropertyID", "PropertyType", "PropertyName", "PropertyAlias")
    SELECT 5, 1, 'DefaultValue', 'DefaultValue' WHERE NOT EXISTS (SELECT 1 FROM "tlkpProperty" WHERE "PropertyName" = 'DefaultValue');
INSERT INTO "tlkpObject" ("ObjectTypeID", "ObjectName", "ObjectAlias", "CARENETObjectName")
    SELECT 1, 'frmFamilyNOAEdit', 'Family NOA', 'frmFamilyNOAEdit' WHERE NOT EXISTS (SELECT 1 FROM "tlkpObject" WHERE "ObjectName" = 'frmFamilyNOAEdit');
INSERT INTO "tlkpObjectControl" ("ObjectID", "ControlName", "ControlAlias", "CARENETControlName")
    SELECT o."ObjectID", 'PrintFirstPageOnly', 'Print first page only', 'PrintFirstPageOnly' FROM "tlkpObject" o WHERE o."ObjectName" = 'frmFamilyNOAEdit'
      AND NOT EXISTS (SELECT 1 FROM "tlkpObjectControl" c WHERE c."ObjectID" = o."ObjectID" AND c."CARENETControlName" = 'PrintFirstPageOnly');
INSERT INTO "tlnkObjectControlProperty" ("ObjectControlID", "PropertyID", "Value", "SysLock")
    SELECT c."ObjectControlID", p."PropertyID", 'False', false FROM "tlkpObjectControl" c JOIN "tlkpObject" o ON o."ObjectID" = c."ObjectID", "tlkpProperty" p
    WHERE o."ObjectName" = 'frmFamilyNOAEdit' AND c."CARENETControlName" = 'PrintFirstPageOnly' AND p."PropertyName" = 'DefaultValue'
      AND NOT EXISTS (SELECT 1 FROM "tlnkObjectControlProperty" x WHERE x."ObjectControlID" = c."ObjectControlID" AND x."PropertyID" = p."PropertyID");
-- The certificate layout option that the family certificate reads without a default (1: the standard layout).
INSERT INTO "tlkpOption" ("OptionName", "OptionValue")
    SELECT 'CertificateFormat', '1' WHERE NOT EXISTS (SELECT 1 FROM "tlkpOption" o WHERE o."OptionName" = 'CertificateFormat');
-- The other system options that the code reads (GetSystemOption in CAREData and CAREWeb, the report classes'
-- parameters, the SQL functions), each with the value its readers take when it is unset (switches off, the standard
-- formats, no limits, no dates), so that the options screen, which only changes rows that exist, can set them. The family
-- division history is on: its records are made only by a division transfer while it is on.
INSERT INTO "tlkpOption" ("OptionName", "OptionValue")
    SELECT v.n, v.v FROM (VALUES
        ('801ASMI', '85'), ('MaxStateMedianFamilyIncomePercentage', '85'), ('AccountClosingDate', ''), ('ChildAgeAsOfDate', ''),
        ('CertificateBarcode', 'False'), ('CertificateHideScheduleStop', 'False'), ('RateExceedsRMR', 'False'), ('NonZeroCoPay', 'False'),
        ('ReportTitle', '0'), ('ProviderNOAFormat', '1'), ('ProviderNOACertificateProviderAddress', '0'),
        ('AttendancePayExcusedAbsencesExempt', 'False'), ('AttendancePayExcusedAbsencesLicensed', 'False'),
        ('AttendancePayUnexcusedAbsencesExempt', 'False'), ('AttendancePayUnexcusedAbsencesLicensed', 'False'),
        ('DisplayAdjustmentFactors8501Detail', 'False'), ('DisplayAdjustmentFactors9500Detail', 'False'),
        ('FamilyDivisionHistory', 'True'), ('OnlyShowMyCaseLoad', 'False'), ('PreExportErrorReport', 'False'),
        ('SetWaiveFeeForIncomeEntryBasedOnIncomeSource', 'False'), ('TimesheetEntryNullScheduleStartDate', 'False'),
        ('VoucherExportToFile', 'False'), ('DefaultExportFile', ''), ('ATSAdminPassword', ''), ('TimeSheetDueDay', '5'), ('FoodProgramEligibilityAgencyName', ''),
        ('CheckRegisterFormat', '1'), ('FENVARIO8501Format', '1'), ('FENVARIO9500Format', '1'), ('FamilyFeeReceiptFormat', '1'),
        ('ProjectionFormat', '1'), ('ProviderPaymentRequestFormat', '1'), ('ProviderPaymentRequestProviderAddress', '1'),
        ('TimeSheetReportFormat', '11'), ('HourlyChildCountFormat', '0'), ('SignInSheetFormat', '0'), ('MELRATIA9600FamilyAddress', '1'),
        ('TimeSheetFamilyAddress', '1'), ('TimeSheetProviderAddress', '1'), ('TimeSheetEntryFormDefaultControl', 'txtTimeSheetID'),
        ('ChildSearchFormDefaultControl', '1'), ('FamilySearchFormDefaultControl', '1'), ('ProviderSearchFormDefaultControl', '1'),
        ('AllowCertStartGreaterThanFamilyTerm', '0'), ('AllowDupFamilyEmail', '0'), ('AllowFamilyTermGreaterThanCertStop', '0'),
        ('AllowNeedScheduleForAllNeeds', '0'), ('AutofillTimeSheetControlNumber', '0'), ('CopyScheduleMemoTextToHoursTextForNewFamilyNOA', '0'),
        ('DaysPastNOAAppealDate', '0'), ('DaysPastNOAEffectiveDate', '0'), ('DefaultIncomeNOAEffectiveDate', '0'),
        ('DefaultInitialAndRecertOptInIncomeToBlank', '0'), ('DefaultInvoiceDate', '0'), ('DefaultMethodNOA', '0'),
        ('Disable9600Signature', '0'), ('DisableProviderScheduleAlertinPPEntry', '0'), ('DisplayTimeSheetError', '0'),
        ('DocumentCategorySortOrder', '0'), ('EnableAttendanceBasedCalculation', '0'), ('EnableCheckWriting', '0'),
        ('EnableMOTCalculation', '0'), ('EnableVoucherFundingSourceTransfer', '0'), ('FamilyDisableNotificationOfCopyMainAddress', '0'),
        ('FamilyFeeStatementAsOfDefaultToLastTransaction', '0'), ('FamilyIncomeExceedsMaxPercentNotification', '0'),
        ('FamilyIncomeExceedsMaxPercentNotificationRecert', '0'), ('FamilyNOADisplayHoursText', '0'), ('FamilyNOATabFormat', '0'),
        ('FamilyOpenInvoicesOlderThanNotification', '0'), ('FeeHistoryInvoiceLisitngOrder', '0'), ('FixedFeeSortOrder', '0'),
        ('GenerateChangeIncomeNOA', '0'), ('GenerateInitialIncomeAssessmentNOA', '0'), ('InactiveSpecialistValidation', '0'),
        ('IncomeEffectiveDateCurrentDate', '0'), ('IncomeFeeEffectiveDateDays', '0'), ('LimitationOnOnOpDaysWhenExceedMax', '0'),
        ('MaxDaysOldOpenInvoiceDate', '0'), ('MaximumProviderNonOPDays', '0'), ('MonthsAfterCashAidTermDate', '0'),
        ('NewComplianceTaskOnCertificationDateMod', '0'), ('NotifyFamilyCellPhone', '0'), ('NotifyFamilyEmail', '0'),
        ('NotifyIncomeCheckUponNewChild', '0'), ('PPQDuplicateValidation', '0'), ('PaymentsIntoGEARSExport', '0'),
        ('PreventCheckNumberReuse', '0'), ('PrintAddressNOA', '0'), ('PrintAddressNOA_ZALDEMEX', '0'),
        ('RequestForDocumentationGenerateGeneralNote', '0'), ('RequestForDocumentationGenerateReviewDate', '0'),
        ('RequirePrimaryParentNeedStatus', '0'), ('ScheduleAgeBracket', '0'), ('ScheduleMaxHoursPerDay', '0'), ('ScheduleMaxHoursPerWeek', '0'),
        ('TimeSheetEntryDuplicateValidation', '0'), ('TimeSheetScheduleProrationMethod', '0'), ('TimeSheetStatusBatch', '0'),
        ('TimeSheetStatusEntriesPerBatch', '0'), ('UpdateComplianceSpecialist', '0'), ('UseLastTransactionDate', '0'), ('VoucherVoid', '0'),
        ('IncomeCalculationHourly', '0'), ('IncomeCalculationDaily', '0'), ('IncomeCalculationWeekly', '0'), ('IncomeCalculationBiweekly', '0'),
        ('IncomeCalculationSemiMonthly', '0'), ('IncomeCalculationMonthly', '0'), ('IncomeCalculationBimonthly', '0'),
        ('IncomeCalculationAnnually', '0'), ('HourlyMultiplier', '0'), ('DailyMultiplier', '0'), ('WeeklyMultiplier', '0'),
        ('BiweeklyMultiplier', '0'), ('SemiMonthlyMultiplier', '0'), ('MonthlyMultiplier', '0'), ('BimonthlyMultiplier', '0'),
        ('AnnuallyMultiplier', '0')) v(n, v)
    WHERE NOT EXISTS (SELECT 1 FROM "tlkpOption" o WHERE o."OptionName" = v.n);
-- The column titles of the payment queue and voucher history lists (ProviderPaymentQueueLabel1-7, VoucherHistoryLabel1-7).
INSERT INTO "tlkpOption" ("OptionName", "OptionValue")
    SELECT p || i, '' FROM unnest(ARRAY['ProviderPaymentQueueLabel', 'VoucherHistoryLabel']) p, generate_series(1, 7) i
    WHERE NOT EXISTS (SELECT 1 FROM "tlkpOption" o WHERE o."OptionName" = p || i);
-- The fixed lookup rows that the code names by code or id and no screen makes. Family note types: 01 a case note,
-- 02 a text message (FamilyCaseNoteRepository). NOA types: 0 a template's "none" (not offered),
-- 5 the one a new notice takes (FamilyNOAController.Add,
-- FamilyIncomeFeeHistoryRepository.GenerateNOA), 1 the notice report's default (FamilyNOADefaultNOAType), 2 and 4 the
-- county's forms (DisplayActionForm). Certificate report types 0-10 (Enumerations.CertificateReportType), shown or hidden
-- on Setup. Family members A, B and C (FamilyNeedStatusRepository.ParentsList). Rate types 1 hourly, 2 daily, 3 weekly,
-- 4 monthly, as the payment functions take their units, coded 01-04 (ValidateRateTypeUnits, ValidateRMR). Care times
-- 1 full time (code 01, the full-time rate and co-payment in spCalc) and 2 part time, by the hours of a day.
INSERT INTO "tlkpFamilyNoteType" ("FamilyNoteType", "FamilyNoteTypeCode", "Message")
    SELECT v.n, v.c, v.m FROM (VALUES ('Case Note', '01', false), ('Text Message', '02', true)) v(n, c, m)
    WHERE NOT EXISTS (SELECT 1 FROM "tlkpFamilyNoteType" t WHERE t."FamilyNoteTypeCode" = v.c);
INSERT INTO "tlkpNOAType" ("NOATypeID", "NOAType") VALUES
    (0, 'None'), (1, 'Notice of Action'), (2, 'County Notice of Action'), (3, 'Notice of Termination'), (4, 'County Approval Notice'),
    (5, 'Income Assessment') ON CONFLICT DO NOTHING;
INSERT INTO "tlkpCertificateType" ("TypeID", "Type", "Show") VALUES
    (0, 'NOA', true), (1, 'NOA Termination', true), (2, 'Default', true), (3, 'Combined Schedule', true), (4, 'Family', true),
    (5, 'DradaBex', false), (6, 'IxroTo', false), (7, 'Agreement', true), (8, 'ELRATIA CareNet', false), (9, 'Bananas', false),
    (10, 'Request for Documentation', true) ON CONFLICT DO NOTHING;
INSERT INTO "tlkpFamilyMember" ("FamilyMemberID", "FamilyMember", "FamilyMemberCode") VALUES
    (1, 'Primary Parent', 'A'), (2, 'Secondary Parent', 'B'), (3, 'Child', 'C') ON CONFLICT DO NOTHING;
INSERT INTO "tlkpRateType" ("RateTypeID", "RateType", "RateTypeCode") VALUES
    (1, 'Hourly', '01'), (2, 'Daily', '02'), (3, 'Weekly', '03'), (4, 'Monthly', '04') ON CONFLICT DO NOTHING;
INSERT INTO "tlkpCareTime" ("CareTimeID", "CareTime", "CareTimeCode", "HoursStart", "HoursStop") VALUES
    (1, 'Full time', '01', 5, 24), (2, 'Part time', '02', 0, 5) ON CONFLICT DO NOTHING;
SELECT setval(pg_get_serial_sequence('"tlkpNOAType"', 'NOATypeID'), (SELECT max("NOATypeID") FROM "tlkpNOAType")),
       setval(pg_get_serial_sequence('"tlkpCertificateType"', 'TypeID'), (SELECT max("TypeID") FROM "tlkpCertificateType")),
       setval(pg_get_serial_sequence('"tlkpFamilyMember"', 'FamilyMemberID'), (SELECT max("FamilyMemberID") FROM "tlkpFamilyMember")),
       setval(pg_get_serial_sequence('"tlkpRateType"', 'RateTypeID'), (SELECT max("RateTypeID") FROM "tlkpRateType")),
       setval(pg_get_serial_sequence('"tlkpCareTime"', 'CareTimeID'), (SELECT max("CareTimeID") FROM "tlkpCareTime"));
-- The schedule's age-bracket notification option (ScheduleRepository.CheckAgeBracket; 0: off).
INSERT INTO "tlkpOption" ("OptionName", "OptionValue")
    SELECT 'ScheduleAgeBracket', '0' WHERE NOT EXISTS (SELECT 1 FROM "tlkpOption" WHERE "OptionName" = 'ScheduleAgeBracket');
-- The MOT calculation switch (spCalc_MOT) that the family fee projection reads (off).
INSERT INTO "tlkpOption" ("OptionName", "OptionValue")
    SELECT 'EnableMOTCalculation', '0' WHERE NOT EXISTS (SELECT 1 FROM "tlkpOption" o WHERE o."OptionName" = 'EnableMOTCalculation');
-- NOA type 6, the family letter that the NOA report prints
-- (FamilyNOAReportController), so that a letter's notice names a type that exists.
INSERT INTO "tlkpNOAType" ("NOATypeID", "NOAType") VALUES (6, 'Family Letter') ON CONFLICT DO NOTHING;
SELECT setval(pg_get_serial_sequence('"tlkpNOAType"', 'NOATypeID'), (SELECT max("NOATypeID") FROM "tlkpNOAType"));
-- Communication type 1, which every child emergency contact takes (ChildEmergencyContactRepository);
-- the family fee ledger's transaction types by the codes the code names: 01 the family fee (CashReceiptEntryController,
-- ARTransactionReport), 02 a payment (offered on cash receipt entry, whose new receipt takes type 2: CashReceiptEntryController
-- RequeryTransaction), 03 a fee adjustment, 04 a payment plan's rows.
-- Contact types: 06 is the cell phone that the family, provider and emergency contacts look for (FamilyContactRepository,
-- ProviderContactRepository, ChildEmergencyContactRepository).
INSERT INTO "tlkpCommunicationType" ("CommTypeID", "CommType", "CommTypeCode") VALUES (1, 'Phone', '01'), (2, 'Cell Phone', '06') ON CONFLICT DO NOTHING;
INSERT INTO "tlkpTransactionType" ("TransactionTypeID", "TransactionType", "TransactionTypeCode", "ShowInCashReceiptEntry") VALUES
    (1, 'Family Fee', '01', false), (2, 'Payment', '02', true), (3, 'Adjustment', '03', false), (4, 'Payment Plan', '04', false)
    ON CONFLICT DO NOTHING;
SELECT setval(pg_get_serial_sequence('"tlkpCommunicationType"', 'CommTypeID'), (SELECT max("CommTypeID") FROM "tlkpCommunicationType")),
       setval(pg_get_serial_sequence('"tlkpTransactionType"', 'TransactionTypeID'), (SELECT max("TransactionTypeID") FROM "tlkpTransactionType"));
