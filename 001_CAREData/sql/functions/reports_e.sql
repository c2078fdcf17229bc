-- CARE report procedures as PostgreSQL functions (report jobs J213–J243: voided payments, waived fees, rate books,
-- regional market rates, school districts, security objects, restricted rights, SMS log, waived delinquent fees).
-- Named and parametered as the report controllers call them. An ID criterion of 0 (or none) means every one;
-- IDs are double precision since controllers send them as Int, BigInt (a double) or Decimal.

-- J237: the voided provider payments of a division whose ledger date falls in the dates.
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

-- J242: the children of families whose fee is waived on the fee history in force in the dates, with their schedules.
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
    ORDER BY f."PrimaryLastName", f."PrimaryFirstName", c."LastName", c."FirstName", s."StartDate"
$$;

-- J219: the rates of the rate books (one, or all) in force in the dates.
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
    ORDER BY b."RateBookName", dd."RateBookDetailDescription", r."EffectiveDate", r."StartAge"
$$;

-- J221: the regional market rates of a description in force on the date (the latest effective date not after it).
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

-- J226: the schools of a school district (0 = every district).
CREATE OR REPLACE FUNCTION "srptSchoolDistrict_CARENet"("criSchoolDistrictID" double precision DEFAULT 0)
RETURNS TABLE ("SchoolName" text, "SchoolDistrictID" integer, "SchoolDistrict" text)
LANGUAGE sql STABLE AS $$
    SELECT s."SchoolName", d."SchoolDistrictID", d."SchoolDistrict"
    FROM "tlkpSchoolDistrict" d LEFT JOIN "tblSchool" s ON s."SchoolDistrictID" = d."SchoolDistrictID"
    WHERE coalesce("criSchoolDistrictID", 0) = 0 OR d."SchoolDistrictID" = "criSchoolDistrictID"
    ORDER BY d."SchoolDistrict", s."SchoolName"
$$;

-- J227: each group's rights on one security object beside its rights on another.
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

-- J223: the users' rights restricted to single families (SearchID 1) and providers (2); 0 = both.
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

-- J229: the text messages sent in the dates (by a user, of a status), with the count each user sent.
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

-- J218: the schedules of a division whose child reaches the top age of its rate book rate within the days' notice.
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

-- J214: the delinquent fees waived (or not) for provider payments in the dates.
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
    ORDER BY p."ProviderName", c."LastName", c."FirstName", w."StartDate"
$$;

-- J236: a provider's Trustline letter lines, shared by the three Trustline reports. ProviderInactive 1 keeps the denied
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

-- J236: Trustline packets past due by the days on the date and not returned (format 1, receipt), or returned by it (2, reply).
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

-- J236: Trustline applications reopened (format 1) or returned for correction (2) in the dates.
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

-- J236: Trustline results dated in the dates (of one result, or all).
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

-- J238: the provider payments of a division exported in the dates, a line a child and month.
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

-- J243: each child of a division (and program) scheduled in the month, with the payments projected from the schedule's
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
