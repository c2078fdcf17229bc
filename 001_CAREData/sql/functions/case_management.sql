-- Case management procedures that its repositories call.

-- The E-List import's child (C line, Home/UpdateImportEListRecord): the child added to the family under the ID the
-- screen took, its gender, ethnicity and special need by their codes, its grade level by ID; the count of rows added.
CREATE OR REPLACE FUNCTION "CountyCELinsChild"("criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criFirstName" text DEFAULT NULL, "criLastName" text DEFAULT NULL, "criBirthDate" timestamp DEFAULT NULL,
    "criSpecialNeeds" boolean DEFAULT NULL, "criSpecialNeedCode" text DEFAULT NULL, "criFosterChild" boolean DEFAULT NULL,
    "criPreviouslyServed11Or12YearOld" boolean DEFAULT NULL, "criLimitedEnglishProficient" boolean DEFAULT NULL,
    "criExceptionalNeeds" boolean DEFAULT NULL, "criEthnicityCode" text DEFAULT NULL, "criGenderCode" text DEFAULT NULL,
    "criGradeLevelID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS integer
LANGUAGE sql AS $$
    WITH added AS (
        INSERT INTO "tblChild" ("FamilyID", "ChildID", "FirstName", "LastName", "BirthDate", "GenderID", "EthnicityID", "FosterChild",
            "GradeLevelID", "ConcurrentCare", "LOA", "GuardianChild", "Exclude9600", "CD9608OnFile", "ExcludeFromFoodProgram", "EntryUserID", "EntryDate")
        SELECT "criFamilyID", "criChildID", "criFirstName", "criLastName", "criBirthDate",
            (SELECT g."GenderID" FROM "tlkpGender" g WHERE g."GenderCode" = trim("criGenderCode") LIMIT 1),
            (SELECT e."EthnicityID" FROM "tlkpEthnicity" e WHERE e."EthnicityCode" = trim("criEthnicityCode") LIMIT 1),
            coalesce("criFosterChild", false), (SELECT l."GradeLevelID" FROM "tlkpGradeLevel" l WHERE l."GradeLevelID" = "criGradeLevelID"),
            false, false, false, false, false, false, "criUserID", localtimestamp
        RETURNING "ChildID"),
    need AS (
        INSERT INTO "tlnkChildSpecialNeed" ("ChildID", "SpecialNeedID", "StartDate")
        SELECT a."ChildID", n."SpecialNeedID", localtimestamp::date FROM added a
        JOIN LATERAL (SELECT s."SpecialNeedID" FROM "tlkpSpecialNeed" s WHERE s."SpecialNeedCode" = trim("criSpecialNeedCode")
                      ORDER BY s."SpecialNeedID" LIMIT 1) n ON coalesce("criSpecialNeeds", false)
        RETURNING 1)
    SELECT ((SELECT count(*) FROM added) + (SELECT count(*) FROM need))::integer
$$;

-- The schedule's notifications (ScheduleRepository.CheckAgeBracket, option ScheduleAgeBracket): the age brackets the
-- child enters after its current age, up to its age at the schedule's stop date (any later one without it), youngest first.
CREATE OR REPLACE FUNCTION "ScheduleAgeBracket"("criCurrentAge" numeric DEFAULT NULL, "criFutureAge" numeric DEFAULT NULL)
RETURNS TABLE ("AgeBracketId" smallint, "AgeBracket" text, "MinAge" numeric, "MaxAge" numeric)
LANGUAGE sql STABLE AS $$
    SELECT b."AgeBracketId", b."AgeBracket", b."MinAge", b."MaxAge" FROM "tlkpAgeBracket" b
    WHERE b."MinAge" > "criCurrentAge" AND ("criFutureAge" IS NULL OR b."MinAge" <= "criFutureAge")
    ORDER BY b."MinAge", b."AgeBracketId"
$$;

-- The schedule row's check (ScheduleDetailTempRepository.TimeOverlap, option ValidateScheduleTimeOverlap): 1 when another
-- fixed row of the schedule's working copy, of the same payment type, shares one of the days and its hours overlap.
CREATE OR REPLACE FUNCTION "Schedule_ValidateDaysTimeOverlap"("criScheduleID" integer DEFAULT NULL, "criStartTime" timestamp DEFAULT NULL,
    "criStopTime" timestamp DEFAULT NULL, "criScheduleDetailID" integer DEFAULT NULL, "criPaymentTypeID" integer DEFAULT NULL,
    "criSaturday" boolean DEFAULT NULL, "criSunday" boolean DEFAULT NULL, "criMonday" boolean DEFAULT NULL, "criTuesday" boolean DEFAULT NULL,
    "criWednesday" boolean DEFAULT NULL, "criThursday" boolean DEFAULT NULL, "criFriday" boolean DEFAULT NULL)
RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN EXISTS (
        SELECT 1 FROM "tmpScheduleDetail" d JOIN "tmpScheduleDetailDay" dd ON dd."ScheduleDetailID" = d."ScheduleDetailID"
        WHERE d."ScheduleID" = "criScheduleID" AND d."ScheduleDetailID" <> coalesce("criScheduleDetailID", 0)
          AND d."PaymentTypeID" = "criPaymentTypeID" AND NOT d."Variable"
          AND dd."DayID" = ANY (array_remove(ARRAY[CASE WHEN "criSunday" THEN 1 END, CASE WHEN "criMonday" THEN 2 END,
                CASE WHEN "criTuesday" THEN 3 END, CASE WHEN "criWednesday" THEN 4 END, CASE WHEN "criThursday" THEN 5 END,
                CASE WHEN "criFriday" THEN 6 END, CASE WHEN "criSaturday" THEN 7 END], NULL))
          AND d."StartTime"::time < "criStopTime"::time AND "criStartTime"::time < d."StopTime"::time) THEN 1 ELSE 0 END
$$;

-- The schedule's update (ScheduleRepository.Update, option SyncScheduleRateBook): each row of the schedule taken from the
-- provider's rate book gets the book's rates in effect on the date for the child's age and the row's rate type (its full
-- fee from its full-fee line); the count of rows changed.
CREATE OR REPLACE FUNCTION "Schedule_SyncRateBook"("criScheduleID" integer DEFAULT NULL, "criChildAge" numeric DEFAULT NULL,
    "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS integer
LANGUAGE sql AS $$
    WITH changed AS (
        UPDATE "tblScheduleDetail" d
        SET "FullTimeRate" = coalesce(r."FullTimeRate", d."FullTimeRate"), "PartTimeRate" = coalesce(r."PartTimeRate", d."PartTimeRate"),
            "FullFeeRate" = coalesce(f."FullFeeRate", d."FullFeeRate")
        FROM "tblScheduleDetail" x
        LEFT JOIN LATERAL (SELECT y.* FROM "tblRateBookDetailRate" y WHERE y."RateBookDetailID" = x."RateBookDetailID"
                    AND y."RateTypeID" IS NOT DISTINCT FROM x."RateTypeID" AND y."EffectiveDate" <= "criEffectiveDate"
                    AND "criChildAge" >= y."StartAge" AND "criChildAge" < y."StopAge" ORDER BY y."EffectiveDate" DESC LIMIT 1) r ON true
        LEFT JOIN LATERAL (SELECT y.* FROM "tblRateBookDetailRate" y WHERE y."RateBookDetailID" = x."FullFeeRateBookDetailID"
                    AND y."RateTypeID" IS NOT DISTINCT FROM x."RateTypeID" AND y."EffectiveDate" <= "criEffectiveDate"
                    AND "criChildAge" >= y."StartAge" AND "criChildAge" < y."StopAge" ORDER BY y."EffectiveDate" DESC LIMIT 1) f ON true
        WHERE d."ScheduleDetailID" = x."ScheduleDetailID" AND x."ScheduleID" = "criScheduleID"
          AND (r."RateBookDetailRateID" IS NOT NULL OR f."RateBookDetailRateID" IS NOT NULL)
        RETURNING 1)
    SELECT count(*)::integer FROM changed
$$;
