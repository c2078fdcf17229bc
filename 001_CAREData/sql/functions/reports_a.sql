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
