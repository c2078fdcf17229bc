-- Setup (second part): the date-range checks and lookups that the setup and case screens' repositories call.

-- 1 when the child has another special-need entry for the same need whose dates overlap the given range
-- (an open stop date runs on), else 0. ChildSpecialNeedRepository.DateRangeOverlap.
CREATE OR REPLACE FUNCTION "Child_ValidateSpecialNeedDates"("criChildID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criChildSpecialNeedID" integer DEFAULT NULL, "criSpecialNeedID" integer DEFAULT NULL)
RETURNS SETOF integer LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN EXISTS (
        SELECT 1 FROM "tlnkChildSpecialNeed" n
        WHERE n."ChildID" = "criChildID" AND n."SpecialNeedID" = "criSpecialNeedID"
          AND n."ChildSpecialNeedID" <> coalesce("criChildSpecialNeedID", 0)
          AND coalesce(n."StartDate", '-infinity') <= coalesce("criStopDate", 'infinity')
          AND coalesce(n."StopDate", 'infinity') >= coalesce("criStartDate", '-infinity')) THEN 1 ELSE 0 END
$$;

-- 1 when the family has another case number whose dates overlap the given range, else 0.
-- FamilyCaseNumberRepository.DateRangeOverlap.
CREATE OR REPLACE FUNCTION "ValidateCaseNumberDates"("criFamilyID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criFamilyCaseNumberID" integer DEFAULT NULL)
RETURNS SETOF integer LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN EXISTS (
        SELECT 1 FROM "tlnkFamilyCaseNumber" n
        WHERE n."FamilyID" = "criFamilyID" AND n."FamilyCaseNumberID" <> coalesce("criFamilyCaseNumberID", 0)
          AND coalesce(n."StartDate", '-infinity') <= coalesce("criStopDate", 'infinity')
          AND coalesce(n."StopDate", 'infinity') >= coalesce("criStartDate", '-infinity')) THEN 1 ELSE 0 END
$$;

-- 1 when the child has another school entry whose dates overlap the given range, else 0.
-- ChildSchoolRepository.DateRangeOverlap.
CREATE OR REPLACE FUNCTION "ValidateSchoolDates"("criChildID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criChildSchoolID" integer DEFAULT NULL)
RETURNS SETOF integer LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN EXISTS (
        SELECT 1 FROM "tlnkChildSchool" n
        WHERE n."ChildID" = "criChildID" AND n."ChildSchoolID" <> coalesce("criChildSchoolID", 0)
          AND coalesce(n."StartDate", '-infinity') <= coalesce("criStopDate", 'infinity')
          AND coalesce(n."StopDate", 'infinity') >= coalesce("criStartDate", '-infinity')) THEN 1 ELSE 0 END
$$;

-- The program of a schedule: the schedule child's program entry in force at the schedule's start (else the
-- latest one that started before it, else the child's first; 0 for a child with none). ScheduleDetailTempRepository (ProgramSource not 2).
CREATE OR REPLACE FUNCTION "ScheduleDetail_GetProgram"("criScheduleID" integer DEFAULT NULL)
RETURNS SETOF integer LANGUAGE sql STABLE AS $$
    SELECT coalesce((SELECT cp."ProgramID"
    FROM "tblSchedule" s JOIN "tlnkChildProgram" cp ON cp."ChildID" = s."ChildID"
    WHERE s."ScheduleID" = "criScheduleID"
    ORDER BY (coalesce(cp."StartDate", '-infinity') <= coalesce(s."StartDate", localtimestamp)
              AND coalesce(cp."StopDate", 'infinity') >= coalesce(s."StartDate", localtimestamp)) DESC,
             (coalesce(cp."StartDate", '-infinity') <= coalesce(s."StartDate", localtimestamp)) DESC,
             cp."StartDate" DESC NULLS LAST
    LIMIT 1), 0)
$$;

-- Gives one provider (criProviderID; none given: every provider) the chosen federal holidays (criHolidayDates:
-- dates separated by commas; none given: all) of a year (none given: the year a month from now) as
-- non-operational days it does not have yet, entered by criUserID. providerNonOperationalDayRepository.CreateFedsHolidays.
CREATE OR REPLACE FUNCTION "sinsFederalHolidaysAsNonOpDays"("criHolidayDates" text DEFAULT NULL, "criYear" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE added integer;
BEGIN
    INSERT INTO "tlnkProviderNonOperationalDays" ("ProviderID", "NonOperationalDate", "NonOperationalPay", "Description",
        "ProviderNonOperationalDayTypeID", "EntryUserID", "EntryDate")
    SELECT p."ProviderID", f."Date", false, f."Name", NULL, "criUserID", localtimestamp
    FROM "tblProvider" p
    CROSS JOIN "lstFederalHolidays"(coalesce("criYear", extract(year FROM current_date + interval '1 month')::integer)) f
    WHERE (p."ProviderID" = "criProviderID" OR "criProviderID" IS NULL)
      AND (coalesce("criHolidayDates", '') = ''
           OR f."Date"::date IN (SELECT trim(d)::date FROM unnest(string_to_array("criHolidayDates", ',')) d WHERE trim(d) <> ''))
      AND NOT EXISTS (SELECT 1 FROM "tlnkProviderNonOperationalDays" n
                      WHERE n."ProviderID" = p."ProviderID" AND n."NonOperationalDate"::date = f."Date"::date);
    GET DIAGNOSTICS added = ROW_COUNT;
    RETURN added;
END
$$;
