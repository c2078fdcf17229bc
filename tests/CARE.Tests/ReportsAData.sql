-- Rows of one test world for the report tests (ReportsATests.vb); __T__ is replaced by a unique tag. A provider with a
-- classroom, a program, a specialist, a family in division 1 with one child scheduled all of 2026, two days of
-- attendance (8 and 5 hours) and an excused absence in February, provider payments, family invoices and receipts,
-- an attendance sheet with its status, a bank account, a billing category and an audit entry.
DO $$
DECLARE
    prov int := (SELECT coalesce(max("ProviderID"), 0) + 1 FROM "tblProvider");
    fam int := (SELECT coalesce(max("FamilyID"), 0) + 1 FROM "tblFamily");
    kid int := (SELECT coalesce(max("ChildID"), 0) + 1 FROM "tblChild");
    sch int := (SELECT coalesce(max("ScheduleID"), 0) + 1 FROM "tblSchedule");
    prog int := (SELECT coalesce(max("ProgramID"), 0) + 1 FROM "tblProgram");
    cls int := (SELECT coalesce(max("ClassroomID"), 0) + 1 FROM "tblClassroom");
    spec int := (SELECT coalesce(max("SpecialistID"), 0) + 1 FROM "tlkpSpecialist");
    att int := (SELECT coalesce(max("AttendanceID"), 0) + 1 FROM "tblAttendance");
    abt int := (SELECT coalesce(max("AbsenceTypeID"), 0) + 1 FROM "tlkpAbsenceType");
    tt int := (SELECT coalesce(max("TransactionTypeID"), 0) + 1 FROM "tlkpTransactionType");
    pm int := (SELECT coalesce(max("PaymentMethodID"), 0) + 1 FROM "tlkpPaymentMethod");
    pt int := (SELECT coalesce(max("PaymentTypeID"), 0) + 1 FROM "tlkpPaymentType");
    ap int := (SELECT coalesce(max("LedgerID"), 0) + 1 FROM "tblAPLedger");
    ar int := (SELECT coalesce(max("LedgerID"), 0) + 1 FROM "tblARLedger");
    ts int := (SELECT coalesce(max("TimeSheetID"), 0) + 1 FROM "tblTimeSheet");
    tss int := (SELECT coalesce(max("TimeSheetStatusID"), 0) + 1 FROM "tlkpTimeSheetStatus");
BEGIN
    INSERT INTO "tblProgram" ("ProgramID", "ProgramName", "ProgramCode", "Inactive", "RMRDescriptionID", "UseProviderRMR")
    VALUES (prog, 'Program __T__', 'P__T__', false, 0, false);
    INSERT INTO "tblProvider" ("ProviderID", "ProviderName", "PayeeName", "TaxID", "ProviderAPID", "Address1", "City", "State", "ZipCode",
        "ProviderCategory", "HoldPayments", "AbsenceCharge", "FCCNetwork", "Relative", "Denied", "SpanishSpeaking", "Paperless",
        "TrustlineApproval", "AgencyOwnedCenter", "Purge", "ICReport", "RMRDescriptionID", "LimitPrograms", "InitialSave")
    VALUES (prov, 'Provider __T__', 'Payee __T__', '99-__T__', 'AP__T__', '1 Main St', 'Town__T__', 'CA', '95000',
        1, false, false, false, false, false, false, false, false, false, false, false, 0, 0, false);
    INSERT INTO "tblClassroom" ("ClassroomID", "ProviderID", "ClassName", "MentalHealthCare") VALUES (cls, prov, 'Room __T__', false);
    INSERT INTO "tlkpSpecialist" ("SpecialistID", "FirstName", "LastName", "Active") VALUES (spec, 'Sam', 'Spec__T__', true);
    INSERT INTO "tblFamily" ("FamilyID", "PrimaryFirstName", "PrimaryLastName", "DivisionID", "CertStartDate", "CertStopDate",
        "Address1", "City", "State", "ZipCode", "WaiveFee", "Spanish", "SingleParent", "Paperless", "SSNConsent", "Certified",
        "OnAid", "NoLongerOnAid", "TwoParent", "SecondaryAddSMS", "PrimaryAddSMS", "Stage3Date", "Stage3Stop")
    VALUES (fam, 'Pat', 'Fam__T__', 1, '2026-01-01', '2026-12-31', '2 Oak St', 'Town__T__', 'CA', '95001',
        false, false, true, false, false, true, true, false, false, false, false, '2025-03-01', '2026-02-15');
    INSERT INTO "tlnkFamilySpecialist" ("FamilySpecialistID", "FamilyID", "SpecialistID", "PrimarySpecialist")
    VALUES ((SELECT coalesce(max("FamilySpecialistID"), 0) + 1 FROM "tlnkFamilySpecialist"), fam, spec, true);
    INSERT INTO "tblChild" ("FamilyID", "ChildID", "FirstName", "LastName", "BirthDate", "FirstEnrolled", "ConcurrentCare", "LOA",
        "FosterChild", "GuardianChild", "Exclude9600", "CD9608OnFile", "EntryDate", "ExcludeFromFoodProgram")
    VALUES (fam, kid, 'Kim', 'Kid__T__', '2022-03-01', '2026-01-01', false, false, false, false, false, false, now(), false);
    INSERT INTO "tlnkChildProgram" ("ChildProgramID", "ChildID", "ProgramID", "StartDate")
    VALUES ((SELECT coalesce(max("ChildProgramID"), 0) + 1 FROM "tlnkChildProgram"), kid, prog, '2026-01-01');
    INSERT INTO "tlkpPaymentType" ("PaymentTypeID", "PaymentType", "PaymentTypeCode", "ShowTSE") VALUES (pt, 'Care __T__', 'C__T__', true);
    INSERT INTO "tblSchedule" ("ScheduleID", "ChildID", "ProviderID", "ClassroomID", "StartDate", "StopDate", "WeeklyHoursRegular",
        "PrimaryProvider", "IncludeInProjection", "IncludeInFamilyFee", "PayFamily", "Related", "SiblingDiscount", "PayActual",
        "PayEnrolled", "Premium", "SpecialNeedsRMRMultiplier", "UseCurrentDate", "EntryDate", "AgeGroupID")
    VALUES (sch, kid, prov, cls, '2026-01-01', '2026-12-31', 40, true, true, true, false, false, false, false, false, false, false, false, now(), 0);
    INSERT INTO "tblScheduleDetail" ("ScheduleDetailID", "ScheduleID", "PaymentTypeID", "ProgramID", "Hours", "FullTimeRate",
        "Variable", "Evening", "Weekend", "Breakfast", "Lunch", "Snack", "Dinner", "FixedFee")
    VALUES ((SELECT coalesce(max("ScheduleDetailID"), 0) + 1 FROM "tblScheduleDetail"), sch, pt, prog, 8, 50, false, false, false, false, false, false, false, false);
    INSERT INTO "tlkpAbsenceType" ("AbsenceTypeID", "AbsenceType", "AbsenceTypeCode", "Excused", "AbsenceTypeInactive")
    VALUES (abt, 'Ill __T__', 'I__T__', true, false);
    INSERT INTO "tblChildAbsence" ("ChildAbsenceID", "AbsenceTypeID", "ChildID", "AbsenceStartDate", "AbsenceStopDate")
    VALUES ((SELECT coalesce(max("ChildAbsenceID"), 0) + 1 FROM "tblChildAbsence"), abt, kid, '2026-02-04', '2026-02-04');
    INSERT INTO "tblAttendance" ("AttendanceID", "ChildID", "ProviderID", "ClassroomID", "AttendanceDate", "TotalHours", "PaymentTypeID",
        "Breakfast", "Lunch", "Snack", "Dinner")
    VALUES (att, kid, prov, cls, '2026-02-02', 8, pt, false, true, false, false), (att + 1, kid, prov, cls, '2026-02-03', 5, pt, false, true, false, false);
    INSERT INTO "tblAttendanceDetail" ("AttendanceDetailID", "AttendanceID", "TimeIn", "TimeOut", "Hours", "ProgramID", "ClassroomID", "ManualEntry")
    SELECT (SELECT coalesce(max("AttendanceDetailID"), 0) FROM "tblAttendanceDetail") + i, att + i - 1,
           '2026-02-02 08:00'::timestamp + (i - 1) * interval '1 day', '2026-02-02 08:00'::timestamp + (i - 1) * interval '1 day' + (CASE i WHEN 1 THEN 8 ELSE 5 END) * interval '1 hour',
           CASE i WHEN 1 THEN 8 ELSE 5 END, prog, cls, i = 2
    FROM generate_series(1, 2) i;
    INSERT INTO "tblAPLedger" ("LedgerID", "LedgerDate", "IssueDate", "BatchID", "VoucherID", "FamilyID", "ChildID", "ProgramID", "ScheduleID",
        "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "InExcessOfMonthlyRMR",
        "UserID", "Void", "Exported", "DirectDepositExport", "PayFamily", "Breakfast", "Lunch", "Snack", "Dinner", "ControlNumber", "WarrantNumber")
    VALUES (ap, '2026-03-05', '2026-03-06', 1, 7001, fam, kid, prog, sch, prov, '2026-02-01', '2026-02-28', pt, 0, 0, 617.28, 2, 1234.56,
        false, 1, false, true, false, 0, false, false, false, false, 'CN__T__', '5001');
    INSERT INTO "tlkpTransactionType" ("TransactionTypeID", "TransactionType", "TransactionTypeCode", "ShowInCashReceiptEntry")
    VALUES (tt, 'Fee __T__', 'F', false), (tt + 1, 'Payment __T__', 'P', true);
    INSERT INTO "tlkpPaymentMethod" ("PaymentMethodID", "PaymentMethod", "PaymentMethodCode") VALUES (pm, 'Check __T__', 'CHK');
    INSERT INTO "tblARLedger" ("LedgerID", "LedgerDate", "BatchID", "InvoiceID", "InvoiceDate", "FamilyID", "ChildID", "ProgramID", "ProviderID",
        "StartDate", "StopDate", "Total", "TransactionTypeID", "PaymentMethodID", "ReferenceNo", "Description", "UserID", "Void")
    VALUES (ar, '2026-01-01', 1, 9000 + ar, '2026-01-01', fam, kid, prog, prov, '2026-01-01', '2026-01-31', 150, tt, NULL, NULL, 'Fee January __T__', 1, false),
           (ar + 1, '2026-02-10', 1, 9000 + ar, '2026-02-10', fam, kid, prog, prov, '2026-01-01', '2026-01-31', -40, tt + 1, pm, 'R__T__', 'Receipt __T__', 1, false);
    INSERT INTO "tblCashReceiptResult" ("CashReceiptID", "InvoiceID", "FamilyID", "ProgramID", "ProviderID", "TransactionDate", "TransactionTypeID",
        "PaymentMethodID", "ReferenceNo", "Description", "PaymentAmount", "AppliedAmount", "UserID", "EntryDate")
    VALUES ((SELECT coalesce(max("CashReceiptID"), 0) + 1 FROM "tblCashReceiptResult"), 9000 + ar, fam, prog, prov, '2026-02-10', tt + 1, pm,
        'R__T__', 'Receipt __T__', 40, 40, 1, now());
    INSERT INTO "tlkpTimeSheetStatus" ("TimeSheetStatusID", "TimeSheetStatus", "TimeSheetStatusCode", "TimeSheetStatusInactive")
    VALUES (tss, 'Received __T__', 'R', false);
    INSERT INTO "tblTimeSheet" ("TimeSheetID", "ScheduleID", "ChildID", "ProviderID", "ProgramID", "StartDate", "StopDate", "DateCreated", "UserID", "ControlNumber")
    VALUES (ts, sch, kid, prov, prog, '2026-02-01', '2026-02-28', '2026-01-25', 1, 880000 + ts);
    INSERT INTO "tlnkTimeSheetTimeSheetStatus" ("TimeSheetTimeSheetStatusID", "TimeSheetID", "TimeSheetStatusID", "StatusDate", "EntryUserID", "ControlNumber")
    VALUES ((SELECT coalesce(max("TimeSheetTimeSheetStatusID"), 0) + 1 FROM "tlnkTimeSheetTimeSheetStatus"), ts, tss, '2026-03-01', 1, 880000 + ts);
    INSERT INTO "tlkpBankAccount" ("BankAccountID", "BankAccountCode", "Description", "BankAccountNumber", "NextCheckNumber")
    VALUES ((SELECT coalesce(max("BankAccountID"), 0) + 1 FROM "tlkpBankAccount"), 'BK__T__', 'Bank __T__', '555__T__', 5002);
    INSERT INTO "tlkpBillingCategory" ("BillingCategoryID", "BillingCategory", "BillingCategoryCode")
    VALUES ((SELECT coalesce(max("BillingCategoryID"), 0) + 1 FROM "tlkpBillingCategory"), 'Billing __T__', 'BC__T__');
    INSERT INTO "tblAuditLog" ("AuditLogID", "UserID", "AuditLogDate", "AuditLogItemID", "AuditLogActionID", "FamilyID", "FamilyFirstName",
        "FamilyLastName", "ChildID", "ProviderID", "ProviderName", "AuditLogDetail")
    VALUES ((SELECT coalesce(max("AuditLogID"), 0) + 1 FROM "tblAuditLog"), 1, '2026-02-02 10:00', 0, 0, fam, 'Pat', 'Fam__T__', kid, prov,
        'Provider __T__', 'Changed __T__');
END $$;
