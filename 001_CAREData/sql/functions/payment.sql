-- CARE procedures as PostgreSQL functions: provider payments (ProviderPayment area: provider payment entry, fixed
-- payment entry, the payment queue, voucher history and the check register). Names and parameters are those the
-- code calls. Loaded by tools/db.sh after schema.sql.
-- Terms: a payment is calculated into tblTimeSheetResult (tblFixedPaymentResult for fixed payments) for the
-- calculating user, submitted to tblProviderPaymentQueue, and posted from there to tblAPLedger as vouchers: one
-- BatchID a posting, one VoucherID a payee (the provider, or the family where the schedule pays the family).
-- Rate types 1 hourly, 2 daily, 3 weekly, 4 monthly; care time 1 is full time (ValidateRMR/ValidateRateTypeUnits).

-- The user may act on the division: his own, or one linked to him (SecurityValidator.CheckDivisionRights).
CREATE OR REPLACE FUNCTION "ppUserDivision"(uid integer, div integer) RETURNS boolean
LANGUAGE sql STABLE AS $$
    SELECT EXISTS (SELECT 1 FROM "tlkpUser" u WHERE u."UserID" = uid AND u."DivisionID" = div)
        OR EXISTS (SELECT 1 FROM "tlnkUserDivision" d WHERE d."UserID" = uid AND d."DivisionID" = div)
$$;

-- The child's family's division is the user's (1) or not (0); no child passes.
CREATE OR REPLACE FUNCTION "ppChildDivision"(uid integer, child integer) RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN coalesce(child, 0) = 0 THEN 1
                WHEN EXISTS (SELECT 1 FROM "tblChild" c JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
                             WHERE c."ChildID" = child AND "ppUserDivision"(uid, f."DivisionID")) THEN 1 ELSE 0 END
$$;

-- The regional market rate (RMR) for the RMR description of the program (the provider's, where the program uses
-- the provider's), the provider's type, the child's age bracket, the care time and the rate type, as of a date
-- (ValidateRMR.ReturnRMR); NULL when none is set.
CREATE OR REPLACE FUNCTION "ppRMR"(prog integer, prov integer, caretime integer, ratetype integer, age numeric, asof timestamp)
RETURNS numeric LANGUAGE sql STABLE AS $$
    SELECT r."Rate" FROM "tlkpRegionalMarketRate" r
    JOIN "tblProgram" g ON g."ProgramID" = prog
    JOIN "tblProvider" p ON p."ProviderID" = prov AND p."ProviderTypeID" = r."ProviderTypeID"
    JOIN "tlkpAgeBracket" b ON b."AgeBracketId" = r."AgeBracketID" AND b."MinAge" <= age AND b."MaxAge" > age
    WHERE r."RMRDescriptionID" = CASE WHEN g."UseProviderRMR" THEN p."RMRDescriptionID" ELSE g."RMRDescriptionID" END
      AND r."CareTimeID" = caretime AND r."RateTypeID" = ratetype AND r."EffectiveDate" <= asof
    ORDER BY r."EffectiveDate" DESC LIMIT 1
$$;

-- Age in years (with the fraction) on a date.
CREATE OR REPLACE FUNCTION "ppAge"(birth timestamp, asof timestamp) RETURNS numeric
LANGUAGE sql IMMUTABLE AS $$
    SELECT round(((asof::date - birth::date) / 365.25)::numeric, 4)
$$;

------------------------------------------------------------------------------------------------------------------
-- Provider payment entry (ProviderPaymentEntryRepository)
------------------------------------------------------------------------------------------------------------------

-- The calculation. Option 1 (provider payments): for each schedule detail of the child at the provider, month by
-- month within the dates, the units come from the attendance (criUseAttendance) or from the schedule (its days and
-- hours): hours for an hourly rate, days for a daily one, a fifth of the days for a weekly one, the month's share of
-- days for a monthly one. The care time follows the hours a day (tlkpCareTime); the rate is the detail's full or
-- part time rate, capped at the RMR (RMRCapped). The family's co-payment for the care time is taken off each unit.
-- Options 3 to 5 (family fees) are the family fee part's (spCalc_FamilyFee); criPreviouslyBilled comes as a Short
-- from the fee entry and as an Integer from the projections, so it is an integer.
-- Option 2 (the budget projection) is the projection report's (spCalc_Projection).
CREATE OR REPLACE FUNCTION "spCalc"("criOption" integer DEFAULT NULL, "criDebug" integer DEFAULT NULL,
    "criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criScheduleID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criDivisionID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL, "criUseAttendance" boolean DEFAULT NULL,
    "criIncludeAttendance" integer DEFAULT NULL, "criProgramGroupID" integer DEFAULT NULL, "criVariable" smallint DEFAULT NULL,
    "criPreviouslyBilled" integer DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    n integer := 0;
BEGIN
    IF "criOption" IN (3, 4, 5) THEN
        RETURN "spCalc_FamilyFee"("criOption", "criFamilyID", "criChildID", "criDivisionID", "criProgramID", "criProgramGroupID",
            "criSpecialistID", "criProviderID", "criStartDate", "criStopDate", "criUserID", "criPreviouslyBilled");
    END IF;
    IF "criOption" = 2 THEN
        RETURN "spCalc_Projection"("criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criStartDate", "criStopDate",
            "criUserID", "criDivisionID", "criSpecialistID", "criProgramGroupID");
    END IF;
    IF coalesce("criOption", 1) <> 1 THEN RETURN 0; END IF;
    DELETE FROM "tblTimeSheetResult" r WHERE r."UserID" = "criUserID"
        AND (coalesce("criChildID", 0) = 0 OR r."ChildID" = "criChildID")
        AND (coalesce("criProviderID", 0) = 0 OR r."ProviderID" = "criProviderID");
    WITH det AS (
        SELECT s."ChildID", s."ProviderID", c."FamilyID", c."BirthDate", d.*,
               coalesce(d."ProgramID", (SELECT cp."ProgramID" FROM "tlnkChildProgram" cp WHERE cp."ChildID" = s."ChildID"
                                        ORDER BY cp."StartDate" DESC NULLS LAST LIMIT 1)) AS prog,
               greatest("criStartDate", coalesce(s."StartDate", "criStartDate"))::date AS pstart,
               least("criStopDate", coalesce(s."StopDate", "criStopDate"))::date AS pstop
        FROM "tblSchedule" s
        JOIN "tblScheduleDetail" d ON d."ScheduleID" = s."ScheduleID" AND NOT d."FixedFee"
        JOIN "tblChild" c ON c."ChildID" = s."ChildID"
        JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
        WHERE (coalesce("criChildID", 0) = 0 OR s."ChildID" = "criChildID")
          AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
          AND (nullif("criProviderAPID", '') IS NULL OR p."ProviderAPID" = "criProviderAPID")
          AND (coalesce("criFamilyID", 0) = 0 OR c."FamilyID" = "criFamilyID")
          AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criScheduleID", 0) = 0 OR s."ScheduleID" = "criScheduleID")
          AND (coalesce("criProgramID", 0) = 0 OR d."ProgramID" = "criProgramID")
          AND coalesce(s."StartDate", "criStartDate") <= "criStopDate" AND coalesce(s."StopDate", "criStopDate") >= "criStartDate"
    ),
    mon AS (   -- each month of the detail's dates
        SELECT det.*, greatest(pstart, m::date) AS mstart, least(pstop, (m + interval '1 month - 1 day')::date) AS mstop,
               extract(day FROM m + interval '1 month - 1 day')::numeric AS mdays
        FROM det, generate_series(date_trunc('month', pstart), date_trunc('month', pstop), interval '1 month') m
        WHERE pstart <= pstop
    ),
    cnt AS (   -- days and hours of care in the month
        SELECT mon.*, u.days, u.hours FROM mon, LATERAL (
            SELECT count(*)::numeric AS days, coalesce(sum(h), 0)::numeric AS hours FROM (
                SELECT coalesce(a."TotalHours", (SELECT sum(x."Hours") FROM "tblAttendanceHistoryDetail" x
                                                 WHERE x."AttendanceHistoryID" = a."AttendanceHistoryID"), 0) AS h
                FROM "tblAttendanceHistory" a
                WHERE coalesce("criUseAttendance", false) AND a."ChildID" = mon."ChildID" AND a."ProviderID" = mon."ProviderID"
                  AND a."AttendanceDate"::date BETWEEN mon.mstart AND mon.mstop
                UNION ALL
                SELECT coalesce(mon."Hours", 0) FROM generate_series(mon.mstart, mon.mstop, interval '1 day') g
                WHERE NOT coalesce("criUseAttendance", false)
                  AND CASE WHEN EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = mon."ScheduleDetailID")
                           THEN EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = mon."ScheduleDetailID"
                                        AND dd."DayID" = extract(dow FROM g) + 1)
                           ELSE extract(isodow FROM g) <= 5 END
            ) t WHERE h > 0) u
    ),
    calc AS (
        SELECT cnt.*, coalesce(cnt."RateTypeID", 2) AS rt,
               coalesce((SELECT ct."CareTimeID" FROM "tlkpCareTime" ct
                         WHERE coalesce(ct."HoursStart", 0) <= cnt.hours / cnt.days AND cnt.hours / cnt.days < coalesce(ct."HoursStop", 999)
                         ORDER BY ct."CareTimeID" LIMIT 1), 1) AS ct
        FROM cnt WHERE cnt.days > 0
    ),
    rated AS (
        SELECT calc.*,
               CASE WHEN ct = 1 THEN coalesce("FullTimeRate", "PartTimeRate") ELSE coalesce("PartTimeRate", "FullTimeRate") END AS rate,
               CASE WHEN ct = 1 THEN coalesce("FullTimeCoPay", 0) ELSE coalesce("PartTimeCoPay", 0) END AS copay,
               CASE rt WHEN 1 THEN hours WHEN 3 THEN round(days * 0.2, 4) WHEN 4 THEN round((mstop - mstart + 1) / mdays, 2) ELSE days END AS units,
               "ppRMR"(prog, "ProviderID", ct, rt, "ppAge"("BirthDate", mstart), mstart) AS rmr
        FROM calc
    ),
    ins AS (
        INSERT INTO "tblTimeSheetResult" ("UserID", "FamilyID", "ChildID", "ProgramID", "ScheduleID", "ScheduleDetailID", "ProviderID",
            "StartDate", "StopDate", "Evening", "Weekend", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total",
            "InExcessOfMonthlyRMR", "Breakfast", "Lunch", "Snack", "Dinner", "RMRCapped", "Notes")
        SELECT "criUserID", "FamilyID", "ChildID", prog, "ScheduleID", "ScheduleDetailID", "ProviderID", mstart, mstop, "Evening", "Weekend",
               "PaymentTypeID", rt, ct, least(coalesce(rate, 0), coalesce(rmr, rate, 0)), units,
               greatest(round((least(coalesce(rate, 0), coalesce(rmr, rate, 0)) - copay) * units, 2), 0),
               false, "Breakfast", "Lunch", "Snack", "Dinner", rmr IS NOT NULL AND rate > rmr,
               CASE WHEN copay > 0 THEN 'Family fee ' || to_char(round(copay * units, 2), 'FM999999990.00') END
        FROM rated WHERE prog IS NOT NULL
        RETURNING 1)
    SELECT count(*) INTO n FROM ins;
    RETURN n;
END
$$;

-- spCalc as the list view (Calculate_Multiple) calls it, with criUseAttendance a number: 0 for the schedule.
CREATE OR REPLACE FUNCTION "spCalc"("criUseAttendance" integer, "criOption" integer DEFAULT NULL, "criDebug" integer DEFAULT NULL,
    "criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criScheduleID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criDivisionID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL, "criIncludeAttendance" integer DEFAULT NULL)
RETURNS integer LANGUAGE sql AS $$
    SELECT "spCalc"("criOption" => "criOption", "criFamilyID" => "criFamilyID", "criChildID" => "criChildID", "criProgramID" => "criProgramID",
        "criScheduleID" => "criScheduleID", "criProviderID" => "criProviderID", "criProviderAPID" => "criProviderAPID", "criStartDate" => "criStartDate",
        "criStopDate" => "criStopDate", "criUserID" => "criUserID", "criDivisionID" => "criDivisionID", "criSpecialistID" => "criSpecialistID",
        "criUseAttendance" => "criUseAttendance" <> 0, "criIncludeAttendance" => "criIncludeAttendance")
$$;

-- The MOT calculation (option EnableMOTCalculation 1, FamilyFeeEntryRepository.Calculate_MOT): spCalc's calculation with
-- the same criteria, but no previously-billed criterion (all fees, billed before or not). Its one caller is the fee
-- projection (CalculateProjectedFees_9600), whose criOption 3 is the projection: spCalc's option 5.
CREATE OR REPLACE FUNCTION "spCalc_MOT"("criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criDivisionID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criOption" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criUseAttendance" boolean DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    SELECT "spCalc"("criOption" => CASE "criOption" WHEN 3 THEN 5 ELSE "criOption" END, "criFamilyID" => "criFamilyID", "criChildID" => "criChildID",
        "criDivisionID" => "criDivisionID", "criProgramID" => "criProgramID", "criSpecialistID" => "criSpecialistID", "criStartDate" => "criStartDate",
        "criStopDate" => "criStopDate", "criUserID" => "criUserID", "criProviderID" => "criProviderID", "criUseAttendance" => "criUseAttendance",
        "criPreviouslyBilled" => 2::smallint)
$$;

-- The schedules the list view selects (paying the family or starting nowhere, for its checks).
CREATE OR REPLACE FUNCTION "ppSchedules"(div integer, d1 timestamp, d2 timestamp, child integer, prov integer, prog integer, spec integer)
RETURNS SETOF "tblSchedule" LANGUAGE sql STABLE AS $$
    SELECT s.* FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID" JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    WHERE (coalesce(div, 0) = 0 OR f."DivisionID" = div) AND (coalesce(child, 0) = 0 OR s."ChildID" = child)
      AND (coalesce(prov, 0) = 0 OR s."ProviderID" = prov)
      AND (coalesce(prog, 0) = 0 OR EXISTS (SELECT 1 FROM "tblScheduleDetail" d WHERE d."ScheduleID" = s."ScheduleID" AND d."ProgramID" = prog))
      AND (coalesce(spec, 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" x WHERE x."FamilyID" = f."FamilyID" AND x."SpecialistID" = spec))
      AND coalesce(s."StartDate", d1) <= d2 AND coalesce(s."StopDate", d2) >= d1
$$;

CREATE OR REPLACE FUNCTION "ProviderPaymentEntry_ValidatePayFamily"("criDivisionID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL)
RETURNS TABLE ("Result" integer) LANGUAGE sql STABLE AS $$
    SELECT count(*)::integer FROM "ppSchedules"("criDivisionID", "criStartDate", "criStopDate", "criChildID", "criProviderID", "criProgramID", 0) s
    WHERE s."PayFamily"
$$;

CREATE OR REPLACE FUNCTION "ProviderPaymentEntry_ValidateNullScheduleStartDate"("criDivisionID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL, "criIncludeAttendance" integer DEFAULT NULL)
RETURNS TABLE ("Result" integer) LANGUAGE sql STABLE AS $$
    SELECT count(*)::integer FROM "ppSchedules"("criDivisionID", "criStartDate", "criStopDate", "criChildID", "criProviderID", "criProgramID",
        "criSpecialistID") s WHERE s."StartDate" IS NULL
$$;

-- The user's calculated payments the list view selects, formatted for the list.
CREATE OR REPLACE FUNCTION "ProviderPaymentEntry_lstDetail_Multiple"("criDivisionID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL, "criIncludeAttendance" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "FamilyID" integer, "ProgramID" text, "ChildID" integer, "ProviderID" integer, "ScheduleID" integer, "ScheduleDetailID" integer,
    "StartDate" text, "StopDate" text, "PayWho" text, "PaymentTypeID" integer, "PaymentTypeName" text, "CareTimeID" integer, "CareTimeName" text,
    "RateTypeID" integer, "RateTypeName" text, "Rate" text, "Total" text, "SortField1" timestamp, "SortField2" timestamp, "SortField3" timestamp,
    "SortID" integer, "Units" text)
LANGUAGE sql STABLE AS $$
    SELECT r."ResultID", r."FamilyID", g."ProgramName", r."ChildID", r."ProviderID", r."ScheduleID", r."ScheduleDetailID",
           to_char(r."StartDate", 'MM/DD/YYYY'), to_char(r."StopDate", 'MM/DD/YYYY'),
           CASE WHEN coalesce(s."PayFamily", false) THEN 'Family' ELSE 'Provider' END, r."PaymentTypeID", t."PaymentType", r."CareTimeID", ct."CareTime",
           r."RateTypeID", rt."RateType", to_char(r."Rate", 'FM999999990.00'), to_char(r."Total", 'FM999999990.00'), r."StartDate", r."StopDate", NULL::timestamp,
           row_number() OVER (ORDER BY r."ProviderID", r."ChildID", r."StartDate")::integer, to_char(r."Units", 'FM999999990.00')
    FROM "tblTimeSheetResult" r JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID" JOIN "tblProvider" p ON p."ProviderID" = r."ProviderID"
    LEFT JOIN "tblSchedule" s ON s."ScheduleID" = r."ScheduleID" LEFT JOIN "tblProgram" g ON g."ProgramID" = r."ProgramID"
    LEFT JOIN "tlkpPaymentType" t ON t."PaymentTypeID" = r."PaymentTypeID" LEFT JOIN "tlkpCareTime" ct ON ct."CareTimeID" = r."CareTimeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = r."RateTypeID"
    WHERE r."UserID" = "criUserID" AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criChildID", 0) = 0 OR r."ChildID" = "criChildID") AND (coalesce("criProviderID", 0) = 0 OR r."ProviderID" = "criProviderID")
      AND (nullif("criProviderAPID", '') IS NULL OR p."ProviderAPID" = "criProviderAPID") AND (coalesce("criProgramID", 0) = 0 OR r."ProgramID" = "criProgramID")
      AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" x WHERE x."FamilyID" = r."FamilyID" AND x."SpecialistID" = "criSpecialistID"))
      AND r."StartDate" <= "criStopDate" AND r."StopDate" >= "criStartDate"
    ORDER BY r."ProviderID", r."ChildID", r."StartDate"
$$;

-- The child's division for the entry's checks: 1 when the user may act on it.
CREATE OR REPLACE FUNCTION "sfrmTimeSheetEntry_ValidateDivision"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criProviderAPID" text DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criDivisionID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criControlNumber" text DEFAULT NULL,
    "criScheduleOrPayment" text DEFAULT NULL, "criUserID" integer DEFAULT NULL) RETURNS TABLE ("Result" integer)
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN coalesce("criChildID", 0) = 0 AND coalesce("criDivisionID", 0) <> 0
                THEN "ppUserDivision"("criUserID", "criDivisionID")::integer
                ELSE "ppChildDivision"("criUserID", "criChildID") END
$$;

-- Payments already queued or vouchered (not void) for the child at the provider over any of the dates: their count;
-- fixed payments (those with no schedule) or the others.
CREATE OR REPLACE FUNCTION "ppDuplicates"(child integer, prov integer, prog integer, d1 timestamp, d2 timestamp, fixed boolean)
RETURNS integer LANGUAGE sql STABLE AS $$
    SELECT ((SELECT count(*) FROM "tblProviderPaymentQueue" q WHERE q."ChildID" = child AND q."ProviderID" = prov
                AND (coalesce(prog, 0) = 0 OR q."ProgramID" = prog) AND q."StartDate" <= d2 AND q."StopDate" >= d1
                AND (q."ScheduleID" IS NULL) = fixed)
          + (SELECT count(*) FROM "tblAPLedger" l WHERE l."ChildID" = child AND l."ProviderID" = prov AND NOT l."Void"
                AND (coalesce(prog, 0) = 0 OR l."ProgramID" = prog) AND l."StartDate" <= d2 AND l."StopDate" >= d1
                AND l."Total" > 0 AND (l."ScheduleID" IS NULL) = fixed))::integer
$$;

CREATE OR REPLACE FUNCTION "sfrmTimeSheetEntry_DuplicatePayment"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criDivisionID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT least("ppDuplicates"("criChildID", "criProviderID", "criProgramID", "criStartDate", "criStopDate", false), 255)
$$;

-- An adjustment (a negative voucher line) already stands for the child at the provider over the dates: 1, else 0.
CREATE OR REPLACE FUNCTION "sfrmTimeSheetEntry_DuplicateAdjustment"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL) RETURNS TABLE ("Result" integer)
LANGUAGE sql STABLE AS $$
    SELECT (EXISTS (SELECT 1 FROM "tblAPLedger" l WHERE l."ChildID" = "criChildID" AND l."ProviderID" = "criProviderID"
                    AND NOT l."Void" AND l."Total" < 0 AND l."StartDate" <= "criStopDate" AND l."StopDate" >= "criStartDate"))::integer
$$;

-- The provider's payments are held: 1, else 0.
CREATE OR REPLACE FUNCTION "ProviderPaymentEntry_OnHoldProviderSubmission"("criDivisionID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL) RETURNS TABLE ("Result" integer)
LANGUAGE sql STABLE AS $$
    SELECT coalesce((SELECT p."HoldPayments"::integer FROM "tblProvider" p WHERE p."ProviderID" = "criProviderID"), 0)
$$;

-- Where the payment's attendance comes from: 2 when attendance is being entered (tmpAttendanceHistoryDetail), 3 when
-- recorded attendance stands for the dates, else 1 (the schedule).
CREATE OR REPLACE FUNCTION "DefaultPaymentSource"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL) RETURNS TABLE ("Result" integer)
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN EXISTS (SELECT 1 FROM "tblAttendanceHistory" a WHERE a."ChildID" = "criChildID" AND a."ProviderID" = "criProviderID"
                             AND a."AttendanceDate" BETWEEN "criStartDate" AND "criStopDate") THEN 3 ELSE 1 END
$$;

-- The calculated payments of the user for the child and provider go to the queue under the control number.
CREATE OR REPLACE FUNCTION "sinsProviderPaymentQueue"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criProviderAPID" text DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criControlNumber" text DEFAULT NULL, "criUserID" integer DEFAULT NULL, "criDivisionID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH r AS (
        DELETE FROM "tblTimeSheetResult" t WHERE t."UserID" = "criUserID"
            AND (coalesce("criChildID", 0) = 0 OR t."ChildID" = "criChildID")
            AND (coalesce("criProviderID", 0) = 0 OR t."ProviderID" = "criProviderID")
            AND (coalesce("criProgramID", 0) = 0 OR t."ProgramID" = "criProgramID")
            AND t."StartDate" <= "criStopDate" AND t."StopDate" >= "criStartDate"
        RETURNING t.*),
    ins AS (
        INSERT INTO "tblProviderPaymentQueue" ("QueueSubmissionDate", "ControlNumber", "UserID", "FamilyID", "ChildID", "ProgramID",
            "ScheduleID", "ScheduleDetailID", "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate",
            "Units", "Total", "InExcessOfMonthlyRMR", "OnHold", "PayFamily", "Breakfast", "Lunch", "Snack", "Dinner", "Notes", "FamilySpecialistsNotes")
        SELECT localtimestamp, "criControlNumber", r."UserID", r."FamilyID", r."ChildID", r."ProgramID", r."ScheduleID", r."ScheduleDetailID",
               r."ProviderID", r."StartDate", r."StopDate", r."PaymentTypeID", r."RateTypeID", r."CareTimeID", r."Rate", coalesce(r."Units", 0),
               r."Total", r."InExcessOfMonthlyRMR", false,
               coalesce((SELECT s."PayFamily" FROM "tblSchedule" s WHERE s."ScheduleID" = r."ScheduleID"), false),
               r."Breakfast", r."Lunch", r."Snack", r."Dinner", r."Notes", r."FamilySpecialistNotes"
        FROM r RETURNING 1)
    SELECT count(*)::integer FROM ins
$$;

-- Attendance being entered for the payment (tmpAttendanceHistoryDetail) replaces the recorded times of its days.
CREATE OR REPLACE FUNCTION "TransferAttendanceHistoryDetailFromTemp"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    n integer;
BEGIN
    CREATE TEMP TABLE IF NOT EXISTS pp_days ON COMMIT DROP AS SELECT 0 AS id WITH NO DATA;
    DELETE FROM pp_days;
    INSERT INTO pp_days SELECT a."AttendanceHistoryID" FROM "tblAttendanceHistory" a
    WHERE a."ChildID" = "criChildID" AND a."ProviderID" = "criProviderID" AND a."AttendanceDate" BETWEEN "criStartDate" AND "criStopDate"
      AND EXISTS (SELECT 1 FROM "tmpAttendanceHistoryDetail" t WHERE t."AttendanceHistoryID" = a."AttendanceHistoryID");
    DELETE FROM "tblAttendanceHistoryDetail" WHERE "AttendanceHistoryID" IN (SELECT id FROM pp_days);
    INSERT INTO "tblAttendanceHistoryDetail" ("AttendanceHistoryID", "TimeIn", "TimeOut", "Hours", "ProgramID", "ClassroomID", "ScheduleDetailID",
        "RateTypeID", "FullTimeRate", "PartTimeRate", "Pay", "ManualEntry", "EveningWeekendPercentageWeekly", "EveningWeekendPercentageMonthly")
    SELECT t."AttendanceHistoryID", t."TimeIn", t."TimeOut", t."Hours", t."ProgramID", t."ClassroomID", t."ScheduleDetailID", t."RateTypeID",
           t."FullTimeRate", t."PartTimeRate", t."Pay", true, t."EveningWeekendPercentageWeekly", t."EveningWeekendPercentageMonthly"
    FROM "tmpAttendanceHistoryDetail" t WHERE t."AttendanceHistoryID" IN (SELECT id FROM pp_days);
    GET DIAGNOSTICS n = ROW_COUNT;
    UPDATE "tblAttendanceHistory" a SET "TotalHours" = (SELECT sum(d."Hours") FROM "tblAttendanceHistoryDetail" d
                                                         WHERE d."AttendanceHistoryID" = a."AttendanceHistoryID")
    WHERE a."AttendanceHistoryID" IN (SELECT id FROM pp_days);
    DELETE FROM "tmpAttendanceHistoryDetail" WHERE "AttendanceHistoryID" IN (SELECT id FROM pp_days);
    RETURN n;
END
$$;

-- The recorded attendance of the days is copied out for editing (tmpAttendanceHistoryDetail), replacing earlier copies.
CREATE OR REPLACE FUNCTION "sinsAttendanceHistoryDetail_Temp"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH days AS (SELECT a."AttendanceHistoryID" AS id FROM "tblAttendanceHistory" a WHERE a."ChildID" = "criChildID"
                  AND a."ProviderID" = "criProviderID" AND a."AttendanceDate" BETWEEN "criStartDate" AND "criStopDate"),
    d AS (DELETE FROM "tmpAttendanceHistoryDetail" WHERE "AttendanceHistoryID" IN (SELECT id FROM days) RETURNING 1),
    i AS (INSERT INTO "tmpAttendanceHistoryDetail" ("AttendanceHistoryID", "TimeIn", "TimeOut", "Hours", "ProgramID", "ClassroomID", "ScheduleDetailID",
              "RateTypeID", "FullTimeRate", "PartTimeRate", "Pay", "EveningWeekendPercentageWeekly", "EveningWeekendPercentageMonthly")
          SELECT x."AttendanceHistoryID", x."TimeIn", x."TimeOut", x."Hours", x."ProgramID", x."ClassroomID", x."ScheduleDetailID", x."RateTypeID",
                 x."FullTimeRate", x."PartTimeRate", x."Pay", x."EveningWeekendPercentageWeekly", x."EveningWeekendPercentageMonthly"
          FROM "tblAttendanceHistoryDetail" x WHERE x."AttendanceHistoryID" IN (SELECT id FROM days) AND (SELECT count(*) FROM d) >= 0
          RETURNING 1)
    SELECT count(*)::integer FROM i
$$;

-- Attendance as the schedule sets it, for each scheduled day of the dates that has none: its hours and times.
CREATE OR REPLACE FUNCTION "TimeSheetEntry_DefaultAttendance"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH sd AS (
        SELECT d.*, g::date AS day FROM "tblSchedule" s JOIN "tblScheduleDetail" d ON d."ScheduleID" = s."ScheduleID" AND NOT d."FixedFee",
             generate_series(greatest("criStartDate", s."StartDate"), least("criStopDate", coalesce(s."StopDate", "criStopDate")), interval '1 day') g
        WHERE s."ChildID" = "criChildID" AND s."ProviderID" = "criProviderID" AND coalesce(d."Hours", 0) > 0
          AND CASE WHEN EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = d."ScheduleDetailID")
                   THEN EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = d."ScheduleDetailID" AND dd."DayID" = extract(dow FROM g) + 1)
                   ELSE extract(isodow FROM g) <= 5 END
          AND NOT EXISTS (SELECT 1 FROM "tblAttendanceHistory" a WHERE a."ChildID" = "criChildID" AND a."ProviderID" = "criProviderID" AND a."AttendanceDate"::date = g::date)),
    h AS (INSERT INTO "tblAttendanceHistory" ("ChildID", "ProviderID", "AttendanceDate", "TotalHours", "Breakfast", "Lunch", "Snack", "Dinner")
          SELECT DISTINCT ON (day) "criChildID", "criProviderID", day, "Hours", "Breakfast", "Lunch", "Snack", "Dinner" FROM sd ORDER BY day, "ScheduleDetailID"
          RETURNING "AttendanceHistoryID", "AttendanceDate"),
    x AS (INSERT INTO "tblAttendanceHistoryDetail" ("AttendanceHistoryID", "TimeIn", "TimeOut", "Hours", "ProgramID", "ScheduleDetailID", "RateTypeID",
              "FullTimeRate", "PartTimeRate", "Pay", "ManualEntry")
          SELECT DISTINCT ON (h."AttendanceHistoryID") h."AttendanceHistoryID", h."AttendanceDate" + sd."StartTime"::time, h."AttendanceDate" + sd."StopTime"::time,
                 sd."Hours", sd."ProgramID", sd."ScheduleDetailID", sd."RateTypeID", sd."FullTimeRate", sd."PartTimeRate", true, false
          FROM h JOIN sd ON sd.day = h."AttendanceDate"::date ORDER BY h."AttendanceHistoryID", sd."ScheduleDetailID" RETURNING 1)
    SELECT count(*)::integer FROM x
$$;

CREATE OR REPLACE FUNCTION "TimeSheetEntry_CheckAttendance"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL) RETURNS TABLE ("Result" integer)
LANGUAGE sql STABLE AS $$
    SELECT count(*)::integer FROM "tblAttendanceHistory" a WHERE a."ChildID" = "criChildID" AND a."ProviderID" = "criProviderID"
        AND a."AttendanceDate" BETWEEN "criStartDate" AND "criStopDate"
$$;

-- The columns of the attendance listing (TimeSheetEntry_subAttendance_Item).
DO $$ BEGIN
    IF to_regtype('"ppAttendanceItem"') IS NULL THEN
        CREATE TYPE "ppAttendanceItem" AS ("AttendanceHistoryDetailID" integer, "AttendanceDate" timestamp, "DayOfWeek" text, "AbsenceTypeID" integer,
            "AbsenceType" text, "EnrolledTimeIn" timestamp, "EnrolledTimeOut" timestamp, "EnrolledHours" numeric, "TimeIn" timestamp, "TimeOut" timestamp,
            "Hours" numeric, "ProgramID" integer, "ProgramName" text, "ClassroomID" integer, "ClassName" text, "ScheduleDetailMatch" boolean,
            "ScheduleID" integer, "ScheduleDetailID" integer, "RateTypeID" integer, "RateType" text, "FullTimeRate" numeric, "PartTimeRate" numeric,
            "AttendanceID" integer, "Week" integer);
    END IF;
END $$;

-- The days of attendance being edited: each day's times (tmpAttendanceHistoryDetail) beside the enrolled ones of the
-- schedule detail, its absence and its week of the month.
CREATE OR REPLACE FUNCTION "TimeSheetEntry_subAttendance"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS SETOF "ppAttendanceItem" LANGUAGE sql STABLE AS $$
    SELECT t."AttendanceHistoryDetailID", a."AttendanceDate", trim(to_char(a."AttendanceDate", 'Day')),
           coalesce(ab."AbsenceTypeID", 0)::integer, at."AbsenceType", sd."StartTime", sd."StopTime", sd."Hours", t."TimeIn", t."TimeOut",
           coalesce(t."Hours", a."TotalHours"), t."ProgramID", p."ProgramName", coalesce(t."ClassroomID", a."ClassroomID"), c."ClassName",
           t."ScheduleDetailID" IS NOT NULL AND sd."ScheduleDetailID" IS NOT NULL, sd."ScheduleID", t."ScheduleDetailID", t."RateTypeID"::integer,
           rt."RateType", t."FullTimeRate", t."PartTimeRate", a."AttendanceHistoryID", ((extract(day FROM a."AttendanceDate")::integer - 1) / 7) + 1
    FROM "tblAttendanceHistory" a
    LEFT JOIN "tmpAttendanceHistoryDetail" t ON t."AttendanceHistoryID" = a."AttendanceHistoryID"
    LEFT JOIN "tblScheduleDetail" sd ON sd."ScheduleDetailID" = t."ScheduleDetailID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = t."ProgramID"
    LEFT JOIN "tblClassroom" c ON c."ClassroomID" = coalesce(t."ClassroomID", a."ClassroomID")
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = t."RateTypeID"
    LEFT JOIN LATERAL (SELECT x."AbsenceTypeID" FROM "tblChildAbsence" x WHERE x."ChildID" = a."ChildID"
                       AND a."AttendanceDate" BETWEEN x."AbsenceStartDate" AND x."AbsenceStopDate" LIMIT 1) ab ON true
    LEFT JOIN "tlkpAbsenceType" at ON at."AbsenceTypeID" = ab."AbsenceTypeID"
    WHERE a."ChildID" = "criChildID" AND a."ProviderID" = "criProviderID" AND a."AttendanceDate" BETWEEN "criStartDate" AND "criStopDate"
    ORDER BY a."AttendanceDate", t."AttendanceHistoryDetailID"
$$;

-- The notes typed with the payment go on the calculated payments for the dates.
CREATE OR REPLACE FUNCTION "AttendanceHistoryDetail_TimeSheetEntry_UpdateNotes"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criPaymentNotes" text DEFAULT NULL,
    "criFamilySpecialistsNotes" text DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH u AS (UPDATE "tblTimeSheetResult" SET "Notes" = coalesce(nullif("criPaymentNotes", ''), "Notes"),
                   "FamilySpecialistNotes" = coalesce(nullif("criFamilySpecialistsNotes", ''), "FamilySpecialistNotes")
               WHERE "ChildID" = "criChildID" AND "ProviderID" = "criProviderID" AND "StartDate" <= "criStopDate" AND "StopDate" >= "criStartDate" RETURNING 1)
    SELECT count(*)::integer FROM u
$$;

-- Attendance being edited for the dates is dropped (tmpAttendanceHistoryDetail).
CREATE OR REPLACE FUNCTION "sfrmTimeSheetEntry_ClearAttendance"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH d AS (DELETE FROM "tmpAttendanceHistoryDetail" WHERE "AttendanceHistoryID" IN (SELECT a."AttendanceHistoryID" FROM "tblAttendanceHistory" a
                   WHERE a."ChildID" = "criChildID" AND a."ProviderID" = "criProviderID" AND a."AttendanceDate" BETWEEN "criStartDate" AND "criStopDate")
               RETURNING 1)
    SELECT count(*)::integer FROM d
$$;

-- The share of the schedule's hours of the payment type that fall in evenings or weekends, in percent.
CREATE OR REPLACE FUNCTION "TimeSheetEdit_CalculateEveningWeekendPercent"("criScheduleID" integer DEFAULT NULL, "criPaymentTypeID" integer DEFAULT NULL)
RETURNS TABLE ("Percent" numeric) LANGUAGE sql STABLE AS $$
    SELECT coalesce(round(100 * sum(coalesce(d."WeeklyHours", d."Hours", 0)) FILTER (WHERE d."Evening" OR d."Weekend")
                          / nullif(sum(coalesce(d."WeeklyHours", d."Hours", 0)), 0), 2), 0)
    FROM "tblScheduleDetail" d WHERE d."ScheduleID" = "criScheduleID" AND (coalesce("criPaymentTypeID", 0) = 0 OR d."PaymentTypeID" = "criPaymentTypeID")
$$;

-- The most units the dates allow for a weekly rate (a fifth of the days) or a monthly one (each month's share of days).
CREATE OR REPLACE FUNCTION "TimeSheetEntry_ValidateUnits"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criRateTypeCode" text DEFAULT NULL)
RETURNS TABLE ("Units" numeric) LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN "criRateTypeCode" IN ('3', '03') THEN round(("criStopDate"::date - "criStartDate"::date + 1) * 0.2, 2)
                ELSE (SELECT sum(round((least("criStopDate"::date, (m + interval '1 month - 1 day')::date) - greatest("criStartDate"::date, m::date) + 1)
                                       / extract(day FROM m + interval '1 month - 1 day'), 2))
                      FROM generate_series(date_trunc('month', "criStartDate"), "criStopDate", interval '1 month') m) END
$$;

-- Days of the dates the child was absent.
CREATE OR REPLACE FUNCTION "TimeSheetEntry_AbsenceCount"("criChildID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL) RETURNS TABLE ("Total" integer)
LANGUAGE sql STABLE AS $$
    SELECT count(DISTINCT g::date)::integer FROM "tblChildAbsence" x,
        generate_series(greatest(x."AbsenceStartDate", "criStartDate"), least(x."AbsenceStopDate", "criStopDate"), interval '1 day') g
    WHERE x."ChildID" = "criChildID"
$$;

-- A payment the child's program groups do not allow yet: 1 for a future month, 2 for the present one.
CREATE OR REPLACE FUNCTION "PPEntry_ValidateCalculationDates"("criDivisionID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL) RETURNS TABLE ("ChildID" integer, "TSEPreventDate" integer)
LANGUAGE sql STABLE AS $$
    SELECT "criChildID", max(CASE WHEN g."TSEPreventFutureMonth" AND "criStopDate" >= date_trunc('month', localtimestamp) + interval '1 month' THEN 1
                                  WHEN g."TSEPreventPresentMonth" AND "criStopDate" >= date_trunc('month', localtimestamp) THEN 2 END)
    FROM "tlnkChildProgram" cp JOIN "tblProgram" p ON p."ProgramID" = cp."ProgramID" JOIN "tlkpProgramGroup" g ON g."ProgramGroupID" = p."ProgramGroupID"
    WHERE cp."ChildID" = "criChildID" AND (coalesce("criProgramID", 0) = 0 OR cp."ProgramID" = "criProgramID")
    HAVING max(CASE WHEN g."TSEPreventFutureMonth" AND "criStopDate" >= date_trunc('month', localtimestamp) + interval '1 month' THEN 1
                    WHEN g."TSEPreventPresentMonth" AND "criStopDate" >= date_trunc('month', localtimestamp) THEN 2 END) IS NOT NULL
$$;

-- 1 when the month before the dates is paid (queued or vouchered) for the child at the provider, or was not scheduled.
CREATE OR REPLACE FUNCTION "sfrmTimeSheetEntry_ValidateSubmissionOfPriorMonthPayment"("criChildID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criUserID" integer DEFAULT NULL) RETURNS TABLE ("Result" integer)
LANGUAGE sql STABLE AS $$
    WITH m AS (SELECT date_trunc('month', "criStartDate") - interval '1 month' AS d1, date_trunc('month', "criStartDate") - interval '1 day' AS d2)
    SELECT CASE WHEN "ppDuplicates"("criChildID", "criProviderID", 0, m.d1, m.d2, false) > 0
                  OR NOT EXISTS (SELECT 1 FROM "tblSchedule" s WHERE s."ChildID" = "criChildID" AND s."ProviderID" = "criProviderID"
                                 AND s."StartDate" <= m.d2 AND coalesce(s."StopDate", m.d1) >= m.d1) THEN 1 ELSE 0 END
    FROM m
$$;

-- The child's needs that raise the RMR over the dates (tlnkChildSpecialNeed): special needs code 04 is exceptional
-- needs, 05 severely handicapped, any other special needs.
CREATE OR REPLACE FUNCTION "sfrmTimeSheetEntry_Child"("criChildID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL) RETURNS TABLE ("SpecialNeeds" boolean, "ExceptionalNeeds" boolean, "SeverelyHandicapped" boolean)
LANGUAGE sql STABLE AS $$
    SELECT coalesce(bool_or(coalesce(n."SpecialNeedCode", '') NOT IN ('04', '05')), false), coalesce(bool_or(n."SpecialNeedCode" = '04'), false),
           coalesce(bool_or(n."SpecialNeedCode" = '05'), false)
    FROM "tlnkChildSpecialNeed" c JOIN "tlkpSpecialNeed" n ON n."SpecialNeedID" = c."SpecialNeedID"
    WHERE c."ChildID" = "criChildID" AND coalesce(c."StartDate", "criStopDate") <= "criStopDate" AND coalesce(c."StopDate", "criStartDate") >= "criStartDate"
$$;

-- The share of evening and weekend hours in the child's schedules at the provider over the dates, in percent.
CREATE OR REPLACE FUNCTION "sfrmTimeSheetEntry_TotalEveningWeekend"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL) RETURNS TABLE ("EveningWeekendPercent" numeric)
LANGUAGE sql STABLE AS $$
    SELECT coalesce(round(100 * sum(coalesce(d."WeeklyHours", d."Hours", 0)) FILTER (WHERE d."Evening" OR d."Weekend")
                          / nullif(sum(coalesce(d."WeeklyHours", d."Hours", 0)), 0), 2), 0)
    FROM "tblSchedule" s JOIN "tblScheduleDetail" d ON d."ScheduleID" = s."ScheduleID"
    WHERE s."ChildID" = "criChildID" AND s."ProviderID" = "criProviderID"
      AND coalesce(s."StartDate", "criStopDate") <= "criStopDate" AND coalesce(s."StopDate", "criStartDate") >= "criStartDate"
$$;

-- Payments calculated above the monthly RMR are marked, and a line takes the excess off.
CREATE OR REPLACE FUNCTION "sfrmTimeSheetEntry_InsertMonthlyRMR"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criMonthlyRMR" numeric DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH r AS (SELECT t.* FROM "tblTimeSheetResult" t WHERE t."ChildID" = "criChildID" AND t."ProviderID" = "criProviderID"
                   AND t."StartDate" <= "criStopDate" AND t."StopDate" >= "criStartDate" AND NOT t."InExcessOfMonthlyRMR"),
    excess AS (SELECT r."UserID", sum(r."Total") - "criMonthlyRMR" AS amount, min(r."ResultID") AS first FROM r GROUP BY r."UserID"
               HAVING sum(r."Total") > "criMonthlyRMR"),
    u AS (UPDATE "tblTimeSheetResult" t SET "InExcessOfMonthlyRMR" = true FROM excess e
          WHERE t."ResultID" IN (SELECT r."ResultID" FROM r WHERE r."UserID" = e."UserID") RETURNING 1)
    INSERT INTO "tblTimeSheetResult" ("UserID", "FamilyID", "ChildID", "ProgramID", "ScheduleID", "ScheduleDetailID", "ProviderID", "StartDate",
        "StopDate", "Evening", "Weekend", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total", "InExcessOfMonthlyRMR",
        "Breakfast", "Lunch", "Snack", "Dinner", "RMRCapped", "Notes")
    SELECT t."UserID", t."FamilyID", t."ChildID", t."ProgramID", t."ScheduleID", t."ScheduleDetailID", t."ProviderID", "criStartDate", "criStopDate",
           false, false, t."PaymentTypeID", t."RateTypeID", t."CareTimeID", -e.amount, 1, -e.amount, true, false, false, false, false, true,
           'In excess of the monthly RMR ' || to_char("criMonthlyRMR", 'FM999999990.00')
    FROM excess e JOIN "tblTimeSheetResult" t ON t."ResultID" = e.first
    WHERE (SELECT count(*) FROM u) >= 0
    RETURNING 1
$$;

-- One day's attendance being edited (one detail of it, or all when criAttendanceDetailID is 0), as the listing gives it.
CREATE OR REPLACE FUNCTION "AttendanceHistoryDetail_TimeSheetEntry_Find"("criAttendanceID" integer DEFAULT NULL, "criAttendanceDetailID" integer DEFAULT NULL)
RETURNS SETOF "ppAttendanceItem" LANGUAGE sql STABLE AS $$
    SELECT t.* FROM "tblAttendanceHistory" a, "TimeSheetEntry_subAttendance"(a."ChildID", a."ProviderID", a."AttendanceDate", a."AttendanceDate") t
    WHERE a."AttendanceHistoryID" = "criAttendanceID" AND t."AttendanceID" = "criAttendanceID"
      AND (coalesce("criAttendanceDetailID", 0) = 0 OR t."AttendanceHistoryDetailID" = "criAttendanceDetailID")
$$;

-- A time in and out for a day being edited; the day is recorded when it has no attendance yet. The new detail's ID.
CREATE OR REPLACE FUNCTION "AttendanceHistoryDetail_TimeSheetEntry_Insert"("criAttendanceHistoryDetailID" integer DEFAULT NULL,
    "criAttendanceDate" timestamp DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criTimeIn" timestamp DEFAULT NULL,
    "criTimeOut" timestamp DEFAULT NULL, "criHours" numeric DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criClassroomID" integer DEFAULT NULL,
    "criScheduleDetailID" integer DEFAULT NULL, "criRateTypeID" integer DEFAULT NULL, "criFullTimeRate" numeric DEFAULT NULL,
    "criPartTimeRate" numeric DEFAULT NULL, "criPay" boolean DEFAULT NULL) RETURNS TABLE ("ID" integer)
LANGUAGE plpgsql AS $$
DECLARE
    att integer;
BEGIN
    SELECT a."AttendanceHistoryID" INTO att FROM "tblAttendanceHistory" a
    WHERE a."ChildID" = "criChildID" AND a."ProviderID" = "criProviderID" AND a."AttendanceDate"::date = "criAttendanceDate"::date LIMIT 1;
    IF att IS NULL THEN
        INSERT INTO "tblAttendanceHistory" ("ChildID", "ProviderID", "ClassroomID", "AttendanceDate", "Breakfast", "Lunch", "Snack", "Dinner")
        VALUES ("criChildID", "criProviderID", nullif("criClassroomID", 0), "criAttendanceDate"::date, false, false, false, false)
        RETURNING "AttendanceHistoryID" INTO att;
    END IF;
    RETURN QUERY INSERT INTO "tmpAttendanceHistoryDetail" ("AttendanceHistoryID", "TimeIn", "TimeOut", "Hours", "ProgramID", "ClassroomID",
        "ScheduleDetailID", "RateTypeID", "FullTimeRate", "PartTimeRate", "Pay")
    VALUES (att, "criTimeIn", "criTimeOut", coalesce("criHours", extract(epoch FROM "criTimeOut" - "criTimeIn") / 3600), nullif("criProgramID", 0),
            nullif("criClassroomID", 0), nullif("criScheduleDetailID", 0), nullif("criRateTypeID", 0), "criFullTimeRate", "criPartTimeRate", coalesce("criPay", true))
    RETURNING "AttendanceHistoryDetailID";
END
$$;

CREATE OR REPLACE FUNCTION "AttendanceHistoryDetail_TimeSheetEntry_Update"("criAttendanceHistoryDetailID" integer DEFAULT NULL,
    "criAttendanceDate" timestamp DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criTimeIn" timestamp DEFAULT NULL,
    "criTimeOut" timestamp DEFAULT NULL, "criHours" numeric DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criClassroomID" integer DEFAULT NULL,
    "criScheduleDetailID" integer DEFAULT NULL, "criRateTypeID" integer DEFAULT NULL, "criFullTimeRate" numeric DEFAULT NULL,
    "criPartTimeRate" numeric DEFAULT NULL, "criPay" boolean DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH u AS (UPDATE "tmpAttendanceHistoryDetail" SET "TimeIn" = "criTimeIn", "TimeOut" = "criTimeOut",
                   "Hours" = coalesce("criHours", extract(epoch FROM "criTimeOut" - "criTimeIn") / 3600), "ProgramID" = nullif("criProgramID", 0),
                   "ClassroomID" = nullif("criClassroomID", 0), "ScheduleDetailID" = nullif("criScheduleDetailID", 0), "RateTypeID" = nullif("criRateTypeID", 0),
                   "FullTimeRate" = "criFullTimeRate", "PartTimeRate" = "criPartTimeRate", "Pay" = coalesce("criPay", "Pay")
               WHERE "AttendanceHistoryDetailID" = "criAttendanceHistoryDetailID" RETURNING 1)
    SELECT count(*)::integer FROM u
$$;

CREATE OR REPLACE FUNCTION "AttendanceHistoryDetail_Delete"("criAttendanceHistoryDetailID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH d AS (DELETE FROM "tmpAttendanceHistoryDetail" WHERE "AttendanceHistoryDetailID" = "criAttendanceHistoryDetailID" RETURNING 1)
    SELECT count(*)::integer FROM d
$$;

CREATE OR REPLACE FUNCTION "AttendanceHistoryDetail_TimeSheetEntry_UpdateRates"("criAttendanceHistoryID" integer DEFAULT NULL,
    "criRateTypeID" integer DEFAULT NULL, "criFullTimeRate" numeric DEFAULT NULL, "criPartTimeRate" numeric DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH u AS (UPDATE "tmpAttendanceHistoryDetail" SET "RateTypeID" = "criRateTypeID", "FullTimeRate" = "criFullTimeRate", "PartTimeRate" = "criPartTimeRate"
               WHERE "AttendanceHistoryID" = "criAttendanceHistoryID" RETURNING 1)
    SELECT count(*)::integer FROM u
$$;

-- The rate of the care time (1 full time, else part time) for the day, or (criUpdateAll) every day of the dates.
CREATE OR REPLACE FUNCTION "sAttendanceHistoryDetail_TimeSheetEntry_UpdateRates_Bulk"("criAttendanceHistoryID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "cristopdate" timestamp DEFAULT NULL,
    "criRateTypeID" integer DEFAULT NULL, "criCareTimeID" integer DEFAULT NULL, "criRates" numeric DEFAULT NULL, "criUpdateAll" integer DEFAULT NULL)
RETURNS integer LANGUAGE sql AS $$
    WITH u AS (UPDATE "tmpAttendanceHistoryDetail" t SET "RateTypeID" = "criRateTypeID",
                   "FullTimeRate" = CASE WHEN "criCareTimeID" = 1 THEN "criRates" ELSE t."FullTimeRate" END,
                   "PartTimeRate" = CASE WHEN "criCareTimeID" = 1 THEN t."PartTimeRate" ELSE "criRates" END
               FROM "tblAttendanceHistory" a WHERE a."AttendanceHistoryID" = t."AttendanceHistoryID"
                 AND CASE WHEN coalesce("criUpdateAll", 0) = 1
                          THEN a."ChildID" = "criChildID" AND a."ProviderID" = "criProviderID" AND a."AttendanceDate" BETWEEN "criStartDate" AND "cristopdate"
                          ELSE a."AttendanceHistoryID" = "criAttendanceHistoryID" END RETURNING 1)
    SELECT count(*)::integer FROM u
$$;

-- The child's absence on the day: recorded with its type, or (type 0) taken away.
CREATE OR REPLACE FUNCTION "AttendanceHistoryDetail_TimeSheetEntry_UpdateAbsences"("criChildID" integer DEFAULT NULL,
    "criAbsenceDate" timestamp DEFAULT NULL, "criAbsenceTypeID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH d AS (DELETE FROM "tblChildAbsence" WHERE "ChildID" = "criChildID" AND "AbsenceStartDate"::date = "criAbsenceDate"::date
                   AND "AbsenceStopDate"::date = "criAbsenceDate"::date RETURNING 1),
    i AS (INSERT INTO "tblChildAbsence" ("AbsenceTypeID", "ChildID", "AbsenceStartDate", "AbsenceStopDate", "EntryDate")
          SELECT "criAbsenceTypeID", "criChildID", "criAbsenceDate"::date, "criAbsenceDate"::date, localtimestamp
          WHERE coalesce("criAbsenceTypeID", 0) > 0 AND (SELECT count(*) FROM d) >= 0 RETURNING 1)
    SELECT count(*)::integer FROM i
$$;

-- The schedule's other rates (tblOtherRateType).
CREATE OR REPLACE FUNCTION "ppOtherRates"(scheds integer[])
RETURNS TABLE ("Code" integer, "RateType" text, "CareTime" text, "PaymentType" text, "description" text, "Rate" numeric, "RateTypeID" integer,
    "CareTimeID" integer, "PaymentTypeID" integer)
LANGUAGE sql STABLE AS $$
    SELECT o."OtherRateTypeID", rt."RateType", ct."CareTime", pt."PaymentType", o."Description", o."Rate", o."RateTypeID", o."CareTimeID", o."PaymentTypeID"
    FROM "tblOtherRateType" o LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = o."RateTypeID" LEFT JOIN "tlkpCareTime" ct ON ct."CareTimeID" = o."CareTimeID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = o."PaymentTypeID"
    WHERE o."ScheduleID" = ANY (scheds) ORDER BY o."OtherRateTypeID"
$$;

CREATE OR REPLACE FUNCTION "GetScheduleOtherRates"("criScheduleID" integer DEFAULT NULL, "criScheduleDetailID" integer DEFAULT NULL,
    "criCareTimeCode" text DEFAULT NULL, "criPaymentTypeID" integer DEFAULT NULL, "criAction" integer DEFAULT NULL)
RETURNS TABLE ("Code" integer, "RateType" text, "CareTime" text, "PaymentType" text, "description" text, "Rate" numeric, "RateTypeID" integer,
    "CareTimeID" integer, "PaymentTypeID" integer)
LANGUAGE sql STABLE AS $$
    SELECT * FROM "ppOtherRates"(ARRAY["criScheduleID"])
$$;

-- The other rates of the child's schedules at the provider over the dates.
CREATE OR REPLACE FUNCTION "GetAllActiveOtherRates"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("Code" integer, "RateType" text, "CareTime" text, "PaymentType" text, "description" text, "Rate" numeric, "RateTypeID" integer,
    "CareTimeID" integer, "PaymentTypeID" integer)
LANGUAGE sql STABLE AS $$
    SELECT * FROM "ppOtherRates"(ARRAY(SELECT s."ScheduleID" FROM "tblSchedule" s WHERE s."ChildID" = "criChildID" AND s."ProviderID" = "criProviderID"
        AND coalesce(s."StartDate", "criStopDate") <= "criStopDate" AND coalesce(s."StopDate", "criStartDate") >= "criStartDate"))
$$;

-- A waived delinquent fee for the child at the provider over the dates (tblProviderPaymentWaivedDelinquentFee): the
-- family fee the calculated payments take off, with their rate type and care time.
CREATE OR REPLACE FUNCTION "sfrmTimeSheetEntry_CreateFeeOffset"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criPaymentTypeID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH i AS (INSERT INTO "tblProviderPaymentWaivedDelinquentFee" ("ChildID", "ProviderID", "StartDate", "StopDate", "CareTimeID", "RateTypeID", "Amount",
                   "WaivedDelinquentFee")
               SELECT "criChildID", "criProviderID", "criStartDate", "criStopDate", min(r."CareTimeID"), min(r."RateTypeID"),
                      coalesce(sum(greatest(r."Rate" * coalesce(r."Units", 0) - r."Total", 0)), 0), 1
               FROM "tblTimeSheetResult" r WHERE r."ChildID" = "criChildID" AND r."ProviderID" = "criProviderID"
                 AND r."StartDate" <= "criStopDate" AND r."StopDate" >= "criStartDate" AND NOT r."InExcessOfMonthlyRMR"
               RETURNING 1)
    SELECT count(*)::integer FROM i
$$;

-- An attendance sheet (tblTimeSheet) to pay from: 0 when it can be, 1 when there is none, 2 when its dates are paid.
CREATE OR REPLACE FUNCTION "TimeSheetEntry_ValidateTimeSheetID"("criTimeSheetID" integer DEFAULT NULL) RETURNS TABLE ("Result" integer)
LANGUAGE sql STABLE AS $$
    SELECT coalesce((SELECT CASE WHEN "ppDuplicates"(t."ChildID", t."ProviderID", 0, t."StartDate", t."StopDate", false) > 0 THEN 2 ELSE 0 END
                     FROM "tblTimeSheet" t WHERE t."TimeSheetID" = "criTimeSheetID"), 1)
$$;

-- Each week's hours of the attendance being edited: those in evenings (ending after 6 pm) or at weekends, all of them,
-- and the first's share (a fraction, as TotalWeeklyHours reads them).
CREATE OR REPLACE FUNCTION "TimeSheetEntry_subAttendance_TotalEveningWeekend"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("WeekNum" integer, "EveningWeekendHours" numeric, "RegHours" numeric, "EveningWeekendPercent" numeric)
LANGUAGE sql STABLE AS $$
    SELECT w."Week", coalesce(sum(h) FILTER (WHERE ew), 0), coalesce(sum(h), 0),
           coalesce(round(coalesce(sum(h) FILTER (WHERE ew), 0) / nullif(sum(h), 0), 4), 0)
    FROM (SELECT a."Week", coalesce(a."Hours", 0) AS h,
                 extract(isodow FROM a."AttendanceDate") > 5 OR coalesce(a."TimeOut"::time > '18:00', false) AS ew
          FROM "TimeSheetEntry_subAttendance"("criChildID", "criProviderID", "criStartDate", "criStopDate") a) w
    GROUP BY w."Week" ORDER BY w."Week"
$$;

-- The child's division for a waived delinquent fee: 1 when the user may act on it.
CREATE OR REPLACE FUNCTION "sfrmTimeSheetWaivedDelinquentFee_ValidateDivision"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criProviderAPID" text DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criDivisionID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criControlNumber" text DEFAULT NULL,
    "criScheduleOrPayment" text DEFAULT NULL, "criUserID" integer DEFAULT NULL) RETURNS TABLE ("Result" integer)
LANGUAGE sql STABLE AS $$
    SELECT "sfrmTimeSheetEntry_ValidateDivision"("criChildID", "criProviderID", "criProviderAPID", "criProgramID", "criDivisionID",
        "criStartDate", "criStopDate", "criControlNumber", "criScheduleOrPayment", "criUserID")
$$;

-- Best interest absence days (absence type code BI) of the child in the fiscal year (from July) of a date, leaving out
-- one absence and one day.
CREATE OR REPLACE FUNCTION "ppBestInterestDays"(child integer, asof timestamp, skipabsence integer, skipday timestamp) RETURNS integer
LANGUAGE sql STABLE AS $$
    WITH fy AS (SELECT (date_trunc('year', asof - interval '6 months') + interval '6 months')::date AS d1)
    SELECT count(DISTINCT g::date)::integer FROM fy, "tblChildAbsence" x JOIN "tlkpAbsenceType" t ON t."AbsenceTypeID" = x."AbsenceTypeID",
        generate_series(greatest(x."AbsenceStartDate", fy.d1), least(x."AbsenceStopDate", fy.d1 + interval '1 year - 1 day'), interval '1 day') g
    WHERE x."ChildID" = child AND trim(t."AbsenceTypeCode") = 'BI' AND x."ChildAbsenceID" IS DISTINCT FROM skipabsence
      AND g::date IS DISTINCT FROM skipday::date
$$;

-- With the absence being entered for the day: the child's best interest days in its fiscal year.
CREATE OR REPLACE FUNCTION "AttendanceEntry_ValidateBestInterest"("criChildID" integer DEFAULT NULL, "criAbsenceDate" timestamp DEFAULT NULL,
    "criAbsenceTypeID" integer DEFAULT NULL, "criView" integer DEFAULT NULL) RETURNS TABLE ("Days" integer)
LANGUAGE sql STABLE AS $$
    SELECT "ppBestInterestDays"("criChildID", "criAbsenceDate", NULL, "criAbsenceDate") + 1
$$;

-- The share of the schedule's hours of the payment type in evenings or at weekends (percent) for the RMR multiplier.
CREATE OR REPLACE FUNCTION "ValidateRMR_EveningWeekendPercentage"("criScheduleID" integer DEFAULT NULL, "criPaymentTypeID" integer DEFAULT NULL,
    "criEffectiveDate" timestamp DEFAULT NULL) RETURNS TABLE ("Percent" numeric)
LANGUAGE sql STABLE AS $$
    SELECT * FROM "TimeSheetEdit_CalculateEveningWeekendPercent"("criScheduleID", "criPaymentTypeID")
$$;

CREATE OR REPLACE FUNCTION "sfrmTimeSheetEntry_ClearResults"("criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH d AS (DELETE FROM "tblTimeSheetResult" WHERE "UserID" = "criUserID" RETURNING 1) SELECT count(*)::integer FROM d
$$;

-- The days of the period the payment could not cover, as ProviderPaymentEntryRepository.ValidateTimeSheetDates lists
-- them: the schedule starting after the start date or stopping before the stop date, and the provider's held payments.
CREATE OR REPLACE FUNCTION "ProviderPaymentEntry_DatesValidation"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("DateCategory" text, "DateField" text, "StartDate" timestamp, "StopDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT 'Start', 'Schedule start date', s."StartDate", s."StopDate" FROM "tblSchedule" s
    WHERE s."ChildID" = "criChildID" AND s."ProviderID" = "criProviderID" AND s."StartDate" > "criStartDate" AND s."StartDate" <= "criStopDate"
    UNION ALL
    SELECT 'Stop', 'Schedule stop date', s."StartDate", s."StopDate" FROM "tblSchedule" s
    WHERE s."ChildID" = "criChildID" AND s."ProviderID" = "criProviderID" AND s."StopDate" < "criStopDate" AND s."StopDate" >= "criStartDate"
    UNION ALL
    SELECT 'Other', 'Provider hold payments', NULL::timestamp, NULL::timestamp FROM "tblProvider" p
    WHERE p."ProviderID" = "criProviderID" AND p."HoldPayments"
$$;

------------------------------------------------------------------------------------------------------------------
-- Fixed payment entry (FixedPaymentEntryRepository)
------------------------------------------------------------------------------------------------------------------

CREATE OR REPLACE FUNCTION "sfrmFixedPaymentEntry_ValidateDivision"("criChildID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criScheduleOrPayment" text DEFAULT NULL,
    "criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT "ppChildDivision"("criUserID", "criChildID")
$$;

-- The child's fixed payments (tblFixedPayment) at the provider within the dates: a one-time payment (Recurrence 0)
-- once when it starts within them, a recurring one once for each month of the dates it covers.
CREATE OR REPLACE FUNCTION "spCalc_FixedPayments"("criUserID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDebug" integer DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    n integer;
BEGIN
    DELETE FROM "tblFixedPaymentResult" WHERE "UserID" = "criUserID";
    WITH fp AS (
        SELECT f.*, c."FamilyID",
               coalesce(f."ProgramID", (SELECT cp."ProgramID" FROM "tlnkChildProgram" cp WHERE cp."ChildID" = f."ChildID"
                                        ORDER BY cp."StartDate" DESC NULLS LAST LIMIT 1)) AS prog,
               CASE WHEN f."Recurrence" = 0 THEN CASE WHEN f."StartDate" BETWEEN "criStartDate" AND "criStopDate" THEN 1 ELSE 0 END
                    ELSE (SELECT count(*) FROM generate_series(date_trunc('month', "criStartDate"), "criStopDate", interval '1 month') m
                          WHERE f."StartDate" <= m + interval '1 month - 1 day' AND coalesce(f."StopDate", m) >= m) END AS times
        FROM "tblFixedPayment" f JOIN "tblChild" c ON c."ChildID" = f."ChildID"
        WHERE (coalesce("criProviderID", 0) = 0 OR f."ProviderID" = "criProviderID")
          AND (coalesce("criChildID", 0) = 0 OR f."ChildID" = "criChildID")
          AND f."StartDate" <= "criStopDate" AND coalesce(f."StopDate", "criStopDate") >= "criStartDate"),
    ins AS (
        INSERT INTO "tblFixedPaymentResult" ("UserID", "FamilyID", "ChildID", "ProgramID", "ProviderID", "StartDate", "StopDate",
            "PaymentTypeID", "RateTypeID", "Rate", "Units", "Total", "Recurrence")
        SELECT "criUserID", fp."FamilyID", fp."ChildID", fp.prog, fp."ProviderID", greatest(fp."StartDate", "criStartDate"),
               least(coalesce(fp."StopDate", "criStopDate"), "criStopDate"),
               coalesce(fp."PaymentTypeID", (SELECT min(t."PaymentTypeID") FROM "tlkpPaymentType" t)), 4, fp."Amount", fp.times,
               round(fp."Amount" * fp.times, 2), fp."Recurrence"
        FROM fp WHERE fp.times > 0 AND fp.prog IS NOT NULL
        RETURNING 1)
    SELECT count(*) INTO n FROM ins;
    RETURN n;
END
$$;

CREATE OR REPLACE FUNCTION "sfrmFixedPaymentEntry_DuplicatePayment"("criProviderID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criDivisionID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN "ppDuplicates"("criChildID", "criProviderID", "criProgramID", "criStartDate", "criStopDate", true) > 0 THEN 1 ELSE 0 END
$$;

-- The user's calculated fixed payments go to the queue (with no schedule: that marks a fixed payment there).
CREATE OR REPLACE FUNCTION "spSubmit_FixedPayments"("criControlNumber" text DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criUserID" integer DEFAULT NULL, "criDebug" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH r AS (
        DELETE FROM "tblFixedPaymentResult" t WHERE t."UserID" = "criUserID"
            AND (coalesce("criChildID", 0) = 0 OR t."ChildID" = "criChildID")
            AND (coalesce("criProviderID", 0) = 0 OR t."ProviderID" = "criProviderID")
        RETURNING t.*),
    ins AS (
        INSERT INTO "tblProviderPaymentQueue" ("QueueSubmissionDate", "ControlNumber", "UserID", "FamilyID", "ChildID", "ProgramID",
            "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total",
            "InExcessOfMonthlyRMR", "OnHold", "PayFamily", "Breakfast", "Lunch", "Snack", "Dinner")
        SELECT localtimestamp, "criControlNumber", r."UserID", r."FamilyID", r."ChildID", r."ProgramID", r."ProviderID", r."StartDate",
               r."StopDate", r."PaymentTypeID", r."RateTypeID", (SELECT min(c."CareTimeID") FROM "tlkpCareTime" c), r."Rate", r."Units",
               r."Total", false, false, false, false, false, false, false
        FROM r RETURNING 1)
    SELECT count(*)::integer FROM ins
$$;

CREATE OR REPLACE FUNCTION "sfrmFixedPaymentEntry_ClearResults"("criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH d AS (DELETE FROM "tblFixedPaymentResult" WHERE "UserID" = "criUserID" RETURNING 1) SELECT count(*)::integer FROM d
$$;

CREATE OR REPLACE FUNCTION "sfrmFixedPaymentEntry_ClearPayments"("criProviderID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH d AS (DELETE FROM "tblFixedPaymentResult" t WHERE (coalesce("criProviderID", 0) = 0 OR t."ProviderID" = "criProviderID")
                   AND (coalesce("criChildID", 0) = 0 OR t."ChildID" = "criChildID")
                   AND t."StartDate" <= "criStopDate" AND t."StopDate" >= "criStartDate" RETURNING 1)
    SELECT count(*)::integer FROM d
$$;

------------------------------------------------------------------------------------------------------------------
-- The payment queue (ProviderPaymentQueueRepository)
------------------------------------------------------------------------------------------------------------------

-- The queue rows the criteria select. 0 or empty leaves a criterion out; criPayFamily, criFixedPayments and criOnHold
-- take 2 for all, 1 for those that pay the family / are fixed payments (no schedule) / are held, 0 for the others;
-- criMethodOfPayment 1 providers paid by check, 2 by direct deposit.
CREATE OR REPLACE FUNCTION "ppQueue"(div integer, cnfrom text, cnto text, svcfrom timestamp, svcto timestamp, subfrom timestamp,
    subto timestamp, prog integer, proggroup integer, prov integer, apid text, provtype integer, meth integer, child integer,
    fam integer, spec integer, usr integer, payfam integer, fixed integer, hold integer)
RETURNS SETOF "tblProviderPaymentQueue" LANGUAGE sql STABLE AS $$
    SELECT q.* FROM "tblProviderPaymentQueue" q
    JOIN "tblFamily" f ON f."FamilyID" = q."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = q."ProviderID"
    WHERE (coalesce(div, 0) = 0 OR f."DivisionID" = div)
      AND (nullif(cnfrom, '') IS NULL OR q."ControlNumber" >= cnfrom) AND (nullif(cnto, '') IS NULL OR q."ControlNumber" <= cnto)
      AND (svcfrom IS NULL OR q."StopDate" >= svcfrom) AND (svcto IS NULL OR q."StartDate" <= svcto)
      AND (subfrom IS NULL OR q."QueueSubmissionDate" >= subfrom::date) AND (subto IS NULL OR q."QueueSubmissionDate" < subto::date + 1)
      AND (coalesce(prog, 0) = 0 OR q."ProgramID" = prog)
      AND (coalesce(proggroup, 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkProgramGroupProgram" g WHERE g."ProgramGroupID" = proggroup AND g."ProgramID" = q."ProgramID"))
      AND (coalesce(prov, 0) = 0 OR q."ProviderID" = prov) AND (nullif(apid, '') IS NULL OR p."ProviderAPID" = apid)
      AND (coalesce(provtype, 0) = 0 OR p."ProviderTypeID" = provtype)
      AND (coalesce(meth, 0) = 0 OR (meth = 2) = coalesce(p."DirectDeposit", false))
      AND (coalesce(child, 0) = 0 OR q."ChildID" = child) AND (coalesce(fam, 0) = 0 OR q."FamilyID" = fam)
      AND (coalesce(spec, 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" s WHERE s."FamilyID" = q."FamilyID" AND s."SpecialistID" = spec))
      AND (coalesce(usr, 0) = 0 OR q."UserID" = usr)
      AND (coalesce(payfam, 2) = 2 OR q."PayFamily" = (payfam = 1))
      AND (coalesce(fixed, 2) = 2 OR (q."ScheduleID" IS NULL) = (fixed = 1))
      AND (coalesce(hold, 2) = 2 OR q."OnHold" = (hold = 1))
$$;

-- One page of the queue (all of it when criRecordsPerPage is 0), with the totals of all the rows selected.
CREATE OR REPLACE FUNCTION "ProviderPaymentQueueSummary"("criDivisionID" integer DEFAULT NULL, "criControlNumberFrom" text DEFAULT NULL,
    "criControlNumberTo" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "criDateSubmittedFrom" timestamp DEFAULT NULL, "criDateSubmittedTo" timestamp DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criProgramGroupID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criMethodOfPayment" integer DEFAULT NULL, "criProviderTypeID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criFamilyID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL, "criOnHold" integer DEFAULT NULL,
    "criSortBy" integer DEFAULT NULL, "criVoucherDate" timestamp DEFAULT NULL, "criPageNumber" integer DEFAULT NULL,
    "criRecordsPerPage" integer DEFAULT NULL, "criDebug" boolean DEFAULT NULL)
RETURNS TABLE ("RecordNumbers" integer, "NumberOfRows" integer, "GrandTotal" numeric, "QueueID" integer, "DivisionID" integer,
    "ProviderID" integer, "ChildID" integer, "StartDate" timestamp, "StopDate" timestamp, "ProgramID" integer, "UserID" integer,
    "Total" numeric, "OnHold" boolean, "Field1" text, "Filler1" text, "Field2" text, "Filler2" text, "Field3" text, "Filler3" text,
    "Field4" text, "Filler4" text, "Field5" text, "Filler5" text, "Field6" text, "Filler6" text, "Field7" text, "Filler7" text,
    "mmyy" text, "Balance" text, "OnHoldDisplay" text, "TotalOnHold" numeric, "TotalBalance" numeric, "strQueueID" text, "notes" text)
LANGUAGE sql STABLE AS $$
    WITH q AS (
        SELECT q.*, f."DivisionID" AS div, coalesce(p."PayeeName", p."ProviderName") AS provname,
               c."LastName" || ', ' || c."FirstName" AS childname, pr."ProgramName", t."PaymentType", u."Logon",
               row_number() OVER (ORDER BY CASE coalesce("criSortBy", 0) WHEN 1 THEN coalesce(p."PayeeName", p."ProviderName")
                                                   WHEN 2 THEN c."LastName" || ', ' || c."FirstName" WHEN 4 THEN q."ControlNumber" END,
                                          CASE WHEN "criSortBy" = 3 THEN q."StartDate" END, q."QueueID")::integer AS rn,
               count(*) OVER ()::integer AS cnt, sum(q."Total") OVER () AS gt,
               coalesce(sum(q."Total") FILTER (WHERE q."OnHold") OVER (), 0) AS held
        FROM "ppQueue"("criDivisionID", "criControlNumberFrom", "criControlNumberTo", "criServiceDateFrom", "criServiceDateTo",
                       "criDateSubmittedFrom", "criDateSubmittedTo", "criProgramID", "criProgramGroupID", "criProviderID", "criProviderAPID",
                       "criProviderTypeID", "criMethodOfPayment", "criChildID", "criFamilyID", "criSpecialistID", "criUserID",
                       "criPayFamily", "criFixedPayments", "criOnHold") q
        JOIN "tblFamily" f ON f."FamilyID" = q."FamilyID"
        JOIN "tblProvider" p ON p."ProviderID" = q."ProviderID"
        JOIN "tblChild" c ON c."ChildID" = q."ChildID"
        LEFT JOIN "tblProgram" pr ON pr."ProgramID" = q."ProgramID"
        LEFT JOIN "tlkpPaymentType" t ON t."PaymentTypeID" = q."PaymentTypeID"
        LEFT JOIN "tlkpUser" u ON u."UserID" = q."UserID")
    SELECT rn, cnt, gt, "QueueID", div, "ProviderID", "ChildID", "StartDate", "StopDate", "ProgramID", "UserID", "Total", "OnHold",
           provname, '', childname, '', "ProgramName", '', to_char("StartDate", 'MM/DD/YYYY') || ' - ' || to_char("StopDate", 'MM/DD/YYYY'), '',
           "ControlNumber", '', "PaymentType", '', "Logon", '', to_char("StartDate", 'MM/YY'),
           to_char(CASE WHEN "OnHold" THEN 0 ELSE "Total" END, 'FM999999990.00'), CASE WHEN "OnHold" THEN 'Yes' ELSE 'No' END,
           held, gt - held, "QueueID"::text, "Notes"
    FROM q
    WHERE coalesce("criRecordsPerPage", 0) <= 0
       OR rn BETWEEN (greatest(coalesce("criPageNumber", 1), 1) - 1) * "criRecordsPerPage" + 1 AND greatest(coalesce("criPageNumber", 1), 1) * "criRecordsPerPage"
    ORDER BY rn
$$;

-- Selected queue rows: "criSelectedItems" holds their QueueIDs, separated by commas.
CREATE OR REPLACE FUNCTION "ppQueueIDs"(items text) RETURNS SETOF integer
LANGUAGE sql IMMUTABLE AS $$
    SELECT x::integer FROM unnest(string_to_array(regexp_replace(coalesce(items, ''), '[^0-9,]', '', 'g'), ',')) x WHERE x <> ''
$$;

CREATE OR REPLACE FUNCTION "sfrmProviderPaymentQueue_DivisionListSelected"("criSelectedItems" text DEFAULT NULL)
RETURNS TABLE ("DivisionID" integer) LANGUAGE sql STABLE AS $$
    SELECT DISTINCT f."DivisionID" FROM "tblProviderPaymentQueue" q JOIN "tblFamily" f ON f."FamilyID" = q."FamilyID"
    WHERE q."QueueID" IN (SELECT "ppQueueIDs"("criSelectedItems"))
$$;

CREATE OR REPLACE FUNCTION "sfrmProviderPaymentQueue_DivisionList"("criDivisionID" integer DEFAULT NULL, "criControlNumberFrom" text DEFAULT NULL,
    "criControlNumberTo" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "criDateSubmittedFrom" timestamp DEFAULT NULL, "criDateSubmittedTo" timestamp DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL, "criProviderTypeID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criUserID" integer DEFAULT NULL, "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL,
    "criOnHold" integer DEFAULT NULL, "criSortBy" integer DEFAULT NULL, "criVoucherDate" timestamp DEFAULT NULL)
RETURNS TABLE ("DivisionID" integer) LANGUAGE sql STABLE AS $$
    SELECT DISTINCT f."DivisionID" FROM "ppQueue"("criDivisionID", "criControlNumberFrom", "criControlNumberTo", "criServiceDateFrom",
        "criServiceDateTo", "criDateSubmittedFrom", "criDateSubmittedTo", "criProgramID", 0, "criProviderID", "criProviderAPID",
        "criProviderTypeID", 0, "criChildID", "criFamilyID", "criSpecialistID", "criUserID", "criPayFamily", "criFixedPayments", "criOnHold") q
    JOIN "tblFamily" f ON f."FamilyID" = q."FamilyID"
$$;

-- Holds or releases (it turns over) the queue rows of the child, provider, program and dates.
CREATE OR REPLACE FUNCTION "sfrmProviderPaymentQueue_Hold"("criProviderID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH u AS (UPDATE "tblProviderPaymentQueue" q SET "OnHold" = NOT q."OnHold"
               WHERE q."ProviderID" = "criProviderID" AND q."ChildID" = "criChildID" AND q."ProgramID" = "criProgramID"
                 AND q."StartDate"::date = "criStartDate"::date AND q."StopDate"::date = "criStopDate"::date
                 AND (coalesce("criUserID", 0) = 0 OR q."UserID" = "criUserID") RETURNING 1)
    SELECT count(*)::integer FROM u
$$;

CREATE OR REPLACE FUNCTION "sfrmProviderPaymentQueue_HoldSelected"("criSelectedItems" text DEFAULT NULL, "criHold" boolean DEFAULT NULL)
RETURNS integer LANGUAGE sql AS $$
    WITH u AS (UPDATE "tblProviderPaymentQueue" SET "OnHold" = coalesce("criHold", true)
               WHERE "QueueID" IN (SELECT "ppQueueIDs"("criSelectedItems")) RETURNING 1)
    SELECT count(*)::integer FROM u
$$;

CREATE OR REPLACE FUNCTION "sfrmProviderPaymentQueue_HoldAll"("criDivisionID" integer DEFAULT NULL, "criControlNumberFrom" text DEFAULT NULL,
    "criControlNumberTo" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "criDateSubmittedFrom" timestamp DEFAULT NULL, "criDateSubmittedTo" timestamp DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criProgramGroupID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL, "criProviderTypeID" integer DEFAULT NULL,
    "crimethodOfPayment" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL, "criPayFamily" integer DEFAULT NULL,
    "criFixedPayments" integer DEFAULT NULL, "criOnHold" integer DEFAULT NULL, "criSortBy" integer DEFAULT NULL,
    "criVoucherDate" timestamp DEFAULT NULL, "criHold" boolean DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH u AS (UPDATE "tblProviderPaymentQueue" SET "OnHold" = coalesce("criHold", true) WHERE "QueueID" IN (
                   SELECT q."QueueID" FROM "ppQueue"("criDivisionID", "criControlNumberFrom", "criControlNumberTo", "criServiceDateFrom",
                       "criServiceDateTo", "criDateSubmittedFrom", "criDateSubmittedTo", "criProgramID", "criProgramGroupID", "criProviderID", "criProviderAPID",
                       "criProviderTypeID", "crimethodOfPayment", "criChildID", "criFamilyID", "criSpecialistID", "criUserID", "criPayFamily",
                       "criFixedPayments", "criOnHold") q) RETURNING 1)
    SELECT count(*)::integer FROM u
$$;

CREATE OR REPLACE FUNCTION "sdelProviderPaymentQueue"("criProviderID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criUserID" integer DEFAULT NULL, "criDeleteUserID" integer DEFAULT NULL, "criID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH d AS (DELETE FROM "tblProviderPaymentQueue" q
               WHERE CASE WHEN coalesce("criID", 0) > 0 THEN q."QueueID" = "criID"
                          ELSE q."ProviderID" = "criProviderID" AND q."ChildID" = "criChildID" AND q."ProgramID" = "criProgramID"
                               AND q."StartDate"::date = "criStartDate"::date AND q."StopDate"::date = "criStopDate"::date
                               AND (coalesce("criUserID", 0) = 0 OR q."UserID" = "criUserID") END RETURNING 1)
    SELECT count(*)::integer FROM d
$$;

CREATE OR REPLACE FUNCTION "sdelProviderPaymentQueue_Selected"("criSelectedItems" text DEFAULT NULL, "criDeleteUserID" integer DEFAULT NULL)
RETURNS integer LANGUAGE sql AS $$
    WITH d AS (DELETE FROM "tblProviderPaymentQueue" WHERE "QueueID" IN (SELECT "ppQueueIDs"("criSelectedItems")) RETURNING 1)
    SELECT count(*)::integer FROM d
$$;

-- Queue rows (of those selected) that repeat a payment already queued or vouchered for the child at the provider.
CREATE OR REPLACE FUNCTION "ProviderPaymentQueue_DuplicatePayment"("criDivisionID" integer DEFAULT NULL, "criControlNumberFrom" text DEFAULT NULL,
    "criControlNumberTo" text DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDateSubmittedFrom" timestamp DEFAULT NULL, "criDateSubmittedTo" timestamp DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criProgramGroupID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderTypeID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL, "criPayFamily" integer DEFAULT NULL,
    "criFixedPayments" integer DEFAULT NULL, "criOnHold" integer DEFAULT NULL, "criSortBy" integer DEFAULT NULL,
    "criVoucherDate" timestamp DEFAULT NULL) RETURNS TABLE ("Duplicates" smallint)
LANGUAGE sql STABLE AS $$
    SELECT least(count(*), 255)::smallint FROM "ppQueue"("criDivisionID", "criControlNumberFrom", "criControlNumberTo", "criStartDate",
        "criStopDate", "criDateSubmittedFrom", "criDateSubmittedTo", "criProgramID", "criProgramGroupID", "criProviderID", "criProviderAPID",
        "criProviderTypeID", 0, "criChildID", "criFamilyID", "criSpecialistID", "criUserID", "criPayFamily", "criFixedPayments", "criOnHold") q
    WHERE "ppDuplicates"(q."ChildID", q."ProviderID", q."ProgramID", q."StartDate", q."StopDate", q."ScheduleID" IS NULL) > 1
$$;

-- Marks the selected rows as being processed by the user (those no one else holds).
CREATE OR REPLACE FUNCTION "ProviderPaymentQueue_AddLock"("criDivisionID" integer DEFAULT NULL, "criControlNumberFrom" text DEFAULT NULL,
    "criControlNumberTo" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "criDateSubmittedFrom" timestamp DEFAULT NULL, "criDateSubmittedTo" timestamp DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criProgramGroupID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderTypeID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL, "criPayFamily" integer DEFAULT NULL,
    "criFixedPayments" integer DEFAULT NULL, "criOnHold" integer DEFAULT NULL, "criSortBy" integer DEFAULT NULL,
    "criVoucherDate" timestamp DEFAULT NULL, "criCurrentUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH u AS (UPDATE "tblProviderPaymentQueue" SET "LockedUserID" = "criCurrentUserID" WHERE "LockedUserID" IS NULL AND "QueueID" IN (
                   SELECT q."QueueID" FROM "ppQueue"("criDivisionID", "criControlNumberFrom", "criControlNumberTo", "criServiceDateFrom",
                       "criServiceDateTo", "criDateSubmittedFrom", "criDateSubmittedTo", "criProgramID", "criProgramGroupID", "criProviderID",
                       "criProviderAPID", "criProviderTypeID", 0, "criChildID", "criFamilyID", "criSpecialistID", "criUserID", "criPayFamily",
                       "criFixedPayments", "criOnHold") q) RETURNING 1)
    SELECT count(*)::integer FROM u
$$;

-- The selected rows another user is processing: their count.
CREATE OR REPLACE FUNCTION "ProviderPaymentQueue_CheckLock"("criDivisionID" integer DEFAULT NULL, "criControlNumberFrom" text DEFAULT NULL,
    "criControlNumberTo" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "criDateSubmittedFrom" timestamp DEFAULT NULL, "criDateSubmittedTo" timestamp DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criProgramGroupID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderTypeID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL, "criPayFamily" integer DEFAULT NULL,
    "criFixedPayments" integer DEFAULT NULL, "criOnHold" integer DEFAULT NULL, "criSortBy" integer DEFAULT NULL,
    "criVoucherDate" timestamp DEFAULT NULL, "criCurrentUserID" integer DEFAULT NULL) RETURNS TABLE ("Locked" integer)
LANGUAGE sql STABLE AS $$
    SELECT count(*)::integer FROM "ppQueue"("criDivisionID", "criControlNumberFrom", "criControlNumberTo", "criServiceDateFrom",
        "criServiceDateTo", "criDateSubmittedFrom", "criDateSubmittedTo", "criProgramID", "criProgramGroupID", "criProviderID",
        "criProviderAPID", "criProviderTypeID", 0, "criChildID", "criFamilyID", "criSpecialistID", "criUserID", "criPayFamily",
        "criFixedPayments", "criOnHold") q
    WHERE q."LockedUserID" IS NOT NULL AND q."LockedUserID" <> "criCurrentUserID"
$$;

CREATE OR REPLACE FUNCTION "ProviderPaymentQueue_ReleaseLock"("criCurrentUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH u AS (UPDATE "tblProviderPaymentQueue" SET "LockedUserID" = NULL WHERE "LockedUserID" = "criCurrentUserID" RETURNING 1)
    SELECT count(*)::integer FROM u
$$;

-- Posts the selected queue rows that are not held (nor processed by another user) to the ledger as one batch dated
-- criVoucherDate: one voucher a payee (the provider, or the family where the payment goes to the family).
CREATE OR REPLACE FUNCTION "sinsAPLedger"("criDivisionID" integer DEFAULT NULL, "criControlNumberFrom" text DEFAULT NULL,
    "criControlNumberTo" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "criDateSubmittedFrom" timestamp DEFAULT NULL, "criDateSubmittedTo" timestamp DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criProgramGroupID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL, "criProviderTypeID" integer DEFAULT NULL,
    "crimethodOfPayment" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL, "criPayFamily" integer DEFAULT NULL,
    "criFixedPayments" integer DEFAULT NULL, "criOnHold" integer DEFAULT NULL, "criSortBy" integer DEFAULT NULL,
    "criVoucherDate" timestamp DEFAULT NULL, "criPostUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    batch integer;
    voucher integer;
    payee record;
    n integer := 0;
    k integer;
BEGIN
    CREATE TEMP TABLE IF NOT EXISTS pp_post (LIKE "tblProviderPaymentQueue") ON COMMIT DROP;
    DELETE FROM pp_post;
    INSERT INTO pp_post SELECT q.* FROM "ppQueue"("criDivisionID", "criControlNumberFrom", "criControlNumberTo", "criServiceDateFrom",
        "criServiceDateTo", "criDateSubmittedFrom", "criDateSubmittedTo", "criProgramID", "criProgramGroupID", "criProviderID", "criProviderAPID",
        "criProviderTypeID", "crimethodOfPayment", "criChildID", "criFamilyID", "criSpecialistID", "criUserID", "criPayFamily",
        "criFixedPayments", "criOnHold") q
    WHERE NOT q."OnHold" AND (q."LockedUserID" IS NULL OR q."LockedUserID" = "criPostUserID");
    IF NOT EXISTS (SELECT 1 FROM pp_post) THEN RETURN 0; END IF;
    SELECT "ID" INTO batch FROM "spGetNextID"('BatchID');
    FOR payee IN SELECT DISTINCT p."ProviderID", p."PayFamily", CASE WHEN p."PayFamily" THEN p."FamilyID" END AS fam
                 FROM pp_post p ORDER BY 1, 2, 3 LOOP
        SELECT "ID" INTO voucher FROM "spGetNextID"('VoucherID');
        INSERT INTO "tblAPLedger" ("LedgerDate", "QueueSubmissionDate", "ControlNumber", "BatchID", "VoucherID", "FamilyID", "ChildID",
            "ProgramID", "ScheduleID", "ScheduleDetailID", "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID",
            "Rate", "Units", "Total", "InExcessOfMonthlyRMR", "UserID", "Void", "Exported", "DirectDepositExport", "PayFamily",
            "Breakfast", "Lunch", "Snack", "Dinner", "Notes")
        SELECT coalesce("criVoucherDate", localtimestamp), q."QueueSubmissionDate", q."ControlNumber", batch, voucher, q."FamilyID", q."ChildID",
               q."ProgramID", q."ScheduleID", q."ScheduleDetailID", q."ProviderID", q."StartDate", q."StopDate", q."PaymentTypeID", q."RateTypeID",
               q."CareTimeID", q."Rate", q."Units", q."Total", q."InExcessOfMonthlyRMR", q."UserID", false, false, false, q."PayFamily"::integer,
               q."Breakfast", q."Lunch", q."Snack", q."Dinner", q."Notes"
        FROM pp_post q WHERE q."ProviderID" = payee."ProviderID" AND q."PayFamily" = payee."PayFamily"
                         AND (NOT payee."PayFamily" OR q."FamilyID" = payee.fam);
        GET DIAGNOSTICS k = ROW_COUNT;
        n := n + k;
    END LOOP;
    DELETE FROM "tblProviderPaymentQueue" WHERE "QueueID" IN (SELECT "QueueID" FROM pp_post);
    RETURN n;
END
$$;

------------------------------------------------------------------------------------------------------------------
-- Voucher history (ProviderPaymentHistoryRepository) and the check register (CheckRepository)
------------------------------------------------------------------------------------------------------------------

-- The ledger: criDataSource 1 the current one (tblAPLedger), 2 the archive (tarcAPLedger).
CREATE OR REPLACE VIEW "vppAPLedger" AS
    SELECT 1 AS "DataSource", l.* FROM "tblAPLedger" l UNION ALL SELECT 2, a.* FROM "tarcAPLedger" a;

-- The ledger rows the history criteria select. 0 or empty leaves a criterion out; criVoid, criExport,
-- criDirectDepositExport and criPrintedCheck take 1 for those that are void / exported / printed on a check, 2 for
-- those that are not; criPayFamily and criFixedPayments 2 for all, 1 for those paying the family / fixed payments,
-- 0 for the others; criProviderCategory 1 providers, 2 vendors; criMethodOfPayment 1 check, 2 direct deposit.
CREATE OR REPLACE FUNCTION "ppLedger"(div integer, bfrom integer, bto integer, cnfrom text, cnto text, vfrom integer, vto integer,
    fam integer, child integer, prog integer, sched integer, prov integer, apid text, cat integer, meth integer, spec integer,
    svcfrom timestamp, svcto timestamp, vdfrom timestamp, vdto timestamp, isvoid integer, exported integer, ddexport integer,
    usr integer, payfam integer, fixed integer, bank integer, chkfrom integer, chkto integer, printed integer, warrant text, ds integer)
RETURNS SETOF "vppAPLedger" LANGUAGE sql STABLE AS $$
    SELECT l.* FROM "vppAPLedger" l
    JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
    LEFT JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
    LEFT JOIN "tblCheck" k ON k."CheckID" = l."CheckID"
    WHERE l."DataSource" = CASE WHEN ds = 2 THEN 2 ELSE 1 END
      AND (coalesce(div, 0) = 0 OR f."DivisionID" = div)
      AND (coalesce(bfrom, 0) = 0 OR l."BatchID" >= bfrom) AND (coalesce(bto, 0) = 0 OR l."BatchID" <= bto)
      AND (nullif(cnfrom, '') IS NULL OR l."ControlNumber" >= cnfrom) AND (nullif(cnto, '') IS NULL OR l."ControlNumber" <= cnto)
      AND (coalesce(vfrom, 0) = 0 OR l."VoucherID" >= vfrom) AND (coalesce(vto, 0) = 0 OR l."VoucherID" <= vto)
      AND (coalesce(fam, 0) = 0 OR l."FamilyID" = fam) AND (coalesce(child, 0) = 0 OR l."ChildID" = child)
      AND (coalesce(prog, 0) = 0 OR l."ProgramID" = prog) AND (coalesce(sched, 0) = 0 OR l."ScheduleID" = sched)
      AND (coalesce(prov, 0) = 0 OR l."ProviderID" = prov) AND (nullif(apid, '') IS NULL OR p."ProviderAPID" = apid)
      AND (coalesce(cat, 0) = 0 OR (cat = 1) = (p."ProviderCategory" IN (0, 1)))
      AND (coalesce(meth, 0) = 0 OR (meth = 2) = coalesce(p."DirectDeposit", false))
      AND (coalesce(spec, 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" s WHERE s."FamilyID" = l."FamilyID" AND s."SpecialistID" = spec))
      AND (svcfrom IS NULL OR l."StopDate" >= svcfrom) AND (svcto IS NULL OR l."StartDate" <= svcto)
      AND (vdfrom IS NULL OR l."LedgerDate" >= vdfrom::date) AND (vdto IS NULL OR l."LedgerDate" < vdto::date + 1)
      AND (coalesce(isvoid, 0) = 0 OR l."Void" = (isvoid = 1))
      AND (coalesce(exported, 0) = 0 OR l."Exported" = (exported = 1))
      AND (coalesce(ddexport, 0) = 0 OR l."DirectDepositExport" = (ddexport = 1))
      AND (coalesce(usr, 0) = 0 OR l."UserID" = usr)
      AND (coalesce(payfam, 2) = 2 OR (l."PayFamily" = 1) = (payfam = 1))
      AND (coalesce(fixed, 2) = 2 OR (l."ScheduleID" IS NULL) = (fixed = 1))
      AND (coalesce(bank, 0) = 0 OR k."BankAccountID" = bank)
      AND (coalesce(chkfrom, 0) = 0 OR k."CheckNumber" >= chkfrom) AND (coalesce(chkto, 0) = 0 OR k."CheckNumber" <= chkto)
      AND (coalesce(printed, 0) = 0 OR (l."CheckID" IS NOT NULL) = (printed = 1))
      AND (nullif(warrant, '') IS NULL OR l."WarrantNumber" = warrant)
$$;

-- The payee of a ledger row: the family's primary parent where the payment goes to the family, else the provider.
CREATE OR REPLACE FUNCTION "ppPayee"(payfam integer, fam integer, prov integer) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN payfam = 1 THEN (SELECT f."PrimaryFirstName" || ' ' || f."PrimaryLastName" FROM "tblFamily" f WHERE f."FamilyID" = fam)
                ELSE (SELECT coalesce(p."PayeeName", p."ProviderName") FROM "tblProvider" p WHERE p."ProviderID" = prov) END
$$;

CREATE OR REPLACE FUNCTION "ProviderPaymentHistorySummary"("criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL,
    "criBatchIDTo" integer DEFAULT NULL, "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL,
    "criVoucherIDFrom" integer DEFAULT NULL, "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criScheduleID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL, "criProviderCategory" integer DEFAULT NULL,
    "criMethodOfPayment" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL,
    "criServiceDateTo" timestamp DEFAULT NULL, "crivoucherDateFrom" timestamp DEFAULT NULL, "crivoucherDateTo" timestamp DEFAULT NULL,
    "criVoid" integer DEFAULT NULL, "criExport" integer DEFAULT NULL, "criDirectDepositExport" integer DEFAULT NULL,
    "criUserID" integer DEFAULT NULL, "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL,
    "criBankAccountID" integer DEFAULT NULL, "criCheckNumberFrom" integer DEFAULT NULL, "criCheckNumberTo" integer DEFAULT NULL,
    "criPrintedCheck" integer DEFAULT NULL, "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL,
    "criSortBy" integer DEFAULT NULL, "criPageNumber" integer DEFAULT NULL, "criRecordsPerPage" integer DEFAULT NULL)
RETURNS TABLE ("BatchID" integer, "VoucherID" integer, "UserID" integer, "Field1" text, "Filler1" text, "Field2" text, "Filler2" text,
    "Field3" text, "Filler3" text, "Field4" text, "Filler4" text, "Field5" text, "Filler5" text, "Field6" text, "Filler6" text,
    "Field7" text, "Filler7" text, "MonthYear" text, "Void" text, "Exported" text, "RecordNumbers" integer, "NumberOfRows" integer,
    "LedgerID" integer, "FixedFiler" text, "Total" numeric, "Credit" numeric, "Debit" numeric, "GrandTotal" numeric, "Notes" text,
    "SortControlNumber" text, "SortLogon" text, "SortPayFamilyOrProvider" text, "SortProviderType" text, "SortSpecialistID" integer,
    "SortProgramID" integer, "SortLedgerDate" timestamp, "SortDivision" text, "SortProviderAPID" text, "SortProviderID" integer,
    "SortProviderName" text, "SortChildID" integer, "SortChildName" text, "SortFamilyID" integer, "SortFamilyName" text,
    "SortMonth" integer, "SortYear" integer)
LANGUAGE sql STABLE AS $$
    WITH l AS (
        SELECT l.*, "ppPayee"(l."PayFamily", l."FamilyID", l."ProviderID") AS payee, c."LastName" || ', ' || c."FirstName" AS childname,
               pr."ProgramName", t."PaymentType", u."Logon", k."CheckNumber", pt."ProviderType", d."Division", p."ProviderAPID", p."ProviderName",
               f."PrimaryLastName" || ', ' || f."PrimaryFirstName" AS famname,
               (SELECT min(s."SpecialistID") FROM "tlnkFamilySpecialist" s WHERE s."FamilyID" = l."FamilyID" AND s."PrimarySpecialist") AS spec
        FROM "ppLedger"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom",
                        "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
                        "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criServiceDateFrom", "criServiceDateTo",
                        "crivoucherDateFrom", "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID",
                        "criPayFamily", "criFixedPayments", "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck",
                        "criWarrantNumber", "criDataSource") l
        JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
        LEFT JOIN "tlkpProviderType" pt ON pt."ProviderTypeID" = p."ProviderTypeID"
        LEFT JOIN "tblChild" c ON c."ChildID" = l."ChildID"
        LEFT JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
        LEFT JOIN "tlkpDivision" d ON d."DivisionID" = f."DivisionID"
        LEFT JOIN "tblProgram" pr ON pr."ProgramID" = l."ProgramID"
        LEFT JOIN "tlkpPaymentType" t ON t."PaymentTypeID" = l."PaymentTypeID"
        LEFT JOIN "tlkpUser" u ON u."UserID" = l."UserID"
        LEFT JOIN "tblCheck" k ON k."CheckID" = l."CheckID"),
    n AS (
        SELECT l.*, row_number() OVER (ORDER BY CASE coalesce("criSortBy", 0) WHEN 1 THEN l.payee WHEN 2 THEN l.childname
                                                    WHEN 4 THEN l."ControlNumber" END, l."BatchID", l."VoucherID", l."LedgerID")::integer AS rn,
               count(*) OVER ()::integer AS cnt, sum(l."Total") OVER () AS gt,
               coalesce(sum(l."Total") FILTER (WHERE l."Total" < 0) OVER (), 0) AS credit,
               coalesce(sum(l."Total") FILTER (WHERE l."Total" >= 0) OVER (), 0) AS debit
        FROM l)
    SELECT "BatchID", "VoucherID", "UserID", payee, '', childname, '', "ProgramName", '',
           to_char("StartDate", 'MM/DD/YYYY') || ' - ' || to_char("StopDate", 'MM/DD/YYYY'), '', "ControlNumber", '', "CheckNumber"::text, '',
           "PaymentType", '', to_char("StartDate", 'MM/YYYY'), CASE WHEN "Void" THEN 'Yes' ELSE 'No' END,
           CASE WHEN "Exported" THEN 'Yes' ELSE 'No' END, rn, cnt, "LedgerID", CASE WHEN "ScheduleID" IS NULL THEN 'Fixed' ELSE '' END,
           "Total", credit, debit, gt, "Notes", "ControlNumber", "Logon", CASE WHEN "PayFamily" = 1 THEN 'Family' ELSE 'Provider' END,
           "ProviderType", spec, "ProgramID", "LedgerDate", "Division", "ProviderAPID", "ProviderID", "ProviderName", "ChildID", childname,
           "FamilyID", famname, extract(month FROM "StartDate")::integer, extract(year FROM "StartDate")::integer
    FROM n
    WHERE coalesce("criRecordsPerPage", 0) <= 0
       OR rn BETWEEN (greatest(coalesce("criPageNumber", 1), 1) - 1) * "criRecordsPerPage" + 1 AND greatest(coalesce("criPageNumber", 1), 1) * "criRecordsPerPage"
    ORDER BY rn
$$;

-- The divisions of the ledger rows the history criteria select (taking the same parameters as the export).
CREATE OR REPLACE FUNCTION "sfrmVoucherHistory_DivisionList"(
    "criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL,
    "criVoucherIDFrom" integer DEFAULT NULL, "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criScheduleID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criInvoiceDate" timestamp DEFAULT NULL,
    "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL,
    "criServiceDateTo" timestamp DEFAULT NULL, "crivoucherDateFrom" timestamp DEFAULT NULL,
    "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL, "criExport" integer DEFAULT NULL,
    "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL,
    "criBankAccountID" integer DEFAULT NULL, "criCheckNumberFrom" integer DEFAULT NULL,
    "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL)
RETURNS TABLE ("DivisionID" integer) LANGUAGE sql STABLE AS $$
    SELECT DISTINCT f."DivisionID" FROM "ppLedger"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom",
        "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
        "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom",
        "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments",
        "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") l JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
$$;

-- 1 when a payment the criteria select (not void) has been exported already, else 0.
CREATE OR REPLACE FUNCTION "sfrmVoucherHistory_Exported"(
    "criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL,
    "criVoucherIDFrom" integer DEFAULT NULL, "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criScheduleID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criInvoiceDate" timestamp DEFAULT NULL,
    "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL,
    "criServiceDateTo" timestamp DEFAULT NULL, "crivoucherDateFrom" timestamp DEFAULT NULL,
    "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL, "criExport" integer DEFAULT NULL,
    "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL,
    "criBankAccountID" integer DEFAULT NULL, "criCheckNumberFrom" integer DEFAULT NULL,
    "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL)
RETURNS TABLE ("Exported" integer) LANGUAGE sql STABLE AS $$
    SELECT (EXISTS (SELECT 1 FROM "ppLedger"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom",
        "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
        "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom",
        "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments",
        "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") l WHERE NOT l."Void" AND l."Exported"))::integer
$$;

-- The export: one line a voucher (not void) the criteria select, with its date, payee, amount and address.
CREATE OR REPLACE FUNCTION "spVoucherExport"(
    "criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL,
    "criVoucherIDFrom" integer DEFAULT NULL, "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criScheduleID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criInvoiceDate" timestamp DEFAULT NULL,
    "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL,
    "criServiceDateTo" timestamp DEFAULT NULL, "crivoucherDateFrom" timestamp DEFAULT NULL,
    "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL, "criExport" integer DEFAULT NULL,
    "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL,
    "criBankAccountID" integer DEFAULT NULL, "criCheckNumberFrom" integer DEFAULT NULL,
    "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL)
RETURNS TABLE ("VoucherID" integer, "Date" timestamp, "Payee" text, "Payment" numeric, "Street" text, "City" text, "State" text,
    "ZipCode" text, "Memo" text, "Category" text)
LANGUAGE sql STABLE AS $$
    SELECT l."VoucherID", coalesce("criInvoiceDate", max(l."LedgerDate")), "ppPayee"(l."PayFamily", max(l."FamilyID"), l."ProviderID"),
           sum(l."Total"), coalesce(p."MailAddress1", p."Address1"), coalesce(p."MailCity", p."City"), coalesce(p."MailState", p."State"),
           coalesce(p."MailZipCode", p."ZipCode"), l."VoucherID"::text, coalesce(p."ProviderAPID", '')
    FROM "ppLedger"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom",
        "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
        "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom",
        "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments",
        "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") l JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
    WHERE NOT l."Void"
    GROUP BY l."BatchID", l."VoucherID", l."PayFamily", l."ProviderID", p."ProviderID"
    ORDER BY l."BatchID", l."VoucherID"
$$;

-- Marks the payments the criteria select (not void) exported.
CREATE OR REPLACE FUNCTION "supdAPLedger_Exported"(
    "criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL,
    "criVoucherIDFrom" integer DEFAULT NULL, "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criScheduleID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criInvoiceDate" timestamp DEFAULT NULL,
    "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL,
    "criServiceDateTo" timestamp DEFAULT NULL, "crivoucherDateFrom" timestamp DEFAULT NULL,
    "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL, "criExport" integer DEFAULT NULL,
    "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL,
    "criBankAccountID" integer DEFAULT NULL, "criCheckNumberFrom" integer DEFAULT NULL,
    "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL, "criExportUserID" integer DEFAULT NULL)
RETURNS integer LANGUAGE sql AS $$
    WITH u AS (UPDATE "tblAPLedger" SET "Exported" = true, "ExportDate" = localtimestamp
               WHERE coalesce("criDataSource", 1) <> 2 AND NOT "Void" AND "LedgerID" IN (SELECT l."LedgerID" FROM "ppLedger"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom",
        "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
        "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom",
        "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments",
        "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") l) RETURNING 1)
    SELECT count(*)::integer FROM u
$$;

-- The file the export is written to: the setup option DefaultExportFile (a path on this machine).
CREATE OR REPLACE FUNCTION "GetDefaultExportFile"(
    "criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL, "criControlNumberFrom" text DEFAULT NULL,
    "criControlNumberTo" text DEFAULT NULL, "criVoucherIDFrom" integer DEFAULT NULL, "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criScheduleID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criProviderAPID" text DEFAULT NULL, "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL, "criVoucherDateFrom" timestamp DEFAULT NULL, "criVoucherDateTo" timestamp DEFAULT NULL,
    "criVoid" integer DEFAULT NULL, "criExport" integer DEFAULT NULL, "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL, "criBankAccountID" integer DEFAULT NULL, "criCheckNumberFrom" integer DEFAULT NULL,
    "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL, "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL)
RETURNS TABLE ("ExportFile" text) LANGUAGE sql STABLE AS $$
    SELECT o."OptionValue" FROM "tlkpOption" o WHERE lower(o."OptionName") = 'defaultexportfile' ORDER BY o."OptionID" LIMIT 1
$$;

-- Direct deposit: each voucher (not void, not yet deposited) of a provider paid by direct deposit the criteria select is
-- paid by a deposit numbered from criRptCheckNumberStart (else the bank account's next number; tblCheck, DirectDeposit)
-- and marked exported for direct deposit. A line a deposit: number, date, transit and account number, amount, payee.
CREATE OR REPLACE FUNCTION "spVoucherExport_DirectDeposit"(
    "criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL,
    "criVoucherIDFrom" integer DEFAULT NULL, "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criScheduleID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criInvoiceDate" timestamp DEFAULT NULL,
    "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL,
    "criServiceDateTo" timestamp DEFAULT NULL, "crivoucherDateFrom" timestamp DEFAULT NULL,
    "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL, "criExport" integer DEFAULT NULL,
    "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL,
    "criBankAccountID" integer DEFAULT NULL, "criCheckNumberFrom" integer DEFAULT NULL,
    "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL,
    "criRptBankAccountID" integer DEFAULT NULL, "criRptCheckNumberStart" integer DEFAULT NULL, "criRptCheckDate" timestamp DEFAULT NULL,
    "criRptPreviouslyPrinted" boolean DEFAULT NULL, "criProviderAddress" integer DEFAULT NULL, "criDuplicateRun" boolean DEFAULT NULL)
RETURNS TABLE ("DepositNumber" text, "DepositDate" text, "TransitNumber" text, "AccountNumber" text, "Amount" text, "Payee" text)
LANGUAGE plpgsql AS $$
DECLARE
    v record;
    num integer;
    chk integer;
BEGIN
    num := coalesce(nullif("criRptCheckNumberStart", 0), (SELECT b."NextCheckNumber" FROM "tlkpBankAccount" b WHERE b."BankAccountID" = "criRptBankAccountID"), 1);
    FOR v IN SELECT l."BatchID", l."VoucherID", l."ProviderID", max(l."FamilyID") AS fam, l."PayFamily", sum(l."Total") AS total,
                    p."BankTransitNumber", p."BankAccountNumber"
             FROM "ppLedger"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom",
        "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
        "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom",
        "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments",
        "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") l JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
             WHERE l."DataSource" = 1 AND NOT l."Void" AND NOT l."DirectDepositExport" AND p."DirectDeposit" AND l."PayFamily" = 0
             GROUP BY l."BatchID", l."VoucherID", l."ProviderID", l."PayFamily", p."BankTransitNumber", p."BankAccountNumber"
             ORDER BY l."BatchID", l."VoucherID" LOOP
        INSERT INTO "tblCheck" ("CheckNumber", "BankAccountID", "CheckDate", "CheckPrintedDate", "DirectDeposit", "Void", "Reconciled")
        VALUES (num, nullif("criRptBankAccountID", 0), coalesce("criRptCheckDate", localtimestamp::date), localtimestamp, true, false, false)
        RETURNING "CheckID" INTO chk;
        UPDATE "tblAPLedger" SET "CheckID" = chk, "DirectDepositExport" = true, "DirectDepositExportDate" = localtimestamp
        WHERE "BatchID" = v."BatchID" AND "VoucherID" = v."VoucherID" AND NOT "Void";
        "DepositNumber" := num::text; "DepositDate" := to_char(coalesce("criRptCheckDate", localtimestamp), 'MMDDYYYY');
        "TransitNumber" := coalesce(v."BankTransitNumber", ''); "AccountNumber" := coalesce(v."BankAccountNumber", '');
        "Amount" := to_char(v.total, 'FM0000000000.00'); "Payee" := "ppPayee"(v."PayFamily", v.fam, v."ProviderID");
        RETURN NEXT;
        num := num + 1;
    END LOOP;
    UPDATE "tlkpBankAccount" SET "NextCheckNumber" = greatest("NextCheckNumber", num) WHERE "BankAccountID" = "criRptBankAccountID";
END
$$;

-- The direct deposit file in the ACH (NACHA) layout, DirectDepositExportFormat 2: the deposits of
-- spVoucherExport_DirectDeposit (which pays the vouchers), as 94-character records: the file header (1), one batch of
-- credits (5, PPD) from the agency (its federal id number) through the paying bank account (its transit number), an
-- entry (6) a deposit (22 checking, 32 savings: the provider's direct deposit account type), the batch control (8),
-- the file control (9), and lines of nines up to a block of ten records. No deposit, no file.
CREATE OR REPLACE FUNCTION "spVoucherExport_DirectDeposit_ACH"(
    "criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL,
    "criVoucherIDFrom" integer DEFAULT NULL, "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criScheduleID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criInvoiceDate" timestamp DEFAULT NULL,
    "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL,
    "criServiceDateTo" timestamp DEFAULT NULL, "crivoucherDateFrom" timestamp DEFAULT NULL,
    "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL, "criExport" integer DEFAULT NULL,
    "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL,
    "criBankAccountID" integer DEFAULT NULL, "criCheckNumberFrom" integer DEFAULT NULL,
    "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL,
    "criRptBankAccountID" integer DEFAULT NULL, "criRptCheckNumberStart" integer DEFAULT NULL, "criRptCheckDate" timestamp DEFAULT NULL,
    "criRptPreviouslyPrinted" boolean DEFAULT NULL, "criProviderAddress" integer DEFAULT NULL, "criDuplicateRun" boolean DEFAULT NULL)
RETURNS TABLE ("Record" text) LANGUAGE plpgsql AS $$
DECLARE
    d record;
    entries text[] := '{}';
    dfi text; rdfi text; company text; agency text; bank text; code text; payee integer;
    hash bigint := 0; total bigint := 0; cents bigint; n integer; rec integer;
BEGIN
    SELECT left(lpad(regexp_replace(coalesce(b."TransitNumber", ''), '\D', '', 'g'), 9, '0'), 9), upper(coalesce(b."BankName", ''))
    INTO dfi, bank FROM "tlkpBankAccount" b WHERE b."BankAccountID" = "criRptBankAccountID";
    dfi := coalesce(dfi, repeat('0', 9));
    SELECT rpad('1' || regexp_replace(coalesce(a."FederalIDNumber", ''), '\D', '', 'g'), 10), upper(a."AgencyName")
    INTO company, agency FROM "tblAgency" a ORDER BY a."AgencyID" LIMIT 1;
    FOR d IN SELECT * FROM "spVoucherExport_DirectDeposit"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo",
                 "criVoucherIDFrom", "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
                 "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criInvoiceDate", "criExportBankAccountID", "criDueDate",
                 "criGLObjectCode", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom", "crivoucherDateTo", "criVoid", "criExport",
                 "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments", "criBankAccountID", "criCheckNumberFrom",
                 "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource", "criRptBankAccountID", "criRptCheckNumberStart",
                 "criRptCheckDate", "criRptPreviouslyPrinted", "criProviderAddress", "criDuplicateRun") LOOP
        SELECT p."ProviderID", CASE WHEN upper(t."DirectDepositAccountType") LIKE 'SAV%' THEN '32' ELSE '22' END INTO payee, code
        FROM "tblAPLedger" l JOIN "tblCheck" k ON k."CheckID" = l."CheckID" JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
        LEFT JOIN "tlkpDirectDepositAccountType" t ON t."DirectDepositAccountTypeID" = p."DirectDepositAccountTypeID"
        WHERE k."DirectDeposit" AND k."CheckNumber" = d."DepositNumber"::integer AND k."BankAccountID" IS NOT DISTINCT FROM nullif("criRptBankAccountID", 0)
        ORDER BY k."CheckID" DESC LIMIT 1;
        rdfi := lpad(regexp_replace(d."TransitNumber", '\D', '', 'g'), 9, '0');
        cents := replace(d."Amount", '.', '')::bigint;
        hash := hash + left(rdfi, 8)::bigint; total := total + cents;
        entries := entries || ('6' || code || rdfi || rpad(left(d."AccountNumber", 17), 17) || lpad(cents::text, 10, '0')
            || rpad(payee::text, 15) || rpad(left(upper(coalesce(d."Payee", '')), 22), 22) || '  0'
            || left(dfi, 8) || lpad((cardinality(entries) + 1)::text, 7, '0'));
    END LOOP;
    n := cardinality(entries);
    IF n = 0 THEN RETURN; END IF;
    hash := hash % 10000000000;
    "Record" := '101 ' || dfi || company || to_char(localtimestamp, 'YYMMDDHH24MI') || 'A094101' || rpad(left(coalesce(bank, ''), 23), 23)
        || rpad(left(coalesce(agency, ''), 23), 23) || repeat(' ', 8);
    RETURN NEXT;
    "Record" := '5220' || rpad(left(coalesce(agency, ''), 16), 16) || repeat(' ', 20) || company || 'PPD' || 'PAYMENT   '
        || to_char(coalesce("criRptCheckDate", localtimestamp), 'YYMMDD') || to_char(coalesce("criRptCheckDate", localtimestamp), 'YYMMDD')
        || '   1' || left(dfi, 8) || '0000001';
    RETURN NEXT;
    FOREACH "Record" IN ARRAY entries LOOP RETURN NEXT; END LOOP;
    "Record" := '8220' || lpad(n::text, 6, '0') || lpad(hash::text, 10, '0') || repeat('0', 12) || lpad(total::text, 12, '0') || company
        || repeat(' ', 25) || left(dfi, 8) || '0000001';
    RETURN NEXT;
    rec := n + 4;
    "Record" := '9000001' || lpad(ceil(rec / 10.0)::text, 6, '0') || lpad(n::text, 8, '0') || lpad(hash::text, 10, '0') || repeat('0', 12)
        || lpad(total::text, 12, '0') || repeat(' ', 39);
    RETURN NEXT;
    FOR i IN 1 .. (10 - rec % 10) % 10 LOOP "Record" := repeat('9', 94); RETURN NEXT; END LOOP;
END
$$;

-- The GEARS export: a line a payment (not void) the criteria select: the family's GEARS client, case, service month,
-- amount and provider.
CREATE OR REPLACE FUNCTION "spVoucherExport_GEARS"(
    "criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL,
    "criVoucherIDFrom" integer DEFAULT NULL, "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criScheduleID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criInvoiceDate" timestamp DEFAULT NULL,
    "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL,
    "criServiceDateTo" timestamp DEFAULT NULL, "crivoucherDateFrom" timestamp DEFAULT NULL,
    "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL, "criExport" integer DEFAULT NULL,
    "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL,
    "criBankAccountID" integer DEFAULT NULL, "criCheckNumberFrom" integer DEFAULT NULL,
    "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL)
RETURNS TABLE ("ClientID" text, "CaseNumber" text, "ServiceMonth" text, "Amount" text, "Provider" text)
LANGUAGE sql STABLE AS $$
    SELECT rpad(coalesce(f."PrimaryGEARSClientID", ''), 10), rpad(coalesce(c."CaseNumber", ''), 12), to_char(l."StartDate", 'MMYYYY'),
           to_char(l."Total", 'FM0000000.00'), rpad(coalesce(p."ProviderName", ''), 30)
    FROM "ppLedger"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom",
        "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
        "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom",
        "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments",
        "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") l
    JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID" LEFT JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID" LEFT JOIN "tblChild" c ON c."ChildID" = l."ChildID"
    WHERE NOT l."Void" ORDER BY l."BatchID", l."VoucherID", l."LedgerID"
$$;

-- Garnishments: from each voucher (not void, not paid by a check or deposit, not garnished yet) of a provider with a
-- garnishment running on the voucher's date, the garnishment's share is taken (GarnishmentType 1: GarnishmentRate
-- percent of the voucher, else GarnishmentRate itself), up to what is left of GarnishmentTotal, and paid to the
-- garnishment's payee (PayTo, a provider) on a voucher of its own in the same batch.
CREATE OR REPLACE FUNCTION "sinsAPLedger_ProviderGarnishment"("criGarnishingUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    v record;
    amt numeric;
    n integer := 0;
BEGIN
    FOR v IN SELECT l."BatchID", l."VoucherID", min(l."LedgerID") AS first, sum(l."Total") AS total, g."ProviderGarnishmentID" AS gid,
                    g."GarnishmentType", g."GarnishmentRate", g."GarnishmentTotal", g."PayTo"
             FROM "tblAPLedger" l JOIN "tblProviderGarnishment" g ON g."ProviderID" = l."ProviderID"
                  AND l."LedgerDate" BETWEEN g."StartDate" AND g."StopDate" + interval '1 day' - interval '1 second'
             WHERE NOT l."Void" AND l."CheckID" IS NULL AND l."PayFamily" = 0
               AND NOT EXISTS (SELECT 1 FROM "tblAPLedger" x WHERE x."BatchID" = l."BatchID" AND x."VoucherID" = l."VoucherID" AND x."ProviderGarnishmentID" IS NOT NULL)
             GROUP BY l."BatchID", l."VoucherID", g."ProviderGarnishmentID" ORDER BY l."BatchID", l."VoucherID" LOOP
        amt := least(CASE WHEN v."GarnishmentType" = 1 THEN round(v.total * v."GarnishmentRate" / 100, 2) ELSE v."GarnishmentRate" END,
                     v."GarnishmentTotal" - "ProviderGarnishmentDeducted"(v.gid),
                     v.total);
        CONTINUE WHEN amt <= 0;
        INSERT INTO "tblAPLedger" ("LedgerDate", "ControlNumber", "BatchID", "VoucherID", "FamilyID", "ChildID", "ProgramID", "ProviderID",
            "ProviderGarnishmentID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total",
            "InExcessOfMonthlyRMR", "UserID", "Void", "Exported", "DirectDepositExport", "PayFamily", "Breakfast", "Lunch", "Snack", "Dinner", "Notes")
        SELECT l."LedgerDate", l."ControlNumber", l."BatchID", s.voucher, CASE WHEN s.voucher = l."VoucherID" THEN l."FamilyID" END,
               CASE WHEN s.voucher = l."VoucherID" THEN l."ChildID" END, l."ProgramID", s.prov, v.gid, l."StartDate", l."StopDate",
               l."PaymentTypeID", l."RateTypeID", l."CareTimeID", s.sign * amt, 1, s.sign * amt, false, coalesce("criGarnishingUserID", l."UserID"),
               false, false, false, 0, false, false, false, false, 'Garnishment'
        FROM "tblAPLedger" l, (VALUES (v."VoucherID", -1, (SELECT x."ProviderID" FROM "tblAPLedger" x WHERE x."LedgerID" = v.first)),
                                      ((SELECT "ID" FROM "spGetNextID"('VoucherID')), 1, v."PayTo")) s(voucher, sign, prov)
        WHERE l."LedgerID" = v.first;
        n := n + 2;
    END LOOP;
    RETURN n;
END
$$;

-- Garnishment lines already in the vouchers the criteria select: their count.
CREATE OR REPLACE FUNCTION "sfrmVoucherHistory_DuplicateProviderGarnishment"(
    "criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL,
    "criVoucherIDFrom" integer DEFAULT NULL, "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criScheduleID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criInvoiceDate" timestamp DEFAULT NULL,
    "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL,
    "criServiceDateTo" timestamp DEFAULT NULL, "crivoucherDateFrom" timestamp DEFAULT NULL,
    "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL, "criExport" integer DEFAULT NULL,
    "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL,
    "criBankAccountID" integer DEFAULT NULL, "criCheckNumberFrom" integer DEFAULT NULL,
    "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL)
RETURNS integer LANGUAGE sql STABLE AS $$
    SELECT count(*)::integer FROM "ppLedger"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom",
        "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
        "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom",
        "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments",
        "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") l WHERE l."ProviderGarnishmentID" IS NOT NULL
$$;

-- Funding source transfer: the payments of criTransferProgramID (exported between the export dates, where given) the
-- criteria select, and their move to the program criTransferProgramIDTo (dated, in TransferDate).
CREATE OR REPLACE FUNCTION "ProviderPaymentHistory_FundingSourceTransferPaymentList"(
    "criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL,
    "criVoucherIDFrom" integer DEFAULT NULL, "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criScheduleID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL,
    "criServiceDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL, "criExport" integer DEFAULT NULL,
    "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL,
    "criBankAccountID" integer DEFAULT NULL, "criCheckNumberFrom" integer DEFAULT NULL,
    "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL,
    "criVoucherDateFrom" timestamp DEFAULT NULL, "criVoucherDateTo" timestamp DEFAULT NULL,
    "criExportStartDate" timestamp DEFAULT NULL, "criExportStopDate" timestamp DEFAULT NULL,
    "criTransferProgramID" integer DEFAULT NULL)
RETURNS TABLE ("LedgerDate" timestamp, "ExportDate" timestamp, "StartDate" timestamp, "StopDate" timestamp, "VoucherID" integer,
    "ProgramName" text, "ChildName" text, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT l."LedgerDate", l."ExportDate", l."StartDate", l."StopDate", l."VoucherID", p."ProgramName", c."LastName" || ', ' || c."FirstName", l."Total"
    FROM "ppLedger"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom",
        "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
        "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criServiceDateFrom", "criServiceDateTo", "criVoucherDateFrom",
        "criVoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments",
        "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") l
    LEFT JOIN "tblProgram" p ON p."ProgramID" = l."ProgramID" LEFT JOIN "tblChild" c ON c."ChildID" = l."ChildID"
    WHERE NOT l."Void" AND (coalesce("criTransferProgramID", 0) = 0 OR l."ProgramID" = "criTransferProgramID")
      AND ("criExportStartDate" IS NULL OR l."ExportDate" >= "criExportStartDate") AND ("criExportStopDate" IS NULL OR l."ExportDate" < "criExportStopDate"::date + 1)
    ORDER BY l."VoucherID", l."LedgerID"
$$;

CREATE OR REPLACE FUNCTION "ProviderPaymentHistory_FundingSourceTransferPayment"(
    "criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL,
    "criVoucherIDFrom" integer DEFAULT NULL, "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criScheduleID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL,
    "criServiceDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL, "criExport" integer DEFAULT NULL,
    "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL,
    "criBankAccountID" integer DEFAULT NULL, "criCheckNumberFrom" integer DEFAULT NULL,
    "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL,
    "criLedgerStartDate" timestamp DEFAULT NULL, "criLedgerStopDate" timestamp DEFAULT NULL,
    "criExportStartDate" timestamp DEFAULT NULL, "criExportStopDate" timestamp DEFAULT NULL,
    "criTransferProgramID" integer DEFAULT NULL, "criTransferProgramIDTo" integer DEFAULT NULL)
RETURNS integer LANGUAGE sql AS $$
    WITH u AS (UPDATE "tblAPLedger" SET "ProgramID" = "criTransferProgramIDTo", "TransferDate" = localtimestamp
               WHERE coalesce("criTransferProgramIDTo", 0) <> 0 AND "LedgerID" IN (SELECT l."LedgerID" FROM "ppLedger"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom",
        "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
        "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criServiceDateFrom", "criServiceDateTo", "criLedgerStartDate",
        "criLedgerStopDate", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments",
        "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") l
                   WHERE l."DataSource" = 1 AND NOT l."Void" AND l."ProgramID" = "criTransferProgramID"
                     AND ("criExportStartDate" IS NULL OR l."ExportDate" >= "criExportStartDate")
                     AND ("criExportStopDate" IS NULL OR l."ExportDate" < "criExportStopDate"::date + 1)) RETURNING 1)
    SELECT count(*)::integer FROM u
$$;

-- A check's amount in words: 1234.56 is "One Thousand Two Hundred Thirty-Four and 56/100".
CREATE OR REPLACE FUNCTION "ppAmountInWords"(amount numeric) RETURNS text LANGUAGE plpgsql IMMUTABLE AS $$
DECLARE
    ones text[] := ARRAY['One', 'Two', 'Three', 'Four', 'Five', 'Six', 'Seven', 'Eight', 'Nine', 'Ten', 'Eleven', 'Twelve', 'Thirteen',
                         'Fourteen', 'Fifteen', 'Sixteen', 'Seventeen', 'Eighteen', 'Nineteen'];
    tens text[] := ARRAY['', 'Twenty', 'Thirty', 'Forty', 'Fifty', 'Sixty', 'Seventy', 'Eighty', 'Ninety'];
    scales text[] := ARRAY['', ' Thousand', ' Million', ' Billion'];
    n bigint := trunc(abs(amount));
    part integer;
    words text;
    i integer := 1;
BEGIN
    WHILE n > 0 LOOP
        part := n % 1000;
        IF part > 0 THEN
            words := concat_ws(' ', concat_ws(' ', ones[part / 100] || ' Hundred',
                CASE WHEN part % 100 >= 20 THEN tens[part % 100 / 10] || coalesce('-' || ones[part % 10], '') ELSE ones[part % 100] END) || scales[i], words);
        END IF;
        n := n / 1000;
        i := i + 1;
    END LOOP;
    RETURN coalesce(words, 'Zero') || ' and ' || to_char(round(abs(amount) * 100) % 100, 'FM00') || '/100';
END
$$;

-- Check printing (VoucherReport PrintCheckReport): each voucher (not void, paid by check) the criteria select that no
-- check pays yet gets a check numbered from criRptCheckNumberStart (else the bank account's next number), dated
-- criRptCheckDate; the bank account's next number moves on. A duplicate run (criDuplicateRun) prints the checks that
-- pay the vouchers again, numbers unchanged; criRptPreviouslyPrinted adds them to a first run. A row a payment line;
-- DuplicateValue numbers the checks of the run, the group that each layout prints a check in.
CREATE OR REPLACE FUNCTION "srptCheck_CARENET"(
    "criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL,
    "criVoucherIDFrom" integer DEFAULT NULL, "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criScheduleID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criInvoiceDate" timestamp DEFAULT NULL,
    "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL,
    "criServiceDateTo" timestamp DEFAULT NULL, "crivoucherDateFrom" timestamp DEFAULT NULL,
    "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL, "criExport" integer DEFAULT NULL,
    "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL,
    "criBankAccountID" integer DEFAULT NULL, "criCheckNumberFrom" integer DEFAULT NULL,
    "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL,
    "criDuplicateRun" boolean DEFAULT NULL, "criProviderAddress" integer DEFAULT NULL, "criRptBankAccountID" integer DEFAULT NULL,
    "criRptCheckNumberStart" integer DEFAULT NULL, "criRptCheckDate" timestamp DEFAULT NULL, "criRptPreviouslyPrinted" boolean DEFAULT NULL)
RETURNS TABLE ("CheckNumber" integer, "CheckDate" timestamp, "CheckTotal" numeric, "TotalString" text, "VoucherID" integer, "PayTo" text,
    "PayToAddress" text, "PayToCityStateZip" text, "PayToFooter" text, "ProviderName" text, "ChildName" text, "ProgramID" integer, "ProgramName" text,
    "StartDate" timestamp, "StopDate" timestamp, "Units" numeric, "Rate" numeric, "RateType" text, "CareTime" text, "Total" numeric,
    "IsDummyRecord" integer, "DuplicateValue" integer, "DuplicateRun" boolean, "DirectDeposit" boolean, "PageCounter" integer, "DetailCount" integer,
    "CurrentTime" text, "stub" integer, "lastpage" integer, "AgencyName" text, "AgencyAddress" text, "AgencyCityStateZip" text, "AgencyPhone" text,
    "AgencyCity" text, "AgencyState" text, "AgencyZipCode" text, "BankName" text, "BankAddress1" text, "BankAddress2" text, "BankCity" text,
    "BankState" text, "BankZipCode" text, "BankIdentificationNumber1" text, "BankIdentificationNumber2" text, "TransitNumber" text,
    "AccountNumber" text, "Signature1" text, "Signature2" text, "Logo" text, "QUADELIOPage" integer)
LANGUAGE plpgsql AS $$
DECLARE
    v record;
    num integer;
    chk integer;
    printed integer[] := '{}';
    -- Physical (2) prints the provider's own address; Mailing its mailing address where it has one.
    mail boolean := coalesce("criProviderAddress", 1) <> 2;
    -- The payment lines a page of a check's stub holds: CheckReport_SelriTor leaves them 5.92 in of the page below the
    -- check face and the stub's header and footer, 22 lines as they print (0.27 in, the dates running to a second line).
    -- PageCounter numbers the stub page that a line falls on, stub counts the pages before it, lastpage is the check's last.
    stublines constant integer := 22;
BEGIN
    IF NOT coalesce("criDuplicateRun", false) THEN
        num := coalesce("criRptCheckNumberStart", (SELECT b."NextCheckNumber" FROM "tlkpBankAccount" b WHERE b."BankAccountID" = "criRptBankAccountID"), 1);
        FOR v IN SELECT l."BatchID", l."VoucherID" FROM "ppLedger"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom",
        "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
        "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom",
        "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments",
        "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") l JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
                 WHERE l."DataSource" = 1 AND NOT l."Void" AND l."CheckID" IS NULL AND (l."PayFamily" = 1 OR NOT coalesce(p."DirectDeposit", false))
                 GROUP BY l."BatchID", l."VoucherID" HAVING sum(l."Total") > 0 ORDER BY l."BatchID", l."VoucherID" LOOP
            INSERT INTO "tblCheck" ("CheckNumber", "BankAccountID", "CheckDate", "CheckPrintedDate", "DirectDeposit", "Void", "Reconciled")
            VALUES (num, nullif("criRptBankAccountID", 0), coalesce("criRptCheckDate", localtimestamp::date), localtimestamp, false, false, false)
            RETURNING "CheckID" INTO chk;
            UPDATE "tblAPLedger" u SET "CheckID" = chk WHERE u."BatchID" = v."BatchID" AND u."VoucherID" = v."VoucherID" AND NOT u."Void";
            printed := printed || chk;
            num := num + 1;
        END LOOP;
        UPDATE "tlkpBankAccount" SET "NextCheckNumber" = greatest("NextCheckNumber", num) WHERE "BankAccountID" = "criRptBankAccountID";
    END IF;
    IF coalesce("criDuplicateRun", false) OR coalesce("criRptPreviouslyPrinted", false) THEN
        printed := printed || ARRAY(SELECT DISTINCT l."CheckID" FROM "ppLedger"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom",
        "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
        "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom",
        "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments",
        "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") l WHERE l."CheckID" IS NOT NULL AND NOT l."Void");
    END IF;
    RETURN QUERY
    SELECT k."CheckNumber", k."CheckDate", t.total, "ppAmountInWords"(t.total), l."VoucherID", "ppPayee"(l."PayFamily", l."FamilyID", l."ProviderID"),
           coalesce(CASE WHEN mail THEN p."MailAddress1" END, p."Address1"),
           concat_ws(' ', coalesce(CASE WHEN mail THEN p."MailCity" END, p."City") || ',', coalesce(CASE WHEN mail THEN p."MailState" END, p."State"), coalesce(CASE WHEN mail THEN p."MailZipCode" END, p."ZipCode")),
           "ppPayee"(l."PayFamily", l."FamilyID", l."ProviderID"), p."ProviderName", c."FirstName" || ' ' || c."LastName", l."ProgramID", g."ProgramName", l."StartDate", l."StopDate", l."Units", l."Rate",
           rt."RateType", ct."CareTime", l."Total", 0, dense_rank() OVER (ORDER BY k."CheckNumber", k."CheckID")::integer,
           coalesce("criDuplicateRun", false), k."DirectDeposit", ((row_number() OVER (PARTITION BY k."CheckID" ORDER BY l."LedgerID") - 1) / stublines + 1)::integer, t.lines::integer,
           to_char(localtimestamp, 'HH12:MI AM'), ((row_number() OVER (PARTITION BY k."CheckID" ORDER BY l."LedgerID") - 1) / stublines)::integer, ((t.lines - 1) / stublines + 1)::integer,
           a."AgencyName", a."Address1", concat_ws(' ', a."City" || ',', a."State", a."ZipCode"), a."Phone", a."City", a."State", a."ZipCode",
           b."BankName", b."Address1", b."Address2", b."City", b."State", b."ZipCode", b."BankIdentificationNumber1", b."BankIdentificationNumber2",
           b."TransitNumber", b."BankAccountNumber", '', '', '', 0
    FROM "tblAPLedger" l
    JOIN "tblCheck" k ON k."CheckID" = l."CheckID"
    JOIN (SELECT x."CheckID", sum(x."Total") AS total, count(*) AS lines FROM "tblAPLedger" x WHERE NOT x."Void" GROUP BY x."CheckID") t ON t."CheckID" = k."CheckID"
    JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
    LEFT JOIN "tblChild" c ON c."ChildID" = l."ChildID"
    LEFT JOIN "tblProgram" g ON g."ProgramID" = l."ProgramID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = l."RateTypeID"
    LEFT JOIN "tlkpCareTime" ct ON ct."CareTimeID" = l."CareTimeID"
    LEFT JOIN "tlkpBankAccount" b ON b."BankAccountID" = k."BankAccountID"
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    WHERE k."CheckID" = ANY (printed) AND NOT l."Void"
    ORDER BY k."CheckNumber", l."LedgerID";
END
$$;

-- Printing the selected vouchers' checks from criRptCheckNumberStart would reuse a number the bank account has
-- printed: 1, else 0.
CREATE OR REPLACE FUNCTION "CheckDuplicate"(
    "criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL,
    "criVoucherIDFrom" integer DEFAULT NULL, "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criScheduleID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL,
    "criServiceDateTo" timestamp DEFAULT NULL, "crivoucherDateFrom" timestamp DEFAULT NULL,
    "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL, "criExport" integer DEFAULT NULL,
    "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL,
    "criBankAccountID" integer DEFAULT NULL, "criCheckNumberFrom" integer DEFAULT NULL,
    "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL,
    "criRptBankAccountID" integer DEFAULT NULL, "criRptCheckNumberStart" integer DEFAULT NULL,
    "criRptCheckDate" timestamp DEFAULT NULL, "criRptPreviouslyPrinted" boolean DEFAULT NULL,
    "criProviderAddress" integer DEFAULT NULL, "criDuplicateRun" boolean DEFAULT NULL)
RETURNS TABLE ("Result" integer) LANGUAGE sql STABLE AS $$
    WITH n AS (SELECT count(DISTINCT (l."BatchID", l."VoucherID")) AS checks FROM "ppLedger"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom",
        "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
        "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom",
        "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments",
        "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") l
               WHERE l."DataSource" = 1 AND NOT l."Void" AND l."CheckID" IS NULL)
    SELECT (EXISTS (SELECT 1 FROM "tblCheck" k, n WHERE k."BankAccountID" = "criRptBankAccountID"
                    AND k."CheckNumber" BETWEEN "criRptCheckNumberStart" AND "criRptCheckNumberStart" + greatest(n.checks, 1) - 1))::integer
$$;

-- Voids (or restores) the payments of the voucher in the batch; a 0 leaves that number out (the VoucherVoid
-- option voids whole batches or vouchers).
CREATE OR REPLACE FUNCTION "sfrmVoucherHistory_VoidPayment"("criBatchID" integer DEFAULT NULL, "criVoucherID" integer DEFAULT NULL,
    "criVoid" boolean DEFAULT NULL, "criDataSource" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH u AS (UPDATE "tblAPLedger" SET "Void" = coalesce("criVoid", true)
               WHERE coalesce("criDataSource", 1) <> 2 AND (coalesce("criBatchID", 0) <> 0 OR coalesce("criVoucherID", 0) <> 0)
                 AND (coalesce("criBatchID", 0) = 0 OR "BatchID" = "criBatchID")
                 AND (coalesce("criVoucherID", 0) = 0 OR "VoucherID" = "criVoucherID") RETURNING 1)
    SELECT count(*)::integer FROM u
$$;

CREATE OR REPLACE FUNCTION "sfrmVoucherHistory_VoidPaymentDivisionList"("criBatchID" integer DEFAULT NULL, "criVoucherID" integer DEFAULT NULL,
    "criDataSource" integer DEFAULT NULL) RETURNS TABLE ("DivisionID" integer)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT f."DivisionID" FROM "vppAPLedger" l JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
    WHERE l."DataSource" = CASE WHEN "criDataSource" = 2 THEN 2 ELSE 1 END
      AND (coalesce("criBatchID", 0) = 0 OR l."BatchID" = "criBatchID") AND (coalesce("criVoucherID", 0) = 0 OR l."VoucherID" = "criVoucherID")
$$;

CREATE OR REPLACE FUNCTION "ProviderPaymentHistory_BatchIDList"("criDataSource" integer DEFAULT NULL)
RETURNS TABLE ("BatchID" integer, "BatchTotal" text) LANGUAGE sql STABLE AS $$
    SELECT l."BatchID", to_char(sum(l."Total"), 'FM999999990.00') FROM "vppAPLedger" l
    WHERE l."DataSource" = CASE WHEN "criDataSource" = 2 THEN 2 ELSE 1 END GROUP BY l."BatchID" ORDER BY l."BatchID" DESC
$$;

CREATE OR REPLACE FUNCTION "ProviderPaymentHistory_VoucherIDList"("criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criDataSource" integer DEFAULT NULL) RETURNS TABLE ("VoucherID" integer, "VoucherTotal" text)
LANGUAGE sql STABLE AS $$
    SELECT l."VoucherID", to_char(sum(l."Total"), 'FM999999990.00') FROM "vppAPLedger" l
    WHERE l."DataSource" = CASE WHEN "criDataSource" = 2 THEN 2 ELSE 1 END
      AND (coalesce("criBatchIDFrom", 0) = 0 OR l."BatchID" >= "criBatchIDFrom") AND (coalesce("criBatchIDTo", 0) = 0 OR l."BatchID" <= "criBatchIDTo")
    GROUP BY l."VoucherID" ORDER BY l."VoucherID"
$$;

-- The checks: criVoid and criReconciled take 1 for those that are void / reconciled, 2 for those that are not.
CREATE OR REPLACE FUNCTION "ppChecks"(cfrom integer, cto integer, bank integer, dfrom timestamp, dto timestamp, pfrom timestamp,
    pto timestamp, prov integer, isvoid integer, rec integer, ds integer)
RETURNS TABLE ("CheckID" integer, "CheckNumber" integer, "BankAccountID" integer, "BankAccountCode" text, "PayeeName" text,
    "CheckDate" timestamp, "CheckPrintedDate" timestamp, "Void" boolean, "Reconciled" boolean, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT k."CheckID", k."CheckNumber", coalesce(k."BankAccountID", 0), coalesce(b."BankAccountCode", ''),
           coalesce((SELECT "ppPayee"(l."PayFamily", l."FamilyID", l."ProviderID") FROM "vppAPLedger" l WHERE l."CheckID" = k."CheckID" LIMIT 1), ''),
           k."CheckDate", k."CheckPrintedDate", k."Void", k."Reconciled",
           coalesce((SELECT sum(l."Total") FROM "vppAPLedger" l WHERE l."CheckID" = k."CheckID"), 0)
    FROM "tblCheck" k LEFT JOIN "tlkpBankAccount" b ON b."BankAccountID" = k."BankAccountID"
    WHERE (coalesce(cfrom, 0) = 0 OR k."CheckNumber" >= cfrom) AND (coalesce(cto, 0) = 0 OR k."CheckNumber" <= cto)
      AND (coalesce(bank, 0) = 0 OR k."BankAccountID" = bank)
      AND (dfrom IS NULL OR k."CheckDate" >= dfrom::date) AND (dto IS NULL OR k."CheckDate" < dto::date + 1)
      AND (pfrom IS NULL OR k."CheckPrintedDate" >= pfrom::date) AND (pto IS NULL OR k."CheckPrintedDate" < pto::date + 1)
      AND (coalesce(prov, 0) = 0 OR EXISTS (SELECT 1 FROM "vppAPLedger" l WHERE l."CheckID" = k."CheckID" AND l."ProviderID" = prov))
      AND (coalesce(isvoid, 0) = 0 OR k."Void" = (isvoid = 1)) AND (coalesce(rec, 0) = 0 OR k."Reconciled" = (rec = 1))
      AND (coalesce(ds, 0) = 0 OR EXISTS (SELECT 1 FROM "vppAPLedger" l WHERE l."CheckID" = k."CheckID"
                                          AND l."DataSource" = CASE WHEN ds = 2 THEN 2 ELSE 1 END)
           OR NOT EXISTS (SELECT 1 FROM "vppAPLedger" l WHERE l."CheckID" = k."CheckID"))
$$;

CREATE OR REPLACE FUNCTION "CheckRegisterList"("criCheckNumberFrom" integer DEFAULT NULL, "criCheckNumberTo" integer DEFAULT NULL,
    "criBankAccountID" integer DEFAULT NULL, "criCheckDateStart" timestamp DEFAULT NULL, "criCheckDateStop" timestamp DEFAULT NULL,
    "criPrintedDateStart" timestamp DEFAULT NULL, "criPrintedDateStop" timestamp DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criVoid" integer DEFAULT NULL, "criReconciled" integer DEFAULT NULL, "criDataSource" integer DEFAULT NULL)
RETURNS TABLE ("CheckID" integer, "CheckNumber" integer, "BankAccountID" integer, "BankAccountCode" text, "PayeeName" text,
    "CheckDate" timestamp, "CheckPrintedDate" timestamp, "Void" text, "Reconciled" text, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT c."CheckID", c."CheckNumber", c."BankAccountID", c."BankAccountCode", c."PayeeName", c."CheckDate", c."CheckPrintedDate",
           CASE WHEN c."Void" THEN 'Yes' ELSE 'No' END, CASE WHEN c."Reconciled" THEN 'Yes' ELSE 'No' END, c."Total"
    FROM "ppChecks"("criCheckNumberFrom", "criCheckNumberTo", "criBankAccountID", "criCheckDateStart", "criCheckDateStop",
                    "criPrintedDateStart", "criPrintedDateStop", "criProviderID", "criVoid", "criReconciled", "criDataSource") c
    ORDER BY c."BankAccountCode", c."CheckNumber"
$$;

-- The totals of the checks listed: reconciled, not reconciled (void checks left out of both) and all.
CREATE OR REPLACE FUNCTION "CheckRegisterListTotals"("criCheckNumberFrom" integer DEFAULT NULL, "criCheckNumberTo" integer DEFAULT NULL,
    "criBankAccountID" integer DEFAULT NULL, "criCheckDateStart" timestamp DEFAULT NULL, "criCheckDateStop" timestamp DEFAULT NULL,
    "criPrintedDateStart" timestamp DEFAULT NULL, "criPrintedDateStop" timestamp DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criVoid" integer DEFAULT NULL, "criReconciled" integer DEFAULT NULL, "criDataSource" integer DEFAULT NULL)
RETURNS TABLE ("ReconciledTotal" numeric, "NonReconciledTotal" numeric, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT coalesce(sum(c."Total") FILTER (WHERE c."Reconciled" AND NOT c."Void"), 0),
           coalesce(sum(c."Total") FILTER (WHERE NOT c."Reconciled" AND NOT c."Void"), 0),
           coalesce(sum(c."Total") FILTER (WHERE NOT c."Void"), 0)
    FROM "ppChecks"("criCheckNumberFrom", "criCheckNumberTo", "criBankAccountID", "criCheckDateStart", "criCheckDateStop",
                    "criPrintedDateStart", "criPrintedDateStop", "criProviderID", "criVoid", "criReconciled", "criDataSource") c
$$;

CREATE OR REPLACE FUNCTION "CheckRegisterVoid"("criCheckID" integer DEFAULT NULL, "criDataSource" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH u AS (UPDATE "tblCheck" SET "Void" = true, "VoidDate" = localtimestamp WHERE "CheckID" = "criCheckID" AND NOT "Void" RETURNING 1)
    SELECT count(*)::integer FROM u
$$;

CREATE OR REPLACE FUNCTION "CheckRegisterReconcile"("criCheckID" integer DEFAULT NULL, "criReconcile" boolean DEFAULT NULL,
    "criDataSource" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    WITH u AS (UPDATE "tblCheck" SET "Reconciled" = coalesce("criReconcile", true) WHERE "CheckID" = "criCheckID" RETURNING 1)
    SELECT count(*)::integer FROM u
$$;

-- The vouchers a check pays, a line each child and month.
CREATE OR REPLACE FUNCTION "CheckRegisterDetailList"("criCheckID" integer DEFAULT NULL, "criDataSource" integer DEFAULT NULL)
RETURNS TABLE ("BatchID" integer, "Division" text, "VoucherID" integer, "ProviderID" integer, "ChildID" integer, "FamilyID" integer,
    "PaymentMonth" text, "VoucherVoid" text, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT l."BatchID", d."Division", l."VoucherID", l."ProviderID", coalesce(l."ChildID", 0), coalesce(l."FamilyID", 0),
           to_char(l."StartDate", 'MM/YYYY'), CASE WHEN bool_or(l."Void") THEN 'Yes' ELSE 'No' END, sum(l."Total")
    FROM "vppAPLedger" l LEFT JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID" LEFT JOIN "tlkpDivision" d ON d."DivisionID" = f."DivisionID"
    WHERE l."CheckID" = "criCheckID"
    GROUP BY l."BatchID", d."Division", l."VoucherID", l."ProviderID", l."ChildID", l."FamilyID", to_char(l."StartDate", 'MM/YYYY')
    ORDER BY l."BatchID", l."VoucherID", 7
$$;

-- Deletes the checks numbered from cristartNum to cristopNum; their payments are unpaid again.
CREATE OR REPLACE FUNCTION "sdelChecks"("cristartNum" integer DEFAULT NULL, "cristopNum" integer DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    n integer;
BEGIN
    UPDATE "tblAPLedger" SET "CheckID" = NULL WHERE "CheckID" IN
        (SELECT "CheckID" FROM "tblCheck" WHERE "CheckNumber" BETWEEN coalesce("cristartNum", 0) AND coalesce("cristopNum", "cristartNum"));
    DELETE FROM "tblCheck" WHERE "CheckNumber" BETWEEN coalesce("cristartNum", 0) AND coalesce("cristopNum", "cristartNum");
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;
