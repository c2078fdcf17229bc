-- Rows of one test world for the report tests (ReportsCTests.vb); __T__ is replaced by a unique tag. A security group
-- with one right and an inactive user, a program and a
-- program it was transferred to, an agency-owned center with a classroom, a family on cash aid in division 1 with one
-- child scheduled all of 2026 at an hourly rate type with a full-time rate, a monthly fixed payment, attendance on February 2nd and March 2nd and 3rd and an excused
-- absence on March 4th, and a provider
-- payment for February (voucher 500000 + its ledger ID, exported in March, transferred in April) against a 150 fee that
-- was billed twice, a March fee of 75.50, two receipts (61 in March, 62 in April), a payment plan for both invoices, an NOA template, two notices of action (an approval naming the schedule, and a letter) from a specialist, an intake type, food program bands for a household of 13 (free under 4000,
-- reduced to 4999.99, base above), the family's
-- income (a household of 13, of its own size so that other tests' rows don't apply, 4321 of wages
-- from January 5th) and the fee schedule's row for it (12.34 full time, 6.17 part time).
DO $$
DECLARE
    prov int := (SELECT coalesce(max("ProviderID"), 0) + 1 FROM "tblProvider");
    fam int := (SELECT coalesce(max("FamilyID"), 0) + 1 FROM "tblFamily");
    kid int := (SELECT coalesce(max("ChildID"), 0) + 1 FROM "tblChild");
    sch int := (SELECT coalesce(max("ScheduleID"), 0) + 1 FROM "tblSchedule");
    prog int := (SELECT coalesce(max("ProgramID"), 0) + 1 FROM "tblProgram");
    cls int := (SELECT coalesce(max("ClassroomID"), 0) + 1 FROM "tblClassroom");
    rt int := 1;
    pt int := (SELECT coalesce(max("PaymentTypeID"), 0) + 1 FROM "tlkpPaymentType");
    ap int := (SELECT coalesce(max("LedgerID"), 0) + 1 FROM "tblAPLedger");
    ar int := (SELECT coalesce(max("LedgerID"), 0) + 1 FROM "tblARLedger");
    inv int := "spGetNextID"('InvoiceID');
    inv2 int := "spGetNextID"('InvoiceID');
    -- One absence type serves every test (its key is a byte).
    abt int := (SELECT min("AbsenceTypeID") FROM "tlkpAbsenceType" WHERE "AbsenceType" = 'Ill (reports-c)');
    grp int := (SELECT coalesce(max("GroupID"), 0) + 1 FROM "tlkpGroup");
    fst int := (SELECT coalesce(max("FoodProgramEligibilityStatusID"), 0) FROM "tlkpFoodProgramEligibilityStatus");
    fpe int := (SELECT coalesce(max("FoodProgramEligibilityID"), 0) FROM "tlkpFoodProgramEligibility");
    rmr int; ct int; tt int; cat int;
BEGIN
    INSERT INTO "tlkpGroup" ("GroupID", "GroupName", "DisplayLicenseExpirationNotice") VALUES (grp, 'Group __T__', false);
    INSERT INTO "tlnkSecurity" ("SecurityID", "GroupID", "ObjectID", "CanView", "CanAdd", "CanEdit", "CanDelete")
    SELECT (SELECT coalesce(max("SecurityID"), 0) + 1 FROM "tlnkSecurity"), grp, min("ObjectID"), true, false, true, false FROM "tlkpObject";
    INSERT INTO "tlkpUser" ("UserID", "GroupID", "FirstName", "LastName", "Logon", "PasswordDate", "PasswordExpirationDays", "ForcePasswordChange",
        "LoggedIn", "WLLoggedIn", "DivisionID", "DivisionAdmin", "CELDivisionID", "CELDivisionAdmin", "Inactive")
    VALUES ((SELECT coalesce(max("UserID"), 0) + 1 FROM "tlkpUser"), grp, 'Una', 'User__T__', 'u__T__', now(), 0, false, false, false, 1, false, 0, false, true);
    INSERT INTO "tblProgram" ("ProgramID", "ProgramName", "ProgramCode", "Inactive", "RMRDescriptionID", "UseProviderRMR")
    VALUES (prog, 'Program __T__', 'P__T__', false, 0, false), (prog + 1, 'Moved __T__', 'M__T__', false, 0, false);
    INSERT INTO "tblProgramTransfer" ("ProgramTransferID", "UserID", "ProgramIDOriginal", "ProgramIDNew")
    VALUES ((SELECT coalesce(max("ProgramTransferID"), 0) + 1 FROM "tblProgramTransfer"), 1, prog, prog + 1);
    INSERT INTO "tlkpRMRDescription" ("RMRDescription") VALUES ('RMR __T__') RETURNING "RMRDescriptionID" INTO rmr;
    INSERT INTO "tblProvider" ("ProviderID", "ProviderName", "PayeeName", "TaxID", "ProviderAPID", "Address1", "City", "State", "ZipCode",
        "ProviderCategory", "HoldPayments", "AbsenceCharge", "FCCNetwork", "Relative", "Denied", "SpanishSpeaking", "Paperless",
        "TrustlineApproval", "AgencyOwnedCenter", "Purge", "ICReport", "RMRDescriptionID", "LimitPrograms", "InitialSave")
    VALUES (prov, 'Provider __T__', 'Payee __T__', '99-__T__', 'AP__T__', '1 Main St', 'Town__T__', 'CA', '95000',
        1, false, false, false, false, false, false, false, false, true, false, false, rmr, 0, false);
    INSERT INTO "tblClassroom" ("ClassroomID", "ProviderID", "ClassName", "MentalHealthCare", "MaximumEnrollment") VALUES (cls, prov, 'Room __T__', false, 12);
    INSERT INTO "tblFamily" ("FamilyID", "PrimaryFirstName", "PrimaryLastName", "DivisionID", "CertStartDate", "CertStopDate",
        "Address1", "City", "State", "ZipCode", "WaiveFee", "Spanish", "SingleParent", "Paperless", "SSNConsent", "Certified",
        "OnAid", "NoLongerOnAid", "TwoParent", "SecondaryAddSMS", "PrimaryAddSMS")
    VALUES (fam, 'Pat', 'Fam__T__', 1, '2026-01-01', '2026-12-31', '2 Oak St', 'Town__T__', 'CA', '95001',
        false, false, true, false, false, true, true, false, false, false, false);
    INSERT INTO "tblChild" ("FamilyID", "ChildID", "FirstName", "LastName", "BirthDate", "FirstEnrolled", "ConcurrentCare", "LOA",
        "FosterChild", "GuardianChild", "Exclude9600", "CD9608OnFile", "EntryDate", "ExcludeFromFoodProgram")
    VALUES (fam, kid, 'Kim', 'Kid__T__', '2022-03-01', '2026-01-01', false, false, false, false, false, false, now(), false);
    INSERT INTO "tlkpPaymentType" ("PaymentTypeID", "PaymentType", "PaymentTypeCode", "ShowTSE") VALUES (pt, 'Care __T__', 'C__T__', true);
    INSERT INTO "tblSchedule" ("ScheduleID", "ChildID", "ProviderID", "ClassroomID", "StartDate", "StopDate", "WeeklyHoursRegular",
        "PrimaryProvider", "IncludeInProjection", "IncludeInFamilyFee", "PayFamily", "Related", "SiblingDiscount", "PayActual",
        "PayEnrolled", "Premium", "SpecialNeedsRMRMultiplier", "UseCurrentDate", "EntryDate", "AgeGroupID")
    VALUES (sch, kid, prov, cls, '2026-01-01', '2026-12-31', 40, true, true, true, false, false, false, false, false, false, false, false, now(), 0);
    INSERT INTO "tblScheduleDetail" ("ScheduleDetailID", "ScheduleID", "PaymentTypeID", "RateTypeID", "ProgramID", "Hours", "FullTimeRate",
        "StartTime", "StopTime", "Variable", "Evening", "Weekend", "Breakfast", "Lunch", "Snack", "Dinner", "FixedFee")
    VALUES ((SELECT coalesce(max("ScheduleDetailID"), 0) + 1 FROM "tblScheduleDetail"), sch, pt, rt, prog, 8, 987.65,
        '1899-12-30 08:00', '1899-12-30 16:00', false, false, false, false, false, false, false, false);
    INSERT INTO "tlnkScheduleDetailDay" ("ScheduleDetailID", "DayID")
    SELECT (SELECT max("ScheduleDetailID") FROM "tblScheduleDetail"), d + 1
    FROM generate_series(1, 5) d;
    INSERT INTO "tblFamilyIncomeFeeHistory" ("IncomeFeeID", "FamilyID", "IncomeAssessment", "EffectiveDate", "FamilyFeeEffectiveDate", "Size", "FoodProgramSize",
        "IncomeTotal", "FamilyFeeType", "WaiveFee", "WaiveFoodProgramEligibility", "InitialStateMedian")
    VALUES ((SELECT coalesce(max("IncomeFeeID"), 0) + 1 FROM "tblFamilyIncomeFeeHistory"), fam, 1, '2026-01-05', '2026-02-01', 13, 13, 4321, 1, false, false, false);
    INSERT INTO "tlkpIncomeSource" ("IncomeSourceID", "IncomeSource", "IncomeSourceCode", "ApplyToSubsidy", "ApplyToFoodProgram")
    VALUES ((SELECT coalesce(max("IncomeSourceID"), 0) + 1 FROM "tlkpIncomeSource"), 'Wages __T__', 'W', true, true);
    INSERT INTO "tlnkFamilyIncome" ("FamilyIncomeID", "IncomeFeeID", "IncomeSourceID", "IncomeAmount", "FamilyMemberID")
    VALUES ((SELECT coalesce(max("FamilyIncomeID"), 0) + 1 FROM "tlnkFamilyIncome"), (SELECT max("IncomeFeeID") FROM "tblFamilyIncomeFeeHistory"),
        (SELECT max("IncomeSourceID") FROM "tlkpIncomeSource"), 4321, 1);
    INSERT INTO "tsysFamilyFee" ("FamilyFeeID", "FamilySize", "FamilyIncome", "EffectiveDate", "Percentile", "FTFee", "PTFee")
    SELECT (SELECT coalesce(max("FamilyFeeID"), 0) + 1 FROM "tsysFamilyFee"), 13, 4000, '2025-07-01', 0, 12.34, 6.17
    WHERE NOT EXISTS (SELECT 1 FROM "tsysFamilyFee" WHERE "FamilySize" = 13 AND "FamilyIncome" = 4000);
    INSERT INTO "tblAttendance" ("ChildID", "ProviderID", "ClassroomID", "AttendanceDate", "TotalHours", "PaymentTypeID",
        "Breakfast", "Lunch", "Snack", "Dinner")
    VALUES (kid, prov, cls, '2026-03-02', 8, pt, false, false, false, false), (kid, prov, cls, '2026-03-03', 5, pt, false, false, false, false),
           (kid, prov, cls, '2026-02-02', 8, pt, false, false, false, false);
    IF abt IS NULL THEN
        INSERT INTO "tlkpAbsenceType" ("AbsenceType", "AbsenceTypeCode", "Excused", "AbsenceTypeInactive") VALUES ('Ill (reports-c)', 'I', true, false)
        RETURNING "AbsenceTypeID" INTO abt;
    END IF;
    INSERT INTO "tblChildAbsence" ("ChildAbsenceID", "AbsenceTypeID", "ChildID", "AbsenceStartDate", "AbsenceStopDate")
    VALUES ((SELECT coalesce(max("ChildAbsenceID"), 0) + 1 FROM "tblChildAbsence"), abt, kid, '2026-03-04', '2026-03-04');
    INSERT INTO "tblFixedPayment" ("FixedPaymentID", "ChildID", "ProviderID", "ProgramID", "Description", "Amount", "StartDate", "StopDate", "Recurrence", "PaymentTypeID")
    VALUES ((SELECT coalesce(max("FixedPaymentID"), 0) + 1 FROM "tblFixedPayment"), kid, prov, prog, 'Fixed __T__', 321.45, '2026-01-01', '2026-06-30', 1, pt);
    INSERT INTO "tlkpCareTime" ("CareTime") VALUES ('Care __T__') RETURNING "CareTimeID" INTO ct;
    INSERT INTO "tblAPLedger" ("LedgerID", "LedgerDate", "IssueDate", "BatchID", "VoucherID", "FamilyID", "ChildID", "ProgramID", "ScheduleID",
        "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "InExcessOfMonthlyRMR",
        "UserID", "Void", "Exported", "ExportDate", "TransferDate", "DirectDepositExport", "PayFamily", "Breakfast", "Lunch", "Snack", "Dinner", "ControlNumber")
    VALUES (ap, '2026-03-05', '2026-03-06', 1, 500000 + ap, fam, kid, prog, sch, prov, '2026-02-01', '2026-02-28', pt, rt, ct, 617.28, 2, 1234.56,
        false, 1, false, true, '2026-03-10', '2026-04-15', false, 0, false, false, false, false, 'CN__T__');
    INSERT INTO "tblARLedger" ("LedgerID", "LedgerDate", "BatchID", "InvoiceID", "InvoiceDate", "FamilyID", "ChildID", "ProgramID", "ProviderID",
        "StartDate", "StopDate", "Total", "TransactionTypeID", "Description", "UserID", "Void")
    VALUES (ar, '2026-02-01', 1, inv, '2026-02-01', fam, kid, prog, prov, '2026-02-01', '2026-02-28', 150, 1, 'Fee February __T__', 1, false),
           (ar + 1, '2026-03-01', 1, inv2, '2026-03-01', fam, kid, prog, prov, '2026-02-01', '2026-02-28', 150, 1, 'Fee again __T__', 1, false),
           (ar + 2, '2026-03-01', 1, inv2, '2026-03-01', fam, kid, prog, prov, '2026-03-01', '2026-03-31', 75.5, 1, 'Fee March __T__', 1, false);
    INSERT INTO "tlkpTransactionType" ("TransactionType", "TransactionTypeCode", "ShowInCashReceiptEntry") VALUES ('Receipt __T__', 'R', true)
    RETURNING "TransactionTypeID" INTO tt;
    INSERT INTO "tblCashReceiptResult" ("CashReceiptID", "InvoiceID", "FamilyID", "ProgramID", "ProviderID", "TransactionDate", "TransactionTypeID",
        "PaymentMethodID", "ReferenceNo", "Description", "PaymentAmount", "AppliedAmount", "UserID", "EntryDate")
    SELECT (SELECT coalesce(max("CashReceiptID"), 0) FROM "tblCashReceiptResult") + i, inv, fam, prog, prov, '2026-02-10'::timestamp + i * interval '1 month',
        tt, NULL, 'R__T__', 'Receipt __T__', 100, -60 - i, 1, now()
    FROM generate_series(1, 2) i;
    INSERT INTO "tblFamilyPaymentPlanQueue" ("PaymentPlanQueueID", "FamilyID", "CreationDate", "EffectiveDate", "Description", "TotalAmount",
        "NumberOfPayments", "Void", "InvoiceIDs", "EntryDate")
    VALUES ((SELECT coalesce(max("PaymentPlanQueueID"), 0) + 1 FROM "tblFamilyPaymentPlanQueue"), fam, '2026-04-01', '2026-04-01', 'Plan __T__', 225.5,
        3, false, (inv) || ',' || (inv2), now());
    INSERT INTO "tlkpIntakeTransactionType" ("IntakeTransactionTypeID", "IntakeTransactionType", "IntakeTransactionTypeCode")
    VALUES ((SELECT coalesce(max("IntakeTransactionTypeID"), 0) + 1 FROM "tlkpIntakeTransactionType"), 'Intake __T__', 'I');
    IF NOT EXISTS (SELECT 1 FROM "tlkpFoodProgramEligibility" WHERE "FamilySize" = 13) THEN
        INSERT INTO "tlkpFoodProgramEligibilityStatus" ("FoodProgramEligibilityStatusID", "FoodProgramEligibilityStatus", "FoodProgramEligibilityStatusCode")
        SELECT fst + i, (ARRAY['Free', 'Reduced', 'Base'])[i], (ARRAY['F', 'R', 'B'])[i] FROM generate_series(1, 3) i;
        INSERT INTO "tlkpFoodProgramEligibility" ("FoodProgramEligibilityID", "EffectiveDate", "FamilySize", "IncomeStart", "IncomeStop", "FoodProgramEligibilityStatusID")
        SELECT fpe + i, '2025-07-01', 13, (ARRAY[0, 4000, 5000])[i], (ARRAY[3999.99, 4999.99, NULL])[i], fst + i FROM generate_series(1, 3) i;
    END IF;
    INSERT INTO "tlkpNOACategory" ("NOACategory", "NOACategoryCode") VALUES ('Category __T__', 'C') RETURNING "NOACategoryID" INTO cat;
    INSERT INTO "tlkpNOATemplate" ("NOATemplateID", "NOATypeID", "NOACategoryID", "TemplateType", "NOAText", "Spanish", "Determination",
        "InitialApproval", "Change", "Recertification", "Denied", "Terminated", "PaymentChange", "DelinquentFee", "Referral", "Ineligibility",
        "ReqRcpt", "ReqChange", "Checklist")
    VALUES ((SELECT coalesce(max("NOATemplateID"), 0) + 1 FROM "tlkpNOATemplate"), 0, cat, 'Type __T__', 'Text __T__', true,
        false, false, false, false, false, false, false, false, false, false, false, false, false);
    INSERT INTO "tlkpSpecialist" ("SpecialistID", "FirstName", "LastName", "Title", "Phone", "Active")
    VALUES ((SELECT coalesce(max("SpecialistID"), 0) + 1 FROM "tlkpSpecialist"), 'Sam', 'Spec__T__', 'Worker __T__', '5305550000', true);
    INSERT INTO "tlnkFamilyNOA" ("FamilyNOAID", "FamilyID", "Spanish", "NOADate", "EffectiveDate", "AppealDate", "NOAText", "OtherText", "ReportFormat",
        "PrintAddress", "InitialApproval", "Denied", "Change", "Recertification", "Determination", "Terminated", "PaymentChange", "DelinquentFee",
        "Referral", "Ineligibility", "ReqRcpt", "ReqChange", "Checklist", "TypeOfChangeHours", "TypeOfChangeRate", "TypeOfChangeLeaveOfAbsence",
        "TypeOfChangeOther", "Given", "CertifiedMail", "Mailed", "OtherDistribution", "OtherChildCareReceipts", "ExcludePrivateScheduleHours",
        "Title5", "Title22", "EducationCode", "BoardPolicy", "FundingTerms", "OtherJustification", "Printed", "SpecialistID", "TrackingNumber", "GiveDate")
    SELECT (SELECT coalesce(max("FamilyNOAID"), 0) FROM "tlnkFamilyNOA") + i, fam, false, '2026-02-20', '2026-03-01', '2026-03-20',
        'Approved __T__', 'Letter __T__', (ARRAY[1, 6])[i], 1, true, false, false, false, false, false, false, false, false, false, false, false, false,
        false, false, false, false, false, false, true, false, false, false, false, false, false, false, false, false, false,
        (SELECT max("SpecialistID") FROM "tlkpSpecialist"), 'NOA__T__', '2026-02-21'
    FROM generate_series(1, 2) i;
    INSERT INTO "tlnkFamilyNOAChildSchedule" ("FamilyNOAID", "ScheduleID") SELECT max("FamilyNOAID") - 1, sch FROM "tlnkFamilyNOA";
END $$;
