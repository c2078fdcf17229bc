-- CARE report procedures as PostgreSQL functions (report jobs J091–J120: 1099 forms, accrual, ACF-700, ADA,
-- admission agreement, setup listings, voucher summary, immunization, A/R, attendance, audit log, CalWORKs, caseload,
-- cash receipts, CCB-18, CD-9400). Named and parametered as the report controllers and report classes call them.
-- An ID criterion of 0 (or none) means every one. Some controllers send IDs as doubles (SqlDbType.BigInt goes through
-- CDbl), so those parameters are double precision. DataSource 2 reads the archived attendance, 1 the current one.

-- Setup listings.
CREATE OR REPLACE FUNCTION "srptAgency_CARENET"()
RETURNS TABLE ("AgencyID" integer, "AgencyName" text, "Address1" text, "Address2" text, "City" text, "State" text,
               "ZipCode" text, "Phone" text)
LANGUAGE sql STABLE AS $$
    SELECT a."AgencyID", a."AgencyName", a."Address1", a."Address2", a."City", a."State", a."ZipCode", a."Phone"
    FROM "tblAgency" a ORDER BY a."AgencyName"
$$;

CREATE OR REPLACE FUNCTION "srptBankAccount_CARENet"()
RETURNS TABLE ("BankAccountCode" text, "Description" text, "BankAccountNumber" text, "GeneralLedgerNumber" text,
               "NextCheckNumber" integer)
LANGUAGE sql STABLE AS $$
    SELECT b."BankAccountCode", b."Description", b."BankAccountNumber", b."GeneralLedgerNumber", b."NextCheckNumber"
    FROM "tlkpBankAccount" b ORDER BY b."BankAccountCode"
$$;

CREATE OR REPLACE FUNCTION "srptBillingCategory_CARENet"()
RETURNS TABLE ("Title" text, "Code" text, "Description" text)
LANGUAGE sql STABLE AS $$
    SELECT 'Billing Categories'::text, b."BillingCategoryCode", b."BillingCategory"
    FROM "tlkpBillingCategory" b ORDER BY b."BillingCategoryCode"
$$;

-- Each scheduled weekday of each child's schedules in [s, e] that the criteria select, with the day's attendance
-- (hours, meals, manual entry) or its absence. A day's program is the attendance's, else the schedule's.
CREATE OR REPLACE FUNCTION "rptaAttendanceDays"(s timestamp, e timestamp, div double precision, spec double precision,
    prov double precision, cls double precision, pg double precision, prog double precision, src integer DEFAULT 1)
RETURNS TABLE (d date, "ChildID" integer, "FamilyID" integer, "ProviderID" integer, "ClassroomID" integer,
               "ProgramID" integer, "ScheduleID" integer, "Hours" numeric, "Attended" boolean, "AbsenceTypeID" smallint,
               "Excused" boolean, "ManualEntry" boolean, "CareTimeID" integer)
LANGUAGE sql STABLE AS $$
    WITH att AS (
        SELECT a."ChildID", a."ProviderID", a."AttendanceDate"::date d, a."TotalHours", a."CareTimeID",
               (SELECT x."ProgramID" FROM "tblAttendanceDetail" x WHERE x."AttendanceID" = a."AttendanceID" ORDER BY x."TimeIn" LIMIT 1) "ProgramID",
               EXISTS (SELECT 1 FROM "tblAttendanceDetail" x WHERE x."AttendanceID" = a."AttendanceID" AND x."ManualEntry") "ManualEntry"
        FROM "tblAttendance" a WHERE coalesce(src, 1) <> 2
        UNION ALL
        SELECT a."ChildID", a."ProviderID", a."AttendanceDate"::date, a."TotalHours", a."CareTimeID",
               (SELECT x."ProgramID" FROM "tblAttendanceHistoryDetail" x WHERE x."AttendanceHistoryID" = a."AttendanceHistoryID" ORDER BY x."TimeIn" LIMIT 1),
               EXISTS (SELECT 1 FROM "tblAttendanceHistoryDetail" x WHERE x."AttendanceHistoryID" = a."AttendanceHistoryID" AND x."ManualEntry")
        FROM "tblAttendanceHistory" a WHERE coalesce(src, 1) <> 1)
    SELECT g::date, sc."ChildID", c."FamilyID", sc."ProviderID", sc."ClassroomID",
           coalesce(att."ProgramID", (SELECT sd."ProgramID" FROM "tblScheduleDetail" sd WHERE sd."ScheduleID" = sc."ScheduleID" ORDER BY sd."ScheduleDetailID" LIMIT 1)),
           sc."ScheduleID", coalesce(att."TotalHours", 0), att."ChildID" IS NOT NULL, ab."AbsenceTypeID",
           coalesce(ab."Excused", false), coalesce(att."ManualEntry", false), att."CareTimeID"
    FROM "tblSchedule" sc
    JOIN "tblChild" c ON c."ChildID" = sc."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    CROSS JOIN generate_series(greatest(s, sc."StartDate")::date, least(e, coalesce(sc."StopDate", e))::date, interval '1 day') g
    LEFT JOIN att ON att."ChildID" = sc."ChildID" AND att."ProviderID" = sc."ProviderID" AND att.d = g::date
    LEFT JOIN LATERAL (SELECT ca."AbsenceTypeID", t."Excused" FROM "tblChildAbsence" ca
                       LEFT JOIN "tlkpAbsenceType" t ON t."AbsenceTypeID" = ca."AbsenceTypeID"
                       WHERE ca."ChildID" = sc."ChildID" AND g::date BETWEEN ca."AbsenceStartDate"::date AND coalesce(ca."AbsenceStopDate", ca."AbsenceStartDate")::date
                       LIMIT 1) ab ON att."ChildID" IS NULL
    WHERE extract(isodow FROM g) < 6
      AND (coalesce(div, 0) = 0 OR f."DivisionID" = div)
      AND (coalesce(prov, 0) = 0 OR sc."ProviderID" = prov)
      AND (coalesce(cls, 0) = 0 OR sc."ClassroomID" = cls)
      AND (coalesce(spec, 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = spec))
$$;

-- The same days with the program criteria applied and the day's CDE category: full time plus 10.5 hours or more,
-- full time 6.5 to 10.5, three-quarter time 4 to 6.5, half time under 4 (attended days only).
CREATE OR REPLACE FUNCTION "rptaAttendanceDaysCDE"(s timestamp, e timestamp, div double precision, spec double precision,
    prov double precision, cls double precision, pg double precision, prog double precision, src integer DEFAULT 1)
RETURNS TABLE (d date, "ChildID" integer, "FamilyID" integer, "ProviderID" integer, "ClassroomID" integer,
               "ProgramID" integer, "ScheduleID" integer, "Hours" numeric, "Attended" boolean, "AbsenceTypeID" smallint,
               "Excused" boolean, "ManualEntry" boolean, "CareTimeID" integer, "FTP" integer, "FT" integer, "TQT" integer, "HT" integer)
LANGUAGE sql STABLE AS $$
    SELECT x.*, (x."Attended" AND x."Hours" >= 10.5)::int, (x."Attended" AND x."Hours" >= 6.5 AND x."Hours" < 10.5)::int,
           (x."Attended" AND x."Hours" >= 4 AND x."Hours" < 6.5)::int, (x."Attended" AND x."Hours" < 4)::int
    FROM "rptaAttendanceDays"(s, e, div, spec, prov, cls, pg, prog, src) x
    LEFT JOIN "tblProgram" p ON p."ProgramID" = x."ProgramID"
    WHERE (coalesce(prog, 0) = 0 OR x."ProgramID" = prog) AND (coalesce(pg, 0) = 0 OR p."ProgramGroupID" = pg)
$$;

-- Attendance summary: one row per child, provider and program with its day counts.
CREATE OR REPLACE FUNCTION "srptAttendanceSummary"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0,
    "criClassroomID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0)
RETURNS TABLE ("AgencyName" text, "ProviderID" integer, "ProviderName" text, "ProgramID" integer, "ProgramName" text,
               "ProgramCode" text, "SpecialNeedCode" text, "ChildName" text, "Child Name" text, "EnrolledDays" bigint,
               "Present" bigint, "ExcusedAbsences" bigint, "UnexcusedAbsences" bigint, "AttendanceDays" bigint,
               "NonEnrollmentDays" bigint, "NonReimbursedDays" bigint, "FullTimePlus" bigint, "FullTime" bigint,
               "ThreeQuarterTime" bigint, "HalfTime" bigint, "UnadjustedCDEs" numeric, "TotalDays" bigint,
               "ChildCount" bigint, "ChildCountProgram" bigint, "ChildCountProgramCode" bigint, "GrandTotalCount" bigint,
               "StartDate" timestamp, "StopDate" timestamp)
LANGUAGE sql STABLE AS $$
    WITH r AS (
        SELECT x."ProviderID", x."ProgramID", x."ChildID", count(*) enrolled, sum(x."Attended"::int) present,
               sum((NOT x."Attended" AND x."Excused")::int) excused, sum((NOT x."Attended" AND NOT x."Excused")::int) unexcused,
               sum(x."FTP") ftp, sum(x."FT") ft, sum(x."TQT") tqt, sum(x."HT") ht
        FROM "rptaAttendanceDaysCDE"("criStartDate", "criStopDate", "criDivisionID", "criSpecialistID", "criProviderID",
                                     "criClassroomID", "criProgramGroupID", "criProgramID") x
        GROUP BY x."ProviderID", x."ProgramID", x."ChildID")
    SELECT (SELECT a."AgencyName" FROM "tblAgency" a ORDER BY a."AgencyID" LIMIT 1), r."ProviderID", pr."ProviderName",
           r."ProgramID", p."ProgramName", p."ProgramCode",
           (SELECT string_agg(sn."SpecialNeedCode", ',') FROM "tlnkChildSpecialNeed" cs JOIN "tlkpSpecialNeed" sn USING ("SpecialNeedID")
            WHERE cs."ChildID" = r."ChildID" AND cs."StartDate" <= "criStopDate" AND (cs."StopDate" IS NULL OR cs."StopDate" >= "criStartDate")),
           c."LastName" || ', ' || c."FirstName", c."LastName" || ', ' || c."FirstName", r.enrolled, r.present, r.excused,
           r.unexcused, r.present + r.excused, (("criStopDate"::date - "criStartDate"::date) + 1 - r.enrolled)::bigint,
           r.unexcused, r.ftp, r.ft, r.tqt, r.ht, round(r.ftp * 1.18 + r.ft + r.tqt * 0.75 + r.ht * 0.5, 2),
           r.present + r.excused + r.unexcused,
           count(*) OVER (PARTITION BY r."ProviderID"), count(*) OVER (PARTITION BY r."ProviderID", r."ProgramID"),
           count(*) OVER (PARTITION BY r."ProviderID", p."ProgramCode"), count(*) OVER (),
           "criStartDate", "criStopDate"
    FROM r JOIN "tblChild" c ON c."ChildID" = r."ChildID" JOIN "tblProvider" pr ON pr."ProviderID" = r."ProviderID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = r."ProgramID"
    ORDER BY pr."ProviderName", p."ProgramName", c."LastName", c."FirstName"
$$;

-- ADA compliance: the summary's counts per child, grouped by provider and classroom.
CREATE OR REPLACE FUNCTION "srptADACompliance"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0,
    "criClassroomID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0)
RETURNS TABLE ("AgencyName" text, "DataSource" text, "ProviderID" integer, "ProviderName" text, "ClassroomID" integer,
               "ClassName" text, "ProgramID" integer, "ProgramName" text, "ProgramCode" text, "ChildName" text,
               "Child Name" text, "EnrolledDays" bigint, "Present" bigint, "ExcusedAbsences" bigint, "UnexcusedAbsences" bigint,
               "AttendanceDays" bigint, "NonEnrollmentDays" bigint, "NonReimbursedDays" bigint, "FullTimePlus" bigint,
               "FullTime" bigint, "ThreeQuarterTime" bigint, "HalfTime" bigint, "UnadjustedCDEs" numeric, "TotalDays" bigint,
               "ChildCount" bigint, "ChildCountClassroom" bigint, "GrandTotalCount" bigint, "StartDate" timestamp, "StopDate" timestamp)
LANGUAGE sql STABLE AS $$
    WITH r AS (
        SELECT x."ProviderID", x."ClassroomID", x."ProgramID", x."ChildID", count(*) enrolled, sum(x."Attended"::int) present,
               sum((NOT x."Attended" AND x."Excused")::int) excused, sum((NOT x."Attended" AND NOT x."Excused")::int) unexcused,
               sum(x."FTP") ftp, sum(x."FT") ft, sum(x."TQT") tqt, sum(x."HT") ht
        FROM "rptaAttendanceDaysCDE"("criStartDate", "criStopDate", "criDivisionID", "criSpecialistID", "criProviderID",
                                     "criClassroomID", "criProgramGroupID", "criProgramID") x
        GROUP BY x."ProviderID", x."ClassroomID", x."ProgramID", x."ChildID")
    SELECT (SELECT a."AgencyName" FROM "tblAgency" a ORDER BY a."AgencyID" LIMIT 1), 'Current'::text, r."ProviderID",
           pr."ProviderName", r."ClassroomID", cl."ClassName", r."ProgramID", p."ProgramName", p."ProgramCode",
           c."LastName" || ', ' || c."FirstName", c."LastName" || ', ' || c."FirstName", r.enrolled, r.present, r.excused,
           r.unexcused, r.present + r.excused, (("criStopDate"::date - "criStartDate"::date) + 1 - r.enrolled)::bigint,
           r.unexcused, r.ftp, r.ft, r.tqt, r.ht, round(r.ftp * 1.18 + r.ft + r.tqt * 0.75 + r.ht * 0.5, 2),
           r.present + r.excused + r.unexcused, count(*) OVER (PARTITION BY r."ProviderID"),
           count(*) OVER (PARTITION BY r."ProviderID", r."ClassroomID"), count(*) OVER (), "criStartDate", "criStopDate"
    FROM r JOIN "tblChild" c ON c."ChildID" = r."ChildID" JOIN "tblProvider" pr ON pr."ProviderID" = r."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = r."ClassroomID" LEFT JOIN "tblProgram" p ON p."ProgramID" = r."ProgramID"
    ORDER BY pr."ProviderName", cl."ClassName", c."LastName", c."FirstName"
$$;

-- The ADA totals by program code (ADAComplianceReport's sub-report).
CREATE OR REPLACE FUNCTION "srptADACompliance_ProgramTotals"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0,
    "criClassroomID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0)
RETURNS TABLE ("ProgramCode" text, "TotalChildren" bigint, "EnrolledDays" numeric, "Present" numeric, "ExcusedAbsences" numeric,
               "UnexcusedAbsences" numeric, "AttendanceDays" numeric, "NonEnrollmentDays" numeric, "NonReimbursedDays" numeric,
               "FullTimePlus" numeric, "FullTime" numeric, "ThreeQuarterTime" numeric, "HalfTime" numeric,
               "UnadjustedCDEs" numeric, "TotalDays" numeric)
LANGUAGE sql STABLE AS $$
    SELECT a."ProgramCode", count(DISTINCT a."Child Name"), sum(a."EnrolledDays"), sum(a."Present"), sum(a."ExcusedAbsences"),
           sum(a."UnexcusedAbsences"), sum(a."AttendanceDays"), sum(a."NonEnrollmentDays"), sum(a."NonReimbursedDays"),
           sum(a."FullTimePlus"), sum(a."FullTime"), sum(a."ThreeQuarterTime"), sum(a."HalfTime"), sum(a."UnadjustedCDEs"),
           sum(a."TotalDays")
    FROM "srptADACompliance"("criStartDate", "criStopDate", "criDivisionID", "criSpecialistID", "criProviderID",
                             "criClassroomID", "criProgramGroupID", "criProgramID") a
    GROUP BY a."ProgramCode" ORDER BY a."ProgramCode"
$$;

-- Average daily attendance per provider and program: days present over the provider's operational days (weekdays
-- of the range on which any of its children attended).
CREATE OR REPLACE FUNCTION "srptAverageDailyAttendance"("criProviderID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criClassroomID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0)
RETURNS TABLE ("ProviderName" text, "ProgramName" text, "ProgramCode" text, "OutputType" text, "StartDate" timestamp,
               "StopDate" timestamp, "OperationalDays" bigint, "TotalChildren" bigint, "EnrolledDays" bigint, "Present" bigint,
               "ExcusedAbsences" bigint, "UnexcusedAbsences" bigint, "AttendanceDays" bigint, "FullTimePlus" bigint,
               "FullTime" bigint, "ThreeQuarterTime" bigint, "HalfTime" bigint, "AverageDailyAttendance" numeric,
               "GrandTotalCount" bigint)
LANGUAGE sql STABLE AS $$
    WITH x AS (SELECT * FROM "rptaAttendanceDaysCDE"("criStartDate", "criStopDate", "criDivisionID", "criSpecialistID",
                   "criProviderID", "criClassroomID", "criProgramGroupID", "criProgramID")),
         ops AS (SELECT x."ProviderID", count(DISTINCT x.d) n FROM x WHERE x."Attended" GROUP BY x."ProviderID"),
         r AS (SELECT x."ProviderID", x."ProgramID", count(DISTINCT x."ChildID") children, count(*) enrolled,
                      sum(x."Attended"::int) present, sum((NOT x."Attended" AND x."Excused")::int) excused,
                      sum((NOT x."Attended" AND NOT x."Excused")::int) unexcused, sum(x."FTP") ftp, sum(x."FT") ft,
                      sum(x."TQT") tqt, sum(x."HT") ht
               FROM x GROUP BY x."ProviderID", x."ProgramID")
    SELECT pr."ProviderName", p."ProgramName", p."ProgramCode", 'Detail'::text, "criStartDate", "criStopDate",
           coalesce(ops.n, 0), r.children, r.enrolled, r.present, r.excused, r.unexcused, r.present + r.excused,
           r.ftp, r.ft, r.tqt, r.ht, CASE WHEN coalesce(ops.n, 0) = 0 THEN 0 ELSE round(r.present::numeric / ops.n, 2) END,
           count(*) OVER ()
    FROM r JOIN "tblProvider" pr ON pr."ProviderID" = r."ProviderID" LEFT JOIN ops ON ops."ProviderID" = r."ProviderID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = r."ProgramID"
    ORDER BY pr."ProviderName", p."ProgramName"
$$;

-- Attendance breakdown per child by provider and classroom.
CREATE OR REPLACE FUNCTION "srptAttendanceBreakdown"("criProviderID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criClassroomID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0)
RETURNS TABLE ("ProviderID" integer, "ProviderName" text, "ClassroomID" integer, "ClassName" text, "ChildName" text,
               "FirstEnrolled" timestamp, "TermDate" timestamp, "DateRange" text, "DataSource" text, "OutputType" text,
               "OperationalDays" bigint, "EnrolledDays" bigint, "Present" bigint, "ExcusedAbsences" bigint,
               "UnexcusedAbsences" bigint, "BestInterest" bigint)
LANGUAGE sql STABLE AS $$
    WITH x AS (SELECT * FROM "rptaAttendanceDaysCDE"("criStartDate", "criStopDate", "criDivisionID", "criSpecialistID",
                   "criProviderID", "criClassroomID", "criProgramGroupID", "criProgramID")),
         ops AS (SELECT x."ProviderID", count(DISTINCT x.d) n FROM x WHERE x."Attended" GROUP BY x."ProviderID")
    SELECT x."ProviderID", pr."ProviderName", x."ClassroomID", cl."ClassName", c."LastName" || ', ' || c."FirstName",
           c."FirstEnrolled", c."TermDate", to_char("criStartDate", 'MM/DD/YYYY') || ' - ' || to_char("criStopDate", 'MM/DD/YYYY'),
           'Current'::text, 'Detail'::text, coalesce(max(ops.n), 0), count(*), sum(x."Attended"::int),
           sum((NOT x."Attended" AND x."Excused")::int), sum((NOT x."Attended" AND NOT x."Excused")::int),
           sum((NOT x."Attended" AND x."AbsenceTypeID" IS NOT NULL AND x."Excused")::int)
    FROM x JOIN "tblChild" c ON c."ChildID" = x."ChildID" JOIN "tblProvider" pr ON pr."ProviderID" = x."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = x."ClassroomID" LEFT JOIN ops ON ops."ProviderID" = x."ProviderID"
    GROUP BY x."ProviderID", pr."ProviderName", x."ClassroomID", cl."ClassName", c."ChildID"
    ORDER BY pr."ProviderName", cl."ClassName", 5
$$;

-- Provider payments (the A/P ledger, current, archived or both by DataSource 1/2/3) with the provider and the
-- family's division: what the 1099 forms, accrual and voucher summaries add up.
CREATE OR REPLACE FUNCTION "rptaPayments"(src integer DEFAULT 1)
RETURNS TABLE ("LedgerID" integer, "LedgerDate" timestamp, "IssueDate" timestamp, "BatchID" integer, "VoucherID" integer,
               "ControlNumber" text, "WarrantNumber" text, "FamilyID" integer, "ChildID" integer, "ProgramID" integer,
               "ProviderID" integer, "ProviderGarnishmentID" integer, "StartDate" timestamp, "StopDate" timestamp,
               "PaymentTypeID" integer, "Units" numeric, "Total" numeric, "UserID" integer, "Void" boolean, "DivisionID" integer)
LANGUAGE sql STABLE AS $$
    SELECT l."LedgerID", l."LedgerDate", l."IssueDate", l."BatchID", l."VoucherID", l."ControlNumber", l."WarrantNumber",
           l."FamilyID", l."ChildID", l."ProgramID", l."ProviderID", l."ProviderGarnishmentID", l."StartDate", l."StopDate",
           l."PaymentTypeID", l."Units", l."Total", l."UserID", l."Void", f."DivisionID"
    FROM "tblAPLedger" l LEFT JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID" WHERE coalesce(src, 1) <> 2
    UNION ALL
    SELECT l."LedgerID", l."LedgerDate", l."IssueDate", l."BatchID", l."VoucherID", l."ControlNumber", l."WarrantNumber",
           l."FamilyID", l."ChildID", l."ProgramID", l."ProviderID", l."ProviderGarnishmentID", l."StartDate", l."StopDate",
           l."PaymentTypeID", l."Units", l."Total", l."UserID", l."Void", f."DivisionID"
    FROM "tarcAPLedger" l LEFT JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID" WHERE coalesce(src, 1) IN (2, 3)
$$;

-- 1099 forms: each provider's payments (not void) in the period, by issue date (ReportFormat 1) or service start
-- (2), at least the minimum amount, with the agency as payer and the main or mailing address (UseMainAddress 1/0).
CREATE OR REPLACE FUNCTION "srpt1099MISC"("criDivisionID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0,
    "criProviderNameStart" text DEFAULT NULL, "criProviderNameStop" text DEFAULT NULL, "criProviderTypeID" integer DEFAULT 0,
    "criExcludeGarnishments" boolean DEFAULT false, "criClassificationID" integer DEFAULT 0, "criMinPaymentAmount" numeric DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criReportFormat" smallint DEFAULT 1,
    "criDataSource" smallint DEFAULT 1, "criUseMainAddress" smallint DEFAULT 1)
RETURNS TABLE ("ProviderID" integer, "ProviderName" text, "PayeeName" text, "ProviderAPID" text, "TaxID" text,
               "ProviderStreetAddress" text, "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text,
               "ProviderTotal" numeric, "AgencyName" text, "AgencyStreetAddress" text, "AgencyCity" text, "AgencyState" text,
               "AgencyZipCode" text, "FederalIDNumber" text, "EmployerAccountNumber" text)
LANGUAGE sql STABLE AS $$
    WITH t AS (
        SELECT l."ProviderID", sum(l."Total") total
        FROM "rptaPayments"("criDataSource") l
        WHERE NOT l."Void" AND (coalesce("criDivisionID", 0) = 0 OR l."DivisionID" = "criDivisionID")
          AND (NOT coalesce("criExcludeGarnishments", false) OR l."ProviderGarnishmentID" IS NULL)
          AND CASE WHEN "criReportFormat" = 2 THEN l."StartDate" ELSE coalesce(l."IssueDate", l."LedgerDate") END
              BETWEEN coalesce("criStartDate", '-infinity') AND coalesce("criStopDate", 'infinity')
        GROUP BY l."ProviderID")
    SELECT p."ProviderID", p."ProviderName", coalesce(p."PayeeName", p."ProviderName"), p."ProviderAPID", p."TaxID",
           trim(concat_ws(' ', CASE WHEN "criUseMainAddress" = 0 AND p."MailAddress1" IS NOT NULL THEN p."MailAddress1" ELSE p."Address1" END,
                                CASE WHEN "criUseMainAddress" = 0 AND p."MailAddress1" IS NOT NULL THEN p."MailAddress2" ELSE p."Address2" END)),
           CASE WHEN "criUseMainAddress" = 0 AND p."MailAddress1" IS NOT NULL THEN p."MailCity" ELSE p."City" END,
           CASE WHEN "criUseMainAddress" = 0 AND p."MailAddress1" IS NOT NULL THEN p."MailState" ELSE p."State" END,
           CASE WHEN "criUseMainAddress" = 0 AND p."MailAddress1" IS NOT NULL THEN p."MailZipCode" ELSE p."ZipCode" END,
           t.total, a."AgencyName", trim(concat_ws(' ', a."Address1", a."Address2")), a."City", a."State", a."ZipCode",
           a."FederalIDNumber", a."EmployerAccountNumber"
    FROM t JOIN "tblProvider" p ON p."ProviderID" = t."ProviderID"
    LEFT JOIN (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    WHERE (coalesce("criProviderID", 0) = 0 OR p."ProviderID" = "criProviderID")
      AND (coalesce("criProviderTypeID", 0) = 0 OR p."ProviderTypeID" = "criProviderTypeID")
      AND (coalesce("criClassificationID", 0) = 0 OR p."ProviderClassificationID" = "criClassificationID")
      AND (coalesce("criProviderNameStart", '') = '' OR upper(p."ProviderName") >= upper("criProviderNameStart"))
      AND (coalesce("criProviderNameStop", 'zzzzzz') = 'zzzzzz' OR upper(p."ProviderName") <= upper("criProviderNameStop"))
      AND t.total >= coalesce("criMinPaymentAmount", 0)
    ORDER BY p."ProviderName"
$$;

-- The 1099 text export: one line per provider with the payer's and payee's numbers and the amount.
CREATE OR REPLACE FUNCTION "sp1099MiscExport"("criDivisionID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0,
    "criProviderNameStart" text DEFAULT NULL, "criProviderNameStop" text DEFAULT NULL, "criProviderTypeID" integer DEFAULT 0,
    "criExcludeGarnishments" boolean DEFAULT false, "criClassificationID" integer DEFAULT 0, "criMinPaymentAmount" numeric DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criReportFormat" smallint DEFAULT 1,
    "criDataSource" smallint DEFAULT 1, "criUseMainAddress" smallint DEFAULT 1)
RETURNS TABLE ("PayerFederalID" text, "PayeeTaxID" text, "PayeeName" text, "Address" text, "City" text, "State" text,
               "ZipCode" text, "Amount" numeric)
LANGUAGE sql STABLE AS $$
    SELECT m."FederalIDNumber", m."TaxID", m."PayeeName", m."ProviderStreetAddress", m."ProviderCity", m."ProviderState",
           m."ProviderZipCode", m."ProviderTotal"
    FROM "srpt1099MISC"("criDivisionID", "criProviderID", "criProviderNameStart", "criProviderNameStop", "criProviderTypeID",
        "criExcludeGarnishments", "criClassificationID", "criMinPaymentAmount", "criStartDate", "criStopDate", "criReportFormat",
        "criDataSource", "criUseMainAddress") m
$$;

-- Accrual summary per program for a service month: payments entered in the month for that month (current), for
-- earlier months (prior), and in the fiscal year to date; families, children, amount and the amount per child.
CREATE OR REPLACE FUNCTION "srptAccrualSummary"("criDivisionID" integer DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criProgramID" integer DEFAULT 0)
RETURNS TABLE ("AgencyName" text, "SortBy" integer, "ProgramID" integer, "ProgramName" text, "Description" text,
               "CurrentFamilies" bigint, "CurrentChildren" bigint, "CurrentAmount" numeric, "CurrentAverage" numeric,
               "PriorFamilies" bigint, "PriorChildren" bigint, "PriorAmount" numeric, "PriorAverage" numeric,
               "YTDFamilies" bigint, "YTDChildren" bigint, "YTDAmount" numeric, "YTDAverage" numeric,
               "ServiceMonth" text, "YearOf" integer)
LANGUAGE sql STABLE AS $$
    WITH fy AS (SELECT CASE WHEN extract(month FROM "criStartDate") >= 7 THEN make_date(extract(year FROM "criStartDate")::int, 7, 1)
                            ELSE make_date(extract(year FROM "criStartDate")::int - 1, 7, 1) END s),
         l AS (SELECT x.*, x."LedgerDate" BETWEEN "criStartDate" AND "criStopDate" AND x."StartDate" >= "criStartDate" cur,
                      x."LedgerDate" BETWEEN "criStartDate" AND "criStopDate" AND x."StartDate" < "criStartDate" pri,
                      x."LedgerDate" >= (SELECT s FROM fy) AND x."LedgerDate" <= "criStopDate" ytd
               FROM "rptaPayments"(1) x
               WHERE NOT x."Void" AND (coalesce("criDivisionID", 0) = 0 OR x."DivisionID" = "criDivisionID")
                 AND (coalesce("criProgramID", 0) = 0 OR x."ProgramID" = "criProgramID"))
    SELECT (SELECT a."AgencyName" FROM "tblAgency" a ORDER BY a."AgencyID" LIMIT 1), 1, p."ProgramID", p."ProgramName", p."ProgramName",
           count(DISTINCT l."FamilyID") FILTER (WHERE cur), count(DISTINCT l."ChildID") FILTER (WHERE cur), coalesce(sum(l."Total") FILTER (WHERE cur), 0),
           round(coalesce(sum(l."Total") FILTER (WHERE cur), 0) / nullif(count(DISTINCT l."ChildID") FILTER (WHERE cur), 0), 2),
           count(DISTINCT l."FamilyID") FILTER (WHERE pri), count(DISTINCT l."ChildID") FILTER (WHERE pri), coalesce(sum(l."Total") FILTER (WHERE pri), 0),
           round(coalesce(sum(l."Total") FILTER (WHERE pri), 0) / nullif(count(DISTINCT l."ChildID") FILTER (WHERE pri), 0), 2),
           count(DISTINCT l."FamilyID") FILTER (WHERE ytd), count(DISTINCT l."ChildID") FILTER (WHERE ytd), coalesce(sum(l."Total") FILTER (WHERE ytd), 0),
           round(coalesce(sum(l."Total") FILTER (WHERE ytd), 0) / nullif(count(DISTINCT l."ChildID") FILTER (WHERE ytd), 0), 2),
           to_char("criStartDate", 'FMMonth'), extract(year FROM "criStartDate")::int
    FROM l JOIN "tblProgram" p ON p."ProgramID" = l."ProgramID"
    GROUP BY p."ProgramID", p."ProgramName"
    HAVING bool_or(cur OR pri OR ytd)
    ORDER BY p."ProgramName"
$$;

-- ACF-700: families and children served (paid for) in the period by setting (provider type code C center, F family
-- home, G group home, H child's home; relative or not), with average monthly hours per child.
CREATE OR REPLACE FUNCTION "srptACF700"("DivisionID" integer DEFAULT 0, "StartDate" timestamp DEFAULT NULL, "StopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("AgencyName" text, "Address1" text, "AgencyCityStateZip" text, "Contact" text, "Phone" text, "Extension" text,
               "Description" text, "FamilyCount" bigint, "AvgChildCount" numeric,
               "ChildHomeRelative" bigint, "ChildHomeNonRelative" bigint, "FamilyHomeRelative" bigint, "FamilyHomeNonRelative" bigint,
               "GroupHomeRelative" bigint, "GroupHomeNonRelative" bigint, "Center" bigint, "LicensedCenter" bigint,
               "ChildHome" bigint, "FamilyHome" bigint, "GroupHome" bigint,
               "ChildHomeRelativeSum" numeric, "ChildHomeNonRelativeSum" numeric, "FamilyHomeRelativeSum" numeric,
               "FamilyHomeNonRelativeSum" numeric, "GroupHomeRelativeSum" numeric, "GroupHomeNonRelativeSum" numeric,
               "CenterSum" numeric, "LicensedCenterSum" numeric, "ChildHomeSum" numeric, "FamilyHomeSum" numeric, "GroupHomeSum" numeric,
               "CenterAvgHours" numeric, "FamilyHomeAvgHours" numeric, "GroupHomeAvgHours" numeric, "ChildHomeAvgHours" numeric)
LANGUAGE sql STABLE AS $$
    WITH l AS (SELECT x."FamilyID", x."ChildID", x."Total", upper(coalesce(t."ProviderTypeCode", '')) code, p."Relative" rel,
                      (SELECT sum(a."TotalHours") FROM "tblAttendance" a WHERE a."ChildID" = x."ChildID" AND a."ProviderID" = x."ProviderID"
                         AND a."AttendanceDate" BETWEEN x."StartDate" AND x."StopDate") hrs
               FROM "rptaPayments"(1) x JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
               LEFT JOIN "tlkpProviderType" t ON t."ProviderTypeID" = p."ProviderTypeID"
               WHERE NOT x."Void" AND x."StartDate" <= "StopDate" AND x."StopDate" >= "StartDate"
                 AND (coalesce("DivisionID", 0) = 0 OR x."DivisionID" = "DivisionID"))
    SELECT a."AgencyName", a."Address1", concat(a."City", ', ', a."State", ' ', a."ZipCode"), a."Contact", a."Phone", a."Extension",
           'Children served'::text, count(DISTINCT l."FamilyID"),
           round(count(DISTINCT l."ChildID")::numeric / nullif(count(DISTINCT l."FamilyID"), 0), 2),
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'H' AND rel), count(DISTINCT l."ChildID") FILTER (WHERE code = 'H' AND NOT rel),
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'F' AND rel), count(DISTINCT l."ChildID") FILTER (WHERE code = 'F' AND NOT rel),
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'G' AND rel), count(DISTINCT l."ChildID") FILTER (WHERE code = 'G' AND NOT rel),
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'C'), count(DISTINCT l."ChildID") FILTER (WHERE code = 'C'),
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'H'), count(DISTINCT l."ChildID") FILTER (WHERE code = 'F'),
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'G'),
           coalesce(sum(l."Total") FILTER (WHERE code = 'H' AND rel), 0), coalesce(sum(l."Total") FILTER (WHERE code = 'H' AND NOT rel), 0),
           coalesce(sum(l."Total") FILTER (WHERE code = 'F' AND rel), 0), coalesce(sum(l."Total") FILTER (WHERE code = 'F' AND NOT rel), 0),
           coalesce(sum(l."Total") FILTER (WHERE code = 'G' AND rel), 0), coalesce(sum(l."Total") FILTER (WHERE code = 'G' AND NOT rel), 0),
           coalesce(sum(l."Total") FILTER (WHERE code = 'C'), 0), coalesce(sum(l."Total") FILTER (WHERE code = 'C'), 0),
           coalesce(sum(l."Total") FILTER (WHERE code = 'H'), 0), coalesce(sum(l."Total") FILTER (WHERE code = 'F'), 0),
           coalesce(sum(l."Total") FILTER (WHERE code = 'G'), 0),
           round(avg(l.hrs) FILTER (WHERE code = 'C'), 2), round(avg(l.hrs) FILTER (WHERE code = 'F'), 2),
           round(avg(l.hrs) FILTER (WHERE code = 'G'), 2), round(avg(l.hrs) FILTER (WHERE code = 'H'), 2)
    FROM l LEFT JOIN (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    GROUP BY a."AgencyName", a."Address1", a."City", a."State", a."ZipCode", a."Contact", a."Phone", a."Extension"
$$;

-- The admission agreement of one schedule: the child, the provider and the start date.
CREATE OR REPLACE FUNCTION "srptAdmissionAgreement_Bradelor"("criScheduleID" integer DEFAULT 0)
RETURNS TABLE ("Agency" text, "ChildName" text, "BirthDate" timestamp, "ProviderName" text, "StartDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT (SELECT a."AgencyName" FROM "tblAgency" a ORDER BY a."AgencyID" LIMIT 1), c."FirstName" || ' ' || c."LastName",
           c."BirthDate", p."ProviderName", s."StartDate"
    FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID" JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    WHERE s."ScheduleID" = "criScheduleID"
$$;

-- Family fee invoices and their payments (the A/R ledger, current or archived), with the family's division.
CREATE OR REPLACE FUNCTION "rptaARLedger"(src integer DEFAULT 1)
RETURNS TABLE ("LedgerID" integer, "InvoiceID" integer, "InvoiceDate" timestamp, "FamilyID" integer, "ChildID" integer,
               "ProgramID" integer, "ProviderID" integer, "StartDate" timestamp, "StopDate" timestamp, "Total" numeric,
               "TransactionTypeID" integer, "PaymentMethodID" integer, "Description" text, "UserID" integer, "Void" boolean,
               "QueueSubmissionDate" timestamp, "PortalPayment" smallint, "DivisionID" integer)
LANGUAGE sql STABLE AS $$
    SELECT l."LedgerID", l."InvoiceID", l."InvoiceDate", l."FamilyID", l."ChildID", l."ProgramID", l."ProviderID", l."StartDate",
           l."StopDate", l."Total", l."TransactionTypeID", l."PaymentMethodID", l."Description", l."UserID", l."Void",
           l."QueueSubmissionDate", l."PortalPayment", f."DivisionID"
    FROM "tblARLedger" l JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID" WHERE coalesce(src, 1) <> 2
    UNION ALL
    SELECT l."LedgerID", l."InvoiceID", l."InvoiceDate", l."FamilyID", l."ChildID", l."ProgramID", l."ProviderID", l."StartDate",
           l."StopDate", l."Total", l."TransactionTypeID", l."PaymentMethodID", l."Description", l."UserID", l."Void", NULL, NULL, f."DivisionID"
    FROM "tarcARLedger" l JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID" WHERE coalesce(src, 1) = 2
$$;

-- A/R aging as of the stop date: each invoice's balance (its charges less its payments) in the bucket of its age.
CREATE OR REPLACE FUNCTION "srptARAging"("criDivisionID" integer DEFAULT 0, "criFamilyID" integer DEFAULT NULL,
    "criProgramGroupID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL, "criSortBySpecialist" smallint DEFAULT 0,
    "criDataSource" smallint DEFAULT 0, "criARAgingCategory" smallint DEFAULT 0, "criFamilyTermShow" smallint DEFAULT 0,
    "criFamilyTermFrom" timestamp DEFAULT NULL, "criFamilyTermTo" timestamp DEFAULT NULL, "criExcludeBalance" smallint DEFAULT 0,
    "criTANF" smallint DEFAULT 2, "criVoid" smallint DEFAULT 0, "criProviderID" integer DEFAULT NULL, "criLanguage" smallint DEFAULT 2)
RETURNS TABLE ("GroupBy" text, "GroupByProvider" text, "SpecialistName" text, "ProviderName" text, "ProgramName" text,
               "FamilyID" integer, "FamilyName" text, "PrimaryLastName" text, "PrimaryFirstName" text, "CertStartDate" timestamp,
               "CertStopDate" timestamp, "TermDate" timestamp, "InvoiceID" integer, "InvoiceDate" timestamp, "AmountOwed" numeric,
               "Current1" numeric, "Over30" numeric, "Over60" numeric, "Over90" numeric, "Void" boolean, "FamilyCount" bigint)
LANGUAGE sql STABLE AS $$
    WITH inv AS (
        SELECT l."FamilyID", l."InvoiceID", min(l."InvoiceDate") idate, sum(l."Total") owed, min(l."ProgramID") prog,
               min(l."ProviderID") prov, bool_and(l."Void") void
        FROM "rptaARLedger"(CASE WHEN "criDataSource" = 2 THEN 2 ELSE 1 END) l
        WHERE l."InvoiceDate" <= coalesce("criStopDate", 'infinity') AND (coalesce("criVoid", 0) = 1 OR NOT l."Void")
          AND (coalesce("criDivisionID", 0) = 0 OR l."DivisionID" = "criDivisionID")
        GROUP BY l."FamilyID", l."InvoiceID"
        HAVING sum(l."Total") <> 0 OR coalesce("criExcludeBalance", 0) = 0)
    SELECT CASE WHEN "criSortBySpecialist" = 1 THEN coalesce(s."LastName" || ', ' || s."FirstName", '') ELSE '' END,
           coalesce(p."ProviderName", ''), s."LastName" || ', ' || s."FirstName", p."ProviderName", pg."ProgramName",
           f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", f."PrimaryLastName", f."PrimaryFirstName",
           f."CertStartDate", f."CertStopDate", f."TermDate", inv."InvoiceID", inv.idate, inv.owed,
           CASE WHEN "criStopDate"::date - inv.idate::date <= 30 THEN inv.owed ELSE 0 END,
           CASE WHEN "criStopDate"::date - inv.idate::date BETWEEN 31 AND 60 THEN inv.owed ELSE 0 END,
           CASE WHEN "criStopDate"::date - inv.idate::date BETWEEN 61 AND 90 THEN inv.owed ELSE 0 END,
           CASE WHEN "criStopDate"::date - inv.idate::date > 90 THEN inv.owed ELSE 0 END,
           inv.void, (SELECT count(DISTINCT i."FamilyID") FROM inv i)
    FROM inv JOIN "tblFamily" f ON f."FamilyID" = inv."FamilyID"
    LEFT JOIN "tblProgram" pg ON pg."ProgramID" = inv.prog LEFT JOIN "tblProvider" p ON p."ProviderID" = inv.prov
    LEFT JOIN LATERAL (SELECT sp.* FROM "tlnkFamilySpecialist" fs JOIN "tlkpSpecialist" sp USING ("SpecialistID")
                       WHERE fs."FamilyID" = f."FamilyID" ORDER BY fs."PrimarySpecialist" DESC LIMIT 1) s ON true
    WHERE (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
      AND (coalesce("criProviderID", 0) = 0 OR inv.prov = "criProviderID")
      AND (coalesce("criProgramID", 0) = 0 OR inv.prog = "criProgramID")
      AND (coalesce("criProgramGroupID", 0) = 0 OR pg."ProgramGroupID" = "criProgramGroupID")
      AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = "criSpecialistID"))
      AND ("criFamilyTermFrom" IS NULL OR f."TermDate" >= "criFamilyTermFrom") AND ("criFamilyTermTo" IS NULL OR f."TermDate" <= "criFamilyTermTo")
      AND (coalesce("criLanguage", 2) = 2 OR f."Spanish" = ("criLanguage" = 1))
    ORDER BY 1, f."PrimaryLastName", f."PrimaryFirstName", inv.idate
$$;

-- A/R ledger transactions in the period.
CREATE OR REPLACE FUNCTION "srptARLedgerTransaction"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" integer DEFAULT 0, "criFamilyID" integer DEFAULT NULL, "criTransactionTypeID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL, "criProgramGroupID" integer DEFAULT 0, "criSortByProgram" smallint DEFAULT 0,
    "criDataSource" smallint DEFAULT 0, "criSpecialistID" integer DEFAULT 0, "criVoid" smallint DEFAULT 0,
    "criProviderID" integer DEFAULT NULL, "criPortalPayment" smallint DEFAULT 0, "criQueueSubmissionStartDate" timestamp DEFAULT NULL,
    "criQueueSubmissionStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("SortByProgram" text, "ProgramGroupID" integer, "FamilyID" integer, "FamilyName" text, "ChildID" integer,
               "ChildName" text, "InvoiceID" integer, "InvoiceDate" timestamp, "TransactionType" text, "TransactionTypeCode" text,
               "Description" text, "ProgramName" text, "ProviderName" text, "StartDate" timestamp, "StopDate" timestamp,
               "Total" numeric, "Void" boolean, "UserName" text)
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN "criSortByProgram" = 1 THEN pg."ProgramName" ELSE '' END, pg."ProgramGroupID", f."FamilyID",
           f."PrimaryLastName" || ', ' || f."PrimaryFirstName", c."ChildID", c."LastName" || ', ' || c."FirstName",
           l."InvoiceID", l."InvoiceDate", t."TransactionType", t."TransactionTypeCode", l."Description", pg."ProgramName",
           p."ProviderName", l."StartDate", l."StopDate", l."Total", l."Void", u."FirstName" || ' ' || u."LastName"
    FROM "rptaARLedger"(CASE WHEN "criDataSource" = 2 THEN 2 ELSE 1 END) l
    JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID" LEFT JOIN "tblChild" c ON c."ChildID" = l."ChildID"
    LEFT JOIN "tlkpTransactionType" t ON t."TransactionTypeID" = l."TransactionTypeID"
    LEFT JOIN "tblProgram" pg ON pg."ProgramID" = l."ProgramID" LEFT JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
    LEFT JOIN "tlkpUser" u ON u."UserID" = l."UserID"
    WHERE l."InvoiceDate" BETWEEN coalesce("criStartDate", '-infinity') AND coalesce("criStopDate", 'infinity')
      AND (coalesce("criVoid", 0) = 1 OR NOT l."Void")
      AND (coalesce("criDivisionID", 0) = 0 OR l."DivisionID" = "criDivisionID")
      AND (coalesce("criFamilyID", 0) = 0 OR l."FamilyID" = "criFamilyID")
      AND ("criTransactionTypeID" IS NULL OR l."TransactionTypeID" = "criTransactionTypeID")
      AND ("criProgramID" IS NULL OR l."ProgramID" = "criProgramID")
      AND (coalesce("criProgramGroupID", 0) = 0 OR pg."ProgramGroupID" = "criProgramGroupID")
      AND (coalesce("criProviderID", 0) = 0 OR l."ProviderID" = "criProviderID")
      AND (coalesce("criPortalPayment", 0) = 0 OR coalesce(l."PortalPayment", 0) = "criPortalPayment")
      AND ("criQueueSubmissionStartDate" IS NULL OR l."QueueSubmissionDate" >= "criQueueSubmissionStartDate")
      AND ("criQueueSubmissionStopDate" IS NULL OR l."QueueSubmissionDate" <= "criQueueSubmissionStopDate")
      AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = "criSpecialistID"))
    ORDER BY 1, f."PrimaryLastName", f."PrimaryFirstName", l."InvoiceDate", l."LedgerID"
$$;

-- The payments among those transactions per program, by payment method (the sub-report's totals).
CREATE OR REPLACE FUNCTION "srptARLedgerTransaction_TotalByPrograms"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" integer DEFAULT 0, "criFamilyID" integer DEFAULT NULL, "criTransactionTypeID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL, "criProgramGroupID" integer DEFAULT 0, "criSortByProgram" smallint DEFAULT 0,
    "criDataSource" smallint DEFAULT 0, "criSpecialistID" integer DEFAULT 0, "criVoid" smallint DEFAULT 0,
    "criProviderID" integer DEFAULT NULL, "criPortalPayment" smallint DEFAULT 0, "criQueueSubmissionStartDate" timestamp DEFAULT NULL,
    "criQueueSubmissionStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ProgramID" integer, "ProgramName" text, "Cash" numeric, "CheckAmt" numeric, "MoneyOrder" numeric,
               "CreditCard" numeric, "ACH" numeric, "Counter" bigint)
LANGUAGE sql STABLE AS $$
    SELECT l."ProgramID", min(p."ProgramName"),
           -sum(l."Total") FILTER (WHERE upper(m."PaymentMethodCode") IN ('CASH', 'CA')),
           -sum(l."Total") FILTER (WHERE upper(m."PaymentMethodCode") IN ('CHK', 'CHECK', 'CK')),
           -sum(l."Total") FILTER (WHERE upper(m."PaymentMethodCode") IN ('MO', 'MONEYORDER')),
           -sum(l."Total") FILTER (WHERE upper(m."PaymentMethodCode") IN ('CC', 'CREDIT')),
           -sum(l."Total") FILTER (WHERE upper(m."PaymentMethodCode") = 'ACH'), count(*)
    FROM "rptaARLedger"(CASE WHEN "criDataSource" = 2 THEN 2 ELSE 1 END) l
    JOIN "tlkpPaymentMethod" m ON m."PaymentMethodID" = l."PaymentMethodID" LEFT JOIN "tblProgram" p ON p."ProgramID" = l."ProgramID"
    WHERE l."InvoiceDate" BETWEEN coalesce("criStartDate", '-infinity') AND coalesce("criStopDate", 'infinity')
      AND (coalesce("criVoid", 0) = 1 OR NOT l."Void") AND (coalesce("criDivisionID", 0) = 0 OR l."DivisionID" = "criDivisionID")
      AND (coalesce("criFamilyID", 0) = 0 OR l."FamilyID" = "criFamilyID") AND ("criProgramID" IS NULL OR l."ProgramID" = "criProgramID")
      AND (coalesce("criProviderID", 0) = 0 OR l."ProviderID" = "criProviderID")
    GROUP BY l."ProgramID" ORDER BY 2
$$;
