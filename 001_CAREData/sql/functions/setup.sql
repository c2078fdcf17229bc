-- CARE procedures as PostgreSQL functions: those the setup screens' repositories call (Setup area).
-- Named and parametered as the code calls them; a "Display" argument is 0 active, 1 inactive, 2 all.

-- Searches: an empty criterion matches everything; names match in part, ignoring case.
CREATE OR REPLACE FUNCTION "SearchProgram"("criProgramID" integer DEFAULT NULL, "criProgramName" text DEFAULT NULL)
RETURNS TABLE ("Prog_ID" integer, "Program_Name" text)
LANGUAGE sql STABLE AS $$
    SELECT p."ProgramID", p."ProgramName" FROM "tblProgram" p
    WHERE (coalesce("criProgramID", 0) = 0 OR p."ProgramID" = "criProgramID")
      AND (coalesce("criProgramName", '') = '' OR p."ProgramName" ILIKE '%' || "criProgramName" || '%')
    ORDER BY p."ProgramName"
$$;

CREATE OR REPLACE FUNCTION "SearchRateBook"("criRateBookID" integer DEFAULT NULL, "criRateBookName" text DEFAULT NULL)
RETURNS TABLE ("ID" integer, "Rate_Book_Name" text)
LANGUAGE sql STABLE AS $$
    SELECT r."RateBookID", r."RateBookName" FROM "tblRateBook" r
    WHERE (coalesce("criRateBookID", 0) = 0 OR r."RateBookID" = "criRateBookID")
      AND (coalesce("criRateBookName", '') = '' OR r."RateBookName" ILIKE '%' || "criRateBookName" || '%')
    ORDER BY r."RateBookName"
$$;

CREATE OR REPLACE FUNCTION "SearchSchool"("criSchoolID" integer DEFAULT NULL, "criSchoolName" text DEFAULT NULL,
    "criStreetAddress" text DEFAULT NULL, "criCity" text DEFAULT NULL)
RETURNS TABLE ("School_ID" integer, "School_Name" text, "Street_Address" text, "City" text)
LANGUAGE sql STABLE AS $$
    SELECT s."SchoolID", s."SchoolName", s."Address1", s."City" FROM "tblSchool" s
    WHERE (coalesce("criSchoolID", 0) = 0 OR s."SchoolID" = "criSchoolID")
      AND (coalesce("criSchoolName", '') = '' OR s."SchoolName" ILIKE '%' || "criSchoolName" || '%')
      AND (coalesce("criStreetAddress", '') = '' OR s."Address1" ILIKE '%' || "criStreetAddress" || '%')
      AND (coalesce("criCity", '') = '' OR s."City" ILIKE '%' || "criCity" || '%')
    ORDER BY s."SchoolName"
$$;

CREATE OR REPLACE FUNCTION "SearchSchoolDistrict"("criSchoolDistrictID" integer DEFAULT NULL, "criSchoolDistrictName" text DEFAULT NULL)
RETURNS TABLE ("Dist_ID" integer, "School_District_Name" text)
LANGUAGE sql STABLE AS $$
    SELECT d."SchoolDistrictID", d."SchoolDistrict" FROM "tlkpSchoolDistrict" d
    WHERE (coalesce("criSchoolDistrictID", 0) = 0 OR d."SchoolDistrictID" = "criSchoolDistrictID")
      AND (coalesce("criSchoolDistrictName", '') = '' OR d."SchoolDistrict" ILIKE '%' || "criSchoolDistrictName" || '%')
    ORDER BY d."SchoolDistrict"
$$;

-- The program list of the Program setup screen.
CREATE OR REPLACE FUNCTION "SetupProgram_ProgramList"("criDisplay" integer DEFAULT NULL)
RETURNS TABLE ("ProgramID" integer, "ProgramCode" text, "ProgramName" text, "Department" text, "CostCenter" text,
    "MaxAgeLimit" text, "TotalEncumb" text, "ReimbursementRate" text, "SpecialistID" integer, "SpecialistName" text,
    "FamilyFeeSchedule" integer, "FamilyFeeDescription" text, "UseProviderRMR" boolean, "UseProviderRMRDisplay" text,
    "RMRDescriptionID" integer, "RMRDescription" text, "Inactive" text)
LANGUAGE sql STABLE AS $$
    SELECT p."ProgramID", p."ProgramCode", p."ProgramName", p."Department", p."CostCenter",
           p."MaxAgeLimit"::text, p."TotalEncumb"::text, p."ReimbursementRate"::text,
           p."FamilyFeeSpecialistID", nullif(concat_ws(' ', s."FirstName", s."LastName"), ''),
           p."FamilyFeeSchedule", f."FamilyFeeDescription",
           p."UseProviderRMR", CASE WHEN p."UseProviderRMR" THEN 'Yes' ELSE 'No' END,
           p."RMRDescriptionID", r."RMRDescription", CASE WHEN p."Inactive" THEN 'Yes' ELSE 'No' END
    FROM "tblProgram" p
    LEFT JOIN "tlkpSpecialist" s ON s."SpecialistID" = p."FamilyFeeSpecialistID"
    LEFT JOIN "tblFamilyFeeDescription" f ON f."FamilyFeeDescriptionID" = p."FamilyFeeSchedule"
    LEFT JOIN "tlkpRMRDescription" r ON r."RMRDescriptionID" = p."RMRDescriptionID"
    WHERE coalesce("criDisplay", 0) = 2 OR p."Inactive" = (coalesce("criDisplay", 0) = 1)
    ORDER BY p."ProgramName"
$$;

-- The specialist list of the Specialist setup screen, with each one's current worker number.
CREATE OR REPLACE FUNCTION "SetupSpecialist_SpecialistList"("criDisplay" integer DEFAULT NULL)
RETURNS TABLE ("SpecialistID" integer, "AgencyID" integer, "FirstName" text, "LastName" text, "AgencyName" text,
    "Title" text, "Email" text, "Phone" text, "Extension" text, "WorkerNumber" text, "Active" text,
    "SupervisorFirstName" text, "SupervisorLastName" text)
LANGUAGE sql STABLE AS $$
    SELECT s."SpecialistID", s."AgencyID", s."FirstName", s."LastName", a."AgencyName",
           s."Title", s."Email", s."Phone", s."Extension",
           (SELECT w."WorkerNumber" FROM "tlkpSpecialistWorkerNumber" w
            WHERE w."SpecialistID" = s."SpecialistID" AND coalesce(w."StartDate", '-infinity') <= localtimestamp
            ORDER BY (coalesce(w."StopDate", 'infinity') >= current_date) DESC, w."StartDate" DESC NULLS LAST LIMIT 1),
           CASE WHEN s."Active" THEN 'Yes' ELSE 'No' END, s."SupervisorFirstName", s."SupervisorLastName"
    FROM "tlkpSpecialist" s LEFT JOIN "tblAgency" a ON a."AgencyID" = s."AgencyID"
    WHERE coalesce("criDisplay", 0) = 2 OR s."Active" = (coalesce("criDisplay", 0) = 0)
    ORDER BY s."LastName", s."FirstName"
$$;

-- The effective dates of the dated setup tables, newest first.
CREATE OR REPLACE FUNCTION "FamilyFeeScheduleEffectiveDate"("criFamilyFeeDescriptionID" integer DEFAULT NULL)
RETURNS TABLE ("EffectiveDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT f."EffectiveDate" FROM "tsysFamilyFee" f
    WHERE f."FamilyFeeDescriptionID" IS NOT DISTINCT FROM "criFamilyFeeDescriptionID" ORDER BY 1 DESC
$$;

CREATE OR REPLACE FUNCTION "RMREffectiveDate"("criRMRDescriptionID" integer DEFAULT NULL)
RETURNS TABLE ("EffectiveDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT r."EffectiveDate" FROM "tlkpRegionalMarketRate" r
    WHERE r."RMRDescriptionID" = "criRMRDescriptionID" ORDER BY 1 DESC
$$;

CREATE OR REPLACE FUNCTION "SetupRankEffectiveDate"()
RETURNS TABLE ("EffectiveDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT r."EffectiveDate" FROM "tlkpRank" r ORDER BY 1 DESC
$$;

-- Copies of a whole dated schedule to another effective date (and description); each returns the rows copied.
CREATE OR REPLACE FUNCTION "CopyFamilyFee"("criSourceDate" timestamp DEFAULT NULL, "criDestinationDate" timestamp DEFAULT NULL,
    "criSourceFamilyFeeDescriptionID" integer DEFAULT NULL, "criDestinationFamilyFeeDescriptionID" integer DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE copied integer;
BEGIN
    INSERT INTO "tsysFamilyFee" ("EffectiveDate", "FamilySize", "FamilyIncome", "HourlyFee", "Percentile", "Rank",
        "FamilyFeeDescriptionID", "RateTypeID", "PTFee", "FTFee", "PTDailyReimbursementRate", "FTDailyReimbursementRate")
    SELECT "criDestinationDate", f."FamilySize", f."FamilyIncome", f."HourlyFee", f."Percentile", f."Rank",
           "criDestinationFamilyFeeDescriptionID", f."RateTypeID", f."PTFee", f."FTFee", f."PTDailyReimbursementRate", f."FTDailyReimbursementRate"
    FROM "tsysFamilyFee" f
    WHERE f."EffectiveDate" = "criSourceDate" AND f."FamilyFeeDescriptionID" IS NOT DISTINCT FROM "criSourceFamilyFeeDescriptionID";
    GET DIAGNOSTICS copied = ROW_COUNT;
    RETURN copied;
END
$$;

CREATE OR REPLACE FUNCTION "CopyFoodProgramEligibility"("criSourceDate" timestamp DEFAULT NULL, "criDestinationDate" timestamp DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE copied integer;
BEGIN
    INSERT INTO "tlkpFoodProgramEligibility" ("EffectiveDate", "FamilySize", "IncomeStart", "IncomeStop", "FoodProgramEligibilityStatusID")
    SELECT "criDestinationDate", e."FamilySize", e."IncomeStart", e."IncomeStop", e."FoodProgramEligibilityStatusID"
    FROM "tlkpFoodProgramEligibility" e WHERE e."EffectiveDate" = "criSourceDate";
    GET DIAGNOSTICS copied = ROW_COUNT;
    RETURN copied;
END
$$;

CREATE OR REPLACE FUNCTION "CopyRank"("criSourceDate" timestamp DEFAULT NULL, "criDestinationDate" timestamp DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE copied integer;
BEGIN
    INSERT INTO "tlkpRank" ("EffectiveDate", "FamilySize", "FamilyIncome", "Rank", "Percentile")
    SELECT "criDestinationDate", r."FamilySize", r."FamilyIncome", r."Rank", r."Percentile"
    FROM "tlkpRank" r WHERE r."EffectiveDate" = "criSourceDate";
    GET DIAGNOSTICS copied = ROW_COUNT;
    RETURN copied;
END
$$;

CREATE OR REPLACE FUNCTION "CopyRegionalMarketRateData"("criSourceDate" timestamp DEFAULT NULL, "criDestinationDate" timestamp DEFAULT NULL,
    "criSourceRMRDescriptionID" integer DEFAULT NULL, "criDestinationRMRDescriptionID" integer DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE copied integer;
BEGIN
    INSERT INTO "tlkpRegionalMarketRate" ("RMRDescriptionID", "EffectiveDate", "ProviderTypeID", "AgeBracketID", "CareTimeID", "RateTypeID", "Rate")
    SELECT "criDestinationRMRDescriptionID", "criDestinationDate", r."ProviderTypeID", r."AgeBracketID", r."CareTimeID", r."RateTypeID", r."Rate"
    FROM "tlkpRegionalMarketRate" r
    WHERE r."EffectiveDate" = "criSourceDate" AND r."RMRDescriptionID" = "criSourceRMRDescriptionID";
    GET DIAGNOSTICS copied = ROW_COUNT;
    RETURN copied;
END
$$;

-- Holidays. The US federal holidays of a year, from their calendar rules.
CREATE OR REPLACE FUNCTION "lstFederalHolidays"("criYear" integer DEFAULT NULL)
RETURNS TABLE ("Name" text, "Date" timestamp)
LANGUAGE sql STABLE AS $$
    WITH y AS (SELECT coalesce("criYear", extract(year FROM current_date)::integer) AS yr),
    -- the n-th (n < 0: last) given weekday (0 Sunday .. 6 Saturday) of a month
    r(name, mon, dy, wd, n) AS (VALUES
        ('New Year''s Day', 1, 1, NULL, NULL), ('Martin Luther King Jr. Day', 1, NULL, 1, 3),
        ('Presidents'' Day', 2, NULL, 1, 3), ('Memorial Day', 5, NULL, 1, -1), ('Juneteenth', 6, 19, NULL, NULL),
        ('Independence Day', 7, 4, NULL, NULL), ('Labor Day', 9, NULL, 1, 1), ('Columbus Day', 10, NULL, 1, 2),
        ('Veterans Day', 11, 11, NULL, NULL), ('Thanksgiving Day', 11, NULL, 4, 4), ('Christmas Day', 12, 25, NULL, NULL))
    SELECT r.name::text, (CASE
        WHEN r.dy IS NOT NULL THEN make_date(y.yr, r.mon, r.dy)
        WHEN r.n > 0 THEN make_date(y.yr, r.mon, 1) + ((r.wd - extract(dow FROM make_date(y.yr, r.mon, 1))::integer + 7) % 7) + 7 * (r.n - 1)
        ELSE (make_date(y.yr, r.mon, 1) + interval '1 month')::date - 1
             - ((extract(dow FROM (make_date(y.yr, r.mon, 1) + interval '1 month')::date - 1)::integer - r.wd + 7) % 7)
        END)::timestamp
    FROM r CROSS JOIN y ORDER BY 2
$$;

-- Adds the chosen federal holidays (criHolidayDates: dates separated by commas; none given: all) of a year
-- (none given: the year a month from now) to the agency's holidays, skipping dates already there.
CREATE OR REPLACE FUNCTION "sinsFederalHolidays"("criHolidayDates" text DEFAULT NULL, "criYear" integer DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE added integer;
BEGIN
    INSERT INTO "tlkpHoliday" ("HolidayDate", "Holiday", "Federal")
    SELECT f."Date", f."Name", true
    FROM "lstFederalHolidays"(coalesce("criYear", extract(year FROM current_date + interval '1 month')::integer)) f
    WHERE (coalesce("criHolidayDates", '') = ''
           OR f."Date"::date IN (SELECT trim(d)::date FROM unnest(string_to_array("criHolidayDates", ',')) d WHERE trim(d) <> ''))
      AND NOT EXISTS (SELECT 1 FROM "tlkpHoliday" h WHERE h."HolidayDate"::date = f."Date"::date);
    GET DIAGNOSTICS added = ROW_COUNT;
    RETURN added;
END
$$;

-- Gives every provider each agency holiday from today on as a non-operational day it does not have yet.
CREATE OR REPLACE FUNCTION "spCopyHolidaysToAllProviders"() RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE added integer;
BEGIN
    INSERT INTO "tlnkProviderNonOperationalDays" ("ProviderID", "NonOperationalDate", "NonOperationalPay", "Description",
        "ProviderNonOperationalDayTypeID", "EntryUserID", "EntryDate")
    SELECT p."ProviderID", h."HolidayDate", false, h."Holiday", NULL, nullif(current_setting('care.user_id', true), '')::integer, localtimestamp
    FROM "tblProvider" p CROSS JOIN "tlkpHoliday" h
    WHERE h."HolidayDate" >= current_date
      AND NOT EXISTS (SELECT 1 FROM "tlnkProviderNonOperationalDays" n
                      WHERE n."ProviderID" = p."ProviderID" AND n."NonOperationalDate"::date = h."HolidayDate"::date);
    GET DIAGNOSTICS added = ROW_COUNT;
    RETURN added;
END
$$;

-- School tracks and their templates. A track linked to a template carries copies of the template's vacations.
CREATE OR REPLACE FUNCTION "SchoolTrackTemplate_lstLinked"("criTemplateSchoolTrackID" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "Name" text)
LANGUAGE sql STABLE AS $$
    SELECT t."SchoolTrackID", concat_ws(' - ', s."SchoolName", t."SchoolTrack")
    FROM "tlkpSchoolTrack" t LEFT JOIN "tblSchool" s ON s."SchoolID" = t."SchoolID"
    WHERE t."TemplateSchoolTrackID" = "criTemplateSchoolTrackID" ORDER BY 2
$$;

CREATE OR REPLACE FUNCTION "SchoolTrackTemplate_lstNonLinked"("criTemplateSchoolTrackID" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "Name" text)
LANGUAGE sql STABLE AS $$
    SELECT t."SchoolTrackID", concat_ws(' - ', s."SchoolName", t."SchoolTrack")
    FROM "tlkpSchoolTrack" t LEFT JOIN "tblSchool" s ON s."SchoolID" = t."SchoolID"
    WHERE t."TemplateSchoolTrackID" IS DISTINCT FROM "criTemplateSchoolTrackID" AND NOT t."Inactive" ORDER BY 2
$$;

-- Links (criLink true) or unlinks the tracks in criIDList (IDs separated by commas) to the template.
CREATE OR REPLACE FUNCTION "SchoolTrackTemplate_Link"("criTemplateSchoolTrackID" integer DEFAULT NULL, "criLink" boolean DEFAULT NULL,
    "criIDList" text DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    ids integer[] := ARRAY(SELECT trim(d)::integer FROM unnest(string_to_array(coalesce("criIDList", ''), ',')) d WHERE trim(d) <> '');
    changed integer;
BEGIN
    -- The tracks leave the template they had, with the vacations it gave them.
    DELETE FROM "tlkpSchoolTrackVacation" v WHERE v."SchoolTrackID" = ANY (ids) AND v."TemplateSchoolTrackVacationID" IS NOT NULL;
    UPDATE "tlkpSchoolTrack" t SET "TemplateSchoolTrackID" = CASE WHEN "criLink" THEN "criTemplateSchoolTrackID" END
    WHERE t."SchoolTrackID" = ANY (ids);
    GET DIAGNOSTICS changed = ROW_COUNT;
    IF "criLink" THEN
        INSERT INTO "tlkpSchoolTrackVacation" ("TemplateSchoolTrackVacationID", "SchoolTrackID", "Description", "StartDate", "StopDate")
        SELECT v."TemplateSchoolTrackVacationID", t."SchoolTrackID", v."Description", v."StartDate", v."StopDate"
        FROM "tlkpTemplateSchoolTrackVacation" v CROSS JOIN unnest(ids) AS t("SchoolTrackID")
        WHERE v."TemplateSchoolTrackID" = "criTemplateSchoolTrackID";
    END IF;
    RETURN changed;
END
$$;

-- Removes the track vacations copied from a template vacation (before that vacation is deleted).
CREATE OR REPLACE FUNCTION "SchoolTrackVacation_BulkDelete"("criTemplateSchoolTrackVacationID" integer DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE removed integer;
BEGIN
    DELETE FROM "tlkpSchoolTrackVacation" WHERE "TemplateSchoolTrackVacationID" = "criTemplateSchoolTrackVacationID";
    GET DIAGNOSTICS removed = ROW_COUNT;
    RETURN removed;
END
$$;

-- Copies the vacations within the dates from a school track (criType 1) or a school district (any other type)
-- to the school track criIDTo, leaving out those it already has.
CREATE OR REPLACE FUNCTION "PasteVacation"("criType" integer DEFAULT NULL, "criIDFrom" integer DEFAULT NULL, "criIDTo" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE copied integer;
BEGIN
    INSERT INTO "tlkpSchoolTrackVacation" ("SchoolTrackID", "Description", "StartDate", "StopDate")
    SELECT "criIDTo", v."Description", v."StartDate", v."StopDate"
    FROM (SELECT "Description", "StartDate", "StopDate" FROM "tlkpSchoolTrackVacation"
          WHERE "criType" = 1 AND "SchoolTrackID" = "criIDFrom"
          UNION ALL
          SELECT "Description", "StartDate", "StopDate" FROM "tlkpSchoolDistrictVacation"
          WHERE "criType" IS DISTINCT FROM 1 AND "SchoolDistrictID" = "criIDFrom") v
    WHERE (v."StopDate" IS NULL OR "criStartDate" IS NULL OR v."StopDate" >= "criStartDate")
      AND (v."StartDate" IS NULL OR "criStopDate" IS NULL OR v."StartDate" <= "criStopDate")
      AND NOT EXISTS (SELECT 1 FROM "tlkpSchoolTrackVacation" e WHERE e."SchoolTrackID" = "criIDTo"
                      AND e."StartDate" IS NOT DISTINCT FROM v."StartDate" AND e."StopDate" IS NOT DISTINCT FROM v."StopDate");
    GET DIAGNOSTICS copied = ROW_COUNT;
    RETURN copied;
END
$$;

-- Rate books. A detail (tblRateBookDetail) holds, per effective date and age band, one rate row per rate type
-- (tlkpRateType 1 Hourly, 2 Daily, 3 Weekly, 4 Monthly) with its full-time, part-time and full-fee rates.
-- The screens show one row per effective date and age band, identified by the token "<StartAge>_<StopAge>".
CREATE OR REPLACE FUNCTION "RateBookDetail_subDetail"("criRateBookDetailID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS TABLE ("RateBookDetailID" integer, "EffectiveDate" timestamp, "StartAge" numeric, "StopAge" numeric,
    "FullTimeRateHourly" numeric, "PartTimeRateHourly" numeric, "FullFeeRateHourly" numeric,
    "FullTimeRateDaily" numeric, "PartTimeRateDaily" numeric, "FullFeeRateDaily" numeric,
    "FullTimeRateWeekly" numeric, "PartTimeRateWeekly" numeric, "FullFeeRateWeekly" numeric,
    "FullTimeRateMonthly" numeric, "PartTimeRateMonthly" numeric, "FullFeeRateMonthly" numeric, "ID" text)
LANGUAGE sql STABLE AS $$
    SELECT r."RateBookDetailID", r."EffectiveDate", r."StartAge", r."StopAge",
           max(r."FullTimeRate") FILTER (WHERE r."RateTypeID" = 1), max(r."PartTimeRate") FILTER (WHERE r."RateTypeID" = 1),
           max(r."FullFeeRate") FILTER (WHERE r."RateTypeID" = 1),
           max(r."FullTimeRate") FILTER (WHERE r."RateTypeID" = 2), max(r."PartTimeRate") FILTER (WHERE r."RateTypeID" = 2),
           max(r."FullFeeRate") FILTER (WHERE r."RateTypeID" = 2),
           max(r."FullTimeRate") FILTER (WHERE r."RateTypeID" = 3), max(r."PartTimeRate") FILTER (WHERE r."RateTypeID" = 3),
           max(r."FullFeeRate") FILTER (WHERE r."RateTypeID" = 3),
           max(r."FullTimeRate") FILTER (WHERE r."RateTypeID" = 4), max(r."PartTimeRate") FILTER (WHERE r."RateTypeID" = 4),
           max(r."FullFeeRate") FILTER (WHERE r."RateTypeID" = 4),
           r."StartAge"::text || '_' || r."StopAge"::text
    FROM "tblRateBookDetailRate" r
    WHERE r."RateBookDetailID" = "criRateBookDetailID" AND ("criEffectiveDate" IS NULL OR r."EffectiveDate" = "criEffectiveDate")
    GROUP BY r."RateBookDetailID", r."EffectiveDate", r."StartAge", r."StopAge"
    ORDER BY r."EffectiveDate", r."StartAge"
$$;

-- Stores one age band's rates (a row per rate type with any rate) and returns its token.
CREATE OR REPLACE FUNCTION "RateBookDetail_Insert"("criRateBookDetailID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL,
    "criStartAge" numeric DEFAULT NULL, "criStopAge" numeric DEFAULT NULL,
    "criFullTimeRateHourly" numeric DEFAULT NULL, "criPartTimeRateHourly" numeric DEFAULT NULL, "criFullFeeRateHourly" numeric DEFAULT NULL,
    "criFullTimeRateDaily" numeric DEFAULT NULL, "criPartTimeRateDaily" numeric DEFAULT NULL, "criFullFeeRateDaily" numeric DEFAULT NULL,
    "criFullTimeRateWeekly" numeric DEFAULT NULL, "criPartTimeRateWeekly" numeric DEFAULT NULL, "criFullFeeRateWeekly" numeric DEFAULT NULL,
    "criFullTimeRateMonthly" numeric DEFAULT NULL, "criPartTimeRateMonthly" numeric DEFAULT NULL, "criFullFeeRateMonthly" numeric DEFAULT NULL)
RETURNS text
LANGUAGE sql AS $$
    INSERT INTO "tblRateBookDetailRate" ("RateBookDetailID", "EffectiveDate", "StartAge", "StopAge", "RateTypeID", "FullTimeRate", "PartTimeRate", "FullFeeRate")
    SELECT "criRateBookDetailID", "criEffectiveDate", "criStartAge", "criStopAge", t.id, t.ft, t.pt, t.ff
    FROM (VALUES (1, "criFullTimeRateHourly", "criPartTimeRateHourly", "criFullFeeRateHourly"),
                 (2, "criFullTimeRateDaily", "criPartTimeRateDaily", "criFullFeeRateDaily"),
                 (3, "criFullTimeRateWeekly", "criPartTimeRateWeekly", "criFullFeeRateWeekly"),
                 (4, "criFullTimeRateMonthly", "criPartTimeRateMonthly", "criFullFeeRateMonthly")) AS t(id, ft, pt, ff)
    WHERE coalesce(t.ft, t.pt, t.ff) IS NOT NULL;
    SELECT "criStartAge"::numeric(19,4)::text || '_' || "criStopAge"::numeric(19,4)::text
$$;

-- Replaces the rates of the band that had the original ages with the given ones; returns the new token.
CREATE OR REPLACE FUNCTION "RateBookDetail_Update"("criRateBookDetailID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL,
    "criStartAge" numeric DEFAULT NULL, "criStopAge" numeric DEFAULT NULL, "criStartAgeOriginal" numeric DEFAULT NULL, "criStopAgeOriginal" numeric DEFAULT NULL,
    "criFullTimeRateHourly" numeric DEFAULT NULL, "criPartTimeRateHourly" numeric DEFAULT NULL, "criFullFeeRateHourly" numeric DEFAULT NULL,
    "criFullTimeRateDaily" numeric DEFAULT NULL, "criPartTimeRateDaily" numeric DEFAULT NULL, "criFullFeeRateDaily" numeric DEFAULT NULL,
    "criFullTimeRateWeekly" numeric DEFAULT NULL, "criPartTimeRateWeekly" numeric DEFAULT NULL, "criFullFeeRateWeekly" numeric DEFAULT NULL,
    "criFullTimeRateMonthly" numeric DEFAULT NULL, "criPartTimeRateMonthly" numeric DEFAULT NULL, "criFullFeeRateMonthly" numeric DEFAULT NULL)
RETURNS text
LANGUAGE sql AS $$
    DELETE FROM "tblRateBookDetailRate" WHERE "RateBookDetailID" = "criRateBookDetailID" AND "EffectiveDate" = "criEffectiveDate"
        AND "StartAge" = "criStartAgeOriginal" AND "StopAge" = "criStopAgeOriginal";
    SELECT "RateBookDetail_Insert"("criRateBookDetailID", "criEffectiveDate", "criStartAge", "criStopAge",
        "criFullTimeRateHourly", "criPartTimeRateHourly", "criFullFeeRateHourly", "criFullTimeRateDaily", "criPartTimeRateDaily", "criFullFeeRateDaily",
        "criFullTimeRateWeekly", "criPartTimeRateWeekly", "criFullFeeRateWeekly", "criFullTimeRateMonthly", "criPartTimeRateMonthly", "criFullFeeRateMonthly")
$$;

CREATE OR REPLACE FUNCTION "RateBookDetail_Delete"("criRateBookDetailID" integer DEFAULT NULL, "criStartAge" numeric DEFAULT NULL,
    "criStopAge" numeric DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH d AS (DELETE FROM "tblRateBookDetailRate" WHERE "RateBookDetailID" = "criRateBookDetailID" AND "EffectiveDate" = "criEffectiveDate"
               AND "StartAge" = "criStartAge" AND "StopAge" = "criStopAge" RETURNING 1)
    SELECT count(*)::integer FROM d
$$;

CREATE OR REPLACE FUNCTION "RateBookDetail_DeleteByEffectiveDate"("criRateBookDetailID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS integer
LANGUAGE sql AS $$
    WITH d AS (DELETE FROM "tblRateBookDetailRate" WHERE "RateBookDetailID" = "criRateBookDetailID" AND "EffectiveDate" = "criEffectiveDate"
               RETURNING 1)
    SELECT count(*)::integer FROM d
$$;

-- The rate rows whose age band overlaps the given one on that date, the band being edited (original ages) aside.
CREATE OR REPLACE FUNCTION "RateBookDetail_ValidateAge"("criRateBookDetailID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL,
    "criStartAge" numeric DEFAULT NULL, "criStopAge" numeric DEFAULT NULL, "criStartAgeOriginal" numeric DEFAULT NULL, "criStopAgeOriginal" numeric DEFAULT NULL)
RETURNS TABLE ("RateBookDetailRateID" integer, "RateBookDetailID" integer, "EffectiveDate" timestamp, "StartAge" numeric, "StopAge" numeric,
    "RateTypeID" integer, "FullTimeRate" numeric, "PartTimeRate" numeric, "FullFeeRate" numeric)
LANGUAGE sql STABLE AS $$
    SELECT r."RateBookDetailRateID", r."RateBookDetailID", r."EffectiveDate", r."StartAge", r."StopAge", r."RateTypeID",
           r."FullTimeRate", r."PartTimeRate", r."FullFeeRate"
    FROM "tblRateBookDetailRate" r
    WHERE r."RateBookDetailID" = "criRateBookDetailID" AND r."EffectiveDate" = "criEffectiveDate"
      AND r."StartAge" <= "criStopAge" AND r."StopAge" >= "criStartAge"
      AND NOT (r."StartAge" IS NOT DISTINCT FROM "criStartAgeOriginal" AND r."StopAge" IS NOT DISTINCT FROM "criStopAgeOriginal")
$$;

-- The effective dates of a rate book's details of one description.
CREATE OR REPLACE FUNCTION "RateBookEffectiveDate"("criRateBookDescriptionID" integer DEFAULT NULL, "criRateBookID" integer DEFAULT NULL,
    "criRateBookDetailDisplay" integer DEFAULT NULL)
RETURNS TABLE ("EffectiveDate" timestamp, "ratebookdetailID" integer, "InactiveDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT r."EffectiveDate", d."RateBookDetailID", d."InactiveDate"
    FROM "tblRateBookDetail" d JOIN "tblRateBookDetailRate" r ON r."RateBookDetailID" = d."RateBookDetailID"
    WHERE d."RateBookID" = "criRateBookID" AND d."RateBookDetailDescriptionID" = "criRateBookDescriptionID"
    ORDER BY r."EffectiveDate" DESC
$$;

-- A rate book's details with the rates in force on the date (none given: their latest), one row per age band.
-- criRateBookDetailDisplay 1 lists the descriptions that are not full-fee, any other value the full-fee ones;
-- criDescriptionID 0 or less lists every description.
CREATE OR REPLACE FUNCTION "RateBook_subRateBookDetailListing"("criRateBookID" integer DEFAULT NULL, "criRateBookDetailDisplay" integer DEFAULT NULL,
    "criDescriptionID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS TABLE ("RateBookDetailID" integer, "RateBookID" integer, "RateBookDetailDescription" text, "FirstEffectiveDate" timestamp,
    "LastEffectiveDate" timestamp, "InactiveDate" timestamp, "StartAge" numeric, "StopAge" numeric,
    "FullTimeOrFullFeeRateHourly" numeric, "PartTimeRateHourly" numeric, "FullTimeOrFullFeeRateDaily" numeric, "PartTimeRateDaily" numeric,
    "FullTimeOrFullFeeRateWeekly" numeric, "PartTimeRateWeekly" numeric, "FullTimeOrFullFeeRateMonthly" numeric, "PartTimeRateMonthly" numeric,
    "SortID" integer)
LANGUAGE sql STABLE AS $$
    WITH d AS (
        SELECT d.*, x."RateBookDetailDescription" AS descr, x."FullFee",
               (SELECT min(r."EffectiveDate") FROM "tblRateBookDetailRate" r WHERE r."RateBookDetailID" = d."RateBookDetailID") AS first_date,
               (SELECT max(r."EffectiveDate") FROM "tblRateBookDetailRate" r WHERE r."RateBookDetailID" = d."RateBookDetailID"
                 AND ("criEffectiveDate" IS NULL OR r."EffectiveDate" <= "criEffectiveDate")) AS in_force
        FROM "tblRateBookDetail" d JOIN "tlkpRateBookDetailDescription" x ON x."RateBookDetailDescriptionID" = d."RateBookDetailDescriptionID"
        WHERE d."RateBookID" = "criRateBookID" AND x."FullFee" = (coalesce("criRateBookDetailDisplay", 1) <> 1)
          AND (coalesce("criDescriptionID", 0) <= 0 OR d."RateBookDetailDescriptionID" = "criDescriptionID"))
    SELECT d."RateBookDetailID", d."RateBookID", d.descr::text, d.first_date, d.in_force, d."InactiveDate", r."StartAge", r."StopAge",
           max(CASE WHEN d."FullFee" THEN r."FullFeeRate" ELSE r."FullTimeRate" END) FILTER (WHERE r."RateTypeID" = 1),
           max(r."PartTimeRate") FILTER (WHERE r."RateTypeID" = 1),
           max(CASE WHEN d."FullFee" THEN r."FullFeeRate" ELSE r."FullTimeRate" END) FILTER (WHERE r."RateTypeID" = 2),
           max(r."PartTimeRate") FILTER (WHERE r."RateTypeID" = 2),
           max(CASE WHEN d."FullFee" THEN r."FullFeeRate" ELSE r."FullTimeRate" END) FILTER (WHERE r."RateTypeID" = 3),
           max(r."PartTimeRate") FILTER (WHERE r."RateTypeID" = 3),
           max(CASE WHEN d."FullFee" THEN r."FullFeeRate" ELSE r."FullTimeRate" END) FILTER (WHERE r."RateTypeID" = 4),
           max(r."PartTimeRate") FILTER (WHERE r."RateTypeID" = 4),
           (row_number() OVER (ORDER BY d.descr, r."StartAge"))::integer
    FROM d LEFT JOIN "tblRateBookDetailRate" r ON r."RateBookDetailID" = d."RateBookDetailID" AND r."EffectiveDate" = d.in_force
    GROUP BY d."RateBookDetailID", d."RateBookID", d.descr, d.first_date, d.in_force, d."InactiveDate", r."StartAge", r."StopAge"
    ORDER BY d.descr, r."StartAge"
$$;

-- Copies a detail's rates of one date to another date, into the same detail or (criCreateNew) a new detail of
-- the same rate book and description; returns the detail that received them.
CREATE OR REPLACE FUNCTION "CopyRateBookDetail"("criRateBookID" integer DEFAULT NULL, "criRateBookDetailID" integer DEFAULT NULL,
    "criEffectiveDateFrom" timestamp DEFAULT NULL, "criEffectiveDateTo" timestamp DEFAULT NULL, "criCreateNew" boolean DEFAULT NULL)
RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE target integer := "criRateBookDetailID";
BEGIN
    IF "criCreateNew" THEN
        INSERT INTO "tblRateBookDetail" ("SourceRateBookDetailID", "RateBookID", "RateBookDetailDescriptionID", "InactiveDate")
        SELECT d."RateBookDetailID", coalesce("criRateBookID", d."RateBookID"), d."RateBookDetailDescriptionID", NULL
        FROM "tblRateBookDetail" d WHERE d."RateBookDetailID" = "criRateBookDetailID"
        RETURNING "RateBookDetailID" INTO target;
    END IF;
    INSERT INTO "tblRateBookDetailRate" ("RateBookDetailID", "EffectiveDate", "StartAge", "StopAge", "RateTypeID", "FullTimeRate", "PartTimeRate", "FullFeeRate")
    SELECT target, "criEffectiveDateTo", r."StartAge", r."StopAge", r."RateTypeID", r."FullTimeRate", r."PartTimeRate", r."FullFeeRate"
    FROM "tblRateBookDetailRate" r WHERE r."RateBookDetailID" = "criRateBookDetailID" AND r."EffectiveDate" = "criEffectiveDateFrom";
    RETURN target;
END
$$;

-- Copies every detail of one rate book, with all its rates, into another (none given: a new book named
-- "Copy of ..."); returns the book that received them.
CREATE OR REPLACE FUNCTION "sfrmSetupRateBook_CopyRateBook"("criRateBookIDFrom" integer DEFAULT NULL, "criRateBookIDTo" integer DEFAULT NULL)
RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    target integer := nullif("criRateBookIDTo", 0);
    src record;
    newDetail integer;
BEGIN
    IF target IS NULL THEN
        INSERT INTO "tblRateBook" ("ProviderID", "RateBookName")
        SELECT NULL, 'Copy of ' || b."RateBookName" FROM "tblRateBook" b WHERE b."RateBookID" = "criRateBookIDFrom"
        RETURNING "RateBookID" INTO target;
    END IF;
    FOR src IN SELECT * FROM "tblRateBookDetail" WHERE "RateBookID" = "criRateBookIDFrom" LOOP
        INSERT INTO "tblRateBookDetail" ("SourceRateBookDetailID", "RateBookID", "RateBookDetailDescriptionID", "InactiveDate")
        VALUES (src."RateBookDetailID", target, src."RateBookDetailDescriptionID", src."InactiveDate")
        RETURNING "RateBookDetailID" INTO newDetail;
        INSERT INTO "tblRateBookDetailRate" ("RateBookDetailID", "EffectiveDate", "StartAge", "StopAge", "RateTypeID", "FullTimeRate", "PartTimeRate", "FullFeeRate")
        SELECT newDetail, r."EffectiveDate", r."StartAge", r."StopAge", r."RateTypeID", r."FullTimeRate", r."PartTimeRate", r."FullFeeRate"
        FROM "tblRateBookDetailRate" r WHERE r."RateBookDetailID" = src."RateBookDetailID";
    END LOOP;
    RETURN target;
END
$$;

-- Copies into an existing rate book the details (with their rates) of another whose descriptions it lacks.
CREATE OR REPLACE FUNCTION "sfrmSetupRateBook_CopyFromExistingRateBook"("criRateBookIDFrom" integer DEFAULT NULL, "criRateBookIDTo" integer DEFAULT NULL)
RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    src record;
    newDetail integer;
    copied integer := 0;
BEGIN
    FOR src IN SELECT * FROM "tblRateBookDetail" s WHERE s."RateBookID" = "criRateBookIDFrom"
               AND NOT EXISTS (SELECT 1 FROM "tblRateBookDetail" t WHERE t."RateBookID" = "criRateBookIDTo"
                               AND t."RateBookDetailDescriptionID" IS NOT DISTINCT FROM s."RateBookDetailDescriptionID") LOOP
        INSERT INTO "tblRateBookDetail" ("SourceRateBookDetailID", "RateBookID", "RateBookDetailDescriptionID", "InactiveDate")
        VALUES (src."RateBookDetailID", "criRateBookIDTo", src."RateBookDetailDescriptionID", src."InactiveDate")
        RETURNING "RateBookDetailID" INTO newDetail;
        INSERT INTO "tblRateBookDetailRate" ("RateBookDetailID", "EffectiveDate", "StartAge", "StopAge", "RateTypeID", "FullTimeRate", "PartTimeRate", "FullFeeRate")
        SELECT newDetail, r."EffectiveDate", r."StartAge", r."StopAge", r."RateTypeID", r."FullTimeRate", r."PartTimeRate", r."FullFeeRate"
        FROM "tblRateBookDetailRate" r WHERE r."RateBookDetailID" = src."RateBookDetailID";
        copied := copied + 1;
    END LOOP;
    RETURN copied;
END
$$;
