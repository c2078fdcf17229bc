-- CARE procedures as PostgreSQL functions: attendance tracking (entry, history, attendance sheets) and family fees
-- (fee entry, queue, history, adjustments, cash receipts, projections). Names and parameters are those the code
-- calls. Working attendance lives in tblAttendance/tblAttendanceDetail until it is submitted to
-- tblAttendanceHistory/tblAttendanceHistoryDetail. A schedule (tblSchedule) covers a child at a provider between its
-- dates; its details (tblScheduleDetail) are enrolled on the week days in tlnkScheduleDetailDay (DayID 1 = Sunday).

-- Some bodies call functions of files loaded after this one (core.sql's spGetNextID): they are checked when run.
SET check_function_bodies = false;

-- The hours of a schedule detail: its Hours, else the span from StartTime to StopTime.
CREATE OR REPLACE FUNCTION "AttendanceEntry_DetailHours"(d "tblScheduleDetail") RETURNS numeric
LANGUAGE sql IMMUTABLE AS $$
    SELECT coalesce(d."Hours", round((extract(epoch FROM (d."StopTime"::time - d."StartTime"::time)) / 3600)::numeric, 2), 0)
$$;

-- The care time (tlkpCareTime) whose hour band holds the hours.
CREATE OR REPLACE FUNCTION "AttendanceEntry_CareTime"(hours numeric) RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT c."CareTimeID" FROM "tlkpCareTime" c WHERE c."HoursStart" <= hours AND c."HoursStop" > hours
    ORDER BY c."CareTimeID" LIMIT 1
$$;

-- Fills working attendance from the schedules: one row a day for each child (all children when criChildID is 0 or
-- NULL) scheduled at the provider (and classroom) on that day, with the scheduled hours, programs and meals of the
-- details enrolled on that week day. Rows already there for those days are replaced. Returns the days written.
CREATE OR REPLACE FUNCTION "AttendanceEntry_Default"("criChildID" integer, "criProviderID" integer,
    "criClassroomID" integer, "criStartDate" timestamp, "criStopDate" timestamp) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    day record;
    att integer;
    written integer := 0;
BEGIN
    PERFORM "AttendanceEntry_Clear"("criChildID", "criProviderID", "criClassroomID", "criStartDate", "criStopDate");
    FOR day IN
        SELECT DISTINCT ON (s."ChildID", g.d) s."ChildID", g.d::timestamp AS d, s."ScheduleID", s."ClassroomID"
        FROM "tblSchedule" s
        CROSS JOIN generate_series("criStartDate"::date, "criStopDate"::date, interval '1 day') g(d)
        WHERE s."ProviderID" = "criProviderID" AND (coalesce("criChildID", 0) = 0 OR s."ChildID" = "criChildID")
          AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID")
          AND (s."StartDate" IS NULL OR s."StartDate"::date <= g.d) AND (s."StopDate" IS NULL OR s."StopDate"::date >= g.d)
        ORDER BY s."ChildID", g.d, s."ScheduleID"
    LOOP
        INSERT INTO "tblAttendance" ("ChildID", "ProviderID", "ClassroomID", "AttendanceDate", "TotalHours", "CareTimeID",
            "PaymentTypeID", "Breakfast", "Lunch", "Snack", "Dinner")
        SELECT day."ChildID", "criProviderID", day."ClassroomID", day.d, sum("AttendanceEntry_DetailHours"(sd)),
               "AttendanceEntry_CareTime"(sum("AttendanceEntry_DetailHours"(sd))), min(sd."PaymentTypeID"),
               coalesce(bool_or(sd."Breakfast"), false), coalesce(bool_or(sd."Lunch"), false),
               coalesce(bool_or(sd."Snack"), false), coalesce(bool_or(sd."Dinner"), false)
        FROM "tblScheduleDetail" sd
        WHERE sd."ScheduleID" = day."ScheduleID"
          AND EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = sd."ScheduleDetailID"
                      AND dd."DayID" = extract(dow FROM day.d) + 1)
        RETURNING "AttendanceID" INTO att;
        INSERT INTO "tblAttendanceDetail" ("AttendanceID", "TimeIn", "TimeOut", "Hours", "ProgramID", "ClassroomID", "ManualEntry")
        SELECT att, '1900-01-01'::timestamp + sd."StartTime"::time, '1900-01-01'::timestamp + sd."StopTime"::time,
               "AttendanceEntry_DetailHours"(sd), sd."ProgramID", day."ClassroomID", false
        FROM "tblScheduleDetail" sd
        WHERE sd."ScheduleID" = day."ScheduleID"
          AND EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = sd."ScheduleDetailID"
                      AND dd."DayID" = extract(dow FROM day.d) + 1);
        written := written + 1;
    END LOOP;
    RETURN written;
END
$$;

-- Deletes the working attendance of a child (all children when 0 or NULL) at a provider (and classroom) over the days.
CREATE OR REPLACE FUNCTION "AttendanceEntry_Clear"("criChildID" integer, "criProviderID" integer,
    "criClassroomID" integer, "criStartDate" timestamp, "criStopDate" timestamp) RETURNS integer
LANGUAGE sql AS $$
    WITH gone AS (
        SELECT a."AttendanceID" FROM "tblAttendance" a
        WHERE a."ProviderID" = "criProviderID" AND (coalesce("criChildID", 0) = 0 OR a."ChildID" = "criChildID")
          AND (coalesce("criClassroomID", 0) = 0 OR a."ClassroomID" = "criClassroomID")
          AND a."AttendanceDate"::date BETWEEN "criStartDate"::date AND "criStopDate"::date
    ), details AS (
        DELETE FROM "tblAttendanceDetail" d USING gone WHERE d."AttendanceID" = gone."AttendanceID"
    ), rows AS (
        DELETE FROM "tblAttendance" a USING gone WHERE a."AttendanceID" = gone."AttendanceID" RETURNING 1
    )
    SELECT count(*)::integer FROM rows
$$;

-- Moves the working attendance of the days into history: each detail takes the schedule detail of its program
-- (and that detail's rate type and rates) from the schedule covering the day. Returns the days moved.
CREATE OR REPLACE FUNCTION "AttendanceEntry_Post"("criChildID" integer, "criProviderID" integer,
    "criClassroomID" integer, "criStartDate" timestamp, "criStopDate" timestamp) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    a record;
    hist integer;
    moved integer := 0;
BEGIN
    FOR a IN
        SELECT * FROM "tblAttendance" t
        WHERE t."ProviderID" = "criProviderID" AND (coalesce("criChildID", 0) = 0 OR t."ChildID" = "criChildID")
          AND (coalesce("criClassroomID", 0) = 0 OR t."ClassroomID" = "criClassroomID")
          AND t."AttendanceDate"::date BETWEEN "criStartDate"::date AND "criStopDate"::date
    LOOP
        INSERT INTO "tblAttendanceHistory" ("ChildID", "ProviderID", "ClassroomID", "AttendanceDate", "TotalHours",
            "CareTimeID", "Breakfast", "Lunch", "Snack", "Dinner")
        VALUES (a."ChildID", a."ProviderID", a."ClassroomID", a."AttendanceDate", a."TotalHours", a."CareTimeID",
            a."Breakfast", a."Lunch", a."Snack", a."Dinner")
        RETURNING "AttendanceHistoryID" INTO hist;
        INSERT INTO "tblAttendanceHistoryDetail" ("AttendanceHistoryID", "TimeIn", "TimeOut", "Hours", "ProgramID",
            "ClassroomID", "ScheduleDetailID", "RateTypeID", "FullTimeRate", "PartTimeRate", "Pay", "ManualEntry")
        SELECT hist, d."TimeIn", d."TimeOut", d."Hours", d."ProgramID", d."ClassroomID", sd."ScheduleDetailID",
               sd."RateTypeID", sd."FullTimeRate", sd."PartTimeRate", true, d."ManualEntry"
        FROM "tblAttendanceDetail" d
        LEFT JOIN LATERAL (
            SELECT x.* FROM "tblSchedule" s JOIN "tblScheduleDetail" x ON x."ScheduleID" = s."ScheduleID"
            WHERE s."ChildID" = a."ChildID" AND s."ProviderID" = a."ProviderID"
              AND (s."StartDate" IS NULL OR s."StartDate"::date <= a."AttendanceDate"::date)
              AND (s."StopDate" IS NULL OR s."StopDate"::date >= a."AttendanceDate"::date)
            ORDER BY (x."ProgramID" IS NOT DISTINCT FROM d."ProgramID") DESC, x."ScheduleDetailID" LIMIT 1) sd ON true
        WHERE d."AttendanceID" = a."AttendanceID";
        DELETE FROM "tblAttendanceDetail" WHERE "AttendanceID" = a."AttendanceID";
        DELETE FROM "tblAttendance" WHERE "AttendanceID" = a."AttendanceID";
        moved := moved + 1;
    END LOOP;
    RETURN moved;
END
$$;

-- 1 when submitted attendance (history) exists for the child (all children when 0 or NULL) at the provider (and
-- classroom) within the days, else 0.
CREATE OR REPLACE FUNCTION "AttendanceEntry_InHistory"("criChildID" integer, "criProviderID" integer,
    "criClassroomID" integer, "criStartDate" timestamp, "criStopDate" timestamp) RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN EXISTS (
        SELECT 1 FROM "tblAttendanceHistory" h
        WHERE h."ProviderID" = "criProviderID" AND (coalesce("criChildID", 0) = 0 OR h."ChildID" = "criChildID")
          AND (coalesce("criClassroomID", 0) = 0 OR h."ClassroomID" = "criClassroomID")
          AND h."AttendanceDate"::date BETWEEN "criStartDate"::date AND "criStopDate"::date) THEN 1 ELSE 0 END
$$;

-- Monthly entry: calculate, clear, duplicate check, submit.
CREATE OR REPLACE FUNCTION "sfrmAttendanceEntry_DefaultAttendance"("criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$ SELECT "AttendanceEntry_Default"("criChildID", "criProviderID", NULL, "criStartDate", "criStopDate") $$;

CREATE OR REPLACE FUNCTION "sfrmAttendanceEntry_ClearAttendance"("criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS integer
LANGUAGE sql AS $$ SELECT "AttendanceEntry_Clear"("criChildID", "criProviderID", NULL, "criStartDate", "criStopDate") $$;

CREATE OR REPLACE FUNCTION "sfrmAttendanceEntry_History"("criChildID" integer DEFAULT NULL,
    "criClassroomID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL) RETURNS integer
LANGUAGE sql STABLE AS $$ SELECT "AttendanceEntry_InHistory"("criChildID", "criProviderID", "criClassroomID", "criStartDate", "criStopDate") $$;

CREATE OR REPLACE FUNCTION "sfrmAttendanceEntry_SubmitAttendance"("criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$ SELECT "AttendanceEntry_Post"("criChildID", "criProviderID", NULL, "criStartDate", "criStopDate") $$;

-- Daily entry: every child (or the one given) at the provider and classroom on one day.
CREATE OR REPLACE FUNCTION "sfrmAttendanceEntryDaily_DefaultAttendance"("criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criClassroomID" integer DEFAULT NULL,
    "criAttendanceDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$ SELECT "AttendanceEntry_Default"("criChildID", "criProviderID", "criClassroomID", "criAttendanceDate", "criAttendanceDate") $$;

CREATE OR REPLACE FUNCTION "sfrmAttendanceEntryDaily_ClearAttendance"("criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criClassroomID" integer DEFAULT NULL,
    "criAttendanceDate" timestamp DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$ SELECT "AttendanceEntry_Clear"("criChildID", "criProviderID", "criClassroomID", "criAttendanceDate", "criAttendanceDate") $$;

CREATE OR REPLACE FUNCTION "sfrmAttendanceEntryDaily_History"("criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criClassroomID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL) RETURNS integer
LANGUAGE sql STABLE AS $$ SELECT "AttendanceEntry_InHistory"("criChildID", "criProviderID", "criClassroomID", "criStartDate", "criStopDate") $$;

CREATE OR REPLACE FUNCTION "sfrmAttendanceEntryDaily_SubmitAttendance"("criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criClassroomID" integer DEFAULT NULL,
    "criAttendanceDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$ SELECT "AttendanceEntry_Post"("criChildID", "criProviderID", "criClassroomID", "criAttendanceDate", "criAttendanceDate") $$;

-- Bulk entry: every child at the provider (and classroom) over the days.
CREATE OR REPLACE FUNCTION "sfrmAttendanceEntryBulk_DefaultAttendance"("criClassroomID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$ SELECT "AttendanceEntry_Default"(NULL, "criProviderID", "criClassroomID", "criStartDate", "criStopDate") $$;

CREATE OR REPLACE FUNCTION "sfrmAttendanceEntry_ClearBulkAttendance"("criClassroomID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS integer
LANGUAGE sql AS $$ SELECT "AttendanceEntry_Clear"(NULL, "criProviderID", "criClassroomID", "criStartDate", "criStopDate") $$;

-- 1 when attendance for the provider's children over the days was already submitted (entered one child at a time).
CREATE OR REPLACE FUNCTION "sfrmAttendanceEntryBulk_History"("criProviderID" integer DEFAULT NULL,
    "criClassroomID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criAttendanceEntered" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql STABLE AS $$ SELECT "AttendanceEntry_InHistory"(NULL, "criProviderID", "criClassroomID", "criStartDate", "criStopDate") $$;

CREATE OR REPLACE FUNCTION "sfrmAttendanceEntry_SubmitBulkAttendance"("criProviderID" integer DEFAULT NULL,
    "criClassroomID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$ SELECT "AttendanceEntry_Post"(NULL, "criProviderID", "criClassroomID", "criStartDate", "criStopDate") $$;

-- Deletes submitted attendance of a child at a provider over the days (attendance history's Delete).
CREATE OR REPLACE FUNCTION "sdelAttendanceHistory"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS integer
LANGUAGE sql AS $$
    WITH gone AS (
        SELECT h."AttendanceHistoryID" FROM "tblAttendanceHistory" h
        WHERE h."ChildID" = "criChildID" AND h."ProviderID" = "criProviderID"
          AND h."AttendanceDate"::date BETWEEN "criStartDate"::date AND "criStopDate"::date
    ), details AS (
        DELETE FROM "tblAttendanceHistoryDetail" d USING gone WHERE d."AttendanceHistoryID" = gone."AttendanceHistoryID"
    ), rows AS (
        DELETE FROM "tblAttendanceHistory" h USING gone WHERE h."AttendanceHistoryID" = gone."AttendanceHistoryID" RETURNING 1
    )
    SELECT count(*)::integer FROM rows
$$;

-- The absence of a child on one day, as attendance entry sets it: the one-day absences on that day are replaced by
-- one of the given type (none when the type is 0).
CREATE OR REPLACE FUNCTION "sfrmAttendanceEntry_Absence"("criChildID" integer DEFAULT NULL,
    "criAbsenceDate" timestamp DEFAULT NULL, "criAbsenceTypeID" integer DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
BEGIN
    DELETE FROM "tblChildAbsence" WHERE "ChildID" = "criChildID"
        AND "AbsenceStartDate"::date = "criAbsenceDate"::date AND "AbsenceStopDate"::date = "criAbsenceDate"::date;
    IF coalesce("criAbsenceTypeID", 0) > 0 THEN
        INSERT INTO "tblChildAbsence" ("AbsenceTypeID", "ChildID", "AbsenceStartDate", "AbsenceStopDate", "EntryUserID", "EntryDate")
        VALUES ("criAbsenceTypeID", "criChildID", "criAbsenceDate"::date, "criAbsenceDate"::date,
                nullif(current_setting('care.user_id', true), '')::integer, localtimestamp);
    END IF;
    RETURN 1;
END
$$;

-- 1 when the user may enter data for the families concerned: the child's family (or, with no child, the families of
-- the children scheduled at the provider and classroom over the days) are in divisions linked to the user.
CREATE OR REPLACE FUNCTION "sfrmAttendanceEntry_ValidateDivision"("criScheduleOrAttendance" text DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criClassroomID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN EXISTS (
        SELECT 1 FROM "tblChild" c JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        WHERE (c."ChildID" = "criChildID" OR (coalesce("criChildID", 0) = 0 AND c."ChildID" IN (
                  SELECT s."ChildID" FROM "tblSchedule" s WHERE s."ProviderID" = "criProviderID"
                  AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID")
                  AND (s."StartDate" IS NULL OR s."StartDate" <= "criStopDate") AND (s."StopDate" IS NULL OR s."StopDate" >= "criStartDate"))))
          AND NOT EXISTS (SELECT 1 FROM "tlnkUserDivision" ud WHERE ud."UserID" = "criUserID" AND ud."DivisionID" = f."DivisionID"))
    THEN 0 ELSE 1 END
$$;

-- 1 when no family concerned is locked by the 8501 queue (a queue row effective on or after the first day), else 0.
CREATE OR REPLACE FUNCTION "sfrmAttendanceEntry_ValidateLockFamily"("criChildID" integer DEFAULT NULL,
    "criClassroomID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL) RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN EXISTS (
        SELECT 1 FROM "tblFENVARIO8501Queue" q JOIN "tblChild" c ON c."FamilyID" = q."FamilyID"
        WHERE q."EffectiveDate" >= "criStartDate"
          AND (c."ChildID" = "criChildID" OR (coalesce("criChildID", 0) = 0 AND c."ChildID" IN (
                  SELECT s."ChildID" FROM "tblSchedule" s WHERE s."ProviderID" = "criProviderID"
                  AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID")))))
    THEN 0 ELSE 1 END
$$;

-- The days of working attendance that fail the logic check: hours entered on a day the child is absent, or more
-- than 24 hours in a day.
CREATE OR REPLACE FUNCTION "AttendanceEntryValidate"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criClassroomID" integer DEFAULT NULL)
RETURNS TABLE ("ChildID" integer, "ProviderID" integer, "AttendanceDate" timestamp, "TotalHours" numeric,
    "CareTimeID" integer, "Breakfast" boolean, "Lunch" boolean, "Snack" boolean, "Dinner" boolean)
LANGUAGE sql STABLE AS $$
    SELECT a."ChildID", a."ProviderID", a."AttendanceDate", a."TotalHours", a."CareTimeID", a."Breakfast", a."Lunch",
           a."Snack", a."Dinner"
    FROM "tblAttendance" a
    WHERE a."ChildID" = "criChildID" AND a."ProviderID" = "criProviderID"
      AND (coalesce("criClassroomID", 0) = 0 OR a."ClassroomID" = "criClassroomID")
      AND a."AttendanceDate"::date BETWEEN "criStartDate"::date AND "criStopDate"::date
      AND (coalesce(a."TotalHours", 0) > 24 OR (coalesce(a."TotalHours", 0) > 0 AND EXISTS (
          SELECT 1 FROM "tblChildAbsence" ab WHERE ab."ChildID" = a."ChildID"
          AND a."AttendanceDate"::date BETWEEN ab."AbsenceStartDate"::date AND ab."AbsenceStopDate"::date)))
    ORDER BY a."AttendanceDate"
$$;

-- The days of working attendance with hours but no program.
CREATE OR REPLACE FUNCTION "AttendanceEntry_ValidateProgram"("criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criClassroomID" integer DEFAULT NULL, "criView" integer DEFAULT NULL)
RETURNS TABLE ("AttendanceDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT a."AttendanceDate" FROM "tblAttendance" a JOIN "tblAttendanceDetail" d ON d."AttendanceID" = a."AttendanceID"
    WHERE a."ChildID" = "criChildID" AND a."ProviderID" = "criProviderID"
      AND (coalesce("criClassroomID", 0) = 0 OR d."ClassroomID" = "criClassroomID")
      AND a."AttendanceDate"::date BETWEEN "criStartDate"::date AND "criStopDate"::date
      AND coalesce(d."Hours", 0) > 0 AND d."ProgramID" IS NULL
    ORDER BY 1
$$;

-- The days of unexcused absence (types coded UP) a child has in the fiscal year (from 1 July) of the given day,
-- leaving out the absence criExcludeID, with the days criStartDate..criStopDate of type criAbsenceTypeID added.
CREATE OR REPLACE FUNCTION "AttendanceEntry_UnexcusedDays"("criChildID" integer, "criExcludeID" integer,
    "criStartDate" timestamp, "criStopDate" timestamp, "criAbsenceTypeID" integer) RETURNS integer
LANGUAGE sql STABLE AS $$
    WITH fy AS (
        SELECT make_date(extract(year FROM "criStartDate" - interval '6 months')::integer, 7, 1) AS first
    ), days AS (
        SELECT g.d::date AS d FROM "tblChildAbsence" ab
        JOIN "tlkpAbsenceType" t ON t."AbsenceTypeID" = ab."AbsenceTypeID" AND trim(t."AbsenceTypeCode") = 'UP'
        CROSS JOIN LATERAL generate_series(ab."AbsenceStartDate"::date, ab."AbsenceStopDate"::date, interval '1 day') g(d)
        WHERE ab."ChildID" = "criChildID" AND ab."ChildAbsenceID" IS DISTINCT FROM "criExcludeID"
        UNION
        SELECT g.d::date FROM "tlkpAbsenceType" t
        CROSS JOIN generate_series("criStartDate"::date, "criStopDate"::date, interval '1 day') g(d)
        WHERE t."AbsenceTypeID" = "criAbsenceTypeID" AND trim(t."AbsenceTypeCode") = 'UP'
    )
    SELECT count(*)::integer FROM days, fy WHERE days.d >= fy.first AND days.d < fy.first + interval '1 year'
$$;

CREATE OR REPLACE FUNCTION "AttendanceEntry_ValidateUnexcused"("criChildID" integer DEFAULT NULL,
    "criAbsenceDate" timestamp DEFAULT NULL, "criAbsenceTypeID" integer DEFAULT NULL)
RETURNS TABLE ("Total" integer)
LANGUAGE sql STABLE AS $$ SELECT "AttendanceEntry_UnexcusedDays"("criChildID", NULL, "criAbsenceDate", "criAbsenceDate", "criAbsenceTypeID") $$;

CREATE OR REPLACE FUNCTION "ChildAbsence_ValidateUnexcused"("criChildAbsenceID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criAbsenceTypeID" integer DEFAULT NULL)
RETURNS TABLE ("Total" integer)
LANGUAGE sql STABLE AS $$ SELECT "AttendanceEntry_UnexcusedDays"("criChildID", "criChildAbsenceID", "criStartDate", "criStopDate", "criAbsenceTypeID") $$;

-- The children scheduled at the provider (and classroom) over the days, with their program and the hours submitted.
-- criAttendanceEntered: 1 only those with attendance submitted, 2 only those without, else all.
CREATE OR REPLACE FUNCTION "AttendanceEntryChildList"("criProviderID" integer DEFAULT NULL,
    "criClassroomID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criAttendanceEntered" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "ChildID_Display" integer, "LastName" text, "FirstName" text, "ChildName_Display" text,
    "ProgramName" text, "AttendanceEntered" text, "ChildName" text, "TotalHours" numeric)
LANGUAGE sql STABLE AS $$
    SELECT * FROM (
        SELECT c."ChildID" AS id, c."ChildID" AS shown, c."LastName" AS last, c."FirstName" AS first,
               c."LastName" || ', ' || c."FirstName" AS listed,
               (SELECT string_agg(DISTINCT p."ProgramName", ', ') FROM "tblScheduleDetail" sd
                JOIN "tblProgram" p ON p."ProgramID" = sd."ProgramID" WHERE sd."ScheduleID" = min(s."ScheduleID")) AS program,
               CASE WHEN h.hours IS NULL THEN 'No' ELSE 'Yes' END AS entered,
               c."FirstName" || ' ' || c."LastName" AS name, h.hours
        FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID"
        LEFT JOIN LATERAL (SELECT sum(x."TotalHours") AS hours FROM "tblAttendanceHistory" x
                           WHERE x."ChildID" = c."ChildID" AND x."ProviderID" = "criProviderID"
                           AND x."AttendanceDate"::date BETWEEN "criStartDate"::date AND "criStopDate"::date
                           HAVING count(*) > 0) h ON true
        WHERE s."ProviderID" = "criProviderID" AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID")
          AND (s."StartDate" IS NULL OR s."StartDate" <= "criStopDate") AND (s."StopDate" IS NULL OR s."StopDate" >= "criStartDate")
        GROUP BY c."ChildID", c."LastName", c."FirstName", h.hours) r
    WHERE coalesce("criAttendanceEntered", 0) NOT IN (1, 2)
       OR ("criAttendanceEntered" = 1) = (r.entered = 'Yes')
    ORDER BY 3, 4
$$;

-- Every family-level rights check reaches this (SecurityValidator.CheckUserDataRestrictionRights), the attendance and
-- fee screens' included: the user's rights on a family as restricted by the providers its children are scheduled
-- with. One row always; each right is 0 when a provider-security row of the user for one of those providers withholds
-- it, 1 when such rows grant it, NULL when the user has no such rows.
CREATE OR REPLACE FUNCTION "FamilyProvidersRestrictedRights"("criUserID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL)
RETURNS TABLE ("CanView" integer, "CanAdd" integer, "CanEdit" integer, "CanDelete" integer)
LANGUAGE sql STABLE AS $$
    SELECT min(ps."CanView"::integer), min(ps."CanAdd"::integer), min(ps."CanEdit"::integer), min(ps."CanDelete"::integer)
    FROM "tlnkProviderSecurity" ps
    WHERE ps."UserID" = "criUserID" AND ps."ProviderID" IN (
        SELECT s."ProviderID" FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID" WHERE c."FamilyID" = "criFamilyID")
$$;

-- Attendance sheets (tblTimeSheet): the programs and providers of a child's schedules over the days; with no child,
-- every active program (and no provider).
CREATE OR REPLACE FUNCTION "NewTimeSheet_Program"("criChildID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ProgramID" integer, "ProgramName" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT p."ProgramID", p."ProgramName" FROM "tblProgram" p
    WHERE CASE WHEN coalesce("criChildID", 0) = 0 THEN NOT p."Inactive" ELSE p."ProgramID" IN (
        SELECT sd."ProgramID" FROM "tblSchedule" s JOIN "tblScheduleDetail" sd ON sd."ScheduleID" = s."ScheduleID"
        WHERE s."ChildID" = "criChildID" AND (s."StartDate" IS NULL OR "criStopDate" IS NULL OR s."StartDate" <= "criStopDate")
          AND (s."StopDate" IS NULL OR "criStartDate" IS NULL OR s."StopDate" >= "criStartDate")) END
    ORDER BY 2
$$;

CREATE OR REPLACE FUNCTION "NewTimeSheet_Provider"("criChildID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ProviderID" integer, "ProviderName" text)
LANGUAGE sql STABLE AS $$
    SELECT p."ProviderID", p."ProviderName" FROM "tblSchedule" s JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    WHERE s."ChildID" = "criChildID" AND (s."StartDate" IS NULL OR "criStopDate" IS NULL OR s."StartDate" <= "criStopDate")
      AND (s."StopDate" IS NULL OR "criStartDate" IS NULL OR s."StopDate" >= "criStartDate")
    GROUP BY p."ProviderID", p."ProviderName" ORDER BY bool_or(s."PrimaryProvider") DESC, max(s."StartDate") DESC
$$;

-- Written here because attendance sheet status entry's search needs it: sheets by ID, child or provider whose period
-- overlaps the month searched (criteria left empty match everything).
CREATE OR REPLACE FUNCTION "Search_AttendanceSheetStatus"("criID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("TimeSheetID" integer, "StartDate" timestamp, "StopDate" timestamp, "ChildID" integer, "ProviderID" integer,
    "ChildName" text, "ProviderName" text)
LANGUAGE sql STABLE AS $$
    SELECT t."TimeSheetID", t."StartDate", t."StopDate", t."ChildID", t."ProviderID",
           coalesce(c."FirstName" || ' ' || c."LastName", ''), p."ProviderName"
    FROM "tblTimeSheet" t LEFT JOIN "tblChild" c ON c."ChildID" = t."ChildID" LEFT JOIN "tblProvider" p ON p."ProviderID" = t."ProviderID"
    WHERE (coalesce("criID", 0) = 0 OR t."TimeSheetID" = "criID") AND (coalesce("criChildID", 0) = 0 OR t."ChildID" = "criChildID")
      AND (coalesce("criProviderID", 0) = 0 OR t."ProviderID" = "criProviderID")
      AND ("criStartDate" IS NULL OR t."StopDate" >= "criStartDate") AND ("criStopDate" IS NULL OR t."StartDate" <= "criStopDate")
    ORDER BY t."TimeSheetID" DESC
$$;

------------------------------------------------------------------------------------------------------------------
-- Family fees. A family's fee is charged for each schedule detail of its children (schedules included in family
-- fees), month by month: the rate comes from the family fee schedule (tsysFamilyFee) in force at the month's end for
-- the family's size and income (its latest tblFamilyIncomeFeeHistory by then; none when that or the family waives
-- the fee): the full-time fee for 6 or more scheduled hours a day, else the part-time fee, per scheduled day.
-- Posted transactions are tblARLedger rows: fees (transaction type coded 01) add to their invoice, receipts
-- (tblCashReceiptResult, posted by spAR_InsertReceipt) and adjustments (code 03) change it by their Total.
------------------------------------------------------------------------------------------------------------------

-- The transaction type with the given code.
CREATE OR REPLACE FUNCTION "FamilyFee_TransactionType"(code text) RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT t."TransactionTypeID" FROM "tlkpTransactionType" t WHERE trim(t."TransactionTypeCode") = code ORDER BY 1 LIMIT 1
$$;

-- The families matching the fee screens' criteria (0 or NULL matches everything).
CREATE OR REPLACE FUNCTION "FamilyFee_Matches"(f "tblFamily", "criFamilyID" integer, "criDivisionID" integer, "criSpecialistID" integer)
RETURNS boolean
LANGUAGE sql STABLE AS $$
    SELECT (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
       AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
       AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs
            WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = "criSpecialistID"))
$$;

-- The fees the schedules give over the days, one row per schedule detail and month.
CREATE OR REPLACE FUNCTION "FamilyFee_Compute"("criFamilyID" integer, "criChildID" integer, "criDivisionID" integer,
    "criProgramID" integer, "criProgramGroupID" integer, "criSpecialistID" integer, "criProviderID" integer,
    "criStartDate" timestamp, "criStopDate" timestamp)
RETURNS TABLE ("FamilyID" integer, "ChildID" integer, "ProgramID" integer, "ScheduleID" integer, "ScheduleDetailID" integer,
    "ProviderID" integer, "StartDate" timestamp, "StopDate" timestamp, "PaymentTypeID" integer, "RateTypeID" integer,
    "CareTimeID" integer, "Rate" numeric, "Units" numeric, "Total" numeric)
LANGUAGE sql STABLE AS $$
    WITH det AS (
        SELECT f."FamilyID", s."ChildID", sd."ProgramID", s."ScheduleID", sd."ScheduleDetailID", s."ProviderID",
               sd."PaymentTypeID", sd."RateTypeID", "AttendanceEntry_DetailHours"(sd) AS hours, f."WaiveFee",
               greatest("criStartDate", coalesce(s."StartDate", "criStartDate"))::date AS pstart,
               least("criStopDate", coalesce(s."StopDate", "criStopDate"))::date AS pstop
        FROM "tblSchedule" s JOIN "tblScheduleDetail" sd ON sd."ScheduleID" = s."ScheduleID"
        JOIN "tblChild" c ON c."ChildID" = s."ChildID" JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        LEFT JOIN "tblProgram" p ON p."ProgramID" = sd."ProgramID"
        WHERE s."IncludeInFamilyFee" AND "FamilyFee_Matches"(f, "criFamilyID", "criDivisionID", "criSpecialistID")
          AND (coalesce("criChildID", 0) = 0 OR s."ChildID" = "criChildID")
          AND (coalesce("criProgramID", 0) = 0 OR sd."ProgramID" = "criProgramID")
          AND (coalesce("criProgramGroupID", 0) = 0 OR p."ProgramGroupID" = "criProgramGroupID")
          AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
    ), mon AS (
        SELECT det.*, greatest(pstart, m::date) AS mstart, least(pstop, (m + interval '1 month - 1 day')::date) AS mstop
        FROM det, generate_series(date_trunc('month', pstart), date_trunc('month', pstop), interval '1 month') m
        WHERE pstart <= pstop
    ), fee AS (
        SELECT mon.*,
               (SELECT count(*) FROM generate_series(mon.mstart, mon.mstop, interval '1 day') g
                WHERE EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = mon."ScheduleDetailID"
                              AND dd."DayID" = extract(dow FROM g) + 1))::numeric AS units,
               (SELECT CASE WHEN mon.hours >= 6 THEN ff."FTFee" ELSE ff."PTFee" END
                FROM "tblFamilyIncomeFeeHistory" i
                JOIN "tsysFamilyFee" ff ON ff."FamilySize" = i."Size" AND ff."FamilyIncome" <= coalesce(i."IncomeTotal", 0)
                     AND ff."EffectiveDate" <= mon.mstop AND (ff."RateTypeID" IS NULL OR ff."RateTypeID" = mon."RateTypeID")
                WHERE i."FamilyID" = mon."FamilyID" AND i."EffectiveDate" <= mon.mstop AND NOT i."WaiveFee" AND NOT mon."WaiveFee"
                  AND i."EffectiveDate" = (SELECT max(j."EffectiveDate") FROM "tblFamilyIncomeFeeHistory" j
                                           WHERE j."FamilyID" = mon."FamilyID" AND j."EffectiveDate" <= mon.mstop)
                ORDER BY ff."EffectiveDate" DESC, ff."FamilyIncome" DESC, ff."RateTypeID" NULLS LAST LIMIT 1) AS rate
        FROM mon
    )
    SELECT fee."FamilyID", fee."ChildID", fee."ProgramID", fee."ScheduleID", fee."ScheduleDetailID", fee."ProviderID",
           fee.mstart::timestamp, fee.mstop::timestamp, fee."PaymentTypeID", coalesce(fee."RateTypeID", 0),
           coalesce("AttendanceEntry_CareTime"(fee.hours), 0), fee.rate, fee.units, round(fee.rate * fee.units, 2)
    FROM fee WHERE coalesce(fee.rate, 0) > 0 AND fee.units > 0
    ORDER BY 1, 2, 7
$$;

-- Family fee calculations (spCalc, in payment.sql, hands its options other than 1 here): 3 fees for the fee entry screen
-- (tblFamilyFeeResult), 4 adjustments of posted fees (tblFamilyFeeAdjustmentResult: the fee the schedules give now
-- against the fee posted for the same child, program and days), 5 projections (tblFamilyFeeProjectionResult).
-- Each replaces the user's earlier results for the criteria. Returns the rows written.
CREATE OR REPLACE FUNCTION "spCalc_FamilyFee"("criOption" integer, "criFamilyID" integer, "criChildID" integer,
    "criDivisionID" integer, "criProgramID" integer, "criProgramGroupID" integer, "criSpecialistID" integer,
    "criProviderID" integer, "criStartDate" timestamp, "criStopDate" timestamp, "criUserID" integer,
    "criPreviouslyBilled" integer) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    n integer;
BEGIN
    IF "criOption" = 3 THEN
        PERFORM "sfrmFamilyFeeEntry_Clear"("criFamilyID", "criChildID", "criDivisionID", "criProgramID", "criSpecialistID",
            "criStartDate", "criStopDate", "criUserID", "criProviderID");
        INSERT INTO "tblFamilyFeeResult" ("FamilyID", "ChildID", "ProgramID", "ScheduleID", "ScheduleDetailID", "ProviderID",
            "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "UserID")
        SELECT c.*, "criUserID" FROM "FamilyFee_Compute"("criFamilyID", "criChildID", "criDivisionID", "criProgramID",
            "criProgramGroupID", "criSpecialistID", "criProviderID", "criStartDate", "criStopDate") c
        -- criPreviouslyBilled 0: only what no posted fee covers yet; 1: only what one does; else all.
        WHERE coalesce("criPreviouslyBilled", 2) NOT IN (0, 1) OR ("criPreviouslyBilled" = 1) = EXISTS (
            SELECT 1 FROM "tblARLedger" l WHERE l."ChildID" = c."ChildID" AND l."ProgramID" IS NOT DISTINCT FROM c."ProgramID"
            AND NOT l."Void" AND l."TransactionTypeID" = "FamilyFee_TransactionType"('01')
            AND l."StartDate" <= c."StopDate" AND l."StopDate" >= c."StartDate");
    ELSIF "criOption" = 4 THEN
        PERFORM "sfrmFamilyFeeAdjustmentUtility_Clear"("criDivisionID", "criFamilyID", "criStartDate", "criStopDate",
            "criChildID", "criProgramID", "criProgramGroupID", "criSpecialistID", "criUserID", "criProviderID");
        INSERT INTO "tblFamilyFeeAdjustmentResult" ("FamilyID", "ChildID", "ProgramID", "InvoiceID", "ScheduleID",
            "ScheduleDetailID", "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate",
            "Units", "Total", "RealProgramID", "RealPaymentTypeID", "RealRateTypeID", "RealCareTimeID", "RealRate",
            "RealUnits", "RealTotal", "AdjustmentTotal", "UserID")
        SELECT l."FamilyID", l."ChildID", l."ProgramID", l."InvoiceID", l."ScheduleID", c."ScheduleDetailID", l."ProviderID",
               l."StartDate", l."StopDate", l."PaymentTypeID", l."RateTypeID", l."CareTimeID", l."Rate", l."Units", l."Total",
               c."ProgramID", c."PaymentTypeID", c."RateTypeID", c."CareTimeID", coalesce(c."Rate", 0), coalesce(c."Units", 0),
               coalesce(c."Total", 0), coalesce(c."Total", 0) - l."Total" - coalesce((
                   SELECT sum(a."Total") FROM "tblARLedger" a WHERE a."InvoiceID" = l."InvoiceID" AND a."ChildID" = l."ChildID"
                   AND a."ProgramID" IS NOT DISTINCT FROM l."ProgramID" AND NOT a."Void"
                   AND a."TransactionTypeID" = "FamilyFee_TransactionType"('03')), 0),
               "criUserID"
        FROM "tblARLedger" l JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
        LEFT JOIN "tblProgram" p ON p."ProgramID" = l."ProgramID"
        LEFT JOIN LATERAL (SELECT x.* FROM "FamilyFee_Compute"(l."FamilyID", l."ChildID", NULL, l."ProgramID", NULL, NULL,
                           l."ProviderID", l."StartDate", l."StopDate") x LIMIT 1) c ON true
        WHERE NOT l."Void" AND l."TransactionTypeID" = "FamilyFee_TransactionType"('01')
          AND "FamilyFee_Matches"(f, "criFamilyID", "criDivisionID", "criSpecialistID")
          AND (coalesce("criChildID", 0) = 0 OR l."ChildID" = "criChildID")
          AND (coalesce("criProgramID", 0) = 0 OR l."ProgramID" = "criProgramID")
          AND (coalesce("criProgramGroupID", 0) = 0 OR p."ProgramGroupID" = "criProgramGroupID")
          AND (coalesce("criProviderID", 0) = 0 OR l."ProviderID" = "criProviderID")
          AND l."StartDate" <= "criStopDate" AND l."StopDate" >= "criStartDate";
        DELETE FROM "tblFamilyFeeAdjustmentResult" WHERE "UserID" = "criUserID" AND "AdjustmentTotal" = 0;
    ELSIF "criOption" = 5 THEN
        DELETE FROM "tblFamilyFeeProjectionResult" WHERE "UserID" IS NOT DISTINCT FROM "criUserID"
            AND (coalesce("criFamilyID", 0) = 0 OR "FamilyID" = "criFamilyID");
        INSERT INTO "tblFamilyFeeProjectionResult" ("FamilyID", "ChildID", "ProgramID", "ScheduleID", "ScheduleDetailID",
            "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "UserID")
        SELECT c.*, "criUserID" FROM "FamilyFee_Compute"("criFamilyID", "criChildID", "criDivisionID", "criProgramID",
            "criProgramGroupID", "criSpecialistID", "criProviderID", "criStartDate", "criStopDate") c;
    ELSE
        RETURN 0;
    END IF;
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;

-- Fee entry (tblFamilyFeeResult): clear, list by family, duplicate check, division check, submit to the queue.
CREATE OR REPLACE FUNCTION "sfrmFamilyFeeEntry_Clear"("criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criDivisionID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criPreviouslyBilled" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH gone AS (
        DELETE FROM "tblFamilyFeeResult" r USING "tblFamily" f
        WHERE f."FamilyID" = r."FamilyID" AND r."UserID" IS NOT DISTINCT FROM "criUserID"
          AND "FamilyFee_Matches"(f, "criFamilyID", "criDivisionID", "criSpecialistID")
          AND (coalesce("criChildID", 0) = 0 OR r."ChildID" = "criChildID")
          AND (coalesce("criProgramID", 0) = 0 OR r."ProgramID" = "criProgramID")
          AND (coalesce("criProviderID", 0) = 0 OR r."ProviderID" = "criProviderID")
          AND ("criStartDate" IS NULL OR r."StopDate" >= "criStartDate") AND ("criStopDate" IS NULL OR r."StartDate" <= "criStopDate")
        RETURNING 1)
    SELECT count(*)::integer FROM gone
$$;

-- Per family, the total of the rows a table holds for the criteria (the fee entry, queue and adjustment summaries).
CREATE OR REPLACE FUNCTION "FamilyFee_Summary"(totals jsonb, "criDivisionID" integer, "criSpecialistID" integer)
RETURNS TABLE ("FamilyID" integer, "PrimaryFirstName" text, "PrimaryLastName" text, "DivisionID" integer, "Division" text,
    "SpecialistID" integer, "FirstName" text, "LastName" text, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT f."FamilyID", f."PrimaryFirstName", f."PrimaryLastName", f."DivisionID", d."Division", sp."SpecialistID",
           sp."FirstName", sp."LastName", (t.value)::numeric
    FROM jsonb_each_text(totals) t JOIN "tblFamily" f ON f."FamilyID" = t.key::integer
    LEFT JOIN "tlkpDivision" d ON d."DivisionID" = f."DivisionID"
    LEFT JOIN LATERAL (SELECT s."SpecialistID", s."FirstName", s."LastName" FROM "tlnkFamilySpecialist" fs
                       JOIN "tlkpSpecialist" s ON s."SpecialistID" = fs."SpecialistID" WHERE fs."FamilyID" = f."FamilyID"
                       ORDER BY fs."PrimarySpecialist" DESC, fs."FamilySpecialistID" DESC LIMIT 1) sp ON true
    WHERE "FamilyFee_Matches"(f, NULL, "criDivisionID", "criSpecialistID")
    ORDER BY f."PrimaryLastName", f."PrimaryFirstName"
$$;

CREATE OR REPLACE FUNCTION "FamilyFeeEntry_FamilyList"("criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criDvisionID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criPreviouslyBilled" integer DEFAULT NULL, "criDebug" boolean DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "PrimaryFirstName" text, "PrimaryLastName" text, "DivisionID" integer, "Division" text,
    "SpecialistID" integer, "FirstName" text, "LastName" text, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT * FROM "FamilyFee_Summary"((SELECT coalesce(jsonb_object_agg(x.fam, x.total), '{}') FROM (
        SELECT r."FamilyID" AS fam, sum(r."Total") AS total FROM "tblFamilyFeeResult" r
        WHERE (coalesce("criFamilyID", 0) = 0 OR r."FamilyID" = "criFamilyID") AND (coalesce("criChildID", 0) = 0 OR r."ChildID" = "criChildID")
          AND (coalesce("criProgramID", 0) = 0 OR r."ProgramID" = "criProgramID") AND (coalesce("criProviderID", 0) = 0 OR r."ProviderID" = "criProviderID")
          AND ("criStartDate" IS NULL OR r."StopDate" >= "criStartDate") AND ("criStopDate" IS NULL OR r."StartDate" <= "criStopDate")
        GROUP BY r."FamilyID") x), "criDvisionID", "criSpecialistID")
$$;

-- The number of calculated fee rows of the user that a fee already queued or posted covers (same child, program and
-- overlapping days).
CREATE OR REPLACE FUNCTION "sfrmFamilyFeeEntry_DuplicateSubmission"("criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criDivisionID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criUserID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criPreviouslyBilled" integer DEFAULT NULL)
RETURNS TABLE ("Duplicates" integer)
LANGUAGE sql STABLE AS $$
    SELECT count(*)::integer FROM "tblFamilyFeeResult" r JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID"
    WHERE r."UserID" IS NOT DISTINCT FROM "criUserID" AND "FamilyFee_Matches"(f, "criFamilyID", "criDivisionID", "criSpecialistID")
      AND (coalesce("criChildID", 0) = 0 OR r."ChildID" = "criChildID") AND (coalesce("criProgramID", 0) = 0 OR r."ProgramID" = "criProgramID")
      AND (coalesce("criProviderID", 0) = 0 OR r."ProviderID" = "criProviderID")
      AND r."StopDate" >= "criStartDate" AND r."StartDate" <= "criStopDate"
      AND (EXISTS (SELECT 1 FROM "tblFamilyFeeQueue" q WHERE q."ChildID" = r."ChildID" AND q."ProgramID" IS NOT DISTINCT FROM r."ProgramID"
                   AND q."StartDate" <= r."StopDate" AND q."StopDate" >= r."StartDate")
        OR EXISTS (SELECT 1 FROM "tblARLedger" l WHERE l."ChildID" = r."ChildID" AND l."ProgramID" IS NOT DISTINCT FROM r."ProgramID"
                   AND NOT l."Void" AND l."TransactionTypeID" = "FamilyFee_TransactionType"('01')
                   AND l."StartDate" <= r."StopDate" AND l."StopDate" >= r."StartDate"))
$$;

-- 1 when every family concerned is in a division linked to the user.
CREATE OR REPLACE FUNCTION "sfrmFamilyFeeEntry_ValidateDivision"("criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criDivisionID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criUserID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criPreviouslyBilled" integer DEFAULT NULL,
    "criScheduleOrFee" text DEFAULT NULL, "criAction" text DEFAULT NULL) RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN EXISTS (
        SELECT 1 FROM "tblFamily" f
        WHERE "FamilyFee_Matches"(f, "criFamilyID", "criDivisionID", "criSpecialistID")
          AND (coalesce("criChildID", 0) = 0 OR EXISTS (SELECT 1 FROM "tblChild" c WHERE c."ChildID" = "criChildID" AND c."FamilyID" = f."FamilyID"))
          AND NOT EXISTS (SELECT 1 FROM "tlnkUserDivision" ud WHERE ud."UserID" = "criUserID" AND ud."DivisionID" = f."DivisionID"))
    THEN 0 ELSE 1 END
$$;

-- Submits the user's calculated fees for the criteria to the fee queue.
CREATE OR REPLACE FUNCTION "spAR_InsertFee"("criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criDivisionID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criPreviouslyBilled" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH moved AS (
        DELETE FROM "tblFamilyFeeResult" r USING "tblFamily" f
        WHERE f."FamilyID" = r."FamilyID" AND r."UserID" IS NOT DISTINCT FROM "criUserID"
          AND "FamilyFee_Matches"(f, "criFamilyID", "criDivisionID", "criSpecialistID")
          AND (coalesce("criChildID", 0) = 0 OR r."ChildID" = "criChildID") AND (coalesce("criProgramID", 0) = 0 OR r."ProgramID" = "criProgramID")
          AND (coalesce("criProviderID", 0) = 0 OR r."ProviderID" = "criProviderID")
          AND ("criStartDate" IS NULL OR r."StopDate" >= "criStartDate") AND ("criStopDate" IS NULL OR r."StartDate" <= "criStopDate")
        RETURNING r.*), queued AS (
        INSERT INTO "tblFamilyFeeQueue" ("UserID", "FamilyID", "ChildID", "ProgramID", "ProviderID", "StartDate", "StopDate",
            "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "QueueSubmissionDate")
        SELECT coalesce("criUserID", 0), m."FamilyID", m."ChildID", coalesce(m."ProgramID", 0), m."ProviderID", m."StartDate", m."StopDate",
               m."PaymentTypeID", m."RateTypeID", m."CareTimeID", m."Rate", m."Units", m."Total", localtimestamp FROM moved m
        RETURNING 1)
    SELECT count(*)::integer FROM queued
$$;

-- Fee queue (tblFamilyFeeQueue): list by family, delete the filtered set, post it to the ledger as invoices.
CREATE OR REPLACE FUNCTION "FamilyFee_QueueRows"("criFamilyID" integer, "criChildID" integer, "criDivisionID" integer,
    "criProgramID" integer, "criSpecialistID" integer, "criProviderID" integer, "criStartDate" timestamp, "criStopDate" timestamp)
RETURNS SETOF "tblFamilyFeeQueue"
LANGUAGE sql STABLE AS $$
    SELECT q.* FROM "tblFamilyFeeQueue" q JOIN "tblFamily" f ON f."FamilyID" = q."FamilyID"
    WHERE "FamilyFee_Matches"(f, "criFamilyID", "criDivisionID", "criSpecialistID")
      AND (coalesce("criChildID", 0) = 0 OR q."ChildID" = "criChildID") AND (coalesce("criProgramID", 0) = 0 OR q."ProgramID" = "criProgramID")
      AND (coalesce("criProviderID", 0) = 0 OR q."ProviderID" = "criProviderID")
      AND ("criStartDate" IS NULL OR q."StopDate" >= "criStartDate") AND ("criStopDate" IS NULL OR q."StartDate" <= "criStopDate")
$$;

CREATE OR REPLACE FUNCTION "FamilyFeeQueue_FamilyList"("criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criDvisionID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "PrimaryFirstName" text, "PrimaryLastName" text, "DivisionID" integer, "Division" text,
    "SpecialistID" integer, "FirstName" text, "LastName" text, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT * FROM "FamilyFee_Summary"((SELECT coalesce(jsonb_object_agg(x.fam, x.total), '{}') FROM (
        SELECT q."FamilyID" AS fam, sum(q."Total") AS total FROM "FamilyFee_QueueRows"("criFamilyID", "criChildID", "criDvisionID",
            "criProgramID", "criSpecialistID", "criProviderID", "criStartDate", "criStopDate") q GROUP BY q."FamilyID") x), NULL, NULL)
$$;

CREATE OR REPLACE FUNCTION "sdelFamilyFeeQueue"("criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criDivisionID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criInvoiceDate" timestamp DEFAULT NULL, "criProviderID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH gone AS (DELETE FROM "tblFamilyFeeQueue" q WHERE q."QueueID" IN (SELECT x."QueueID" FROM "FamilyFee_QueueRows"("criFamilyID",
        "criChildID", "criDivisionID", "criProgramID", "criSpecialistID", "criProviderID", "criStartDate", "criStopDate") x) RETURNING 1)
    SELECT count(*)::integer FROM gone
$$;

-- Posts the filtered queue: one new invoice (InvoiceID counter) per family, dated criInvoiceDate, in one batch.
CREATE OR REPLACE FUNCTION "spAR_InsertLedger"("criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criDivisionID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criInvoiceDate" timestamp DEFAULT NULL, "criProviderID" integer DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    fam integer;
    inv integer;
    batch integer := (SELECT "ID" FROM "spGetNextID"('BatchID'));
    n integer := 0;
BEGIN
    FOR fam IN SELECT DISTINCT q."FamilyID" FROM "FamilyFee_QueueRows"("criFamilyID", "criChildID", "criDivisionID", "criProgramID",
                   "criSpecialistID", "criProviderID", "criStartDate", "criStopDate") q LOOP
        inv := (SELECT "ID" FROM "spGetNextID"('InvoiceID'));
        WITH moved AS (
            DELETE FROM "tblFamilyFeeQueue" q WHERE q."QueueID" IN (SELECT x."QueueID" FROM "FamilyFee_QueueRows"(fam, "criChildID",
                NULL, "criProgramID", NULL, "criProviderID", "criStartDate", "criStopDate") x) RETURNING q.*)
        INSERT INTO "tblARLedger" ("LedgerDate", "BatchID", "InvoiceID", "InvoiceDate", "FamilyID", "ChildID", "ProgramID", "ScheduleID",
            "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "PostingTotal",
            "TransactionTypeID", "Description", "Amount", "UserID", "Void", "QueueSubmissionDate")
        SELECT localtimestamp, batch, inv, coalesce("criInvoiceDate", localtimestamp::date), m."FamilyID", m."ChildID", m."ProgramID",
               (SELECT s."ScheduleID" FROM "tblSchedule" s WHERE s."ChildID" = m."ChildID" AND s."ProviderID" = m."ProviderID"
                AND coalesce(s."StartDate", m."StartDate") <= m."StopDate" AND coalesce(s."StopDate", m."StopDate") >= m."StartDate" LIMIT 1),
               m."ProviderID", m."StartDate", m."StopDate", m."PaymentTypeID", m."RateTypeID", m."CareTimeID", m."Rate", m."Units",
               m."Total", m."Total", coalesce("FamilyFee_TransactionType"('01'), 0), 'Family fee', m."Total",
               coalesce("criUserID", nullif(current_setting('care.user_id', true), '')::integer, m."UserID"), false, m."QueueSubmissionDate"
        FROM moved m;
        n := n + 1;
    END LOOP;
    RETURN n;
END
$$;

-- The divisions of the families whose queued fees the criteria select (the queue's post checks the user's rights on
-- each).
CREATE OR REPLACE FUNCTION "sfrmFamilyFeeQueue_DivisionList"("criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criDivisionID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criInvoiceDate" timestamp DEFAULT NULL, "criProviderID" integer DEFAULT NULL)
RETURNS TABLE ("DivisionID" integer)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT f."DivisionID" FROM "FamilyFee_QueueRows"("criFamilyID", "criChildID", "criDivisionID", "criProgramID",
        "criSpecialistID", "criProviderID", "criStartDate", "criStopDate") q JOIN "tblFamily" f ON f."FamilyID" = q."FamilyID"
$$;

------------------------------------------------------------------------------------------------------------------
-- Cash receipts. A receipt (family, reference number) is entered as working rows of tblCashReceiptResult, one per
-- invoice line (invoice, program, provider) it is applied to; spAR_InsertReceipt posts them to the ledger. A row holds
-- the amount applied inverted, as the entry screen's own saves store it (a payment of 20 is -20): the invoice list shows
-- it as applied (20), and the posting adds it to the invoice as it is, so that a payment lowers the balance.
------------------------------------------------------------------------------------------------------------------

-- The family's invoice lines with their posted balance and what unposted receipts apply to them (a receipt's row holds
-- 0 for a line of no program).
CREATE OR REPLACE FUNCTION "CashReceiptEntry_InvoiceList"("criFamilyID" integer DEFAULT NULL,
    "criReferenceNumber" text DEFAULT NULL, "criZeroBalance" boolean DEFAULT NULL, "criDebug" boolean DEFAULT NULL)
RETURNS TABLE ("CashReceiptID" integer, "InvoiceID" integer, "ProviderID" integer, "ProgramID" integer, "Description" text,
    "InvoiceDate" timestamp, "BeginningBalance" numeric, "UnpostedTransactionAmount" numeric, "AppliedAmount" numeric,
    "AppliedToInvoice" boolean)
LANGUAGE sql STABLE AS $$
    WITH inv AS (
        SELECT l."InvoiceID", l."ProviderID", l."ProgramID", min(l."InvoiceDate") AS idate, sum(l."Total") AS balance,
               string_agg(DISTINCT l."Description", ', ') AS descr
        FROM "tblARLedger" l WHERE l."FamilyID" = "criFamilyID" AND NOT l."Void"
        GROUP BY l."InvoiceID", l."ProviderID", l."ProgramID"
    )
    SELECT (SELECT min(r."CashReceiptID") FROM "tblCashReceiptResult" r WHERE r."FamilyID" = "criFamilyID" AND r."ReferenceNo" = "criReferenceNumber"
                AND r."InvoiceID" = inv."InvoiceID" AND r."ProgramID" = coalesce(inv."ProgramID", 0) AND r."ProviderID" IS NOT DISTINCT FROM inv."ProviderID"),
           inv."InvoiceID", inv."ProviderID", inv."ProgramID", inv.descr, inv.idate, inv.balance, -coalesce(o.amount, 0), -coalesce(a.amount, 0),
           a.amount IS NOT NULL
    FROM inv
    LEFT JOIN LATERAL (SELECT sum(r."AppliedAmount") AS amount FROM "tblCashReceiptResult" r WHERE r."FamilyID" = "criFamilyID"
                       AND r."ReferenceNo" IS DISTINCT FROM "criReferenceNumber" AND r."InvoiceID" = inv."InvoiceID"
                       AND r."ProgramID" = coalesce(inv."ProgramID", 0) AND r."ProviderID" IS NOT DISTINCT FROM inv."ProviderID") o ON true
    LEFT JOIN LATERAL (SELECT sum(r."AppliedAmount") AS amount FROM "tblCashReceiptResult" r WHERE r."FamilyID" = "criFamilyID"
                       AND r."ReferenceNo" = "criReferenceNumber" AND r."InvoiceID" = inv."InvoiceID"
                       AND r."ProgramID" = coalesce(inv."ProgramID", 0) AND r."ProviderID" IS NOT DISTINCT FROM inv."ProviderID"
                       HAVING count(*) > 0) a ON true
    WHERE coalesce("criZeroBalance", false) OR inv.balance <> 0 OR a.amount IS NOT NULL
    ORDER BY inv.idate, inv."InvoiceID", inv."ProgramID"
$$;

-- Applies a receipt. With an invoice: the amount to apply (else what remains of the receipt, at most the line's
-- open balance) goes to that invoice line, replacing what this receipt applied there. Without: the receipt's rows are
-- replaced by its amount spread over the open invoice lines, oldest first.
CREATE OR REPLACE FUNCTION "sfrmCashReceiptEntry_AutoApply_NET"("criFamilyID" integer DEFAULT NULL,
    "criTransactionDate" timestamp DEFAULT NULL, "criTransactionTypeID" integer DEFAULT NULL, "criPaymentMethodID" integer DEFAULT NULL,
    "criReferenceNo" text DEFAULT NULL, "criTransactionAmount" numeric DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criInvoiceID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criAmountToApply" numeric DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    line record;
    left_ numeric;
    amt numeric;
    n integer := 0;
BEGIN
    IF "criInvoiceID" IS NULL THEN
        DELETE FROM "tblCashReceiptResult" WHERE "FamilyID" = "criFamilyID" AND "ReferenceNo" = "criReferenceNo";
    ELSE
        DELETE FROM "tblCashReceiptResult" WHERE "FamilyID" = "criFamilyID" AND "ReferenceNo" = "criReferenceNo"
            AND "InvoiceID" = "criInvoiceID" AND ("criProgramID" IS NULL OR "ProgramID" = "criProgramID")
            AND ("criProviderID" IS NULL OR "ProviderID" IS NOT DISTINCT FROM "criProviderID");
    END IF;
    left_ := coalesce("criTransactionAmount", 0) + coalesce((SELECT sum("AppliedAmount") FROM "tblCashReceiptResult"
             WHERE "FamilyID" = "criFamilyID" AND "ReferenceNo" = "criReferenceNo"), 0);
    FOR line IN
        SELECT i.* FROM "CashReceiptEntry_InvoiceList"("criFamilyID", "criReferenceNo", false, false) i
        WHERE ("criInvoiceID" IS NULL OR i."InvoiceID" = "criInvoiceID") AND ("criProgramID" IS NULL OR i."ProgramID" = "criProgramID")
          AND ("criProviderID" IS NULL OR i."ProviderID" IS NOT DISTINCT FROM "criProviderID")
    LOOP
        amt := CASE WHEN "criInvoiceID" IS NOT NULL AND "criAmountToApply" IS NOT NULL THEN "criAmountToApply"
                    ELSE least(left_, line."BeginningBalance" - line."UnpostedTransactionAmount") END;
        CONTINUE WHEN amt IS NULL OR amt <= 0;
        INSERT INTO "tblCashReceiptResult" ("InvoiceID", "FamilyID", "ProgramID", "ProviderID", "TransactionDate", "TransactionTypeID",
            "PaymentMethodID", "ReferenceNo", "Description", "PaymentAmount", "AppliedAmount", "UserID", "EntryDate")
        VALUES (line."InvoiceID", "criFamilyID", coalesce(line."ProgramID", 0), line."ProviderID", "criTransactionDate", "criTransactionTypeID",
            "criPaymentMethodID", "criReferenceNo", (SELECT t."TransactionType" FROM "tlkpTransactionType" t WHERE t."TransactionTypeID" = "criTransactionTypeID")
            || ' ' || coalesce("criReferenceNo", ''), coalesce("criTransactionAmount", 0), -amt, "criUserID", localtimestamp);
        left_ := left_ - amt;
        n := n + 1;
        EXIT WHEN left_ <= 0 AND "criInvoiceID" IS NULL;
    END LOOP;
    RETURN n;
END
$$;

-- What of the receipt's amount is not applied yet.
CREATE OR REPLACE FUNCTION "sfrmCashReceiptEntry_TransactionAmountRemaining"("criFamilyID" integer DEFAULT NULL,
    "criReferenceNumber" text DEFAULT NULL, "criTransactionAmount" numeric DEFAULT NULL)
RETURNS TABLE ("AmountRemaining" numeric)
LANGUAGE sql STABLE AS $$
    SELECT coalesce("criTransactionAmount", 0) + coalesce(sum(r."AppliedAmount"), 0) FROM "tblCashReceiptResult" r
    WHERE r."FamilyID" = "criFamilyID" AND r."ReferenceNo" = "criReferenceNumber"
$$;

CREATE OR REPLACE FUNCTION "sfrmCashReceiptEntry_RemoveEntry"("criFamilyID" integer DEFAULT NULL,
    "criReferenceNumber" text DEFAULT NULL, "criUserID" integer DEFAULT NULL, "criInvoiceID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH gone AS (DELETE FROM "tblCashReceiptResult" r WHERE r."FamilyID" = "criFamilyID" AND r."ReferenceNo" = "criReferenceNumber"
        AND ("criInvoiceID" IS NULL OR r."InvoiceID" = "criInvoiceID") AND ("criProgramID" IS NULL OR r."ProgramID" = "criProgramID")
        AND ("criProviderID" IS NULL OR r."ProviderID" IS NOT DISTINCT FROM "criProviderID") RETURNING 1)
    SELECT count(*)::integer FROM gone
$$;

CREATE OR REPLACE FUNCTION "sfrmCashReceiptEntry_ClearExistingTransaction"("criFamilyID" integer DEFAULT NULL,
    "criReferenceNumber" text DEFAULT NULL, "criPaymentAmount" numeric DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$ SELECT "sfrmCashReceiptEntry_RemoveEntry"("criFamilyID", "criReferenceNumber") $$;

-- A line of the receipt entered by hand (a new invoice line, with its own description).
CREATE OR REPLACE FUNCTION "sfrmCashReceiptEntry_SaveDetail"("criFamilyID" integer DEFAULT NULL,
    "criTransactionDate" timestamp DEFAULT NULL, "criTransactionTypeID" integer DEFAULT NULL, "criPaymentMethodID" integer DEFAULT NULL,
    "criReferenceNo" text DEFAULT NULL, "criTransactionAmount" numeric DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criInvoiceID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criDescription" text DEFAULT NULL, "criAppliedAmount" numeric DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    INSERT INTO "tblCashReceiptResult" ("InvoiceID", "FamilyID", "ProgramID", "ProviderID", "TransactionDate", "TransactionTypeID",
        "PaymentMethodID", "ReferenceNo", "Description", "PaymentAmount", "AppliedAmount", "UserID", "EntryDate")
    VALUES ("criInvoiceID", "criFamilyID", coalesce("criProgramID", 0), "criProviderID", "criTransactionDate", "criTransactionTypeID",
        "criPaymentMethodID", "criReferenceNo", "criDescription", coalesce("criTransactionAmount", 0), -coalesce("criAppliedAmount", 0),
        "criUserID", localtimestamp)
    RETURNING 1
$$;

CREATE OR REPLACE FUNCTION "sfrmCashReceiptEntry_NextInvoiceID"("criFamilyID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$ SELECT "ID" FROM "spGetNextID"('InvoiceID') $$;

-- The child last billed and the family's posted balance.
CREATE OR REPLACE FUNCTION "sfrmCashReceiptEntry_FooterData"("criFamilyID" integer DEFAULT NULL)
RETURNS TABLE ("ChildName" text, "Balance" numeric)
LANGUAGE sql STABLE AS $$
    SELECT (SELECT c."FirstName" || ' ' || c."LastName" FROM "tblARLedger" l JOIN "tblChild" c ON c."ChildID" = l."ChildID"
            WHERE l."FamilyID" = "criFamilyID" AND NOT l."Void" ORDER BY l."InvoiceDate" DESC, l."LedgerID" DESC LIMIT 1),
           coalesce((SELECT sum(l."Total") FROM "tblARLedger" l WHERE l."FamilyID" = "criFamilyID" AND NOT l."Void"), 0)
$$;

CREATE OR REPLACE FUNCTION "supdCashReceiptResult"("criFamilyID" integer DEFAULT NULL, "criReferenceNo" text DEFAULT NULL,
    "criTransactionDate" timestamp DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH changed AS (UPDATE "tblCashReceiptResult" SET "TransactionDate" = "criTransactionDate"
        WHERE "FamilyID" = "criFamilyID" AND "ReferenceNo" = "criReferenceNo" RETURNING 1)
    SELECT count(*)::integer FROM changed
$$;

-- 1 when the user (every user for 0) has a receipt whose amount is not wholly applied, else 0.
CREATE OR REPLACE FUNCTION "CashReceiptEntry_IncompleteTransactions"("criUserID" integer DEFAULT NULL)
RETURNS TABLE ("Incomplete" integer)
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN EXISTS (SELECT 1 FROM "tblCashReceiptResult" r WHERE coalesce("criUserID", 0) = 0 OR r."UserID" = "criUserID"
        GROUP BY r."FamilyID", r."ReferenceNo" HAVING max(r."PaymentAmount") <> -sum(r."AppliedAmount")) THEN 1 ELSE 0 END
$$;

CREATE OR REPLACE FUNCTION "sfrmCashReceiptEntry_PostDivisionList"("criDivisionID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS TABLE ("DivisionID" integer)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT f."DivisionID" FROM "tblCashReceiptResult" r JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID"
    WHERE (coalesce("criUserID", 0) = 0 OR r."UserID" = "criUserID") AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
$$;

-- Posts the user's receipts (every user's for 0) of the division to the ledger: each applied line lowers its
-- invoice by the amount applied (the row's inverted amount); the working rows go.
CREATE OR REPLACE FUNCTION "spAR_InsertReceipt"("criDivisionID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH moved AS (
        DELETE FROM "tblCashReceiptResult" r USING "tblFamily" f
        WHERE f."FamilyID" = r."FamilyID" AND (coalesce("criUserID", 0) = 0 OR r."UserID" = "criUserID")
          AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
        RETURNING r.*), batch AS (SELECT "ID" FROM "spGetNextID"('BatchID')), posted AS (
        INSERT INTO "tblARLedger" ("LedgerDate", "BatchID", "InvoiceID", "InvoiceDate", "FamilyID", "ProgramID", "ProviderID", "Total",
            "PostingTotal", "TransactionTypeID", "PaymentMethodID", "ReferenceNo", "Description", "Amount", "UserID", "Void",
            "QueueSubmissionDate", "PortalPayment")
        SELECT localtimestamp, batch."ID", m."InvoiceID", m."TransactionDate", m."FamilyID", nullif(m."ProgramID", 0), m."ProviderID",
               m."AppliedAmount", m."AppliedAmount", m."TransactionTypeID", m."PaymentMethodID", m."ReferenceNo", m."Description",
               m."PaymentAmount", m."UserID", false, m."QueueSubmissionDate", m."PortalPayment"
        FROM moved m, batch WHERE m."AppliedAmount" <> 0 RETURNING 1)
    SELECT count(*)::integer FROM posted
$$;

------------------------------------------------------------------------------------------------------------------
-- Family fee adjustments (tblFamilyFeeAdjustmentResult, calculated by spCalc option 4): list, clear, post.
------------------------------------------------------------------------------------------------------------------
CREATE OR REPLACE FUNCTION "FamilyFee_AdjustmentRows"("criDivisionID" integer, "criFamilyID" integer, "criStartDate" timestamp,
    "criStopDate" timestamp, "criChildID" integer, "criProgramID" integer, "criProgramGroupID" integer, "criSpecialistID" integer,
    "criUserID" integer, "criProviderID" integer)
RETURNS SETOF "tblFamilyFeeAdjustmentResult"
LANGUAGE sql STABLE AS $$
    SELECT a.* FROM "tblFamilyFeeAdjustmentResult" a JOIN "tblFamily" f ON f."FamilyID" = a."FamilyID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = a."ProgramID"
    WHERE ("criUserID" IS NULL OR a."UserID" = "criUserID") AND "FamilyFee_Matches"(f, "criFamilyID", "criDivisionID", "criSpecialistID")
      AND (coalesce("criChildID", 0) = 0 OR a."ChildID" = "criChildID") AND (coalesce("criProgramID", 0) = 0 OR a."ProgramID" = "criProgramID")
      AND (coalesce("criProgramGroupID", 0) = 0 OR p."ProgramGroupID" = "criProgramGroupID")
      AND (coalesce("criProviderID", 0) = 0 OR a."ProviderID" = "criProviderID")
      AND ("criStartDate" IS NULL OR a."StopDate" >= "criStartDate") AND ("criStopDate" IS NULL OR a."StartDate" <= "criStopDate")
$$;

CREATE OR REPLACE FUNCTION "sfrmFamilyFeeAdjustmentUtility_Clear"("criDivisionID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL, "criProgramGroupID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criUserID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criVariable" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH gone AS (DELETE FROM "tblFamilyFeeAdjustmentResult" a WHERE a."ResultID" IN (SELECT x."ResultID" FROM "FamilyFee_AdjustmentRows"(
        "criDivisionID", "criFamilyID", "criStartDate", "criStopDate", "criChildID", "criProgramID", "criProgramGroupID",
        "criSpecialistID", "criUserID", "criProviderID") x) RETURNING 1)
    SELECT count(*)::integer FROM gone
$$;

CREATE OR REPLACE FUNCTION "FamilyFeeAdjustment_FamilyList"("criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criDvisionID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criProgramGroupID" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "PrimaryFirstName" text, "PrimaryLastName" text, "DivisionID" integer, "Division" text,
    "SpecialistID" integer, "FirstName" text, "LastName" text, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT * FROM "FamilyFee_Summary"((SELECT coalesce(jsonb_object_agg(x.fam, x.total), '{}') FROM (
        SELECT a."FamilyID" AS fam, sum(a."AdjustmentTotal") AS total FROM "FamilyFee_AdjustmentRows"("criDvisionID", "criFamilyID",
            "criStartDate", "criStopDate", "criChildID", "criProgramID", "criProgramGroupID", "criSpecialistID", NULL, "criProviderID") a
        GROUP BY a."FamilyID") x), NULL, NULL)
$$;

-- Written here because the adjustment list needs it: the user's adjustment lines with their names.
CREATE OR REPLACE FUNCTION "FamilyFeeAdjustmentDetailList"("criDivisionID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL, "criProgramGroupID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criVariable" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS TABLE ("ResultID" integer, "Division" text, "FamilyID" integer, "FamilyName" text, "StartDate" timestamp,
    "StopDate" timestamp, "ChildID" integer, "ChildName" text, "ProgramID" integer, "SpecialistID" integer,
    "PaymentTypeID" integer, "PaymentType" text, "RateTypeID" integer, "RateType" text, "CareTimeID" integer, "CareTime" text,
    "Units" numeric, "Rate" numeric, "Total" numeric, "ProviderID" integer, "InvoiceID" integer, "RealProgramID" integer,
    "RealCareTimeID" integer, "RealCareTime" text, "RealUnits" numeric, "RealRate" numeric, "RealTotal" numeric,
    "AdjustmentTotal" numeric)
LANGUAGE sql STABLE AS $$
    SELECT a."ResultID", d."Division", a."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", a."StartDate",
           a."StopDate", a."ChildID", c."FirstName" || ' ' || c."LastName", a."ProgramID",
           (SELECT fs."SpecialistID" FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = a."FamilyID" ORDER BY fs."PrimarySpecialist" DESC LIMIT 1),
           a."PaymentTypeID", pt."PaymentType", a."RateTypeID", rt."RateType", a."CareTimeID", ct."CareTime", a."Units", a."Rate",
           a."Total", a."ProviderID", a."InvoiceID", a."RealProgramID", a."RealCareTimeID", rct."CareTime", a."RealUnits",
           a."RealRate", a."RealTotal", a."AdjustmentTotal"
    FROM "FamilyFee_AdjustmentRows"("criDivisionID", "criFamilyID", "criStartDate", "criStopDate", "criChildID", "criProgramID",
        "criProgramGroupID", "criSpecialistID", "criUserID", "criProviderID") a
    JOIN "tblFamily" f ON f."FamilyID" = a."FamilyID" JOIN "tblChild" c ON c."ChildID" = a."ChildID"
    LEFT JOIN "tlkpDivision" d ON d."DivisionID" = f."DivisionID" LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = a."PaymentTypeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = a."RateTypeID" LEFT JOIN "tlkpCareTime" ct ON ct."CareTimeID" = a."CareTimeID"
    LEFT JOIN "tlkpCareTime" rct ON rct."CareTimeID" = a."RealCareTimeID"
    ORDER BY 4, a."StartDate"
$$;

-- Written here because the adjustment post needs it: the user's adjustment lines become adjustments (type 03) on
-- the invoices they correct, dated criTransactionDate.
CREATE OR REPLACE FUNCTION "spAR_InsertAdjustment"("criDivisionID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL, "criProgramGroupID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criVariable" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criTransactionDate" timestamp DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH moved AS (
        DELETE FROM "tblFamilyFeeAdjustmentResult" a WHERE a."ResultID" IN (SELECT x."ResultID" FROM "FamilyFee_AdjustmentRows"(
            "criDivisionID", "criFamilyID", "criStartDate", "criStopDate", "criChildID", "criProgramID", "criProgramGroupID",
            "criSpecialistID", "criUserID", "criProviderID") x) RETURNING a.*), batch AS (SELECT "ID" FROM "spGetNextID"('BatchID')), posted AS (
        INSERT INTO "tblARLedger" ("LedgerDate", "BatchID", "InvoiceID", "InvoiceDate", "FamilyID", "ChildID", "ProgramID", "ScheduleID",
            "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "PostingTotal",
            "TransactionTypeID", "Description", "Amount", "UserID", "Void")
        SELECT localtimestamp, batch."ID", m."InvoiceID", coalesce("criTransactionDate", localtimestamp::date), m."FamilyID", m."ChildID",
               m."ProgramID", m."ScheduleID", m."ProviderID", m."StartDate", m."StopDate", m."RealPaymentTypeID", m."RealRateTypeID",
               m."RealCareTimeID", m."RealRate", m."RealUnits", m."AdjustmentTotal", m."AdjustmentTotal",
               coalesce("FamilyFee_TransactionType"('03'), 0), 'Family fee adjustment', m."AdjustmentTotal", coalesce(m."UserID", "criUserID", 0), false
        FROM moved m, batch RETURNING 1)
    SELECT count(*)::integer FROM posted
$$;

------------------------------------------------------------------------------------------------------------------
-- Fee history: posted transactions (tblARLedger; criDataSource 2 the archive tarcARLedger), summed per invoice,
-- date and transaction type; voiding marks them Void, which leaves them out of every balance.
------------------------------------------------------------------------------------------------------------------
CREATE OR REPLACE FUNCTION "FamilyFee_Ledger"("criDataSource" integer)
RETURNS TABLE ("LedgerID" integer, "LedgerDate" timestamp, "InvoiceID" integer, "InvoiceDate" timestamp, "FamilyID" integer,
    "ChildID" integer, "ProgramID" integer, "ProviderID" integer, "StartDate" timestamp, "StopDate" timestamp, "PaymentTypeID" integer,
    "RateTypeID" integer, "CareTimeID" integer, "Rate" numeric, "Units" numeric, "Total" numeric, "TransactionTypeID" integer,
    "ReferenceNo" text, "Description" text, "Void" boolean)
LANGUAGE sql STABLE AS $$
    SELECT "LedgerID", "LedgerDate", "InvoiceID", "InvoiceDate", "FamilyID", "ChildID", "ProgramID", "ProviderID", "StartDate", "StopDate",
           "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "TransactionTypeID", "ReferenceNo", "Description", "Void"
    FROM "tblARLedger" WHERE coalesce("criDataSource", 1) <> 2
    UNION ALL
    SELECT "LedgerID", "LedgerDate", "InvoiceID", "InvoiceDate", "FamilyID", "ChildID", "ProgramID", "ProviderID", "StartDate", "StopDate",
           "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "TransactionTypeID", "ReferenceNo", "Description", "Void"
    FROM "tarcARLedger" WHERE "criDataSource" = 2
$$;

-- Written here because fee history needs it. criVoid: 0 transactions not voided, 1 voided, else both;
-- criBalanceType 1: only invoices with a balance, 2: only paid ones. Balance is what the row adds to its invoice's
-- balance (nothing when void), PPBalance the invoice's balance.
CREATE OR REPLACE FUNCTION "FamilyFeeHistorySummary"("criDivisionID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criInvoiceID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDataSource" integer DEFAULT NULL, "criBalanceType" integer DEFAULT NULL, "criAgencyID" integer DEFAULT NULL,
    "criTransactionTypeID" integer DEFAULT NULL, "criFamilyTerminatedStatus" integer DEFAULT NULL, "criBlank" boolean DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL, "criVoid" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criLimitToProgram" boolean DEFAULT NULL, "criReferenceNum" text DEFAULT NULL)
RETURNS TABLE ("ID" text, "Division" text, "FamilyID" integer, "InvoiceID" integer, "InvoiceDate" timestamp, "InvoiceDateChar" text,
    "TransactionTypeID" smallint, "TransactionType" text, "Void" text, "Credits" numeric, "Debits" numeric, "Balance" numeric,
    "ReferenceNo" text, "PPBalance" numeric)
LANGUAGE sql STABLE AS $$
    WITH l AS (SELECT * FROM "FamilyFee_Ledger"("criDataSource")),
    bal AS (SELECT l."InvoiceID", sum(l."Total") AS balance FROM l WHERE NOT l."Void" GROUP BY l."InvoiceID")
    SELECT l."InvoiceID" || '-' || l."TransactionTypeID" || '-' || to_char(l."InvoiceDate", 'YYYYMMDD') || '-' || l."Void"::integer,
           d."Division", l."FamilyID", l."InvoiceID", l."InvoiceDate", to_char(l."InvoiceDate", 'MM/DD/YYYY'),
           l."TransactionTypeID"::smallint, t."TransactionType", CASE WHEN l."Void" THEN 'Yes' ELSE 'No' END,
           sum(greatest(l."Total", 0)), sum(greatest(-l."Total", 0)), CASE WHEN l."Void" THEN 0 ELSE sum(l."Total") END,
           max(l."ReferenceNo"), coalesce(bal.balance, 0)
    FROM l JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID" LEFT JOIN "tlkpDivision" d ON d."DivisionID" = f."DivisionID"
    LEFT JOIN "tlkpTransactionType" t ON t."TransactionTypeID" = l."TransactionTypeID" LEFT JOIN bal ON bal."InvoiceID" = l."InvoiceID"
    WHERE "FamilyFee_Matches"(f, "criFamilyID", "criDivisionID", "criSpecialistID")
      AND (coalesce("criInvoiceID", 0) = 0 OR l."InvoiceID" = "criInvoiceID")
      AND ("criStartDate" IS NULL OR l."InvoiceDate" >= "criStartDate") AND ("criStopDate" IS NULL OR l."InvoiceDate" <= "criStopDate")
      AND (coalesce("criTransactionTypeID", 0) = 0 OR l."TransactionTypeID" = "criTransactionTypeID")
      AND (coalesce("criProgramID", 0) = 0 OR l."ProgramID" = "criProgramID") AND (coalesce("criProviderID", 0) = 0 OR l."ProviderID" = "criProviderID")
      AND (coalesce("criVoid", 2) NOT IN (0, 1) OR l."Void" = ("criVoid" = 1))
      AND (nullif("criReferenceNum", '') IS NULL OR l."ReferenceNo" = "criReferenceNum")
      AND (coalesce("criFamilyTerminatedStatus", 0) NOT IN (1, 2) OR (f."TermDate" IS NULL) = ("criFamilyTerminatedStatus" = 1))
      AND (coalesce("criBalanceType", 0) NOT IN (1, 2) OR (coalesce(bal.balance, 0) <> 0) = ("criBalanceType" = 1))
    GROUP BY l."InvoiceID", l."TransactionTypeID", l."InvoiceDate", l."Void", d."Division", l."FamilyID", t."TransactionType", bal.balance
    ORDER BY l."InvoiceID", l."InvoiceDate", l."TransactionTypeID"
$$;

-- Written here because fee history needs it: the lines of one summary row (a line added by hand may have no description).
CREATE OR REPLACE FUNCTION "FamilyFeeHistoryDetail"("criInvoiceID" integer DEFAULT NULL, "criInvoiceDate" timestamp DEFAULT NULL,
    "criTransactionTypeID" integer DEFAULT NULL, "criVoid" boolean DEFAULT NULL, "criDataSource" integer DEFAULT NULL)
RETURNS TABLE ("InvoiceID" integer, "TransactionType" text, "InvoiceDate" timestamp, "LedgerDate" timestamp, "ChildID" integer,
    "ProgramID" integer, "ProviderID" integer, "StartDate" timestamp, "StopDate" timestamp, "PaymentType" text, "RateType" text,
    "CareTime" text, "ReferenceNumber" text, "Description" text, "Units" numeric, "Rate" numeric, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT l."InvoiceID", t."TransactionType", l."InvoiceDate", l."LedgerDate", l."ChildID", coalesce(l."ProgramID", 0), l."ProviderID",
           l."StartDate", l."StopDate", pt."PaymentType", rt."RateType", ct."CareTime", l."ReferenceNo", coalesce(l."Description", ''), l."Units", l."Rate", l."Total"
    FROM "FamilyFee_Ledger"("criDataSource") l LEFT JOIN "tlkpTransactionType" t ON t."TransactionTypeID" = l."TransactionTypeID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = l."PaymentTypeID" LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = l."RateTypeID"
    LEFT JOIN "tlkpCareTime" ct ON ct."CareTimeID" = l."CareTimeID"
    WHERE l."InvoiceID" = "criInvoiceID" AND ("criInvoiceDate" IS NULL OR l."InvoiceDate"::date = "criInvoiceDate"::date)
      AND (coalesce("criTransactionTypeID", 0) = 0 OR l."TransactionTypeID" = "criTransactionTypeID")
      AND ("criVoid" IS NULL OR l."Void" = "criVoid")
    ORDER BY l."LedgerID"
$$;

-- The invoices posted (for the invoice number search) with their balance.
CREATE OR REPLACE FUNCTION "FamilyFeeHistory_InvoiceIDList"("criDataSource" integer DEFAULT NULL)
RETURNS TABLE ("InvoiceID" integer, "InvoiceTotal" numeric)
LANGUAGE sql STABLE AS $$
    SELECT l."InvoiceID", sum(CASE WHEN l."Void" THEN 0 ELSE l."Total" END) FROM "FamilyFee_Ledger"("criDataSource") l
    GROUP BY l."InvoiceID" ORDER BY 1
$$;

CREATE OR REPLACE FUNCTION "sfrmFamilyFeeHistory_VoidDivisionList"("criInvoiceID" integer DEFAULT NULL, "criInvoiceDate" timestamp DEFAULT NULL,
    "criTransactionTypeID" integer DEFAULT NULL, "criDataSource" integer DEFAULT NULL, "criVoid" boolean DEFAULT NULL)
RETURNS TABLE ("DivisionID" integer)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT f."DivisionID" FROM "FamilyFee_Ledger"("criDataSource") l JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
    WHERE l."InvoiceID" = "criInvoiceID" AND ("criInvoiceDate" IS NULL OR l."InvoiceDate"::date = "criInvoiceDate"::date)
      AND (coalesce("criTransactionTypeID", 0) = 0 OR l."TransactionTypeID" = "criTransactionTypeID")
$$;

-- Voids (criVoid true) or restores the transactions of an invoice of that date and type. Returns the rows changed.
CREATE OR REPLACE FUNCTION "FamilyFeeHistory_Void"("criInvoiceID" integer DEFAULT NULL, "criInvoiceDate" timestamp DEFAULT NULL,
    "criTransactionTypeID" integer DEFAULT NULL, "criVoid" boolean DEFAULT NULL, "criDataSource" integer DEFAULT NULL,
    "criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    n integer;
BEGIN
    IF coalesce("criDataSource", 1) = 2 THEN
        UPDATE "tarcARLedger" l SET "Void" = coalesce("criVoid", true) WHERE l."InvoiceID" = "criInvoiceID"
            AND ("criInvoiceDate" IS NULL OR l."InvoiceDate"::date = "criInvoiceDate"::date)
            AND (coalesce("criTransactionTypeID", 0) = 0 OR l."TransactionTypeID" = "criTransactionTypeID");
    ELSE
        UPDATE "tblARLedger" l SET "Void" = coalesce("criVoid", true) WHERE l."InvoiceID" = "criInvoiceID"
            AND ("criInvoiceDate" IS NULL OR l."InvoiceDate"::date = "criInvoiceDate"::date)
            AND (coalesce("criTransactionTypeID", 0) = 0 OR l."TransactionTypeID" = "criTransactionTypeID");
    END IF;
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;

-- Cash receipt quick picks: the programs, and the providers, of the family's children's schedules (with criInvoiceID,
-- the providers of that invoice's lines); criDisplayIDs adds the IDs to the names shown.
CREATE OR REPLACE FUNCTION "CashReceiptProgram"("criFamilyID" integer DEFAULT NULL, "criProgramFilter" text DEFAULT NULL,
    "criDisplayIDs" boolean DEFAULT NULL)
RETURNS TABLE ("SortNumber" integer, "ProgramName" text, "ProgramCode" text, "ChildName" text, "ChildAge" numeric,
    "ProgramID" integer, "StartDate" timestamp, "StopDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT (row_number() OVER (ORDER BY c."LastName", c."FirstName", p."ProgramName"))::integer,
           p."ProgramName" || CASE WHEN "criDisplayIDs" THEN ' (' || p."ProgramID" || ')' ELSE '' END, p."ProgramCode",
           c."FirstName" || ' ' || c."LastName", round((extract(epoch FROM age(localtimestamp, c."BirthDate")) / 31557600)::numeric, 1),
           p."ProgramID", min(s."StartDate"), max(s."StopDate")
    FROM "tblChild" c JOIN "tblSchedule" s ON s."ChildID" = c."ChildID" JOIN "tblScheduleDetail" sd ON sd."ScheduleID" = s."ScheduleID"
    JOIN "tblProgram" p ON p."ProgramID" = sd."ProgramID"
    WHERE c."FamilyID" = "criFamilyID" AND (nullif("criProgramFilter", '') IS NULL
          OR p."ProgramName" ILIKE '%' || "criProgramFilter" || '%' OR p."ProgramCode" ILIKE '%' || "criProgramFilter" || '%')
    GROUP BY c."ChildID", c."FirstName", c."LastName", c."BirthDate", p."ProgramID", p."ProgramName", p."ProgramCode"
$$;

CREATE OR REPLACE FUNCTION "CashReceiptProvider"("criFamilyID" integer DEFAULT NULL, "criInvoiceID" integer DEFAULT NULL,
    "criDisplayIDs" boolean DEFAULT NULL)
RETURNS TABLE ("SortNumber" integer, "ChildName" text, "ChildAge" numeric, "ProviderID" integer, "ProgramCode" text,
    "ProviderName" text, "StartDate" timestamp, "StopDate" timestamp, "Display_PVName" text)
LANGUAGE sql STABLE AS $$
    SELECT (row_number() OVER (ORDER BY v."ProviderName", c."LastName"))::integer, c."FirstName" || ' ' || c."LastName",
           round((extract(epoch FROM age(localtimestamp, c."BirthDate")) / 31557600)::numeric, 1), v."ProviderID",
           string_agg(DISTINCT p."ProgramCode", ', '), v."ProviderName", min(s."StartDate"), max(s."StopDate"),
           v."ProviderName" || CASE WHEN "criDisplayIDs" THEN ' (' || v."ProviderID" || ')' ELSE '' END
    FROM "tblChild" c JOIN "tblSchedule" s ON s."ChildID" = c."ChildID" JOIN "tblProvider" v ON v."ProviderID" = s."ProviderID"
    LEFT JOIN "tblScheduleDetail" sd ON sd."ScheduleID" = s."ScheduleID" LEFT JOIN "tblProgram" p ON p."ProgramID" = sd."ProgramID"
    WHERE c."FamilyID" = "criFamilyID" AND (coalesce("criInvoiceID", 0) = 0 OR EXISTS (SELECT 1 FROM "tblARLedger" l
          WHERE l."InvoiceID" = "criInvoiceID" AND l."ProviderID" = v."ProviderID" AND l."ChildID" = c."ChildID"))
    GROUP BY c."ChildID", c."FirstName", c."LastName", c."BirthDate", v."ProviderID", v."ProviderName"
$$;

-- The months a schedule was billed in: family fee invoices (tblARLedger) and provider payments (tblAPLedger).
CREATE OR REPLACE FUNCTION "ScheduleInvoiceList"("criScheduleID" integer DEFAULT NULL)
RETURNS TABLE ("Invoice_Issue_Date" text, "Report_Month" text, "Report_Year" integer, "InvoiceDate" timestamp,
    "ReportDate" timestamp, "Type" text)
LANGUAGE sql STABLE AS $$
    SELECT to_char(x.issued, 'MM/DD/YYYY'), to_char(x.month, 'FMMonth'), extract(year FROM x.month)::integer, x.issued, x.month, x.kind
    FROM (SELECT DISTINCT l."InvoiceDate" AS issued, date_trunc('month', l."StartDate") AS month, 'Family Fee' AS kind
          FROM "tblARLedger" l WHERE l."ScheduleID" = "criScheduleID" AND NOT l."Void" AND l."StartDate" IS NOT NULL
          UNION
          SELECT DISTINCT l."LedgerDate", date_trunc('month', l."StartDate"), 'Provider Payment'
          FROM "tblAPLedger" l WHERE l."ScheduleID" = "criScheduleID" AND l."StartDate" IS NOT NULL) x
    ORDER BY x.month DESC, x.kind
$$;

-- Written here because cash receipt entry's invoice lines need it: an invoice's lines (program, provider; 0 for all)
-- with their posted balance, what other unposted receipts apply to them, and whether the receipt applies to them.
CREATE OR REPLACE FUNCTION "CashReceiptEntry_InvoiceDetail"("criInvoiceID" integer DEFAULT NULL, "criReferenceNumber" text DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL)
RETURNS TABLE ("InvoiceID" integer, "InvoiceDate" timestamp, "ProgramID" integer, "ProgramName" text, "InvoiceBalance" numeric,
    "UnpostedBalance" numeric, "ProviderID" integer, "ProviderName" text, "Description" text, "AppliedToInvoiceDetail" boolean)
LANGUAGE sql STABLE AS $$
    SELECT l."InvoiceID", min(l."InvoiceDate"), l."ProgramID", p."ProgramName", sum(l."Total"),
           -coalesce((SELECT sum(r."AppliedAmount") FROM "tblCashReceiptResult" r WHERE r."InvoiceID" = l."InvoiceID"
                     AND r."ProgramID" = coalesce(l."ProgramID", 0) AND r."ProviderID" IS NOT DISTINCT FROM l."ProviderID"
                     AND r."ReferenceNo" IS DISTINCT FROM "criReferenceNumber"), 0),
           l."ProviderID", v."ProviderName", string_agg(DISTINCT l."Description", ', '),
           EXISTS (SELECT 1 FROM "tblCashReceiptResult" r WHERE r."InvoiceID" = l."InvoiceID" AND r."ReferenceNo" = "criReferenceNumber"
                   AND r."ProgramID" = coalesce(l."ProgramID", 0) AND r."ProviderID" IS NOT DISTINCT FROM l."ProviderID")
    FROM "tblARLedger" l LEFT JOIN "tblProgram" p ON p."ProgramID" = l."ProgramID" LEFT JOIN "tblProvider" v ON v."ProviderID" = l."ProviderID"
    WHERE l."InvoiceID" = "criInvoiceID" AND NOT l."Void"
      AND (coalesce("criProgramID", 0) = 0 OR l."ProgramID" = "criProgramID") AND (coalesce("criProviderID", 0) = 0 OR l."ProviderID" = "criProviderID")
    GROUP BY l."InvoiceID", l."ProgramID", p."ProgramName", l."ProviderID", v."ProviderName"
    ORDER BY p."ProgramName", v."ProviderName"
$$;

-- Written here because cash receipt entry prints its receipts with it: the family's receipts, entered (tblCashReceiptResult)
-- or posted (tblARLedger rows with a reference number other than fees, adjustments and payment plan rows), one row per invoice applied
-- to, with the family's and the agency's addresses. Criteria left 0 or NULL match everything. The layouts print and group
-- each receipt by CashReceiptID: an entered receipt's own ID, a posted one's ledger row ID negated (as the invoice list marks
-- rows that are no entered receipt), so that the two tables' IDs never meet.
CREATE OR REPLACE FUNCTION "srptFamilyFeePaymentReceipt"("criFamilyID" integer DEFAULT NULL, "criReceiptID" integer DEFAULT NULL,
    "criDivisionID" integer DEFAULT NULL, "criTransactionStartDate" timestamp DEFAULT NULL, "criTransactionStopDate" timestamp DEFAULT NULL,
    "criReferenceNo" text DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS TABLE ("TransactionDate" timestamp, "CashReceiptID" integer, "AppliedAmount" numeric, "FamilyAddress" text, "AgencyName" text,
    "AgencyAddress" text, "AgencyPhone" text, "FamilyID" integer, "ReferenceNo" text, "TransactionAmount" numeric, "UserName" text,
    "InvoiceInfo" text, "PrimaryFirstName" text, "PrimaryLastName" text, "FamilyCity" text, "FamilyState" text, "FamilyZip" text,
    "AgencyCity" text, "AgencyState" text, "AgencyZip" text)
LANGUAGE sql STABLE AS $$
    WITH receipt AS (
        SELECT r."CashReceiptID" AS id, r."FamilyID", r."InvoiceID", r."TransactionDate", r."ReferenceNo", r."PaymentAmount", -r."AppliedAmount" AS "AppliedAmount", r."UserID"
        FROM "tblCashReceiptResult" r
        UNION ALL
        SELECT -l."LedgerID", l."FamilyID", l."InvoiceID", l."InvoiceDate", l."ReferenceNo", l."Amount", -l."Total", l."UserID"
        FROM "tblARLedger" l WHERE l."ReferenceNo" IS NOT NULL AND NOT l."Void"
          AND l."TransactionTypeID" NOT IN (SELECT t."TransactionTypeID" FROM "tlkpTransactionType" t WHERE trim(t."TransactionTypeCode") IN ('01', '03', '04'))
    )
    SELECT r."TransactionDate", r.id, r."AppliedAmount", concat_ws(' ', f."Address1", f."Address2"), a."AgencyName",
           concat_ws(' ', a."Address1", a."Address2"), a."Phone", r."FamilyID", r."ReferenceNo", r."PaymentAmount",
           concat_ws(' ', u."FirstName", u."LastName"), 'Invoice ' || r."InvoiceID", f."PrimaryFirstName", f."PrimaryLastName",
           f."City", f."State", f."ZipCode", a."City", a."State", a."ZipCode"
    FROM receipt r JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID" LEFT JOIN "tlkpUser" u ON u."UserID" = r."UserID"
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    WHERE (coalesce("criFamilyID", 0) = 0 OR r."FamilyID" = "criFamilyID") AND (coalesce("criReceiptID", 0) = 0 OR r.id = "criReceiptID")
      AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND ("criTransactionStartDate" IS NULL OR r."TransactionDate" >= "criTransactionStartDate")
      AND ("criTransactionStopDate" IS NULL OR r."TransactionDate" < "criTransactionStopDate" + interval '1 day')
      AND (nullif("criReferenceNo", '') IS NULL OR r."ReferenceNo" = "criReferenceNo") AND (coalesce("criUserID", 0) = 0 OR r."UserID" = "criUserID")
    ORDER BY r."FamilyID", r."ReferenceNo", r."InvoiceID"
$$;

-- The family fee statement's texts (tblFamilyFeeStatementSetting), saved and read by fee history's statement form.
CREATE OR REPLACE FUNCTION "FamilyFeeStatement_SELVITOR"("criRemarksSection" text DEFAULT NULL, "criRemittanceInstructions" text DEFAULT NULL,
    "criTearOffComments" text DEFAULT NULL, "criRemittanceName" text DEFAULT NULL, "criRemittanceAddress" text DEFAULT NULL,
    "criRemittanceCity" text DEFAULT NULL, "criRemittanceState" text DEFAULT NULL, "criRemittanceZip" text DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    INSERT INTO "tblFamilyFeeStatementSetting" VALUES (0, "criRemarksSection", "criRemittanceInstructions", "criTearOffComments",
        "criRemittanceName", "criRemittanceAddress", "criRemittanceCity", "criRemittanceState", "criRemittanceZip")
    ON CONFLICT ("Format") DO UPDATE SET "RemarksSection" = EXCLUDED."RemarksSection", "RemittanceInstructions" = EXCLUDED."RemittanceInstructions",
        "TearOffComments" = EXCLUDED."TearOffComments", "RemittanceName" = EXCLUDED."RemittanceName", "RemittanceAddress" = EXCLUDED."RemittanceAddress",
        "RemittanceCity" = EXCLUDED."RemittanceCity", "RemittanceState" = EXCLUDED."RemittanceState", "RemittanceZip" = EXCLUDED."RemittanceZip"
    RETURNING 1
$$;

CREATE OR REPLACE FUNCTION "GetFamilyFeeStatement_SELVITOR"()
RETURNS TABLE ("RemarksSection" text, "RemittanceInstructions" text, "TearOffComments" text, "RemittanceName" text,
    "RemittanceAddress" text, "RemittanceCity" text, "RemittanceState" text, "RemittanceZip" text)
LANGUAGE sql STABLE AS $$
    SELECT "RemarksSection", "RemittanceInstructions", "TearOffComments", "RemittanceName", "RemittanceAddress", "RemittanceCity",
           "RemittanceState", "RemittanceZip" FROM "tblFamilyFeeStatementSetting" WHERE "Format" = 0
$$;

CREATE OR REPLACE FUNCTION "FamilyFeeStatement_QUAVIMEX"("criFormat" integer DEFAULT NULL, "criRemittanceInstructions" text DEFAULT NULL)
RETURNS integer
LANGUAGE sql AS $$
    INSERT INTO "tblFamilyFeeStatementSetting" ("Format", "RemittanceInstructions") VALUES (coalesce("criFormat", 0), "criRemittanceInstructions")
    ON CONFLICT ("Format") DO UPDATE SET "RemittanceInstructions" = EXCLUDED."RemittanceInstructions"
    RETURNING 1
$$;

CREATE OR REPLACE FUNCTION "GetFamilyFeeStatement_QUAVIMEX"("criFormat" integer DEFAULT NULL)
RETURNS TABLE ("RemittanceInstructions" text)
LANGUAGE sql STABLE AS $$
    SELECT "RemittanceInstructions" FROM "tblFamilyFeeStatementSetting" WHERE "Format" = coalesce("criFormat", 0)
$$;
