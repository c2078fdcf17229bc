-- Rows for the report tests of ReportsETests.vb, added to the world of ReportsAData.sql under the same tag __T__: a
-- voided payment, a waived-fee income history, a rate book with a rate to age 4, regional market rates below the schedule's rate, a school
-- district with a school, a group with rights on two security objects, the administrator's rights on the family and
-- the provider, a text message sent, a waived delinquent fee, the provider's Trustline dates and result, the export
-- date of its payment, a family (red-flag), child and provider status, two
-- requests for documentation (one of a letter template), a classroom teacher, family and provider reminders of the
-- specialist, a payment moved to a new program by a program transfer,
-- a garnishment withheld from a payment not yet exported, the family's case number and two imported stage 1 rows.
DO $$
DECLARE
    fam int := (SELECT "FamilyID" FROM "tblFamily" WHERE "PrimaryLastName" = 'Fam__T__');
    kid int := (SELECT "ChildID" FROM "tblChild" WHERE "LastName" = 'Kid__T__');
    sch int := (SELECT "ScheduleID" FROM "tblSchedule" WHERE "ChildID" = kid);
    prov int := (SELECT "ProviderID" FROM "tblProvider" WHERE "ProviderName" = 'Provider __T__');
    pt int := (SELECT "PaymentTypeID" FROM "tlkpPaymentType" WHERE "PaymentType" = 'Care __T__');
    rt int; ct int; ab int; ptp int; rmr int; rb int; rbd int; dd int; grp int; o1 int; o2 int; usr int;
    sd int := (SELECT coalesce(max("SchoolDistrictID"), 0) + 1 FROM "tlkpSchoolDistrict");
BEGIN
    rt := 4;
    INSERT INTO "tlkpCareTime" ("CareTime") VALUES ('Full __T__') RETURNING "CareTimeID" INTO ct;
    -- Age brackets and family statuses have one-byte keys: the tests share one of each.
    SELECT "AgeBracketId" INTO ab FROM "tlkpAgeBracket" WHERE "AgeBracket" = 'Toddler E';
    IF ab IS NULL THEN INSERT INTO "tlkpAgeBracket" ("AgeBracket", "MinAge") VALUES ('Toddler E', 2) RETURNING "AgeBracketId" INTO ab; END IF;
    INSERT INTO "tlkpProviderType" ("ProviderType", "ProviderTypeExempt") VALUES ('Center __T__', false) RETURNING "ProviderTypeID" INTO ptp;
    INSERT INTO "tblAPLedger" ("LedgerDate", "IssueDate", "BatchID", "VoucherID", "FamilyID", "ChildID", "ProgramID", "ScheduleID",
        "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "InExcessOfMonthlyRMR",
        "UserID", "Void", "Exported", "DirectDepositExport", "PayFamily", "Breakfast", "Lunch", "Snack", "Dinner")
    SELECT '2026-04-02', NULL, 2, 7002, fam, kid, "ProgramID", sch, prov, '2026-03-01', '2026-03-31', pt, rt, ct, 321.09, 1, 321.09,
        false, 1, true, false, false, 0, false, false, false, false FROM "tblProgram" WHERE "ProgramName" = 'Program __T__';
    INSERT INTO "tblFamilyIncomeFeeHistory" ("FamilyID", "IncomeAssessment", "EffectiveDate", "IncomeTotal", "Size", "Rank", "FamilyFeeType", "WaiveFee",
        "WaiveFoodProgramEligibility", "InitialStateMedian") VALUES (fam, 1, '2026-01-01', 2345.67, 3, 2, 1, true, false, false);
    INSERT INTO "tblRateBook" ("ProviderID", "RateBookName") VALUES (prov, 'Book __T__') RETURNING "RateBookID" INTO rb;
    INSERT INTO "tlkpRateBookDetailDescription" ("RateBookDetailDescription", "FullFee", "PaymentTypeID") VALUES ('Toddler care __T__', false, pt)
        RETURNING "RateBookDetailDescriptionID" INTO dd;
    INSERT INTO "tblRateBookDetail" ("RateBookID", "RateBookDetailDescriptionID") VALUES (rb, dd) RETURNING "RateBookDetailID" INTO rbd;
    INSERT INTO "tblRateBookDetailRate" ("RateBookDetailID", "EffectiveDate", "StartAge", "StopAge", "RateTypeID", "FullTimeRate", "PartTimeRate")
        VALUES (rbd, '2026-01-01', 2, 4, rt, 876.54, 432.1);
    UPDATE "tblScheduleDetail" SET "RateBookDetailID" = rbd WHERE "ScheduleID" = sch;
    UPDATE "tblSchedule" SET "StopDate" = NULL WHERE "ScheduleID" = sch;
    INSERT INTO "tlkpRMRDescription" ("RMRDescription") VALUES ('RMR __T__') RETURNING "RMRDescriptionID" INTO rmr;
    INSERT INTO "tlkpRegionalMarketRate" ("RMRDescriptionID", "EffectiveDate", "ProviderTypeID", "AgeBracketID", "CareTimeID", "RateTypeID", "Rate")
        VALUES (rmr, '2025-07-01', ptp, ab, ct, rt, 11.22), (rmr, '2026-07-01', ptp, ab, ct, rt, 33.44);
    UPDATE "tblProvider" SET "RMRDescriptionID" = rmr, "ProviderTypeID" = ptp WHERE "ProviderID" = prov;
    UPDATE "tblScheduleDetail" SET "RateTypeID" = rt WHERE "ScheduleID" = sch;
    INSERT INTO "tlkpSchoolDistrict" ("SchoolDistrictID", "SchoolDistrict") VALUES (sd, 'District __T__');
    INSERT INTO "tblSchool" ("SchoolID", "SchoolName", "SchoolDistrictID", "Inactive")
        SELECT coalesce(max("SchoolID"), 0) + 1, 'School __T__', sd, false FROM "tblSchool";
    INSERT INTO "tlkpGroup" ("GroupName", "DisplayLicenseExpirationNotice") VALUES ('Group __T__', false) RETURNING "GroupID" INTO grp;
    INSERT INTO "tlkpObject" ("ObjectID", "ObjectTypeID", "ObjectName", "ObjectAlias") SELECT max("ObjectID") + 1, 1, 'ObjA__T__', 'Object A __T__' FROM "tlkpObject" RETURNING "ObjectID" INTO o1;
    INSERT INTO "tlkpObject" ("ObjectID", "ObjectTypeID", "ObjectName", "ObjectAlias") SELECT max("ObjectID") + 1, 1, 'ObjB__T__', 'Object B __T__' FROM "tlkpObject" RETURNING "ObjectID" INTO o2;
    INSERT INTO "tlnkSecurity" ("GroupID", "ObjectID", "CanView", "CanAdd", "CanEdit", "CanDelete") VALUES (grp, o1, true, true, false, false), (grp, o2, true, false, false, false);
    -- The restricted rights are a user's of their own (the administrator's would narrow the shared session's rights).
    INSERT INTO "tlkpUser" ("FirstName", "LastName", "Logon", "PasswordDate", "PasswordExpirationDays", "ForcePasswordChange", "LoggedIn", "WLLoggedIn",
        "DivisionAdmin", "CELDivisionID", "CELDivisionAdmin", "Inactive", "GroupID", "DivisionID")
        VALUES ('Restricted', 'User __T__', 'r__T__', current_date, 0, false, false, false, false, 0, false, false, grp, 1) RETURNING "UserID" INTO usr;
    INSERT INTO "tlnkFamilySecurity" ("UserID", "FamilyID", "CanView", "CanAdd", "CanEdit", "CanDelete") VALUES (usr, fam, true, false, false, false);
    INSERT INTO "tlnkProviderSecurity" ("UserID", "ProviderID", "CanView", "CanAdd", "CanEdit", "CanDelete") VALUES (usr, prov, true, true, false, false);
    UPDATE "tblFamily" SET "PrimaryCellPhone" = '(555) ' || fam WHERE "FamilyID" = fam;
    INSERT INTO "tblSMSLog" ("MessageID", "UserID", "PhoneNumber", "Description", "DateSend", "Send", "StatusID")
        VALUES ('M__T__', 1, '555' || fam, 'Reminder __T__', '2026-02-03 09:00', true, 1);
    INSERT INTO "tblProviderPaymentWaivedDelinquentFee" ("ChildID", "ProviderID", "StartDate", "StopDate", "CareTimeID", "RateTypeID", "Amount", "WaivedDelinquentFee")
        VALUES (kid, prov, '2026-02-01', '2026-02-28', ct, rt, 25.5, 1);
    INSERT INTO "tlkpTrustlineResults" ("ResultsDescription") VALUES ('Cleared __T__') RETURNING "TrustlineResultsID" INTO rt;
    UPDATE "tblProvider" SET "TrustlinePacketDueDate" = '2026-01-10', "TrustlineReAppDate" = '2026-02-05', "TrustlineRetForCorrDate" = '2026-02-06',
        "TrustlineResultsID" = rt, "TrustlineResultsDate" = '2026-02-07',
        "TrustlineSpecialistID" = (SELECT "SpecialistID" FROM "tlkpSpecialist" WHERE "LastName" = 'Spec__T__') WHERE "ProviderID" = prov;
    UPDATE "tblAPLedger" SET "ExportDate" = '2026-03-07' WHERE "ProviderID" = prov AND "Exported";
    SELECT "StatusID" INTO rt FROM "tlkpStatus" WHERE "Status" = 'Moving E';
    IF rt IS NULL THEN INSERT INTO "tlkpStatus" ("Status", "RedFlag", "StatusInactive") VALUES ('Moving E', true, false) RETURNING "StatusID" INTO rt; END IF;
    INSERT INTO "tlnkFamilyStatus" ("FamilyID", "StatusID", "StatusStartDate", "StatusMemo") VALUES (fam, rt, '2026-02-01', 'Memo fam __T__');
    INSERT INTO "tlkpChildStatus" ("ChildStatus", "ChildStatusRedFlag", "ChildStatusInactive") VALUES ('Waiting __T__', false, false) RETURNING "ChildStatusID" INTO rt;
    INSERT INTO "tlnkChildStatus" ("ChildStatusID", "ChildID", "StatusID", "StatusStartDate", "StatusMemo")
        VALUES ("spGetNextID"('ChildStatusID'), kid, rt, '2026-02-01', 'Memo kid __T__');
    INSERT INTO "tlkpProviderStatus" ("ProviderStatus", "ProviderStatusRedFlag", "ProviderStatusInactive") VALUES ('Review __T__', false, false) RETURNING "ProviderStatusID" INTO rt;
    INSERT INTO "tlnkProviderStatus" ("ProviderStatusID", "ProviderID", "StatusID", "StatusStartDate", "StatusMemo")
        VALUES ("spGetNextID"('ProviderStatusID'), prov, rt, '2026-02-01', 'Memo prov __T__');
    INSERT INTO "tlnkProviderRequestDocumentation" ("ProviderID", "CreationDate", "EffectiveDate", "Notes", "PrintAddress", "UserID")
        VALUES (prov, '2026-02-01', '2026-02-15', 'Request __T__', 1, 1) RETURNING "ProviderRequestDocumentationID" INTO rt;
    INSERT INTO "tlkpProviderRequiredDocument" ("ProviderRequiredDocument") VALUES ('License __T__') RETURNING "ProviderRequiredDocumentID" INTO ct;
    INSERT INTO "tlnkProviderRequestDocumentationDetail" ("ProviderRequestDocumentationID", "ProviderRequiredDocumentID") VALUES (rt, ct);
    INSERT INTO "tlkpProviderNOATemplate" ("NOA", "NOATermination", "Certificate", "RequestForDocumentation", "Spanish", "NOAText", "Letter")
        VALUES (false, false, false, true, false, 'Please call us __T__', true) RETURNING "ProviderNOATemplateID" INTO ct;
    INSERT INTO "tlnkProviderRequestDocumentation" ("ProviderID", "CreationDate", "EffectiveDate", "Notes", "PrintAddress", "UserID", "TemplateID")
        VALUES (prov, '2026-02-01', '2026-02-15', 'Letter __T__', 1, 1, ct);
    INSERT INTO "tblClassroomTeacher" ("ClassroomID", "LastName", "FirstName", "StartDate", "PrimaryTeacher")
        SELECT "ClassroomID", 'Teach__T__', 'Tia', '2026-01-01', true FROM "tblClassroom" WHERE "ProviderID" = prov;
    rt := (SELECT "SpecialistID" FROM "tlkpSpecialist" WHERE "LastName" = 'Spec__T__');
    INSERT INTO "tlnkFamilyReminder" ("FamilyReminderID", "FamilyID", "SpecialistID", "DueDate", "Description", "ComplianceEntry")
        SELECT "spGetNextID"('FamilyReviewID'), fam, rt, CASE n WHEN 1 THEN current_date + 5 ELSE '2026-02-10' END,
            CASE n WHEN 1 THEN 'Recertify __T__' ELSE 'Income proof __T__' END, n = 2 FROM generate_series(1, 2) n;
    INSERT INTO "tlnkProviderReminder" ("ProviderID", "SpecialistID", "DueDate", "Description", "ComplianceEntry")
        VALUES (prov, rt, current_date + 5, 'Visit __T__', false);
    INSERT INTO "tblProgram" ("ProgramName", "ProgramCode", "Inactive", "RMRDescriptionID", "UseProviderRMR")
        VALUES ('New program __T__', 'N__T__', false, 0, false) RETURNING "ProgramID" INTO ct;
    INSERT INTO "tblProgramTransfer" ("UserID", "ProgramIDOriginal", "ProgramIDNew")
        SELECT 1, "ProgramID", ct FROM "tblProgram" WHERE "ProgramName" = 'Program __T__';
    INSERT INTO "tblAPLedger" ("LedgerDate", "BatchID", "VoucherID", "FamilyID", "ChildID", "ProgramID", "ScheduleID", "ProviderID", "StartDate",
        "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "InExcessOfMonthlyRMR", "UserID", "Void", "Exported",
        "ExportDate", "DirectDepositExport", "PayFamily", "Breakfast", "Lunch", "Snack", "Dinner", "TransferDate")
    VALUES ('2026-04-05', 3, 7003, fam, kid, ct, sch, prov, '2026-01-01', '2026-01-31', pt, (SELECT min("RateTypeID") FROM "tlkpRateType"), (SELECT min("CareTimeID") FROM "tlkpCareTime"), 456.78, 1, 456.78, false, 1, false, true,
        '2026-04-06', false, 0, false, false, false, false, '2026-04-10');
    INSERT INTO "tblProviderGarnishment" ("ProviderID", "GarnishmentType", "GarnishmentRate", "GarnishmentTotal", "StartDate", "StopDate", "PayTo")
        VALUES (prov, 1, 20, 200, '2026-05-01', '2026-12-31', prov) RETURNING "ProviderGarnishmentID" INTO ct;
    INSERT INTO "tblAPLedger" ("LedgerDate", "BatchID", "VoucherID", "FamilyID", "ChildID", "ProgramID", "ScheduleID", "ProviderID", "ProviderGarnishmentID",
        "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "InExcessOfMonthlyRMR", "UserID", "Void", "Exported",
        "DirectDepositExport", "PayFamily", "Breakfast", "Lunch", "Snack", "Dinner")
    SELECT '2026-06-05', 4, 7004, fam, kid, "ProgramID", sch, prov, ct, '2026-05-01', '2026-05-31', pt, (SELECT min("RateTypeID") FROM "tlkpRateType"), (SELECT min("CareTimeID") FROM "tlkpCareTime"), -20.25, 1, -20.25, false, 1, false, false,
        false, 0, false, false, false, false FROM "tblProgram" WHERE "ProgramName" = 'Program __T__';
    UPDATE "tblFamily" SET "CaseNumber" = 'C__T__' WHERE "FamilyID" = fam;
    INSERT INTO "tblStage1Invoicing" ("CaseNumber", "PID", "ParticipantLastName", "ParticipantFirstName", "ChildLastName", "ChildFirstName", "StartDate",
        "StopDate", "ServiceMonthYear", "OADescription", "Amount", "ImportDate")
    VALUES ('C__T__', 'P1__T__', 'Other__T__', 'Pat', 'Kid__T__', 'Kim', '2026-01-01', '2026-06-30', '02/2026', 'OA __T__', 300, now()),
           ('X__T__', 'P2__T__', 'Lone__T__', 'Lee', 'Solo__T__', 'Sue', '2026-02-01', '2026-02-28', '02/2026', NULL, 200, now());
END $$;
