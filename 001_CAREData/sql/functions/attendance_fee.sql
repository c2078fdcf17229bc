-- CARE procedures as PostgreSQL functions: attendance tracking (entry, history, attendance sheets) and family fees
-- (fee entry, queue, history, adjustments, cash receipts, projections). Names and parameters are those the code
-- calls. Working attendance lives in tblAttendance/tblAttendanceDetail until it is submitted to
-- tblAttendanceHistory/tblAttendanceHistoryDetail. A schedule (tblSchedule) covers a child at a provider between its
-- dates; its details (tblScheduleDetail) are enrolled on the week days in tlnkScheduleDetailDay (DayID 1 = Sunday).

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

-- Written here because every attendance and fee check reaches it (SecurityValidator.CheckUserDataRestrictionRights):
-- the user's rights on a family as restricted by the providers its children are scheduled with. One row always;
-- each right is 0 when a provider-security row of the user for one of those providers withholds it, 1 when such
-- rows grant it, NULL when the user has no such rows.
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
