-- CARE report procedures as PostgreSQL functions (report jobs J151–J180: family fees, family listings, fiscal
-- transfers, fixed payments, food program, security group rights, hourly rates). Named and parametered as the report
-- controllers call them. An ID criterion of 0 (or none) means every one; DataSource 2 reads the archived ledger, 1 the
-- current one. SqlDbType.BigInt criteria arrive as doubles (FixDataType's CDbl), so those are double precision.

-- Families on cash aid (TANF) with the programs of their children's schedules.
CREATE OR REPLACE FUNCTION "srptFamilyTANF"("criDivisionID" integer DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "FamilyName" text, "ProgramName" text, "ProgramCode" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", p."ProgramName", p."ProgramCode"
    FROM "tblFamily" f
    JOIN "tblChild" c ON c."FamilyID" = f."FamilyID"
    JOIN "tblSchedule" s ON s."ChildID" = c."ChildID"
    JOIN "tblScheduleDetail" sd ON sd."ScheduleID" = s."ScheduleID"
    JOIN "tblProgram" p ON p."ProgramID" = sd."ProgramID"
    WHERE f."OnAid" AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
    ORDER BY 2, 3
$$;

-- Current schedule lines paid at an hourly rate type that carry a full-time rate.
CREATE OR REPLACE FUNCTION "srptHourlyFTRates"("criDivisionID" integer DEFAULT 0)
RETURNS TABLE ("ProviderID" integer, "ProviderName" text, "ChildID" integer, "FamilyID" integer, "ScheduleID" integer,
               "PaymentType" text, "RateType" text, "FullTimeRate" numeric, "ChildFirstName" text, "ChildLastName" text,
               "PrimaryFirstName" text, "PrimaryLastName" text)
LANGUAGE sql STABLE AS $$
    SELECT s."ProviderID", pr."ProviderName", s."ChildID", c."FamilyID", s."ScheduleID", pt."PaymentType", rt."RateType", sd."FullTimeRate",
           c."FirstName", c."LastName", f."PrimaryFirstName", f."PrimaryLastName"
    FROM "tblScheduleDetail" sd
    JOIN "tblSchedule" s ON s."ScheduleID" = sd."ScheduleID"
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" pr ON pr."ProviderID" = s."ProviderID"
    JOIN "tlkpRateType" rt ON rt."RateTypeID" = sd."RateTypeID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = sd."PaymentTypeID"
    WHERE (rt."RateType" ILIKE '%hour%' OR rt."RateTypeCode" = 'H') AND coalesce(sd."FullTimeRate", 0) <> 0
      AND coalesce(s."StopDate", 'infinity') >= current_date
      AND ("criDivisionID" = 0 OR f."DivisionID" = "criDivisionID")
    ORDER BY pr."ProviderName", s."ChildID"
$$;

-- Each group's rights on the objects (FieldName object, Field1..4 view/add/edit/delete), and with ShowUsers its users
-- (FieldName name, Field1 ID, Field2 logon, Field3 division, Field4 division admin, InActive their status). Inactive
-- 1 keeps the active users, 2 the inactive ones.
CREATE OR REPLACE FUNCTION "srptGroupRights"("criGroupID" double precision DEFAULT 0, "criShowUsers" boolean DEFAULT false,
    "criInactive" integer DEFAULT 0)
RETURNS TABLE ("GroupID" integer, "GroupName" text, "TypeID" integer, "FieldName" text, "Field1" text, "Field2" text,
               "Field3" text, "Field4" text, "InActive" text)
LANGUAGE sql STABLE AS $$
    SELECT * FROM (
        SELECT g."GroupID", g."GroupName", o."ObjectTypeID"::int, coalesce(o."ObjectAlias", o."ObjectName"),
               CASE WHEN s."CanView" THEN 'Yes' ELSE 'No' END, CASE WHEN s."CanAdd" THEN 'Yes' ELSE 'No' END,
               CASE WHEN s."CanEdit" THEN 'Yes' ELSE 'No' END, CASE WHEN s."CanDelete" THEN 'Yes' ELSE 'No' END, NULL::text
        FROM "tlkpGroup" g JOIN "tlnkSecurity" s ON s."GroupID" = g."GroupID" JOIN "tlkpObject" o ON o."ObjectID" = s."ObjectID"
        WHERE NOT coalesce("criShowUsers", false)
        UNION ALL
        SELECT g."GroupID", g."GroupName", 0, u."LastName" || ', ' || u."FirstName", u."UserID"::text, u."Logon",
               d."Division", CASE WHEN u."DivisionAdmin" THEN 'Yes' ELSE 'No' END,
               CASE WHEN u."Inactive" THEN 'Inactive' ELSE 'Active' END
        FROM "tlkpGroup" g JOIN "tlkpUser" u ON u."GroupID" = g."GroupID" LEFT JOIN "tlkpDivision" d ON d."DivisionID" = u."DivisionID"
        WHERE coalesce("criShowUsers", false)
          AND (coalesce("criInactive", 0) = 0 OR coalesce(u."Inactive", false) = ("criInactive" = 2))) x
    WHERE coalesce("criGroupID", 0) = 0 OR x."GroupID" = "criGroupID"
    ORDER BY 2, 3, 4
$$;

-- Fixed payments in force in the month; Recurrence 1 is monthly, else once.
CREATE OR REPLACE FUNCTION "srptFixedPaymentSummary"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criProgramGroupID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0)
RETURNS TABLE ("ProviderID" integer, "ProviderName" text, "ProviderAPID" text, "ChildID" integer, "ChildName" text,
               "ProgramName" text, "Amount" numeric, "Recurrence" text)
LANGUAGE sql STABLE AS $$
    SELECT fp."ProviderID", pr."ProviderName", pr."ProviderAPID", fp."ChildID", c."LastName" || ', ' || c."FirstName",
           p."ProgramName", fp."Amount", CASE WHEN fp."Recurrence" = 1 THEN 'Monthly' ELSE 'One time' END
    FROM "tblFixedPayment" fp
    JOIN "tblProvider" pr ON pr."ProviderID" = fp."ProviderID"
    LEFT JOIN "tblChild" c ON c."ChildID" = fp."ChildID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = fp."ProgramID"
    WHERE fp."StartDate" <= coalesce("criStopDate", 'infinity') AND coalesce(fp."StopDate", 'infinity') >= coalesce("criStartDate", '-infinity')
      AND ("criProgramID" = 0 OR fp."ProgramID" = "criProgramID")
      AND ("criProgramGroupID" = 0 OR p."ProgramGroupID" = "criProgramGroupID"
           OR EXISTS (SELECT 1 FROM "tlnkProgramGroupProgram" g WHERE g."ProgramID" = fp."ProgramID" AND g."ProgramGroupID" = "criProgramGroupID"))
    ORDER BY pr."ProviderName", 5
$$;

-- Provider payment lines of the current (1) or archived (2) ledger, with the family fees billed for the same child,
-- program and service month.
CREATE OR REPLACE FUNCTION "rptcVoucherLines"(src integer, div integer)
RETURNS TABLE ("LedgerID" integer, "VoucherID" integer, "ChildID" integer, "FamilyID" integer, "ProviderID" integer,
               "ProgramID" integer, "StartDate" timestamp, "Total" numeric, "ExportDate" timestamp, "TransferDate" timestamp,
               "FamilyFee" numeric)
LANGUAGE sql STABLE AS $$
    SELECT l."LedgerID", l."VoucherID", l."ChildID", l."FamilyID", l."ProviderID", l."ProgramID", l."StartDate", l."Total",
           l."ExportDate", l."TransferDate",
           coalesce((SELECT sum(ar."Total") FROM "tblARLedger" ar WHERE ar."ChildID" = l."ChildID" AND ar."ProgramID" = l."ProgramID"
                     AND NOT coalesce(ar."Void", false) AND date_trunc('month', ar."StartDate") = date_trunc('month', l."StartDate")), 0)
    FROM (SELECT a."LedgerID", a."VoucherID", a."ChildID", a."FamilyID", a."ProviderID", a."ProgramID", a."StartDate", a."Total",
                 a."ExportDate", a."TransferDate", a."Void" FROM "tblAPLedger" a WHERE coalesce(src, 1) <> 2
          UNION ALL
          SELECT a."LedgerID", a."VoucherID", a."ChildID", a."FamilyID", a."ProviderID", a."ProgramID", a."StartDate", a."Total",
                 a."ExportDate", a."TransferDate", a."Void" FROM "tarcAPLedger" a WHERE coalesce(src, 1) = 2) l
    JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
    WHERE NOT coalesce(l."Void", false) AND (coalesce(div, 0) = 0 OR f."DivisionID" = div)
$$;

-- Exported vouchers in the voucher and export date ranges, each line with its transfer (ExportTransferType 1 exported,
-- 2 exported and transferred: the report's bit mask).
CREATE OR REPLACE FUNCTION "srptFiscalVoucherExportAndTransfer"("criDivisionID" integer DEFAULT 0, "criDataSource" integer DEFAULT 1,
    "criVoucherIDFrom" integer DEFAULT 0, "criVoucherIDTo" integer DEFAULT 0, "criProgramID" integer DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("VoucherID" integer, "ExportDate" timestamp, "TransferDate" timestamp, "ExportTransferType" integer,
               "ProgramID" integer, "ProgramName" text, "TransferProgramName" text, "ProviderID" integer, "ProviderName" text,
               "ChildID" integer, "FamilyID" integer, "FirstName" text, "LastName" text, "VoucherAmount" numeric,
               "FamilyFeeAmount" numeric, "VoucherTotal" numeric, "FamilyFeeTotal" numeric, "ServiceMonth" integer,
               "ServiceYear" integer, "ReportMonth" text, "ReportMonthID" integer, "ReportYear" integer, "FiscalYear" integer)
LANGUAGE sql STABLE AS $$
    SELECT v."VoucherID", v."ExportDate", v."TransferDate", CASE WHEN v."TransferDate" IS NULL THEN 1 ELSE 2 END,
           v."ProgramID", p."ProgramName",
           (SELECT p2."ProgramName" FROM "tblProgramTransfer" t JOIN "tblProgram" p2 ON p2."ProgramID" = t."ProgramIDNew"
            WHERE t."ProgramIDOriginal" = v."ProgramID" AND v."TransferDate" IS NOT NULL ORDER BY t."ProgramTransferID" DESC LIMIT 1),
           v."ProviderID", pr."ProviderName", v."ChildID", v."FamilyID", c."FirstName", c."LastName", v."Total", v."FamilyFee",
           sum(v."Total") OVER (PARTITION BY v."VoucherID"), sum(v."FamilyFee") OVER (PARTITION BY v."VoucherID"),
           extract(month FROM v."StartDate")::int, extract(year FROM v."StartDate")::int,
           to_char(v."ExportDate", 'FMMonth'), extract(month FROM v."ExportDate")::int, extract(year FROM v."ExportDate")::int,
           (extract(year FROM v."StartDate") + CASE WHEN extract(month FROM v."StartDate") >= 7 THEN 1 ELSE 0 END)::int
    FROM "rptcVoucherLines"("criDataSource", "criDivisionID") v
    JOIN "tblProvider" pr ON pr."ProviderID" = v."ProviderID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = v."ProgramID"
    LEFT JOIN "tblChild" c ON c."ChildID" = v."ChildID"
    WHERE v."ExportDate" IS NOT NULL
      AND v."ExportDate"::date BETWEEN coalesce("criStartDate", '-infinity')::date AND coalesce("criStopDate", 'infinity')::date
      AND ("criVoucherIDFrom" = 0 OR v."VoucherID" >= "criVoucherIDFrom") AND ("criVoucherIDTo" = 0 OR v."VoucherID" <= "criVoucherIDTo")
      AND ("criProgramID" = 0 OR v."ProgramID" = "criProgramID")
    ORDER BY v."VoucherID", pr."ProviderName", c."LastName"
$$;

-- Transferred voucher amounts summed by export month and transfer month, from one program to another
-- (tblProgramTransfer: the original program to the new one).
CREATE OR REPLACE FUNCTION "srptFiscalTransferByExportMonthSummary"("criDivisionID" integer DEFAULT 0, "criDataSource" integer DEFAULT 1,
    "criVoucherIDFrom" integer DEFAULT 0, "criVoucherIDTo" integer DEFAULT 0, "criTransferDateFrom" timestamp DEFAULT NULL,
    "criTransferDateTo" timestamp DEFAULT NULL, "criProgramIDFrom" integer DEFAULT 0, "criProgramIDTo" integer DEFAULT 0)
RETURNS TABLE ("ProgramNameFrom" text, "ProgramNameTo" text, "ExportMonth" text, "TransferMonthName" text, "TransferYear" integer,
               "FiscalYear" integer, "VoucherAmount" numeric, "ParentFee" numeric, "TransferTotal" numeric)
LANGUAGE sql STABLE AS $$
    SELECT pf."ProgramName", pt."ProgramName", to_char(v."ExportDate", 'FMMonth YYYY'), to_char(v."TransferDate", 'FMMonth'),
           extract(year FROM v."TransferDate")::int,
           (extract(year FROM v."StartDate") + CASE WHEN extract(month FROM v."StartDate") >= 7 THEN 1 ELSE 0 END)::int,
           sum(v."Total"), sum(v."FamilyFee"), sum(v."Total" - v."FamilyFee")
    FROM "rptcVoucherLines"("criDataSource", "criDivisionID") v
    JOIN "tblProgramTransfer" t ON t."ProgramIDOriginal" = v."ProgramID"
    JOIN "tblProgram" pf ON pf."ProgramID" = t."ProgramIDOriginal"
    JOIN "tblProgram" pt ON pt."ProgramID" = t."ProgramIDNew"
    WHERE v."TransferDate" IS NOT NULL
      AND v."TransferDate"::date BETWEEN coalesce("criTransferDateFrom", '-infinity')::date AND coalesce("criTransferDateTo", 'infinity')::date
      AND ("criVoucherIDFrom" = 0 OR v."VoucherID" >= "criVoucherIDFrom") AND ("criVoucherIDTo" = 0 OR v."VoucherID" <= "criVoucherIDTo")
      AND ("criProgramIDFrom" = 0 OR t."ProgramIDOriginal" = "criProgramIDFrom") AND ("criProgramIDTo" = 0 OR t."ProgramIDNew" = "criProgramIDTo")
    GROUP BY 1, 2, 3, 4, 5, 6, date_trunc('month', v."ExportDate"), date_trunc('month', v."TransferDate")
    ORDER BY 6, date_trunc('month', v."ExportDate"), date_trunc('month', v."TransferDate")
$$;

-- The children scheduled in the provider's classrooms during the week, for the snack sign-in sheet. The semester is
-- Fall from July, else Spring. AgencyOwnedCenter 1 keeps agency-owned centers only.
CREATE OR REPLACE FUNCTION "srptInitialSheet"("criDivisionID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0,
    "criClassroomID" integer DEFAULT 0, "criAgencyOwnedCenter" integer DEFAULT 1, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criSortChild" integer DEFAULT 0)
RETURNS TABLE ("ProviderName" text, "ClassroomID" integer, "ClassName" text, "ChildName" text, "ParentName" text,
               "Semester" text, "SemesterYear" integer, "BusinessWeekStart" timestamp, "BusinessWeekStop" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT pr."ProviderName", s."ClassroomID", cl."ClassName", c."LastName" || ', ' || c."FirstName",
           f."PrimaryFirstName" || ' ' || f."PrimaryLastName",
           CASE WHEN extract(month FROM "criStartDate") >= 7 THEN 'Fall' ELSE 'Spring' END, extract(year FROM "criStartDate")::int,
           "criStartDate", "criStopDate"
    FROM "tblSchedule" s
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" pr ON pr."ProviderID" = s."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = s."ClassroomID"
    WHERE s."StartDate" <= "criStopDate" AND coalesce(s."StopDate", 'infinity') >= "criStartDate"
      AND ("criDivisionID" = 0 OR f."DivisionID" = "criDivisionID") AND ("criProviderID" = 0 OR s."ProviderID" = "criProviderID")
      AND ("criClassroomID" = 0 OR s."ClassroomID" = "criClassroomID") AND ("criAgencyOwnedCenter" <> 1 OR pr."AgencyOwnedCenter")
    ORDER BY 1, 3, 4
$$;
