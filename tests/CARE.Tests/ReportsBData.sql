-- Rows for the report tests of ReportsBTests.vb, added to the world of ReportsAData.sql under the same tag __T__: a
-- certificate status on the schedule, a family note, an enhanced referral, an evening schedule line, an emergency
-- contact, the schedule's week days (Monday to Friday, where it has none), a family compliance task, a fee adjustment result and a second overlapping fee charge, a check, a saved
-- certificate of the schedule (a fixed fee, a document it asks for, the family's fee type), the child's CD-9608 transfer, and the
-- agency's options that the CDD-801A and certificate reports read, where it has none (standard certificate layout,
-- no barcode, no RMR or co-payment memo).
DO $$
DECLARE
    fam int := (SELECT "FamilyID" FROM "tblFamily" WHERE "PrimaryLastName" = 'Fam__T__');
    kid int := (SELECT "ChildID" FROM "tblChild" WHERE "LastName" = 'Kid__T__');
    sch int := (SELECT "ScheduleID" FROM "tblSchedule" WHERE "ChildID" = kid);
    spec int := (SELECT "SpecialistID" FROM "tlkpSpecialist" WHERE "LastName" = 'Spec__T__');
    prov int := (SELECT "ProviderID" FROM "tblProvider" WHERE "ProviderName" = 'Provider __T__');
    prog int := (SELECT "ProgramID" FROM "tblProgram" WHERE "ProgramName" = 'Program __T__');
    cst int := (SELECT coalesce(max("CertificateStatusID"), 0) + 1 FROM "tlkpCertificateStatus");
    task int := (SELECT coalesce(max("ComplianceTaskID"), 0) + 1 FROM "tlkpComplianceTask");
    fc int := (SELECT coalesce(max("FamilyComplianceID"), 0) + 1 FROM "tblFamilyCompliance");
    ct int := (SELECT coalesce(max("CareTimeID"), 0) + 1 FROM "tlkpCareTime");
    chk int := (SELECT coalesce(max("CheckID"), 0) + 1 FROM "tblCheck");
    cert int := (SELECT coalesce(max("CertificateID"), 0) + 1 FROM "tcertCertificate");
    nt int := (SELECT coalesce(max("FamilyNoteTypeID"), 0) + 1 FROM "tlkpFamilyNoteType");
    comm int;
BEGIN
    INSERT INTO "tlkpCertificateStatus" ("CertificateStatusID", "CertificateStatus", "CertificateStatusCode") VALUES (cst, 'Mailed __T__', 'M');
    UPDATE "tblSchedule" SET "CertificateStatusID" = cst WHERE "ScheduleID" = sch;
    UPDATE "tblScheduleDetail" SET "Evening" = true, "PartTimeRate" = 31.5 WHERE "ScheduleID" = sch;
    INSERT INTO "tlnkScheduleDetailDay" ("ScheduleDetailID", "DayID")
    SELECT d."ScheduleDetailID", g FROM "tblScheduleDetail" d, generate_series(2, 6) g
    WHERE d."ScheduleID" = sch AND NOT EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" x WHERE x."ScheduleDetailID" = d."ScheduleDetailID");
    UPDATE "tblChild" SET "PhysicianName" = 'Dr __T__', "PhysicianPhoneNumber" = '555-0100' WHERE "ChildID" = kid;
    UPDATE "tblFamily" SET "PrimaryHomePhone" = '555-0111', "PrimaryWorkPhone" = '555-0122', "CaseNumber" = 'C__T__' WHERE "FamilyID" = fam;
    INSERT INTO "tlkpFamilyNoteType" ("FamilyNoteTypeID", "FamilyNoteType", "FamilyNoteTypeCode", "Message") VALUES (nt, 'Call __T__', 'C', false);
    INSERT INTO "tlnkFamilyNotes" ("FamilyNotesID", "FamilyID", "NotesDate", "Notes", "EntryUserID", "EntryDate", "FamilyNoteTypeID", "Viewed")
    VALUES ((SELECT coalesce(max("FamilyNotesID"), 0) + 1 FROM "tlnkFamilyNotes"), fam, '2026-02-05', 'Called about __T__', 1, now(), nt, false);
    INSERT INTO "tlnkFamilyST101" ("FamilyST101ID", "FamilyID", "ST101Date", "EnhancedReferralDate")
    VALUES ((SELECT coalesce(max("FamilyST101ID"), 0) + 1 FROM "tlnkFamilyST101"), fam, '2026-02-01', '2026-02-10');
    INSERT INTO "tlkpCommunicationType" ("CommType") VALUES ('Phone __T__') RETURNING "CommTypeID" INTO comm;
    INSERT INTO "tlnkChildEmergencyContact" ("ChildEmergencyContactID", "ChildID", "CommTypeID", "ContactName", "PhoneNumber", "HomePhoneNumber",
        "CellPhoneNumber", "Relationship", "AddSMS", "CellPhoneAddSMS", "HomePhoneAddSMS")
    VALUES ((SELECT coalesce(max("ChildEmergencyContactID"), 0) + 1 FROM "tlnkChildEmergencyContact"), kid, comm, 'Grandma __T__', '555-0133',
        '555-0144', '555-0155', 'Grandmother', false, false, false);
    INSERT INTO "tlkpComplianceTask" ("ComplianceTaskID", "ComplianceTask", "Family", "Provider", "Schedule", "ComplianceTaskCode")
    VALUES (task, 'Recertify __T__', true, false, false, 'R');
    INSERT INTO "tblFamilyCompliance" ("FamilyComplianceID", "FamilyID", "SpecialistID", "DueDate") VALUES (fc, fam, spec, '2026-03-15');
    INSERT INTO "tblFamilyComplianceTask" ("FamilyComplianceTaskID", "FamilyComplianceID", "ComplianceTaskID", "Memo")
    VALUES ((SELECT coalesce(max("FamilyComplianceTaskID"), 0) + 1 FROM "tblFamilyComplianceTask"), fc, task, 'Memo __T__');
    INSERT INTO "tlkpCareTime" ("CareTimeID", "CareTime", "CareTimeCode") VALUES (ct, 'Full __T__', 'F'), (ct + 1, 'Part __T__', 'P');
    INSERT INTO "tblFamilyFeeAdjustmentResult" ("ResultID", "FamilyID", "ChildID", "ProgramID", "ScheduleID", "ProviderID", "StartDate", "StopDate",
        "CareTimeID", "Total", "RealProgramID", "RealCareTimeID", "RealTotal", "AdjustmentTotal", "UserID")
    VALUES ((SELECT coalesce(max("ResultID"), 0) + 1 FROM "tblFamilyFeeAdjustmentResult"), fam, kid, prog, sch, prov, '2026-01-01', '2026-01-31',
        ct, 150, prog, ct + 1, 95.25, -54.75, 1);
    INSERT INTO "tblFamilyFeeResult" ("ResultID", "FamilyID", "ChildID", "ProgramID", "ScheduleID", "ProviderID", "StartDate", "StopDate", "PaymentTypeID",
        "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "UserID")
    VALUES ((SELECT coalesce(max("ResultID"), 0) + 1 FROM "tblFamilyFeeResult"), fam, kid, prog, sch, prov, '2026-01-15', '2026-01-31',
        (SELECT "PaymentTypeID" FROM "tblScheduleDetail" WHERE "ScheduleID" = sch LIMIT 1), 0, ct, 75, 1, 75, 1);
    INSERT INTO "tblCheck" ("CheckID", "CheckNumber", "BankAccountID", "CheckDate", "CheckPrintedDate", "DirectDeposit", "Void", "Reconciled")
    VALUES (chk, 70000 + chk, 0, '2026-03-06', '2026-03-06', false, false, true);
    UPDATE "tblAPLedger" SET "CheckID" = chk WHERE "ProviderID" = prov;
    INSERT INTO "tcertCertificate" ("CertificateID", "CreationDate", "EffectiveDate", "RequireActiveSchedule", "Type", "PrintAddress", "IncludeAllChildren")
    VALUES (cert, '2026-02-20', '2026-03-01', false, 2, 1, false);
    INSERT INTO "tcertSchedule" ("CertificateScheduleID", "CertificateID", "ScheduleID", "ChildID", "ProviderID", "DateEntered", "PrimaryProvider",
        "IncludeInProjection", "PayFamily", "Related", "SiblingDiscount", "PayActual", "PayEnrolled", "Premium", "SpecialNeedsRMRMultiplier")
    VALUES ((SELECT coalesce(max("CertificateScheduleID"), 0) + 1 FROM "tcertSchedule"), cert, sch, kid, prov, now(), true, true, false, false, false,
        false, false, false, false);
    INSERT INTO "tblFamilyIncomeFeeHistory" ("FamilyID", "IncomeAssessment", "EffectiveDate", "FamilyFeeType", "WaiveFee", "WaiveFoodProgramEligibility",
        "InitialStateMedian") VALUES (fam, 1, '2026-01-01', 0, false, false, false);
    INSERT INTO "tblScheduleFee" ("ScheduleFeeID", "ScheduleID", "FeeDescription", "FeeAmount", "FeeDate", "AppliesTo", "Recurrence", "PaidByParent")
    VALUES ((SELECT coalesce(max("ScheduleFeeID"), 0) + 1 FROM "tblScheduleFee"), sch, 'Registration __T__', 25, '2026-03-01', 0, 0, false);
    INSERT INTO "tlkpProviderRequiredDocument" ("ProviderRequiredDocumentID", "ProviderRequiredDocumentCode", "ProviderRequiredDocument")
    VALUES ((SELECT coalesce(max("ProviderRequiredDocumentID"), 0) + 1 FROM "tlkpProviderRequiredDocument"), 'L', 'License __T__');
    INSERT INTO "tlnkProviderNOARequiredDocument" ("ProviderNOARequiredDocumentID", "CertificateID", "ProviderRequiredDocumentID")
    SELECT coalesce(max("ProviderNOARequiredDocumentID"), 0) + 1, cert, (SELECT max("ProviderRequiredDocumentID") FROM "tlkpProviderRequiredDocument")
    FROM "tlnkProviderNOARequiredDocument";
    UPDATE "tblChild" SET "CD9608OnFile" = true, "CD9608Transfer" = 1, "CD9608EstimatedMonthlySavings" = 321.5 WHERE "ChildID" = kid;
END $$;
