-- CARE report procedures as PostgreSQL functions (LIC-9040, monthly
-- attendance billing, outstanding invoices, payment export log / GEARS / summary / validation, personal rights,
-- provider count, enrollment count, listing by program, log notes, non-operational days, direct deposit).
-- Named and parametered as the report controllers call them. An ID criterion of 0 (or none) means every one; IDs are
-- double precision, since some controllers send doubles. AgencyOwnedCenter 1 agency-owned centers, 0 the others,
-- anything else all.

-- Each child's schedules that overlap [s, e], with the child, family, provider and classroom.
CREATE OR REPLACE FUNCTION "rptdSchedules"(s timestamp, e timestamp, div double precision, prov double precision,
    cls double precision, aoc double precision DEFAULT 2, kid double precision DEFAULT 0, fam double precision DEFAULT 0)
RETURNS TABLE ("ScheduleID" integer, "ChildID" integer, "FamilyID" integer, "ProviderID" integer, "ClassroomID" integer,
               "StartDate" timestamp, "StopDate" timestamp, "ChildName" text, "ParentName" text, "ProviderName" text, "ClassName" text)
LANGUAGE sql STABLE AS $$
    SELECT sc."ScheduleID", sc."ChildID", c."FamilyID", sc."ProviderID", sc."ClassroomID", sc."StartDate", sc."StopDate",
           c."LastName" || ', ' || c."FirstName", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", p."ProviderName", cl."ClassName"
    FROM "tblSchedule" sc
    JOIN "tblChild" c ON c."ChildID" = sc."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = sc."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = sc."ClassroomID"
    WHERE (s IS NULL OR coalesce(sc."StopDate", s) >= s) AND (e IS NULL OR sc."StartDate" <= e)
      AND (coalesce(div, 0) = 0 OR f."DivisionID" = div)
      AND (coalesce(prov, 0) = 0 OR sc."ProviderID" = prov)
      AND (coalesce(cls, 0) = 0 OR sc."ClassroomID" = cls)
      AND (coalesce(kid, 0) = 0 OR sc."ChildID" = kid)
      AND (coalesce(fam, 0) = 0 OR c."FamilyID" = fam)
      AND (coalesce(aoc, 2) NOT IN (0, 1) OR p."AgencyOwnedCenter" = (aoc = 1))
$$;

-- LIC-9040 facility roster: the children enrolled in the dates, with their physician and parents.
CREATE OR REPLACE FUNCTION "srptLIC9040Report"("criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0,
    "criAgencyOwnedCenter" double precision DEFAULT 2, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("TermDate" timestamp, "FirstEnrolled" timestamp, "PhysicianName" text, "PhysicianPhoneNumber" text, "ProviderID" integer,
               "License" text, "ProviderName" text, "Date" timestamp, "LastName" text, "FirstName" text, "BirthDate" timestamp,
               "Address1" text, "Address2" text, "City" text, "State" text, "ZipCode" text, "PrimaryLastName" text,
               "PrimaryFirstName" text, "SecondaryFirstName" text, "SecondaryLastName" text, "PrimaryHomePhone" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT c."TermDate", c."FirstEnrolled", c."PhysicianName", c."PhysicianPhoneNumber", p."ProviderID",
           coalesce(p."LicenseNoPreSchool", p."LicenseNoInfant", p."LicenseNoSchool", p."LicenseNoFCC"), p."ProviderName", "criStopDate",
           c."LastName", c."FirstName", c."BirthDate", f."Address1", f."Address2", f."City", f."State", f."ZipCode", f."PrimaryLastName",
           f."PrimaryFirstName", f."SecondaryFirstName", f."SecondaryLastName", f."PrimaryHomePhone"
    FROM "rptdSchedules"("criStartDate", "criStopDate", "criDivisionID", "criProviderID", 0, "criAgencyOwnedCenter") x
    JOIN "tblChild" c ON c."ChildID" = x."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = x."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
    ORDER BY p."ProviderName", c."LastName", c."FirstName"
$$;

-- Personal rights forms: one a child scheduled in the dates, with its provider's address.
CREATE OR REPLACE FUNCTION "srptPersonalRights"("criScheduleDateFrom" timestamp DEFAULT NULL, "criScheduleDateTo" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0, "criFamilyID" double precision DEFAULT 0,
    "criChildID" double precision DEFAULT 0, "criAgencyOwnedCenter" double precision DEFAULT 2)
RETURNS TABLE ("ProviderName" text, "ProviderAddress" text, "ChildName" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT p."ProviderName", concat_ws(', ', p."Address1", p."City", p."State" || ' ' || p."ZipCode"),
           c."FirstName" || ' ' || c."LastName"
    FROM "rptdSchedules"("criScheduleDateFrom", "criScheduleDateTo", "criDivisionID", "criProviderID", 0, "criAgencyOwnedCenter",
                         "criChildID", "criFamilyID") x
    JOIN "tblChild" c ON c."ChildID" = x."ChildID"
    JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
    ORDER BY 1, 3
$$;

-- Monthly attendance billing: each attendance of the dates, working or submitted (reports_a's rptaAttendance: time
-- in and out of its details), with the child's days and hours in the month.
CREATE OR REPLACE FUNCTION "srptMonthlyAttendanceBilling"("criDivisionID" double precision DEFAULT 0, "criChildID" double precision DEFAULT 0,
    "criProviderID" double precision DEFAULT 0, "criClassroomID" double precision DEFAULT 0, "criAgencyOwnedCenter" double precision DEFAULT 2,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("CalendarDay" integer, "TimeIn" text, "TimeOut" text, "TotalDailyHours" numeric, "ChildID" integer, "Classroom" text,
               "MonthOf" text, "ChildName" text, "TotalDays" bigint, "TotalMonthlyHours" numeric, "ClassroomID" integer,
               "YearPart" integer, "MonthPart" integer)
LANGUAGE sql STABLE AS $$
    SELECT extract(day FROM a."AttendanceDate")::int, to_char(a."TimeIn", 'HH12:MI AM'), to_char(a."TimeOut", 'HH12:MI AM'),
           a."TotalHours", a."ChildID", cl."ClassName", trim(to_char(a."AttendanceDate", 'Month')) || ' ' || extract(year FROM a."AttendanceDate"),
           c."LastName" || ', ' || c."FirstName",
           count(*) OVER m, sum(a."TotalHours") OVER m, a."ClassroomID",
           extract(year FROM a."AttendanceDate")::int, extract(month FROM a."AttendanceDate")::int
    FROM "rptaAttendance"("criStartDate", "criStopDate", "criChildID", "criProviderID") a
    JOIN "tblChild" c ON c."ChildID" = a."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = a."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = a."ClassroomID"
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criChildID", 0) = 0 OR a."ChildID" = "criChildID")
      AND (coalesce("criProviderID", 0) = 0 OR a."ProviderID" = "criProviderID")
      AND (coalesce("criClassroomID", 0) = 0 OR a."ClassroomID" = "criClassroomID")
      AND (coalesce("criAgencyOwnedCenter", 2) NOT IN (0, 1) OR p."AgencyOwnedCenter" = ("criAgencyOwnedCenter" = 1))
    WINDOW m AS (PARTITION BY a."ChildID", a."ClassroomID", date_trunc('month', a."AttendanceDate"))
    ORDER BY 12, 13, 8, 6, a."ClassroomID", a."ChildID", a."AttendanceDate"
$$;

-- Outstanding invoices: each month of the dates in which a child was scheduled with a provider and no payment
-- (tblAPLedger, not void) covers it; the amount outstanding is the month's full-time rates of the schedule.
CREATE OR REPLACE FUNCTION "srptOutstandingInvoices"("criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ScheduleID" integer, "ChildID" integer, "ProviderID" integer, "ProviderName" text, "ServiceMonth" text, "Total" numeric,
               "ProviderEmail" text, "ProviderPhone" text, "FamilyID" integer, "PrimaryLastName" text, "PrimaryFirstName" text,
               "FirstName" text, "LastName" text)
LANGUAGE sql STABLE AS $$
    SELECT x."ScheduleID", x."ChildID", x."ProviderID", x."ProviderName", to_char(m, 'MM/YYYY'),
           (SELECT coalesce(sum(sd."FullTimeRate"), 0) FROM "tblScheduleDetail" sd WHERE sd."ScheduleID" = x."ScheduleID"), p."Email", p."Phone",
           x."FamilyID", f."PrimaryLastName", f."PrimaryFirstName", c."FirstName", c."LastName"
    FROM "rptdSchedules"("criStartDate", "criStopDate", "criDivisionID", "criProviderID", 0) x
    CROSS JOIN generate_series(date_trunc('month', "criStartDate"), "criStopDate", interval '1 month') m
    JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
    JOIN "tblFamily" f ON f."FamilyID" = x."FamilyID"
    JOIN "tblChild" c ON c."ChildID" = x."ChildID"
    WHERE x."StartDate" < m + interval '1 month' AND coalesce(x."StopDate", m) >= m
      AND (coalesce("criProgramID", 0) = 0 OR EXISTS (SELECT 1 FROM "tblScheduleDetail" sd WHERE sd."ScheduleID" = x."ScheduleID" AND sd."ProgramID" = "criProgramID"))
      AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = x."FamilyID" AND fs."SpecialistID" = "criSpecialistID"))
      AND NOT EXISTS (SELECT 1 FROM "tblAPLedger" l WHERE l."ScheduleID" = x."ScheduleID" AND NOT l."Void"
                      AND l."StartDate" < m + interval '1 month' AND l."StopDate" >= m)
    ORDER BY f."PrimaryLastName", f."PrimaryFirstName", x."FamilyID", x."ProviderName", m, c."LastName"
$$;

-- The provider payments (current ledger, or the archive for DataSource 2).
CREATE OR REPLACE FUNCTION "rptdLedger"(src double precision DEFAULT 1)
RETURNS SETOF "tblAPLedger" LANGUAGE sql STABLE AS $$
    SELECT * FROM "tblAPLedger" WHERE coalesce(src, 1) <> 2
    UNION ALL
    SELECT *
    FROM "tarcAPLedger" WHERE src = 2
$$;

-- Payment export log: the payments exported in the dates, a row a voucher and child.
CREATE OR REPLACE FUNCTION "srptPaymentExportLog"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 1)
RETURNS TABLE ("VoucherID" integer, "BatchID" integer, "ChildID" integer, "ChildName" text, "ProviderID" integer, "ProviderName" text,
               "Total" numeric, "ExportDate" timestamp, "StartDate" timestamp, "StopDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT l."VoucherID", l."BatchID", l."ChildID", c."LastName" || ', ' || c."FirstName", l."ProviderID", p."ProviderName",
           sum(l."Total"), l."ExportDate", min(l."StartDate"), max(l."StopDate")
    FROM "rptdLedger"("criDataSource") l
    JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
    LEFT JOIN "tblChild" c ON c."ChildID" = l."ChildID"
    LEFT JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
    WHERE l."Exported" AND NOT l."Void" AND l."ExportDate"::date BETWEEN coalesce("criStartDate", '-infinity') AND coalesce("criStopDate", 'infinity')
      AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
    GROUP BY l."VoucherID", l."BatchID", l."ChildID", c."LastName", c."FirstName", l."ProviderID", p."ProviderName", l."ExportDate"
    ORDER BY l."ExportDate", l."VoucherID"
$$;

-- Payments into GEARS: each child's payments of the ledger dates and batches, with the family's case number, the
-- child's GEARS client ID, the schedule's start (authorization) and the provider's GAIN number; StartDate and StopDate are
-- the criteria's ledger (check) dates, which the layout prints as the check date range.
CREATE OR REPLACE FUNCTION "srptPaymentsIntoGEARS"("criLedgerStartDate" timestamp DEFAULT NULL, "criLedgerStopDate" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0, "criBatchIDStart" double precision DEFAULT 0, "criBatchIDStop" double precision DEFAULT 0)
RETURNS TABLE ("CaseNumber" text, "CID" text, "AuthorizationDate" timestamp, "PaymentDate" timestamp, "AmountPerChild" numeric,
               "GAINNumber" text, "ChildID" integer, "ProviderID" integer, "StartDate" timestamp, "StopDate" timestamp, "BatchNumber" integer)
LANGUAGE sql STABLE AS $$
    SELECT f."CaseNumber", c."GEARSClientID", min(sc."StartDate"), coalesce(l."IssueDate", l."LedgerDate"), sum(l."Total"),
           (SELECT g."GAINNumber" FROM "tblProviderGAIN" g WHERE g."ProviderID" = l."ProviderID" ORDER BY g."ProviderGAINID" LIMIT 1),
           l."ChildID", l."ProviderID", "criLedgerStartDate", "criLedgerStopDate", l."BatchID"
    FROM "tblAPLedger" l
    JOIN "tblChild" c ON c."ChildID" = l."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    LEFT JOIN "tblSchedule" sc ON sc."ScheduleID" = l."ScheduleID"
    WHERE NOT l."Void" AND l."LedgerDate"::date BETWEEN coalesce("criLedgerStartDate", '-infinity') AND coalesce("criLedgerStopDate", 'infinity')
      AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criBatchIDStart", 0) = 0 OR l."BatchID" >= "criBatchIDStart")
      AND (coalesce("criBatchIDStop", 0) = 0 OR l."BatchID" <= "criBatchIDStop")
    GROUP BY f."CaseNumber", c."GEARSClientID", coalesce(l."IssueDate", l."LedgerDate"), l."ChildID", l."ProviderID", l."BatchID"
    ORDER BY l."BatchID", f."CaseNumber", l."ChildID"
$$;

-- Payment summary: a row a family and month of the ledger dates: the children paid for and the total, the
-- family's fees of the month, and of them the infants (under 2 at the service start) and school-age children
-- (6 and over) with their totals.
CREATE OR REPLACE FUNCTION "srptPaymentSummary"("criLedgerStartDate" timestamp DEFAULT NULL, "criLedgerStopDate" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 1, "criProgramID" double precision DEFAULT 0)
RETURNS TABLE ("ParentName" text, "SSN" text, "ChildCount" bigint, "Total" numeric, "MonthName" text, "FamilyFee" numeric,
               "ProgramID" integer, "ProgramName" text, "LedgerStartDate" timestamp, "LedgerStopDate" timestamp,
               "DistinctFamilyCount" bigint, "Infant" bigint, "InfantTotal" numeric, "SchoolAge" bigint, "SchoolTotal" numeric,
               "DistinctInfantCount" bigint, "DistinctSchoolAgeCount" bigint)
LANGUAGE sql STABLE AS $$
    WITH l AS (
        SELECT l.*, age(l."StartDate", c."BirthDate") < interval '2 years' infant, age(l."StartDate", c."BirthDate") >= interval '6 years' school,
               date_trunc('month', l."StartDate") m
        FROM "rptdLedger"("criDataSource") l
        JOIN "tblChild" c ON c."ChildID" = l."ChildID"
        JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
        WHERE NOT l."Void" AND l."LedgerDate"::date BETWEEN coalesce("criLedgerStartDate", '-infinity') AND coalesce("criLedgerStopDate", 'infinity')
          AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criProgramID", 0) = 0 OR l."ProgramID" = "criProgramID"))
    SELECT f."PrimaryLastName" || ', ' || f."PrimaryFirstName", f."PrimarySSN", count(DISTINCT l."ChildID"), sum(l."Total"),
           trim(to_char(l.m, 'Month')) || ' ' || extract(year FROM l.m),
           (SELECT coalesce(sum(a."Total"), 0) FROM "tblARLedger" a JOIN "tlkpTransactionType" t ON t."TransactionTypeID" = a."TransactionTypeID"
            WHERE a."FamilyID" = l."FamilyID" AND a."ProgramID" = l."ProgramID" AND t."TransactionTypeCode" = '01' AND NOT a."Void"
              AND date_trunc('month', a."StartDate") = l.m),
           l."ProgramID", pr."ProgramName", "criLedgerStartDate", "criLedgerStopDate",
           (SELECT count(DISTINCT y."FamilyID") FROM l y WHERE y."ProgramID" = l."ProgramID"),
           count(DISTINCT l."ChildID") FILTER (WHERE l.infant), coalesce(sum(l."Total") FILTER (WHERE l.infant), 0),
           count(DISTINCT l."ChildID") FILTER (WHERE l.school), coalesce(sum(l."Total") FILTER (WHERE l.school), 0),
           (SELECT count(DISTINCT y."ChildID") FROM l y WHERE y."ProgramID" = l."ProgramID" AND y.infant),
           (SELECT count(DISTINCT y."ChildID") FROM l y WHERE y."ProgramID" = l."ProgramID" AND y.school)
    FROM l
    JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
    JOIN "tblProgram" pr ON pr."ProgramID" = l."ProgramID"
    GROUP BY f."PrimaryLastName", f."PrimaryFirstName", f."PrimarySSN", l."FamilyID", l.m, l."ProgramID", pr."ProgramName"
    ORDER BY pr."ProgramName", l."ProgramID", l.m, 1
$$;

-- Payment validation: each voucher's payment for a child set against what its rate and units calculate to
-- (Rate × Units of its lines), where the change is at least the excess percentage.
CREATE OR REPLACE FUNCTION "srptPaymentCalculation"("criDivisionID" double precision DEFAULT 0, "criBatchIDStart" double precision DEFAULT 0,
    "criBatchIDStop" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criVoucherStartDate" timestamp DEFAULT NULL, "criVoucherStopDate" timestamp DEFAULT NULL, "criProgramGroupID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0, "criUserID" double precision DEFAULT 0, "criExcessPercentage" double precision DEFAULT 0)
RETURNS TABLE ("ChildID" integer, "PaymentAmount" numeric, "VoucherID" integer, "VoucherDate" timestamp, "CalculatedAmount" numeric,
               "PercentChange" numeric, "StartDate" timestamp, "StopDate" timestamp, "UserName" text, "ProviderID" integer,
               "FamilyID" integer, "Payee" text, "ProviderName" text, "ProviderAPID" text, "LastName" text, "FirstName" text)
LANGUAGE sql STABLE AS $$
    SELECT * FROM (
        SELECT l."ChildID", sum(l."Total") pay, l."VoucherID", l."LedgerDate", sum(round(l."Rate" * l."Units", 2)) calc,
               round(100 * (sum(l."Total") - sum(round(l."Rate" * l."Units", 2))) / nullif(sum(round(l."Rate" * l."Units", 2)), 0), 2) pct,
               min(l."StartDate"), max(l."StopDate"), u."FirstName" || ' ' || u."LastName", l."ProviderID", l."FamilyID", p."PayeeName",
               p."ProviderName", p."ProviderAPID", c."LastName", c."FirstName"
        FROM "tblAPLedger" l
        JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
        LEFT JOIN "tblChild" c ON c."ChildID" = l."ChildID"
        LEFT JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
        LEFT JOIN "tlkpUser" u ON u."UserID" = l."UserID"
        WHERE NOT l."Void"
          AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criBatchIDStart", 0) = 0 OR l."BatchID" >= "criBatchIDStart")
          AND (coalesce("criBatchIDStop", 0) = 0 OR l."BatchID" <= "criBatchIDStop")
          AND ("criStartDate" IS NULL OR l."StopDate" >= "criStartDate") AND ("criStopDate" IS NULL OR l."StartDate" <= "criStopDate")
          AND l."LedgerDate"::date BETWEEN coalesce("criVoucherStartDate", '-infinity') AND coalesce("criVoucherStopDate", 'infinity')
          AND (coalesce("criProgramID", 0) = 0 OR l."ProgramID" = "criProgramID")
          AND (coalesce("criProgramGroupID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkProgramGroupProgram" g WHERE g."ProgramID" = l."ProgramID" AND g."ProgramGroupID" = "criProgramGroupID"))
          AND (coalesce("criUserID", 0) = 0 OR l."UserID" = "criUserID")
        GROUP BY l."ChildID", l."VoucherID", l."LedgerDate", u."FirstName", u."LastName", l."ProviderID", l."FamilyID", p."PayeeName",
                 p."ProviderName", p."ProviderAPID", c."LastName", c."FirstName") x
    WHERE abs(coalesce(x.pct, 100)) >= coalesce("criExcessPercentage", 0)
    ORDER BY x."ProviderName", x."ProviderID", x."LastName", x."FirstName", x."ChildID", x."VoucherID"
$$;

-- Provider listing by program: the children each provider served in a program over the dates.
CREATE OR REPLACE FUNCTION "srptProviderListingByProgram"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT NULL)
RETURNS TABLE ("ProviderID" integer, "ProviderName" text, "ChildID" integer, "ChildName" text, "FamilyID" integer, "FamilyName" text,
               "StartDate" timestamp, "StopDate" timestamp, "ProgramID" integer, "ProgramName" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT x."ProviderID", x."ProviderName", x."ChildID", x."ChildName", x."FamilyID", x."ParentName", x."StartDate", x."StopDate",
           pr."ProgramID", pr."ProgramName"
    FROM "rptdSchedules"("criStartDate", "criStopDate", "criDivisionID", 0, 0) x
    JOIN "tblScheduleDetail" sd ON sd."ScheduleID" = x."ScheduleID"
    JOIN "tblProgram" pr ON pr."ProgramID" = sd."ProgramID"
    WHERE (coalesce("criProgramID", 0) = 0 OR pr."ProgramID" = "criProgramID")
      AND (coalesce("criProgramGroupID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkProgramGroupProgram" g WHERE g."ProgramID" = pr."ProgramID" AND g."ProgramGroupID" = "criProgramGroupID"))
    ORDER BY pr."ProgramName", x."ProviderName", x."ChildName"
$$;

-- Provider log notes of the dates, with who wrote and changed them.
CREATE OR REPLACE FUNCTION "srptProviderLogNotes"("criProviderID" double precision DEFAULT 0, "criLogStartDate" timestamp DEFAULT NULL,
    "criLogStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ProviderName" text, "ProviderID" integer, "LogDate" timestamp, "LogNotes" text, "EntryDate" timestamp, "UpdateDate" timestamp,
               "providerNoteType" text, "EntryUserFirstName" text, "EntryUserLastName" text, "UpdateUserFirstName" text, "UpdateUserLastName" text)
LANGUAGE sql STABLE AS $$
    SELECT p."ProviderName", l."ProviderID", l."LogDate", l."LogNotes", l."EntryDate", l."UpdateDate", t."providerNoteType",
           eu."FirstName", eu."LastName", uu."FirstName", uu."LastName"
    FROM "tlnkProviderLog" l
    JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
    LEFT JOIN "tlkpproviderNoteType" t ON t."providerNoteTypeID" = l."ProviderNoteTypeID"
    LEFT JOIN "tlkpUser" eu ON eu."UserID" = l."EntryUserID"
    LEFT JOIN "tlkpUser" uu ON uu."UserID" = l."UpdateUserID"
    WHERE (coalesce("criProviderID", 0) = 0 OR l."ProviderID" = "criProviderID")
      AND l."LogDate"::date BETWEEN coalesce("criLogStartDate", '-infinity') AND coalesce("criLogStopDate", 'infinity')
    ORDER BY p."ProviderName", l."LogDate"
$$;

-- Provider non-operational days of the dates, with the classrooms they close (all when none), the count a provider
-- and in all.
CREATE OR REPLACE FUNCTION "srptProviderNonOpDays"("criProviderID" double precision DEFAULT 0, "criTypeID" double precision DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criClassroomID" double precision DEFAULT 0,
    "criDivisionID" double precision DEFAULT 0, "criProviderSpecialistID" double precision DEFAULT 0, "criPaymentTechnicianID" double precision DEFAULT 0)
RETURNS TABLE ("Reimbursed" text, "Reimbursable" text, "NonOperationalDate" timestamp, "Description" text, "NonOperationalPay" boolean,
               "Classrooms" text, "NonOperationalDayReimbursed" boolean, "NonOperationDayType" text, "ProviderID" integer, "ProviderName" text,
               "TotalNonopDaysPerProvider" bigint, "GrandTotalNonOpDays" bigint)
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN coalesce(n."NonOperationalDayReimbursed", false) THEN 'Yes' ELSE 'No' END,
           CASE WHEN n."NonOperationalPay" THEN 'Yes' ELSE 'No' END, n."NonOperationalDate", n."Description", n."NonOperationalPay",
           coalesce(cl."ClassName", 'All'), n."NonOperationalDayReimbursed", t."ProviderNonOperationalDayType", n."ProviderID", p."ProviderName",
           count(*) OVER (PARTITION BY n."ProviderID"), count(*) OVER ()
    FROM "tlnkProviderNonOperationalDays" n
    JOIN "tblProvider" p ON p."ProviderID" = n."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = n."ClassroomID"
    LEFT JOIN "tlkpProviderNonOperationalDayType" t ON t."ProviderNonOperationalDayTypeID" = n."ProviderNonOperationalDayTypeID"
    WHERE (coalesce("criProviderID", 0) = 0 OR n."ProviderID" = "criProviderID")
      AND (coalesce("criTypeID", 0) = 0 OR n."ProviderNonOperationalDayTypeID" = "criTypeID")
      AND n."NonOperationalDate"::date BETWEEN coalesce("criStartDate", '-infinity') AND coalesce("criStopDate", 'infinity')
      AND (coalesce("criClassroomID", 0) = 0 OR n."ClassroomID" = "criClassroomID")
      AND (coalesce("criProviderSpecialistID", 0) = 0 OR p."ProviderSpecialistID" = "criProviderSpecialistID")
      AND (coalesce("criPaymentTechnicianID", 0) = 0 OR p."PaymentTechnician" = "criPaymentTechnicianID")
    ORDER BY p."ProviderName", n."NonOperationalDate"
$$;

-- Provider enrollment count: each provider's (or classroom's) maximum enrollment against the children scheduled in
-- the month, and the share of the maximum; a provider with no maximum reads "[Need Max Enrollment]", as the report checks.
CREATE OR REPLACE FUNCTION "srptproviderEnrollmentCount"("criProviderID" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0,
    "criClassroomID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criProgramGroupID" double precision DEFAULT 0)
RETURNS TABLE ("ProviderName" text, "ProviderID" integer, "MaximumEnrollment" text, "ActualEnrollment" bigint,
               "PercentOfMaxEnrollment" numeric, "GroupByLabel" text)
LANGUAGE sql STABLE AS $$
    SELECT p."ProviderName", p."ProviderID", coalesce(nullif(max(coalesce(cl."MaximumEnrollment", p."MaximumEnrollment")), 0)::text, '[Need Max Enrollment]'),
           count(DISTINCT x."ChildID"),
           round(count(DISTINCT x."ChildID")::numeric / nullif(max(coalesce(cl."MaximumEnrollment", p."MaximumEnrollment")), 0), 4),
           to_char("criStartDate", 'FMMonth YYYY')
    FROM "rptdSchedules"("criStartDate", "criStopDate", "criDivisionID", "criProviderID", "criClassroomID") x
    JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = x."ClassroomID" AND coalesce("criClassroomID", 0) <> 0
    WHERE (coalesce("criProgramID", 0) = 0 AND coalesce("criProgramGroupID", 0) = 0)
       OR EXISTS (SELECT 1 FROM "tblScheduleDetail" sd WHERE sd."ScheduleID" = x."ScheduleID"
                  AND (coalesce("criProgramID", 0) = 0 OR sd."ProgramID" = "criProgramID")
                  AND (coalesce("criProgramGroupID", 0) = 0 OR sd."ProgramID" IN (SELECT g."ProgramID" FROM "tlnkProgramGroupProgram" g WHERE g."ProgramGroupID" = "criProgramGroupID")))
    GROUP BY p."ProviderName", p."ProviderID"
    ORDER BY p."ProviderName"
$$;

-- Provider count: each provider chosen by type, zip codes, status (held in the status dates) and inactive flag
-- (1 inactive, 0 active, 2 all; inactive is a current status marked inactive), with the children scheduled in the
-- effective dates and its licensed capacities. GroupBy/SortBy 1 provider type, 2 city, 3 zip code, else none / name.
CREATE OR REPLACE FUNCTION "srptProviderCount"("criProviderID" double precision DEFAULT 0, "criProviderTypeID" double precision DEFAULT 0,
    "criZipCodeFrom" text DEFAULT NULL, "criZipCodeTo" text DEFAULT NULL, "criScheduleEffectiveDateFrom" timestamp DEFAULT NULL,
    "criScheduleEffectiveDateTo" timestamp DEFAULT NULL, "criProviderStatusID" double precision DEFAULT 0,
    "criProviderStatusDateFrom" timestamp DEFAULT NULL, "criProviderStatusDateTo" timestamp DEFAULT NULL,
    "criProviderInactive" double precision DEFAULT 2, "criSortBy" double precision DEFAULT 4, "criGroupBy" double precision DEFAULT 4)
RETURNS TABLE ("ProviderName" text, "City" text, "Phone" text, "ProviderType" text, "EnrollmentCount" bigint, "LicCapInf" text,
               "LicCapPS" text, "LicCapSA" text, "LicCapFCC" text, "GroupByLabel" text, "GroupBy" text, "ZipCode" text)
LANGUAGE sql STABLE AS $$
    SELECT p."ProviderName", p."City", p."Phone", t."ProviderType",
           (SELECT count(DISTINCT sc."ChildID") FROM "tblSchedule" sc WHERE sc."ProviderID" = p."ProviderID"
              AND ("criScheduleEffectiveDateFrom" IS NULL OR coalesce(sc."StopDate", 'infinity') >= "criScheduleEffectiveDateFrom")
              AND ("criScheduleEffectiveDateTo" IS NULL OR sc."StartDate" <= "criScheduleEffectiveDateTo")),
           p."LicCapInf", p."LicCapPS", p."LicCapSA", p."LicCapFCC",
           CASE "criGroupBy" WHEN 1 THEN 'Provider Type:' WHEN 2 THEN 'City:' WHEN 3 THEN 'Zip Code:' ELSE '' END,
           CASE "criGroupBy" WHEN 1 THEN t."ProviderType" WHEN 2 THEN p."City" WHEN 3 THEN p."ZipCode" ELSE '' END,
           p."ZipCode"
    FROM "tblProvider" p
    LEFT JOIN "tlkpProviderType" t ON t."ProviderTypeID" = p."ProviderTypeID"
    WHERE (coalesce("criProviderID", 0) = 0 OR p."ProviderID" = "criProviderID")
      AND (coalesce("criProviderTypeID", 0) = 0 OR p."ProviderTypeID" = "criProviderTypeID")
      AND ("criZipCodeFrom" IS NULL OR p."ZipCode" >= "criZipCodeFrom") AND ("criZipCodeTo" IS NULL OR p."ZipCode" <= "criZipCodeTo")
      AND (coalesce("criProviderStatusID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkProviderStatus" s WHERE s."ProviderID" = p."ProviderID"
             AND s."StatusID" = "criProviderStatusID"
             AND ("criProviderStatusDateFrom" IS NULL OR coalesce(s."StatusStopDate", 'infinity') >= "criProviderStatusDateFrom")
             AND ("criProviderStatusDateTo" IS NULL OR s."StatusStartDate" <= "criProviderStatusDateTo")))
      AND (coalesce("criProviderInactive", 2) NOT IN (0, 1) OR ("criProviderInactive" = 1) = EXISTS (
             SELECT 1 FROM "tlnkProviderStatus" s JOIN "tlkpProviderStatus" k ON k."ProviderStatusID" = s."StatusID"
             WHERE s."ProviderID" = p."ProviderID" AND k."ProviderStatusInactive" AND s."StatusStartDate" <= now()
               AND coalesce(s."StatusStopDate", 'infinity') >= now()))
    ORDER BY 11, CASE "criSortBy" WHEN 1 THEN t."ProviderType" WHEN 2 THEN p."City" WHEN 3 THEN p."ZipCode" ELSE p."ProviderName" END, 1
$$;

-- Provider payment RMR alerts of the dates, with who entered and changed them.
CREATE OR REPLACE FUNCTION "srptProviderPaymentAlertRMR"("criProviderID" double precision DEFAULT 0, "crichildID" double precision DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ProviderName" text, "ProviderID" integer, "StartDate" timestamp, "LogNotes" text, "EntryDate" timestamp, "UpdateDate" timestamp,
               "StopDate" timestamp, "EntryUserFirstName" text, "EntryUserLastName" text, "UpdateUserFirstName" text, "UpdateUserLastName" text)
LANGUAGE sql STABLE AS $$
    SELECT p."ProviderName", a."ProviderID", a."StartDate", a."Description", a."EntryDate", a."UpdateDate", a."StopDate",
           eu."FirstName", eu."LastName", uu."FirstName", uu."LastName"
    FROM "tblProviderPaymentRMRAlert" a
    JOIN "tblProvider" p ON p."ProviderID" = a."ProviderID"
    LEFT JOIN "tlkpUser" eu ON eu."UserID" = a."EntryUserID"
    LEFT JOIN "tlkpUser" uu ON uu."UserID" = a."UpdateUserID"
    WHERE (coalesce("criProviderID", 0) = 0 OR a."ProviderID" = "criProviderID")
      AND (coalesce("crichildID", 0) = 0 OR a."ChildID" = "crichildID")
      AND ("criStartDate" IS NULL OR coalesce(a."StopDate", 'infinity') >= "criStartDate")
      AND ("criStopDate" IS NULL OR coalesce(a."StartDate", '-infinity') <= "criStopDate")
    ORDER BY p."ProviderName", a."StartDate"
$$;

-- Provider direct deposit notification: the lines of a provider's EFT notifications (one notification when its
-- number is given), with the notice's total, the agency's address and the pay-to address. Each notification is
-- one group (DuplicateValue).
CREATE OR REPLACE FUNCTION "srptProviderDirectDepositNotification"("criProviderID" double precision DEFAULT 0, "criEFTNotificationNo" text DEFAULT NULL)
RETURNS TABLE ("VoucherNumber" text, "ChildName" text, "StartDate" timestamp, "StopDate" timestamp, "PaymentType" text, "Amount" numeric,
               "CheckTotal" numeric, "DuplicateValue" text, "PayToAddress" text, "PayToCityStateZip" text, "TotalString" text, "PayTo" text,
               "ProviderAPID" text, "EFTNotificationNo" text, "AgencyCityStateZip" text, "AgencyTelephone" text, "AgencyAddress" text,
               "CheckDate" timestamp, "ProviderDirectDepositNotificationNumber" text, "Image" bytea)
LANGUAGE sql STABLE AS $$
    SELECT n."InvoiceNumber", concat_ws(' ', n."DetailDescription1", n."DetailDescription2"), n."PaymentStartDate", n."PaymentStopDate",
           n."PaymentType", n."InvoiceAmount", sum(n."InvoiceAmount") OVER w, n."EFTNotificationNo", n."ProviderAddress1",
           n."ProviderCity" || ', ' || n."ProviderState" || ' ' || n."ProviderZipCode",
           '***' || trim(to_char(sum(n."InvoiceAmount") OVER w, '999,999,990.00')) || '***', n."ProviderName", n."VendorID",
           n."EFTNotificationNo", a."City" || ', ' || a."State" || ' ' || a."ZipCode", a."Phone", a."Address1", n."CheckDate",
           n."CheckNumber"::text, NULL::bytea
    FROM "tblProviderDirectDepositNotification" n
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    WHERE (coalesce("criProviderID", 0) = 0 OR n."ProviderID" = "criProviderID")
      AND (coalesce("criEFTNotificationNo", '') = '' OR n."EFTNotificationNo" = "criEFTNotificationNo")
    WINDOW w AS (PARTITION BY n."EFTNotificationNo")
    ORDER BY n."EFTNotificationNo", n."InvoiceNumber"
$$;

-- Projection summary of a month: by program, what was paid from the fiscal year's start (July 1) through the
-- month, what waits in the payment queue, and the projection of the rest of the fiscal year: each active
-- schedule line's full-time rate for each month after the month that the schedule still covers.
CREATE OR REPLACE FUNCTION "srptProjectionSummary"("criDivisionID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ProgramID" integer, "TotalActual" numeric, "TotalPending" numeric, "TotalProjectionRemaining" numeric)
LANGUAGE sql STABLE AS $$
    WITH fy AS (SELECT make_date(extract(year FROM "criStartDate")::int - (extract(month FROM "criStartDate") < 7)::int, 7, 1)::timestamp s),
    pr AS (SELECT p."ProgramID" FROM "tblProgram" p WHERE coalesce("criProgramID", 0) = 0 OR p."ProgramID" = "criProgramID")
    SELECT pr."ProgramID",
           (SELECT coalesce(sum(l."Total"), 0) FROM "tblAPLedger" l JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
            WHERE l."ProgramID" = pr."ProgramID" AND NOT l."Void" AND l."StartDate" >= fy.s AND l."StartDate" <= "criStopDate"
              AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")),
           (SELECT coalesce(sum(q."Total"), 0) FROM "tblProviderPaymentQueue" q JOIN "tblFamily" f ON f."FamilyID" = q."FamilyID"
            WHERE q."ProgramID" = pr."ProgramID" AND q."StartDate" >= fy.s AND q."StartDate" <= "criStopDate"
              AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")),
           (SELECT coalesce(sum(sd."FullTimeRate"), 0) FROM "tblScheduleDetail" sd
            JOIN "tblSchedule" sc ON sc."ScheduleID" = sd."ScheduleID" JOIN "tblChild" c ON c."ChildID" = sc."ChildID"
            JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
            CROSS JOIN generate_series(date_trunc('month', "criStopDate") + interval '1 month', fy.s + interval '11 months', interval '1 month') m
            WHERE sd."ProgramID" = pr."ProgramID" AND sc."StartDate" < m + interval '1 month' AND coalesce(sc."StopDate", 'infinity') >= m
              AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID"))
    FROM pr, fy
    WHERE coalesce("criProgramID", 0) <> 0 OR EXISTS (SELECT 1 FROM "tblAPLedger" l WHERE l."ProgramID" = pr."ProgramID" AND l."StartDate" >= fy.s)
    ORDER BY pr."ProgramID"
$$;

-- The date of a child's n-th dose of a vaccine (its immunization codes, as rptaImmunizations reads them).
CREATE OR REPLACE FUNCTION "rptdDose"(kid integer, codes text[], n integer)
RETURNS timestamp LANGUAGE sql STABLE AS $$
    SELECT ci."ImmunizationDate" FROM "tlnkChildImmunization" ci JOIN "tlkpImmunization" i ON i."ImmunizationID" = ci."ImmunizationID"
    WHERE ci."ChildID" = kid AND ci."ImmunizationDate" IS NOT NULL AND (upper(i."ImmunizationCode") LIKE ANY (codes))
    ORDER BY ci."ImmunizationDate" OFFSET n - 1 LIMIT 1
$$;

-- Whether a child holds an exemption (ExemptReason 1 personal belief, 2 permanent medical, 3 temporary medical,
-- 5 IEP) for a vaccine (none: any), in force on the date.
CREATE OR REPLACE FUNCTION "rptdExempt"(kid integer, reason integer, codes text[], d timestamp)
RETURNS boolean LANGUAGE sql STABLE AS $$
    SELECT EXISTS (SELECT 1 FROM "tlnkChildImmunization" ci JOIN "tlkpImmunization" i ON i."ImmunizationID" = ci."ImmunizationID"
                   WHERE ci."ChildID" = kid AND ci."ExemptReason" = reason AND (codes IS NULL OR upper(i."ImmunizationCode") LIKE ANY (codes))
                     AND (ci."ExemptStopDate" IS NULL OR ci."ExemptStopDate" >= coalesce(d, now())))
$$;

-- A flag as the reports compare it: 1 or 0 (none is 0).
CREATE OR REPLACE FUNCTION "rptdFlag"(b boolean) RETURNS integer LANGUAGE sql IMMUTABLE AS $$ SELECT coalesce(b, false)::int $$;

-- The immunization record (school/child care card) of each child enrolled on the effective date: the dose dates of
-- each vaccine, the ages at the doses that the requirements count, the exemptions, whether the child care
-- requirements are met (3 polio, 4 DTP, 1 MMR, 3 hepatitis B, 1 Hib, 1 varicella) and when, the sex and ethnicity.
CREATE OR REPLACE FUNCTION "srptImmunizationRecord"("criEffectiveDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0,
    "criChildID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0)
RETURNS TABLE ("ChildID" integer, "LastName" text, "FirstName" text, "BirthDate" timestamp, "PrimaryLastName" text, "PrimaryFirstName" text,
               "PrimaryHomePhone" text, "ZipCode" text, "SexMale" integer, "SexFemale" integer, "Hispanic" integer, "White" integer,
               "Black" integer, "Asian" integer, "AmericanIndian" integer, "NativeHawaiian" integer, "Other" integer, "OtherDescription" text,
               "Polio1" timestamp, "Polio2" timestamp, "Polio3" timestamp, "Polio4" timestamp, "DTD1" timestamp, "DTD2" timestamp,
               "DTD3" timestamp, "DTD4" timestamp, "DTD5" timestamp, "DTD6" timestamp, "MMR1" timestamp, "MMR2" timestamp, "HIB1" timestamp,
               "HIB2" timestamp, "HIB3" timestamp, "HIB4" timestamp, "HEPB1" timestamp, "HEPB2" timestamp, "HEPB3" timestamp,
               "Varicella1" timestamp, "Varicella2" timestamp, "Polio3Age" integer, "DTD3Age" integer, "DTD4Age" integer, "MMR1Age" integer,
               "DTD6Age" integer, "PolioPME" integer, "dtdPME" integer, "MMRPME" integer, "HIBPME" integer, "HEPBPME" integer,
               "VaricellaPME" integer, "HEPaPME" integer, "PBEChildCare" integer, "PBEKtoTwelve" integer, "TMEChildCare" integer,
               "TMEKtoTwelve" integer, "TME7thGrade" integer, "IEPChildCare" integer, "IEPKtoTwelve" integer, "IEP7thGrade" integer,
               "INDKtoTwelve" integer, "IND7thGrade" integer, "HOMEKtoTwelve" integer, "HOME7thGrade" integer, "AllReqVacChildCare" integer,
               "AllReqVacKtoTwelve" integer, "AllReqVac7thGrade" integer, "ReqMetDateChildCare" timestamp, "ReqMetDateKtoTwelve" timestamp,
               "ReqMetDateSeventhGrade" timestamp)
LANGUAGE sql STABLE AS $$
    WITH c AS (
        SELECT c.*, f."PrimaryLastName", f."PrimaryFirstName", f."PrimaryHomePhone", f."ZipCode" fzip, g."GenderCode", e."Ethnicity",
               "rptdDose"(c."ChildID", '{POLIO%}', 3) p3, "rptdDose"(c."ChildID", '{DTP,DTAP,DTD}', 4) d4, "rptdDose"(c."ChildID", '{MMR}', 1) m1,
               "rptdDose"(c."ChildID", '{HEPB,HEB}', 3) h3, "rptdDose"(c."ChildID", '{HIB}', 1) b1, "rptdDose"(c."ChildID", '{VAR,VARICELLA}', 1) v1
        FROM "tblChild" c
        JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        LEFT JOIN "tlkpGender" g ON g."GenderID" = c."GenderID"
        LEFT JOIN "tlkpEthnicity" e ON e."EthnicityID" = c."EthnicityID"
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criChildID", 0) = 0 OR c."ChildID" = "criChildID")
          AND EXISTS (SELECT 1 FROM "tblSchedule" s WHERE s."ChildID" = c."ChildID"
                      AND ("criEffectiveDate" IS NULL OR (s."StartDate" <= "criEffectiveDate" AND coalesce(s."StopDate", 'infinity') >= "criEffectiveDate")))
          AND (coalesce("criProgramID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkChildProgram" cp WHERE cp."ChildID" = c."ChildID" AND cp."ProgramID" = "criProgramID"))
          AND (coalesce("criProgramGroupID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkChildProgram" cp JOIN "tlnkProgramGroupProgram" g ON g."ProgramID" = cp."ProgramID"
                                                              WHERE cp."ChildID" = c."ChildID" AND g."ProgramGroupID" = "criProgramGroupID")))
    SELECT c."ChildID", c."LastName", c."FirstName", c."BirthDate", c."PrimaryLastName", c."PrimaryFirstName", c."PrimaryHomePhone", c.fzip,
           "rptdFlag"(upper(c."GenderCode") = 'M'), "rptdFlag"(upper(c."GenderCode") = 'F'), "rptdFlag"(c."Ethnicity" ILIKE '%hispanic%'),
           "rptdFlag"(c."Ethnicity" ILIKE '%white%'), "rptdFlag"(c."Ethnicity" ILIKE '%black%'), "rptdFlag"(c."Ethnicity" ILIKE '%asian%'),
           "rptdFlag"(c."Ethnicity" ILIKE '%indian%'), "rptdFlag"(c."Ethnicity" ILIKE '%hawaiian%'),
           "rptdFlag"(c."Ethnicity" !~* 'hispanic|white|black|asian|indian|hawaiian'), c."Ethnicity",
           "rptdDose"(c."ChildID", '{POLIO%}', 1), "rptdDose"(c."ChildID", '{POLIO%}', 2), c.p3, "rptdDose"(c."ChildID", '{POLIO%}', 4),
           "rptdDose"(c."ChildID", '{DTP,DTAP,DTD}', 1), "rptdDose"(c."ChildID", '{DTP,DTAP,DTD}', 2), "rptdDose"(c."ChildID", '{DTP,DTAP,DTD}', 3),
           c.d4, "rptdDose"(c."ChildID", '{DTP,DTAP,DTD}', 5), "rptdDose"(c."ChildID", '{DTP,DTAP,DTD}', 6),
           c.m1, "rptdDose"(c."ChildID", '{MMR}', 2), c.b1, "rptdDose"(c."ChildID", '{HIB}', 2), "rptdDose"(c."ChildID", '{HIB}', 3),
           "rptdDose"(c."ChildID", '{HIB}', 4), "rptdDose"(c."ChildID", '{HEPB,HEB}', 1), "rptdDose"(c."ChildID", '{HEPB,HEB}', 2), c.h3,
           c.v1, "rptdDose"(c."ChildID", '{VAR,VARICELLA}', 2),
           extract(year FROM age(c.p3, c."BirthDate"))::int, extract(year FROM age("rptdDose"(c."ChildID", '{DTP,DTAP,DTD}', 3), c."BirthDate"))::int,
           extract(year FROM age(c.d4, c."BirthDate"))::int, extract(year FROM age(c.m1, c."BirthDate"))::int,
           extract(year FROM age("rptdDose"(c."ChildID", '{DTP,DTAP,DTD}', 6), c."BirthDate"))::int,
           "rptdFlag"("rptdExempt"(c."ChildID", 2, '{POLIO%}', "criEffectiveDate")), "rptdFlag"("rptdExempt"(c."ChildID", 2, '{DTP,DTAP,DTD}', "criEffectiveDate")),
           "rptdFlag"("rptdExempt"(c."ChildID", 2, '{MMR}', "criEffectiveDate")), "rptdFlag"("rptdExempt"(c."ChildID", 2, '{HIB}', "criEffectiveDate")),
           "rptdFlag"("rptdExempt"(c."ChildID", 2, '{HEPB,HEB}', "criEffectiveDate")), "rptdFlag"("rptdExempt"(c."ChildID", 2, '{VAR,VARICELLA}', "criEffectiveDate")),
           "rptdFlag"("rptdExempt"(c."ChildID", 2, '{HEPA}', "criEffectiveDate")),
           "rptdFlag"("rptdExempt"(c."ChildID", 1, NULL, "criEffectiveDate")), 0, "rptdFlag"("rptdExempt"(c."ChildID", 3, NULL, "criEffectiveDate")), 0, 0,
           "rptdFlag"("rptdExempt"(c."ChildID", 5, NULL, "criEffectiveDate")), 0, 0, 0, 0, 0, 0,
           "rptdFlag"(c.p3 IS NOT NULL AND c.d4 IS NOT NULL AND c.m1 IS NOT NULL AND c.h3 IS NOT NULL AND c.b1 IS NOT NULL AND c.v1 IS NOT NULL), 0, 0,
           CASE WHEN c.p3 IS NOT NULL AND c.d4 IS NOT NULL AND c.m1 IS NOT NULL AND c.h3 IS NOT NULL AND c.b1 IS NOT NULL AND c.v1 IS NOT NULL
                THEN greatest(c.p3, c.d4, c.m1, c.h3, c.b1, c.v1) END, NULL::timestamp, NULL::timestamp
    FROM c
    ORDER BY c."LastName", c."FirstName"
$$;

-- Center-based immunization report: each child scheduled with the provider in the dates, its age, the doses of each
-- vaccine and whether it holds an exemption; the provider's children, those under 3 and those exempt.
CREATE OR REPLACE FUNCTION "srptImmunizationReport_CenterBased"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criProviderID" double precision DEFAULT 0)
RETURNS TABLE ("ProviderID" integer, "ChildName" text, "DetailCounter" bigint, "StartDate" timestamp, "ProviderName" text, "ChildID" integer,
               "BirthDate" timestamp, "Age" integer, "HepatitusB" bigint, "DTP" bigint, "ChickenPox" bigint, "MMR" bigint, "Polio" bigint,
               "HIB" bigint, "Waiver" text, "TotalChildren" bigint, "TotalChildrenUnder3" bigint, "TotalWaiver" bigint)
LANGUAGE sql STABLE AS $$
    WITH x AS (
        SELECT i.*, c."BirthDate", p."ProviderName", i.pbe OR i.pme OR i.tme OR i.cond OR i.iep w,
               (SELECT min(s."StartDate") FROM "tblSchedule" s WHERE s."ChildID" = i."ChildID" AND s."ProviderID" = i."ProviderID") sd
        FROM "rptaImmunizations"(0, 0, 0, coalesce("criProviderID", 0)::int, 0, "criStartDate", "criStopDate") i
        JOIN "tblChild" c ON c."ChildID" = i."ChildID"
        JOIN "tblProvider" p ON p."ProviderID" = i."ProviderID")
    SELECT x."ProviderID", x."LastName" || ', ' || x."FirstName", row_number() OVER (PARTITION BY x."ProviderID" ORDER BY x."LastName", x."FirstName"),
           x.sd, x."ProviderName", x."ChildID", x."BirthDate", extract(year FROM age(coalesce("criStopDate", now()), x."BirthDate"))::int,
           x.hepb, x.dtp, x.var, x.mmr, x.polio, x.hib, CASE WHEN x.w THEN 'Yes' ELSE 'No' END,
           count(*) OVER p, count(*) FILTER (WHERE age(coalesce("criStopDate", now()), x."BirthDate") < interval '3 years') OVER p,
           count(*) FILTER (WHERE x.w) OVER p
    FROM x
    WINDOW p AS (PARTITION BY x."ProviderID")
    ORDER BY x."ProviderName", 3
$$;

-- Non-subsidized enrollment agreement: a family's schedules in force on the date, a row a schedule line (its days,
-- times, rates, payment and rate types, program group), with the family, parents' employers, the child's age and
-- the provider's kinds of care (preschool, latchkey, school-age capacity). A schedule with no lines keeps one row.
CREATE OR REPLACE FUNCTION "srptNonSubsidizedEnrollment"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "PrimaryFirstName" text, "PrimaryLastName" text, "SecondaryFirstName" text, "SecondaryLastName" text,
               "FamilyAddress" text, "City" text, "State" text, "ZipCode" text, "PrimaryHomePhone" text, "PrimarySSN" text,
               "PrimaryWorkPhone" text, "SecondarySSN" text, "SecondaryWorkPhone" text, "PrimaryEmployer" text, "PrimaryEmployerAddress" text,
               "SecondaryEmployer" text, "SecondaryEmployerAddress" text, "AgencyName" text, "PreschoolCenters" boolean, "LatchkeyCenters" boolean,
               "SchoolAgeCenters" boolean, "ProviderID" integer, "ProviderName" text, "ChildID" integer, "FirstName" text, "LastName" text,
               "ChildAge" integer, "StartDate" timestamp, "StopDate" timestamp, "ScheduleDetailID" integer, "ProgramGroup" text,
               "StartTime" timestamp, "StopTime" timestamp, "Sunday" boolean, "Monday" boolean, "Tuesday" boolean, "Wednesday" boolean,
               "Thursday" boolean, "Friday" boolean, "Saturday" boolean, "FullTimeRate" numeric, "PartTimeRate" numeric, "RateType" text,
               "PaymentType" text)
LANGUAGE sql STABLE AS $$
    SELECT f."FamilyID", f."PrimaryFirstName", f."PrimaryLastName", f."SecondaryFirstName", f."SecondaryLastName", f."Address1", f."City",
           f."State", f."ZipCode", f."PrimaryHomePhone", f."PrimarySSN", f."PrimaryWorkPhone", f."SecondarySSN", f."SecondaryWorkPhone",
           pe."CompanyName", concat_ws(', ', pe."Address1", pe."City", pe."State" || ' ' || pe."ZipCode"),
           se."CompanyName", concat_ws(', ', se."Address1", se."City", se."State" || ' ' || se."ZipCode"),
           (SELECT a."AgencyName" FROM "tblAgency" a ORDER BY a."AgencyID" LIMIT 1),
           coalesce(p."LicCapPS", '') NOT IN ('', '0'), coalesce(p."SchoolAgeOption", false), coalesce(p."LicCapSA", '') NOT IN ('', '0'),
           p."ProviderID", p."ProviderName", c."ChildID", c."FirstName", c."LastName",
           extract(year FROM age(coalesce("criEffectiveDate", now()), c."BirthDate"))::int, sc."StartDate", sc."StopDate",
           sd."ScheduleDetailID", pg."ProgramGroup", sd."StartTime", sd."StopTime",
           EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" d WHERE d."ScheduleDetailID" = sd."ScheduleDetailID" AND d."DayID" = 1),
           EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" d WHERE d."ScheduleDetailID" = sd."ScheduleDetailID" AND d."DayID" = 2),
           EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" d WHERE d."ScheduleDetailID" = sd."ScheduleDetailID" AND d."DayID" = 3),
           EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" d WHERE d."ScheduleDetailID" = sd."ScheduleDetailID" AND d."DayID" = 4),
           EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" d WHERE d."ScheduleDetailID" = sd."ScheduleDetailID" AND d."DayID" = 5),
           EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" d WHERE d."ScheduleDetailID" = sd."ScheduleDetailID" AND d."DayID" = 6),
           EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" d WHERE d."ScheduleDetailID" = sd."ScheduleDetailID" AND d."DayID" = 7),
           sd."FullTimeRate", sd."PartTimeRate", rt."RateType", pt."PaymentType"
    FROM "tblSchedule" sc
    JOIN "tblChild" c ON c."ChildID" = sc."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = sc."ProviderID"
    LEFT JOIN "tblScheduleDetail" sd ON sd."ScheduleID" = sc."ScheduleID"
    LEFT JOIN "tblProgram" pr ON pr."ProgramID" = sd."ProgramID"
    LEFT JOIN "tlkpProgramGroup" pg ON pg."ProgramGroupID" = pr."ProgramGroupID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = sd."RateTypeID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = sd."PaymentTypeID"
    LEFT JOIN LATERAL (SELECT * FROM "tblFamilyEmployment" e WHERE e."FamilyID" = f."FamilyID" AND e."ParentTypeID" = 1 ORDER BY e."StartDate" DESC LIMIT 1) pe ON true
    LEFT JOIN LATERAL (SELECT * FROM "tblFamilyEmployment" e WHERE e."FamilyID" = f."FamilyID" AND e."ParentTypeID" = 2 ORDER BY e."StartDate" DESC LIMIT 1) se ON true
    WHERE (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
      AND ("criEffectiveDate" IS NULL OR (sc."StartDate" <= "criEffectiveDate" AND coalesce(sc."StopDate", 'infinity') >= "criEffectiveDate"))
    ORDER BY f."FamilyID", c."LastName", c."FirstName", sd."ScheduleDetailID"
$$;

-- A family's food program eligibility status on a date: its last income record's food program size and income
-- against the eligibility table in force (none when the record waives it or no row fits).
CREATE OR REPLACE FUNCTION "rptdFoodEligibility"(fam integer, d timestamp)
RETURNS SETOF "tlkpFoodProgramEligibilityStatus" LANGUAGE sql STABLE AS $$
    SELECT s.* FROM (SELECT * FROM "tblFamilyIncomeFeeHistory" h WHERE h."FamilyID" = fam AND h."EffectiveDate" <= d
                     ORDER BY h."EffectiveDate" DESC LIMIT 1) h
    JOIN "tlkpFoodProgramEligibility" e ON e."FamilySize" = h."FoodProgramSize"
         AND h."FoodProgramIncomeTotal" BETWEEN coalesce(e."IncomeStart", 0) AND coalesce(e."IncomeStop", 'infinity')
         AND e."EffectiveDate" = (SELECT max(x."EffectiveDate") FROM "tlkpFoodProgramEligibility" x WHERE x."EffectiveDate" <= d)
    JOIN "tlkpFoodProgramEligibilityStatus" s ON s."FoodProgramEligibilityStatusID" = e."FoodProgramEligibilityStatusID"
    WHERE NOT coalesce(h."WaiveFoodProgramEligibility", false)
    LIMIT 1
$$;

-- Meal checklist header: the month's weekdays (up to 25), as the day of the month.
CREATE OR REPLACE FUNCTION "srptMealChecklist_Header"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("Day1" text, "Day2" text, "Day3" text, "Day4" text, "Day5" text, "Day6" text, "Day7" text, "Day8" text, "Day9" text,
               "Day10" text, "Day11" text, "Day12" text, "Day13" text, "Day14" text, "Day15" text, "Day16" text, "Day17" text, "Day18" text,
               "Day19" text, "Day20" text, "Day21" text, "Day22" text, "Day23" text, "Day24" text, "Day25" text)
LANGUAGE sql STABLE AS $$
    SELECT d[1], d[2], d[3], d[4], d[5], d[6], d[7], d[8], d[9], d[10], d[11], d[12], d[13], d[14], d[15], d[16], d[17], d[18], d[19],
           d[20], d[21], d[22], d[23], d[24], d[25]
    FROM (SELECT array_agg(extract(day FROM g)::int::text ORDER BY g) d
          FROM generate_series("criStartDate", coalesce("criStopDate", "criStartDate"), interval '1 day') g WHERE extract(isodow FROM g) < 6) x
$$;

-- Meal checklist: each child scheduled in the month with its classroom and food program eligibility (empty where no
-- band matches), and for each of
-- the month's weekdays (as in the header) X when the child attended (working or submitted attendance with hours and no
-- absence recorded, as reports_a's rptaAttendanceDays reads a day), A on a day of the schedule's day lines
-- (tlnkScheduleDetailDay) without attendance; a day the schedule does not cover is left empty.
CREATE OR REPLACE FUNCTION "srptMealChecklist"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0, "criClassroomID" double precision DEFAULT 0,
    "criSpecialistID" double precision DEFAULT 0)
RETURNS TABLE ("ProviderID" integer, "ProviderName" text, "ClassroomID" integer, "ClassName" text, "LastName" text, "FirstName" text,
               "FoodProgramEligibilityStatus" text, "FoodProgramEligibilityStatusCode" text, "Day1" text, "Day2" text, "Day3" text,
               "Day4" text, "Day5" text, "Day6" text, "Day7" text, "Day8" text, "Day9" text, "Day10" text, "Day11" text, "Day12" text,
               "Day13" text, "Day14" text, "Day15" text, "Day16" text, "Day17" text, "Day18" text, "Day19" text, "Day20" text, "Day21" text,
               "Day22" text, "Day23" text, "Day24" text, "Day25" text)
LANGUAGE sql STABLE AS $$
    WITH k AS (
        SELECT x.*, c."LastName", c."FirstName", e."FoodProgramEligibilityStatus", e."FoodProgramEligibilityStatusCode",
               (SELECT array_agg(CASE WHEN EXISTS (SELECT 1 FROM "rptaAttendance"(g, g + interval '1 day' - interval '1 microsecond', x."ChildID", x."ProviderID") a
                                                   WHERE a."TotalHours" > 0)
                                           AND NOT EXISTS (SELECT 1 FROM "tblChildAbsence" ca WHERE ca."ChildID" = x."ChildID"
                                                           AND g::date BETWEEN ca."AbsenceStartDate"::date AND coalesce(ca."AbsenceStopDate", ca."AbsenceStartDate")::date) THEN 'X'
                                      WHEN g BETWEEN x."StartDate" AND coalesce(x."StopDate", g)
                                           AND EXISTS (SELECT 1 FROM "tblScheduleDetail" sd JOIN "tlnkScheduleDetailDay" dd ON dd."ScheduleDetailID" = sd."ScheduleDetailID"
                                                       WHERE sd."ScheduleID" = x."ScheduleID" AND dd."DayID" = extract(dow FROM g) + 1) THEN 'A' ELSE '' END ORDER BY g)
                FROM generate_series("criStartDate", "criStopDate", interval '1 day') g WHERE extract(isodow FROM g) < 6) d
        FROM "rptdSchedules"("criStartDate", "criStopDate", "criDivisionID", "criProviderID", "criClassroomID") x
        JOIN "tblChild" c ON c."ChildID" = x."ChildID"
        LEFT JOIN LATERAL "rptdFoodEligibility"(x."FamilyID", "criStartDate") e ON true
        WHERE coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = x."FamilyID" AND fs."SpecialistID" = "criSpecialistID"))
    SELECT k."ProviderID", k."ProviderName", k."ClassroomID", k."ClassName", k."LastName", k."FirstName", coalesce(k."FoodProgramEligibilityStatus", ''),
           k."FoodProgramEligibilityStatusCode", d[1], d[2], d[3], d[4], d[5], d[6], d[7], d[8], d[9], d[10], d[11], d[12], d[13], d[14], d[15],
           d[16], d[17], d[18], d[19], d[20], d[21], d[22], d[23], d[24], d[25]
    FROM k
    ORDER BY k."ProviderName", k."ClassName", k."FoodProgramEligibilityStatusCode", k."LastName", k."FirstName"
$$;

-- The provider payment requests the criteria select: each schedule's months (rptaTimeSheets of reports_a.sql) kept by the
-- variable (1 variable schedules, 0 the others), multiple sites (1 children with more than one provider that month,
-- 0 one), paperless (1 paperless providers, 0 the others) and previously invoiced (without it, months that have an
-- attendance sheet already are left out) criteria.
CREATE OR REPLACE FUNCTION "rptdPaymentRequests"(s timestamp, e timestamp, div double precision, variable double precision, prov double precision,
    sites double precision, pstart text, pstop text, apid text, ptype double precision, fam double precision, fstart text, fstop text,
    kid double precision, cstart text, cstop text, sch double precision, prog double precision, tsstart double precision, tsstop double precision,
    invoiced boolean, paperless double precision)
RETURNS TABLE ("ScheduleID" integer, "ChildID" integer, "FamilyID" integer, "ProviderID" integer, "ProgramID" integer, "MonthStart" date,
               "MonthStop" date, "TimeSheetID" integer)
LANGUAGE sql STABLE AS $$
    SELECT t.* FROM "rptaTimeSheets"(s, e, div::int, prov::int, apid, 0, ptype::int, fam::int, kid::int, sch::int, prog::int, 0, pstart, pstop,
                                     fstart, fstop, cstart, cstop, tsstart::int, tsstop::int, 0, false, false, false, 2) t
    JOIN "tblProvider" p ON p."ProviderID" = t."ProviderID"
    WHERE (coalesce(variable, 2) NOT IN (0, 1) OR (variable = 1) = EXISTS (SELECT 1 FROM "tblScheduleDetail" d WHERE d."ScheduleID" = t."ScheduleID" AND d."Variable"))
      AND (coalesce(sites, 2) NOT IN (0, 1) OR (sites = 1) = EXISTS (SELECT 1 FROM "tblSchedule" o WHERE o."ChildID" = t."ChildID"
             AND o."ProviderID" <> t."ProviderID" AND o."StartDate" <= t."MonthStop" AND coalesce(o."StopDate", 'infinity') >= t."MonthStart"))
      AND (coalesce(paperless, 2) NOT IN (0, 1) OR p."Paperless" = (paperless = 1))
      AND (coalesce(invoiced, false) OR t."TimeSheetID" IS NULL)
$$;

-- Provider payment request forms: a row for each week of each request's month (weeks from Sunday), with the child,
-- family, provider (main or mailing address: PrintAddress 2), the agency, the schedule's authorization and its
-- regular and evening rates (full-time rate of its lines, evening lines apart) and rate types.
CREATE OR REPLACE FUNCTION "srptProviderPaymentRequest"("dteStartDate" timestamp DEFAULT NULL, "dteStopDate" timestamp DEFAULT NULL,
    "intDivisionID" double precision DEFAULT 0, "criVariable" double precision DEFAULT 2, "intProviderID" double precision DEFAULT 0,
    "criMultipleSites" double precision DEFAULT 2, "varProviderStart" text DEFAULT NULL, "varProviderStop" text DEFAULT NULL,
    "criProviderAPID" text DEFAULT NULL, "criProviderTypeID" double precision DEFAULT 0, "intFamilyID" double precision DEFAULT 0,
    "varFamilyStart" text DEFAULT NULL, "varFamilyStop" text DEFAULT NULL, "intChildID" double precision DEFAULT 0,
    "varChildStart" text DEFAULT NULL, "varChildStop" text DEFAULT NULL, "intScheduleID" double precision DEFAULT 0,
    "intProgramID" double precision DEFAULT 0, "intUserID" double precision DEFAULT 0, "criPrintAddress" double precision DEFAULT 1,
    "criTimeSheetIDStart" double precision DEFAULT 0, "criTimeSheetIDStop" double precision DEFAULT 0, "criGenerateHistory" boolean DEFAULT false,
    "intPreviouslyInvoiced" boolean DEFAULT false, "criCountByProvider" double precision DEFAULT 0, "criPaperless" double precision DEFAULT 2)
RETURNS TABLE ("ScheduleID" integer, "TimeSheetID" integer, "ProviderID" integer, "ProviderName" text, "ProviderAPID" text, "ProviderType" text,
               "ProviderStreetAddress" text, "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text, "ProviderCityStateZip" text,
               "ProviderPhone" text, "AgencyName" text, "AgencyStreetAddress" text, "AgencyCity" text, "AgencyState" text, "AgencyZipCode" text,
               "AgencyCityStateZip" text, "AgencyPhone" text, "AgencyDepartmentPhone" text, "AgencyDepartmentExtension" text, "LogoFile" text,
               "DivisionLabel" text, "DisplayCode" text, "ParentName" text, "CaseNumber" text, "ChildFamilyID" integer, "ChildName" text,
               "ChildLastName" text, "ChildFirstName" text, "BirthDate" timestamp, "SchoolID" text, "SeverelyHandicapped" boolean,
               "AuthorizationStartDate" timestamp, "AuthorizationStopDate" timestamp, "Variable" boolean, "RegularDaytimeRate" numeric,
               "RegularDaytimeRateType" text, "RegularEveningRate" numeric, "RegularEveningRateType" text, "VacationDaytimeRate" numeric,
               "VacationDaytimeRateType" text, "VacationEveningRate" numeric, "VacationEveningRateType" text, "RegistrationFee" numeric,
               "StartDate" timestamp, "ReportMonthYear" text, "WeekNumber" integer, "WeekNo" integer, "WeekString" text, "Barcode" text,
               "PPRCount" bigint, "LastPage" boolean, "Image" bytea)
LANGUAGE sql STABLE AS $$
    WITH r AS (SELECT * FROM "rptdPaymentRequests"("dteStartDate", "dteStopDate", "intDivisionID", "criVariable", "intProviderID", "criMultipleSites",
                   "varProviderStart", "varProviderStop", "criProviderAPID", "criProviderTypeID", "intFamilyID", "varFamilyStart", "varFamilyStop",
                   "intChildID", "varChildStart", "varChildStop", "intScheduleID", "intProgramID", "criTimeSheetIDStart", "criTimeSheetIDStop",
                   "intPreviouslyInvoiced", "criPaperless")),
    w AS (SELECT r.*, w.n, greatest(w.ws, r."MonthStart"::timestamp) ws, least(w.ws + interval '6 days', r."MonthStop"::timestamp) we
          FROM r CROSS JOIN LATERAL (SELECT row_number() OVER (ORDER BY g)::int n, g ws
                                      FROM generate_series(r."MonthStart" - extract(dow FROM r."MonthStart")::int, r."MonthStop", interval '7 days') g) w)
    SELECT w."ScheduleID", w."TimeSheetID", p."ProviderID", p."ProviderName", p."ProviderAPID", pt."ProviderType",
           CASE WHEN "criPrintAddress" = 2 AND p."MailAddress1" IS NOT NULL THEN p."MailAddress1" ELSE p."Address1" END,
           CASE WHEN "criPrintAddress" = 2 AND p."MailAddress1" IS NOT NULL THEN p."MailCity" ELSE p."City" END,
           CASE WHEN "criPrintAddress" = 2 AND p."MailAddress1" IS NOT NULL THEN p."MailState" ELSE p."State" END,
           CASE WHEN "criPrintAddress" = 2 AND p."MailAddress1" IS NOT NULL THEN p."MailZipCode" ELSE p."ZipCode" END,
           CASE WHEN "criPrintAddress" = 2 AND p."MailAddress1" IS NOT NULL THEN p."MailCity" || ', ' || p."MailState" || ' ' || p."MailZipCode"
                ELSE p."City" || ', ' || p."State" || ' ' || p."ZipCode" END,
           p."Phone", a."AgencyName", a."Address1", a."City", a."State", a."ZipCode", a."City" || ', ' || a."State" || ' ' || a."ZipCode", a."Phone",
           a."DepartmentPhone", a."DepartmentExtension", a."LogoFile", dv."Division", pr."DisplayCode",
           f."PrimaryFirstName" || ' ' || f."PrimaryLastName", f."CaseNumber", f."FamilyID", c."FirstName" || ' ' || c."LastName", c."LastName",
           c."FirstName", c."BirthDate", c."CaseNumber", false, sc."StartDate", sc."StopDate",
           EXISTS (SELECT 1 FROM "tblScheduleDetail" d WHERE d."ScheduleID" = sc."ScheduleID" AND d."Variable"),
           rd."FullTimeRate", rd."RateType", re."FullTimeRate", re."RateType", rd."FullTimeRate", rd."RateType", re."FullTimeRate", re."RateType",
           NULL::numeric, w."MonthStart"::timestamp, to_char(w."MonthStart", 'FMMonth YYYY'), w.n, w.n,
           to_char(w.ws, 'MM/DD') || ' - ' || to_char(w.we, 'MM/DD'), '*' || w."ScheduleID" || '-' || to_char(w."MonthStart", 'YYYYMM') || '*',
           (SELECT count(*) FROM r), w.n = max(w.n) OVER (PARTITION BY w."ScheduleID", w."MonthStart"), NULL::bytea
    FROM w
    JOIN "tblProvider" p ON p."ProviderID" = w."ProviderID"
    JOIN "tblSchedule" sc ON sc."ScheduleID" = w."ScheduleID"
    JOIN "tblChild" c ON c."ChildID" = w."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = w."FamilyID"
    LEFT JOIN "tlkpProviderType" pt ON pt."ProviderTypeID" = p."ProviderTypeID"
    LEFT JOIN "tlkpDivision" dv ON dv."DivisionID" = f."DivisionID"
    LEFT JOIN "tblProgram" pr ON pr."ProgramID" = w."ProgramID"
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    LEFT JOIN LATERAL (SELECT d."FullTimeRate", t."RateType" FROM "tblScheduleDetail" d LEFT JOIN "tlkpRateType" t ON t."RateTypeID" = d."RateTypeID"
                       WHERE d."ScheduleID" = sc."ScheduleID" AND NOT d."Evening" ORDER BY d."ScheduleDetailID" LIMIT 1) rd ON true
    LEFT JOIN LATERAL (SELECT d."FullTimeRate", t."RateType" FROM "tblScheduleDetail" d LEFT JOIN "tlkpRateType" t ON t."RateTypeID" = d."RateTypeID"
                       WHERE d."ScheduleID" = sc."ScheduleID" AND d."Evening" ORDER BY d."ScheduleDetailID" LIMIT 1) re ON true
    ORDER BY p."ProviderName", c."LastName", c."FirstName", w."ScheduleID", sc."StartDate", w."MonthStart", w.n
$$;

-- The number of payment requests (schedule months) the criteria select.
CREATE OR REPLACE FUNCTION "srptProviderPaymentRequest_Count"("dteStartDate" timestamp DEFAULT NULL, "dteStopDate" timestamp DEFAULT NULL,
    "intDivisionID" double precision DEFAULT 0, "criVariable" double precision DEFAULT 2, "intProviderID" double precision DEFAULT 0,
    "criMultipleSites" double precision DEFAULT 2, "varProviderStart" text DEFAULT NULL, "varProviderStop" text DEFAULT NULL,
    "criProviderAPID" text DEFAULT NULL, "criProviderTypeID" double precision DEFAULT 0, "intFamilyID" double precision DEFAULT 0,
    "varFamilyStart" text DEFAULT NULL, "varFamilyStop" text DEFAULT NULL, "intChildID" double precision DEFAULT 0,
    "varChildStart" text DEFAULT NULL, "varChildStop" text DEFAULT NULL, "intScheduleID" double precision DEFAULT 0,
    "intProgramID" double precision DEFAULT 0, "intUserID" double precision DEFAULT 0, "criPrintAddress" double precision DEFAULT 1,
    "criTimeSheetIDStart" double precision DEFAULT 0, "criTimeSheetIDStop" double precision DEFAULT 0, "criGenerateHistory" boolean DEFAULT false,
    "intPreviouslyInvoiced" boolean DEFAULT false, "criCountByProvider" double precision DEFAULT 0, "criPaperless" double precision DEFAULT 2)
RETURNS TABLE ("Count" bigint) LANGUAGE sql STABLE AS $$
    SELECT count(*) FROM "rptdPaymentRequests"("dteStartDate", "dteStopDate", "intDivisionID", "criVariable", "intProviderID", "criMultipleSites",
        "varProviderStart", "varProviderStop", "criProviderAPID", "criProviderTypeID", "intFamilyID", "varFamilyStart", "varFamilyStop",
        "intChildID", "varChildStart", "varChildStop", "intScheduleID", "intProgramID", "criTimeSheetIDStart", "criTimeSheetIDStop",
        "intPreviouslyInvoiced", "criPaperless")
$$;

-- The payment requests the criteria select, counted by provider.
CREATE OR REPLACE FUNCTION "srptProviderPaymentRequest_CountByProvider"("dteStartDate" timestamp DEFAULT NULL, "dteStopDate" timestamp DEFAULT NULL,
    "intDivisionID" double precision DEFAULT 0, "criVariable" double precision DEFAULT 2, "intProviderID" double precision DEFAULT 0,
    "criMultipleSites" double precision DEFAULT 2, "varProviderStart" text DEFAULT NULL, "varProviderStop" text DEFAULT NULL,
    "criProviderAPID" text DEFAULT NULL, "criProviderTypeID" double precision DEFAULT 0, "intFamilyID" double precision DEFAULT 0,
    "varFamilyStart" text DEFAULT NULL, "varFamilyStop" text DEFAULT NULL, "intChildID" double precision DEFAULT 0,
    "varChildStart" text DEFAULT NULL, "varChildStop" text DEFAULT NULL, "intScheduleID" double precision DEFAULT 0,
    "intProgramID" double precision DEFAULT 0, "intUserID" double precision DEFAULT 0, "criPrintAddress" double precision DEFAULT 1,
    "criTimeSheetIDStart" double precision DEFAULT 0, "criTimeSheetIDStop" double precision DEFAULT 0, "criGenerateHistory" boolean DEFAULT false,
    "intPreviouslyInvoiced" boolean DEFAULT false, "criCountByProvider" double precision DEFAULT 0, "criPaperless" double precision DEFAULT 2)
RETURNS TABLE ("ProviderID" integer, "ProviderName" text, "ScheduleCount" bigint) LANGUAGE sql STABLE AS $$
    SELECT p."ProviderID", p."ProviderName", count(*)
    FROM "rptdPaymentRequests"("dteStartDate", "dteStopDate", "intDivisionID", "criVariable", "intProviderID", "criMultipleSites",
        "varProviderStart", "varProviderStop", "criProviderAPID", "criProviderTypeID", "intFamilyID", "varFamilyStart", "varFamilyStop",
        "intChildID", "varChildStart", "varChildStop", "intScheduleID", "intProgramID", "criTimeSheetIDStart", "criTimeSheetIDStop",
        "intPreviouslyInvoiced", "criPaperless") r
    JOIN "tblProvider" p ON p."ProviderID" = r."ProviderID"
    GROUP BY p."ProviderID", p."ProviderName"
    ORDER BY p."ProviderName"
$$;

-- Independent contractor report header: the agency (the report runs it with no criteria).
CREATE OR REPLACE FUNCTION "srptIndependentContractors"()
RETURNS TABLE ("AgencyName" text, "AgencyStreetAddress" text, "AgencyCity" text, "AgencyState" text, "AgencyZipCode" text, "AgencyPhone" text,
               "AgencyExtension" text, "FederalIDNumber" text, "EmployerAccountNumber" text, "Contact" text)
LANGUAGE sql STABLE AS $$
    SELECT a."AgencyName", concat_ws(' ', a."Address1", a."Address2"), a."City", a."State", a."ZipCode", a."Phone", a."Extension",
           a."FederalIDNumber", a."EmployerAccountNumber", a."Contact"
    FROM "tblAgency" a ORDER BY a."AgencyID" LIMIT 1
$$;

-- The independent contractors paid in the dates: providers of the types (a comma list) and classification, reported
-- as independent contractors (ICReport 1; 0 the others; 2 all), whose payments (current ledger, or the archive for
-- DataSource 2; garnishments left out when asked) reach the minimum, with the total and the first payment's date as
-- the contract date; the contract is ongoing while the provider has a schedule past the stop date.
CREATE OR REPLACE FUNCTION "rptdIndependentContractors"(div double precision, types text, minpay numeric, s timestamp, e timestamp,
    ic double precision, src double precision, cls double precision, nogarn boolean)
RETURNS TABLE ("ProviderID" integer, "ProviderTotal" numeric, "ContractDate" timestamp, "OngoingContract" boolean)
LANGUAGE sql STABLE AS $$
    SELECT l."ProviderID", sum(l."Total"), min(l."StartDate"),
           EXISTS (SELECT 1 FROM "tblSchedule" sc WHERE sc."ProviderID" = l."ProviderID" AND coalesce(sc."StopDate", 'infinity') > coalesce(e, now()))
    FROM "rptdLedger"(src) l
    JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
    LEFT JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
    WHERE NOT l."Void" AND l."LedgerDate"::date BETWEEN coalesce(s, '-infinity') AND coalesce(e, 'infinity')
      AND (coalesce(div, 0) = 0 OR f."DivisionID" = div)
      AND (coalesce(types, '') = '' OR p."ProviderTypeID"::text = ANY (string_to_array(replace(types, ' ', ''), ',')))
      AND (coalesce(cls, 0) = 0 OR p."ProviderClassificationID" = cls)
      AND (coalesce(ic, 2) NOT IN (0, 1) OR p."ICReport" = (ic = 1))
      AND NOT (coalesce(nogarn, false) AND l."ProviderGarnishmentID" IS NOT NULL)
    GROUP BY l."ProviderID"
    HAVING sum(l."Total") >= coalesce(minpay, 0)
$$;

CREATE OR REPLACE FUNCTION "srptIndependentContractors_Prov"("criDivisionID" double precision DEFAULT 0, "criProviderTypeIDs" text DEFAULT NULL,
    "criMinPaymentAmount" numeric DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criICReport" double precision DEFAULT 2, "criDataSource" double precision DEFAULT 1, "criClassificationID" double precision DEFAULT 0,
    "criExcludeGarnishments" boolean DEFAULT false)
RETURNS TABLE ("ProviderName" text, "PayeeName" text, "TaxID" text, "ProviderStreetAddress" text, "ProviderCity" text, "ProviderState" text,
               "ProviderZipCode" text, "ContractDate" timestamp, "ProviderTotal" numeric, "OngoingContract" text, "DenialDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT p."ProviderName", p."PayeeName", p."TaxID", concat_ws(' ', p."Address1", p."Address2"), p."City", p."State", p."ZipCode",
           coalesce(p."ContractDate", x."ContractDate"), x."ProviderTotal", CASE WHEN x."OngoingContract" THEN 'Yes' ELSE 'No' END, p."DenialDate"
    FROM "rptdIndependentContractors"("criDivisionID", "criProviderTypeIDs", "criMinPaymentAmount", "criStartDate", "criStopDate", "criICReport",
                                      "criDataSource", "criClassificationID", "criExcludeGarnishments") x
    JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
    ORDER BY p."ProviderName"
$$;

-- The same contractors as the text export's lines (the agency's federal ID and account, then the contractor).
CREATE OR REPLACE FUNCTION "srptIndependentContractors_Export"("criDivisionID" double precision DEFAULT 0, "criProviderTypeIDs" text DEFAULT NULL,
    "criMinPaymentAmount" numeric DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criICReport" double precision DEFAULT 2, "criDataSource" double precision DEFAULT 1, "criClassificationID" double precision DEFAULT 0,
    "criExcludeGarnishments" boolean DEFAULT false)
RETURNS TABLE ("FederalIDNumber" text, "EmployerAccountNumber" text, "TaxID" text, "PayeeName" text, "Address" text, "City" text, "State" text,
               "ZipCode" text, "ContractDate" text, "ProviderTotal" numeric, "OngoingContract" text)
LANGUAGE sql STABLE AS $$
    SELECT a."FederalIDNumber", a."EmployerAccountNumber", p."TaxID", coalesce(p."PayeeName", p."ProviderName"), p."Address1", p."City", p."State",
           p."ZipCode", to_char(coalesce(p."ContractDate", x."ContractDate"), 'YYYYMMDD'), x."ProviderTotal", CASE WHEN x."OngoingContract" THEN 'Y' ELSE 'N' END
    FROM "rptdIndependentContractors"("criDivisionID", "criProviderTypeIDs", "criMinPaymentAmount", "criStartDate", "criStopDate", "criICReport",
                                      "criDataSource", "criClassificationID", "criExcludeGarnishments") x
    JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    ORDER BY p."ProviderName"
$$;

-- Pending cases: each family status of the status code (the application, received on the status's start and
-- completed on its stop) received in the dates; ApplicationStatus 1 those still open, 2 those completed, else all.
-- Days pending run to the completion, or to today while open.
CREATE OR REPLACE FUNCTION "srptPendingCases"("criFamilyID" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0,
    "criSpecialistID" double precision DEFAULT 0, "criStatusCode" text DEFAULT '98', "criApplicationStatus" double precision DEFAULT 0,
    "criApplicationDateFrom" timestamp DEFAULT NULL, "criApplicationDateTo" timestamp DEFAULT NULL)
RETURNS TABLE ("CaseNumber" text, "FamilyID" integer, "PrimaryParentName" text, "ProgramName" text, "ApplicationReceivedDate" timestamp,
               "CompletedDate" timestamp, "DaysPending" integer, "ApplicationStatus" text, "SpecialistID" integer, "SpecialistName" text)
LANGUAGE sql STABLE AS $$
    SELECT f."CaseNumber", f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName",
           (SELECT string_agg(DISTINCT pr."ProgramName", ', ') FROM "tblChild" c JOIN "tlnkChildProgram" cp ON cp."ChildID" = c."ChildID"
            JOIN "tblProgram" pr ON pr."ProgramID" = cp."ProgramID" WHERE c."FamilyID" = f."FamilyID"),
           fs."StatusStartDate", fs."StatusStopDate", (coalesce(fs."StatusStopDate", now())::date - fs."StatusStartDate"::date),
           CASE WHEN fs."StatusStopDate" IS NULL THEN 'Pending' ELSE 'Completed' END, sp."SpecialistID", sp."FirstName" || ' ' || sp."LastName"
    FROM "tlnkFamilyStatus" fs
    JOIN "tlkpStatus" st ON st."StatusID" = fs."StatusID"
    JOIN "tblFamily" f ON f."FamilyID" = fs."FamilyID"
    LEFT JOIN LATERAL (SELECT s.* FROM "tlnkFamilySpecialist" x JOIN "tlkpSpecialist" s ON s."SpecialistID" = x."SpecialistID"
                       WHERE x."FamilyID" = f."FamilyID" ORDER BY x."PrimarySpecialist" DESC LIMIT 1) sp ON true
    WHERE st."StatusCode" = coalesce("criStatusCode", '98')
      AND (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
      AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" x WHERE x."FamilyID" = f."FamilyID" AND x."SpecialistID" = "criSpecialistID"))
      AND (coalesce("criApplicationStatus", 0) NOT IN (1, 2) OR (fs."StatusStopDate" IS NULL) = ("criApplicationStatus" = 1))
      AND fs."StatusStartDate"::date BETWEEN coalesce("criApplicationDateFrom", '-infinity') AND coalesce("criApplicationDateTo", 'infinity')
    ORDER BY 8, sp."LastName", 9, 2, fs."StatusStartDate"
$$;

-- Family income calculation sheet of an income record: each income of it (source, member, amount, method) with
-- the lines that calculate it (pay period, multiplier, weekly hours, amount; MaxRowID counts them), and the
-- record's totals, size, rank, percentile, the fees of the fee table in force for the family's size and income
-- (FamilyFeeType 0 both, 1 full time, 2 part time) and its food program eligibility.
CREATE OR REPLACE FUNCTION "srptIncomeCalculationSheet_carenet"("criIncomeFeeID" double precision DEFAULT 0,
    "criFamilyFeeSchedule" double precision DEFAULT NULL)
RETURNS TABLE ("IncomeFeeID" integer, "FamilyID" integer, "PrimaryParent" text, "SecondaryParent" text, "EffectiveDate" timestamp,
               "FoodProgramCertDate" timestamp, "FamilyFeeEffectiveDate" timestamp, "IncomeAssessment" integer, "IncomeAssessmentDescription" text,
               "FamilyFeeTypeID" integer, "FamilyFeeType" text, "FamilyFeeSchedule" text, "StateMedian" numeric, "IncomeTotal" numeric,
               "FoodProgramIncomeTotal" numeric, "Size" integer, "Rank" integer, "Percentile" numeric, "FTFee" numeric, "PTFee" numeric,
               "WaiveFee" boolean, "FoodProgramSize" integer, "WaiveFoodProgramEligibility" boolean, "FoodProgramEligibilityStatus" text,
               "FamilyIncomeID" integer, "IncomeSource" text, "FamilyMemberName" text, "IncomeAmount" numeric, "IncomeCalculationMethod" text,
               "MaxRowID" bigint, "IncomeDescription" text, "IncomePayPeriod" text, "IncomePayPeriodMultiplierString" text,
               "CalcWeeklyHoursString" text, "CalcTotalAmount" numeric, "CalcTotalAmountString" text)
LANGUAGE sql STABLE AS $$
    SELECT h."IncomeFeeID", h."FamilyID", f."PrimaryFirstName" || ' ' || f."PrimaryLastName", nullif(concat_ws(' ', f."SecondaryFirstName", f."SecondaryLastName"), ''),
           h."EffectiveDate", h."FoodProgramCertDate", h."FamilyFeeEffectiveDate", h."IncomeAssessment", ia."IncomeAssessment",
           h."FamilyFeeType"::int, CASE h."FamilyFeeType" WHEN 0 THEN 'Full Time and Part Time' WHEN 1 THEN 'Full Time' WHEN 2 THEN 'Part Time' END,
           coalesce("criFamilyFeeSchedule", f."FamilyFeeSchedule")::text, NULL::numeric, h."IncomeTotal", h."FoodProgramIncomeTotal", h."Size"::int,
           h."Rank", h."Percentile", fee."FTFee", fee."PTFee", h."WaiveFee", h."FoodProgramSize"::int, h."WaiveFoodProgramEligibility",
           (SELECT e."FoodProgramEligibilityStatus" FROM "rptdFoodEligibility"(h."FamilyID", h."EffectiveDate") e),
           i."FamilyIncomeID", src."IncomeSource", i."FamilyMemberName", i."IncomeAmount", m."Description",
           count(d."FamilyIncomeCalculationDetailID") OVER (PARTITION BY i."FamilyIncomeID"),
           coalesce(d."IncomeDescription", i."IncomeDescription"), pp."IncomePeriod",
           trim(to_char(coalesce(d."IncomePayPeriodMultiplier", i."IncomePayPeriodMultiplier"), 'FM999,990.00')),
           trim(to_char(d."CalcWeeklyHours", 'FM990.00')), coalesce(d."CalcTotalAmount", i."CalcTotalAmount1"),
           trim(to_char(coalesce(d."CalcTotalAmount", i."CalcTotalAmount1"), 'FM$999,999,990.00'))
    FROM "tblFamilyIncomeFeeHistory" h
    JOIN "tblFamily" f ON f."FamilyID" = h."FamilyID"
    LEFT JOIN "tlkpIncomeAssessment" ia ON ia."IncomeAssessmentID" = h."IncomeAssessment"
    LEFT JOIN LATERAL (SELECT x."FTFee", x."PTFee" FROM "tsysFamilyFee" x
                       WHERE x."FamilySize" = h."Size" AND x."FamilyIncome" <= coalesce(h."IncomeTotal", 0)
                         AND x."EffectiveDate" <= coalesce(h."FamilyFeeEffectiveDate", h."EffectiveDate")
                       ORDER BY x."EffectiveDate" DESC, x."FamilyIncome" DESC LIMIT 1) fee ON true
    LEFT JOIN "tlnkFamilyIncome" i ON i."IncomeFeeID" = h."IncomeFeeID"
    LEFT JOIN "tlkpIncomeSource" src ON src."IncomeSourceID" = i."IncomeSourceID"
    LEFT JOIN "tlnkFamilyIncomeCalculation" c ON c."FamilyIncomeID" = i."FamilyIncomeID"
    LEFT JOIN "tsysIncomeCalculationMethod" m ON m."ID" = coalesce(c."IncomeCalculationMethod", i."IncomeCalculationMethod")
    LEFT JOIN "tlnkFamilyIncomeCalculationDetail" d ON d."FamilyIncomeCalculationID" = c."FamilyIncomeCalculationID"
    LEFT JOIN "tsysIncomePeriod" pp ON pp."ID" = coalesce(d."IncomePayPeriod", i."IncomePayPeriod")
    WHERE h."IncomeFeeID" = "criIncomeFeeID"
    ORDER BY i."FamilyIncomeID", d."FamilyIncomeCalculationDetailID"
$$;

-- The preview's template data: one row naming the report that the developer previews.
CREATE OR REPLACE FUNCTION "srptTemporaryTemplate"("criReportID" integer DEFAULT 1, "criReportName" text DEFAULT NULL)
RETURNS TABLE ("ReportID" integer, "ReportName" text) LANGUAGE sql IMMUTABLE AS $$
    SELECT "criReportID", "criReportName"
$$;

-- Payments awaiting a voucher (tblProviderPaymentQueue) that the pre-voucher criteria select: control numbers, service
-- month, submission dates, program and group, provider, APID, type, method of payment (1 check, 2 direct deposit),
-- child, family, specialist, user, PayFamily, FixedPayments and OnHold (1 only, 0 none, else all).
CREATE OR REPLACE FUNCTION "rptdQueue"(div double precision, cnfrom text, cnto text, sfrom timestamp, sto timestamp, dfrom timestamp, dto timestamp,
    prog double precision, pg double precision, prov double precision, apid text, ptype double precision, method double precision,
    kid double precision, fam double precision, spec double precision, usr double precision, payfam double precision, fixed double precision,
    hold double precision)
RETURNS SETOF "tblProviderPaymentQueue" LANGUAGE sql STABLE AS $$
    SELECT q.* FROM "tblProviderPaymentQueue" q
    JOIN "tblProvider" p ON p."ProviderID" = q."ProviderID"
    JOIN "tblFamily" f ON f."FamilyID" = q."FamilyID"
    LEFT JOIN "tblScheduleDetail" sd ON sd."ScheduleDetailID" = q."ScheduleDetailID"
    WHERE (coalesce(div, 0) = 0 OR f."DivisionID" = div)
      AND (cnfrom IS NULL OR q."ControlNumber" >= cnfrom) AND (cnto IS NULL OR q."ControlNumber" <= cnto)
      AND (sfrom IS NULL OR q."StopDate" >= sfrom) AND (sto IS NULL OR q."StartDate" <= sto)
      AND q."QueueSubmissionDate"::date BETWEEN coalesce(dfrom, '-infinity') AND coalesce(dto, 'infinity')
      AND (coalesce(prog, 0) = 0 OR q."ProgramID" = prog)
      AND (coalesce(pg, 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkProgramGroupProgram" g WHERE g."ProgramID" = q."ProgramID" AND g."ProgramGroupID" = pg))
      AND (coalesce(prov, 0) = 0 OR q."ProviderID" = prov) AND (coalesce(apid, '') = '' OR p."ProviderAPID" = apid)
      AND (coalesce(ptype, 0) = 0 OR p."ProviderTypeID" = ptype)
      AND (coalesce(method, 0) NOT IN (1, 2) OR coalesce(p."DirectDeposit", false) = (method = 2))
      AND (coalesce(kid, 0) = 0 OR q."ChildID" = kid) AND (coalesce(fam, 0) = 0 OR q."FamilyID" = fam)
      AND (coalesce(spec, 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" x WHERE x."FamilyID" = q."FamilyID" AND x."SpecialistID" = spec))
      AND (coalesce(usr, 0) = 0 OR q."UserID" = usr)
      AND (coalesce(payfam, 2) NOT IN (0, 1) OR q."PayFamily" = (payfam = 1))
      AND (coalesce(fixed, 2) NOT IN (0, 1) OR coalesce(sd."FixedFee", false) = (fixed = 1))
      AND (coalesce(hold, 2) NOT IN (0, 1) OR q."OnHold" = (hold = 1))
$$;

-- The pre-voucher: each queued payment with its program, payee (the provider, or the family when paid to the
-- family), provider, child (age at the service start), case, family's primary specialist and control number; the
-- number of providers in all. The rows come in the layouts' groups: payee, provider, child, then the Detail summary's
-- month and rate groups.
CREATE OR REPLACE FUNCTION "srptPreVoucher"("criDivisionID" double precision DEFAULT 0, "criControlNumberFrom" text DEFAULT NULL,
    "criControlNumberTo" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "criDateSubmittedFrom" timestamp DEFAULT NULL, "criDateSubmittedTo" timestamp DEFAULT NULL, "criProgramID" double precision DEFAULT NULL,
    "criProgramGroupID" double precision DEFAULT NULL, "criProviderID" double precision DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderTypeID" double precision DEFAULT 0, "criMethodOfPayment" double precision DEFAULT 0, "criChildID" double precision DEFAULT NULL,
    "criFamilyID" double precision DEFAULT NULL, "criSpecialistID" double precision DEFAULT NULL, "criUserID" double precision DEFAULT NULL,
    "criPayFamily" double precision DEFAULT 2, "criFixedPayments" double precision DEFAULT 2, "criOnHold" double precision DEFAULT NULL,
    "criSortBy" double precision DEFAULT 0, "criVoucherDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ProgramID" integer, "ProgramName" text, "ScheduleID" integer, "ControlNumber" text, "StartDate" timestamp, "StopDate" timestamp,
               "Month" integer, "Year" integer, "PaymentType" text, "CareTime" text, "RateType" text, "Rate" numeric, "Units" numeric,
               "Total" numeric, "PayWho" text, "PayeeID" integer, "Payee" text, "ProviderID" integer, "ProviderName" text, "ProviderAPID" text,
               "ProviderType" text, "ProviderCount" bigint, "ChildID" integer, "ChildName" text, "ChildAge" integer, "CaseNumber" text,
               "FamilyID" integer, "SpecialistName" text)
LANGUAGE sql STABLE AS $$
    WITH q AS (SELECT * FROM "rptdQueue"("criDivisionID", "criControlNumberFrom", "criControlNumberTo", "criServiceDateFrom", "criServiceDateTo",
                   "criDateSubmittedFrom", "criDateSubmittedTo", "criProgramID", "criProgramGroupID", "criProviderID", "criProviderAPID",
                   "criProviderTypeID", "criMethodOfPayment", "criChildID", "criFamilyID", "criSpecialistID", "criUserID", "criPayFamily",
                   "criFixedPayments", "criOnHold"))
    SELECT q."ProgramID", pr."ProgramName", q."ScheduleID", q."ControlNumber", q."StartDate", q."StopDate", extract(month FROM q."StartDate")::int,
           extract(year FROM q."StartDate")::int, pt."PaymentType", ct."CareTime", rt."RateType", q."Rate", q."Units", q."Total",
           CASE WHEN q."PayFamily" THEN 'Family' ELSE 'Provider' END, CASE WHEN q."PayFamily" THEN q."FamilyID" ELSE q."ProviderID" END,
           CASE WHEN q."PayFamily" THEN f."PrimaryFirstName" || ' ' || f."PrimaryLastName" ELSE coalesce(p."PayeeName", p."ProviderName") END,
           q."ProviderID", p."ProviderName", p."ProviderAPID", ty."ProviderType", (SELECT count(DISTINCT x."ProviderID") FROM q x),
           q."ChildID", c."LastName" || ', ' || c."FirstName", extract(year FROM age(q."StartDate", c."BirthDate"))::int, f."CaseNumber",
           q."FamilyID", (SELECT s."FirstName" || ' ' || s."LastName" FROM "tlnkFamilySpecialist" x JOIN "tlkpSpecialist" s ON s."SpecialistID" = x."SpecialistID"
                          WHERE x."FamilyID" = q."FamilyID" ORDER BY x."PrimarySpecialist" DESC LIMIT 1)
    FROM q
    JOIN "tblProvider" p ON p."ProviderID" = q."ProviderID"
    JOIN "tblFamily" f ON f."FamilyID" = q."FamilyID"
    JOIN "tblChild" c ON c."ChildID" = q."ChildID"
    LEFT JOIN "tblProgram" pr ON pr."ProgramID" = q."ProgramID"
    LEFT JOIN "tlkpProviderType" ty ON ty."ProviderTypeID" = p."ProviderTypeID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = q."PaymentTypeID"
    LEFT JOIN "tlkpCareTime" ct ON ct."CareTimeID" = q."CareTimeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = q."RateTypeID"
    ORDER BY 17, 16, p."ProviderName", q."ProviderID", 24, q."ChildID", 8, 7, q."ScheduleID", q."ProgramID", ct."CareTime", pt."PaymentType",
             rt."RateType", q."Rate", q."StartDate"
$$;

-- The pre-voucher's grand total and its number of providers.
CREATE OR REPLACE FUNCTION "srptPreVoucher_GrandTotal"("criDivisionID" double precision DEFAULT 0, "criControlNumberFrom" text DEFAULT NULL,
    "criControlNumberTo" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "criDateSubmittedFrom" timestamp DEFAULT NULL, "criDateSubmittedTo" timestamp DEFAULT NULL, "criProgramID" double precision DEFAULT NULL,
    "criProgramGroupID" double precision DEFAULT NULL, "criProviderID" double precision DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderTypeID" double precision DEFAULT 0, "criMethodOfPayment" double precision DEFAULT 0, "criChildID" double precision DEFAULT NULL,
    "criFamilyID" double precision DEFAULT NULL, "criSpecialistID" double precision DEFAULT NULL, "criUserID" double precision DEFAULT NULL,
    "criPayFamily" double precision DEFAULT 2, "criFixedPayments" double precision DEFAULT 2, "criOnHold" double precision DEFAULT NULL,
    "criSortBy" double precision DEFAULT 0, "criVoucherDate" timestamp DEFAULT NULL)
RETURNS TABLE ("GrandTotals" numeric, "ProviderCount" bigint) LANGUAGE sql STABLE AS $$
    SELECT coalesce(sum(q."Total"), 0), count(DISTINCT q."ProviderID")
    FROM "rptdQueue"("criDivisionID", "criControlNumberFrom", "criControlNumberTo", "criServiceDateFrom", "criServiceDateTo", "criDateSubmittedFrom",
                     "criDateSubmittedTo", "criProgramID", "criProgramGroupID", "criProviderID", "criProviderAPID", "criProviderTypeID",
                     "criMethodOfPayment", "criChildID", "criFamilyID", "criSpecialistID", "criUserID", "criPayFamily", "criFixedPayments", "criOnHold") q
$$;

-- The pre-voucher by control number (the voucher history's control-number layout): each control number's total, on the
-- voucher date to come, else the day it was first queued.
CREATE OR REPLACE FUNCTION "srptPreVoucherSummary"("criDivisionID" double precision DEFAULT 0, "criControlNumberFrom" text DEFAULT NULL,
    "criControlNumberTo" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "criDateSubmittedFrom" timestamp DEFAULT NULL, "criDateSubmittedTo" timestamp DEFAULT NULL, "criProgramID" double precision DEFAULT NULL,
    "criProgramGroupID" double precision DEFAULT NULL, "criProviderID" double precision DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderTypeID" double precision DEFAULT 0, "criMethodOfPayment" double precision DEFAULT 0, "criChildID" double precision DEFAULT NULL,
    "criFamilyID" double precision DEFAULT NULL, "criSpecialistID" double precision DEFAULT NULL, "criUserID" double precision DEFAULT NULL,
    "criPayFamily" double precision DEFAULT 2, "criFixedPayments" double precision DEFAULT 2, "criOnHold" double precision DEFAULT NULL,
    "criSortBy" double precision DEFAULT 0, "criVoucherDate" timestamp DEFAULT NULL)
RETURNS TABLE ("BatchDate" timestamp, "ControlNumber" text, "Total" numeric) LANGUAGE sql STABLE AS $$
    SELECT coalesce("criVoucherDate", min(q."QueueSubmissionDate")), q."ControlNumber", sum(q."Total")
    FROM "rptdQueue"("criDivisionID", "criControlNumberFrom", "criControlNumberTo", "criServiceDateFrom", "criServiceDateTo", "criDateSubmittedFrom",
                     "criDateSubmittedTo", "criProgramID", "criProgramGroupID", "criProviderID", "criProviderAPID", "criProviderTypeID",
                     "criMethodOfPayment", "criChildID", "criFamilyID", "criSpecialistID", "criUserID", "criPayFamily", "criFixedPayments", "criOnHold") q
    GROUP BY q."ControlNumber" ORDER BY q."ControlNumber"
$$;

-- Queued payments that would duplicate a payment made already: the same child and provider, dates that overlap a
-- payment of the ledger that is not void, with that payment's batch and voucher.
CREATE OR REPLACE FUNCTION "srptProviderPaymentQueue_DuplicatePayment"("criDivisionID" double precision DEFAULT 0, "criControlNumberFrom" text DEFAULT NULL,
    "criControlNumberTo" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "criDateSubmittedFrom" timestamp DEFAULT NULL, "criDateSubmittedTo" timestamp DEFAULT NULL, "criProgramID" double precision DEFAULT NULL,
    "criProgramGroupID" double precision DEFAULT NULL, "criProviderID" double precision DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderTypeID" double precision DEFAULT 0, "criMethodOfPayment" double precision DEFAULT 0, "criChildID" double precision DEFAULT NULL,
    "criFamilyID" double precision DEFAULT NULL, "criSpecialistID" double precision DEFAULT NULL, "criUserID" double precision DEFAULT NULL,
    "criPayFamily" double precision DEFAULT 2, "criFixedPayments" double precision DEFAULT 2, "criOnHold" double precision DEFAULT NULL,
    "criSortBy" double precision DEFAULT 0, "criVoucherDate" timestamp DEFAULT NULL)
RETURNS TABLE ("StartDate" timestamp, "StopDate" timestamp, "ProviderID" integer, "ProviderName" text, "ChildID" integer, "ChildName" text,
               "BatchID" integer, "VoucherID" integer, "VoidText" text)
LANGUAGE sql STABLE AS $$
    SELECT q."StartDate", q."StopDate", q."ProviderID", p."ProviderName", q."ChildID", c."LastName" || ', ' || c."FirstName", l."BatchID",
           l."VoucherID", CASE WHEN l."Void" THEN 'Void' ELSE '' END
    FROM "rptdQueue"("criDivisionID", "criControlNumberFrom", "criControlNumberTo", "criServiceDateFrom", "criServiceDateTo", "criDateSubmittedFrom",
                     "criDateSubmittedTo", "criProgramID", "criProgramGroupID", "criProviderID", "criProviderAPID", "criProviderTypeID",
                     "criMethodOfPayment", "criChildID", "criFamilyID", "criSpecialistID", "criUserID", "criPayFamily", "criFixedPayments", "criOnHold") q
    JOIN "tblAPLedger" l ON l."ChildID" = q."ChildID" AND l."ProviderID" = q."ProviderID" AND NOT l."Void"
         AND l."StartDate" <= q."StopDate" AND l."StopDate" >= q."StartDate"
    JOIN "tblProvider" p ON p."ProviderID" = q."ProviderID"
    JOIN "tblChild" c ON c."ChildID" = q."ChildID"
    ORDER BY p."ProviderName", c."LastName", q."StartDate"
$$;

-- Queued payments the voucher export can't take: the provider has no APID, or the program no department, GL number
-- or cost center; each with what is missing (those columns read MISSING, as the TALREVAN layout marks them).
CREATE OR REPLACE FUNCTION "spVoucherExport_PreVoucherError"("criDivisionID" double precision DEFAULT 0, "criControlNumberFrom" text DEFAULT NULL,
    "criControlNumberTo" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "criDateSubmittedFrom" timestamp DEFAULT NULL, "criDateSubmittedTo" timestamp DEFAULT NULL, "criProgramID" double precision DEFAULT NULL,
    "criProgramGroupID" double precision DEFAULT NULL, "criProviderID" double precision DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderTypeID" double precision DEFAULT 0, "criMethodOfPayment" double precision DEFAULT 0, "criChildID" double precision DEFAULT NULL,
    "criFamilyID" double precision DEFAULT NULL, "criSpecialistID" double precision DEFAULT NULL, "criUserID" double precision DEFAULT NULL,
    "criPayFamily" double precision DEFAULT 2, "criFixedPayments" double precision DEFAULT 2, "criOnHold" double precision DEFAULT NULL,
    "criSortBy" double precision DEFAULT 0, "criVoucherDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ChildID" integer, "ChildName" text, "ProviderID" integer, "ProviderName" text, "ProviderAPID" text, "VendorCode" text,
               "Department" text, "GLNumber" text, "CostCenter" text, "Error" text)
LANGUAGE sql STABLE AS $$
    SELECT * FROM (
        SELECT DISTINCT q."ChildID", c."LastName" || ', ' || c."FirstName", q."ProviderID", p."ProviderName", coalesce(nullif(p."ProviderAPID", ''), 'MISSING'),
               coalesce(nullif(p."ProviderAPID", ''), 'MISSING') vc, coalesce(nullif(pr."Department", ''), 'MISSING'),
               coalesce(nullif(pr."GLNumber", ''), 'MISSING'), coalesce(nullif(pr."CostCenter", ''), 'MISSING'),
               concat_ws(', ', CASE WHEN coalesce(p."ProviderAPID", '') = '' THEN 'Missing provider APID' END,
                         CASE WHEN coalesce(pr."Department", '') = '' THEN 'Missing department' END,
                         CASE WHEN coalesce(pr."GLNumber", '') = '' THEN 'Missing GL number' END,
                         CASE WHEN coalesce(pr."CostCenter", '') = '' THEN 'Missing cost center' END) err
        FROM "rptdQueue"("criDivisionID", "criControlNumberFrom", "criControlNumberTo", "criServiceDateFrom", "criServiceDateTo", "criDateSubmittedFrom",
                         "criDateSubmittedTo", "criProgramID", "criProgramGroupID", "criProviderID", "criProviderAPID", "criProviderTypeID",
                         "criMethodOfPayment", "criChildID", "criFamilyID", "criSpecialistID", "criUserID", "criPayFamily", "criFixedPayments", "criOnHold") q
        JOIN "tblProvider" p ON p."ProviderID" = q."ProviderID"
        JOIN "tblChild" c ON c."ChildID" = q."ChildID"
        LEFT JOIN "tblProgram" pr ON pr."ProgramID" = q."ProgramID") x
    WHERE x.err <> ''
    ORDER BY 4, 2
$$;

-- The payment entry's pre-voucher: the user's own queued payments, with the last voucher number used for the child.
CREATE OR REPLACE FUNCTION "srptPreVoucherTS"("criUserID" double precision DEFAULT 0)
RETURNS TABLE ("ProgramID" integer, "ProgramName" text, "ScheduleID" integer, "ControlNumber" text, "StartDate" timestamp, "StopDate" timestamp,
               "PaymentType" text, "CareTime" text, "RateType" text, "Rate" numeric, "Units" numeric, "Total" numeric, "LastInVoucher" integer,
               "PayWho" text, "PayeeID" integer, "Payee" text, "ProviderID" integer, "ProviderName" text, "ProviderAPID" text, "FamilyID" integer,
               "CaseNumber" text, "ChildID" integer, "FirstName" text, "LastName" text)
LANGUAGE sql STABLE AS $$
    SELECT x."ProgramID", x."ProgramName", x."ScheduleID", x."ControlNumber", x."StartDate", x."StopDate", x."PaymentType", x."CareTime",
           x."RateType", x."Rate", x."Units", x."Total",
           (SELECT max(l."VoucherID") FROM "tblAPLedger" l WHERE l."ChildID" = x."ChildID" AND l."ProviderID" = x."ProviderID"),
           x."PayWho", x."PayeeID", x."Payee", x."ProviderID", x."ProviderName", x."ProviderAPID", x."FamilyID", x."CaseNumber", x."ChildID",
           c."FirstName", c."LastName"
    FROM "srptPreVoucher"("criUserID" => coalesce("criUserID", -1)) x
    JOIN "tblChild" c ON c."ChildID" = x."ChildID"
    ORDER BY x."PayeeID", x."ProviderID", c."LastName", c."FirstName", x."ChildID", x."StartDate"
$$;

-- The pre-voucher in the NorreZa layout (PreVoucherReportFormat 2): the rows of srptPreVoucher with the month of care
-- (MM/YYYY) and whether the family is paid.
CREATE OR REPLACE FUNCTION "srptPreVoucher4CsVelvora"("criDivisionID" double precision DEFAULT 0, "criControlNumberFrom" text DEFAULT NULL,
    "criControlNumberTo" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "criDateSubmittedFrom" timestamp DEFAULT NULL, "criDateSubmittedTo" timestamp DEFAULT NULL, "criProgramID" double precision DEFAULT NULL,
    "criProgramGroupID" double precision DEFAULT NULL, "criProviderID" double precision DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderTypeID" double precision DEFAULT 0, "criMethodOfPayment" double precision DEFAULT 0, "criChildID" double precision DEFAULT NULL,
    "criFamilyID" double precision DEFAULT NULL, "criSpecialistID" double precision DEFAULT NULL, "criUserID" double precision DEFAULT NULL,
    "criPayFamily" double precision DEFAULT 2, "criFixedPayments" double precision DEFAULT 2, "criOnHold" double precision DEFAULT NULL,
    "criSortBy" double precision DEFAULT 0, "criVoucherDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ProgramID" integer, "ScheduleID" integer, "PayeeID" integer, "ProviderName" text, "ChildID" integer, "ChildName" text,
               "AttendanceMonth" text, "Total" numeric, "ProviderCount" bigint, "PayFamily" boolean)
LANGUAGE sql STABLE AS $$
    SELECT x."ProgramID", x."ScheduleID", x."PayeeID", x."ProviderName", x."ChildID", x."ChildName", to_char(x."StartDate", 'MM/YYYY'), x."Total",
           x."ProviderCount", x."PayWho" = 'Family'
    FROM "srptPreVoucher"("criDivisionID", "criControlNumberFrom", "criControlNumberTo", "criServiceDateFrom", "criServiceDateTo",
        "criDateSubmittedFrom", "criDateSubmittedTo", "criProgramID", "criProgramGroupID", "criProviderID", "criProviderAPID", "criProviderTypeID",
        "criMethodOfPayment", "criChildID", "criFamilyID", "criSpecialistID", "criUserID", "criPayFamily", "criFixedPayments", "criOnHold", "criSortBy",
        "criVoucherDate") x
    ORDER BY x."ProgramName", CASE WHEN "criSortBy" = 1 THEN x."Payee" END, x."ProviderName", x."ChildName", x."ChildID", x."Year", x."Month",
             x."ScheduleID", x."ProgramID", x."CareTime", x."PaymentType", x."RateType", x."Rate", x."StartDate"
$$;

-- The pre-voucher's detail summary in the DradeRen layout (PreVoucherReportFormat 4, report format 2): the rows of
-- srptPreVoucher with the family's name and the month of care (MM/YYYY).
CREATE OR REPLACE FUNCTION "srptPreVoucher_DradeRen"("criDivisionID" double precision DEFAULT 0, "criControlNumberFrom" text DEFAULT NULL,
    "criControlNumberTo" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "criDateSubmittedFrom" timestamp DEFAULT NULL, "criDateSubmittedTo" timestamp DEFAULT NULL, "criProgramID" double precision DEFAULT NULL,
    "criProgramGroupID" double precision DEFAULT NULL, "criProviderID" double precision DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderTypeID" double precision DEFAULT 0, "criMethodOfPayment" double precision DEFAULT 0, "criChildID" double precision DEFAULT NULL,
    "criFamilyID" double precision DEFAULT NULL, "criSpecialistID" double precision DEFAULT NULL, "criUserID" double precision DEFAULT NULL,
    "criPayFamily" double precision DEFAULT 2, "criFixedPayments" double precision DEFAULT 2, "criOnHold" double precision DEFAULT NULL,
    "criSortBy" double precision DEFAULT 0, "criVoucherDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ProgramName" text, "ChildID" integer, "ChildName" text, "FamilyID" integer, "FamilyName" text, "ControlNumber" text,
               "Total" numeric, "ServiceMonth" text, "ProviderAPID" text, "ProviderID" integer, "ProviderName" text)
LANGUAGE sql STABLE AS $$
    SELECT x."ProgramName", x."ChildID", x."ChildName", x."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", x."ControlNumber",
           x."Total", to_char(x."StartDate", 'MM/YYYY'), x."ProviderAPID", x."ProviderID", x."ProviderName"
    FROM "srptPreVoucher"("criDivisionID", "criControlNumberFrom", "criControlNumberTo", "criServiceDateFrom", "criServiceDateTo",
        "criDateSubmittedFrom", "criDateSubmittedTo", "criProgramID", "criProgramGroupID", "criProviderID", "criProviderAPID", "criProviderTypeID",
        "criMethodOfPayment", "criChildID", "criFamilyID", "criSpecialistID", "criUserID", "criPayFamily", "criFixedPayments", "criOnHold", "criSortBy",
        "criVoucherDate") x
    JOIN "tblFamily" f ON f."FamilyID" = x."FamilyID"
    ORDER BY x."ProgramName", CASE WHEN "criSortBy" = 1 THEN x."Payee" END, x."ProviderName", x."ChildName", x."ChildID", x."Year", x."Month",
             x."ScheduleID", x."ProgramID", x."CareTime", x."PaymentType", x."RateType", x."Rate", x."StartDate"
$$;

-- The payment entry's pre-voucher in the GARNEVIA layout (PreVoucherTSReportFormat 2): the user's own queued payments
-- submitted between the dates, each with its submission date, the month it was submitted (paid) in and the month of
-- care, and their number.
CREATE OR REPLACE FUNCTION "srptPreVoucherTS_GARNEVIA"("criUserID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("BatchDate" timestamp, "PaymentMonth" text, "ProviderName" text, "ProviderAPID" text, "ChildName" text, "ProgramName" text,
               "ServiceMonth" text, "PaymentAmount" numeric, "UserName" text, "RecordCount" bigint)
LANGUAGE sql STABLE AS $$
    SELECT q."QueueSubmissionDate", to_char(q."QueueSubmissionDate", 'MM/YYYY'), p."ProviderName", p."ProviderAPID",
           c."LastName" || ', ' || c."FirstName", pr."ProgramName", to_char(q."StartDate", 'MM/YYYY'), q."Total",
           u."FirstName" || ' ' || u."LastName", count(*) OVER ()
    FROM "rptdQueue"(0, NULL, NULL, NULL, NULL, "criStartDate", "criStopDate", NULL, NULL, NULL, NULL, 0, 0, NULL, NULL, NULL,
                     coalesce("criUserID", -1), 2, 2, NULL) q
    JOIN "tblProvider" p ON p."ProviderID" = q."ProviderID"
    JOIN "tblChild" c ON c."ChildID" = q."ChildID"
    LEFT JOIN "tblProgram" pr ON pr."ProgramID" = q."ProgramID"
    LEFT JOIN "tlkpUser" u ON u."UserID" = q."UserID"
    ORDER BY q."QueueSubmissionDate", p."ProviderName", c."LastName", q."StartDate"
$$;

-- The agency's logo and the invoice signature (none when no image is stored).
CREATE OR REPLACE FUNCTION "srptAgencyLogo"() RETURNS TABLE ("Image" bytea) LANGUAGE sql STABLE AS $$
    SELECT i."Image" FROM "tblAgencyImage" i WHERE i."Image" IS NOT NULL ORDER BY i."AgencyID", i."AgencyImageID" LIMIT 1
$$;
CREATE OR REPLACE FUNCTION "srptPaymentInvoice_Voucher_ChildCareInvoice_Signature"() RETURNS TABLE ("Signature1" bytea) LANGUAGE sql STABLE AS $$
    SELECT i."Signature1" FROM "tblAgencyImage" i WHERE i."Signature1" IS NOT NULL ORDER BY i."AgencyID", i."AgencyImageID" LIMIT 1
$$;

-- The vouchered payments (tblAPLedger, not void) that the payment invoice / voucher criteria select: voucher dates,
-- service dates, the family's specialist, method of payment (1 check, 2 direct deposit), division, provider types (a
-- comma list), provider, program group, program and user; each with the family fee charged for its child's month
-- of care (A/R fees, transaction code 01), the care category of its provider (ProviderCategory 1 center based,
-- 2 family child care, else exempt) and its technician.
CREATE OR REPLACE FUNCTION "rptdVouchers"(s timestamp, e timestamp, ss timestamp, se timestamp, spec double precision, method double precision,
    div double precision, types text, prov double precision, pg double precision, prog double precision, usr double precision)
RETURNS TABLE (l "tblAPLedger", "Fee" numeric, "Category" text, "Technician" text, "MethodOfPayment" text, "SpecialistID" integer)
LANGUAGE sql STABLE AS $$
    SELECT l, round(coalesce((SELECT sum(a."Total") FROM "tblARLedger" a JOIN "tlkpTransactionType" t ON t."TransactionTypeID" = a."TransactionTypeID"
                        WHERE t."TransactionTypeCode" = '01' AND NOT a."Void" AND a."ChildID" = l."ChildID" AND a."ProgramID" = l."ProgramID"
                          AND date_trunc('month', a."StartDate") = date_trunc('month', l."StartDate")), 0)
                 / count(*) OVER (PARTITION BY l."ChildID", l."ProgramID", date_trunc('month', l."StartDate")), 4),
           CASE p."ProviderCategory" WHEN 1 THEN 'CenterBased' WHEN 2 THEN 'FamilyCare' ELSE 'Exempt' END,
           (SELECT u."FirstName" || ' ' || u."LastName" FROM "tlkpSpecialist" u WHERE u."SpecialistID" = p."PaymentTechnician"),
           CASE WHEN l."DirectDepositExport" OR coalesce(p."DirectDeposit", false) THEN 'Direct Deposit' ELSE 'Check' END, fs."SpecialistID"
    FROM "tblAPLedger" l
    JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
    LEFT JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
    LEFT JOIN LATERAL (SELECT x."SpecialistID" FROM "tlnkFamilySpecialist" x WHERE x."FamilyID" = l."FamilyID" ORDER BY x."PrimarySpecialist" DESC LIMIT 1) fs ON true
    WHERE NOT l."Void" AND l."LedgerDate"::date BETWEEN coalesce(s, '-infinity') AND coalesce(e, 'infinity')
      AND (ss IS NULL OR l."StopDate" >= ss) AND (se IS NULL OR l."StartDate" <= se)
      AND (coalesce(spec, 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" x WHERE x."FamilyID" = l."FamilyID" AND x."SpecialistID" = spec))
      AND (coalesce(method, 0) NOT IN (1, 2) OR (l."DirectDepositExport" OR coalesce(p."DirectDeposit", false)) = (method = 2))
      AND (coalesce(div, 0) = 0 OR f."DivisionID" = div)
      AND (coalesce(types, '') = '' OR p."ProviderTypeID"::text = ANY (string_to_array(replace(types, ' ', ''), ',')))
      AND (coalesce(prov, 0) = 0 OR l."ProviderID" = prov)
      AND (coalesce(pg, 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkProgramGroupProgram" g WHERE g."ProgramID" = l."ProgramID" AND g."ProgramGroupID" = pg))
      AND (coalesce(prog, 0) = 0 OR l."ProgramID" = prog)
      AND (coalesce(usr, 0) = 0 OR l."UserID" = usr)
$$;

-- The payment invoice / voucher layouts over those payments: Subtotal is the cost of care, Fees the family fees
-- taken off it, Total what was paid (Subtotal = Total + Fees); the voucher month is the month of the voucher date.
CREATE OR REPLACE FUNCTION "srptPaymentInvoice_Voucher_PayVoucher"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criServiceStartDate" timestamp DEFAULT NULL, "criServiceStopDate" timestamp DEFAULT NULL, "criSpecialistID" double precision DEFAULT NULL,
    "criMethodOfPayment" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0, "criProviderTypeID" text DEFAULT NULL,
    "criProviderID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criUserID" double precision DEFAULT 0)
RETURNS TABLE ("AgencyName" text, "ProviderID" integer, "ProviderName" text, "PayeeName" text, "ProviderAPID" text, "ProviderTypeAndID" text,
               "PaymentMethod" text, "VoucherMonthYear" text, "Line" bigint, "Resource" text, "Amount" numeric, "ProviderCount" bigint)
LANGUAGE sql STABLE AS $$
    WITH v AS (SELECT (x.l)."ProviderID" prov, (x.l)."ProgramID" prog, date_trunc('month', (x.l)."LedgerDate") m, x."MethodOfPayment", (x.l)."Total" t
               FROM "rptdVouchers"("criStartDate", "criStopDate", "criServiceStartDate", "criServiceStopDate", "criSpecialistID", "criMethodOfPayment",
                       "criDivisionID", "criProviderTypeID", "criProviderID", "criProgramGroupID", "criProgramID", "criUserID") x)
    SELECT a."AgencyName", p."ProviderID", p."ProviderName", coalesce(p."PayeeName", p."ProviderName"), p."ProviderAPID",
           concat_ws(' - ', pt."ProviderType", p."ProviderID"::text), min(v."MethodOfPayment"), to_char(v.m, 'FMMonth YYYY'),
           row_number() OVER (PARTITION BY p."ProviderID", v.m ORDER BY pr."ProgramName"), coalesce(pr."GLNumber", pr."ProgramName"), sum(v.t),
           (SELECT count(DISTINCT y.prov) FROM v y WHERE y.m = v.m)
    FROM v JOIN "tblProvider" p ON p."ProviderID" = v.prov
    LEFT JOIN "tlkpProviderType" pt ON pt."ProviderTypeID" = p."ProviderTypeID"
    LEFT JOIN "tblProgram" pr ON pr."ProgramID" = v.prog
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    GROUP BY a."AgencyName", p."ProviderID", p."ProviderName", p."PayeeName", p."ProviderAPID", pt."ProviderType", v.m, pr."ProgramName", pr."GLNumber"
    ORDER BY v.m, p."ProviderName", p."ProviderID", 9
$$;

CREATE OR REPLACE FUNCTION "srptPaymentInvoice_Voucher_ChildCarePaymentList"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criServiceStartDate" timestamp DEFAULT NULL, "criServiceStopDate" timestamp DEFAULT NULL, "criSpecialistID" double precision DEFAULT NULL,
    "criMethodOfPayment" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0, "criProviderTypeID" text DEFAULT NULL,
    "criProviderID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criUserID" double precision DEFAULT 0)
RETURNS TABLE ("VoucherMonthYear" text, "ProviderID" integer, "ProviderName" text, "MethodOfPayment" text, "Technician" text, "FamilyID" integer,
               "FamilyName" text, "SpecialistID" integer, "ChildID" integer, "ChildName" text, "ProgramCode" text, "Hours" numeric,
               "Subtotal" numeric, "Fees" numeric, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT to_char(date_trunc('month', (x.l)."LedgerDate"), 'FMMonth YYYY'), p."ProviderID", p."ProviderName", x."MethodOfPayment", x."Technician",
           f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", x."SpecialistID", c."ChildID", c."LastName" || ', ' || c."FirstName",
           pr."ProgramCode", sum((x.l)."Units"), sum((x.l)."Total") + sum(x."Fee"), sum(x."Fee"), sum((x.l)."Total")
    FROM "rptdVouchers"("criStartDate", "criStopDate", "criServiceStartDate", "criServiceStopDate", "criSpecialistID", "criMethodOfPayment",
                       "criDivisionID", "criProviderTypeID", "criProviderID", "criProgramGroupID", "criProgramID", "criUserID") x
    JOIN "tblProvider" p ON p."ProviderID" = (x.l)."ProviderID"
    JOIN "tblChild" c ON c."ChildID" = (x.l)."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    LEFT JOIN "tblProgram" pr ON pr."ProgramID" = (x.l)."ProgramID"
    GROUP BY 1, date_trunc('month', (x.l)."LedgerDate"), p."ProviderID", p."ProviderName", x."MethodOfPayment", x."Technician", f."FamilyID",
             f."PrimaryLastName", f."PrimaryFirstName", x."SpecialistID", c."ChildID", c."LastName", c."FirstName", pr."ProgramCode"
    ORDER BY x."SpecialistID", pr."ProgramCode", date_trunc('month', (x.l)."LedgerDate"), p."ProviderName", p."ProviderID", 7, f."FamilyID", 10, c."ChildID"
$$;

-- The layout adds up, at each family's header, FamilyTotal as its sub-total, FamilyFees as its fees and GrandTotal as its
-- total: so each is the family's figure in the month.
CREATE OR REPLACE FUNCTION "srptPaymentInvoice_Voucher_ChildCarePaymentStatement"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criServiceStartDate" timestamp DEFAULT NULL, "criServiceStopDate" timestamp DEFAULT NULL, "criSpecialistID" double precision DEFAULT NULL,
    "criMethodOfPayment" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0, "criProviderTypeID" text DEFAULT NULL,
    "criProviderID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criUserID" double precision DEFAULT 0)
RETURNS TABLE ("AgencyName" text, "MailAddress1" text, "MailAgencyCSZ" text, "AgencyPhone" text, "ProviderID" integer, "ProviderName" text,
               "PayeeName" text, "Address1" text, "City" text, "State" text, "ZipCode" text, "ProviderTypeAndID" text, "ProviderAPID" text,
               "VoucherMonthYear" text, "FamilyID" integer, "FamilyName" text, "ChildID" integer, "ChildName" text, "Total" numeric,
               "FamilyTotal" numeric, "FamilyFees" numeric, "Subtotal" numeric, "Fees" numeric, "GrandTotal" numeric,
               "GrandTotal_ChildCount" bigint, "GrandTotal_FamilyCount" bigint, "GrandTotal_ProviderCount" bigint)
LANGUAGE sql STABLE AS $$
    WITH v AS (SELECT (x.l)."ProviderID" prov, (x.l)."FamilyID" fam, (x.l)."ChildID" kid, date_trunc('month', (x.l)."LedgerDate") m,
                      sum((x.l)."Total") t, sum(x."Fee") fee
               FROM "rptdVouchers"("criStartDate", "criStopDate", "criServiceStartDate", "criServiceStopDate", "criSpecialistID", "criMethodOfPayment",
                       "criDivisionID", "criProviderTypeID", "criProviderID", "criProgramGroupID", "criProgramID", "criUserID") x GROUP BY 1, 2, 3, 4)
    SELECT a."AgencyName", a."Address1", a."City" || ', ' || a."State" || ' ' || a."ZipCode", a."Phone", p."ProviderID", p."ProviderName",
           coalesce(p."PayeeName", p."ProviderName"), p."Address1", p."City", p."State", p."ZipCode", concat_ws(' - ', pt."ProviderType", p."ProviderID"::text),
           p."ProviderAPID", to_char(v.m, 'FMMonth YYYY'), f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", c."ChildID",
           c."LastName" || ', ' || c."FirstName", v.t, sum(v.t + v.fee) OVER (PARTITION BY v.prov, v.m, v.fam), sum(v.fee) OVER (PARTITION BY v.prov, v.m, v.fam),
           sum(v.t + v.fee) OVER (PARTITION BY v.prov, v.m), sum(v.fee) OVER (PARTITION BY v.prov, v.m), sum(v.t) OVER (PARTITION BY v.prov, v.m, v.fam),
           (SELECT count(DISTINCT y.kid) FROM v y WHERE y.prov = v.prov AND y.m = v.m), (SELECT count(DISTINCT y.fam) FROM v y WHERE y.prov = v.prov AND y.m = v.m),
           (SELECT count(DISTINCT y.prov) FROM v y)
    FROM v JOIN "tblProvider" p ON p."ProviderID" = v.prov
    JOIN "tblFamily" f ON f."FamilyID" = v.fam JOIN "tblChild" c ON c."ChildID" = v.kid
    LEFT JOIN "tlkpProviderType" pt ON pt."ProviderTypeID" = p."ProviderTypeID"
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    ORDER BY v.m, p."ProviderName", v.prov, 16, v.fam, 18, v.kid
$$;

-- Monthly amount paid: by technician and voucher month, the families, children, costs, fees and payments of each care
-- category; Expected the schedules in force in the month, Received those paid, Late those paid after the month
-- that follows the month of care.
CREATE OR REPLACE FUNCTION "srptPaymentInvoice_Voucher_MonthlyAmountPaid"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criServiceStartDate" timestamp DEFAULT NULL, "criServiceStopDate" timestamp DEFAULT NULL, "criSpecialistID" double precision DEFAULT NULL,
    "criMethodOfPayment" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0, "criProviderTypeID" text DEFAULT NULL,
    "criProviderID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criUserID" double precision DEFAULT 0)
RETURNS TABLE ("AgencyName" text, "AgencyPhone" text, "AgencyFax" text, "AgencyWebsite" text, "MailAddress1" text, "MailAgencyCSZ" text,
               "VoucherMonthYear" text, "Technician" text, "SpecialistID" integer, "ProgramCode" text, "MethodOfPayment" text,
               "Expected" bigint, "Received" bigint, "Late" bigint, "CenterBasedFamilyCount" bigint, "CenterBasedChildCount" bigint,
               "CenterBasedSubTotal" numeric, "CenterBasedFee" numeric, "CenterBasedTotal" numeric, "FamilyCareFamilyCount" bigint,
               "FamilyCareChildCount" bigint, "FamilyCareSubTotal" numeric, "FamilyCareFee" numeric, "FamilyCareTotal" numeric,
               "ExemptFamilyCount" bigint, "ExemptChildCount" bigint, "ExemptSubTotal" numeric, "ExemptFee" numeric, "ExemptTotal" numeric)
LANGUAGE sql STABLE AS $$
    WITH v AS (SELECT x.*, date_trunc('month', (x.l)."LedgerDate") m FROM "rptdVouchers"("criStartDate", "criStopDate", "criServiceStartDate", "criServiceStopDate", "criSpecialistID", "criMethodOfPayment",
                       "criDivisionID", "criProviderTypeID", "criProviderID", "criProgramGroupID", "criProgramID", "criUserID") x)
    SELECT a."AgencyName", a."Phone", a."FaxNumber", a."Website", a."Address1", a."City" || ', ' || a."State" || ' ' || a."ZipCode",
           to_char(v.m, 'FMMonth YYYY'), v."Technician", min(v."SpecialistID"), min(pr."ProgramCode"), min(v."MethodOfPayment"),
           (SELECT count(*) FROM "tblSchedule" sc WHERE sc."StartDate" < v.m AND coalesce(sc."StopDate", 'infinity') >= v.m - interval '1 month'
              AND sc."ScheduleID" IN (SELECT (y.l)."ScheduleID" FROM v y)),
           count(DISTINCT (v.l)."ScheduleID"),
           count(DISTINCT (v.l)."ScheduleID") FILTER (WHERE (v.l)."LedgerDate" >= date_trunc('month', (v.l)."StartDate") + interval '2 months'),
           count(DISTINCT (v.l)."FamilyID") FILTER (WHERE v."Category" = 'CenterBased'), count(DISTINCT (v.l)."ChildID") FILTER (WHERE v."Category" = 'CenterBased'),
           coalesce(sum((v.l)."Total" + v."Fee") FILTER (WHERE v."Category" = 'CenterBased'), 0), coalesce(sum(v."Fee") FILTER (WHERE v."Category" = 'CenterBased'), 0),
           coalesce(sum((v.l)."Total") FILTER (WHERE v."Category" = 'CenterBased'), 0),
           count(DISTINCT (v.l)."FamilyID") FILTER (WHERE v."Category" = 'FamilyCare'), count(DISTINCT (v.l)."ChildID") FILTER (WHERE v."Category" = 'FamilyCare'),
           coalesce(sum((v.l)."Total" + v."Fee") FILTER (WHERE v."Category" = 'FamilyCare'), 0), coalesce(sum(v."Fee") FILTER (WHERE v."Category" = 'FamilyCare'), 0),
           coalesce(sum((v.l)."Total") FILTER (WHERE v."Category" = 'FamilyCare'), 0),
           count(DISTINCT (v.l)."FamilyID") FILTER (WHERE v."Category" = 'Exempt'), count(DISTINCT (v.l)."ChildID") FILTER (WHERE v."Category" = 'Exempt'),
           coalesce(sum((v.l)."Total" + v."Fee") FILTER (WHERE v."Category" = 'Exempt'), 0), coalesce(sum(v."Fee") FILTER (WHERE v."Category" = 'Exempt'), 0),
           coalesce(sum((v.l)."Total") FILTER (WHERE v."Category" = 'Exempt'), 0)
    FROM v LEFT JOIN "tblProgram" pr ON pr."ProgramID" = (v.l)."ProgramID"
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    GROUP BY a."AgencyName", a."Phone", a."FaxNumber", a."Website", a."Address1", a."City", a."State", a."ZipCode", v.m, v."Technician"
    ORDER BY v.m, 9, 10, v."Technician"
$$;

CREATE OR REPLACE FUNCTION "srptPaymentInvoice_Voucher_MonthlyProgramSummary"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criServiceStartDate" timestamp DEFAULT NULL, "criServiceStopDate" timestamp DEFAULT NULL, "criSpecialistID" double precision DEFAULT NULL,
    "criMethodOfPayment" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0, "criProviderTypeID" text DEFAULT NULL,
    "criProviderID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criUserID" double precision DEFAULT 0)
RETURNS TABLE ("VoucherMonthYear" text, "Technician" text, "ProgramID" integer, "ProgramName" text, "ChildCount" bigint, "FamilyCount" bigint,
               "Subtotal" numeric, "Fees" numeric, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT to_char(date_trunc('month', (x.l)."LedgerDate"), 'FMMonth YYYY'), x."Technician", pr."ProgramID", pr."ProgramName",
           count(DISTINCT (x.l)."ChildID"), count(DISTINCT (x.l)."FamilyID"), sum((x.l)."Total" + x."Fee"), sum(x."Fee"), sum((x.l)."Total")
    FROM "rptdVouchers"("criStartDate", "criStopDate", "criServiceStartDate", "criServiceStopDate", "criSpecialistID", "criMethodOfPayment",
                       "criDivisionID", "criProviderTypeID", "criProviderID", "criProgramGroupID", "criProgramID", "criUserID") x
    JOIN "tblProgram" pr ON pr."ProgramID" = (x.l)."ProgramID"
    GROUP BY date_trunc('month', (x.l)."LedgerDate"), x."Technician", pr."ProgramID", pr."ProgramName"
    ORDER BY date_trunc('month', (x.l)."LedgerDate"), pr."ProgramName", pr."ProgramID", x."Technician"
$$;

CREATE OR REPLACE FUNCTION "srptPaymentInvoice_Voucher_ChildCareInvoice"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criServiceStartDate" timestamp DEFAULT NULL, "criServiceStopDate" timestamp DEFAULT NULL, "criSpecialistID" double precision DEFAULT NULL,
    "criMethodOfPayment" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0, "criProviderTypeID" text DEFAULT NULL,
    "criProviderID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criUserID" double precision DEFAULT 0)
RETURNS TABLE ("AgencyName" text, "AgencyPhone" text, "MailAddress1" text, "MailAgencyCSZ" text, "VoucherMonthYear" text, "Technician" text,
               "ProviderID" integer, "ProviderName" text, "PayeeName" text, "TaxID" text, "ProviderAPID" text, "ProviderTypeAndID" text,
               "PaymentMethod" text, "PaymentSource" text, "ChildCount" bigint, "Subtotal" numeric, "Fees" numeric, "Total" numeric, "ProviderCount" bigint)
LANGUAGE sql STABLE AS $$
    WITH v AS (SELECT x.*, date_trunc('month', (x.l)."LedgerDate") m FROM "rptdVouchers"("criStartDate", "criStopDate", "criServiceStartDate", "criServiceStopDate", "criSpecialistID", "criMethodOfPayment",
                       "criDivisionID", "criProviderTypeID", "criProviderID", "criProgramGroupID", "criProgramID", "criUserID") x)
    SELECT a."AgencyName", a."Phone", a."Address1", a."City" || ', ' || a."State" || ' ' || a."ZipCode", to_char(v.m, 'FMMonth YYYY'), v."Technician",
           p."ProviderID", p."ProviderName", coalesce(p."PayeeName", p."ProviderName"), p."TaxID", p."ProviderAPID",
           concat_ws(' - ', pt."ProviderType", p."ProviderID"::text), min(v."MethodOfPayment"),
           (SELECT string_agg(DISTINCT pr."ProgramName", ', ') FROM v y JOIN "tblProgram" pr ON pr."ProgramID" = (y.l)."ProgramID"
            WHERE (y.l)."ProviderID" = p."ProviderID" AND y.m = v.m),
           count(DISTINCT (v.l)."ChildID"), sum((v.l)."Total" + v."Fee"), sum(v."Fee"), sum((v.l)."Total"), (SELECT count(DISTINCT (y.l)."ProviderID") FROM v y WHERE y.m = v.m)
    FROM v JOIN "tblProvider" p ON p."ProviderID" = (v.l)."ProviderID"
    LEFT JOIN "tlkpProviderType" pt ON pt."ProviderTypeID" = p."ProviderTypeID"
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    GROUP BY a."AgencyName", a."Phone", a."Address1", a."City", a."State", a."ZipCode", v.m, v."Technician", p."ProviderID", p."ProviderName",
             p."PayeeName", p."TaxID", p."ProviderAPID", pt."ProviderType"
    ORDER BY v.m, p."ProviderName"
$$;

-- Nine data elements (eligibility) of a family on a date: the family, its size and monthly income (its last income
-- record on the date); and, for its sub-reports, the children's birthdays, the schedules in force (hours a weekday,
-- regular and vacation; rates; providers), its need statuses and the parents' employers and schools (ParentTypeID 1
-- the primary parent, else the secondary) with their working hours.
CREATE OR REPLACE FUNCTION "srptNineDataElements"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS TABLE ("PrimaryParent" text, "SecondaryParent" text, "PrimaryHomePhone" text, "SecondaryHomePhone" text, "PrimaryCellPhone" text,
               "SecondaryCellPhone" text, "Address" text, "City" text, "State" text, "ZipCode" text, "FamilySize" integer, "FamilyIncome" numeric)
LANGUAGE sql STABLE AS $$
    SELECT f."PrimaryFirstName" || ' ' || f."PrimaryLastName", nullif(concat_ws(' ', f."SecondaryFirstName", f."SecondaryLastName"), ''),
           f."PrimaryHomePhone", f."SecondaryHomePhone", f."PrimaryCellPhone", f."SecondaryCellPhone", concat_ws(' ', f."Address1", f."Address2"),
           f."City", f."State", f."ZipCode", h."Size"::int, h."IncomeTotal"
    FROM "tblFamily" f
    LEFT JOIN LATERAL (SELECT * FROM "tblFamilyIncomeFeeHistory" x WHERE x."FamilyID" = f."FamilyID" AND x."EffectiveDate" <= coalesce("criEffectiveDate", now())
                       ORDER BY x."EffectiveDate" DESC LIMIT 1) h ON true
    WHERE f."FamilyID" = "criFamilyID"
$$;

CREATE OR REPLACE FUNCTION "srptNineDataElements_Birthday"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criExcludefrom9600" boolean DEFAULT false)
RETURNS TABLE ("ChildName" text, "BirthDate" timestamp) LANGUAGE sql STABLE AS $$
    SELECT c."FirstName" || ' ' || c."LastName", c."BirthDate" FROM "tblChild" c
    WHERE c."FamilyID" = "criFamilyID" AND (c."TermDate" IS NULL OR c."TermDate" >= coalesce("criEffectiveDate", now()))
      AND NOT (coalesce("criExcludefrom9600", false) AND c."Exclude9600")
    ORDER BY c."BirthDate"
$$;

-- The family's schedule lines in force on the date (with excl, not those of children excluded from the 9600).
CREATE OR REPLACE FUNCTION "rptdFamilyScheduleLines"(fam double precision, d timestamp, excl boolean DEFAULT false)
RETURNS TABLE ("ChildID" integer, "ChildName" text, "ProviderID" integer, "ScheduleDetailID" integer, "Hours" numeric, "FullTimeRate" numeric,
               "PartTimeRate" numeric, "PaymentType" text, "PaymentTypeCode" text, "RateType" text, "Variable" boolean)
LANGUAGE sql STABLE AS $$
    SELECT c."ChildID", c."FirstName" || ' ' || c."LastName", sc."ProviderID", sd."ScheduleDetailID", sd."Hours", sd."FullTimeRate", sd."PartTimeRate",
           pt."PaymentType", pt."PaymentTypeCode", rt."RateType", sd."Variable"
    FROM "tblSchedule" sc
    JOIN "tblChild" c ON c."ChildID" = sc."ChildID"
    JOIN "tblScheduleDetail" sd ON sd."ScheduleID" = sc."ScheduleID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = sd."PaymentTypeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = sd."RateTypeID"
    WHERE c."FamilyID" = fam AND sc."StartDate" <= coalesce(d, now()) AND coalesce(sc."StopDate", 'infinity') >= coalesce(d, now())
      AND NOT (coalesce(excl, false) AND c."Exclude9600")
$$;

-- The hours of a schedule line on a weekday (DayID 1 Sunday to 7 Saturday).
CREATE OR REPLACE FUNCTION "rptdDayHours"(detail integer, hours numeric, day integer) RETURNS numeric LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" x WHERE x."ScheduleDetailID" = detail AND x."DayID" = day) THEN hours ELSE 0 END
$$;

-- Each child's scheduled hours a weekday, regular (payment type 01) and vacation (02).
CREATE OR REPLACE FUNCTION "srptNineDataElements_Child"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ChildName" text, "rSunHours" numeric, "rMonHours" numeric, "rTueHours" numeric, "rWedHours" numeric, "rThuHours" numeric,
               "rFriHours" numeric, "rSatHours" numeric, "vSunHours" numeric, "vMonHours" numeric, "vTueHours" numeric, "vWedHours" numeric,
               "vThuHours" numeric, "vFriHours" numeric, "vSatHours" numeric)
LANGUAGE sql STABLE AS $$
    SELECT x."ChildName",
           sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 1)) FILTER (WHERE x."PaymentTypeCode" IS DISTINCT FROM '02'),
           sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 2)) FILTER (WHERE x."PaymentTypeCode" IS DISTINCT FROM '02'),
           sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 3)) FILTER (WHERE x."PaymentTypeCode" IS DISTINCT FROM '02'),
           sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 4)) FILTER (WHERE x."PaymentTypeCode" IS DISTINCT FROM '02'),
           sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 5)) FILTER (WHERE x."PaymentTypeCode" IS DISTINCT FROM '02'),
           sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 6)) FILTER (WHERE x."PaymentTypeCode" IS DISTINCT FROM '02'),
           sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 7)) FILTER (WHERE x."PaymentTypeCode" IS DISTINCT FROM '02'),
           coalesce(sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 1)) FILTER (WHERE x."PaymentTypeCode" = '02'), 0),
           coalesce(sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 2)) FILTER (WHERE x."PaymentTypeCode" = '02'), 0),
           coalesce(sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 3)) FILTER (WHERE x."PaymentTypeCode" = '02'), 0),
           coalesce(sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 4)) FILTER (WHERE x."PaymentTypeCode" = '02'), 0),
           coalesce(sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 5)) FILTER (WHERE x."PaymentTypeCode" = '02'), 0),
           coalesce(sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 6)) FILTER (WHERE x."PaymentTypeCode" = '02'), 0),
           coalesce(sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 7)) FILTER (WHERE x."PaymentTypeCode" = '02'), 0)
    FROM "rptdFamilyScheduleLines"("criFamilyID", "criEffectiveDate") x
    GROUP BY x."ChildID", x."ChildName"
    ORDER BY x."ChildName"
$$;

-- The family's need statuses in force on the date, marked by kind (working, education/training, other).
CREATE OR REPLACE FUNCTION "srptNineDataElements_NeedStatus"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS TABLE ("Working" boolean, "EducationTraining" boolean, "Other" boolean) LANGUAGE sql STABLE AS $$
    SELECT coalesce(bool_or(n."NeedStatus" ILIKE '%work%' OR n."NeedStatus" ILIKE '%employ%'), false),
           coalesce(bool_or(n."NeedStatus" ILIKE '%educat%' OR n."NeedStatus" ILIKE '%train%' OR n."NeedStatus" ILIKE '%school%'), false),
           coalesce(bool_or(NOT (n."NeedStatus" ~* 'work|employ|educat|train|school')), false)
    FROM "tlnkFamilyNeedStatus" s JOIN "tlkpNeedStatus" n ON n."NeedStatusID" = s."NeedStatusID"
    WHERE s."FamilyID" = "criFamilyID" AND coalesce(s."StartDate", '-infinity') <= coalesce("criEffectiveDate", now())
      AND coalesce(s."StopDate", 'infinity') >= coalesce("criEffectiveDate", now())
$$;

CREATE OR REPLACE FUNCTION "srptNineDataElements_Provider"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criExcludefrom9600" boolean DEFAULT false)
RETURNS TABLE ("ProviderName" text, "ProviderPhone" text, "ProviderCellPhone" text, "ProviderAddress" text, "ProviderCity" text,
               "ProviderState" text, "ProviderZipCode" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT p."ProviderName", p."Phone", p."CellPhone", concat_ws(' ', p."Address1", p."Address2"), p."City", p."State", p."ZipCode"
    FROM "rptdFamilyScheduleLines"("criFamilyID", "criEffectiveDate", "criExcludefrom9600") x JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
    ORDER BY 1
$$;

CREATE OR REPLACE FUNCTION "srptNineDataElements_Rates"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criExcludefrom9600" boolean DEFAULT false)
RETURNS TABLE ("ChildName" text, "ProviderName" text, "PaymentType" text, "RateType" text, "FullTimeRate" numeric, "PartTimeRate" numeric)
LANGUAGE sql STABLE AS $$
    SELECT x."ChildName", p."ProviderName", x."PaymentType", x."RateType", x."FullTimeRate", x."PartTimeRate"
    FROM "rptdFamilyScheduleLines"("criFamilyID", "criEffectiveDate", "criExcludefrom9600") x JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
    ORDER BY 1, 2
$$;

CREATE OR REPLACE FUNCTION "srptNineDataElements_EmploymentSchool"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criParentTypeID" integer DEFAULT 1, "criExcludefrom9600" boolean DEFAULT false)
RETURNS TABLE ("Name" text, "Address" text, "City" text, "State" text, "ZipCode" text, "Notes" text) LANGUAGE sql STABLE AS $$
    SELECT e."CompanyName", concat_ws(' ', e."Address1", e."Address2"), e."City", e."State", e."ZipCode", e."Notes" FROM "tblFamilyEmployment" e
    WHERE e."FamilyID" = "criFamilyID" AND (e."ParentTypeID" = 1) = ("criParentTypeID" = 1)
      AND coalesce(e."StartDate", '-infinity') <= coalesce("criEffectiveDate", now()) AND coalesce(e."StopDate", 'infinity') >= coalesce("criEffectiveDate", now())
    UNION ALL
    SELECT s."SchoolName", concat_ws(' ', s."Address1", s."Address2"), s."City", s."State", s."ZipCode", s."Notes" FROM "tblFamilySchool" s
    WHERE s."FamilyID" = "criFamilyID" AND (s."ParentTypeID" = 1) = ("criParentTypeID" = 1)
      AND coalesce(s."StartDate", '-infinity') <= coalesce("criEffectiveDate", now()) AND coalesce(s."StopDate", 'infinity') >= coalesce("criEffectiveDate", now())
$$;

-- Nine data elements in the TALREVAN layout (NineDataElementsFormat 2), whose sub-reports also take criExcludefrom9600
-- (true: children excluded from the 9600 are left out): the family of srptNineDataElements with its fees (its last
-- income record's, FamilyIncomeFeeHistory_Detail), each parent's need statuses by kind (FamilyMemberID 1 the primary
-- parent, 2 the secondary), and the agency's name and address for the footer.
CREATE OR REPLACE FUNCTION "srptNineDataElements_TALREVAN"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criExcludefrom9600" boolean DEFAULT false)
RETURNS TABLE ("PrimaryParent" text, "SecondaryParent" text, "PrimaryHomePhone" text, "SecondaryHomePhone" text, "PrimaryCellPhone" text,
               "SecondaryCellPhone" text, "Address" text, "City" text, "State" text, "ZipCode" text, "FamilySize" integer, "FamilyIncome" numeric,
               "FullTimeFee" numeric, "PartTimeFee" numeric, "WorkingPrimary" boolean, "EducationTrainingPrimary" boolean, "JobSearchPrimary" boolean,
               "IncapacitationPrimary" boolean, "OtherPrimary" boolean, "WorkingSecondary" boolean, "EducationTrainingSecondary" boolean,
               "JobSearchSecondary" boolean, "IncapacitationSecondary" boolean, "OtherSecondary" boolean, "AgencyName" text, "FooterText" text)
LANGUAGE sql STABLE AS $$
    WITH n AS (SELECT CASE WHEN x."FamilyMemberID" = 2 THEN 2 ELSE 1 END AS parent,
                      CASE WHEN s."NeedStatus" ~* 'search|seek' THEN 'J' WHEN s."NeedStatus" ~* 'incapaci|disab' THEN 'I'
                           WHEN s."NeedStatus" ~* 'work|employ' THEN 'W' WHEN s."NeedStatus" ~* 'educat|train|school' THEN 'E' ELSE 'O' END AS kind
               FROM "tlnkFamilyNeedStatus" x JOIN "tlkpNeedStatus" s ON s."NeedStatusID" = x."NeedStatusID"
               WHERE x."FamilyID" = "criFamilyID" AND coalesce(x."StartDate", '-infinity') <= coalesce("criEffectiveDate", now())
                 AND coalesce(x."StopDate", 'infinity') >= coalesce("criEffectiveDate", now()))
    SELECT d.*, h."FullTimeFee", h."PartTimeFee",
           EXISTS (SELECT 1 FROM n WHERE parent = 1 AND kind = 'W'), EXISTS (SELECT 1 FROM n WHERE parent = 1 AND kind = 'E'),
           EXISTS (SELECT 1 FROM n WHERE parent = 1 AND kind = 'J'), EXISTS (SELECT 1 FROM n WHERE parent = 1 AND kind = 'I'),
           EXISTS (SELECT 1 FROM n WHERE parent = 1 AND kind = 'O'), EXISTS (SELECT 1 FROM n WHERE parent = 2 AND kind = 'W'),
           EXISTS (SELECT 1 FROM n WHERE parent = 2 AND kind = 'E'), EXISTS (SELECT 1 FROM n WHERE parent = 2 AND kind = 'J'),
           EXISTS (SELECT 1 FROM n WHERE parent = 2 AND kind = 'I'), EXISTS (SELECT 1 FROM n WHERE parent = 2 AND kind = 'O'),
           a."AgencyName", concat_ws(', ', a."Address1", a."City", concat_ws(' ', a."State", a."ZipCode"), a."Phone")
    FROM "srptNineDataElements"("criFamilyID", "criEffectiveDate") d
    LEFT JOIN LATERAL (SELECT * FROM "FamilyIncomeFeeHistory_Detail"("criFamilyID"::integer, "criEffectiveDate") LIMIT 1) h ON true
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
$$;

-- Its children's hours: each child's schedule lines in force by payment type, with the hours of each weekday.
CREATE OR REPLACE FUNCTION "srptNineDataElements_TALREVAN_Child"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criExcludefrom9600" boolean DEFAULT false)
RETURNS TABLE ("ChildName" text, "PaymentType" text, "Variable" boolean, "Sunday" numeric, "Monday" numeric, "Tuesday" numeric,
               "Wednesday" numeric, "Thursday" numeric, "Friday" numeric, "Saturday" numeric)
LANGUAGE sql STABLE AS $$
    SELECT x."ChildName", x."PaymentType", bool_or(x."Variable"), sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 1)),
           sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 2)), sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 3)),
           sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 4)), sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 5)),
           sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 6)), sum("rptdDayHours"(x."ScheduleDetailID", x."Hours", 7))
    FROM "rptdFamilyScheduleLines"("criFamilyID", "criEffectiveDate", "criExcludefrom9600") x
    GROUP BY x."ChildID", x."ChildName", x."PaymentType"
    ORDER BY x."ChildName", x."PaymentType"
$$;

-- Its income: each income of the family's last income record on the date, with its source and family member.
CREATE OR REPLACE FUNCTION "srptNineDataElements_TALREVAN_Income"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criExcludefrom9600" boolean DEFAULT false)
RETURNS TABLE ("IncomeSource" text, "FamilyMemberName" text, "IncomeAmount" numeric) LANGUAGE sql STABLE AS $$
    SELECT s."IncomeSource", i."FamilyMemberName", i."IncomeAmount"
    FROM "tlnkFamilyIncome" i JOIN "tlkpIncomeSource" s ON s."IncomeSourceID" = i."IncomeSourceID"
    WHERE i."IncomeFeeID" = (SELECT h."ID" FROM "FamilyIncomeFeeHistory_Detail"("criFamilyID"::integer, "criEffectiveDate") h LIMIT 1)
    ORDER BY i."FamilyMemberID", s."IncomeSource"
$$;

-- The parent's working hours: each line of each employment's last schedule on the date, with its days.
CREATE OR REPLACE FUNCTION "srptNineDataElements_EmploymentSchoolHours"("criFamilyID" double precision DEFAULT 0,
    "criEffectiveDate" timestamp DEFAULT NULL, "criParentTypeID" integer DEFAULT 1, "criExcludefrom9600" boolean DEFAULT false)
RETURNS TABLE ("StartDate" timestamp, "StopDate" timestamp, "Variable" boolean, "Sunday" boolean, "Monday" boolean, "Tuesday" boolean,
               "Wednesday" boolean, "Thursday" boolean, "Friday" boolean, "Saturday" boolean)
LANGUAGE sql STABLE AS $$
    SELECT d."StartTime", d."StopTime", d."Variable",
           EXISTS (SELECT 1 FROM "tblFamilyEmploymentScheduleDetailDay" y WHERE y."FamilyEmploymentScheduleDetailID" = d."FamilyEmploymentScheduleDetailID" AND y."DayID" = 1),
           EXISTS (SELECT 1 FROM "tblFamilyEmploymentScheduleDetailDay" y WHERE y."FamilyEmploymentScheduleDetailID" = d."FamilyEmploymentScheduleDetailID" AND y."DayID" = 2),
           EXISTS (SELECT 1 FROM "tblFamilyEmploymentScheduleDetailDay" y WHERE y."FamilyEmploymentScheduleDetailID" = d."FamilyEmploymentScheduleDetailID" AND y."DayID" = 3),
           EXISTS (SELECT 1 FROM "tblFamilyEmploymentScheduleDetailDay" y WHERE y."FamilyEmploymentScheduleDetailID" = d."FamilyEmploymentScheduleDetailID" AND y."DayID" = 4),
           EXISTS (SELECT 1 FROM "tblFamilyEmploymentScheduleDetailDay" y WHERE y."FamilyEmploymentScheduleDetailID" = d."FamilyEmploymentScheduleDetailID" AND y."DayID" = 5),
           EXISTS (SELECT 1 FROM "tblFamilyEmploymentScheduleDetailDay" y WHERE y."FamilyEmploymentScheduleDetailID" = d."FamilyEmploymentScheduleDetailID" AND y."DayID" = 6),
           EXISTS (SELECT 1 FROM "tblFamilyEmploymentScheduleDetailDay" y WHERE y."FamilyEmploymentScheduleDetailID" = d."FamilyEmploymentScheduleDetailID" AND y."DayID" = 7)
    FROM "tblFamilyEmployment" e
    JOIN LATERAL (SELECT * FROM "tblFamilyEmploymentSchedule" s WHERE s."FamilyEmploymentID" = e."FamilyEmploymentID"
                  AND s."EffectiveDate" <= coalesce("criEffectiveDate", now()) ORDER BY s."EffectiveDate" DESC LIMIT 1) s ON true
    JOIN "tblFamilyEmploymentScheduleDetail" d ON d."FamilyEmploymentScheduleID" = s."FamilyEmploymentScheduleID"
    WHERE e."FamilyID" = "criFamilyID" AND (e."ParentTypeID" = 1) = ("criParentTypeID" = 1)
    ORDER BY d."StartTime"
$$;

-- The 9600 application of a family on the effective date (its saved report's signatures when a report ID is given):
-- the family, its last income record (income, size, fees, fee type), the agency, the parents' relationships and the
-- application type. PrintBlank prints the basic information only (no income).
CREATE OR REPLACE FUNCTION "srptMELRATIA9600"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criApplicationType" double precision DEFAULT 1, "criPrintAddress" double precision DEFAULT 1, "criSectionVIIEligibilityStatus" double precision DEFAULT 0,
    "criPrintBlank" boolean DEFAULT false, "cri9600ReportID" double precision DEFAULT 0)
RETURNS TABLE ("FamilyID" integer, "CaseNumber" text, "AgencyName" text, "AgencyPhone" text, "AgencyExtension" text, "FIPSCountyCode" text,
               "State" text, "InitialServiceDate" timestamp, "SingleParent" boolean, "PrimaryParent" text, "SecondaryParent" text,
               "RelationshipCode" text, "SecondaryRelationshipCode" text, "PrimaryHomePhone" text, "PrimaryOtherPhone" text,
               "SecondaryHomePhone" text, "SecondaryOtherPhone" text, "Address" text, "City" text, "ZipCode" text, "ActiveInUSMilitary" boolean,
               "ActiveInNationalGuard" boolean, "FamilyIncome" numeric, "FamilySize" integer, "FTFee" numeric, "PTFee" numeric, "RateTypeCode" text,
               "FamilyFeeType" integer, "FTFamilyFeeProjectionMonths" integer, "PTFamilyFeeProjectionMonths" integer, "CashAidTermDate" timestamp,
               "Stage1Date" timestamp, "Stage2Date" timestamp, "Stage3Date" timestamp, "Activity" boolean, "Diversion" boolean, "TermDate" timestamp,
               "ApplicationType" integer, "SectionVIIEligibilityAccepted" boolean, "SectionVIIEligibilityDenied" boolean, "SignatureDate" timestamp,
               "FamilyASignatureDate" timestamp, "FamilyBSignatureDate" timestamp, "ParentInitial" text, "Image" text, "FamilyImage" text,
               "FamilyBImage" text, "FRPMSite" boolean, "ShowIncome" integer)
LANGUAGE sql STABLE AS $$
    SELECT f."FamilyID", f."CaseNumber", a."AgencyName", a."Phone", a."Extension", a."FIPSCode", a."State", f."FirstServedDate", f."SingleParent",
           f."PrimaryFirstName" || ' ' || f."PrimaryLastName", nullif(concat_ws(' ', f."SecondaryFirstName", f."SecondaryLastName"), ''),
           r1."RelationshipCode", r2."RelationshipCode", f."PrimaryHomePhone", coalesce(f."PrimaryCellPhone", f."PrimaryWorkPhone"),
           f."SecondaryHomePhone", coalesce(f."SecondaryCellPhone", f."SecondaryWorkPhone"),
           CASE WHEN "criPrintAddress" = 2 AND f."MailAddress1" IS NOT NULL THEN f."MailAddress1" ELSE f."Address1" END,
           CASE WHEN "criPrintAddress" = 2 AND f."MailAddress1" IS NOT NULL THEN f."MailCity" ELSE f."City" END,
           CASE WHEN "criPrintAddress" = 2 AND f."MailAddress1" IS NOT NULL THEN f."MailZipCode" ELSE f."ZipCode" END,
           f."PrimaryActiveUSMilitan", f."PrimaryActiveNationalGuard",
           CASE WHEN "criPrintBlank" THEN NULL ELSE h."IncomeTotal" END, h."Size"::int, fee."FTFee", fee."PTFee", fee."RateTypeCode",
           h."FamilyFeeType"::int, NULL::int, NULL::int, f."CashAidTermDate", f."Stage1Date", f."Stage2Date", f."Stage3Date",
           coalesce(f."ActivityP", false), coalesce(f."DiversionP", false), f."TermDate", "criApplicationType"::int,
           "criSectionVIIEligibilityStatus" = 1, "criSectionVIIEligibilityStatus" = 2, coalesce(r."EntryDate", "criEffectiveDate"),
           im."ParentASignatureDate", im."ParentBSignatureDate", im."ParentInitials", im."Image", im."FamilyImage", im."ParentBSignature",
           EXISTS (SELECT 1 FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID" JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
                   WHERE c."FamilyID" = f."FamilyID" AND p."FRPMSite"), CASE WHEN "criPrintBlank" THEN 0 ELSE 1 END
    FROM "tblFamily" f
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    LEFT JOIN "tlkpRelationship" r1 ON r1."RelationshipID" = f."PrimaryRelationshipID"
    LEFT JOIN "tlkpRelationship" r2 ON r2."RelationshipID" = f."SecondaryRelationshipID"
    LEFT JOIN LATERAL (SELECT * FROM "tblFamilyIncomeFeeHistory" x WHERE x."FamilyID" = f."FamilyID" AND x."EffectiveDate" <= coalesce("criEffectiveDate", now())
                       ORDER BY x."EffectiveDate" DESC LIMIT 1) h ON true
    LEFT JOIN LATERAL (SELECT x."FTFee", x."PTFee", t."RateTypeCode" FROM "tsysFamilyFee" x LEFT JOIN "tlkpRateType" t ON t."RateTypeID" = x."RateTypeID"
                       WHERE x."FamilySize" = h."Size" AND x."FamilyIncome" <= coalesce(h."IncomeTotal", 0) AND x."EffectiveDate" <= coalesce("criEffectiveDate", now())
                       ORDER BY x."EffectiveDate" DESC, x."FamilyIncome" DESC LIMIT 1) fee ON true
    LEFT JOIN "tbl9600Report" r ON r."9600ReportID" = "cri9600ReportID"
    LEFT JOIN LATERAL (SELECT * FROM "tbl9600ReportImage" i WHERE i."9600ReportID" = r."9600ReportID" ORDER BY i."9600ReportImageID" DESC LIMIT 1) im ON true
    WHERE f."FamilyID" = "criFamilyID"
$$;

-- The children of the 9600: each child scheduled on the date with its schedule hours a weekday (regular, and
-- vacation: payment type 02; the week's totals as text, empty when none), provider, program, language, ethnicity
-- (Y or N flags) and sex.
CREATE OR REPLACE FUNCTION "srptMELRATIA9600_Child"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criApplicationType" double precision DEFAULT 1, "criPrintAddress" double precision DEFAULT 1, "criSectionVIIEligibilityStatus" double precision DEFAULT 0,
    "criPrintBlank" boolean DEFAULT false, "cri9600ReportID" double precision DEFAULT 0, "criExcludePrivateScheduleHours" boolean DEFAULT false)
RETURNS TABLE ("FirstName" text, "MiddleName" text, "LastName" text, "BirthDate" timestamp, "Male" boolean, "Female" boolean, "Ethnicity" text,
               "Indian" text, "Asian" text, "Black" text, "Hawaiian" text, "Caucasian" text, "NativeLanguageCode" text, "LimitedEnglish" boolean,
               "SpecialNeedCode" text, "ProviderName" text, "ProviderTypeCode" text, "ProgramCode" text, "RegularHours" text, "VacationHours" text,
               "rSunHours" numeric, "rMonHours" numeric, "rTueHours" numeric, "rWedHours" numeric, "rThuHours" numeric, "rFriHours" numeric,
               "rSatHours" numeric, "vSunHours" numeric, "vMonHours" numeric, "vTueHours" numeric, "vWedHours" numeric, "vThuHours" numeric,
               "vFriHours" numeric, "vSatHours" numeric)
LANGUAGE sql STABLE AS $$
    SELECT c."FirstName", c."MiddleName", c."LastName", c."BirthDate", upper(g."GenderCode") = 'M', upper(g."GenderCode") = 'F', e."Ethnicity",
           CASE WHEN coalesce(e."Ethnicity", '') ILIKE '%indian%' THEN 'Y' ELSE 'N' END, CASE WHEN coalesce(e."Ethnicity", '') ILIKE '%asian%' THEN 'Y' ELSE 'N' END,
           CASE WHEN coalesce(e."Ethnicity", '') ILIKE '%black%' THEN 'Y' ELSE 'N' END, CASE WHEN coalesce(e."Ethnicity", '') ILIKE '%hawaiian%' THEN 'Y' ELSE 'N' END,
           CASE WHEN coalesce(e."Ethnicity", '') ILIKE '%white%' OR e."Ethnicity" ILIKE '%caucasian%' THEN 'Y' ELSE 'N' END, nl."NativeLanguageCode",
           coalesce(nl."NativeLanguageCode", 'EN') <> 'EN', NULL::text, p."ProviderName", pt."ProviderTypeCode",
           (SELECT pr."ProgramCode" FROM "rptdFamilyScheduleLines"("criFamilyID", "criEffectiveDate") x JOIN "tblProgram" pr ON pr."ProgramID" =
              (SELECT sd."ProgramID" FROM "tblScheduleDetail" sd WHERE sd."ScheduleDetailID" = x."ScheduleDetailID") WHERE x."ChildID" = c."ChildID" LIMIT 1),
           coalesce(nullif(h."rSunHours" + h."rMonHours" + h."rTueHours" + h."rWedHours" + h."rThuHours" + h."rFriHours" + h."rSatHours", 0)::text, ''),
           coalesce(nullif(h."vSunHours" + h."vMonHours" + h."vTueHours" + h."vWedHours" + h."vThuHours" + h."vFriHours" + h."vSatHours", 0)::text, ''),
           h."rSunHours", h."rMonHours", h."rTueHours", h."rWedHours", h."rThuHours", h."rFriHours", h."rSatHours",
           h."vSunHours", h."vMonHours", h."vTueHours", h."vWedHours", h."vThuHours", h."vFriHours", h."vSatHours"
    FROM "tblChild" c
    JOIN "tblSchedule" sc ON sc."ChildID" = c."ChildID" AND sc."StartDate" <= coalesce("criEffectiveDate", now())
         AND coalesce(sc."StopDate", 'infinity') >= coalesce("criEffectiveDate", now())
    JOIN "tblProvider" p ON p."ProviderID" = sc."ProviderID"
    LEFT JOIN "tlkpProviderType" pt ON pt."ProviderTypeID" = p."ProviderTypeID"
    LEFT JOIN "tlkpGender" g ON g."GenderID" = c."GenderID"
    LEFT JOIN "tlkpEthnicity" e ON e."EthnicityID" = c."EthnicityID"
    LEFT JOIN "tlkpNativeLanguage" nl ON nl."NativeLanguageID" = c."NativeLanguageID"
    LEFT JOIN "srptNineDataElements_Child"("criFamilyID", "criEffectiveDate") h ON h."ChildName" = c."FirstName" || ' ' || c."LastName"
    WHERE c."FamilyID" = "criFamilyID"
    ORDER BY c."BirthDate"
$$;

-- The 9600's eligibility (the family's eligibilities in force, by code), income sources (by code: SP, EM, CS, CA, OC,
-- OT, HV, FS) and need statuses (by code), each a flag; none when only the basic information is printed.
CREATE OR REPLACE FUNCTION "srptMELRATIA9600_Eligibility"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criApplicationType" double precision DEFAULT 1, "criPrintAddress" double precision DEFAULT 1, "criSectionVIIEligibilityStatus" double precision DEFAULT 0,
    "criPrintBlank" boolean DEFAULT false, "cri9600ReportID" double precision DEFAULT 0)
RETURNS TABLE ("CPS" boolean, "IE" boolean, "HL" boolean, "SH" boolean, "CAR" boolean, "FRPM" boolean) LANGUAGE sql STABLE AS $$
    SELECT bool_or(x.c = 'CPS'), bool_or(x.c = 'IE'), bool_or(x.c = 'HL'), bool_or(x.c = 'SH'), bool_or(x.c = 'CAR'), bool_or(x.c = 'FRPM')
    FROM (SELECT upper(e."EligibilityCode") c FROM "tlnkFamilyEligibility" l JOIN "tlkpEligibility" e ON e."EligibilityID" = l."EligibilityID"
          WHERE l."FamilyID" = "criFamilyID" AND coalesce(l."StartDate", '-infinity') <= coalesce("criEffectiveDate", now()) AND coalesce(l."StopDate", 'infinity') >= coalesce("criEffectiveDate", now())) x
    WHERE NOT coalesce("criPrintBlank", false)
$$;

CREATE OR REPLACE FUNCTION "srptMELRATIA9600_IncomeSource"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criApplicationType" double precision DEFAULT 1, "criPrintAddress" double precision DEFAULT 1, "criSectionVIIEligibilityStatus" double precision DEFAULT 0,
    "criPrintBlank" boolean DEFAULT false, "cri9600ReportID" double precision DEFAULT 0)
RETURNS TABLE ("SP" boolean, "EM" boolean, "CS" boolean, "CA" boolean, "OC" boolean, "OT" boolean, "HV" boolean, "FS" boolean)
LANGUAGE sql STABLE AS $$
    SELECT bool_or(x.c = 'SP'), bool_or(x.c = 'EM'), bool_or(x.c = 'CS'), bool_or(x.c = 'CA'), bool_or(x.c = 'OC'), bool_or(x.c = 'OT'),
           bool_or(x.c = 'HV'), bool_or(x.c = 'FS')
    FROM (SELECT upper(s."IncomeSourceCode") c FROM "tlnkFamilyIncome" i JOIN "tlkpIncomeSource" s ON s."IncomeSourceID" = i."IncomeSourceID"
          WHERE i."IncomeFeeID" = (SELECT h."IncomeFeeID" FROM "tblFamilyIncomeFeeHistory" h WHERE h."FamilyID" = "criFamilyID" AND h."EffectiveDate" <= coalesce("criEffectiveDate", now())
                                   ORDER BY h."EffectiveDate" DESC LIMIT 1)) x
    WHERE NOT coalesce("criPrintBlank", false)
$$;

CREATE OR REPLACE FUNCTION "srptMELRATIA9600_NeedStatus"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criApplicationType" double precision DEFAULT 1, "criPrintAddress" double precision DEFAULT 1, "criSectionVIIEligibilityStatus" double precision DEFAULT 0,
    "criPrintBlank" boolean DEFAULT false, "cri9600ReportID" double precision DEFAULT 0)
RETURNS TABLE ("CPS" boolean, "PCI" boolean, "W" boolean, "ET" boolean, "SPH" boolean, "SE" boolean, "H" boolean, "CSPPNoNeed" boolean,
               "CSPPFRPM" boolean)
LANGUAGE sql STABLE AS $$
    SELECT bool_or(x.c = 'CPS'), bool_or(x.c = 'PCI'), bool_or(x.c = 'W'), bool_or(x.c = 'ET'), bool_or(x.c = 'SPH'), bool_or(x.c = 'SE'),
           bool_or(x.c = 'H'), bool_or(x.c = 'CSPPNONEED'), bool_or(x.c = 'CSPPFRPM')
    FROM (SELECT upper(n."NeedStatusCode") c FROM "tlnkFamilyNeedStatus" s JOIN "tlkpNeedStatus" n ON n."NeedStatusID" = s."NeedStatusID"
          WHERE s."FamilyID" = "criFamilyID" AND coalesce(s."StartDate", '-infinity') <= coalesce("criEffectiveDate", now()) AND coalesce(s."StopDate", 'infinity') >= coalesce("criEffectiveDate", now())) x
    WHERE NOT coalesce("criPrintBlank", false)
$$;

-- The parent's employers and schools (ParentTypeID 1 the primary parent, else the secondary) and their hours.
CREATE OR REPLACE FUNCTION "srptMELRATIA9600_EmploymentSchool"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criApplicationType" double precision DEFAULT 1, "criPrintAddress" double precision DEFAULT 1, "criSectionVIIEligibilityStatus" double precision DEFAULT 0,
    "criPrintBlank" boolean DEFAULT false, "cri9600ReportID" double precision DEFAULT 0, "criParentTypeID" integer DEFAULT 1)
RETURNS TABLE ("Name" text, "Notes" text, "Address" text, "City" text, "ZipCode" text) LANGUAGE sql STABLE AS $$
    SELECT x."Name", x."Notes", x."Address", x."City", x."ZipCode" FROM "srptNineDataElements_EmploymentSchool"("criFamilyID", "criEffectiveDate", "criParentTypeID") x
$$;

CREATE OR REPLACE FUNCTION "srptMELRATIA9600_EmploymentSchoolHours"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criApplicationType" double precision DEFAULT 1, "criPrintAddress" double precision DEFAULT 1, "criSectionVIIEligibilityStatus" double precision DEFAULT 0,
    "criPrintBlank" boolean DEFAULT false, "cri9600ReportID" double precision DEFAULT 0, "criParentTypeID" integer DEFAULT 1)
RETURNS TABLE ("StartDate" timestamp, "StopDate" timestamp, "Sunday" boolean, "Monday" boolean, "Tuesday" boolean, "Wednesday" boolean,
               "Thursday" boolean, "Friday" boolean, "Saturday" boolean)
LANGUAGE sql STABLE AS $$
    SELECT x."StartDate", x."StopDate", x."Sunday", x."Monday", x."Tuesday", x."Wednesday", x."Thursday", x."Friday", x."Saturday"
    FROM "srptNineDataElements_EmploymentSchoolHours"("criFamilyID", "criEffectiveDate", "criParentTypeID") x
$$;

-- The family fee schedule that applies to a family on a date (the 9600 prints it), as the income screen finds it.
CREATE OR REPLACE FUNCTION "GetFamilyFeeSchedule"("criFamilyID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS TABLE ("FamilyFeeSchedule" integer) LANGUAGE sql STABLE AS $$
    SELECT g."FamilyFeeDescriptionID" FROM "sfrmFamilyIncomeFee_GetFamilyFeeSchedule"("criFamilyID", "criEffectiveDate") g
$$;

-- The essential worker application prints the 9600's family, children and employment sections.
CREATE OR REPLACE FUNCTION "srptEssentialWorkerApplication"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criApplicationType" double precision DEFAULT 1, "criPrintAddress" double precision DEFAULT 1, "criSectionVIIEligibilityStatus" double precision DEFAULT 0,
    "criPrintBlank" boolean DEFAULT false)
RETURNS TABLE ("FamilyID" integer, "AgencyName" text, "AgencyPhone" text, "AgencyExtension" text, "FIPSCountyCode" text, "State" text,
               "InitialServiceDate" timestamp, "SingleParent" boolean, "PrimaryParent" text, "SecondaryParent" text, "RelationshipCode" text,
               "SecondaryRelationshipCode" text, "PrimaryHomePhone" text, "PrimaryOtherPhone" text, "SecondaryHomePhone" text,
               "SecondaryOtherPhone" text, "Address" text, "City" text, "ZipCode" text, "FamilySize" integer, "TermDate" timestamp,
               "ApplicationType" integer, "SectionVIIEligibilityAccepted" boolean, "SectionVIIEligibilityDenied" boolean, "ShowIncome" integer)
LANGUAGE sql STABLE AS $$
    SELECT m."FamilyID", m."AgencyName", m."AgencyPhone", m."AgencyExtension", m."FIPSCountyCode", m."State", m."InitialServiceDate", m."SingleParent",
           m."PrimaryParent", m."SecondaryParent", m."RelationshipCode", m."SecondaryRelationshipCode", m."PrimaryHomePhone", m."PrimaryOtherPhone",
           m."SecondaryHomePhone", m."SecondaryOtherPhone", m."Address", m."City", m."ZipCode", m."FamilySize", m."TermDate", m."ApplicationType",
           m."SectionVIIEligibilityAccepted", m."SectionVIIEligibilityDenied", m."ShowIncome"
    FROM "srptMELRATIA9600"("criFamilyID", "criEffectiveDate", "criApplicationType", "criPrintAddress", "criSectionVIIEligibilityStatus", "criPrintBlank") m
$$;

CREATE OR REPLACE FUNCTION "srptEssentialWorkerApplication_Child"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criApplicationType" double precision DEFAULT 1, "criPrintAddress" double precision DEFAULT 1, "criSectionVIIEligibilityStatus" double precision DEFAULT 0,
    "criPrintBlank" boolean DEFAULT false, "criExcludePrivateScheduleHours" boolean DEFAULT false)
RETURNS TABLE ("FirstName" text, "MiddleName" text, "LastName" text, "BirthDate" timestamp, "Male" boolean, "Female" boolean, "Ethnicity" text,
               "Indian" text, "Asian" text, "Black" text, "Hawaiian" text, "Caucasian" text, "NativeLanguageCode" text, "LimitedEnglish" boolean,
               "SpecialNeedCode" text, "ProviderName" text, "ProviderTypeCode" text, "ProgramCode" text, "RegularHours" text, "VacationHours" text,
               "rSunHours" numeric, "rMonHours" numeric, "rTueHours" numeric, "rWedHours" numeric, "rThuHours" numeric, "rFriHours" numeric,
               "rSatHours" numeric, "vSunHours" numeric, "vMonHours" numeric, "vTueHours" numeric, "vWedHours" numeric, "vThuHours" numeric,
               "vFriHours" numeric, "vSatHours" numeric)
LANGUAGE sql STABLE AS $$
    SELECT * FROM "srptMELRATIA9600_Child"("criFamilyID", "criEffectiveDate", "criApplicationType", "criPrintAddress", "criSectionVIIEligibilityStatus", "criPrintBlank", 0, "criExcludePrivateScheduleHours")
$$;

CREATE OR REPLACE FUNCTION "srptEssentialWorkerApplication_EmploymentSchool"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criApplicationType" double precision DEFAULT 1, "criPrintAddress" double precision DEFAULT 1, "criSectionVIIEligibilityStatus" double precision DEFAULT 0,
    "criPrintBlank" boolean DEFAULT false, "criParentTypeID" integer DEFAULT 1)
RETURNS TABLE ("Name" text, "Notes" text, "Address" text, "City" text, "ZipCode" text) LANGUAGE sql STABLE AS $$
    SELECT * FROM "srptMELRATIA9600_EmploymentSchool"("criFamilyID", "criEffectiveDate", "criApplicationType", "criPrintAddress", "criSectionVIIEligibilityStatus", "criPrintBlank", 0, "criParentTypeID")
$$;

CREATE OR REPLACE FUNCTION "srptEssentialWorkerApplication_EmploymentSchoolHours"("criFamilyID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criApplicationType" double precision DEFAULT 1, "criPrintAddress" double precision DEFAULT 1, "criSectionVIIEligibilityStatus" double precision DEFAULT 0,
    "criPrintBlank" boolean DEFAULT false, "criParentTypeID" integer DEFAULT 1)
RETURNS TABLE ("StartDate" timestamp, "StopDate" timestamp, "Sunday" boolean, "Monday" boolean, "Tuesday" boolean, "Wednesday" boolean,
               "Thursday" boolean, "Friday" boolean, "Saturday" boolean) LANGUAGE sql STABLE AS $$
    SELECT * FROM "srptMELRATIA9600_EmploymentSchoolHours"("criFamilyID", "criEffectiveDate", "criApplicationType", "criPrintAddress", "criSectionVIIEligibilityStatus", "criPrintBlank", 0, "criParentTypeID")
$$;

-- Saves a family's 9600 application with its criteria (for signing and printing again by its report ID): the new ID.
CREATE OR REPLACE FUNCTION "sinsMELRATIA9600Report"("criFamilyID" integer, "criEffectiveDate" timestamp DEFAULT NULL,
    "criApplicationType" smallint DEFAULT NULL, "criPrintAddress" smallint DEFAULT NULL, "criSectionVIIEligibilityStatus" smallint DEFAULT NULL,
    "criExcludePrivateScheduleHours" boolean DEFAULT false, "criEntryUserID" integer DEFAULT NULL)
RETURNS TABLE ("9600ReportID" integer) LANGUAGE sql AS $$
    INSERT INTO "tbl9600Report" ("FamilyID", "EffectiveDate", "ApplicationType", "PrintAddress", "SectionVIIEligibilityStatus", "EntryUserID",
                                 "EntryDate", "ExcludePrivateScheduleHours")
    VALUES ("criFamilyID", "criEffectiveDate", "criApplicationType", "criPrintAddress", "criSectionVIIEligibilityStatus", "criEntryUserID",
            now(), "criExcludePrivateScheduleHours")
    RETURNING "9600ReportID"
$$;

-- spCalc option 2, the budget projection: the provider payment calculation (option 1) from the schedules (not the
-- attendance) over the dates, of the schedule lines included in projections, kept in tblProjectionResult in place of
-- the earlier projection of the same family, child, program, schedule and provider; the lines projected. The
-- calculation runs under the negative of the user's ID, so that the user's own payment calculation stays as it was.
CREATE OR REPLACE FUNCTION "spCalc_Projection"(fam integer, kid integer, prog integer, sch integer, prov integer, d1 timestamp, d2 timestamp,
    usr integer, div integer, spec integer, grp integer)
RETURNS integer LANGUAGE plpgsql AS $$
DECLARE
    n integer;
BEGIN
    DELETE FROM "tblProjectionResult" r WHERE (coalesce(fam, 0) = 0 OR r."FamilyID" = fam) AND (coalesce(kid, 0) = 0 OR r."ChildID" = kid)
        AND (coalesce(prog, 0) = 0 OR r."ProgramID" = prog) AND (coalesce(sch, 0) = 0 OR r."ScheduleID" = sch) AND (coalesce(prov, 0) = 0 OR r."ProviderID" = prov);
    PERFORM "spCalc"("criOption" => 1, "criFamilyID" => fam, "criChildID" => kid, "criProgramID" => prog, "criScheduleID" => sch,
        "criProviderID" => prov, "criStartDate" => d1, "criStopDate" => d2, "criUserID" => -usr, "criDivisionID" => div, "criUseAttendance" => false);
    WITH moved AS (DELETE FROM "tblTimeSheetResult" r WHERE r."UserID" = -usr RETURNING r.*)
    INSERT INTO "tblProjectionResult" ("UserID", "FamilyID", "ChildID", "ProgramID", "ScheduleID", "ScheduleDetailID", "ProviderID", "StartDate",
        "StopDate", "Rate", "Units", "Total")
    SELECT usr, m."FamilyID", m."ChildID", m."ProgramID", m."ScheduleID", m."ScheduleDetailID", m."ProviderID", m."StartDate", m."StopDate",
           m."Rate", m."Units", m."Total"
    FROM moved m JOIN "tblSchedule" s ON s."ScheduleID" = m."ScheduleID"
    WHERE s."IncludeInProjection" AND "rptbScheduleInProgram"(s."ScheduleID", 0, grp)
      AND (coalesce(spec, 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" x WHERE x."FamilyID" = m."FamilyID" AND x."SpecialistID" = spec));
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;

-- The projection's progress: the schedules included in projections, those projected, the last one projected and
-- its months. spCalc runs to its end within the request that started it, so it reads as done.
CREATE OR REPLACE FUNCTION "Projection_CheckStatus"()
RETURNS TABLE ("TotalRecordCount" integer, "CurrentRecord" integer, "ScheduleID" integer, "StartDate" timestamp, "StopDate" timestamp,
               "CurrentDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT (SELECT count(*) FROM "tblSchedule" s WHERE s."IncludeInProjection")::int, (SELECT count(DISTINCT r."ScheduleID") FROM "tblProjectionResult" r)::int,
           l."ScheduleID", l.s, l.e, now()::timestamp
    FROM (SELECT 1) x
    LEFT JOIN LATERAL (SELECT r."ScheduleID", min(r."StartDate") s, max(r."StopDate") e FROM "tblProjectionResult" r
                       GROUP BY r."ScheduleID" ORDER BY max(r."ResultID") DESC LIMIT 1) l ON true
$$;

-- Cancelling a projection: none is left running (see above); the rows cancelled (none).
CREATE OR REPLACE FUNCTION "sfrmProjectionCancel"("criCancelled" integer DEFAULT 1)
RETURNS integer LANGUAGE sql STABLE AS $$
    SELECT 0
$$;

-- The budget projection of the fiscal year (July to June) of the start date, a row a program, family and child: each
-- month's payments (the ledger's, by the month of service, within the dates), the projection (spCalc option 2's
-- results within the dates; Err marks a month that a schedule line was projected without a rate), the payments waiting
-- in the queue for the pending dates, and the revised annual projection: what is paid or waiting, and the projection
-- of the months that have neither.
CREATE OR REPLACE FUNCTION "srptProjection"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0, "criFamilyID" double precision DEFAULT 0, "criChildID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criScheduleID" double precision DEFAULT 0,
    "criProviderID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0, "criPendingStartDate" timestamp DEFAULT NULL,
    "criPendingStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ProgramID" integer, "ProgramName" text, "FamilyID" integer, "FamilyName" text, "ChildID" integer, "ChildName" text,
               "JulActual" numeric, "AugActual" numeric, "SepActual" numeric, "OctActual" numeric, "NovActual" numeric, "DecActual" numeric, "JanActual" numeric, "FebActual" numeric, "MarActual" numeric, "AprActual" numeric, "MayActual" numeric, "JunActual" numeric, "TotalActual" numeric,
               "JulErr" text, "AugErr" text, "SepErr" text, "OctErr" text, "NovErr" text, "DecErr" text, "JanErr" text, "FebErr" text, "MarErr" text, "AprErr" text, "MayErr" text, "JunErr" text,
               "JulProj" numeric, "AugProj" numeric, "SepProj" numeric, "OctProj" numeric, "NovProj" numeric, "DecProj" numeric, "JanProj" numeric, "FebProj" numeric, "MarProj" numeric, "AprProj" numeric, "MayProj" numeric, "JunProj" numeric, "TotalProj" numeric,
               "JulPending" numeric, "AugPending" numeric, "SepPending" numeric, "OctPending" numeric, "NovPending" numeric, "DecPending" numeric, "JanPending" numeric, "FebPending" numeric, "MarPending" numeric, "AprPending" numeric, "MayPending" numeric, "JunPending" numeric, "RevisedAnnualProjection" numeric, "OverallProgramCount" bigint)
LANGUAGE sql STABLE AS $$
    WITH fy AS (SELECT make_date(extract(year FROM d)::int - (extract(month FROM d) < 7)::int, 7, 1) fs FROM (SELECT coalesce("criStartDate", now()) d) x),
    amt AS (
        SELECT 'A' k, l."ProgramID", l."FamilyID", l."ChildID", l."ScheduleID", l."ProviderID", l."StartDate", l."Total" t FROM "tblAPLedger" l
        WHERE NOT l."Void" AND l."StartDate" BETWEEN coalesce("criStartDate", '-infinity') AND coalesce("criStopDate", 'infinity')
        UNION ALL
        SELECT CASE WHEN r."Rate" = 0 THEN 'E' ELSE 'P' END, r."ProgramID", r."FamilyID", r."ChildID", r."ScheduleID", r."ProviderID", r."StartDate", r."Total"
        FROM "tblProjectionResult" r WHERE r."StartDate" BETWEEN coalesce("criStartDate", '-infinity') AND coalesce("criStopDate", 'infinity')
        UNION ALL
        SELECT 'Q', q."ProgramID", q."FamilyID", q."ChildID", q."ScheduleID", q."ProviderID", q."StartDate", q."Total" FROM "tblProviderPaymentQueue" q
        WHERE q."StartDate" BETWEEN coalesce("criPendingStartDate", '-infinity') AND coalesce("criPendingStopDate", 'infinity')),
    m AS (
        SELECT a.k, a."ProgramID", a."FamilyID", a."ChildID", a.t, (extract(year FROM a."StartDate") * 12 + extract(month FROM a."StartDate")
               - extract(year FROM fy.fs) * 12 - 6)::int i
        FROM amt a CROSS JOIN fy JOIN "tblFamily" f ON f."FamilyID" = a."FamilyID"
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criFamilyID", 0) = 0 OR a."FamilyID" = "criFamilyID")
          AND (coalesce("criChildID", 0) = 0 OR a."ChildID" = "criChildID") AND (coalesce("criProgramID", 0) = 0 OR a."ProgramID" = "criProgramID")
          AND (coalesce("criProgramGroupID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkProgramGroupProgram" g WHERE g."ProgramID" = a."ProgramID"
                                                              AND g."ProgramGroupID" = "criProgramGroupID"))
          AND (coalesce("criScheduleID", 0) = 0 OR a."ScheduleID" = "criScheduleID") AND (coalesce("criProviderID", 0) = 0 OR a."ProviderID" = "criProviderID")
          AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" x WHERE x."FamilyID" = a."FamilyID"
                                                            AND x."SpecialistID" = "criSpecialistID"))),
    g AS (
        SELECT c."ProgramID", c."FamilyID", c."ChildID", kk.k, n.i, coalesce(sum(m.t) FILTER (WHERE m.k = kk.k AND m.i = n.i), 0) v
        FROM (SELECT DISTINCT m."ProgramID", m."FamilyID", m."ChildID" FROM m WHERE m.i BETWEEN 1 AND 12) c
        CROSS JOIN unnest('{A,E,P,Q}'::text[]) kk(k) CROSS JOIN generate_series(1, 12) n(i)
        LEFT JOIN m ON m."ProgramID" = c."ProgramID" AND m."FamilyID" = c."FamilyID" AND m."ChildID" = c."ChildID"
        GROUP BY 1, 2, 3, 4, 5),
    r AS (
        SELECT g."ProgramID", g."FamilyID", g."ChildID", array_agg(v ORDER BY i) FILTER (WHERE k = 'A') a, array_agg(v ORDER BY i) FILTER (WHERE k = 'E') e,
               array_agg(v ORDER BY i) FILTER (WHERE k = 'P') p, array_agg(v ORDER BY i) FILTER (WHERE k = 'Q') q
        FROM g GROUP BY 1, 2, 3)
    SELECT r."ProgramID", pg."ProgramName", r."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", r."ChildID",
           c."LastName" || ', ' || c."FirstName",
           a[1], a[2], a[3], a[4], a[5], a[6], a[7], a[8], a[9], a[10], a[11], a[12], (SELECT sum(x) FROM unnest(a) x),
           CASE WHEN e[1] <> 0 THEN '*' END, CASE WHEN e[2] <> 0 THEN '*' END, CASE WHEN e[3] <> 0 THEN '*' END, CASE WHEN e[4] <>
           0 THEN '*' END, CASE WHEN e[5] <> 0 THEN '*' END, CASE WHEN e[6] <> 0 THEN '*' END, CASE WHEN e[7] <> 0 THEN '*' END,
           CASE WHEN e[8] <> 0 THEN '*' END, CASE WHEN e[9] <> 0 THEN '*' END, CASE WHEN e[10] <> 0 THEN '*' END, CASE WHEN e[11]
           <> 0 THEN '*' END, CASE WHEN e[12] <> 0 THEN '*' END,
           p[1], p[2], p[3], p[4], p[5], p[6], p[7], p[8], p[9], p[10], p[11], p[12], (SELECT sum(x) FROM unnest(p) x),
           q[1], q[2], q[3], q[4], q[5], q[6], q[7], q[8], q[9], q[10], q[11], q[12],
           (SELECT sum(CASE WHEN a[i] <> 0 OR q[i] <> 0 THEN a[i] + q[i] ELSE p[i] END) FROM generate_series(1, 12) i),
           (SELECT count(DISTINCT x."ProgramID") FROM r x)
    FROM r JOIN "tblProgram" pg ON pg."ProgramID" = r."ProgramID" JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID" JOIN "tblChild" c ON c."ChildID" = r."ChildID"
    ORDER BY 2, 1, 4, 3, 6, 5
$$;

-- Provider notices of action: a certificate's schedules (tcertSchedule) as of its effective date, one row each,
-- with the child, the family (primary and secondary parents), the provider, the first program, the specialist, the
-- agency (first agency) and its logo, the certificate's dates and notes, and the weekly hours, regular and vacation.
-- With no certificate (0), the schedules in force on eff of the division, family, child and provider (0 for all).
DO $$ BEGIN
    IF to_regtype('"rptdNOASchedule"') IS NULL THEN
        CREATE TYPE "rptdNOASchedule" AS ("CertificateID" integer, "ScheduleID" integer, "ChildID" integer, "ChildName" text, "ChildFirstName" text, "ChildLastName" text,
            "BirthDate" timestamp, "FamilyID" integer, "FamilyName" text, "FamilyFirstName" text, "FamilyLastName" text,
            "SecondaryFamilyName" text, "SecondaryFamilyFirstName" text, "SecondaryFamilyLastName" text, "ProviderID" integer,
            "ProviderName" text, "ProviderType" text, "ProviderAddress1" text, "ProviderAddress2" text, "ProviderCity" text,
            "ProviderState" text, "ProviderZipCode" text, "StartDate" timestamp, "StopDate" timestamp, "EffectiveDate" timestamp,
            "CreationDate" timestamp, "Notes" text, "Memo" text, "ProgramName" text, "ProgramCode" text, "SpecialistName" text,
            "SpecialistPhone" text, "AgencyName" text, "AgencyStreetAddress" text, "AgencyCityState" text, "AgencyZipCode" text,
            "AgencyPhone" text, "AgencyFaxNumber" text, "Image" bytea, "RegWeeklyHours" numeric, "VacWeeklyHours" numeric, "Spanish" boolean);
    END IF;
END $$;
DROP FUNCTION IF EXISTS "rptdNOA"(double precision);
CREATE OR REPLACE FUNCTION "rptdNOA"(cert double precision, eff timestamp DEFAULT NULL, div double precision DEFAULT 0,
    fam double precision DEFAULT 0, kid double precision DEFAULT 0, prov double precision DEFAULT 0)
RETURNS SETOF "rptdNOASchedule"
LANGUAGE sql STABLE AS $$
    SELECT t."CertificateID", cs."ScheduleID", c."ChildID", c."FirstName" || ' ' || c."LastName", c."FirstName", c."LastName", c."BirthDate",
           f."FamilyID", f."PrimaryFirstName" || ' ' || f."PrimaryLastName", f."PrimaryFirstName", f."PrimaryLastName",
           nullif(concat_ws(' ', f."SecondaryFirstName", f."SecondaryLastName"), ''), f."SecondaryFirstName", f."SecondaryLastName",
           p."ProviderID", p."ProviderName", ty."ProviderType", p."Address1", p."Address2", p."City", p."State", p."ZipCode",
           cs."StartDate", cs."StopDate", t."EffectiveDate", t."CreationDate", t."Notes", cs."Memo", g."ProgramName", g."ProgramCode",
           sp."FirstName" || ' ' || sp."LastName", (SELECT x."Phone" FROM "tlkpSpecialist" x WHERE x."SpecialistID" = sp."SpecialistID"),
           a."AgencyName", concat_ws(' ', a."Address1", a."Address2"), a."City" || ', ' || a."State", a."ZipCode", a."Phone", a."FaxNumber",
           (SELECT i."Image" FROM "tblAgencyImage" i WHERE i."Image" IS NOT NULL ORDER BY i."AgencyID", i."AgencyImageID" LIMIT 1),
           cs."WeeklyHoursRegular", cs."WeeklyHoursVacation", coalesce(t."Spanish", false)
    FROM (SELECT "CertificateID", "EffectiveDate", "CreationDate", "Notes", "Spanish" FROM "tcertCertificate" WHERE "CertificateID" = cert
          UNION ALL SELECT 0, eff, NULL, NULL, NULL WHERE coalesce(cert, 0) = 0) t
    JOIN (SELECT "CertificateID", "ScheduleID", "ChildID", "ProviderID", "StartDate", "StopDate", "Memo", "WeeklyHoursRegular", "WeeklyHoursVacation" FROM "tcertSchedule"
          UNION ALL SELECT 0, "ScheduleID", "ChildID", "ProviderID", "StartDate", "StopDate", "Memo", "WeeklyHoursRegular", "WeeklyHoursVacation" FROM "tblSchedule"
          WHERE eff IS NULL OR "StartDate" <= eff AND coalesce("StopDate", eff) >= eff) cs ON cs."CertificateID" = t."CertificateID"
    JOIN "tblChild" c ON c."ChildID" = cs."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = cs."ProviderID"
    LEFT JOIN "tlkpProviderType" ty ON ty."ProviderTypeID" = p."ProviderTypeID"
    LEFT JOIN LATERAL (SELECT pr.* FROM "tblScheduleDetail" d JOIN "tblProgram" pr ON pr."ProgramID" = d."ProgramID"
                       WHERE d."ScheduleID" = cs."ScheduleID" ORDER BY d."ScheduleDetailID" LIMIT 1) g ON true
    LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    WHERE (coalesce(div, 0) = 0 OR f."DivisionID" = div) AND (coalesce(fam, 0) = 0 OR f."FamilyID" = fam)
      AND (coalesce(kid, 0) = 0 OR c."ChildID" = kid) AND (coalesce(prov, 0) = 0 OR p."ProviderID" = prov)
    ORDER BY p."ProviderName", c."LastName", c."FirstName", cs."ScheduleID"
$$;

-- A schedule's lines by weekday (DayID 1 Sunday to 7 Saturday: its days, else Monday to Friday, or Saturday and
-- Sunday for a weekend line), regular or vacation (payment type 02), numbered in each; fixed fee lines are not days.
CREATE OR REPLACE FUNCTION "rptdScheduleDays"(sch integer)
RETURNS TABLE ("Vacation" boolean, "DayID" integer, "WeekDay" text, "StartTime" timestamp, "StopTime" timestamp, "Hours" numeric,
               "RateType" text, "FullTimeRate" numeric, "PartTimeRate" numeric, "Variable" boolean, "ScheduleDetailID" integer, "N" bigint)
LANGUAGE sql STABLE AS $$
    SELECT x.*, row_number() OVER (PARTITION BY x.vac ORDER BY x.g, x."StartTime") AS n FROM (
        SELECT coalesce(pt."PaymentTypeCode" = '02', false) vac, g, to_char(date '2023-01-01' + g - 1, 'FMDay') wd, d."StartTime", d."StopTime",
               d."Hours", rt."RateType", d."FullTimeRate", d."PartTimeRate", d."Variable", d."ScheduleDetailID"
        FROM "tblScheduleDetail" d
        LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = d."PaymentTypeID"
        LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = d."RateTypeID"
        CROSS JOIN generate_series(1, 7) g
        WHERE d."ScheduleID" = sch AND NOT d."FixedFee"
          AND CASE WHEN EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = d."ScheduleDetailID")
                   THEN EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = d."ScheduleDetailID" AND dd."DayID" = g)
                   ELSE (g IN (1, 7)) = d."Weekend" END) x
$$;

-- The notices' footers and headings: the location, phone, address (and website, fax) of agencies 1, 2, 5 and 6, and
-- the first agency's logo file, name, phone and address.
CREATE OR REPLACE FUNCTION "rptdAgencyFooters"()
RETURNS TABLE ("FooterAgency1_Location" text, "FooterAgency1_Telephone" text, "FooterAgency1_Address" text, "FooterAgency1_Website" text,
               "FooterAgency2_Location" text, "FooterAgency2_Telephone" text, "FooterAgency2_Address" text, "FooterAgency2_TelephoneFax" text,
               "FooterAgency5_Location" text, "FooterAgency5_Telephone" text, "FooterAgency5_Address" text, "FooterAgency6_Location" text,
               "FooterAgency6_Telephone" text, "FooterAgency6_Address" text, "LogoFile" text, "PlacerLogoFile" text, "PlacerAgencyName" text,
               "PlacerAgencyPhone" text, "PlacerAgencyAddress" text)
LANGUAGE sql STABLE AS $$
    SELECT a1."Location", a1."Phone", a1.addr, a1."Website", a2."Location", a2."Phone", a2.addr, concat_ws(' / ', a2."Phone", a2."FaxNumber"),
           a5."Location", a5."Phone", a5.addr, a6."Location", a6."Phone", a6.addr, f."LogoFile", f."LogoFile", f."AgencyName", f."Phone", fa.addr
    FROM (SELECT 1) x
    LEFT JOIN "rptbAgencyFooter"(1) a1 ON true LEFT JOIN "rptbAgencyFooter"(2) a2 ON true
    LEFT JOIN "rptbAgencyFooter"(5) a5 ON true LEFT JOIN "rptbAgencyFooter"(6) a6 ON true
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" a ORDER BY a."AgencyID" LIMIT 1) f ON true LEFT JOIN LATERAL "rptbAgencyFooter"(f."AgencyID") fa ON true
$$;

-- The columns of a notice of action's rows (srptProviderNOA and the certificate layouts that print the same rows).
DO $$ BEGIN
    IF to_regtype('"rptdNOALine"') IS NULL THEN
        CREATE TYPE "rptdNOALine" AS ("CertificateID" integer, "ChildName" text, "StartDate" timestamp, "StopDate" timestamp, "ScheduleID" integer, "ProviderName" text,
            "FamilyName" text, "SecondaryFamilyName" text, "ProviderID" integer, "FamilyID" integer, "ChildID" integer, "ProviderType" text,
            "ProviderAddress1" text, "ProviderAddress2" text, "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text,
            "ProgramName" text, "EffectiveDate" timestamp, "CreationDate" timestamp, "Notes" text, "PlacerNOANotes" text,
            "SpecialistName" text, "ContractingTech" text, "SpecialistPhone" text, "AgencyName" text, "AgencyStreetAddress" text,
            "AgencyCityState" text, "AgencyZipCode" text, "AgencyPhone" text, "AgencyFaxNumber" text, "Image" bytea,
            "RegWeeklyHours" numeric, "VacWeeklyHours" numeric, "RegRateType" text, "RegFullTimeRate" numeric, "RegPartTimeRate" numeric,
            "VacRateType" text, "VacFullTimeRate" numeric, "VacPartTimeRate" numeric, "RegularWeekDay" text, "RegularStartTime" timestamp,
            "RegularStopTime" timestamp, "Day of Week" text, "StarTime" timestamp, "VacationWeekDay" text, "VacationStartTime" timestamp,
            "VacationStopTime" timestamp, "FeeDescription" text, "FeeDate" timestamp, "FeeAmount" numeric, "FixedFeeType" text,
            "FeeTotal" numeric, "NoFixedFees" boolean, "FooterAgency1_Location" text, "FooterAgency1_Telephone" text,
            "FooterAgency1_Address" text, "FooterAgency1_Website" text, "FooterAgency2_Location" text, "FooterAgency2_Telephone" text,
            "FooterAgency2_Address" text, "FooterAgency2_TelephoneFax" text, "FooterAgency5_Location" text, "FooterAgency5_Telephone" text,
            "FooterAgency5_Address" text, "FooterAgency6_Location" text, "FooterAgency6_Telephone" text, "FooterAgency6_Address" text,
            "LogoFile" text, "PlacerLogoFile" text, "PlacerAgencyName" text, "PlacerAgencyPhone" text, "PlacerAgencyAddress" text,
            "Memo" text, "ProgramCode" text, "BirthDate" timestamp);
    END IF;
END $$;

-- The provider's notice of action for a certificate: each schedule's regular and vacation days side by side (a row a
-- day, times and the first line's rate type and rates), its fees (tblScheduleFee) on the same rows and their total.
CREATE OR REPLACE FUNCTION "srptProviderNOA"("criCertificateID" double precision DEFAULT 0)
RETURNS SETOF "rptdNOALine"
LANGUAGE sql STABLE AS $$
    SELECT n."CertificateID", n."ChildName", n."StartDate", n."StopDate", n."ScheduleID", n."ProviderName", n."FamilyName", n."SecondaryFamilyName",
           n."ProviderID", n."FamilyID", n."ChildID", n."ProviderType", n."ProviderAddress1", n."ProviderAddress2", n."ProviderCity", n."ProviderState",
           n."ProviderZipCode", n."ProgramName", n."EffectiveDate", n."CreationDate", n."Notes", n."Notes", n."SpecialistName", n."SpecialistName",
           n."SpecialistPhone", n."AgencyName", n."AgencyStreetAddress", n."AgencyCityState", n."AgencyZipCode", n."AgencyPhone", n."AgencyFaxNumber",
           n."Image", n."RegWeeklyHours", n."VacWeeklyHours", r1."RateType", r1."FullTimeRate", r1."PartTimeRate", v1."RateType", v1."FullTimeRate",
           v1."PartTimeRate", r."WeekDay", r."StartTime", r."StopTime", r."WeekDay", r."StartTime", v."WeekDay", v."StartTime", v."StopTime",
           fe."FeeDescription", fe."FeeDate", fe."FeeAmount", fe."FixedFeeType", tot.total, tot.k = 0, ft.*, n."Memo", n."ProgramCode", n."BirthDate"
    FROM "rptdNOA"("criCertificateID") n
    CROSS JOIN "rptdAgencyFooters"() ft
    CROSS JOIN LATERAL (SELECT sum(x."FeeAmount") total, count(*) k FROM "tblScheduleFee" x WHERE x."ScheduleID" = n."ScheduleID") tot
    CROSS JOIN LATERAL generate_series(1, greatest(1, tot.k, (SELECT max(d."N") FROM "rptdScheduleDays"(n."ScheduleID") d))) i
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"(n."ScheduleID") d WHERE NOT d."Vacation" ORDER BY d."N" LIMIT 1) r1 ON true
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"(n."ScheduleID") d WHERE d."Vacation" ORDER BY d."N" LIMIT 1) v1 ON true
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"(n."ScheduleID") d WHERE NOT d."Vacation" AND d."N" = i) r ON true
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"(n."ScheduleID") d WHERE d."Vacation" AND d."N" = i) v ON true
    LEFT JOIN LATERAL (SELECT x."FeeDescription", x."FeeDate", x."FeeAmount", t."FixedFeeType" FROM "tblScheduleFee" x
                       LEFT JOIN "tlkpFixedFeeType" t ON t."FixedFeeTypeID" = x."FixedFeeTypeID"
                       WHERE x."ScheduleID" = n."ScheduleID" ORDER BY x."FeeDate", x."ScheduleFeeID" OFFSET i - 1 LIMIT 1) fe ON true
    ORDER BY n."ProviderName", n."ChildName", n."ScheduleID", i
$$;

-- The provider's notice of termination for a certificate: a row a schedule (child) ended.
CREATE OR REPLACE FUNCTION "srptProviderNOATerm_CARENET"("criCertificateID" double precision DEFAULT 0)
RETURNS TABLE ("CertificateID" integer, "ChildID" integer, "ChildFirstName" text, "ChildLastName" text, "FamilyID" integer, "FamilyFirstName" text,
               "FamilyLastName" text, "SecondaryFamilyFirstName" text, "SecondaryFamilyLastName" text, "ProviderID" integer, "ProviderName" text,
               "ProviderType" text, "ProviderAddress1" text, "ProviderAddress2" text, "ProviderCity" text, "ProviderState" text,
               "ProviderZipCode" text, "ProgramName" text, "EffectiveDate" timestamp, "CreationDate" timestamp, "Notes" text,
               "SpecialistName" text, "ContractingTech" text, "AgencyName" text, "AgencyAddress" text, "AgencyCity" text, "AgencyState" text,
               "AgencyZipCode" text, "AgencyPhone" text, "AgencyFaxNumber" text, "Image" bytea, "FooterAgency1_Location" text,
               "FooterAgency1_Telephone" text, "FooterAgency1_Address" text, "FooterAgency1_Website" text, "FooterAgency2_Location" text,
               "FooterAgency2_Telephone" text, "FooterAgency2_Address" text, "FooterAgency2_TelephoneFax" text, "FooterAgency5_Location" text,
               "FooterAgency5_Telephone" text, "FooterAgency5_Address" text, "FooterAgency6_Location" text, "FooterAgency6_Telephone" text,
               "FooterAgency6_Address" text, "LogoFile" text, "PlacerLogoFile" text, "PlacerAgencyName" text, "PlacerAgencyPhone" text,
               "PlacerAgencyAddress" text)
LANGUAGE sql STABLE AS $$
    SELECT n."CertificateID", n."ChildID", n."ChildFirstName", n."ChildLastName", n."FamilyID", n."FamilyFirstName", n."FamilyLastName",
           n."SecondaryFamilyFirstName", n."SecondaryFamilyLastName", n."ProviderID", n."ProviderName", n."ProviderType", n."ProviderAddress1",
           n."ProviderAddress2", n."ProviderCity", n."ProviderState", n."ProviderZipCode", n."ProgramName", n."EffectiveDate", n."CreationDate",
           n."Notes", n."SpecialistName", n."SpecialistName", n."AgencyName", a."Address1", a."City", a."State", a."ZipCode", n."AgencyPhone",
           n."AgencyFaxNumber", n."Image", ft.*
    FROM "rptdNOA"("criCertificateID") n
    CROSS JOIN "rptdAgencyFooters"() ft
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    ORDER BY n."ProviderName", n."ChildLastName", n."ChildFirstName"
$$;

-- The provider's request for documentation of a certificate: a row a required document (tlnkProviderNOARequiredDocument)
-- for each of its schedules.
CREATE OR REPLACE FUNCTION "srptProviderRequestForDocumentation"("criCertificateID" double precision DEFAULT 0)
RETURNS TABLE ("ProviderRequiredDocument" text, "EffectiveDate" timestamp, "ScheduleID" integer, "ProviderName" text, "ProviderID" integer,
               "FamilyID" integer, "ChildID" integer, "ProviderType" text, "SpecialistName" text, "Notes" text, "ChildName" text, "FamilyName" text,
               "AgencyName" text, "ProviderAddress1" text, "ProviderAddress2" text, "ProviderCity" text, "ProviderState" text,
               "ProviderZipCode" text, "AgencyStreetAddress" text, "AgencyCityState" text, "AgencyZipCode" text, "AgencyPhone" text, "Image" bytea)
LANGUAGE sql STABLE AS $$
    SELECT d."ProviderRequiredDocument", n."EffectiveDate", n."ScheduleID", n."ProviderName", n."ProviderID", n."FamilyID", n."ChildID", n."ProviderType",
           n."SpecialistName", n."Notes", n."ChildName", n."FamilyName", n."AgencyName", n."ProviderAddress1", n."ProviderAddress2", n."ProviderCity",
           n."ProviderState", n."ProviderZipCode", n."AgencyStreetAddress", n."AgencyCityState", n."AgencyZipCode", n."AgencyPhone", n."Image"
    FROM "rptdNOA"("criCertificateID") n
    JOIN "tlnkProviderNOARequiredDocument" r ON r."CertificateID" = n."CertificateID"
    JOIN "tlkpProviderRequiredDocument" d ON d."ProviderRequiredDocumentID" = r."ProviderRequiredDocumentID"
    ORDER BY n."ProviderName", n."ChildName", d."ProviderRequiredDocument"
$$;

-- Notices in bulk (type 0 notices of action: the schedules in force on the effective date; type 1 terminations: the
-- schedules that end on it) of the division, family, child and provider: a certificate each (with IncludeAllChildren,
-- one for each family's children at a provider), saved as InsertCertificate saves one, in Spanish where the provider
-- speaks Spanish; the certificates.
DROP FUNCTION IF EXISTS "sinsCertificate_Bulk"(timestamp, integer, integer, integer, integer, smallint, smallint, integer, boolean);
CREATE OR REPLACE FUNCTION "sinsCertificate_Bulk"("criEffectiveDate" timestamp DEFAULT NULL, "criDivisionID" integer DEFAULT 0,
    "criFamilyID" integer DEFAULT 0, "criChildID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0, "criTypeID" integer DEFAULT 0,
    "criPrintAddress" integer DEFAULT 1, "criUserID" integer DEFAULT NULL, "criIncludeAllChildren" boolean DEFAULT false)
RETURNS TABLE ("CertificateID" integer, "Spanish" boolean)
LANGUAGE sql AS $$
    WITH s AS (
        SELECT DISTINCT ON (CASE WHEN "criIncludeAllChildren" THEN s."ProviderID" END, CASE WHEN "criIncludeAllChildren" THEN c."FamilyID" ELSE s."ScheduleID" END)
               s."ScheduleID", p."SpanishSpeaking", p."ProviderName", c."LastName", c."FirstName"
        FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID" JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
          AND (coalesce("criChildID", 0) = 0 OR c."ChildID" = "criChildID") AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
          AND CASE WHEN "criTypeID" = 1 THEN s."StopDate"::date = "criEffectiveDate"::date
                   ELSE s."StartDate" <= "criEffectiveDate" AND coalesce(s."StopDate", 'infinity') >= "criEffectiveDate" END
        ORDER BY CASE WHEN "criIncludeAllChildren" THEN s."ProviderID" END, CASE WHEN "criIncludeAllChildren" THEN c."FamilyID" ELSE s."ScheduleID" END, s."ScheduleID")
    SELECT "InsertCertificate"(s."ScheduleID", localtimestamp, "criEffectiveDate", true, NULL, "criTypeID"::smallint, "criPrintAddress"::smallint, s."SpanishSpeaking", false,
                               "criIncludeAllChildren", "criUserID"), s."SpanishSpeaking"
    FROM s ORDER BY s."ProviderName", s."LastName", s."FirstName"
$$;

-- A notice's rates: each line of the certificate's schedules at its full-time and part-time rate (care times 1 and 2).
CREATE OR REPLACE FUNCTION "srptProviderNOA_subOtherRates"("criCertificateID" double precision DEFAULT 0)
RETURNS TABLE ("RateType" text, "CareTime" text, "PaymentType" text, "Description" text, "Rate" numeric)
LANGUAGE sql STABLE AS $$
    SELECT rt."RateType", ct."CareTime", pt."PaymentType", g."ProgramName", CASE ct."CareTimeID" WHEN 1 THEN d."FullTimeRate" ELSE d."PartTimeRate" END
    FROM "tcertSchedule" cs
    JOIN "tblScheduleDetail" d ON d."ScheduleID" = cs."ScheduleID"
    JOIN "tlkpCareTime" ct ON ct."CareTimeID" IN (1, 2)
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = d."RateTypeID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = d."PaymentTypeID"
    LEFT JOIN "tblProgram" g ON g."ProgramID" = d."ProgramID"
    WHERE cs."CertificateID" = "criCertificateID" AND CASE ct."CareTimeID" WHEN 1 THEN d."FullTimeRate" ELSE d."PartTimeRate" END IS NOT NULL
    ORDER BY d."ScheduleDetailID", ct."CareTimeID"
$$;

-- The children of a termination notice.
CREATE OR REPLACE FUNCTION "srptProviderNOATerm_Placer_Children"("criCertificateID" double precision DEFAULT 0)
RETURNS TABLE ("ChildName" text) LANGUAGE sql STABLE AS $$
    SELECT n."ChildName" FROM "rptdNOA"("criCertificateID") n ORDER BY n."ChildLastName", n."ChildFirstName"
$$;

CREATE OR REPLACE FUNCTION "srptProviderNOATerm_GARNOBEX_Children"("criCertificateID" double precision DEFAULT 0)
RETURNS TABLE ("ChildName" text) LANGUAGE sql STABLE AS $$
    SELECT * FROM "srptProviderNOATerm_Placer_Children"("criCertificateID")
$$;

-- The regional market rate (full time) of the certificate's first line, for the child's age on the effective date.
CREATE OR REPLACE FUNCTION "srptCertificate_TALREVAN_RMR"("criCertificateID" double precision DEFAULT 0)
RETURNS TABLE ("RMR" text, "RMRSpanish" text) LANGUAGE sql STABLE AS $$
    SELECT to_char(r, 'FM$999,990.00'), to_char(r, 'FM$999,990.00') FROM (
        SELECT "ppRMR"(d."ProgramID", cs."ProviderID", 1, coalesce(d."RateTypeID", 2), "ppAge"(c."BirthDate", t."EffectiveDate"), t."EffectiveDate") r
        FROM "tcertCertificate" t JOIN "tcertSchedule" cs ON cs."CertificateID" = t."CertificateID" JOIN "tblChild" c ON c."ChildID" = cs."ChildID"
        JOIN "tblScheduleDetail" d ON d."ScheduleID" = cs."ScheduleID"
        WHERE t."CertificateID" = "criCertificateID" ORDER BY d."ScheduleDetailID" LIMIT 1) x
$$;

-- Certificate layouts that print a notice's rows, and those that print the certificate lines (with the agency's fax).
CREATE OR REPLACE FUNCTION "srptCertificate_TALREVAN_CAREnet"("criCertificateID" double precision DEFAULT 0)
RETURNS SETOF "rptdNOALine" LANGUAGE sql STABLE AS $$ SELECT * FROM "srptProviderNOA"("criCertificateID") $$;

CREATE OR REPLACE FUNCTION "srptCertificate_AldeRo"("criCertificateID" double precision DEFAULT 0)
RETURNS SETOF "rptdNOALine" LANGUAGE sql STABLE AS $$ SELECT * FROM "srptProviderNOA"("criCertificateID") $$;

CREATE OR REPLACE FUNCTION "srptCertificate_CombinedSchedule"("criCertificateID" double precision DEFAULT 0)
RETURNS SETOF "rptbCertificateLine" LANGUAGE sql STABLE AS $$ SELECT * FROM "srptCertificate_Default"("criCertificateID") $$;

CREATE OR REPLACE FUNCTION "srptCertificate_Default_Bananas"("criCertificateID" double precision DEFAULT 0)
RETURNS TABLE ("RateBook" boolean, "Dinner" boolean, "SeverelyHandicapped" boolean, "Evening" boolean, "Saturday" boolean, "Variable"
               boolean, "RateType" text, "StartTime" timestamp, "StopTime" timestamp, "Hours" numeric, "WeeklyHours" numeric, "FullTimeRate"
               numeric, "PartTimeRate" numeric, "FullTimeCoPay" numeric, "PartTimeCoPay" numeric, "ProgramCode" text, "ScheduleDetailID"
               integer, "Sunday" boolean, "Monday" boolean, "Tuesday" boolean, "Wednesday" boolean, "Thursday" boolean, "Friday" boolean,
               "Weekend" boolean, "SpecialNeeds" boolean, "ExceptionalNeeds" boolean, "Breakfast" boolean, "Lunch" boolean, "Snack" boolean,
               "AgencyName" text, "Address1" text, "AgencyCSZ" text, "SpecialistName" text, "ScheduleType" text, "TotalHours" numeric,
               "ProviderID" integer, "ProviderPayeeName" text, "Memo" text, "FeeAmount" numeric, "ProviderType" text, "FeeDate" timestamp,
               "ProviderTypeID" integer, "ProviderPayeeLabel" text, "AboveRMR" boolean, "NonZeroCoPay" boolean, "PayEnrolled" boolean,
               "PayActual" boolean, "PaidByParent" boolean, "SiblingDiscount" boolean, "ScheduleID" integer, "ParentAddress" text, "ChildID"
               integer, "BirthDate" timestamp, "FamilyID" integer, "StartDate" timestamp, "StopDate" timestamp, "FullTimeFee" numeric,
               "PartTimeFee" numeric, "Barcode" text, "AgencyPhone" text, "Extension" text, "ParentName" text, "ProviderAddress1" text,
               "ProviderAddress2" text, "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text, "Image" bytea, "FamilyFeeType"
               smallint, "ProviderPayeeLabelSpanish" text, "FaxNumber" text, "ChildName" text)
LANGUAGE sql STABLE AS $$
    SELECT x."RateBook", x."Dinner", x."SeverelyHandicapped", x."Evening", x."Saturday", x."Variable", x."RateType", x."StartTime",
           x."StopTime", x."Hours", x."WeeklyHours", x."FullTimeRate", x."PartTimeRate", x."FullTimeCoPay", x."PartTimeCoPay",
           x."ProgramCode", x."ScheduleDetailID", x."Sunday", x."Monday", x."Tuesday", x."Wednesday", x."Thursday", x."Friday", x."Weekend",
           x."SpecialNeeds", x."ExceptionalNeeds", x."Breakfast", x."Lunch", x."Snack", x."AgencyName", x."Address1", x."AgencyCSZ",
           x."SpecialistName", x."ScheduleType", x."TotalHours", x."ProviderID", x."ProviderPayeeName", x."Memo", x."FeeAmount",
           x."ProviderType", x."FeeDate", x."ProviderTypeID", x."ProviderPayeeLabel", x."AboveRMR", x."NonZeroCoPay", x."PayEnrolled",
           x."PayActual", x."PaidByParent", x."SiblingDiscount", x."ScheduleID", x."ParentAddress", x."ChildID", x."BirthDate",
           x."FamilyID", x."StartDate", x."StopDate", x."FullTimeFee", x."PartTimeFee", x."Barcode", x."AgencyPhone", x."Extension",
           x."ParentName", x."ProviderAddress1", x."ProviderAddress2", x."ProviderCity", x."ProviderState", x."ProviderZipCode", x."Image",
           x."FamilyFeeType", x."ProviderPayeeLabelSpanish", a."FaxNumber", x."ChildName"
    FROM "srptCertificate_Default"("criCertificateID") x LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
$$;

-- The certificate layouts' sources: each of a certificate's schedules (rptdNOA) with its family, provider, schedule,
-- provider type, the first agency, the specialist, the income record and family fee (the fee schedule of the family's size
-- and income) on the effective date, the first fee, the certificate's signature and the first line (regular, else vacation).
DROP FUNCTION IF EXISTS "rptdCertificateBase"(double precision);
CREATE OR REPLACE FUNCTION "rptdCertificateBase"(cert double precision, eff timestamp DEFAULT NULL, div double precision DEFAULT 0,
    fam double precision DEFAULT 0, kid double precision DEFAULT 0, prov double precision DEFAULT 0)
RETURNS TABLE (n "rptdNOASchedule", f "tblFamily", p "tblProvider", s "tblSchedule", ty "tlkpProviderType", a "tblAgency", sp "tlkpSpecialist",
               h "tblFamilyIncomeFeeHistory", "FTFee" numeric, "PTFee" numeric, "FeeRateTypeCode" text, fe "tblScheduleFee",
               ci "tcertCertificateImage", d1 "tblScheduleDetail")
LANGUAGE sql STABLE AS $$
    SELECT n, f, p, s, ty, (SELECT x FROM "tblAgency" x ORDER BY x."AgencyID" LIMIT 1),
           (SELECT x FROM "rptbSpecialist"(f."FamilyID") y JOIN "tlkpSpecialist" x ON x."SpecialistID" = y."SpecialistID"), h,
           fee."FTFee", fee."PTFee", fee."RateTypeCode",
           (SELECT x FROM "tblScheduleFee" x WHERE x."ScheduleID" = n."ScheduleID" ORDER BY x."FeeDate", x."ScheduleFeeID" LIMIT 1),
           (SELECT x FROM "tcertCertificateImage" x WHERE x."CertificateID" = n."CertificateID" ORDER BY x."CertificateImageID" DESC LIMIT 1),
           (SELECT x FROM "tblScheduleDetail" x JOIN "rptdScheduleDays"(n."ScheduleID") d ON d."ScheduleDetailID" = x."ScheduleDetailID"
            ORDER BY d."Vacation", d."N" LIMIT 1)
    FROM "rptdNOA"(cert, eff, div, fam, kid, prov) n
    JOIN "tblFamily" f ON f."FamilyID" = n."FamilyID" JOIN "tblProvider" p ON p."ProviderID" = n."ProviderID" JOIN "tblSchedule" s ON s."ScheduleID" = n."ScheduleID"
    LEFT JOIN "tlkpProviderType" ty ON ty."ProviderTypeID" = p."ProviderTypeID"
    LEFT JOIN LATERAL "rptbIncomeFee"(f."FamilyID", n."EffectiveDate") h ON true
    LEFT JOIN LATERAL (SELECT x."FTFee", x."PTFee", t."RateTypeCode" FROM "tsysFamilyFee" x LEFT JOIN "tlkpRateType" t ON t."RateTypeID" = x."RateTypeID"
                       WHERE x."FamilySize" = h."Size" AND x."FamilyIncome" <= coalesce(h."IncomeTotal", 0) AND x."EffectiveDate" <= n."EffectiveDate"
                       ORDER BY x."EffectiveDate" DESC, x."FamilyIncome" DESC LIMIT 1) fee ON true
$$;

-- A certificate's heading: each schedule with its family fee (the fee schedule of the family's size and income) (the certificate's schedules, rptdNOA).
CREATE OR REPLACE FUNCTION "srptCertificate_Default_Dratarex"("criCertificateID" double precision DEFAULT 0)
RETURNS TABLE ("AgencyName" text, "Address1" text, "AgencyCSZ" text, "SpecialistName" text, "ProgramName" text, "ProviderID" integer,
               "ProviderPayeeName" text, "Memo" text, "ProviderType" text, "ProviderTypeID" integer, "ProviderPayeeLabel" text, "AboveRMR"
               boolean, "NonZeroCoPay" boolean, "SiblingDiscount" boolean, "ScheduleID" integer, "ParentName" text, "ParentAddress" text,
               "ChildName" text, "ChildID" integer, "BirthDate" timestamp, "FamilyID" integer, "StartDate" timestamp, "StopDate" timestamp,
               "FullTimeFee" numeric, "PartTimeFee" numeric, "FamilyFeeEffectiveDate" timestamp, "AgencyPhone" text, "Extension" text,
               "ProviderAddress1" text, "ProviderAddress2" text, "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text, "Image"
               bytea)
LANGUAGE sql STABLE AS $$
    SELECT (b.a)."AgencyName", (b.a)."Address1", (b.a)."City" || ', ' || (b.a)."State" || ' ' || (b.a)."ZipCode", (b.n)."SpecialistName", (b.n)."ProgramName",
           (b.n)."ProviderID", coalesce((b.p)."PayeeName", (b.p)."ProviderName"), (b.n)."Memo", (b.n)."ProviderType", (b.p)."ProviderTypeID", 'Provider',
           coalesce((b.d1)."FullTimeRate" > "ppRMR"((b.d1)."ProgramID", (b.n)."ProviderID", 1, coalesce((b.d1)."RateTypeID", 2), "ppAge"((b.n)."BirthDate",
           (b.n)."EffectiveDate"), (b.n)."EffectiveDate"), false), coalesce((b.d1)."FullTimeCoPay", 0) <> 0 OR coalesce((b.d1)."PartTimeCoPay", 0) <> 0,
           (b.s)."SiblingDiscount", (b.n)."ScheduleID", (b.n)."FamilyName", concat_ws(' ', (b.f)."Address1", (b.f)."Address2"), (b.n)."ChildName", (b.n)."ChildID",
           (b.n)."BirthDate", (b.n)."FamilyID", (b.n)."StartDate", (b.n)."StopDate", b."FTFee", b."PTFee", (b.h)."EffectiveDate", (b.a)."Phone", (b.a)."Extension",
           (b.n)."ProviderAddress1", (b.n)."ProviderAddress2", (b.n)."ProviderCity", (b.n)."ProviderState", (b.n)."ProviderZipCode", (b.n)."Image"
    FROM "rptdCertificateBase"("criCertificateID") b
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"((b.n)."ScheduleID") d WHERE NOT d."Vacation" ORDER BY d."N" LIMIT 1) r ON true
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"((b.n)."ScheduleID") d WHERE d."Vacation" ORDER BY d."N" LIMIT 1) v ON true
    ORDER BY (b.n)."ProviderName", (b.n)."ChildName", (b.n)."ScheduleID"
$$;

-- A family certificate: each schedule's regular and vacation days side by side, a row a day (the certificate's schedules, rptdNOA).
-- Rows in the order of the layouts' groups (ReportFormat 2 a child's certificate, else all children of the family).
DROP FUNCTION IF EXISTS "srptCertificate_Family_Dratarex"(double precision, double precision, double precision, double precision, timestamp, double precision,
    double precision, double precision, double precision, double precision, double precision);
CREATE OR REPLACE FUNCTION "srptCertificate_Family_Dratarex"("criCertificateID" double precision DEFAULT 0, "criChildID" double precision DEFAULT NULL, "criProviderID" double precision DEFAULT NULL, "criFamilyID" double precision DEFAULT NULL,
    "criEffectiveDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0, "criPrintAddress" double precision DEFAULT NULL,
    "criReportFormat" double precision DEFAULT NULL, "criCalledFrom" double precision DEFAULT NULL, "criUserID" double precision DEFAULT NULL,
    "criSortOption" double precision DEFAULT NULL)
RETURNS TABLE ("RegularPayActualEnrolled" text, "RegularWeekDay" text, "RegularStartTime" timestamp, "RegularStopTime" timestamp,
               "RegularHours" numeric, "RegularRateType" text, "RegularFullTimeRate" numeric, "RegularPartTimeRate" numeric,
               "RegularVariable" boolean, "VacationWeekDay" text, "VacationStartTime" timestamp, "VacationStopTime" timestamp,
               "VacationHours" numeric, "VacationRateType" text, "VacationFullTimeRate" numeric, "VacationPartTimeRate" numeric,
               "VacationVariable" boolean, "RegularFullTimeCoPay" numeric, "ProviderID" integer, "Memo" text, "ProviderType" text,
               "ProviderTypeID" integer, "ProviderPayeeLabel" text, "AboveRMR" boolean, "NonZeroCoPay" boolean, "SiblingDiscount" boolean,
               "FeeAmount" numeric, "FeeDate" timestamp, "PaidByAgency" boolean, "PaidByParent" boolean, "SpecialistLastNameSort" text,
               "SpecialistFirstNameSort" text, "ParentLastNameSort" text, "ParentFirstNameSort" text, "ProviderPayeeName" text, "GroupID"
               integer, "ChildID" integer, "BirthDate" timestamp, "RegularPartTimeCoPay" numeric, "VacationFullTimeCoPay" numeric,
               "VacationPartTimeCoPay" numeric, "VacationPayActualEnrolled" text, "RegularVacationID" integer, "ProgramName" text,
               "AgencyName" text, "Address1" text, "AgencyCSZ" text, "SpecialistName" text, "ParentAddress" text, "FamilyID" integer,
               "StartDate" timestamp, "StopDate" timestamp, "ScheduleID" integer, "FullTimeFee" numeric, "PartTimeFee" numeric,
               "FamilyFeeEffectiveDate" timestamp, "FeeRateType" text, "AgencyPhone" text, "Extension" text, "ProviderAddress1" text,
               "ProviderAddress2" text, "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text, "ParentFirstName" text,
               "ParentLastName" text, "FirstName" text, "LastName" text, "Image" bytea, "FamilyFeeType" smallint, "ChildName" text, "ParentName" text)
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN r."DayID" IS NULL THEN NULL WHEN (b.s)."PayActual" THEN 'Actual' WHEN (b.s)."PayEnrolled" THEN 'Enrolled' END, r."WeekDay",
           r."StartTime", r."StopTime", r."Hours", r."RateType", r."FullTimeRate", r."PartTimeRate", r."Variable", v."WeekDay",
           v."StartTime", v."StopTime", v."Hours", v."RateType", v."FullTimeRate", v."PartTimeRate", v."Variable", (SELECT x."FullTimeCoPay"
           FROM "tblScheduleDetail" x WHERE x."ScheduleDetailID" = r."ScheduleDetailID"), (b.n)."ProviderID", (b.n)."Memo", (b.n)."ProviderType",
           (b.p)."ProviderTypeID", 'Provider', coalesce((b.d1)."FullTimeRate" > "ppRMR"((b.d1)."ProgramID", (b.n)."ProviderID", 1, coalesce((b.d1)."RateTypeID",
           2), "ppAge"((b.n)."BirthDate", (b.n)."EffectiveDate"), (b.n)."EffectiveDate"), false), coalesce((b.d1)."FullTimeCoPay", 0) <> 0 OR
           coalesce((b.d1)."PartTimeCoPay", 0) <> 0, (b.s)."SiblingDiscount", (b.fe)."FeeAmount", (b.fe)."FeeDate", NOT (b.s)."PayFamily", (b.s)."PayFamily",
           (b.sp)."LastName", (b.sp)."FirstName", (b.f)."PrimaryLastName", (b.f)."PrimaryFirstName", coalesce((b.p)."PayeeName", (b.p)."ProviderName"),
           (b.n)."FamilyID", (b.n)."ChildID", (b.n)."BirthDate", (SELECT x."PartTimeCoPay" FROM "tblScheduleDetail" x WHERE x."ScheduleDetailID" =
           r."ScheduleDetailID"), (SELECT x."FullTimeCoPay" FROM "tblScheduleDetail" x WHERE x."ScheduleDetailID" = v."ScheduleDetailID"),
           (SELECT x."PartTimeCoPay" FROM "tblScheduleDetail" x WHERE x."ScheduleDetailID" = v."ScheduleDetailID"), CASE WHEN v."DayID" IS
           NULL THEN NULL WHEN (b.s)."PayActual" THEN 'Actual' WHEN (b.s)."PayEnrolled" THEN 'Enrolled' END, CASE WHEN r."DayID" IS NULL AND
           v."DayID" IS NOT NULL THEN 2 ELSE 1 END, (b.n)."ProgramName", (b.a)."AgencyName", (b.a)."Address1", (b.a)."City" || ', ' || (b.a)."State" || ' ' ||
           (b.a)."ZipCode", (b.n)."SpecialistName", concat_ws(' ', (b.f)."Address1", (b.f)."Address2"), (b.n)."FamilyID", (b.n)."StartDate", (b.n)."StopDate",
           (b.n)."ScheduleID", b."FTFee", b."PTFee", (b.h)."EffectiveDate", b."FeeRateTypeCode", (b.a)."Phone", (b.a)."Extension", (b.n)."ProviderAddress1",
           (b.n)."ProviderAddress2", (b.n)."ProviderCity", (b.n)."ProviderState", (b.n)."ProviderZipCode", (b.f)."PrimaryFirstName", (b.f)."PrimaryLastName",
           (b.n)."ChildFirstName", (b.n)."ChildLastName", (b.n)."Image", coalesce((b.h)."FamilyFeeType", 0)::smallint, (b.n)."ChildName", (b.n)."FamilyName"
    FROM "rptdCertificateBase"("criCertificateID", "criEffectiveDate", "criDivisionID", "criFamilyID", "criChildID", "criProviderID") b
    CROSS JOIN LATERAL generate_series(1, greatest(1, (SELECT max(d."N") FROM "rptdScheduleDays"((b.n)."ScheduleID") d))) i
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"((b.n)."ScheduleID") d WHERE NOT d."Vacation" AND d."N" = i) r ON true
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"((b.n)."ScheduleID") d WHERE d."Vacation" AND d."N" = i) v ON true
    ORDER BY 31, 32, 33, 34, 35, CASE WHEN "criReportFormat" = 2 THEN (b.n)."ChildLastName" END, CASE WHEN "criReportFormat" = 2 THEN (b.n)."ChildFirstName" END,
             CASE WHEN "criReportFormat" = 2 THEN (b.n)."FamilyID" END, (b.n)."ProviderID", (b.n)."ProgramName", (b.n)."FamilyID", (b.n)."ProviderName",
             (b.n)."ChildName", (b.n)."ScheduleID", i
$$;

-- The columns of the certificate layout of format 6 (certificate type 6 and 12, and the family certificate of format 4).
DO $$ BEGIN
    IF to_regtype('"rptdCertificateLayout6"') IS NULL THEN
        CREATE TYPE "rptdCertificateLayout6" AS ("VacationVariable" boolean, "VacationSaturday" boolean, "RegularSaturday" boolean, "RegularVariable" boolean, "RegularRateType"
            text, "RegularWeeklyHours" numeric, "RegularFullTimeRate" numeric, "RegularPartTimeRate" numeric, "RegularScheduleDetailID"
            integer, "VacationRateType" text, "VacationWeeklyHours" numeric, "VacationFullTimeRate" numeric, "VacationPartTimeRate" numeric,
            "VacationScheduleDetailID" integer, "VacationSunday" boolean, "VacationMonday" boolean, "VacationTuesday" boolean,
            "VacationWednesday" boolean, "VacationThursday" boolean, "VacationFriday" boolean, "RegularSunday" boolean, "RegularMonday"
            boolean, "RegularTuesday" boolean, "RegularWednesday" boolean, "RegularThursday" boolean, "RegularFriday" boolean, "AgencyName"
            text, "AgencyPhone" text, "AgencyAddress" text, "SpecialistName" text, "SpecialistExtension" text, "ScheduleID" integer,
            "ChildName" text, "ChildID" integer, "BirthDate" timestamp, "ProgramCode" text, "FeeAmount" numeric, "FeeDate" timestamp, "Memo"
            text, "SiblingDiscount" boolean, "FamilyID" integer, "ParentName" text, "ParentAddress" text, "StartDate" timestamp, "StopDate"
            timestamp, "HomePhone" text, "ProviderID" integer, "ProviderName" text, "ProviderAddress" text, "ProviderType" text, "PayeeName"
            text, "ProviderPhoneNumber" text, "ProviderMailingAddress" text, "WorkPhone" text, "EffectiveDate" timestamp, "Image" bytea,
            "AgencyRepImage" text, "RegularHours" numeric, "VacationHours" numeric, "ProviderMailingAddress1" text, "ProviderCityStateZip"
            text);
    END IF;
END $$;

-- A certificate: each schedule with its first regular and vacation lines and their weekdays (the certificate's schedules, rptdNOA).
CREATE OR REPLACE FUNCTION "srptCertificate_Default_obvoToRenroRio"("criCertificateID" double precision DEFAULT 0)
RETURNS SETOF "rptdCertificateLayout6"
LANGUAGE sql STABLE AS $$
    SELECT v."Variable", EXISTS (SELECT 1 FROM "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = true AND z."DayID" = 7), EXISTS
           (SELECT 1 FROM "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = false AND z."DayID" = 7), r."Variable", r."RateType",
           (b.n)."RegWeeklyHours", r."FullTimeRate", r."PartTimeRate", r."ScheduleDetailID", v."RateType", (b.n)."VacWeeklyHours", v."FullTimeRate",
           v."PartTimeRate", v."ScheduleDetailID", EXISTS (SELECT 1 FROM "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = true AND
           z."DayID" = 1), EXISTS (SELECT 1 FROM "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = true AND z."DayID" = 2), EXISTS
           (SELECT 1 FROM "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = true AND z."DayID" = 3), EXISTS (SELECT 1 FROM
           "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = true AND z."DayID" = 4), EXISTS (SELECT 1 FROM
           "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = true AND z."DayID" = 5), EXISTS (SELECT 1 FROM
           "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = true AND z."DayID" = 6), EXISTS (SELECT 1 FROM
           "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = false AND z."DayID" = 1), EXISTS (SELECT 1 FROM
           "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = false AND z."DayID" = 2), EXISTS (SELECT 1 FROM
           "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = false AND z."DayID" = 3), EXISTS (SELECT 1 FROM
           "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = false AND z."DayID" = 4), EXISTS (SELECT 1 FROM
           "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = false AND z."DayID" = 5), EXISTS (SELECT 1 FROM
           "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = false AND z."DayID" = 6), (b.a)."AgencyName", (b.a)."Phone", concat_ws(', ',
           (b.a)."Address1", (b.a)."City", (b.a)."State" || ' ' || (b.a)."ZipCode"), (b.n)."SpecialistName", (b.sp)."Extension", (b.n)."ScheduleID", (b.n)."ChildName",
           (b.n)."ChildID", (b.n)."BirthDate", (b.n)."ProgramCode", (b.fe)."FeeAmount", (b.fe)."FeeDate", (b.n)."Memo", (b.s)."SiblingDiscount", (b.n)."FamilyID",
           (b.n)."FamilyName", concat_ws(' ', (b.f)."Address1", (b.f)."Address2"), (b.n)."StartDate", (b.n)."StopDate", (b.f)."PrimaryHomePhone", (b.n)."ProviderID",
           (b.n)."ProviderName", concat_ws(' ', (b.p)."Address1", (b.p)."Address2"), (b.n)."ProviderType", coalesce((b.p)."PayeeName", (b.p)."ProviderName"),
           (b.p)."Phone", concat_ws(' ', coalesce((b.p)."MailAddress1", (b.p)."Address1"), coalesce((b.p)."MailCity", (b.p)."City") || ', ' ||
           coalesce((b.p)."MailState", (b.p)."State") || ' ' || coalesce((b.p)."MailZipCode", (b.p)."ZipCode")), (b.f)."PrimaryWorkPhone", (b.n)."EffectiveDate",
           (b.n)."Image", (b.ci)."Image", r."Hours", v."Hours", coalesce((b.p)."MailAddress1", (b.p)."Address1"), (b.p)."City" || ', ' || (b.p)."State" || ' ' ||
           (b.p)."ZipCode"
    FROM "rptdCertificateBase"("criCertificateID") b
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"((b.n)."ScheduleID") d WHERE NOT d."Vacation" ORDER BY d."N" LIMIT 1) r ON true
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"((b.n)."ScheduleID") d WHERE d."Vacation" ORDER BY d."N" LIMIT 1) v ON true
    ORDER BY (b.n)."ProviderName", (b.n)."ChildName", (b.n)."ScheduleID"
$$;

-- The family certificate of the same layout: the same rows.
CREATE OR REPLACE FUNCTION "srptCertificate_Family_obvoToRenroRio"("criCertificateID" double precision DEFAULT 0)
RETURNS SETOF "rptdCertificateLayout6" LANGUAGE sql STABLE AS $$ SELECT * FROM "srptCertificate_Default_obvoToRenroRio"("criCertificateID") $$;

-- The child care service agreement: each schedule's first line, its weekdays, meals and fees (the certificate's schedules, rptdNOA).
CREATE OR REPLACE FUNCTION "srptChildCareServiceAgreement"("criCertificateID" double precision DEFAULT 0)
RETURNS TABLE ("AgencyName" text, "ProviderName" text, "ProviderAddress" text, "ProviderPhone" text, "ParentName" text, "FamilyID" integer,
               "ParentAddress" text, "ParentCity" text, "ParentState" text, "ParentZipCode" text, "ChildName" text, "ChildID" integer,
               "StartDate" timestamp, "StopDate" timestamp, "ScheduleID" integer, "PrivateFamily" boolean, "Sunday" boolean, "Monday"
               boolean, "Tuesday" boolean, "Wednesday" boolean, "Thursday" boolean, "Friday" boolean, "Saturday" boolean, "StartTime"
               timestamp, "StopTime" timestamp, "Hours" numeric, "WeeklyHours" numeric, "FullTimeFee" numeric, "PartTimeFee" numeric,
               "ProgramCode" text, "Breakfast" boolean, "Lunch" boolean, "Snack" boolean, "Dinner" boolean, "FullFeeRate" numeric,
               "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text)
LANGUAGE sql STABLE AS $$
    SELECT (b.a)."AgencyName", (b.n)."ProviderName", concat_ws(' ', (b.p)."Address1", (b.p)."Address2"), (b.p)."Phone", (b.n)."FamilyName", (b.n)."FamilyID",
           concat_ws(' ', (b.f)."Address1", (b.f)."Address2"), (b.f)."City", (b.f)."State", (b.f)."ZipCode", (b.n)."ChildName", (b.n)."ChildID", (b.n)."StartDate",
           (b.n)."StopDate", (b.n)."ScheduleID", (b.s)."PayFamily", EXISTS (SELECT 1 FROM "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" =
           false AND z."DayID" = 1), EXISTS (SELECT 1 FROM "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = false AND z."DayID" =
           2), EXISTS (SELECT 1 FROM "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = false AND z."DayID" = 3), EXISTS (SELECT 1
           FROM "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = false AND z."DayID" = 4), EXISTS (SELECT 1 FROM
           "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = false AND z."DayID" = 5), EXISTS (SELECT 1 FROM
           "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = false AND z."DayID" = 6), EXISTS (SELECT 1 FROM
           "rptdScheduleDays"((b.n)."ScheduleID") z WHERE z."Vacation" = false AND z."DayID" = 7), (b.d1)."StartTime", (b.d1)."StopTime", (b.d1)."Hours",
           (b.d1)."WeeklyHours", b."FTFee", b."PTFee", (b.n)."ProgramCode", (b.d1)."Breakfast", (b.d1)."Lunch", (b.d1)."Snack", (b.d1)."Dinner",
           (b.d1)."FullFeeRate", (b.n)."ProviderCity", (b.n)."ProviderState", (b.n)."ProviderZipCode"
    FROM "rptdCertificateBase"("criCertificateID") b
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"((b.n)."ScheduleID") d WHERE NOT d."Vacation" ORDER BY d."N" LIMIT 1) r ON true
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"((b.n)."ScheduleID") d WHERE d."Vacation" ORDER BY d."N" LIMIT 1) v ON true
    ORDER BY (b.n)."ProviderName", (b.n)."ChildName", (b.n)."ScheduleID"
$$;

-- A certificate a row a regular day (time in and out, hours) with the certificate text (the certificate's schedules, rptdNOA).
CREATE OR REPLACE FUNCTION "srptCertificate_ELRATIA"("criCertificateID" double precision DEFAULT 0)
RETURNS TABLE ("AgencyCSZ" text, "Phone" text, "ProviderName" text, "ProviderMailCSZ" text, "ProviderID" integer, "PayeeName" text,
               "ProviderPhone" text, "ProviderMainCSZ" text, "ProviderType" text, "FamilyID" integer, "ChildID" integer, "BirthDate"
               timestamp, "StartDate" timestamp, "StopDate" timestamp, "PayEnrolled" boolean, "PayActual" boolean, "WeekDay" text,
               "Variable" boolean, "TimeInOut" text, "Hours" numeric, "Memo" text, "CertificateText" text, "PaymentType" text,
               "ChildLastName" text, "ChildFirstName" text, "CertificateID" integer, "PrimaryFirstName" text, "PrimaryLastName" text,
               "SecondaryFirstName" text, "SecondaryLastName" text, "SpecialistFirstName" text, "SpecialistLastName" text, "Address1" text,
               "Address2" text, "ProviderAddress1" text, "ProviderAddress2" text, "MailAddress1" text, "MailAddress2" text, "FamilyAddress1"
               text, "FamilyAddress2" text, "VariableHours" numeric, "ContractedHours" numeric, "Image" bytea)
LANGUAGE sql STABLE AS $$
    SELECT (b.a)."City" || ', ' || (b.a)."State" || ' ' || (b.a)."ZipCode", (b.a)."Phone", (b.n)."ProviderName", coalesce((b.p)."MailCity", (b.p)."City") || ', ' ||
           coalesce((b.p)."MailState", (b.p)."State") || ' ' || coalesce((b.p)."MailZipCode", (b.p)."ZipCode"), (b.n)."ProviderID", coalesce((b.p)."PayeeName",
           (b.p)."ProviderName"), (b.p)."Phone", (b.p)."City" || ', ' || (b.p)."State" || ' ' || (b.p)."ZipCode", (b.n)."ProviderType", (b.n)."FamilyID", (b.n)."ChildID",
           (b.n)."BirthDate", (b.n)."StartDate", (b.n)."StopDate", (b.s)."PayEnrolled", (b.s)."PayActual", r."WeekDay", (b.d1)."Variable", to_char(r."StartTime",
           'HH12:MI AM') || ' - ' || to_char(r."StopTime", 'HH12:MI AM'), (b.d1)."Hours", (b.n)."Memo", (SELECT x."CertificateText" FROM
           "srptCertificate_Text"(false) x LIMIT 1), (SELECT x."PaymentType" FROM "tlkpPaymentType" x WHERE x."PaymentTypeID" =
           (b.d1)."PaymentTypeID"), (b.n)."ChildLastName", (b.n)."ChildFirstName", (b.n)."CertificateID", (b.f)."PrimaryFirstName", (b.f)."PrimaryLastName",
           (b.f)."SecondaryFirstName", (b.f)."SecondaryLastName", (b.sp)."FirstName", (b.sp)."LastName", (b.a)."Address1", (b.a)."Address2", (b.n)."ProviderAddress1",
           (b.n)."ProviderAddress2", (b.a)."Address1", (b.a)."Address2", (b.f)."Address1", (b.f)."Address2", CASE WHEN (b.d1)."Variable" THEN (b.d1)."WeeklyHours" END,
           (b.n)."RegWeeklyHours", (b.n)."Image"
    FROM "rptdCertificateBase"("criCertificateID") b
    CROSS JOIN LATERAL generate_series(1, greatest(1, (SELECT max(d."N") FROM "rptdScheduleDays"((b.n)."ScheduleID") d))) i
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"((b.n)."ScheduleID") d WHERE NOT d."Vacation" AND d."N" = i) r ON true
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"((b.n)."ScheduleID") d WHERE d."Vacation" AND d."N" = i) v ON true
    ORDER BY (b.n)."ProviderName", (b.n)."ChildName", (b.n)."ScheduleID", i
$$;

-- A certificate a row a day (regular and vacation times) with the rates by rate type, the agency's and the market's (a) (the certificate's schedules, rptdNOA).
CREATE OR REPLACE FUNCTION "srptCertificate_WellaTec"("criCertificateID" double precision DEFAULT 0)
RETURNS TABLE ("CertificateID" integer, "StartDate" timestamp, "StopDate" timestamp, "AgencyName" text, "DayOfWeek" text, "VacTime" text,
               "RegTime" text, "ProviderID" integer, "LicenseNo" text, "ProviderAPID" text, "ProviderPayeeName" text, "SpecialistName" text,
               "SpecialistEmail" text, "ScheduleID" integer, "ChildName" text, "BirthDate" timestamp, "ParentName" text, "SchoolName" text,
               "SchoolTrackName" text, "TotalHours" numeric, "OtherRates" text, "FullTimeFee" numeric, "PartTimeFee" numeric,
               "RateDescription" text, "AgeGroup" text, "EffectiveDate" timestamp, "rHrFullTime" numeric, "aHrFullTime" numeric,
               "rHrPartTime" numeric, "aHrPartTime" numeric, "rDailyFullTime" numeric, "aDailyFullTime" numeric, "rDailyPartTime" numeric,
               "aDailyPartTime" numeric, "rWeeklyFullTime" numeric, "aWeeklyFullTime" numeric, "rWeeklyPartTime" numeric, "aWeeklyPartTime"
               numeric, "rMonthlyFullTime" numeric, "aMonthlyFullTime" numeric, "rMonthlyPartTime" numeric, "aMonthlyPartTime" numeric,
               "Memo" text, "ProviderPhone" text, "ParentPhone" text, "SpecialistPhone" text, "ProviderAddress1" text, "ProviderAddress2"
               text, "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text, "Variable" boolean, "ProviderTypeCode" text, "Image"
               bytea)
LANGUAGE sql STABLE AS $$
    SELECT (b.n)."CertificateID", (b.n)."StartDate", (b.n)."StopDate", (b.a)."AgencyName", r."WeekDay", to_char(v."StartTime", 'HH12:MI AM') || ' - ' ||
           to_char(v."StopTime", 'HH12:MI AM'), to_char(r."StartTime", 'HH12:MI AM') || ' - ' || to_char(r."StopTime", 'HH12:MI AM'),
           (b.n)."ProviderID", (b.p)."LicenseNoPreSchool", (b.p)."ProviderAPID", coalesce((b.p)."PayeeName", (b.p)."ProviderName"), (b.n)."SpecialistName",
           (b.sp)."Email", (b.n)."ScheduleID", (b.n)."ChildName", (b.n)."BirthDate", (b.n)."FamilyName", (SELECT y."SchoolName" FROM "tlnkChildSchool" x JOIN
           "tblSchool" y ON y."SchoolID" = x."SchoolID" WHERE x."ChildID" = (b.n)."ChildID" ORDER BY x."StartDate" DESC NULLS LAST LIMIT 1),
           (SELECT y."SchoolTrack" FROM "tlnkChildSchool" x JOIN "tlkpSchoolTrack" y ON y."SchoolTrackID" = x."SchoolTrackID" WHERE
           x."ChildID" = (b.n)."ChildID" ORDER BY x."StartDate" DESC NULLS LAST LIMIT 1), (b.n)."RegWeeklyHours", (SELECT string_agg(o."RateType" ||
           ' ' || o."CareTime" || ' ' || o."Rate", ', ') FROM "srptProviderNOA_subOtherRates"((b.n)."CertificateID") o), b."FTFee",
           b."PTFee", (SELECT x."RateType" FROM "tlkpRateType" x WHERE x."RateTypeID" = (b.d1)."RateTypeID"), (SELECT ab."AgeBracket" FROM
           "tlkpAgeBracket" ab WHERE ab."MinAge" <= "ppAge"((b.n)."BirthDate", (b.n)."EffectiveDate") AND ab."MaxAge" > "ppAge"((b.n)."BirthDate",
           (b.n)."EffectiveDate") ORDER BY ab."MinAge" DESC LIMIT 1), (b.n)."EffectiveDate", CASE WHEN (b.d1)."RateTypeID" = 1 THEN (b.d1)."FullTimeRate"
           END, CASE WHEN (b.d1)."RateTypeID" = 1 THEN "ppRMR"((b.d1)."ProgramID", (b.n)."ProviderID", 1, 1, "ppAge"((b.n)."BirthDate", (b.n)."EffectiveDate"),
           (b.n)."EffectiveDate") END, CASE WHEN (b.d1)."RateTypeID" = 1 THEN (b.d1)."PartTimeRate" END, CASE WHEN (b.d1)."RateTypeID" = 1 THEN
           "ppRMR"((b.d1)."ProgramID", (b.n)."ProviderID", 2, 1, "ppAge"((b.n)."BirthDate", (b.n)."EffectiveDate"), (b.n)."EffectiveDate") END, CASE WHEN
           (b.d1)."RateTypeID" = 2 THEN (b.d1)."FullTimeRate" END, CASE WHEN (b.d1)."RateTypeID" = 2 THEN "ppRMR"((b.d1)."ProgramID", (b.n)."ProviderID", 1, 2,
           "ppAge"((b.n)."BirthDate", (b.n)."EffectiveDate"), (b.n)."EffectiveDate") END, CASE WHEN (b.d1)."RateTypeID" = 2 THEN (b.d1)."PartTimeRate" END, CASE
           WHEN (b.d1)."RateTypeID" = 2 THEN "ppRMR"((b.d1)."ProgramID", (b.n)."ProviderID", 2, 2, "ppAge"((b.n)."BirthDate", (b.n)."EffectiveDate"),
           (b.n)."EffectiveDate") END, CASE WHEN (b.d1)."RateTypeID" = 3 THEN (b.d1)."FullTimeRate" END, CASE WHEN (b.d1)."RateTypeID" = 3 THEN
           "ppRMR"((b.d1)."ProgramID", (b.n)."ProviderID", 1, 3, "ppAge"((b.n)."BirthDate", (b.n)."EffectiveDate"), (b.n)."EffectiveDate") END, CASE WHEN
           (b.d1)."RateTypeID" = 3 THEN (b.d1)."PartTimeRate" END, CASE WHEN (b.d1)."RateTypeID" = 3 THEN "ppRMR"((b.d1)."ProgramID", (b.n)."ProviderID", 2, 3,
           "ppAge"((b.n)."BirthDate", (b.n)."EffectiveDate"), (b.n)."EffectiveDate") END, CASE WHEN (b.d1)."RateTypeID" = 4 THEN (b.d1)."FullTimeRate" END, CASE
           WHEN (b.d1)."RateTypeID" = 4 THEN "ppRMR"((b.d1)."ProgramID", (b.n)."ProviderID", 1, 4, "ppAge"((b.n)."BirthDate", (b.n)."EffectiveDate"),
           (b.n)."EffectiveDate") END, CASE WHEN (b.d1)."RateTypeID" = 4 THEN (b.d1)."PartTimeRate" END, CASE WHEN (b.d1)."RateTypeID" = 4 THEN
           "ppRMR"((b.d1)."ProgramID", (b.n)."ProviderID", 2, 4, "ppAge"((b.n)."BirthDate", (b.n)."EffectiveDate"), (b.n)."EffectiveDate") END, (b.n)."Memo",
           (b.p)."Phone", (b.f)."PrimaryHomePhone", (b.n)."SpecialistPhone", (b.n)."ProviderAddress1", (b.n)."ProviderAddress2", (b.n)."ProviderCity",
           (b.n)."ProviderState", (b.n)."ProviderZipCode", (b.d1)."Variable", (b.ty)."ProviderTypeCode", (b.n)."Image"
    FROM "rptdCertificateBase"("criCertificateID") b
    CROSS JOIN LATERAL generate_series(1, greatest(1, (SELECT max(d."N") FROM "rptdScheduleDays"((b.n)."ScheduleID") d))) i
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"((b.n)."ScheduleID") d WHERE NOT d."Vacation" AND d."N" = i) r ON true
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"((b.n)."ScheduleID") d WHERE d."Vacation" AND d."N" = i) v ON true
    ORDER BY (b.n)."ProviderName", (b.n)."ChildName", (b.n)."ScheduleID", i
$$;

-- A certificate: each schedule's first line, its hours a weekday, rate and provider kind (the certificate's schedules, rptdNOA).
CREATE OR REPLACE FUNCTION "srptCertificate_ZenvoTra"("criCertificateID" double precision DEFAULT 0)
RETURNS TABLE ("ProgramCostCenter" text, "CareTime" text, "RateType" text, "SunHrs" numeric, "SatHrs" numeric, "FriHrs" numeric, "ThursHrs"
               numeric, "WedHrs" numeric, "TuesHrs" numeric, "MonHrs" numeric, "Amount" numeric, "nonschool" boolean, "StartDate" timestamp,
               "ProviderID" integer, "ProviderPayeeName" text, "ParentName" text, "Exempt" boolean, "SchoolDistrictsSite" boolean,
               "ChildCareCenter" boolean, "FamilyChildCareHome" boolean, "ContactName" text, "ParentAddress" text, "FamilyID" integer,
               "AgencyName" text, "AgencyRepImageDate" timestamp, "ScheduleID" integer, "ChildAgeExtended" text, "ChildID" integer,
               "ChildName" text, "BirthDate" timestamp, "ProgramCode" text, "ProviderAPID" text, "MailAddress1" text, "MailAgencyCSZ" text,
               "SpecialistName" text, "ProviderPhone" text, "ParentHomePhone" text, "ParentWorkPhoneExtension" text, "ParentWorkPhone" text,
               "SpecialistPhone" text, "AgencyPhone" text, "ProviderAddress1" text, "ProviderAddress2" text, "ProviderCity" text,
               "ProviderState" text, "ProviderZipCode" text, "CoPay" boolean, "Memo" text, "Image" bytea, "AgencyRepImage" text,
               "Address1" text, "AgencyCSZ" text)
LANGUAGE sql STABLE AS $$
    SELECT (SELECT g."CostCenter" FROM "tblProgram" g WHERE g."ProgramID" = (b.d1)."ProgramID"), (SELECT x."CareTime" FROM "tlkpCareTime" x
           WHERE x."CareTimeID" = 1), (SELECT x."RateType" FROM "tlkpRateType" x WHERE x."RateTypeID" = (b.d1)."RateTypeID"),
           "rptdDayHours"((b.d1)."ScheduleDetailID", (b.d1)."Hours", 1), "rptdDayHours"((b.d1)."ScheduleDetailID", (b.d1)."Hours", 7),
           "rptdDayHours"((b.d1)."ScheduleDetailID", (b.d1)."Hours", 6), "rptdDayHours"((b.d1)."ScheduleDetailID", (b.d1)."Hours", 5),
           "rptdDayHours"((b.d1)."ScheduleDetailID", (b.d1)."Hours", 4), "rptdDayHours"((b.d1)."ScheduleDetailID", (b.d1)."Hours", 3),
           "rptdDayHours"((b.d1)."ScheduleDetailID", (b.d1)."Hours", 2), (b.d1)."FullTimeRate", true, (b.n)."StartDate", (b.n)."ProviderID",
           coalesce((b.p)."PayeeName", (b.p)."ProviderName"), (b.n)."FamilyName", coalesce((b.ty)."ProviderTypeExempt", false), coalesce((b.ty)."ProviderType"
           ILIKE '%school%', false), coalesce((b.ty)."ProviderType" ILIKE '%center%', false), coalesce((b.ty)."ProviderType" ILIKE '%home%', false),
           (b.n)."FamilyName", concat_ws(' ', (b.f)."Address1", (b.f)."Address2"), (b.n)."FamilyID", (b.a)."AgencyName", (b.ci)."EntryDate", (b.n)."ScheduleID",
           date_part('year', age((b.n)."EffectiveDate", (b.n)."BirthDate"))::int || ' years ' || date_part('month', age((b.n)."EffectiveDate",
           (b.n)."BirthDate"))::int || ' months', (b.n)."ChildID", (b.n)."ChildName", (b.n)."BirthDate", (b.n)."ProgramCode", (b.p)."ProviderAPID", (b.a)."Address1",
           (b.a)."City" || ', ' || (b.a)."State" || ' ' || (b.a)."ZipCode", (b.n)."SpecialistName", (b.p)."Phone", (b.f)."PrimaryHomePhone", NULL::text,
           (b.f)."PrimaryWorkPhone", (b.n)."SpecialistPhone", (b.a)."Phone", (b.n)."ProviderAddress1", (b.n)."ProviderAddress2", (b.n)."ProviderCity",
           (b.n)."ProviderState", (b.n)."ProviderZipCode", coalesce((b.d1)."FullTimeCoPay", 0) <> 0 OR coalesce((b.d1)."PartTimeCoPay", 0) <> 0, (b.n)."Memo",
           (b.n)."Image", (b.ci)."Image", (b.a)."Address1", (b.a)."City" || ', ' || (b.a)."State" || ' ' || (b.a)."ZipCode"
    FROM "rptdCertificateBase"("criCertificateID") b
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"((b.n)."ScheduleID") d WHERE NOT d."Vacation" ORDER BY d."N" LIMIT 1) r ON true
    LEFT JOIN LATERAL (SELECT * FROM "rptdScheduleDays"((b.n)."ScheduleID") d WHERE d."Vacation" ORDER BY d."N" LIMIT 1) v ON true
    ORDER BY (b.n)."ProviderName", (b.n)."ChildName", (b.n)."ScheduleID"
$$;
