-- Rows the report tests J181–J212 (ReportsDTests.vb) add to ReportsAData.sql's world under the same tag __T__: a log
-- note and a non-operational day of the provider, its GAIN number, the family's case number, the child's GEARS ID,
-- the payment's export date, the primary parent's employer (Acme __T__, Mondays 9 to 5) and need status, the child's
-- schedule on Mondays, a family fee of 50 for March, a queued payment for March (control number Q__T__, which voucher 7002 pays already), the income record's wages of 2400 in two calculation lines (1,500 and 900), a pending application (status PD__T__) received 2026-01-05 and completed 2026-01-25, two polio doses, a food program eligibility (family of 3 under 50,000), an RMR alert, a direct deposit notification of two lines, and a second payment whose amount is 10% over its rate × units.
DO $$
DECLARE
    prov int := (SELECT "ProviderID" FROM "tblProvider" WHERE "ProviderName" = 'Provider __T__');
    kid int := (SELECT "ChildID" FROM "tblChild" WHERE "LastName" = 'Kid__T__');
    nt int := (SELECT coalesce(max("providerNoteTypeID"), 0) + 1 FROM "tlkpproviderNoteType");
    dt int := (SELECT coalesce(max("ProviderNonOperationalDayTypeID"), 0) + 1 FROM "tlkpProviderNonOperationalDayType");
BEGIN
    INSERT INTO "tlkpproviderNoteType" ("providerNoteTypeID", "providerNoteType", "providerNoteTypeCode", "Message") VALUES (nt, 'Call __T__', 'C', false);
    INSERT INTO "tlnkProviderLog" ("ProviderLogID", "ProviderID", "LogDate", "LogNotes", "EntryUserID", "EntryDate", "ProviderNoteTypeID", "Viewed")
    VALUES ((SELECT coalesce(max("ProviderLogID"), 0) + 1 FROM "tlnkProviderLog"), prov, '2026-02-10', 'Note __T__', 1, '2026-02-10', nt, false);
    INSERT INTO "tlkpProviderNonOperationalDayType" ("ProviderNonOperationalDayTypeID", "ProviderNonOperationalDayType") VALUES (dt, 'Holiday __T__');
    INSERT INTO "tlnkProviderNonOperationalDays" ("ProviderNonOperationalDayID", "ProviderID", "NonOperationalDate", "NonOperationalPay", "Description", "ProviderNonOperationalDayTypeID")
    SELECT m + i, prov, d, i = 1, t, dt FROM (SELECT coalesce(max("ProviderNonOperationalDayID"), 0) m FROM "tlnkProviderNonOperationalDays") x,
        (VALUES (1, '2026-02-16'::timestamp, 'Closed __T__'), (2, '2026-05-25', 'Memorial __T__')) v(i, d, t);
    INSERT INTO "tblProviderGAIN" ("ProviderGAINID", "ProviderID", "GAINNumber") VALUES ((SELECT coalesce(max("ProviderGAINID"), 0) + 1 FROM "tblProviderGAIN"), prov, 'G__T__');
    INSERT INTO "tblProviderPaymentRMRAlert" ("ProviderPaymentAlertRMRRMRID", "ProviderID", "ChildID", "StartDate", "StopDate", "Description", "EntryDate", "EntryUserID")
    VALUES ((SELECT coalesce(max("ProviderPaymentAlertRMRRMRID"), 0) + 1 FROM "tblProviderPaymentRMRAlert"), prov, kid, '2026-02-01', '2026-02-28', 'Over RMR __T__', now(), 1);
    INSERT INTO "tblProviderDirectDepositNotification" ("ProviderDirectDepositNotificationID", "CheckNumber", "EFTNotificationNo", "CheckDate",
        "ProviderID", "VendorID", "ProviderName", "ProviderAddress1", "ProviderCity", "ProviderState", "ProviderZipCode", "DetailDescription1",
        "InvoiceNumber", "PaymentStartDate", "PaymentStopDate", "PaymentType", "InvoiceAmount")
    SELECT m + i, 4400 + prov, 'EFT__T__', '2026-03-06', prov, 'AP__T__', 'Payee __T__', '1 Main St', 'Town__T__', 'CA', '95000', 'Kim Kid__T__',
           'V' || i, '2026-02-01', '2026-02-28', 'Care __T__', i * 100.25
    FROM (SELECT coalesce(max("ProviderDirectDepositNotificationID"), 0) m FROM "tblProviderDirectDepositNotification") x, generate_series(1, 2) i;
    INSERT INTO "tlkpImmunization" ("ImmunizationID", "ImmunizationCode", "Immunization")
    VALUES ((SELECT coalesce(max("ImmunizationID"), 0) + 1 FROM "tlkpImmunization"), 'POLIO', 'Polio __T__');
    INSERT INTO "tlnkChildImmunization" ("ChildImmunizationID", "ChildID", "ImmunizationID", "ImmunizationDate")
    SELECT m + i, kid, (SELECT max("ImmunizationID") FROM "tlkpImmunization"), d
    FROM (SELECT coalesce(max("ChildImmunizationID"), 0) m FROM "tlnkChildImmunization") x, (VALUES (1, '2022-05-01'::timestamp), (2, '2022-07-01')) v(i, d);
    INSERT INTO "tlkpFoodProgramEligibilityStatus" ("FoodProgramEligibilityStatusID", "FoodProgramEligibilityStatus", "FoodProgramEligibilityStatusCode")
    VALUES ((SELECT coalesce(max("FoodProgramEligibilityStatusID"), 0) + 1 FROM "tlkpFoodProgramEligibilityStatus"), 'Free __T__', 'F');
    DELETE FROM "tlkpFoodProgramEligibility" WHERE "EffectiveDate" = '2026-01-31';  -- an earlier test's table of that date
    INSERT INTO "tlkpFoodProgramEligibility" ("FoodProgramEligibilityID", "EffectiveDate", "FamilySize", "IncomeStart", "IncomeStop", "FoodProgramEligibilityStatusID")
    VALUES ((SELECT coalesce(max("FoodProgramEligibilityID"), 0) + 1 FROM "tlkpFoodProgramEligibility"), '2026-01-31', 3, 0, 50000,
            (SELECT max("FoodProgramEligibilityStatusID") FROM "tlkpFoodProgramEligibilityStatus"));
    INSERT INTO "tblFamilyIncomeFeeHistory" ("IncomeFeeID", "FamilyID", "IncomeAssessment", "EffectiveDate", "FamilyFeeType", "WaiveFee",
        "WaiveFoodProgramEligibility", "InitialStateMedian", "Size", "FoodProgramSize", "IncomeTotal", "FoodProgramIncomeTotal", "Rank", "Percentile")
    VALUES ((SELECT coalesce(max("IncomeFeeID"), 0) + 1 FROM "tblFamilyIncomeFeeHistory"), (SELECT "FamilyID" FROM "tblChild" WHERE "ChildID" = kid),
            1, '2026-01-15', 1, false, false, false, 3, 3, 2400, 28800, 12, 40.5);
    INSERT INTO "tlkpIncomeSource" ("IncomeSourceID", "IncomeSource", "ApplyToSubsidy", "ApplyToFoodProgram")
    VALUES ((SELECT coalesce(max("IncomeSourceID"), 0) + 1 FROM "tlkpIncomeSource"), 'Wages __T__', true, true);
    INSERT INTO "tsysIncomePeriod" ("ID", "IncomePeriod", "IncomeMultiplier") VALUES ((SELECT coalesce(max("ID"), 0) + 1 FROM "tsysIncomePeriod"), 'Monthly __T__', 1);
    INSERT INTO "tlnkFamilyIncome" ("FamilyIncomeID", "IncomeFeeID", "IncomeSourceID", "IncomeAmount", "FamilyMemberName", "IncomeDescription")
    VALUES ((SELECT coalesce(max("FamilyIncomeID"), 0) + 1 FROM "tlnkFamilyIncome"), (SELECT max("IncomeFeeID") FROM "tblFamilyIncomeFeeHistory"),
            (SELECT max("IncomeSourceID") FROM "tlkpIncomeSource"), 2400, 'Pat Fam__T__', 'Job __T__');
    INSERT INTO "tlnkFamilyIncomeCalculation" ("FamilyIncomeCalculationID", "FamilyIncomeID", "IncomeCalculationMethod")
    VALUES ((SELECT coalesce(max("FamilyIncomeCalculationID"), 0) + 1 FROM "tlnkFamilyIncomeCalculation"), (SELECT max("FamilyIncomeID") FROM "tlnkFamilyIncome"), 1);
    INSERT INTO "tlnkFamilyIncomeCalculationDetail" ("FamilyIncomeCalculationDetailID", "FamilyIncomeCalculationID", "CalcTotalAmount", "IncomePayPeriod",
        "IncomePayPeriodMultiplier", "IncomeDescription")
    SELECT m + i, (SELECT max("FamilyIncomeCalculationID") FROM "tlnkFamilyIncomeCalculation"), a, (SELECT max("ID") FROM "tsysIncomePeriod"), 1, 'Pay ' || i || ' __T__'
    FROM (SELECT coalesce(max("FamilyIncomeCalculationDetailID"), 0) m FROM "tlnkFamilyIncomeCalculationDetail") x, (VALUES (1, 1500), (2, 900)) v(i, a);
    INSERT INTO "tlkpStatus" ("StatusID", "Status", "StatusCode", "RedFlag", "StatusInactive")
    VALUES ((SELECT coalesce(max("StatusID"), 0) + 1 FROM "tlkpStatus"), 'Pending __T__', 'PD__T__', false, false);
    INSERT INTO "tlnkFamilyStatus" ("FamilyStatusID", "FamilyID", "StatusID", "StatusStartDate", "StatusStopDate")
    VALUES ((SELECT coalesce(max("FamilyStatusID"), 0) + 1 FROM "tlnkFamilyStatus"), (SELECT "FamilyID" FROM "tblChild" WHERE "ChildID" = kid),
            (SELECT max("StatusID") FROM "tlkpStatus"), '2026-01-05', '2026-01-25');
    UPDATE "tblFamily" SET "CaseNumber" = 'CASE__T__', "PrimarySSN" = '111-22-3333' WHERE "PrimaryLastName" = 'Fam__T__';
    UPDATE "tblChild" SET "GEARSClientID" = 'CID__T__', "PhysicianName" = 'Dr __T__' WHERE "ChildID" = kid;
    UPDATE "tblProvider" SET "LicenseNoPreSchool" = 'LIC__T__', "MaximumEnrollment" = 4, "Email" = 'p__T__@example.org' WHERE "ProviderID" = prov;
    UPDATE "tblAPLedger" SET "ExportDate" = '2026-03-10' WHERE "ProviderID" = prov;
    INSERT INTO "tblAPLedger" ("LedgerID", "LedgerDate", "BatchID", "VoucherID", "FamilyID", "ChildID", "ProgramID", "ScheduleID", "ProviderID", "StartDate",
        "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "InExcessOfMonthlyRMR", "UserID", "Void", "Exported",
        "DirectDepositExport", "PayFamily", "Breakfast", "Lunch", "Snack", "Dinner")
    SELECT (SELECT max("LedgerID") + 1 FROM "tblAPLedger"), '2026-04-05', 2, 7002, "FamilyID", "ChildID", "ProgramID", "ScheduleID", prov, '2026-03-01', '2026-03-31', "PaymentTypeID", 0, 0,
           100, 5, 550, false, 1, false, false, false, 0, false, false, false, false
    FROM "tblAPLedger" WHERE "ProviderID" = prov;
    INSERT INTO "tblProviderPaymentQueue" ("QueueID", "QueueSubmissionDate", "ControlNumber", "UserID", "FamilyID", "ChildID", "ProgramID", "ScheduleID",
        "ScheduleDetailID", "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total",
        "InExcessOfMonthlyRMR", "OnHold", "PayFamily", "Breakfast", "Lunch", "Snack", "Dinner")
    SELECT (SELECT coalesce(max("QueueID"), 0) + 1 FROM "tblProviderPaymentQueue"), '2026-04-02', 'Q__T__', 1, l."FamilyID", l."ChildID", l."ProgramID",
           l."ScheduleID", NULL, prov, '2026-03-01', '2026-03-31', l."PaymentTypeID", 0, 0, 60, 5, 300, false, false, false, false, false, false, false
    FROM "tblAPLedger" l WHERE l."ProviderID" = prov AND l."VoucherID" = 7002;
    INSERT INTO "tblARLedger" ("LedgerID", "LedgerDate", "BatchID", "InvoiceID", "InvoiceDate", "FamilyID", "ChildID", "ProgramID", "ProviderID",
        "StartDate", "StopDate", "Total", "TransactionTypeID", "Description", "UserID", "Void")
    SELECT (SELECT max("LedgerID") + 1 FROM "tblARLedger"), '2026-03-01', 1, 9500, '2026-03-01', l."FamilyID", l."ChildID", l."ProgramID", prov,
           '2026-03-01', '2026-03-31', 50, (SELECT "TransactionTypeID" FROM "tlkpTransactionType" WHERE "TransactionType" = 'Fee __T__'), 'Fee March __T__', 1, false
    FROM "tblAPLedger" l WHERE l."ProviderID" = prov AND l."VoucherID" = 7002;
    INSERT INTO "tlnkScheduleDetailDay" ("ScheduleDetailDayID", "ScheduleDetailID", "DayID")
    SELECT (SELECT coalesce(max("ScheduleDetailDayID"), 0) + 1 FROM "tlnkScheduleDetailDay"), sd."ScheduleDetailID", 2
    FROM "tblScheduleDetail" sd JOIN "tblSchedule" sc ON sc."ScheduleID" = sd."ScheduleID" WHERE sc."ChildID" = kid;
    INSERT INTO "tlkpNeedStatus" ("NeedStatusID", "NeedStatus", "NeedStatusCode", "Inactive")
    VALUES ((SELECT coalesce(max("NeedStatusID"), 0) + 1 FROM "tlkpNeedStatus"), 'Working __T__', 'W', false);
    INSERT INTO "tlnkFamilyNeedStatus" ("FamilyNeedStatusID", "FamilyID", "NeedStatusID", "StartDate")
    VALUES ((SELECT coalesce(max("FamilyNeedStatusID"), 0) + 1 FROM "tlnkFamilyNeedStatus"), (SELECT "FamilyID" FROM "tblChild" WHERE "ChildID" = kid),
            (SELECT max("NeedStatusID") FROM "tlkpNeedStatus"), '2026-01-01');
    INSERT INTO "tblFamilyEmployment" ("FamilyEmploymentID", "FamilyID", "ParentTypeID", "CompanyName", "Address1", "City", "State", "ZipCode", "StartDate")
    VALUES ((SELECT coalesce(max("FamilyEmploymentID"), 0) + 1 FROM "tblFamilyEmployment"), (SELECT "FamilyID" FROM "tblChild" WHERE "ChildID" = kid),
            1, 'Acme __T__', '9 Work Rd', 'Town__T__', 'CA', '95002', '2025-01-01');
    INSERT INTO "tblFamilyEmploymentSchedule" ("FamilyEmploymentScheduleID", "FamilyEmploymentID", "EffectiveDate", "WeeklyHours")
    VALUES ((SELECT coalesce(max("FamilyEmploymentScheduleID"), 0) + 1 FROM "tblFamilyEmploymentSchedule"), (SELECT max("FamilyEmploymentID") FROM "tblFamilyEmployment"), '2025-01-01', 8);
    INSERT INTO "tblFamilyEmploymentScheduleDetail" ("FamilyEmploymentScheduleDetailID", "FamilyEmploymentScheduleID", "Variable", "StartTime", "StopTime", "Hours")
    VALUES ((SELECT coalesce(max("FamilyEmploymentScheduleDetailID"), 0) + 1 FROM "tblFamilyEmploymentScheduleDetail"),
            (SELECT max("FamilyEmploymentScheduleID") FROM "tblFamilyEmploymentSchedule"), false, '1900-01-01 09:00', '1900-01-01 17:00', 8);
    INSERT INTO "tblFamilyEmploymentScheduleDetailDay" ("FamilyEmploymentScheduleDetailDayID", "FamilyEmploymentScheduleDetailID", "DayID")
    VALUES ((SELECT coalesce(max("FamilyEmploymentScheduleDetailDayID"), 0) + 1 FROM "tblFamilyEmploymentScheduleDetailDay"),
            (SELECT max("FamilyEmploymentScheduleDetailID") FROM "tblFamilyEmploymentScheduleDetail"), 2);
END $$;
