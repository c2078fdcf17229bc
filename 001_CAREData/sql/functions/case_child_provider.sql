-- CARE procedures of the child, provider and schedule screens (CaseManagement), as PostgreSQL functions named and
-- parametered as the code calls them (EF function imports by their ObjectParameter names; DatabaseUtilities and
-- SqlCommand callers by their SqlParameter names without the "@"). Computed from the tables.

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

-- ProviderRepository.Delete: before the provider is deleted, the garnishments that pay to it (PayTo) go, since
-- their payee is gone.
CREATE OR REPLACE FUNCTION "sdelProvider_ProviderGarnishmentPayTo"("criProviderID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH d AS (DELETE FROM "tblProviderGarnishment" g WHERE g."PayTo" = "criProviderID" RETURNING 1)
    SELECT count(*)::integer FROM d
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

-- ProviderRepository.Children (the provider's Children tab): each schedule that a child has with the provider, the
-- child's age today, the schedule's regular (payment type 01) and vacation (02) rates and its rows' program codes,
-- and the family's primary specialist.
CREATE OR REPLACE FUNCTION "Provider_ChildList"("criProviderID" integer DEFAULT NULL)
RETURNS TABLE ("ChildID" integer, "ChildAge" numeric, "ChildName" text, "ProviderID" integer, "StopDate" timestamp,
    "RegFullTimeRate" numeric, "RegPartTimeRate" numeric, "ProgramCode" text, "VacFullTimeRate" numeric,
    "VacPartTimeRate" numeric, "FamilySpecialistName" text)
LANGUAGE sql STABLE AS $$
    SELECT c."ChildID", round((extract(epoch FROM age(localtimestamp, c."BirthDate")) / 31557600)::numeric, 1),
           c."LastName" || ', ' || c."FirstName", s."ProviderID", s."StopDate",
           max(d."FullTimeRate") FILTER (WHERE t."PaymentTypeCode" = '01'), max(d."PartTimeRate") FILTER (WHERE t."PaymentTypeCode" = '01'),
           string_agg(DISTINCT g."ProgramCode", ', '),
           max(d."FullTimeRate") FILTER (WHERE t."PaymentTypeCode" = '02'), max(d."PartTimeRate") FILTER (WHERE t."PaymentTypeCode" = '02'),
           (SELECT sp."FirstName" || ' ' || sp."LastName" FROM "tlnkFamilySpecialist" fs JOIN "tlkpSpecialist" sp ON sp."SpecialistID" = fs."SpecialistID"
            WHERE fs."FamilyID" = c."FamilyID" ORDER BY fs."PrimarySpecialist" DESC, fs."FamilySpecialistID" LIMIT 1)
    FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    LEFT JOIN "tblScheduleDetail" d ON d."ScheduleID" = s."ScheduleID"
    LEFT JOIN "tlkpPaymentType" t ON t."PaymentTypeID" = d."PaymentTypeID"
    LEFT JOIN "tblProgram" g ON g."ProgramID" = d."ProgramID"
    WHERE s."ProviderID" = "criProviderID"
    GROUP BY s."ScheduleID", c."ChildID"
    ORDER BY c."LastName", c."FirstName", s."StopDate" DESC NULLS FIRST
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

-- ScheduleRepository / ChildProgramRepository NOATemplateList and NOATemplateCount (the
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
-- The row's rate is its part-time rate for a part-time care time, else its full-time rate. Where age brackets or care
-- times overlap, a row is checked once, against one that has an RMR (as ValidateRMR.ReturnRMR takes one that has).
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
               CASE WHEN ct."CareTime" ILIKE 'part%' OR ct."CareTimeCode" ILIKE 'P%' THEN d."PartTimeRate" ELSE coalesce(d."FullTimeRate", d."PartTimeRate") END AS rate,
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
    SELECT coalesce(t."ProviderType", ''), coalesce(r.abname, ''), coalesce(pt."PaymentType", ''), coalesce(r.ctname, ''),
           coalesce(rt."RateType", ''), (r.rmr)."EffectiveDate", coalesce(de."RMRDescription", ''),
           r."ScheduleDetailID", r."ScheduleID", r.ptid, r."PaymentTypeID", r."StartTime", r."StopTime", r."Hours", r."WeeklyHours",
           r."RateTypeID", coalesce(r.ctcode, ''), r.rate, r.descid, r.eff, (r.mult)."EffectiveDate", coalesce((r.mult)."Multiplier", 1),
           (r.rmr)."Rate", (r.rmr)."Rate" * coalesce((r.mult)."Multiplier", 1),
           coalesce(r.rate > (r.rmr)."Rate" * coalesce((r.mult)."Multiplier", 1), false)
    FROM (SELECT DISTINCT ON (r."ScheduleDetailID") r.* FROM r
          ORDER BY r."ScheduleDetailID", (r.rmr) IS NULL, r."AgeBracketId" DESC, r."CareTimeID" DESC) r
    LEFT JOIN "tlkpProviderType" t ON t."ProviderTypeID" = r.ptid
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = r."PaymentTypeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = r."RateTypeID"
    LEFT JOIN "tlkpRMRDescription" de ON de."RMRDescriptionID" = r.descid
    WHERE r.rate IS NOT NULL AND ((r.rmr) IS NULL OR r.rate > (r.rmr)."Rate" * coalesce((r.mult)."Multiplier", 1))
    ORDER BY r."PaymentTypeID", r."ScheduleDetailID"
$$;

-- ValidateRMR.atm (the weekly rows' totals, ScheduleEnrollmentController.CalculateTotals): the same check, through
-- DatabaseUtilities; the first exception becomes an RMRException, whose dates and hours it takes as values (a row
-- checked with no multiplier in effect gives the schedule's date).
CREATE OR REPLACE FUNCTION "sfrmSchedule_ValidateRMR"("criScheduleID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderTypeID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criWeeklyHoursRegular" numeric DEFAULT NULL, "criWeeklyHoursVacation" numeric DEFAULT NULL,
    "criUseCurrentDate" boolean DEFAULT NULL, "criTemp" boolean DEFAULT NULL)
RETURNS TABLE ("ProviderType" text, "AgeBracket" text, "PaymentType" text, "CareTime" text, "RateType" text,
    "RMREffectiveDate" timestamp, "RMRDescription" text, "ScheduleDetailID" integer, "ScheduleID" integer, "ProviderTypeID" integer,
    "PaymentTypeID" integer, "StartTime" timestamp, "StopTime" timestamp, "Hours" numeric, "WeeklyHours" numeric,
    "RateTypeID" integer, "CareTimeCode" text, "Rate" numeric, "RMRDescriptionID" integer, "ScheduleEffectiveDate" timestamp,
    "MultiplierEffectiveDate" timestamp, "RMRMultiplier" numeric, "BaseRMR" numeric, "MarketRate" numeric, "AboveRMR" boolean)
LANGUAGE sql STABLE AS $$
    SELECT v."ProviderType", v."AgeBracket", v."PaymentType", v."CareTime", v."RateType", v."RMREffectiveDate", v."RMRDescription",
           v."ScheduleDetailID", v."ScheduleID", v."ProviderTypeID", v."PaymentTypeID", v."StartTime", v."StopTime",
           coalesce(v."Hours", 0), coalesce(v."WeeklyHours", 0), v."RateTypeID", v."CareTimeCode", v."Rate", v."RMRDescriptionID",
           v."ScheduleEffectiveDate", coalesce(v."MultiplierEffectiveDate", v."ScheduleEffectiveDate"), v."RMRMultiplier",
           v."BaseRMR", v."MarketRate", v."AboveRMR"
    FROM "Schedule_ValidateRMR"("criScheduleID", "criChildID", "criProviderID", "criProviderTypeID", "criStartDate", "criStopDate",
        "criWeeklyHoursRegular", "criWeeklyHoursVacation", "criUseCurrentDate", "criTemp") v
$$;

-- ChildValidator.ValidateTermDateCascade (the child update runs it): 0 with no termination
-- date, 2 when a payment of the child (tblProviderPaymentQueue) runs past the date, else 1. Above 1 fails.
CREATE OR REPLACE FUNCTION "sfrmChild_ValidateTermDateCascade"("criChildID" integer DEFAULT NULL, "criTermDate" timestamp DEFAULT NULL)
RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN "criTermDate" IS NULL THEN 0
                WHEN EXISTS (SELECT 1 FROM "tblProviderPaymentQueue" q WHERE q."ChildID" = "criChildID" AND q."StopDate" > "criTermDate") THEN 2
                ELSE 1 END
$$;

-- FamilyLockBy8501Validator (every schedule save runs it): whether the schedule's dates are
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

-- ScheduleRepository.ScheduleCertificationDates (every schedule save runs it): the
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
        LEFT JOIN LATERAL (SELECT ps.* FROM "tlnkProviderStatus" ps JOIN "tlkpProviderStatus" s ON s."ProviderStatusID" = ps."StatusID"
                           WHERE ps."ProviderID" = p."ProviderID" AND s."ProviderStatusInactive"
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
-- (tblProviderPaymentQueue) or posted and not void (tblAPLedger); for a stop date, 3 when one runs past it, 1 when
-- there are payments, else 0.
CREATE OR REPLACE FUNCTION "SchedulePaymentSubmitted"("criScheduleID" integer DEFAULT NULL)
RETURNS boolean
LANGUAGE sql STABLE AS $$
    SELECT EXISTS (SELECT 1 FROM "tblProviderPaymentQueue" q WHERE q."ScheduleID" = "criScheduleID")
        OR EXISTS (SELECT 1 FROM "tblAPLedger" l WHERE l."ScheduleID" = "criScheduleID" AND NOT l."Void")
$$;

CREATE OR REPLACE FUNCTION "Schedule_ValidatePayment"("criScheduleID" integer DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS smallint
LANGUAGE sql STABLE AS $$
    WITH p AS (SELECT q."StopDate" FROM "tblProviderPaymentQueue" q WHERE q."ScheduleID" = "criScheduleID"
               UNION ALL SELECT l."StopDate" FROM "tblAPLedger" l WHERE l."ScheduleID" = "criScheduleID" AND NOT l."Void")
    SELECT CASE WHEN EXISTS (SELECT 1 FROM p WHERE p."StopDate" > "criStopDate") THEN 3
                WHEN EXISTS (SELECT 1 FROM p) THEN 1 ELSE 0 END::smallint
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

-- ScheduleDetailTempRepository.MoveToTemp (the enrollment screen opens on a working copy): the schedule's rows and
-- their days copied afresh into tmpScheduleDetail / tmpScheduleDetailDay, each remembering its source row.
CREATE OR REPLACE FUNCTION "TransferScheduleToTemp"("criScheduleID" integer DEFAULT NULL)
RETURNS void
LANGUAGE sql AS $$
    DELETE FROM "tmpScheduleDetailDay" dd USING "tmpScheduleDetail" t WHERE dd."ScheduleDetailID" = t."ScheduleDetailID" AND t."ScheduleID" = "criScheduleID";
    DELETE FROM "tmpScheduleDetail" t WHERE t."ScheduleID" = "criScheduleID";
    INSERT INTO "tmpScheduleDetail" ("SourceScheduleDetailID", "ScheduleID", "PaymentTypeID", "Variable", "StartTime", "StopTime", "Hours",
        "WeeklyHours", "Evening", "Weekend", "RateTypeID", "FullTimeRate", "PartTimeRate", "FullTimeCoPay", "PartTimeCoPay", "FullFeeRate",
        "RateBookDetailID", "FullFeeRateBookDetailID", "ProgramID", "Breakfast", "Lunch", "Snack", "Dinner", "FixedFee")
    SELECT d."ScheduleDetailID", d."ScheduleID", d."PaymentTypeID", d."Variable", d."StartTime", d."StopTime", d."Hours", d."WeeklyHours",
        d."Evening", d."Weekend", d."RateTypeID", d."FullTimeRate", d."PartTimeRate", d."FullTimeCoPay", d."PartTimeCoPay", d."FullFeeRate",
        d."RateBookDetailID", d."FullFeeRateBookDetailID", d."ProgramID", d."Breakfast", d."Lunch", d."Snack", d."Dinner", d."FixedFee"
    FROM "tblScheduleDetail" d WHERE d."ScheduleID" = "criScheduleID" ORDER BY d."ScheduleDetailID";
    INSERT INTO "tmpScheduleDetailDay" ("SourceScheduleDetailDayID", "ScheduleDetailID", "DayID")
    SELECT dd."ScheduleDetailDayID", t."ScheduleDetailID", dd."DayID"
    FROM "tlnkScheduleDetailDay" dd JOIN "tmpScheduleDetail" t ON t."SourceScheduleDetailID" = dd."ScheduleDetailID"
    WHERE t."ScheduleID" = "criScheduleID";
$$;

-- ScheduleDetailTempRepository.MoveFromTemp (Save changes): the working copy written back; rows removed from it are
-- deleted, changed ones updated, new ones added, and each row's days replaced by the copy's. (A new row names itself as
-- its source: only a source among this schedule's rows is one to update.)
CREATE OR REPLACE FUNCTION "spTransferScheduleFromTemp"("criScheduleID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
DECLARE
    t record;
    newid integer;
BEGIN
    DELETE FROM "tlnkScheduleDetailDay" dd USING "tblScheduleDetail" d WHERE dd."ScheduleDetailID" = d."ScheduleDetailID" AND d."ScheduleID" = "criScheduleID";
    DELETE FROM "tblScheduleDetail" d WHERE d."ScheduleID" = "criScheduleID"
        AND NOT EXISTS (SELECT 1 FROM "tmpScheduleDetail" x WHERE x."ScheduleID" = "criScheduleID" AND x."SourceScheduleDetailID" = d."ScheduleDetailID");
    FOR t IN SELECT * FROM "tmpScheduleDetail" x WHERE x."ScheduleID" = "criScheduleID" ORDER BY x."ScheduleDetailID" LOOP
        IF t."SourceScheduleDetailID" IS NOT NULL AND EXISTS (SELECT 1 FROM "tblScheduleDetail" d
                                                            WHERE d."ScheduleDetailID" = t."SourceScheduleDetailID" AND d."ScheduleID" = "criScheduleID") THEN
            UPDATE "tblScheduleDetail" d SET "PaymentTypeID" = t."PaymentTypeID", "Variable" = t."Variable", "StartTime" = t."StartTime",
                "StopTime" = t."StopTime", "Hours" = t."Hours", "WeeklyHours" = t."WeeklyHours", "Evening" = t."Evening", "Weekend" = t."Weekend",
                "RateTypeID" = t."RateTypeID", "FullTimeRate" = t."FullTimeRate", "PartTimeRate" = t."PartTimeRate", "FullTimeCoPay" = t."FullTimeCoPay",
                "PartTimeCoPay" = t."PartTimeCoPay", "FullFeeRate" = t."FullFeeRate", "RateBookDetailID" = t."RateBookDetailID",
                "FullFeeRateBookDetailID" = t."FullFeeRateBookDetailID", "ProgramID" = t."ProgramID", "Breakfast" = t."Breakfast",
                "Lunch" = t."Lunch", "Snack" = t."Snack", "Dinner" = t."Dinner", "FixedFee" = t."FixedFee"
            WHERE d."ScheduleDetailID" = t."SourceScheduleDetailID" AND d."ScheduleID" = "criScheduleID";
            newid := t."SourceScheduleDetailID";
        ELSE
            INSERT INTO "tblScheduleDetail" ("ScheduleID", "PaymentTypeID", "Variable", "StartTime", "StopTime", "Hours", "WeeklyHours", "Evening",
                "Weekend", "RateTypeID", "FullTimeRate", "PartTimeRate", "FullTimeCoPay", "PartTimeCoPay", "FullFeeRate", "RateBookDetailID",
                "FullFeeRateBookDetailID", "ProgramID", "Breakfast", "Lunch", "Snack", "Dinner", "FixedFee")
            VALUES (t."ScheduleID", t."PaymentTypeID", t."Variable", t."StartTime", t."StopTime", t."Hours", t."WeeklyHours", t."Evening",
                t."Weekend", t."RateTypeID", t."FullTimeRate", t."PartTimeRate", t."FullTimeCoPay", t."PartTimeCoPay", t."FullFeeRate",
                t."RateBookDetailID", t."FullFeeRateBookDetailID", t."ProgramID", t."Breakfast", t."Lunch", t."Snack", t."Dinner", t."FixedFee")
            RETURNING "ScheduleDetailID" INTO newid;
            UPDATE "tmpScheduleDetail" x SET "SourceScheduleDetailID" = newid WHERE x."ScheduleDetailID" = t."ScheduleDetailID";
        END IF;
        INSERT INTO "tlnkScheduleDetailDay" ("ScheduleDetailID", "DayID")
        SELECT newid, dd."DayID" FROM "tmpScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = t."ScheduleDetailID";
    END LOOP;
    UPDATE "tblSchedule" s SET "UpdateUserID" = "criUserID", "UpdateDate" = localtimestamp WHERE s."ScheduleID" = "criScheduleID";
END
$$;

-- ScheduleRepository.CalculateEveningWeekendPercentage: two rows, regular (01) then vacation (02): the share of the
-- weekly hours that are evening or weekend hours, of the schedule's rows (working copy when criTemp).
CREATE OR REPLACE FUNCTION "sfrmSchedule_ValidateEveningWeekend"("criScheduleID" integer DEFAULT NULL,
    "criWeeklyHoursRegular" numeric DEFAULT NULL, "criWeeklyHoursVacation" numeric DEFAULT NULL, "criTemp" boolean DEFAULT NULL)
RETURNS TABLE ("PaymentTypeCode" text, "EveningWeekendPercent" numeric)
LANGUAGE sql STABLE AS $$
    WITH d AS (
        SELECT x."PaymentTypeID", x."WeeklyHours", x."Evening" OR x."Weekend" AS ew FROM "tblScheduleDetail" x
        WHERE NOT coalesce("criTemp", false) AND x."ScheduleID" = "criScheduleID"
        UNION ALL
        SELECT x."PaymentTypeID", x."WeeklyHours", x."Evening" OR x."Weekend" FROM "tmpScheduleDetail" x
        WHERE coalesce("criTemp", false) AND x."ScheduleID" = "criScheduleID"
    )
    SELECT c.code, coalesce(sum(CASE WHEN d.ew THEN d."WeeklyHours" END) / nullif(sum(d."WeeklyHours"), 0), 0)
    FROM (VALUES ('01', 1), ('02', 2)) c(code, n)
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeCode" = c.code
    LEFT JOIN d ON d."PaymentTypeID" = pt."PaymentTypeID"
    GROUP BY c.code, c.n ORDER BY c.n
$$;

-- ScheduleDetailTempRepository.AdditionalScheduleDetailData: the schedule's rows of the regular or (criVacation)
-- vacation payment type, from the working copy when criTemp, with their days, program and rate type by name.
CREATE OR REPLACE FUNCTION "sfrmScheduleDetail"("criScheduleID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criVacation" boolean DEFAULT NULL, "criTemp" boolean DEFAULT NULL, "criView" integer DEFAULT NULL)
RETURNS TABLE ("ScheduleDetailID" integer, "ScheduleID" integer, "ChildID" integer, "ProviderID" integer, "PaymentTypeCode" text,
    "Days" text, "StartTime" timestamp, "StopTime" timestamp, "Hours" numeric, "WeeklyHours" numeric, "RateType" text,
    "FullTimeRate" numeric, "PartTimeRate" numeric, "ProgramName" text)
LANGUAGE sql STABLE AS $$
    WITH d AS (
        SELECT x."ScheduleDetailID", x."ScheduleID", x."PaymentTypeID", x."StartTime", x."StopTime", x."Hours", x."WeeklyHours",
               x."RateTypeID", x."FullTimeRate", x."PartTimeRate", x."ProgramID",
               (SELECT string_agg(to_char(date '2023-01-01' + dd."DayID" - 1, 'Dy'), ' ' ORDER BY dd."DayID") FROM "tlnkScheduleDetailDay" dd
                WHERE dd."ScheduleDetailID" = x."ScheduleDetailID") AS days
        FROM "tblScheduleDetail" x WHERE NOT coalesce("criTemp", false) AND x."ScheduleID" = "criScheduleID"
        UNION ALL
        SELECT x."ScheduleDetailID", x."ScheduleID", x."PaymentTypeID", x."StartTime", x."StopTime", x."Hours", x."WeeklyHours",
               x."RateTypeID", x."FullTimeRate", x."PartTimeRate", x."ProgramID",
               (SELECT string_agg(to_char(date '2023-01-01' + dd."DayID" - 1, 'Dy'), ' ' ORDER BY dd."DayID") FROM "tmpScheduleDetailDay" dd
                WHERE dd."ScheduleDetailID" = x."ScheduleDetailID")
        FROM "tmpScheduleDetail" x WHERE coalesce("criTemp", false) AND x."ScheduleID" = "criScheduleID"
    )
    SELECT d."ScheduleDetailID", d."ScheduleID", "criChildID", "criProviderID", pt."PaymentTypeCode", d.days, d."StartTime", d."StopTime",
           d."Hours", d."WeeklyHours", rt."RateType", d."FullTimeRate", d."PartTimeRate", p."ProgramName"
    FROM d JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = d."PaymentTypeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = d."RateTypeID" LEFT JOIN "tblProgram" p ON p."ProgramID" = d."ProgramID"
    WHERE pt."PaymentTypeCode" = CASE WHEN coalesce("criVacation", false) THEN '02' ELSE '01' END
    ORDER BY d."ScheduleDetailID"
$$;

-- ScheduleDetailValidator (Save changes on the enrollment screen): the schedule's row, with PrivateFullFee 1 when its
-- working-copy rows carry only full-fee rates (no subsidized full- or part-time rate), so the care-time rate check
-- does not apply.
CREATE OR REPLACE FUNCTION "sfrmScheduleDetail_ScheduleData"("criScheduleID" integer DEFAULT NULL)
RETURNS TABLE ("ScheduleID" integer, "ChildID" integer, "ProviderID" integer, "StartDate" timestamp, "StopDate" timestamp,
    "PrivateFullFee" integer)
LANGUAGE sql STABLE AS $$
    SELECT s."ScheduleID", s."ChildID", s."ProviderID", s."StartDate", s."StopDate",
           CASE WHEN EXISTS (SELECT 1 FROM "tmpScheduleDetail" t WHERE t."ScheduleID" = s."ScheduleID")
                 AND NOT EXISTS (SELECT 1 FROM "tmpScheduleDetail" t WHERE t."ScheduleID" = s."ScheduleID"
                                 AND (coalesce(t."FullTimeRate", 0) <> 0 OR coalesce(t."PartTimeRate", 0) <> 0 OR t."FullFeeRate" IS NULL))
                THEN 1 ELSE 0 END
    FROM "tblSchedule" s WHERE s."ScheduleID" = "criScheduleID"
$$;

-- ScheduleDetailValidator.checkFTPT: the working-copy rows of the schedule that have no rate for their care time
-- (no full-time nor part-time rate), with their payment type, rate type, care time, days and times.
CREATE OR REPLACE FUNCTION "spValidateCareTime"("criScheduleID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criWeeklyHoursRegular" numeric DEFAULT NULL, "criWeeklyHoursVacation" numeric DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criUseCurrentDate" boolean DEFAULT NULL)
RETURNS TABLE ("PaymentType" text, "RateType" text, "CareTime" text, "ScheduleDays" text, "ScheduleTime" text)
LANGUAGE sql STABLE AS $$
    SELECT pt."PaymentType", rt."RateType", ct."CareTime",
           (SELECT string_agg(to_char(date '2023-01-01' + dd."DayID" - 1, 'Dy'), ' ' ORDER BY dd."DayID") FROM "tmpScheduleDetailDay" dd
            WHERE dd."ScheduleDetailID" = t."ScheduleDetailID"),
           concat_ws(' - ', to_char(t."StartTime", 'FMHH12:MI AM'), to_char(t."StopTime", 'FMHH12:MI AM'))
    FROM "tmpScheduleDetail" t
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = t."PaymentTypeID" LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = t."RateTypeID"
    LEFT JOIN "tlkpCareTime" ct ON coalesce(t."WeeklyHours", t."Hours") BETWEEN coalesce(ct."HoursStart", 0) AND coalesce(ct."HoursStop", 999)
    WHERE t."ScheduleID" = "criScheduleID" AND NOT t."FixedFee" AND coalesce(t."FullTimeRate", 0) = 0 AND coalesce(t."PartTimeRate", 0) = 0
    ORDER BY t."ScheduleDetailID"
$$;

-- ScheduleDetailValidator.checkMaxHours: the working-copy rows of the payment type whose daily (weekly) hours are
-- above criMaxHours; their count is the result.
CREATE OR REPLACE FUNCTION "sfrmSchedule_ValidateMaxHoursPerDay"("criScheduleID" integer DEFAULT NULL, "criMaxHours" numeric DEFAULT NULL,
    "PaymentTypeCode" text DEFAULT NULL)
RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT count(*)::integer FROM "tmpScheduleDetail" t JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = t."PaymentTypeID"
    WHERE t."ScheduleID" = "criScheduleID" AND pt."PaymentTypeCode" = "sfrmSchedule_ValidateMaxHoursPerDay"."PaymentTypeCode" AND t."Hours" > "criMaxHours"
$$;

CREATE OR REPLACE FUNCTION "sfrmSchedule_ValidateMaxHoursPerWeek"("criScheduleID" integer DEFAULT NULL, "criMaxHours" numeric DEFAULT NULL,
    "PaymentTypeCode" text DEFAULT NULL)
RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT count(*)::integer FROM "tmpScheduleDetail" t JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = t."PaymentTypeID"
    WHERE t."ScheduleID" = "criScheduleID" AND pt."PaymentTypeCode" = "sfrmSchedule_ValidateMaxHoursPerWeek"."PaymentTypeCode" AND t."WeeklyHours" > "criMaxHours"
$$;

-- ChildEmergencyContactRepository.List (the child's contacts tab needs it): the child's
-- family's parents as contacts (ContactTypeID 1 primary, 2 secondary; ID -2 and -1, as FindFamilyContact reads them), with their phones.
CREATE OR REPLACE FUNCTION "ChildEmergencyContact_lstContact"("criChildID" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "Name" text, "ContactTypeID" smallint, "ContactInfoTypeID" integer, "HomePhoneNumber" text,
    "HomePhoneAddSMS" smallint, "WorkPhoneNumber" text, "Extension" text, "WorkPhoneAddSMS" smallint, "CellPHoneNumber" text,
    "CellPhoneAddSMS" smallint)
LANGUAGE sql STABLE AS $$
    SELECT -2, concat_ws(' ', f."PrimaryFirstName", f."PrimaryLastName"), 1::smallint, 1, f."PrimaryHomePhone", 0::smallint,
           f."PrimaryWorkPhone", f."PrimaryWorkPhoneExtension", 0::smallint, f."PrimaryCellPhone", f."PrimaryAddSMS"::int::smallint
    FROM "tblChild" c JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID" WHERE c."ChildID" = "criChildID"
    UNION ALL
    SELECT -1, concat_ws(' ', f."SecondaryFirstName", f."SecondaryLastName"), 2::smallint, 1, f."SecondaryHomePhone", 0::smallint,
           f."SecondaryWorkPhone", f."SecondaryWorkPhoneExtension", 0::smallint, f."SecondaryCellPhone", f."SecondaryAddSMS"::int::smallint
    FROM "tblChild" c JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    WHERE c."ChildID" = "criChildID" AND coalesce(f."SecondaryFirstName", f."SecondaryLastName") IS NOT NULL
$$;

-- ChildProgramScheduleRepository.List / Find (the child's program tab): the child's schedules, one row a payment
-- type (R regular, V vacation) and program of their weekly rows (a schedule without rows once), with those rows'
-- weekly hours (on criEffectiveDate only the schedules in effect then), newest first.
CREATE OR REPLACE FUNCTION "ChildProgramSchedules"("criChildID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ScheduleID" integer, "DisplayID" integer, "ProviderName" text, "ProviderNameDisplay" text, "StartDate" timestamp,
    "StopDate" timestamp, "StartDateFormatted" text, "StopDateFormatted" text, "WeeklyHours" text, "PaymentType" text,
    "ProgramID" integer, "ProgramName" text)
LANGUAGE sql STABLE AS $$
    SELECT s."ScheduleID", s."ScheduleID", p."ProviderName", p."ProviderID" || ' ' || coalesce(p."ProviderName", ''), s."StartDate", s."StopDate",
           to_char(s."StartDate", 'MM/DD/YYYY'), to_char(s."StopDate", 'MM/DD/YYYY'), coalesce(sum(d."WeeklyHours"), 0)::text,
           CASE WHEN pt."PaymentTypeCode" = '01' THEN 'R' WHEN pt."PaymentTypeCode" IS NOT NULL THEN 'V' END, d."ProgramID", pr."ProgramName"
    FROM "tblSchedule" s JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    LEFT JOIN "tblScheduleDetail" d ON d."ScheduleID" = s."ScheduleID"
    LEFT JOIN "tblProgram" pr ON pr."ProgramID" = d."ProgramID" LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = d."PaymentTypeID"
    WHERE s."ChildID" = "criChildID"
      AND ("criEffectiveDate" IS NULL OR (coalesce(s."StartDate", '-infinity') <= "criEffectiveDate" AND coalesce(s."StopDate", 'infinity') >= "criEffectiveDate"))
    GROUP BY s."ScheduleID", p."ProviderID", pt."PaymentTypeCode", d."ProgramID", pr."ProgramName"
    ORDER BY s."StartDate" DESC NULLS LAST, s."ScheduleID" DESC, pt."PaymentTypeCode", pr."ProgramName"
$$;

-- ChildProgramScheduleRepository.Update (the child's program tab, edit program): the child's schedule's weekly
-- rows of the payment type (01 regular, 02 vacation) that were under program criProgramIDCurrent (0: none) are
-- put under criProgramIDNew.
CREATE OR REPLACE FUNCTION "UpdateChildProgramSchedule"("criScheduleID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criPaymentTypeCode" text DEFAULT NULL,
    "criProgramIDCurrent" integer DEFAULT NULL, "criProgramIDNew" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS void
LANGUAGE sql AS $$
    UPDATE "tblScheduleDetail" d SET "ProgramID" = "criProgramIDNew"
    FROM "tblSchedule" s, "tlkpPaymentType" pt
    WHERE s."ScheduleID" = d."ScheduleID" AND pt."PaymentTypeID" = d."PaymentTypeID" AND d."ScheduleID" = "criScheduleID"
      AND s."ChildID" = "criChildID" AND pt."PaymentTypeCode" = "criPaymentTypeCode" AND coalesce(d."ProgramID", 0) = coalesce("criProgramIDCurrent", 0);
    UPDATE "tblSchedule" s SET "UpdateUserID" = "criUserID", "UpdateDate" = localtimestamp WHERE s."ScheduleID" = "criScheduleID"
$$;

-- ChildController.Payments: the child's payments (tblProviderPaymentQueue) by program, provider, voucher month
-- (submission) and service month, totalled.
CREATE OR REPLACE FUNCTION "ChildPayments"("criChildID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ProgramID" integer, "ProviderID" integer, "VoucherMonth" integer, "VoucherYear" integer, "ServiceMonth" integer,
    "ServiceYear" integer, "Total" numeric, "ProgramName" text, "ProviderName" text)
LANGUAGE sql STABLE AS $$
    SELECT q."ProgramID", q."ProviderID", extract(month FROM q."QueueSubmissionDate")::int, extract(year FROM q."QueueSubmissionDate")::int,
           extract(month FROM q."StartDate")::int, extract(year FROM q."StartDate")::int, sum(q."Total"), pr."ProgramName", p."ProviderName"
    FROM "tblProviderPaymentQueue" q LEFT JOIN "tblProgram" pr ON pr."ProgramID" = q."ProgramID" LEFT JOIN "tblProvider" p ON p."ProviderID" = q."ProviderID"
    WHERE q."ChildID" = "criChildID" AND ("criEffectiveDate" IS NULL OR q."StartDate" <= "criEffectiveDate")
    GROUP BY 1, 2, 3, 4, 5, 6, pr."ProgramName", p."ProviderName"
    ORDER BY 6 DESC, 5 DESC, 4 DESC, 3 DESC
$$;

-- ChildTransferRepository.Create (the child's transfer tab needs it): the child moves to
-- family criFamilyIDTo, recorded in tblChildTransfer with the family it came from.
CREATE OR REPLACE FUNCTION "ChildTransfer"("criChildID" integer DEFAULT NULL, "criFamilyIDTo" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS void
LANGUAGE sql AS $$
    INSERT INTO "tblChildTransfer" ("ChildID", "FamilyIDFrom", "FamilyIDTo", "TransferDate", "UserID")
    SELECT c."ChildID", c."FamilyID", "criFamilyIDTo", localtimestamp, "criUserID" FROM "tblChild" c WHERE c."ChildID" = "criChildID";
    UPDATE "tblChild" c SET "FamilyID" = "criFamilyIDTo", "UpdateUserID" = "criUserID", "UpdateDate" = localtimestamp
    WHERE c."ChildID" = "criChildID";
$$;

-- ScheduleFixedFeeController (the schedule's fixed-fee tab needs it): the programs of the
-- schedule's rows, to charge a fixed fee under.
CREATE OR REPLACE FUNCTION "Schedule_subFixedFee_Program"("criScheduleID" integer DEFAULT NULL)
RETURNS TABLE ("ProgramID" integer, "ProgramName" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT p."ProgramID", p."ProgramName" FROM "tblScheduleDetail" d JOIN "tblProgram" p ON p."ProgramID" = d."ProgramID"
    WHERE d."ScheduleID" = "criScheduleID" ORDER BY p."ProgramName"
$$;

-- ScheduleNOACertificateRepository.Create (the schedule's certificate tab needs it): a
-- certificate with a copy of the schedule as it stands (and, with criIncludeAllChildren, of the schedules of the
-- child's brothers and sisters with the same provider in effect then); its ID.
CREATE OR REPLACE FUNCTION "InsertCertificate"("criScheduleID" integer DEFAULT NULL, "criCreationDate" timestamp DEFAULT NULL,
    "criEffectiveDate" timestamp DEFAULT NULL, "criRequireActiveSchedule" boolean DEFAULT NULL, "criNotes" text DEFAULT NULL,
    "criTypeID" smallint DEFAULT NULL, "criPrintAddress" smallint DEFAULT NULL, "criSpanish" boolean DEFAULT NULL,
    "criAmendment" boolean DEFAULT NULL, "criIncludeAllChildren" boolean DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    newid integer;
BEGIN
    INSERT INTO "tcertCertificate" ("CreationDate", "EffectiveDate", "RequireActiveSchedule", "Notes", "Type", "PrintAddress", "Spanish",
        "Amendment", "UserID", "IncludeAllChildren")
    VALUES (coalesce("criCreationDate", localtimestamp), coalesce("criEffectiveDate", current_date), coalesce("criRequireActiveSchedule", false),
        "criNotes", coalesce("criTypeID", 0), coalesce("criPrintAddress", 0), "criSpanish", "criAmendment", "criUserID",
        coalesce("criIncludeAllChildren", false))
    RETURNING "CertificateID" INTO newid;
    INSERT INTO "tcertSchedule" ("CertificateID", "ScheduleID", "ChildID", "ProviderID", "StartDate", "StopDate", "WeeklyHoursRegular",
        "WeeklyHoursVacation", "DateEntered", "PrimaryProvider", "IncludeInProjection", "PayFamily", "Related", "SiblingDiscount", "PayActual",
        "PayEnrolled", "Premium", "SpecialNeedsRMRMultiplier")
    SELECT newid, s."ScheduleID", s."ChildID", s."ProviderID", s."StartDate", s."StopDate", s."WeeklyHoursRegular", s."WeeklyHoursVacation",
        localtimestamp, s."PrimaryProvider", s."IncludeInProjection", s."PayFamily", s."Related", s."SiblingDiscount", s."PayActual",
        s."PayEnrolled", s."Premium", s."SpecialNeedsRMRMultiplier"
    FROM "tblSchedule" s JOIN "tblSchedule" me ON me."ScheduleID" = "criScheduleID"
    WHERE s."ScheduleID" = me."ScheduleID"
       OR (coalesce("criIncludeAllChildren", false) AND s."ProviderID" = me."ProviderID"
           AND s."ChildID" IN (SELECT sib."ChildID" FROM "tblChild" c JOIN "tblChild" sib ON sib."FamilyID" = c."FamilyID" WHERE c."ChildID" = me."ChildID")
           AND coalesce(s."StartDate", '-infinity') <= coalesce("criEffectiveDate", current_date)
           AND coalesce(s."StopDate", 'infinity') >= coalesce("criEffectiveDate", current_date));
    RETURN newid;
END
$$;

-- ChildAbsenceRepository.CountAbsences (the absences tab's counts): the child's days of absence in the fiscal
-- year (from 1 July) of today: excused and unexcused types, best-interest (BI) and unexcused-paid (UP) days.
CREATE OR REPLACE FUNCTION "sfrmChild_AbsenceCount"("criChildID" integer DEFAULT NULL)
RETURNS TABLE ("Excused" integer, "Unexcused" integer, "BestInterest" integer, "UnexcusedPaid" integer)
LANGUAGE sql STABLE AS $$
    WITH days AS (
        SELECT DISTINCT g.d::date AS d, t."Excused", trim(t."AbsenceTypeCode") AS code FROM "tblChildAbsence" ab
        JOIN "tlkpAbsenceType" t ON t."AbsenceTypeID" = ab."AbsenceTypeID"
        CROSS JOIN LATERAL generate_series(ab."AbsenceStartDate"::date, ab."AbsenceStopDate"::date, interval '1 day') g(d)
        WHERE ab."ChildID" = "criChildID"
          AND g.d >= make_date(extract(year FROM current_date - interval '6 months')::integer, 7, 1)
    )
    SELECT count(*) FILTER (WHERE "Excused")::int, count(*) FILTER (WHERE NOT "Excused")::int,
           count(*) FILTER (WHERE code = 'BI')::int, count(*) FILTER (WHERE code = 'UP')::int
    FROM days
$$;

-- ChildAbsenceRepository.ValidateBestInterest (the absence screen's check needs it): the days
-- of best-interest absence (types coded BI) the child has in the fiscal year (from 1 July) of the start date,
-- leaving out the absence being edited, with the new absence's days added when it is of such a type.
CREATE OR REPLACE FUNCTION "ChildAbsence_ValidateBestInterest"("criChildAbsenceID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criAbsenceTypeID" integer DEFAULT NULL)
RETURNS TABLE ("Total" integer)
LANGUAGE sql STABLE AS $$
    WITH fy AS (
        SELECT make_date(extract(year FROM "criStartDate" - interval '6 months')::integer, 7, 1) AS first
    ), days AS (
        SELECT g.d::date AS d FROM "tblChildAbsence" ab
        JOIN "tlkpAbsenceType" t ON t."AbsenceTypeID" = ab."AbsenceTypeID" AND trim(t."AbsenceTypeCode") = 'BI'
        CROSS JOIN LATERAL generate_series(ab."AbsenceStartDate"::date, ab."AbsenceStopDate"::date, interval '1 day') g(d)
        WHERE ab."ChildID" = "criChildID" AND ab."ChildAbsenceID" IS DISTINCT FROM "criChildAbsenceID"
        UNION
        SELECT g.d::date FROM "tlkpAbsenceType" t
        CROSS JOIN generate_series("criStartDate"::date, "criStopDate"::date, interval '1 day') g(d)
        WHERE t."AbsenceTypeID" = "criAbsenceTypeID" AND trim(t."AbsenceTypeCode") = 'BI'
    )
    SELECT count(*)::integer FROM days, fy WHERE days.d >= fy.first AND days.d < fy.first + interval '1 year'
$$;

-- ChildProgramScheduleRepository.UpdateDefaultProgram: the child's default program; the rows updated (1).
DROP FUNCTION IF EXISTS "Child_DefaultProgram"(integer, integer, integer);
CREATE OR REPLACE FUNCTION "Child_DefaultProgram"("criChildID" integer DEFAULT NULL, "criDefaultProgramID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS integer
LANGUAGE sql AS $$
    WITH u AS (UPDATE "tblChild" c SET "DefaultProgramID" = nullif("criDefaultProgramID", 0), "UpdateUserID" = "criUserID", "UpdateDate" = localtimestamp
               WHERE c."ChildID" = "criChildID" RETURNING 1)
    SELECT count(*)::int FROM u
$$;

-- ChildEmergencyContactRepository.CopyToAllChildren: the child's emergency contacts copied to each child of the
-- comma-separated criIDList that has no contact of that name and number yet.
CREATE OR REPLACE FUNCTION "ChildEmergencyContact_CopyContacts"("criChildID" integer DEFAULT NULL, "criIDList" text DEFAULT NULL)
RETURNS void
LANGUAGE sql AS $$
    INSERT INTO "tlnkChildEmergencyContact" ("ChildID", "CommTypeID", "PhoneNumber", "Extension", "AddSMS", "ContactName", "ContactInfoTypeID",
        "Address", "City", "State", "ZipCode", "RelationshipID", "HomePhoneNumber", "CellPhoneNumber", "CellPhoneAddSMS", "HomePhoneAddSMS",
        "Relationship", "EntryDate")
    SELECT t.id, e."CommTypeID", e."PhoneNumber", e."Extension", e."AddSMS", e."ContactName", e."ContactInfoTypeID", e."Address", e."City",
        e."State", e."ZipCode", e."RelationshipID", e."HomePhoneNumber", e."CellPhoneNumber", e."CellPhoneAddSMS", e."HomePhoneAddSMS",
        e."Relationship", localtimestamp
    FROM "tlnkChildEmergencyContact" e
    CROSS JOIN (SELECT DISTINCT trim(x)::integer AS id FROM unnest(string_to_array("criIDList", ',')) x WHERE trim(x) ~ '^\d+$') t
    WHERE e."ChildID" = "criChildID" AND t.id <> "criChildID"
      AND NOT EXISTS (SELECT 1 FROM "tlnkChildEmergencyContact" o WHERE o."ChildID" = t.id
                      AND o."ContactName" IS NOT DISTINCT FROM e."ContactName" AND o."PhoneNumber" IS NOT DISTINCT FROM e."PhoneNumber")
$$;

-- ProviderNonOperationalDayRepository.CopyHolidays: the agency's holidays between the dates become the provider's
-- (classroom's) non-operational days, paid or not, where the provider has none on that day yet.
CREATE OR REPLACE FUNCTION "CopyHolidaysToProviderNonOperationalDays"("criProviderID" integer DEFAULT NULL, "criHolidayFrom" timestamp DEFAULT NULL,
    "criHolidayTo" timestamp DEFAULT NULL, "criClassroomID" integer DEFAULT NULL, "criPay" boolean DEFAULT NULL)
RETURNS void
LANGUAGE sql AS $$
    INSERT INTO "tlnkProviderNonOperationalDays" ("ProviderID", "ClassroomID", "NonOperationalDate", "NonOperationalPay", "Description", "EntryDate")
    SELECT "criProviderID", nullif("criClassroomID", 0), h."HolidayDate", coalesce("criPay", false), h."Holiday", localtimestamp
    FROM "tlkpHoliday" h
    WHERE h."HolidayDate" BETWEEN coalesce("criHolidayFrom", '-infinity') AND coalesce("criHolidayTo", 'infinity')
      AND NOT EXISTS (SELECT 1 FROM "tlnkProviderNonOperationalDays" n WHERE n."ProviderID" = "criProviderID"
                      AND n."NonOperationalDate"::date = h."HolidayDate"::date AND n."ClassroomID" IS NOT DISTINCT FROM nullif("criClassroomID", 0))
$$;

-- ScheduleController.CopySchedule: the schedule copied with its rows and their days to the new dates, provider,
-- child and classroom (the old one stopping on criOldSchedStopDate when given); the new schedule's ID.
CREATE OR REPLACE FUNCTION "CopySchedule"("criScheduleID" integer DEFAULT NULL, "criOldSchedStopDate" timestamp DEFAULT NULL,
    "criNewStartDate" timestamp DEFAULT NULL, "criNewstopdate" timestamp DEFAULT NULL, "criNewProviderID" integer DEFAULT NULL,
    "criNewChildID" integer DEFAULT NULL, "criNewClassroomID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    newid integer;
    d record;
    newdetail integer;
BEGIN
    INSERT INTO "tblSchedule" ("ChildID", "ProviderID", "StartDate", "StopDate", "BillingCategoryID", "WeeklyHoursRegular", "WeeklyHoursVacation",
        "PrimaryProvider", "IncludeInProjection", "IncludeInFamilyFee", "PayFamily", "Related", "SiblingDiscount", "PayActual", "PayEnrolled",
        "Premium", "SpecialNeedsRMRMultiplier", "UseCurrentDate", "ReferenceNumber", "Memo", "ClassroomID", "UserID", "EntryUserID", "EntryDate",
        "AgeGroupID", "ProviderPaymentNotes", "CertificationNoteRegular", "CertificationNoteVacation")
    SELECT coalesce(nullif("criNewChildID", 0), s."ChildID"), coalesce(nullif("criNewProviderID", 0), s."ProviderID"), "criNewStartDate",
        "criNewstopdate", s."BillingCategoryID", s."WeeklyHoursRegular", s."WeeklyHoursVacation", s."PrimaryProvider", s."IncludeInProjection",
        s."IncludeInFamilyFee", s."PayFamily", s."Related", s."SiblingDiscount", s."PayActual", s."PayEnrolled", s."Premium",
        s."SpecialNeedsRMRMultiplier", s."UseCurrentDate", s."ReferenceNumber", s."Memo", coalesce(nullif("criNewClassroomID", 0), s."ClassroomID"),
        "criUserID", "criUserID", localtimestamp, s."AgeGroupID", s."ProviderPaymentNotes", s."CertificationNoteRegular", s."CertificationNoteVacation"
    FROM "tblSchedule" s WHERE s."ScheduleID" = "criScheduleID"
    RETURNING "ScheduleID" INTO newid;
    FOR d IN SELECT * FROM "tblScheduleDetail" x WHERE x."ScheduleID" = "criScheduleID" ORDER BY x."ScheduleDetailID" LOOP
        INSERT INTO "tblScheduleDetail" ("ScheduleID", "PaymentTypeID", "Variable", "StartTime", "StopTime", "Hours", "WeeklyHours", "Evening",
            "Weekend", "RateTypeID", "FullTimeRate", "PartTimeRate", "FullTimeCoPay", "PartTimeCoPay", "FullFeeRate", "RateBookDetailID",
            "FullFeeRateBookDetailID", "ProgramID", "Breakfast", "Lunch", "Snack", "Dinner", "FixedFee")
        VALUES (newid, d."PaymentTypeID", d."Variable", d."StartTime", d."StopTime", d."Hours", d."WeeklyHours", d."Evening", d."Weekend",
            d."RateTypeID", d."FullTimeRate", d."PartTimeRate", d."FullTimeCoPay", d."PartTimeCoPay", d."FullFeeRate", d."RateBookDetailID",
            d."FullFeeRateBookDetailID", d."ProgramID", d."Breakfast", d."Lunch", d."Snack", d."Dinner", d."FixedFee")
        RETURNING "ScheduleDetailID" INTO newdetail;
        INSERT INTO "tlnkScheduleDetailDay" ("ScheduleDetailID", "DayID")
        SELECT newdetail, dd."DayID" FROM "tlnkScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = d."ScheduleDetailID";
    END LOOP;
    IF "criOldSchedStopDate" IS NOT NULL THEN
        UPDATE "tblSchedule" s SET "StopDate" = "criOldSchedStopDate", "UpdateUserID" = "criUserID", "UpdateDate" = localtimestamp
        WHERE s."ScheduleID" = "criScheduleID";
    END IF;
    RETURN newid;
END
$$;

-- ScheduleController.AttendanceHistoryDateConflict: how many days of the child's attendance history with the
-- provider fall outside the schedule's dates (criCheckOptions 1: before the start only, 2: after the stop only).
CREATE OR REPLACE FUNCTION "Schedule_AttendanceHistoryDateConflict"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criCheckOptions" smallint DEFAULT NULL)
RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT count(*)::integer FROM "tblAttendanceHistory" h
    WHERE h."ChildID" = "criChildID" AND h."ProviderID" = "criProviderID"
      AND ((coalesce("criCheckOptions", 0) <> 2 AND h."AttendanceDate" < coalesce("criStartDate", '-infinity'))
        OR (coalesce("criCheckOptions", 0) <> 1 AND h."AttendanceDate" > coalesce("criStopDate", 'infinity')))
$$;

-- What a garnishment has paid its payee so far: its ledger lines above zero, not void (as
-- sinsAPLedger_ProviderGarnishment writes them, which reads it for what is left of GarnishmentTotal).
CREATE OR REPLACE FUNCTION "ProviderGarnishmentDeducted"("criProviderGarnishmentID" integer)
RETURNS numeric
LANGUAGE sql STABLE AS $$
    SELECT coalesce(sum(l."Total"), 0) FROM "tblAPLedger" l WHERE l."ProviderGarnishmentID" = "criProviderGarnishmentID" AND l."Total" > 0 AND NOT l."Void"
$$;

-- ProviderGarnishmentsController: the provider's garnishments, with the rate shown as a percentage (type 1) or an
-- amount, the type by name and the payee (a provider) by name; TotalDeducted is what the garnishment has paid its payee
-- so far.
CREATE OR REPLACE FUNCTION "ProviderGarnishmentItems"("criProviderID" integer DEFAULT NULL)
RETURNS TABLE ("ProviderGarnishmentID" integer, "ProviderID" integer, "GarnishmentType" smallint, "PayTo" integer,
    "GarnishmentRate" numeric, "GarnishmentTotal" numeric, "TotalDeducted" numeric, "StartDate" timestamp, "StopDate" timestamp,
    "GarnishmentRateDisplay" text, "GarnishmentTypeDisplay" text, "PayToName" text)
LANGUAGE sql STABLE AS $$
    SELECT g."ProviderGarnishmentID", g."ProviderID", g."GarnishmentType", g."PayTo", g."GarnishmentRate", g."GarnishmentTotal",
           "ProviderGarnishmentDeducted"(g."ProviderGarnishmentID"),
           g."StartDate", g."StopDate",
           CASE WHEN g."GarnishmentType" = 1 THEN to_char(g."GarnishmentRate", 'FM990.00') || '%' ELSE to_char(g."GarnishmentRate", 'FM$999,999,990.00') END,
           CASE WHEN g."GarnishmentType" = 1 THEN 'Percentage' ELSE 'Amount' END, coalesce(p."ProviderName", '')
    FROM "tblProviderGarnishment" g LEFT JOIN "tblProvider" p ON p."ProviderID" = g."PayTo"
    WHERE g."ProviderID" = "criProviderID"
    ORDER BY g."StartDate" DESC, g."ProviderGarnishmentID" DESC
$$;

-- ProviderDirectDepositNotificationRepository.ListSummary (the provider's direct-deposit notifications): one row a
-- notification (its EFT number and check date) with the total of its lines.
CREATE OR REPLACE FUNCTION "ProviderDirectDepositNotification"("criProviderID" integer DEFAULT NULL)
RETURNS TABLE ("ProviderID" integer, "EFTNotificationNo" text, "CheckDate" timestamp, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT n."ProviderID", n."EFTNotificationNo", n."CheckDate", sum(n."InvoiceAmount")
    FROM "tblProviderDirectDepositNotification" n
    WHERE n."ProviderID" = "criProviderID"
    GROUP BY n."ProviderID", n."EFTNotificationNo", n."CheckDate"
    ORDER BY n."CheckDate" DESC, n."EFTNotificationNo"
$$;

-- ScheduleDetailTempRepository.QuickPickScheduleRateBook: the rates of the provider's rate book that fit a schedule
-- row: descriptions of the payment type, program and billing category (or of none), whose sibling-discount,
-- weekend, evening and special-needs flags (0 no, 1 yes, other any) match, the latest rate in effect on the date
-- for the child's age and the rate type (any with criIgnoreRateBookRateType). RecordCount is the number of rates;
-- a missing rate type or child age gives one row saying so.
CREATE OR REPLACE FUNCTION "QuickPickScheduleRateBook"("criProviderID" integer DEFAULT NULL, "criFullFee" boolean DEFAULT NULL,
    "criEffectiveDate" timestamp DEFAULT NULL, "criChildAge" numeric DEFAULT NULL, "criRateTypeID" smallint DEFAULT NULL,
    "criPaymentTypeID" smallint DEFAULT NULL, "criSiblingDiscount" boolean DEFAULT NULL, "criWeekend" boolean DEFAULT NULL,
    "criEvening" boolean DEFAULT NULL, "criSpecialNeeds" boolean DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criBillingCategoryID" integer DEFAULT NULL, "criIgnoreRateBookRateType" boolean DEFAULT NULL)
RETURNS TABLE ("RateBookDetailID" integer, "Description" text, "RateTypeID" smallint, "RateType" text, "PaymentTypeID" smallint,
    "PaymentType" text, "SiblingDiscount" text, "Weekend" text, "Evening" text, "SpecialNeeds" text, "ProgramName" text,
    "BillingCategory" text, "EffectiveDate" timestamp, "StartAge" numeric, "StopAge" numeric, "FullTimeRate" numeric,
    "PartTimeRate" numeric, "FullFeeRate" numeric, "RecordCount" integer, "MissingRateType" boolean, "MissingChildAge" boolean)
LANGUAGE sql STABLE AS $$
    WITH flag AS (SELECT f, CASE f WHEN 0 THEN 'No' WHEN 1 THEN 'Yes' ELSE 'Any' END AS txt FROM generate_series(0, 2) f),
    r AS (
        SELECT d."RateBookDetailID", de."RateBookDetailDescription", rr."RateTypeID", rt."RateType", de."PaymentTypeID", pt."PaymentType",
               de."SiblingDiscount", de."Weekend", de."Evening", de."SpecialNeeds", pr."ProgramName", bc."BillingCategory",
               rr."EffectiveDate", rr."StartAge", rr."StopAge", rr."FullTimeRate", rr."PartTimeRate", rr."FullFeeRate"
        FROM "tblProvider" p JOIN "tblRateBookDetail" d ON d."RateBookID" = p."RateBookID"
        JOIN "tlkpRateBookDetailDescription" de ON de."RateBookDetailDescriptionID" = d."RateBookDetailDescriptionID"
        JOIN LATERAL (SELECT x.* FROM "tblRateBookDetailRate" x WHERE x."RateBookDetailID" = d."RateBookDetailID"
                        AND x."EffectiveDate" <= coalesce("criEffectiveDate", current_date)
                        AND "criChildAge" >= x."StartAge" AND "criChildAge" < x."StopAge"
                        AND (coalesce("criIgnoreRateBookRateType", false) OR x."RateTypeID" = "criRateTypeID")
                      ORDER BY x."EffectiveDate" DESC LIMIT 1) rr ON true
        LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = rr."RateTypeID" LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = de."PaymentTypeID"
        LEFT JOIN "tblProgram" pr ON pr."ProgramID" = de."ProgramID" LEFT JOIN "tlkpBillingCategory" bc ON bc."BillingCategoryID" = de."BillingCategoryID"
        WHERE p."ProviderID" = "criProviderID" AND d."InactiveDate" IS NULL AND de."InactiveDate" IS NULL
          AND de."FullFee" = coalesce("criFullFee", false)
          AND (de."PaymentTypeID" IS NULL OR de."PaymentTypeID" = "criPaymentTypeID")
          AND (de."ProgramID" IS NULL OR coalesce("criProgramID", 0) = 0 OR de."ProgramID" = "criProgramID")
          AND (de."BillingCategoryID" IS NULL OR coalesce("criBillingCategoryID", 0) = 0 OR de."BillingCategoryID" = "criBillingCategoryID")
          AND coalesce(de."SiblingDiscount", 2) IN (2, coalesce("criSiblingDiscount", false)::int)
          AND coalesce(de."Weekend", 2) IN (2, coalesce("criWeekend", false)::int)
          AND coalesce(de."Evening", 2) IN (2, coalesce("criEvening", false)::int)
          AND coalesce(de."SpecialNeeds", 2) IN (2, coalesce("criSpecialNeeds", false)::int)
    )
    SELECT r."RateBookDetailID", r."RateBookDetailDescription", r."RateTypeID"::smallint, r."RateType", r."PaymentTypeID"::smallint, r."PaymentType",
           (SELECT txt FROM flag WHERE f = coalesce(r."SiblingDiscount", 2)), (SELECT txt FROM flag WHERE f = coalesce(r."Weekend", 2)),
           (SELECT txt FROM flag WHERE f = coalesce(r."Evening", 2)), (SELECT txt FROM flag WHERE f = coalesce(r."SpecialNeeds", 2)),
           r."ProgramName", r."BillingCategory", r."EffectiveDate", r."StartAge", r."StopAge", r."FullTimeRate", r."PartTimeRate", r."FullFeeRate",
           (count(*) OVER ())::integer, false, false
    FROM r WHERE coalesce("criRateTypeID", 0) <> 0 AND "criChildAge" IS NOT NULL
    UNION ALL
    SELECT NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 0,
           coalesce("criRateTypeID", 0) = 0, "criChildAge" IS NULL
    WHERE coalesce("criRateTypeID", 0) = 0 OR "criChildAge" IS NULL
$$;

-- ScheduleDetailTempRepository.AutoGenerateSchedule: regular rows added to the schedule's working copy from the
-- family's service needs in effect on the schedule's start: each need's latest schedule up to then gives a row
-- per detail (its times widened by the travel minutes, its hours and days), in the child's default program.
CREATE OR REPLACE FUNCTION "spGenerateAutoSchedule"("criScheduleID" integer DEFAULT NULL, "criDebug" integer DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
DECLARE
    n record;
    newid integer;
BEGIN
    FOR n IN
        SELECT d.*, c."DefaultProgramID"
        FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID"
        JOIN "tblFamilyServiceNeed" fn ON fn."FamilyID" = c."FamilyID"
        JOIN LATERAL (SELECT x.* FROM "tblFamilyServiceNeedSchedule" x WHERE x."FamilyServiceNeedID" = fn."FamilyServiceNeedID"
                        AND x."EffectiveDate" <= coalesce(s."StartDate", current_date) ORDER BY x."EffectiveDate" DESC LIMIT 1) ns ON true
        JOIN "tblFamilyServiceNeedScheduleDetail" d ON d."FamilyServiceNeedScheduleID" = ns."FamilyServiceNeedScheduleID"
        WHERE s."ScheduleID" = "criScheduleID"
          AND coalesce(fn."StartDate", '-infinity') <= coalesce(s."StartDate", current_date)
          AND coalesce(fn."StopDate", 'infinity') >= coalesce(s."StartDate", current_date)
        ORDER BY d."FamilyServiceNeedScheduleDetailID"
    LOOP
        INSERT INTO "tmpScheduleDetail" ("ScheduleID", "PaymentTypeID", "Variable", "StartTime", "StopTime", "Hours", "WeeklyHours", "Evening",
            "Weekend", "ProgramID", "Breakfast", "Lunch", "Snack", "Dinner", "FixedFee")
        SELECT "criScheduleID", pt."PaymentTypeID", n."Variable", n."StartTime" - make_interval(mins => coalesce(n."StartTravelTimeMinutes", 0)),
            n."StopTime" + make_interval(mins => coalesce(n."EndTravelTimeMinutes", 0)), n."Hours", n."WeeklyHours", false,
            coalesce(n."Saturday", false) OR coalesce(n."Sunday", false), n."DefaultProgramID", false, false, false, false, false
        FROM "tlkpPaymentType" pt WHERE pt."PaymentTypeCode" = '01'
        RETURNING "ScheduleDetailID" INTO newid;
        INSERT INTO "tmpScheduleDetailDay" ("ScheduleDetailID", "DayID")
        SELECT newid, v.day FROM (VALUES (1, n."Sunday"), (2, n."Monday"), (3, n."Tuesday"), (4, n."Wednesday"), (5, n."Thursday"),
            (6, n."Friday"), (7, n."Saturday")) v(day, used) WHERE coalesce(v.used, false);
    END LOOP;
END
$$;

-- ScheduleRepository.ChildSchoolHours: the school hours (SchoolHoursID) of the school the schedule's child attends
-- on the schedule's start; 0 when none.
CREATE OR REPLACE FUNCTION "sfrmSchedule_GetChildSchoolHours"("criScheduleID" integer DEFAULT NULL)
RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT coalesce((SELECT cs."SchoolHoursID" FROM "tblSchedule" s JOIN "tlnkChildSchool" cs ON cs."ChildID" = s."ChildID"
                     WHERE s."ScheduleID" = "criScheduleID"
                       AND coalesce(cs."StartDate", '-infinity') <= coalesce(s."StartDate", current_date)
                       AND coalesce(cs."StopDate", 'infinity') >= coalesce(s."StartDate", current_date)
                     ORDER BY cs."StartDate" DESC NULLS LAST LIMIT 1), 0)
$$;

-- ScheduleRMRValidator, before the schedule's update syncs its rows with the rate book (Schedule_SyncRateBook): the state
-- of the schedule's rate-book rows at the rates the sync gives them, against the RMR in effect on the date (as
-- Schedule_ValidateRMR finds it): 1 when a row has no RMR set up, 2 when one is above it, else 0. The sync is tried and
-- undone.
CREATE OR REPLACE FUNCTION "Schedule_SyncRateBook_RMRValidate"("criScheduleID" integer DEFAULT NULL, "criChildAge" numeric DEFAULT NULL,
    "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    state integer;
BEGIN
    PERFORM "Schedule_SyncRateBook"("criScheduleID", "criChildAge", "criEffectiveDate");
    SELECT CASE WHEN bool_or(v."BaseRMR" IS NULL) THEN 1 WHEN bool_or(v."AboveRMR") THEN 2 ELSE 0 END INTO state
    FROM "tblSchedule" s
    CROSS JOIN LATERAL "Schedule_ValidateRMR"(s."ScheduleID", s."ChildID", s."ProviderID", NULL, "criEffectiveDate", "criEffectiveDate", NULL, NULL, false, false) v
    JOIN "tblScheduleDetail" d ON d."ScheduleDetailID" = v."ScheduleDetailID"
    WHERE s."ScheduleID" = "criScheduleID" AND d."RateBookDetailID" IS NOT NULL;
    RAISE EXCEPTION USING ERRCODE = 'assert_failure';
EXCEPTION WHEN assert_failure THEN
    RETURN coalesce(state, 0);
END
$$;

-- ScheduleRepository.ValidateRMRBySchedule_SetCoPay: on the rows above the RMR (working copy when criTemp) the
-- part of the rate above it becomes the co-pay of the row's full-time (part-time) rate.
CREATE OR REPLACE FUNCTION "Schedule_ValidateRMR_SetCoPay"("criScheduleID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderTypeID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criWeeklyHoursRegular" numeric DEFAULT NULL, "criWeeklyHoursVacation" numeric DEFAULT NULL,
    "criUseCurrentDate" boolean DEFAULT NULL, "criTemp" boolean DEFAULT NULL)
RETURNS void
LANGUAGE sql AS $$
    WITH v AS (SELECT * FROM "Schedule_ValidateRMR"("criScheduleID", "criChildID", "criProviderID", "criProviderTypeID", "criStartDate",
                   "criStopDate", "criWeeklyHoursRegular", "criWeeklyHoursVacation", "criUseCurrentDate", "criTemp") WHERE "AboveRMR"),
    t AS (
        UPDATE "tmpScheduleDetail" d SET "FullTimeCoPay" = CASE WHEN d."FullTimeRate" = v."Rate" THEN v."Rate" - v."MarketRate" ELSE d."FullTimeCoPay" END,
            "PartTimeCoPay" = CASE WHEN d."FullTimeRate" IS DISTINCT FROM v."Rate" THEN v."Rate" - v."MarketRate" ELSE d."PartTimeCoPay" END
        FROM v WHERE coalesce("criTemp", false) AND d."ScheduleDetailID" = v."ScheduleDetailID" RETURNING 1)
    UPDATE "tblScheduleDetail" d SET "FullTimeCoPay" = CASE WHEN d."FullTimeRate" = v."Rate" THEN v."Rate" - v."MarketRate" ELSE d."FullTimeCoPay" END,
        "PartTimeCoPay" = CASE WHEN d."FullTimeRate" IS DISTINCT FROM v."Rate" THEN v."Rate" - v."MarketRate" ELSE d."PartTimeCoPay" END
    FROM v WHERE NOT coalesce("criTemp", false) AND d."ScheduleDetailID" = v."ScheduleDetailID"
$$;

-- FamilyRepository.CheckOnAidCalWorks: the family's income assessments that count CalWORKs income (an income
-- source coded or named CalWORKs), newest first; none when the family is not on aid.
CREATE OR REPLACE FUNCTION "CheckOnAidCalWorks"("criFamilyID" integer DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "EffectiveDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT h."FamilyID", h."EffectiveDate" FROM "tblFamilyIncomeFeeHistory" h
    JOIN "tlnkFamilyIncome" i ON i."IncomeFeeID" = h."IncomeFeeID" JOIN "tlkpIncomeSource" s ON s."IncomeSourceID" = i."IncomeSourceID"
    WHERE h."FamilyID" = "criFamilyID" AND (s."IncomeSource" ILIKE '%calworks%' OR s."IncomeSourceCode" ILIKE 'CW%')
    ORDER BY h."EffectiveDate" DESC
$$;

-- FamilyIncomeFeeHistoryRepository.GetPriorIncome: the family's latest income assessment before the date.
CREATE OR REPLACE FUNCTION "GetPriorIncome"("criFamilyID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS TABLE ("EffectiveDate" timestamp, "IncomeTotal" numeric, "Size" smallint, "FamilyFeeType" smallint)
LANGUAGE sql STABLE AS $$
    SELECT h."EffectiveDate", h."IncomeTotal", h."Size", coalesce(h."FamilyFeeType", 0)::smallint FROM "tblFamilyIncomeFeeHistory" h
    WHERE h."FamilyID" = "criFamilyID" AND h."EffectiveDate" < coalesce("criEffectiveDate", 'infinity')
    ORDER BY h."EffectiveDate" DESC LIMIT 1
$$;

-- FamilyRepository.SearchEmployer: employers by ID or name (part); empty criteria match all.
CREATE OR REPLACE FUNCTION "SearchEmployer"("criEmployerID" integer DEFAULT NULL, "criEmployer" text DEFAULT NULL)
RETURNS TABLE ("Employer_ID" integer, "Employer" text, "IndustryTypeID" integer)
LANGUAGE sql STABLE AS $$
    SELECT e."EmployerID", e."Employer", e."IndustryTypeID" FROM "tlkpEmployer" e
    WHERE (coalesce("criEmployerID", 0) = 0 OR e."EmployerID" = "criEmployerID")
      AND (coalesce("criEmployer", '') = '' OR e."Employer" ILIKE '%' || "criEmployer" || '%')
    ORDER BY e."Employer"
$$;

-- FamilyRepository's specialist change: the family's open reminders and compliance entries of the old primary
-- specialist pass to the new one.
CREATE OR REPLACE FUNCTION "TransferComplianceSpecialist"("criFamilyID" integer DEFAULT NULL, "criOldPrimarySpecialistID" integer DEFAULT NULL,
    "criNewPrimarySpecialistID" integer DEFAULT NULL)
RETURNS void
LANGUAGE sql AS $$
    UPDATE "tlnkFamilyReminder" r SET "SpecialistID" = "criNewPrimarySpecialistID", "UpdateDate" = localtimestamp
    WHERE r."FamilyID" = "criFamilyID" AND r."SpecialistID" IS NOT DISTINCT FROM "criOldPrimarySpecialistID" AND r."CompletionDate" IS NULL
$$;

-- The provider documents among the linked ones (criAssigned 1), or the others, by name: the required-document
-- lists of a schedule's certificate and of a provider's request for documentation.
CREATE OR REPLACE FUNCTION "ProviderRequiredDocumentChoice"("linked" integer[], "criAssigned" smallint)
RETURNS TABLE ("ProviderRequiredDocumentID" integer, "ProviderRequiredDocumentCode" text, "ProviderRequiredDocument" text, "PortalCode" text)
LANGUAGE sql STABLE AS $$
    SELECT d."ProviderRequiredDocumentID", d."ProviderRequiredDocumentCode", d."ProviderRequiredDocument", d."PortalCode"
    FROM "tlkpProviderRequiredDocument" d
    WHERE (d."ProviderRequiredDocumentID" = ANY ("linked")) = (coalesce("criAssigned", 0) = 1)
    ORDER BY d."ProviderRequiredDocument"
$$;

-- ScheduleNOACertificateRepository.RequiredDocuments: those of the certificate (tlnkProviderNOARequiredDocument).
CREATE OR REPLACE FUNCTION "ScheduleProviderRequestDocumentation_RequiredDocuments"("criCertificateID" integer DEFAULT NULL, "criAssigned" smallint DEFAULT NULL)
RETURNS TABLE ("ProviderRequiredDocumentID" integer, "ProviderRequiredDocumentCode" text, "ProviderRequiredDocument" text, "PortalCode" text)
LANGUAGE sql STABLE AS $$
    SELECT * FROM "ProviderRequiredDocumentChoice"(ARRAY(SELECT l."ProviderRequiredDocumentID" FROM "tlnkProviderNOARequiredDocument" l
                                                          WHERE l."CertificateID" = "criCertificateID"), "criAssigned")
$$;

-- ProviderRequestForDocumentationRepository.RequiredDocuments: those of the request (tlnkProviderRequestDocumentationDetail).
CREATE OR REPLACE FUNCTION "ProviderRequestForDocumentation_RequiredDocumentList"("criProviderRequestForDocumentationID" integer DEFAULT NULL,
    "criAssigned" smallint DEFAULT NULL)
RETURNS TABLE ("ProviderRequiredDocumentID" integer, "ProviderRequiredDocumentCode" text, "ProviderRequiredDocument" text, "PortalCode" text)
LANGUAGE sql STABLE AS $$
    SELECT * FROM "ProviderRequiredDocumentChoice"(ARRAY(SELECT l."ProviderRequiredDocumentID" FROM "tlnkProviderRequestDocumentationDetail" l
                                                          WHERE l."ProviderRequestDocumentationID" = "criProviderRequestForDocumentationID"), "criAssigned")
$$;

-- ProviderLogNotesRepository.List and ListByQuery: the provider's log notes, newest first. criquery is the log notes
-- search form's comma-separated terms in their order: a text the note holds, then the log date's range (from, to);
-- an empty term (or an empty query) does not filter.
CREATE OR REPLACE FUNCTION "Provider_subLogNotes"("criProviderID" integer DEFAULT NULL, "criquery" text DEFAULT NULL)
RETURNS SETOF "tlnkProviderLog"
LANGUAGE sql STABLE AS $$
    SELECT l.* FROM "tlnkProviderLog" l,
        (SELECT trim(t[1]) AS txt,
                CASE WHEN trim(t[2]) ~ '^\d{1,4}[-/.]\d{1,2}[-/.]\d{1,4}' THEN trim(t[2])::date END AS dfrom,
                CASE WHEN trim(t[3]) ~ '^\d{1,4}[-/.]\d{1,2}[-/.]\d{1,4}' THEN trim(t[3])::date END AS dto
         FROM string_to_array(coalesce("criquery", ''), ',') t) q
    WHERE l."ProviderID" = "criProviderID"
      AND (coalesce(q.txt, '') = '' OR l."LogNotes" ILIKE '%' || q.txt || '%')
      AND (q.dfrom IS NULL OR l."LogDate" >= q.dfrom) AND (q.dto IS NULL OR l."LogDate" < q.dto + 1)
    ORDER BY l."LogDate" DESC NULLS LAST, l."ProviderLogID" DESC
$$;

-- ChildSpecialNeedRepository.SetSpecialNeeds (adding a special need runs it): each schedule
-- of the child takes the special-needs RMR multiplier when a special need of the child overlaps its dates.
CREATE OR REPLACE FUNCTION "SetSpecialNeedsRMRCheckBoxes"("criChildID" integer DEFAULT NULL)
RETURNS void
LANGUAGE sql AS $$
    UPDATE "tblSchedule" s SET "SpecialNeedsRMRMultiplier" = EXISTS (
        SELECT 1 FROM "tlnkChildSpecialNeed" n WHERE n."ChildID" = s."ChildID"
          AND coalesce(n."StartDate", '-infinity') <= coalesce(s."StopDate", 'infinity')
          AND coalesce(n."StopDate", 'infinity') >= coalesce(s."StartDate", '-infinity'))
    WHERE s."ChildID" = "criChildID"
$$;
