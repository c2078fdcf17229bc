-- CARE report procedures as PostgreSQL functions (voided payments, waived fees, rate books,
-- regional market rates, school districts, security objects, restricted rights, SMS log, waived delinquent fees).
-- Named and parametered as the report controllers call them. An ID criterion of 0 (or none) means every one;
-- IDs are double precision since controllers send them as Int, BigInt (a double) or Decimal.

-- The voided provider payments of a division whose ledger date falls in the dates.
CREATE OR REPLACE FUNCTION "srptVoidedPayment"("criDivisionID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 1,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("BatchID" integer, "VoucherID" integer, "ChildID" integer, "ProviderID" integer, "Total" numeric, "UserID" integer,
               "Voided" timestamp, "mm" integer, "yy" integer, "PaymentType" text, "RateType" text)
LANGUAGE sql STABLE AS $$
    SELECT l."BatchID", l."VoucherID", l."ChildID", l."ProviderID", l."Total", l."UserID", l."LedgerDate",
           extract(month FROM l."StartDate")::int, extract(year FROM l."StartDate")::int, pt."PaymentType", rt."RateType"
    FROM "tblAPLedger" l
    LEFT JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = l."PaymentTypeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = l."RateTypeID"
    WHERE l."Void" AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND ("criStartDate" IS NULL OR l."LedgerDate" >= "criStartDate") AND ("criStopDate" IS NULL OR l."LedgerDate" < "criStopDate" + interval '1 day')
    ORDER BY l."BatchID", l."VoucherID", l."LedgerID"
$$;

-- The children of families whose fee is waived on the fee history in force in the dates, with their schedules.
CREATE OR REPLACE FUNCTION "srptWaivedFee"("criDivisionID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("EffectiveDate" timestamp, "ProgramCode" text, "StartTime" timestamp, "StopTime" timestamp, "WeeklyHours" numeric, "PaymentType" text,
               "Variable" boolean, "Sunday" boolean, "Monday" boolean, "Tuesday" boolean, "Wednesday" boolean, "Thursday" boolean, "Friday" boolean,
               "Saturday" boolean, "FamilyCount" bigint, "ScheduleID" integer, "ProviderName" text, "ClassName" text, "PrimaryTeacher" text,
               "StartDate" timestamp, "StopDate" timestamp, "ChildID" integer, "ChildName" text, "ProgramName" text, "FamilyFeeEffectiveDate" timestamp,
               "FamilyID" integer, "ParentName" text, "IncomeTotal" numeric, "FamilySize" smallint, "FullTimeFee" numeric, "PartTimeFee" numeric,
               "Cri_DivisionName" text, "Cri_SpecialistName" text, "Cri_ProviderName" text, "Cri_ClassroomName" text, "Cri_ProgramName" text,
               "Cri_EffectiveDateFrom" timestamp, "Cri_EffectiveDateTo" timestamp, "Cri_ProgramGroupName" text, "Cri_BilledStatus" text)
LANGUAGE sql STABLE AS $$
    SELECT h."EffectiveDate", pg."ProgramCode", d."StartTime", d."StopTime", d."WeeklyHours", pt."PaymentType", d."Variable",
           NULL::boolean, NULL::boolean, NULL::boolean, NULL::boolean, NULL::boolean, NULL::boolean, NULL::boolean,
           count(*) OVER (PARTITION BY f."FamilyID"), s."ScheduleID", p."ProviderName", cl."ClassName", NULL::text,
           s."StartDate", s."StopDate", c."ChildID", c."LastName" || ', ' || c."FirstName", pg."ProgramName", h."FamilyFeeEffectiveDate",
           f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", h."IncomeTotal", h."Size", d."FullTimeCoPay", d."PartTimeCoPay",
           (SELECT "Division" FROM "tlkpDivision" WHERE "DivisionID" = "criDivisionID"), NULL::text, NULL::text, NULL::text, NULL::text,
           "criStartDate", "criStopDate", (SELECT "ProgramGroup" FROM "tlkpProgramGroup" WHERE "ProgramGroupID" = "criProgramGroupID"), NULL::text
    FROM "tblFamily" f
    JOIN LATERAL (SELECT * FROM "tblFamilyIncomeFeeHistory" x WHERE x."FamilyID" = f."FamilyID" AND ("criStopDate" IS NULL OR x."EffectiveDate" <= "criStopDate")
                  ORDER BY x."EffectiveDate" DESC LIMIT 1) h ON true
    JOIN "tblChild" c ON c."FamilyID" = f."FamilyID"
    LEFT JOIN "tblSchedule" s ON s."ChildID" = c."ChildID" AND ("criStopDate" IS NULL OR s."StartDate" <= "criStopDate")
         AND ("criStartDate" IS NULL OR coalesce(s."StopDate", "criStartDate") >= "criStartDate")
    LEFT JOIN "tblScheduleDetail" d ON d."ScheduleID" = s."ScheduleID"
    LEFT JOIN "tblProgram" pg ON pg."ProgramID" = d."ProgramID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = d."PaymentTypeID"
    LEFT JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = s."ClassroomID"
    WHERE h."WaiveFee" AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criProgramGroupID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkProgramGroupProgram" g WHERE g."ProgramID" = d."ProgramID" AND g."ProgramGroupID" = "criProgramGroupID"))
    ORDER BY f."PrimaryLastName", f."PrimaryFirstName", 26, 25, c."LastName", c."FirstName", 22, 16, s."StartDate"
$$;

-- The rates of the rate books (one, or all) in force in the dates.
CREATE OR REPLACE FUNCTION "srptSetupRateBook"("criStopDate" timestamp DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criRateBookID" double precision DEFAULT 0)
RETURNS TABLE ("StartAge" numeric, "StopAge" numeric, "FullTimeRate" numeric, "PartTimeRate" numeric, "RateBookName" text, "RateBookID" integer,
               "EffectiveDate" timestamp, "Description" text, "RateBookDetailID" integer, "PaymentType" text, "RateType" text, "SiblingDiscount" smallint,
               "AfterHours" smallint, "Weekend" smallint, "SpecialNeeds" smallint)
LANGUAGE sql STABLE AS $$
    SELECT r."StartAge", r."StopAge", r."FullTimeRate", r."PartTimeRate", b."RateBookName", b."RateBookID", r."EffectiveDate",
           dd."RateBookDetailDescription", d."RateBookDetailID", pt."PaymentType", rt."RateType", dd."SiblingDiscount", dd."Evening", dd."Weekend", dd."SpecialNeeds"
    FROM "tblRateBook" b
    JOIN "tblRateBookDetail" d ON d."RateBookID" = b."RateBookID"
    JOIN "tblRateBookDetailRate" r ON r."RateBookDetailID" = d."RateBookDetailID"
    LEFT JOIN "tlkpRateBookDetailDescription" dd ON dd."RateBookDetailDescriptionID" = d."RateBookDetailDescriptionID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = dd."PaymentTypeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = r."RateTypeID"
    WHERE (coalesce("criRateBookID", 0) = 0 OR b."RateBookID" = "criRateBookID")
      AND ("criStartDate" IS NULL OR r."EffectiveDate" >= "criStartDate") AND ("criStopDate" IS NULL OR r."EffectiveDate" <= "criStopDate")
    ORDER BY b."RateBookName", dd."RateBookDetailDescription", r."EffectiveDate", 11, r."StartAge"
$$;

-- The regional market rates of a description in force on the date (the latest effective date not after it).
CREATE OR REPLACE FUNCTION "slkpRegionalMarketRate"("criEffectiveDate" timestamp DEFAULT NULL, "criRMRDescriptionID" double precision DEFAULT NULL,
    "criProviderTypeID" double precision DEFAULT 0, "criAgeBracketID" double precision DEFAULT 0, "criCareTimeID" double precision DEFAULT 0,
    "criRateTypeID" double precision DEFAULT 0)
RETURNS TABLE ("RegionalMarketRateID" smallint, "ProviderType" text, "AgeBracket" text, "CareTime" text, "RateType" text, "Rate" numeric, "EffectiveDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT m."RegionalMarketRateID", pt."ProviderType", ab."AgeBracket", ct."CareTime", rt."RateType", m."Rate", m."EffectiveDate"
    FROM "tlkpRegionalMarketRate" m
    LEFT JOIN "tlkpProviderType" pt ON pt."ProviderTypeID" = m."ProviderTypeID"
    LEFT JOIN "tlkpAgeBracket" ab ON ab."AgeBracketId" = m."AgeBracketID"
    LEFT JOIN "tlkpCareTime" ct ON ct."CareTimeID" = m."CareTimeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = m."RateTypeID"
    WHERE ("criRMRDescriptionID" IS NULL OR m."RMRDescriptionID" = "criRMRDescriptionID")
      AND m."EffectiveDate" = (SELECT max(x."EffectiveDate") FROM "tlkpRegionalMarketRate" x WHERE x."RMRDescriptionID" = m."RMRDescriptionID"
                               AND ("criEffectiveDate" IS NULL OR x."EffectiveDate" <= "criEffectiveDate"))
      AND (coalesce("criProviderTypeID", 0) = 0 OR m."ProviderTypeID" = "criProviderTypeID")
      AND (coalesce("criAgeBracketID", 0) = 0 OR m."AgeBracketID" = "criAgeBracketID")
      AND (coalesce("criCareTimeID", 0) = 0 OR m."CareTimeID" = "criCareTimeID")
      AND (coalesce("criRateTypeID", 0) = 0 OR m."RateTypeID" = "criRateTypeID")
    ORDER BY pt."ProviderType", ab."MinAge", ct."CareTime", rt."RateType"
$$;

-- The schools of a school district (0 = every district).
CREATE OR REPLACE FUNCTION "srptSchoolDistrict_CARENet"("criSchoolDistrictID" double precision DEFAULT 0)
RETURNS TABLE ("SchoolName" text, "SchoolDistrictID" integer, "SchoolDistrict" text)
LANGUAGE sql STABLE AS $$
    SELECT s."SchoolName", d."SchoolDistrictID", d."SchoolDistrict"
    FROM "tlkpSchoolDistrict" d LEFT JOIN "tblSchool" s ON s."SchoolDistrictID" = d."SchoolDistrictID"
    WHERE coalesce("criSchoolDistrictID", 0) = 0 OR d."SchoolDistrictID" = "criSchoolDistrictID"
    ORDER BY d."SchoolDistrict", s."SchoolName"
$$;

-- Each group's rights on one security object beside its rights on another.
CREATE OR REPLACE FUNCTION "srptSecurityObjectComparison"("criObjectID" double precision DEFAULT 0, "criComparisonObjectID" double precision DEFAULT 0)
RETURNS TABLE ("GroupName" text, "ObjectName" text, "ComparisonObjectName" text, "CanView" boolean, "CanAdd" boolean, "CanEdit" boolean, "CanDelete" boolean,
               "ComparisonObjectCanView" boolean, "ComparisonObjectCanAdd" boolean, "ComparisonObjectCanEdit" boolean, "ComparisonObjectCanDelete" boolean)
LANGUAGE sql STABLE AS $$
    SELECT g."GroupName", o."ObjectAlias", co."ObjectAlias", coalesce(a."CanView", false), coalesce(a."CanAdd", false), coalesce(a."CanEdit", false),
           coalesce(a."CanDelete", false), coalesce(b."CanView", false), coalesce(b."CanAdd", false), coalesce(b."CanEdit", false), coalesce(b."CanDelete", false)
    FROM "tlkpGroup" g
    CROSS JOIN "tlkpObject" o CROSS JOIN "tlkpObject" co
    LEFT JOIN "tlnkSecurity" a ON a."GroupID" = g."GroupID" AND a."ObjectID" = o."ObjectID"
    LEFT JOIN "tlnkSecurity" b ON b."GroupID" = g."GroupID" AND b."ObjectID" = co."ObjectID"
    WHERE o."ObjectID" = "criObjectID" AND co."ObjectID" = "criComparisonObjectID"
    ORDER BY g."GroupName"
$$;

-- The users' rights restricted to single families (SearchID 1) and providers (2); 0 = both.
CREATE OR REPLACE FUNCTION "srptRestrictedSecurityObject"("criSearchID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0,
    "criFamilyID" double precision DEFAULT 0, "criUserID" double precision DEFAULT 0, "criGroupID" double precision DEFAULT 0)
RETURNS TABLE ("UserName" text, "CanView" boolean, "CanAdd" boolean, "CanEdit" boolean, "CanDelete" boolean, "GroupName" text, "Description" text,
               "Name" text, "ID" integer)
LANGUAGE sql STABLE AS $$
    SELECT u."FirstName" || ' ' || u."LastName", r."CanView", r."CanAdd", r."CanEdit", r."CanDelete", g."GroupName", r."Description", r."Name", r."ID"
    FROM (SELECT fs."UserID", fs."CanView", fs."CanAdd", fs."CanEdit", fs."CanDelete", 'Family'::text AS "Description",
                 f."PrimaryLastName" || ', ' || f."PrimaryFirstName" AS "Name", f."FamilyID" AS "ID"
          FROM "tlnkFamilySecurity" fs JOIN "tblFamily" f ON f."FamilyID" = fs."FamilyID"
          WHERE coalesce("criSearchID", 0) IN (0, 1) AND (coalesce("criFamilyID", 0) = 0 OR fs."FamilyID" = "criFamilyID")
          UNION ALL
          SELECT ps."UserID", ps."CanView", ps."CanAdd", ps."CanEdit", ps."CanDelete", 'Provider', p."ProviderName", p."ProviderID"
          FROM "tlnkProviderSecurity" ps JOIN "tblProvider" p ON p."ProviderID" = ps."ProviderID"
          WHERE coalesce("criSearchID", 0) IN (0, 2) AND (coalesce("criProviderID", 0) = 0 OR ps."ProviderID" = "criProviderID")) r
    JOIN "tlkpUser" u ON u."UserID" = r."UserID"
    LEFT JOIN "tlkpGroup" g ON g."GroupID" = u."GroupID"
    WHERE (coalesce("criUserID", 0) = 0 OR u."UserID" = "criUserID") AND (coalesce("criGroupID", 0) = 0 OR u."GroupID" = "criGroupID")
    ORDER BY u."LastName", u."FirstName", r."Description", r."Name"
$$;

-- The text messages sent in the dates (by a user, of a status), with the count each user sent.
CREATE OR REPLACE FUNCTION "srptSMSUtilityException"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criUserID" double precision DEFAULT 0, "criStatusID" double precision DEFAULT 0)
RETURNS TABLE ("ID" text, "Name" text, "Number" text, "Message" text, "Date" timestamp, "UserName" text, "TotalSent" bigint)
LANGUAGE sql STABLE AS $$
    SELECT l."MessageID",
           coalesce((SELECT f."PrimaryFirstName" || ' ' || f."PrimaryLastName" FROM "tblFamily" f
                     WHERE regexp_replace(l."PhoneNumber", '\D', '', 'g') IN (regexp_replace(f."PrimaryCellPhone", '\D', '', 'g'),
                           regexp_replace(f."PrimaryHomePhone", '\D', '', 'g')) LIMIT 1), ''),
           l."PhoneNumber", l."Description", l."DateSend", u."FirstName" || ' ' || u."LastName", count(*) OVER (PARTITION BY l."UserID")
    FROM "tblSMSLog" l LEFT JOIN "tlkpUser" u ON u."UserID" = l."UserID"
    WHERE ("criStartDate" IS NULL OR l."DateSend" >= "criStartDate") AND ("criStopDate" IS NULL OR l."DateSend" < "criStopDate" + interval '1 day')
      AND (coalesce("criUserID", 0) = 0 OR l."UserID" = "criUserID") AND (coalesce("criStatusID", 0) = 0 OR l."StatusID" = "criStatusID")
    ORDER BY l."DateSend", l."MessageID"
$$;

-- The schedules of a division whose child reaches the top age of its rate book rate within the days' notice.
CREATE OR REPLACE FUNCTION "srptRateBookAging"("criDivisionID" double precision DEFAULT 0, "criDays" double precision DEFAULT 0)
RETURNS TABLE ("ScheduleID" integer, "ChildID" integer, "StartDate" timestamp, "StopDate" timestamp, "ChildAge" numeric, "MaxAge" numeric,
               "ProviderID" integer, "ProviderName" text, "FirstName" text, "LastName" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT s."ScheduleID", c."ChildID", s."StartDate", s."StopDate",
           round((current_date - c."BirthDate"::date) / 365.25, 2)::numeric, r."StopAge", p."ProviderID", p."ProviderName", c."FirstName", c."LastName"
    FROM "tblSchedule" s
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    JOIN "tblScheduleDetail" d ON d."ScheduleID" = s."ScheduleID"
    JOIN "tblRateBookDetailRate" r ON r."RateBookDetailID" = d."RateBookDetailID"
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND coalesce(s."StopDate", current_date) >= current_date
      AND c."BirthDate" + make_interval(months => (r."StopAge" * 12)::int) <= current_date + coalesce("criDays", 0)::int
      AND c."BirthDate" + make_interval(months => (r."StartAge" * 12)::int) <= current_date
    ORDER BY p."ProviderName", c."LastName", c."FirstName"
$$;

-- The delinquent fees waived (or not) for provider payments in the dates.
CREATE OR REPLACE FUNCTION "srptProviderPaymentWaivedDelinquentFee"("criDivisionID" double precision DEFAULT 0, "criFamilyID" double precision DEFAULT 0,
    "criChildID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criWaivedDelinquentFee" double precision DEFAULT NULL)
RETURNS TABLE ("StartDate" timestamp, "StopDate" timestamp, "FamilyID" integer, "ChildID" integer, "ProviderID" integer, "ProviderName" text,
               "CareTime" text, "RateType" text, "Amount" numeric, "WaivedDelinquentFee" smallint, "WaivedDelinquentFeeDescription" text,
               "PrimaryFirstName" text, "PrimaryLastName" text, "ChildFirstName" text, "ChildLastName" text)
LANGUAGE sql STABLE AS $$
    SELECT w."StartDate", w."StopDate", f."FamilyID", c."ChildID", p."ProviderID", p."ProviderName", ct."CareTime", rt."RateType", w."Amount",
           w."WaivedDelinquentFee", CASE w."WaivedDelinquentFee" WHEN 1 THEN 'Waived' WHEN 2 THEN 'Delinquent' ELSE '' END,
           f."PrimaryFirstName", f."PrimaryLastName", c."FirstName", c."LastName"
    FROM "tblProviderPaymentWaivedDelinquentFee" w
    JOIN "tblChild" c ON c."ChildID" = w."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = w."ProviderID"
    LEFT JOIN "tlkpCareTime" ct ON ct."CareTimeID" = w."CareTimeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = w."RateTypeID"
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
      AND (coalesce("criChildID", 0) = 0 OR c."ChildID" = "criChildID") AND (coalesce("criProviderID", 0) = 0 OR p."ProviderID" = "criProviderID")
      AND ("criStopDate" IS NULL OR w."StartDate" <= "criStopDate") AND ("criStartDate" IS NULL OR w."StopDate" >= "criStartDate")
      AND (coalesce("criWaivedDelinquentFee", 0) = 0 OR w."WaivedDelinquentFee" = "criWaivedDelinquentFee")
    ORDER BY 10, p."ProviderName", c."LastName", c."FirstName", w."StartDate"
$$;

-- A provider's Trustline letter lines, shared by the three Trustline reports. ProviderInactive 1 keeps the denied
-- providers, 2 only those, else only the others.
CREATE OR REPLACE FUNCTION "rpteTrustline"(inactive double precision)
RETURNS TABLE ("AgencyName" text, "SpecialistName" text, "TaxID" text, "LastName" text, "StreetAddress" text, "MailCity" text,
               "MailState" text, "MailZipCode" text, "ProviderName" text, "ProviderID" integer, p "tblProvider")
LANGUAGE sql STABLE AS $$
    SELECT (SELECT "AgencyName" FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1), s."FirstName" || ' ' || s."LastName", p."TaxID", p."ProviderName",
           coalesce(p."MailAddress1", p."Address1"), coalesce(p."MailCity", p."City"), coalesce(p."MailState", p."State"),
           coalesce(p."MailZipCode", p."ZipCode"), p."ProviderName", p."ProviderID", p
    FROM "tblProvider" p LEFT JOIN "tlkpSpecialist" s ON s."SpecialistID" = p."TrustlineSpecialistID"
    WHERE CASE coalesce(inactive, 0) WHEN 1 THEN true WHEN 2 THEN p."Denied" ELSE NOT p."Denied" END
$$;

-- Trustline packets past due by the days on the date and not returned (format 1, receipt), or returned by it (2, reply).
CREATE OR REPLACE FUNCTION "spTrustlineReceiptReports"("criEffectiveDate" timestamp DEFAULT NULL, "criPastDueDays" double precision DEFAULT 0,
    "criReportFormatID" double precision DEFAULT 1, "criProviderInactive" double precision DEFAULT 0)
RETURNS TABLE ("AgencyName" text, "SpecialistName" text, "TrustlinePacketDueDate" timestamp, "TrustlineReturnedDate" timestamp, "TaxID" text,
               "LastName" text, "StreetAddress" text, "MailCity" text, "MailState" text, "MailZipCode" text, "ProviderName" text, "ProviderID" integer)
LANGUAGE sql STABLE AS $$
    SELECT t."AgencyName", t."SpecialistName", (t.p)."TrustlinePacketDueDate", (t.p)."TrustlineReturnedDate", t."TaxID", t."LastName", t."StreetAddress",
           t."MailCity", t."MailState", t."MailZipCode", t."ProviderName", t."ProviderID"
    FROM "rpteTrustline"("criProviderInactive") t
    WHERE (t.p)."TrustlinePacketDueDate" IS NOT NULL AND CASE WHEN "criReportFormatID" = 2
          THEN (t.p)."TrustlineReturnedDate" <= coalesce("criEffectiveDate", current_date)
          ELSE ((t.p)."TrustlineReturnedDate" IS NULL OR (t.p)."TrustlineReturnedDate" > coalesce("criEffectiveDate", current_date))
               AND (t.p)."TrustlinePacketDueDate" + make_interval(days => coalesce("criPastDueDays", 0)::int) < coalesce("criEffectiveDate", current_date) END
    ORDER BY t."ProviderName"
$$;

-- Trustline applications reopened (format 1) or returned for correction (2) in the dates.
CREATE OR REPLACE FUNCTION "spTrustlineReopenedReturned"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criReportFormatID" double precision DEFAULT 1, "criProviderInactive" double precision DEFAULT 0)
RETURNS TABLE ("AgencyName" text, "SpecialistName" text, "TrustlinePacketDueDate" timestamp, "TaxID" text, "LastName" text, "StreetAddress" text,
               "MailCity" text, "MailState" text, "MailZipCode" text, "ReopenedReturnedDate" timestamp, "ProviderName" text, "ProviderID" integer)
LANGUAGE sql STABLE AS $$
    SELECT * FROM (
        SELECT t."AgencyName", t."SpecialistName", (t.p)."TrustlinePacketDueDate", t."TaxID", t."LastName", t."StreetAddress", t."MailCity", t."MailState",
               t."MailZipCode", CASE WHEN "criReportFormatID" = 2 THEN (t.p)."TrustlineRetForCorrDate" ELSE (t.p)."TrustlineReAppDate" END AS d,
               t."ProviderName", t."ProviderID"
        FROM "rpteTrustline"("criProviderInactive") t) r
    WHERE r.d IS NOT NULL AND ("criStartDate" IS NULL OR r.d >= "criStartDate") AND ("criStopDate" IS NULL OR r.d < "criStopDate" + interval '1 day')
    ORDER BY r."ProviderName"
$$;

-- Trustline results dated in the dates (of one result, or all).
CREATE OR REPLACE FUNCTION "spTrustlineResultsStatus"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criResultID" double precision DEFAULT NULL, "criProviderInactive" double precision DEFAULT 0)
RETURNS TABLE ("AgencyName" text, "SpecialistName" text, "ResultsDescription" text, "TrustlineResultsDate" timestamp, "TaxID" text, "LastName" text,
               "StreetAddress" text, "MailCity" text, "MailState" text, "MailZipCode" text, "ProviderName" text, "ProviderID" integer)
LANGUAGE sql STABLE AS $$
    SELECT t."AgencyName", t."SpecialistName", r."ResultsDescription", (t.p)."TrustlineResultsDate", t."TaxID", t."LastName", t."StreetAddress",
           t."MailCity", t."MailState", t."MailZipCode", t."ProviderName", t."ProviderID"
    FROM "rpteTrustline"("criProviderInactive") t JOIN "tlkpTrustlineResults" r ON r."TrustlineResultsID" = (t.p)."TrustlineResultsID"
    WHERE ("criResultID" IS NULL OR r."TrustlineResultsID" = "criResultID")
      AND ("criStartDate" IS NULL OR (t.p)."TrustlineResultsDate" >= "criStartDate") AND ("criStopDate" IS NULL OR (t.p)."TrustlineResultsDate" < "criStopDate" + interval '1 day')
    ORDER BY t."ProviderName"
$$;

-- The provider payments of a division exported in the dates, a line a child and month.
CREATE OR REPLACE FUNCTION "srptVoucherExportFileSummary"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0)
RETURNS TABLE ("CaseNumber" text, "ProviderID" integer, "ProviderName" text, "ChildID" integer, "ChildName" text, "Total" numeric,
               "ExportDate" timestamp, "MonthOf" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT f."CaseNumber", p."ProviderID", p."ProviderName", c."ChildID", c."LastName" || ', ' || c."FirstName", sum(l."Total"), l."ExportDate",
           date_trunc('month', l."StartDate")
    FROM "tblAPLedger" l
    JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
    LEFT JOIN "tblChild" c ON c."ChildID" = l."ChildID"
    LEFT JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
    WHERE l."Exported" AND NOT l."Void" AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND ("criStartDate" IS NULL OR l."ExportDate" >= "criStartDate") AND ("criStopDate" IS NULL OR l."ExportDate" < "criStopDate" + interval '1 day')
    GROUP BY f."CaseNumber", p."ProviderID", p."ProviderName", c."ChildID", c."LastName", c."FirstName", l."ExportDate", date_trunc('month', l."StartDate")
    ORDER BY p."ProviderName", c."LastName", c."FirstName", date_trunc('month', l."StartDate")
$$;

-- With VoucherExportFormat Norrodex: the vouchers exported in the dates, every division, a line a voucher and program:
-- the provider's AP account, the amount, the program's GL number and cost center, the control number as reference and
-- the payee as header text. The posting keys are held by no table: they stay empty.
CREATE OR REPLACE FUNCTION "srptVoucherExportFileSummary_Norrodex"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("Account" text, "Amount" numeric, "PostingKey" text, "GLNumber" text, "CostCenter" text, "VoucherDate" timestamp,
               "PostingKey2" text, "Reference" text, "HeaderText" text, "VoucherNumber" integer)
LANGUAGE sql STABLE AS $$
    SELECT p."ProviderAPID", sum(l."Total"), NULL::text, g."GLNumber", g."CostCenter", max(l."LedgerDate"), NULL::text, max(l."ControlNumber"),
           "ppPayee"(l."PayFamily", max(l."FamilyID"), l."ProviderID"), l."VoucherID"
    FROM "tblAPLedger" l
    JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
    JOIN "tblProgram" g ON g."ProgramID" = l."ProgramID"
    WHERE l."Exported" AND NOT l."Void"
      AND ("criStartDate" IS NULL OR l."ExportDate" >= "criStartDate") AND ("criStopDate" IS NULL OR l."ExportDate" < "criStopDate" + interval '1 day')
    GROUP BY p."ProviderAPID", g."GLNumber", g."CostCenter", l."PayFamily", l."ProviderID", l."VoucherID"
    ORDER BY l."VoucherID", g."GLNumber"
$$;

-- Each child of a division (and program) scheduled in the month, with the payments projected from the schedule's
-- rate (the full-time rate a month) and those paid for the month, by ledger date.
CREATE OR REPLACE FUNCTION "srptAccrual"("criDivisionID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("SpecialistName" text, "FamilyID" integer, "ChildName" text, "StartDate" timestamp, "ChildID" integer, "StopDate" timestamp,
               "TermDate" timestamp, "Projected" numeric, "LedgerDate" timestamp, "Actual" numeric, "ProgramID" integer, "Specialist" text,
               "Child" text, "ProgramName" text, "MonthOf" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT sp."FirstName" || ' ' || sp."LastName", f."FamilyID", c."LastName" || ', ' || c."FirstName", s."StartDate", c."ChildID", s."StopDate",
           c."TermDate", d."FullTimeRate",
           (SELECT max(l."LedgerDate") FROM "tblAPLedger" l WHERE l."ScheduleID" = s."ScheduleID" AND l."ProgramID" = d."ProgramID" AND NOT l."Void"
              AND l."StartDate" <= "criStopDate" AND l."StopDate" >= "criStartDate"),
           coalesce((SELECT sum(l."Total") FROM "tblAPLedger" l WHERE l."ScheduleID" = s."ScheduleID" AND l."ProgramID" = d."ProgramID" AND NOT l."Void"
              AND l."StartDate" <= "criStopDate" AND l."StopDate" >= "criStartDate"), 0),
           d."ProgramID", sp."LastName" || ', ' || sp."FirstName", c."LastName" || ', ' || c."FirstName" || ' (' || c."ChildID" || ')', pg."ProgramName",
           date_trunc('month', "criStartDate")
    FROM "tblSchedule" s
    JOIN "tblScheduleDetail" d ON d."ScheduleID" = s."ScheduleID"
    JOIN "tblProgram" pg ON pg."ProgramID" = d."ProgramID"
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criProgramID", 0) = 0 OR d."ProgramID" = "criProgramID")
      AND ("criStopDate" IS NULL OR s."StartDate" <= "criStopDate") AND ("criStartDate" IS NULL OR coalesce(s."StopDate", "criStartDate") >= "criStartDate")
    ORDER BY pg."ProgramName", sp."LastName", c."LastName", c."FirstName"
$$;

-- The row of the voucher history reports (a type: the six groupings return the same columns).
CREATE OR REPLACE VIEW "rpteVoucherHistoryRow" AS
SELECT NULL::text AS "ProgramName",
       NULL::timestamp AS "LedgerDate",
       NULL::text AS "PaymentType",
       NULL::text AS "RateType",
       NULL::text AS "CareTime",
       NULL::integer AS "CareTimeID",
       NULL::numeric AS "Rate",
       NULL::numeric AS "Units",
       NULL::numeric AS "Total",
       NULL::integer AS "FamilyID",
       NULL::integer AS "ChildID",
       NULL::timestamp AS "StartDate",
       NULL::timestamp AS "StopDate",
       NULL::text AS "ChildName",
       NULL::bigint AS "ChildTotal",
       NULL::timestamp AS "ReportDate",
       NULL::bigint AS "ProviderTotal",
       NULL::bigint AS "FamilyTotal",
       NULL::integer AS "ProviderID",
       NULL::text AS "ProviderName",
       NULL::text AS "ProviderType",
       NULL::text AS "TaxID",
       NULL::text AS "ProviderAPID",
       NULL::bigint AS "ChildCount",
       NULL::integer AS "VoucherID",
       NULL::integer AS "CheckNumber",
       NULL::text AS "Payee",
       NULL::text AS "PayWho",
       NULL::integer AS "BatchID",
       NULL::timestamp AS "BatchDate",
       NULL::smallint AS "PayFamily",
       NULL::integer AS "ProgramID",
       NULL::text AS "ControlNumber",
       NULL::text AS "PrimaryFirstName",
       NULL::text AS "PrimaryLastName",
       NULL::integer AS "ServiceMonth",
       NULL::integer AS "ServiceYear",
       NULL::timestamp AS "Cri_VoucherDateStart",
       NULL::timestamp AS "Cri_VoucherDateStop",
       NULL::text AS "Cri_ProgramID",
       NULL::integer AS "Cri_FamilyID",
       NULL::integer AS "Cri_VoucherIDStart",
       NULL::integer AS "Cri_VoucherIDStop",
       NULL::integer AS "Cri_ChildID",
       NULL::integer AS "Cri_BatchIDStart",
       NULL::integer AS "Cri_BatchIDStop",
       NULL::integer AS "Cri_ProviderID",
       NULL::timestamp AS "Cri_ServDateStart",
       NULL::timestamp AS "Cri_ServDateStop",
       NULL::text AS "Cri_PayeeStart",
       NULL::text AS "Cri_PayeeStop",
       NULL::timestamp AS "Cri_FiscalStart",
       NULL::timestamp AS "Cri_FiscalStop",
       NULL::integer AS "Cri_CheckStart",
       NULL::integer AS "Cri_CheckStop",
       NULL::text AS "Cri_SpecialistID",
       NULL::text AS "Cri_ControlNumberStart",
       NULL::text AS "Cri_ControlNumberStop",
       NULL::text AS "Cri_ProgramGroup",
       NULL::text AS "Cri_DivisionName",
       NULL::text AS "Cri_ProviderType",
       NULL::text AS "Cri_PaymentType",
       NULL::text AS "Cri_ProviderAPID"
LIMIT 0;

-- The provider payments (current or archived) of the fiscal year, up to the report date, within the criteria, with
-- the counts of the children, providers and families that the report holds (ChildTotal, ProviderTotal, FamilyTotal); the
-- report date, where none is given, is today's.
CREATE OR REPLACE FUNCTION "rpteVoucherHistory"("criReportDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 1,
    "dteProjectionStart" timestamp DEFAULT NULL, "dteProjectionStop" timestamp DEFAULT NULL, "criProviderID" double precision DEFAULT 0,
    "criProviderAPID" text DEFAULT NULL, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criIncludeAllProgramActivity" boolean DEFAULT false, "criFamilyID" double precision DEFAULT 0, "criChildID" double precision DEFAULT 0,
    "criBatchIDStart" double precision DEFAULT 0, "criBatchIDStop" double precision DEFAULT 0, "criVoucherIDStart" double precision DEFAULT 0,
    "criVoucherIDStop" double precision DEFAULT 0, "criCheckStart" double precision DEFAULT 0, "criCheckStop" double precision DEFAULT 0,
    "criSpecialistID" double precision DEFAULT 0, "criUserID" double precision DEFAULT 0, "criPaymentTypeID" double precision DEFAULT 0,
    "criProviderTypeID" double precision DEFAULT 0, "criMethodOfPayment" double precision DEFAULT 0, "criGrouping" double precision DEFAULT 1,
    "criVoucherDateStart" timestamp DEFAULT NULL, "criVoucherDateStop" timestamp DEFAULT NULL, "criServDateStart" timestamp DEFAULT NULL,
    "criServDateStop" timestamp DEFAULT NULL, "criPayeeStart" text DEFAULT NULL, "criPayeeStop" text DEFAULT NULL,
    "criControlNumberStart" text DEFAULT NULL, "criControlNumberStop" text DEFAULT NULL, "criExcludeGarnishments" boolean DEFAULT false)
RETURNS SETOF "rpteVoucherHistoryRow"
LANGUAGE sql STABLE AS $$
    WITH ap AS (SELECT * FROM "vppAPLedger" WHERE "DataSource" = CASE WHEN "criDataSource" = 2 THEN 2 ELSE 1 END),
    r AS (
        SELECT a.*, pg."ProgramName", pt."PaymentType", rt."RateType", ct."CareTime", c."LastName" || ', ' || c."FirstName" AS child, p."ProviderName",
               ptp."ProviderType", p."TaxID", p."ProviderAPID", k."CheckNumber", f."PrimaryFirstName", f."PrimaryLastName",
               CASE WHEN a."PayFamily" = 1 THEN f."PrimaryLastName" || ', ' || f."PrimaryFirstName" ELSE coalesce(p."PayeeName", p."ProviderName") END AS payee
        FROM ap a
        JOIN "tblProvider" p ON p."ProviderID" = a."ProviderID"
        LEFT JOIN "tblFamily" f ON f."FamilyID" = a."FamilyID"
        LEFT JOIN "tblChild" c ON c."ChildID" = a."ChildID"
        LEFT JOIN "tblProgram" pg ON pg."ProgramID" = a."ProgramID"
        LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = a."PaymentTypeID"
        LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = a."RateTypeID"
        LEFT JOIN "tlkpCareTime" ct ON ct."CareTimeID" = a."CareTimeID"
        LEFT JOIN "tlkpProviderType" ptp ON ptp."ProviderTypeID" = p."ProviderTypeID"
        LEFT JOIN "tblCheck" k ON k."CheckID" = a."CheckID"
        WHERE NOT a."Void" AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID" OR f."FamilyID" IS NULL)
          AND ("criReportDate" IS NULL OR a."LedgerDate" < "criReportDate" + interval '1 day')
          AND ("dteProjectionStart" IS NULL OR a."StartDate" >= "dteProjectionStart") AND ("dteProjectionStop" IS NULL OR a."StartDate" <= "dteProjectionStop")
          AND (coalesce("criProviderID", 0) = 0 OR a."ProviderID" = "criProviderID") AND ("criProviderAPID" IS NULL OR p."ProviderAPID" = "criProviderAPID")
          AND (coalesce("criProgramID", 0) = 0 OR a."ProgramID" = "criProgramID")
          AND (coalesce("criProgramGroupID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkProgramGroupProgram" g WHERE g."ProgramID" = a."ProgramID" AND g."ProgramGroupID" = "criProgramGroupID"))
          AND (coalesce("criFamilyID", 0) = 0 OR a."FamilyID" = "criFamilyID") AND (coalesce("criChildID", 0) = 0 OR a."ChildID" = "criChildID")
          AND (coalesce("criBatchIDStart", 0) = 0 OR a."BatchID" >= "criBatchIDStart") AND (coalesce("criBatchIDStop", 0) = 0 OR a."BatchID" <= "criBatchIDStop")
          AND (coalesce("criVoucherIDStart", 0) = 0 OR a."VoucherID" >= "criVoucherIDStart") AND (coalesce("criVoucherIDStop", 0) = 0 OR a."VoucherID" <= "criVoucherIDStop")
          AND (coalesce("criCheckStart", 0) = 0 OR k."CheckNumber" >= "criCheckStart") AND (coalesce("criCheckStop", 0) = 0 OR k."CheckNumber" <= "criCheckStop")
          AND (coalesce("criSpecialistID", 0) = 0 OR (SELECT "SpecialistID" FROM "rptbSpecialist"(a."FamilyID")) = "criSpecialistID")
          AND (coalesce("criUserID", 0) = 0 OR a."UserID" = "criUserID") AND (coalesce("criPaymentTypeID", 0) = 0 OR a."PaymentTypeID" = "criPaymentTypeID")
          AND (coalesce("criProviderTypeID", 0) = 0 OR p."ProviderTypeID" = "criProviderTypeID")
          AND (coalesce("criMethodOfPayment", 0) = 0 OR a."DirectDepositExport" = ("criMethodOfPayment" = 2))
          AND ("criVoucherDateStart" IS NULL OR a."LedgerDate" >= "criVoucherDateStart") AND ("criVoucherDateStop" IS NULL OR a."LedgerDate" < "criVoucherDateStop" + interval '1 day')
          AND ("criServDateStart" IS NULL OR a."StopDate" >= "criServDateStart") AND ("criServDateStop" IS NULL OR a."StartDate" <= "criServDateStop")
          AND ("criControlNumberStart" IS NULL OR a."ControlNumber" >= "criControlNumberStart") AND ("criControlNumberStop" IS NULL OR a."ControlNumber" <= "criControlNumberStop")
          AND NOT (coalesce("criExcludeGarnishments", false) AND a."ProviderGarnishmentID" IS NOT NULL)),
    h AS (SELECT * FROM r WHERE ("criPayeeStart" IS NULL OR r.payee >= "criPayeeStart") AND ("criPayeeStop" IS NULL OR r.payee <= "criPayeeStop"))
    SELECT r."ProgramName", r."LedgerDate", r."PaymentType", r."RateType", r."CareTime", r."CareTimeID", r."Rate", r."Units", r."Total", r."FamilyID", r."ChildID",
           r."StartDate", r."StopDate", r.child,
           (SELECT count(DISTINCT "ChildID") FROM h),
           coalesce("criReportDate", current_date), (SELECT count(DISTINCT "ProviderID") FROM h), (SELECT count(DISTINCT "FamilyID") FROM h),
           r."ProviderID", r."ProviderName", r."ProviderType", r."TaxID", r."ProviderAPID",
           (SELECT count(DISTINCT x."ChildID") FROM r x WHERE x."ProviderID" = r."ProviderID"), r."VoucherID", r."CheckNumber", r.payee,
           CASE WHEN r."PayFamily" = 1 THEN 'Family' ELSE 'Provider' END, r."BatchID", (SELECT min(x."LedgerDate") FROM r x WHERE x."BatchID" = r."BatchID"),
           r."PayFamily", r."ProgramID", r."ControlNumber", r."PrimaryFirstName", r."PrimaryLastName",
           extract(month FROM r."StartDate")::int, extract(year FROM r."StartDate")::int,
           "criVoucherDateStart", "criVoucherDateStop", (SELECT "ProgramName" FROM "tblProgram" WHERE "ProgramID" = "criProgramID"), "criFamilyID"::int,
           "criVoucherIDStart"::int, "criVoucherIDStop"::int, "criChildID"::int, "criBatchIDStart"::int, "criBatchIDStop"::int, "criProviderID"::int,
           "criServDateStart", "criServDateStop", "criPayeeStart", "criPayeeStop", "dteProjectionStart", "dteProjectionStop", "criCheckStart"::int,
           "criCheckStop"::int, (SELECT "FirstName" || ' ' || "LastName" FROM "tlkpSpecialist" WHERE "SpecialistID" = "criSpecialistID"),
           "criControlNumberStart", "criControlNumberStop", (SELECT "ProgramGroup" FROM "tlkpProgramGroup" WHERE "ProgramGroupID" = "criProgramGroupID"),
           (SELECT "Division" FROM "tlkpDivision" WHERE "DivisionID" = "criDivisionID"),
           (SELECT "ProviderType" FROM "tlkpProviderType" WHERE "ProviderTypeID" = "criProviderTypeID"),
           (SELECT "PaymentType" FROM "tlkpPaymentType" WHERE "PaymentTypeID" = "criPaymentTypeID"), "criProviderAPID"
    FROM h r
$$;

-- The voucher history by provider.
CREATE OR REPLACE FUNCTION "srptVoucherHistoryByProvider"("criReportDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 1,
    "dteProjectionStart" timestamp DEFAULT NULL, "dteProjectionStop" timestamp DEFAULT NULL, "criProviderID" double precision DEFAULT 0,
    "criProviderAPID" text DEFAULT NULL, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criIncludeAllProgramActivity" boolean DEFAULT false, "criFamilyID" double precision DEFAULT 0, "criChildID" double precision DEFAULT 0,
    "criBatchIDStart" double precision DEFAULT 0, "criBatchIDStop" double precision DEFAULT 0, "criVoucherIDStart" double precision DEFAULT 0,
    "criVoucherIDStop" double precision DEFAULT 0, "criCheckStart" double precision DEFAULT 0, "criCheckStop" double precision DEFAULT 0,
    "criSpecialistID" double precision DEFAULT 0, "criUserID" double precision DEFAULT 0, "criPaymentTypeID" double precision DEFAULT 0,
    "criProviderTypeID" double precision DEFAULT 0, "criMethodOfPayment" double precision DEFAULT 0, "criGrouping" double precision DEFAULT 1,
    "criVoucherDateStart" timestamp DEFAULT NULL, "criVoucherDateStop" timestamp DEFAULT NULL, "criServDateStart" timestamp DEFAULT NULL,
    "criServDateStop" timestamp DEFAULT NULL, "criPayeeStart" text DEFAULT NULL, "criPayeeStop" text DEFAULT NULL,
    "criControlNumberStart" text DEFAULT NULL, "criControlNumberStop" text DEFAULT NULL, "criExcludeGarnishments" boolean DEFAULT false)
RETURNS SETOF "rpteVoucherHistoryRow"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "rpteVoucherHistory"($1, $2, $3, $4, $5, $6, $7, $8, $9, $10, $11, $12, $13, $14, $15, $16, $17, $18, $19, $20, $21, $22, $23, $24, $25, $26, $27, $28, $29, $30, $31, $32, $33) ORDER BY "ProviderName", "ProviderID", "VoucherID", "ProgramName", "ProgramID", "ChildName", "StartDate"
$$;

-- The voucher history by family.
CREATE OR REPLACE FUNCTION "srptVoucherHistoryByFamily"("criReportDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 1,
    "dteProjectionStart" timestamp DEFAULT NULL, "dteProjectionStop" timestamp DEFAULT NULL, "criProviderID" double precision DEFAULT 0,
    "criProviderAPID" text DEFAULT NULL, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criIncludeAllProgramActivity" boolean DEFAULT false, "criFamilyID" double precision DEFAULT 0, "criChildID" double precision DEFAULT 0,
    "criBatchIDStart" double precision DEFAULT 0, "criBatchIDStop" double precision DEFAULT 0, "criVoucherIDStart" double precision DEFAULT 0,
    "criVoucherIDStop" double precision DEFAULT 0, "criCheckStart" double precision DEFAULT 0, "criCheckStop" double precision DEFAULT 0,
    "criSpecialistID" double precision DEFAULT 0, "criUserID" double precision DEFAULT 0, "criPaymentTypeID" double precision DEFAULT 0,
    "criProviderTypeID" double precision DEFAULT 0, "criMethodOfPayment" double precision DEFAULT 0, "criGrouping" double precision DEFAULT 1,
    "criVoucherDateStart" timestamp DEFAULT NULL, "criVoucherDateStop" timestamp DEFAULT NULL, "criServDateStart" timestamp DEFAULT NULL,
    "criServDateStop" timestamp DEFAULT NULL, "criPayeeStart" text DEFAULT NULL, "criPayeeStop" text DEFAULT NULL,
    "criControlNumberStart" text DEFAULT NULL, "criControlNumberStop" text DEFAULT NULL, "criExcludeGarnishments" boolean DEFAULT false)
RETURNS SETOF "rpteVoucherHistoryRow"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "rpteVoucherHistory"($1, $2, $3, $4, $5, $6, $7, $8, $9, $10, $11, $12, $13, $14, $15, $16, $17, $18, $19, $20, $21, $22, $23, $24, $25, $26, $27, $28, $29, $30, $31, $32, $33) ORDER BY "PrimaryLastName", "PrimaryFirstName", "FamilyID", "BatchID", "VoucherID", "ChildName", "StartDate"
$$;

-- The voucher history by program.
CREATE OR REPLACE FUNCTION "srptVoucherHistoryByProgram"("criReportDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 1,
    "dteProjectionStart" timestamp DEFAULT NULL, "dteProjectionStop" timestamp DEFAULT NULL, "criProviderID" double precision DEFAULT 0,
    "criProviderAPID" text DEFAULT NULL, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criIncludeAllProgramActivity" boolean DEFAULT false, "criFamilyID" double precision DEFAULT 0, "criChildID" double precision DEFAULT 0,
    "criBatchIDStart" double precision DEFAULT 0, "criBatchIDStop" double precision DEFAULT 0, "criVoucherIDStart" double precision DEFAULT 0,
    "criVoucherIDStop" double precision DEFAULT 0, "criCheckStart" double precision DEFAULT 0, "criCheckStop" double precision DEFAULT 0,
    "criSpecialistID" double precision DEFAULT 0, "criUserID" double precision DEFAULT 0, "criPaymentTypeID" double precision DEFAULT 0,
    "criProviderTypeID" double precision DEFAULT 0, "criMethodOfPayment" double precision DEFAULT 0, "criGrouping" double precision DEFAULT 1,
    "criVoucherDateStart" timestamp DEFAULT NULL, "criVoucherDateStop" timestamp DEFAULT NULL, "criServDateStart" timestamp DEFAULT NULL,
    "criServDateStop" timestamp DEFAULT NULL, "criPayeeStart" text DEFAULT NULL, "criPayeeStop" text DEFAULT NULL,
    "criControlNumberStart" text DEFAULT NULL, "criControlNumberStop" text DEFAULT NULL, "criExcludeGarnishments" boolean DEFAULT false)
RETURNS SETOF "rpteVoucherHistoryRow"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "rpteVoucherHistory"($1, $2, $3, $4, $5, $6, $7, $8, $9, $10, $11, $12, $13, $14, $15, $16, $17, $18, $19, $20, $21, $22, $23, $24, $25, $26, $27, $28, $29, $30, $31, $32, $33) ORDER BY "ProgramName", "ProgramID", "BatchID", "VoucherID", "ProviderName", "ChildName", "StartDate"
$$;

-- The voucher history by payee.
CREATE OR REPLACE FUNCTION "srptVoucherHistoryByPayee"("criReportDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 1,
    "dteProjectionStart" timestamp DEFAULT NULL, "dteProjectionStop" timestamp DEFAULT NULL, "criProviderID" double precision DEFAULT 0,
    "criProviderAPID" text DEFAULT NULL, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criIncludeAllProgramActivity" boolean DEFAULT false, "criFamilyID" double precision DEFAULT 0, "criChildID" double precision DEFAULT 0,
    "criBatchIDStart" double precision DEFAULT 0, "criBatchIDStop" double precision DEFAULT 0, "criVoucherIDStart" double precision DEFAULT 0,
    "criVoucherIDStop" double precision DEFAULT 0, "criCheckStart" double precision DEFAULT 0, "criCheckStop" double precision DEFAULT 0,
    "criSpecialistID" double precision DEFAULT 0, "criUserID" double precision DEFAULT 0, "criPaymentTypeID" double precision DEFAULT 0,
    "criProviderTypeID" double precision DEFAULT 0, "criMethodOfPayment" double precision DEFAULT 0, "criGrouping" double precision DEFAULT 1,
    "criVoucherDateStart" timestamp DEFAULT NULL, "criVoucherDateStop" timestamp DEFAULT NULL, "criServDateStart" timestamp DEFAULT NULL,
    "criServDateStop" timestamp DEFAULT NULL, "criPayeeStart" text DEFAULT NULL, "criPayeeStop" text DEFAULT NULL,
    "criControlNumberStart" text DEFAULT NULL, "criControlNumberStop" text DEFAULT NULL, "criExcludeGarnishments" boolean DEFAULT false)
RETURNS SETOF "rpteVoucherHistoryRow"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "rpteVoucherHistory"($1, $2, $3, $4, $5, $6, $7, $8, $9, $10, $11, $12, $13, $14, $15, $16, $17, $18, $19, $20, $21, $22, $23, $24, $25, $26, $27, $28, $29, $30, $31, $32, $33) ORDER BY "Payee", "VoucherID", "ProgramName", "ProgramID", "ProviderID", "ChildName", "StartDate"
$$;

-- The voucher history by child and month.
CREATE OR REPLACE FUNCTION "srptVoucherHistoryByChildMonth"("criReportDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 1,
    "dteProjectionStart" timestamp DEFAULT NULL, "dteProjectionStop" timestamp DEFAULT NULL, "criProviderID" double precision DEFAULT 0,
    "criProviderAPID" text DEFAULT NULL, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criIncludeAllProgramActivity" boolean DEFAULT false, "criFamilyID" double precision DEFAULT 0, "criChildID" double precision DEFAULT 0,
    "criBatchIDStart" double precision DEFAULT 0, "criBatchIDStop" double precision DEFAULT 0, "criVoucherIDStart" double precision DEFAULT 0,
    "criVoucherIDStop" double precision DEFAULT 0, "criCheckStart" double precision DEFAULT 0, "criCheckStop" double precision DEFAULT 0,
    "criSpecialistID" double precision DEFAULT 0, "criUserID" double precision DEFAULT 0, "criPaymentTypeID" double precision DEFAULT 0,
    "criProviderTypeID" double precision DEFAULT 0, "criMethodOfPayment" double precision DEFAULT 0, "criGrouping" double precision DEFAULT 1,
    "criVoucherDateStart" timestamp DEFAULT NULL, "criVoucherDateStop" timestamp DEFAULT NULL, "criServDateStart" timestamp DEFAULT NULL,
    "criServDateStop" timestamp DEFAULT NULL, "criPayeeStart" text DEFAULT NULL, "criPayeeStop" text DEFAULT NULL,
    "criControlNumberStart" text DEFAULT NULL, "criControlNumberStop" text DEFAULT NULL, "criExcludeGarnishments" boolean DEFAULT false)
RETURNS SETOF "rpteVoucherHistoryRow"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "rpteVoucherHistory"($1, $2, $3, $4, $5, $6, $7, $8, $9, $10, $11, $12, $13, $14, $15, $16, $17, $18, $19, $20, $21, $22, $23, $24, $25, $26, $27, $28, $29, $30, $31, $32, $33) ORDER BY "PrimaryLastName", "PrimaryFirstName", "FamilyID", "ChildName", "ChildID", "ServiceYear", "ServiceMonth", "VoucherID", "StartDate"
$$;

-- The voucher history by control number.
CREATE OR REPLACE FUNCTION "srptVoucherHistoryByControlNumber"("criReportDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 1,
    "dteProjectionStart" timestamp DEFAULT NULL, "dteProjectionStop" timestamp DEFAULT NULL, "criProviderID" double precision DEFAULT 0,
    "criProviderAPID" text DEFAULT NULL, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criIncludeAllProgramActivity" boolean DEFAULT false, "criFamilyID" double precision DEFAULT 0, "criChildID" double precision DEFAULT 0,
    "criBatchIDStart" double precision DEFAULT 0, "criBatchIDStop" double precision DEFAULT 0, "criVoucherIDStart" double precision DEFAULT 0,
    "criVoucherIDStop" double precision DEFAULT 0, "criCheckStart" double precision DEFAULT 0, "criCheckStop" double precision DEFAULT 0,
    "criSpecialistID" double precision DEFAULT 0, "criUserID" double precision DEFAULT 0, "criPaymentTypeID" double precision DEFAULT 0,
    "criProviderTypeID" double precision DEFAULT 0, "criMethodOfPayment" double precision DEFAULT 0, "criGrouping" double precision DEFAULT 1,
    "criVoucherDateStart" timestamp DEFAULT NULL, "criVoucherDateStop" timestamp DEFAULT NULL, "criServDateStart" timestamp DEFAULT NULL,
    "criServDateStop" timestamp DEFAULT NULL, "criPayeeStart" text DEFAULT NULL, "criPayeeStop" text DEFAULT NULL,
    "criControlNumberStart" text DEFAULT NULL, "criControlNumberStop" text DEFAULT NULL, "criExcludeGarnishments" boolean DEFAULT false)
RETURNS SETOF "rpteVoucherHistoryRow"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "rpteVoucherHistory"($1, $2, $3, $4, $5, $6, $7, $8, $9, $10, $11, $12, $13, $14, $15, $16, $17, $18, $19, $20, $21, $22, $23, $24, $25, $26, $27, $28, $29, $30, $31, $32, $33) ORDER BY "ControlNumber", "BatchID", "VoucherID", "ChildName"
$$;

-- The schedule lines of a division in force on the date whose rate type is one of those checked (rate types 1
-- hourly, 2 daily, 3 weekly, 4 monthly), grouped by provider (sort 1), specialist (2) or family (else).
CREATE OR REPLACE FUNCTION "srptRateTypeException"("criDivisionID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criSpecialistID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0, "criSortID" double precision DEFAULT 1,
    "criHourly" boolean DEFAULT false, "criDaily" boolean DEFAULT false, "criWeekly" boolean DEFAULT false, "criMonthly" boolean DEFAULT false)
RETURNS TABLE ("PaymentType" text, "RateType" text, "Hours" numeric, "WeeklyHours" numeric, "DaysPerWeek" integer, "ProgramID" integer,
               "Sunday" boolean, "Monday" boolean, "Tuesday" boolean, "Wednesday" boolean, "Thursday" boolean, "Friday" boolean, "Saturday" boolean,
               "GroupID" integer, "GroupName" text, "GroupLabel" text, "SortID" integer, "FamilyID" integer, "SpecialistName" text, "ChildID" integer,
               "ScheduleID" integer, "StartDate" timestamp, "StopDate" timestamp, "ProviderID" integer, "ProviderName" text,
               "PrimaryLastName" text, "PrimaryFirstName" text, "LastName" text, "FirstName" text)
LANGUAGE sql STABLE AS $$
    SELECT x.* FROM (
        SELECT pt."PaymentType", rt."RateType", d."Hours", d."WeeklyHours", NULL::int, d."ProgramID",
               NULL::boolean, NULL::boolean, NULL::boolean, NULL::boolean, NULL::boolean, NULL::boolean, NULL::boolean,
               CASE "criSortID" WHEN 1 THEN p."ProviderID" WHEN 2 THEN sp."SpecialistID" ELSE f."FamilyID" END AS gid,
               CASE "criSortID" WHEN 1 THEN p."ProviderName" WHEN 2 THEN sp."LastName" || ', ' || sp."FirstName"
                    ELSE f."PrimaryLastName" || ', ' || f."PrimaryFirstName" END AS gname,
               CASE "criSortID" WHEN 1 THEN 'Provider' WHEN 2 THEN 'Specialist' ELSE 'Family' END, "criSortID"::int, f."FamilyID",
               sp."FirstName" || ' ' || sp."LastName", c."ChildID", s."ScheduleID", s."StartDate", s."StopDate", p."ProviderID", p."ProviderName",
               f."PrimaryLastName", f."PrimaryFirstName", c."LastName", c."FirstName"
        FROM "tblSchedule" s
        JOIN "tblScheduleDetail" d ON d."ScheduleID" = s."ScheduleID"
        JOIN "tblChild" c ON c."ChildID" = s."ChildID"
        JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
        LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = d."PaymentTypeID"
        LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = d."RateTypeID"
        LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criProgramID", 0) = 0 OR d."ProgramID" = "criProgramID")
          AND (coalesce("criSpecialistID", 0) = 0 OR sp."SpecialistID" = "criSpecialistID")
          AND s."StartDate" <= coalesce("criEffectiveDate", current_date) AND coalesce(s."StopDate", coalesce("criEffectiveDate", current_date)) >= coalesce("criEffectiveDate", current_date)
          AND ((d."RateTypeID" = 1 AND "criHourly") OR (d."RateTypeID" = 2 AND "criDaily") OR (d."RateTypeID" = 3 AND "criWeekly") OR (d."RateTypeID" = 4 AND "criMonthly"))) x
    ORDER BY x.gname, x.gid, x."PrimaryLastName", x."PrimaryFirstName", x."FamilyID", x."LastName", x."FirstName", x."ChildID", x."ProviderName", x."ScheduleID", x."StartDate"
$$;

-- The schedule lines of a division in force on the date whose rate is above the regional market rate (times its
-- multiplier) as the schedule screen checks it ("Schedule_ValidateRMR"); comparison 1 keeps only the lines that have a
-- market rate to compare with, else the lines with none are listed too.
CREATE OR REPLACE FUNCTION "srptRMRException"("criDivisionID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0,
    "criEffectiveDate" timestamp DEFAULT NULL, "criCompareRates" double precision DEFAULT 2)
RETURNS TABLE ("StartDate" timestamp, "StopDate" timestamp, "ScheduleID" integer, "PaymentType" text, "CareTime" text, "Rate" numeric,
               "Multiplier" numeric, "RegionalMarketRate" numeric, "WeeklyHours" numeric, "RateType" text, "EveningWeekendPercent" numeric,
               "Premium" boolean, "Weekend" boolean, "Evening" boolean, "FamilyID" integer, "SpecialistID" integer, "ChildID" integer, "ChildAge" integer,
               "SpecialNeeds" boolean, "ExceptionalNeeds" boolean, "SeverelyHandicapped" boolean, "ProviderID" integer, "ProviderName" text,
               "ProviderType" text, "PrimaryLastName" text, "PrimaryFirstName" text, "ChildLastName" text, "SpecialistFirstName" text,
               "SpecialistLastName" text, "ChildFirstName" text)
LANGUAGE sql STABLE AS $$
    SELECT s."StartDate", s."StopDate", s."ScheduleID", v."PaymentType", v."CareTime", v."Rate", v."RMRMultiplier", v."BaseRMR", v."WeeklyHours",
           v."RateType", NULL::numeric, s."Premium", d."Weekend", d."Evening", f."FamilyID", sp."SpecialistID", c."ChildID",
           extract(year FROM age(coalesce("criEffectiveDate", current_date), c."BirthDate"))::int, s."SpecialNeedsRMRMultiplier", NULL::boolean,
           NULL::boolean, p."ProviderID", p."ProviderName", v."ProviderType", f."PrimaryLastName", f."PrimaryFirstName", c."LastName",
           sp."FirstName", sp."LastName", c."FirstName"
    FROM "tblSchedule" s
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
    CROSS JOIN LATERAL "Schedule_ValidateRMR"(s."ScheduleID", c."ChildID", p."ProviderID", NULL, coalesce("criEffectiveDate", current_date)) v
    JOIN "tblScheduleDetail" d ON d."ScheduleDetailID" = v."ScheduleDetailID"
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criSpecialistID", 0) = 0 OR sp."SpecialistID" = "criSpecialistID")
      AND s."StartDate" <= coalesce("criEffectiveDate", current_date) AND coalesce(s."StopDate", coalesce("criEffectiveDate", current_date)) >= coalesce("criEffectiveDate", current_date)
      AND ("criCompareRates" <> 1 OR v."BaseRMR" IS NOT NULL)
    ORDER BY f."PrimaryLastName", f."PrimaryFirstName", f."FamilyID", c."LastName", c."ChildID", p."ProviderName", p."ProviderID", c."FirstName"
$$;

-- The provider payments (current, or archived for data source 2) of a division for the statistical export, one
-- comma-separated line each after a header line (the export joins a row's columns as they come): the provider, its
-- type and ZIP code, the child's age at the service start, the program, the service month, the units and the amount,
-- and, with IncludeFamilyFee, the family fees charged for the child in that month.
CREATE OR REPLACE FUNCTION "srptProviderPaymentStatisticalExport"("criDivisionID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criProviderTypeID" double precision DEFAULT 0,
    "criChildAgeFrom" numeric DEFAULT NULL, "criChildAgeTo" numeric DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL,
    "criServiceDateTo" timestamp DEFAULT NULL, "criVoucherDateFrom" timestamp DEFAULT NULL, "criVoucherDateTo" timestamp DEFAULT NULL,
    "criIncludeFamilyFee" boolean DEFAULT false)
RETURNS TABLE ("Line" text)
LANGUAGE sql STABLE AS $$
    WITH ap AS (
        SELECT "LedgerDate", "FamilyID", "ChildID", "ProgramID", "ProviderID", "StartDate", "Units", "Total", "Void" FROM "tblAPLedger" WHERE coalesce("criDataSource", 0) <> 2
        UNION ALL
        SELECT "LedgerDate", "FamilyID", "ChildID", "ProgramID", "ProviderID", "StartDate", "Units", "Total", "Void" FROM "tarcAPLedger" WHERE "criDataSource" = 2),
    r AS (
        SELECT a.*, p."ProviderName", pt."ProviderType", p."ZipCode", pg."ProgramCode",
               extract(year FROM age(a."StartDate", c."BirthDate")) AS childage
        FROM ap a
        JOIN "tblProvider" p ON p."ProviderID" = a."ProviderID"
        JOIN "tblChild" c ON c."ChildID" = a."ChildID"
        JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        LEFT JOIN "tlkpProviderType" pt ON pt."ProviderTypeID" = p."ProviderTypeID"
        LEFT JOIN "tblProgram" pg ON pg."ProgramID" = a."ProgramID"
        WHERE NOT a."Void" AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criProgramID", 0) = 0 OR a."ProgramID" = "criProgramID")
          AND (coalesce("criProgramGroupID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkProgramGroupProgram" g WHERE g."ProgramID" = a."ProgramID" AND g."ProgramGroupID" = "criProgramGroupID"))
          AND (coalesce("criProviderTypeID", 0) = 0 OR p."ProviderTypeID" = "criProviderTypeID")
          AND ("criServiceDateFrom" IS NULL OR a."StartDate" >= "criServiceDateFrom") AND ("criServiceDateTo" IS NULL OR a."StartDate" <= "criServiceDateTo")
          AND ("criVoucherDateFrom" IS NULL OR a."LedgerDate" >= "criVoucherDateFrom") AND ("criVoucherDateTo" IS NULL OR a."LedgerDate" < "criVoucherDateTo" + interval '1 day'))
    SELECT line FROM (
        SELECT 0 AS n, 'ProviderID,ProviderName,ProviderType,ZipCode,ChildID,ChildAge,Program,ServiceMonth,Units,Amount' ||
               CASE WHEN "criIncludeFamilyFee" THEN ',FamilyFee' ELSE '' END AS line, NULL::text AS k
        UNION ALL
        SELECT 1, array_to_string(ARRAY[r."ProviderID"::text, '"' || r."ProviderName" || '"', r."ProviderType", r."ZipCode", r."ChildID"::text, r.childage::text,
                                   r."ProgramCode", to_char(r."StartDate", 'MM/YYYY'), r."Units"::text, r."Total"::text], ',', '') ||
               CASE WHEN "criIncludeFamilyFee" THEN ',' || coalesce((SELECT sum(ar."Total") FROM "tblARLedger" ar JOIN "tlkpTransactionType" tt ON tt."TransactionTypeID" = ar."TransactionTypeID"
                   WHERE ar."ChildID" = r."ChildID" AND NOT ar."Void" AND ar."Total" > 0 AND date_trunc('month', ar."StartDate") = date_trunc('month', r."StartDate")), 0)
               ELSE '' END, r."ProviderName" || r."ChildID" || r."StartDate"
        FROM r
        WHERE ("criChildAgeFrom" IS NULL OR r.childage >= "criChildAgeFrom") AND ("criChildAgeTo" IS NULL OR r.childage <= "criChildAgeTo")) x
    ORDER BY n, k
$$;

-- The families ranked (priority list) on an income history effective in the dates, with their children and the
-- provider and classroom of their schedules, filtered on income (up to), family size, child age in years and rank.
CREATE OR REPLACE FUNCTION "srptRankDataExport"("criProviderID" double precision DEFAULT 0, "criClassroomID" double precision DEFAULT 0,
    "criChildID" double precision DEFAULT 0, "criFamilyID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criProgramGroupID" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0, "criIncome" numeric DEFAULT 0,
    "criFamilySize" double precision DEFAULT 0, "criAgeStart" double precision DEFAULT 0, "criAgeStop" double precision DEFAULT 0,
    "criRankStart" double precision DEFAULT 0, "criRankStop" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("Rank" smallint, "FamilyID" integer, "PrimaryLastName" text, "PrimaryFirstName" text, "IncomeTotal" numeric, "FamilySize" smallint,
               "EffectiveDate" timestamp, "ChildID" integer, "ChildLastName" text, "ChildFirstName" text, "BirthDate" timestamp, "ChildAge" integer,
               "ProviderName" text, "ClassName" text, "ProgramName" text)
LANGUAGE sql STABLE AS $$
    SELECT h."Rank", f."FamilyID", f."PrimaryLastName", f."PrimaryFirstName", h."IncomeTotal", h."Size", h."EffectiveDate", c."ChildID", c."LastName",
           c."FirstName", c."BirthDate", extract(year FROM age(coalesce("criStopDate", current_date), c."BirthDate"))::int, p."ProviderName", cl."ClassName",
           pg."ProgramName"
    FROM "tblFamily" f
    JOIN LATERAL (SELECT * FROM "tblFamilyIncomeFeeHistory" x WHERE x."FamilyID" = f."FamilyID"
                    AND ("criStartDate" IS NULL OR x."EffectiveDate" >= "criStartDate") AND ("criStopDate" IS NULL OR x."EffectiveDate" <= "criStopDate")
                  ORDER BY x."EffectiveDate" DESC LIMIT 1) h ON true
    JOIN "tblChild" c ON c."FamilyID" = f."FamilyID"
    LEFT JOIN LATERAL (SELECT * FROM "tblSchedule" s WHERE s."ChildID" = c."ChildID" ORDER BY s."StartDate" DESC LIMIT 1) s ON true
    LEFT JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = s."ClassroomID"
    LEFT JOIN LATERAL "rptbScheduleProgram"(s."ScheduleID") pg ON true
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
      AND (coalesce("criChildID", 0) = 0 OR c."ChildID" = "criChildID") AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
      AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID")
      AND (coalesce("criProgramID", 0) = 0 AND coalesce("criProgramGroupID", 0) = 0 OR "rptbScheduleInProgram"(s."ScheduleID", "criProgramID", "criProgramGroupID"))
      AND (coalesce("criIncome", 0) = 0 OR h."IncomeTotal" <= "criIncome") AND (coalesce("criFamilySize", 0) = 0 OR h."Size" = "criFamilySize")
      AND (coalesce("criAgeStart", 0) = 0 OR extract(year FROM age(coalesce("criStopDate", current_date), c."BirthDate")) >= "criAgeStart")
      AND (coalesce("criAgeStop", 0) = 0 OR extract(year FROM age(coalesce("criStopDate", current_date), c."BirthDate")) <= "criAgeStop")
      AND (coalesce("criRankStart", 0) = 0 OR h."Rank" >= "criRankStart") AND (coalesce("criRankStop", 0) = 0 OR h."Rank" <= "criRankStop")
    ORDER BY h."Rank", f."PrimaryLastName", f."PrimaryFirstName", c."LastName", c."FirstName"
$$;

-- The row of the roster reports (a type: the roster procedures return the same columns).
CREATE OR REPLACE VIEW "rpteRosterRow" AS
SELECT NULL::text AS "ChildName",
       NULL::timestamp AS "BirthDate",
       NULL::text AS "ParentName",
       NULL::timestamp AS "StopDate",
       NULL::timestamp AS "StartDate",
       NULL::text AS "PrimaryHomePhone",
       NULL::integer AS "ChildID",
       NULL::timestamp AS "WeekStart",
       NULL::text AS "ProviderName",
       NULL::text AS "Semester",
       NULL::integer AS "SemesterYear",
       NULL::timestamp AS "WeekStop",
       NULL::integer AS "ClassroomID",
       NULL::text AS "Classname",
       NULL::text AS "Address1",
       NULL::text AS "Address2",
       NULL::text AS "City",
       NULL::text AS "State",
       NULL::text AS "ZipCode",
       NULL::bigint AS "Counter",
       NULL::text AS "PrimaryEmailAddress",
       NULL::text AS "SecondaryEmailAddress",
       NULL::text AS "ParentName2",
       NULL::text AS "PrimaryCellPhone",
       NULL::text AS "SecondarycellPhone",
       NULL::integer AS "ProviderID",
       NULL::text AS "PrimaryWorkPhone",
       NULL::text AS "SecondaryWorkPhone",
       NULL::text AS "PrimaryWorkPhoneExtension",
       NULL::text AS "SecondaryWorkPhoneExtension",
       NULL::boolean AS "Monday",
       NULL::boolean AS "Tuesday",
       NULL::boolean AS "Wednesday",
       NULL::boolean AS "Thursday",
       NULL::boolean AS "Friday",
       NULL::boolean AS "Saturday",
       NULL::boolean AS "Sunday",
       NULL::text AS "ProgramCode",
       NULL::text AS "ProgramCodeStr",
       NULL::integer AS "FamilyID",
       NULL::text AS "AgencyName",
       NULL::text AS "FinalID",
       NULL::text AS "ChildGradeLevel",
       NULL::text AS "PrimaryEmail",
       NULL::text AS "ChildCaseNumber",
       NULL::text AS "PrimaryParentName"
LIMIT 0;

-- The children scheduled at the providers (agency-owned centers: 1, the others: 2, else all) in the dates, with their
-- family's addresses and phones, the week the dates begin, and the number of the child within its provider; sorted by
-- child name (1) or birth date (else). A grade level (0 = every one) narrows the children.
CREATE OR REPLACE FUNCTION "srptRoster"("criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0, "criClassroomID" double precision DEFAULT 0,
    "criAgencyOwnedCenter" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criSortChild" double precision DEFAULT 1, "criReportFormat" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0, "criGradeLevelID" double precision DEFAULT 0)
RETURNS SETOF "rpteRosterRow"
LANGUAGE sql STABLE AS $$
    SELECT c."LastName" || ', ' || c."FirstName", c."BirthDate", f."PrimaryFirstName" || ' ' || f."PrimaryLastName", s."StopDate", s."StartDate",
           f."PrimaryHomePhone", c."ChildID", date_trunc('week', "criStartDate"), p."ProviderName",
           CASE WHEN extract(month FROM "criStartDate") < 7 THEN 'Spring' ELSE 'Fall' END, extract(year FROM "criStartDate")::int,
           date_trunc('week', "criStartDate") + interval '4 days', cl."ClassroomID", cl."ClassName", f."Address1", f."Address2", f."City", f."State", f."ZipCode",
           row_number() OVER (PARTITION BY p."ProviderID" ORDER BY c."LastName", c."FirstName", c."ChildID"), f."PrimaryEmailAddress", f."SecondaryEmailAddress",
           f."SecondaryFirstName" || ' ' || f."SecondaryLastName", f."PrimaryCellPhone", f."SecondaryCellPhone", p."ProviderID", f."PrimaryWorkPhone",
           f."SecondaryWorkPhone", f."PrimaryWorkPhoneExtension", f."SecondaryWorkPhoneExtension",
           NULL::boolean, NULL::boolean, NULL::boolean, NULL::boolean, NULL::boolean, NULL::boolean, NULL::boolean,
           pg."ProgramCode", pg."ProgramCode", f."FamilyID", (SELECT "AgencyName" FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1), c."ChildID"::text,
           gl."GradeLevel", f."PrimaryEmailAddress", c."CaseNumber", f."PrimaryFirstName" || ' ' || f."PrimaryLastName"
    FROM "tblSchedule" s
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = s."ClassroomID"
    LEFT JOIN "tlkpGradeLevel" gl ON gl."GradeLevelID" = c."GradeLevelID"
    LEFT JOIN LATERAL "rptbScheduleProgram"(s."ScheduleID") pg ON true
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criProviderID", 0) = 0 OR p."ProviderID" = "criProviderID")
      AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID")
      AND (coalesce("criAgencyOwnedCenter", 0) NOT IN (1, 2) OR p."AgencyOwnedCenter" = ("criAgencyOwnedCenter" = 1))
      AND "rptbScheduleInProgram"(s."ScheduleID", "criProgramID", "criProgramGroupID") AND (coalesce("criGradeLevelID", 0) = 0 OR c."GradeLevelID" = "criGradeLevelID")
      AND ("criStopDate" IS NULL OR s."StartDate" <= "criStopDate") AND ("criStartDate" IS NULL OR coalesce(s."StopDate", "criStartDate") >= "criStartDate")
    ORDER BY p."ProviderName", p."ProviderID", cl."ClassName", cl."ClassroomID", CASE WHEN "criSortChild" = 1 THEN c."LastName" || ', ' || c."FirstName" END, c."BirthDate", c."ChildID"
$$;

-- The roster of the MimeNo layout (the same children).
CREATE OR REPLACE FUNCTION "srptRoster_MimeNo"("criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0, "criClassroomID" double precision DEFAULT 0,
    "criAgencyOwnedCenter" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criSortChild" double precision DEFAULT 1, "criReportFormat" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0)
RETURNS SETOF "rpteRosterRow"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "srptRoster"($1, $2, $3, $4, $5, $6, $7, $8, $9, $10)
$$;

-- The roster of the FENRONOR layouts (the same children).
CREATE OR REPLACE FUNCTION "srptRoster_FENRONOR"("criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0, "criClassroomID" double precision DEFAULT 0,
    "criAgencyOwnedCenter" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criSortChild" double precision DEFAULT 1, "criReportFormat" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0)
RETURNS SETOF "rpteRosterRow"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "srptRoster"($1, $2, $3, $4, $5, $6, $7, $8, $9, $10)
$$;

-- The roster by grade level (the same children).
CREATE OR REPLACE FUNCTION "srptRoster_FENRONOR_GradeLevel"("criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0, "criClassroomID" double precision DEFAULT 0,
    "criAgencyOwnedCenter" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criSortChild" double precision DEFAULT 1, "criReportFormat" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0, "criGradeLevelID" double precision DEFAULT 0)
RETURNS SETOF "rpteRosterRow"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "srptRoster"($1, $2, $3, $4, $5, $6, $7, $8, $9, $10, $11)
$$;

-- Whether a status passes the status list (comma-separated IDs, none = all) and the red-flag choice (0 leaves the
-- red-flag statuses out, 1 keeps only them, else all).
CREATE OR REPLACE FUNCTION "rpteStatusPasses"(id integer, redflag boolean, ids text, flags double precision)
RETURNS boolean
LANGUAGE sql IMMUTABLE AS $$
    SELECT (coalesce(ids, '') = '' OR id::text = ANY (string_to_array(replace(ids, ' ', ''), ',')))
       AND CASE flags WHEN 0 THEN NOT coalesce(redflag, false) WHEN 1 THEN coalesce(redflag, false) ELSE true END
$$;

-- The family statuses (with memo) in force in the dates, grouped by specialist (SortBySpecialist) or status; sorted by
-- family name (SortBy 1) or status start date.
CREATE OR REPLACE FUNCTION "srptFamilyStatus"("criStatusID" text DEFAULT NULL, "criRedFlagEntries" double precision DEFAULT 2,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0,
    "criSpecialistID" text DEFAULT NULL, "criSortBySpecialist" boolean DEFAULT false, "criFamilyID" double precision DEFAULT 0,
    "criSortBy" double precision DEFAULT 1)
RETURNS TABLE ("RedFlag" text, "StatusStartDate" timestamp, "Status" text, "StatusMemo" text, "StatusStopDate" timestamp, "FamilyID" integer,
               "GroupName" text, "PrimaryLastName" text, "PrimaryFirstName" text, "SpecialistFirstName" text, "SpecialistLastName" text)
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN st."RedFlag" THEN 'Yes' ELSE 'No' END, fs."StatusStartDate", st."Status", fs."StatusMemo", fs."StatusStopDate", f."FamilyID",
           CASE WHEN "criSortBySpecialist" THEN sp."LastName" || ', ' || sp."FirstName" ELSE st."Status" END, f."PrimaryLastName", f."PrimaryFirstName",
           sp."FirstName", sp."LastName"
    FROM "tlnkFamilyStatus" fs
    JOIN "tlkpStatus" st ON st."StatusID" = fs."StatusID"
    JOIN "tblFamily" f ON f."FamilyID" = fs."FamilyID"
    LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
    WHERE "rpteStatusPasses"(st."StatusID", st."RedFlag", "criStatusID", "criRedFlagEntries")
      AND (coalesce("criSpecialistID", '') = '' OR sp."SpecialistID"::text = ANY (string_to_array(replace("criSpecialistID", ' ', ''), ',')))
      AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
      AND ("criStopDate" IS NULL OR fs."StatusStartDate" <= "criStopDate") AND ("criStartDate" IS NULL OR coalesce(fs."StatusStopDate", "criStartDate") >= "criStartDate")
    ORDER BY 7, 8, 9, CASE WHEN "criSortBy" = 1 THEN f."PrimaryLastName" || ', ' || f."PrimaryFirstName" END, fs."StatusStartDate"
$$;

-- The child statuses in force in the dates, as the family ones.
CREATE OR REPLACE FUNCTION "srptChildStatus"("criStatusID" text DEFAULT NULL, "criRedFlagEntries" double precision DEFAULT 2,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0,
    "criSpecialistID" text DEFAULT NULL, "criSortBySpecialist" boolean DEFAULT false, "criChildID" double precision DEFAULT 0,
    "criSortBy" double precision DEFAULT 1)
RETURNS TABLE ("StatusStartDate" timestamp, "ChildStatus" text, "StatusMemo" text, "StatusStopDate" timestamp, "RedFlag" text, "ChildID" integer,
               "GroupName" text, "BirthDate" timestamp, "LastName" text, "FirstName" text, "SpecialistFirstName" text, "SpecialistLastName" text)
LANGUAGE sql STABLE AS $$
    SELECT cs."StatusStartDate", st."ChildStatus", cs."StatusMemo", cs."StatusStopDate", CASE WHEN st."ChildStatusRedFlag" THEN 'Yes' ELSE 'No' END, c."ChildID",
           CASE WHEN "criSortBySpecialist" THEN sp."LastName" || ', ' || sp."FirstName" ELSE st."ChildStatus" END, c."BirthDate", c."LastName", c."FirstName",
           sp."FirstName", sp."LastName"
    FROM "tlnkChildStatus" cs
    JOIN "tlkpChildStatus" st ON st."ChildStatusID" = cs."StatusID"
    JOIN "tblChild" c ON c."ChildID" = cs."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
    WHERE "rpteStatusPasses"(st."ChildStatusID", st."ChildStatusRedFlag", "criStatusID", "criRedFlagEntries")
      AND (coalesce("criSpecialistID", '') = '' OR sp."SpecialistID"::text = ANY (string_to_array(replace("criSpecialistID", ' ', ''), ',')))
      AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criChildID", 0) = 0 OR c."ChildID" = "criChildID")
      AND ("criStopDate" IS NULL OR cs."StatusStartDate" <= "criStopDate") AND ("criStartDate" IS NULL OR coalesce(cs."StatusStopDate", "criStartDate") >= "criStartDate")
    ORDER BY 7, 9, 10, 6, CASE WHEN "criSortBy" = 1 THEN c."LastName" || ', ' || c."FirstName" END, cs."StatusStartDate"
$$;

-- The provider statuses in force in the dates, grouped by status.
CREATE OR REPLACE FUNCTION "srptProviderStatus"("criStatusID" text DEFAULT NULL, "criRedFlagEntries" double precision DEFAULT 2,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criProviderID" double precision DEFAULT 0,
    "criSortBy" double precision DEFAULT 1)
RETURNS TABLE ("StatusStartDate" timestamp, "ProviderStatus" text, "StatusMemo" text, "StatusStopDate" timestamp, "RedFlag" text,
               "ProviderID" integer, "ProviderName" text, "GroupName" text)
LANGUAGE sql STABLE AS $$
    SELECT ps."StatusStartDate", st."ProviderStatus", ps."StatusMemo", ps."StatusStopDate", CASE WHEN st."ProviderStatusRedFlag" THEN 'Yes' ELSE 'No' END, p."ProviderID", p."ProviderName",
           st."ProviderStatus"
    FROM "tlnkProviderStatus" ps
    JOIN "tlkpProviderStatus" st ON st."ProviderStatusID" = ps."StatusID"
    JOIN "tblProvider" p ON p."ProviderID" = ps."ProviderID"
    WHERE "rpteStatusPasses"(st."ProviderStatusID", st."ProviderStatusRedFlag", "criStatusID", "criRedFlagEntries")
      AND (coalesce("criProviderID", 0) = 0 OR p."ProviderID" = "criProviderID")
      AND ("criStopDate" IS NULL OR ps."StatusStartDate" <= "criStopDate") AND ("criStartDate" IS NULL OR coalesce(ps."StatusStopDate", "criStartDate") >= "criStartDate")
    ORDER BY 8, 7, 6, CASE WHEN "criSortBy" = 1 THEN p."ProviderName" END, ps."StatusStartDate"
$$;

-- The children with a child status in force in the dates and their schedules in the dates (the roster by status),
-- with the family's fee and the schedule's rates and hours; a
-- schedule on a full-fee rate is a private family's (1).
CREATE OR REPLACE FUNCTION "srptRosterByStatus"("criStatusID" text DEFAULT NULL, "criRedFlagEntries" double precision DEFAULT 2,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0,
    "criSpecialistID" text DEFAULT NULL, "criChildID" double precision DEFAULT 0)
RETURNS TABLE ("FullTimeFee" numeric, "FullFeeRateRegular" numeric, "PartTimeFee" numeric, "FoodProgramEligibilityStatus" text, "StartDate" timestamp,
               "StopDate" timestamp, "ChildID" integer, "BirthDate" timestamp, "SSN" text, "FamilyID" integer, "NeedStatusCodes" text,
               "EligibilityCodes" text, "HoursRegular" numeric, "HoursVacation" numeric, "MissingData" text, "SSNConsent" boolean,
               "FullFeeRateVacation" numeric, "ProviderID" integer, "ProviderName" text, "ClassroomID" integer, "ClassName" text, "PrivateFamily" integer,
               "FirstName" text, "LastName" text, "PrimaryFirstName" text, "PrimaryLastName" text)
LANGUAGE sql STABLE AS $$
    SELECT * FROM (SELECT DISTINCT ON (c."LastName", c."FirstName", c."ChildID", s."StartDate", s."ScheduleID")
           d."FullTimeCoPay", d."FullFeeRate", d."PartTimeCoPay", NULL::text, s."StartDate", s."StopDate", c."ChildID", c."BirthDate", NULL::text,
           f."FamilyID", NULL::text, NULL::text, s."WeeklyHoursRegular", s."WeeklyHoursVacation", NULL::text, f."SSNConsent", NULL::numeric,
           p."ProviderID", p."ProviderName", cl."ClassroomID", cl."ClassName", CASE WHEN dd."FullFee" THEN 1 ELSE 0 END, c."FirstName", c."LastName", f."PrimaryFirstName",
           f."PrimaryLastName"
    FROM "tlnkChildStatus" cs
    JOIN "tlkpChildStatus" st ON st."ChildStatusID" = cs."StatusID"
    JOIN "tblChild" c ON c."ChildID" = cs."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblSchedule" s ON s."ChildID" = c."ChildID" AND ("criStopDate" IS NULL OR s."StartDate" <= "criStopDate")
         AND ("criStartDate" IS NULL OR coalesce(s."StopDate", "criStartDate") >= "criStartDate")
    JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = s."ClassroomID"
    LEFT JOIN "tblScheduleDetail" d ON d."ScheduleID" = s."ScheduleID"
    LEFT JOIN "tblRateBookDetail" rbd ON rbd."RateBookDetailID" = d."RateBookDetailID"
    LEFT JOIN "tlkpRateBookDetailDescription" dd ON dd."RateBookDetailDescriptionID" = rbd."RateBookDetailDescriptionID"
    LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
    WHERE "rpteStatusPasses"(st."ChildStatusID", st."ChildStatusRedFlag", "criStatusID", "criRedFlagEntries")
      AND (coalesce("criSpecialistID", '') = '' OR sp."SpecialistID"::text = ANY (string_to_array(replace("criSpecialistID", ' ', ''), ',')))
      AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criChildID", 0) = 0 OR c."ChildID" = "criChildID")
      AND ("criStopDate" IS NULL OR cs."StatusStartDate" <= "criStopDate") AND ("criStartDate" IS NULL OR coalesce(cs."StatusStopDate", "criStartDate") >= "criStartDate")
    ORDER BY c."LastName", c."FirstName", c."ChildID", s."StartDate", s."ScheduleID") r
    ORDER BY 19, 18, 21, 20, 22, 24, 23, 7, 5
$$;

-- A yes/no criterion (1 yes, 0 no, else either) on a flag.
CREATE OR REPLACE FUNCTION "rpteYesNo"(flag boolean, choice double precision)
RETURNS boolean
LANGUAGE sql IMMUTABLE AS $$
    SELECT coalesce(choice, 2) NOT IN (0, 1) OR coalesce(flag, false) = (choice = 1)
$$;

-- The providers within the criteria (the report, or its mailing labels), at their main address (UseMainAddress 1)
-- or mailing address, with their latest status, sorted by name (1), ZIP code (2) or ID (else).
CREATE OR REPLACE FUNCTION "srptProvider"("criProviderID" double precision DEFAULT 0, "criProviderNameStart" text DEFAULT NULL,
    "criProviderNameStop" text DEFAULT NULL, "criProviderStatusID" text DEFAULT NULL, "criProviderStatusStartDate" timestamp DEFAULT NULL,
    "criProviderStatusStopDate" timestamp DEFAULT NULL, "criProviderTypeID" double precision DEFAULT 0, "criZipCodeStart" text DEFAULT NULL,
    "criZipCodeStop" text DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criOnHold" double precision DEFAULT 2, "criPurge" double precision DEFAULT 2, "criSpanishSpeaking" double precision DEFAULT 2,
    "criDirectDeposit" double precision DEFAULT 2, "criAgencyOwnedCenter" double precision DEFAULT 2, "criUseMainAddress" double precision DEFAULT 1,
    "criSortBy" double precision DEFAULT 1, "criInactive" double precision DEFAULT 2, "criFamilySpecialistID" double precision DEFAULT 0,
    "criDivisionID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criZipCodeGroupID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0, "criEffectiveDateFrom" timestamp DEFAULT NULL, "criEffectiveDateTo" timestamp DEFAULT NULL,
    "criReportFormat" double precision DEFAULT 1, "criProviderLanguageID" double precision DEFAULT 0, "criServiceStartDate" timestamp DEFAULT NULL,
    "criServiceStopDate" timestamp DEFAULT NULL, "criProviderSpecialistID" double precision DEFAULT 0, "criPaymentTechnicianID" double precision DEFAULT 0,
    "criAccreditationStatusID" double precision DEFAULT 0, "criQRISParticipationStatusID" double precision DEFAULT 0)
RETURNS TABLE ("ProviderName" text, "Address1" text, "Address2" text, "City" text, "State" text, "ZipCode" text, "ProviderStatus" text,
               "Cri_ProviderID" integer, "Cri_ProviderNameRange" text, "Cri_ProviderType" text, "Cri_ZipCodeRange" text, "Cri_ContractDateRange" text,
               "Cri_OnHold" text, "Cri_SpanishSpeaking" text, "Cri_AgencyOwnedCenter" text, "Cri_PrintAddress" text, "Cri_SortOrder" text, "Cri_Purge" text,
               "Cri_ProviderStatus" text, "Cri_FamilySpecialistName" text, "Cri_Denied" text, "Cri_DivisionName" text, "Cri_ProgramName" text,
               "Cri_EffectiveDateRange" text, "Cri_ProviderLanguage" text, "Cri_ServiceDateRange" text, "Cri_StatusDateRange" text,
               "Cri_ProviderSpecialistName" text, "Cri_ProgramGroupName" text, "Cri_AccrediationStatus" text, "Cri_QRISParticipationStatus" text,
               "Cri_DirectDeposit" text, "SortValue" text, "ProviderType" text, "ProviderID" integer, "TaxID" text, "ContractDate" timestamp,
               "PUrge" boolean, "HoldPayments" boolean, "AgencyOwnedCenter" boolean, "SpanishSpeaking" boolean, "LicenseNoFCC" text,
               "LicenseNoSchoolAge" text, "LicenseNoPreSchool" text, "LicenseNoInfant" text, "ProviderAPID" text, "ProviderLanguage" text, "Phone" text,
               "PayeeName" text, "Email" text, "AccreditationStatus" text, "QRISParticipation" text, "DirectDeposit" boolean, "SpecialistName" text,
               "CellPhone" text, "Cri_PaymentTechnician" text, "PaymentTechnician" text, "ServiceStartDate" timestamp, "ServiceStopDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT p."ProviderName", CASE WHEN "criUseMainAddress" = 1 THEN p."Address1" ELSE coalesce(p."MailAddress1", p."Address1") END,
           CASE WHEN "criUseMainAddress" = 1 THEN p."Address2" ELSE coalesce(p."MailAddress2", p."Address2") END,
           CASE WHEN "criUseMainAddress" = 1 THEN p."City" ELSE coalesce(p."MailCity", p."City") END,
           CASE WHEN "criUseMainAddress" = 1 THEN p."State" ELSE coalesce(p."MailState", p."State") END,
           CASE WHEN "criUseMainAddress" = 1 THEN p."ZipCode" ELSE coalesce(p."MailZipCode", p."ZipCode") END,
           (SELECT st."ProviderStatus" FROM "tlnkProviderStatus" ps JOIN "tlkpProviderStatus" st ON st."ProviderStatusID" = ps."StatusID"
            WHERE ps."ProviderID" = p."ProviderID" ORDER BY ps."StatusStartDate" DESC LIMIT 1),
           nullif("criProviderID", 0)::int, "criProviderNameStart" || ' - ' || "criProviderNameStop",
           (SELECT "ProviderType" FROM "tlkpProviderType" WHERE "ProviderTypeID" = "criProviderTypeID"), "criZipCodeStart" || ' - ' || "criZipCodeStop",
           to_char("criStartDate", 'MM/DD/YYYY') || ' - ' || to_char("criStopDate", 'MM/DD/YYYY'),
           NULL::text, NULL::text, NULL::text, CASE WHEN "criUseMainAddress" = 1 THEN 'Main' ELSE 'Mailing' END,
           CASE "criSortBy" WHEN 1 THEN 'Name' WHEN 2 THEN 'ZIP code' ELSE 'ID' END, NULL::text, "criProviderStatusID",
           (SELECT "FirstName" || ' ' || "LastName" FROM "tlkpSpecialist" WHERE "SpecialistID" = "criFamilySpecialistID"), NULL::text,
           (SELECT "Division" FROM "tlkpDivision" WHERE "DivisionID" = "criDivisionID"), (SELECT "ProgramName" FROM "tblProgram" WHERE "ProgramID" = "criProgramID"),
           to_char("criEffectiveDateFrom", 'MM/DD/YYYY') || ' - ' || to_char("criEffectiveDateTo", 'MM/DD/YYYY'),
           (SELECT "NativeLanguage" FROM "tlkpNativeLanguage" WHERE "NativeLanguageID" = "criProviderLanguageID"),
           to_char("criServiceStartDate", 'MM/DD/YYYY') || ' - ' || to_char("criServiceStopDate", 'MM/DD/YYYY'),
           to_char("criProviderStatusStartDate", 'MM/DD/YYYY') || ' - ' || to_char("criProviderStatusStopDate", 'MM/DD/YYYY'),
           (SELECT "FirstName" || ' ' || "LastName" FROM "tlkpSpecialist" WHERE "SpecialistID" = "criProviderSpecialistID"),
           (SELECT "ProgramGroup" FROM "tlkpProgramGroup" WHERE "ProgramGroupID" = "criProgramGroupID"),
           (SELECT "Description" FROM "tlkpAccreditation" WHERE "ID" = "criAccreditationStatusID"),
           (SELECT "Description" FROM "tlkpQRISParticipation" WHERE "ID" = "criQRISParticipationStatusID"), NULL::text,
           CASE "criSortBy" WHEN 1 THEN p."ProviderName" WHEN 2 THEN p."ZipCode" ELSE lpad(p."ProviderID"::text, 10, '0') END,
           pt."ProviderType", p."ProviderID", p."TaxID", p."ContractDate", p."Purge", p."HoldPayments", p."AgencyOwnedCenter", p."SpanishSpeaking",
           p."LicenseNoFCC", p."LicenseNoSchool", p."LicenseNoPreSchool", p."LicenseNoInfant", p."ProviderAPID", nl."NativeLanguage", p."Phone",
           p."PayeeName", p."Email", ac."Description", q."Description", p."DirectDeposit", sp."FirstName" || ' ' || sp."LastName", p."CellPhone",
           (SELECT "FirstName" || ' ' || "LastName" FROM "tlkpSpecialist" WHERE "SpecialistID" = "criPaymentTechnicianID"), tu."FirstName" || ' ' || tu."LastName",
           p."ServiceStartDate", p."ServiceStopDate"
    FROM "tblProvider" p
    LEFT JOIN "tlkpProviderType" pt ON pt."ProviderTypeID" = p."ProviderTypeID"
    LEFT JOIN "tlkpNativeLanguage" nl ON nl."NativeLanguageID" = p."NativeLanguageID"
    LEFT JOIN "tlkpAccreditation" ac ON ac."ID" = p."AccreditationStatusID"
    LEFT JOIN "tlkpQRISParticipation" q ON q."ID" = p."QRISParticipationID"
    LEFT JOIN "tlkpSpecialist" sp ON sp."SpecialistID" = p."ProviderSpecialistID"
    LEFT JOIN "tlkpSpecialist" tu ON tu."SpecialistID" = p."PaymentTechnician"
    WHERE (coalesce("criProviderID", 0) = 0 OR p."ProviderID" = "criProviderID")
      AND ("criProviderNameStart" IS NULL OR p."ProviderName" >= "criProviderNameStart") AND ("criProviderNameStop" IS NULL OR p."ProviderName" <= "criProviderNameStop" || 'zzz')
      AND (coalesce("criProviderStatusID", '') = '' OR EXISTS (SELECT 1 FROM "tlnkProviderStatus" ps WHERE ps."ProviderID" = p."ProviderID"
             AND ps."StatusID"::text = ANY (string_to_array(replace("criProviderStatusID", ' ', ''), ','))
             AND ("criProviderStatusStopDate" IS NULL OR ps."StatusStartDate" <= "criProviderStatusStopDate")
             AND ("criProviderStatusStartDate" IS NULL OR coalesce(ps."StatusStopDate", "criProviderStatusStartDate") >= "criProviderStatusStartDate")))
      AND (coalesce("criProviderTypeID", 0) = 0 OR p."ProviderTypeID" = "criProviderTypeID")
      AND ("criZipCodeStart" IS NULL OR p."ZipCode" >= "criZipCodeStart") AND ("criZipCodeStop" IS NULL OR p."ZipCode" <= "criZipCodeStop")
      AND ("criStartDate" IS NULL OR p."ContractDate" >= "criStartDate") AND ("criStopDate" IS NULL OR p."ContractDate" <= "criStopDate")
      AND "rpteYesNo"(p."HoldPayments", "criOnHold") AND "rpteYesNo"(p."Purge", "criPurge") AND "rpteYesNo"(p."SpanishSpeaking", "criSpanishSpeaking")
      AND "rpteYesNo"(p."DirectDeposit", "criDirectDeposit") AND "rpteYesNo"(p."AgencyOwnedCenter", "criAgencyOwnedCenter") AND "rpteYesNo"(p."Denied", "criInactive")
      AND (coalesce("criFamilySpecialistID", 0) = 0 AND coalesce("criDivisionID", 0) = 0 AND coalesce("criProgramID", 0) = 0 AND coalesce("criProgramGroupID", 0) = 0
           AND "criEffectiveDateFrom" IS NULL AND "criEffectiveDateTo" IS NULL
           OR EXISTS (SELECT 1 FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID" JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
                      WHERE s."ProviderID" = p."ProviderID" AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
                        AND "rptbScheduleInProgram"(s."ScheduleID", "criProgramID", "criProgramGroupID")
                        AND (coalesce("criFamilySpecialistID", 0) = 0 OR (SELECT "SpecialistID" FROM "rptbSpecialist"(f."FamilyID")) = "criFamilySpecialistID")
                        AND ("criEffectiveDateTo" IS NULL OR s."StartDate" <= "criEffectiveDateTo")
                        AND ("criEffectiveDateFrom" IS NULL OR coalesce(s."StopDate", "criEffectiveDateFrom") >= "criEffectiveDateFrom")))
      AND (coalesce("criZipCodeGroupID", 0) = 0 OR p."ZipCode" IN (SELECT z."ZipCode" FROM "tlnkZipCodeGroupZip" z WHERE z."ZipCodeGroupID" = "criZipCodeGroupID"))
      AND (coalesce("criProviderLanguageID", 0) = 0 OR p."NativeLanguageID" = "criProviderLanguageID")
      AND ("criServiceStartDate" IS NULL OR p."ServiceStartDate" >= "criServiceStartDate") AND ("criServiceStopDate" IS NULL OR p."ServiceStopDate" <= "criServiceStopDate")
      AND (coalesce("criProviderSpecialistID", 0) = 0 OR p."ProviderSpecialistID" = "criProviderSpecialistID")
      AND (coalesce("criPaymentTechnicianID", 0) = 0 OR p."PaymentTechnician" = "criPaymentTechnicianID")
      AND (coalesce("criAccreditationStatusID", 0) = 0 OR p."AccreditationStatusID" = "criAccreditationStatusID")
      AND (coalesce("criQRISParticipationStatusID", 0) = 0 OR p."QRISParticipationID" = "criQRISParticipationStatusID")
    ORDER BY 33, p."ProviderName"
$$;

-- A provider's request for documentation, with the agency's letterhead (shared by the request and the letter).
CREATE OR REPLACE FUNCTION "rpteProviderRequest"(id double precision)
RETURNS TABLE (r "tlnkProviderRequestDocumentation", p "tblProvider", a "tblAgency", "ProviderType" text, "SpecialistName" text, "Template" text)
LANGUAGE sql STABLE AS $$
    SELECT r, p, (SELECT a FROM "tblAgency" a ORDER BY a."AgencyID" LIMIT 1), pt."ProviderType", u."FirstName" || ' ' || u."LastName", t."NOAText"
    FROM "tlnkProviderRequestDocumentation" r
    JOIN "tblProvider" p ON p."ProviderID" = r."ProviderID"
    LEFT JOIN "tlkpProviderType" pt ON pt."ProviderTypeID" = p."ProviderTypeID"
    LEFT JOIN "tlkpUser" u ON u."UserID" = r."UserID"
    LEFT JOIN "tlkpProviderNOATemplate" t ON t."ProviderNOATemplateID" = r."TemplateID"
    WHERE r."ProviderRequestDocumentationID" = id
$$;

-- The documents a request asks the provider for, a line each.
CREATE OR REPLACE FUNCTION "srptProviderRequestForDocumentation_Provider"("criProviderRequestDocumentationID" double precision DEFAULT 0)
RETURNS TABLE ("ProviderRequiredDocument" text, "EffectiveDate" timestamp, "ProviderName" text, "ProviderID" integer, "ProviderType" text, "Notes" text,
               "AgencyName" text, "ProviderAddress1" text, "ProviderAddress2" text, "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text,
               "AgencyStreetAddress" text, "AgencyCityState" text, "AgencyZipCode" text, "AgencyPhone" text, "Image" bytea)
LANGUAGE sql STABLE AS $$
    SELECT d."ProviderRequiredDocument", (x.r)."EffectiveDate", (x.p)."ProviderName", (x.p)."ProviderID", x."ProviderType", (x.r)."Notes", (x.a)."AgencyName",
           (x.p)."Address1", (x.p)."Address2", (x.p)."City", (x.p)."State", (x.p)."ZipCode", (x.a)."Address1", (x.a)."City" || ', ' || (x.a)."State",
           (x.a)."ZipCode", (x.a)."Phone", NULL::bytea
    FROM "rpteProviderRequest"("criProviderRequestDocumentationID") x
    LEFT JOIN "tlnkProviderRequestDocumentationDetail" dd ON dd."ProviderRequestDocumentationID" = (x.r)."ProviderRequestDocumentationID"
    LEFT JOIN "tlkpProviderRequiredDocument" d ON d."ProviderRequiredDocumentID" = dd."ProviderRequiredDocumentID"
    ORDER BY d."ProviderRequiredDocument"
$$;

-- The letter of a request whose template is a letter: the template's text (else the request's notes) to the provider.
CREATE OR REPLACE FUNCTION "srptProviderLetter"("criProviderRequestDocumentationID" double precision DEFAULT 0)
RETURNS TABLE ("Notes" text, "ProviderName" text, "GreetingHeader" text, "AgencyName" text, "AgencyPhone" text, "AgencyStreetAddress" text,
               "SpecialistName" text, "SpecialistTitle" text, "AgencyCityState" text, "ProviderAddress1" text, "ProviderAddress2" text, "ProviderCity" text,
               "ProviderState" text, "ProviderZipCode" text, "AgencyZipCode" text, "Image" bytea)
LANGUAGE sql STABLE AS $$
    SELECT coalesce(x."Template", (x.r)."Notes"), (x.p)."ProviderName", 'Dear ' || (x.p)."ProviderName" || ':', (x.a)."AgencyName", (x.a)."Phone",
           (x.a)."Address1", x."SpecialistName", NULL::text, (x.a)."City" || ', ' || (x.a)."State", (x.p)."Address1", (x.p)."Address2", (x.p)."City",
           (x.p)."State", (x.p)."ZipCode", (x.a)."ZipCode", NULL::bytea
    FROM "rpteProviderRequest"("criProviderRequestDocumentationID") x
$$;

-- The teachers of a provider's classrooms (one, or all) in the classroom in the dates, for the staff sign-in sheet.
CREATE OR REPLACE FUNCTION "srptStaffSignInSheet"("criProviderID" double precision DEFAULT 0, "criClassroomID" double precision DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("LastName" text, "FirstName" text, "AgencyName" text, "ProviderID" integer, "StartDate" timestamp, "ProviderName" text,
               "StopDate" timestamp, "ClassName" text, "AgencyAddress" text, "CityState" text, "ZipCode" text)
LANGUAGE sql STABLE AS $$
    SELECT t."LastName", t."FirstName", a."AgencyName", p."ProviderID", "criStartDate", p."ProviderName", "criStopDate", cl."ClassName", a."Address1",
           a."City" || ', ' || a."State", a."ZipCode"
    FROM "tblClassroomTeacher" t
    JOIN "tblClassroom" cl ON cl."ClassroomID" = t."ClassroomID"
    JOIN "tblProvider" p ON p."ProviderID" = cl."ProviderID"
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    WHERE (coalesce("criProviderID", 0) = 0 OR p."ProviderID" = "criProviderID") AND (coalesce("criClassroomID", 0) = 0 OR cl."ClassroomID" = "criClassroomID")
      AND ("criStopDate" IS NULL OR coalesce(t."StartDate", "criStopDate") <= "criStopDate") AND ("criStartDate" IS NULL OR coalesce(t."StopDate", "criStartDate") >= "criStartDate")
    ORDER BY 3, p."ProviderName", 4, 5, cl."ClassName", t."LastName", t."FirstName"
$$;

-- A line a child and calendar day of the dates (weekends left out when asked) for the children scheduled at the
-- providers (agency-owned centers: 1, the others: 2, else all) on that day, sorted by child name (SortBy 1) or birth date;
-- HasService where the day is in the schedule.
CREATE OR REPLACE FUNCTION "rpteSignInSheet"("criDivisionID" double precision, "criProviderID" double precision, "criClassroomID" double precision,
    "criChildCareCenter" double precision, "criStartDate" timestamp, "criStopDate" timestamp, "criSortBy" double precision, "criHideWeekendDays" boolean)
RETURNS TABLE (d timestamp, s "tblSchedule", c "tblChild", f "tblFamily", p "tblProvider", "ClassName" text, "SortBy" text, "HasService" boolean)
LANGUAGE sql STABLE AS $$
    SELECT g.d, s, c, f, p, cl."ClassName", CASE WHEN "criSortBy" = 1 OR "criSortBy" IS NULL THEN c."LastName" || ', ' || c."FirstName" ELSE to_char(c."BirthDate", 'YYYYMMDD') END,
           g.d BETWEEN s."StartDate" AND coalesce(s."StopDate", g.d)
    FROM "tblSchedule" s
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = s."ClassroomID"
    CROSS JOIN LATERAL generate_series("criStartDate", "criStopDate", interval '1 day') g(d)
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criProviderID", 0) = 0 OR p."ProviderID" = "criProviderID")
      AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID")
      AND (coalesce("criChildCareCenter", 0) NOT IN (1, 2) OR p."AgencyOwnedCenter" = ("criChildCareCenter" = 1))
      AND s."StartDate" <= "criStopDate" AND coalesce(s."StopDate", "criStartDate") >= "criStartDate"
      AND NOT (coalesce("criHideWeekendDays", false) AND extract(isodow FROM g.d) IN (6, 7))
$$;

-- The standard sign-in sheet.
CREATE OR REPLACE FUNCTION "srptSignInSheet"("criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0,
    "criClassroomID" double precision DEFAULT 0, "criChildCareCenter" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criSortBy" double precision DEFAULT 1, "criHideWeekendDays" boolean DEFAULT false)
RETURNS TABLE ("CalendarDate" timestamp, "HasService" boolean, "Location" text, "ClassName" text, "SortBy" text, "ChildID" integer, "ProviderID" integer,
               "ClassroomID" integer, "YearPart" integer, "MonthPart" integer, "ScheduleID" integer, "MonthName" text, "Private" boolean,
               "FamilyFee" boolean, "ParentName" text, "FamilyID" integer, "ChildName" text)
LANGUAGE sql STABLE AS $$
    SELECT x.d, x."HasService", (x.p)."ProviderName", x."ClassName", x."SortBy", (x.c)."ChildID", (x.p)."ProviderID", (x.s)."ClassroomID",
           extract(year FROM x.d)::int, extract(month FROM x.d)::int, (x.s)."ScheduleID", trim(to_char(x.d, 'Month')), (x.s)."PayFamily",
           (x.s)."IncludeInFamilyFee", (x.f)."PrimaryFirstName" || ' ' || (x.f)."PrimaryLastName", (x.f)."FamilyID", (x.c)."LastName" || ', ' || (x.c)."FirstName"
    FROM "rpteSignInSheet"("criDivisionID", "criProviderID", "criClassroomID", "criChildCareCenter", "criStartDate", "criStopDate", "criSortBy", "criHideWeekendDays") x
    ORDER BY 3, 4, 5, 6, 7, 8, 9, 10, 11, x.d
$$;

-- The sign-in sheet of the PRINOVIK layout: the standard lines with the agency, provider and family's addresses
-- and the regular care times of the schedule on each weekday.
CREATE OR REPLACE FUNCTION "srptSignInSheet_PRINOVIK"("criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0,
    "criClassroomID" double precision DEFAULT 0, "criChildCareCenter" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criSortBy" double precision DEFAULT 1, "criHideWeekendDays" boolean DEFAULT false)
RETURNS TABLE ("HasService" boolean, "Is3rdWed" boolean, "IsClosed" boolean, "Location" text, "ClassName" text, "SortBy" text, "ChildID" integer,
               "ProviderID" integer, "ClassroomID" integer, "YearPart" integer, "MonthPart" integer, "ScheduleID" integer, "AgencyName" text,
               "AgencyAddress" text, "FamilyID" integer, "BestInterest" boolean, "AvailableBestInterest" boolean, "MonthName" text, "AgencyPhone" text,
               "ProviderPhone" text, "ParentName" text, "SpecialistFirstName" text, "SpecialistLastName" text, "AgencyCity" text, "AgencyState" text,
               "AgencyZipCode" text, "ProviderAddress1" text, "ProviderAddress2" text, "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text,
               "CalendarDate" timestamp, "RegMon" text, "RegTue" text, "RegWed" text, "RegThu" text, "RegFri" text, "RegSat" text,
               "RegSun" text, "ChildName" text)
LANGUAGE sql STABLE AS $$
    WITH x AS MATERIALIZED (SELECT * FROM "rpteSignInSheet"("criDivisionID", "criProviderID", "criClassroomID", "criChildCareCenter", "criStartDate", "criStopDate", "criSortBy", "criHideWeekendDays")),
    -- each schedule's regular care times, once a schedule
    reg AS MATERIALIZED (SELECT q.sid, "rptaScheduleDayTimes"(q.sid, '01') t FROM (SELECT DISTINCT (x.s)."ScheduleID" sid FROM x) q)
    SELECT x."HasService", extract(isodow FROM x.d) = 3 AND extract(day FROM x.d) BETWEEN 15 AND 21, false, (x.p)."ProviderName", x."ClassName", x."SortBy",
           (x.c)."ChildID", (x.p)."ProviderID", (x.s)."ClassroomID", extract(year FROM x.d)::int, extract(month FROM x.d)::int, (x.s)."ScheduleID",
           a."AgencyName", a."Address1", (x.f)."FamilyID", NULL::boolean, NULL::boolean, trim(to_char(x.d, 'Month')), a."Phone", (x.p)."Phone",
           (x.f)."PrimaryFirstName" || ' ' || (x.f)."PrimaryLastName", sp."FirstName", sp."LastName", a."City", a."State", a."ZipCode", (x.p)."Address1",
           (x.p)."Address2", (x.p)."City", (x.p)."State", (x.p)."ZipCode", x.d, reg.t[2], reg.t[3], reg.t[4], reg.t[5], reg.t[6], reg.t[7], reg.t[1],
           (x.c)."LastName" || ', ' || (x.c)."FirstName"
    FROM x
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    LEFT JOIN LATERAL "rptbSpecialist"((x.f)."FamilyID") sp ON true
    LEFT JOIN reg ON reg.sid = (x.s)."ScheduleID"
    ORDER BY 4, 5, 6, 7, 8, 9, 10, 11, 12, x.d
$$;

-- The sign-in sheet of the LANDALIA layout (a line a child and day, weekends included).
CREATE OR REPLACE FUNCTION "srptSignInSheet_LANDALIA"("criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0,
    "criClassroomID" double precision DEFAULT 0, "criChildCareCenter" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criReportFormat" double precision DEFAULT 1)
RETURNS TABLE ("ChildName" text, "ProviderName" text, "ProviderID" integer, "ClassName" text, "ClassroomID" integer, "CalendarDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT (x.c)."LastName" || ', ' || (x.c)."FirstName", (x.p)."ProviderName", (x.p)."ProviderID", x."ClassName", (x.s)."ClassroomID", x.d
    FROM "rpteSignInSheet"("criDivisionID", "criProviderID", "criClassroomID", "criChildCareCenter", "criStartDate", "criStopDate", 1, false) x
    ORDER BY (x.p)."ProviderName", x."ClassName", x.d, x."SortBy"
$$;

-- The legend of the absence types on the sign-in sheets.
CREATE OR REPLACE FUNCTION "srptSignInSheet_subAbsenceType"()
RETURNS TABLE ("AbsenceTypeCode" text, "AbsenceType" text, "Excused" boolean)
LANGUAGE sql STABLE AS $$
    SELECT "AbsenceTypeCode", "AbsenceType", "Excused" FROM "tlkpAbsenceType" WHERE NOT coalesce("AbsenceTypeInactive", false) ORDER BY "AbsenceTypeCode"
$$;

-- The reminders of families (whose due date falls in the dates), of one reminder type (1 reminders, 2 compliance
-- entries, else both), without the completed ones when asked.
CREATE OR REPLACE FUNCTION "rpteFamilyReminder"("criStartDate" timestamp, "criStopDate" timestamp, "criReminderType" double precision,
    "criExcludeCompletedReminderCompliance" boolean)
RETURNS SETOF "tlnkFamilyReminder"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "tlnkFamilyReminder" r
    WHERE ("criStartDate" IS NULL OR r."DueDate" >= "criStartDate") AND ("criStopDate" IS NULL OR r."DueDate" < "criStopDate" + interval '1 day')
      AND CASE "criReminderType" WHEN 1 THEN NOT r."ComplianceEntry" WHEN 2 THEN r."ComplianceEntry" ELSE true END
      AND NOT (coalesce("criExcludeCompletedReminderCompliance", false) AND r."CompletionDate" IS NOT NULL)
$$;

-- The provider reminders, as the family ones.
CREATE OR REPLACE FUNCTION "rpteProviderReminder"("criStartDate" timestamp, "criStopDate" timestamp, "criReminderType" double precision,
    "criExcludeCompletedReminderCompliance" boolean)
RETURNS SETOF "tlnkProviderReminder"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "tlnkProviderReminder" r
    WHERE ("criStartDate" IS NULL OR r."DueDate" >= "criStartDate") AND ("criStopDate" IS NULL OR r."DueDate" < "criStopDate" + interval '1 day')
      AND CASE "criReminderType" WHEN 1 THEN NOT r."ComplianceEntry" WHEN 2 THEN r."ComplianceEntry" ELSE true END
      AND NOT (coalesce("criExcludeCompletedReminderCompliance", false) AND r."CompletionDate" IS NOT NULL)
$$;

-- The family reminders of a division (a specialist's, a family's) due in the dates, by specialist.
CREATE OR REPLACE FUNCTION "srptFamilyReview"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criSpecialistID" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0, "criExcludeCompletedReminderCompliance" boolean DEFAULT false,
    "criFamilyID" double precision DEFAULT 0, "criReminderType" double precision DEFAULT 0)
RETURNS TABLE ("FamilyID" integer, "DueDate" timestamp, "Description" text, "Type" text, "SpecialistID" integer, "SpecialistFirstName" text,
               "SpecialistLastName" text, "PrimaryFirstName" text, "PrimaryLastName" text)
LANGUAGE sql STABLE AS $$
    SELECT f."FamilyID", r."DueDate", r."Description", CASE WHEN r."ComplianceEntry" THEN 'Compliance' ELSE 'Reminder' END, s."SpecialistID",
           s."FirstName", s."LastName", f."PrimaryFirstName", f."PrimaryLastName"
    FROM "rpteFamilyReminder"("criStartDate", "criStopDate", "criReminderType", "criExcludeCompletedReminderCompliance") r
    JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID"
    LEFT JOIN "tlkpSpecialist" s ON s."SpecialistID" = r."SpecialistID"
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
      AND (coalesce("criSpecialistID", 0) = 0 OR r."SpecialistID" = "criSpecialistID")
    ORDER BY s."LastName", s."FirstName", r."DueDate", f."PrimaryLastName"
$$;

-- A family's reminders in the dates (from the family's reminder screen).
CREATE OR REPLACE FUNCTION "srptFamilyReminderDate_CARENET"("criFamilyID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criReminderType" double precision DEFAULT 0, "criExcludeCompletedReminderCompliance" boolean DEFAULT false)
RETURNS TABLE ("FamilyName" text, "FamilyID" integer, "Description" text, "ReviewDateFormatted" text, "Type" text)
LANGUAGE sql STABLE AS $$
    SELECT f."PrimaryLastName" || ', ' || f."PrimaryFirstName", f."FamilyID", r."Description", to_char(r."DueDate", 'MM/DD/YYYY'),
           CASE WHEN r."ComplianceEntry" THEN 'Compliance' ELSE 'Reminder' END
    FROM "rpteFamilyReminder"("criStartDate", "criStopDate", "criReminderType", "criExcludeCompletedReminderCompliance") r
    JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID"
    WHERE coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID"
    ORDER BY r."DueDate"
$$;

-- The provider reminders (a provider's, a specialist's; a division's by its families' schedules) due in the dates.
CREATE OR REPLACE FUNCTION "srptProviderReminderDate_CARENET"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criSpecialistID" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0, "criExcludeCompletedReminderCompliance" boolean DEFAULT false,
    "criProviderID" double precision DEFAULT 0, "criReminderType" double precision DEFAULT 0)
RETURNS TABLE ("Description" text, "ReviewDateFormatted" text, "ProviderName" text, "ProviderID" integer, "SpecialistID" integer,
               "SpecialistFirstName" text, "SpecialistLastName" text)
LANGUAGE sql STABLE AS $$
    SELECT r."Description", to_char(r."DueDate", 'MM/DD/YYYY'), p."ProviderName", p."ProviderID", s."SpecialistID", s."FirstName", s."LastName"
    FROM "rpteProviderReminder"("criStartDate", "criStopDate", "criReminderType", "criExcludeCompletedReminderCompliance") r
    JOIN "tblProvider" p ON p."ProviderID" = r."ProviderID"
    LEFT JOIN "tlkpSpecialist" s ON s."SpecialistID" = r."SpecialistID"
    WHERE (coalesce("criProviderID", 0) = 0 OR p."ProviderID" = "criProviderID") AND (coalesce("criSpecialistID", 0) = 0 OR r."SpecialistID" = "criSpecialistID")
      AND (coalesce("criDivisionID", 0) = 0 OR EXISTS (SELECT 1 FROM "tblSchedule" x JOIN "tblChild" c ON c."ChildID" = x."ChildID"
                                                      JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID" WHERE x."ProviderID" = p."ProviderID" AND f."DivisionID" = "criDivisionID"))
    ORDER BY 7, 6, 5, p."ProviderName", r."DueDate"
$$;

-- The dashboard's family reminders: those not completed of the specialists the user is linked to, due within each
-- link's days of notice (or already due).
CREATE OR REPLACE FUNCTION "srptFamilyReminder_Dashboard"("criUserID" double precision DEFAULT 0, "criReminderType" double precision DEFAULT 0)
RETURNS TABLE ("SpecialistName" text, "ExpirationNotice" integer, "DueDate" timestamp, "FamilyName" text, "FamilyID" integer, "Description" text,
               "Type" text, "FamilyCount" bigint)
LANGUAGE sql STABLE AS $$
    SELECT s."FirstName" || ' ' || s."LastName", su."ExpirationNotice", r."DueDate", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", f."FamilyID",
           r."Description", CASE WHEN r."ComplianceEntry" THEN 'Compliance' ELSE 'Reminder' END, dense_rank() OVER (ORDER BY f."FamilyID") + dense_rank() OVER (ORDER BY f."FamilyID" DESC) - 1
    FROM "tlnkSpecialistUser" su
    JOIN "tlkpSpecialist" s ON s."SpecialistID" = su."SpecialistID"
    JOIN "rpteFamilyReminder"(NULL, NULL, "criReminderType", true) r ON r."SpecialistID" = su."SpecialistID"
    JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID"
    WHERE su."UserID" = "criUserID" AND r."DueDate" <= current_date + coalesce(su."ExpirationNotice", 0)
    ORDER BY r."DueDate", f."PrimaryLastName"
$$;

-- The dashboard's provider reminders, as the family ones.
CREATE OR REPLACE FUNCTION "srptProviderReminder_Dashboard"("criUserID" double precision DEFAULT 0, "criReminderType" double precision DEFAULT 0)
RETURNS TABLE ("SpecialistName" text, "ExpirationNotice" integer, "DueDate" timestamp, "ProviderName" text, "ProviderID" integer, "Description" text,
               "Type" text, "ProviderCount" bigint)
LANGUAGE sql STABLE AS $$
    SELECT s."FirstName" || ' ' || s."LastName", su."ExpirationNotice", r."DueDate", p."ProviderName", p."ProviderID", r."Description",
           CASE WHEN r."ComplianceEntry" THEN 'Compliance' ELSE 'Reminder' END, dense_rank() OVER (ORDER BY p."ProviderID") + dense_rank() OVER (ORDER BY p."ProviderID" DESC) - 1
    FROM "tlnkSpecialistUser" su
    JOIN "tlkpSpecialist" s ON s."SpecialistID" = su."SpecialistID"
    JOIN "rpteProviderReminder"(NULL, NULL, "criReminderType", true) r ON r."SpecialistID" = su."SpecialistID"
    JOIN "tblProvider" p ON p."ProviderID" = r."ProviderID"
    WHERE su."UserID" = "criUserID" AND r."DueDate" <= current_date + coalesce(su."ExpirationNotice", 0)
    ORDER BY r."DueDate", p."ProviderName"
$$;

-- The provider payments (current, or archived for data source 2) moved to another funding source: lines with a
-- transfer date whose program is the new program of a program transfer, with the original program, the family fees
-- charged for the child in the service month, within the criteria (TransferFrom/To: the original and new program).
CREATE OR REPLACE FUNCTION "rpteFundingSourceTransfer"("criDivisionID" double precision, "criDataSource" double precision, "criProviderID" double precision,
    "criTransferFrom" double precision, "criTransferTo" double precision, "criFamilyID" double precision, "criChildID" double precision,
    "criExportStart" timestamp, "criExportStop" timestamp, "criServiceStart" timestamp, "criServiceStop" timestamp)
RETURNS TABLE ("FamilyID" integer, "ChildID" integer, "ProgramID" integer, "StartDate" timestamp, "ExportDate" timestamp, "VoucherID" integer,
               "Total" numeric, "TransferDate" timestamp, "ParentName" text, "ProviderName" text, "FromProgram" text, "ToProgram" text, "FamilyFee" numeric)
LANGUAGE sql STABLE AS $$
    SELECT a."FamilyID", a."ChildID", a."ProgramID", a."StartDate", a."ExportDate", a."VoucherID", a."Total", a."TransferDate",
           f."PrimaryLastName" || ', ' || f."PrimaryFirstName", p."ProviderName", po."ProgramName", pn."ProgramName",
           coalesce((SELECT sum(ar."Total") FROM "tblARLedger" ar WHERE ar."ChildID" = a."ChildID" AND NOT ar."Void" AND ar."Total" > 0
                       AND date_trunc('month', ar."StartDate") = date_trunc('month', a."StartDate")), 0)
    FROM (SELECT "FamilyID", "ChildID", "ProgramID", "ProviderID", "StartDate", "ExportDate", "VoucherID", "Total", "TransferDate", "Void"
          FROM "tblAPLedger" WHERE coalesce("criDataSource", 1) <> 2
          UNION ALL
          SELECT "FamilyID", "ChildID", "ProgramID", "ProviderID", "StartDate", "ExportDate", "VoucherID", "Total", "TransferDate", "Void"
          FROM "tarcAPLedger" WHERE "criDataSource" = 2) a
    JOIN LATERAL (SELECT * FROM "tblProgramTransfer" t WHERE t."ProgramIDNew" = a."ProgramID" ORDER BY t."ProgramTransferID" DESC LIMIT 1) t ON true
    JOIN "tblProvider" p ON p."ProviderID" = a."ProviderID"
    LEFT JOIN "tblFamily" f ON f."FamilyID" = a."FamilyID"
    LEFT JOIN "tblProgram" po ON po."ProgramID" = t."ProgramIDOriginal"
    LEFT JOIN "tblProgram" pn ON pn."ProgramID" = t."ProgramIDNew"
    WHERE a."TransferDate" IS NOT NULL AND NOT a."Void" AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criProviderID", 0) = 0 OR a."ProviderID" = "criProviderID") AND (coalesce("criFamilyID", 0) = 0 OR a."FamilyID" = "criFamilyID")
      AND (coalesce("criChildID", 0) = 0 OR a."ChildID" = "criChildID")
      AND (coalesce("criTransferFrom", 0) = 0 OR t."ProgramIDOriginal" = "criTransferFrom") AND (coalesce("criTransferTo", 0) = 0 OR t."ProgramIDNew" = "criTransferTo")
      AND ("criExportStart" IS NULL OR a."ExportDate" >= "criExportStart") AND ("criExportStop" IS NULL OR a."ExportDate" < "criExportStop" + interval '1 day')
      AND ("criServiceStart" IS NULL OR a."StartDate" >= "criServiceStart") AND ("criServiceStop" IS NULL OR a."StartDate" <= "criServiceStop")
$$;

-- The transfer batch: the lines transferred in the transfer dates, with the counts of families and children.
CREATE OR REPLACE FUNCTION "srptTransferFundingSourceBatch"("criDivisionID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 1,
    "criProviderID" double precision DEFAULT NULL, "criTransferFrom" double precision DEFAULT NULL, "criTransferTo" double precision DEFAULT NULL,
    "criFamilyID" double precision DEFAULT NULL, "criChildID" double precision DEFAULT NULL, "criExportStart" timestamp DEFAULT NULL,
    "criExportStop" timestamp DEFAULT NULL, "criServiceStart" timestamp DEFAULT NULL, "criServiceStop" timestamp DEFAULT NULL,
    "criTransferStart" timestamp DEFAULT NULL, "criTransferStop" timestamp DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "ParentName" text, "ChildID" integer, "ProviderName" text, "FamilyFeeAmount" numeric, "VoucherAmount" numeric,
               "ServiceDate" timestamp, "ProgramName" text, "NewProgramName" text, "ExportDate" timestamp, "VoucherID" integer, "ProgramID" integer,
               "FamilyIDCount" bigint, "ChildIDCount" bigint, "ReportMonth" integer, "ReportYear" integer, "FiscalYear" text)
LANGUAGE sql STABLE AS $$
    SELECT x."FamilyID", x."ParentName", x."ChildID", x."ProviderName", x."FamilyFee", x."Total",
           x."StartDate", x."FromProgram", x."ToProgram", x."ExportDate", x."VoucherID", x."ProgramID",
           dense_rank() OVER (ORDER BY x."FamilyID") + dense_rank() OVER (ORDER BY x."FamilyID" DESC) - 1,
           dense_rank() OVER (ORDER BY x."ChildID") + dense_rank() OVER (ORDER BY x."ChildID" DESC) - 1,
           extract(month FROM x."StartDate")::int, extract(year FROM x."StartDate")::int,
           CASE WHEN extract(month FROM x."StartDate") >= 7 THEN extract(year FROM x."StartDate") || '-' || extract(year FROM x."StartDate") + 1
                ELSE extract(year FROM x."StartDate") - 1 || '-' || extract(year FROM x."StartDate") END
    FROM "rpteFundingSourceTransfer"("criDivisionID", "criDataSource", "criProviderID", "criTransferFrom", "criTransferTo", "criFamilyID", "criChildID",
                                     "criExportStart", "criExportStop", "criServiceStart", "criServiceStop") x
    WHERE ("criTransferStart" IS NULL OR x."TransferDate" >= "criTransferStart") AND ("criTransferStop" IS NULL OR x."TransferDate" < "criTransferStop" + interval '1 day')
    ORDER BY x."FromProgram", x."ParentName", x."ChildID", x."StartDate"
$$;

-- The transmittal of the transferred lines of a voucher range.
CREATE OR REPLACE FUNCTION "srptTransferFundingSourceTransmittal"("criDivisionID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 1,
    "criProviderID" double precision DEFAULT NULL, "criTransferFrom" double precision DEFAULT NULL, "criTransferTo" double precision DEFAULT NULL,
    "criFamilyID" double precision DEFAULT NULL, "criChildID" double precision DEFAULT NULL, "criExportStart" timestamp DEFAULT NULL,
    "criExportStop" timestamp DEFAULT NULL, "criServiceStart" timestamp DEFAULT NULL, "criServiceStop" timestamp DEFAULT NULL,
    "criVoucherFrom" double precision DEFAULT NULL, "criVoucherTo" double precision DEFAULT NULL)
RETURNS TABLE ("ChildID" integer, "ProviderName" text, "ParentFee" numeric, "VoucherAmount" numeric, "StartDate" timestamp, "ExportDate" timestamp,
               "VoucherID" integer, "ProgramID" integer, "FamilyID" integer, "ParentName" text, "TransferFrom" text, "TransferTo" text)
LANGUAGE sql STABLE AS $$
    SELECT x."ChildID", x."ProviderName", x."FamilyFee", x."Total", x."StartDate", x."ExportDate", x."VoucherID", x."ProgramID",
           x."FamilyID", x."ParentName", x."FromProgram", x."ToProgram"
    FROM "rpteFundingSourceTransfer"("criDivisionID", "criDataSource", "criProviderID", "criTransferFrom", "criTransferTo", "criFamilyID", "criChildID",
                                     "criExportStart", "criExportStop", "criServiceStart", "criServiceStop") x
    WHERE ("criVoucherFrom" IS NULL OR x."VoucherID" >= "criVoucherFrom") AND ("criVoucherTo" IS NULL OR x."VoucherID" <= "criVoucherTo")
    ORDER BY x."ProgramID", x."VoucherID", x."ParentName", x."ChildID"
$$;

-- The voucher lines (the provider payment history's ledger rows, "ppLedger") with their provider, family, child and
-- program, and the number of providers; SortValue is the provider name (sort 1), the payee (2), the control number (3)
-- or the batch and voucher (else), then the family where the family is paid, so that the layouts' payee group (SortValue
-- and ProviderID) keeps each payee apart. The rows come in the layouts' groups: batch, payee (in the sort's order),
-- child, then the Detail summary's voucher, child, month and rate groups.
CREATE OR REPLACE FUNCTION "srptVoucher"("criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL, "criVoucherIDFrom" integer DEFAULT NULL,
    "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criScheduleID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criInvoiceDate" timestamp DEFAULT NULL, "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "crivoucherDateFrom" timestamp DEFAULT NULL, "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL,
    "criExport" integer DEFAULT NULL, "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL, "criBankAccountID" integer DEFAULT NULL,
    "criCheckNumberFrom" integer DEFAULT NULL, "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL, "criSortBy" integer DEFAULT 0)
RETURNS TABLE ("BatchID" integer, "ProgramName" text, "StartDate" timestamp, "StopDate" timestamp, "Units" numeric, "PaymentType" text,
               "CareTime" text, "RateType" text, "Rate" numeric, "Total" numeric, "ProgramID" integer, "ScheduleID" integer, "ProviderCount" bigint,
               "FamilyID" integer, "Payee" text, "ProviderID" integer, "ProviderAPID" text, "PayWho" text, "ProviderName" text, "ChildID" integer,
               "CaseNumber" text, "VoucherID" integer, "VoucherDate" timestamp, "LastName" text, "FirstName" text, "Notes" text, "SortValue" text,
               "Year" integer, "Month" integer, "ControlNumber" text, "ProgramCode" text, "RateTypeCode" text, "ProviderGarnishmentID" integer)
LANGUAGE sql STABLE AS $$
    SELECT l."BatchID", g."ProgramName", l."StartDate", l."StopDate", l."Units", pt."PaymentType", ct."CareTime", rt."RateType", l."Rate", l."Total",
           l."ProgramID", l."ScheduleID", dense_rank() OVER (ORDER BY l."ProviderID") + dense_rank() OVER (ORDER BY l."ProviderID" DESC) - 1,
           l."FamilyID", "ppPayee"(l."PayFamily", l."FamilyID", l."ProviderID"), p."ProviderID", p."ProviderAPID",
           CASE WHEN l."PayFamily" = 1 THEN 'Family' ELSE 'Provider' END, p."ProviderName", l."ChildID", f."CaseNumber", l."VoucherID", l."LedgerDate",
           c."LastName", c."FirstName", l."Notes",
           concat(s.v, CASE WHEN l."PayFamily" = 1 THEN ' / ' || l."FamilyID" END),
           extract(year FROM l."StartDate")::int, extract(month FROM l."StartDate")::int, l."ControlNumber", g."ProgramCode", rt."RateTypeCode",
           l."ProviderGarnishmentID"
    FROM "ppLedger"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom",
        "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
        "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom",
        "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments",
        "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") l
    JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
    LEFT JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
    LEFT JOIN "tblChild" c ON c."ChildID" = l."ChildID"
    LEFT JOIN "tblProgram" g ON g."ProgramID" = l."ProgramID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = l."PaymentTypeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = l."RateTypeID"
    LEFT JOIN "tlkpCareTime" ct ON ct."CareTimeID" = l."CareTimeID"
    CROSS JOIN LATERAL (SELECT CASE "criSortBy" WHEN 1 THEN p."ProviderName" WHEN 2 THEN "ppPayee"(l."PayFamily", l."FamilyID", l."ProviderID")
                                    WHEN 3 THEN l."ControlNumber" ELSE lpad(l."BatchID"::text, 10, '0') || lpad(l."VoucherID"::text, 10, '0') END) s(v)
    ORDER BY l."BatchID", s.v, p."ProviderID", 27, c."LastName", c."FirstName", 18, l."VoucherID", l."ChildID", 28, 29, l."ScheduleID", l."ProgramID",
             ct."CareTime", pt."PaymentType", l."Rate", l."StartDate"
$$;

-- The voucher grand totals, a line a batch: its providers' count and its sum taken once for each of them (the
-- layout shows GrandTotals over ProviderCount as the batch's total).
CREATE OR REPLACE FUNCTION "srptVoucher_GrandTotal"("criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL, "criVoucherIDFrom" integer DEFAULT NULL,
    "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criScheduleID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criInvoiceDate" timestamp DEFAULT NULL, "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "crivoucherDateFrom" timestamp DEFAULT NULL, "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL,
    "criExport" integer DEFAULT NULL, "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL, "criBankAccountID" integer DEFAULT NULL,
    "criCheckNumberFrom" integer DEFAULT NULL, "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL, "criSortBy" integer DEFAULT 0)
RETURNS TABLE ("ProviderCount" bigint, "BatchID" integer, "GrandTotals" numeric)
LANGUAGE sql STABLE AS $$
    SELECT count(DISTINCT v."ProviderID"), v."BatchID", sum(v."Total") * count(DISTINCT v."ProviderID")
    FROM "srptVoucher"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom", "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID", "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criInvoiceDate", "criExportBankAccountID", "criDueDate", "criGLObjectCode", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom", "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments", "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") v
    GROUP BY v."BatchID" ORDER BY v."BatchID"
$$;

-- The voucher summary by control number: a line a control number, its batch date and total (printed by the
-- voucher history's control number layout).
CREATE OR REPLACE FUNCTION "srptVoucherSummary"("criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL, "criVoucherIDFrom" integer DEFAULT NULL,
    "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criScheduleID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criInvoiceDate" timestamp DEFAULT NULL, "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "crivoucherDateFrom" timestamp DEFAULT NULL, "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL,
    "criExport" integer DEFAULT NULL, "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL, "criBankAccountID" integer DEFAULT NULL,
    "criCheckNumberFrom" integer DEFAULT NULL, "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL)
RETURNS TABLE ("BatchDate" timestamp, "ControlNumber" text, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT min(v."VoucherDate"), v."ControlNumber", sum(v."Total")
    FROM "srptVoucher"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom", "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID", "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criInvoiceDate", "criExportBankAccountID", "criDueDate", "criGLObjectCode", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom", "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments", "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") v
    GROUP BY v."ControlNumber" ORDER BY v."ControlNumber"
$$;

-- The vouchers of the GARNEVIA layout: a line a child, program and service month.
CREATE OR REPLACE FUNCTION "srptVoucher_GARNEVIA"("criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL, "criVoucherIDFrom" integer DEFAULT NULL,
    "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criScheduleID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criInvoiceDate" timestamp DEFAULT NULL, "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "crivoucherDateFrom" timestamp DEFAULT NULL, "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL,
    "criExport" integer DEFAULT NULL, "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL, "criBankAccountID" integer DEFAULT NULL,
    "criCheckNumberFrom" integer DEFAULT NULL, "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL)
RETURNS TABLE ("BatchDate" timestamp, "PaymentMonth" text, "ProviderName" text, "ProviderAPID" text, "ChildName" text, "ProgramName" text,
               "ServiceMonth" text, "PaymentAmount" numeric)
LANGUAGE sql STABLE AS $$
    SELECT min(v."VoucherDate"), to_char(min(v."VoucherDate"), 'MM/YYYY'), v."ProviderName", v."ProviderAPID", v."LastName" || ', ' || v."FirstName",
           v."ProgramName", to_char(v."StartDate", 'MM/YYYY'), sum(v."Total")
    FROM "srptVoucher"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom", "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID", "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criInvoiceDate", "criExportBankAccountID", "criDueDate", "criGLObjectCode", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom", "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments", "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") v
    GROUP BY v."ProviderName", v."ProviderAPID", v."LastName", v."FirstName", v."ProgramName", to_char(v."StartDate", 'MM/YYYY')
    ORDER BY v."ProviderName", 5, 7
$$;

-- The vouchers of the 4Cs layout: the lines numbered within their batch, each with its batch's date (its first voucher date).
CREATE OR REPLACE FUNCTION "srptVoucher4CsVelvora"("criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL, "criVoucherIDFrom" integer DEFAULT NULL,
    "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criScheduleID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criInvoiceDate" timestamp DEFAULT NULL, "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "crivoucherDateFrom" timestamp DEFAULT NULL, "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL,
    "criExport" integer DEFAULT NULL, "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL, "criBankAccountID" integer DEFAULT NULL,
    "criCheckNumberFrom" integer DEFAULT NULL, "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL)
RETURNS TABLE ("ProviderCount" bigint, "ProgramCode" text, "Units" numeric, "RateTypeAbbr" text, "Rate" numeric, "Total" numeric, "ScheduleID" integer,
               "VoucherMonth" text, "ChildID" integer, "IdentityID" bigint, "MaxIdentityID" bigint, "BatchID" integer, "Payee" text, "CaseNumber" text,
               "FamilyID" integer, "ProviderID" integer, "ProviderAPID" text, "PayProvider" boolean, "PayFamily" boolean, "LastName" text, "FirstName" text,
               "BatchDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT v."ProviderCount", v."ProgramCode", v."Units", coalesce(v."RateTypeCode", left(v."RateType", 1)), v."Rate", v."Total", v."ScheduleID",
           to_char(v."StartDate", 'MM/YYYY'), v."ChildID", row_number() OVER (PARTITION BY v."BatchID" ORDER BY v."Payee", v."LastName", v."FirstName", v."ChildID", v."StartDate"),
           count(*) OVER (PARTITION BY v."BatchID"), v."BatchID", v."Payee", v."CaseNumber", v."FamilyID", v."ProviderID", v."ProviderAPID",
           v."PayWho" = 'Provider', v."PayWho" = 'Family', v."LastName", v."FirstName", min(v."VoucherDate") OVER (PARTITION BY v."BatchID")
    FROM "srptVoucher"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom", "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID", "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criInvoiceDate", "criExportBankAccountID", "criDueDate", "criGLObjectCode", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom", "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments", "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") v
    ORDER BY v."BatchID", 10
$$;

-- The garnishments withheld from the providers' payments, a line a garnishment and program, with who is paid and
-- the count of the providers garnished (ProviderCount, on every line: a provider's dense ranks up and down add to it plus one).
CREATE OR REPLACE FUNCTION "srptProviderGarnishment"("criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL, "criVoucherIDFrom" integer DEFAULT NULL,
    "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criScheduleID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criInvoiceDate" timestamp DEFAULT NULL, "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "crivoucherDateFrom" timestamp DEFAULT NULL, "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL,
    "criExport" integer DEFAULT NULL, "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL, "criBankAccountID" integer DEFAULT NULL,
    "criCheckNumberFrom" integer DEFAULT NULL, "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL, "criGarnishingUserID" integer DEFAULT NULL)
RETURNS TABLE ("ProviderCount" bigint, "ProviderGarnishmentAmount" numeric, "ProgramID" integer, "ProgramName" text, "StartDate" timestamp,
               "StopDate" timestamp, "ProviderName" text, "ProviderAPID" text, "PayToName" text, "PayToAPID" text)
LANGUAGE sql STABLE AS $$
    SELECT dense_rank() OVER (ORDER BY g."ProviderID") + dense_rank() OVER (ORDER BY g."ProviderID" DESC) - 1, -sum(v."Total"), v."ProgramID", v."ProgramName", min(v."StartDate"), max(v."StopDate"), v."ProviderName",
           v."ProviderAPID", coalesce(pay."PayeeName", pay."ProviderName"), pay."ProviderAPID"
    FROM "srptVoucher"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom", "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID", "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criInvoiceDate", "criExportBankAccountID", "criDueDate", "criGLObjectCode", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom", "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments", "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") v
    JOIN "tblProviderGarnishment" g ON g."ProviderGarnishmentID" = v."ProviderGarnishmentID" AND g."ProviderID" = v."ProviderID"
    LEFT JOIN "tblProvider" pay ON pay."ProviderID" = g."PayTo"
    GROUP BY g."ProviderGarnishmentID", v."ProgramID", v."ProgramName", v."ProviderName", v."ProviderAPID", pay."PayeeName", pay."ProviderName", pay."ProviderAPID"
    ORDER BY v."ProviderName", v."ProgramName"
$$;

-- The voucher lines not yet exported that the export would reject: a provider without an AP ID, tax ID or address.
CREATE OR REPLACE FUNCTION "spVoucherExport_PreExportError"("criDivisionID" integer DEFAULT NULL, "criBatchIDFrom" integer DEFAULT NULL, "criBatchIDTo" integer DEFAULT NULL,
    "criControlNumberFrom" text DEFAULT NULL, "criControlNumberTo" text DEFAULT NULL, "criVoucherIDFrom" integer DEFAULT NULL,
    "criVoucherIDTo" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criScheduleID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criProviderAPID" text DEFAULT NULL,
    "criProviderCategory" integer DEFAULT NULL, "criMethodOfPayment" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criInvoiceDate" timestamp DEFAULT NULL, "criExportBankAccountID" text DEFAULT NULL, "criDueDate" timestamp DEFAULT NULL,
    "criGLObjectCode" text DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "crivoucherDateFrom" timestamp DEFAULT NULL, "crivoucherDateTo" timestamp DEFAULT NULL, "criVoid" integer DEFAULT NULL,
    "criExport" integer DEFAULT NULL, "criDirectDepositExport" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPayFamily" integer DEFAULT NULL, "criFixedPayments" integer DEFAULT NULL, "criBankAccountID" integer DEFAULT NULL,
    "criCheckNumberFrom" integer DEFAULT NULL, "criCheckNumberTo" integer DEFAULT NULL, "criPrintedCheck" integer DEFAULT NULL,
    "criWarrantNumber" text DEFAULT NULL, "criDataSource" integer DEFAULT NULL)
RETURNS TABLE ("BatchID" integer, "VoucherID" integer, "ProviderID" integer, "ProviderName" text, "Error" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT l."BatchID", l."VoucherID", p."ProviderID", p."ProviderName",
           concat_ws('; ', CASE WHEN coalesce(p."ProviderAPID", '') = '' THEN 'No AP ID' END, CASE WHEN coalesce(p."TaxID", '') = '' THEN 'No tax ID' END,
                     CASE WHEN coalesce(coalesce(p."MailAddress1", p."Address1"), '') = '' THEN 'No address' END)
    FROM "ppLedger"("criDivisionID", "criBatchIDFrom", "criBatchIDTo", "criControlNumberFrom", "criControlNumberTo", "criVoucherIDFrom",
        "criVoucherIDTo", "criFamilyID", "criChildID", "criProgramID", "criScheduleID", "criProviderID", "criProviderAPID",
        "criProviderCategory", "criMethodOfPayment", "criSpecialistID", "criServiceDateFrom", "criServiceDateTo", "crivoucherDateFrom",
        "crivoucherDateTo", "criVoid", "criExport", "criDirectDepositExport", "criUserID", "criPayFamily", "criFixedPayments",
        "criBankAccountID", "criCheckNumberFrom", "criCheckNumberTo", "criPrintedCheck", "criWarrantNumber", "criDataSource") l
    JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
    WHERE NOT l."Exported" AND NOT l."Void"
      AND (coalesce(p."ProviderAPID", '') = '' OR coalesce(p."TaxID", '') = '' OR coalesce(coalesce(p."MailAddress1", p."Address1"), '') = '')
    ORDER BY l."BatchID", l."VoucherID"
$$;

-- The SSA monthly child care listing: each child's schedules in the schedule dates with the family (main or mailing
-- address), its latest income and fee, and the provider; narrowed by the family, child, provider, program (one, or a
-- comma-separated list), division, specialist, ZIP code, single-parent, Spanish, agency-owned center, child age, income,
-- rank and size criteria, the others being taken as given; sorted by rank (SortBy) or family name.
CREATE OR REPLACE FUNCTION "srptSSAMonthlyChildCare"("criDivisionID" double precision DEFAULT NULL, "criFamilyID" double precision DEFAULT NULL, "criSpecialistID" double precision DEFAULT NULL,
    "criFamilyStatusID" double precision DEFAULT NULL, "criFamilyStatusFrom" timestamp DEFAULT NULL, "criFamilyStatusTo" timestamp DEFAULT NULL,
    "criEthnicityID" double precision DEFAULT NULL, "criNativeLanguageID" double precision DEFAULT NULL, "criSpanish" double precision DEFAULT NULL,
    "criSingleParent" double precision DEFAULT NULL, "criNeedStatusID" double precision DEFAULT NULL,
    "criNeedStatusStartDate" timestamp DEFAULT NULL, "criNeedStatusStopDate" timestamp DEFAULT NULL,
    "criEligibilityID" double precision DEFAULT NULL, "criTANF" double precision DEFAULT NULL, "criZipCodeFrom" text DEFAULT NULL,
    "criZipCodeTo" text DEFAULT NULL, "criCashAidTermDateFrom" timestamp DEFAULT NULL, "criCashAidTermDateTo" timestamp DEFAULT NULL,
    "criFirstServedFrom" timestamp DEFAULT NULL, "criFirstServedTo" timestamp DEFAULT NULL, "criCertStartFrom" timestamp DEFAULT NULL,
    "criCertStartTo" timestamp DEFAULT NULL, "criCertStopFrom" timestamp DEFAULT NULL, "criCertStopTo" timestamp DEFAULT NULL,
    "criFamilyTermShow" double precision DEFAULT NULL, "criFamilyTermFrom" timestamp DEFAULT NULL, "criFamilyTermTo" timestamp DEFAULT NULL,
    "criIneligibilityDateFrom" timestamp DEFAULT NULL, "criIneligibilityDateTo" timestamp DEFAULT NULL, "criIncomeTotalFrom" numeric DEFAULT NULL,
    "criIncomeTotalTo" numeric DEFAULT NULL, "criRankFrom" double precision DEFAULT NULL, "criRankTo" double precision DEFAULT NULL,
    "criSizeFrom" double precision DEFAULT NULL, "criSizeTo" double precision DEFAULT NULL, "criPercentileFrom" numeric DEFAULT NULL,
    "criPercentileTo" numeric DEFAULT NULL, "criCurrentFeeEffectiveDateFrom" timestamp DEFAULT NULL,
    "criCurrentFeeEffectiveDateTo" timestamp DEFAULT NULL, "criChildID" double precision DEFAULT NULL, "criProgramID" text DEFAULT NULL,
    "criProgramGroupID" double precision DEFAULT NULL, "criSpecialNeeds" double precision DEFAULT NULL,
    "criExceptionalNeeds" double precision DEFAULT NULL, "criSeverelyHandicapped" double precision DEFAULT NULL,
    "criChildStatusID" double precision DEFAULT NULL, "criChildStatusFrom" timestamp DEFAULT NULL, "criChildStatusTo" timestamp DEFAULT NULL,
    "criProtectiveServices" double precision DEFAULT NULL, "criAgencyOwnedCenter" double precision DEFAULT NULL,
    "criChildAgeFrom" numeric DEFAULT NULL, "criChildAgeTo" numeric DEFAULT NULL, "criChildTermShow" double precision DEFAULT NULL,
    "criChildTermFrom" timestamp DEFAULT NULL, "criChildTermTo" timestamp DEFAULT NULL, "criChildLOAStartFrom" timestamp DEFAULT NULL,
    "criChildLOAStartTo" timestamp DEFAULT NULL, "criChildLOAStopFrom" timestamp DEFAULT NULL, "criChildLOAStopTo" timestamp DEFAULT NULL,
    "criProviderTypeID" double precision DEFAULT NULL, "criChildEthnicityID" double precision DEFAULT NULL,
    "criChildRaceID" double precision DEFAULT NULL, "criSchoolID" double precision DEFAULT NULL, "criSchoolTrackID" double precision DEFAULT NULL,
    "criProviderID" double precision DEFAULT NULL, "criScheduleDateFrom" timestamp DEFAULT NULL, "criScheduleDateTo" timestamp DEFAULT NULL,
    "criClassroomID" double precision DEFAULT NULL, "criUseMainAddress" double precision DEFAULT NULL, "criExport" double precision DEFAULT NULL,
    "criSSAMonthlyChildCareID" double precision DEFAULT NULL, "criSSAMonthlyChildCareStatusID" double precision DEFAULT NULL,
    "criSSAMonthlyChildCareStatusFrom" timestamp DEFAULT NULL, "criSSAMonthlyChildCareStatusTo" timestamp DEFAULT NULL,
    "criSSAMonthlyChildCareTermShow" double precision DEFAULT NULL, "criSSAMonthlyChildCareTermFrom" timestamp DEFAULT NULL,
    "criSSAMonthlyChildCareTermTo" timestamp DEFAULT NULL, "criSortBy" boolean DEFAULT NULL, "criReportFormat" double precision DEFAULT NULL)
RETURNS TABLE ("AgencyHeader" text, "FamilyID" integer, "CAREID" integer, "PrimaryLastName" text, "PrimaryFirstName" text, "FamilyAddress1" text,
               "SingleParent" boolean, "FamilyLanguage" text, "FamilyTermDate" timestamp, "FamilyMonthlyIncome" numeric, "FamilySize" smallint, "FTFee" numeric,
               "PTFee" numeric, "FamilyTerminationReason" text, "NeedStatus" text, "HomePhone" text, "CasestartDate" timestamp, "CasetermDate" timestamp,
               "Childage" integer, "ChildTerminationReason" text, "ChildLastName" text, "ChildFirstName" text, "ChildEthnicity" text, "Race" text, "BirthDate" timestamp,
               "ChildTermDate" timestamp, "Program" text, "ProviderName" text, "ProviderID" integer, "ProviderType" text, "careperiodstart" timestamp,
               "careperiodend" timestamp, "MaxWeeklyHours" numeric, "carehoursregular" numeric, "carehoursvacation" numeric, "ProviderAddress1" text,
               "ChildGender" text, "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text, "FamilyCity" text, "FamilyState" text,
               "FamilyZipCode" text)
LANGUAGE sql STABLE AS $$
    SELECT (SELECT "AgencyName" FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1), f."FamilyID", c."ChildID", f."PrimaryLastName", f."PrimaryFirstName",
           CASE WHEN coalesce("criUseMainAddress", 1) = 1 THEN f."Address1" ELSE coalesce(f."MailAddress1", f."Address1") END, f."SingleParent",
           CASE WHEN f."Spanish" THEN 'Spanish' ELSE 'English' END, f."TermDate", h."IncomeTotal", h."Size", d."FullTimeCoPay", d."PartTimeCoPay", NULL::text,
           NULL::text, f."PrimaryHomePhone", f."CertStartDate", f."TermDate", extract(year FROM age(coalesce("criScheduleDateTo", current_date), c."BirthDate"))::int,
           NULL::text, c."LastName", c."FirstName", NULL::text, NULL::text, c."BirthDate", c."TermDate", g."ProgramName", p."ProviderName", p."ProviderID", pt."ProviderType",
           s."StartDate", s."StopDate", greatest(s."WeeklyHoursRegular", s."WeeklyHoursVacation"), s."WeeklyHoursRegular", s."WeeklyHoursVacation",
           p."Address1", NULL::text, p."City", p."State", p."ZipCode",
           CASE WHEN coalesce("criUseMainAddress", 1) = 1 THEN f."City" ELSE coalesce(f."MailCity", f."City") END,
           CASE WHEN coalesce("criUseMainAddress", 1) = 1 THEN f."State" ELSE coalesce(f."MailState", f."State") END,
           CASE WHEN coalesce("criUseMainAddress", 1) = 1 THEN f."ZipCode" ELSE coalesce(f."MailZipCode", f."ZipCode") END
    FROM "tblSchedule" s
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    LEFT JOIN "tlkpProviderType" pt ON pt."ProviderTypeID" = p."ProviderTypeID"
    LEFT JOIN "tblScheduleDetail" d ON d."ScheduleDetailID" = (SELECT min(x."ScheduleDetailID") FROM "tblScheduleDetail" x WHERE x."ScheduleID" = s."ScheduleID")
    LEFT JOIN "tblProgram" g ON g."ProgramID" = d."ProgramID"
    LEFT JOIN LATERAL (SELECT * FROM "tblFamilyIncomeFeeHistory" x WHERE x."FamilyID" = f."FamilyID" ORDER BY x."EffectiveDate" DESC LIMIT 1) h ON true
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
      AND (coalesce("criChildID", 0) = 0 OR c."ChildID" = "criChildID") AND (coalesce("criProviderID", 0) = 0 OR p."ProviderID" = "criProviderID")
      AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID") AND (coalesce("criProviderTypeID", 0) = 0 OR p."ProviderTypeID" = "criProviderTypeID")
      AND (coalesce("criProgramID", '') IN ('', '0') OR EXISTS (SELECT 1 FROM "tblScheduleDetail" x WHERE x."ScheduleID" = s."ScheduleID"
             AND x."ProgramID"::text = ANY (string_to_array(replace("criProgramID", ' ', ''), ','))))
      AND "rptbScheduleInProgram"(s."ScheduleID", 0, "criProgramGroupID")
      AND (coalesce("criSpecialistID", 0) = 0 OR (SELECT "SpecialistID" FROM "rptbSpecialist"(f."FamilyID")) = "criSpecialistID")
      AND ("criZipCodeFrom" IS NULL OR f."ZipCode" >= "criZipCodeFrom") AND ("criZipCodeTo" IS NULL OR f."ZipCode" <= "criZipCodeTo")
      AND "rpteYesNo"(f."SingleParent", nullif("criSingleParent", 0) - 1) AND "rpteYesNo"(f."Spanish", nullif("criSpanish", 0) - 1)
      AND (coalesce("criAgencyOwnedCenter", 0) NOT IN (1, 2) OR p."AgencyOwnedCenter" = ("criAgencyOwnedCenter" = 1))
      AND ("criChildAgeFrom" IS NULL OR extract(year FROM age(coalesce("criScheduleDateTo", current_date), c."BirthDate")) >= "criChildAgeFrom")
      AND ("criChildAgeTo" IS NULL OR extract(year FROM age(coalesce("criScheduleDateTo", current_date), c."BirthDate")) <= "criChildAgeTo")
      AND (coalesce("criIncomeTotalFrom", 0) = 0 OR h."IncomeTotal" >= "criIncomeTotalFrom") AND (coalesce("criIncomeTotalTo", 0) = 0 OR h."IncomeTotal" <= "criIncomeTotalTo")
      AND (coalesce("criRankFrom", 0) = 0 OR h."Rank" >= "criRankFrom") AND (coalesce("criRankTo", 0) = 0 OR h."Rank" <= "criRankTo")
      AND (coalesce("criSizeFrom", 0) = 0 OR h."Size" >= "criSizeFrom") AND (coalesce("criSizeTo", 0) = 0 OR h."Size" <= "criSizeTo")
      AND ("criScheduleDateTo" IS NULL OR s."StartDate" <= "criScheduleDateTo") AND ("criScheduleDateFrom" IS NULL OR coalesce(s."StopDate", "criScheduleDateFrom") >= "criScheduleDateFrom")
    ORDER BY CASE WHEN "criSortBy" THEN h."Rank" END, f."PrimaryLastName", f."PrimaryFirstName", c."FirstName", s."StartDate"
$$;

-- The same listing when the program comes as a number (the export sends ProgramID, the report a list).
CREATE OR REPLACE FUNCTION "srptSSAMonthlyChildCare"("criDivisionID" double precision DEFAULT NULL, "criFamilyID" double precision DEFAULT NULL, "criSpecialistID" double precision DEFAULT NULL,
    "criFamilyStatusID" double precision DEFAULT NULL, "criFamilyStatusFrom" timestamp DEFAULT NULL, "criFamilyStatusTo" timestamp DEFAULT NULL,
    "criEthnicityID" double precision DEFAULT NULL, "criNativeLanguageID" double precision DEFAULT NULL, "criSpanish" double precision DEFAULT NULL,
    "criSingleParent" double precision DEFAULT NULL, "criNeedStatusID" double precision DEFAULT NULL,
    "criNeedStatusStartDate" timestamp DEFAULT NULL, "criNeedStatusStopDate" timestamp DEFAULT NULL,
    "criEligibilityID" double precision DEFAULT NULL, "criTANF" double precision DEFAULT NULL, "criZipCodeFrom" text DEFAULT NULL,
    "criZipCodeTo" text DEFAULT NULL, "criCashAidTermDateFrom" timestamp DEFAULT NULL, "criCashAidTermDateTo" timestamp DEFAULT NULL,
    "criFirstServedFrom" timestamp DEFAULT NULL, "criFirstServedTo" timestamp DEFAULT NULL, "criCertStartFrom" timestamp DEFAULT NULL,
    "criCertStartTo" timestamp DEFAULT NULL, "criCertStopFrom" timestamp DEFAULT NULL, "criCertStopTo" timestamp DEFAULT NULL,
    "criFamilyTermShow" double precision DEFAULT NULL, "criFamilyTermFrom" timestamp DEFAULT NULL, "criFamilyTermTo" timestamp DEFAULT NULL,
    "criIneligibilityDateFrom" timestamp DEFAULT NULL, "criIneligibilityDateTo" timestamp DEFAULT NULL, "criIncomeTotalFrom" numeric DEFAULT NULL,
    "criIncomeTotalTo" numeric DEFAULT NULL, "criRankFrom" double precision DEFAULT NULL, "criRankTo" double precision DEFAULT NULL,
    "criSizeFrom" double precision DEFAULT NULL, "criSizeTo" double precision DEFAULT NULL, "criPercentileFrom" numeric DEFAULT NULL,
    "criPercentileTo" numeric DEFAULT NULL, "criCurrentFeeEffectiveDateFrom" timestamp DEFAULT NULL,
    "criCurrentFeeEffectiveDateTo" timestamp DEFAULT NULL, "criChildID" double precision DEFAULT NULL, "criProgramID" double precision DEFAULT NULL,
    "criProgramGroupID" double precision DEFAULT NULL, "criSpecialNeeds" double precision DEFAULT NULL,
    "criExceptionalNeeds" double precision DEFAULT NULL, "criSeverelyHandicapped" double precision DEFAULT NULL,
    "criChildStatusID" double precision DEFAULT NULL, "criChildStatusFrom" timestamp DEFAULT NULL, "criChildStatusTo" timestamp DEFAULT NULL,
    "criProtectiveServices" double precision DEFAULT NULL, "criAgencyOwnedCenter" double precision DEFAULT NULL,
    "criChildAgeFrom" numeric DEFAULT NULL, "criChildAgeTo" numeric DEFAULT NULL, "criChildTermShow" double precision DEFAULT NULL,
    "criChildTermFrom" timestamp DEFAULT NULL, "criChildTermTo" timestamp DEFAULT NULL, "criChildLOAStartFrom" timestamp DEFAULT NULL,
    "criChildLOAStartTo" timestamp DEFAULT NULL, "criChildLOAStopFrom" timestamp DEFAULT NULL, "criChildLOAStopTo" timestamp DEFAULT NULL,
    "criProviderTypeID" double precision DEFAULT NULL, "criChildEthnicityID" double precision DEFAULT NULL,
    "criChildRaceID" double precision DEFAULT NULL, "criSchoolID" double precision DEFAULT NULL, "criSchoolTrackID" double precision DEFAULT NULL,
    "criProviderID" double precision DEFAULT NULL, "criScheduleDateFrom" timestamp DEFAULT NULL, "criScheduleDateTo" timestamp DEFAULT NULL,
    "criClassroomID" double precision DEFAULT NULL, "criUseMainAddress" double precision DEFAULT NULL, "criExport" double precision DEFAULT NULL,
    "criSSAMonthlyChildCareID" double precision DEFAULT NULL, "criSSAMonthlyChildCareStatusID" double precision DEFAULT NULL,
    "criSSAMonthlyChildCareStatusFrom" timestamp DEFAULT NULL, "criSSAMonthlyChildCareStatusTo" timestamp DEFAULT NULL,
    "criSSAMonthlyChildCareTermShow" double precision DEFAULT NULL, "criSSAMonthlyChildCareTermFrom" timestamp DEFAULT NULL,
    "criSSAMonthlyChildCareTermTo" timestamp DEFAULT NULL, "criSortBy" boolean DEFAULT NULL, "criReportFormat" double precision DEFAULT NULL)
RETURNS TABLE ("AgencyHeader" text, "FamilyID" integer, "CAREID" integer, "PrimaryLastName" text, "PrimaryFirstName" text, "FamilyAddress1" text,
               "SingleParent" boolean, "FamilyLanguage" text, "FamilyTermDate" timestamp, "FamilyMonthlyIncome" numeric, "FamilySize" smallint, "FTFee" numeric,
               "PTFee" numeric, "FamilyTerminationReason" text, "NeedStatus" text, "HomePhone" text, "CasestartDate" timestamp, "CasetermDate" timestamp,
               "Childage" integer, "ChildTerminationReason" text, "ChildLastName" text, "ChildFirstName" text, "ChildEthnicity" text, "Race" text, "BirthDate" timestamp,
               "ChildTermDate" timestamp, "Program" text, "ProviderName" text, "ProviderID" integer, "ProviderType" text, "careperiodstart" timestamp,
               "careperiodend" timestamp, "MaxWeeklyHours" numeric, "carehoursregular" numeric, "carehoursvacation" numeric, "ProviderAddress1" text,
               "ChildGender" text, "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text, "FamilyCity" text, "FamilyState" text,
               "FamilyZipCode" text)
LANGUAGE sql STABLE AS $$
    SELECT * FROM "srptSSAMonthlyChildCare"("criDivisionID", "criFamilyID", "criSpecialistID", "criFamilyStatusID", "criFamilyStatusFrom", "criFamilyStatusTo", "criEthnicityID", "criNativeLanguageID", "criSpanish", "criSingleParent", "criNeedStatusID", "criNeedStatusStartDate", "criNeedStatusStopDate", "criEligibilityID", "criTANF", "criZipCodeFrom", "criZipCodeTo", "criCashAidTermDateFrom", "criCashAidTermDateTo", "criFirstServedFrom", "criFirstServedTo", "criCertStartFrom", "criCertStartTo", "criCertStopFrom", "criCertStopTo", "criFamilyTermShow", "criFamilyTermFrom", "criFamilyTermTo", "criIneligibilityDateFrom", "criIneligibilityDateTo", "criIncomeTotalFrom", "criIncomeTotalTo", "criRankFrom", "criRankTo", "criSizeFrom", "criSizeTo", "criPercentileFrom", "criPercentileTo", "criCurrentFeeEffectiveDateFrom", "criCurrentFeeEffectiveDateTo", "criChildID", "criProgramID"::text, "criProgramGroupID", "criSpecialNeeds", "criExceptionalNeeds", "criSeverelyHandicapped", "criChildStatusID", "criChildStatusFrom", "criChildStatusTo", "criProtectiveServices", "criAgencyOwnedCenter", "criChildAgeFrom", "criChildAgeTo", "criChildTermShow", "criChildTermFrom", "criChildTermTo", "criChildLOAStartFrom", "criChildLOAStartTo", "criChildLOAStopFrom", "criChildLOAStopTo", "criProviderTypeID", "criChildEthnicityID", "criChildRaceID", "criSchoolID", "criSchoolTrackID", "criProviderID", "criScheduleDateFrom", "criScheduleDateTo", "criClassroomID", "criUseMainAddress", "criExport", "criSSAMonthlyChildCareID", "criSSAMonthlyChildCareStatusID", "criSSAMonthlyChildCareStatusFrom", "criSSAMonthlyChildCareStatusTo", "criSSAMonthlyChildCareTermShow", "criSSAMonthlyChildCareTermFrom", "criSSAMonthlyChildCareTermTo", "criSortBy", "criReportFormat")
$$;

-- The stage 1 invoicing comparison: each child of a division scheduled in the dates (CARE) beside the imported
-- county (LRS) row of the same case number and child name, and the imported rows of the dates that match no CARE child.
-- ExceptionType: 'Matched', 'Dates differ', 'Not in LRS' or 'Not in CARE'.
CREATE OR REPLACE FUNCTION "srptStage1Invoicing_MasterList"("criDivisionID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "PrimaryParentName" text, "CaseNumber" text, "PID" text, "ChildName" text, "StartDate" timestamp, "StopDate" timestamp,
               "ParticipantName" text, "LRSCaseNumber" text, "LRSPID" text, "LRSChildName" text, "LRSStartDate" timestamp, "LRSStopDate" timestamp,
               "ExceptionType" text)
LANGUAGE sql STABLE AS $$
    WITH care AS (
        SELECT f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName" AS parent, f."CaseNumber", c."CaseNumber" AS pid,
               c."LastName" || ', ' || c."FirstName" AS child, upper(c."LastName") AS cl, upper(c."FirstName") AS cf, s."StartDate", s."StopDate"
        FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID" JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND ("criStopDate" IS NULL OR s."StartDate" <= "criStopDate") AND ("criStartDate" IS NULL OR coalesce(s."StopDate", "criStartDate") >= "criStartDate")),
    lrs AS (
        SELECT i.*, i."ParticipantLastName" || ', ' || i."ParticipantFirstName" AS participant, i."ChildLastName" || ', ' || i."ChildFirstName" AS child
        FROM "tblStage1Invoicing" i
        WHERE ("criStopDate" IS NULL OR i."StartDate" <= "criStopDate") AND ("criStartDate" IS NULL OR coalesce(i."StopDate", "criStartDate") >= "criStartDate"))
    SELECT care."FamilyID", care.parent, care."CaseNumber", care.pid, care.child, care."StartDate", care."StopDate", lrs.participant, lrs."CaseNumber",
           lrs."PID", lrs.child, lrs."StartDate", lrs."StopDate",
           CASE WHEN care."FamilyID" IS NULL THEN 'Not in CARE' WHEN lrs."CaseNumber" IS NULL THEN 'Not in LRS'
                WHEN care."StartDate" IS DISTINCT FROM lrs."StartDate" OR care."StopDate" IS DISTINCT FROM lrs."StopDate" THEN 'Dates differ' ELSE 'Matched' END
    FROM care FULL JOIN lrs ON lrs."CaseNumber" = care."CaseNumber" AND upper(lrs."ChildLastName") = care.cl AND upper(lrs."ChildFirstName") = care.cf
    ORDER BY coalesce(care."CaseNumber", lrs."CaseNumber"), coalesce(care.child, lrs.child)
$$;

-- The authorization errors: the comparison's lines that do not match.
CREATE OR REPLACE FUNCTION "srptStage1Invoicing_ScheduleExceptions"("criDivisionID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "PrimaryParentName" text, "CaseNumber" text, "PID" text, "ChildName" text, "StartDate" timestamp, "StopDate" timestamp,
               "ParticipantName" text, "LRSCaseNumber" text, "LRSPID" text, "LRSChildName" text, "LRSStartDate" timestamp, "LRSStopDate" timestamp,
               "ExceptionType" text)
LANGUAGE sql STABLE AS $$
    SELECT * FROM "srptStage1Invoicing_MasterList"("criDivisionID", "criStartDate", "criStopDate") m WHERE m."ExceptionType" <> 'Matched'
$$;

-- The name discrepancies: CARE families whose case number is in the import under another participant name.
CREATE OR REPLACE FUNCTION "srptStage1Invoicing_CaseExceptions"("criDivisionID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("CARESpecialistName" text, "FamilyID" integer, "PrimaryParentName" text, "CaseNumber" text, "PID" text, "ParticipantName" text,
               "LRSCaseNumber" text, "LRSPID" text, "ExceptionType" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT sp."FirstName" || ' ' || sp."LastName", f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", f."CaseNumber", NULL::text,
           i."ParticipantLastName" || ', ' || i."ParticipantFirstName", i."CaseNumber", i."PID", 'Name differs'
    FROM "tblFamily" f
    JOIN "tblStage1Invoicing" i ON i."CaseNumber" = f."CaseNumber"
    LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND ("criStopDate" IS NULL OR i."StartDate" <= "criStopDate") AND ("criStartDate" IS NULL OR coalesce(i."StopDate", "criStartDate") >= "criStartDate")
      AND (upper(i."ParticipantLastName") IS DISTINCT FROM upper(f."PrimaryLastName") OR upper(i."ParticipantFirstName") IS DISTINCT FROM upper(f."PrimaryFirstName"))
    ORDER BY 1, 4, 3
$$;

-- The monthly activity of the imported rows with an OA description whose service falls in the dates.
CREATE OR REPLACE FUNCTION "srptStage1Invoicing_OA"("criDivisionID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("LRSOrGEARS" text, "OADescription" text, "CaseNumber" text, "ParticipantLastName" text, "ParticipantFirstName" text, "PID" text,
               "ServiceMonthYear" text, "Amount" numeric)
LANGUAGE sql STABLE AS $$
    SELECT 'LRS', i."OADescription", i."CaseNumber", i."ParticipantLastName", i."ParticipantFirstName", i."PID", i."ServiceMonthYear", i."Amount"
    FROM "tblStage1Invoicing" i
    WHERE coalesce(i."OADescription", '') <> ''
      AND ("criStopDate" IS NULL OR i."StartDate" <= "criStopDate") AND ("criStartDate" IS NULL OR coalesce(i."StopDate", "criStartDate") >= "criStartDate")
      AND (coalesce("criDivisionID", 0) = 0 OR NOT EXISTS (SELECT 1 FROM "tblFamily" f WHERE f."CaseNumber" = i."CaseNumber")
           OR EXISTS (SELECT 1 FROM "tblFamily" f WHERE f."CaseNumber" = i."CaseNumber" AND f."DivisionID" = "criDivisionID"))
    ORDER BY i."OADescription", i."CaseNumber", i."ServiceMonthYear"
$$;

-- The monthly activity of the direct-pay (DPP) rows: the imported rows without an OA description.
CREATE OR REPLACE FUNCTION "srptStage1Invoicing_DPP"("criDivisionID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("LRSOrGEARS" text, "CaseNumber" text, "ParticipantLastName" text, "ParticipantFirstName" text, "PID" text, "ServiceMonthYear" text,
               "Amount" numeric)
LANGUAGE sql STABLE AS $$
    SELECT 'LRS', i."CaseNumber", i."ParticipantLastName", i."ParticipantFirstName", i."PID", i."ServiceMonthYear", i."Amount"
    FROM "tblStage1Invoicing" i
    WHERE coalesce(i."OADescription", '') = ''
      AND ("criStopDate" IS NULL OR i."StartDate" <= "criStopDate") AND ("criStartDate" IS NULL OR coalesce(i."StopDate", "criStartDate") >= "criStartDate")
      AND (coalesce("criDivisionID", 0) = 0 OR EXISTS (SELECT 1 FROM "tblFamily" f WHERE f."CaseNumber" = i."CaseNumber" AND f."DivisionID" = "criDivisionID"))
    ORDER BY i."CaseNumber", i."ServiceMonthYear"
$$;

-- The subsidized providers (AB378): the providers paid (current or archived ledger, by voucher date) in the dates for
-- the programs, of the provider types (comma-separated IDs, none = all), license-exempt only when licensed providers are
-- left out, with their licenses, counties, the contract types (program codes) paid and the month; the mailing address
-- is left blank when asked and the director (contact) named instead of the provider when asked.
CREATE OR REPLACE FUNCTION "srptAB378"("criDivisionID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0, "criVoucherDateFrom" timestamp DEFAULT NULL, "criVoucherDateTo" timestamp DEFAULT NULL,
    "criProviderTypeID" text DEFAULT NULL, "criDataSource" double precision DEFAULT 1, "criExport" double precision DEFAULT NULL,
    "criExcludeProviders" text DEFAULT NULL, "criExcludeMailingAddress" text DEFAULT NULL, "criDisplayDirectorName" text DEFAULT NULL)
RETURNS TABLE ("ProviderID" integer, "LicenseNoFCC" text, "LicenseNoSchoolAge" text, "LicenseNoPreSchool" text, "LicenseNoInfant" text, "Phone" text,
               "County" text, "ProviderName" text, "Email" text, "CellPhone" text, "HomeFIPSCode" text, "SubsidyStartDate" timestamp,
               "SubsidyEndDate" timestamp, "ReportMonthYear" text, "CombContractCode" text, "MailingFIPSCode" text, "CCTR" boolean, "CMIG" boolean,
               "CMAP" boolean, "CSPP" boolean, "CFCC" boolean, "CAPP" boolean, "C1AP" boolean, "C2AP" boolean, "C3AP" boolean, "LicenseExempt" boolean,
               "HomeLanguage" text, "ZipCode" text, "Address1" text, "Address2" text, "City" text, "State" text, "MailZipCode" text, "MailAddress1" text,
               "MailAddress2" text, "MailCity" text, "MailState" text)
LANGUAGE sql STABLE AS $$
    WITH paid AS (
        SELECT a."ProviderID", array_agg(DISTINCT upper(g."ProgramCode")) AS codes, string_agg(DISTINCT g."ProgramCode", '') AS comb,
               min(a."StartDate") AS first, max(a."StopDate") AS last
        FROM "vppAPLedger" a
        JOIN "tblProgram" g ON g."ProgramID" = a."ProgramID"
        LEFT JOIN "tblFamily" f ON f."FamilyID" = a."FamilyID"
        WHERE a."DataSource" = CASE WHEN "criDataSource" = 2 THEN 2 ELSE 1 END AND NOT a."Void"
          AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criProgramID", 0) = 0 OR a."ProgramID" = "criProgramID")
          AND (coalesce("criProgramGroupID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkProgramGroupProgram" x WHERE x."ProgramID" = a."ProgramID" AND x."ProgramGroupID" = "criProgramGroupID"))
          AND ("criVoucherDateFrom" IS NULL OR a."LedgerDate" >= "criVoucherDateFrom") AND ("criVoucherDateTo" IS NULL OR a."LedgerDate" < "criVoucherDateTo" + interval '1 day')
        GROUP BY a."ProviderID")
    SELECT p."ProviderID", p."LicenseNoFCC", p."LicenseNoSchool", p."LicenseNoPreSchool", p."LicenseNoInfant", p."Phone", hc."FIPSCounty",
           CASE WHEN lower(coalesce("criDisplayDirectorName", '')) IN ('true', '1', 'on') THEN coalesce(p."Contact", p."ProviderName") ELSE p."ProviderName" END,
           p."Email", p."CellPhone", hc."FIPSCountyCode", coalesce(p."SubsidyStartDate", paid.first), coalesce(p."SubsidyStopDate", paid.last),
           to_char(coalesce("criVoucherDateFrom", current_date), 'MMYYYY'), paid.comb, mc."FIPSCountyCode",
           'CCTR' = ANY (paid.codes), 'CMIG' = ANY (paid.codes), 'CMAP' = ANY (paid.codes), 'CSPP' = ANY (paid.codes), 'CFCC' = ANY (paid.codes),
           'CAPP' = ANY (paid.codes), 'C1AP' = ANY (paid.codes), 'C2AP' = ANY (paid.codes), 'C3AP' = ANY (paid.codes), coalesce(pt."ProviderTypeExempt", false),
           nl."NativeLanguage", p."ZipCode", p."Address1", p."Address2", p."City", p."State",
           CASE WHEN lower(coalesce("criExcludeMailingAddress", '')) IN ('true', '1', 'on') THEN NULL ELSE p."MailZipCode" END,
           CASE WHEN lower(coalesce("criExcludeMailingAddress", '')) IN ('true', '1', 'on') THEN NULL ELSE p."MailAddress1" END,
           CASE WHEN lower(coalesce("criExcludeMailingAddress", '')) IN ('true', '1', 'on') THEN NULL ELSE p."MailAddress2" END,
           CASE WHEN lower(coalesce("criExcludeMailingAddress", '')) IN ('true', '1', 'on') THEN NULL ELSE p."MailCity" END,
           CASE WHEN lower(coalesce("criExcludeMailingAddress", '')) IN ('true', '1', 'on') THEN NULL ELSE p."MailState" END
    FROM paid
    JOIN "tblProvider" p ON p."ProviderID" = paid."ProviderID"
    LEFT JOIN "tlkpProviderType" pt ON pt."ProviderTypeID" = p."ProviderTypeID"
    LEFT JOIN "tsysFIPSCounty" hc ON hc."FIPSCountyID" = p."FIPSCountyID"
    LEFT JOIN "tsysFIPSCounty" mc ON mc."FIPSCountyID" = p."MailFIPSCountyID"
    LEFT JOIN "tlkpNativeLanguage" nl ON nl."NativeLanguageID" = p."NativeLanguageID"
    WHERE (coalesce("criProviderTypeID", '') = '' OR p."ProviderTypeID"::text = ANY (string_to_array(replace("criProviderTypeID", ' ', ''), ',')))
      AND NOT (lower(coalesce("criExcludeProviders", '')) IN ('true', '1', 'on') AND NOT coalesce(pt."ProviderTypeExempt", false))
    ORDER BY p."ProviderName"
$$;
