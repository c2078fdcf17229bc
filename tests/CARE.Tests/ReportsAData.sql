-- Rows of one test world for the report tests (ReportsATests.vb); __T__ is replaced by a unique tag. A provider with a
-- classroom, a program, a specialist, a family in division 1 with one child scheduled all of 2026 (Monday to Friday), two days of
-- attendance (8 and 5 hours) and an excused absence in February, provider payments, family invoices and receipts,
-- an attendance sheet with its status, a bank account, a billing category and an audit entry. Keys come as the
-- program makes them: the spGetNextID counters (and identities) for provider, family, child and schedule, the identities
-- elsewhere.
DO $$
DECLARE
    prov int := "spGetNextID"('ProviderID');
    fam int := "spGetNextID"('FamilyID');
    kid int := "spGetNextID"('ChildID');
    sch int := "spGetNextID"('ScheduleID');
    inv int := "spGetNextID"('InvoiceID');
    prog int; cls int; spec int; rmr int; rt int; ct int; ali int; ala int; att int; att2 int; abt int; tt int; tt2 int; pm int; pt int; ar int; ts int; tss int;
BEGIN
    -- Provider, family, child and schedule keys come from counters, identities and the highest key alike (the screens
    -- and the other tests use all three): each key is past all of them, and the counters and identities go on past it.
    prov := greatest(prov, nextval(pg_get_serial_sequence('"tblProvider"', 'ProviderID')), (SELECT max("ProviderID") + 1 FROM "tblProvider"));
    fam := greatest(fam, (SELECT max("FamilyID") + 1 FROM "tblFamily"));
    kid := greatest(kid, nextval(pg_get_serial_sequence('"tblChild"', 'ChildID')), (SELECT max("ChildID") + 1 FROM "tblChild"));
    sch := greatest(sch, nextval(pg_get_serial_sequence('"tblSchedule"', 'ScheduleID')), (SELECT max("ScheduleID") + 1 FROM "tblSchedule"));
    PERFORM setval(pg_get_serial_sequence('"tblProvider"', 'ProviderID'), prov), setval(pg_get_serial_sequence('"tblChild"', 'ChildID'), kid),
            setval(pg_get_serial_sequence('"tblSchedule"', 'ScheduleID'), sch);
    UPDATE "tsysNextID" SET "LastID" = greatest("LastID", CASE "Name" WHEN 'ProviderID' THEN prov WHEN 'FamilyID' THEN fam WHEN 'ChildID' THEN kid ELSE sch END)
    WHERE "Name" IN ('ProviderID', 'FamilyID', 'ChildID', 'ScheduleID');
    INSERT INTO "tblProgram" ("ProgramName", "ProgramCode", "Inactive", "RMRDescriptionID", "UseProviderRMR")
    VALUES ('Program __T__', 'P__T__', false, 0, false) RETURNING "ProgramID" INTO prog;
    INSERT INTO "tlkpRMRDescription" ("RMRDescription") VALUES ('RMR __T__') RETURNING "RMRDescriptionID" INTO rmr;
    INSERT INTO "tblProvider" ("ProviderID", "ProviderName", "PayeeName", "TaxID", "ProviderAPID", "Address1", "City", "State", "ZipCode",
        "ProviderCategory", "HoldPayments", "AbsenceCharge", "FCCNetwork", "Relative", "Denied", "SpanishSpeaking", "Paperless",
        "TrustlineApproval", "AgencyOwnedCenter", "Purge", "ICReport", "RMRDescriptionID", "LimitPrograms", "InitialSave")
    VALUES (prov, 'Provider __T__', 'Payee __T__', '99-__T__', 'AP__T__', '1 Main St', 'Town__T__', 'CA', '95000',
        1, false, false, false, false, false, false, false, false, false, false, false, rmr, 0, false);
    INSERT INTO "tblClassroom" ("ProviderID", "ClassName", "MentalHealthCare") VALUES (prov, 'Room __T__', false) RETURNING "ClassroomID" INTO cls;
    INSERT INTO "tlkpSpecialist" ("FirstName", "LastName", "Active") VALUES ('Sam', 'Spec__T__', true) RETURNING "SpecialistID" INTO spec;
    INSERT INTO "tblFamily" ("FamilyID", "PrimaryFirstName", "PrimaryLastName", "DivisionID", "CertStartDate", "CertStopDate",
        "Address1", "City", "State", "ZipCode", "WaiveFee", "Spanish", "SingleParent", "Paperless", "SSNConsent", "Certified",
        "OnAid", "NoLongerOnAid", "TwoParent", "SecondaryAddSMS", "PrimaryAddSMS", "Stage3Date", "Stage3Stop")
    VALUES (fam, 'Pat', 'Fam__T__', 1, '2026-01-01', '2026-12-31', '2 Oak St', 'Town__T__', 'CA', '95001',
        false, false, true, false, false, true, true, false, false, false, false, '2025-03-01', '2026-02-15');
    INSERT INTO "tlnkFamilySpecialist" ("FamilyID", "SpecialistID", "PrimarySpecialist") VALUES (fam, spec, true);
    INSERT INTO "tblChild" ("FamilyID", "ChildID", "FirstName", "LastName", "BirthDate", "FirstEnrolled", "ConcurrentCare", "LOA",
        "FosterChild", "GuardianChild", "Exclude9600", "CD9608OnFile", "EntryDate", "ExcludeFromFoodProgram")
    VALUES (fam, kid, 'Kim', 'Kid__T__', '2022-03-01', '2026-01-01', false, false, false, false, false, false, now(), false);
    INSERT INTO "tlnkChildProgram" ("ChildID", "ProgramID", "StartDate") VALUES (kid, prog, '2026-01-01');
    INSERT INTO "tlkpPaymentType" ("PaymentType", "PaymentTypeCode", "ShowTSE") VALUES ('Care __T__', 'C__T__', true) RETURNING "PaymentTypeID" INTO pt;
    INSERT INTO "tblSchedule" ("ScheduleID", "ChildID", "ProviderID", "ClassroomID", "StartDate", "StopDate", "WeeklyHoursRegular",
        "PrimaryProvider", "IncludeInProjection", "IncludeInFamilyFee", "PayFamily", "Related", "SiblingDiscount", "PayActual",
        "PayEnrolled", "Premium", "SpecialNeedsRMRMultiplier", "UseCurrentDate", "EntryDate", "AgeGroupID")
    VALUES (sch, kid, prov, cls, '2026-01-01', '2026-12-31', 40, true, true, true, false, false, false, false, false, false, false, false, now(), 0);
    INSERT INTO "tblScheduleDetail" ("ScheduleID", "PaymentTypeID", "ProgramID", "Hours", "FullTimeRate",
        "Variable", "Evening", "Weekend", "Breakfast", "Lunch", "Snack", "Dinner", "FixedFee")
    VALUES (sch, pt, prog, 8, 50, false, false, false, false, false, false, false, false);
    INSERT INTO "tlnkScheduleDetailDay" ("ScheduleDetailID", "DayID") SELECT "ScheduleDetailID", g FROM "tblScheduleDetail", generate_series(2, 6) g WHERE "ScheduleID" = sch;
    -- One absence type for every data set: its key is a byte, and each test loads this data.
    abt := (SELECT "AbsenceTypeID" FROM "tlkpAbsenceType" WHERE "AbsenceType" = 'Ill' LIMIT 1);
    IF abt IS NULL THEN
        INSERT INTO "tlkpAbsenceType" ("AbsenceType", "AbsenceTypeCode", "Excused", "AbsenceTypeInactive") VALUES ('Ill', 'I', true, false) RETURNING "AbsenceTypeID" INTO abt;
    END IF;
    INSERT INTO "tblChildAbsence" ("AbsenceTypeID", "ChildID", "AbsenceStartDate", "AbsenceStopDate") VALUES (abt, kid, '2026-02-04', '2026-02-04');
    INSERT INTO "tblAttendance" ("ChildID", "ProviderID", "ClassroomID", "AttendanceDate", "TotalHours", "PaymentTypeID", "Breakfast", "Lunch", "Snack", "Dinner")
    VALUES (kid, prov, cls, '2026-02-02', 8, pt, false, true, false, false) RETURNING "AttendanceID" INTO att;
    INSERT INTO "tblAttendance" ("ChildID", "ProviderID", "ClassroomID", "AttendanceDate", "TotalHours", "PaymentTypeID", "Breakfast", "Lunch", "Snack", "Dinner")
    VALUES (kid, prov, cls, '2026-02-03', 5, pt, false, true, false, false) RETURNING "AttendanceID" INTO att2;
    INSERT INTO "tblAttendanceDetail" ("AttendanceID", "TimeIn", "TimeOut", "Hours", "ProgramID", "ClassroomID", "ManualEntry")
    VALUES (att, '2026-02-02 08:00', '2026-02-02 16:00', 8, prog, cls, false), (att2, '2026-02-03 08:00', '2026-02-03 13:00', 5, prog, cls, true);
    INSERT INTO "tlkpRateType" ("RateType") VALUES ('Rate __T__') RETURNING "RateTypeID" INTO rt;
    INSERT INTO "tlkpCareTime" ("CareTime") VALUES ('Care __T__') RETURNING "CareTimeID" INTO ct;
    INSERT INTO "tblAPLedger" ("LedgerDate", "IssueDate", "BatchID", "VoucherID", "FamilyID", "ChildID", "ProgramID", "ScheduleID",
        "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "InExcessOfMonthlyRMR",
        "UserID", "Void", "Exported", "DirectDepositExport", "PayFamily", "Breakfast", "Lunch", "Snack", "Dinner", "ControlNumber", "WarrantNumber")
    VALUES ('2026-03-05', '2026-03-06', 1, 7001, fam, kid, prog, sch, prov, '2026-02-01', '2026-02-28', pt, rt, ct, 617.28, 2, 1234.56,
        false, 1, false, true, false, 0, false, false, false, false, 'CN__T__', '5001');
    INSERT INTO "tlkpTransactionType" ("TransactionType", "TransactionTypeCode", "ShowInCashReceiptEntry") VALUES ('Fee __T__', '01', false) RETURNING "TransactionTypeID" INTO tt;
    INSERT INTO "tlkpTransactionType" ("TransactionType", "TransactionTypeCode", "ShowInCashReceiptEntry") VALUES ('Payment __T__', '02', true) RETURNING "TransactionTypeID" INTO tt2;
    INSERT INTO "tlkpPaymentMethod" ("PaymentMethod", "PaymentMethodCode") VALUES ('Check __T__', 'CHK') RETURNING "PaymentMethodID" INTO pm;
    INSERT INTO "tblARLedger" ("LedgerDate", "BatchID", "InvoiceID", "InvoiceDate", "FamilyID", "ChildID", "ProgramID", "ProviderID",
        "StartDate", "StopDate", "Total", "TransactionTypeID", "UserID", "Description", "Void")
    VALUES ('2026-01-01', 1, 0, '2026-01-01', fam, kid, prog, prov, '2026-01-01', '2026-01-31', 150, tt, 1, 'Fee January __T__', false) RETURNING "LedgerID" INTO ar;
    UPDATE "tblARLedger" SET "InvoiceID" = inv WHERE "LedgerID" = ar;
    INSERT INTO "tblARLedger" ("LedgerDate", "BatchID", "InvoiceID", "InvoiceDate", "FamilyID", "ChildID", "ProgramID", "ProviderID",
        "StartDate", "StopDate", "Total", "TransactionTypeID", "PaymentMethodID", "ReferenceNo", "Description", "UserID", "Void")
    VALUES ('2026-02-10', 1, inv, '2026-02-10', fam, kid, prog, prov, '2026-01-01', '2026-01-31', -40, tt2, pm, 'R__T__', 'Receipt __T__', 1, false);
    INSERT INTO "tblCashReceiptResult" ("InvoiceID", "FamilyID", "ProgramID", "ProviderID", "TransactionDate", "TransactionTypeID",
        "PaymentMethodID", "ReferenceNo", "Description", "PaymentAmount", "AppliedAmount", "UserID", "EntryDate")
    VALUES (inv, fam, prog, prov, '2026-02-10', tt2, pm,
        'R__T__', 'Receipt __T__', 40, -40, 1, now());
    INSERT INTO "tlkpTimeSheetStatus" ("TimeSheetStatus", "TimeSheetStatusCode", "TimeSheetStatusInactive")
    VALUES ('Received __T__', 'R', false) RETURNING "TimeSheetStatusID" INTO tss;
    INSERT INTO "tblTimeSheet" ("ScheduleID", "ChildID", "ProviderID", "ProgramID", "StartDate", "StopDate", "DateCreated", "UserID")
    VALUES (sch, kid, prov, prog, '2026-02-01', '2026-02-28', '2026-01-25', 1) RETURNING "TimeSheetID" INTO ts;
    UPDATE "tblTimeSheet" SET "ControlNumber" = 880000 + ts WHERE "TimeSheetID" = ts;
    INSERT INTO "tlnkTimeSheetTimeSheetStatus" ("TimeSheetID", "TimeSheetStatusID", "StatusDate", "EntryUserID", "ControlNumber")
    VALUES (ts, tss, '2026-03-01', 1, 880000 + ts);
    INSERT INTO "tlkpBankAccount" ("BankAccountCode", "Description", "BankAccountNumber", "NextCheckNumber") VALUES ('BK__T__', 'Bank __T__', '555__T__', 5002);
    INSERT INTO "tlkpBillingCategory" ("BillingCategory", "BillingCategoryCode") VALUES ('Billing __T__', 'BC__T__');
    INSERT INTO "tlkpAuditLogCategory" ("AuditLogCategory") VALUES ('Category __T__') RETURNING "AuditLogCategoryID" INTO ali;
    INSERT INTO "tlkpAuditLogItem" ("AuditLogCategoryID", "AuditLogItem") VALUES (ali, 'Item __T__') RETURNING "AuditLogItemID" INTO ali;
    INSERT INTO "tlkpAuditLogAction" ("AuditLogAction") VALUES ('Action __T__') RETURNING "AuditLogActionID" INTO ala;
    INSERT INTO "tblAuditLog" ("UserID", "AuditLogDate", "AuditLogItemID", "AuditLogActionID", "FamilyID", "FamilyFirstName",
        "FamilyLastName", "ChildID", "ProviderID", "ProviderName", "AuditLogDetail")
    VALUES (1, '2026-02-02 10:00', ali, ala, fam, 'Pat', 'Fam__T__', kid, prov,
        'Provider __T__', 'Changed __T__');
END $$;
