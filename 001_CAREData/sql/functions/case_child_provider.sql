-- CARE procedures of the child, provider and schedule screens (CaseManagement), as PostgreSQL functions named and
-- parametered as the code calls them (EF function imports by their ObjectParameter names; DatabaseUtilities and
-- SqlCommand callers by their SqlParameter names without the "@"). Computed from the tables.

-- SecurityValidator.CheckUserDataRestrictionRights: the user's rights over the providers that care for a child of
-- the family (tlnkProviderSecurity), the narrowest of each; one row, all NULL when no such provider is restricted.
CREATE OR REPLACE FUNCTION "FamilyProvidersRestrictedRights"("criUserID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL)
RETURNS TABLE ("CanView" integer, "CanAdd" integer, "CanEdit" integer, "CanDelete" integer)
LANGUAGE sql STABLE AS $$
    SELECT min(ps."CanView"::int), min(ps."CanAdd"::int), min(ps."CanEdit"::int), min(ps."CanDelete"::int)
    FROM "tlnkProviderSecurity" ps
    WHERE ps."UserID" = "criUserID"
      AND ps."ProviderID" IN (SELECT s."ProviderID" FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID"
                              WHERE c."FamilyID" = "criFamilyID")
$$;

-- ProviderRepository.AssignedPrograms / UnassignedPrograms: the programs linked to the provider (tlnkProviderProgram),
-- and the active programs not linked to it, by name.
CREATE OR REPLACE FUNCTION "AssignedProviderPrograms"("ProviderID" integer DEFAULT NULL)
RETURNS TABLE ("ProgramID" integer, "ProgramName" text)
LANGUAGE sql STABLE AS $$
    SELECT p."ProgramID", p."ProgramName" FROM "tblProgram" p
    WHERE EXISTS (SELECT 1 FROM "tlnkProviderProgram" pp WHERE pp."ProgramID" = p."ProgramID" AND pp."ProviderID" = $1)
    ORDER BY p."ProgramName"
$$;

CREATE OR REPLACE FUNCTION "UnassignedProviderPrograms"("ProviderID" integer DEFAULT NULL)
RETURNS TABLE ("ProgramID" integer, "ProgramName" text)
LANGUAGE sql STABLE AS $$
    SELECT p."ProgramID", p."ProgramName" FROM "tblProgram" p
    WHERE NOT p."Inactive"
      AND NOT EXISTS (SELECT 1 FROM "tlnkProviderProgram" pp WHERE pp."ProgramID" = p."ProgramID" AND pp."ProviderID" = $1)
    ORDER BY p."ProgramName"
$$;

-- ProviderRepository.TrustLineCaseNumberListing: the families and children that the provider has had schedules for,
-- with the family's case number.
CREATE OR REPLACE FUNCTION "ProviderCaseNumberHistory"("criProviderID" integer DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "PrimaryFirstName" text, "PrimaryLastName" text, "CaseNumber" text,
    "FirstName" text, "LastName" text, "Child" integer)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT f."FamilyID", f."PrimaryFirstName", f."PrimaryLastName", f."CaseNumber", c."FirstName", c."LastName", c."ChildID"
    FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID" JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    WHERE s."ProviderID" = "criProviderID"
    ORDER BY f."PrimaryLastName", f."PrimaryFirstName", c."LastName", c."FirstName"
$$;

-- ProviderRepository.Search_TrustLine: providers by ID, secondary ID, name (part) and case number (part); empty
-- criteria match all.
CREATE OR REPLACE FUNCTION "SearchProviderTrustline"("criProviderID" integer DEFAULT NULL, "criSecondaryID" text DEFAULT NULL,
    "criProviderName" text DEFAULT NULL, "criCaseNumber" text DEFAULT NULL)
RETURNS TABLE ("Provider_ID" integer, "Secondary_ID" text, "Provider_Name" text, "Case_Number" text)
LANGUAGE sql STABLE AS $$
    SELECT p."ProviderID", p."SecondaryProviderID", p."ProviderName", p."CaseNumber" FROM "tblProvider" p
    WHERE (coalesce("criProviderID", 0) = 0 OR p."ProviderID" = "criProviderID")
      AND (coalesce("criSecondaryID", '') = '' OR p."SecondaryProviderID" = "criSecondaryID")
      AND (coalesce("criProviderName", '') = '' OR p."ProviderName" ILIKE '%' || "criProviderName" || '%')
      AND (coalesce("criCaseNumber", '') = '' OR p."CaseNumber" ILIKE '%' || "criCaseNumber" || '%')
    ORDER BY p."ProviderName", p."ProviderID"
$$;

-- ChildSpecialNeedRepository.HasSpecialNeeds: whether the child has a special need in effect today.
CREATE OR REPLACE FUNCTION "ChildHasSpecialNeeds"("criChildID" integer DEFAULT NULL)
RETURNS boolean
LANGUAGE sql STABLE AS $$
    SELECT EXISTS (SELECT 1 FROM "tlnkChildSpecialNeed" n WHERE n."ChildID" = "criChildID"
                   AND coalesce(n."StartDate", '-infinity') <= current_date AND coalesce(n."StopDate", 'infinity') >= current_date)
$$;

-- ScheduleRepository / ChildProgramRepository NOATemplateList and NOATemplateCount (listed for case-family; the
-- schedule and program screens need them): the NOA templates of the category that apply to the family on the date,
-- those of no program and those of a program that one of the family's children is scheduled in then.
CREATE OR REPLACE FUNCTION "NOATemplateList"("criFamilyID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL,
    "criNOACategoryCode" text DEFAULT NULL)
RETURNS TABLE ("NOATemplateID" smallint, "NOACategoryCode" text, "NOACategory" text, "TemplateType" text, "NOAText" text,
    "ActionJustification" text)
LANGUAGE sql STABLE AS $$
    SELECT t."NOATemplateID", c."NOACategoryCode", c."NOACategory", t."TemplateType", t."NOAText", t."ActionJustification"
    FROM "tlkpNOATemplate" t JOIN "tlkpNOACategory" c ON c."NOACategoryID" = t."NOACategoryID"
    WHERE c."NOACategoryCode" = "criNOACategoryCode"
      AND (t."ProgramID" IS NULL OR t."ProgramID" IN (
            SELECT d."ProgramID" FROM "tblScheduleDetail" d JOIN "tblSchedule" s ON s."ScheduleID" = d."ScheduleID"
            JOIN "tblChild" ch ON ch."ChildID" = s."ChildID"
            WHERE ch."FamilyID" = "criFamilyID"
              AND coalesce(s."StartDate", '-infinity') <= coalesce("criEffectiveDate", current_date)
              AND coalesce(s."StopDate", 'infinity') >= coalesce("criEffectiveDate", current_date)))
    ORDER BY t."TemplateType", t."NOATemplateID"
$$;

CREATE OR REPLACE FUNCTION "NOATemplateCount"("criFamilyID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL,
    "criNOACategoryCode" text DEFAULT NULL)
RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT count(*)::integer FROM "NOATemplateList"("criFamilyID", "criEffectiveDate", "criNOACategoryCode")
$$;

-- ScheduleController.MaximumEnrollmentCheck: 1 when the provider (classroom) has a maximum enrollment and as many
-- other children as that already have a schedule with it in effect today, so the child would go over it; else 0.
CREATE OR REPLACE FUNCTION "Schedule_MaxEnrollmentProvider"("criProviderID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL)
RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN p."MaximumEnrollment" IS NOT NULL AND (
                SELECT count(DISTINCT s."ChildID") FROM "tblSchedule" s
                WHERE s."ProviderID" = p."ProviderID" AND s."ChildID" <> coalesce("criChildID", 0)
                  AND coalesce(s."StartDate", '-infinity') <= current_date AND coalesce(s."StopDate", 'infinity') >= current_date
            ) >= p."MaximumEnrollment" THEN 1 ELSE 0 END
    FROM (SELECT "criProviderID" AS "ProviderID") a LEFT JOIN "tblProvider" p ON p."ProviderID" = a."ProviderID"
$$;

CREATE OR REPLACE FUNCTION "Schedule_MaxEnrollmentClassroom"("criClassroomID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL)
RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN c."MaximumEnrollment" IS NOT NULL AND (
                SELECT count(DISTINCT s."ChildID") FROM "tblSchedule" s
                WHERE s."ClassroomID" = c."ClassroomID" AND s."ChildID" <> coalesce("criChildID", 0)
                  AND coalesce(s."StartDate", '-infinity') <= current_date AND coalesce(s."StopDate", 'infinity') >= current_date
            ) >= c."MaximumEnrollment" THEN 1 ELSE 0 END
    FROM (SELECT "criClassroomID" AS "ClassroomID") a LEFT JOIN "tblClassroom" c ON c."ClassroomID" = a."ClassroomID"
$$;

-- ScheduleRepository.ValidateProviderHours: each day of each schedule row (the working copy tmpScheduleDetail when
-- criTemp, else tblScheduleDetail) that falls outside the provider's hours of that day (its day's hours, else its
-- general hours), or on a day the provider offers no care (ProviderOffersCare 0). Days: 1 Sunday .. 7 Saturday.
CREATE OR REPLACE FUNCTION "Schedule_ValidateProviderHours"("criScheduleID" integer DEFAULT NULL, "criTemp" boolean DEFAULT NULL)
RETURNS TABLE ("PaymentType" text, "ScheduleStartTime" timestamp, "ScheduleStopTime" timestamp, "ProviderHoursFrom" timestamp,
    "ProviderHoursTo" timestamp, "DayString" text, "ProviderOffersCare" integer)
LANGUAGE sql STABLE AS $$
    WITH d AS (
        SELECT x."ScheduleDetailID", x."ScheduleID", x."PaymentTypeID", x."StartTime", x."StopTime", dd."DayID"
        FROM "tblScheduleDetail" x JOIN "tlnkScheduleDetailDay" dd ON dd."ScheduleDetailID" = x."ScheduleDetailID"
        WHERE NOT coalesce("criTemp", false) AND x."ScheduleID" = "criScheduleID"
        UNION ALL
        SELECT x."ScheduleDetailID", x."ScheduleID", x."PaymentTypeID", x."StartTime", x."StopTime", dd."DayID"
        FROM "tmpScheduleDetail" x JOIN "tmpScheduleDetailDay" dd ON dd."ScheduleDetailID" = x."ScheduleDetailID"
        WHERE coalesce("criTemp", false) AND x."ScheduleID" = "criScheduleID"
    ), h AS (
        SELECT d.*, pt."PaymentType" AS ptname,
               (ARRAY['Sunday','Monday','Tuesday','Wednesday','Thursday','Friday','Saturday'])[d."DayID"] AS dayname,
               coalesce(p."Hours24", false) OR coalesce((ARRAY[p."HoursSunday", p."HoursMonday", p."HoursTuesday",
                   p."HoursWednesday", p."HoursThursday", p."HoursFriday", p."HoursSaturday"])[d."DayID"], false) AS offers,
               coalesce((ARRAY[p."SundayHoursFrom", p."MondayHoursFrom", p."TuesdayHoursFrom", p."WednesdayHoursFrom",
                   p."ThursdayHoursFrom", p."FridayHoursFrom", p."SaturdayHoursFrom"])[d."DayID"], p."HoursFrom") AS hfrom,
               coalesce((ARRAY[p."SundayHoursTo", p."MondayHoursTo", p."TuesdayHoursTo", p."WednesdayHoursTo",
                   p."ThursdayHoursTo", p."FridayHoursTo", p."SaturdayHoursTo"])[d."DayID"], p."HoursTo") AS hto,
               coalesce(p."Hours24", false) AS allday
        FROM d JOIN "tblSchedule" s ON s."ScheduleID" = d."ScheduleID" JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
        LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = d."PaymentTypeID"
    )
    SELECT ptname, "StartTime", "StopTime", hfrom, hto, dayname, CASE WHEN offers THEN 1 ELSE 0 END
    FROM h
    WHERE NOT offers
       OR (NOT allday AND ("StartTime" IS NULL OR "StopTime" IS NULL
           OR (hfrom IS NOT NULL AND "StartTime"::time < hfrom::time) OR (hto IS NOT NULL AND "StopTime"::time > hto::time)))
    ORDER BY "DayID", "ScheduleDetailID"
$$;

-- ScheduleController.ValidateRMRBySchedule: the schedule's rows (working copy when criTemp) whose rate is above the
-- regional market rate (RMR) or has no RMR to be checked against. The RMR is the latest tlkpRegionalMarketRate in
-- effect on the schedule's date (today with criUseCurrentDate) for the provider's RMR description, the provider
-- type, the child's age bracket on that date, the row's care time (its weekly hours, else its hours, within the care
-- time's range) and rate type, times the RMR multiplier in effect for the description (1 when none applies).
-- The row's rate is its full-time rate for a full-time care time, else its part-time rate.
CREATE OR REPLACE FUNCTION "Schedule_ValidateRMR"("criScheduleID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderTypeID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criWeeklyHoursRegular" numeric DEFAULT NULL, "criWeeklyHoursVacation" numeric DEFAULT NULL,
    "criUseCurrentDate" boolean DEFAULT NULL, "criTemp" boolean DEFAULT NULL)
RETURNS TABLE ("ProviderType" text, "AgeBracket" text, "PaymentType" text, "CareTime" text, "RateType" text,
    "RMREffectiveDate" timestamp, "RMRDescription" text, "ScheduleDetailID" integer, "ScheduleID" integer, "ProviderTypeID" integer,
    "PaymentTypeID" integer, "StartTime" timestamp, "StopTime" timestamp, "Hours" numeric, "WeeklyHours" numeric,
    "RateTypeID" integer, "CareTimeCode" text, "Rate" numeric, "RMRDescriptionID" integer, "ScheduleEffectiveDate" timestamp,
    "MultiplierEffectiveDate" timestamp, "RMRMultiplier" numeric, "BaseRMR" numeric, "MarketRate" numeric, "AboveRMR" boolean)
LANGUAGE sql STABLE AS $$
    WITH a AS (
        SELECT CASE WHEN coalesce("criUseCurrentDate", false) THEN current_date::timestamp
                    ELSE coalesce("criStartDate", "criStopDate", current_date::timestamp) END AS eff,
               p."RMRDescriptionID" AS descid, coalesce(nullif("criProviderTypeID", 0), p."ProviderTypeID") AS ptid,
               extract(year FROM age(CASE WHEN coalesce("criUseCurrentDate", false) THEN current_date::timestamp
                    ELSE coalesce("criStartDate", "criStopDate", current_date::timestamp) END, c."BirthDate")) AS childage
        FROM (SELECT 1) one LEFT JOIN "tblProvider" p ON p."ProviderID" = "criProviderID"
        LEFT JOIN "tblChild" c ON c."ChildID" = "criChildID"
    ), d AS (
        SELECT x."ScheduleDetailID", x."ScheduleID", x."PaymentTypeID", x."StartTime", x."StopTime", x."Hours", x."WeeklyHours",
               x."RateTypeID", x."FullTimeRate", x."PartTimeRate"
        FROM "tblScheduleDetail" x WHERE NOT coalesce("criTemp", false) AND x."ScheduleID" = "criScheduleID"
        UNION ALL
        SELECT x."ScheduleDetailID", x."ScheduleID", x."PaymentTypeID", x."StartTime", x."StopTime", x."Hours", x."WeeklyHours",
               x."RateTypeID", x."FullTimeRate", x."PartTimeRate"
        FROM "tmpScheduleDetail" x WHERE coalesce("criTemp", false) AND x."ScheduleID" = "criScheduleID"
    ), r AS (
        SELECT d.*, a.*, ab."AgeBracketId", ab."AgeBracket" AS abname, ct."CareTimeID", ct."CareTime" AS ctname, ct."CareTimeCode" AS ctcode,
               CASE WHEN ct."CareTime" ILIKE 'full%' OR ct."CareTimeCode" ILIKE 'F%' THEN d."FullTimeRate" ELSE d."PartTimeRate" END AS rate,
               (SELECT m FROM "tlkpRegionalMarketRate" m
                WHERE m."RMRDescriptionID" = a.descid AND m."ProviderTypeID" = a.ptid AND m."AgeBracketID" = ab."AgeBracketId"
                  AND m."CareTimeID" = ct."CareTimeID" AND m."RateTypeID" = d."RateTypeID" AND m."EffectiveDate" <= a.eff
                ORDER BY m."EffectiveDate" DESC LIMIT 1) AS rmr,
               (SELECT mu FROM "tlkpRMRMultiplier" mu JOIN "tlkpProviderType" t ON t."ProviderTypeID" = a.ptid
                WHERE mu."RMRDescriptionID" = a.descid AND mu."EffectiveDate" <= a.eff
                  AND CASE WHEN t."ProviderTypeExempt" THEN mu."AppliesToExempt" ELSE mu."AppliesToNonExempt" END
                ORDER BY mu."EffectiveDate" DESC LIMIT 1) AS mult
        FROM d CROSS JOIN a
        LEFT JOIN "tlkpAgeBracket" ab ON a.childage >= coalesce(ab."MinAge", 0) AND a.childage < coalesce(ab."MaxAge", 999)
        LEFT JOIN "tlkpCareTime" ct ON coalesce(d."WeeklyHours", d."Hours") >= coalesce(ct."HoursStart", 0)
                                   AND coalesce(d."WeeklyHours", d."Hours") <= coalesce(ct."HoursStop", 999)
    )
    SELECT t."ProviderType", r.abname, pt."PaymentType", r.ctname, rt."RateType", (r.rmr)."EffectiveDate", de."RMRDescription",
           r."ScheduleDetailID", r."ScheduleID", r.ptid, r."PaymentTypeID", r."StartTime", r."StopTime", r."Hours", r."WeeklyHours",
           r."RateTypeID", r.ctcode, r.rate, r.descid, r.eff, (r.mult)."EffectiveDate", coalesce((r.mult)."Multiplier", 1),
           (r.rmr)."Rate", (r.rmr)."Rate" * coalesce((r.mult)."Multiplier", 1),
           coalesce(r.rate > (r.rmr)."Rate" * coalesce((r.mult)."Multiplier", 1), false)
    FROM r LEFT JOIN "tlkpProviderType" t ON t."ProviderTypeID" = r.ptid
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = r."PaymentTypeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = r."RateTypeID"
    LEFT JOIN "tlkpRMRDescription" de ON de."RMRDescriptionID" = r.descid
    WHERE r.rate IS NOT NULL AND ((r.rmr) IS NULL OR r.rate > (r.rmr)."Rate" * coalesce((r.mult)."Multiplier", 1))
    ORDER BY r."PaymentTypeID", r."ScheduleDetailID"
$$;

-- ChildValidator.ValidateTermDateCascade (listed as unreached; the child update runs it): 0 with no termination
-- date, 2 when a payment of the child (tblProviderPaymentQueue) runs past the date, else 1. Above 1 fails.
CREATE OR REPLACE FUNCTION "sfrmChild_ValidateTermDateCascade"("criChildID" integer DEFAULT NULL, "criTermDate" timestamp DEFAULT NULL)
RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN "criTermDate" IS NULL THEN 0
                WHEN EXISTS (SELECT 1 FROM "tblProviderPaymentQueue" q WHERE q."ChildID" = "criChildID" AND q."StopDate" > "criTermDate") THEN 2
                ELSE 1 END
$$;

-- FamilyLockBy8501Validator (listed as unreached; every schedule save runs it): whether the schedule's dates are
-- clear of the family's 8501 lock, the latest effective date in tblFENVARIO8501Queue. A start (criCalledField
-- 'StartDate') or stop date before the lock is refused, with the lock date as ErrorMessage.
CREATE OR REPLACE FUNCTION "Schedule_ValidateFamilyLock"("criScheduleID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criCalledField" text DEFAULT NULL)
RETURNS TABLE ("IsValid" boolean, "ErrorMessage" text)
LANGUAGE sql STABLE AS $$
    SELECT l.lockdate IS NULL OR coalesce(CASE WHEN "criCalledField" = 'StartDate' THEN "criStartDate" ELSE "criStopDate" END, 'infinity') >= l.lockdate,
           to_char(l.lockdate, 'FMMM/FMDD/YYYY')
    FROM (SELECT max(q."EffectiveDate") AS lockdate FROM "tblFENVARIO8501Queue" q WHERE q."FamilyID" = "criFamilyID") l
$$;

-- ScheduleRepository.ScheduleCertificationDates (listed as unreached; every schedule save runs it): the
-- certification dates of the child's family.
CREATE OR REPLACE FUNCTION "ScheduleCertificationDates"("criChildID" integer DEFAULT NULL)
RETURNS TABLE ("CertStartDate" timestamp, "CertStopDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT f."CertStartDate", f."CertStopDate" FROM "tblChild" c JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    WHERE c."ChildID" = "criChildID"
$$;

-- ScheduleRepository.ValidateInactiveProvider: one row when the provider has an inactive status overlapping the
-- schedule's dates, service dates that do not hold them, a denial, or payments on hold; none when all is clear.
CREATE OR REPLACE FUNCTION "ScheduleInactiveProviderValidation"("criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("IsInactive" integer, "IsDenied" integer, "HasNoService" integer, "ServiceStartDate" timestamp,
    "ServiceStopDate" timestamp, "StatusStartDate" timestamp, "StatusStopDate" timestamp, "DeniedStopDate" timestamp,
    "HasHoldPayments" integer)
LANGUAGE sql STABLE AS $$
    WITH x AS (
        SELECT p.*, st."StatusStartDate" AS sstart, st."StatusStopDate" AS sstop, st."ProviderStatusID" IS NOT NULL AS inactive,
               (p."ServiceStartDate" IS NOT NULL AND coalesce("criStartDate", '-infinity') < p."ServiceStartDate")
               OR (p."ServiceStopDate" IS NOT NULL AND coalesce("criStopDate", 'infinity') > p."ServiceStopDate") AS noservice,
               p."Denied" AND (p."DenialDate" IS NULL OR p."DenialDate" <= coalesce("criStopDate", 'infinity')) AS denied
        FROM "tblProvider" p
        LEFT JOIN LATERAL (SELECT ps.* FROM "tlnkProviderStatus" ps JOIN "tlkpStatus" s ON s."StatusID" = ps."StatusID"
                           WHERE ps."ProviderID" = p."ProviderID" AND s."StatusInactive"
                             AND coalesce(ps."StatusStartDate", '-infinity') <= coalesce("criStopDate", 'infinity')
                             AND coalesce(ps."StatusStopDate", 'infinity') >= coalesce("criStartDate", '-infinity')
                           ORDER BY ps."StatusStartDate" DESC NULLS LAST LIMIT 1) st ON true
        WHERE p."ProviderID" = "criProviderID"
    )
    SELECT inactive::int, denied::int, noservice::int, "ServiceStartDate", "ServiceStopDate", sstart, sstop, "DenialDate",
           "HoldPayments"::int
    FROM x WHERE inactive OR noservice OR denied OR "HoldPayments"
$$;

-- ScheduleValidator.ValidateSiblingDiscount: 0 when another child of the family has a schedule without a sibling
-- discount (a schedule may take the discount only then), else 1.
CREATE OR REPLACE FUNCTION "Schedule_ValidateSiblingDiscount"("criChildID" integer DEFAULT NULL)
RETURNS smallint
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN EXISTS (SELECT 1 FROM "tblChild" c JOIN "tblChild" sib ON sib."FamilyID" = c."FamilyID" AND sib."ChildID" <> c."ChildID"
                             JOIN "tblSchedule" s ON s."ChildID" = sib."ChildID" AND NOT s."SiblingDiscount"
                             WHERE c."ChildID" = "criChildID") THEN 0 ELSE 1 END::smallint
$$;

-- ScheduleRepository.validateDistinctProgram: 1 when the schedule's rows are all of one program, else 0.
CREATE OR REPLACE FUNCTION "Schedule_ValidateDistinctProgram"("criScheduleID" integer DEFAULT NULL)
RETURNS TABLE ("Result" integer)
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN count(DISTINCT d."ProgramID") <= 1 THEN 1 ELSE 0 END FROM "tblScheduleDetail" d WHERE d."ScheduleID" = "criScheduleID"
$$;

-- ScheduleRepository.PaymentSubmitted / PaymentSubmittedForSched: whether payments of the schedule are queued
-- (tblProviderPaymentQueue); for a stop date, 3 when one runs past it, 1 when there are payments, else 0.
CREATE OR REPLACE FUNCTION "SchedulePaymentSubmitted"("criScheduleID" integer DEFAULT NULL)
RETURNS boolean
LANGUAGE sql STABLE AS $$
    SELECT EXISTS (SELECT 1 FROM "tblProviderPaymentQueue" q WHERE q."ScheduleID" = "criScheduleID")
$$;

CREATE OR REPLACE FUNCTION "Schedule_ValidatePayment"("criScheduleID" integer DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS smallint
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN EXISTS (SELECT 1 FROM "tblProviderPaymentQueue" q WHERE q."ScheduleID" = "criScheduleID" AND q."StopDate" > "criStopDate") THEN 3
                WHEN EXISTS (SELECT 1 FROM "tblProviderPaymentQueue" q WHERE q."ScheduleID" = "criScheduleID") THEN 1 ELSE 0 END::smallint
$$;

-- ScheduleRepository's attendance-sheet notice and check: how many time sheets were made for the schedule (those
-- running past the stop date, when one is given).
CREATE OR REPLACE FUNCTION "sfrmSchedule_ValidateAttendanceSheet"("criScheduleID" integer DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT count(*)::integer FROM "tblTimeSheet" t
    WHERE t."ScheduleID" = "criScheduleID" AND ("criStopDate" IS NULL OR t."StopDate" > "criStopDate")
$$;

-- ScheduleRepository.SetPrimaryProvider, after a schedule is saved: a primary schedule makes the child's other
-- schedules of overlapping dates not primary; a child with no primary schedule then gets this one as primary.
CREATE OR REPLACE FUNCTION "spSetPrimaryProvider"("criScheduleID" integer DEFAULT NULL)
RETURNS void
LANGUAGE sql AS $$
    UPDATE "tblSchedule" o SET "PrimaryProvider" = false
    FROM "tblSchedule" s
    WHERE s."ScheduleID" = "criScheduleID" AND s."PrimaryProvider" AND o."ChildID" = s."ChildID" AND o."ScheduleID" <> s."ScheduleID"
      AND o."PrimaryProvider" AND coalesce(o."StartDate", '-infinity') <= coalesce(s."StopDate", 'infinity')
      AND coalesce(o."StopDate", 'infinity') >= coalesce(s."StartDate", '-infinity');
    UPDATE "tblSchedule" s SET "PrimaryProvider" = true
    WHERE s."ScheduleID" = "criScheduleID" AND NOT s."PrimaryProvider"
      AND NOT EXISTS (SELECT 1 FROM "tblSchedule" o WHERE o."ChildID" = s."ChildID" AND o."ScheduleID" <> s."ScheduleID" AND o."PrimaryProvider"
                      AND coalesce(o."StartDate", '-infinity') <= coalesce(s."StopDate", 'infinity')
                      AND coalesce(o."StopDate", 'infinity') >= coalesce(s."StartDate", '-infinity'));
$$;
