-- Rows the report tests of ReportsDTests.vb add to ReportsAData.sql's world under the same tag __T__: a log
-- note and two non-operational days of the provider, its GAIN number, license, maximum (4) and e-mail, an RMR alert,
-- a direct deposit notification of two lines, the family's case number, a pending application (status PD__T__)
-- received 2026-01-05 and completed 2026-01-25, the child's status (Enrolled __T__), GEARS ID, physician and two polio doses, a food program
-- eligibility (a food program household of 8 under 50,000), the income record's wages of 2400 in two calculation lines (1,500 and 900),
-- the payment's export date, a second payment (voucher 7002: 550 for 5 units at 100, 10% over) for March, a family
-- fee of 50 for March, a queued payment for March (control number Q__T__), the primary parent's employer
-- (Acme __T__, Mondays 9 to 5) and need status, the child's schedule on Mondays, a request for documentation (certificate of type
-- 10) asking for W-9 __T__, and the certificate options the notices read. Keys come from the identities.
DO $$
DECLARE
    prov int := (SELECT "ProviderID" FROM "tblProvider" WHERE "ProviderName" = 'Provider __T__');
    kid int := (SELECT "ChildID" FROM "tblChild" WHERE "LastName" = 'Kid__T__');
    fam int := (SELECT "FamilyID" FROM "tblChild" WHERE "LastName" = 'Kid__T__');
    id int; id2 int;
BEGIN
    INSERT INTO "tlkpproviderNoteType" ("providerNoteType", "providerNoteTypeCode", "Message") VALUES ('Call __T__', 'C', false) RETURNING "providerNoteTypeID" INTO id;
    INSERT INTO "tlnkProviderLog" ("ProviderLogID", "ProviderID", "LogDate", "LogNotes", "EntryUserID", "EntryDate", "ProviderNoteTypeID", "Viewed")
    VALUES ("spGetNextID"('ProviderLogID'), prov, '2026-02-10', 'Note __T__', 1, '2026-02-10', id, false);
    INSERT INTO "tlkpProviderNonOperationalDayType" ("ProviderNonOperationalDayType") VALUES ('Holiday __T__') RETURNING "ProviderNonOperationalDayTypeID" INTO id;
    INSERT INTO "tlnkProviderNonOperationalDays" ("ProviderID", "NonOperationalDate", "NonOperationalPay", "Description", "ProviderNonOperationalDayTypeID")
    VALUES (prov, '2026-02-16', true, 'Closed __T__', id), (prov, '2026-05-25', false, 'Memorial __T__', id);
    INSERT INTO "tblProviderGAIN" ("ProviderID", "GAINNumber") VALUES (prov, 'G__T__');
    UPDATE "tblProvider" SET "LicenseNoPreSchool" = 'LIC__T__', "MaximumEnrollment" = 4, "Email" = 'p__T__@example.org' WHERE "ProviderID" = prov;
    INSERT INTO "tblProviderPaymentRMRAlert" ("ProviderID", "ChildID", "StartDate", "StopDate", "Description", "EntryDate", "EntryUserID")
    VALUES (prov, kid, '2026-02-01', '2026-02-28', 'Over RMR __T__', now(), 1);
    INSERT INTO "tblProviderDirectDepositNotification" ("CheckNumber", "EFTNotificationNo", "CheckDate", "ProviderID", "VendorID", "ProviderName",
        "ProviderAddress1", "ProviderCity", "ProviderState", "ProviderZipCode", "DetailDescription1", "InvoiceNumber", "PaymentStartDate",
        "PaymentStopDate", "PaymentType", "InvoiceAmount")
    SELECT 4400 + prov, 'EFT__T__', '2026-03-06', prov, 'AP__T__', 'Payee __T__', '1 Main St', 'Town__T__', 'CA', '95000', 'Kim Kid__T__',
           'V' || i, '2026-02-01', '2026-02-28', 'Care __T__', i * 100.25
    FROM generate_series(1, 2) i;
    UPDATE "tblFamily" SET "CaseNumber" = 'CASE__T__', "PrimarySSN" = '111-22-3333' WHERE "FamilyID" = fam;
    INSERT INTO "tlkpStatus" ("Status", "StatusCode", "RedFlag", "StatusInactive") VALUES ('Pending __T__', 'PD__T__', false, false) RETURNING "StatusID" INTO id;
    INSERT INTO "tlnkFamilyStatus" ("FamilyID", "StatusID", "StatusStartDate", "StatusStopDate") VALUES (fam, id, '2026-01-05', '2026-01-25');
    INSERT INTO "tlkpChildStatus" ("ChildStatus", "ChildStatusCode", "ChildStatusRedFlag", "ChildStatusInactive") VALUES ('Enrolled __T__', 'E', false, false)
    RETURNING "ChildStatusID" INTO id;
    INSERT INTO "tlnkChildStatus" ("ChildStatusID", "ChildID", "StatusID", "StatusStartDate")
    VALUES ((SELECT coalesce(max("ChildStatusID"), 0) + 1 FROM "tlnkChildStatus"), kid, id, '2026-01-01');
    UPDATE "tblChild" SET "GEARSClientID" = 'CID__T__', "PhysicianName" = 'Dr __T__' WHERE "ChildID" = kid;
    INSERT INTO "tlkpImmunization" ("ImmunizationCode", "Immunization") VALUES ('POLIO', 'Polio __T__') RETURNING "ImmunizationID" INTO id;
    INSERT INTO "tlnkChildImmunization" ("ChildID", "ImmunizationID", "ImmunizationDate") VALUES (kid, id, '2022-05-01'), (kid, id, '2022-07-01');
    INSERT INTO "tlkpFoodProgramEligibilityStatus" ("FoodProgramEligibilityStatus", "FoodProgramEligibilityStatusCode") VALUES ('Free __T__', 'F')
    RETURNING "FoodProgramEligibilityStatusID" INTO id;
    DELETE FROM "tlkpFoodProgramEligibility" WHERE "EffectiveDate" = '2026-01-31';  -- an earlier test's table of that date
    INSERT INTO "tlkpFoodProgramEligibility" ("EffectiveDate", "FamilySize", "IncomeStart", "IncomeStop", "FoodProgramEligibilityStatusID")
    VALUES ('2026-01-31', 8, 0, 50000, id);
    INSERT INTO "tblFamilyIncomeFeeHistory" ("FamilyID", "IncomeAssessment", "EffectiveDate", "FamilyFeeType", "WaiveFee", "WaiveFoodProgramEligibility",
        "InitialStateMedian", "Size", "FoodProgramSize", "IncomeTotal", "FoodProgramIncomeTotal", "Rank", "Percentile")
    VALUES (fam, 1, '2026-01-15', 1, false, false, false, 3, 8, 2400, 28800, 12, 40.5) RETURNING "IncomeFeeID" INTO id;
    INSERT INTO "tlkpIncomeSource" ("IncomeSource", "ApplyToSubsidy", "ApplyToFoodProgram") VALUES ('Wages __T__', true, true) RETURNING "IncomeSourceID" INTO id2;
    INSERT INTO "tlnkFamilyIncome" ("IncomeFeeID", "IncomeSourceID", "IncomeAmount", "FamilyMemberName", "IncomeDescription")
    VALUES (id, id2, 2400, 'Pat Fam__T__', 'Job __T__') RETURNING "FamilyIncomeID" INTO id;
    INSERT INTO "tlnkFamilyIncomeCalculation" ("FamilyIncomeID", "IncomeCalculationMethod") VALUES (id, 1) RETURNING "FamilyIncomeCalculationID" INTO id;
    INSERT INTO "tsysIncomePeriod" ("IncomePeriod", "IncomeMultiplier") VALUES ('Monthly __T__', 1) RETURNING "ID" INTO id2;
    INSERT INTO "tlnkFamilyIncomeCalculationDetail" ("FamilyIncomeCalculationID", "CalcTotalAmount", "IncomePayPeriod", "IncomePayPeriodMultiplier", "IncomeDescription")
    VALUES (id, 1500, id2, 1, 'Pay 1 __T__'), (id, 900, id2, 1, 'Pay 2 __T__');
    UPDATE "tblAPLedger" SET "ExportDate" = '2026-03-10' WHERE "ProviderID" = prov;
    INSERT INTO "tblAPLedger" ("LedgerDate", "BatchID", "VoucherID", "FamilyID", "ChildID", "ProgramID", "ScheduleID", "ProviderID", "StartDate",
        "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "InExcessOfMonthlyRMR", "UserID", "Void", "Exported",
        "DirectDepositExport", "PayFamily", "Breakfast", "Lunch", "Snack", "Dinner")
    SELECT '2026-04-05', 2, 7002, "FamilyID", "ChildID", "ProgramID", "ScheduleID", prov, '2026-03-01', '2026-03-31', "PaymentTypeID", "RateTypeID", "CareTimeID",
           100, 5, 550, false, 1, false, false, false, 0, false, false, false, false
    FROM "tblAPLedger" WHERE "ProviderID" = prov;
    INSERT INTO "tblARLedger" ("LedgerDate", "BatchID", "InvoiceID", "InvoiceDate", "FamilyID", "ChildID", "ProgramID", "ProviderID",
        "StartDate", "StopDate", "Total", "TransactionTypeID", "Description", "UserID", "Void")
    SELECT '2026-03-01', 1, "spGetNextID"('InvoiceID'), '2026-03-01', l."FamilyID", l."ChildID", l."ProgramID", prov, '2026-03-01', '2026-03-31', 50,
           (SELECT "TransactionTypeID" FROM "tlkpTransactionType" WHERE "TransactionType" = 'Fee __T__'), 'Fee March __T__', 1, false
    FROM "tblAPLedger" l WHERE l."ProviderID" = prov AND l."VoucherID" = 7002;
    INSERT INTO "tblProviderPaymentQueue" ("QueueSubmissionDate", "ControlNumber", "UserID", "FamilyID", "ChildID", "ProgramID", "ScheduleID",
        "ScheduleDetailID", "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total",
        "InExcessOfMonthlyRMR", "OnHold", "PayFamily", "Breakfast", "Lunch", "Snack", "Dinner")
    SELECT '2026-04-02', 'Q__T__', 1, l."FamilyID", l."ChildID", l."ProgramID", l."ScheduleID", NULL, prov, '2026-03-01', '2026-03-31',
           l."PaymentTypeID", l."RateTypeID", l."CareTimeID", 60, 5, 300, false, false, false, false, false, false, false
    FROM "tblAPLedger" l WHERE l."ProviderID" = prov AND l."VoucherID" = 7002;
    -- Mondays only (ReportsAData.sql schedules the child Monday to Friday).
    DELETE FROM "tlnkScheduleDetailDay" dd USING "tblScheduleDetail" sd JOIN "tblSchedule" sc ON sc."ScheduleID" = sd."ScheduleID"
    WHERE dd."ScheduleDetailID" = sd."ScheduleDetailID" AND sc."ChildID" = kid;
    INSERT INTO "tlnkScheduleDetailDay" ("ScheduleDetailID", "DayID")
    SELECT sd."ScheduleDetailID", 2 FROM "tblScheduleDetail" sd JOIN "tblSchedule" sc ON sc."ScheduleID" = sd."ScheduleID" WHERE sc."ChildID" = kid;
    INSERT INTO "tlkpNeedStatus" ("NeedStatus", "NeedStatusCode", "Inactive") VALUES ('Working __T__', 'W', false) RETURNING "NeedStatusID" INTO id;
    INSERT INTO "tlnkFamilyNeedStatus" ("FamilyID", "NeedStatusID", "StartDate") VALUES (fam, id, '2026-01-01');
    id := (SELECT coalesce(max("FamilyEmploymentID"), 0) + 1 FROM "tblFamilyEmployment");
    INSERT INTO "tblFamilyEmployment" ("FamilyEmploymentID", "FamilyID", "ParentTypeID", "CompanyName", "Address1", "City", "State", "ZipCode", "StartDate")
    VALUES (id, fam, 1, 'Acme __T__', '9 Work Rd', 'Town__T__', 'CA', '95002', '2025-01-01');
    id2 := (SELECT coalesce(max("FamilyEmploymentScheduleID"), 0) + 1 FROM "tblFamilyEmploymentSchedule");
    INSERT INTO "tblFamilyEmploymentSchedule" ("FamilyEmploymentScheduleID", "FamilyEmploymentID", "EffectiveDate", "WeeklyHours") VALUES (id2, id, '2025-01-01', 8);
    INSERT INTO "tblFamilyEmploymentScheduleDetail" ("FamilyEmploymentScheduleID", "Variable", "StartTime", "StopTime", "Hours")
    VALUES (id2, false, '1900-01-01 09:00', '1900-01-01 17:00', 8) RETURNING "FamilyEmploymentScheduleDetailID" INTO id;
    INSERT INTO "tblFamilyEmploymentScheduleDetailDay" ("FamilyEmploymentScheduleDetailID", "DayID") VALUES (id, 2);
    id := "InsertCertificate"((SELECT "ScheduleID" FROM "tblSchedule" WHERE "ChildID" = kid), now()::timestamp, '2026-03-02', true, 'Docs __T__',
                              10::smallint, 1::smallint, false, false, false, 1);
    INSERT INTO "tlkpProviderRequiredDocument" ("ProviderRequiredDocumentCode", "ProviderRequiredDocument") VALUES ('W9', 'W-9 __T__') RETURNING "ProviderRequiredDocumentID" INTO id2;
    INSERT INTO "tlnkProviderNOARequiredDocument" ("CertificateID", "ProviderRequiredDocumentID") VALUES (id, id2);
END $$;
