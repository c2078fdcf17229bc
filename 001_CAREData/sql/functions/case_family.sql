-- CARE procedures as PostgreSQL functions: the family case file and its sub-screens (Case management, family side).
-- Bodies are checked when they run: some call functions of files loaded after this one (dashboard.sql).
SET check_function_bodies = off;

-- The family search (Family/Search, FamilyRepository.Search): SearchFamilyNew's criteria over every row, the cell
-- phone and e-mail boxes narrowing further (the cell phone searched among the phones of the chosen parents).
-- The family case file needs SearchFamily first.
CREATE OR REPLACE FUNCTION "SearchFamily"("criFamilyID" integer DEFAULT NULL, "criPrimarySecondary" smallint DEFAULT NULL,
    "criFamilyName" text DEFAULT NULL, "criCaseNumber" text DEFAULT NULL, "criSSN" text DEFAULT NULL,
    "criPhoneNumber" text DEFAULT NULL, "criCellPhoneNumber" text DEFAULT NULL, "criEmail" text DEFAULT NULL,
    "criAddress1" text DEFAULT NULL, "criCity" text DEFAULT NULL, "criState" text DEFAULT NULL,
    "criZipCode" text DEFAULT NULL, "criTermShow" smallint DEFAULT NULL, "criTermDateFrom" timestamp DEFAULT NULL,
    "criTermDateTo" timestamp DEFAULT NULL, "criSearchString" text DEFAULT NULL,
    "criSearchByFamilyID" boolean DEFAULT NULL, "criSearchByFamilyName" boolean DEFAULT NULL,
    "criSearchByCaseNumber" boolean DEFAULT NULL, "criSearchBySSN" boolean DEFAULT NULL,
    "criSearchByPhoneNumber" boolean DEFAULT NULL, "criSearchBycellphone" boolean DEFAULT NULL,
    "criSearchByAddress" boolean DEFAULT NULL, "criSearchByCity" boolean DEFAULT NULL,
    "criSearchByState" boolean DEFAULT NULL, "criSearchByZipCode" boolean DEFAULT NULL,
    "criLimitByUser" boolean DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "PrimaryFirstName" text, "PrimaryLastName" text, "SecondaryFirstName" text,
    "SecondaryLastName" text, "CaseNumber" text, "PrimarySSN" text, "SecondarySSN" text, "Address1" text,
    "Address2" text, "City" text, "ZipCode" text, "TermDate" timestamp, "Division" text, "SpecialistFirstName" text,
    "SpecialistLastName" text)
LANGUAGE sql STABLE AS $$
    SELECT s."ID", s."PrimaryFirstName", s."PrimaryLastName", s."SecondaryFirstName", s."SecondaryLastName",
           s."CaseNumber", s."PrimarySSN", s."SecondarySSN", s."Address1", s."Address2", s."City", s."ZipCode",
           s."TermDate", s."Division", s."SpecialistFirstName", s."SpecialistLastName"
    FROM "SearchFamilyNew"("criFamilyID", "criPrimarySecondary", "criFamilyName", "criCaseNumber", "criSSN",
             "criPhoneNumber", "criAddress1", "criCity", "criState", "criZipCode", "criTermShow", "criTermDateFrom",
             "criTermDateTo", "criSearchString", "criSearchByFamilyID", "criSearchByFamilyName", "criSearchByCaseNumber",
             "criSearchBySSN", "criSearchByPhoneNumber", "criSearchBycellphone", "criSearchByAddress", "criSearchByCity",
             "criSearchByState", "criSearchByZipCode", NULL, "criLimitByUser", "criUserID", NULL, NULL) s
    JOIN "tblFamily" f ON f."FamilyID" = s."ID"
    WHERE (coalesce(regexp_replace("criCellPhoneNumber", '\D', '', 'g'), '') = ''
           OR regexp_replace(concat_ws(' ', CASE WHEN coalesce("criPrimarySecondary", 0) <> 2 THEN f."PrimaryCellPhone" END,
                                            CASE WHEN coalesce("criPrimarySecondary", 0) <> 1 THEN f."SecondaryCellPhone" END), '[^0-9 ]', '', 'g')
              LIKE '%' || regexp_replace("criCellPhoneNumber", '\D', '', 'g') || '%')
      AND (coalesce("criEmail", '') = ''
           OR concat_ws(' ', f."PrimaryEmailAddress", f."SecondaryEmailAddress") ILIKE '%' || "criEmail" || '%')
    ORDER BY s."RowNum"
$$;

-- Family fees (FamilyIncomeFeeHistoryRepository.CalculateFamilyFee). An income record's totals: the monthly income
-- amounts whose income source applies to the subsidy, and those that apply to the food program.
-- The fee calculation runs sfrmFamilyIncomeFee_IncomeTotal.
CREATE OR REPLACE FUNCTION "sfrmFamilyIncomeFee_IncomeTotal"("criIncomeFeeID" integer DEFAULT NULL)
RETURNS TABLE ("IncomeTotal" numeric, "FoodProgramIncomeTotal" numeric)
LANGUAGE sql STABLE AS $$
    SELECT coalesce(sum(i."IncomeAmount") FILTER (WHERE s."ApplyToSubsidy"), 0),
           coalesce(sum(i."IncomeAmount") FILTER (WHERE s."ApplyToFoodProgram"), 0)
    FROM "tlnkFamilyIncome" i JOIN "tlkpIncomeSource" s ON s."IncomeSourceID" = i."IncomeSourceID"
    WHERE i."IncomeFeeID" = "criIncomeFeeID"
$$;

-- How many of an income record's incomes come from a source that does not count towards the subsidy (such income
-- carries no fee: CalculateFamilyFee waives the fee when the option SetWaiveFeeForIncomeEntryBasedOnIncomeSource
-- is on). The fee calculation runs it.
CREATE OR REPLACE FUNCTION "RequeryWaiveFee"("criIncomeFeeID" integer DEFAULT NULL) RETURNS SETOF integer
LANGUAGE sql STABLE AS $$
    SELECT count(*)::integer FROM "tlnkFamilyIncome" i JOIN "tlkpIncomeSource" s ON s."IncomeSourceID" = i."IncomeSourceID"
    WHERE i."IncomeFeeID" = "criIncomeFeeID" AND NOT s."ApplyToSubsidy"
$$;

-- The fee schedule (tblFamilyFeeDescription) that applies to a family on a date: the family's own schedule when it
-- has one, else the schedule whose latest fee table in force on that date (today when none is given) is the newest.
CREATE OR REPLACE FUNCTION "sfrmFamilyIncomeFee_GetFamilyFeeSchedule"("criFamilyID" integer DEFAULT NULL,
    "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS TABLE ("FamilyFeeDescriptionID" integer)
LANGUAGE sql STABLE AS $$
    SELECT coalesce((SELECT f."FamilyFeeSchedule" FROM "tblFamily" f WHERE f."FamilyID" = "criFamilyID"),
                    (SELECT ff."FamilyFeeDescriptionID" FROM "tsysFamilyFee" ff
                     WHERE ff."EffectiveDate" <= coalesce("criEffectiveDate", localtimestamp) AND ff."FamilyFeeDescriptionID" IS NOT NULL
                     ORDER BY ff."EffectiveDate" DESC, ff."FamilyFeeDescriptionID" LIMIT 1), 0)
$$;

-- The fee for a family size and monthly income: in the schedule's fee table in force on the date (the newest
-- EffectiveDate on or before it), the row of that size with the highest income bracket the income reaches.
-- No row (an income below every bracket) means no fee. Schedule 0 takes every schedule's rows.
CREATE OR REPLACE FUNCTION "spGetFamilyFee"("criFamilyID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL,
    "criSize" integer DEFAULT NULL, "criIncome" numeric DEFAULT NULL, "criFamilyFeeDescriptionID" integer DEFAULT NULL)
RETURNS TABLE ("FTFee" numeric, "PTFee" numeric, "HourlyFee" numeric, "Rank" integer, "Percentile" numeric,
    "FamilyIncome" numeric, "EffectiveDate" timestamp, "RateTypeID" smallint)
LANGUAGE sql STABLE AS $$
    WITH sched AS (
        SELECT * FROM "tsysFamilyFee" ff
        WHERE coalesce("criFamilyFeeDescriptionID", 0) = 0 OR ff."FamilyFeeDescriptionID" = "criFamilyFeeDescriptionID"
    )
    SELECT s."FTFee", s."PTFee", s."HourlyFee", s."Rank", s."Percentile", s."FamilyIncome", s."EffectiveDate", s."RateTypeID"
    FROM sched s
    WHERE s."EffectiveDate" = (SELECT max(x."EffectiveDate") FROM sched x WHERE x."EffectiveDate" <= coalesce("criEffectiveDate", localtimestamp))
      AND s."FamilySize" = "criSize" AND s."FamilyIncome" <= coalesce("criIncome", 0)
    ORDER BY s."FamilyIncome" DESC LIMIT 1
$$;

-- A family's income/fee records with the full-time and part-time fee each gives (FamilyController.FamilyFee,
-- GetFamilyFees_Fee): its size and income total in its schedule on its fee effective date; a waived fee is 0.
CREATE OR REPLACE FUNCTION "FamilyFees_FeeList"("criFamilyID" integer DEFAULT NULL)
RETURNS TABLE ("IncomeFeeID" integer, "FamilyID" integer, "FamilyFeeEffectiveDate" timestamp, "FullTimeFee" text,
    "PartTimeFee" text, "WaiveFee" boolean)
LANGUAGE sql STABLE AS $$
    SELECT h."IncomeFeeID", h."FamilyID", h."FamilyFeeEffectiveDate",
           CASE WHEN h."WaiveFee" THEN '0.00' ELSE to_char(coalesce(fee."FTFee", 0), 'FM999999990.00') END,
           CASE WHEN h."WaiveFee" THEN '0.00' ELSE to_char(coalesce(fee."PTFee", 0), 'FM999999990.00') END,
           h."WaiveFee"
    FROM "tblFamilyIncomeFeeHistory" h
    LEFT JOIN LATERAL "spGetFamilyFee"(h."FamilyID", h."FamilyFeeEffectiveDate", h."Size", h."IncomeTotal",
        (SELECT g."FamilyFeeDescriptionID" FROM "sfrmFamilyIncomeFee_GetFamilyFeeSchedule"(h."FamilyID", h."FamilyFeeEffectiveDate") g)) fee ON true
    WHERE h."FamilyID" = "criFamilyID"
    ORDER BY h."FamilyFeeEffectiveDate" DESC NULLS LAST, h."IncomeFeeID" DESC
$$;

-- The full-fee rates of the family's children's schedule lines (FamilyController.FamilyFee).
CREATE OR REPLACE FUNCTION "FamilyFees_FullFees"("criFamilyID" integer DEFAULT NULL)
RETURNS TABLE ("ScheduleID" integer, "FamilyID" integer, "ChildName" text, "StartDate" timestamp, "StopDate" timestamp,
    "FullFeeRate" numeric, "RateType_Recurrence" text, "StartStopDate" text, "DateSort1" timestamp, "DateSort2" timestamp,
    "PaymentType" text)
LANGUAGE sql STABLE AS $$
    SELECT s."ScheduleID", c."FamilyID", concat_ws(' ', c."FirstName", c."LastName"), s."StartDate", s."StopDate",
           d."FullFeeRate", rt."RateType",
           concat(to_char(s."StartDate", 'MM/DD/YYYY'), ' - ', to_char(s."StopDate", 'MM/DD/YYYY')),
           s."StartDate", s."StopDate", pt."PaymentType"
    FROM "tblSchedule" s
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblScheduleDetail" d ON d."ScheduleID" = s."ScheduleID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = d."RateTypeID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = d."PaymentTypeID"
    WHERE c."FamilyID" = "criFamilyID" AND coalesce(d."FullFeeRate", 0) <> 0
    ORDER BY s."StartDate" DESC NULLS LAST, s."ScheduleID"
$$;

-- The family's invoices in the accounts-receivable ledger (tblARLedger, not voided), one row an invoice: charges
-- (positive totals) are debits, split into fees (schedule lines) and other charges; payments and credits (negative
-- totals) are credits; the balance is what is left. An invoice over 30 days old with a balance is red-flagged.
-- PPBalance is the amount of the family's payment plans not voided. The payment plan screens
-- (criIsPaymentPlanFrm 1) leave out invoices that a queued payment plan already holds.
CREATE OR REPLACE FUNCTION "FamilyFees_Invoices"("criFamilyID" integer DEFAULT NULL, "criIsPaymentPlanFrm" integer DEFAULT NULL)
RETURNS TABLE ("InvoiceID" integer, "InvoiceDate" timestamp, "InvoiceDateChar" text, "Balance" numeric, "Credits" numeric,
    "Debits" numeric, "ProgramID" integer, "RedFlag" boolean, "NotRedFlag" boolean, "QueueSubmissionDate" timestamp,
    "PPBalance" integer, "OtherCharges" numeric, "Fees" numeric)
LANGUAGE sql STABLE AS $$
    WITH inv AS (
        SELECT l."InvoiceID", min(l."InvoiceDate") AS idate, sum(l."Total") AS balance,
               coalesce(sum(-l."Total") FILTER (WHERE l."Total" < 0), 0) AS credits,
               coalesce(sum(l."Total") FILTER (WHERE l."Total" > 0), 0) AS debits,
               max(l."ProgramID") AS program, max(l."QueueSubmissionDate") AS queued,
               coalesce(sum(l."Total") FILTER (WHERE l."Total" > 0 AND l."ScheduleID" IS NULL), 0) AS other,
               coalesce(sum(l."Total") FILTER (WHERE l."Total" > 0 AND l."ScheduleID" IS NOT NULL), 0) AS fees
        FROM "tblARLedger" l
        WHERE l."FamilyID" = "criFamilyID" AND NOT l."Void"
        GROUP BY l."InvoiceID"
    )
    SELECT i."InvoiceID", i.idate, to_char(i.idate, 'MM/DD/YYYY'), i.balance, i.credits, i.debits, i.program,
           i.balance > 0 AND i.idate <= localtimestamp - interval '30 days',
           NOT (i.balance > 0 AND i.idate <= localtimestamp - interval '30 days'), i.queued,
           (SELECT coalesce(round(sum(p."TotalAmount")), 0)::integer FROM "tblFamilyPaymentPlan" p
            WHERE p."FamilyID" = "criFamilyID" AND NOT p."Void"),
           i.other, i.fees
    FROM inv i
    WHERE coalesce("criIsPaymentPlanFrm", 0) <> 1 OR NOT EXISTS (
              SELECT 1 FROM "tblFamilyPaymentPlanQueue" q
              WHERE q."FamilyID" = "criFamilyID" AND NOT q."Void"
                AND i."InvoiceID"::text = ANY (string_to_array(replace(coalesce(q."InvoiceIDs", ''), ' ', ''), ',')))
    ORDER BY i.idate, i."InvoiceID"
$$;

-- A family member's name: the secondary parent's for a member coded B (tlkpFamilyMember: A primary, B secondary,
-- C child), else the primary's.
CREATE OR REPLACE FUNCTION "cf_ParentName"("criFamilyID" integer, "criFamilyMemberID" smallint) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN m."FamilyMemberCode" = 'B' THEN concat_ws(' ', f."SecondaryFirstName", f."SecondaryLastName")
                ELSE concat_ws(' ', f."PrimaryFirstName", f."PrimaryLastName") END
    FROM "tblFamily" f LEFT JOIN "tlkpFamilyMember" m ON m."FamilyMemberID" = "criFamilyMemberID"
    WHERE f."FamilyID" = "criFamilyID"
$$;

-- Need statuses with the family member they belong to, rows of tlnkFamilyNeedStatus (FamilyNeedStatusList: those in
-- force on the notice's effective date when a notice is given) or of the service needs (FamilyServiceNeedStatusList).
CREATE OR REPLACE FUNCTION "cf_NeedStatusRows"("criFamilyID" integer, "criServiceNeeds" boolean, "criOn" timestamp)
RETURNS TABLE ("ID" integer, "NeedStatusID" integer, "NeedStatus" text, "FamilyMemberCode" text, "PrimaryFirstName" text,
    "PrimaryLastName" text, "SecondaryFirstName" text, "SecondaryLastName" text, "FamilyMember" text,
    "StatusStartDate" text, "StatusStopDate" text)
LANGUAGE sql STABLE AS $$
    SELECT r.id, r."NeedStatusID", ns."NeedStatus", m."FamilyMemberCode", f."PrimaryFirstName", f."PrimaryLastName",
           f."SecondaryFirstName", f."SecondaryLastName", m."FamilyMember",
           to_char(r.startdate, 'MM/DD/YYYY'), to_char(r.stopdate, 'MM/DD/YYYY')
    FROM (SELECT n."FamilyNeedStatusID" AS id, n."FamilyID", n."NeedStatusID", n."FamilyMemberID", n."StartDate" AS startdate, n."StopDate" AS stopdate
          FROM "tlnkFamilyNeedStatus" n WHERE NOT "criServiceNeeds"
          UNION ALL
          SELECT s."FamilyServiceNeedID", s."FamilyID", s."NeedStatusID", s."FamilyMemberID", s."ServiceStartDate", s."ServiceStopDate"
          FROM "tblFamilyServiceNeed" s WHERE "criServiceNeeds") r
    JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID"
    JOIN "tlkpNeedStatus" ns ON ns."NeedStatusID" = r."NeedStatusID"
    LEFT JOIN "tlkpFamilyMember" m ON m."FamilyMemberID" = r."FamilyMemberID"
    WHERE r."FamilyID" = "criFamilyID"
      AND ("criOn" IS NULL OR (coalesce(r.startdate, '-infinity') <= "criOn" AND coalesce(r.stopdate, 'infinity') >= "criOn"))
    ORDER BY r.startdate DESC NULLS LAST, r.id DESC
$$;

CREATE OR REPLACE FUNCTION "FamilyNeedStatusList"("criFamilyID" integer DEFAULT NULL, "criFamilyNOAID" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "NeedStatusID" integer, "NeedStatus" text, "FamilyMemberCode" text, "PrimaryFirstName" text,
    "PrimaryLastName" text, "SecondaryFirstName" text, "SecondaryLastName" text, "FamilyMember" text,
    "StatusStartDate" text, "StatusStopDate" text)
LANGUAGE sql STABLE AS $$
    SELECT * FROM "cf_NeedStatusRows"("criFamilyID", false,
        (SELECT n."EffectiveDate" FROM "tlnkFamilyNOA" n WHERE n."FamilyNOAID" = "criFamilyNOAID"))
$$;

CREATE OR REPLACE FUNCTION "FamilyServiceNeedStatusList"("criFamilyID" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "NeedStatusID" integer, "NeedStatus" text, "FamilyMemberCode" text, "PrimaryFirstName" text,
    "PrimaryLastName" text, "SecondaryFirstName" text, "SecondaryLastName" text, "FamilyMember" text,
    "StatusStartDate" text, "StatusStopDate" text)
LANGUAGE sql STABLE AS $$
    SELECT * FROM "cf_NeedStatusRows"("criFamilyID", true, NULL)
$$;

-- The school or employment service needs of a family with the day lines of each one's newest schedule, for the
-- family dashboard (FamilyServiceNeedRepository.List_SchoolFamilyDashboard / List_EmploymentFamilyDashboard).
CREATE OR REPLACE FUNCTION "cf_ServiceNeedDashboard"("criFamilyID" integer, "criSchool" boolean)
RETURNS TABLE (id integer, parent text, name text, startdate timestamp, stopdate timestamp, variable boolean,
    starttime timestamp, stoptime timestamp, hours numeric, weeklyhours numeric, days text, detailid integer,
    parenttype integer, effective timestamp, scheduleid integer)
LANGUAGE sql STABLE AS $$
    SELECT n."FamilyServiceNeedID", "cf_ParentName"(n."FamilyID", n."FamilyMemberID"), n."Name",
           coalesce(n."ServiceStartDate", n."StartDate"), coalesce(n."ServiceStopDate", n."StopDate"),
           d."Variable", d."StartTime", d."StopTime", d."Hours", coalesce(d."WeeklyHours", s."WeeklyHours"),
           concat_ws(',', CASE WHEN d."Sunday" THEN 'Su' END, CASE WHEN d."Monday" THEN 'M' END, CASE WHEN d."Tuesday" THEN 'Tu' END,
                     CASE WHEN d."Wednesday" THEN 'W' END, CASE WHEN d."Thursday" THEN 'Th' END, CASE WHEN d."Friday" THEN 'F' END,
                     CASE WHEN d."Saturday" THEN 'Sa' END),
           d."FamilyServiceNeedScheduleDetailID", n."FamilyMemberID"::integer, s."EffectiveDate", s."FamilyServiceNeedScheduleID"
    FROM "tblFamilyServiceNeed" n
    LEFT JOIN LATERAL (SELECT * FROM "tblFamilyServiceNeedSchedule" x WHERE x."FamilyServiceNeedID" = n."FamilyServiceNeedID"
                       ORDER BY x."EffectiveDate" DESC LIMIT 1) s ON true
    LEFT JOIN "tblFamilyServiceNeedScheduleDetail" d ON d."FamilyServiceNeedScheduleID" = s."FamilyServiceNeedScheduleID"
    WHERE n."FamilyID" = "criFamilyID" AND CASE WHEN "criSchool" THEN n."School" ELSE n."Employment" END
    ORDER BY coalesce(n."ServiceStartDate", n."StartDate") DESC NULLS LAST, n."FamilyServiceNeedID", d."FamilyServiceNeedScheduleDetailID"
$$;

CREATE OR REPLACE FUNCTION "FamilyEmployment_FamilyDashboard"("criFamilyID" integer DEFAULT NULL)
RETURNS TABLE ("FamilyEmploymentID" integer, "ParentName" text, "CompanyName" text, "StartDate" timestamp, "StopDate" timestamp,
    "variable" boolean, "StartTime" timestamp, "StopTime" timestamp, "Hours" numeric, "WeeklyHours" numeric, "DayString" text,
    "ScheduleDetailID" integer, "ParentTypeID" integer, "EffectiveDate" timestamp, "ScheduleID" integer)
LANGUAGE sql STABLE AS $$ SELECT * FROM "cf_ServiceNeedDashboard"("criFamilyID", false) $$;

CREATE OR REPLACE FUNCTION "FamilySchool_FamilyDashboard"("criFamilyID" integer DEFAULT NULL)
RETURNS TABLE ("FamilySchoolID" integer, "ParentName" text, "SchoolName" text, "StartDate" timestamp, "StopDate" timestamp,
    "variable" boolean, "StartTime" timestamp, "StopTime" timestamp, "Hours" numeric, "WeeklyHours" numeric, "DayString" text,
    "ScheduleDetailID" integer, "ParentTypeID" integer, "EffectiveDate" timestamp, "ScheduleID" integer)
LANGUAGE sql STABLE AS $$ SELECT * FROM "cf_ServiceNeedDashboard"("criFamilyID", true) $$;

-- The food program eligibility status for a family size and monthly income on a date: the row of the newest table in
-- force on that date whose income range holds the income (empty when none does); 'Waived' when the eligibility is waived.
CREATE OR REPLACE FUNCTION "sfrmFamilyIncomeFee_FoodProgramEligibility"("criIncomeFeeID" integer DEFAULT NULL,
    "criFoodProgramCertDate" timestamp DEFAULT NULL, "criFoodProgramSize" integer DEFAULT NULL,
    "criFoodProgramIncomeTotal" numeric DEFAULT NULL, "criTemp" boolean DEFAULT NULL,
    "criWaiveFoodProgramEligibility" boolean DEFAULT NULL)
RETURNS TABLE ("Eligibility" text)
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN coalesce("criWaiveFoodProgramEligibility", false) THEN 'Waived' ELSE coalesce(
        (SELECT st."FoodProgramEligibilityStatus" FROM "tlkpFoodProgramEligibility" e
         JOIN "tlkpFoodProgramEligibilityStatus" st ON st."FoodProgramEligibilityStatusID" = e."FoodProgramEligibilityStatusID"
         WHERE e."EffectiveDate" = (SELECT max(x."EffectiveDate") FROM "tlkpFoodProgramEligibility" x
                                    WHERE x."EffectiveDate" <= coalesce("criFoodProgramCertDate", localtimestamp))
           AND e."FamilySize" = "criFoodProgramSize"
           AND coalesce("criFoodProgramIncomeTotal", 0) >= coalesce(e."IncomeStart", 0)
           AND coalesce("criFoodProgramIncomeTotal", 0) <= coalesce(e."IncomeStop", 'infinity'::numeric)
         ORDER BY e."IncomeStart" DESC NULLS LAST LIMIT 1), '') END
$$;

-- A family's income/fee records (all of them, or the one criIncomeFeeID names), newest first, each with its food
-- program status, whether the family was on cash aid (CalWORKs) on its effective date, and the fees its size and
-- income give (FamilyIncomeFeeHistoryRepository.List and Find). The family income
-- and fee screens need it first.
CREATE OR REPLACE FUNCTION "FamilyIncomeFeeHistory_Detail"("criFamilyID" integer DEFAULT NULL,
    "criEffectiveDate" timestamp DEFAULT NULL, "criIncomeFeeID" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "FamilyID" integer, "IncomeAssessment" integer, "EffectiveDate" timestamp,
    "FamilyFeeEffectiveDate" timestamp, "FoodProgramCertDate" timestamp, "Rank" smallint, "Size" smallint,
    "Percentile" numeric, "IncomeTotal" numeric, "FoodProgramSize" smallint, "FoodProgramIncomeTotal" numeric,
    "WaiveFee" boolean, "WaiveFoodProgramEligibility" boolean, "UpdateUserID" integer, "UpdateDate" timestamp,
    "EntryUserID" integer, "EntryDate" timestamp, "FoodProgramEligibilityStatus" text, "TANF" text,
    "FullTimeFee" numeric, "PartTimeFee" numeric, "Report801Aand801BSize" smallint)
LANGUAGE sql STABLE AS $$
    SELECT h."IncomeFeeID", h."FamilyID", h."IncomeAssessment", h."EffectiveDate", h."FamilyFeeEffectiveDate",
           h."FoodProgramCertDate", h."Rank", h."Size", h."Percentile", h."IncomeTotal", h."FoodProgramSize",
           h."FoodProgramIncomeTotal", h."WaiveFee", h."WaiveFoodProgramEligibility", h."UpdateUserID", h."UpdateDate",
           h."EntryUserID", h."EntryDate",
           (SELECT e."Eligibility" FROM "sfrmFamilyIncomeFee_FoodProgramEligibility"(h."IncomeFeeID", h."FoodProgramCertDate",
                h."FoodProgramSize", h."FoodProgramIncomeTotal", false, h."WaiveFoodProgramEligibility") e),
           CASE WHEN f."OnAid" AND (f."CashAidTermDate" IS NULL OR f."CashAidTermDate" >= h."EffectiveDate") THEN 'Yes' ELSE 'No' END,
           CASE WHEN h."WaiveFee" THEN 0 ELSE coalesce(fee."FTFee", 0) END,
           CASE WHEN h."WaiveFee" THEN 0 ELSE coalesce(fee."PTFee", 0) END,
           h."Report801Aand801BSize"
    FROM "tblFamilyIncomeFeeHistory" h
    JOIN "tblFamily" f ON f."FamilyID" = h."FamilyID"
    LEFT JOIN LATERAL "spGetFamilyFee"(h."FamilyID", h."FamilyFeeEffectiveDate", h."Size", h."IncomeTotal",
        (SELECT g."FamilyFeeDescriptionID" FROM "sfrmFamilyIncomeFee_GetFamilyFeeSchedule"(h."FamilyID", h."FamilyFeeEffectiveDate") g)) fee ON true
    WHERE (coalesce("criIncomeFeeID", 0) = 0 OR h."IncomeFeeID" = "criIncomeFeeID")
      AND (coalesce("criIncomeFeeID", 0) <> 0 OR h."FamilyID" = "criFamilyID")
      AND ("criEffectiveDate" IS NULL OR h."EffectiveDate" <= "criEffectiveDate")
    ORDER BY h."EffectiveDate" DESC, h."IncomeFeeID" DESC
$$;

-- The database server's version and names (Home/About).
CREATE OR REPLACE FUNCTION "GetSQLInformation"()
RETURNS TABLE ("SQLVersion" text, "DataBaseName" text, "ServerName" text)
LANGUAGE sql STABLE AS $$
    SELECT version(), current_database()::text, coalesce(host(inet_server_addr()), 'localhost') || ':' || current_setting('port')
$$;

-- Copies a notice of action (FamilyNOARepository.CopyNOA): a new notice under the next FamilyNOAID, dated today,
-- entered by the user, not yet printed, with the original's children, schedules and required documents. Returns
-- the new notice's ID, none when the original is missing.
CREATE OR REPLACE FUNCTION "FamilyNOA_Copy"("criFamilyNOAID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS SETOF integer LANGUAGE plpgsql AS $$
DECLARE
    original "tlnkFamilyNOA";
    newid integer;
BEGIN
    SELECT * INTO original FROM "tlnkFamilyNOA" WHERE "FamilyNOAID" = "criFamilyNOAID";
    IF NOT FOUND THEN RETURN; END IF;
    newid := "spGetNextID"('FamilyNOAID');
    INSERT INTO "tlnkFamilyNOA" SELECT (jsonb_populate_record(original, jsonb_build_object('FamilyNOAID', newid,
        'NOADate', localtimestamp(0), 'Printed', false, 'EntryUserID', "criUserID", 'EntryDate', localtimestamp(0),
        'UpdateUserID', NULL, 'UpdateDate', NULL))).*;
    INSERT INTO "tlnkFamilyNOAChildProvider" ("FamilyNOAID", "ChildID", "ProviderID")
        SELECT newid, "ChildID", "ProviderID" FROM "tlnkFamilyNOAChildProvider" WHERE "FamilyNOAID" = "criFamilyNOAID";
    INSERT INTO "tlnkFamilyNOAChildSchedule" ("FamilyNOAID", "ScheduleID")
        SELECT newid, "ScheduleID" FROM "tlnkFamilyNOAChildSchedule" WHERE "FamilyNOAID" = "criFamilyNOAID";
    INSERT INTO "tlnkFamilyNOARequiredDocument" ("FamilyNOAID", "RequiredDocumentID")
        SELECT newid, "RequiredDocumentID" FROM "tlnkFamilyNOARequiredDocument" WHERE "FamilyNOAID" = "criFamilyNOAID";
    RETURN NEXT newid;
END
$$;

-- The required documents a notice asks for (criAssigned 1: those linked to it) or may still ask for (0: the active
-- ones not linked); the view shows the English or Spanish name by criLanguage.
CREATE OR REPLACE FUNCTION "FamilyRequestDocumentation_RequiredDocuments"("criFamilyRequestForDocumentationID" integer DEFAULT NULL,
    "criLanguage" smallint DEFAULT NULL, "criAssigned" smallint DEFAULT NULL)
RETURNS SETOF "tlkpRequiredDocument" LANGUAGE sql STABLE AS $$
    SELECT d.* FROM "tlkpRequiredDocument" d
    WHERE CASE WHEN coalesce("criAssigned", 0) = 1
               THEN EXISTS (SELECT 1 FROM "tlnkFamilyNOARequiredDocument" l WHERE l."FamilyNOAID" = "criFamilyRequestForDocumentationID" AND l."RequiredDocumentID" = d."RequiredDocumentID")
               ELSE NOT d."Inactive" AND NOT EXISTS (SELECT 1 FROM "tlnkFamilyNOARequiredDocument" l WHERE l."FamilyNOAID" = "criFamilyRequestForDocumentationID" AND l."RequiredDocumentID" = d."RequiredDocumentID") END
$$;

-- Payment plans. A plan's ledger rows (tblARLedger) carry the reference PP<plan ID>: a credit that closes each
-- invoice the plan takes over, and one new invoice per payment. The transaction type is the one coded 04 (seed.sql; 0 where
-- none is).
CREATE OR REPLACE FUNCTION "sfrmFamily_subPaymentPlan_InvoiceBalance"("criPaymentPlanID" integer DEFAULT NULL,
    "criFamilyID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criCreationDate" timestamp DEFAULT NULL,
    "criInvoiceIDList" text DEFAULT NULL, "criNumberOfPayments" integer DEFAULT NULL, "criTotalAmount" numeric DEFAULT NULL,
    "criUserID" integer DEFAULT NULL)
RETURNS integer LANGUAGE plpgsql AS $$
DECLARE
    ref text := 'PP' || "criPaymentPlanID";
    ttype integer := coalesce((SELECT t."TransactionTypeID" FROM "tlkpTransactionType" t WHERE t."TransactionTypeCode" = '04' LIMIT 1), 0);
    payments integer := greatest(coalesce("criNumberOfPayments", 1), 1);
    each numeric := round(coalesce("criTotalAmount", 0) / greatest(coalesce("criNumberOfPayments", 1), 1), 2);
    i integer;
BEGIN
    INSERT INTO "tblARLedger" ("LedgerDate", "BatchID", "InvoiceID", "InvoiceDate", "FamilyID", "ProgramID", "Total",
                               "TransactionTypeID", "ReferenceNo", "Description", "UserID", "Void")
    SELECT coalesce("criCreationDate", localtimestamp(0)), "criPaymentPlanID", l."InvoiceID", min(l."InvoiceDate"), "criFamilyID",
           max(l."ProgramID"), -sum(l."Total"), ttype, ref, 'Moved to payment plan ' || "criPaymentPlanID", "criUserID", false
    FROM "tblARLedger" l
    WHERE l."FamilyID" = "criFamilyID" AND NOT l."Void"
      AND l."InvoiceID"::text = ANY (string_to_array(replace(coalesce("criInvoiceIDList", ''), ' ', ''), ','))
    GROUP BY l."InvoiceID" HAVING sum(l."Total") <> 0;
    FOR i IN 1..payments LOOP
        INSERT INTO "tblARLedger" ("LedgerDate", "BatchID", "InvoiceID", "InvoiceDate", "FamilyID", "Total", "TransactionTypeID",
                                   "ReferenceNo", "Description", "UserID", "Void")
        VALUES (coalesce("criCreationDate", localtimestamp(0)), "criPaymentPlanID", "spGetNextID"('InvoiceID'),
                coalesce("criStartDate", localtimestamp(0)) + (i - 1) * interval '1 month', "criFamilyID",
                CASE WHEN i = payments THEN coalesce("criTotalAmount", 0) - each * (payments - 1) ELSE each END,
                ttype, ref, format('Payment plan %s: payment %s of %s', "criPaymentPlanID", i, payments), "criUserID", false);
    END LOOP;
    RETURN payments;
END
$$;

-- Posts a queued payment plan (FamilyPaymentPlanQueueRepository.post): the plan is made from the queue row, its
-- invoices are moved into it, and the row leaves the queue.
CREATE OR REPLACE FUNCTION "sinsFamilyPaymentPlan"("criPaymentPlanQueueID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS integer LANGUAGE plpgsql AS $$
DECLARE
    q "tblFamilyPaymentPlanQueue";
    planid integer;
BEGIN
    SELECT * INTO q FROM "tblFamilyPaymentPlanQueue" WHERE "PaymentPlanQueueID" = "criPaymentPlanQueueID" AND NOT "Void";
    IF NOT FOUND THEN RETURN 0; END IF;
    INSERT INTO "tblFamilyPaymentPlan" ("FamilyID", "CreationDate", "EffectiveDate", "Description", "TotalAmount", "NumberOfPayments", "Void")
    VALUES (q."FamilyID", coalesce(q."CreationDate", localtimestamp(0)), q."EffectiveDate", q."Description", q."TotalAmount", q."NumberOfPayments", false)
    RETURNING "PaymentPlanID" INTO planid;
    PERFORM "sfrmFamily_subPaymentPlan_InvoiceBalance"(planid, q."FamilyID", q."EffectiveDate", q."CreationDate", q."InvoiceIDs",
                                                        q."NumberOfPayments", q."TotalAmount", "criUserID");
    DELETE FROM "tblFamilyPaymentPlanQueue" WHERE "PaymentPlanQueueID" = q."PaymentPlanQueueID";
    RETURN planid;
END
$$;

-- Activity on a queued plan's invoices since it was queued (ledger rows entered after its entry date): the queue
-- screen warns before posting over it.
CREATE OR REPLACE FUNCTION "sfrmFamilyPaymentPlanQueue_FutureActivity"("criFamilyPaymentPlanQueueID" integer DEFAULT NULL)
RETURNS TABLE ("FutureActivity" integer) LANGUAGE sql STABLE AS $$
    SELECT count(l.*)::integer FROM "tblFamilyPaymentPlanQueue" q
    JOIN "tblARLedger" l ON l."FamilyID" = q."FamilyID" AND NOT l."Void"
        AND l."InvoiceID"::text = ANY (string_to_array(replace(coalesce(q."InvoiceIDs", ''), ' ', ''), ','))
        AND l."LedgerDate" > coalesce(q."EntryDate", q."CreationDate", '-infinity')
    WHERE q."PaymentPlanQueueID" = "criFamilyPaymentPlanQueueID"
$$;

-- A family's payment plans with the invoices each made and what is left to pay on them.
CREATE OR REPLACE FUNCTION "Family_lstPaymentPlan"("criFamilyID" integer DEFAULT NULL, "criDebug" integer DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "CreationDate" timestamp, "EffectiveDate" timestamp, "Description" text,
    "TotalAmount" numeric, "InvoiceIDs" text, "ID" integer, "NumberOfPayments" integer, "Balance" numeric)
LANGUAGE sql STABLE AS $$
    SELECT p."FamilyID", p."CreationDate", p."EffectiveDate", p."Description", p."TotalAmount",
           (SELECT string_agg(DISTINCT l."InvoiceID"::text, ',') FROM "tblARLedger" l
            WHERE l."ReferenceNo" = 'PP' || p."PaymentPlanID" AND l."FamilyID" = p."FamilyID" AND l."Total" > 0),
           p."PaymentPlanID", p."NumberOfPayments",
           coalesce((SELECT sum(l."Total") FROM "tblARLedger" l WHERE l."FamilyID" = p."FamilyID" AND NOT l."Void"
                     AND l."InvoiceID" IN (SELECT x."InvoiceID" FROM "tblARLedger" x
                                           WHERE x."ReferenceNo" = 'PP' || p."PaymentPlanID" AND x."Total" > 0)), 0)
    FROM "tblFamilyPaymentPlan" p
    WHERE p."FamilyID" = "criFamilyID" AND NOT p."Void"
$$;

-- The ledger rows of a plan's invoices: its payments due and what was paid on them.
CREATE OR REPLACE FUNCTION "FamilyPaymentPlan_lstDetail"("criPaymentPlanID" integer DEFAULT NULL)
RETURNS TABLE ("InvoiceID" integer, "TransactionTypeID" integer, "TransactionType" text, "PaymentMethodID" integer,
    "PaymentMethod" text, "DueDate" text, "TransactionDate" text, "Amount" numeric, "ProgramName" text)
LANGUAGE sql STABLE AS $$
    SELECT l."InvoiceID", l."TransactionTypeID", t."TransactionType", l."PaymentMethodID", m."PaymentMethod",
           to_char(l."InvoiceDate", 'MM/DD/YYYY'), to_char(l."LedgerDate", 'MM/DD/YYYY'), l."Total", pr."ProgramName"
    FROM "tblARLedger" l
    LEFT JOIN "tlkpTransactionType" t ON t."TransactionTypeID" = l."TransactionTypeID"
    LEFT JOIN "tlkpPaymentMethod" m ON m."PaymentMethodID" = l."PaymentMethodID"
    LEFT JOIN "tblProgram" pr ON pr."ProgramID" = l."ProgramID"
    WHERE NOT l."Void" AND l."InvoiceID" IN (SELECT x."InvoiceID" FROM "tblARLedger" x
                                            WHERE x."ReferenceNo" = 'PP' || "criPaymentPlanID" AND x."Total" > 0)
    ORDER BY l."InvoiceDate", l."InvoiceID", l."LedgerID"
$$;

-- Paid attendance (tblAttendanceHistory) of the family's children after a termination date: the case information
-- screen refuses a termination date that payments already follow. Every case
-- information save runs it.
CREATE OR REPLACE FUNCTION "sfrmFamily_ValidateTermDateCascade"("criFamilyID" integer DEFAULT NULL, "criTermDate" timestamp DEFAULT NULL)
RETURNS integer LANGUAGE sql STABLE AS $$
    SELECT count(*)::integer FROM "tblAttendanceHistory" a JOIN "tblChild" c ON c."ChildID" = a."ChildID"
    WHERE c."FamilyID" = "criFamilyID" AND "criTermDate" IS NOT NULL AND a."AttendanceDate" > "criTermDate"
$$;

-- The contacts of a family's service needs (FamilyServiceNeedController), each with its communication type and the
-- name of the need it belongs to ('' where there is none: the result type holds neither as null, and a null one made
-- the whole needs tab answer 'No records.').
CREATE OR REPLACE FUNCTION "FamilyServiceNeed_lstContacts"("criFamilyID" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "ContactName" text, "PhoneNumber" text, "Extension" text, "CommType" text, "Description" text)
LANGUAGE sql STABLE AS $$
    SELECT c."FamilyServiceNeedContactsID", c."ContactName", c."PhoneNumber", c."Extension", coalesce(t."CommType", ''), coalesce(n."Name", '')
    FROM "tlnkFamilyServiceNeedContacts" c
    JOIN "tblFamilyServiceNeed" n ON n."FamilyServiceNeedID" = c."FamilyServiceNeedID"
    LEFT JOIN "tlkpCommunicationType" t ON t."CommTypeID" = c."CommTypeID"
    WHERE n."FamilyID" = "criFamilyID"
    ORDER BY n."FamilyServiceNeedID", c."FamilyServiceNeedContactsID"
$$;

-- A text as a field of the CARE export: quoted (inner quotes doubled) where it holds a comma or a quote, as the CARE
-- import reads a quoted field; else as it is.
CREATE OR REPLACE FUNCTION "csvField"(v text) RETURNS text
LANGUAGE sql IMMUTABLE AS $$
    SELECT CASE WHEN v ~ '[,"]' THEN '"' || replace(v, '"', '""') || '"' ELSE v END
$$;

-- The CARE export of families (Home/UpdateExportCARERecords): one line a record in the layout that the CARE import
-- (UpdateImportCARERecords) reads back, comma separated, empty for a missing value: HF1 the family (codes for relationship, ethnicity,
-- language, county and termination reason; a name, address or city quoted by csvField where it holds a comma), HF2 its
-- eligibilities, HF3 its need statuses. The caller writes every
-- row of every result set, its columns joined by commas; here each row is a whole line, families first, each
-- family's records together. Families of the division (0: all) served in the period, with a child scheduled in a
-- program of the program group when one is given.
CREATE OR REPLACE FUNCTION "spExportCARE_Family"("criDivisionID" integer DEFAULT NULL, "criProgramGroupID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("Line" text) LANGUAGE sql STABLE AS $$
    WITH fam AS (
        SELECT f.*, coalesce(nullif(f."FamilyUniqueID", ''), f."FamilyID"::text) AS uid
        FROM "tblFamily" f
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND ("criStopDate" IS NULL OR f."FirstServedDate" IS NULL OR f."FirstServedDate" <= "criStopDate")
          AND ("criStartDate" IS NULL OR f."TermDate" IS NULL OR f."TermDate" >= "criStartDate")
          AND (coalesce("criProgramGroupID", 0) = 0 OR EXISTS (
                SELECT 1 FROM "tblChild" c JOIN "tblSchedule" s ON s."ChildID" = c."ChildID"
                JOIN "tblScheduleDetail" d ON d."ScheduleID" = s."ScheduleID"
                JOIN "tlnkProgramGroupProgram" g ON g."ProgramID" = d."ProgramID" AND g."ProgramGroupID" = "criProgramGroupID"
                WHERE c."FamilyID" = f."FamilyID"))
    ),
    lines AS (
        SELECT f."FamilyID", 1 AS kind, 0 AS seq, concat_ws(',', 'HF1', f.uid, coalesce(to_char(f."FirstServedDate", 'MM/DD/YYYY'), ''),
               coalesce(to_char(f."CertStartDate", 'MM/DD/YYYY'), ''), coalesce(to_char(f."CertStopDate", 'MM/DD/YYYY'), ''), coalesce(to_char(f."TermDate", 'MM/DD/YYYY'), ''),
               coalesce(r1."RelationshipCode", ''), "csvField"(coalesce(f."PrimaryFirstName", '')), "csvField"(coalesce(f."PrimaryLastName", '')),
               coalesce(f."PrimarySSN", ''), coalesce(to_char(f."PrimaryDOB", 'MM/DD/YYYY'), ''), coalesce(f."PrimaryGenderID"::text, ''),
               coalesce(e1."EthnicityCode", ''), coalesce(l1."NativeLanguageCode", ''), coalesce(f."PrimaryHomePhone", ''),
               coalesce(r2."RelationshipCode", ''), "csvField"(coalesce(f."SecondaryFirstName", '')), "csvField"(coalesce(f."SecondaryLastName", '')),
               coalesce(f."SecondarySSN", ''), coalesce(to_char(f."SecondaryDOB", 'MM/DD/YYYY'), ''), coalesce(f."SecondaryGenderID"::text, ''),
               coalesce(e2."EthnicityCode", ''), coalesce(l2."NativeLanguageCode", ''), coalesce(f."SecondaryHomePhone", ''),
               "csvField"(coalesce(f."Address1", '')), "csvField"(coalesce(f."Address2", '')), "csvField"(coalesce(f."City", '')), coalesce(f."State", ''),
               coalesce(f."ZipCode", ''), "csvField"(coalesce(f."MailAddress1", '')), "csvField"(coalesce(f."MailAddress2", '')), "csvField"(coalesce(f."MailCity", '')),
               coalesce(f."MailState", ''), coalesce(f."MailZipCode", ''), coalesce(f."PrimaryEmailAddress", ''),
               coalesce(f."SecondaryEmailAddress", ''), coalesce(cn."FIPSCountyCode", ''), f."WaiveFee"::text, f."Spanish"::text, f."SingleParent"::text,
               coalesce(f."CaseNumber", ''), coalesce(f."FoodProgramCaseNumber", ''), coalesce(f."CalWORKsID", ''),
               coalesce(f."FDPIRID", ''), coalesce(f."KINGAPID", ''), coalesce(to_char(f."PaymentPlanDate", 'MM/DD/YYYY'), ''), f."SSNConsent"::text,
               coalesce(to_char(f."CashAidTermDate", 'MM/DD/YYYY'), ''), coalesce(to_char(f."IneligibilityDate", 'MM/DD/YYYY'), ''),
               coalesce(to_char(f."Stage1Date", 'MM/DD/YYYY'), ''), coalesce(to_char(f."Stage2Date", 'MM/DD/YYYY'), ''), coalesce(to_char(f."Stage3Date", 'MM/DD/YYYY'), ''),
               coalesce(to_char(f."DiversionDate", 'MM/DD/YYYY'), ''), coalesce(to_char(f."Stage1Stop", 'MM/DD/YYYY'), ''), coalesce(to_char(f."Stage2Stop", 'MM/DD/YYYY'), ''),
               coalesce(to_char(f."Stage3Stop", 'MM/DD/YYYY'), ''), f."OnAid"::text, f."NoLongerOnAid"::text, f."TwoParent"::text, coalesce(t."TerminationReasonCode", ''))
        FROM fam f
        LEFT JOIN "tlkpRelationship" r1 ON r1."RelationshipID" = f."PrimaryRelationshipID"
        LEFT JOIN "tlkpRelationship" r2 ON r2."RelationshipID" = f."SecondaryRelationshipID"
        LEFT JOIN "tlkpEthnicity" e1 ON e1."EthnicityID" = f."PrimaryEthnicityID"
        LEFT JOIN "tlkpEthnicity" e2 ON e2."EthnicityID" = f."SecondaryEthnicityID"
        LEFT JOIN "tlkpNativeLanguage" l1 ON l1."NativeLanguageID" = f."PrimaryNativeLanguageID"
        LEFT JOIN "tlkpNativeLanguage" l2 ON l2."NativeLanguageID" = f."SecondaryNativeLanguageID"
        LEFT JOIN "tsysFIPSCounty" cn ON cn."FIPSCountyID" = f."FIPSCountyID"
        LEFT JOIN "tlkpTerminationReason" t ON t."TerminationReasonID" = f."TerminationReasonID"
        UNION ALL
        SELECT f."FamilyID", 2, e."FamilyEligibilityID", concat_ws(',', 'HF2', f.uid, e."EligibilityID")
        FROM fam f JOIN "tlnkFamilyEligibility" e ON e."FamilyID" = f."FamilyID"
        UNION ALL
        SELECT f."FamilyID", 3, n."FamilyNeedStatusID", concat_ws(',', 'HF3', f.uid, coalesce(s."NeedStatusCode", ''), coalesce(n."FamilyMemberID"::text, ''),
               coalesce(to_char(n."StartDate", 'MM/DD/YYYY'), ''), coalesce(to_char(n."StopDate", 'MM/DD/YYYY'), ''))
        FROM fam f JOIN "tlnkFamilyNeedStatus" n ON n."FamilyID" = f."FamilyID" JOIN "tlkpNeedStatus" s ON s."NeedStatusID" = n."NeedStatusID"
    )
    SELECT x.line FROM (SELECT l."FamilyID", l.kind, l.seq, l.concat_ws AS line FROM lines l) x ORDER BY x."FamilyID", x.kind, x.seq
$$;

-- ValidateFamilyLockBy8501 (every service need save runs it): whether the need's date named by criCalledField
-- (ServiceStartDate or ServiceStopDate) is clear of the family's 8501 lock, the latest effective date in
-- tblFENVARIO8501Queue; the lock date is the ErrorMessage.
CREATE OR REPLACE FUNCTION "sfrmFamilyServiceNeed_ValidateFamilyLock"("criFamilyServiceNeedID" integer DEFAULT NULL,
    "criFamilyID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criCalledField" text DEFAULT NULL, "criIsNew" boolean DEFAULT NULL)
RETURNS TABLE ("IsValid" boolean, "ErrorMessage" text)
LANGUAGE sql STABLE AS $$
    SELECT l.lockdate IS NULL OR coalesce(CASE WHEN "criCalledField" LIKE '%Start%' THEN "criStartDate" ELSE "criStopDate" END, 'infinity') >= l.lockdate,
           to_char(l.lockdate, 'FMMM/FMDD/YYYY')
    FROM (SELECT max(q."EffectiveDate") AS lockdate FROM "tblFENVARIO8501Queue" q WHERE q."FamilyID" = "criFamilyID") l
$$;

-- The employment and school schedule screens edit a working copy of a schedule's day/time lines
-- (tmpFamily<kind>ScheduleDetail and its Day rows, each line remembering its source): cf_ScheduleToTemp copies the
-- schedule's lines afresh into it (Show, RefreshTempSched), cf_ScheduleFromTemp writes it back on Update (lines
-- removed from the copy deleted, changed ones updated, new ones added, each line's days replaced by the copy's).
-- The employment copy's day rows take their keys from the FamilyEmploymentScheduleDay counter, as the screen does.
CREATE OR REPLACE FUNCTION "cf_ScheduleToTemp"(kind text, scheduleid integer, dayid text)
RETURNS void
LANGUAGE plpgsql AS $$
BEGIN
    EXECUTE format('DELETE FROM "tmpFamily%1$sScheduleDetailDay" dd USING "tmpFamily%1$sScheduleDetail" t
                    WHERE dd."Family%1$sScheduleDetailID" = t."Family%1$sScheduleDetailID" AND t."Family%1$sScheduleID" = $1;
                    DELETE FROM "tmpFamily%1$sScheduleDetail" t WHERE t."Family%1$sScheduleID" = $1', kind) USING scheduleid;
    EXECUTE format('INSERT INTO "tmpFamily%1$sScheduleDetail" ("SourceFamily%1$sScheduleDetailID", "Family%1$sScheduleID", "Variable",
                        "StartTime", "StopTime", "Hours", "WeeklyHours")
                    SELECT d."Family%1$sScheduleDetailID", d."Family%1$sScheduleID", d."Variable", d."StartTime", d."StopTime", d."Hours", d."WeeklyHours"
                    FROM "tblFamily%1$sScheduleDetail" d WHERE d."Family%1$sScheduleID" = $1 ORDER BY d."Family%1$sScheduleDetailID"', kind) USING scheduleid;
    EXECUTE format('INSERT INTO "tmpFamily%1$sScheduleDetailDay" ("Family%1$sScheduleDetailDayID", "Family%1$sScheduleDetailID", "DayID")
                    SELECT %2$s, t."Family%1$sScheduleDetailID", dd."DayID"
                    FROM "tblFamily%1$sScheduleDetailDay" dd JOIN "tmpFamily%1$sScheduleDetail" t ON t."SourceFamily%1$sScheduleDetailID" = dd."Family%1$sScheduleDetailID"
                    WHERE t."Family%1$sScheduleID" = $1', kind, dayid) USING scheduleid;
END
$$;

CREATE OR REPLACE FUNCTION "cf_ScheduleFromTemp"(kind text, scheduleid integer)
RETURNS void
LANGUAGE plpgsql AS $$
DECLARE
    t record;
    newid integer;
BEGIN
    EXECUTE format('DELETE FROM "tblFamily%1$sScheduleDetailDay" dd USING "tblFamily%1$sScheduleDetail" d
                    WHERE dd."Family%1$sScheduleDetailID" = d."Family%1$sScheduleDetailID" AND d."Family%1$sScheduleID" = $1;
                    DELETE FROM "tblFamily%1$sScheduleDetail" d WHERE d."Family%1$sScheduleID" = $1 AND NOT EXISTS (SELECT 1 FROM "tmpFamily%1$sScheduleDetail" x
                        WHERE x."Family%1$sScheduleID" = $1 AND x."SourceFamily%1$sScheduleDetailID" = d."Family%1$sScheduleDetailID")', kind) USING scheduleid;
    FOR t IN EXECUTE format('SELECT x."Family%1$sScheduleDetailID" AS id, x."SourceFamily%1$sScheduleDetailID" AS source, x.* FROM "tmpFamily%1$sScheduleDetail" x
                             WHERE x."Family%1$sScheduleID" = $1 ORDER BY 1', kind) USING scheduleid LOOP
        EXECUTE format('UPDATE "tblFamily%1$sScheduleDetail" d SET "Variable" = $2, "StartTime" = $3, "StopTime" = $4, "Hours" = $5, "WeeklyHours" = $6
                        WHERE d."Family%1$sScheduleDetailID" = $1 AND d."Family%1$sScheduleID" = $7 RETURNING d."Family%1$sScheduleDetailID"', kind)
            INTO newid USING t.source, t."Variable", t."StartTime", t."StopTime", t."Hours", t."WeeklyHours", scheduleid;
        IF newid IS NULL THEN
            EXECUTE format('INSERT INTO "tblFamily%1$sScheduleDetail" ("Family%1$sScheduleID", "Variable", "StartTime", "StopTime", "Hours", "WeeklyHours")
                            VALUES ($1, $2, $3, $4, $5, $6) RETURNING "Family%1$sScheduleDetailID"', kind)
                INTO newid USING scheduleid, t."Variable", t."StartTime", t."StopTime", t."Hours", t."WeeklyHours";
            EXECUTE format('UPDATE "tmpFamily%1$sScheduleDetail" x SET "SourceFamily%1$sScheduleDetailID" = $1 WHERE x."Family%1$sScheduleDetailID" = $2', kind) USING newid, t.id;
        END IF;
        EXECUTE format('INSERT INTO "tblFamily%1$sScheduleDetailDay" ("Family%1$sScheduleDetailID", "DayID")
                        SELECT $1, dd."DayID" FROM "tmpFamily%1$sScheduleDetailDay" dd WHERE dd."Family%1$sScheduleDetailID" = $2', kind) USING newid, t.id;
    END LOOP;
END
$$;

-- FamilyEmploymentRepository / FamilySchoolRepository MoveToTemp and MoveFromTemp.
CREATE OR REPLACE FUNCTION "spTransferFamilyEmploymentScheduleToTemp"("criFamilyEmploymentScheduleID" integer DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$ SELECT "cf_ScheduleToTemp"('Employment', "criFamilyEmploymentScheduleID", '"spGetNextID"(''FamilyEmploymentScheduleDay'')') $$;
CREATE OR REPLACE FUNCTION "spTransferFamilyEmploymentScheduleFromTemp"("criFamilyEmploymentScheduleID" integer DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$ SELECT "cf_ScheduleFromTemp"('Employment', "criFamilyEmploymentScheduleID") $$;
CREATE OR REPLACE FUNCTION "spTransferFamilySchoolScheduleToTemp"("criFamilySchoolScheduleID" integer DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$ SELECT "cf_ScheduleToTemp"('School', "criFamilySchoolScheduleID",
    'nextval(pg_get_serial_sequence(''"tmpFamilySchoolScheduleDetailDay"'', ''FamilySchoolScheduleDetailDayID''))') $$;
CREATE OR REPLACE FUNCTION "spTransferFamilySchoolScheduleFromTemp"("criFamilySchoolScheduleID" integer DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$ SELECT "cf_ScheduleFromTemp"('School', "criFamilySchoolScheduleID") $$;

-- FamilyRepository.CreateDivisionHistory (Case information saved with another division, the FamilyDivisionHistory
-- option on): the family's record as it stands before the change, kept with the transfer date, its primary
-- specialist and the user who made it.
CREATE OR REPLACE FUNCTION "sinsFamilyDivisionHistory"("criFamilyID" integer DEFAULT NULL, "criTransferDate" timestamp DEFAULT NULL)
RETURNS void
LANGUAGE sql AS $$
    INSERT INTO "tblFamilyDivisionHistory" ("TransferDate", "SpecialistID", "EntryUserID", "EntryDate", "FamilyID", "FirstServedDate", "CertStartDate", "CertStopDate", "TermDate", "PrimaryRelationshipID",
        "PrimaryFirstName", "PrimaryLastName", "PrimarySSN", "PrimaryDOB", "PrimaryGenderID", "PrimaryEthnicityID",
        "PrimaryNativeLanguageID", "PrimaryHomePhone", "PrimaryAttendanceCode", "PrimaryBillingCategoryID",
        "SecondaryRelationshipID", "SecondaryFirstName", "SecondaryLastName", "SecondarySSN", "SecondaryDOB",
        "SecondaryGenderID", "SecondaryEthnicityID", "SecondaryNativeLanguageID", "SecondaryHomePhone",
        "SecondaryAttendanceCode", "SecondaryBillingCategoryID", "Address1", "Address2", "City", "State", "ZipCode",
        "MailAddress1", "MailAddress2", "MailCity", "MailState", "MailZipCode", "PrimaryEmailAddress",
        "SecondaryEmailAddress", "FIPSCountyID", "WaiveFee", "Spanish", "SingleParent", "CaseNumber", "PID",
        "FoodProgramCaseNumber", "CalWORKsID", "FDPIRID", "KINGAPID", "PaymentPlanDate", "FamilyWaitingListID",
        "DivisionID", "SSNConsent", "Certified", "FamilyFeeSchedule", "CashAidTermDate", "IneligibilityDate",
        "Stage1Date", "Stage2Date", "Stage3Date", "DiversionDate", "Stage1Stop", "Stage2Stop", "Stage3Stop", "OnAid",
        "NoLongerOnAid", "TwoParent", "TerminationReasonID", "IntakeIDP1", "IntakeIDP2", "UpdateUserID", "UpdateDate")
    SELECT "criTransferDate", (SELECT s."SpecialistID" FROM "tlnkFamilySpecialist" s WHERE s."FamilyID" = f."FamilyID" ORDER BY s."PrimarySpecialist" DESC, s."FamilySpecialistID" LIMIT 1),
        nullif(current_setting('care.user_id', true), '')::integer, localtimestamp, f."FamilyID", f."FirstServedDate", f."CertStartDate", f."CertStopDate", f."TermDate",
        f."PrimaryRelationshipID", f."PrimaryFirstName", f."PrimaryLastName", f."PrimarySSN", f."PrimaryDOB",
        f."PrimaryGenderID", f."PrimaryEthnicityID", f."PrimaryNativeLanguageID", f."PrimaryHomePhone",
        f."PrimaryAttendanceCode", f."PrimaryBillingCategoryID", f."SecondaryRelationshipID", f."SecondaryFirstName",
        f."SecondaryLastName", f."SecondarySSN", f."SecondaryDOB", f."SecondaryGenderID", f."SecondaryEthnicityID",
        f."SecondaryNativeLanguageID", f."SecondaryHomePhone", f."SecondaryAttendanceCode",
        f."SecondaryBillingCategoryID", f."Address1", f."Address2", f."City", f."State", f."ZipCode",
        f."MailAddress1", f."MailAddress2", f."MailCity", f."MailState", f."MailZipCode", f."PrimaryEmailAddress",
        f."SecondaryEmailAddress", f."FIPSCountyID", f."WaiveFee", f."Spanish", f."SingleParent", f."CaseNumber",
        f."PID", f."FoodProgramCaseNumber", f."CalWORKsID", f."FDPIRID", f."KINGAPID", f."PaymentPlanDate",
        f."FamilyWaitingListID", f."DivisionID", f."SSNConsent", f."Certified", f."FamilyFeeSchedule",
        f."CashAidTermDate", f."IneligibilityDate", f."Stage1Date", f."Stage2Date", f."Stage3Date", f."DiversionDate",
        f."Stage1Stop", f."Stage2Stop", f."Stage3Stop", f."OnAid", f."NoLongerOnAid", f."TwoParent",
        f."TerminationReasonID", f."IntakeIDP1", f."IntakeIDP2", f."UpdateUserID", f."UpdateDate"
    FROM "tblFamily" f WHERE f."FamilyID" = "criFamilyID"
$$;

-- The E-List import (Home/UpdateImportEListRecord): a county E-List family (its F line) added under the ID the
-- screen took, each code (relationship, language, gender, ethnicity, FIPS county) turned into its lookup's ID;
-- the count of rows added.
CREATE OR REPLACE FUNCTION "CountyCELinsFamily"("paramFamilyID" integer DEFAULT NULL, "paramCaseNumber" text DEFAULT NULL,
    "paramPrimaryFirstName" text DEFAULT NULL, "paramPrimaryLastName" text DEFAULT NULL, "paramPrimaryRelationshipCode" text DEFAULT NULL,
    "paramPrimaryDOB" timestamp DEFAULT NULL, "paramPrimarySSN" text DEFAULT NULL, "paramPrimaryNativeLanguageCode" text DEFAULT NULL,
    "paramPrimaryHomePhone" text DEFAULT NULL, "paramPrimaryWorkPhone" text DEFAULT NULL, "paramSecondaryFirstName" text DEFAULT NULL,
    "paramSecondaryLastName" text DEFAULT NULL, "paramSecondaryRelationshipCode" text DEFAULT NULL, "paramSecondaryDOB" timestamp DEFAULT NULL,
    "paramSecondarySSN" text DEFAULT NULL, "paramSecondaryNativeLanguageCode" text DEFAULT NULL, "paramSecondaryHomePhone" text DEFAULT NULL,
    "paramSecondaryWorkPhone" text DEFAULT NULL, "paramAddress1" text DEFAULT NULL, "paramAddress2" text DEFAULT NULL, "paramCity" text DEFAULT NULL,
    "paramState" text DEFAULT NULL, "paramZipCode" text DEFAULT NULL, "paramFIPSCountyCode" text DEFAULT NULL, "paramSingleParent" boolean DEFAULT NULL,
    "paramSSNConsent" boolean DEFAULT NULL, "paramCashAidTerm" boolean DEFAULT NULL, "paramCashAidTermDate" timestamp DEFAULT NULL,
    "paramDiversion" boolean DEFAULT NULL, "paramDiversionDate" timestamp DEFAULT NULL, "paramCPS" boolean DEFAULT NULL, "paramCPSDate" timestamp DEFAULT NULL,
    "paramPrimaryWorkExtension" text DEFAULT NULL, "paramSecondaryWorkExtension" text DEFAULT NULL, "paramDivisionID" integer DEFAULT NULL,
    "paramPrimaryEmail" text DEFAULT NULL, "paramSecondaryEmail" text DEFAULT NULL, "paramPrimaryGenderCode" text DEFAULT NULL,
    "paramSecondaryGenderCode" text DEFAULT NULL, "paramPrimaryEthnicityCode" text DEFAULT NULL, "paramSecondaryEthnicityCode" text DEFAULT NULL,
    "paramMailAddress1" text DEFAULT NULL, "paramMailAddress2" text DEFAULT NULL, "paramMailCity" text DEFAULT NULL, "paramMailState" text DEFAULT NULL,
    "paramMailZipCode" text DEFAULT NULL, "paramUserID" integer DEFAULT NULL)
RETURNS integer
LANGUAGE sql AS $$
    WITH added AS (
        INSERT INTO "tblFamily" ("FamilyID", "CaseNumber", "PrimaryFirstName", "PrimaryLastName", "PrimaryRelationshipID", "PrimaryDOB", "PrimarySSN",
            "PrimaryNativeLanguageID", "PrimaryHomePhone", "PrimaryWorkPhone", "SecondaryFirstName", "SecondaryLastName", "SecondaryRelationshipID",
            "SecondaryDOB", "SecondarySSN", "SecondaryNativeLanguageID", "SecondaryHomePhone", "SecondaryWorkPhone", "Address1", "Address2", "City",
            "State", "ZipCode", "FIPSCountyID", "SingleParent", "SSNConsent", "CashAidTermDate", "DiversionP", "DiversionDate",
            "PrimaryWorkPhoneExtension", "SecondaryWorkPhoneExtension", "DivisionID", "PrimaryEmailAddress", "SecondaryEmailAddress", "PrimaryGenderID",
            "SecondaryGenderID", "PrimaryEthnicityID", "SecondaryEthnicityID", "MailAddress1", "MailAddress2", "MailCity", "MailState", "MailZipCode",
            "WaiveFee", "Spanish", "Paperless", "Certified", "OnAid", "NoLongerOnAid", "TwoParent", "SecondaryAddSMS", "PrimaryAddSMS", "EntryUserID", "EntryDate")
        SELECT "paramFamilyID", "paramCaseNumber", "paramPrimaryFirstName", "paramPrimaryLastName",
            (SELECT r."RelationshipID" FROM "tlkpRelationship" r WHERE r."RelationshipCode" = "paramPrimaryRelationshipCode" LIMIT 1), "paramPrimaryDOB", "paramPrimarySSN",
            (SELECT l."NativeLanguageID" FROM "tlkpNativeLanguage" l WHERE l."NativeLanguageCode" = "paramPrimaryNativeLanguageCode" LIMIT 1),
            "paramPrimaryHomePhone", "paramPrimaryWorkPhone", "paramSecondaryFirstName", "paramSecondaryLastName",
            (SELECT r."RelationshipID" FROM "tlkpRelationship" r WHERE r."RelationshipCode" = "paramSecondaryRelationshipCode" LIMIT 1), "paramSecondaryDOB", "paramSecondarySSN",
            (SELECT l."NativeLanguageID" FROM "tlkpNativeLanguage" l WHERE l."NativeLanguageCode" = "paramSecondaryNativeLanguageCode" LIMIT 1),
            "paramSecondaryHomePhone", "paramSecondaryWorkPhone", "paramAddress1", "paramAddress2", "paramCity", "paramState", "paramZipCode",
            (SELECT c."FIPSCountyID" FROM "tsysFIPSCounty" c WHERE c."FIPSCountyCode" = "paramFIPSCountyCode" LIMIT 1),
            coalesce("paramSingleParent", false), coalesce("paramSSNConsent", false), "paramCashAidTermDate", coalesce("paramDiversion", false), "paramDiversionDate",
            "paramPrimaryWorkExtension", "paramSecondaryWorkExtension", "paramDivisionID", "paramPrimaryEmail", "paramSecondaryEmail",
            (SELECT g."GenderID" FROM "tlkpGender" g WHERE g."GenderCode" = "paramPrimaryGenderCode" LIMIT 1),
            (SELECT g."GenderID" FROM "tlkpGender" g WHERE g."GenderCode" = "paramSecondaryGenderCode" LIMIT 1),
            (SELECT e."EthnicityID" FROM "tlkpEthnicity" e WHERE e."EthnicityCode" = "paramPrimaryEthnicityCode" LIMIT 1),
            (SELECT e."EthnicityID" FROM "tlkpEthnicity" e WHERE e."EthnicityCode" = "paramSecondaryEthnicityCode" LIMIT 1),
            "paramMailAddress1", "paramMailAddress2", "paramMailCity", "paramMailState", "paramMailZipCode",
            false, false, false, false, false, false, false, false, false, "paramUserID", localtimestamp
        RETURNING 1)
    SELECT count(*)::integer FROM added
$$;

-- The E-List income: the family's income record (its I lines' first effective date, size and monthly total), its ID;
-- then each income line under it by its source's code.
CREATE OR REPLACE FUNCTION "CountyCELinsFamilyIncomeFeeHistory"("paramFamilyID" integer DEFAULT NULL, "paramEffectiveDate" timestamp DEFAULT NULL,
    "paramSize" integer DEFAULT NULL, "paramIncomeTotal" numeric DEFAULT NULL)
RETURNS TABLE ("IncomeFeeID" numeric)
LANGUAGE sql AS $$
    INSERT INTO "tblFamilyIncomeFeeHistory" ("FamilyID", "IncomeAssessment", "EffectiveDate", "Size", "IncomeTotal", "FamilyFeeType", "WaiveFee",
        "WaiveFoodProgramEligibility", "InitialStateMedian", "EntryDate")
    VALUES ("paramFamilyID", 0, coalesce("paramEffectiveDate", localtimestamp::date), "paramSize", "paramIncomeTotal", 0, false, false, false, localtimestamp)
    RETURNING "IncomeFeeID"::numeric
$$;

CREATE OR REPLACE FUNCTION "CountyCELinsFamilyIncome"("paramIncomeFeeID" integer DEFAULT NULL, "paramIncomeSourceCode" text DEFAULT NULL,
    "paramIncomeAmount" numeric DEFAULT NULL)
RETURNS integer
LANGUAGE sql AS $$
    WITH added AS (
        INSERT INTO "tlnkFamilyIncome" ("IncomeFeeID", "IncomeSourceID", "IncomeAmount")
        SELECT "paramIncomeFeeID", s."IncomeSourceID", coalesce("paramIncomeAmount", 0) FROM "tlkpIncomeSource" s
        WHERE s."IncomeSourceCode" = trim("paramIncomeSourceCode") ORDER BY s."IncomeSourceID" LIMIT 1
        RETURNING 1)
    SELECT count(*)::integer FROM added
$$;

-- The E-List eligibility (E line) and need status (N line: the family member's code, the need's code), by their codes.
CREATE OR REPLACE FUNCTION "CountyCELinsFamilyEligibility"("paramFamilyID" integer DEFAULT NULL, "paramEligibilityCode" text DEFAULT NULL)
RETURNS integer
LANGUAGE sql AS $$
    WITH added AS (
        INSERT INTO "tlnkFamilyEligibility" ("FamilyID", "EligibilityID", "StartDate", "EntryDate")
        SELECT "paramFamilyID", e."EligibilityID", localtimestamp::date, localtimestamp FROM "tlkpEligibility" e
        WHERE e."EligibilityCode" = trim("paramEligibilityCode") ORDER BY e."EligibilityID" LIMIT 1
        RETURNING 1)
    SELECT count(*)::integer FROM added
$$;

CREATE OR REPLACE FUNCTION "CountyCELinsFamilyNeedStatus"("paramFamilyID" integer DEFAULT NULL, "paramFamilyMemberCode" text DEFAULT NULL,
    "paramNeedStatusCode" text DEFAULT NULL)
RETURNS integer
LANGUAGE sql AS $$
    WITH added AS (
        INSERT INTO "tlnkFamilyNeedStatus" ("FamilyID", "NeedStatusID", "FamilyMemberID", "StartDate", "EntryDate")
        SELECT "paramFamilyID", n."NeedStatusID", (SELECT m."FamilyMemberID" FROM "tlkpFamilyMember" m WHERE m."FamilyMemberCode" = trim("paramFamilyMemberCode") LIMIT 1),
            localtimestamp::date, localtimestamp
        FROM "tlkpNeedStatus" n WHERE n."NeedStatusCode" = trim("paramNeedStatusCode") ORDER BY n."NeedStatusID" LIMIT 1
        RETURNING 1)
    SELECT count(*)::integer FROM added
$$;

-- The family's case notes found by the notes search (FamilyCaseNoteRepository.ListByQuery): criquery is the search
-- form's comma-separated terms, each of which a note's text must hold (all notes for an empty query), newest first.
CREATE OR REPLACE FUNCTION "Family_lstNotes"("criFamilyID" integer DEFAULT NULL, "criquery" text DEFAULT NULL)
RETURNS SETOF "tlnkFamilyNotes"
LANGUAGE sql STABLE AS $$
    SELECT n.* FROM "tlnkFamilyNotes" n
    WHERE n."FamilyID" = "criFamilyID"
      AND NOT EXISTS (SELECT 1 FROM unnest(string_to_array(coalesce("criquery", ''), ',')) t
                      WHERE trim(t) <> '' AND coalesce(n."Notes", '') NOT ILIKE '%' || trim(t) || '%')
    ORDER BY n."NotesDate" DESC, n."FamilyNotesID" DESC
$$;

-- A family case note copied into a provider's log (FamilyCaseNote/CopyToProviderLogNotes), and a provider log note
-- into a family's case notes (as the general note type, code 01): the new row's ID.
CREATE OR REPLACE FUNCTION "FamilyNotes_CopyToProviderLog"("criFamilyNotesID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criLogDate" timestamp DEFAULT NULL, "criLogNotes" text DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS integer
LANGUAGE sql AS $$
    INSERT INTO "tlnkProviderLog" ("ProviderLogID", "ProviderID", "LogDate", "LogNotes", "Viewed", "EntryUserID", "EntryDate")
    SELECT "spGetNextID"('ProviderLogID'), "criProviderID", coalesce("criLogDate", n."NotesDate"), coalesce("criLogNotes", n."Notes"), false, "criUserID", localtimestamp
    FROM (SELECT NULL) x LEFT JOIN "tlnkFamilyNotes" n ON n."FamilyNotesID" = "criFamilyNotesID"
    RETURNING "ProviderLogID"
$$;

CREATE OR REPLACE FUNCTION "ProviderLog_CopyToFamilyNotes"("criProviderLogID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criNotesDate" timestamp DEFAULT NULL, "criNotes" text DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS TABLE ("FamilyNotesID" integer)
LANGUAGE sql AS $$
    INSERT INTO "tlnkFamilyNotes" ("FamilyID", "NotesDate", "Notes", "FamilyNoteTypeID", "Viewed", "ProviderID", "EntryUserID", "EntryDate")
    SELECT "criFamilyID", coalesce("criNotesDate", l."LogDate", localtimestamp::date), coalesce("criNotes", l."LogNotes"),
        (SELECT t."FamilyNoteTypeID" FROM "tlkpFamilyNoteType" t ORDER BY t."FamilyNoteTypeCode" = '01' DESC, t."FamilyNoteTypeID" LIMIT 1),
        false, l."ProviderID", "criUserID", localtimestamp
    FROM (SELECT NULL) x LEFT JOIN "tlnkProviderLog" l ON l."ProviderLogID" = "criProviderLogID"
    RETURNING "FamilyNotesID"
$$;

-- The NOA template that an income record's notice takes when none is chosen (FamilyIncomeFeeHistory/GenerateNOA,
-- the child program and schedule screens): the first of the templates NOATemplateList offers the family.
CREATE OR REPLACE FUNCTION "GetNOATemplateID"("criFamilyID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL,
    "criNOACategoryCode" text DEFAULT NULL)
RETURNS smallint
LANGUAGE sql STABLE AS $$
    SELECT t."NOATemplateID" FROM "NOATemplateList"("criFamilyID", "criEffectiveDate", "criNOACategoryCode") t LIMIT 1
$$;

-- An income record's fee line: its subsidy income total (from its income lines), size and the fee bracket that total
-- reaches in the family's schedule on its fee date (none when it reaches no bracket).
CREATE OR REPLACE FUNCTION "cf_IncomeFeeBracket"("criIncomeFeeID" integer)
RETURNS TABLE ("FamilyID" integer, "EffectiveDate" timestamp, "IncomeTotal" numeric, "Size" smallint, "WaiveFee" boolean,
    "FTFee" numeric, "PTFee" numeric, "Percentile" numeric)
LANGUAGE sql STABLE AS $$
    SELECT h."FamilyID", h."EffectiveDate", t."IncomeTotal", h."Size", h."WaiveFee", fee."FTFee", fee."PTFee", fee."Percentile"
    FROM "tblFamilyIncomeFeeHistory" h
    CROSS JOIN LATERAL "sfrmFamilyIncomeFee_IncomeTotal"(h."IncomeFeeID") t
    LEFT JOIN LATERAL "spGetFamilyFee"(h."FamilyID", coalesce(h."FamilyFeeEffectiveDate", h."EffectiveDate"), h."Size", t."IncomeTotal",
        (SELECT g."FamilyFeeDescriptionID" FROM "sfrmFamilyIncomeFee_GetFamilyFeeSchedule"(h."FamilyID", coalesce(h."FamilyFeeEffectiveDate", h."EffectiveDate")) g)) fee ON true
    WHERE h."IncomeFeeID" = "criIncomeFeeID"
$$;

-- Whether an income record's income reaches the MaxStateMedianFamilyIncomePercentage option's percentile of the state
-- median income (FamilyIncomeFeeHistory/CheckIncomeExceedsMaxPercent): the bracket its income total reaches carries
-- that percentile or a higher one. A row (its family, the option as a fraction) when it does; none when it does not
-- or the option is unset.
CREATE OR REPLACE FUNCTION "FamilyIncomeExceedsMaxPercent"("criIncomeFeeID" integer DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "MaxPercentage" numeric)
LANGUAGE sql STABLE AS $$
    SELECT b."FamilyID", m.pct / 100
    FROM "cf_IncomeFeeBracket"("criIncomeFeeID") b,
         (SELECT nullif(regexp_replace(coalesce((SELECT o."criValue" FROM "spGetSetupOption"('MaxStateMedianFamilyIncomePercentage') o), ''), '[^0-9.]', '', 'g'), '')::numeric AS pct) m
    WHERE m.pct > 0 AND b."Percentile" >= m.pct
$$;

-- The income codes of a family's notice (FamilyIncomeFeeHistoryRepository.ReplaceIncomeCodes): the income total,
-- full-time and part-time fee and size of the income record in effect on the notice's date, and of the one before it.
-- (The family ID comes as a bigint, a Long where the command is made.)
CREATE OR REPLACE FUNCTION "sfrmFamilyNOAEdit_IncomeChange"("criFamilyID" bigint DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS TABLE ("CurrentIncomeTotal" numeric, "PriorIncomeTotal" numeric, "CurrentFullTimeFee" numeric, "PriorFullTimeFee" numeric,
    "CurrentPartTimeFee" numeric, "PriorPartTimeFee" numeric, "CurrentSize" smallint, "PriorSize" smallint)
LANGUAGE sql STABLE AS $$
    WITH r AS (
        SELECT b.*, row_number() OVER (ORDER BY h."EffectiveDate" DESC, h."IncomeFeeID" DESC) AS n
        FROM "tblFamilyIncomeFeeHistory" h CROSS JOIN LATERAL "cf_IncomeFeeBracket"(h."IncomeFeeID") b
        WHERE h."FamilyID" = "criFamilyID" AND h."EffectiveDate" <= coalesce("criEffectiveDate", localtimestamp))
    SELECT c."IncomeTotal", p."IncomeTotal",
           CASE WHEN c."WaiveFee" THEN 0 ELSE coalesce(c."FTFee", 0) END, CASE WHEN p."WaiveFee" THEN 0 ELSE p."FTFee" END,
           CASE WHEN c."WaiveFee" THEN 0 ELSE coalesce(c."PTFee", 0) END, CASE WHEN p."WaiveFee" THEN 0 ELSE p."PTFee" END,
           c."Size", p."Size"
    FROM r c LEFT JOIN r p ON p.n = 2 WHERE c.n = 1
$$;

-- The templates a notice may copy its text from (FamilyNOA/RequeryNOATemplates): those of the notice's type and
-- language that serve one of the notice's checked actions (all of the type when none is checked), of no program or
-- of the notice's program (else of a program one of the family's children is scheduled in on the date).
CREATE OR REPLACE FUNCTION "CopyNOATemplate"("criNOATypeID" integer DEFAULT NULL, "criDetermination" boolean DEFAULT false,
    "criInitialApproval" boolean DEFAULT false, "criChange" boolean DEFAULT false, "criRecertification" boolean DEFAULT false,
    "criDenied" boolean DEFAULT false, "criTerminated" boolean DEFAULT false, "criPaymentChange" boolean DEFAULT false,
    "criDelinquentFee" boolean DEFAULT false, "criReferral" boolean DEFAULT false, "criIneligibility" boolean DEFAULT false,
    "criReqRcpt" boolean DEFAULT false, "criReqChange" boolean DEFAULT false, "criChecklist" boolean DEFAULT false,
    "criFamilyID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criSpanish" boolean DEFAULT false, "criLanguage" integer DEFAULT NULL)
RETURNS TABLE ("NOATemplateID" smallint, "NOACategory" text, "TemplateType" text, "Spanish" boolean, "NOAText" text,
    "ActionJustificationText" text)
LANGUAGE sql STABLE AS $$
    WITH cri(f) AS (SELECT ARRAY["criDetermination", "criInitialApproval", "criChange", "criRecertification", "criDenied",
        "criTerminated", "criPaymentChange", "criDelinquentFee", "criReferral", "criIneligibility", "criReqRcpt", "criReqChange", "criChecklist"])
    SELECT t."NOATemplateID", c."NOACategory", t."TemplateType", t."Spanish", t."NOAText", t."ActionJustification"
    FROM "tlkpNOATemplate" t LEFT JOIN "tlkpNOACategory" c ON c."NOACategoryID" = t."NOACategoryID", cri
    WHERE t."NOATypeID" = "criNOATypeID" AND t."Spanish" = coalesce("criSpanish", false)
      AND (NOT (true = ANY (cri.f)) OR EXISTS (SELECT 1 FROM unnest(cri.f, ARRAY[t."Determination", t."InitialApproval", t."Change",
            t."Recertification", t."Denied", t."Terminated", t."PaymentChange", t."DelinquentFee", t."Referral", t."Ineligibility",
            t."ReqRcpt", t."ReqChange", t."Checklist"]) x(asked, serves) WHERE x.asked AND x.serves))
      AND (t."ProgramID" IS NULL OR t."ProgramID" = "criProgramID" OR ("criProgramID" IS NULL AND t."ProgramID" IN (
            SELECT d."ProgramID" FROM "tblScheduleDetail" d JOIN "tblSchedule" s ON s."ScheduleID" = d."ScheduleID"
            JOIN "tblChild" ch ON ch."ChildID" = s."ChildID"
            WHERE ch."FamilyID" = "criFamilyID"
              AND coalesce(s."StartDate", '-infinity') <= coalesce("criEffectiveDate", current_date)
              AND coalesce(s."StopDate", 'infinity') >= coalesce("criEffectiveDate", current_date))))
    ORDER BY t."TemplateType", t."NOATemplateID"
$$;

-- The children a notice lists (FamilyNOA/ChildrenSelector): the working rows made for it, each child with its
-- provider and whether the notice includes it (kept on the notice, tlnkFamilyNOAChildProvider, or ticked here).
CREATE OR REPLACE FUNCTION "FamilyNOAChildProvider_ChildrenListing"("criUserID" integer DEFAULT NULL, "criFamilyNOAID" integer DEFAULT NULL)
RETURNS TABLE ("FamilyNOAChildProviderID" integer, "ChildID" integer, "ChildName" text, "BirthDate" timestamp,
    "ProviderID" integer, "ProviderName" text, "IncludeOnNOA" boolean)
LANGUAGE sql STABLE AS $$
    SELECT t."FamilyNOAChildProviderID", t."ChildID", concat_ws(' ', c."FirstName", c."LastName"), c."BirthDate",
           coalesce(t."ProviderID", k."ProviderID"), p."ProviderName", t."IncludeOnNOA" OR k."ChildID" IS NOT NULL
    FROM "tmpFamilyNOAChildProvider" t
    JOIN "tblChild" c ON c."ChildID" = t."ChildID"
    LEFT JOIN LATERAL (SELECT x."ChildID", nullif(x."ProviderID", 0) AS "ProviderID" FROM "tlnkFamilyNOAChildProvider" x
                       WHERE x."FamilyNOAID" = t."FamilyNOAID" AND x."ChildID" = t."ChildID" LIMIT 1) k ON true
    LEFT JOIN "tblProvider" p ON p."ProviderID" = coalesce(t."ProviderID", k."ProviderID")
    WHERE t."FamilyNOAID" = "criFamilyNOAID"
    ORDER BY c."BirthDate" NULLS LAST, t."FamilyNOAChildProviderID"
$$;

-- Saves the children ticked in the notice's working rows as the notice's children (with their providers, 0 for none).
CREATE OR REPLACE FUNCTION "FamilyNOAChildProvider_Save"("criFamilyNOAID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS integer LANGUAGE plpgsql AS $$
DECLARE n integer;
BEGIN
    DELETE FROM "tlnkFamilyNOAChildProvider" WHERE "FamilyNOAID" = "criFamilyNOAID";
    INSERT INTO "tlnkFamilyNOAChildProvider" ("FamilyNOAID", "ChildID", "ProviderID")
        SELECT "criFamilyNOAID", t."ChildID", coalesce(t."ProviderID", 0) FROM "tmpFamilyNOAChildProvider" t
        WHERE t."FamilyNOAID" = "criFamilyNOAID" AND t."IncludeOnNOA";
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;

-- The schedules a notice lists (FamilyNOA/ScheduleSelector): its working rows, the closed ones only when asked,
-- each with the child, provider, dates and whether the notice includes it (kept on it or ticked here).
CREATE OR REPLACE FUNCTION "FamilyNOAChildSchedule_ScheduleListing"("criUserID" integer DEFAULT NULL, "criFamilyNOAID" integer DEFAULT NULL,
    "criIncludeClosedSchedules" boolean DEFAULT false)
RETURNS TABLE ("FamilyNOAChildScheduleID" integer, "ScheduleID" integer, "ChildName" text, "ProviderName" text,
    "StartDate" timestamp, "StopDate" timestamp, "IncludeOnNOA" boolean, "Type" text, "ActiveSchedule" boolean)
LANGUAGE sql STABLE AS $$
    SELECT t."FamilyNOAChildScheduleID", t."ScheduleID", concat_ws(' ', c."FirstName", c."LastName"), p."ProviderName",
           s."StartDate", s."StopDate",
           t."IncludeOnNOA" OR EXISTS (SELECT 1 FROM "tlnkFamilyNOAChildSchedule" x WHERE x."FamilyNOAID" = t."FamilyNOAID" AND x."ScheduleID" = t."ScheduleID"),
           CASE WHEN t."ActiveSchedule" THEN 'Active' ELSE 'Closed' END, t."ActiveSchedule"
    FROM "tmpFamilyNOAChildSchedule" t
    JOIN "tblSchedule" s ON s."ScheduleID" = t."ScheduleID"
    LEFT JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    LEFT JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    WHERE t."FamilyNOAID" = "criFamilyNOAID" AND (t."ActiveSchedule" OR coalesce("criIncludeClosedSchedules", false))
$$;

-- Saves the schedules ticked in the notice's working rows as the notice's schedules.
CREATE OR REPLACE FUNCTION "FamilyNOAChildSchedule_Save"("criFamilyNOAID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS integer LANGUAGE plpgsql AS $$
DECLARE n integer;
BEGIN
    DELETE FROM "tlnkFamilyNOAChildSchedule" WHERE "FamilyNOAID" = "criFamilyNOAID";
    INSERT INTO "tlnkFamilyNOAChildSchedule" ("FamilyNOAID", "ScheduleID")
        SELECT DISTINCT "criFamilyNOAID", t."ScheduleID" FROM "tmpFamilyNOAChildSchedule" t
        WHERE t."FamilyNOAID" = "criFamilyNOAID" AND t."IncludeOnNOA";
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;

-- A request for documentation (FamilyNOA/GenerateReminder_CaseNotesAtRequestForDoc) leaves a dated trace on the family:
-- the documents it asks for, due on its effective date, as a reminder (FamilyReminder_…), a review date
-- (FamilyReviewDate_…) or a general case note (FamilyNotes_…, dated the notice's date). Each returns the rows made.
CREATE OR REPLACE FUNCTION "cf_RequestedDocuments"("criFamilyNOAID" integer) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT 'Request for documentation: ' || coalesce(string_agg(r."RequiredDocument", ', ' ORDER BY r."RequiredDocument"), '')
    FROM "tlnkFamilyNOARequiredDocument" d JOIN "tlkpRequiredDocument" r ON r."RequiredDocumentID" = d."RequiredDocumentID"
    WHERE d."FamilyNOAID" = "criFamilyNOAID"
$$;

CREATE OR REPLACE FUNCTION "FamilyReminder_RequestForDocumentation"("criFamilyNOAID" integer DEFAULT NULL)
RETURNS integer LANGUAGE plpgsql AS $$
DECLARE n integer;
BEGIN
    INSERT INTO "tlnkFamilyReminder" ("FamilyReminderID", "FamilyID", "SpecialistID", "DueDate", "Description", "ComplianceEntry", "EntryUserID", "EntryDate")
        SELECT "spGetNextID"('FamilyReviewID'), a."FamilyID", a."SpecialistID", a."EffectiveDate", "cf_RequestedDocuments"(a."FamilyNOAID"), false,
               a."EntryUserID", localtimestamp
        FROM "tlnkFamilyNOA" a WHERE a."FamilyNOAID" = "criFamilyNOAID";
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;

CREATE OR REPLACE FUNCTION "FamilyReviewDate_RequestForDocumentation"("criFamilyNOAID" integer DEFAULT NULL)
RETURNS integer LANGUAGE plpgsql AS $$
DECLARE n integer;
BEGIN
    INSERT INTO "tlnkFamilyReviewDate" ("FamilyID", "SpecialistID", "ReviewDate", "ReviewMemo", "EntryUserID", "EntryDate")
        SELECT a."FamilyID", a."SpecialistID", a."EffectiveDate", "cf_RequestedDocuments"(a."FamilyNOAID"), a."EntryUserID", localtimestamp
        FROM "tlnkFamilyNOA" a WHERE a."FamilyNOAID" = "criFamilyNOAID";
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;

CREATE OR REPLACE FUNCTION "FamilyNotes_RequestForDocumentation"("criFamilyNOAID" integer DEFAULT NULL)
RETURNS integer LANGUAGE plpgsql AS $$
DECLARE n integer;
BEGIN
    INSERT INTO "tlnkFamilyNotes" ("FamilyID", "NotesDate", "Notes", "FamilyNoteTypeID", "Viewed", "EntryUserID", "EntryDate")
        SELECT a."FamilyID", a."NOADate", "cf_RequestedDocuments"(a."FamilyNOAID") || ', due ' || to_char(a."EffectiveDate", 'MM/DD/YYYY'),
               (SELECT t."FamilyNoteTypeID" FROM "tlkpFamilyNoteType" t ORDER BY t."FamilyNoteTypeCode" = '01' DESC, t."FamilyNoteTypeID" LIMIT 1),
               false, a."EntryUserID", localtimestamp
        FROM "tlnkFamilyNOA" a WHERE a."FamilyNOAID" = "criFamilyNOAID";
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;

-- The hours text a notice copies (FamilyNOA/CopyScheduleMemoTextToHoursText): the memo of the schedule, in effect
-- on the date, of the family's youngest child that has one.
CREATE OR REPLACE FUNCTION "GetScheduleMemoForYoungestChildForFamilyNOA"("criFamilyID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT s."Memo" FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    WHERE c."FamilyID" = "criFamilyID" AND coalesce(s."Memo", '') <> ''
      AND coalesce(s."StartDate", '-infinity') <= coalesce("criEffectiveDate", current_date)
      AND coalesce(s."StopDate", 'infinity') >= coalesce("criEffectiveDate", current_date)
    ORDER BY c."BirthDate" DESC NULLS LAST, s."StartDate" DESC NULLS LAST, s."ScheduleID" DESC LIMIT 1
$$;

-- The children a notice's family has in care on the notice's effective date (a schedule in effect then): the TALREVAN
-- ST111 form lists them (first name, last name).
CREATE OR REPLACE FUNCTION "cf_NOAChildrenInCare"("criFamilyNOAID" integer)
RETURNS TABLE ("ChildID" integer, "FirstName" text, "LastName" text, "ProviderID" integer, "BirthDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT ON (c."ChildID") c."ChildID", c."FirstName", c."LastName", s."ProviderID", c."BirthDate"
    FROM "tlnkFamilyNOA" a JOIN "tblChild" c ON c."FamilyID" = a."FamilyID" JOIN "tblSchedule" s ON s."ChildID" = c."ChildID"
    WHERE a."FamilyNOAID" = "criFamilyNOAID"
      AND coalesce(s."StartDate", '-infinity') <= a."EffectiveDate" AND coalesce(s."StopDate", 'infinity') >= a."EffectiveDate"
    ORDER BY c."ChildID", s."StartDate" DESC NULLS LAST
$$;

CREATE OR REPLACE FUNCTION "srptFamilyNOA_TALREVAN_ST111_Children"("criNOAID" integer DEFAULT NULL)
RETURNS TABLE ("FirstName" text, "LastName" text, "ChildName" text)
LANGUAGE sql STABLE AS $$
    SELECT k."FirstName", k."LastName", k."FirstName" || ' ' || k."LastName" FROM "cf_NOAChildrenInCare"("criNOAID") k ORDER BY k."BirthDate" NULLS LAST, k."ChildID"
$$;

-- A termination form (TALREVAN or VALSATRO ST106) for a notice: made once, with its last day of service; the row's ID.
CREATE OR REPLACE FUNCTION "cf_ST106Termination"(format text, noa integer, lastday timestamp) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE id integer;
BEGIN
    EXECUTE format('INSERT INTO %I ("FamilyNOAID", "LastDayOfService") VALUES ($1, $2) RETURNING "FamilyNOAST106TerminationID"',
                   'tlnkFamilyNOA_' || format || '_ST106_Termination') INTO id USING noa, lastday;
    RETURN id;
END
$$;

CREATE OR REPLACE FUNCTION "sinsFamilyNOA_TALREVAN_ST106_Termination"("criFamilyNOAID" integer DEFAULT NULL,
    "criLastDayOfService" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS integer LANGUAGE sql AS $$ SELECT "cf_ST106Termination"('TALREVAN', "criFamilyNOAID", "criLastDayOfService") $$;

CREATE OR REPLACE FUNCTION "sinsFamilyNOA_VALSATRO_ST106_Termination"("criFamilyNOAID" integer DEFAULT NULL,
    "criLastDayOfService" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS integer LANGUAGE sql AS $$ SELECT "cf_ST106Termination"('VALSATRO', "criFamilyNOAID", "criLastDayOfService") $$;

-- The children of a VALSATRO ST106 or ST112 form (form 'ST106' or 'ST112') with their days and hours of care: the
-- children in care on the notice's effective date get their line the first time the form lists them.
CREATE OR REPLACE FUNCTION "cf_VALSATROChildren"(form text, noa integer)
RETURNS TABLE ("LineID" integer, "ChildID" integer, "ChildName" text, "ProviderID" integer, "ProviderName" text,
    "DaysOfCare" text, "HoursOfCare" text)
LANGUAGE plpgsql AS $$
DECLARE
    tbl text := 'tlnkFamilyNOA_VALSATRO_' || form || '_Child';
    idcol text := 'FamilyNOA' || form || 'ChildID';
BEGIN
    EXECUTE format('INSERT INTO %1$I ("FamilyNOAID", "ChildID", "ProviderID") SELECT $1, k."ChildID", k."ProviderID" FROM "cf_NOAChildrenInCare"($1) k
                    WHERE NOT EXISTS (SELECT 1 FROM %1$I x WHERE x."FamilyNOAID" = $1 AND x."ChildID" = k."ChildID")', tbl) USING noa;
    RETURN QUERY EXECUTE format('SELECT x.%2$I, x."ChildID", concat_ws('' '', c."FirstName", c."LastName"), x."ProviderID", coalesce(p."ProviderName", ''''),
                    x."DaysOfCare", x."HoursOfCare" FROM %1$I x JOIN "tblChild" c ON c."ChildID" = x."ChildID"
                    LEFT JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID" WHERE x."FamilyNOAID" = $1 ORDER BY c."BirthDate" NULLS LAST, x.%2$I', tbl, idcol) USING noa;
END
$$;

-- A line's days and hours of care, as the form posts them.
CREATE OR REPLACE FUNCTION "cf_VALSATROChildUpdate"(form text, line integer, days text, hours text) RETURNS void
LANGUAGE plpgsql AS $$
BEGIN
    EXECUTE format('UPDATE %I SET "DaysOfCare" = $2, "HoursOfCare" = $3 WHERE %I = $1', 'tlnkFamilyNOA_VALSATRO_' || form || '_Child',
                   'FamilyNOA' || form || 'ChildID') USING line, days, hours;
END
$$;

CREATE OR REPLACE FUNCTION "sfrmFamilyNOA_VALSATRO_ST106_Child"("criFamilyNOAID" integer DEFAULT NULL)
RETURNS TABLE ("FamilyNOAST106ChildID" integer, "ChildID" integer, "ChildName" text, "ProviderID" integer, "ProviderName" text,
    "DaysOfCare" text, "HoursOfCare" text)
LANGUAGE sql AS $$ SELECT * FROM "cf_VALSATROChildren"('ST106', "criFamilyNOAID") $$;

CREATE OR REPLACE FUNCTION "sfrmFamilyNOA_VALSATRO_ST112_Child"("criFamilyNOAID" integer DEFAULT NULL)
RETURNS TABLE ("FamilyNOAST112ChildID" integer, "ChildID" integer, "ChildName" text, "ProviderID" integer, "ProviderName" text,
    "DaysOfCare" text, "HoursOfCare" text)
LANGUAGE sql AS $$ SELECT * FROM "cf_VALSATROChildren"('ST112', "criFamilyNOAID") $$;

CREATE OR REPLACE FUNCTION "supdFamilyNOA_VALSATRO_ST106_Child"("criFamilyNOAST106ChildID" integer DEFAULT NULL,
    "criDaysOfCare" text DEFAULT NULL, "criHoursOfCare" text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$ SELECT "cf_VALSATROChildUpdate"('ST106', "criFamilyNOAST106ChildID", "criDaysOfCare", "criHoursOfCare") $$;

CREATE OR REPLACE FUNCTION "supdFamilyNOA_VALSATRO_ST112_Child"("criFamilyNOAST112ChildID" integer DEFAULT NULL,
    "criDaysOfCare" text DEFAULT NULL, "criHoursOfCare" text DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$ SELECT "cf_VALSATROChildUpdate"('ST112', "criFamilyNOAST112ChildID", "criDaysOfCare", "criHoursOfCare") $$;

-- The CARE records import (Home/UpdateImportCARERecords) stages a file's lines in the timp* tables, then moves them:
-- DeleteImportTables empties the stage; ImportTmpFamily adds each staged family not yet imported (its FamilyUniqueID
-- not on a family), in its staged division (else the importing user's: the file has none), with its eligibilities, need
-- statuses, income records (one a size and date, with its lines), notes and specialists; ImportTmpChild adds each
-- staged child not yet imported to its family.
CREATE OR REPLACE FUNCTION "DeleteImportTables"() RETURNS integer LANGUAGE plpgsql AS $$
DECLARE t text;
BEGIN
    FOR t IN SELECT table_name FROM information_schema.tables WHERE table_schema = current_schema() AND table_name LIKE 'timp%' LOOP
        EXECUTE format('DELETE FROM %I', t);
    END LOOP;
    RETURN 0;
END
$$;

CREATE OR REPLACE FUNCTION "ImportTmpFamily"("criUserID" integer DEFAULT NULL) RETURNS integer LANGUAGE plpgsql AS $$
DECLARE n integer;
BEGIN
    INSERT INTO "tblFamily" ("FamilyUniqueID", "FirstServedDate", "CertStartDate", "CertStopDate", "TermDate", "PrimaryRelationshipID",
        "PrimaryFirstName", "PrimaryLastName", "PrimarySSN", "PrimaryDOB", "PrimaryGenderID", "PrimaryEthnicityID", "PrimaryNativeLanguageID",
        "PrimaryHomePhone", "SecondaryRelationshipID", "SecondaryFirstName", "SecondaryLastName", "SecondarySSN", "SecondaryDOB",
        "SecondaryGenderID", "SecondaryEthnicityID", "SecondaryNativeLanguageID", "SecondaryHomePhone", "Address1", "Address2", "City",
        "State", "ZipCode", "MailAddress1", "MailAddress2", "MailCity", "MailState", "MailZipCode", "PrimaryEmailAddress",
        "SecondaryEmailAddress", "FIPSCountyID", "WaiveFee", "Spanish", "SingleParent", "CaseNumber", "PID", "FoodProgramCaseNumber",
        "CalWORKsID", "FDPIRID", "KINGAPID", "PaymentPlanDate", "DivisionID", "SSNConsent", "Certified", "FamilyFeeSchedule",
        "CashAidTermDate", "IneligibilityDate", "Stage1Date", "Stage2Date", "Stage3Date", "DiversionDate", "Stage1Stop", "Stage2Stop",
        "Stage3Stop", "OnAid", "NoLongerOnAid", "TwoParent", "TerminationReasonID", "Paperless", "SecondaryAddSMS", "PrimaryAddSMS",
        "EntryUserID", "EntryDate")
    SELECT DISTINCT ON (t."FamilyUniqueID") t."FamilyUniqueID", t."FirstServedDate", t."CertStartDate", t."CertStopDate", t."TermDate",
        nullif(t."PrimaryRelationshipID", 0), t."PrimaryFirstName", t."PrimaryLastName", t."PrimarySSN", t."PrimaryDOB", t."PrimaryGenderID",
        nullif(t."PrimaryEthnicityID", 0), nullif(t."PrimaryNativeLanguageID", 0), t."PrimaryHomePhone", nullif(t."SecondaryRelationshipID", 0),
        t."SecondaryFirstName", t."SecondaryLastName", t."SecondarySSN", t."SecondaryDOB", t."SecondaryGenderID", nullif(t."SecondaryEthnicityID", 0),
        nullif(t."SecondaryNativeLanguageID", 0), t."SecondaryHomePhone", t."Address1", t."Address2", t."City", t."State", t."ZipCode",
        t."MailAddress1", t."MailAddress2", t."MailCity", t."MailState", t."MailZipCode", t."PrimaryEmailAddress", t."SecondaryEmailAddress",
        nullif(t."FIPSCountyID", 0), t."WaiveFee", t."Spanish", t."SingleParent", t."CaseNumber", t."PID", t."FoodProgramCaseNumber",
        t."CalWORKsID", t."FDPIRID", t."KINGAPID", t."PaymentPlanDate",
        coalesce(nullif(t."DivisionID", 0), (SELECT u."DivisionID" FROM "tlkpUser" u WHERE u."UserID" = "criUserID")), t."SSNConsent", t."Certified", t."FamilyFeeSchedule",
        t."CashAidTermDate", t."IneligibilityDate", t."Stage1Date", t."Stage2Date", t."Stage3Date", t."DiversionDate", t."Stage1Stop",
        t."Stage2Stop", t."Stage3Stop", coalesce(t."OnAid", false), coalesce(t."NoLongerOnAid", false), coalesce(t."TwoParent", false),
        nullif(t."TerminationReasonID", 0), false, false, false, "criUserID", localtimestamp
    FROM "timpFamily" t
    WHERE NOT EXISTS (SELECT 1 FROM "tblFamily" f WHERE f."FamilyUniqueID" = t."FamilyUniqueID")
    ORDER BY t."FamilyUniqueID", t."ID";
    GET DIAGNOSTICS n = ROW_COUNT;

    INSERT INTO "tlnkFamilyEligibility" ("FamilyID", "EligibilityID", "EntryUserID", "EntryDate")
        SELECT f."FamilyID", t."EligibilityID", "criUserID", localtimestamp
        FROM "timpFamilyEligibility" t JOIN "tblFamily" f ON f."FamilyUniqueID" = t."FamilyUniqueID";
    INSERT INTO "tlnkFamilyNeedStatus" ("FamilyID", "NeedStatusID", "FamilyMemberID", "StartDate", "StopDate", "EntryUserID", "EntryDate")
        SELECT f."FamilyID", t."NeedStatusID",
               coalesce((SELECT m."FamilyMemberID" FROM "tlkpFamilyMember" m WHERE m."FamilyMemberCode" = trim(t."FamilyMemberID") LIMIT 1),
                        CASE WHEN trim(t."FamilyMemberID") ~ '^\d+$' THEN trim(t."FamilyMemberID")::smallint END),
               t."StartDate", t."StopDate", "criUserID", localtimestamp
        FROM "timpFamilyNeedStatus" t JOIN "tblFamily" f ON f."FamilyUniqueID" = t."FamilyUniqueID" WHERE t."NeedStatusID" <> 0;
    WITH h AS (
        INSERT INTO "tblFamilyIncomeFeeHistory" ("FamilyID", "IncomeAssessment", "EffectiveDate", "FamilyFeeEffectiveDate", "Size",
            "FamilyFeeType", "WaiveFee", "WaiveFoodProgramEligibility", "InitialStateMedian", "EntryUserID", "EntryDate")
        SELECT DISTINCT f."FamilyID", 0, coalesce(t."EffectiveDate", localtimestamp::date), t."FamilyFeeEffectiveDate", t."Size", 0, false, false, true, "criUserID", localtimestamp
        FROM "timpFamilyIncome" t JOIN "tblFamily" f ON f."FamilyUniqueID" = t."FamilyUniqueID"
        RETURNING "IncomeFeeID", "FamilyID", "EffectiveDate", "FamilyFeeEffectiveDate", "Size")
    INSERT INTO "tlnkFamilyIncome" ("IncomeFeeID", "IncomeSourceID", "IncomeAmount", "FamilyMemberID", "FamilyMemberName")
        SELECT h."IncomeFeeID", t."IncomeSourceID", coalesce(t."IncomeAmount", 0), t."FamilyMemberID", t."FamilyMemberName"
        FROM "timpFamilyIncome" t JOIN "tblFamily" f ON f."FamilyUniqueID" = t."FamilyUniqueID"
        JOIN h ON h."FamilyID" = f."FamilyID" AND h."EffectiveDate" = coalesce(t."EffectiveDate", localtimestamp::date)
             AND h."FamilyFeeEffectiveDate" IS NOT DISTINCT FROM t."FamilyFeeEffectiveDate" AND h."Size" IS NOT DISTINCT FROM t."Size"
        WHERE coalesce(t."IncomeSourceID", 0) <> 0;
    INSERT INTO "tlnkFamilyNotes" ("FamilyID", "NotesDate", "Notes", "FamilyNoteTypeID", "Viewed", "EntryUserID", "EntryDate")
        SELECT f."FamilyID", t."NotesDate", t."Notes",
               (SELECT nt."FamilyNoteTypeID" FROM "tlkpFamilyNoteType" nt ORDER BY nt."FamilyNoteTypeCode" = '01' DESC, nt."FamilyNoteTypeID" LIMIT 1),
               false, "criUserID", localtimestamp
        FROM "timpFamilyNotes" t JOIN "tblFamily" f ON f."FamilyUniqueID" = t."FamilyUniqueID";
    INSERT INTO "tlnkFamilySpecialist" ("FamilyID", "SpecialistID", "PrimarySpecialist", "EntryUserID", "EntryDate")
        SELECT f."FamilyID", t."SpecialistID", t."Primary", "criUserID", localtimestamp
        FROM "timpFamilySpecialist" t JOIN "tblFamily" f ON f."FamilyUniqueID" = t."FamilyUniqueID";
    RETURN n;
END
$$;

CREATE OR REPLACE FUNCTION "ImportTmpChild"("criUserID" integer DEFAULT NULL) RETURNS integer LANGUAGE plpgsql AS $$
DECLARE n integer;
BEGIN
    INSERT INTO "tblChild" ("FamilyID", "ChildUniqueIdentifier", "CaseNumber", "FirstName", "LastName", "BirthDate", "GenderID", "EthnicityID",
        "NativeLanguageID", "ConcurrentCare", "FirstEnrolled", "TermDate", "SSN", "FosterChild", "Exclude9600", "DefaultProgramID",
        "TerminationReasonID", "LOA", "GuardianChild", "CD9608OnFile", "ExcludeFromFoodProgram", "EntryUserID", "EntryDate")
    SELECT DISTINCT ON (t."ChildUniqueID") f."FamilyID", t."ChildUniqueID", t."CaseNumber", t."FirstName", t."LastName", t."BirthDate", t."GenderID",
        nullif(t."EthnicityID", 0), nullif(t."NativeLanguageID", 0), t."ConcurrentCare", t."FirstEnrolled", t."TermDate", t."SSN", t."FosterChild",
        t."Exclude9600", CASE WHEN trim(t."DefaultProgramID") ~ '^\d+$' THEN trim(t."DefaultProgramID")::integer END, nullif(t."TerminationReasonID", 0),
        false, coalesce(t."LivesWithGuardian", false), false, false, "criUserID", localtimestamp
    FROM "timpChild" t JOIN "tblFamily" f ON f."FamilyUniqueID" = t."FamilyUniqueID"
    WHERE NOT EXISTS (SELECT 1 FROM "tblChild" c WHERE c."ChildUniqueIdentifier" = t."ChildUniqueID")
    ORDER BY t."ChildUniqueID", t."ID";
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;

-- ImportTmpProvider adds each staged provider not yet imported (none holds its ProviderID as DataTransferID) as a
-- provider (category 1), keyed by the database, its source ID kept in DataTransferID; ImportTmpProviderRelatedData
-- adds the staged classrooms (those not on the provider yet), log notes and non-operational days to the provider of
-- that source ID; ImportTmpSchedule adds each staged schedule not yet imported (by ScheduleUniqueID) to its child
-- (ChildUniqueIdentifier) at its provider (by source ID, else by ID), one line a staged row with its days of care.
CREATE OR REPLACE FUNCTION "cf_ImportedProviderID"(src integer) RETURNS integer LANGUAGE sql STABLE AS $$
    SELECT coalesce((SELECT min(p."ProviderID") FROM "tblProvider" p WHERE p."DataTransferID" = src),
                    (SELECT p."ProviderID" FROM "tblProvider" p WHERE p."ProviderID" = src))
$$;

CREATE OR REPLACE FUNCTION "ImportTmpProvider"("criUserID" integer DEFAULT NULL) RETURNS integer LANGUAGE plpgsql AS $$
DECLARE n integer;
BEGIN
    INSERT INTO "tblProvider" ("DataTransferID", "ProviderTypeID", "ProviderCategory", "ProviderName", "Address1", "Address2", "City", "State",
        "ZipCode", "MailAddress1", "MailAddress2", "MailCity", "MailState", "MailZipCode", "Phone", "Extension", "CellPhone", "Fax", "Email",
        "ProviderAPID", "TaxID", "VacationsAllowed", "TermNotices", "HoldPayments", "AbsenceCharge", "FCCNetwork", "Relative", "Contact",
        "PayeeName", "Denied", "DenialDate", "ContractDate", "Description", "ProviderClassificationID", "SpanishSpeaking", "Paperless",
        "SecondaryProviderID", "TrustlineApproval", "AgencyOwnedCenter", "MaximumEnrollment", "NativeLanguageID", "RateBookID", "Purge",
        "DatePacketGiven", "CaseNumber", "ServiceStartDate", "ServiceStopDate", "ICReport", "DateUpdated", "HoursFrom", "HoursTo",
        "HoursMonday", "HoursTuesday", "HoursWednesday", "HoursThursday", "HoursFriday", "HoursSaturday", "HoursSunday", "HoursFlex",
        "Hours24", "NonTraditionalHours", "SchoolAgeOption", "AgesFrom", "AgesFromMonths", "AgesTo", "AgesToMonths", "ReasonClosed",
        "LicCapInf", "LicenseNoInfant", "LicCapPS", "LicenseNoPreSchool", "LicCapSA", "LicenseNoSchool", "LicCapFCC", "LicenseNoFCC",
        "LicenseDate", "DirectDeposit", "DirectDepositStartDate", "DirectDepositStopDate", "DirectDepositAccountTypeID", "BankTransitNumber",
        "BankAccountNumber", "InHomeCare", "SectarianCare", "RMRDescriptionID", "LimitPrograms", "InitialSave", "EntryUserID", "EntryDate")
    SELECT DISTINCT ON (t."ProviderID") t."ProviderID", nullif(t."ProviderTypeID", 0), 1, t."ProviderName", t."Address1", t."Address2", t."City",
        t."State", t."ZipCode", t."MailAddress1", t."MailAddress2", t."MailCity", t."MailState", t."MailZipCode", t."Phone", t."Extension",
        t."CellPhone", t."Fax", t."Email", t."ProviderAPID", t."TaxID", t."VacationsAllowed", t."TermNotices", coalesce(t."HoldPayments", false),
        coalesce(t."AbsenceCharge", false), coalesce(t."FCCNetwork", false), coalesce(t."Relative", false), t."Contact", t."PayeeName",
        coalesce(t."Denied", false), t."DenialDate", t."ContractDate", t."Description", nullif(t."ProviderClassificationID", 0),
        coalesce(t."SpanishSpeaking", false), false, t."SecondaryProviderID", false, coalesce(t."AgencyOwnedCenter", false), t."MaximumEnrollment",
        nullif(t."NativeLanguageID", 0), nullif(t."RateBookID", 0), coalesce(t."Purge", false), t."DatePacketGiven", t."CaseNumber",
        t."ServiceStartDate", t."ServiceStopDate", coalesce(t."ICReport", false), t."DateUpdated", t."HoursFrom", t."HoursTo", t."HoursMonday",
        t."HoursTuesday", t."HoursWednesday", t."HoursThursday", t."HoursFriday", t."HoursSaturday", t."HoursSunday", t."HoursFlex", t."Hours24",
        t."NonTraditionalHours", t."SchoolAgeOption", t."AgesFrom", t."AgesFromMonths", t."AgesTo", t."AgesToMonths", t."ReasonClosed",
        t."LicCapInf", t."LicenseNoInfant", t."LicCapPS", t."LicenseNoPreSchool", t."LicCapSA", t."LicenseNoSchool", t."LicCapFCC",
        t."LicenseNoFCC", t."LicenseDate", t."DirectDeposit", t."DirectDepositStartDate", t."DirectDepositStopDate",
        nullif(t."DirectDepositAccountTypeID", 0), t."BankTransitNumber", t."BankAccountNumber", t."InHomeCare", t."SectarianCare",
        coalesce((SELECT min(r."RMRDescriptionID") FROM "tlkpRMRDescription" r), 0), 0, true, "criUserID", localtimestamp
    FROM "timpProvider" t
    WHERE NOT EXISTS (SELECT 1 FROM "tblProvider" p WHERE p."DataTransferID" = t."ProviderID")
    ORDER BY t."ProviderID", t."ID";
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;

CREATE OR REPLACE FUNCTION "ImportTmpProviderRelatedData"() RETURNS integer LANGUAGE plpgsql AS $$
BEGIN
    INSERT INTO "tblClassroom" ("ProviderID", "ClassName", "RoomNumber", "MentalHealthCare", "EntryDate")
        SELECT DISTINCT p.id, t."Classname", t."RoomNumber", false, localtimestamp
        FROM "timpClassroom" t CROSS JOIN LATERAL (SELECT "cf_ImportedProviderID"(t."ProviderID") AS id) p
        WHERE p.id IS NOT NULL AND NOT EXISTS (SELECT 1 FROM "tblClassroom" c WHERE c."ProviderID" = p.id
            AND c."ClassName" IS NOT DISTINCT FROM t."Classname" AND c."RoomNumber" IS NOT DISTINCT FROM t."RoomNumber");
    INSERT INTO "tlnkProviderLog" ("ProviderLogID", "ProviderID", "LogDate", "LogNotes", "Viewed", "EntryDate")
        SELECT "spGetNextID"('ProviderLogID'), p.id, t."LogDate", t."LogNotes", false, localtimestamp
        FROM "timpProviderLog" t CROSS JOIN LATERAL (SELECT "cf_ImportedProviderID"(t."ProviderID") AS id) p WHERE p.id IS NOT NULL;
    INSERT INTO "tlnkProviderNonOperationalDays" ("ProviderID", "ClassroomID", "NonOperationalDate", "NonOperationalPay", "EntryDate")
        SELECT p.id, (SELECT min(c."ClassroomID") FROM "tblClassroom" c WHERE c."ProviderID" = p.id AND c."ClassName" = t."ClassName"
                      AND c."RoomNumber" IS NOT DISTINCT FROM t."RoomNumber"), t."NonOperationalDate", t."NonOperationalPay", localtimestamp
        FROM "timpProviderNonOperationalDays" t CROSS JOIN LATERAL (SELECT "cf_ImportedProviderID"(t."ProviderID") AS id) p WHERE p.id IS NOT NULL;
    RETURN 0;
END
$$;

CREATE OR REPLACE FUNCTION "ImportTmpSchedule"("criUserID" integer DEFAULT NULL) RETURNS integer LANGUAGE plpgsql AS $$
DECLARE n integer;
BEGIN
    INSERT INTO "tblSchedule" ("ChildID", "ProviderID", "StartDate", "StopDate", "PrimaryProvider", "IncludeInProjection", "IncludeInFamilyFee",
        "PayFamily", "Related", "SiblingDiscount", "PayActual", "PayEnrolled", "Premium", "SpecialNeedsRMRMultiplier", "UseCurrentDate",
        "ClassroomID", "ScheduleUniqueID", "ChildUniqueID", "AgeGroupID", "EntryUserID", "EntryDate")
    SELECT DISTINCT ON (t."ScheduleUniqueID") c."ChildID", p.id, t."StartDate", t."StopDate", coalesce(t."PrimaryProvider", false),
        coalesce(t."IncludeInProjection", false), coalesce(t."IncludeInFamilyFee", false), coalesce(t."PayFamily", false), coalesce(t."Related", false),
        coalesce(t."SiblingDiscount", false), coalesce(t."PayActual", false), coalesce(t."PayEnrolled", false), coalesce(t."Premium", false),
        coalesce(t."SpecialNeedsRMRMultiplier", false), false,
        (SELECT min(r."ClassroomID") FROM "tblClassroom" r WHERE r."ProviderID" = p.id AND r."ClassName" = t."Classname"
            AND r."RoomNumber" IS NOT DISTINCT FROM t."RoomNumber"),
        t."ScheduleUniqueID", t."ChildUniqueID", coalesce((SELECT min(a."AgeGroupID") FROM "tlkpAgeGroup" a), 0), "criUserID", localtimestamp
    FROM "timpSchedule" t JOIN "tblChild" c ON c."ChildUniqueIdentifier" = t."ChildUniqueID"
    CROSS JOIN LATERAL (SELECT "cf_ImportedProviderID"(t."ProviderID") AS id) p
    WHERE p.id IS NOT NULL AND NOT EXISTS (SELECT 1 FROM "tblSchedule" s WHERE s."ScheduleUniqueID" = t."ScheduleUniqueID")
    ORDER BY t."ScheduleUniqueID", t."ID";
    GET DIAGNOSTICS n = ROW_COUNT;

    WITH d AS (
        INSERT INTO "tblScheduleDetail" ("ScheduleID", "PaymentTypeID", "Variable", "StartTime", "StopTime", "Hours", "WeeklyHours", "Evening",
            "Weekend", "RateTypeID", "FullTimeRate", "PartTimeRate", "ProgramID", "Breakfast", "Lunch", "Snack", "Dinner", "FixedFee")
        SELECT s."ScheduleID", (SELECT pt."PaymentTypeID" FROM "tlkpPaymentType" pt ORDER BY pt."PaymentTypeCode", pt."PaymentTypeID" LIMIT 1),
            coalesce(t."Variable", false), t."StartTime", t."StopTime", t."Hours", t."WeeklyHours", false, false,
            nullif(t."RateTypeID", 0), t."FullTimeRate", t."PartTimeRate", CASE WHEN trim(t."ProgramID") ~ '^\d+$' THEN trim(t."ProgramID")::integer END,
            false, false, false, false, coalesce(t."FixedFee", false)
        FROM "timpSchedule" t JOIN "tblSchedule" s ON s."ScheduleUniqueID" = t."ScheduleUniqueID"
        WHERE NOT EXISTS (SELECT 1 FROM "tblScheduleDetail" x WHERE x."ScheduleID" = s."ScheduleID")
        RETURNING "ScheduleDetailID", "ScheduleID", "StartTime", "StopTime", "Hours", "Variable")
    INSERT INTO "tlnkScheduleDetailDay" ("ScheduleDetailID", "DayID")
        SELECT DISTINCT d."ScheduleDetailID", w.day FROM d
        JOIN "tblSchedule" s ON s."ScheduleID" = d."ScheduleID"
        JOIN "timpSchedule" t ON t."ScheduleUniqueID" = s."ScheduleUniqueID" AND t."StartTime" IS NOT DISTINCT FROM d."StartTime"
             AND t."StopTime" IS NOT DISTINCT FROM d."StopTime" AND t."Hours" IS NOT DISTINCT FROM d."Hours"
        CROSS JOIN LATERAL unnest(ARRAY[1, 2, 3, 4, 5, 6, 7], ARRAY[t."Sunday", t."Monday", t."Tuesday", t."Wednesday", t."Thursday", t."Friday", t."Saturday"]) AS w(day, on_day)
        WHERE w.on_day;
    RETURN n;
END
$$;

-- A child's emergency contact that is one of its family's parents (ChildEmergencyContact/Update of the rows -2, the
-- primary parent, parent type 1, and -1, the secondary, 2): its phones are the parent's on the family record.
CREATE OR REPLACE FUNCTION "UpdateFamilyEmergenecyContact"("criChildID" integer DEFAULT NULL, "criParenttypeID" integer DEFAULT NULL,
    "criHomePhoneNumber" text DEFAULT NULL, "criCellPhoneNumber" text DEFAULT NULL, "criCellPhoneAddSMS" boolean DEFAULT NULL,
    "criWorkPhoneNumber" text DEFAULT NULL, "criExtension" text DEFAULT NULL)
RETURNS integer LANGUAGE plpgsql AS $$
DECLARE n integer;
BEGIN
    UPDATE "tblFamily" f SET
        "PrimaryHomePhone" = CASE WHEN "criParenttypeID" = 1 THEN "criHomePhoneNumber" ELSE f."PrimaryHomePhone" END,
        "PrimaryCellPhone" = CASE WHEN "criParenttypeID" = 1 THEN "criCellPhoneNumber" ELSE f."PrimaryCellPhone" END,
        "PrimaryAddSMS" = CASE WHEN "criParenttypeID" = 1 THEN coalesce("criCellPhoneAddSMS", f."PrimaryAddSMS") ELSE f."PrimaryAddSMS" END,
        "PrimaryWorkPhone" = CASE WHEN "criParenttypeID" = 1 THEN "criWorkPhoneNumber" ELSE f."PrimaryWorkPhone" END,
        "PrimaryWorkPhoneExtension" = CASE WHEN "criParenttypeID" = 1 THEN "criExtension" ELSE f."PrimaryWorkPhoneExtension" END,
        "SecondaryHomePhone" = CASE WHEN "criParenttypeID" = 2 THEN "criHomePhoneNumber" ELSE f."SecondaryHomePhone" END,
        "SecondaryCellPhone" = CASE WHEN "criParenttypeID" = 2 THEN "criCellPhoneNumber" ELSE f."SecondaryCellPhone" END,
        "SecondaryAddSMS" = CASE WHEN "criParenttypeID" = 2 THEN coalesce("criCellPhoneAddSMS", f."SecondaryAddSMS") ELSE f."SecondaryAddSMS" END,
        "SecondaryWorkPhone" = CASE WHEN "criParenttypeID" = 2 THEN "criWorkPhoneNumber" ELSE f."SecondaryWorkPhone" END,
        "SecondaryWorkPhoneExtension" = CASE WHEN "criParenttypeID" = 2 THEN "criExtension" ELSE f."SecondaryWorkPhoneExtension" END
    FROM "tblChild" c WHERE c."ChildID" = "criChildID" AND f."FamilyID" = c."FamilyID";
    GET DIAGNOSTICS n = ROW_COUNT;
    RETURN n;
END
$$;

-- A child's schedule against its family's need (Schedule/ValidateByFamilyNeed): for each day of care on the
-- schedule's lines (its working copy, tmpScheduleDetail, when criTemp is 1), a message when none of the family's
-- need schedules in force on the schedule's start (each need's latest schedule then) covers that day, or when the
-- care starts before or stops after the need hours of that day (travel time added). No rows: the need covers it.
CREATE OR REPLACE FUNCTION "Schedule_FamilyNeedScheduleComparison"("criScheduleID" integer DEFAULT NULL, "criTemp" integer DEFAULT 1)
RETURNS SETOF text
LANGUAGE sql STABLE AS $$
    WITH s AS (SELECT sc."ScheduleID", c."FamilyID", coalesce(sc."StartDate", current_date) AS on_date
               FROM "tblSchedule" sc JOIN "tblChild" c ON c."ChildID" = sc."ChildID" WHERE sc."ScheduleID" = "criScheduleID"),
    care AS (
        SELECT d."DayID", d.start, d.stop FROM (
            SELECT dd."DayID", t."StartTime"::time AS start, t."StopTime"::time AS stop FROM "tmpScheduleDetail" t
            JOIN "tmpScheduleDetailDay" dd ON dd."ScheduleDetailID" = t."ScheduleDetailID"
            WHERE t."ScheduleID" = "criScheduleID" AND coalesce("criTemp", 1) = 1 AND NOT t."Variable"
            UNION ALL
            SELECT dd."DayID", t."StartTime"::time, t."StopTime"::time FROM "tblScheduleDetail" t
            JOIN "tlnkScheduleDetailDay" dd ON dd."ScheduleDetailID" = t."ScheduleDetailID"
            WHERE t."ScheduleID" = "criScheduleID" AND coalesce("criTemp", 1) <> 1 AND NOT t."Variable") d),
    need AS (
        SELECT x.day, min(x.start) AS start, max(x.stop) AS stop FROM (
            SELECT day, l."StartTime"::time - make_interval(mins => coalesce(l."StartTravelTimeMinutes", 0)::int) AS start,
                   l."StopTime"::time + make_interval(mins => coalesce(l."EndTravelTimeMinutes", 0)::int) AS stop
            FROM s JOIN "tblFamilyServiceNeed" n ON n."FamilyID" = s."FamilyID"
                AND coalesce(n."ServiceStartDate", '-infinity') <= s.on_date AND coalesce(n."ServiceStopDate", 'infinity') >= s.on_date
            JOIN LATERAL (SELECT ns."FamilyServiceNeedScheduleID" FROM "tblFamilyServiceNeedSchedule" ns
                          WHERE ns."FamilyServiceNeedID" = n."FamilyServiceNeedID" AND coalesce(ns."EffectiveDate", '-infinity') <= s.on_date
                          ORDER BY ns."EffectiveDate" DESC NULLS LAST LIMIT 1) ns ON true
            JOIN "tblFamilyServiceNeedScheduleDetail" l ON l."FamilyServiceNeedScheduleID" = ns."FamilyServiceNeedScheduleID"
            CROSS JOIN LATERAL unnest(ARRAY[1, 2, 3, 4, 5, 6, 7], ARRAY[l."Sunday", l."Monday", l."Tuesday", l."Wednesday", l."Thursday", l."Friday", l."Saturday"]) AS w(day, covered)
            WHERE w.covered OR l."Variable") x
        GROUP BY x.day)
    SELECT CASE WHEN need.day IS NULL THEN 'Care on ' || dn || ' falls on no day of the family''s need schedules.'
                ELSE 'Care on ' || dn || ' from ' || to_char(care.start, 'HH24:MI') || ' to ' || to_char(care.stop, 'HH24:MI')
                     || ' is outside the family''s need hours (' || to_char(need.start, 'HH24:MI') || ' to ' || to_char(need.stop, 'HH24:MI') || ').' END
    FROM care LEFT JOIN need ON need.day = care."DayID"
    CROSS JOIN LATERAL (SELECT (ARRAY['Sunday', 'Monday', 'Tuesday', 'Wednesday', 'Thursday', 'Friday', 'Saturday'])[care."DayID"] AS dn) d
    WHERE need.day IS NULL OR care.start < need.start OR care.stop > need.stop
    ORDER BY care."DayID", care.start
$$;

-- A notice deleted from the family's NOA tab leaves its mark in the audit log (FamilyNOARepository.Delete).
CREATE OR REPLACE FUNCTION "FamilyNOADelete_Audit"("criFamilyNOAID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    SELECT "sinsAuditLog"("criUserID", 'FamilyNOA', 'Delete', a."FamilyID", NULL, NULL, NULL,
        'ID=' || a."FamilyNOAID" || ';NOADate: ' || to_char(a."NOADate", 'MM/DD/YYYY') || ';EffectiveDate: ' || to_char(a."EffectiveDate", 'MM/DD/YYYY'))
    FROM "tlnkFamilyNOA" a WHERE a."FamilyNOAID" = "criFamilyNOAID"
$$;

-- A case note sent to the family as a text (FamilyCaseNote Create/Update with SendMessage): queued for the family on the
-- SMS screen's send list (object type 0, a family) and marked sent today.
CREATE OR REPLACE FUNCTION "spSendNoteAsMessage"("crifamilyNoteID" integer DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO "tblSMSSend" ("ObjectTypeID", "ObjectID", "Message", "UserID", "SendDate")
    SELECT 0, n."FamilyID", n."Notes", coalesce(n."UpdateUserID", n."EntryUserID"), localtimestamp FROM "tlnkFamilyNotes" n WHERE n."FamilyNotesID" = "crifamilyNoteID";
    UPDATE "tlnkFamilyNotes" SET "LastSentDate" = localtimestamp WHERE "FamilyNotesID" = "crifamilyNoteID";
$$;

-- A payment plan voided (FamilyPaymentPlan/Delete): the plan and its ledger lines (the balances it moved and its monthly
-- payments, reference PP<plan>) are voided, so the invoices owe again what they owed. Result 1 when voided, 0 when the
-- plan was missing or void already.
CREATE OR REPLACE FUNCTION "sfrmFamilyPaymentPlan_VoidPayment"("criPaymentPlanID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS TABLE ("Result" integer) LANGUAGE plpgsql AS $$
BEGIN
    UPDATE "tblFamilyPaymentPlan" SET "Void" = true WHERE "PaymentPlanID" = "criPaymentPlanID" AND NOT "Void";
    IF NOT FOUND THEN RETURN QUERY SELECT 0; RETURN; END IF;
    UPDATE "tblARLedger" l SET "Void" = true FROM "tblFamilyPaymentPlan" p
    WHERE p."PaymentPlanID" = "criPaymentPlanID" AND l."FamilyID" = p."FamilyID" AND l."ReferenceNo" = 'PP' || p."PaymentPlanID";
    RETURN QUERY SELECT 1;
END
$$;

-- The provider's or participant's other documents of a TALREVAN ST1-10A checklist (FamilyNOA/DisplayActionForm and
-- its document selectors): those linked to the notice (criAssigned 1) or not yet linked (0). kind: Provider or Participant.
CREATE OR REPLACE FUNCTION "cf_ST110ADocuments"(kind text, noa integer, assigned smallint) RETURNS SETOF record
LANGUAGE plpgsql STABLE AS $$
BEGIN
    RETURN QUERY EXECUTE format('SELECT d.* FROM %I d WHERE EXISTS (SELECT 1 FROM %I l WHERE l."FamilyNOAID" = $1 AND l.%3$I = d.%3$I) = ($2 = 1) ORDER BY 2, 1',
        'tlkp' || kind || 'OtherDocuments_ST110A', 'tlnkFamilyNOA' || kind || 'OtherDocuments_ST110A', kind || 'OtherDocumentsID') USING noa, coalesce(assigned, 0);
END
$$;

CREATE OR REPLACE FUNCTION "ProviderOtherDocuments_ST110A_RequiredDocuments"("criFamilyNOAID" integer DEFAULT NULL, "criAssigned" smallint DEFAULT NULL)
RETURNS SETOF "tlkpProviderOtherDocuments_ST110A" LANGUAGE sql STABLE AS $$
    SELECT * FROM "cf_ST110ADocuments"('Provider', "criFamilyNOAID", "criAssigned")
        AS d("ProviderOtherDocumentsID" integer, "ProviderOtherDocumentsCode" text, "ProviderOtherDocuments" text, "ProviderOtherDocumentsSpanish" text)
$$;

CREATE OR REPLACE FUNCTION "ParticipantOtherDocuments_ST110A_RequiredDocuments"("criFamilyNOAID" integer DEFAULT NULL, "criAssigned" smallint DEFAULT NULL)
RETURNS SETOF "tlkpParticipantOtherDocuments_ST110A" LANGUAGE sql STABLE AS $$
    SELECT * FROM "cf_ST110ADocuments"('Participant', "criFamilyNOAID", "criAssigned")
        AS d("ParticipantOtherDocumentsID" integer, "ParticipantOtherDocumentsCode" text, "ParticipantOtherDocuments" text, "ParticipantOtherDocumentsSpanish" text)
$$;
RESET check_function_bodies;
