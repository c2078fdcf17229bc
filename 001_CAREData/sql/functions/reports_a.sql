-- CARE report procedures as PostgreSQL functions (1099 forms, accrual, ACF-700, ADA,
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

-- Each scheduled day (a week day of the schedule's details, tlnkScheduleDetailDay) of each child's schedules in [s, e]
-- that the criteria select, with the day's attendance (hours, manual entry) and its absence. Attendance entry writes
-- a row for every day, absent days included: a day is attended when its row has hours and no absence is recorded.
-- A day's program is the attendance's, else the schedule's. src 0 reads working and submitted attendance alike.
CREATE OR REPLACE FUNCTION "rptaAttendanceDays"(s timestamp, e timestamp, div double precision, spec double precision,
    prov double precision, cls double precision, pg double precision, prog double precision, src integer DEFAULT 0)
RETURNS TABLE (d date, "ChildID" integer, "FamilyID" integer, "ProviderID" integer, "ClassroomID" integer,
               "ProgramID" integer, "ScheduleID" integer, "Hours" numeric, "Attended" boolean, "AbsenceTypeID" smallint,
               "Excused" boolean, "ManualEntry" boolean, "CareTimeID" integer)
LANGUAGE sql STABLE AS $$
    WITH att AS (SELECT DISTINCT ON ("ChildID", "ProviderID", d) * FROM (
        SELECT a."ChildID", a."ProviderID", a."AttendanceDate"::date d, a."TotalHours", a."CareTimeID",
               (SELECT x."ProgramID" FROM "tblAttendanceDetail" x WHERE x."AttendanceID" = a."AttendanceID" ORDER BY x."TimeIn" LIMIT 1) "ProgramID",
               EXISTS (SELECT 1 FROM "tblAttendanceDetail" x WHERE x."AttendanceID" = a."AttendanceID" AND x."ManualEntry") "ManualEntry"
        FROM "tblAttendance" a WHERE coalesce(src, 1) <> 2
        UNION ALL
        SELECT a."ChildID", a."ProviderID", a."AttendanceDate"::date, a."TotalHours", a."CareTimeID",
               (SELECT x."ProgramID" FROM "tblAttendanceHistoryDetail" x WHERE x."AttendanceHistoryID" = a."AttendanceHistoryID" ORDER BY x."TimeIn" LIMIT 1),
               EXISTS (SELECT 1 FROM "tblAttendanceHistoryDetail" x WHERE x."AttendanceHistoryID" = a."AttendanceHistoryID" AND x."ManualEntry")
        FROM "tblAttendanceHistory" a WHERE coalesce(src, 1) <> 1) a ORDER BY "ChildID", "ProviderID", d, "TotalHours" DESC NULLS LAST)
    SELECT g::date, sc."ChildID", c."FamilyID", sc."ProviderID", sc."ClassroomID",
           coalesce(att."ProgramID", (SELECT sd."ProgramID" FROM "tblScheduleDetail" sd JOIN "tlnkScheduleDetailDay" dd ON dd."ScheduleDetailID" = sd."ScheduleDetailID"
                                      WHERE sd."ScheduleID" = sc."ScheduleID" AND dd."DayID" = extract(dow FROM g) + 1 ORDER BY sd."ScheduleDetailID" LIMIT 1)),
           sc."ScheduleID", coalesce(att."TotalHours", 0), coalesce(att."TotalHours", 0) > 0 AND ab."ChildID" IS NULL, ab."AbsenceTypeID",
           coalesce(ab."Excused", false), coalesce(att."ManualEntry", false), att."CareTimeID"
    FROM "tblSchedule" sc
    JOIN "tblChild" c ON c."ChildID" = sc."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    CROSS JOIN generate_series(greatest(s, sc."StartDate")::date, least(e, coalesce(sc."StopDate", e))::date, interval '1 day') g
    LEFT JOIN att ON att."ChildID" = sc."ChildID" AND att."ProviderID" = sc."ProviderID" AND att.d = g::date
    LEFT JOIN LATERAL (SELECT ca."ChildID", ca."AbsenceTypeID", t."Excused" FROM "tblChildAbsence" ca
                       LEFT JOIN "tlkpAbsenceType" t ON t."AbsenceTypeID" = ca."AbsenceTypeID"
                       WHERE ca."ChildID" = sc."ChildID" AND g::date BETWEEN ca."AbsenceStartDate"::date AND coalesce(ca."AbsenceStopDate", ca."AbsenceStartDate")::date
                       LIMIT 1) ab ON true
    WHERE EXISTS (SELECT 1 FROM "tblScheduleDetail" sd JOIN "tlnkScheduleDetailDay" dd ON dd."ScheduleDetailID" = sd."ScheduleDetailID"
                  WHERE sd."ScheduleID" = sc."ScheduleID" AND dd."DayID" = extract(dow FROM g) + 1)
      AND (coalesce(div, 0) = 0 OR f."DivisionID" = div)
      AND (coalesce(prov, 0) = 0 OR sc."ProviderID" = prov)
      AND (coalesce(cls, 0) = 0 OR sc."ClassroomID" = cls)
      AND (coalesce(spec, 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = spec))
$$;

-- Each day's attendance of a child (every one when 0) at a provider (every one when 0) in [s, e], working
-- (tblAttendance) and submitted (tblAttendanceHistory) alike, as rptaAttendanceDays reads them: one row per child,
-- provider and day (the one with more hours), with its first time in and last time out.
CREATE OR REPLACE FUNCTION "rptaAttendance"(s timestamp, e timestamp, child double precision DEFAULT 0, prov double precision DEFAULT 0)
RETURNS TABLE ("ChildID" integer, "ProviderID" integer, "ClassroomID" integer, "AttendanceDate" timestamp, "TotalHours" numeric,
               "TimeIn" timestamp, "TimeOut" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT ON (a."ChildID", a."ProviderID", a."AttendanceDate"::date) a.* FROM (
        SELECT a."ChildID", a."ProviderID", a."ClassroomID", a."AttendanceDate", a."TotalHours",
               (SELECT min(x."TimeIn") FROM "tblAttendanceDetail" x WHERE x."AttendanceID" = a."AttendanceID"),
               (SELECT max(x."TimeOut") FROM "tblAttendanceDetail" x WHERE x."AttendanceID" = a."AttendanceID")
        FROM "tblAttendance" a
        WHERE a."AttendanceDate" BETWEEN s AND e AND (coalesce(child, 0) = 0 OR a."ChildID" = child) AND (coalesce(prov, 0) = 0 OR a."ProviderID" = prov)
        UNION ALL
        SELECT a."ChildID", a."ProviderID", a."ClassroomID", a."AttendanceDate", a."TotalHours",
               (SELECT min(x."TimeIn") FROM "tblAttendanceHistoryDetail" x WHERE x."AttendanceHistoryID" = a."AttendanceHistoryID"),
               (SELECT max(x."TimeOut") FROM "tblAttendanceHistoryDetail" x WHERE x."AttendanceHistoryID" = a."AttendanceHistoryID")
        FROM "tblAttendanceHistory" a
        WHERE a."AttendanceDate" BETWEEN s AND e AND (coalesce(child, 0) = 0 OR a."ChildID" = child) AND (coalesce(prov, 0) = 0 OR a."ProviderID" = prov)) a
    ORDER BY a."ChildID", a."ProviderID", a."AttendanceDate"::date, a."TotalHours" DESC NULLS LAST
$$;

-- The same days with the program criteria applied and the day's CDE category: full time plus 10.5 hours or more,
-- full time 6.5 to 10.5, three-quarter time 4 to 6.5, half time under 4 (attended days only).
CREATE OR REPLACE FUNCTION "rptaAttendanceDaysCDE"(s timestamp, e timestamp, div double precision, spec double precision,
    prov double precision, cls double precision, pg double precision, prog double precision, src integer DEFAULT 0)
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
    ORDER BY 1, pr."ProviderName", 3, cl."ClassName", 5, 9, 8, 7, c."LastName", c."FirstName"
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
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criReportFormat" integer DEFAULT 1,
    "criDataSource" integer DEFAULT 1, "criUseMainAddress" integer DEFAULT 1)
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
    ORDER BY 3, p."ProviderName", p."ProviderID"
$$;

-- The 1099 text export: one line per provider with the payer's and payee's numbers and the amount.
CREATE OR REPLACE FUNCTION "sp1099MiscExport"("criDivisionID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0,
    "criProviderNameStart" text DEFAULT NULL, "criProviderNameStop" text DEFAULT NULL, "criProviderTypeID" integer DEFAULT 0,
    "criExcludeGarnishments" boolean DEFAULT false, "criClassificationID" integer DEFAULT 0, "criMinPaymentAmount" numeric DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criReportFormat" integer DEFAULT 1,
    "criDataSource" integer DEFAULT 1, "criUseMainAddress" integer DEFAULT 1)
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
-- home, G group home, H child's home; relative or not), with average monthly hours per child (working and submitted
-- attendance). The *Sum columns are the totals of row 2b: the children of each setting, not the amounts paid.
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
                      (SELECT sum(a."TotalHours") FROM "rptaAttendance"(x."StartDate", x."StopDate", x."ChildID", x."ProviderID") a) hrs
               FROM "rptaPayments"(1) x JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
               LEFT JOIN "tlkpProviderType" t ON t."ProviderTypeID" = p."ProviderTypeID"
               WHERE NOT x."Void" AND x."StartDate" <= "srptACF700"."StopDate" AND x."StopDate" >= "srptACF700"."StartDate"
                 AND (coalesce("srptACF700"."DivisionID", 0) = 0 OR x."DivisionID" = "srptACF700"."DivisionID"))
    SELECT a."AgencyName", a."Address1", concat(a."City", ', ', a."State", ' ', a."ZipCode"), a."Contact", a."Phone", a."Extension",
           'Children served'::text, count(DISTINCT l."FamilyID"),
           round(count(DISTINCT l."ChildID")::numeric / nullif(count(DISTINCT l."FamilyID"), 0), 2),
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'H' AND rel), count(DISTINCT l."ChildID") FILTER (WHERE code = 'H' AND NOT rel),
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'F' AND rel), count(DISTINCT l."ChildID") FILTER (WHERE code = 'F' AND NOT rel),
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'G' AND rel), count(DISTINCT l."ChildID") FILTER (WHERE code = 'G' AND NOT rel),
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'C'), count(DISTINCT l."ChildID") FILTER (WHERE code = 'C'),
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'H'), count(DISTINCT l."ChildID") FILTER (WHERE code = 'F'),
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'G'),
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'H' AND rel)::numeric, count(DISTINCT l."ChildID") FILTER (WHERE code = 'H' AND NOT rel)::numeric,
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'F' AND rel)::numeric, count(DISTINCT l."ChildID") FILTER (WHERE code = 'F' AND NOT rel)::numeric,
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'G' AND rel)::numeric, count(DISTINCT l."ChildID") FILTER (WHERE code = 'G' AND NOT rel)::numeric,
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'C')::numeric, count(DISTINCT l."ChildID") FILTER (WHERE code = 'C')::numeric,
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'H')::numeric, count(DISTINCT l."ChildID") FILTER (WHERE code = 'F')::numeric,
           count(DISTINCT l."ChildID") FILTER (WHERE code = 'G')::numeric,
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
    "criStopDate" timestamp DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL, "criSortBySpecialist" integer DEFAULT 0,
    "criDataSource" integer DEFAULT 0, "criARAgingCategory" integer DEFAULT 0, "criFamilyTermShow" integer DEFAULT 0,
    "criFamilyTermFrom" timestamp DEFAULT NULL, "criFamilyTermTo" timestamp DEFAULT NULL, "criExcludeBalance" integer DEFAULT 0,
    "criTANF" integer DEFAULT 2, "criVoid" integer DEFAULT 0, "criProviderID" integer DEFAULT NULL, "criLanguage" integer DEFAULT 2)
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
           inv.void, dense_rank() OVER (ORDER BY f."FamilyID") + dense_rank() OVER (ORDER BY f."FamilyID" DESC) - 1 -- the families of the rows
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
      AND (coalesce("criLanguage", 2) = 2 OR coalesce((SELECT lower(lg."NativeLanguage") = 'spanish' FROM "tlkpNativeLanguage" lg
           WHERE lg."NativeLanguageID" = f."DocumentLanguageID"), false) = ("criLanguage" = 1))
    ORDER BY 2, 1, f."PrimaryLastName", f."PrimaryFirstName", f."FamilyID", inv.idate
$$;

-- A/R ledger transactions in the period.
CREATE OR REPLACE FUNCTION "srptARLedgerTransaction"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" integer DEFAULT 0, "criFamilyID" integer DEFAULT NULL, "criTransactionTypeID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL, "criProgramGroupID" integer DEFAULT 0, "criSortByProgram" integer DEFAULT 0,
    "criDataSource" integer DEFAULT 0, "criSpecialistID" integer DEFAULT 0, "criVoid" integer DEFAULT 0,
    "criProviderID" integer DEFAULT NULL, "criPortalPayment" integer DEFAULT 0, "criQueueSubmissionStartDate" timestamp DEFAULT NULL,
    "criQueueSubmissionStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("SortByProgram" integer, "ProgramGroupID" integer, "FamilyID" integer, "FamilyName" text, "ChildID" integer,
               "ChildName" text, "InvoiceID" integer, "InvoiceDate" timestamp, "TransactionType" text, "TransactionTypeCode" text,
               "Description" text, "ProgramName" text, "ProviderName" text, "StartDate" timestamp, "StopDate" timestamp,
               "Total" numeric, "Void" boolean, "UserName" text)
LANGUAGE sql STABLE AS $$
    SELECT coalesce("criSortByProgram", 0), pg."ProgramGroupID", f."FamilyID",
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
    ORDER BY 2, 4, 3, CASE WHEN "criSortByProgram" = 1 THEN pg."ProgramName" ELSE p."ProviderName" END, l."InvoiceDate", l."LedgerID"
$$;

-- The payments among those transactions per program, by payment method (the sub-report's totals).
CREATE OR REPLACE FUNCTION "srptARLedgerTransaction_TotalByPrograms"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" integer DEFAULT 0, "criFamilyID" integer DEFAULT NULL, "criTransactionTypeID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL, "criProgramGroupID" integer DEFAULT 0, "criSortByProgram" integer DEFAULT 0,
    "criDataSource" integer DEFAULT 0, "criSpecialistID" integer DEFAULT 0, "criVoid" integer DEFAULT 0,
    "criProviderID" integer DEFAULT NULL, "criPortalPayment" integer DEFAULT 0, "criQueueSubmissionStartDate" timestamp DEFAULT NULL,
    "criQueueSubmissionStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ProgramID" integer, "ProgramName" text, "Cash" numeric, "CheckAmt" numeric, "MoneyOrder" numeric,
               "CreditCard" numeric, "ACH" numeric, "Counter" bigint)
LANGUAGE sql STABLE AS $$
    SELECT l."ProgramID", min(p."ProgramName"),
           coalesce(-sum(l."Total") FILTER (WHERE upper(m."PaymentMethodCode") IN ('CASH', 'CA')), 0),
           coalesce(-sum(l."Total") FILTER (WHERE upper(m."PaymentMethodCode") IN ('CHK', 'CHECK', 'CK')), 0),
           coalesce(-sum(l."Total") FILTER (WHERE upper(m."PaymentMethodCode") IN ('MO', 'MONEYORDER')), 0),
           coalesce(-sum(l."Total") FILTER (WHERE upper(m."PaymentMethodCode") IN ('CC', 'CREDIT')), 0),
           coalesce(-sum(l."Total") FILTER (WHERE upper(m."PaymentMethodCode") = 'ACH'), 0), count(*)
    FROM "rptaARLedger"(CASE WHEN "criDataSource" = 2 THEN 2 ELSE 1 END) l
    JOIN "tlkpPaymentMethod" m ON m."PaymentMethodID" = l."PaymentMethodID" LEFT JOIN "tblProgram" p ON p."ProgramID" = l."ProgramID"
    WHERE l."InvoiceDate" BETWEEN coalesce("criStartDate", '-infinity') AND coalesce("criStopDate", 'infinity')
      AND (coalesce("criVoid", 0) = 1 OR NOT l."Void") AND (coalesce("criDivisionID", 0) = 0 OR l."DivisionID" = "criDivisionID")
      AND (coalesce("criFamilyID", 0) = 0 OR l."FamilyID" = "criFamilyID") AND ("criProgramID" IS NULL OR l."ProgramID" = "criProgramID")
      AND (coalesce("criProviderID", 0) = 0 OR l."ProviderID" = "criProviderID")
    GROUP BY l."ProgramID" ORDER BY 2
$$;

-- Attendance against enrollment: each scheduled day of the children selected with scheduled and actual hours,
-- the variance, the day's absence and CDE category, and the special need adjustment factors.
CREATE OR REPLACE FUNCTION "srptAttendanceEnrollment"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" integer DEFAULT 0, "criFamilyID" integer DEFAULT 0, "criChildID" integer DEFAULT 0,
    "criChildAgeFrom" numeric DEFAULT 0, "criChildAgeTo" numeric DEFAULT 0, "criSpecialNeedID" integer DEFAULT 0,
    "criAbsenceTypeID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0, "criClassroomID" integer DEFAULT 0,
    "criProgramGroupID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0, "criDisplayAdjFactors" integer DEFAULT 0,
    "criGroupByProgram" boolean DEFAULT false)
RETURNS TABLE ("AgencyName" text, "ProviderID" integer, "ProviderName" text, "ClassroomID" integer, "Classroom" text,
               "ProgramID" integer, "ProgramName" text, "ProgramNameGroup" text, "GroupDesignation" text, "ChildID" integer,
               "ChildName" text, "SpecialNeeds" text, "AttendanceDate" timestamp, "ScheduledHours" numeric, "ActualHours" numeric,
               "DailyVariance" numeric, "AbsenceType" text, "FullTimePlus" integer, "FullTime" integer, "ThreeQuarterTime" integer,
               "HalfTime" integer, "FullTimePlusAdjustmentFactor" numeric, "FullTimeAdjustmentFactor" numeric,
               "ThreeQuarterTimeAdjustmentFactor" numeric, "HalfTimeAdjustmentFactor" numeric,
               "TotalFullTimePlus" bigint, "TotalFullTime" bigint, "TotalThreeQuarterTime" bigint, "TotalHalfTime" bigint,
               "FullTimePlusAdjustmentFactorTotal" numeric, "FullTimeAdjustmentFactorTotal" numeric,
               "ThreeQuarterTimeAdjustmentFactorTotal" numeric, "HalfTimeAdjustmentFactorTotal" numeric,
               "StartDate" timestamp, "StopDate" timestamp)
LANGUAGE sql STABLE AS $$
    WITH x AS (
        SELECT x.*, c."LastName" || ', ' || c."FirstName" cname, c."BirthDate",
               (SELECT sd."Hours" FROM "tblScheduleDetail" sd WHERE sd."ScheduleID" = x."ScheduleID" ORDER BY sd."ScheduleDetailID" LIMIT 1) sched,
               (SELECT max(sn."AdjustmentFactor") FROM "tlnkChildSpecialNeed" cs JOIN "tlkpSpecialNeed" sn USING ("SpecialNeedID")
                WHERE cs."ChildID" = x."ChildID" AND x.d BETWEEN cs."StartDate" AND coalesce(cs."StopDate", x.d)) adj,
               (SELECT string_agg(sn."SpecialNeedCode", ',') FROM "tlnkChildSpecialNeed" cs JOIN "tlkpSpecialNeed" sn USING ("SpecialNeedID")
                WHERE cs."ChildID" = x."ChildID") needs
        FROM "rptaAttendanceDaysCDE"("criStartDate", "criStopDate", "criDivisionID", 0, "criProviderID", "criClassroomID",
                                     "criProgramGroupID", "criProgramID") x
        JOIN "tblChild" c ON c."ChildID" = x."ChildID"
        WHERE (coalesce("criFamilyID", 0) = 0 OR x."FamilyID" = "criFamilyID") AND (coalesce("criChildID", 0) = 0 OR x."ChildID" = "criChildID")
          AND (coalesce("criAbsenceTypeID", 0) = 0 OR x."AbsenceTypeID" = "criAbsenceTypeID")
          AND (coalesce("criChildAgeFrom", 0) = 0 OR extract(year FROM age("criStartDate", c."BirthDate")) >= "criChildAgeFrom")
          AND (coalesce("criChildAgeTo", 0) = 0 OR extract(year FROM age("criStartDate", c."BirthDate")) <= "criChildAgeTo")
          AND (coalesce("criSpecialNeedID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkChildSpecialNeed" cs WHERE cs."ChildID" = x."ChildID" AND cs."SpecialNeedID" = "criSpecialNeedID")))
    SELECT (SELECT a."AgencyName" FROM "tblAgency" a ORDER BY a."AgencyID" LIMIT 1), x."ProviderID", pr."ProviderName", x."ClassroomID",
           cl."ClassName", x."ProgramID", p."ProgramName", CASE WHEN "criGroupByProgram" THEN p."ProgramName" ELSE '' END,
           CASE WHEN "criGroupByProgram" THEN p."ProgramName" ELSE cl."ClassName" END, x."ChildID", x.cname, x.needs, x.d::timestamp,
           coalesce(x.sched, 0), x."Hours", x."Hours" - coalesce(x.sched, 0), t."AbsenceType", x."FTP", x."FT", x."TQT", x."HT",
           x."FTP" * coalesce(x.adj, 1), x."FT" * coalesce(x.adj, 1), x."TQT" * coalesce(x.adj, 1), x."HT" * coalesce(x.adj, 1),
           sum(x."FTP") OVER w, sum(x."FT") OVER w, sum(x."TQT") OVER w, sum(x."HT") OVER w,
           sum(x."FTP" * coalesce(x.adj, 1)) OVER w, sum(x."FT" * coalesce(x.adj, 1)) OVER w,
           sum(x."TQT" * coalesce(x.adj, 1)) OVER w, sum(x."HT" * coalesce(x.adj, 1)) OVER w, "criStartDate", "criStopDate"
    FROM x JOIN "tblProvider" pr ON pr."ProviderID" = x."ProviderID" LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = x."ClassroomID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = x."ProgramID" LEFT JOIN "tlkpAbsenceType" t ON t."AbsenceTypeID" = x."AbsenceTypeID"
    WINDOW w AS (PARTITION BY x."ChildID", x."ProviderID")
    ORDER BY 8, x."ProgramID", pr."ProviderName", x."ProviderID", 5, x."ClassroomID", x.cname, 9, x."ChildID", x.d
$$;

-- Attendance exceptions: attended days of the children selected whose hours, weekly hours, variance from the
-- schedule, days attended in the period or manual entries fall in the ranges given.
CREATE OR REPLACE FUNCTION "srptAttendanceException"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" integer DEFAULT 0, "criSpecialistID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0,
    "criProgramGroupID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0, "criClassroomID" integer DEFAULT 0,
    "criProviderTypeID" integer DEFAULT 0, "criDailyHoursFrom" numeric DEFAULT NULL, "criDailyHoursTo" numeric DEFAULT NULL,
    "criWeeklyHoursFrom" numeric DEFAULT NULL, "criWeeklyHoursTo" numeric DEFAULT NULL, "criDailyVarianceFrom" numeric DEFAULT NULL,
    "criDailyVarianceTo" numeric DEFAULT NULL, "criAttendanceDaysFrom" numeric DEFAULT NULL, "criAttendanceDaysTo" numeric DEFAULT NULL,
    "criManualEntriesFrom" numeric DEFAULT NULL, "criManualEntriesTo" numeric DEFAULT NULL)
RETURNS TABLE ("Division" text, "ProviderID" integer, "Provider" text, "ProviderName" text, "SpecialistLastName" text,
               "SpecialistFirstName" text, "FamilyID" integer, "FamilyFirstName" text, "FamilyLastName" text, "ChildID" integer,
               "ChildFirstName" text, "ChildLastName" text, "AttendanceDate" timestamp, "ScheduledHours" numeric,
               "ReportedHours" numeric, "DailyVariance" numeric, "ManualEntry" boolean, "PaymentType" text,
               "ScheduleProgramName" text, "AttendanceProgramName" text)
LANGUAGE sql STABLE AS $$
    WITH x AS (
        SELECT x.*, (SELECT sd."Hours" FROM "tblScheduleDetail" sd WHERE sd."ScheduleID" = x."ScheduleID" ORDER BY sd."ScheduleDetailID" LIMIT 1) sched,
               (SELECT sd."ProgramID" FROM "tblScheduleDetail" sd WHERE sd."ScheduleID" = x."ScheduleID" ORDER BY sd."ScheduleDetailID" LIMIT 1) sprog,
               (SELECT sd."PaymentTypeID" FROM "tblScheduleDetail" sd WHERE sd."ScheduleID" = x."ScheduleID" ORDER BY sd."ScheduleDetailID" LIMIT 1) ptype,
               sum(x."Hours") OVER (PARTITION BY x."ChildID", x."ProviderID", date_trunc('week', x.d)) weekly,
               sum(x."Attended"::int) OVER (PARTITION BY x."ChildID", x."ProviderID") days,
               sum(x."ManualEntry"::int) OVER (PARTITION BY x."ChildID", x."ProviderID") manual
        FROM "rptaAttendanceDaysCDE"("criStartDate", "criStopDate", "criDivisionID", "criSpecialistID", "criProviderID",
                                     "criClassroomID", "criProgramGroupID", "criProgramID") x)
    SELECT dv."Division", x."ProviderID", pr."ProviderName", pr."ProviderName", sp."LastName", sp."FirstName", f."FamilyID",
           f."PrimaryFirstName", f."PrimaryLastName", c."ChildID", c."FirstName", c."LastName", x.d::timestamp, coalesce(x.sched, 0),
           x."Hours", x."Hours" - coalesce(x.sched, 0), x."ManualEntry", pt."PaymentType", sp2."ProgramName", ap."ProgramName"
    FROM x JOIN "tblChild" c ON c."ChildID" = x."ChildID" JOIN "tblFamily" f ON f."FamilyID" = x."FamilyID"
    JOIN "tblProvider" pr ON pr."ProviderID" = x."ProviderID" LEFT JOIN "tlkpDivision" dv ON dv."DivisionID" = f."DivisionID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = x.ptype LEFT JOIN "tblProgram" sp2 ON sp2."ProgramID" = x.sprog
    LEFT JOIN "tblProgram" ap ON ap."ProgramID" = x."ProgramID"
    LEFT JOIN LATERAL (SELECT s.* FROM "tlnkFamilySpecialist" fs JOIN "tlkpSpecialist" s USING ("SpecialistID")
                       WHERE fs."FamilyID" = f."FamilyID" ORDER BY fs."PrimarySpecialist" DESC LIMIT 1) sp ON true
    WHERE x."Attended" AND (coalesce("criProviderTypeID", 0) = 0 OR pr."ProviderTypeID" = "criProviderTypeID")
      AND x."Hours" BETWEEN coalesce("criDailyHoursFrom", 0) AND coalesce("criDailyHoursTo", 24)
      AND x.weekly BETWEEN coalesce("criWeeklyHoursFrom", 0) AND coalesce("criWeeklyHoursTo", 168)
      AND x."Hours" - coalesce(x.sched, 0) BETWEEN coalesce("criDailyVarianceFrom", -24) AND coalesce("criDailyVarianceTo", 24)
      AND x.days BETWEEN coalesce("criAttendanceDaysFrom", 0) AND coalesce("criAttendanceDaysTo", 366)
      AND x.manual BETWEEN coalesce("criManualEntriesFrom", 0) AND coalesce("criManualEntriesTo", 366)
    ORDER BY 5, 6, pr."ProviderName", x."ProviderID", c."LastName", c."FirstName", x.d
$$;

-- One child's attendance at a provider: each day's times in and out (current and archived attendance).
CREATE OR REPLACE FUNCTION "srptAttendanceHistory"("criChildID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criAttendanceID" integer DEFAULT 0)
RETURNS TABLE ("ChildID" integer, "ChildName" text, "ProviderID" integer, "ProviderName" text, "ProviderType" text,
               "AttendanceDate" timestamp, "AttendanceDay" text, "TimeIn" timestamp, "TimeOut" timestamp, "Hours" numeric,
               "TotalHours" numeric, "ProgramCode" text, "ClassName" text, "Breakfast" boolean, "Lunch" boolean, "Snack" boolean,
               "Dinner" boolean, "AbsenceTypeID" smallint, "CareTimeID" integer, "StartDate" timestamp, "StopDate" timestamp)
LANGUAGE sql STABLE AS $$
    WITH a AS (
        SELECT a."ChildID", a."ProviderID", a."AttendanceDate", a."TotalHours", a."CareTimeID", a."Breakfast", a."Lunch", a."Snack",
               a."Dinner", d."TimeIn", d."TimeOut", d."Hours", d."ProgramID", coalesce(d."ClassroomID", a."ClassroomID") cls
        FROM "tblAttendance" a LEFT JOIN "tblAttendanceDetail" d ON d."AttendanceID" = a."AttendanceID"
        WHERE coalesce("criAttendanceID", 0) = 0 OR a."AttendanceID" = "criAttendanceID"
        UNION ALL
        SELECT a."ChildID", a."ProviderID", a."AttendanceDate", a."TotalHours", a."CareTimeID", a."Breakfast", a."Lunch", a."Snack",
               a."Dinner", d."TimeIn", d."TimeOut", d."Hours", d."ProgramID", coalesce(d."ClassroomID", a."ClassroomID")
        FROM "tblAttendanceHistory" a LEFT JOIN "tblAttendanceHistoryDetail" d ON d."AttendanceHistoryID" = a."AttendanceHistoryID"
        WHERE coalesce("criAttendanceID", 0) = 0)
    SELECT c."ChildID", c."LastName" || ', ' || c."FirstName", p."ProviderID", p."ProviderName", t."ProviderType", a."AttendanceDate",
           to_char(a."AttendanceDate", 'FMDay'), a."TimeIn", a."TimeOut", a."Hours", a."TotalHours", pg."ProgramCode", cl."ClassName",
           a."Breakfast", a."Lunch", a."Snack", a."Dinner",
           (SELECT ca."AbsenceTypeID" FROM "tblChildAbsence" ca WHERE ca."ChildID" = a."ChildID" AND a."AttendanceDate" BETWEEN ca."AbsenceStartDate" AND ca."AbsenceStopDate" LIMIT 1),
           a."CareTimeID", "criStartDate", "criStopDate"
    FROM a JOIN "tblChild" c ON c."ChildID" = a."ChildID" JOIN "tblProvider" p ON p."ProviderID" = a."ProviderID"
    LEFT JOIN "tlkpProviderType" t ON t."ProviderTypeID" = p."ProviderTypeID" LEFT JOIN "tblProgram" pg ON pg."ProgramID" = a."ProgramID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = a.cls
    WHERE (coalesce("criChildID", 0) = 0 OR a."ChildID" = "criChildID") AND (coalesce("criProviderID", 0) = 0 OR a."ProviderID" = "criProviderID")
      AND a."AttendanceDate" BETWEEN coalesce("criStartDate", '-infinity') AND coalesce("criStopDate", 'infinity')
    ORDER BY 2, a."AttendanceDate", p."ProviderName", a."TimeIn"
$$;

-- The attendance calendar that payment entry shows: each day of the period with the child's times or absence, and
-- the week's, evening/weekend and month's hours (working and submitted attendance, as the attendance history reads it).
CREATE OR REPLACE FUNCTION "srptAttendanceHistory_PPEntry"("criChildID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS TABLE ("ChildID" integer, "ChildName" text, "ProviderID" integer, "ProviderName" text, "MonthYear" text, "WeekNum" integer,
               "CalendarDate" timestamp, "AttendanceDay" text, "TimeStr" text, "AbsenceType" text, "RegTotals" numeric,
               "EveningWeekendTotals" numeric, "Totals" numeric, "EveningWeekendPercent" numeric, "A" integer, "CalcGrandTotal" numeric)
LANGUAGE sql STABLE AS $$
    WITH a AS (
        SELECT a."AttendanceDate"::date d, a."TotalHours", x."TimeIn", x."TimeOut", row_number() OVER (PARTITION BY a."AttendanceID" ORDER BY x."TimeIn") n
        FROM "tblAttendance" a LEFT JOIN "tblAttendanceDetail" x ON x."AttendanceID" = a."AttendanceID"
        WHERE a."ChildID" = "criChildID" AND a."ProviderID" = "criProviderID"
        UNION ALL
        SELECT a."AttendanceDate"::date, a."TotalHours", x."TimeIn", x."TimeOut", row_number() OVER (PARTITION BY a."AttendanceHistoryID" ORDER BY x."TimeIn")
        FROM "tblAttendanceHistory" a LEFT JOIN "tblAttendanceHistoryDetail" x ON x."AttendanceHistoryID" = a."AttendanceHistoryID"
        WHERE a."ChildID" = "criChildID" AND a."ProviderID" = "criProviderID"),
    d AS (
        SELECT g::date d, (SELECT sum(a."TotalHours") FROM a WHERE a.d = g::date AND a.n = 1) hrs,
               (SELECT string_agg(to_char(a."TimeIn", 'HH12:MI AM') || '-' || to_char(a."TimeOut", 'HH12:MI AM'), ' ' ORDER BY a."TimeIn")
                FROM a WHERE a.d = g::date) times,
               (SELECT t."AbsenceType" FROM "tblChildAbsence" ca JOIN "tlkpAbsenceType" t USING ("AbsenceTypeID")
                WHERE ca."ChildID" = "criChildID" AND g::date BETWEEN ca."AbsenceStartDate"::date AND ca."AbsenceStopDate"::date LIMIT 1) absence
        FROM generate_series("criStartDate", "criStopDate", interval '1 day') g)
    SELECT c."ChildID", c."LastName" || ', ' || c."FirstName", p."ProviderID", p."ProviderName", to_char(d.d, 'FMMonth YYYY'),
           extract(week FROM d.d)::int, d.d::timestamp, to_char(d.d, 'Dy'), d.times, d.absence,
           CASE WHEN extract(isodow FROM d.d) < 6 THEN coalesce(d.hrs, 0) ELSE 0 END,
           CASE WHEN extract(isodow FROM d.d) >= 6 THEN coalesce(d.hrs, 0) ELSE 0 END, coalesce(d.hrs, 0),
           round(100 * sum(CASE WHEN extract(isodow FROM d.d) >= 6 THEN coalesce(d.hrs, 0) ELSE 0 END) OVER () / nullif(sum(coalesce(d.hrs, 0)) OVER (), 0), 2),
           (d.hrs IS NOT NULL)::int, sum(coalesce(d.hrs, 0)) OVER ()
    FROM d CROSS JOIN "tblChild" c CROSS JOIN "tblProvider" p
    WHERE c."ChildID" = "criChildID" AND p."ProviderID" = "criProviderID"
    ORDER BY d.d
$$;

-- The payments already made to the provider for the child in the period (the payment entry calendar's sub-report).
CREATE OR REPLACE FUNCTION "srptAttendanceHistory_PPEntry_Calculation"("criChildID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS TABLE ("StartDate" timestamp, "StopDate" timestamp, "PaymentType" text, "RateType" text, "CareTime" text, "PayWho" text,
               "Rate" numeric, "Units" numeric, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT l."StartDate", l."StopDate", pt."PaymentType", rt."RateType", ct."CareTime",
           CASE WHEN l."PayFamily" = 1 THEN 'Family' ELSE 'Provider' END, l."Rate", l."Units", l."Total"
    FROM "tblAPLedger" l LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = l."PaymentTypeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = l."RateTypeID" LEFT JOIN "tlkpCareTime" ct ON ct."CareTimeID" = l."CareTimeID"
    WHERE l."ChildID" = "criChildID" AND l."ProviderID" = "criProviderID" AND NOT l."Void"
      AND l."StartDate" <= coalesce("criStopDate", 'infinity') AND l."StopDate" >= coalesce("criStartDate", '-infinity')
    ORDER BY l."StartDate", l."LedgerID"
$$;

-- Attended hours per month of the families or children selected, grouped by SortGroupBy (1 family, 2 child,
-- 3 provider, else program), with the average per attended day.
CREATE OR REPLACE FUNCTION "srptAttendanceHoursByMonth_CARENET"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criScheduleTypeID" integer DEFAULT 0, "criSortGroupBy" integer DEFAULT NULL, "criDivisionID" integer DEFAULT 0,
    "criFamilyID" integer DEFAULT 0, "criChildID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0, "criClassroomID" integer DEFAULT 0,
    "criProgramGroupID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0)
RETURNS TABLE ("SortGroupBy" integer, "SortGroup1" text, "SortGroup2" text, "FamilyID" integer, "ChildID" integer,
               "MonthYear" text, "TotalHours" numeric, "AverageHours" numeric)
LANGUAGE sql STABLE AS $$
    SELECT coalesce("criSortGroupBy", 1),
           CASE coalesce("criSortGroupBy", 1) WHEN 1 THEN f."PrimaryLastName" || ', ' || f."PrimaryFirstName" WHEN 2 THEN c."LastName" || ', ' || c."FirstName"
                WHEN 3 THEN pr."ProviderName" ELSE p."ProgramName" END,
           c."LastName" || ', ' || c."FirstName", x."FamilyID", x."ChildID", to_char(date_trunc('month', x.d), 'MM/YYYY'),
           sum(x."Hours"), round(sum(x."Hours") / nullif(sum(x."Attended"::int), 0), 2)
    FROM "rptaAttendanceDaysCDE"("criStartDate", "criStopDate", "criDivisionID", 0, "criProviderID", "criClassroomID",
                                 "criProgramGroupID", "criProgramID") x
    JOIN "tblChild" c ON c."ChildID" = x."ChildID" JOIN "tblFamily" f ON f."FamilyID" = x."FamilyID"
    JOIN "tblProvider" pr ON pr."ProviderID" = x."ProviderID" LEFT JOIN "tblProgram" p ON p."ProgramID" = x."ProgramID"
    WHERE (coalesce("criFamilyID", 0) = 0 OR x."FamilyID" = "criFamilyID") AND (coalesce("criChildID", 0) = 0 OR x."ChildID" = "criChildID")
    GROUP BY 1, 2, 3, x."FamilyID", x."ChildID", date_trunc('month', x.d)
    HAVING sum(x."Attended"::int) > 0
    ORDER BY 2, 3, x."FamilyID", x."ChildID", date_trunc('month', x.d)
$$;

-- Attendance sheets by batch (control number): each sheet with its child, the family's specialist and the status
-- group of its program (else its latest status).
CREATE OR REPLACE FUNCTION "srptTimeSheetBatch"("criTimeSheetControlNumber" integer DEFAULT 0, "criDivision" integer DEFAULT 0,
    "criUserID" integer DEFAULT 0, "criStartRangeDate" timestamp DEFAULT NULL, "criEndRangeDate" timestamp DEFAULT NULL)
RETURNS TABLE ("BatchNumber" integer, "BatchCreated" timestamp, "BatchCreatedByUser" text, "TimeSheetID" integer, "ChildID" integer,
               "ChildName" text, "SpecialistName" text, "MonthOfService" text, "TimeSheetStatusGroup" text)
LANGUAGE sql STABLE AS $$
    SELECT t."ControlNumber", t."DateCreated", u."FirstName" || ' ' || u."LastName", t."TimeSheetID", c."ChildID",
           c."LastName" || ', ' || c."FirstName", sp."LastName" || ', ' || sp."FirstName", to_char(t."StartDate", 'FMMonth YYYY'),
           coalesce((SELECT g."TimeSheetStatusGroup" FROM "tlnkTimeSheetStatusGroupProgram" gp JOIN "tlkpTimeSheetStatusGroup" g USING ("TimeSheetStatusGroupID")
                     WHERE gp."ProgramID" = t."ProgramID" LIMIT 1),
                    (SELECT s."TimeSheetStatus" FROM "tlnkTimeSheetTimeSheetStatus" ts JOIN "tlkpTimeSheetStatus" s USING ("TimeSheetStatusID")
                     WHERE ts."TimeSheetID" = t."TimeSheetID" ORDER BY ts."StatusDate" DESC LIMIT 1))
    FROM "tblTimeSheet" t JOIN "tblChild" c ON c."ChildID" = t."ChildID" JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    LEFT JOIN "tlkpUser" u ON u."UserID" = t."UserID"
    LEFT JOIN LATERAL (SELECT s.* FROM "tlnkFamilySpecialist" fs JOIN "tlkpSpecialist" s USING ("SpecialistID")
                       WHERE fs."FamilyID" = f."FamilyID" ORDER BY fs."PrimarySpecialist" DESC LIMIT 1) sp ON true
    WHERE (coalesce("criTimeSheetControlNumber", 0) = 0 OR t."ControlNumber" = "criTimeSheetControlNumber")
      AND (coalesce("criDivision", 0) = 0 OR f."DivisionID" = "criDivision") AND (coalesce("criUserID", 0) = 0 OR t."UserID" = "criUserID")
      AND t."DateCreated"::date BETWEEN coalesce("criStartRangeDate", '-infinity')::date AND coalesce("criEndRangeDate", 'infinity')::date
    ORDER BY t."ControlNumber", c."LastName", c."FirstName", c."ChildID"
$$;

-- Attendance sheets and their statuses (each status entry, or only each sheet's latest with CurrentStatus); status
-- lists are comma-separated IDs to keep (IDList) or to leave out (IsNotList).
CREATE OR REPLACE FUNCTION "srptTimeSheetStatus_CAREnet"("criDivisionID" integer DEFAULT 0, "criFamilyID" integer DEFAULT 0,
    "criChildID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0, "criSpecialistID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0,
    "criProviderAPID" text DEFAULT NULL, "criProviderSpecialistID" integer DEFAULT 0, "criTimeSheetStatusIDList" text DEFAULT NULL,
    "criTimeSheetStatusIDIsNotList" text DEFAULT NULL, "criPaymentTechnicianIDs" text DEFAULT NULL, "criTimeSheetIDStart" integer DEFAULT 0,
    "criTimeSheetIDStop" integer DEFAULT 0, "criStatusUserID" integer DEFAULT 0, "criSortBy" integer DEFAULT 0,
    "criStatusStartDate" timestamp DEFAULT NULL, "criStatusStopDate" timestamp DEFAULT NULL, "criServiceStartDate" timestamp DEFAULT NULL,
    "criServiceStopDate" timestamp DEFAULT NULL, "criCurrentStatus" boolean DEFAULT false)
RETURNS TABLE ("SortBy" text, "TimeSheetID" integer, "ScheduleID" integer, "ChildID" integer, "LastName" text, "FirstName" text,
               "FamilyID" integer, "PrimaryFirstName" text, "PrimaryLastName" text, "ProviderID" integer, "ProviderName" text,
               "ProgramName" text, "StartDate" timestamp, "StopDate" timestamp, "DateCreated" timestamp, "UserFirstName" text,
               "UserLastName" text, "TimeSheetStatusID" integer, "TimeSheetStatus" text, "StatusDate" timestamp,
               "StatusUserFirstName" text, "StatusUserLastName" text, "PaymentTechName" text, "PaymentNotes" text, "FamilyNotes" text)
LANGUAGE sql STABLE AS $$
    SELECT CASE "criSortBy" WHEN 2 THEN c."LastName" || ', ' || c."FirstName" WHEN 3 THEN s."TimeSheetStatus" ELSE p."ProviderName" END,
           t."TimeSheetID", t."ScheduleID", c."ChildID", c."LastName", c."FirstName", f."FamilyID", f."PrimaryFirstName", f."PrimaryLastName",
           p."ProviderID", p."ProviderName", pg."ProgramName", t."StartDate", t."StopDate", t."DateCreated", u."FirstName", u."LastName",
           s."TimeSheetStatusID", s."TimeSheetStatus", ts."StatusDate", su."FirstName", su."LastName", pu."FirstName" || ' ' || pu."LastName",
           sc."PaymentTechnicianNotes", sc."ProviderPaymentNotes"
    FROM "tblTimeSheet" t JOIN "tblChild" c ON c."ChildID" = t."ChildID" JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = t."ProviderID" LEFT JOIN "tblProgram" pg ON pg."ProgramID" = t."ProgramID"
    LEFT JOIN "tblSchedule" sc ON sc."ScheduleID" = t."ScheduleID" LEFT JOIN "tlkpUser" u ON u."UserID" = t."UserID"
    JOIN "tlnkTimeSheetTimeSheetStatus" ts ON ts."TimeSheetID" = t."TimeSheetID"
    JOIN "tlkpTimeSheetStatus" s ON s."TimeSheetStatusID" = ts."TimeSheetStatusID"
    LEFT JOIN "tlkpUser" su ON su."UserID" = ts."EntryUserID" LEFT JOIN "tlkpSpecialist" pu ON pu."SpecialistID" = p."PaymentTechnician"
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
      AND (coalesce("criChildID", 0) = 0 OR c."ChildID" = "criChildID") AND (coalesce("criProgramID", 0) = 0 OR t."ProgramID" = "criProgramID")
      AND (coalesce("criProviderID", 0) = 0 OR p."ProviderID" = "criProviderID") AND (coalesce("criProviderAPID", '') = '' OR p."ProviderAPID" = "criProviderAPID")
      AND (coalesce("criProviderSpecialistID", 0) = 0 OR p."ProviderSpecialistID" = "criProviderSpecialistID")
      AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = "criSpecialistID"))
      AND (coalesce("criTimeSheetStatusIDList", '') = '' OR s."TimeSheetStatusID"::text = ANY (string_to_array(replace("criTimeSheetStatusIDList", ' ', ''), ',')))
      AND (coalesce("criTimeSheetStatusIDIsNotList", '') = '' OR NOT s."TimeSheetStatusID"::text = ANY (string_to_array(replace("criTimeSheetStatusIDIsNotList", ' ', ''), ',')))
      AND (coalesce("criPaymentTechnicianIDs", '') = '' OR p."PaymentTechnician"::text = ANY (string_to_array(replace("criPaymentTechnicianIDs", ' ', ''), ',')))
      AND (coalesce("criTimeSheetIDStart", 0) = 0 OR t."TimeSheetID" >= "criTimeSheetIDStart") AND (coalesce("criTimeSheetIDStop", 0) = 0 OR t."TimeSheetID" <= "criTimeSheetIDStop")
      AND (coalesce("criStatusUserID", 0) = 0 OR ts."EntryUserID" = "criStatusUserID")
      AND ts."StatusDate" BETWEEN coalesce("criStatusStartDate", '-infinity') AND coalesce("criStatusStopDate", 'infinity')
      AND t."StartDate" <= coalesce("criServiceStopDate", 'infinity') AND t."StopDate" >= coalesce("criServiceStartDate", '-infinity')
      AND (NOT coalesce("criCurrentStatus", false) OR ts."TimeSheetTimeSheetStatusID" = (SELECT x."TimeSheetTimeSheetStatusID" FROM "tlnkTimeSheetTimeSheetStatus" x
                WHERE x."TimeSheetID" = t."TimeSheetID" ORDER BY x."StatusDate" DESC, x."TimeSheetTimeSheetStatusID" DESC LIMIT 1))
    ORDER BY 1, p."ProviderName", p."ProviderID", c."LastName", c."FirstName", c."ChildID", t."StopDate", t."DateCreated", pg."ProgramName", t."TimeSheetID", ts."StatusDate"
$$;

-- The same status entries counted by status (the sub-report).
CREATE OR REPLACE FUNCTION "srptTimeSheetStatus_TotalByStatus_CAREnet"("criDivisionID" integer DEFAULT 0, "criFamilyID" integer DEFAULT 0,
    "criChildID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0, "criSpecialistID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0,
    "criProviderAPID" text DEFAULT NULL, "criProviderSpecialistID" integer DEFAULT 0, "criTimeSheetStatusIDList" text DEFAULT NULL,
    "criTimeSheetStatusIDIsNotList" text DEFAULT NULL, "criPaymentTechnicianIDs" text DEFAULT NULL, "criTimeSheetIDStart" integer DEFAULT 0,
    "criTimeSheetIDStop" integer DEFAULT 0, "criStatusUserID" integer DEFAULT 0, "criSortBy" integer DEFAULT 0,
    "criStatusStartDate" timestamp DEFAULT NULL, "criStatusStopDate" timestamp DEFAULT NULL, "criServiceStartDate" timestamp DEFAULT NULL,
    "criServiceStopDate" timestamp DEFAULT NULL, "criCurrentStatus" boolean DEFAULT false)
RETURNS TABLE ("TimesheetStatus" text, "Total" bigint)
LANGUAGE sql STABLE AS $$
    SELECT x."TimeSheetStatus", count(*)
    FROM "srptTimeSheetStatus_CAREnet"("criDivisionID", "criFamilyID", "criChildID", "criProgramID", "criSpecialistID", "criProviderID",
        "criProviderAPID", "criProviderSpecialistID", "criTimeSheetStatusIDList", "criTimeSheetStatusIDIsNotList", "criPaymentTechnicianIDs",
        "criTimeSheetIDStart", "criTimeSheetIDStop", "criStatusUserID", "criSortBy", "criStatusStartDate", "criStatusStopDate",
        "criServiceStartDate", "criServiceStopDate", "criCurrentStatus") x
    GROUP BY x."TimeSheetStatus" ORDER BY 1
$$;

-- The audit log entries in the period that the criteria select (the user's division with UserDivisionID). An entry of no
-- item (ID 0) has an empty item, which the layout's "Total Items" counts as it counts each item listed.
CREATE OR REPLACE FUNCTION "srptAuditLog"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criAuditLogCategoryID" integer DEFAULT NULL, "criAuditLogItemID" integer DEFAULT NULL, "criAuditLogActionID" integer DEFAULT NULL,
    "criUserID" integer DEFAULT NULL, "criUserDivisionID" integer DEFAULT 0, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criScheduleID" integer DEFAULT NULL)
RETURNS TABLE ("AuditLogDate" timestamp, "UserID" integer, "FirstName" text, "LastName" text, "AuditLogCategory" text,
               "AuditLogItem" text, "AuditLogAction" text, "ID" integer, "Name" text, "AuditLogDetail" text)
LANGUAGE sql STABLE AS $$
    SELECT l."AuditLogDate", l."UserID", u."FirstName", u."LastName", c."AuditLogCategory", coalesce(i."AuditLogItem", ''), a."AuditLogAction",
           coalesce(l."ChildID", l."FamilyID", l."ProviderID", l."ScheduleID"),
           coalesce(nullif(concat_ws(' ', l."ChildFirstName", l."ChildLastName"), ''), nullif(concat_ws(' ', l."FamilyFirstName", l."FamilyLastName"), ''), l."ProviderName"),
           l."AuditLogDetail"
    FROM "tblAuditLog" l LEFT JOIN "tlkpUser" u ON u."UserID" = l."UserID"
    LEFT JOIN "tlkpAuditLogItem" i ON i."AuditLogItemID" = l."AuditLogItemID" LEFT JOIN "tlkpAuditLogCategory" c ON c."AuditLogCategoryID" = i."AuditLogCategoryID"
    LEFT JOIN "tlkpAuditLogAction" a ON a."AuditLogActionID" = l."AuditLogActionID"
    WHERE l."AuditLogDate" >= coalesce("criStartDate", '-infinity') AND l."AuditLogDate" < coalesce("criStopDate" + interval '1 day', 'infinity')
      AND ("criAuditLogCategoryID" IS NULL OR i."AuditLogCategoryID" = "criAuditLogCategoryID")
      AND ("criAuditLogItemID" IS NULL OR l."AuditLogItemID" = "criAuditLogItemID") AND ("criAuditLogActionID" IS NULL OR l."AuditLogActionID" = "criAuditLogActionID")
      AND ("criUserID" IS NULL OR l."UserID" = "criUserID") AND (coalesce("criUserDivisionID", 0) = 0 OR u."DivisionID" = "criUserDivisionID")
      AND (coalesce("criFamilyID", 0) = 0 OR l."FamilyID" = "criFamilyID") AND (coalesce("criChildID", 0) = 0 OR l."ChildID" = "criChildID")
      AND (coalesce("criProviderID", 0) = 0 OR l."ProviderID" = "criProviderID") AND (coalesce("criScheduleID", 0) = 0 OR l."ScheduleID" = "criScheduleID")
    ORDER BY l."AuditLogDate", l."AuditLogID"
$$;

-- Families whose CalWORKs stage (1–3 stop dates, 4 cash aid term date, 5 ineligibility date) expires in the month;
-- TerminationStatus 0 active families, 1 terminated ones (as of the effective date), 2 both.
CREATE OR REPLACE FUNCTION "srptCalWORKsExpiration"("criDivisionID" integer DEFAULT 0, "criSpecialistID" integer DEFAULT 0,
    "criCalWORKsStageID" integer DEFAULT 0, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criTerminationStatus" integer DEFAULT 2, "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "FamilyName" text, "StageExpirationDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT x."FamilyID", x.name, x.exp
    FROM (SELECT f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName" name, f."TermDate", f."DivisionID",
                 CASE "criCalWORKsStageID" WHEN 1 THEN f."Stage1Stop" WHEN 2 THEN f."Stage2Stop" WHEN 3 THEN f."Stage3Stop"
                      WHEN 4 THEN f."CashAidTermDate" WHEN 5 THEN f."IneligibilityDate" END exp
          FROM "tblFamily" f) x
    WHERE x.exp BETWEEN "criStartDate" AND "criStopDate" AND (coalesce("criDivisionID", 0) = 0 OR x."DivisionID" = "criDivisionID")
      AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = x."FamilyID" AND fs."SpecialistID" = "criSpecialistID"))
      AND (coalesce("criTerminationStatus", 2) = 2
           OR ("criTerminationStatus" = 1) = (x."TermDate" IS NOT NULL AND x."TermDate" <= coalesce("criEffectiveDate", now())))
    ORDER BY x.exp, x.name
$$;

-- Cash receipts not yet posted (the receipt register): each receipt applied to an invoice (the amount applied, which
-- its row holds inverted), by family (SortBy 0, 1) or program (2), of the user (0: all).
CREATE OR REPLACE FUNCTION "srptCashReceiptRegister"("criDivisionID" double precision DEFAULT 0, "criUserID" double precision DEFAULT 0,
    "criSortBy" double precision DEFAULT 0)
RETURNS TABLE ("FamilyID" integer, "PrimaryFirstName" text, "PrimaryLastName" text, "TransactionDate" timestamp, "TransactionType" text,
               "PaymentMethod" text, "InvoiceID" integer, "Description" text, "AppliedAmount" numeric, "ReferenceNo" text,
               "ProgramCode" text, "ProgramName" text, "UserName" text)
LANGUAGE sql STABLE AS $$
    SELECT f."FamilyID", f."PrimaryFirstName", f."PrimaryLastName", r."TransactionDate", t."TransactionType", m."PaymentMethod",
           r."InvoiceID", r."Description", -r."AppliedAmount", r."ReferenceNo", p."ProgramCode", p."ProgramName", u."FirstName" || ' ' || u."LastName"
    FROM "tblCashReceiptResult" r JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID"
    LEFT JOIN "tlkpTransactionType" t ON t."TransactionTypeID" = r."TransactionTypeID" LEFT JOIN "tlkpPaymentMethod" m ON m."PaymentMethodID" = r."PaymentMethodID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = r."ProgramID" LEFT JOIN "tlkpUser" u ON u."UserID" = r."UserID"
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criUserID", 0) = 0 OR r."UserID" = "criUserID")
    ORDER BY CASE WHEN "criSortBy" = 2 THEN p."ProgramName" ELSE f."PrimaryLastName" END, f."PrimaryLastName", f."PrimaryFirstName", f."FamilyID", r."TransactionDate"
$$;

-- The receipts that cannot post: applied to no invoice of the family, or more than the payment.
CREATE OR REPLACE FUNCTION "srptCashReceiptRegisterExceptions"("criDivisionID" double precision DEFAULT 0, "criUserID" double precision DEFAULT 0)
RETURNS TABLE ("FamilyID" integer, "PrimaryFirstName" text, "PrimaryLastName" text, "TransactionDate" timestamp, "TransactionType" text,
               "PaymentMethod" text, "InvoiceID" integer, "Description" text, "AppliedAmount" numeric, "ReferenceNo" text,
               "ProgramCode" text, "ProgramName" text, "UserName" text)
LANGUAGE sql STABLE AS $$
    SELECT x.* FROM "srptCashReceiptRegister"("criDivisionID", "criUserID", 0) x
    JOIN "tblCashReceiptResult" r ON r."FamilyID" = x."FamilyID" AND r."InvoiceID" = x."InvoiceID" AND r."TransactionDate" = x."TransactionDate"
    WHERE -r."AppliedAmount" > r."PaymentAmount"
       OR NOT EXISTS (SELECT 1 FROM "tblARLedger" l WHERE l."InvoiceID" = r."InvoiceID" AND l."FamilyID" = r."FamilyID")
$$;

-- The receipt register as receipts to the families: each receipt with the family's and the agency's addresses.
CREATE OR REPLACE FUNCTION "srptCashReceiptRegister_MimeNo"("criDivisionID" double precision DEFAULT 0, "criUserID" double precision DEFAULT 0)
RETURNS TABLE ("CashReceiptID" integer, "FamilyID" integer, "PrimaryFirstName" text, "PrimaryLastName" text, "FamilyAddress" text,
               "FamilyCity" text, "FamilyState" text, "FamilyZip" text, "TransactionDate" timestamp, "TransactionAmount" numeric,
               "AppliedAmount" numeric, "ReferenceNo" text, "InvoiceInfo" text, "UserName" text, "AgencyName" text, "AgencyAddress" text,
               "AgencyCity" text, "AgencyState" text, "AgencyZip" text, "AgencyPhone" text)
LANGUAGE sql STABLE AS $$
    SELECT r."CashReceiptID", f."FamilyID", f."PrimaryFirstName", f."PrimaryLastName", f."Address1", f."City", f."State", f."ZipCode",
           r."TransactionDate", r."PaymentAmount", -r."AppliedAmount", r."ReferenceNo", 'Invoice ' || r."InvoiceID" || ' ' || coalesce(r."Description", ''),
           u."FirstName" || ' ' || u."LastName", a."AgencyName", a."Address1", a."City", a."State", a."ZipCode", a."Phone"
    FROM "tblCashReceiptResult" r JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID" LEFT JOIN "tlkpUser" u ON u."UserID" = r."UserID"
    LEFT JOIN (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criUserID", 0) = 0 OR r."UserID" = "criUserID")
    ORDER BY f."PrimaryLastName", f."PrimaryFirstName", r."TransactionDate"
$$;

-- Caseload: the children with a schedule that the criteria select, grouped by GroupBy (ReportFormat 1 specialist,
-- 2 provider, 3 program, else zip code group), with the family's certification and the child's age and program, and
-- the families and children counted in the report and in the group.
DROP FUNCTION IF EXISTS "srptCaseload"(integer, integer, integer, integer, integer, integer, numeric, numeric, timestamp, timestamp, timestamp,
    timestamp, timestamp, timestamp, timestamp, timestamp, boolean, timestamp, timestamp, timestamp, timestamp, timestamp, timestamp, integer, integer,
    integer, integer);
CREATE OR REPLACE FUNCTION "srptCaseload"("criDivisionID" integer DEFAULT 0, "criSpecialistID" integer DEFAULT 0,
    "criProviderID" integer DEFAULT 0, "criClassroomID" integer DEFAULT 0, "criProgramGroupID" integer DEFAULT 0,
    "criProgramID" integer DEFAULT 0, "criChildAgeFrom" numeric DEFAULT 0, "criChildAgeTo" numeric DEFAULT 0,
    "criScheduleStartDateFrom" timestamp DEFAULT NULL, "criScheduleStartDateTo" timestamp DEFAULT NULL,
    "criScheduleStopDateFrom" timestamp DEFAULT NULL, "criScheduleStopDateTo" timestamp DEFAULT NULL,
    "criCertStartDateFrom" timestamp DEFAULT NULL, "criCertStartDateTo" timestamp DEFAULT NULL,
    "criCertStopDateFrom" timestamp DEFAULT NULL, "criCertStopDateTo" timestamp DEFAULT NULL, "criTerminatedChildren" boolean DEFAULT false,
    "criEffectiveDateFrom" timestamp DEFAULT NULL, "criEffectiveDateTo" timestamp DEFAULT NULL,
    "criProgramEffectiveDateFrom" timestamp DEFAULT NULL, "criProgramEffectiveDateTo" timestamp DEFAULT NULL,
    "criEnrollmentStopDateFrom" timestamp DEFAULT NULL, "criEnrollmentStopDateTo" timestamp DEFAULT NULL,
    "criReportFormat" integer DEFAULT 0, "criVariable" integer DEFAULT 2, "CriShowPrimarySpecialist" integer DEFAULT 1,
    "criZipCodeGroupID" integer DEFAULT 0)
RETURNS TABLE ("GroupID" integer, "GroupLabel" text, "GroupName" text, "FamilyID" integer, "FamilyName" text, "PrimaryHomePhone" text,
               "SpecialistName" text, "CertStartDate" timestamp, "CertStopDate" timestamp, "ChildID" integer, "ChildName" text,
               "BirthDate" timestamp, "ChildAge" numeric, "ScheduleID" integer, "ProviderName" text, "ScheduleStartDate" timestamp,
               "ScheduleStopDate" timestamp, "ProgramName" text, "ProgramFrom" timestamp, "ProgramTo" timestamp, "ProgramToDay" integer,
               "ProgramFromYear" integer, "ProgramFromMonth" integer, "ProgramFromDay" integer, "ProgramToYear" integer, "ProgramToMonth" integer,
               "FamilyCount" bigint, "ChildCount" bigint, "ChildGroupCount" bigint, "RecordCountTotal" bigint, "FamilyGroupCount" bigint,
               "Cri_DivisionName" text, "Cri_SpecialistName" text, "Cri_ProviderName" text, "Cri_ClassroomName" text, "Cri_ProgramName" text,
               "Cri_ProgramGroupName" text, "Cri_ReportFormatName" text, "Cri_ChildAgeFrom" numeric, "Cri_ChildAgeTo" numeric,
               "Cri_ScheduleStartDateFrom" timestamp, "Cri_ScheduleStartDateTo" timestamp, "Cri_ScheduleStopDateFrom" timestamp,
               "Cri_ScheduleStopDateTo" timestamp, "Cri_CertStartDateFrom" timestamp, "Cri_CertStartDateTo" timestamp,
               "Cri_CertStopDateFrom" timestamp, "Cri_CertStopDateTo" timestamp, "Cri_EffectiveDateFrom" timestamp, "Cri_EffectiveDateTo" timestamp,
               "Cri_EnrollmentStopDateFrom" timestamp, "Cri_EnrollmentStopDateTo" timestamp, "Cri_TerminatedChildren" boolean, "Cri_Variable" integer)
LANGUAGE sql STABLE AS $$
    WITH r AS (
        SELECT s.*, c."FirstName", c."LastName", c."BirthDate", c."TermDate" cterm, f."FamilyID" fid, f."PrimaryLastName", f."PrimaryFirstName",
               f."PrimaryHomePhone", f."CertStartDate", f."CertStopDate", f."ZipCode", p."ProviderName", cp."ProgramID" prog, pg."ProgramName",
               pg."ProgramGroupID", cp."StartDate" pfrom, cp."StopDate" pto, sp."SpecialistID" spid, sp."LastName" || ', ' || sp."FirstName" spname,
               extract(year FROM age(coalesce("criEffectiveDateFrom", now()::timestamp), c."BirthDate")) age
        FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID" JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
        LEFT JOIN LATERAL (SELECT * FROM "tlnkChildProgram" x WHERE x."ChildID" = c."ChildID" ORDER BY x."StartDate" DESC LIMIT 1) cp ON true
        LEFT JOIN "tblProgram" pg ON pg."ProgramID" = cp."ProgramID"
        LEFT JOIN LATERAL (SELECT t.* FROM "tlnkFamilySpecialist" fs JOIN "tlkpSpecialist" t USING ("SpecialistID")
                           WHERE fs."FamilyID" = f."FamilyID" AND (coalesce("CriShowPrimarySpecialist", 1) = 0 OR fs."PrimarySpecialist")
                           ORDER BY fs."PrimarySpecialist" DESC LIMIT 1) sp ON true
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
          AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID") AND (coalesce("criProgramID", 0) = 0 OR cp."ProgramID" = "criProgramID")
          AND (coalesce("criProgramGroupID", 0) = 0 OR pg."ProgramGroupID" = "criProgramGroupID")
          AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = "criSpecialistID"))
          AND (coalesce("criZipCodeGroupID", 0) = 0 OR f."ZipCode" IN (SELECT z."ZipCode" FROM "tlnkZipCodeGroupZip" z WHERE z."ZipCodeGroupID" = "criZipCodeGroupID"))
          AND (coalesce("criTerminatedChildren", false) OR c."TermDate" IS NULL)
          AND ("criScheduleStartDateFrom" IS NULL OR s."StartDate" >= "criScheduleStartDateFrom") AND ("criScheduleStartDateTo" IS NULL OR s."StartDate" <= "criScheduleStartDateTo")
          AND ("criScheduleStopDateFrom" IS NULL OR s."StopDate" >= "criScheduleStopDateFrom") AND ("criScheduleStopDateTo" IS NULL OR s."StopDate" <= "criScheduleStopDateTo")
          AND ("criCertStartDateFrom" IS NULL OR f."CertStartDate" >= "criCertStartDateFrom") AND ("criCertStartDateTo" IS NULL OR f."CertStartDate" <= "criCertStartDateTo")
          AND ("criCertStopDateFrom" IS NULL OR f."CertStopDate" >= "criCertStopDateFrom") AND ("criCertStopDateTo" IS NULL OR f."CertStopDate" <= "criCertStopDateTo")
          AND ("criEffectiveDateTo" IS NULL OR s."StartDate" <= "criEffectiveDateTo") AND ("criEffectiveDateFrom" IS NULL OR coalesce(s."StopDate", 'infinity') >= "criEffectiveDateFrom")
          AND ("criProgramEffectiveDateTo" IS NULL OR cp."StartDate" <= "criProgramEffectiveDateTo")
          AND ("criProgramEffectiveDateFrom" IS NULL OR coalesce(cp."StopDate", 'infinity') >= "criProgramEffectiveDateFrom")
          AND ("criEnrollmentStopDateFrom" IS NULL OR c."TermDate" >= "criEnrollmentStopDateFrom") AND ("criEnrollmentStopDateTo" IS NULL OR c."TermDate" <= "criEnrollmentStopDateTo")
          AND (coalesce("criVariable", 2) = 2 OR EXISTS (SELECT 1 FROM "tblScheduleDetail" sd WHERE sd."ScheduleID" = s."ScheduleID" AND sd."Variable" = ("criVariable" = 1)))),
    g AS (SELECT r.*, CASE "criReportFormat" WHEN 1 THEN r.spid WHEN 2 THEN r."ProviderID" WHEN 3 THEN r.prog ELSE 0 END gid,
                 CASE "criReportFormat" WHEN 1 THEN 'Specialist' WHEN 2 THEN 'Provider' WHEN 3 THEN 'Program' ELSE '' END glabel,
                 CASE "criReportFormat" WHEN 1 THEN r.spname WHEN 2 THEN r."ProviderName" WHEN 3 THEN r."ProgramName" ELSE '' END gname
          FROM r WHERE (coalesce("criChildAgeFrom", 0) = 0 OR r.age >= "criChildAgeFrom") AND (coalesce("criChildAgeTo", 0) = 0 OR r.age <= "criChildAgeTo"))
    SELECT g.gid, g.glabel, g.gname, g.fid, g."PrimaryLastName" || ', ' || g."PrimaryFirstName", g."PrimaryHomePhone", g.spname, g."CertStartDate",
           g."CertStopDate", g."ChildID", g."LastName" || ', ' || g."FirstName", g."BirthDate", g.age, g."ScheduleID", g."ProviderName", g."StartDate",
           g."StopDate", g."ProgramName", g.pfrom, g.pto, extract(day FROM g.pto)::int, extract(year FROM g.pfrom)::int, extract(month FROM g.pfrom)::int,
           extract(day FROM g.pfrom)::int, extract(year FROM g.pto)::int, extract(month FROM g.pto)::int,
           (SELECT count(DISTINCT x.fid) FROM g x), (SELECT count(DISTINCT x."ChildID") FROM g x),
           (SELECT count(DISTINCT x."ChildID") FROM g x WHERE x.gid IS NOT DISTINCT FROM g.gid), count(*) OVER (),
           (SELECT count(DISTINCT x.fid) FROM g x WHERE x.gid IS NOT DISTINCT FROM g.gid),
           (SELECT d."Division" FROM "tlkpDivision" d WHERE d."DivisionID" = "criDivisionID"),
           (SELECT t."LastName" || ', ' || t."FirstName" FROM "tlkpSpecialist" t WHERE t."SpecialistID" = "criSpecialistID"),
           (SELECT p."ProviderName" FROM "tblProvider" p WHERE p."ProviderID" = "criProviderID"),
           (SELECT c."ClassName" FROM "tblClassroom" c WHERE c."ClassroomID" = "criClassroomID"),
           (SELECT p."ProgramName" FROM "tblProgram" p WHERE p."ProgramID" = "criProgramID"),
           (SELECT p."ProgramGroup" FROM "tlkpProgramGroup" p WHERE p."ProgramGroupID" = "criProgramGroupID"), g.glabel,
           "criChildAgeFrom", "criChildAgeTo", "criScheduleStartDateFrom", "criScheduleStartDateTo", "criScheduleStopDateFrom", "criScheduleStopDateTo",
           "criCertStartDateFrom", "criCertStartDateTo", "criCertStopDateFrom", "criCertStopDateTo", "criEffectiveDateFrom", "criEffectiveDateTo",
           "criEnrollmentStopDateFrom", "criEnrollmentStopDateTo", "criTerminatedChildren", "criVariable"
    FROM g ORDER BY g.gname, g."PrimaryLastName", g."PrimaryFirstName", g."LastName", g."FirstName"
$$;

-- A family's CalWORKs stage in a month from its stage dates: 3, 2, else CAPP (0).
CREATE OR REPLACE FUNCTION "rptaCalWORKsStage"(f "tblFamily", m timestamp) RETURNS integer
LANGUAGE sql IMMUTABLE AS $$
    SELECT CASE WHEN f."Stage3Date" <= m + interval '1 month' - interval '1 day' AND coalesce(f."Stage3Stop", 'infinity') >= m THEN 3
                WHEN f."Stage2Date" <= m + interval '1 month' - interval '1 day' AND coalesce(f."Stage2Stop", 'infinity') >= m THEN 2 ELSE 0 END
$$;

-- The month's CalWORKs payments per child by stage (box 1 Stage 2, 2 Stage 3, 3 CAPP), with the months of service
-- in the fiscal year: the caseload report's detail rows.
CREATE OR REPLACE FUNCTION "srptCalWORKsCaseload_DetailListing"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" integer DEFAULT 0, "criIncludeChildrenOnLOA" boolean DEFAULT false, "criLimitByChildTermDate" boolean DEFAULT false,
    "criLimitByFamilyTermDate" boolean DEFAULT false, "criRequireActiveSchedule" boolean DEFAULT false, "criDataSource" integer DEFAULT 0,
    "criBoxes" text DEFAULT NULL)
RETURNS TABLE ("Box" integer, "Description" text, "ContractingAgency" text, "ReportMonthYear" text, "SpecialistName" text,
               "FamilyID" integer, "FamilyName" text, "ChildID" integer, "ChildName" text, "ProgramID" integer, "VoucherID" integer,
               "MonthYear" text, "DayCount" bigint, "Total" numeric, "MonthsOfService" bigint)
LANGUAGE sql STABLE AS $$
    WITH l AS (
        SELECT x.*, CASE "rptaCalWORKsStage"(f, "criStartDate") WHEN 2 THEN 1 WHEN 3 THEN 2 ELSE 3 END box, f."PrimaryLastName", f."PrimaryFirstName"
        FROM "rptaPayments"(CASE WHEN "criDataSource" = 2 THEN 2 ELSE 1 END) x JOIN "tblFamily" f ON f."FamilyID" = x."FamilyID"
        JOIN "tblChild" c ON c."ChildID" = x."ChildID"
        WHERE NOT x."Void" AND x."StartDate" BETWEEN "criStartDate" AND "criStopDate" AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criIncludeChildrenOnLOA", false) OR NOT c."LOA")
          AND (NOT coalesce("criLimitByChildTermDate", false) OR c."TermDate" IS NULL OR c."TermDate" >= "criStartDate")
          AND (NOT coalesce("criLimitByFamilyTermDate", false) OR f."TermDate" IS NULL OR f."TermDate" >= "criStartDate")
          AND (NOT coalesce("criRequireActiveSchedule", false) OR EXISTS (SELECT 1 FROM "tblSchedule" s WHERE s."ChildID" = x."ChildID"
               AND s."StartDate" <= "criStopDate" AND coalesce(s."StopDate", 'infinity') >= "criStartDate")))
    SELECT l.box, CASE l.box WHEN 1 THEN 'Stage 2' WHEN 2 THEN 'Stage 3' ELSE 'CAPP' END,
           (SELECT a."AgencyName" FROM "tblAgency" a ORDER BY a."AgencyID" LIMIT 1), to_char("criStartDate", 'FMMonth YYYY'),
           (SELECT t."LastName" || ', ' || t."FirstName" FROM "tlnkFamilySpecialist" fs JOIN "tlkpSpecialist" t USING ("SpecialistID")
            WHERE fs."FamilyID" = l."FamilyID" ORDER BY fs."PrimarySpecialist" DESC LIMIT 1),
           l."FamilyID", l."PrimaryLastName" || ', ' || l."PrimaryFirstName", l."ChildID", min(c."LastName" || ', ' || c."FirstName"), l."ProgramID",
           min(l."VoucherID"), to_char("criStartDate", 'MM/YYYY'), count(DISTINCT l."StartDate"::date), sum(l."Total"),
           (SELECT count(DISTINCT date_trunc('month', y."StartDate")) FROM "tblAPLedger" y WHERE y."ChildID" = l."ChildID" AND NOT y."Void"
              AND y."StartDate" <= "criStopDate" AND y."StartDate" >= "criStartDate" - interval '11 months')
    FROM l JOIN "tblChild" c ON c."ChildID" = l."ChildID"
    WHERE coalesce("criBoxes", '') = '' OR "criBoxes" LIKE '%,' || l.box || ',%'
    GROUP BY l.box, l."FamilyID", l."PrimaryLastName", l."PrimaryFirstName", l."ChildID", l."ProgramID"
    ORDER BY l.box, 12, 7, 9
$$;

-- The CalWORKs caseload report: per stage the children served in the month, the new ones (no payment in the twelve
-- months before), the payments and the child months they pay for, the care by a secondary provider (a schedule that
-- is not the child's primary one), the Stage 2 children whose 24 months run out in the month and each of the next 23
-- (Month1-24), the children moved to Stage 3 in the month, and those who will move in each of the next twelve (by their
-- Stage 3 date, else the end of their 24 months in Stage 2).
-- No column marks CAPP emergency care, so its lines stay 0.
CREATE OR REPLACE FUNCTION "srptCalWORKsCaseload"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" integer DEFAULT 0, "criIncludeChildrenOnLOA" boolean DEFAULT false, "criLimitByChildTermDate" boolean DEFAULT false,
    "criLimitByFamilyTermDate" boolean DEFAULT false, "criRequireActiveSchedule" boolean DEFAULT false, "criDataSource" integer DEFAULT 0)
RETURNS TABLE ("ReportYear" integer, "ReportMonth" text, "Stage2ServicesCurrent" bigint, "Stage2ServicesNewCurrent" bigint,
               "Stage2NonTransferFromStage1Current" bigint, "TotalStage2Payments" numeric, "TotalChildMonthsStage2" bigint,
               "Stage3ServicesCurrent" bigint, "Stage3ServicesNewCurrent" bigint, "Stage1TransferToState3" bigint,
               "TotalStage3Payments" numeric, "TotalChildMonthsStage3" bigint, "CAPPServicesCurrent" bigint, "CAPPServicesNewCurrent" bigint,
               "TotalCAPPPayments" numeric, "TotalChildMonthsCAPP" bigint, "CAPPEmergencyServicesCurrent" bigint,
               "TotalCAPPEmergencyPayments" numeric, "TotalChildMonthsCAPPEmergency" bigint, "CAPPEmergencyTransferToRegular" bigint,
               "Stage2SecondaryProviderChildCount" bigint, "Stage2SecondaryProviderDayCount" bigint, "Stage2SecondaryProviderPaymentAmount" numeric,
               "Stage3SecondaryProviderChildCount" bigint, "Stage3SecondaryProviderDayCount" bigint, "Stage3SecondaryProviderPaymentAmount" numeric,
               "CAPPSecondaryProviderChildCount" bigint, "CAPPSecondaryProviderDayCount" bigint, "CAPPSecondaryProviderPaymentAmount" numeric,
               "Month1" bigint, "Month2" bigint, "Month3" bigint, "Month4" bigint, "Month5" bigint, "Month6" bigint, "Month7" bigint, "Month8" bigint, "Month9" bigint, "Month10" bigint, "Month11" bigint, "Month12" bigint, "Month13" bigint, "Month14" bigint, "Month15" bigint, "Month16" bigint, "Month17" bigint, "Month18" bigint, "Month19" bigint, "Month20" bigint, "Month21" bigint, "Month22" bigint, "Month23" bigint, "Month24" bigint, "TransferToStage3" bigint, "TransferToStage3Jul" bigint, "TransferToStage3Aug" bigint, "TransferToStage3Sep" bigint, "TransferToStage3Oct" bigint, "TransferToStage3Nov" bigint, "TransferToStage3Dec" bigint, "TransferToStage3Jan" bigint, "TransferToStage3Feb" bigint, "TransferToStage3Mar" bigint, "TransferToStage3Apr" bigint, "TransferToStage3May" bigint, "TransferToStage3Jun" bigint, "TotalTransferToStage3" bigint)
LANGUAGE sql STABLE AS $$
    WITH d AS (SELECT * FROM "srptCalWORKsCaseload_DetailListing"("criStartDate", "criStopDate", "criDivisionID", "criIncludeChildrenOnLOA",
                   "criLimitByChildTermDate", "criLimitByFamilyTermDate", "criRequireActiveSchedule", "criDataSource", NULL)),
         n AS (SELECT d.*, d."MonthsOfService" = 1 AS new, f."Stage1Date" IS NOT NULL AS stage1 FROM d JOIN "tblFamily" f USING ("FamilyID")),
         -- the month's payments to a provider whose schedule for the child is not the primary one
         s AS (SELECT d."Box", x."ChildID", x."StopDate"::date - x."StartDate"::date + 1 AS days, x."Total"
               FROM d JOIN "rptaPayments"(CASE WHEN "criDataSource" = 2 THEN 2 ELSE 1 END) x ON x."ChildID" = d."ChildID" AND x."ProgramID" = d."ProgramID"
               WHERE NOT x."Void" AND x."StartDate" BETWEEN "criStartDate" AND "criStopDate"
                 AND EXISTS (SELECT 1 FROM "tblSchedule" c WHERE c."ChildID" = x."ChildID" AND c."ProviderID" = x."ProviderID" AND NOT c."PrimaryProvider"
                             AND c."StartDate" <= "criStopDate" AND coalesce(c."StopDate", 'infinity') >= "criStartDate")),
         k AS (SELECT f."Stage2Date", f."Stage3Date", "rptaCalWORKsStage"(f, "criStartDate") stage, c."ChildID" FROM "tblFamily" f JOIN "tblChild" c USING ("FamilyID")
               WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (c."TermDate" IS NULL OR c."TermDate" >= "criStartDate")),
         m AS (SELECT array_agg((SELECT count(*) FROM k WHERE k.stage = 2
                   AND date_trunc('month', k."Stage2Date" + interval '24 months' - interval '1 day') = "criStartDate" + i * interval '1 month') ORDER BY i) a
               FROM generate_series(0, 23) i),
         t AS (SELECT array_agg((SELECT count(*) FROM k WHERE k.stage <> 3
                   AND date_trunc('month', coalesce(k."Stage3Date", k."Stage2Date" + interval '24 months')) = x) ORDER BY extract(month FROM x)) a
               FROM generate_series(date_trunc('month', "criStartDate") + interval '1 month', date_trunc('month', "criStartDate") + interval '12 months', interval '1 month') x)
    SELECT extract(year FROM "criStartDate")::int, to_char("criStartDate", 'FMMonth'),
           count(DISTINCT "ChildID") FILTER (WHERE "Box" = 1), count(DISTINCT "ChildID") FILTER (WHERE "Box" = 1 AND new),
           count(DISTINCT "ChildID") FILTER (WHERE "Box" = 1 AND new AND NOT stage1),
           coalesce(sum("Total") FILTER (WHERE "Box" = 1), 0), coalesce(sum("MonthsOfService") FILTER (WHERE "Box" = 1), 0)::bigint,
           count(DISTINCT "ChildID") FILTER (WHERE "Box" = 2), count(DISTINCT "ChildID") FILTER (WHERE "Box" = 2 AND new),
           count(DISTINCT "ChildID") FILTER (WHERE "Box" = 2 AND new AND stage1),
           coalesce(sum("Total") FILTER (WHERE "Box" = 2), 0), coalesce(sum("MonthsOfService") FILTER (WHERE "Box" = 2), 0)::bigint,
           count(DISTINCT "ChildID") FILTER (WHERE "Box" = 3), count(DISTINCT "ChildID") FILTER (WHERE "Box" = 3 AND new),
           coalesce(sum("Total") FILTER (WHERE "Box" = 3), 0), coalesce(sum("MonthsOfService") FILTER (WHERE "Box" = 3), 0)::bigint,
           0::bigint, 0::numeric, 0::bigint, 0::bigint,
           (SELECT count(DISTINCT s."ChildID") FROM s WHERE s."Box" = 1), (SELECT coalesce(sum(s.days), 0) FROM s WHERE s."Box" = 1),
           (SELECT coalesce(sum(s."Total"), 0) FROM s WHERE s."Box" = 1),
           (SELECT count(DISTINCT s."ChildID") FROM s WHERE s."Box" = 2), (SELECT coalesce(sum(s.days), 0) FROM s WHERE s."Box" = 2),
           (SELECT coalesce(sum(s."Total"), 0) FROM s WHERE s."Box" = 2),
           (SELECT count(DISTINCT s."ChildID") FROM s WHERE s."Box" = 3), (SELECT coalesce(sum(s.days), 0) FROM s WHERE s."Box" = 3),
           (SELECT coalesce(sum(s."Total"), 0) FROM s WHERE s."Box" = 3),
           m.a[1], m.a[2], m.a[3], m.a[4], m.a[5], m.a[6], m.a[7], m.a[8], m.a[9], m.a[10], m.a[11], m.a[12], m.a[13], m.a[14], m.a[15], m.a[16], m.a[17], m.a[18], m.a[19], m.a[20], m.a[21], m.a[22], m.a[23], m.a[24],
           (SELECT count(*) FROM k WHERE k."Stage3Date" BETWEEN "criStartDate" AND "criStopDate"), t.a[7], t.a[8], t.a[9], t.a[10], t.a[11], t.a[12], t.a[1], t.a[2], t.a[3], t.a[4], t.a[5], t.a[6], (SELECT sum(v) FROM unnest(t.a) v)::bigint
    FROM n, m, t GROUP BY m.a, t.a
$$;

-- CD-9400 monthly attendance: one row per child with the month's days (hours attended, @ an excused and A an
-- unexcused absence), the calendar of the month by week (day numbers and the children attending each day), the days
-- enrolled and attended, the fees due and the receipts of the month. AgencyOwnedCenter 1 agency-owned centers, 2 the others.
CREATE OR REPLACE FUNCTION "srptCD9400"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0, "criAgencyOwnedCenter" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0, "criClassroomID" double precision DEFAULT 0,
    "criLatchkey" integer DEFAULT 0, "criDataSource" double precision DEFAULT 0)
RETURNS TABLE ("ChildID" integer, "FirstName" text, "LastName" text, "GroupDesignation" text, "ProviderClass" text, "DailyFee" numeric,
               "DaysOfEnrollment" bigint, "DaysOfAttendance" bigint, "SubTotalDaysOfAttendance" numeric, "GrandTotalDaysOfAttendance" numeric,
               "TotalFeesDue" numeric, "Remarks" text,
               "AmountReceived1" numeric, "ReceiptNumberAndDate1" text, "AmountReceived2" numeric, "ReceiptNumberAndDate2" text, "AmountReceived3" numeric, "ReceiptNumberAndDate3" text, "AmountReceived4" numeric, "ReceiptNumberAndDate4" text, "AmountReceived5" numeric, "ReceiptNumberAndDate5" text, "AmountReceived6" numeric, "ReceiptNumberAndDate6" text,
               "Day1" text, "Day2" text, "Day3" text, "Day4" text, "Day5" text, "Day6" text, "Day7" text, "Day8" text, "Day9" text, "Day10" text, "Day11" text, "Day12" text, "Day13" text, "Day14" text, "Day15" text, "Day16" text, "Day17" text, "Day18" text, "Day19" text, "Day20" text, "Day21" text, "Day22" text, "Day23" text, "Day24" text, "Day25" text, "Day26" text, "Day27" text, "Day28" text, "Day29" text, "Day30" text, "Day31" text, "Sunday1" text, "tSunday1" bigint, "Monday1" text, "tMonday1" bigint, "Tuesday1" text, "tTuesday1" bigint, "Wednesday1" text, "tWednesday1" bigint, "Thursday1" text, "tThursday1" bigint, "Friday1" text, "tFriday1" bigint, "Saturday1" text, "tSaturday1" bigint, "Sunday2" text, "tSunday2" bigint, "Monday2" text, "tMonday2" bigint, "Tuesday2" text, "tTuesday2" bigint, "Wednesday2" text, "tWednesday2" bigint, "Thursday2" text, "tThursday2" bigint, "Friday2" text, "tFriday2" bigint, "Saturday2" text, "tSaturday2" bigint, "Sunday3" text, "tSunday3" bigint, "Monday3" text, "tMonday3" bigint, "Tuesday3" text, "tTuesday3" bigint, "Wednesday3" text, "tWednesday3" bigint, "Thursday3" text, "tThursday3" bigint, "Friday3" text, "tFriday3" bigint, "Saturday3" text, "tSaturday3" bigint, "Sunday4" text, "tSunday4" bigint, "Monday4" text, "tMonday4" bigint, "Tuesday4" text, "tTuesday4" bigint, "Wednesday4" text, "tWednesday4" bigint, "Thursday4" text, "tThursday4" bigint, "Friday4" text, "tFriday4" bigint, "Saturday4" text, "tSaturday4" bigint, "Sunday5" text, "tSunday5" bigint, "Monday5" text, "tMonday5" bigint, "Tuesday5" text, "tTuesday5" bigint, "Wednesday5" text, "tWednesday5" bigint, "Thursday5" text, "tThursday5" bigint, "Friday5" text, "tFriday5" bigint, "Saturday5" text, "tSaturday5" bigint, "Sunday6" text, "tSunday6" bigint, "Monday6" text, "tMonday6" bigint, "Tuesday6" text, "tTuesday6" bigint, "Wednesday6" text, "tWednesday6" bigint, "Thursday6" text, "tThursday6" bigint, "Friday6" text, "tFriday6" bigint, "Saturday6" text, "tSaturday6" bigint)
LANGUAGE sql STABLE AS $$
    WITH a AS (SELECT x.*, CASE WHEN x."Attended" THEN rtrim(to_char(x."Hours", 'FM990.99'), '.') WHEN x."Excused" THEN '@' ELSE 'A' END mark
               FROM "rptaAttendanceDaysCDE"("criStartDate", "criStopDate", "criDivisionID", 0, "criProviderID", "criClassroomID",
                                            "criProgramGroupID", "criProgramID", CASE WHEN "criDataSource" = 2 THEN 2 ELSE 1 END) x
               JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
               WHERE coalesce("criAgencyOwnedCenter", 0) NOT IN (1, 2) OR p."AgencyOwnedCenter" = ("criAgencyOwnedCenter" = 1)),
         r AS (SELECT rc."FamilyID", -rc."AppliedAmount" AS "AppliedAmount", rc."ReferenceNo", rc."TransactionDate",
                      row_number() OVER (PARTITION BY rc."FamilyID" ORDER BY rc."TransactionDate", rc."CashReceiptID") n
               FROM "tblCashReceiptResult" rc WHERE rc."TransactionDate" BETWEEN "criStartDate" AND "criStopDate")
    SELECT x."ChildID", min(c."FirstName"), min(c."LastName"), min(cl."ClassName"), coalesce(min(t."ProviderType"), ''),
           (SELECT sd."FullTimeRate" FROM "tblScheduleDetail" sd WHERE sd."ScheduleID" = min(x."ScheduleID") ORDER BY sd."ScheduleDetailID" LIMIT 1),
           count(*), sum(x."Attended"::int), sum(x."Attended"::int)::numeric, (SELECT count(*) FROM a y WHERE y."Attended")::numeric,
           (SELECT sum(l."Total") FROM "tblARLedger" l WHERE l."FamilyID" = min(x."FamilyID") AND l."Total" > 0 AND NOT l."Void"
              AND l."InvoiceDate" BETWEEN "criStartDate" AND "criStopDate"), NULL::text,
           (SELECT r."AppliedAmount" FROM r WHERE r."FamilyID" = min(x."FamilyID") AND r.n = 1), (SELECT r."ReferenceNo" || ' ' || to_char(r."TransactionDate", 'MM/DD/YYYY') FROM r WHERE r."FamilyID" = min(x."FamilyID") AND r.n = 1), (SELECT r."AppliedAmount" FROM r WHERE r."FamilyID" = min(x."FamilyID") AND r.n = 2), (SELECT r."ReferenceNo" || ' ' || to_char(r."TransactionDate", 'MM/DD/YYYY') FROM r WHERE r."FamilyID" = min(x."FamilyID") AND r.n = 2), (SELECT r."AppliedAmount" FROM r WHERE r."FamilyID" = min(x."FamilyID") AND r.n = 3), (SELECT r."ReferenceNo" || ' ' || to_char(r."TransactionDate", 'MM/DD/YYYY') FROM r WHERE r."FamilyID" = min(x."FamilyID") AND r.n = 3), (SELECT r."AppliedAmount" FROM r WHERE r."FamilyID" = min(x."FamilyID") AND r.n = 4), (SELECT r."ReferenceNo" || ' ' || to_char(r."TransactionDate", 'MM/DD/YYYY') FROM r WHERE r."FamilyID" = min(x."FamilyID") AND r.n = 4), (SELECT r."AppliedAmount" FROM r WHERE r."FamilyID" = min(x."FamilyID") AND r.n = 5), (SELECT r."ReferenceNo" || ' ' || to_char(r."TransactionDate", 'MM/DD/YYYY') FROM r WHERE r."FamilyID" = min(x."FamilyID") AND r.n = 5), (SELECT r."AppliedAmount" FROM r WHERE r."FamilyID" = min(x."FamilyID") AND r.n = 6), (SELECT r."ReferenceNo" || ' ' || to_char(r."TransactionDate", 'MM/DD/YYYY') FROM r WHERE r."FamilyID" = min(x."FamilyID") AND r.n = 6),
           max(CASE WHEN extract(day FROM x.d) = 1 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 2 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 3 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 4 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 5 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 6 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 7 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 8 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 9 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 10 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 11 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 12 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 13 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 14 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 15 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 16 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 17 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 18 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 19 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 20 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 21 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 22 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 23 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 24 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 25 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 26 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 27 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 28 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 29 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 30 THEN x.mark END),
           max(CASE WHEN extract(day FROM x.d) = 31 THEN x.mark END),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 0)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 0))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 0)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 1)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 1))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 1)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 2)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 2))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 2)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 3)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 3))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 3)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 4)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 4))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 4)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 5)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 5))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 5)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 6)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 6))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 6)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 7)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 7))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 7)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 8)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 8))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 8)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 9)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 9))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 9)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 10)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 10))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 10)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 11)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 11))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 11)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 12)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 12))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 12)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 13)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 13))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 13)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 14)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 14))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 14)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 15)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 15))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 15)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 16)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 16))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 16)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 17)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 17))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 17)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 18)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 18))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 18)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 19)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 19))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 19)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 20)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 20))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 20)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 21)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 21))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 21)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 22)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 22))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 22)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 23)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 23))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 23)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 24)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 24))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 24)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 25)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 25))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 25)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 26)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 26))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 26)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 27)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 27))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 27)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 28)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 28))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 28)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 29)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 29))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 29)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 30)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 30))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 30)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 31)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 31))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 31)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 32)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 32))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 32)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 33)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 33))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 33)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 34)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 34))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 34)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 35)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 35))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 35)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 36)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 36))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 36)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 37)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 37))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 37)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 38)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 38))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 38)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 39)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 39))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 39)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 40)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 40))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 40)),
           CASE WHEN extract(month FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 41)) = extract(month FROM "criStartDate") THEN extract(day FROM (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 41))::text END,
           (SELECT count(DISTINCT y."ChildID") FROM a y WHERE y."Attended" AND y.d = (date_trunc('week', "criStartDate" + interval '1 day')::date - 1 + 41))
    FROM a x JOIN "tblChild" c ON c."ChildID" = x."ChildID" JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
    LEFT JOIN "tlkpProviderType" t ON t."ProviderTypeID" = p."ProviderTypeID" LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = x."ClassroomID"
    GROUP BY x."ChildID" ORDER BY 3, 2
$$;

-- CCB-18 items: the children and families of the division and program group with a schedule in the month (items 1
-- and 2), the children who started (3) and those who left (4) in the month, one row per child or family.
CREATE OR REPLACE FUNCTION "srptCCB18_Detail"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" integer DEFAULT 0, "criProgramGroupID" integer DEFAULT 0, "criItem1" boolean DEFAULT false,
    "criItem2" boolean DEFAULT false, "criItem3" boolean DEFAULT false, "criItem4" boolean DEFAULT false)
RETURNS TABLE ("Item_SubCategory" integer, "Item_SubCategoryDescription" text, "Item_SubSubCategory" integer,
               "Item_SubSubCategoryDescription" text, "LineDescription" text, "ItemDescription" text, "ID" integer, "FirstName" text,
               "LastName" text, "FilterMonth" text, "FilterYear" text, "FilterDivision" text, "FilterProgramGroup" text)
LANGUAGE sql STABLE AS $$
    WITH c AS (
        SELECT DISTINCT c."ChildID", c."FirstName", c."LastName", c."FirstEnrolled", c."TermDate", f."FamilyID", f."PrimaryFirstName", f."PrimaryLastName"
        FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID" JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        WHERE s."StartDate" <= "criStopDate" AND coalesce(s."StopDate", 'infinity') >= "criStartDate"
          AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criProgramGroupID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkChildProgram" cp JOIN "tblProgram" p USING ("ProgramID")
               WHERE cp."ChildID" = c."ChildID" AND p."ProgramGroupID" = "criProgramGroupID"))),
    i AS (SELECT 1 item, 'Children served'::text d, c."ChildID" id, c."FirstName" fn, c."LastName" ln FROM c
          UNION SELECT 2, 'Families served', c."FamilyID", c."PrimaryFirstName", c."PrimaryLastName" FROM c
          UNION SELECT 3, 'Children who started', c."ChildID", c."FirstName", c."LastName" FROM c WHERE c."FirstEnrolled" BETWEEN "criStartDate" AND "criStopDate"
          UNION SELECT 4, 'Children who left', c."ChildID", c."FirstName", c."LastName" FROM c WHERE c."TermDate" BETWEEN "criStartDate" AND "criStopDate")
    SELECT i.item, i.d, i.item, i.d, 'Line ' || i.item, i.d, i.id, i.fn, i.ln, to_char("criStartDate", 'FMMonth'), to_char("criStartDate", 'YYYY'),
           coalesce((SELECT d."Division" FROM "tlkpDivision" d WHERE d."DivisionID" = "criDivisionID"), 'All'),
           coalesce((SELECT g."ProgramGroup" FROM "tlkpProgramGroup" g WHERE g."ProgramGroupID" = "criProgramGroupID"), 'All')
    FROM i
    WHERE NOT (coalesce("criItem1", false) OR coalesce("criItem2", false) OR coalesce("criItem3", false) OR coalesce("criItem4", false))
       OR (i.item = 1 AND "criItem1") OR (i.item = 2 AND "criItem2") OR (i.item = 3 AND "criItem3") OR (i.item = 4 AND "criItem4")
    ORDER BY i.item, i.ln, i.fn
$$;

-- The CCB-18 report: each item's count, with the division's header comments and contact; on each row the month's counts
-- of line A1 (children served) and A2 (families served) that the form's count boxes show.
CREATE OR REPLACE FUNCTION "srptCCB18"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" integer DEFAULT 0, "criProgramGroupID" integer DEFAULT 0)
RETURNS TABLE ("MemberID" integer, "LineDescription" text, "Item_SubCategoryDescription" text, "Item_SubSubCategoryDescription" text,
               "FilterMonth" text, "FilterYear" text, "FilterDivision" text, "FilterProgramGroup" text, "FirstName" text, "GeneralComments" text,
               "A1Month1Cnt" bigint, "A2Month1Cnt" bigint)
LANGUAGE sql STABLE AS $$
    SELECT n.item, 'Line ' || n.item, n.d, coalesce(count(x."ID"), 0)::text, to_char("criStartDate", 'FMMonth'), to_char("criStartDate", 'YYYY'),
           coalesce((SELECT d."Division" FROM "tlkpDivision" d WHERE d."DivisionID" = "criDivisionID"), 'All'),
           coalesce((SELECT g."ProgramGroup" FROM "tlkpProgramGroup" g WHERE g."ProgramGroupID" = "criProgramGroupID"), 'All'),
           h."ContactPerson", h."Comments", sum(count(x."ID")) FILTER (WHERE n.item = 1) OVER ()::bigint, sum(count(x."ID")) FILTER (WHERE n.item = 2) OVER ()::bigint
    FROM (VALUES (1, 'Children served'), (2, 'Families served'), (3, 'Children who started'), (4, 'Children who left')) n(item, d)
    LEFT JOIN "srptCCB18_Detail"("criStartDate", "criStopDate", "criDivisionID", "criProgramGroupID") x ON x."Item_SubCategory" = n.item
    LEFT JOIN "tblCCB18_Header" h ON h."DivisionID" = "criDivisionID"
    GROUP BY n.item, n.d, h."ContactPerson", h."Comments" ORDER BY n.item
$$;

-- Immunizations of the children enrolled in the period: doses per vaccine (codes POLIO, DTP, MMR, HEPB, HIB, VAR),
-- exemptions (ExemptReason 1 personal belief, 2 permanent medical, 3 temporary medical, 4 conditional, 5 IEP) and
-- whether each child has all required doses (3 polio, 4 DTP, 1 MMR, 3 hepatitis B, 1 Hib, 1 varicella).
CREATE OR REPLACE FUNCTION "rptaImmunizations"(div integer, spec integer, prog integer, prov integer, cls integer, ps timestamp, pe timestamp)
RETURNS TABLE ("ChildID" integer, "FirstName" text, "LastName" text, "ProviderID" integer, polio bigint, dtp bigint, mmr bigint, hepb bigint,
               hib bigint, var bigint, pbe boolean, pme boolean, tme boolean, cond boolean, iep boolean, allreq boolean, overdue boolean)
LANGUAGE sql STABLE AS $$
    WITH c AS (
        SELECT DISTINCT ON (c."ChildID") c."ChildID", c."FirstName", c."LastName", c."BirthDate", s."ProviderID"
        FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID" JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        WHERE s."StartDate" <= coalesce(pe, 'infinity') AND coalesce(s."StopDate", 'infinity') >= coalesce(ps, '-infinity')
          AND (coalesce(div, 0) = 0 OR f."DivisionID" = div) AND (coalesce(prov, 0) = 0 OR s."ProviderID" = prov)
          AND (coalesce(cls, 0) = 0 OR s."ClassroomID" = cls)
          AND (coalesce(prog, 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkChildProgram" cp WHERE cp."ChildID" = c."ChildID" AND cp."ProgramID" = prog))
          AND (coalesce(spec, 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = spec))
        ORDER BY c."ChildID", s."StartDate" DESC),
    d AS (SELECT c.*, (SELECT count(*) FILTER (WHERE upper(i."ImmunizationCode") LIKE 'POLIO%') FROM "tlnkChildImmunization" ci JOIN "tlkpImmunization" i USING ("ImmunizationID") WHERE ci."ChildID" = c."ChildID" AND ci."ImmunizationDate" IS NOT NULL) polio,
                 (SELECT count(*) FILTER (WHERE upper(i."ImmunizationCode") IN ('DTP', 'DTAP', 'DTD')) FROM "tlnkChildImmunization" ci JOIN "tlkpImmunization" i USING ("ImmunizationID") WHERE ci."ChildID" = c."ChildID" AND ci."ImmunizationDate" IS NOT NULL) dtp,
                 (SELECT count(*) FILTER (WHERE upper(i."ImmunizationCode") = 'MMR') FROM "tlnkChildImmunization" ci JOIN "tlkpImmunization" i USING ("ImmunizationID") WHERE ci."ChildID" = c."ChildID" AND ci."ImmunizationDate" IS NOT NULL) mmr,
                 (SELECT count(*) FILTER (WHERE upper(i."ImmunizationCode") IN ('HEPB', 'HEB')) FROM "tlnkChildImmunization" ci JOIN "tlkpImmunization" i USING ("ImmunizationID") WHERE ci."ChildID" = c."ChildID" AND ci."ImmunizationDate" IS NOT NULL) hepb,
                 (SELECT count(*) FILTER (WHERE upper(i."ImmunizationCode") = 'HIB') FROM "tlnkChildImmunization" ci JOIN "tlkpImmunization" i USING ("ImmunizationID") WHERE ci."ChildID" = c."ChildID" AND ci."ImmunizationDate" IS NOT NULL) hib,
                 (SELECT count(*) FILTER (WHERE upper(i."ImmunizationCode") IN ('VAR', 'VARICELLA')) FROM "tlnkChildImmunization" ci JOIN "tlkpImmunization" i USING ("ImmunizationID") WHERE ci."ChildID" = c."ChildID" AND ci."ImmunizationDate" IS NOT NULL) var,
                 (SELECT array_agg(ci."ExemptReason") FROM "tlnkChildImmunization" ci WHERE ci."ChildID" = c."ChildID" AND ci."ExemptReason" > 0
                    AND (ci."ExemptStopDate" IS NULL OR ci."ExemptStopDate" >= coalesce(ps, now()))) ex
          FROM c)
    SELECT d."ChildID", d."FirstName", d."LastName", d."ProviderID", d.polio, d.dtp, d.mmr, d.hepb, d.hib, d.var,
           1 = ANY (coalesce(d.ex, '{}')), 2 = ANY (coalesce(d.ex, '{}')), 3 = ANY (coalesce(d.ex, '{}')), 4 = ANY (coalesce(d.ex, '{}')),
           5 = ANY (coalesce(d.ex, '{}')), d.polio >= 3 AND d.dtp >= 4 AND d.mmr >= 1 AND d.hepb >= 3 AND d.hib >= 1 AND d.var >= 1,
           NOT (d.polio >= 3 AND d.dtp >= 4 AND d.mmr >= 1 AND d.hepb >= 3 AND d.hib >= 1 AND d.var >= 1) AND d.ex IS NULL
    FROM d
$$;

-- The annual immunization report: per provider the children, those fully immunized, exempt, overdue and missing
-- each vaccine, and the children by number of doses of each.
CREATE OR REPLACE FUNCTION "srptAnnualImmunization"("criDivisionID" integer DEFAULT 0, "criSpecialistID" integer DEFAULT 0,
    "criProgramID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0, "criClassroomID" integer DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("AgencyProviderName" text, "AgencyProviderAddress" text, "AgencyProviderCity" text, "AgencyProviderCounty" text,
               "AgencyProviderZipCode" text, "AgencyProviderPhone" text, "LicenceNo" text, "private" boolean, "TotalChildren" bigint,
               "TotalChildrenWithAllVac" bigint, "TotalPBE" bigint, "TotalPME" bigint, "TotalTME" bigint, "TotalCond" bigint, "TotalIEP" bigint,
               "TotalOverdue" bigint, "TotalChildrenMissingVac" bigint, "ChildrenMissingPolio" bigint, "ChildrenMissingDTP" bigint,
               "ChildrenMissingMMR" bigint, "ChildrenMissingHep" bigint, "ChildrenMissingHib" bigint, "ChildrenMissingVar" bigint,
               "ExemptPersonal" bigint, "ExemptPersonalHealthCare" bigint, "ExemptPersonalReligious" bigint, "FollowUpA" bigint, "NoFollowUpB" bigint,
               "Polio0" bigint, "Polio1" bigint, "Polio2" bigint, "Polio3" bigint, "DTD0" bigint, "DTD1" bigint, "DTD2" bigint, "DTD3" bigint,
               "DTD4" bigint, "MMR0" bigint, "MMR1" bigint, "HEB0" bigint, "HEB1" bigint, "HEB2" bigint, "HEB3" bigint, "HiB0" bigint,
               "HiB1" bigint, "Varicella0" bigint, "Varicella1" bigint)
LANGUAGE sql STABLE AS $$
    SELECT p."ProviderName", p."Address1", p."City", NULL::text, p."ZipCode", p."Phone", p."LicenseNoPreSchool", NOT p."AgencyOwnedCenter",
           count(*), count(*) FILTER (WHERE x.allreq), count(*) FILTER (WHERE x.pbe), count(*) FILTER (WHERE x.pme), count(*) FILTER (WHERE x.tme),
           count(*) FILTER (WHERE x.cond), count(*) FILTER (WHERE x.iep), count(*) FILTER (WHERE x.overdue), count(*) FILTER (WHERE NOT x.allreq),
           count(*) FILTER (WHERE x.polio < 3), count(*) FILTER (WHERE x.dtp < 4), count(*) FILTER (WHERE x.mmr < 1), count(*) FILTER (WHERE x.hepb < 3),
           count(*) FILTER (WHERE x.hib < 1), count(*) FILTER (WHERE x.var < 1), count(*) FILTER (WHERE x.pbe), count(*) FILTER (WHERE x.pme),
           count(*) FILTER (WHERE x.pbe AND x.pme), count(*) FILTER (WHERE x.cond OR x.tme), count(*) FILTER (WHERE x.overdue),
           count(*) FILTER (WHERE x.polio = 0), count(*) FILTER (WHERE x.polio = 1), count(*) FILTER (WHERE x.polio = 2), count(*) FILTER (WHERE x.polio >= 3),
           count(*) FILTER (WHERE x.dtp = 0), count(*) FILTER (WHERE x.dtp = 1), count(*) FILTER (WHERE x.dtp = 2), count(*) FILTER (WHERE x.dtp = 3),
           count(*) FILTER (WHERE x.dtp >= 4), count(*) FILTER (WHERE x.mmr = 0), count(*) FILTER (WHERE x.mmr >= 1),
           count(*) FILTER (WHERE x.hepb = 0), count(*) FILTER (WHERE x.hepb = 1), count(*) FILTER (WHERE x.hepb = 2), count(*) FILTER (WHERE x.hepb >= 3),
           count(*) FILTER (WHERE x.hib = 0), count(*) FILTER (WHERE x.hib >= 1), count(*) FILTER (WHERE x.var = 0), count(*) FILTER (WHERE x.var >= 1)
    FROM "rptaImmunizations"("criDivisionID", "criSpecialistID", "criProgramID", "criProviderID", "criClassroomID", "criStartDate", "criStopDate") x
    JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
    GROUP BY p."ProviderID" ORDER BY p."ProviderName"
$$;

-- The worksheet: one row per child with the vaccines missing and the exemptions (true, else null: the report counts
-- the non-null ones), and the totals.
CREATE OR REPLACE FUNCTION "srptAnnualImmunizationWorksheet"("criDivisionID" integer DEFAULT 0, "criSpecialistID" integer DEFAULT 0,
    "criProgramID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0, "criClassroomID" integer DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ChildID" integer, "LastName" text, "FirstName" text, "private" boolean, "AllReqVac" boolean, "NOTALLPolio" boolean,
               "NOTAllDTD" boolean, "NOTAllMMR" boolean, "NOTAllHep" boolean, "NOTAllHib" boolean, "NOTAllVAR" boolean, "PBE" boolean,
               "PME" boolean, "TME" boolean, "Cond" boolean, "IEP" boolean, "OverDue" boolean, "TotalChildren" bigint, "TotalReqVac" bigint,
               "TotalPolio" bigint, "TotalDTP" bigint, "TotalMMR" bigint, "TotalHepB" bigint, "TotalHib" bigint, "TotalVAR" bigint,
               "TotalPBE" bigint, "TotalPME" bigint, "TotalTME" bigint, "TotalCond" bigint, "TotalIEP" bigint, "TotalOverdue" bigint)
LANGUAGE sql STABLE AS $$
    SELECT x."ChildID", x."LastName", x."FirstName", NOT p."AgencyOwnedCenter", nullif(x.allreq, false), nullif(x.polio < 3, false),
           nullif(x.dtp < 4, false), nullif(x.mmr < 1, false), nullif(x.hepb < 3, false), nullif(x.hib < 1, false), nullif(x.var < 1, false),
           nullif(x.pbe, false), nullif(x.pme, false), nullif(x.tme, false), nullif(x.cond, false), nullif(x.iep, false), nullif(x.overdue, false), count(*) OVER (), count(*) FILTER (WHERE x.allreq) OVER (),
           count(*) FILTER (WHERE x.polio < 3) OVER (), count(*) FILTER (WHERE x.dtp < 4) OVER (), count(*) FILTER (WHERE x.mmr < 1) OVER (),
           count(*) FILTER (WHERE x.hepb < 3) OVER (), count(*) FILTER (WHERE x.hib < 1) OVER (), count(*) FILTER (WHERE x.var < 1) OVER (),
           count(*) FILTER (WHERE x.pbe) OVER (), count(*) FILTER (WHERE x.pme) OVER (), count(*) FILTER (WHERE x.tme) OVER (),
           count(*) FILTER (WHERE x.cond) OVER (), count(*) FILTER (WHERE x.iep) OVER (), count(*) FILTER (WHERE x.overdue) OVER ()
    FROM "rptaImmunizations"("criDivisionID", "criSpecialistID", "criProgramID", "criProviderID", "criClassroomID", "criStartDate", "criStopDate") x
    JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
    ORDER BY x."LastName", x."FirstName"
$$;

-- Agency voucher summary: the payments (vouchers) that the criteria select, summed per provider (Grouping 1),
-- program (2) or family (3): vouchers, children, the amount in the voucher period and in the fiscal year to the
-- report date.
CREATE OR REPLACE FUNCTION "srptAgencyVoucherSummary"("criReportDate" timestamp DEFAULT NULL, "criDivisionID" integer DEFAULT 0,
    "criDataSource" integer DEFAULT 1, "dteProjectionStart" timestamp DEFAULT NULL, "dteProjectionStop" timestamp DEFAULT NULL,
    "criProviderID" integer DEFAULT 0, "criProviderAPID" text DEFAULT NULL, "criProgramGroupID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0,
    "criIncludeAllProgramActivity" boolean DEFAULT false, "criFamilyID" integer DEFAULT 0, "criChildID" integer DEFAULT 0,
    "criBatchIDStart" integer DEFAULT 0, "criBatchIDStop" integer DEFAULT 0, "criVoucherIDStart" integer DEFAULT 0, "criVoucherIDStop" integer DEFAULT 0,
    "criCheckStart" integer DEFAULT 0, "criCheckStop" integer DEFAULT 0, "criSpecialistID" integer DEFAULT 0, "criUserID" integer DEFAULT 0,
    "criPaymentTypeID" integer DEFAULT 0, "criProviderTypeID" integer DEFAULT 0, "criMethodOfPayment" integer DEFAULT 0, "criGrouping" integer DEFAULT 1,
    "criVoucherDateStart" timestamp DEFAULT NULL, "criVoucherDateStop" timestamp DEFAULT NULL, "criServDateStart" timestamp DEFAULT NULL,
    "criServDateStop" timestamp DEFAULT NULL, "criPayeeStart" text DEFAULT NULL, "criPayeeStop" text DEFAULT NULL,
    "criControlNumberStart" text DEFAULT NULL, "criControlNumberStop" text DEFAULT NULL, "criExcludeGarnishments" boolean DEFAULT false)
RETURNS TABLE ("RowID" bigint, "GroupName" text, "Vouchers" bigint, "Children" bigint, "Amount" numeric, "FiscalYearToDate" numeric)
LANGUAGE sql STABLE AS $$
    WITH l AS (
        SELECT x.*, CASE "criGrouping" WHEN 2 THEN pg."ProgramName" WHEN 3 THEN f."PrimaryLastName" || ' ' || f."PrimaryFirstName" ELSE p."ProviderName" END g,
               x."LedgerDate" BETWEEN coalesce("criVoucherDateStart", '-infinity') AND coalesce("criVoucherDateStop", 'infinity')
               AND x."StartDate" <= coalesce("criServDateStop", 'infinity') AND x."StopDate" >= coalesce("criServDateStart", '-infinity') inperiod
        FROM "rptaPayments"("criDataSource") x JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
        LEFT JOIN "tblProgram" pg ON pg."ProgramID" = x."ProgramID" LEFT JOIN "tblFamily" f ON f."FamilyID" = x."FamilyID"
        WHERE NOT x."Void" AND (coalesce("criDivisionID", 0) = 0 OR x."DivisionID" = "criDivisionID")
          AND (coalesce("criProviderID", 0) = 0 OR x."ProviderID" = "criProviderID") AND ("criProviderAPID" IS NULL OR p."ProviderAPID" = "criProviderAPID")
          AND (coalesce("criProgramID", 0) = 0 OR x."ProgramID" = "criProgramID") AND (coalesce("criProgramGroupID", 0) = 0 OR pg."ProgramGroupID" = "criProgramGroupID")
          AND (coalesce("criFamilyID", 0) = 0 OR x."FamilyID" = "criFamilyID") AND (coalesce("criChildID", 0) = 0 OR x."ChildID" = "criChildID")
          AND (coalesce("criBatchIDStart", 0) = 0 OR x."BatchID" >= "criBatchIDStart") AND (coalesce("criBatchIDStop", 0) = 0 OR x."BatchID" <= "criBatchIDStop")
          AND (coalesce("criVoucherIDStart", 0) = 0 OR x."VoucherID" >= "criVoucherIDStart") AND (coalesce("criVoucherIDStop", 0) = 0 OR x."VoucherID" <= "criVoucherIDStop")
          AND (coalesce("criCheckStart", 0) = 0 OR x."WarrantNumber" ~ '^\d+$' AND x."WarrantNumber"::bigint >= "criCheckStart")
          AND (coalesce("criCheckStop", 0) = 0 OR x."WarrantNumber" ~ '^\d+$' AND x."WarrantNumber"::bigint <= "criCheckStop")
          AND (coalesce("criUserID", 0) = 0 OR x."UserID" = "criUserID") AND (coalesce("criPaymentTypeID", 0) = 0 OR x."PaymentTypeID" = "criPaymentTypeID")
          AND (coalesce("criProviderTypeID", 0) = 0 OR p."ProviderTypeID" = "criProviderTypeID")
          AND (coalesce("criMethodOfPayment", 0) = 0 OR p."DirectDeposit" = ("criMethodOfPayment" = 2))
          AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = x."FamilyID" AND fs."SpecialistID" = "criSpecialistID"))
          AND ("criPayeeStart" IS NULL OR upper(coalesce(p."PayeeName", p."ProviderName")) >= upper("criPayeeStart"))
          AND ("criPayeeStop" IS NULL OR upper(coalesce(p."PayeeName", p."ProviderName")) <= upper("criPayeeStop") || 'ZZZZZZ')
          AND ("criControlNumberStart" IS NULL OR x."ControlNumber" >= "criControlNumberStart") AND ("criControlNumberStop" IS NULL OR x."ControlNumber" <= "criControlNumberStop")
          AND (NOT coalesce("criExcludeGarnishments", false) OR x."ProviderGarnishmentID" IS NULL))
    SELECT row_number() OVER (ORDER BY l.g), l.g, count(DISTINCT l."VoucherID") FILTER (WHERE l.inperiod), count(DISTINCT l."ChildID") FILTER (WHERE l.inperiod),
           coalesce(sum(l."Total") FILTER (WHERE l.inperiod), 0),
           coalesce(sum(l."Total") FILTER (WHERE l."LedgerDate" BETWEEN coalesce("dteProjectionStart", '-infinity') AND coalesce("criReportDate", "dteProjectionStop", 'infinity')), 0)
    FROM l GROUP BY l.g HAVING bool_or(l.inperiod) ORDER BY l.g
$$;

-- Attendance sheets: the child-schedule-months that the criteria select (schedules of the period's children,
-- one sheet per calendar month), each with its printed sheet when one was made.
CREATE OR REPLACE FUNCTION "rptaTimeSheets"(ps timestamp, pe timestamp, div integer, prov integer, apid text, cls integer, ptype integer,
    fam integer, kid integer, sch integer, prog integer, spec integer, pstart text, pstop text, fstart text, fstop text, cstart text,
    cstop text, tsstart integer, tsstop integer, pg integer, certdates boolean, childterm boolean, famterm boolean, owned integer)
RETURNS TABLE ("ScheduleID" integer, "ChildID" integer, "FamilyID" integer, "ProviderID" integer, "ProgramID" integer,
               "MonthStart" date, "MonthStop" date, "TimeSheetID" integer)
LANGUAGE sql STABLE AS $$
    SELECT s."ScheduleID", c."ChildID", f."FamilyID", p."ProviderID", sd."ProgramID", m::date, (m + interval '1 month' - interval '1 day')::date,
           (SELECT t."TimeSheetID" FROM "tblTimeSheet" t WHERE t."ScheduleID" = s."ScheduleID" AND t."StartDate"::date = m::date ORDER BY t."TimeSheetID" DESC LIMIT 1)
    FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID" JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    LEFT JOIN LATERAL (SELECT d."ProgramID" FROM "tblScheduleDetail" d WHERE d."ScheduleID" = s."ScheduleID" ORDER BY d."ScheduleDetailID" LIMIT 1) sd ON true
    CROSS JOIN generate_series(date_trunc('month', greatest(ps, s."StartDate")), date_trunc('month', least(pe, coalesce(s."StopDate", pe))), interval '1 month') m
    WHERE (coalesce(div, 0) = 0 OR f."DivisionID" = div) AND (coalesce(prov, 0) = 0 OR p."ProviderID" = prov)
      AND (coalesce(apid, '') = '' OR p."ProviderAPID" = apid) AND (coalesce(cls, 0) = 0 OR s."ClassroomID" = cls)
      AND (coalesce(ptype, 0) = 0 OR p."ProviderTypeID" = ptype) AND (coalesce(fam, 0) = 0 OR f."FamilyID" = fam)
      AND (coalesce(kid, 0) = 0 OR c."ChildID" = kid) AND (coalesce(sch, 0) = 0 OR s."ScheduleID" = sch)
      AND (coalesce(prog, 0) = 0 OR sd."ProgramID" = prog)
      AND (coalesce(pg, 0) = 0 OR EXISTS (SELECT 1 FROM "tblProgram" x WHERE x."ProgramID" = sd."ProgramID" AND x."ProgramGroupID" = pg))
      AND (coalesce(spec, 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = spec))
      AND (coalesce(pstart, '') = '' OR upper(p."ProviderName") >= upper(pstart)) AND (coalesce(pstop, 'zzz') = 'zzz' OR upper(p."ProviderName") <= upper(pstop))
      AND (coalesce(fstart, '') = '' OR upper(f."PrimaryLastName") >= upper(fstart)) AND (coalesce(fstop, 'zzz') = 'zzz' OR upper(f."PrimaryLastName") <= upper(fstop))
      AND (coalesce(cstart, '') = '' OR upper(c."LastName") >= upper(cstart)) AND (coalesce(cstop, 'zzz') = 'zzz' OR upper(c."LastName") <= upper(cstop))
      AND (NOT coalesce(certdates, false) OR (f."CertStartDate" <= m + interval '1 month' AND coalesce(f."CertStopDate", 'infinity') >= m))
      AND (NOT coalesce(childterm, false) OR c."TermDate" IS NULL OR c."TermDate" >= m)
      AND (NOT coalesce(famterm, false) OR f."TermDate" IS NULL OR f."TermDate" >= m)
      AND (coalesce(owned, 2) NOT IN (0, 1) OR p."AgencyOwnedCenter" = (owned = 1))
      AND (coalesce(tsstart, 0) = 0 OR EXISTS (SELECT 1 FROM "tblTimeSheet" t WHERE t."ScheduleID" = s."ScheduleID" AND t."TimeSheetID" >= tsstart
           AND (coalesce(tsstop, 0) = 0 OR t."TimeSheetID" <= tsstop)))
$$;

-- The columns of an attendance sheet's day (srptTimeSheet_Default and the agencies' sheets built on it), made again
-- when a database of the earlier columns (the weekdays and memo as flags) loads these functions.
DO $$ BEGIN
    IF (SELECT format_type(a.atttypid, NULL) FROM pg_attribute a WHERE a.attrelid = (SELECT typrelid FROM pg_type WHERE oid = to_regtype('"rptaTimeSheetDay"'))
        AND a.attname = 'RegSun') = 'boolean' THEN
        DROP TYPE "rptaTimeSheetDay" CASCADE;
    END IF;
    IF to_regtype('"rptaTimeSheetDay"') IS NULL THEN
        CREATE TYPE "rptaTimeSheetDay" AS ("TimeSheetID" integer, "Barcode" text, "ScheduleID" integer, "Schedule" text, "ScheduleMonth" integer, "MonthName" text,
               "CalendarDate" timestamp, "HasService" boolean, "RegSun" text, "RegMon" text, "RegTue" text, "RegWed" text,
               "RegThu" text, "RegFri" text, "RegSat" text, "VacSun" text, "VacMon" text, "VacTue" text, "VacWed" text,
               "VacThu" text, "VacFri" text, "VacSat" text, "ChildID" integer, "ChildFirstName" text, "ChildLastName" text,
               "ChildAge" integer, "FamilyID" integer, "SortByLastName" text, "SortByFirstName" text, "ProgramCode" text, "ProviderID" integer,
               "ProviderName" text, "ProviderAPID" text, "ProviderType" text, "ProviderPhone" text, "ProviderAddress1" text, "ProviderAddress2" text,
               "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text, "AgencyName" text, "AgencyAddress" text, "AgencyPhone" text,
               "LogoFile" text, "FamilyFirstName" text, "FamilyLastName" text, "SpecialistFirstName" text, "SpecialistLastName" text,
               "AgencyCity" text, "AgencyState" text, "AgencyZipCode" text, "SpecialistPhone" text, "SpecialistExtension" text,
               "SpecialistEmail" text, "SecondaryParentFirstName" text, "SecondaryParentLastName" text, "FamilyPhone" text, "CaseNumber" text,
               "SpanishSpeaking" boolean, "AccountantFirstName" text, "AccountantLastName" text, "AgencyID" integer, "AgencyAddress2" text,
               "AgencyEmail" text, "DayOfWeek" integer, "Month" text, "Year" text, "ScheduleYear" integer, "FullMonthName" text,
               "StartDate" timestamp, "StopDate" timestamp, "ScheduleStartDate" timestamp, "ScheduleStopDate" timestamp, "MaxWeeklyHours" numeric,
               "PayActual" boolean, "PayEnrolled" boolean, "Memo" text, "ClassName" text, "ProgramID" integer, "ProgramName" text,
               "ProgramDisplay" text, "ProviderTypeCode" text, "BirthDate" timestamp, "FullTimeFee" numeric, "PartTimeFee" numeric,
    "Address1" text, "Address2" text, "City" text, "State" text, "ZipCode" text, "Phone" text, "CityStateZip" text,
    "AbsenceCharge" boolean, "PrimaryHomePhone" text, "FamilyAddress1" text, "FamilyAddress2" text, "FamilyCity" text, "FamilyState" text,
    "FamilyZipCode" text, "ChildName" text, "FamilyName" text, "SpecialistName" text, "DepartmentPhone" text, "DepartmentExtension" text,
    "AgencyFaxNumber" text, "DisplayCode" text, "Variable" boolean, "SchedStopDate" timestamp, "AttStopDate" timestamp,
    "ReportMonthPart" integer, "ReportYearPart" integer, "rSunHours" numeric, "rMonHours" numeric, "rTueHours" numeric, "rWedHours" numeric,
    "rThuHours" numeric, "rFriHours" numeric, "rSatHours" numeric, "rWeeklyHours" numeric, "Premium" boolean, "ConcurrentCare" boolean,
    "HasFees" boolean, "ProgramGroupCode" text, "IsPDPSProgramGroup" boolean,
    "CalendarDate1" timestamp, "CalendarDate2" timestamp, "CalendarDate3" timestamp, "CalendarDate4" timestamp, "CalendarDate5" timestamp,
    "CalendarDate6" timestamp, "CalendarDate7" timestamp, "CalendarDate8" timestamp, "CalendarDate9" timestamp, "CalendarDate10" timestamp,
    "CalendarDate11" timestamp, "CalendarDate12" timestamp, "CalendarDate13" timestamp, "CalendarDate14" timestamp, "CalendarDate15" timestamp,
    "CalendarDate16" timestamp, "CalendarDate17" timestamp, "CalendarDate18" timestamp, "CalendarDate19" timestamp, "CalendarDate20" timestamp,
    "CalendarDate21" timestamp, "CalendarDate22" timestamp, "CalendarDate23" timestamp, "CalendarDate24" timestamp, "CalendarDate25" timestamp,
    "CalendarDate26" timestamp, "CalendarDate27" timestamp, "CalendarDate28" timestamp, "CalendarDate29" timestamp, "CalendarDate30" timestamp,
    "CalendarDate31" timestamp,
    "HasService1" integer, "HasService2" integer, "HasService3" integer, "HasService4" integer, "HasService5" integer, "HasService6" integer,
    "HasService7" integer, "HasService8" integer, "HasService9" integer, "HasService10" integer, "HasService11" integer, "HasService12" integer,
    "HasService13" integer, "HasService14" integer, "HasService15" integer, "HasService16" integer, "HasService17" integer, "HasService18"
    integer, "HasService19" integer, "HasService20" integer, "HasService21" integer, "HasService22" integer, "HasService23" integer,
    "HasService24" integer, "HasService25" integer, "HasService26" integer, "HasService27" integer, "HasService28" integer, "HasService29"
    integer, "HasService30" integer, "HasService31" integer);
    END IF;
END $$;

-- A schedule's care times on each day of the week (1 Sunday ... 7 Saturday) from its lines of one payment type (01 regular,
-- 02 vacation): each line's times as "7:00 AM - 3:30 PM", or its daily hours when it has no times, one under the other.
CREATE OR REPLACE FUNCTION "rptaScheduleDayTimes"(sched integer, code text) RETURNS text[] LANGUAGE sql STABLE AS $$
    SELECT array_agg((SELECT string_agg(CASE WHEN coalesce(sd."StartTime", sd."StopTime") IS NULL THEN to_char(sd."Hours", 'FM990.00') || ' hrs'
                                             ELSE concat_ws(' - ', to_char(sd."StartTime", 'FMHH12:MI AM'), to_char(sd."StopTime", 'FMHH12:MI AM')) END,
                                        E'\n' ORDER BY sd."StartTime", sd."ScheduleDetailID")
                      FROM "tblScheduleDetail" sd JOIN "tlnkScheduleDetailDay" dd USING ("ScheduleDetailID")
                      JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = sd."PaymentTypeID"
                      WHERE sd."ScheduleID" = sched AND pt."PaymentTypeCode" = code AND dd."DayID" = w) ORDER BY w)
    FROM generate_series(1, 7) w
$$;

-- The default attendance sheet: each day of each sheet's month with whether the schedule covers it, the schedule's
-- regular and vacation care times on each weekday (1 Sunday ... 7 Saturday), its memo, and the child, family (with its fee of the month), specialist,
-- provider (with its payment technician) and agency.
CREATE OR REPLACE FUNCTION "srptTimeSheet_Default"("criDivisionID" integer DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criPremium" integer DEFAULT 2, "criVariable" integer DEFAULT 2, "criLimitByCertDates" boolean DEFAULT false,
    "criLimitByChildTermDate" boolean DEFAULT false, "criLimitByFamilyTermDate" boolean DEFAULT false, "criProviderID" integer DEFAULT 0,
    "criProviderAPID" text DEFAULT NULL, "criMultipleSites" integer DEFAULT 2, "criReprint" boolean DEFAULT false, "criProviderStart" text DEFAULT NULL,
    "criProviderStop" text DEFAULT NULL, "criClassroomID" integer DEFAULT 0, "criProviderTypeID" integer DEFAULT 0, "criAgencyOwnedCenter" integer DEFAULT 2,
    "criFamilyID" integer DEFAULT 0, "criFamilyStart" text DEFAULT NULL, "criFamilyStop" text DEFAULT NULL, "criChildID" integer DEFAULT 0,
    "criChildStart" text DEFAULT NULL, "criChildStop" text DEFAULT NULL, "criScheduleID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0,
    "criSpecialistID" integer DEFAULT 0, "criUserID" integer DEFAULT NULL, "criSortBy" integer DEFAULT 1, "criLogJob" boolean DEFAULT false,
    "criBlank" boolean DEFAULT false, "criProviderAddress" integer DEFAULT 1, "criFamilyAddress" integer DEFAULT 1, "criTimeSheetIDStart" integer DEFAULT 0,
    "criTimeSheetIDStop" integer DEFAULT 0, "criGenerateHistory" boolean DEFAULT false, "criIncludePreviouslyPrintedTimesheets" boolean DEFAULT false,
    "criCountByProvider" integer DEFAULT 0, "criBasedFamilySpecialist" boolean DEFAULT false, "criAgencyID" integer DEFAULT 1, "criPaperless" integer DEFAULT 2,
    "criProgramGroupID" integer DEFAULT 0)
RETURNS SETOF "rptaTimeSheetDay"
LANGUAGE sql STABLE AS $$
    WITH d AS (SELECT * FROM "rptaTimeSheets"("criStartDate", "criStopDate", "criDivisionID", "criProviderID", "criProviderAPID", "criClassroomID",
                   "criProviderTypeID", "criFamilyID", "criChildID", "criScheduleID", "criProgramID", "criSpecialistID", "criProviderStart",
                   "criProviderStop", "criFamilyStart", "criFamilyStop", "criChildStart", "criChildStop", "criTimeSheetIDStart", "criTimeSheetIDStop",
                   "criProgramGroupID", "criLimitByCertDates", "criLimitByChildTermDate", "criLimitByFamilyTermDate", "criAgencyOwnedCenter")),
    -- each schedule's regular and vacation care times, once a schedule
    tm AS MATERIALIZED (SELECT q."ScheduleID", "rptaScheduleDayTimes"(q."ScheduleID", '01') reg, "rptaScheduleDayTimes"(q."ScheduleID", '02') vac
                        FROM (SELECT DISTINCT "ScheduleID" FROM d) q)
    SELECT d."TimeSheetID", '*' || coalesce(d."TimeSheetID"::text, d."ScheduleID" || '-' || to_char(d."MonthStart", 'YYYYMM')) || '*', d."ScheduleID",
           'Schedule ' || d."ScheduleID", extract(month FROM d."MonthStart")::int, to_char(d."MonthStart", 'FMMonth YYYY'), g::timestamp,
           NOT coalesce("criBlank", false) AND g::date BETWEEN s."StartDate"::date AND coalesce(s."StopDate", 'infinity')::date,
           tm.reg[1], tm.reg[2], tm.reg[3], tm.reg[4], tm.reg[5], tm.reg[6], tm.reg[7], tm.vac[1], tm.vac[2], tm.vac[3], tm.vac[4], tm.vac[5], tm.vac[6], tm.vac[7],
           c."ChildID", c."FirstName", c."LastName", extract(year FROM age(d."MonthStart", c."BirthDate"))::int, f."FamilyID",
           CASE WHEN "criSortBy" = 2 THEN p."ProviderName" ELSE f."PrimaryLastName" END, f."PrimaryFirstName", pg."ProgramCode", p."ProviderID",
           p."ProviderName", p."ProviderAPID", pt."ProviderType", p."Phone",
           CASE WHEN "criProviderAddress" = 2 AND p."MailAddress1" IS NOT NULL THEN p."MailAddress1" ELSE p."Address1" END,
           CASE WHEN "criProviderAddress" = 2 AND p."MailAddress1" IS NOT NULL THEN p."MailAddress2" ELSE p."Address2" END,
           CASE WHEN "criProviderAddress" = 2 AND p."MailAddress1" IS NOT NULL THEN p."MailCity" ELSE p."City" END,
           CASE WHEN "criProviderAddress" = 2 AND p."MailAddress1" IS NOT NULL THEN p."MailState" ELSE p."State" END,
           CASE WHEN "criProviderAddress" = 2 AND p."MailAddress1" IS NOT NULL THEN p."MailZipCode" ELSE p."ZipCode" END,
           a."AgencyName", a."Address1", a."Phone", a."LogoFile", f."PrimaryFirstName", f."PrimaryLastName", sp."FirstName", sp."LastName",
           a."City", a."State", a."ZipCode", sp."Phone", sp."Extension", sp."Email", f."SecondaryFirstName", f."SecondaryLastName",
           f."PrimaryHomePhone", f."CaseNumber", f."Spanish", u."FirstName", u."LastName", a."AgencyID", a."Address2", a."EmailAddress",
           extract(dow FROM g)::int + 1, to_char(d."MonthStart", 'FMMonth'), to_char(d."MonthStart", 'YYYY'),
           extract(year FROM d."MonthStart")::int, to_char(d."MonthStart", 'FMMonth'), d."MonthStart"::timestamp, d."MonthStop"::timestamp,
           s."StartDate", s."StopDate", s."WeeklyHoursRegular", s."PayActual", s."PayEnrolled", s."Memo", cl."ClassName", pg."ProgramID",
           pg."ProgramName", coalesce(pg."DisplayCode", pg."ProgramCode"), pt."ProviderTypeCode", c."BirthDate", fee."FullTimeFee"::numeric, fee."PartTimeFee"::numeric,
           p."Address1", p."Address2", p."City", p."State", p."ZipCode", p."Phone", p."City" || ', ' || p."State" || ' ' || p."ZipCode",
           p."AbsenceCharge", f."PrimaryHomePhone",
           CASE WHEN "criFamilyAddress" = 2 AND f."MailAddress1" IS NOT NULL THEN f."MailAddress1" ELSE f."Address1" END,
           CASE WHEN "criFamilyAddress" = 2 AND f."MailAddress1" IS NOT NULL THEN f."MailAddress2" ELSE f."Address2" END,
           CASE WHEN "criFamilyAddress" = 2 AND f."MailAddress1" IS NOT NULL THEN f."MailCity" ELSE f."City" END,
           CASE WHEN "criFamilyAddress" = 2 AND f."MailAddress1" IS NOT NULL THEN f."MailState" ELSE f."State" END,
           CASE WHEN "criFamilyAddress" = 2 AND f."MailAddress1" IS NOT NULL THEN f."MailZipCode" ELSE f."ZipCode" END,
           c."LastName" || ', ' || c."FirstName", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", sp."FirstName" || ' ' || sp."LastName",
           a."DepartmentPhone", a."DepartmentExtension", a."FaxNumber", pg."DisplayCode", h.variable,
           coalesce(s."StopDate", '9999-12-31'), d."MonthStop"::timestamp, -- SchedStopDate: an open schedule ends on the last date there is
           extract(month FROM d."MonthStart")::int, extract(year FROM d."MonthStart")::int, h.r[1], h.r[2], h.r[3], h.r[4], h.r[5], h.r[6], h.r[7],
           h.weekly, s."Premium", c."ConcurrentCare", coalesce(fee."FullTimeFee"::numeric, 0) + coalesce(fee."PartTimeFee"::numeric, 0) > 0,
           g2."ProgramGroupCode", coalesce(g2."ProgramGroupCode" = 'PDPS', false),
           m.cal[1], m.cal[2], m.cal[3], m.cal[4], m.cal[5], m.cal[6], m.cal[7], m.cal[8], m.cal[9], m.cal[10], m.cal[11], m.cal[12],
           m.cal[13], m.cal[14], m.cal[15], m.cal[16], m.cal[17], m.cal[18], m.cal[19], m.cal[20], m.cal[21], m.cal[22], m.cal[23],
           m.cal[24], m.cal[25], m.cal[26], m.cal[27], m.cal[28], m.cal[29], m.cal[30], m.cal[31],
           m.hs[1], m.hs[2], m.hs[3], m.hs[4], m.hs[5], m.hs[6], m.hs[7], m.hs[8], m.hs[9], m.hs[10], m.hs[11], m.hs[12], m.hs[13], m.hs[14],
           m.hs[15], m.hs[16], m.hs[17], m.hs[18], m.hs[19], m.hs[20], m.hs[21], m.hs[22], m.hs[23], m.hs[24], m.hs[25], m.hs[26], m.hs[27],
           m.hs[28], m.hs[29], m.hs[30], m.hs[31]
    FROM d JOIN "tblSchedule" s ON s."ScheduleID" = d."ScheduleID" JOIN "tblChild" c ON c."ChildID" = d."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = d."FamilyID" JOIN "tblProvider" p ON p."ProviderID" = d."ProviderID"
    LEFT JOIN "tlkpProviderType" pt ON pt."ProviderTypeID" = p."ProviderTypeID" LEFT JOIN "tblProgram" pg ON pg."ProgramID" = d."ProgramID"
    LEFT JOIN "tlkpProgramGroup" g2 ON g2."ProgramGroupID" = pg."ProgramGroupID" LEFT JOIN (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    LEFT JOIN LATERAL (SELECT t.* FROM "tlnkFamilySpecialist" fs JOIN "tlkpSpecialist" t USING ("SpecialistID")
                       WHERE fs."FamilyID" = f."FamilyID" ORDER BY fs."PrimarySpecialist" DESC LIMIT 1) sp ON true
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = s."ClassroomID" LEFT JOIN "tlkpSpecialist" u ON u."SpecialistID" = p."PaymentTechnician"
    -- the schedule's hours on each day of the week (1 Sunday ... 7 Saturday), its weekly hours and whether any line is variable
    LEFT JOIN LATERAL (SELECT array_agg((SELECT coalesce(sum(sd."Hours"), 0) FROM "tblScheduleDetail" sd JOIN "tlnkScheduleDetailDay" dd USING ("ScheduleDetailID")
                                         WHERE sd."ScheduleID" = s."ScheduleID" AND dd."DayID" = w) ORDER BY w) r,
                              (SELECT coalesce(bool_or(sd."Variable"), false) FROM "tblScheduleDetail" sd WHERE sd."ScheduleID" = s."ScheduleID") variable,
                              s."WeeklyHoursRegular" weekly
                       FROM generate_series(1, 7) w) h ON true
    LEFT JOIN LATERAL (SELECT x.* FROM "FamilyFees_FeeList"(f."FamilyID") x WHERE x."FamilyFeeEffectiveDate" <= d."MonthStop" LIMIT 1) fee ON true
    JOIN tm ON tm."ScheduleID" = s."ScheduleID"
    -- the sheet's month laid out by day of the month (empty past its end) with whether the schedule covers each day
    CROSS JOIN LATERAL (SELECT array_agg(CASE WHEN x <= d."MonthStop" THEN x::timestamp END ORDER BY x) cal,
                               array_agg(CASE WHEN x <= d."MonthStop" THEN (NOT coalesce("criBlank", false) AND x BETWEEN s."StartDate"::date
                                              AND coalesce(s."StopDate", 'infinity')::date)::int END ORDER BY x) hs
                        FROM generate_series(d."MonthStart", d."MonthStart" + 30, interval '1 day') x) m
    CROSS JOIN generate_series(d."MonthStart", d."MonthStop", interval '1 day') g
    WHERE coalesce("criIncludePreviouslyPrintedTimesheets", false) OR coalesce("criReprint", false) OR d."TimeSheetID" IS NULL
       OR coalesce("criTimeSheetIDStart", 0) <> 0
    ORDER BY CASE WHEN "criSortBy" = 2 THEN p."ProviderName" ELSE f."PrimaryLastName" END, f."PrimaryFirstName", p."ProviderName", p."ProviderID",
             c."LastName", c."FirstName", d."TimeSheetID", d."ScheduleID", coalesce(pg."DisplayCode", pg."ProgramCode"), d."MonthStart", g
$$;

-- The agencies' own attendance sheets (the layouts that the TimeSheetReportFormat option picks) print the days of the
-- default sheet: each is srptTimeSheet_Default under the name that its layout's branch calls, with the same criteria
-- (one row a sheet, its first day, for the layouts that lay the month out by day of the month or print a sheet a row).
DO $$ DECLARE n text; BEGIN
    FOREACH n IN ARRAY ARRAY['srptTimeSheet_Calendar', 'srptTimeSheet_TALREVAN', 'srptTimeSheet_TALREVANBridge', 'srptTimeSheet_SELVITOR', 'srptTimeSheet_ELRATIA',
        'srptTimeSheet_Lordavel', 'srptTimeSheet_Beanstalk', 'srptTimeSheet_4CsRenroRio_CenterBased', 'srptTimeSheet_VALSATRO', 'srptTimeSheet_GARLAVIO',
        'srptTimeSheet_TALNOZO', 'srptTimeSheet_PELRELIA', 'srptTimeSheet_DORVAVAN', 'srptTimeSheet_WelvorixCollege', 'srptTimeSheet_4CsVelvora',
        'srptTimeSheet_GARBEMEX_DORROVO', 'srptTimeSheet_ValneLix', 'srptTimeSheet_ZenvoTra'] LOOP
        EXECUTE format('CREATE OR REPLACE FUNCTION %I("criDivisionID" integer DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criPremium" integer DEFAULT 2, "criVariable" integer DEFAULT 2, "criLimitByCertDates" boolean DEFAULT false,
    "criLimitByChildTermDate" boolean DEFAULT false, "criLimitByFamilyTermDate" boolean DEFAULT false, "criProviderID" integer DEFAULT 0,
    "criProviderAPID" text DEFAULT NULL, "criMultipleSites" integer DEFAULT 2, "criReprint" boolean DEFAULT false, "criProviderStart" text DEFAULT NULL,
    "criProviderStop" text DEFAULT NULL, "criClassroomID" integer DEFAULT 0, "criProviderTypeID" integer DEFAULT 0, "criAgencyOwnedCenter" integer DEFAULT 2,
    "criFamilyID" integer DEFAULT 0, "criFamilyStart" text DEFAULT NULL, "criFamilyStop" text DEFAULT NULL, "criChildID" integer DEFAULT 0,
    "criChildStart" text DEFAULT NULL, "criChildStop" text DEFAULT NULL, "criScheduleID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0,
    "criSpecialistID" integer DEFAULT 0, "criUserID" integer DEFAULT NULL, "criSortBy" integer DEFAULT 1, "criLogJob" boolean DEFAULT false,
    "criBlank" boolean DEFAULT false, "criProviderAddress" integer DEFAULT 1, "criFamilyAddress" integer DEFAULT 1, "criTimeSheetIDStart" integer DEFAULT 0,
    "criTimeSheetIDStop" integer DEFAULT 0, "criGenerateHistory" boolean DEFAULT false, "criIncludePreviouslyPrintedTimesheets" boolean DEFAULT false,
    "criCountByProvider" integer DEFAULT 0, "criBasedFamilySpecialist" boolean DEFAULT false, "criAgencyID" integer DEFAULT 1, "criPaperless" integer DEFAULT 2,
    "criProgramGroupID" integer DEFAULT 0,
    "criProviderSpecialistID" integer DEFAULT 0, "criPaymentTechnicianID" integer DEFAULT 0)
RETURNS SETOF "rptaTimeSheetDay" LANGUAGE sql STABLE AS $f$ SELECT %s FROM (SELECT r, row_number() OVER () n FROM "srptTimeSheet_Default"("criDivisionID", "criStartDate", "criStopDate", "criPremium", "criVariable", "criLimitByCertDates", "criLimitByChildTermDate", "criLimitByFamilyTermDate", "criProviderID", "criProviderAPID", "criMultipleSites", "criReprint", "criProviderStart", "criProviderStop", "criClassroomID", "criProviderTypeID", "criAgencyOwnedCenter", "criFamilyID", "criFamilyStart", "criFamilyStop", "criChildID", "criChildStart", "criChildStop", "criScheduleID", "criProgramID", "criSpecialistID", "criUserID", "criSortBy", "criLogJob", "criBlank", "criProviderAddress", "criFamilyAddress", "criTimeSheetIDStart", "criTimeSheetIDStop", "criGenerateHistory", "criIncludePreviouslyPrintedTimesheets", "criCountByProvider", "criBasedFamilySpecialist", "criAgencyID", "criPaperless", "criProgramGroupID") r) t WHERE %s ORDER BY %s t.n $f$', n,
            -- the TALREVAN signature sheets tick their memo box when the schedule has a memo (Memo 'true' or 'false')
            CASE WHEN n = 'srptTimeSheet_TALREVAN' THEN '(jsonb_populate_record(t.r, jsonb_build_object(''Memo'', coalesce((t.r)."Memo", '''') <> ''''))).*'
                 ELSE '(t.r).*' END,
            CASE WHEN n IN ('srptTimeSheet_Lordavel', 'srptTimeSheet_ValneLix', 'srptTimeSheet_TALREVAN', 'srptTimeSheet_Calendar', 'srptTimeSheet_SELVITOR')
            THEN '(r)."CalendarDate" = date_trunc(''month'', (r)."CalendarDate")' ELSE 'true' END,
            -- each layout's groups, outermost first, then the default sheet's own order
            CASE WHEN n IN ('srptTimeSheet_Beanstalk', 'srptTimeSheet_PELRELIA', 'srptTimeSheet_WelvorixCollege', 'srptTimeSheet_SELVITOR', 'srptTimeSheet_TALREVAN')
                THEN '(r)."TimeSheetID",'
                WHEN n = 'srptTimeSheet_GARBEMEX_DORROVO' THEN '(r)."TimeSheetID", (r)."ChildID", (r)."ProviderID", (r)."ProgramID",'
                WHEN n = 'srptTimeSheet_ELRATIA' THEN '(r)."SortByLastName", (r)."SortByFirstName", (r)."ProviderName", (r)."ProviderID", (r)."ChildID", (r)."ProgramID",'
                WHEN n IN ('srptTimeSheet_4CsRenroRio_CenterBased', 'srptTimeSheet_ZenvoTra', 'srptTimeSheet_GARLAVIO', 'srptTimeSheet_TALNOZO', 'srptTimeSheet_VALSATRO')
                THEN '(r)."SortByLastName", (r)."SortByFirstName", (r)."ProviderName", (r)."ProviderID", (r)."ChildLastName", (r)."ChildFirstName", (r)."ScheduleID", '
                     || CASE n WHEN 'srptTimeSheet_GARLAVIO' THEN '(r)."ProgramDisplay", ' WHEN 'srptTimeSheet_TALNOZO' THEN '' ELSE '(r)."ProgramName", ' END
                     || CASE WHEN n = 'srptTimeSheet_VALSATRO' THEN '(r)."Year", (r)."StartDate",' ELSE '(r)."ScheduleYear", (r)."ScheduleMonth",' END
                ELSE '' END);
    END LOOP;
END $$;

-- What the agencies' sheets read beside their rows: every agency's logo (a deleted one empty, which the layouts print
-- as none), the first agency's logo, the sheets' standing text, and a schedule's rates in the program (columns 5-10:
-- regular rate type, full-time and part-time rate of a line that is not vacation care (payment type 02), then a vacation line's).
CREATE OR REPLACE FUNCTION "srptTimeSheet_AllAgencyLogo"() RETURNS TABLE ("AgencyID" integer, "Image" bytea) LANGUAGE sql STABLE AS $$
    SELECT DISTINCT ON (i."AgencyID") i."AgencyID", coalesce(i."Image", '') FROM "tblAgencyImage" i ORDER BY i."AgencyID", i."AgencyImageID"
$$;
CREATE OR REPLACE FUNCTION "srptFamilyFeeStatement_AgencyLogo"() RETURNS TABLE ("Image" bytea) LANGUAGE sql STABLE AS $$
    SELECT "Image" FROM "srptTimeSheet_AllAgencyLogo"() LIMIT 1
$$;
CREATE OR REPLACE FUNCTION "srptTimeSheet_Text"() RETURNS TABLE ("TimeSheetText" text) LANGUAGE sql STABLE AS $$
    SELECT t."TimeSheetText" FROM "tlkpTimeSheetText" t ORDER BY t."TimeSheetTextID"
$$;
CREATE OR REPLACE FUNCTION "srptTimeSheet_Calendar_SchedData"("criScheduleID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criChildAge" integer DEFAULT NULL)
RETURNS TABLE ("ScheduleID" integer, "ProgramID" integer, "ScheduleDetailID" integer, "Hours" numeric, "WeeklyHours" numeric,
               "RegRateType" text, "RegFTRate" numeric, "RegPTRate" numeric, "VacRateType" text, "VacFTRate" numeric, "VacPTRate" numeric)
LANGUAGE sql STABLE AS $$
    SELECT d."ScheduleID", d."ProgramID", d."ScheduleDetailID", d."Hours", d."WeeklyHours", CASE WHEN NOT v.vac THEN r."RateType" END,
           CASE WHEN NOT v.vac THEN d."FullTimeRate" END, CASE WHEN NOT v.vac THEN d."PartTimeRate" END,
           CASE WHEN v.vac THEN r."RateType" END, CASE WHEN v.vac THEN d."FullTimeRate" END, CASE WHEN v.vac THEN d."PartTimeRate" END
    FROM "tblScheduleDetail" d LEFT JOIN "tlkpRateType" r ON r."RateTypeID" = d."RateTypeID"
    CROSS JOIN LATERAL (SELECT coalesce((SELECT pt."PaymentTypeCode" = '02' FROM "tlkpPaymentType" pt WHERE pt."PaymentTypeID" = d."PaymentTypeID"), false) vac) v
    WHERE d."ScheduleID" = "criScheduleID" AND (coalesce("criProgramID", 0) = 0 OR d."ProgramID" = "criProgramID")
    ORDER BY d."ScheduleDetailID"
$$;

DO $$ BEGIN
    IF to_regtype('"rptaClassroomDay"') IS NULL THEN
        CREATE TYPE "rptaClassroomDay" AS ("CalendarDate" timestamp, "ReportDate" timestamp, "ProviderID" integer, "ProviderName" text, "Address1" text, "Address2" text, "City" text,
    "State" text, "ZipCode" text, "Phone" text, "ClassroomID" integer, "ClassName" text, "MaximumEnrollment" integer, "CurrentEnrollment" bigint,
    "TeacherFirstName" text, "TeacherLastName" text, "ChildID" integer, "ChildFirstName" text, "ChildLastName" text, "StartTime" timestamp,
    "StopTime" timestamp, "AgencyName" text);
    END IF;
END $$;

-- Classroom attendance sheets: each child with a schedule in a classroom of the provider on each day of the period, with
-- the classroom's primary teacher, its capacity and children that day, the schedule's hours, the provider's main or
-- mailing address (PrintAddress 1/2) and the agency (or the family's specialist's agency when SpecialistBased).
CREATE OR REPLACE FUNCTION "rptaClassroomDays"(ps timestamp, pe timestamp, div integer, prov integer, cls integer, addr integer, famspec boolean, agency integer)
RETURNS SETOF "rptaClassroomDay"
LANGUAGE sql STABLE AS $$
    WITH k AS (
        SELECT g::timestamp d, s."ScheduleID", s."ChildID", s."ClassroomID", s."ProviderID", f."FamilyID"
        FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID" JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        CROSS JOIN generate_series(ps::date, coalesce(pe, ps)::date, interval '1 day') g
        WHERE g BETWEEN s."StartDate" AND coalesce(s."StopDate", 'infinity') AND s."ClassroomID" IS NOT NULL
          AND (coalesce(div, 0) = 0 OR f."DivisionID" = div) AND (coalesce(prov, 0) = 0 OR s."ProviderID" = prov)
          AND (coalesce(cls, 0) = 0 OR s."ClassroomID" = cls))
    SELECT k.d, k.d, p."ProviderID", p."ProviderName",
           CASE WHEN addr = 2 AND p."MailAddress1" IS NOT NULL THEN p."MailAddress1" ELSE p."Address1" END,
           CASE WHEN addr = 2 AND p."MailAddress1" IS NOT NULL THEN p."MailAddress2" ELSE p."Address2" END,
           CASE WHEN addr = 2 AND p."MailAddress1" IS NOT NULL THEN p."MailCity" ELSE p."City" END,
           CASE WHEN addr = 2 AND p."MailAddress1" IS NOT NULL THEN p."MailState" ELSE p."State" END,
           CASE WHEN addr = 2 AND p."MailAddress1" IS NOT NULL THEN p."MailZipCode" ELSE p."ZipCode" END, p."Phone",
           cl."ClassroomID", cl."ClassName", cl."MaximumEnrollment",
           (SELECT count(DISTINCT y."ChildID") FROM k y WHERE y."ClassroomID" = k."ClassroomID" AND y.d = k.d), t."FirstName", t."LastName",
           c."ChildID", c."FirstName", c."LastName",
           (SELECT min(sd."StartTime") FROM "tblScheduleDetail" sd WHERE sd."ScheduleID" = k."ScheduleID"),
           (SELECT max(sd."StopTime") FROM "tblScheduleDetail" sd WHERE sd."ScheduleID" = k."ScheduleID"),
           coalesce((SELECT a."AgencyName" FROM "tlnkFamilySpecialist" fs JOIN "tlkpSpecialist" sp USING ("SpecialistID") JOIN "tblAgency" a ON a."AgencyID" = sp."AgencyID"
                     WHERE coalesce(famspec, false) AND fs."FamilyID" = k."FamilyID" ORDER BY fs."PrimarySpecialist" DESC LIMIT 1),
                    (SELECT a."AgencyName" FROM "tblAgency" a ORDER BY a."AgencyID" = agency DESC, a."AgencyID" LIMIT 1))
    FROM k JOIN "tblProvider" p ON p."ProviderID" = k."ProviderID" JOIN "tblClassroom" cl ON cl."ClassroomID" = k."ClassroomID"
    JOIN "tblChild" c ON c."ChildID" = k."ChildID"
    LEFT JOIN LATERAL (SELECT x.* FROM "tblClassroomTeacher" x WHERE x."ClassroomID" = cl."ClassroomID" AND coalesce(x."StartDate", k.d) <= k.d
                       AND coalesce(x."StopDate", k.d) >= k.d ORDER BY x."PrimaryTeacher" DESC, x."ClassroomTeacherID" LIMIT 1) t ON true
    ORDER BY p."ProviderName", cl."ClassName", k.d, c."LastName", c."FirstName"
$$;
CREATE OR REPLACE FUNCTION "srptTimeSheet_DailyByClassroom"("criDate" timestamp DEFAULT NULL, "criDivisionID" integer DEFAULT 0,
    "criProviderID" integer DEFAULT 0, "criClassroomID" integer DEFAULT 0, "criPrintAddress" integer DEFAULT 1,
    "criBasedFamilySpecialist" integer DEFAULT 0, "criAgencyID" integer DEFAULT 1)
RETURNS SETOF "rptaClassroomDay" LANGUAGE sql STABLE AS $$
    SELECT * FROM "rptaClassroomDays"("criDate", "criDate", "criDivisionID", "criProviderID", "criClassroomID", "criPrintAddress",
                                      "criBasedFamilySpecialist" <> 0, "criAgencyID")
$$;
CREATE OR REPLACE FUNCTION "srptTimeSheet_CCC"("criDivisionID" integer DEFAULT 0, "criDateFrom" timestamp DEFAULT NULL,
    "criDateTo" timestamp DEFAULT NULL, "criProviderID" integer DEFAULT 0, "criClassroomID" integer DEFAULT 0, "criPrintAddress" integer DEFAULT 1,
    "criBasedFamilySpecialist" integer DEFAULT 0, "criAgencyID" integer DEFAULT 1)
RETURNS SETOF "rptaClassroomDay" LANGUAGE sql STABLE AS $$
    -- the layout's groups (the day outermost), then the classroom days' own order
    SELECT (t.r).* FROM (SELECT r, row_number() OVER () n FROM "rptaClassroomDays"("criDateFrom", "criDateTo", "criDivisionID", "criProviderID", "criClassroomID",
                         "criPrintAddress", "criBasedFamilySpecialist" <> 0, "criAgencyID") r) t
    ORDER BY (r)."CalendarDate", (r)."ProviderName", (r)."ProviderID", (r)."ClassName", (r)."ClassroomID", t.n
$$;
CREATE OR REPLACE FUNCTION "srptTimeSheet_GARMEZA"("criDivisionID" integer DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criProviderID" integer DEFAULT 0, "criClassroomID" integer DEFAULT 0, "criPrintAddress" integer DEFAULT 1,
    "criBasedFamilySpecialist" integer DEFAULT 0, "criAgencyID" integer DEFAULT 1)
RETURNS SETOF "rptaClassroomDay" LANGUAGE sql STABLE AS $$
    -- the layout's groups (the day outermost), then the classroom days' own order
    SELECT (t.r).* FROM (SELECT r, row_number() OVER () n FROM "rptaClassroomDays"("criStartDate", "criStopDate", "criDivisionID", "criProviderID", "criClassroomID",
                         "criPrintAddress", "criBasedFamilySpecialist" <> 0, "criAgencyID") r) t
    ORDER BY (r)."CalendarDate", (r)."ProviderID", (r)."ClassroomID", t.n
$$;
-- A classroom's weekly sheet: each child's week (Monday to Friday, dates as text) with its scheduled times each day.
CREATE OR REPLACE FUNCTION "srptTimeSheet_Welvorix_Weekly"("criDivisionID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0,
    "criClassroomID" integer DEFAULT 0, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criAgencyID" integer DEFAULT 1)
RETURNS TABLE ("ProviderID" integer, "ProviderName" text, "AgencyName" text, "ClassroomName" text, "ChildID" integer, "ChildName" text,
               "WeekStart" timestamp, "WeekStop" timestamp, "Monday" text, "Tuesday" text, "Wednesday" text, "Thursday" text, "Friday" text,
               "MondayStart" timestamp, "MondayStop" timestamp, "TuesdayStart" timestamp, "TuesdayStop" timestamp, "WednesdayStart" timestamp,
               "WednesdayStop" timestamp, "ThursdayStart" timestamp, "ThursdayStop" timestamp, "FridayStart" timestamp, "FridayStop" timestamp)
LANGUAGE sql STABLE AS $$
    WITH d AS (SELECT x.*, date_trunc('week', x."CalendarDate") w, extract(isodow FROM x."CalendarDate") dow
               FROM "rptaClassroomDays"("criStartDate", "criStopDate", "criDivisionID", "criProviderID", "criClassroomID", 1, false, "criAgencyID") x)
    SELECT d."ProviderID", min(d."ProviderName"), min(d."AgencyName"), min(d."ClassName"), d."ChildID", min(d."ChildLastName" || ', ' || d."ChildFirstName"),
           d.w, d.w + interval '4 days', to_char(d.w, 'MM/DD/YYYY'), to_char(d.w + interval '1 day', 'MM/DD/YYYY'),
           to_char(d.w + interval '2 days', 'MM/DD/YYYY'), to_char(d.w + interval '3 days', 'MM/DD/YYYY'), to_char(d.w + interval '4 days', 'MM/DD/YYYY'),
           min(d."StartTime") FILTER (WHERE dow = 1), max(d."StopTime") FILTER (WHERE dow = 1), min(d."StartTime") FILTER (WHERE dow = 2),
           max(d."StopTime") FILTER (WHERE dow = 2), min(d."StartTime") FILTER (WHERE dow = 3), max(d."StopTime") FILTER (WHERE dow = 3),
           min(d."StartTime") FILTER (WHERE dow = 4), max(d."StopTime") FILTER (WHERE dow = 4), min(d."StartTime") FILTER (WHERE dow = 5),
           max(d."StopTime") FILTER (WHERE dow = 5)
    FROM d WHERE d.dow <= 5 GROUP BY d."ProviderID", d."ClassroomID", d."ChildID", d.w ORDER BY 2, 1, d.w, 4, 6
$$;

-- The attendance sheets as a text export: one row per sheet (each value goes on a line of its own), from the sheets that
-- the default layout prints.
CREATE OR REPLACE FUNCTION "srptTimeSheet_Export"("criDivisionID" integer DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criPremium" integer DEFAULT 2, "criVariable" integer DEFAULT 2, "criLimitByCertDates" boolean DEFAULT false,
    "criLimitByChildTermDate" boolean DEFAULT false, "criLimitByFamilyTermDate" boolean DEFAULT false, "criProviderID" integer DEFAULT 0,
    "criProviderAPID" text DEFAULT NULL, "criMultipleSites" integer DEFAULT 2, "criReprint" boolean DEFAULT false, "criProviderStart" text DEFAULT NULL,
    "criProviderStop" text DEFAULT NULL, "criClassroomID" integer DEFAULT 0, "criProviderTypeID" integer DEFAULT 0, "criAgencyOwnedCenter" integer DEFAULT 2,
    "criFamilyID" integer DEFAULT 0, "criFamilyStart" text DEFAULT NULL, "criFamilyStop" text DEFAULT NULL, "criChildID" integer DEFAULT 0,
    "criChildStart" text DEFAULT NULL, "criChildStop" text DEFAULT NULL, "criScheduleID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0,
    "criSpecialistID" integer DEFAULT 0, "criUserID" integer DEFAULT NULL, "criSortBy" integer DEFAULT 1, "criLogJob" boolean DEFAULT false,
    "criBlank" boolean DEFAULT false, "criProviderAddress" integer DEFAULT 1, "criFamilyAddress" integer DEFAULT 1, "criTimeSheetIDStart" integer DEFAULT 0,
    "criTimeSheetIDStop" integer DEFAULT 0, "criGenerateHistory" boolean DEFAULT false, "criIncludePreviouslyPrintedTimesheets" boolean DEFAULT false,
    "criCountByProvider" integer DEFAULT 0, "criBasedFamilySpecialist" boolean DEFAULT false, "criAgencyID" integer DEFAULT 1, "criPaperless" integer DEFAULT 2,
    "criProgramGroupID" integer DEFAULT 0)
RETURNS TABLE ("Barcode" text, "MonthName" text, "ChildID" integer, "ChildName" text, "FamilyName" text, "ProviderID" integer,
               "ProviderName" text, "ProviderAddress" text, "ProviderCityStateZip" text, "ProgramCode" text, "AgencyName" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT ON (x."ProviderID", x."SortByLastName", x."SortByFirstName", x."ChildLastName", x."ChildFirstName", x."ScheduleID", x."ScheduleMonth")
           x."Barcode", x."MonthName", x."ChildID", x."ChildLastName" || ', ' || x."ChildFirstName", x."FamilyLastName" || ', ' || x."FamilyFirstName",
           x."ProviderID", x."ProviderName", x."ProviderAddress1", x."ProviderCity" || ', ' || x."ProviderState" || ' ' || x."ProviderZipCode",
           x."ProgramCode", x."AgencyName"
    FROM "srptTimeSheet_Default"(
        "criDivisionID", "criStartDate", "criStopDate", "criPremium", "criVariable", "criLimitByCertDates",
        "criLimitByChildTermDate", "criLimitByFamilyTermDate", "criProviderID", "criProviderAPID", "criMultipleSites",
        "criReprint", "criProviderStart", "criProviderStop", "criClassroomID", "criProviderTypeID", "criAgencyOwnedCenter",
        "criFamilyID", "criFamilyStart", "criFamilyStop", "criChildID", "criChildStart", "criChildStop", "criScheduleID",
        "criProgramID", "criSpecialistID", "criUserID", "criSortBy", "criLogJob", "criBlank", "criProviderAddress",
        "criFamilyAddress", "criTimeSheetIDStart", "criTimeSheetIDStop", "criGenerateHistory",
        "criIncludePreviouslyPrintedTimesheets", "criCountByProvider", "criBasedFamilySpecialist", "criAgencyID", "criPaperless",
        "criProgramGroupID") x
    ORDER BY x."ProviderID", x."SortByLastName", x."SortByFirstName", x."ChildLastName", x."ChildFirstName", x."ScheduleID", x."ScheduleMonth"
$$;

-- The sheets the criteria select, counted per provider.
CREATE OR REPLACE FUNCTION "srptTimeSheet_CountByProvider"("criDivisionID" integer DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criPremium" integer DEFAULT 2, "criVariable" integer DEFAULT 2, "criLimitByCertDates" boolean DEFAULT false,
    "criLimitByChildTermDate" boolean DEFAULT false, "criLimitByFamilyTermDate" boolean DEFAULT false, "criProviderID" integer DEFAULT 0,
    "criProviderAPID" text DEFAULT NULL, "criMultipleSites" integer DEFAULT 2, "criReprint" boolean DEFAULT false, "criProviderStart" text DEFAULT NULL,
    "criProviderStop" text DEFAULT NULL, "criClassroomID" integer DEFAULT 0, "criProviderTypeID" integer DEFAULT 0, "criAgencyOwnedCenter" integer DEFAULT 2,
    "criFamilyID" integer DEFAULT 0, "criFamilyStart" text DEFAULT NULL, "criFamilyStop" text DEFAULT NULL, "criChildID" integer DEFAULT 0,
    "criChildStart" text DEFAULT NULL, "criChildStop" text DEFAULT NULL, "criScheduleID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0,
    "criSpecialistID" integer DEFAULT 0, "criUserID" integer DEFAULT NULL, "criSortBy" integer DEFAULT 1, "criLogJob" boolean DEFAULT false,
    "criBlank" boolean DEFAULT false, "criProviderAddress" integer DEFAULT 1, "criFamilyAddress" integer DEFAULT 1, "criTimeSheetIDStart" integer DEFAULT 0,
    "criTimeSheetIDStop" integer DEFAULT 0, "criGenerateHistory" boolean DEFAULT false, "criIncludePreviouslyPrintedTimesheets" boolean DEFAULT false,
    "criCountByProvider" integer DEFAULT 0, "criBasedFamilySpecialist" boolean DEFAULT false, "criAgencyID" integer DEFAULT 1, "criPaperless" integer DEFAULT 2,
    "criProgramGroupID" integer DEFAULT 0)
RETURNS TABLE ("ProviderID" integer, "ProviderName" text, "TimeSheetCount" bigint)
LANGUAGE sql STABLE AS $$
    SELECT p."ProviderID", p."ProviderName", count(*)
    FROM "rptaTimeSheets"("criStartDate", "criStopDate", "criDivisionID", "criProviderID", "criProviderAPID", "criClassroomID",
        "criProviderTypeID", "criFamilyID", "criChildID", "criScheduleID", "criProgramID", "criSpecialistID", "criProviderStart", "criProviderStop",
        "criFamilyStart", "criFamilyStop", "criChildStart", "criChildStop", "criTimeSheetIDStart", "criTimeSheetIDStop", "criProgramGroupID",
        "criLimitByCertDates", "criLimitByChildTermDate", "criLimitByFamilyTermDate", "criAgencyOwnedCenter") t
    JOIN "tblProvider" p ON p."ProviderID" = t."ProviderID"
    WHERE coalesce("criIncludePreviouslyPrintedTimesheets", false) OR coalesce("criReprint", false) OR t."TimeSheetID" IS NULL OR coalesce("criTimeSheetIDStart", 0) <> 0
    GROUP BY p."ProviderID", p."ProviderName" ORDER BY p."ProviderName"
$$;

-- The number of attendance sheets the criteria select (the screen's count before printing). A table, so that it is planned
-- with the criteria's values.
CREATE OR REPLACE FUNCTION "srptTimeSheet_Count"("criDivisionID" integer DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criPremium" integer DEFAULT 2, "criVariable" integer DEFAULT 2, "criLimitByCertDates" boolean DEFAULT false,
    "criLimitByChildTermDate" boolean DEFAULT false, "criLimitByFamilyTermDate" boolean DEFAULT false, "criProviderID" integer DEFAULT 0,
    "criProviderAPID" text DEFAULT NULL, "criMultipleSites" integer DEFAULT 2, "criReprint" boolean DEFAULT false, "criProviderStart" text DEFAULT NULL,
    "criProviderStop" text DEFAULT NULL, "criClassroomID" integer DEFAULT 0, "criProviderTypeID" integer DEFAULT 0, "criAgencyOwnedCenter" integer DEFAULT 2,
    "criFamilyID" integer DEFAULT 0, "criFamilyStart" text DEFAULT NULL, "criFamilyStop" text DEFAULT NULL, "criChildID" integer DEFAULT 0,
    "criChildStart" text DEFAULT NULL, "criChildStop" text DEFAULT NULL, "criScheduleID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0,
    "criSpecialistID" integer DEFAULT 0, "criUserID" integer DEFAULT NULL, "criSortBy" integer DEFAULT 1, "criLogJob" boolean DEFAULT false,
    "criBlank" boolean DEFAULT false, "criProviderAddress" integer DEFAULT 1, "criFamilyAddress" integer DEFAULT 1, "criTimeSheetIDStart" integer DEFAULT 0,
    "criTimeSheetIDStop" integer DEFAULT 0, "criGenerateHistory" boolean DEFAULT false, "criIncludePreviouslyPrintedTimesheets" boolean DEFAULT false,
    "criCountByProvider" integer DEFAULT 0, "criBasedFamilySpecialist" boolean DEFAULT false, "criAgencyID" integer DEFAULT 1, "criPaperless" integer DEFAULT 2,
    "criReportFormatID" text DEFAULT NULL, "criProgramGroupID" integer DEFAULT 0, "criProviderSpecialistID" integer DEFAULT 0,
    "criPaymentTechnicianID" integer DEFAULT 0) RETURNS TABLE ("TimeSheetCount" integer)
LANGUAGE sql STABLE AS $$
    SELECT coalesce(sum(t."TimeSheetCount"), 0)::int FROM "srptTimeSheet_CountByProvider"(
        "criDivisionID", "criStartDate", "criStopDate", "criPremium", "criVariable", "criLimitByCertDates",
        "criLimitByChildTermDate", "criLimitByFamilyTermDate", "criProviderID", "criProviderAPID", "criMultipleSites",
        "criReprint", "criProviderStart", "criProviderStop", "criClassroomID", "criProviderTypeID", "criAgencyOwnedCenter",
        "criFamilyID", "criFamilyStart", "criFamilyStop", "criChildID", "criChildStart", "criChildStop", "criScheduleID",
        "criProgramID", "criSpecialistID", "criUserID", "criSortBy", "criLogJob", "criBlank", "criProviderAddress",
        "criFamilyAddress", "criTimeSheetIDStart", "criTimeSheetIDStop", "criGenerateHistory",
        "criIncludePreviouslyPrintedTimesheets", "criCountByProvider", "criBasedFamilySpecialist", "criAgencyID", "criPaperless",
        "criProgramGroupID") t
    JOIN "tblProvider" p ON p."ProviderID" = t."ProviderID"
    WHERE (coalesce("criProviderSpecialistID", 0) = 0 OR p."ProviderSpecialistID" = "criProviderSpecialistID")
      AND (coalesce("criPaymentTechnicianID", 0) = 0 OR p."PaymentTechnician" = "criPaymentTechnicianID")
$$;

-- The attendance sheet due date for a service month's stop date: the system option TimeSheetDueDay (day of the
-- following month, default 5).
CREATE OR REPLACE FUNCTION "spGetTimeSheetDueDate"("criStopDate" timestamp DEFAULT NULL, OUT "DueDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT (date_trunc('month', coalesce("criStopDate", now())) + interval '1 month'
            + (coalesce((SELECT nullif(o."OptionValue", '') FROM "tlkpOption" o WHERE o."OptionName" = 'TimeSheetDueDay'), '5')::int - 1) * interval '1 day')::timestamp
$$;

-- The attendance sheet format of a program group.
CREATE OR REPLACE FUNCTION "spGetTimeSheetFormat"("criProgramGroupID" integer DEFAULT 0, OUT "TimeSheetReportFormatID" integer)
LANGUAGE sql STABLE AS $$
    SELECT g."TimeSheetReportFormatID" FROM "tlkpProgramGroup" g WHERE g."ProgramGroupID" = "criProgramGroupID"
$$;
