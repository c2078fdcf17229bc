-- CARE report procedures as PostgreSQL functions (family fees, family listings, fiscal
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
    ORDER BY 2, 1, 3, 4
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
    ORDER BY date_trunc('month', v."ExportDate"), v."ProgramID", 4, v."VoucherID", pr."ProviderName", c."LastName"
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

-- The NOA templates of the setup screen's list.
CREATE OR REPLACE FUNCTION "sfrmSetupNOATemplate_lstNOATemplate"()
RETURNS TABLE ("NOATemplateID" integer, "NOACategory" text, "TemplateType" text, "NOAText" text, "Spanish" text)
LANGUAGE sql STABLE AS $$
    SELECT t."NOATemplateID"::int, c."NOACategory", t."TemplateType", t."NOAText", CASE WHEN t."Spanish" THEN 'Yes' ELSE 'No' END
    FROM "tlkpNOATemplate" t LEFT JOIN "tlkpNOACategory" c ON c."NOACategoryID" = t."NOACategoryID"
    ORDER BY c."NOACategory", t."TemplateType", t."NOATemplateID"
$$;

-- Family fee lines (the A/R ledger's billed fees, voids left out) whose service starts in the range.
CREATE OR REPLACE FUNCTION "srptFamilyFeeSummary"("criDivisionID" integer DEFAULT 0, "criFamilyID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criInvoiceDate" timestamp DEFAULT NULL, "criProviderID" integer DEFAULT NULL)
RETURNS TABLE ("SpecialistName" text, "FamilyID" integer, "FamilyName" text, "ChildID" integer, "ChildName" text,
               "ProviderName" text, "ProgramCode" text, "StartDate" timestamp, "StopDate" timestamp, "PaymentType" text,
               "RateType" text, "Rate" numeric, "Units" numeric, "Total" numeric)
LANGUAGE sql STABLE AS $$
    SELECT (SELECT sp."FirstName" || ' ' || sp."LastName" FROM "tlnkFamilySpecialist" fs JOIN "tlkpSpecialist" sp ON sp."SpecialistID" = fs."SpecialistID"
            WHERE fs."FamilyID" = f."FamilyID" ORDER BY fs."PrimarySpecialist" DESC LIMIT 1),
           f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", l."ChildID", c."LastName" || ', ' || c."FirstName",
           pr."ProviderName", p."ProgramCode", l."StartDate", l."StopDate", pt."PaymentType", rt."RateType", l."Rate", l."Units", l."Total"
    FROM "tblARLedger" l
    JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
    LEFT JOIN "tblChild" c ON c."ChildID" = l."ChildID"
    LEFT JOIN "tblProvider" pr ON pr."ProviderID" = l."ProviderID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = l."ProgramID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = l."PaymentTypeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = l."RateTypeID"
    WHERE NOT coalesce(l."Void", false) AND l."PaymentMethodID" IS NULL
      AND l."StartDate" <= coalesce("criStopDate", 'infinity') AND coalesce(l."StopDate", l."StartDate") >= coalesce("criStartDate", '-infinity')
      AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criFamilyID", 0) = 0 OR l."FamilyID" = "criFamilyID")
      AND (coalesce("criChildID", 0) = 0 OR l."ChildID" = "criChildID") AND (coalesce("criProgramID", 0) = 0 OR l."ProgramID" = "criProgramID")
      AND (coalesce("criProviderID", 0) = 0 OR l."ProviderID" = "criProviderID") AND ("criUserID" IS NULL OR l."UserID" = "criUserID")
      AND ("criInvoiceDate" IS NULL OR l."InvoiceDate"::date = "criInvoiceDate"::date)
      AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = "criSpecialistID"))
    ORDER BY 3, 1, 5, l."StartDate"
$$;

-- Family fee invoice lines by the child's classroom (the schedule the line bills), under the criteria. Void 1 keeps
-- the voided lines only, else they are left out; PreviouslyBilled 1 keeps lines invoiced after their service month,
-- 0 those invoiced in it, 2 (or none) all. A line whose child, program and service month was also billed on another
-- invoice is marked "*" (its duplicates are srptFamilyFeesByClassroom_Duplicates).
CREATE OR REPLACE FUNCTION "rptcFamilyFeeLines"(div integer, fam integer, s timestamp, e timestamp, kid integer, pg integer,
    prog integer, spec integer, prov integer, cls integer, inv1 integer, inv2 integer, b1 integer, b2 integer, tt integer,
    void integer, is1 timestamp, is2 timestamp, prev integer)
RETURNS TABLE ("LedgerID" integer, "InvoiceID" integer, "InvoiceDate" timestamp, "FamilyID" integer, "ParentName" text,
               "ChildID" integer, "ChildName" text, "ProgramCode" text, "ProgramName" text, "ProviderName" text, "ClassName" text,
               "TransactionType" text, "RateType" text, "TransactionRate" numeric, "TotalUnits" numeric, "Total" numeric,
               "DuplicateMarker" text)
LANGUAGE sql STABLE AS $$
    SELECT l."LedgerID", l."InvoiceID", l."InvoiceDate", l."FamilyID", f."PrimaryFirstName" || ' ' || f."PrimaryLastName",
           l."ChildID", c."LastName" || ', ' || c."FirstName", p."ProgramCode", p."ProgramName", pr."ProviderName", cl."ClassName",
           t."TransactionType", rt."RateType", l."Rate", l."Units", l."Total",
           CASE WHEN EXISTS (SELECT 1 FROM "tblARLedger" d WHERE d."ChildID" = l."ChildID" AND d."ProgramID" = l."ProgramID"
                             AND d."InvoiceID" <> l."InvoiceID" AND NOT coalesce(d."Void", false) AND d."PaymentMethodID" IS NULL
                             AND date_trunc('month', d."StartDate") = date_trunc('month', l."StartDate")) THEN '*' ELSE '' END
    FROM "tblARLedger" l
    JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
    LEFT JOIN "tblChild" c ON c."ChildID" = l."ChildID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = l."ProgramID"
    LEFT JOIN "tblProvider" pr ON pr."ProviderID" = l."ProviderID"
    LEFT JOIN "tblSchedule" sc ON sc."ScheduleID" = l."ScheduleID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = coalesce(sc."ClassroomID",
        (SELECT s2."ClassroomID" FROM "tblSchedule" s2 WHERE s2."ChildID" = l."ChildID" AND s2."ProviderID" = l."ProviderID"
         AND s2."StartDate" <= l."StartDate" ORDER BY s2."StartDate" DESC LIMIT 1))
    LEFT JOIN "tlkpTransactionType" t ON t."TransactionTypeID" = l."TransactionTypeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = l."RateTypeID"
    WHERE l."PaymentMethodID" IS NULL AND coalesce(l."Void", false) = (coalesce(void, 0) = 1)
      AND l."StartDate" <= coalesce(e, 'infinity') AND coalesce(l."StopDate", l."StartDate") >= coalesce(s, '-infinity')
      AND coalesce(l."InvoiceDate", l."LedgerDate")::date BETWEEN coalesce(is1, '-infinity')::date AND coalesce(is2, 'infinity')::date
      AND (coalesce(div, 0) = 0 OR f."DivisionID" = div) AND (coalesce(fam, 0) = 0 OR l."FamilyID" = fam)
      AND (coalesce(kid, 0) = 0 OR l."ChildID" = kid) AND (coalesce(prog, 0) = 0 OR l."ProgramID" = prog)
      AND (coalesce(pg, 0) = 0 OR p."ProgramGroupID" = pg) AND (coalesce(prov, 0) = 0 OR l."ProviderID" = prov)
      AND (coalesce(cls, 0) = 0 OR cl."ClassroomID" = cls) AND (coalesce(tt, 0) = 0 OR l."TransactionTypeID" = tt)
      AND (coalesce(inv1, 0) = 0 OR l."InvoiceID" >= inv1) AND (coalesce(inv2, 0) = 0 OR l."InvoiceID" <= inv2)
      AND (coalesce(b1, 0) = 0 OR l."BatchID" >= b1) AND (coalesce(b2, 0) = 0 OR l."BatchID" <= b2)
      AND (coalesce(prev, 2) NOT IN (0, 1) OR (date_trunc('month', l."InvoiceDate") > date_trunc('month', l."StartDate")) = (prev = 1))
      AND (coalesce(spec, 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = spec))
$$;

CREATE OR REPLACE FUNCTION "srptFamilyFeesByClassroom"("criDivisionID" integer DEFAULT 0, "criFamilyID" integer DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criChildID" integer DEFAULT 0,
    "criProgramGroupID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0, "criSpecialistID" integer DEFAULT 0,
    "criDataSource" integer DEFAULT 1, "criProviderID" integer DEFAULT 0, "criClassroomID" integer DEFAULT 0,
    "criInvoiceIDStart" integer DEFAULT 0, "criInvoiceIDStop" integer DEFAULT 0, "criBatchIDStart" integer DEFAULT 0,
    "criBatchIDStop" integer DEFAULT 0, "criTransactionTypeID" integer DEFAULT 0, "criVoid" integer DEFAULT 0,
    "criInvoiceStartDate" timestamp DEFAULT NULL, "criInvoiceStopDate" timestamp DEFAULT NULL, "criPreviouslyBilled" integer DEFAULT 2)
RETURNS TABLE ("ProviderName" text, "ClassName" text, "ProgramName" text, "InvoiceID" integer, "InvoiceDate" timestamp,
               "FamilyID" integer, "ParentName" text, "ChildID" integer, "ChildName" text, "TransactionType" text,
               "TransactionRate" numeric, "TotalUnits" numeric, "Total" numeric, "DuplicateMarker" text)
LANGUAGE sql STABLE AS $$
    SELECT x."ProviderName", x."ClassName", x."ProgramName", x."InvoiceID", x."InvoiceDate", x."FamilyID", x."ParentName", x."ChildID",
           x."ChildName", x."TransactionType", x."TransactionRate", x."TotalUnits", x."Total", x."DuplicateMarker"
    FROM "rptcFamilyFeeLines"("criDivisionID", "criFamilyID", "criStartDate", "criStopDate", "criChildID", "criProgramGroupID",
        "criProgramID", "criSpecialistID", "criProviderID", "criClassroomID", "criInvoiceIDStart", "criInvoiceIDStop", "criBatchIDStart",
        "criBatchIDStop", "criTransactionTypeID", "criVoid", "criInvoiceStartDate", "criInvoiceStopDate", "criPreviouslyBilled") x
    ORDER BY 3, 1, 2, 9, x."InvoiceID"
$$;

-- The marked lines of srptFamilyFeesByClassroom: every line billed for the same child, program and month, with the
-- report's total (UnadjustedReportTotal) and each repeat after the first taken back out (AdjustmentTotal, summed by
-- the report into its adjusted total).
CREATE OR REPLACE FUNCTION "srptFamilyFeesByClassroom_Duplicates"("criDivisionID" integer DEFAULT 0, "criFamilyID" integer DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criChildID" integer DEFAULT 0,
    "criProgramGroupID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0, "criSpecialistID" integer DEFAULT 0,
    "criDataSource" integer DEFAULT 1, "criProviderID" integer DEFAULT 0, "criClassroomID" integer DEFAULT 0,
    "criInvoiceIDStart" integer DEFAULT 0, "criInvoiceIDStop" integer DEFAULT 0, "criBatchIDStart" integer DEFAULT 0,
    "criBatchIDStop" integer DEFAULT 0, "criTransactionTypeID" integer DEFAULT 0, "criVoid" integer DEFAULT 0,
    "criInvoiceStartDate" timestamp DEFAULT NULL, "criInvoiceStopDate" timestamp DEFAULT NULL, "criPreviouslyBilled" integer DEFAULT 2)
RETURNS TABLE ("ProviderName" text, "ClassName" text, "ProgramCode" text, "InvoiceID" integer, "InvoiceDate" timestamp,
               "FamilyID" integer, "ParentName" text, "ChildID" integer, "ChildName" text, "TransactionType" text, "RateType" text,
               "TransactionRate" numeric, "TotalUnits" numeric, "Total" numeric, "UnadjustedReportTotal" numeric, "AdjustmentTotal" numeric)
LANGUAGE sql STABLE AS $$
    WITH x AS (SELECT * FROM "rptcFamilyFeeLines"("criDivisionID", "criFamilyID", "criStartDate", "criStopDate", "criChildID", "criProgramGroupID",
        "criProgramID", "criSpecialistID", "criProviderID", "criClassroomID", "criInvoiceIDStart", "criInvoiceIDStop", "criBatchIDStart",
        "criBatchIDStop", "criTransactionTypeID", "criVoid", "criInvoiceStartDate", "criInvoiceStopDate", "criPreviouslyBilled")),
    d AS (SELECT x.*, row_number() OVER (PARTITION BY x."ChildID", x."ProgramCode", date_trunc('month', l."StartDate") ORDER BY x."InvoiceID") n
          FROM x JOIN "tblARLedger" l ON l."LedgerID" = x."LedgerID" WHERE x."DuplicateMarker" = '*')
    SELECT d."ProviderName", d."ClassName", d."ProgramCode", d."InvoiceID", d."InvoiceDate", d."FamilyID", d."ParentName", d."ChildID",
           d."ChildName", d."TransactionType", d."RateType", d."TransactionRate", d."TotalUnits", d."Total",
           (SELECT sum(x."Total") FROM x), CASE WHEN d.n > 1 THEN -d."Total" ELSE 0 END
    FROM d ORDER BY d."ParentName", d."ChildName", d."InvoiceID"
$$;

-- The hourly child count layouts (the option HourlyChildCountFormat picks one): for each weekday of the dates
-- (DayDate: its name and date), each child scheduled that day (its schedule's days, tlnkScheduleDetailDay; TypeID 0,
-- which the layouts read as children) in a classroom (agency-owned centers with ChildCareCenter 1), with a 1 in each
-- half hour from 6:30 to 22:00 that its schedule covers and no value in the others (the layouts' subtotals count the
-- values), the classroom's count of children that day, its maximum enrollment (0 where none was saved), its primary
-- teacher, and (HasService) whether any child of the classroom is there in that half hour; SortBy 1 orders the
-- children by start time. Rows come in the order of the layouts' groups (date, provider name where the layout groups
-- on it (provname), class name, provider, classroom). db.sh drops the functions first.
DROP TYPE IF EXISTS "rptcHourlyChildCountRow" CASCADE;
CREATE TYPE "rptcHourlyChildCountRow" AS ("TypeID" integer, "ProviderID" integer, "ProviderName" text, "ClassroomID" integer, "ClassName" text,
    "MaximumEnrollment" integer, "CalendarDate" timestamp, "DayDate" text, "SortBy" text, "ChildCount" bigint, "FooterFlag" integer,
    "TeacherName" text, "ChildTeacherName" text,
    "_630" integer, "_700" integer, "_730" integer, "_800" integer, "_830" integer, "_900" integer, "_930" integer, "_1000" integer, "_1030" integer, "_1100" integer, "_1130" integer, "_1200" integer, "_1230" integer, "_1300" integer, "_1330" integer, "_1400" integer, "_1430" integer, "_1500" integer, "_1530" integer, "_1600" integer, "_1630" integer, "_1700" integer, "_1730" integer, "_1800" integer, "_1830" integer, "_1900" integer, "_1930" integer, "_2000" integer, "_2030" integer, "_2100" integer, "_2130" integer, "_2200" integer,
    "HasService_630" integer, "HasService_700" integer, "HasService_730" integer, "HasService_800" integer, "HasService_830" integer, "HasService_900" integer, "HasService_930" integer, "HasService_1000" integer, "HasService_1030" integer, "HasService_1100" integer, "HasService_1130" integer, "HasService_1200" integer, "HasService_1230" integer, "HasService_1300" integer, "HasService_1330" integer, "HasService_1400" integer, "HasService_1430" integer, "HasService_1500" integer, "HasService_1530" integer, "HasService_1600" integer, "HasService_1630" integer, "HasService_1700" integer, "HasService_1730" integer, "HasService_1800" integer);
CREATE OR REPLACE FUNCTION "rptcHourlyChildCount"(div integer, prov integer, cls integer, center integer, ds timestamp, de timestamp, sortby integer,
    provname boolean DEFAULT true)
RETURNS SETOF "rptcHourlyChildCountRow" LANGUAGE sql STABLE AS $$
    WITH k AS (
        SELECT s."ProviderID", pr."ProviderName", s."ClassroomID", cl."ClassName", coalesce(cl."MaximumEnrollment", 0) "MaximumEnrollment", g::timestamp d,
               c."LastName" || ', ' || c."FirstName" "Child", min(sd."StartTime"::time) t1, max(sd."StopTime"::time) t2
        FROM "tblSchedule" s
        JOIN "tblScheduleDetail" sd ON sd."ScheduleID" = s."ScheduleID"
        JOIN "tblChild" c ON c."ChildID" = s."ChildID"
        JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        JOIN "tblProvider" pr ON pr."ProviderID" = s."ProviderID"
        JOIN "tblClassroom" cl ON cl."ClassroomID" = s."ClassroomID"
        CROSS JOIN generate_series(greatest(ds, s."StartDate")::date, least(de, coalesce(s."StopDate", de))::date, interval '1 day') g
        WHERE extract(isodow FROM g) < 6 AND sd."StartTime" IS NOT NULL AND sd."StopTime" IS NOT NULL
          AND EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = sd."ScheduleDetailID" AND dd."DayID" = extract(dow FROM g) + 1)
          AND (coalesce(div, 0) = 0 OR f."DivisionID" = div) AND (coalesce(prov, 0) = 0 OR s."ProviderID" = prov)
          AND (coalesce(cls, 0) = 0 OR s."ClassroomID" = cls) AND (center <> 1 OR pr."AgencyOwnedCenter")
        GROUP BY 1, 2, 3, 4, 5, 6, 7),
    h AS (SELECT (x / 100) * interval '1 hour' + (x % 100) * interval '1 minute' t, '_' || x n
          FROM unnest(ARRAY[630, 700, 730, 800, 830, 900, 930, 1000, 1030, 1100, 1130, 1200, 1230, 1300, 1330, 1400, 1430, 1500, 1530, 1600, 1630, 1700, 1730, 1800, 1830, 1900, 1930, 2000, 2030, 2100, 2130, 2200]) x)
    SELECT (jsonb_populate_record(NULL::"rptcHourlyChildCountRow", jsonb_build_object('TypeID', 0, 'ProviderID', k."ProviderID",
               'ProviderName', k."ProviderName", 'ClassroomID', k."ClassroomID", 'ClassName', k."ClassName", 'MaximumEnrollment', k."MaximumEnrollment",
               'CalendarDate', k.d, 'DayDate', to_char(k.d, 'FMDay MM/DD/YYYY'), 'SortBy', k."Child", 'ChildCount', count(*) OVER (PARTITION BY k."ClassroomID", k.d),
               'FooterFlag', 0, 'TeacherName', te.n, 'ChildTeacherName', k."Child")
           || (SELECT jsonb_object_agg(h.n, CASE WHEN k.t1 <= h.t::time AND k.t2 > h.t::time THEN 1 END)
                      || jsonb_object_agg('HasService' || h.n, EXISTS (SELECT 1 FROM k k2 WHERE k2."ClassroomID" = k."ClassroomID" AND k2.d = k.d
                                                                     AND k2.t1 <= h.t::time AND k2.t2 > h.t::time)::int) FROM h))).*
    FROM k
    LEFT JOIN LATERAL (SELECT t."FirstName" || ' ' || t."LastName" n FROM "tblClassroomTeacher" t WHERE t."ClassroomID" = k."ClassroomID"
                       AND coalesce(t."StartDate", '-infinity') <= k.d AND coalesce(t."StopDate", 'infinity') >= k.d
                       ORDER BY t."PrimaryTeacher" DESC LIMIT 1) te ON true
    ORDER BY k.d, CASE WHEN provname THEN k."ProviderName" END, k."ClassName", k."ProviderName", k."ProviderID", k."ClassroomID",
             CASE WHEN sortby = 1 THEN k.t1::text ELSE k."Child" END, k."Child"
$$;
DO $$
DECLARE n text;
BEGIN
    FOREACH n IN ARRAY ARRAY['srptHourlyChildCount_Default', 'srptHourlyChildCount_Beanstalk', 'srptHourlyChildCount_ElmeVik', 'srptHourlyChildCount_SelvaVex'] LOOP
        -- The standard layout once returned its own table: made again with the shared row.
        EXECUTE format('DROP FUNCTION IF EXISTS %I(integer, integer, integer, integer, timestamp, timestamp, integer)', n);
        EXECUTE format('CREATE OR REPLACE FUNCTION %I("criDivisionID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0, "criClassroomID" integer DEFAULT 0,
            "criChildCareCenter" integer DEFAULT 1, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criSortBy" integer DEFAULT 0)
            RETURNS SETOF "rptcHourlyChildCountRow" LANGUAGE sql STABLE AS $f$ SELECT * FROM "rptcHourlyChildCount"("criDivisionID", "criProviderID",
            "criClassroomID", "criChildCareCenter", "criStartDate", "criStopDate", "criSortBy", %L) $f$', n, n <> 'srptHourlyChildCount_Default');
    END LOOP;
END
$$;
-- The SelvaVex summary: the children of each classroom and day in each half hour, by date and provider (its groups).
CREATE OR REPLACE FUNCTION "srptHourlyChildCount_SelvaVex_Summary"("criDivisionID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0,
    "criClassroomID" integer DEFAULT 0, "criChildCareCenter" integer DEFAULT 1, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criSortBy" integer DEFAULT 0)
RETURNS SETOF "rptcHourlyChildCountRow" LANGUAGE sql STABLE AS $$
    SELECT (jsonb_populate_record(NULL::"rptcHourlyChildCountRow", (array_agg(to_jsonb(r)))[1] || (SELECT jsonb_object_agg(key, v) FROM (
               SELECT key, coalesce(sum(value::int), 0) v FROM unnest(array_agg(to_jsonb(r))) j, jsonb_each_text(j) WHERE key ~ '^_[0-9]+$' GROUP BY key) z))).*
    FROM "rptcHourlyChildCount"("criDivisionID", "criProviderID", "criClassroomID", "criChildCareCenter", "criStartDate", "criStopDate", "criSortBy") r
    GROUP BY r."ProviderName", r."ClassName", r."ClassroomID", r."CalendarDate"
    ORDER BY r."CalendarDate", r."ProviderName", min(r."ProviderID"), r."ClassName"
$$;

-- The footers of the family letters: the location, telephone, address (and website) of agencies 1, 2, 5 and 6.
CREATE OR REPLACE FUNCTION "rptcAgencyFooters"()
RETURNS TABLE ("FooterAgency1_Location" text, "FooterAgency1_Telephone" text, "FooterAgency1_Address" text, "FooterAgency1_Website" text,
               "FooterAgency2_Location" text, "FooterAgency2_Telephone" text, "FooterAgency2_Address" text,
               "FooterAgency5_Location" text, "FooterAgency5_Telephone" text, "FooterAgency5_Address" text,
               "FooterAgency6_Location" text, "FooterAgency6_Telephone" text, "FooterAgency6_Address" text)
LANGUAGE sql STABLE AS $$
    SELECT a1."Location", a1."Phone", a1."Address1" || ', ' || a1."City" || ', ' || a1."State" || ' ' || a1."ZipCode", a1."Website",
           a2."Location", a2."Phone", a2."Address1" || ', ' || a2."City" || ', ' || a2."State" || ' ' || a2."ZipCode",
           a5."Location", a5."Phone", a5."Address1" || ', ' || a5."City" || ', ' || a5."State" || ' ' || a5."ZipCode",
           a6."Location", a6."Phone", a6."Address1" || ', ' || a6."City" || ', ' || a6."State" || ' ' || a6."ZipCode"
    FROM (SELECT 1) x
    LEFT JOIN "tblAgency" a1 ON a1."AgencyID" = 1 LEFT JOIN "tblAgency" a2 ON a2."AgencyID" = 2
    LEFT JOIN "tblAgency" a5 ON a5."AgencyID" = 5 LEFT JOIN "tblAgency" a6 ON a6."AgencyID" = 6
$$;

-- Each family's fees paid in the range (its receipts, entered or posted) for its tax certificate, with the agency's name and
-- address. FamilyTermShow 1 keeps families terminated in [TermFrom, TermTo], 2 those not terminated, 0 all.
CREATE OR REPLACE FUNCTION "srptFamilyFeeTaxCertificateReport"("criFamilyID" integer DEFAULT 0, "criDivisionID" integer DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criFamilyTermShow" integer DEFAULT 0,
    "criFamilyTermFrom" timestamp DEFAULT NULL, "criFamilyTermTo" timestamp DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "FamilyName" text, "SecondaryFamilyName" text, "FamilyAddress" text, "FamilyCity" text,
               "FamilyState" text, "FamilyZip" text, "PrimarySSN" text, "SecondarySSN" text, "StartYear" integer, "Total" numeric,
               "AgencyName" text, "TaxID" text, "Image" bytea,
               "FooterAgency1_Location" text, "FooterAgency1_Telephone" text, "FooterAgency1_Address" text, "FooterAgency1_Website" text,
               "FooterAgency2_Location" text, "FooterAgency2_Telephone" text, "FooterAgency2_Address" text,
               "FooterAgency5_Location" text, "FooterAgency5_Telephone" text, "FooterAgency5_Address" text,
               "FooterAgency6_Location" text, "FooterAgency6_Telephone" text, "FooterAgency6_Address" text)
LANGUAGE sql STABLE AS $$
    WITH paid AS (SELECT r."FamilyID", r."AppliedAmount" amount
                  FROM "srptFamilyFeePaymentReceipt"("criFamilyID", 0, "criDivisionID", "criStartDate"::date, "criStopDate"::date, NULL, 0) r)
    SELECT f."FamilyID", f."PrimaryFirstName" || ' ' || f."PrimaryLastName",
           nullif(trim(coalesce(f."SecondaryFirstName", '') || ' ' || coalesce(f."SecondaryLastName", '')), ''),
           trim(f."Address1" || ' ' || coalesce(f."Address2", '')), f."City", f."State", f."ZipCode", f."PrimarySSN", f."SecondarySSN",
           extract(year FROM "criStartDate")::int, (SELECT sum(r.amount) FROM paid r WHERE r."FamilyID" = f."FamilyID") t,
           a."AgencyName", a."FederalIDNumber", NULL::bytea,
           af.*
    FROM "tblFamily" f
    LEFT JOIN "tblAgency" a ON a."AgencyID" = (SELECT min("AgencyID") FROM "tblAgency")
    CROSS JOIN "rptcAgencyFooters"() af
    WHERE (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID") AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criFamilyTermShow", 0) <> 1 OR (f."TermDate" IS NOT NULL AND f."TermDate"::date BETWEEN coalesce("criFamilyTermFrom", '-infinity')::date
                                                     AND coalesce("criFamilyTermTo", 'infinity')::date))
      AND (coalesce("criFamilyTermShow", 0) <> 2 OR f."TermDate" IS NULL)
      AND EXISTS (SELECT 1 FROM paid r WHERE r."FamilyID" = f."FamilyID")
    ORDER BY f."PrimaryLastName", f."PrimaryFirstName"
$$;

-- A queued payment plan: one row per invoice named in its InvoiceIDs list (the invoice's date, service dates and
-- open fee amount), with the plan's family, total and text, and the agency footers.
CREATE OR REPLACE FUNCTION "srptFamilyPaymentPlanQueue"("criPaymentPlanQueueID" integer DEFAULT 0)
RETURNS TABLE ("FamilyID" integer, "FamilyName" text, "CreationDate" timestamp, "TotalAmount" numeric, "NOAText" text,
               "InvoiceDate" timestamp, "ServiceDates" text, "Amount" numeric, "Image" bytea,
               "FooterAgency1_Location" text, "FooterAgency1_Telephone" text, "FooterAgency1_Address" text, "FooterAgency1_Website" text,
               "FooterAgency2_Location" text, "FooterAgency2_Telephone" text, "FooterAgency2_Address" text,
               "FooterAgency5_Location" text, "FooterAgency5_Telephone" text, "FooterAgency5_Address" text,
               "FooterAgency6_Location" text, "FooterAgency6_Telephone" text, "FooterAgency6_Address" text)
LANGUAGE sql STABLE AS $$
    SELECT q."FamilyID", f."PrimaryFirstName" || ' ' || f."PrimaryLastName", q."CreationDate", q."TotalAmount", q."Description",
           i."InvoiceDate", to_char(i.s, 'MM/DD/YYYY') || ' - ' || to_char(i.e, 'MM/DD/YYYY'), i.amt, NULL::bytea,
           af.*
    FROM "tblFamilyPaymentPlanQueue" q
    JOIN "tblFamily" f ON f."FamilyID" = q."FamilyID"
    LEFT JOIN LATERAL (SELECT min(l."InvoiceDate") "InvoiceDate", min(l."StartDate") s, max(l."StopDate") e, sum(l."Total") amt
                       FROM "tblARLedger" l
                       WHERE l."InvoiceID"::text = ANY (string_to_array(replace(coalesce(q."InvoiceIDs", ''), ' ', ''), ','))
                         AND NOT coalesce(l."Void", false)
                       GROUP BY l."InvoiceID") i ON true
    CROSS JOIN "rptcAgencyFooters"() af
    WHERE q."PaymentPlanQueueID" = "criPaymentPlanQueueID"
    ORDER BY i."InvoiceDate"
$$;

-- Family fee listing: each income/fee record whose effective date is in the range, with the family's size, income and
-- the full- and part-time fees of the fee schedule (tsysFamilyFee) in force then for them, and each of the family's
-- children's schedule lines in force on that date (program, hours, days, provider, classroom). BilledStatus true keeps
-- the families billed a fee in the range; FamilyStatusID true those not terminated; ExcludeLOA leaves children on
-- leave out; waived fees are left out unless IncludeWaivedFee. FamilyCount is the number of families listed.
CREATE OR REPLACE FUNCTION "srptFamilyFeeListing"("criDivisionID" integer DEFAULT 0, "criSpecialistID" integer DEFAULT 0,
    "criProgramID" integer DEFAULT 0, "criProgramGroupID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0,
    "criClassroomID" integer DEFAULT 0, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criBilledStatus" boolean DEFAULT false, "criFamilyStatusID" boolean DEFAULT false, "criShowActiveChildren" boolean DEFAULT false,
    "criShowScheduleData" boolean DEFAULT false, "criShowCriteria" boolean DEFAULT false, "criExcludeLOA" boolean DEFAULT false,
    "criIncludeWaivedFee" boolean DEFAULT false)
RETURNS TABLE ("FamilyID" integer, "ParentName" text, "SpecialistsName" text, "EffectiveDate" timestamp, "FamilyFeeEffectiveDate" timestamp,
               "IncomeTotal" numeric, "FamilySize" integer, "FamilyFeeType" integer, "FullTimeFee" numeric, "PartTimeFee" numeric,
               "BilledStatus" text, "FamilyCount" bigint, "ChildID" integer, "ChildName" text, "ScheduleID" integer, "StartDate" timestamp,
               "StopDate" timestamp, "ProviderName" text, "ClassName" text, "PrimaryTeacher" text, "ProgramCode" text, "PaymentType" text,
               "StartTime" timestamp, "StopTime" timestamp, "WeeklyHours" numeric, "Variable" boolean, "Sunday" boolean, "Monday" boolean,
               "Tuesday" boolean, "Wednesday" boolean, "Thursday" boolean, "Friday" boolean, "Saturday" boolean,
               "Cri_DivisionName" text, "Cri_SpecialistName" text, "Cri_ProviderName" text, "Cri_ClassroomName" text, "Cri_ProgramName" text,
               "Cri_ProgramGroupName" text, "Cri_EffectiveDateFrom" timestamp, "Cri_EffectiveDateTo" timestamp, "Cri_BilledStatus" text,
               "Cri_FamilyStatus" text, "Cri_ExcludeLOAChildren" text, "Cri_IncludeWaivedFee" text)
LANGUAGE sql STABLE AS $$
    WITH i AS (
        SELECT h.*, f."PrimaryFirstName" || ' ' || f."PrimaryLastName" "ParentName",
               EXISTS (SELECT 1 FROM "tblARLedger" l WHERE l."FamilyID" = f."FamilyID" AND NOT coalesce(l."Void", false) AND l."PaymentMethodID" IS NULL
                       AND l."StartDate" BETWEEN coalesce("criStartDate", '-infinity') AND coalesce("criStopDate", 'infinity')) billed,
               (SELECT string_agg(sp."FirstName" || ' ' || sp."LastName", ', ') FROM "tlnkFamilySpecialist" fs
                JOIN "tlkpSpecialist" sp ON sp."SpecialistID" = fs."SpecialistID" WHERE fs."FamilyID" = f."FamilyID") spec
        FROM "tblFamilyIncomeFeeHistory" h JOIN "tblFamily" f ON f."FamilyID" = h."FamilyID"
        WHERE h."EffectiveDate"::date BETWEEN coalesce("criStartDate", '-infinity')::date AND coalesce("criStopDate", 'infinity')::date
          AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = "criSpecialistID"))
          AND (coalesce("criIncludeWaivedFee", false) OR NOT (coalesce(h."WaiveFee", false) OR coalesce(f."WaiveFee", false)))
          AND (NOT coalesce("criFamilyStatusID", false) OR f."TermDate" IS NULL OR f."TermDate" > h."EffectiveDate"))
    SELECT i."FamilyID", i."ParentName", i.spec, i."EffectiveDate", i."FamilyFeeEffectiveDate", i."IncomeTotal", i."Size"::int,
           i."FamilyFeeType"::int, ff."FTFee", ff."PTFee", CASE WHEN i.billed THEN 'Billed' ELSE 'Not billed' END,
           dense_rank() OVER (ORDER BY i."FamilyID") + dense_rank() OVER (ORDER BY i."FamilyID" DESC) - 1, c."ChildID", c."LastName" || ', ' || c."FirstName", s."ScheduleID", s."StartDate", s."StopDate",
           pr."ProviderName", cl."ClassName", NULL::text, p."ProgramCode", pt."PaymentType", sd."StartTime", sd."StopTime", sd."WeeklyHours", sd."Variable",
           d.d[1], d.d[2], d.d[3], d.d[4], d.d[5], d.d[6], d.d[7],
           (SELECT x."Division" FROM "tlkpDivision" x WHERE x."DivisionID" = "criDivisionID"),
           (SELECT x."FirstName" || ' ' || x."LastName" FROM "tlkpSpecialist" x WHERE x."SpecialistID" = "criSpecialistID"),
           (SELECT x."ProviderName" FROM "tblProvider" x WHERE x."ProviderID" = "criProviderID"),
           (SELECT x."ClassName" FROM "tblClassroom" x WHERE x."ClassroomID" = "criClassroomID"),
           (SELECT x."ProgramName" FROM "tblProgram" x WHERE x."ProgramID" = "criProgramID"),
           (SELECT x."ProgramGroup" FROM "tlkpProgramGroup" x WHERE x."ProgramGroupID" = "criProgramGroupID"),
           "criStartDate", "criStopDate", CASE WHEN "criBilledStatus" THEN 'Billed' ELSE 'All' END,
           CASE WHEN "criFamilyStatusID" THEN 'Active' ELSE 'All' END, CASE WHEN "criExcludeLOA" THEN 'Yes' ELSE 'No' END,
           CASE WHEN "criIncludeWaivedFee" THEN 'Yes' ELSE 'No' END
    FROM i
    JOIN "tblChild" c ON c."FamilyID" = i."FamilyID"
    JOIN "tblSchedule" s ON s."ChildID" = c."ChildID" AND s."StartDate" <= i."EffectiveDate" AND coalesce(s."StopDate", 'infinity') >= i."EffectiveDate"
    JOIN "tblScheduleDetail" sd ON sd."ScheduleID" = s."ScheduleID"
    LEFT JOIN "tblProvider" pr ON pr."ProviderID" = s."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = s."ClassroomID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = sd."ProgramID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = sd."PaymentTypeID"
    LEFT JOIN LATERAL (SELECT array_agg(EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = sd."ScheduleDetailID"
                                                AND dd."DayID" = k) ORDER BY k) d FROM generate_series(1, 7) k) d ON true
    LEFT JOIN LATERAL (SELECT x."FTFee", x."PTFee" FROM "tsysFamilyFee" x
                       WHERE x."FamilySize" = i."Size" AND x."FamilyIncome" <= coalesce(i."IncomeTotal", 0) AND x."EffectiveDate" <= i."EffectiveDate"
                         AND (x."RateTypeID" IS NULL OR x."RateTypeID" = sd."RateTypeID")
                       ORDER BY x."EffectiveDate" DESC, x."FamilyIncome" DESC, x."RateTypeID" NULLS LAST LIMIT 1) ff ON true
    WHERE (NOT coalesce("criBilledStatus", false) OR i.billed)
      AND (NOT coalesce("criShowActiveChildren", false) OR c."TermDate" IS NULL)
      AND (NOT coalesce("criExcludeLOA", false) OR NOT coalesce(c."LOA", false))
      AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID") AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID")
      AND (coalesce("criProgramID", 0) = 0 OR sd."ProgramID" = "criProgramID") AND (coalesce("criProgramGroupID", 0) = 0 OR p."ProgramGroupID" = "criProgramGroupID")
    ORDER BY i."ParentName", i."FamilyID", i."EffectiveDate", 14
$$;

-- Families whose certification stops in the range, each with its children and their schedules in force at the stop
-- date. FamilyTerm/ChildTerm: 1 the terminated, 2 those not terminated, 0 all; AgencyOwnedCenter 1 agency-owned
-- centers, 0 the others, 2 all; Language 1 Spanish, 0 English, 2 all; RequireActiveSchedule keeps families with a
-- schedule in force at the stop date. SortOption 2 sorts by the stop date, 3 by provider, else by family name.
CREATE OR REPLACE FUNCTION "srptFamilyRecertification"("criDivisionID" integer DEFAULT 0, "criSpecialistID" integer DEFAULT NULL,
    "criProgramGroupID" integer DEFAULT 0, "criProviderID" integer DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criSortOption" integer DEFAULT 1, "criFamilyTerm" integer DEFAULT 1,
    "criChildTerm" integer DEFAULT 1, "criAgencyOwnedCenter" integer DEFAULT 2, "criLanguage" integer DEFAULT 2,
    "criRequireActiveSchedule" boolean DEFAULT false, "criShowChildren" boolean DEFAULT false, "criShowSchedule" boolean DEFAULT false,
    "criShowCriteria" boolean DEFAULT false, "criShowPrimarySpecialist" integer DEFAULT 1)
RETURNS TABLE ("FamilyID" integer, "FamilyName" text, "CaseNumber" text, "PrimaryHomePhone" text, "Address1" text, "City" text,
               "State" text, "ZipCode" text, "MailAddress1" text, "MailCity" text, "MailState" text, "MailZipCode" text,
               "CertStartDate" timestamp, "CertStopDate" timestamp, "Status" text, "Spanish" text, "FamilyTerm" timestamp,
               "PrimarySpecialistName" text, "ChildID" integer, "ChildName" text, "ChildTerm" timestamp, "ScheduleID" integer,
               "StartDate" timestamp, "StopDate" timestamp, "ProviderName" text, "ProgramName" text, "AgencyOwnedCenter" boolean,
               "FamilyNameSort" text, "CertStopDateSort" timestamp, "ProviderNameSort" text,
               "Cri_StartDate" timestamp, "Cri_StopDate" timestamp, "Cri_Division" text, "Cri_SpecialistName" text, "Cri_ProgramGroup" text,
               "Cri_ProviderName" text, "Cri_FamilyTerm" text, "Cri_ChildTerm" text, "Cri_AgencyOwned" text, "Cri_Language" text,
               "Cri_SortBy" text, "Cri_RequiredActiveSchedule" text, "Forms" text, "frptFamilyRecertification" text, "chkShowChildren" boolean)
LANGUAGE sql STABLE AS $$
    WITH fam AS (
        SELECT f.*, coalesce(lower(lg."NativeLanguage") = 'spanish', false) docspanish FROM "tblFamily" f
        LEFT JOIN "tlkpNativeLanguage" lg ON lg."NativeLanguageID" = f."DocumentLanguageID"
        WHERE f."CertStopDate"::date BETWEEN coalesce("criStartDate", '-infinity')::date AND coalesce("criStopDate", 'infinity')::date
          AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = "criSpecialistID"))
          AND (coalesce("criFamilyTerm", 0) NOT IN (1, 2) OR (f."TermDate" IS NOT NULL) = ("criFamilyTerm" = 1))
          AND (coalesce("criLanguage", 2) NOT IN (0, 1) OR coalesce(lower(lg."NativeLanguage") = 'spanish', false) = ("criLanguage" = 1))
          AND (NOT coalesce("criRequireActiveSchedule", false) OR EXISTS (SELECT 1 FROM "tblChild" c JOIN "tblSchedule" s ON s."ChildID" = c."ChildID"
               WHERE c."FamilyID" = f."FamilyID" AND s."StartDate" <= f."CertStopDate" AND coalesce(s."StopDate", 'infinity') >= f."CertStopDate")))
    SELECT f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", f."CaseNumber", f."PrimaryHomePhone", f."Address1", f."City",
           f."State", f."ZipCode", f."MailAddress1", f."MailCity", f."MailState", f."MailZipCode", f."CertStartDate", f."CertStopDate",
           CASE WHEN f."TermDate" IS NULL THEN 'Active' ELSE 'Terminated' END, CASE WHEN f.docspanish THEN 'Yes' ELSE 'No' END, f."TermDate",
           (SELECT sp."FirstName" || ' ' || sp."LastName" FROM "tlnkFamilySpecialist" fs JOIN "tlkpSpecialist" sp ON sp."SpecialistID" = fs."SpecialistID"
            WHERE fs."FamilyID" = f."FamilyID" ORDER BY fs."PrimarySpecialist" DESC LIMIT 1),
           c."ChildID", c."LastName" || ', ' || c."FirstName", c."TermDate", s."ScheduleID", s."StartDate", s."StopDate", pr."ProviderName",
           (SELECT p."ProgramName" FROM "tblScheduleDetail" sd JOIN "tblProgram" p ON p."ProgramID" = sd."ProgramID" WHERE sd."ScheduleID" = s."ScheduleID" LIMIT 1),
           pr."AgencyOwnedCenter", upper(f."PrimaryLastName" || f."PrimaryFirstName"), f."CertStopDate", upper(coalesce(pr."ProviderName", '')),
           "criStartDate", "criStopDate", (SELECT x."Division" FROM "tlkpDivision" x WHERE x."DivisionID" = "criDivisionID"),
           (SELECT x."FirstName" || ' ' || x."LastName" FROM "tlkpSpecialist" x WHERE x."SpecialistID" = "criSpecialistID"),
           (SELECT x."ProgramGroup" FROM "tlkpProgramGroup" x WHERE x."ProgramGroupID" = "criProgramGroupID"),
           (SELECT x."ProviderName" FROM "tblProvider" x WHERE x."ProviderID" = "criProviderID"),
           CASE "criFamilyTerm" WHEN 1 THEN 'Terminated' WHEN 2 THEN 'Active' ELSE 'All' END,
           CASE "criChildTerm" WHEN 1 THEN 'Terminated' WHEN 2 THEN 'Active' ELSE 'All' END,
           CASE "criAgencyOwnedCenter" WHEN 1 THEN 'Yes' WHEN 0 THEN 'No' ELSE 'All' END,
           CASE "criLanguage" WHEN 1 THEN 'Spanish' WHEN 0 THEN 'English' ELSE 'All' END,
           CASE "criSortOption" WHEN 2 THEN 'Certification stop date' WHEN 3 THEN 'Provider' ELSE 'Family name' END,
           CASE WHEN "criRequireActiveSchedule" THEN 'Yes' ELSE 'No' END, NULL::text, NULL::text, "criShowChildren"
    FROM fam f
    LEFT JOIN "tblChild" c ON c."FamilyID" = f."FamilyID" AND (coalesce("criChildTerm", 0) NOT IN (1, 2) OR (c."TermDate" IS NOT NULL) = ("criChildTerm" = 1))
    LEFT JOIN "tblSchedule" s ON s."ChildID" = c."ChildID" AND s."StartDate" <= f."CertStopDate" AND coalesce(s."StopDate", 'infinity') >= f."CertStopDate"
    LEFT JOIN "tblProvider" pr ON pr."ProviderID" = s."ProviderID"
    WHERE (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
      AND (coalesce("criAgencyOwnedCenter", 2) NOT IN (0, 1) OR coalesce(pr."AgencyOwnedCenter", false) = ("criAgencyOwnedCenter" = 1))
      AND (coalesce("criProgramGroupID", 0) = 0 OR EXISTS (SELECT 1 FROM "tblScheduleDetail" sd JOIN "tblProgram" p ON p."ProgramID" = sd."ProgramID"
           WHERE sd."ScheduleID" = s."ScheduleID" AND p."ProgramGroupID" = "criProgramGroupID"))
    ORDER BY CASE "criSortOption" WHEN 2 THEN to_char(f."CertStopDate", 'YYYYMMDD') WHEN 3 THEN upper(coalesce(pr."ProviderName", '')) ELSE '' END,
             upper(f."PrimaryLastName" || f."PrimaryFirstName"), f."FamilyID", 20, 19, 26, 22
$$;

-- The intake form of a family at a provider: one row per child of the family (numbered, two to a section), with the
-- parents, the primary specialist, the provider and its type, and the intake's values as given on the criteria
-- (transaction type, Trustline pending, Cal-Learn case, intake and authorization due dates). ChildAge is in whole years.
CREATE OR REPLACE FUNCTION "srptFamilyIntake"("criProviderID" integer DEFAULT 0, "criFamilyID" integer DEFAULT 0,
    "criIntakeTransactionTypeID" integer DEFAULT 0, "criTrustlinePending" boolean DEFAULT false, "criCalLearnCase" boolean DEFAULT false,
    "criIntakeDate" timestamp DEFAULT NULL, "criAuthorizationDueDate" timestamp DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "CaseNumber" text, "PrimaryFirstName" text, "PrimaryLastName" text, "PrimaryPID" text,
               "PrimaryActivity" text, "SecondaryFirstName" text, "SecondaryLastName" text, "SecondaryPID" text, "SecondaryActivity" text,
               "NativeLanguageCode" text, "GAINNumber" text, "MCCRAddDate" timestamp, "CashAidTermDate" timestamp,
               "SpecialistFirstName" text, "SpecialistLastName" text, "ProviderID" integer, "ProviderName" text, "ProviderType" text,
               "ExemptCenter" text, "LicensedCenter" text, "ChildNumber" integer, "SectionNumber" integer, "ChildID" integer,
               "ChildFirstName" text, "ChildLastName" text, "ChildDOB" timestamp, "ChildAge" integer, "GEARSCID" text,
               "IntakeTransactionType" text, "TrustlinePending" text, "CalLearnCaseYes" text, "CalLearnCaseNo" text,
               "IntakeDate" timestamp, "AuthorizationDueDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT f."FamilyID", f."CaseNumber", f."PrimaryFirstName", f."PrimaryLastName", f."PrimaryGEARSClientID",
           CASE WHEN f."ActivityP" THEN 'Yes' ELSE 'No' END, f."SecondaryFirstName", f."SecondaryLastName", f."SecondaryGEARSClientID",
           CASE WHEN f."ActivityS" THEN 'Yes' ELSE 'No' END, nl."NativeLanguageCode", f."CalWORKsID", f."FirstServedDate", f."CashAidTermDate",
           sp."FirstName", sp."LastName", pr."ProviderID", pr."ProviderName", pt."ProviderType",
           CASE WHEN pt."ProviderTypeExempt" THEN 'X' ELSE '' END, CASE WHEN NOT coalesce(pt."ProviderTypeExempt", true) THEN 'X' ELSE '' END,
           (row_number() OVER w)::int, ((row_number() OVER w + 1) / 2)::int, c."ChildID", c."FirstName", c."LastName", c."BirthDate",
           extract(year FROM age(coalesce("criIntakeDate", current_date), c."BirthDate"))::int, c."GEARSClientID",
           (SELECT t."IntakeTransactionType" FROM "tlkpIntakeTransactionType" t WHERE t."IntakeTransactionTypeID" = "criIntakeTransactionTypeID"),
           CASE WHEN "criTrustlinePending" THEN 'X' ELSE '' END, CASE WHEN "criCalLearnCase" THEN 'X' ELSE '' END,
           CASE WHEN "criCalLearnCase" THEN '' ELSE 'X' END, "criIntakeDate", "criAuthorizationDueDate"
    FROM "tblFamily" f
    JOIN "tblChild" c ON c."FamilyID" = f."FamilyID" AND c."TermDate" IS NULL
    LEFT JOIN "tblProvider" pr ON pr."ProviderID" = "criProviderID"
    LEFT JOIN "tlkpProviderType" pt ON pt."ProviderTypeID" = pr."ProviderTypeID"
    LEFT JOIN "tlkpNativeLanguage" nl ON nl."NativeLanguageID" = f."PrimaryNativeLanguageID"
    LEFT JOIN LATERAL (SELECT s."FirstName", s."LastName" FROM "tlnkFamilySpecialist" fs JOIN "tlkpSpecialist" s ON s."SpecialistID" = fs."SpecialistID"
                       WHERE fs."FamilyID" = f."FamilyID" ORDER BY fs."PrimarySpecialist" DESC LIMIT 1) sp ON true
    WHERE f."FamilyID" = "criFamilyID"
      AND (coalesce("criProviderID", 0) = 0 OR EXISTS (SELECT 1 FROM "tblSchedule" s WHERE s."ChildID" = c."ChildID" AND s."ProviderID" = "criProviderID"))
    WINDOW w AS (ORDER BY c."BirthDate", c."ChildID")
    ORDER BY c."BirthDate", c."ChildID"
$$;

-- Food program eligibility for the month: each child scheduled then in a classroom (not excluded from the food
-- program), with the family's food program size and income from its latest income record by the month's end and
-- the eligibility band (tlkpFoodProgramEligibility in force then) they fall in: Free, Reduced or Base by the status
-- code F/R/B (the status empty where no band matches); families on cash aid and foster children are categorically free. Races as 1/0 from the child's races.
-- ChildCareCenter 1 keeps agency-owned centers; SortBy 1 sorts by child name within the classroom, else by child ID.
CREATE OR REPLACE FUNCTION "srptFoodProgramEligibility"("criDivisionID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0,
    "criClassroomID" integer DEFAULT 0, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criChildCareCenter" integer DEFAULT 1, "criReportFormat" integer DEFAULT 2, "criSortBy" integer DEFAULT 2)
RETURNS TABLE ("ProviderID" integer, "ProviderName" text, "ClassroomID" integer, "ClassName" text, "ChildID" integer, "FirstName" text,
               "LastName" text, "FirstEnrolled" timestamp, "FirstServedDate" timestamp, "FoodProgramCertDate" timestamp, "TrasnferDate" timestamp,
               "BeginDate" timestamp, "EndDate" timestamp, "EligibilityStatus" text, "Free" integer, "Reduced" integer, "Base" integer,
               "CategoricalFree" integer, "SubsidizedCare" integer, "FosterChild" integer, "Indian" integer, "Asian" integer, "Black" integer,
               "Hawaiian" integer, "Caucasian" integer, "ReportTotal" bigint)
LANGUAGE sql STABLE AS $$
    WITH k AS (
        SELECT DISTINCT ON (c."ChildID", s."ClassroomID") s."ProviderID", pr."ProviderName", s."ClassroomID", cl."ClassName", c."ChildID", c."FirstName",
               c."LastName", c."FirstEnrolled", f."FirstServedDate", f."OnAid", coalesce(c."FosterChild", false) foster, f."FamilyID"
        FROM "tblSchedule" s
        JOIN "tblChild" c ON c."ChildID" = s."ChildID"
        JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        JOIN "tblProvider" pr ON pr."ProviderID" = s."ProviderID"
        JOIN "tblClassroom" cl ON cl."ClassroomID" = s."ClassroomID"
        WHERE s."StartDate" <= coalesce("criStopDate", 'infinity') AND coalesce(s."StopDate", 'infinity') >= coalesce("criStartDate", '-infinity')
          AND NOT coalesce(c."ExcludeFromFoodProgram", false) AND NOT coalesce(f."ExcludeFromFoodProgram", false)
          AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
          AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID") AND ("criChildCareCenter" <> 1 OR pr."AgencyOwnedCenter")),
    e AS (
        SELECT k.*, h."FoodProgramCertDate" cert,
               CASE WHEN k."OnAid" OR k.foster THEN 'F' ELSE trim(st."FoodProgramEligibilityStatusCode") END code,
               CASE WHEN k."OnAid" OR k.foster THEN 'Free' ELSE coalesce(st."FoodProgramEligibilityStatus", '') END status
        FROM k
        LEFT JOIN LATERAL (SELECT * FROM "tblFamilyIncomeFeeHistory" h WHERE h."FamilyID" = k."FamilyID" AND h."EffectiveDate" <= coalesce("criStopDate", 'infinity')
                           ORDER BY h."EffectiveDate" DESC LIMIT 1) h ON true
        LEFT JOIN LATERAL (SELECT x."FoodProgramEligibilityStatusID" FROM "tlkpFoodProgramEligibility" x
                           WHERE x."FamilySize" = coalesce(h."FoodProgramSize", h."Size") AND x."EffectiveDate" <= coalesce("criStopDate", 'infinity')
                             AND coalesce(h."FoodProgramIncomeTotal", h."IncomeTotal", 0) BETWEEN x."IncomeStart" AND coalesce(x."IncomeStop", 'infinity')
                             AND NOT coalesce(h."WaiveFoodProgramEligibility", false)
                           ORDER BY x."EffectiveDate" DESC LIMIT 1) b ON true
        LEFT JOIN "tlkpFoodProgramEligibilityStatus" st ON st."FoodProgramEligibilityStatusID" = b."FoodProgramEligibilityStatusID")
    SELECT e."ProviderID", e."ProviderName", e."ClassroomID", e."ClassName", e."ChildID", e."FirstName", e."LastName", e."FirstEnrolled",
           e."FirstServedDate", e.cert, NULL::timestamp, "criStartDate", "criStopDate", e.status,
           (e.code = 'F')::int, (e.code = 'R')::int, (e.code = 'B')::int, (e."OnAid" OR e.foster)::int, 1, e.foster::int,
           r.x[1], r.x[2], r.x[3], r.x[4], r.x[5], count(*) OVER ()
    FROM e
    LEFT JOIN LATERAL (SELECT ARRAY[bool_or(rc."Race" ILIKE '%indian%')::int, bool_or(rc."Race" ILIKE '%asian%')::int,
                                    bool_or(rc."Race" ILIKE '%black%')::int, bool_or(rc."Race" ILIKE '%hawaiian%')::int,
                                    bool_or(rc."Race" ILIKE '%white%' OR rc."Race" ILIKE '%caucasian%')::int] x
                       FROM "tlnkChildRace" cr JOIN "tlkpRace" rc ON rc."RaceID" = cr."RaceID" WHERE cr."ChildID" = e."ChildID") r ON true
    ORDER BY e."ProviderName", e."ProviderID", CASE WHEN "criReportFormat" = 1 THEN e.status END, e."ClassName", e."ClassroomID", CASE WHEN "criSortBy" = 1 THEN e."LastName" || ', ' || e."FirstName" ELSE lpad(e."ChildID"::text, 10, '0') END
$$;

-- The food program eligibility report's editable header: the sponsoring agency's name, kept as an option.
CREATE OR REPLACE FUNCTION "spFoodProgramEligibility_RetrieveHeaderData"()
RETURNS TABLE ("AgencyName" text)
LANGUAGE sql STABLE AS $$
    SELECT coalesce((SELECT o."OptionValue" FROM "tlkpOption" o WHERE o."OptionName" = 'FoodProgramEligibilityAgencyName' ORDER BY o."OptionID" LIMIT 1), '')
$$;

CREATE OR REPLACE FUNCTION "spFoodProgramEligibility_ModifyHeaderData"("criAgencyName" text DEFAULT '')
RETURNS TABLE ("AgencyName" text)
LANGUAGE plpgsql AS $$
BEGIN
    UPDATE "tlkpOption" SET "OptionValue" = "criAgencyName" WHERE "OptionName" = 'FoodProgramEligibilityAgencyName';
    IF NOT FOUND THEN
        INSERT INTO "tlkpOption" ("OptionID", "OptionName", "OptionValue")
        SELECT coalesce(max("OptionID"), 0) + 1, 'FoodProgramEligibilityAgencyName', "criAgencyName" FROM "tlkpOption";
    END IF;
    RETURN QUERY SELECT "criAgencyName";
END $$;

-- Family fee projection for the fiscal year of StartDate (July to June), by family, child and program: each month's
-- fees billed (Actual: posted fee lines, and adjustments with IncludeAdjustment), projected (Proj: the projection
-- results that spCalc option 5 wrote from the schedules) and queued for billing (Pending: the fee queue). The revised
-- annual projection takes the billed fee where a month was billed, else the projection. WaivedFee keeps the
-- families that waive their fees; ProgramID is a comma list of programs, or none for all.
CREATE OR REPLACE FUNCTION "srptFamilyFeeProjection"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" integer DEFAULT 0, "criFamilyID" integer DEFAULT 0, "criChildID" integer DEFAULT 0, "criProgramID" text DEFAULT NULL,
    "criProgramGroupID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0, "criSpecialistID" integer DEFAULT 0,
    "criWaivedFee" boolean DEFAULT false, "criIncludeAdjustment" boolean DEFAULT false)
RETURNS TABLE ("FamilyID" integer, "FamilyName" text, "ChildID" integer, "ChildName" text, "ProgramID" integer, "ProgramName" text,
               "JulActual" numeric, "AugActual" numeric, "SepActual" numeric, "OctActual" numeric, "NovActual" numeric, "DecActual" numeric, "JanActual" numeric, "FebActual" numeric, "MarActual" numeric, "AprActual" numeric, "MayActual" numeric, "JunActual" numeric, "TotalActual" numeric,
               "JulProj" numeric, "AugProj" numeric, "SepProj" numeric, "OctProj" numeric, "NovProj" numeric, "DecProj" numeric, "JanProj" numeric, "FebProj" numeric, "MarProj" numeric, "AprProj" numeric, "MayProj" numeric, "JunProj" numeric, "TotalProj" numeric,
               "JulPending" numeric, "AugPending" numeric, "SepPending" numeric, "OctPending" numeric, "NovPending" numeric, "DecPending" numeric, "JanPending" numeric, "FebPending" numeric, "MarPending" numeric, "AprPending" numeric, "MayPending" numeric, "JunPending" numeric,
               "JulErr" text, "AugErr" text, "SepErr" text, "OctErr" text, "NovErr" text, "DecErr" text, "JanErr" text, "FebErr" text, "MarErr" text, "AprErr" text, "MayErr" text, "JunErr" text,
               "RevisedAnnualProjection" numeric, "WaivedFees" numeric, "OverallProgramCount" bigint)
LANGUAGE sql STABLE AS $$
    WITH fy AS (SELECT make_date((extract(year FROM "criStartDate") - CASE WHEN extract(month FROM "criStartDate") < 7 THEN 1 ELSE 0 END)::int, 7, 1) s),
    x AS (
        SELECT l."FamilyID", l."ChildID", l."ProgramID", extract(month FROM l."StartDate")::int m, 1 kind, l."Total" amt, 0::numeric waived
        FROM "tblARLedger" l, fy
        WHERE NOT coalesce(l."Void", false) AND l."PaymentMethodID" IS NULL AND l."StartDate" >= fy.s AND l."StartDate" < fy.s + interval '1 year'
          AND (l."TransactionTypeID" IS DISTINCT FROM "FamilyFee_TransactionType"('03') OR coalesce("criIncludeAdjustment", false))
        UNION ALL
        SELECT r."FamilyID", r."ChildID", r."ProgramID", extract(month FROM r."StartDate")::int, 2, r."Total", coalesce(r."WaivedTotal", 0)
        FROM "tblFamilyFeeProjectionResult" r, fy WHERE r."StartDate" >= fy.s AND r."StartDate" < fy.s + interval '1 year'
        UNION ALL
        SELECT q."FamilyID", q."ChildID", q."ProgramID", extract(month FROM q."StartDate")::int, 3, q."Total", 0
        FROM "tblFamilyFeeQueue" q, fy WHERE q."StartDate" >= fy.s AND q."StartDate" < fy.s + interval '1 year'),
    billed AS (SELECT DISTINCT x."ChildID", x."ProgramID", x.m FROM x WHERE x.kind = 1)
    SELECT f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", c."ChildID", c."LastName" || ', ' || c."FirstName", p."ProgramID", p."ProgramName",
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 1 AND x.m = 7), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 1 AND x.m = 8), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 1 AND x.m = 9), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 1 AND x.m = 10), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 1 AND x.m = 11), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 1 AND x.m = 12), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 1 AND x.m = 1), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 1 AND x.m = 2), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 1 AND x.m = 3), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 1 AND x.m = 4), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 1 AND x.m = 5), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 1 AND x.m = 6), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 1), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 2 AND x.m = 7), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 2 AND x.m = 8), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 2 AND x.m = 9), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 2 AND x.m = 10), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 2 AND x.m = 11), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 2 AND x.m = 12), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 2 AND x.m = 1), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 2 AND x.m = 2), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 2 AND x.m = 3), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 2 AND x.m = 4), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 2 AND x.m = 5), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 2 AND x.m = 6), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 2), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 3 AND x.m = 7), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 3 AND x.m = 8), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 3 AND x.m = 9), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 3 AND x.m = 10), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 3 AND x.m = 11), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 3 AND x.m = 12), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 3 AND x.m = 1), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 3 AND x.m = 2), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 3 AND x.m = 3), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 3 AND x.m = 4), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 3 AND x.m = 5), 0),
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 3 AND x.m = 6), 0),
           NULL::text, NULL::text, NULL::text, NULL::text, NULL::text, NULL::text, NULL::text, NULL::text, NULL::text, NULL::text, NULL::text, NULL::text,
           coalesce(sum(x.amt) FILTER (WHERE x.kind = 1 OR (x.kind = 2 AND b.m IS NULL)), 0),
           coalesce(sum(x.waived), 0), count(*) OVER (PARTITION BY p."ProgramID")
    FROM x
    LEFT JOIN billed b ON x.kind = 2 AND b."ChildID" = x."ChildID" AND b."ProgramID" = x."ProgramID" AND b.m = x.m
    JOIN "tblFamily" f ON f."FamilyID" = x."FamilyID"
    JOIN "tblChild" c ON c."ChildID" = x."ChildID"
    JOIN "tblProgram" p ON p."ProgramID" = x."ProgramID"
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
      AND (coalesce("criChildID", 0) = 0 OR c."ChildID" = "criChildID")
      AND (coalesce("criProgramID", '') IN ('', '0') OR p."ProgramID"::text = ANY (string_to_array(replace("criProgramID", ' ', ''), ',')))
      AND (coalesce("criProgramGroupID", 0) = 0 OR p."ProgramGroupID" = "criProgramGroupID")
      AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = "criSpecialistID"))
      AND (coalesce("criWaivedFee", false) OR NOT coalesce(f."WaiveFee", false))
    GROUP BY f."FamilyID", c."ChildID", p."ProgramID"
    ORDER BY p."ProgramName", 5, 2, 1, 4, 3
$$;

-- The projection's progress: spCalc writes the projection in one run, so the records written are the records done.
CREATE OR REPLACE FUNCTION "FamilyFeeProjection_CheckStatus"()
RETURNS TABLE ("TotalRecordCount" integer, "CurrentRecord" integer, "StartDate" timestamp, "StopDate" timestamp, "CurrentDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT count(*)::int, count(*)::int, min(r."StartDate"), max(r."StopDate"), now()::timestamp FROM "tblFamilyFeeProjectionResult" r
$$;

-- Cancelling a projection: spCalc runs to its end within the request that started it, so none is left running; the
-- rows cancelled (none).
CREATE OR REPLACE FUNCTION "sfrmFamilyFeeProjectionCancel"("criCancelled" integer DEFAULT 1)
RETURNS integer
LANGUAGE sql STABLE AS $$
    SELECT 0
$$;

-- spCalc as the family fee projection calls it (option 5), with its WaivedFee criterion: the same calculation
-- (payment.sql's spCalc hands option 5 to the family fee projection); a family that waives its fee is given no fee
-- there, so WaivedFee changes nothing that is written.
CREATE OR REPLACE FUNCTION "spCalc"("criWaivedFee" boolean, "criOption" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildID" integer DEFAULT NULL, "criProgramID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criDivisionID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL, "criProgramGroupID" integer DEFAULT NULL)
RETURNS integer
LANGUAGE sql AS $$
    SELECT "spCalc"("criOption" => "criOption", "criFamilyID" => "criFamilyID", "criChildID" => "criChildID", "criProgramID" => "criProgramID",
                    "criProviderID" => "criProviderID", "criStartDate" => "criStartDate", "criStopDate" => "criStopDate", "criUserID" => "criUserID",
                    "criDivisionID" => "criDivisionID", "criSpecialistID" => "criSpecialistID", "criProgramGroupID" => "criProgramGroupID")
$$;

-- FENVARIO 9516D by program: for the prior period (the fiscal year's start, July 1st, to the day before StartDate)
-- and the current one (StartDate to StopDate), the days the programs' providers operated (a day any child attended),
-- the children's days of attendance, days of enrollment (scheduled days) and adjusted days of enrollment (those
-- attended or excused). Option true reads the current attendance, false the archive; AgencyOwnedCenter 1 keeps
-- agency-owned centers. The days come from reports_a's rptaAttendanceDays.
CREATE OR REPLACE FUNCTION "srptFENVARIO9516D"("criOption" boolean DEFAULT true, "criDivisionID" integer DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criProgramGroupID" integer DEFAULT 0,
    "criProgramID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0, "criAgencyOwnedCenter" integer DEFAULT 1)
RETURNS TABLE ("ProgramID" integer, "GroupHeader" text, "PriorDaysOfOperation" bigint, "CurrentDaysOfOperation" bigint,
               "PriorPeriodDaysOfAttendance" bigint, "CurrentDaysOfAttendance" bigint, "DaysOfEnrollmentPrior" bigint,
               "DaysOfEnrollmentCurrent" bigint, "DaysOfEnrollmentPriorAdjusted" bigint, "DaysOfEnrollmentCurrentAdjusted" bigint)
LANGUAGE sql STABLE AS $$
    WITH fy AS (SELECT make_date((extract(year FROM "criStartDate") - CASE WHEN extract(month FROM "criStartDate") < 7 THEN 1 ELSE 0 END)::int, 7, 1)::timestamp s),
    d AS (SELECT x.*, x.d >= "criStartDate"::date cur
          FROM fy, "rptaAttendanceDays"(fy.s, "criStopDate", "criDivisionID", 0, "criProviderID", 0, "criProgramGroupID", "criProgramID",
                                        CASE WHEN coalesce("criOption", true) THEN 1 ELSE 2 END) x
          JOIN "tblProvider" pr ON pr."ProviderID" = x."ProviderID"
          LEFT JOIN "tblProgram" p ON p."ProgramID" = x."ProgramID"
          WHERE (coalesce("criProgramID", 0) = 0 OR x."ProgramID" = "criProgramID")
            AND (coalesce("criProgramGroupID", 0) = 0 OR p."ProgramGroupID" = "criProgramGroupID")
            AND (coalesce("criAgencyOwnedCenter", 1) <> 1 OR pr."AgencyOwnedCenter"))
    SELECT d."ProgramID", p."ProgramName",
           count(DISTINCT d.d) FILTER (WHERE NOT cur AND d."Attended"), count(DISTINCT d.d) FILTER (WHERE cur AND d."Attended"),
           count(*) FILTER (WHERE NOT cur AND d."Attended"), count(*) FILTER (WHERE cur AND d."Attended"),
           count(*) FILTER (WHERE NOT cur), count(*) FILTER (WHERE cur),
           count(*) FILTER (WHERE NOT cur AND (d."Attended" OR d."Excused")), count(*) FILTER (WHERE cur AND (d."Attended" OR d."Excused"))
    FROM d LEFT JOIN "tblProgram" p ON p."ProgramID" = d."ProgramID"
    GROUP BY d."ProgramID", p."ProgramName"
    ORDER BY p."ProgramName"
$$;

-- The family report (ReportFormat 1: families, children and schedules), family mailing labels (2: one row a family) and
-- provider labels (3: one row a provider). Applied criteria: division, family, specialist, child, program, program
-- group, provider, provider types (a comma list), classroom, agency-owned center, Spanish, single parent and TANF (1
-- yes, 2 no), zip codes, first-served, certification start/stop, cash-aid term, ineligibility and schedule dates,
-- family and child termination (TermShow 1 terminated in From..To, 2 not terminated), family size and income (the
-- latest income record; a To of 0 is no bound), child age and leave dates. The others are taken and not applied. UseMainAddress 1 prints the
-- home address, else the mailing address.
CREATE OR REPLACE FUNCTION "srptFamily"("criDivisionID" integer DEFAULT NULL,
    "criFamilyID" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL,
    "criFamilyStatusID" integer DEFAULT NULL,
    "criFamilyStatusFrom" timestamp DEFAULT NULL,
    "criFamilyStatusTo" timestamp DEFAULT NULL,
    "criEthnicityID" integer DEFAULT NULL,
    "criNativeLanguageID" integer DEFAULT NULL,
    "criSpanish" integer DEFAULT NULL,
    "criSingleParent" integer DEFAULT NULL,
    "criNeedStatusID" integer DEFAULT NULL,
    "criNeedStatusStartDate" timestamp DEFAULT NULL,
    "criNeedStatusStopDate" timestamp DEFAULT NULL,
    "criEligibilityID" integer DEFAULT NULL,
    "criTANF" integer DEFAULT NULL,
    "criZipCodeFrom" text DEFAULT NULL,
    "criZipCodeTo" text DEFAULT NULL,
    "criCashAidTermDateFrom" timestamp DEFAULT NULL,
    "criCashAidTermDateTo" timestamp DEFAULT NULL,
    "criFirstServedFrom" timestamp DEFAULT NULL,
    "criFirstServedTo" timestamp DEFAULT NULL,
    "criCertStartFrom" timestamp DEFAULT NULL,
    "criCertStartTo" timestamp DEFAULT NULL,
    "criCertStopFrom" timestamp DEFAULT NULL,
    "criCertStopTo" timestamp DEFAULT NULL,
    "criZipCodeGroupID" integer DEFAULT NULL,
    "criFamilyTermShow" integer DEFAULT NULL,
    "criFamilyTerminationReasonID" integer DEFAULT NULL,
    "criFamilyTermFrom" timestamp DEFAULT NULL,
    "criFamilyTermTo" timestamp DEFAULT NULL,
    "criIneligibilityDateFrom" timestamp DEFAULT NULL,
    "criIneligibilityDateTo" timestamp DEFAULT NULL,
    "criIncomeTotalFrom" numeric DEFAULT NULL,
    "criIncomeTotalTo" numeric DEFAULT NULL,
    "criRankFrom" integer DEFAULT NULL,
    "criRankTo" integer DEFAULT NULL,
    "criSizeFrom" integer DEFAULT NULL,
    "criSizeTo" integer DEFAULT NULL,
    "criPercentileFrom" numeric DEFAULT NULL,
    "criPercentileTo" numeric DEFAULT NULL,
    "criCurrentFeeEffectiveDateFrom" timestamp DEFAULT NULL,
    "criCurrentFeeEffectiveDateTo" timestamp DEFAULT NULL,
    "criChildID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL,
    "criProgramGroupID" integer DEFAULT NULL,
    "criSpecialNeeds" integer DEFAULT NULL,
    "criExceptionalNeeds" integer DEFAULT NULL,
    "criSeverelyHandicapped" integer DEFAULT NULL,
    "criChildStatusID" integer DEFAULT NULL,
    "criChildStatusFrom" timestamp DEFAULT NULL,
    "criChildStatusTo" timestamp DEFAULT NULL,
    "criProtectiveServices" integer DEFAULT NULL,
    "criAgencyOwnedCenter" integer DEFAULT NULL,
    "criChildAgeFrom" numeric DEFAULT NULL,
    "criChildAgeTo" numeric DEFAULT NULL,
    "criEnrolledStartDate" timestamp DEFAULT NULL,
    "criEnrolledStopDate" timestamp DEFAULT NULL,
    "criChildTermShow" integer DEFAULT NULL,
    "criChildTerminationReasonID" integer DEFAULT NULL,
    "criChildTermFrom" timestamp DEFAULT NULL,
    "criChildTermTo" timestamp DEFAULT NULL,
    "criChildLOAStartFrom" timestamp DEFAULT NULL,
    "criChildLOAStartTo" timestamp DEFAULT NULL,
    "criChildLOAStopFrom" timestamp DEFAULT NULL,
    "criChildLOAStopTo" timestamp DEFAULT NULL,
    "criProviderTypeID" text DEFAULT NULL,
    "criChildEthnicityID" integer DEFAULT NULL,
    "criChildRaceID" integer DEFAULT NULL,
    "criSchoolID" integer DEFAULT NULL,
    "criSchoolTrackID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL,
    "criScheduleDateFrom" timestamp DEFAULT NULL,
    "criScheduleDateTo" timestamp DEFAULT NULL,
    "criClassroomID" integer DEFAULT NULL,
    "criSortBy" boolean DEFAULT NULL,
    "criReportFormat" integer DEFAULT NULL,
    "criUseMainAddress" integer DEFAULT NULL,
    "criExport" integer DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "PrimaryFirstName" text, "PrimaryLastName" text, "FamilyName" text, "FamilyAddress1" text,
               "FamilyAddress2" text, "FamilyCity" text, "FamilyState" text, "FamilyZipCode" text, "PrimaryHomePhone" text, "PrimaryCellPhone" text,
               "PrimaryEmailAddress" text, "PrimarySSN" text, "sFirstName" text, "sLastName" text, "FirstServedDate" timestamp,
               "CertstartDate" timestamp, "CertStopDate" timestamp, "IneligibilityDate" timestamp, "CashAidTermDate" timestamp,
               "FamilyTermDate" timestamp, "IncomeTotal" numeric, "Size" integer, "Rank" integer, "Percentile" numeric, "FamilyFeeType" integer,
               "CurrentFeeEffectiveDate" timestamp, "FullTimeFee" numeric, "PartTimeFee" numeric, "TANFDecision" text, "SingleParentDecision" text,
               "ChildID" integer, "FirstName" text, "LastName" text, "BirthDate" timestamp, "Childage" integer, "ChildTermDate" timestamp, "SSN" text,
               "ScheduleID" integer, "Startdate" timestamp, "STopDate" timestamp, "ProviderID" integer, "ProviderName" text, "ProviderType" text,
               "ClassroomName" text, "ProgramID" integer, "Programname" text, "AgencyOwnedCenterDecision" text, "Address1" text, "Address2" text,
               "City" text, "State" text, "ZipCode" text, "AgencyHeader" text, "SortOrderID" bigint, "Cri_DivisionName" text, "Cri_FamilyID" integer)
LANGUAGE sql STABLE AS $$
    WITH r AS (
        SELECT f."FamilyID", f."PrimaryFirstName", f."PrimaryLastName", f."PrimaryFirstName" || ' ' || f."PrimaryLastName" fam,
               CASE WHEN coalesce("criUseMainAddress", 1) = 1 OR f."MailAddress1" IS NULL THEN f."Address1" ELSE f."MailAddress1" END a1,
               CASE WHEN coalesce("criUseMainAddress", 1) = 1 OR f."MailAddress1" IS NULL THEN f."Address2" ELSE f."MailAddress2" END a2,
               CASE WHEN coalesce("criUseMainAddress", 1) = 1 OR f."MailAddress1" IS NULL THEN f."City" ELSE f."MailCity" END ci,
               CASE WHEN coalesce("criUseMainAddress", 1) = 1 OR f."MailAddress1" IS NULL THEN f."State" ELSE f."MailState" END st,
               CASE WHEN coalesce("criUseMainAddress", 1) = 1 OR f."MailAddress1" IS NULL THEN f."ZipCode" ELSE f."MailZipCode" END zi,
               f."PrimaryHomePhone", f."PrimaryCellPhone", f."PrimaryEmailAddress", f."PrimarySSN", sp."FirstName" sf, sp."LastName" sl,
               f."FirstServedDate", f."CertStartDate", f."CertStopDate", f."IneligibilityDate", f."CashAidTermDate", f."TermDate" ft,
               h."IncomeTotal", h."Size"::int sz, h."Rank"::int rk, h."Percentile", h."FamilyFeeType"::int fft, h."FamilyFeeEffectiveDate",
               ff."FTFee", ff."PTFee", CASE WHEN f."OnAid" THEN 'Yes' ELSE 'No' END tanf, CASE WHEN f."SingleParent" THEN 'Yes' ELSE 'No' END single,
               c."ChildID", c."FirstName", c."LastName", c."BirthDate", extract(year FROM age(current_date, c."BirthDate"))::int age, c."TermDate" ct, c."SSN",
               s."ScheduleID", s."StartDate", s."StopDate", pr."ProviderID", pr."ProviderName", pt."ProviderType", cl."ClassName",
               sd."ProgramID", p."ProgramName", CASE WHEN pr."AgencyOwnedCenter" THEN 'Yes' ELSE 'No' END aoc,
               pr."Address1" pa1, pr."Address2" pa2, pr."City" pci, pr."State" pst, pr."ZipCode" pzi,
               (SELECT a."AgencyName" FROM "tblAgency" a ORDER BY a."AgencyID" LIMIT 1) agency,
               (SELECT d."Division" FROM "tlkpDivision" d WHERE d."DivisionID" = "criDivisionID") div
        FROM "tblFamily" f
        LEFT JOIN LATERAL (SELECT x."FirstName", x."LastName" FROM "tlnkFamilySpecialist" fs JOIN "tlkpSpecialist" x ON x."SpecialistID" = fs."SpecialistID"
                           WHERE fs."FamilyID" = f."FamilyID" ORDER BY fs."PrimarySpecialist" DESC LIMIT 1) sp ON true
        LEFT JOIN LATERAL (SELECT * FROM "tblFamilyIncomeFeeHistory" x WHERE x."FamilyID" = f."FamilyID" ORDER BY x."EffectiveDate" DESC LIMIT 1) h ON true
        LEFT JOIN LATERAL (SELECT x."FTFee", x."PTFee" FROM "tsysFamilyFee" x WHERE x."FamilySize" = h."Size" AND x."FamilyIncome" <= coalesce(h."IncomeTotal", 0)
                           AND x."EffectiveDate" <= h."EffectiveDate" ORDER BY x."EffectiveDate" DESC, x."FamilyIncome" DESC LIMIT 1) ff ON true
        LEFT JOIN "tblChild" c ON c."FamilyID" = f."FamilyID"
        LEFT JOIN "tblSchedule" s ON s."ChildID" = c."ChildID"
             AND s."StartDate" <= coalesce("criScheduleDateTo", 'infinity') AND coalesce(s."StopDate", 'infinity') >= coalesce("criScheduleDateFrom", '-infinity')
        LEFT JOIN LATERAL (SELECT x."ProgramID" FROM "tblScheduleDetail" x WHERE x."ScheduleID" = s."ScheduleID" ORDER BY x."ScheduleDetailID" LIMIT 1) sd ON true
        LEFT JOIN "tblProgram" p ON p."ProgramID" = sd."ProgramID"
        LEFT JOIN "tblProvider" pr ON pr."ProviderID" = s."ProviderID"
        LEFT JOIN "tlkpProviderType" pt ON pt."ProviderTypeID" = pr."ProviderTypeID"
        LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = s."ClassroomID"
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
          AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = "criSpecialistID"))
          AND (coalesce("criSpanish", 0) NOT IN (1, 2) OR coalesce(f."Spanish", false) = ("criSpanish" = 1))
          AND (coalesce("criSingleParent", 0) NOT IN (1, 2) OR coalesce(f."SingleParent", false) = ("criSingleParent" = 1))
          AND (coalesce("criTANF", 0) NOT IN (1, 2) OR coalesce(f."OnAid", false) = ("criTANF" = 1))
          AND ("criZipCodeFrom" IS NULL OR f."ZipCode" >= "criZipCodeFrom") AND ("criZipCodeTo" IS NULL OR f."ZipCode" <= "criZipCodeTo")
          AND ("criFirstServedFrom" IS NULL OR f."FirstServedDate" >= "criFirstServedFrom") AND ("criFirstServedTo" IS NULL OR f."FirstServedDate" <= "criFirstServedTo")
          AND ("criCertStartFrom" IS NULL OR f."CertStartDate" >= "criCertStartFrom") AND ("criCertStartTo" IS NULL OR f."CertStartDate" <= "criCertStartTo")
          AND ("criCertStopFrom" IS NULL OR f."CertStopDate" >= "criCertStopFrom") AND ("criCertStopTo" IS NULL OR f."CertStopDate" <= "criCertStopTo")
          AND ("criCashAidTermDateFrom" IS NULL OR f."CashAidTermDate" >= "criCashAidTermDateFrom") AND ("criCashAidTermDateTo" IS NULL OR f."CashAidTermDate" <= "criCashAidTermDateTo")
          AND ("criIneligibilityDateFrom" IS NULL OR f."IneligibilityDate" >= "criIneligibilityDateFrom") AND ("criIneligibilityDateTo" IS NULL OR f."IneligibilityDate" <= "criIneligibilityDateTo")
          AND (coalesce("criFamilyTermShow", 0) <> 1 OR (f."TermDate" IS NOT NULL AND f."TermDate" BETWEEN coalesce("criFamilyTermFrom", '-infinity') AND coalesce("criFamilyTermTo", 'infinity')))
          AND (coalesce("criFamilyTermShow", 0) <> 2 OR f."TermDate" IS NULL)
          AND (coalesce("criSizeFrom", 0) = 0 OR h."Size" >= "criSizeFrom") AND (coalesce("criSizeTo", 0) = 0 OR h."Size" <= "criSizeTo")
          AND (coalesce("criIncomeTotalFrom", 0) = 0 OR h."IncomeTotal" >= "criIncomeTotalFrom") AND (coalesce("criIncomeTotalTo", 0) = 0 OR h."IncomeTotal" <= "criIncomeTotalTo")
          AND (coalesce("criChildID", 0) = 0 OR c."ChildID" = "criChildID") AND (coalesce("criProgramID", 0) = 0 OR sd."ProgramID" = "criProgramID")
          AND (coalesce("criProgramGroupID", 0) = 0 OR p."ProgramGroupID" = "criProgramGroupID")
          AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID") AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID")
          AND (coalesce("criProviderTypeID", '') IN ('', '0') OR pr."ProviderTypeID"::text = ANY (string_to_array(replace("criProviderTypeID", ' ', ''), ',')))
          AND (coalesce("criAgencyOwnedCenter", 0) NOT IN (1, 2) OR coalesce(pr."AgencyOwnedCenter", false) = ("criAgencyOwnedCenter" = 1))
          AND ("criChildAgeFrom" IS NULL OR extract(year FROM age(current_date, c."BirthDate")) >= "criChildAgeFrom")
          AND ("criChildAgeTo" IS NULL OR extract(year FROM age(current_date, c."BirthDate")) <= "criChildAgeTo")
          AND (coalesce("criChildTermShow", 0) <> 1 OR (c."TermDate" IS NOT NULL AND c."TermDate" BETWEEN coalesce("criChildTermFrom", '-infinity') AND coalesce("criChildTermTo", 'infinity')))
          AND (coalesce("criChildTermShow", 0) <> 2 OR c."TermDate" IS NULL)
          AND ("criChildLOAStartFrom" IS NULL OR c."LOAStartDate" >= "criChildLOAStartFrom") AND ("criChildLOAStartTo" IS NULL OR c."LOAStartDate" <= "criChildLOAStartTo")
          AND ("criChildLOAStopFrom" IS NULL OR c."LOAStopDate" >= "criChildLOAStopFrom") AND ("criChildLOAStopTo" IS NULL OR c."LOAStopDate" <= "criChildLOAStopTo"))
    SELECT DISTINCT ON (CASE coalesce("criReportFormat", 1) WHEN 2 THEN r."FamilyID"::text WHEN 3 THEN r."ProviderID"::text
                        ELSE r."FamilyID" || '-' || coalesce(r."ChildID", 0) || '-' || coalesce(r."ScheduleID", 0) END)
           r."FamilyID", r."PrimaryFirstName", r."PrimaryLastName", r.fam, r.a1, r.a2, r.ci, r.st, r.zi, r."PrimaryHomePhone", r."PrimaryCellPhone",
           r."PrimaryEmailAddress", r."PrimarySSN", r.sf, r.sl, r."FirstServedDate", r."CertStartDate", r."CertStopDate", r."IneligibilityDate",
           r."CashAidTermDate", r.ft, r."IncomeTotal", r.sz, r.rk, r."Percentile", r.fft, r."FamilyFeeEffectiveDate", r."FTFee", r."PTFee", r.tanf, r.single,
           r."ChildID", r."FirstName", r."LastName", r."BirthDate", r.age, r.ct, r."SSN", r."ScheduleID", r."StartDate", r."StopDate", r."ProviderID",
           r."ProviderName", r."ProviderType", r."ClassName", r."ProgramID", r."ProgramName", r.aoc, r.pa1, r.pa2, r.pci, r.pst, r.pzi, r.agency,
           dense_rank() OVER (ORDER BY r."FamilyID"), r.div, "criFamilyID"
    FROM r
    WHERE coalesce("criReportFormat", 1) <> 3 OR r."ProviderID" IS NOT NULL
    ORDER BY CASE coalesce("criReportFormat", 1) WHEN 2 THEN r."FamilyID"::text WHEN 3 THEN r."ProviderID"::text
             ELSE r."FamilyID" || '-' || coalesce(r."ChildID", 0) || '-' || coalesce(r."ScheduleID", 0) END
$$;

-- The same with the provider type as one ID (the export sends the integer field ProviderTypeID).
CREATE OR REPLACE FUNCTION "srptFamily"("criProviderTypeID" integer, "criDivisionID" integer DEFAULT NULL,
    "criFamilyID" integer DEFAULT NULL,
    "criSpecialistID" integer DEFAULT NULL,
    "criFamilyStatusID" integer DEFAULT NULL,
    "criFamilyStatusFrom" timestamp DEFAULT NULL,
    "criFamilyStatusTo" timestamp DEFAULT NULL,
    "criEthnicityID" integer DEFAULT NULL,
    "criNativeLanguageID" integer DEFAULT NULL,
    "criSpanish" integer DEFAULT NULL,
    "criSingleParent" integer DEFAULT NULL,
    "criNeedStatusID" integer DEFAULT NULL,
    "criNeedStatusStartDate" timestamp DEFAULT NULL,
    "criNeedStatusStopDate" timestamp DEFAULT NULL,
    "criEligibilityID" integer DEFAULT NULL,
    "criTANF" integer DEFAULT NULL,
    "criZipCodeFrom" text DEFAULT NULL,
    "criZipCodeTo" text DEFAULT NULL,
    "criCashAidTermDateFrom" timestamp DEFAULT NULL,
    "criCashAidTermDateTo" timestamp DEFAULT NULL,
    "criFirstServedFrom" timestamp DEFAULT NULL,
    "criFirstServedTo" timestamp DEFAULT NULL,
    "criCertStartFrom" timestamp DEFAULT NULL,
    "criCertStartTo" timestamp DEFAULT NULL,
    "criCertStopFrom" timestamp DEFAULT NULL,
    "criCertStopTo" timestamp DEFAULT NULL,
    "criZipCodeGroupID" integer DEFAULT NULL,
    "criFamilyTermShow" integer DEFAULT NULL,
    "criFamilyTerminationReasonID" integer DEFAULT NULL,
    "criFamilyTermFrom" timestamp DEFAULT NULL,
    "criFamilyTermTo" timestamp DEFAULT NULL,
    "criIneligibilityDateFrom" timestamp DEFAULT NULL,
    "criIneligibilityDateTo" timestamp DEFAULT NULL,
    "criIncomeTotalFrom" numeric DEFAULT NULL,
    "criIncomeTotalTo" numeric DEFAULT NULL,
    "criRankFrom" integer DEFAULT NULL,
    "criRankTo" integer DEFAULT NULL,
    "criSizeFrom" integer DEFAULT NULL,
    "criSizeTo" integer DEFAULT NULL,
    "criPercentileFrom" numeric DEFAULT NULL,
    "criPercentileTo" numeric DEFAULT NULL,
    "criCurrentFeeEffectiveDateFrom" timestamp DEFAULT NULL,
    "criCurrentFeeEffectiveDateTo" timestamp DEFAULT NULL,
    "criChildID" integer DEFAULT NULL,
    "criProgramID" integer DEFAULT NULL,
    "criProgramGroupID" integer DEFAULT NULL,
    "criSpecialNeeds" integer DEFAULT NULL,
    "criExceptionalNeeds" integer DEFAULT NULL,
    "criSeverelyHandicapped" integer DEFAULT NULL,
    "criChildStatusID" integer DEFAULT NULL,
    "criChildStatusFrom" timestamp DEFAULT NULL,
    "criChildStatusTo" timestamp DEFAULT NULL,
    "criProtectiveServices" integer DEFAULT NULL,
    "criAgencyOwnedCenter" integer DEFAULT NULL,
    "criChildAgeFrom" numeric DEFAULT NULL,
    "criChildAgeTo" numeric DEFAULT NULL,
    "criEnrolledStartDate" timestamp DEFAULT NULL,
    "criEnrolledStopDate" timestamp DEFAULT NULL,
    "criChildTermShow" integer DEFAULT NULL,
    "criChildTerminationReasonID" integer DEFAULT NULL,
    "criChildTermFrom" timestamp DEFAULT NULL,
    "criChildTermTo" timestamp DEFAULT NULL,
    "criChildLOAStartFrom" timestamp DEFAULT NULL,
    "criChildLOAStartTo" timestamp DEFAULT NULL,
    "criChildLOAStopFrom" timestamp DEFAULT NULL,
    "criChildLOAStopTo" timestamp DEFAULT NULL,
    "criChildEthnicityID" integer DEFAULT NULL,
    "criChildRaceID" integer DEFAULT NULL,
    "criSchoolID" integer DEFAULT NULL,
    "criSchoolTrackID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL,
    "criScheduleDateFrom" timestamp DEFAULT NULL,
    "criScheduleDateTo" timestamp DEFAULT NULL,
    "criClassroomID" integer DEFAULT NULL,
    "criSortBy" boolean DEFAULT NULL,
    "criReportFormat" integer DEFAULT NULL,
    "criUseMainAddress" integer DEFAULT NULL,
    "criExport" integer DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "PrimaryFirstName" text, "PrimaryLastName" text, "FamilyName" text, "FamilyAddress1" text,
               "FamilyAddress2" text, "FamilyCity" text, "FamilyState" text, "FamilyZipCode" text, "PrimaryHomePhone" text, "PrimaryCellPhone" text,
               "PrimaryEmailAddress" text, "PrimarySSN" text, "sFirstName" text, "sLastName" text, "FirstServedDate" timestamp,
               "CertstartDate" timestamp, "CertStopDate" timestamp, "IneligibilityDate" timestamp, "CashAidTermDate" timestamp,
               "FamilyTermDate" timestamp, "IncomeTotal" numeric, "Size" integer, "Rank" integer, "Percentile" numeric, "FamilyFeeType" integer,
               "CurrentFeeEffectiveDate" timestamp, "FullTimeFee" numeric, "PartTimeFee" numeric, "TANFDecision" text, "SingleParentDecision" text,
               "ChildID" integer, "FirstName" text, "LastName" text, "BirthDate" timestamp, "Childage" integer, "ChildTermDate" timestamp, "SSN" text,
               "ScheduleID" integer, "Startdate" timestamp, "STopDate" timestamp, "ProviderID" integer, "ProviderName" text, "ProviderType" text,
               "ClassroomName" text, "ProgramID" integer, "Programname" text, "AgencyOwnedCenterDecision" text, "Address1" text, "Address2" text,
               "City" text, "State" text, "ZipCode" text, "AgencyHeader" text, "SortOrderID" bigint, "Cri_DivisionName" text, "Cri_FamilyID" integer)
LANGUAGE sql STABLE AS $$
    SELECT * FROM "srptFamily"("criDivisionID" => "criDivisionID", "criFamilyID" => "criFamilyID", "criSpecialistID" => "criSpecialistID", "criFamilyStatusID" => "criFamilyStatusID", "criFamilyStatusFrom" => "criFamilyStatusFrom", "criFamilyStatusTo" => "criFamilyStatusTo", "criEthnicityID" => "criEthnicityID", "criNativeLanguageID" => "criNativeLanguageID", "criSpanish" => "criSpanish", "criSingleParent" => "criSingleParent", "criNeedStatusID" => "criNeedStatusID", "criNeedStatusStartDate" => "criNeedStatusStartDate", "criNeedStatusStopDate" => "criNeedStatusStopDate", "criEligibilityID" => "criEligibilityID", "criTANF" => "criTANF", "criZipCodeFrom" => "criZipCodeFrom", "criZipCodeTo" => "criZipCodeTo", "criCashAidTermDateFrom" => "criCashAidTermDateFrom", "criCashAidTermDateTo" => "criCashAidTermDateTo", "criFirstServedFrom" => "criFirstServedFrom", "criFirstServedTo" => "criFirstServedTo", "criCertStartFrom" => "criCertStartFrom", "criCertStartTo" => "criCertStartTo", "criCertStopFrom" => "criCertStopFrom", "criCertStopTo" => "criCertStopTo", "criZipCodeGroupID" => "criZipCodeGroupID", "criFamilyTermShow" => "criFamilyTermShow", "criFamilyTerminationReasonID" => "criFamilyTerminationReasonID", "criFamilyTermFrom" => "criFamilyTermFrom", "criFamilyTermTo" => "criFamilyTermTo", "criIneligibilityDateFrom" => "criIneligibilityDateFrom", "criIneligibilityDateTo" => "criIneligibilityDateTo", "criIncomeTotalFrom" => "criIncomeTotalFrom", "criIncomeTotalTo" => "criIncomeTotalTo", "criRankFrom" => "criRankFrom", "criRankTo" => "criRankTo", "criSizeFrom" => "criSizeFrom", "criSizeTo" => "criSizeTo", "criPercentileFrom" => "criPercentileFrom", "criPercentileTo" => "criPercentileTo", "criCurrentFeeEffectiveDateFrom" => "criCurrentFeeEffectiveDateFrom", "criCurrentFeeEffectiveDateTo" => "criCurrentFeeEffectiveDateTo", "criChildID" => "criChildID", "criProgramID" => "criProgramID", "criProgramGroupID" => "criProgramGroupID", "criSpecialNeeds" => "criSpecialNeeds", "criExceptionalNeeds" => "criExceptionalNeeds", "criSeverelyHandicapped" => "criSeverelyHandicapped", "criChildStatusID" => "criChildStatusID", "criChildStatusFrom" => "criChildStatusFrom", "criChildStatusTo" => "criChildStatusTo", "criProtectiveServices" => "criProtectiveServices", "criAgencyOwnedCenter" => "criAgencyOwnedCenter", "criChildAgeFrom" => "criChildAgeFrom", "criChildAgeTo" => "criChildAgeTo", "criEnrolledStartDate" => "criEnrolledStartDate", "criEnrolledStopDate" => "criEnrolledStopDate", "criChildTermShow" => "criChildTermShow", "criChildTerminationReasonID" => "criChildTerminationReasonID", "criChildTermFrom" => "criChildTermFrom", "criChildTermTo" => "criChildTermTo", "criChildLOAStartFrom" => "criChildLOAStartFrom", "criChildLOAStartTo" => "criChildLOAStartTo", "criChildLOAStopFrom" => "criChildLOAStopFrom", "criChildLOAStopTo" => "criChildLOAStopTo", "criProviderTypeID" => "criProviderTypeID"::text, "criChildEthnicityID" => "criChildEthnicityID", "criChildRaceID" => "criChildRaceID", "criSchoolID" => "criSchoolID", "criSchoolTrackID" => "criSchoolTrackID", "criProviderID" => "criProviderID", "criScheduleDateFrom" => "criScheduleDateFrom", "criScheduleDateTo" => "criScheduleDateTo", "criClassroomID" => "criClassroomID", "criSortBy" => "criSortBy", "criReportFormat" => "criReportFormat", "criUseMainAddress" => "criUseMainAddress", "criExport" => "criExport")
$$;

-- A family's employment for the family report's employment sub-report.
CREATE OR REPLACE FUNCTION "srptFamily_Employment"("criFamilyID" integer DEFAULT 0)
RETURNS TABLE ("FamilyEmploymentID" integer, "ParentType" text, "CompanyName" text, "IndustryType" text, "EffectiveStartDate" timestamp,
               "EffectiveStopDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT e."FamilyEmploymentID", CASE e."ParentTypeID" WHEN 2 THEN 'Secondary' ELSE 'Primary' END, e."CompanyName", i."IndustryType",
           e."StartDate", e."StopDate"
    FROM "tblFamilyEmployment" e LEFT JOIN "tlkpIndustryType" i ON i."IndustryTypeID" = e."IndustryTypeID"
    WHERE e."FamilyID" = "criFamilyID"
    ORDER BY e."ParentTypeID", e."StartDate"
$$;

-- A family's statement: the A/R ledger lines in the period (charges positive, payments and credits negative), each
-- line's amount as its Balance (the report sums them as it goes), the first with the balance brought forward added
-- (PriorCharges, on the first line: the lines before StartDate); each line's amount net of credits (CurrentCharges,
-- summed by the report; ZENLELIX adds the sum to the prior charges as the amount due); the family's and agency's
-- addresses. TerminatedStatus 1 all families, 2 the terminated only, 0 those not terminated; BalanceType 1 families
-- owing, 2 those in credit, else all; Void 1 the voided lines; Paperless 1 or 0 the families that take paperless
-- statements or not, 2 all. (The line's provider and child serve the agencies' layouts below.)
CREATE OR REPLACE FUNCTION "srptFamilyFeeStatement"("criFamilyID" integer DEFAULT NULL, "criInvoiceID" integer DEFAULT NULL,
    "criDataSource" integer DEFAULT 0, "criBalanceType" integer DEFAULT 0, "criAgencyID" integer DEFAULT NULL,
    "criTransactionTypeID" integer DEFAULT 0, "criFamilyTerminatedStatus" integer DEFAULT 0, "criProgramID" integer DEFAULT 0,
    "criSpecialistID" integer DEFAULT NULL, "criVoid" integer DEFAULT 0, "criProviderID" integer DEFAULT NULL,
    "criLimitToProgram" boolean DEFAULT false, "criReferenceNum" text DEFAULT NULL, "criDivisionID" integer DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criPaperless" integer DEFAULT 2)
RETURNS TABLE ("FamilyID" integer, "FamilyName" text, "FamilyAddress" text, "FamilyCity" text, "FamilyState" text, "FamilyZip" text,
               "SpecialistName" text, "AgencyName" text, "AgencyAddress" text, "AgencyPhone" text, "ACity" text, "AState" text,
               "AZipCode" text, "AgencyCityStZip" text, "StatementStart" timestamp, "StatementStop" timestamp, "ProgramID" integer,
               "InvoiceID" integer, "InvoiceDate" timestamp, "InvoiceDateChar" text, "Description" text, "Charges" numeric, "Credit" numeric,
               "Balance" numeric, "PriorCharges" numeric, "CurrentCharges" numeric, "PaymentPlanDate" timestamp, "PaymentPlanText" text,
               "ProviderID" integer, "ChildID" integer)
LANGUAGE sql STABLE AS $$
    WITH l AS (
        SELECT l.*, coalesce(l."InvoiceDate", l."LedgerDate") d FROM "tblARLedger" l
        WHERE coalesce(l."Void", false) = (coalesce("criVoid", 0) = 1)
          AND (coalesce("criInvoiceID", 0) = 0 OR l."InvoiceID" = "criInvoiceID")
          AND (coalesce("criTransactionTypeID", 0) = 0 OR l."TransactionTypeID" = "criTransactionTypeID")
          AND (NOT coalesce("criLimitToProgram", false) OR coalesce("criProgramID", 0) = 0 OR l."ProgramID" = "criProgramID")
          AND (coalesce("criProviderID", 0) = 0 OR l."ProviderID" = "criProviderID")
          AND ("criReferenceNum" IS NULL OR l."ReferenceNo" = "criReferenceNum")),
    fam AS (
        SELECT f.*, coalesce((SELECT sum(l."Total") FROM l WHERE l."FamilyID" = f."FamilyID" AND l.d < "criStartDate"), 0) prior,
               coalesce((SELECT sum(l."Total") FROM l WHERE l."FamilyID" = f."FamilyID" AND l.d <= coalesce("criStopDate", 'infinity')), 0) bal
        FROM "tblFamily" f
        WHERE (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID") AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criFamilyTerminatedStatus", 0) <> 0 OR f."TermDate" IS NULL)
          AND (coalesce("criFamilyTerminatedStatus", 0) <> 2 OR f."TermDate" IS NOT NULL)
          AND (coalesce("criPaperless", 2) NOT IN (0, 1) OR coalesce(f."Paperless", false) = ("criPaperless" = 1))
          AND (coalesce("criProgramID", 0) = 0 OR EXISTS (SELECT 1 FROM l WHERE l."FamilyID" = f."FamilyID" AND l."ProgramID" = "criProgramID"))
          AND (coalesce("criSpecialistID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = "criSpecialistID")))
    SELECT f."FamilyID", f."PrimaryFirstName" || ' ' || f."PrimaryLastName", trim(f."Address1" || ' ' || coalesce(f."Address2", '')), f."City", f."State", f."ZipCode",
           (SELECT sp."FirstName" || ' ' || sp."LastName" FROM "tlnkFamilySpecialist" fs JOIN "tlkpSpecialist" sp ON sp."SpecialistID" = fs."SpecialistID"
            WHERE fs."FamilyID" = f."FamilyID" ORDER BY fs."PrimarySpecialist" DESC LIMIT 1),
           a."AgencyName", a."Address1", a."Phone", a."City", a."State", a."ZipCode", a."City" || ', ' || a."State" || ' ' || a."ZipCode",
           "criStartDate", "criStopDate", l."ProgramID", l."InvoiceID", l."InvoiceDate", to_char(l.d, 'MM/DD/YYYY'), coalesce(l."Description", t."TransactionType"),
           CASE WHEN l."Total" > 0 THEN l."Total" ELSE 0 END, CASE WHEN l."Total" < 0 THEN -l."Total" ELSE 0 END,
           l."Total" + CASE WHEN row_number() OVER (PARTITION BY f."FamilyID" ORDER BY l.d, l."LedgerID") = 1 THEN f.prior ELSE 0 END,
           CASE WHEN row_number() OVER (PARTITION BY f."FamilyID" ORDER BY l.d, l."LedgerID") = 1 THEN f.prior ELSE 0 END,
           l."Total", f."PaymentPlanDate",
           CASE WHEN f."PaymentPlanDate" IS NOT NULL THEN 'Payment plan from ' || to_char(f."PaymentPlanDate", 'MM/DD/YYYY') END,
           l."ProviderID", l."ChildID"
    FROM fam f
    JOIN l ON l."FamilyID" = f."FamilyID" AND l.d BETWEEN coalesce("criStartDate", '-infinity') AND coalesce("criStopDate", 'infinity')
    LEFT JOIN "tlkpTransactionType" t ON t."TransactionTypeID" = l."TransactionTypeID"
    LEFT JOIN "tblAgency" a ON a."AgencyID" = coalesce(nullif("criAgencyID", 0), (SELECT min(x."AgencyID") FROM "tblAgency" x))
    WHERE (coalesce("criBalanceType", 0) <> 1 OR f.bal > 0) AND (coalesce("criBalanceType", 0) <> 2 OR f.bal < 0)
    ORDER BY f."PrimaryLastName", f."PrimaryFirstName", f."FamilyID", l.d, l."LedgerID"
$$;

-- Food program applications as of the effective date: for each family with a child scheduled then (at the provider
-- and classroom asked for), one row a child (DetailType 1: name, foster) and one a parent (DetailType 2: name and the
-- monthly income of the family's latest income record by then, by source: wages, child support, social security,
-- other), with the household size and income and the food program band they fall in (tlkpFoodProgramEligibility:
-- Free, Reduced, else Ineligible). ExcludeNoIncomeFamilies leaves out families with no income. The header (HDR_) is the
-- family division's saved application header.
CREATE OR REPLACE FUNCTION "srptFoodProgramApplication"("criEffectiveDate" timestamp DEFAULT NULL, "criDivisionID" integer DEFAULT 0,
    "criChildID" integer DEFAULT 0, "criFamilyID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0, "criClassroomID" integer DEFAULT 0,
    "criExcludeNoIncomeFamilies" boolean DEFAULT false)
RETURNS TABLE ("FamilyID" integer, "ReportYear" integer, "Spanish" boolean, "PrimarySSN" text, "PrimaryHomePhone" text, "WorkPhone" text,
               "FoodProgramCaseNumber" text, "CalWORKsID" text, "FDPIRID" text, "HouseHoldSize" integer, "FoodProgramSize" integer,
               "TotalHouseHoldIncome" numeric, "WaiveFoodProgramEligibility" integer, "FoodProgramFree" integer, "FoodProgramReduced" integer,
               "FoodProgramIneligible" integer, "HasFosterChild" integer, "AllFosterChild" integer, "DetailType" integer, "ChildID" integer,
               "MemberFirstName" text, "MemberLastName" text, "MemberMiddleInitial" text, "MemberName" text, "FosterChild" integer, "FosterChildNo" integer,
               "WorkerIncome" numeric, "ChildSupportIncome" numeric, "SSIncome" numeric, "OtherIncome" numeric,
               "HDR_CenterName" text, "HDR_Address" text, "HDR_City" text, "HDR_ZipCode" text, "HDR_PhoneNumber" text)
LANGUAGE sql STABLE AS $$
    WITH kids AS (
        SELECT DISTINCT c.* FROM "tblChild" c
        JOIN "tblSchedule" s ON s."ChildID" = c."ChildID"
            AND s."StartDate" <= coalesce("criEffectiveDate", current_date) AND coalesce(s."StopDate", 'infinity') >= coalesce("criEffectiveDate", current_date)
        WHERE c."TermDate" IS NULL AND NOT coalesce(c."ExcludeFromFoodProgram", false)
          AND (coalesce("criChildID", 0) = 0 OR c."ChildID" = "criChildID") AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
          AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID")),
    fam AS (
        SELECT f.*, h."IncomeFeeID", coalesce(h."FoodProgramSize", h."Size")::int sz, coalesce(h."FoodProgramIncomeTotal", h."IncomeTotal", 0) inc,
               coalesce(h."WaiveFoodProgramEligibility", false) waive,
               (SELECT trim(st."FoodProgramEligibilityStatusCode") FROM "tlkpFoodProgramEligibility" x
                JOIN "tlkpFoodProgramEligibilityStatus" st ON st."FoodProgramEligibilityStatusID" = x."FoodProgramEligibilityStatusID"
                WHERE x."FamilySize" = coalesce(h."FoodProgramSize", h."Size") AND x."EffectiveDate" <= coalesce("criEffectiveDate", current_date)
                  AND coalesce(h."FoodProgramIncomeTotal", h."IncomeTotal", 0) BETWEEN x."IncomeStart" AND coalesce(x."IncomeStop", 'infinity')
                ORDER BY x."EffectiveDate" DESC LIMIT 1) band,
               (SELECT bool_or(coalesce(k."FosterChild", false)) FROM kids k WHERE k."FamilyID" = f."FamilyID") anyfoster,
               (SELECT bool_and(coalesce(k."FosterChild", false)) FROM kids k WHERE k."FamilyID" = f."FamilyID") allfoster
        FROM "tblFamily" f
        LEFT JOIN LATERAL (SELECT * FROM "tblFamilyIncomeFeeHistory" x WHERE x."FamilyID" = f."FamilyID"
                           AND x."EffectiveDate" <= coalesce("criEffectiveDate", current_date) ORDER BY x."EffectiveDate" DESC LIMIT 1) h ON true
        WHERE EXISTS (SELECT 1 FROM kids k WHERE k."FamilyID" = f."FamilyID") AND NOT coalesce(f."ExcludeFromFoodProgram", false)
          AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
          AND (NOT coalesce("criExcludeNoIncomeFamilies", false) OR coalesce(h."FoodProgramIncomeTotal", h."IncomeTotal", 0) > 0)),
    inc AS (
        SELECT i."IncomeFeeID", coalesce(i."FamilyMemberID", 1) m,
               sum(i."IncomeAmount") FILTER (WHERE s."IncomeSource" ~* 'wage|salary|work|employ') w,
               sum(i."IncomeAmount") FILTER (WHERE s."IncomeSource" ~* 'support') cs,
               sum(i."IncomeAmount") FILTER (WHERE s."IncomeSource" ~* 'social|ssi') ss,
               sum(i."IncomeAmount") FILTER (WHERE NOT coalesce(s."IncomeSource", '') ~* 'wage|salary|work|employ|support|social|ssi') o
        FROM "tlnkFamilyIncome" i LEFT JOIN "tlkpIncomeSource" s ON s."IncomeSourceID" = i."IncomeSourceID" GROUP BY 1, 2),
    members AS (
        SELECT k."FamilyID", 1 dt, k."ChildID", k."FirstName" fn, k."LastName" ln, left(k."MiddleName", 1) mi, coalesce(k."FosterChild", false) foster,
               NULL::numeric w, NULL::numeric cs, NULL::numeric ss, NULL::numeric o
        FROM kids k
        UNION ALL
        SELECT f."FamilyID", 2, NULL, p.fn, p.ln, p.mi, false, i.w, i.cs, i.ss, i.o
        FROM fam f
        CROSS JOIN LATERAL (VALUES (1, f."PrimaryFirstName", f."PrimaryLastName", left(f."PrimaryMiddleName", 1)),
                                   (2, f."SecondaryFirstName", f."SecondaryLastName", NULL)) p(m, fn, ln, mi)
        LEFT JOIN inc i ON i."IncomeFeeID" = f."IncomeFeeID" AND i.m = p.m
        WHERE p.fn IS NOT NULL)
    SELECT f."FamilyID", extract(year FROM coalesce("criEffectiveDate", current_date))::int, coalesce(f."Spanish", false), f."PrimarySSN", f."PrimaryHomePhone",
           f."PrimaryWorkPhone", f."FoodProgramCaseNumber", f."CalWORKsID", f."FDPIRID", f.sz, f.sz, f.inc, f.waive::int,
           (f.band = 'F')::int, (f.band = 'R')::int, (coalesce(f.band, '') NOT IN ('F', 'R'))::int, coalesce(f.anyfoster, false)::int,
           coalesce(f.allfoster, false)::int,
           m.dt, m."ChildID", m.fn, m.ln, m.mi, trim(m.fn || ' ' || coalesce(m.mi || '. ', '') || m.ln),
           m.foster::int, (NOT m.foster)::int, m.w, m.cs, m.ss, m.o, hd."CenterName", hd."Address", hd."City", hd."ZipCode", hd."PhoneNumber"
    FROM fam f JOIN members m ON m."FamilyID" = f."FamilyID"
    LEFT JOIN "tblFoodProgramApplicationReport_Header" hd ON hd."DivisionID" = f."DivisionID"
    ORDER BY f."PrimaryLastName", f."FamilyID", m.dt, m.ln, m.fn
$$;

-- The initial (snack sign-in) sheet: for each business week (Monday to Friday) of the dates, the children scheduled
-- that week in each classroom, with its primary parent; the semester is Spring to June, else Fall. AgencyOwnedCenter 1 keeps
-- agency-owned centers, 0 the others, 2 all; SortChild 1 sorts by parent. (The
-- initial sheet report sends its criteria as doubles.)
CREATE OR REPLACE FUNCTION "srptInitialSheet"("criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0,
    "criAgencyOwnedCenter" double precision DEFAULT 2, "criClassroomID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criSortChild" double precision DEFAULT 0)
RETURNS TABLE ("Semester" text, "SemesterYear" integer, "ChildName" text, "ParentName" text, "ClassName" text,
               "BusinessWeekStart" timestamp, "BusinessWeekStop" timestamp, "ProviderName" text, "ClassroomID" integer)
LANGUAGE sql STABLE AS $$
    SELECT * FROM (SELECT DISTINCT CASE WHEN extract(month FROM w) <= 6 THEN 'Spring' ELSE 'Fall' END, extract(year FROM w)::int,
           c."LastName" || ', ' || c."FirstName" "ChildName", f."PrimaryFirstName" || ' ' || f."PrimaryLastName" "ParentName",
           cl."ClassName", w "BusinessWeekStart", w + interval '4 days', pr."ProviderName" "ProviderName", s."ClassroomID"
    FROM "tblSchedule" s
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" pr ON pr."ProviderID" = s."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = s."ClassroomID"
    CROSS JOIN generate_series(date_trunc('week', "criStartDate"), "criStopDate", interval '7 days') w
    WHERE s."StartDate" <= w + interval '4 days' AND coalesce(s."StopDate", w) >= w
      AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
      AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID")
      AND (coalesce("criAgencyOwnedCenter", 2) NOT IN (0, 1) OR coalesce(pr."AgencyOwnedCenter", false) = ("criAgencyOwnedCenter" = 1))
    ) x
    ORDER BY x."ProviderName", x."ClassName", x."BusinessWeekStart", CASE WHEN "criSortChild" = 1 THEN x."ParentName" ELSE x."ChildName" END
$$;

-- Family notices of action. A notice (tlnkFamilyNOA) with its family's name and addresses (the mailing address
-- where one is kept), the agency's (the first) appeal and hearing addresses, the notice's specialist, the family's
-- eligibilities and need statuses in force on the effective date (flags by their names), the fee of the family's
-- income record then (full/part time, by the fee schedule in force for its size and income) and its signature.
CREATE OR REPLACE FUNCTION "srptFamilyNOA_Default"("criNOAID" integer DEFAULT 0)
RETURNS TABLE ("FamilyNOAID" integer, "FamilyID" integer, "TrackingNumber" text, "EffectiveDate" timestamp, "GiveDate" timestamp,
               "FamilyName" text, "SecondaryName" text, "StreetAddress" text, "CityState" text, "ZipCode" text, "PrimaryHomePhone" text,
               "AppealDate1" timestamp, "AppealDate2" timestamp, "CertStartDate" timestamp, "InitialApproval" boolean, "Denied" boolean,
               "Change" boolean, "Terminated" boolean, "DelinquentFee" boolean, "Given" boolean, "Mailed" boolean, "CertifiedMail" boolean,
               "OtherDistribution" boolean, "OtherDistributionDesc" text, "HoursText" text, "NOAText" text, "ActionJustification" text,
               "FamilyFeeType" integer, "PartTimeFee" numeric, "FullTimeFee" numeric, "HourlyFee" numeric, "FeeRateType" text,
               "FeeRateTypeSpanish" text, "AgencyName" text, "Specialist" text, "HearingAgencyName" text, "HearingAgencyStreetAddress" text,
               "HearingAgencyCityState" text, "HearingAgencyZip" text, "AppealsContact" text, "AppealsContactInfo" text,
               "AppealsContactPhone" text, "AppealsContactExtension" text, "HearingAgencyStreetAddress_ZALDEMEX" text,
               "HearingAgencyCityState_ZALDEMEX" text, "HearingAgencyZip_ZALDEMEX" text, "AppealsContact_ZALDEMEX" text,
               "AppealsContactPhone_ZALDEMEX" text, "AppealsFax_ZALDEMEX" text, "AppealsEmail_ZALDEMEX" text, "StateDepartment_ZALDEMEX" text,
               "StateDepartmentDivision_ZALDEMEX" text, "EligibleCPS" boolean, "EligibleCurrentAid" boolean, "EligibleIncome" boolean,
               "EligibleRisk" boolean, "EligibleHomeless" boolean, "NeedCPS" boolean, "NeedRisk" boolean, "NeedHousing" boolean,
               "NeedTraining" boolean, "NeedEmployment" boolean, "NeedIncapacitated" boolean, "Image" text)
LANGUAGE sql STABLE AS $$
    SELECT n."FamilyNOAID", f."FamilyID", n."TrackingNumber", n."EffectiveDate", n."GiveDate",
           trim(f."PrimaryFirstName" || ' ' || f."PrimaryLastName"), nullif(trim(coalesce(f."SecondaryFirstName", '') || ' ' || coalesce(f."SecondaryLastName", '')), ''),
           CASE WHEN f."MailAddress1" IS NOT NULL THEN concat_ws(' ', f."MailAddress1", f."MailAddress2") ELSE concat_ws(' ', f."Address1", f."Address2") END,
           CASE WHEN f."MailAddress1" IS NOT NULL THEN f."MailCity" || ', ' || f."MailState" ELSE f."City" || ', ' || f."State" END,
           CASE WHEN f."MailAddress1" IS NOT NULL THEN f."MailZipCode" ELSE f."ZipCode" END, f."PrimaryHomePhone",
           n."AppealDate", n."AppealDate", f."CertStartDate", coalesce(n."InitialApproval", false), coalesce(n."Denied", false),
           coalesce(n."Change", false), coalesce(n."Terminated", false), coalesce(n."DelinquentFee", false), coalesce(n."Given", false),
           coalesce(n."Mailed", false), coalesce(n."CertifiedMail", false), coalesce(n."OtherDistribution", false), n."OtherDistributionDesc",
           coalesce(n."HoursText", ''), n."NOAText", n."ActionJustification",
           h."FamilyFeeType", ff."PTFee", ff."FTFee", ff."HourlyFee", rt."RateType", rt."RateType",
           a."AgencyName", sp."FirstName" || ' ' || sp."LastName", coalesce(a."AgencyHearingName", a."AgencyName"),
           concat_ws(' ', a."HearingAddress1", a."HearingAddress2"), a."HearingCity" || ', ' || a."HearingState", a."HearingZipCode",
           a."AppealsContact", concat_ws(' ', a."AppealsContact", a."AppealsContactPhone"), a."AppealsContactPhone", a."AppealsContactExtension",
           concat_ws(' ', a."HearingAddress1_ZALDEMEX", a."HearingAddress2_ZALDEMEX"), a."HearingCity_ZALDEMEX" || ', ' || a."HearingState_ZALDEMEX",
           a."HearingZipCode_ZALDEMEX", a."AppealsContact_ZALDEMEX", a."AppealsContactPhone_ZALDEMEX", a."AppealsFax-ZALDEMEX",
           a."AppealsEmail_ZALDEMEX", a."StateDepartment_ZALDEMEX", a."StateDivision_ZALDEMEX",
           coalesce(el.cps, false), coalesce(el.aid, false), coalesce(el.income, false), coalesce(el.risk, false), coalesce(el.homeless, false),
           coalesce(nd.cps, false), coalesce(nd.risk, false), coalesce(nd.housing, false), coalesce(nd.training, false),
           coalesce(nd.employment, false), coalesce(nd.incapacitated, false), im."Image"
    FROM "tlnkFamilyNOA" n
    JOIN "tblFamily" f ON f."FamilyID" = n."FamilyID"
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    LEFT JOIN "tlkpSpecialist" sp ON sp."SpecialistID" = n."SpecialistID"
    LEFT JOIN LATERAL (SELECT * FROM "tblFamilyIncomeFeeHistory" x WHERE x."FamilyID" = f."FamilyID" AND x."EffectiveDate" <= coalesce(n."EffectiveDate", now())
                       ORDER BY x."EffectiveDate" DESC LIMIT 1) h ON true
    LEFT JOIN LATERAL (SELECT * FROM "tsysFamilyFee" x WHERE x."FamilySize" = h."Size" AND x."FamilyIncome" <= coalesce(h."IncomeTotal", 0)
                       AND x."EffectiveDate" <= h."EffectiveDate" ORDER BY x."EffectiveDate" DESC, x."FamilyIncome" DESC LIMIT 1) ff ON true
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = ff."RateTypeID"
    LEFT JOIN LATERAL (SELECT bool_or(e."Eligibility" ~* 'protective|cps') cps, bool_or(e."Eligibility" ~* 'aid|calworks|tanf') aid,
                              bool_or(e."Eligibility" ~* 'income') income, bool_or(e."Eligibility" ~* 'risk') risk,
                              bool_or(e."Eligibility" ~* 'homeless') homeless
                       FROM "tlnkFamilyEligibility" x JOIN "tlkpEligibility" e ON e."EligibilityID" = x."EligibilityID"
                       WHERE x."FamilyID" = f."FamilyID" AND coalesce(x."StartDate", '-infinity') <= coalesce(n."EffectiveDate", now())
                         AND coalesce(x."StopDate", 'infinity') >= coalesce(n."EffectiveDate", now())) el ON true
    LEFT JOIN LATERAL (SELECT bool_or(s."NeedStatus" ~* 'protective|cps') cps, bool_or(s."NeedStatus" ~* 'risk') risk,
                              bool_or(s."NeedStatus" ~* 'hous|homeless') housing, bool_or(s."NeedStatus" ~* 'train|educat|school') training,
                              bool_or(s."NeedStatus" ~* 'employ|work') employment, bool_or(s."NeedStatus" ~* 'incapacit') incapacitated
                       FROM "tlnkFamilyNeedStatus" x JOIN "tlkpNeedStatus" s ON s."NeedStatusID" = x."NeedStatusID"
                       WHERE x."FamilyID" = f."FamilyID" AND coalesce(x."StartDate", '-infinity') <= coalesce(n."EffectiveDate", now())
                         AND coalesce(x."StopDate", 'infinity') >= coalesce(n."EffectiveDate", now())) nd ON true
    LEFT JOIN LATERAL (SELECT i."Image" FROM "tlnkFamilyNOAImage" i WHERE i."FamilyNOAID" = n."FamilyNOAID" ORDER BY i."EntryDate" DESC LIMIT 1) im ON true
    WHERE n."FamilyNOAID" = "criNOAID"
$$;

-- The schedules a notice names (tlnkFamilyNOAChildSchedule): each child's schedule with its program, provider and
-- hours a weekday, regular and vacation (payment type 02); a variable schedule says so in place of its days.
CREATE OR REPLACE FUNCTION "srptFamilyNOA_ChildSchedule"("criNOAID" integer DEFAULT 0)
RETURNS TABLE ("ChildName" text, "BirthDate" timestamp, "ProgramName" text, "ProgramCode" text, "ProviderName" text, "LOA" boolean,
               "NOACode" text, "RegularHours" text, "VacationHours" text,
               "rSunHours" numeric, "rMonHours" numeric, "rTueHours" numeric, "rWedHours" numeric, "rThuHours" numeric, "rFriHours" numeric,
               "rSatHours" numeric, "vSunHours" numeric, "vMonHours" numeric, "vTueHours" numeric, "vWedHours" numeric, "vThuHours" numeric,
               "vFriHours" numeric, "vSatHours" numeric)
LANGUAGE sql STABLE AS $$
    WITH d AS (
        SELECT s."ScheduleID", c."ChildID", c."FirstName" || ' ' || c."LastName" nm, c."BirthDate" bd, coalesce(c."LOA", false) loa,
               p."ProviderName" pn, pr."ProgramName" prn, pr."ProgramCode" prc, pt."PaymentTypeCode" = '02' vac, coalesce(sd."Variable", false) var, k wd,
               CASE WHEN EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" x WHERE x."ScheduleDetailID" = sd."ScheduleDetailID" AND x."DayID" = k)
                    THEN sd."Hours" ELSE 0 END h
        FROM "tlnkFamilyNOAChildSchedule" ns
        JOIN "tblSchedule" s ON s."ScheduleID" = ns."ScheduleID"
        JOIN "tblChild" c ON c."ChildID" = s."ChildID"
        JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
        JOIN "tblScheduleDetail" sd ON sd."ScheduleID" = s."ScheduleID"
        LEFT JOIN "tblProgram" pr ON pr."ProgramID" = sd."ProgramID"
        LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = sd."PaymentTypeID"
        CROSS JOIN generate_series(1, 7) k
        WHERE ns."FamilyNOAID" = "criNOAID")
    SELECT nm, bd, min(prn), min(prc), pn, loa, NULL::text,
           CASE WHEN bool_or(var AND NOT coalesce(vac, false)) THEN 'Variable' ELSE '' END, CASE WHEN bool_or(var AND vac) THEN 'Variable' ELSE '' END,
           coalesce(sum(h) FILTER (WHERE wd = 1 AND NOT coalesce(vac, false)), 0), coalesce(sum(h) FILTER (WHERE wd = 2 AND NOT coalesce(vac, false)), 0),
           coalesce(sum(h) FILTER (WHERE wd = 3 AND NOT coalesce(vac, false)), 0), coalesce(sum(h) FILTER (WHERE wd = 4 AND NOT coalesce(vac, false)), 0),
           coalesce(sum(h) FILTER (WHERE wd = 5 AND NOT coalesce(vac, false)), 0), coalesce(sum(h) FILTER (WHERE wd = 6 AND NOT coalesce(vac, false)), 0),
           coalesce(sum(h) FILTER (WHERE wd = 7 AND NOT coalesce(vac, false)), 0),
           coalesce(sum(h) FILTER (WHERE wd = 1 AND vac), 0), coalesce(sum(h) FILTER (WHERE wd = 2 AND vac), 0), coalesce(sum(h) FILTER (WHERE wd = 3 AND vac), 0),
           coalesce(sum(h) FILTER (WHERE wd = 4 AND vac), 0), coalesce(sum(h) FILTER (WHERE wd = 5 AND vac), 0), coalesce(sum(h) FILTER (WHERE wd = 6 AND vac), 0),
           coalesce(sum(h) FILTER (WHERE wd = 7 AND vac), 0)
    FROM d GROUP BY "ScheduleID", "ChildID", nm, bd, pn, loa
    ORDER BY bd, nm
$$;

-- A family letter (NOA type 6): the notice's other text to the family's primary parent at its mailing address, from
-- the notice's specialist, on the agency's (the first) letterhead with its logo.
CREATE OR REPLACE FUNCTION "srptFamilyLetter"("criNOAID" integer DEFAULT 0)
RETURNS TABLE ("OtherText" text, "NOADate" timestamp, "GreetingHeader" text, "PrimaryFirstName" text, "PrimaryLastName" text,
               "StreetAddress" text, "CityState" text, "ZipCode" text, "FamilyPhoneNumber" text, "FirstName" text, "LastName" text,
               "SpecialistTitle" text, "Phone" text, "SpecialistPhone" text, "SpecialistEmail" text, "AgencyName" text,
               "AgencyAddress1" text, "AgencyAddress2" text, "AgencyCity" text, "AgencyState" text, "AgencyZipCode" text,
               "AgencyPhoneNumber" text, "Image" bytea)
LANGUAGE sql STABLE AS $$
    SELECT coalesce(n."OtherText", n."NOAText"), n."NOADate", 'Dear ' || trim(f."PrimaryFirstName" || ' ' || f."PrimaryLastName") || ':',
           f."PrimaryFirstName", f."PrimaryLastName",
           CASE WHEN f."MailAddress1" IS NOT NULL THEN concat_ws(' ', f."MailAddress1", f."MailAddress2") ELSE concat_ws(' ', f."Address1", f."Address2") END,
           CASE WHEN f."MailAddress1" IS NOT NULL THEN f."MailCity" || ', ' || f."MailState" ELSE f."City" || ', ' || f."State" END,
           CASE WHEN f."MailAddress1" IS NOT NULL THEN f."MailZipCode" ELSE f."ZipCode" END, f."PrimaryHomePhone",
           sp."FirstName", sp."LastName", sp."Title", sp."Phone", concat_ws(' x', sp."Phone", sp."Extension"), sp."Email",
           a."AgencyName", a."Address1", a."Address2", a."City", a."State", a."ZipCode", a."Phone", ai."Image"
    FROM "tlnkFamilyNOA" n
    JOIN "tblFamily" f ON f."FamilyID" = n."FamilyID"
    LEFT JOIN "tlkpSpecialist" sp ON sp."SpecialistID" = n."SpecialistID"
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    LEFT JOIN LATERAL (SELECT i."Image" FROM "tblAgencyImage" i WHERE i."AgencyID" = a."AgencyID" ORDER BY i."AgencyImageID" LIMIT 1) ai ON true
    WHERE n."FamilyNOAID" = "criNOAID"
$$;

-- FENVARIO 8501 and 9500 fiscal/attendance reports. One row shape serves the four layouts: a line of days
-- of enrollment, then the accounting entered for the fiscal year (Prior/Current as entered, Total their sum, and the
-- subtotals that the form adds up). db.sh drops the functions before loading, so the type is made again here.
DROP TYPE IF EXISTS "rptcFENVARIOFiscalRow" CASCADE;
CREATE TYPE "rptcFENVARIOFiscalRow" AS ( "Certified" boolean, "Section" text, "ChildHeader" text, "Description" text, "MentalHealthCare" boolean, 
"AdjustmentFactor" numeric, "PriorPeriod" bigint, "DaysOfEnrollment" bigint, "MonthEnding" text, "YearEnding" text, "PriorPeriodDaysOfOperation" 
bigint, "CurrentDaysOfOperation" bigint, "TotalDaysOfOperation" bigint, "PriorPeriodDaysOfAttendance" bigint, "CurrentDaysOfAttendance" bigint, 
"TotalDaysOfAttendance" bigint, "GrandTotalPriorDaysOfOperation" bigint, "GrandTotalCurrentDaysOfOperation" bigint, "GrandTotalDaysOfOperation" 
bigint, "GrandTotalPriorDaysOfAttendance" bigint, "GrandTotalCurrentDaysOfAttendance" bigint, "GrandTotalDaysOfAttendance" bigint, 
"SectionIIIRestrictedIncomeOtherDescription" text, "SectionIIIUnrestrictedIncomeOtherDescription" text, "SectionVOtherDescription" text, 
"SectionVOther2Description" text, "SectionIVIndirectCostsPercentage" numeric, "SectionIVTotalStaffCostPrior" numeric, 
"SectionIVTotalStaffCostCurrent" numeric, "SectionIVTotalStaffCostTotal" numeric, "SectionIIITransferFromReserveSubtotalPrior" numeric, 
"SectionIIITransferFromReserveSubtotalCurrent" numeric, "SectionIIITransferFromReserveSubtotalTotal" numeric, 
"SectionIIIRestrictedIncomeSubtotalPrior" numeric, "SectionIIIRestrictedIncomeSubtotalCurrent" numeric, "SectionIIIRestrictedIncomeSubtotalTotal" 
numeric, "SectionIIIFamilyFeesForCertifiedChildrenPrior" numeric, "SectionIIIFamilyFeesForCertifiedChildrenCurrent" numeric, 
"SectionIIIFamilyFeesForCertifiedChildrenTotal" numeric, "SectionIIIInterestEarnedOnChildDevPrior" numeric, 
"SectionIIIInterestEarnedOnChildDevCurrent" numeric, "SectionIIIInterestEarnedOnChildDevTotal" numeric, "SectionIVStartUpExpensesPrior" numeric, 
"SectionIVStartUpExpensesCurrent" numeric, "SectionIVStartUpExpensesTotal" numeric, "SectionIVTotalAdministrativeCostPrior" numeric, 
"SectionIVTotalAdministrativeCostCurrent" numeric, "SectionIVTotalAdministrativeCostTotal" numeric, "SectionVTotalSupplementalRevenuePrior" numeric, 
"SectionVTotalSupplementalRevenueCurrent" numeric, "SectionVTotalSupplementalRevenueTotal" numeric, "SectionVEnhancementFundingPrior" numeric, 
"SectionVEnhancementFundingCurrent" numeric, "SectionVEnhancementFundingTotal" numeric, "SectionVITotalSupplementalExpensesPrior" numeric, 
"SectionVITotalSupplementalExpensesCurrent" numeric, "SectionVITotalSupplementalExpensesTotal" numeric, "SectionVOtherPrior" numeric, 
"SectionVOtherCurrent" numeric, "SectionVOtherTotal" numeric, "SectionVICertificatedSalariesPrior" numeric, "SectionVICertificatedSalariesCurrent" 
numeric, "SectionVICertificatedSalariesTotal" numeric, "SectionVIClassifiedSalariesPrior" numeric, "SectionVIClassifiedSalariesCurrent" numeric, 
"SectionVIClassifiedSalariesTotal" numeric, "SectionVIEmployeeBenefitsPrior" numeric, "SectionVIEmployeeBenefitsCurrent" numeric, 
"SectionVIEmployeeBenefitsTotal" numeric, "SectionVIBooksAndSuppliesPrior" numeric, "SectionVIBooksAndSuppliesCurrent" numeric, 
"SectionVIBooksAndSuppliesTotal" numeric, "SectionVIServicesAndOtherOperatingExpensesPrior" numeric, 
"SectionVIServicesAndOtherOperatingExpensesCurrent" numeric, "SectionVIServicesAndOtherOperatingExpensesTotal" numeric, 
"SectionVIEquipmentCapitalOutlayPrior" numeric, "SectionVIEquipmentCapitalOutlayCurrent" numeric, "SectionVIEquipmentCapitalOutlayTotal" numeric, 
"SectionVIDepreciationOrUseAllowancePrior" numeric, "SectionVIDepreciationOrUseAllowanceCurrent" numeric, "SectionVIDepreciationOrUseAllowanceTotal" 
numeric, "SectionVIIndirectCostsPrior" numeric, "SectionVIIndirectCostsCurrent" numeric, "SectionVIIndirectCostsTotal" numeric, 
"SectionVINonreimbursableCapitalOutlayPrior" numeric, "SectionVINonreimbursableCapitalOutlayCurrent" numeric, 
"SectionVINonreimbursableCapitalOutlayTotal" numeric, "SectionVOther2Prior" numeric, "SectionVOther2Current" numeric, "SectionVOther2Total" numeric, 
"SectionIIIFamilyFeesForNoncertifiedChildrenPrior" numeric, "SectionIIIFamilyFeesForNoncertifiedChildrenCurrent" numeric, 
"SectionIIIFamilyFeesForNoncertifiedChildrenTotal" numeric, "SectionIIIChildNutritionProgramsPrior" numeric, 
"SectionIIIChildNutritionProgramsCurrent" numeric, "SectionIIIChildNutritionProgramsTotal" numeric, 
"SectionIIITransferFromReserveProfessionalDevelopmentPrior" numeric, "SectionIIITransferFromReserveProfessionalDevelopmentCurrent" numeric, 
"SectionIIITransferFromReserveProfessionalDevelopmentTotal" numeric, "SectionIIICountyMaintenanceOfEffortPrior" numeric, 
"SectionIIICountyMaintenanceOfEffortCurrent" numeric, "SectionIIICountyMaintenanceOfEffortTotal" numeric, "SectionIIIRestrictedIncomeOtherPrior" 
numeric, "SectionIIIRestrictedIncomeOtherCurrent" numeric, "SectionIIIRestrictedIncomeOtherTotal" numeric, "SectionIVTotalReimbursableExpensesPrior" 
numeric, "SectionIVTotalReimbursableExpensesCurrent" numeric, "SectionIVTotalReimbursableExpensesTotal" numeric, "SectionIVCertificatedSalariesPrior" 
numeric, "SectionIVCertificatedSalariesCurrent" numeric, "SectionIVCertificatedSalariesTotal" numeric, "SectionIVClassifiedSalariesPrior" numeric, 
"SectionIVClassifiedSalariesCurrent" numeric, "SectionIVClassifiedSalariesTotal" numeric, "SectionIVEmployeeBenefitsPrior" numeric, 
"SectionIVEmployeeBenefitsCurrent" numeric, "SectionIVEmployeeBenefitsTotal" numeric, "SectionIVBooksAndSuppliesPrior" numeric, 
"SectionIVBooksAndSuppliesCurrent" numeric, "SectionIVBooksAndSuppliesTotal" numeric, "SectionIVServicesAndOtherOperatingExpensesPrior" numeric, 
"SectionIVServicesAndOtherOperatingExpensesCurrent" numeric, "SectionIVServicesAndOtherOperatingExpensesTotal" numeric, 
"SectionIVOtherApprovedCapitalOutlayPrior" numeric, "SectionIVOtherApprovedCapitalOutlayCurrent" numeric, "SectionIVOtherApprovedCapitalOutlayTotal" 
numeric, "SectionIVNewEquipmentPrior" numeric, "SectionIVNewEquipmentCurrent" numeric, "SectionIVNewEquipmentTotal" numeric, 
"SectionIVEquipmentReplacementPrior" numeric, "SectionIVEquipmentReplacementCurrent" numeric, "SectionIVEquipmentReplacementTotal" numeric, 
"SectionIVDepreciationOrUseAllowancePrior" numeric, "SectionIVDepreciationOrUseAllowanceCurrent" numeric, "SectionIVDepreciationOrUseAllowanceTotal" 
numeric, "SectionIVIndirectCostsPrior" numeric, "SectionIVIndirectCostsCurrent" numeric, "SectionIVIndirectCostsTotal" numeric, 
"SectionIVBudgetImpasseCreditPrior" numeric, "SectionIVBudgetImpasseCreditCurrent" numeric, "SectionIVBudgetImpasseCreditTotal" numeric, 
"SectionIVDirectPaymentsToProvidersPrior" numeric, "SectionIVDirectPaymentsToProvidersCurrent" numeric, "SectionIVDirectPaymentsToProvidersTotal" 
numeric, "SectionIIITransferFromReserveGeneralPrior" numeric, "SectionIIITransferFromReserveGeneralCurrent" numeric, 
"SectionIIITransferFromReserveGeneralTotal" numeric, "SectionIIIHeadStartPrior" numeric, "SectionIIIHeadStartCurrent" numeric, 
"SectionIIIHeadStartTotal" numeric, "SectionIIIUnrestrictedIncomeOtherPrior" numeric, "SectionIIIUnrestrictedIncomeOtherCurrent" numeric, 
"SectionIIIUnrestrictedIncomeOtherTotal" numeric, "SectionIIITotalRevenuePrior" numeric, "SectionIIITotalRevenueCurrent" numeric, 
"SectionIIITotalRevenueTotal" numeric, "SectionIIITransferFromReservePrior" numeric, "SectionIIITransferFromReserveCurrent" numeric, 
"SectionIIITransferFromReserveTotal" numeric ); 
DROP TYPE IF EXISTS "rptcFENVARIODetailRow" CASCADE;
CREATE TYPE "rptcFENVARIODetailRow" AS ("ProviderID" integer, "ProviderName" text, "ProgramID" integer, "ClassroomID" integer,
    "ChildName" text, "AgeGroup" text, "AgeGroupCode" text, "SpecialNeeds" text, "CareTimeCode" text, "EnrolledStatus" text,
    "Certified" boolean, "TANF" boolean, "MentalHealthCare" boolean, "MentalHealthCareDescription" text, "AdjustmentFactor" numeric,
    "Hours" numeric, "Month1" bigint, "Month2" bigint, "Month3" bigint, "Month4" bigint, "Month5" bigint, "Month6" bigint,
    "CalculatedRevenue" numeric, "AgencyName" text, "Group1_ID" integer, "Group1_Value" text, "Group1_Header" text,
    "Group2_ID" integer, "Group2_Value" text, "Group2_Header" text, "Group3_ID" integer, "Group3_Value" text, "Group3_Header" text,
    "FilterDivision" text, "FilterStartDate" text, "FilterStopDate" text, "FilterAgencyOwned" text, "FilterProgramGroup" text,
    "FilterProgram" text, "FilterProvider" text, "FilterClassroom" text, "FilterChildID" text, "FilterCertified" text,
    "FilterSortChildBy" text, "FilterGroupByClassroom" text, "FilterTANF" text, "FilterTANFStartDate" text, "FilterTANFStopDate" text);

-- The start of the fiscal year holding a date: the option ProjectionStart's month and day (July 1st without it), as
-- CalculateFiscalYear keys the accounting entries.
CREATE OR REPLACE FUNCTION "rptcFiscalStart"(d timestamp) RETURNS timestamp LANGUAGE sql STABLE AS $$
    SELECT make_date(extract(year FROM d)::int - CASE WHEN extract(month FROM d) < extract(month FROM o) THEN 1 ELSE 0 END,
                     extract(month FROM o)::int, extract(day FROM o)::int)::timestamp
    FROM (SELECT coalesce((SELECT to_date("OptionValue", 'MM/DD/YYYY') FROM "tlkpOption" WHERE "OptionName" = 'ProjectionStart' LIMIT 1),
                          DATE '2000-07-01') o) x
$$;

-- The scheduled days (reports_a's rptaAttendanceDays, working and submitted attendance) from the fiscal year's start to e of the children selected
-- (AgencyOwnedCenter 1: agency-owned centers only), each with its family's certification, its classroom's mental
-- health flag, its schedule's age group and the child's special need then (code, name, adjustment factor) and the
-- CDE time category of the day (attended: its hours; else the schedule's).
CREATE OR REPLACE FUNCTION "rptcFENVARIODays"(s timestamp, e timestamp, div integer, aoc integer, pg integer, prog integer, prov integer, cls integer)
RETURNS TABLE (d date, cur boolean, "ChildID" integer, "ProviderID" integer, "ProgramID" integer, "ClassroomID" integer, "Attended" boolean,
               "Hours" numeric, cert boolean, onaid boolean, mh boolean, agcode text, agname text, needcode text, needname text, factor numeric, care text)
LANGUAGE sql STABLE AS $$
    SELECT x.d, x.d >= s::date, x."ChildID", x."ProviderID", x."ProgramID", x."ClassroomID", x."Attended", x."Hours",
           coalesce(f."Certified", false), coalesce(f."OnAid", false), coalesce(cl."MentalHealthCare", false), ag."AgeGroupCode", ag."AgeGroup",
           sn."SpecialNeedCode", sn."SpecialNeed", sn."AdjustmentFactor",
           CASE WHEN h >= 10.5 THEN 'FTP' WHEN h >= 6.5 THEN 'FT' WHEN h >= 4 THEN 'TQT' ELSE 'HT' END
    FROM "rptaAttendanceDays"("rptcFiscalStart"(s), e, div, 0, prov, cls, pg, prog, 0) x
    JOIN "tblFamily" f ON f."FamilyID" = x."FamilyID"
    JOIN "tblProvider" pr ON pr."ProviderID" = x."ProviderID"
    JOIN "tblSchedule" sc ON sc."ScheduleID" = x."ScheduleID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = x."ProgramID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = x."ClassroomID"
    LEFT JOIN "tlkpAgeGroup" ag ON ag."AgeGroupID" = sc."AgeGroupID"
    LEFT JOIN LATERAL (SELECT n.* FROM "tlnkChildSpecialNeed" cs JOIN "tlkpSpecialNeed" n ON n."SpecialNeedID" = cs."SpecialNeedID"
                       WHERE cs."ChildID" = x."ChildID" AND x.d BETWEEN coalesce(cs."StartDate", '-infinity') AND coalesce(cs."StopDate", 'infinity')
                       ORDER BY n."AdjustmentFactor" DESC NULLS LAST LIMIT 1) sn ON true
    CROSS JOIN LATERAL (SELECT CASE WHEN x."Attended" THEN x."Hours"
                                    ELSE (SELECT sd."Hours" FROM "tblScheduleDetail" sd WHERE sd."ScheduleID" = x."ScheduleID" ORDER BY sd."ScheduleDetailID" LIMIT 1) END h) hh
    WHERE (coalesce(prog, 0) = 0 OR x."ProgramID" = prog) AND (coalesce(pg, 0) = 0 OR p."ProgramGroupID" = pg)
      AND (coalesce(aoc, 0) <> 1 OR pr."AgencyOwnedCenter")
$$;

-- The fiscal report's rows: a line per family certification, category (the child's special need, else the schedule's
-- age group), classroom mental health flag and adjustment factor with its days of enrollment before StartDate in the
-- fiscal year and from StartDate to StopDate (attendance true: the days attended; false: the days scheduled), the
-- days of operation (days any child attended) and of attendance, and the accounting (acc: the entry's row as json).
CREATE OR REPLACE FUNCTION "rptcFENVARIOFiscal"(s timestamp, e timestamp, div integer, aoc integer, pg integer, prog integer, prov integer,
    cls integer, attendance boolean, acc jsonb)
RETURNS SETOF "rptcFENVARIOFiscalRow" LANGUAGE sql STABLE AS $$
    WITH x AS (SELECT * FROM "rptcFENVARIODays"(s, e, div, aoc, pg, prog, prov, cls) WHERE NOT coalesce(attendance, false) OR "Attended"),
    tot AS (SELECT count(DISTINCT d) FILTER (WHERE NOT cur AND "Attended") po, count(DISTINCT d) FILTER (WHERE cur AND "Attended") co,
                   count(*) FILTER (WHERE NOT cur AND "Attended") pa, count(*) FILTER (WHERE cur AND "Attended") ca
            FROM "rptcFENVARIODays"(s, e, div, aoc, pg, prog, prov, cls)),
    parts(n, c) AS (VALUES ('SectionIIIRestrictedIncomeSubtotal', 'SectionIIIChildNutritionPrograms'), ('SectionIIIRestrictedIncomeSubtotal', 'SectionIIICountyMaintenanceOfEffort'),
        ('SectionIIIRestrictedIncomeSubtotal', 'SectionIIIRestrictedIncomeOther'), ('SectionIIITransferFromReserveSubtotal', 'SectionIIITransferFromReserveGeneral'),
        ('SectionIIITransferFromReserveSubtotal', 'SectionIIITransferFromReserveProfessionalDevelopment'),
        ('SectionIVTotalStaffCost', 'SectionIVCertificatedSalaries'), ('SectionIVTotalStaffCost', 'SectionIVClassifiedSalaries'), ('SectionIVTotalStaffCost', 'SectionIVEmployeeBenefits'),
        ('SectionVTotalSupplementalRevenue', 'SectionVEnhancementFunding'), ('SectionVTotalSupplementalRevenue', 'SectionVOther'), ('SectionVTotalSupplementalRevenue', 'SectionVOther2')),
    lines(n, c) AS (SELECT * FROM parts
        UNION ALL SELECT 'SectionIIITotalRevenue', c FROM unnest(ARRAY['SectionIIIChildNutritionPrograms', 'SectionIIICountyMaintenanceOfEffort', 'SectionIIIRestrictedIncomeOther',
            'SectionIIITransferFromReserve', 'SectionIIITransferFromReserveGeneral', 'SectionIIITransferFromReserveProfessionalDevelopment', 'SectionIIIFamilyFeesForCertifiedChildren',
            'SectionIIIInterestEarnedOnChildDev', 'SectionIIIApportionmentPayments', 'SectionIIIFamilyFeesForNoncertifiedChildren', 'SectionIIIHeadStart', 'SectionIIIUnrestrictedIncomeOther']) c
        UNION ALL SELECT 'SectionIVTotalReimbursableExpenses', c FROM unnest(ARRAY['SectionIVDirectPaymentsToProviders', 'SectionIVCertificatedSalaries', 'SectionIVClassifiedSalaries',
            'SectionIVEmployeeBenefits', 'SectionIVBooksAndSupplies', 'SectionIVServicesAndOtherOperatingExpenses', 'SectionIVOtherApprovedCapitalOutlay', 'SectionIVNewEquipment',
            'SectionIVEquipmentReplacement', 'SectionIVDepreciationOrUseAllowance', 'SectionIVStartUpExpenses', 'SectionIVIndirectCosts']) c
        UNION ALL SELECT 'SectionVITotalSupplementalExpenses', c FROM unnest(ARRAY['SectionVICertificatedSalaries', 'SectionVIClassifiedSalaries', 'SectionVIEmployeeBenefits',
            'SectionVIBooksAndSupplies', 'SectionVIServicesAndOtherOperatingExpenses', 'SectionVIEquipmentCapitalOutlay', 'SectionVIDepreciationOrUseAllowance',
            'SectionVIIndirectCosts', 'SectionVINonreimbursableCapitalOutlay', 'SectionVIOther']) c),
    a AS (SELECT coalesce(acc, '{}') || coalesce((SELECT jsonb_object_agg(l.n || p, (SELECT sum(coalesce((acc ->> (c || p))::numeric, 0)) FROM lines WHERE lines.n = l.n))
                                                  FROM (SELECT DISTINCT n FROM lines) l, unnest(ARRAY['Prior', 'Current']) p), '{}') j),
    acct AS (SELECT a.j || coalesce((SELECT jsonb_object_agg(left(k, -5) || 'Total', coalesce((a.j ->> k)::numeric, 0) + coalesce((a.j ->> (left(k, -5) || 'Current'))::numeric, 0))
                                     FROM jsonb_object_keys(a.j) k WHERE k LIKE 'Section%Prior'), '{}') j FROM a)
    SELECT (jsonb_populate_record(NULL::"rptcFENVARIOFiscalRow", acct.j || jsonb_build_object(
               'Certified', l.cert, 'Section', l.sec, 'ChildHeader', '', 'Description', l.descr, 'MentalHealthCare', l.mh, 'AdjustmentFactor', l.factor,
               'PriorPeriod', l.prior, 'DaysOfEnrollment', l.cur, 'MonthEnding', trim(to_char(e, 'Month')), 'YearEnding', to_char(e, 'YYYY'),
               'PriorPeriodDaysOfOperation', tot.po, 'CurrentDaysOfOperation', tot.co, 'TotalDaysOfOperation', tot.po + tot.co,
               'PriorPeriodDaysOfAttendance', tot.pa, 'CurrentDaysOfAttendance', tot.ca, 'TotalDaysOfAttendance', tot.pa + tot.ca,
               'GrandTotalPriorDaysOfOperation', tot.po, 'GrandTotalCurrentDaysOfOperation', tot.co, 'GrandTotalDaysOfOperation', tot.po + tot.co,
               'GrandTotalPriorDaysOfAttendance', tot.pa, 'GrandTotalCurrentDaysOfAttendance', tot.ca, 'GrandTotalDaysOfAttendance', tot.pa + tot.ca))).*
    FROM (SELECT cert, coalesce(needcode, agcode, '00') sec, coalesce(needname, agname, 'Children') descr, mh, coalesce(factor, 1) factor,
                 count(*) FILTER (WHERE NOT cur) prior, count(*) FILTER (WHERE cur) cur
          FROM x GROUP BY 1, 2, 3, 4, 5) l, tot, acct
    ORDER BY l.cert DESC, l.sec, l.mh, l.factor
$$;

-- The detail listing: a line per child, provider, program, classroom and CDE time category with its days in each of
-- the six months of StartDate's term (January to June, or July to December; attendance true: attended; false: scheduled), hours, adjustment factor and the
-- revenue they earn at the program's reimbursement rate; Certified and TANF 1/0 keep the certified / on-aid
-- families or the others (2 all); grouped by provider, then classroom (GroupByClassroom 1) or program, then age group.
CREATE OR REPLACE FUNCTION "rptcFENVARIODetail"(s timestamp, e timestamp, div integer, aoc integer, pg integer, prog integer, prov integer,
    cls integer, child integer, certified integer, sortby integer, byclass integer, attendance boolean, tanf integer, ts timestamp, te timestamp)
RETURNS SETOF "rptcFENVARIODetailRow" LANGUAGE sql STABLE AS $$
    SELECT x."ProviderID", pr."ProviderName", x."ProgramID", x."ClassroomID", c."LastName" || ', ' || c."FirstName", x.agname, x.agcode, x.needcode,
           x.care, CASE WHEN bool_or(x."Attended") THEN 'Attended' ELSE 'Enrolled' END, x.cert, x.onaid, x.mh,
           CASE WHEN x.mh THEN 'Mental Health Care' ELSE '' END, coalesce(x.factor, 1), sum(x."Hours"),
           count(*) FILTER (WHERE date_trunc('month', x.d) = t.m), count(*) FILTER (WHERE date_trunc('month', x.d) = t.m + interval '1 month'),
           count(*) FILTER (WHERE date_trunc('month', x.d) = t.m + interval '2 month'), count(*) FILTER (WHERE date_trunc('month', x.d) = t.m + interval '3 month'),
           count(*) FILTER (WHERE date_trunc('month', x.d) = t.m + interval '4 month'), count(*) FILTER (WHERE date_trunc('month', x.d) = t.m + interval '5 month'),
           count(*) * coalesce(x.factor, 1) * coalesce(p."ReimbursementRate", 0),
           (SELECT a."AgencyName" FROM "tblAgency" a ORDER BY a."AgencyID" LIMIT 1),
           x."ProviderID", pr."ProviderName", 'Provider',
           CASE WHEN byclass = 1 THEN x."ClassroomID" ELSE x."ProgramID" END, CASE WHEN byclass = 1 THEN cl."ClassName" ELSE p."ProgramName" END,
           CASE WHEN byclass = 1 THEN 'Classroom' ELSE 'Program' END, 0, coalesce(x.agname, ''), 'Age Group',
           div::text, s::date::text, e::date::text, aoc::text, pg::text, prog::text, prov::text, cls::text, child::text, certified::text,
           sortby::text, byclass::text, tanf::text, ts::date::text, te::date::text
    FROM "rptcFENVARIODays"(s, e, div, aoc, pg, prog, prov, cls) x
    CROSS JOIN (SELECT make_date(extract(year FROM s)::int, CASE WHEN extract(month FROM s) < 7 THEN 1 ELSE 7 END, 1)::timestamp m) t
    JOIN "tblChild" c ON c."ChildID" = x."ChildID"
    JOIN "tblProvider" pr ON pr."ProviderID" = x."ProviderID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = x."ProgramID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = x."ClassroomID"
    WHERE x.cur AND (NOT coalesce(attendance, false) OR x."Attended") AND (coalesce(child, 0) = 0 OR x."ChildID" = child)
      AND (coalesce(certified, 2) = 2 OR x.cert = (certified = 1)) AND (coalesce(tanf, 2) = 2 OR x.onaid = (tanf = 1))
    GROUP BY x."ProviderID", pr."ProviderName", x."ProgramID", x."ClassroomID", c."ChildID", x.agname, x.agcode, x.needcode, x.care, x.cert, x.onaid,
             x.mh, x.factor, p."ReimbursementRate", cl."ClassName", p."ProgramName"
    ORDER BY pr."ProviderName", 28, CASE WHEN sortby = 1 THEN c."FirstName" ELSE c."LastName" END, 5, x.care
$$;

-- The fiscal reports as called: the 8501 (and its DORTANOR variant) with DataSource as a bit, the 9500 by center and
-- its DORTANOR variant (DataSource as a number); the county (_SanMateo) procedures run the same rows, the layout
-- differs. Each reads the accounting entered for its fiscal year, division and program group. The detail listings as
-- called: the Enrollment procedures count the days scheduled, the Attendance ones the days attended. (The row types'
-- DROP ... CASCADE above drops these before they are made again.)
DO $$
DECLARE
    r record;
    p8501 text := '"criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criDivisionID" integer DEFAULT 0, '
        || '"criAgencyOwnedCenter" integer DEFAULT 0, "criProgramGroupID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0, '
        || '"criProviderID" integer DEFAULT 0, "criClassroomID" integer DEFAULT 0';
    p9500 text := '"criDivisionID" integer DEFAULT 0, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, '
        || '"criProgramGroupID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0, "criProviderID" integer DEFAULT 0, '
        || '"criClassroomID" integer DEFAULT 0, "criAgencyOwnedCenter" integer DEFAULT 1, "criLatchkey" integer DEFAULT 0';
    args text := '"criStartDate", "criStopDate", "criDivisionID", "criAgencyOwnedCenter", "criProgramGroupID", "criProgramID", "criProviderID", "criClassroomID"';
    det text := '"criChildID" integer DEFAULT 0, "criCertified" integer DEFAULT 2, "criSortChildBy" integer DEFAULT 0, "criGroupByClassroom" integer DEFAULT 0, '
        || '"criGroupAsMainReport" boolean DEFAULT false, "criTANF" integer DEFAULT 2, "criTANFStartDate" timestamp DEFAULT NULL, "criTANFStopDate" timestamp DEFAULT NULL';
BEGIN
    FOR r IN SELECT * FROM (VALUES ('srptFENVARIO8501', p8501 || ', "criOption" boolean DEFAULT false, "criLockData" boolean DEFAULT false', 'tblFENVARIO8501_Accounting', '"criOption"'),
            ('srptFENVARIO8501_SanMateo', p8501 || ', "criOption" boolean DEFAULT false, "criLockData" boolean DEFAULT false', 'tblFENVARIO8501_Accounting', '"criOption"'),
            ('srptFENVARIO8501DORTANOR', p8501 || ', "criOption" boolean DEFAULT false, "criLockData" boolean DEFAULT false', 'tblFENVARIO8501DORTANOR_Accounting', '"criOption"'),
            ('srptFENVARIO8501DORTANOR_SanMateo', p8501 || ', "criOption" boolean DEFAULT false, "criLockData" boolean DEFAULT false', 'tblFENVARIO8501DORTANOR_Accounting', '"criOption"'),
            ('srptFENVARIO9500_Center', p9500 || ', "criOption" boolean DEFAULT false', 'tblFENVARIO9500_Accounting', '"criOption"'),
            ('srptFENVARIO9500DORTANOR', p9500 || ', "criOption" integer DEFAULT 0', 'tblFENVARIO9500DORTANOR_Accounting', '"criOption" <> 0'),
            ('srptFENVARIO9500DORTANOR_SanMateo', p9500 || ', "criOption" integer DEFAULT 0', 'tblFENVARIO9500DORTANOR_Accounting', '"criOption" <> 0')) v(n, params, tbl, att) LOOP
        EXECUTE format('CREATE OR REPLACE FUNCTION %I(%s) RETURNS SETOF "rptcFENVARIOFiscalRow" LANGUAGE sql STABLE AS $f$
            SELECT * FROM "rptcFENVARIOFiscal"(%s, coalesce(%s, false), (SELECT to_jsonb(a) FROM %I a WHERE a."FiscalYear" = "rptcFiscalStart"("criStartDate")
                AND a."DivisionID" = "criDivisionID" AND a."ProgramGroupID" = coalesce("criProgramGroupID", 0))) $f$', r.n, r.params, args, r.att, r.tbl);
    END LOOP;
    FOR r IN SELECT * FROM (VALUES ('srptEnrollment_8501', p8501, 'false'), ('srptEnrollment_8501_SanMateo', p8501, 'false'),
            ('srptEnrollment_8501DORTANOR', p8501, 'false'), ('srptEnrollment_8501DORTANOR_SanMateo', p8501, 'false'),
            ('srptAttendance_8501', p8501, 'true'), ('srptAttendance_8501_SanMateo', p8501, 'true'), ('srptAttendance_8501DORTANOR', p8501, 'true'),
            ('srptAttendance_8501DORTANOR_SanMateo', p8501, 'true'), ('srptEnrollment', p9500 || ', "criDataSource" boolean DEFAULT false', 'false'),
            ('srptAttendance', p9500, 'true'), ('srptEnrollmentDORTANOR', p9500 || ', "criDataSource" integer DEFAULT 0', 'false'),
            ('srptAttendanceDORTANOR', p9500, 'true')) v(n, params, att) LOOP
        EXECUTE format('CREATE OR REPLACE FUNCTION %I(%s, %s) RETURNS SETOF "rptcFENVARIODetailRow" LANGUAGE sql STABLE AS $f$
            SELECT * FROM "rptcFENVARIODetail"(%s, "criChildID", "criCertified", "criSortChildBy", "criGroupByClassroom", %s, "criTANF",
                "criTANFStartDate", "criTANFStopDate") $f$', r.n, r.params, det, args, r.att);
    END LOOP;
END
$$;

-- FENVARIO 9500-AP for a month: the payments of the current (1) or archived (2) ledger by service month (by
-- issue date with UseIssueDate) to families in Stage 2 or Stage 3 then (tblFamily's stage dates), in the month
-- (Current) and earlier in its fiscal year (Prior): amounts and children paid; Stage 2 children transferred from
-- Stage 1 (a Stage 1 date) or not; and the Stage 2 children whose Stage 2 stops in the report month and each of the
-- eleven after it. Header: the first agency's name and county, the division's 9500 analyst.
CREATE OR REPLACE FUNCTION "srptFENVARIO9500AP"("criDivisionID" integer DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criDataSource" integer DEFAULT 1, "criUseIssueDate" boolean DEFAULT false)
RETURNS TABLE ("ReportYear" integer, "ReportMonth" integer, "ReportDay" integer, "HQCounty" text, "ServiceCounty" text, "Agency" text,
               "FENVARIOAnalyst" text, "Stage2ServicesStatePrior" numeric, "Stage2ServicesStateCurrent" numeric,
               "Stage2ServicesFederalPrior" numeric, "Stage2ServicesFederalCurrent" numeric, "Stage2TransferFromStage1Prior" bigint,
               "Stage2TransferFromStage1Current" bigint, "Stage2NonTransferFromStage1Prior" bigint, "Stage2NonTransferFromStage1Current" bigint,
               "Stage2PaymentPrior" numeric, "Stage2PaymentCurrent" numeric, "Stage2PaymentChildrenPrior" bigint, "Stage2PaymentChildrenCurrent" bigint,
               "InsufficientFundsCurrent" bigint, "EnrollIfFundsCurrent" bigint,
               "Stage3ServicesStatePrior" numeric, "Stage3ServicesStateCurrent" numeric, "Stage3ServicesFederalPrior" numeric,
               "Stage3ServicesFederalCurrent" numeric, "Stage3PaymentPrior" numeric, "Stage3PaymentCurrent" numeric,
               "Stage3PaymentChildrenPrior" bigint, "Stage3PaymentChildrenCurrent" bigint, "Comments" text,
               "Stage2ChildrenTimeOutReportMonth" bigint, "Stage2ChildrenTimeOutMonth2" bigint, "Stage2ChildrenTimeOutMonth3" bigint,
               "Stage2ChildrenTimeOutMonth4" bigint, "Stage2ChildrenTimeOutMonth5" bigint, "Stage2ChildrenTimeOutMonth6" bigint,
               "Stage2ChildrenTimeOutMonth7" bigint, "Stage2ChildrenTimeOutMonth8" bigint, "Stage2ChildrenTimeOutMonth9" bigint,
               "Stage2ChildrenTimeOutMonth10" bigint, "Stage2ChildrenTimeOutMonth11" bigint, "Stage2ChildrenTimeOutMonth12" bigint)
LANGUAGE sql STABLE AS $$
    WITH l AS (
        SELECT x."ChildID", x."Total", x.d >= "criStartDate" cur,
               f."Stage2Date" <= x."StartDate" AND coalesce(f."Stage2Stop", 'infinity') >= x."StartDate" s2,
               f."Stage3Date" <= x."StartDate" AND coalesce(f."Stage3Stop", 'infinity') >= x."StartDate" s3, f."Stage1Date" IS NOT NULL t1
        FROM (SELECT a."ChildID", a."FamilyID", a."Total", a."StartDate", a."Void", CASE WHEN "criUseIssueDate" THEN a."IssueDate" ELSE a."StartDate" END d
              FROM "tblAPLedger" a WHERE coalesce("criDataSource", 1) <> 2
              UNION ALL
              SELECT a."ChildID", a."FamilyID", a."Total", a."StartDate", a."Void", CASE WHEN "criUseIssueDate" THEN a."IssueDate" ELSE a."StartDate" END
              FROM "tarcAPLedger" a WHERE coalesce("criDataSource", 1) = 2) x
        JOIN "tblFamily" f ON f."FamilyID" = x."FamilyID"
        WHERE NOT coalesce(x."Void", false) AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND x.d >= "rptcFiscalStart"("criStartDate") AND x.d < "criStopDate"::date + 1),
    t AS (SELECT date_trunc('month', f."Stage2Stop") m, count(DISTINCT c."ChildID") n FROM "tblFamily" f JOIN "tblChild" c ON c."FamilyID" = f."FamilyID"
          WHERE f."Stage2Stop" >= date_trunc('month', "criStartDate") AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID") GROUP BY 1)
    SELECT extract(year FROM "criStartDate")::int, extract(month FROM "criStartDate")::int, extract(day FROM "criStopDate")::int,
           a."County", a."County", a."AgencyName",
           (SELECT h."FENVARIOAnalyst" FROM "tblFENVARIO9500Center_Header" h WHERE h."DivisionID" = "criDivisionID" ORDER BY h."ProgramGroupID" LIMIT 1),
           coalesce(sum("Total") FILTER (WHERE s2 AND NOT cur), 0), coalesce(sum("Total") FILTER (WHERE s2 AND cur), 0), 0::numeric, 0::numeric,
           count(DISTINCT "ChildID") FILTER (WHERE s2 AND t1 AND NOT cur), count(DISTINCT "ChildID") FILTER (WHERE s2 AND t1 AND cur),
           count(DISTINCT "ChildID") FILTER (WHERE s2 AND NOT t1 AND NOT cur), count(DISTINCT "ChildID") FILTER (WHERE s2 AND NOT t1 AND cur),
           coalesce(sum("Total") FILTER (WHERE s2 AND NOT cur), 0), coalesce(sum("Total") FILTER (WHERE s2 AND cur), 0),
           count(DISTINCT "ChildID") FILTER (WHERE s2 AND NOT cur), count(DISTINCT "ChildID") FILTER (WHERE s2 AND cur), 0::bigint, 0::bigint,
           coalesce(sum("Total") FILTER (WHERE s3 AND NOT cur), 0), coalesce(sum("Total") FILTER (WHERE s3 AND cur), 0), 0::numeric, 0::numeric,
           coalesce(sum("Total") FILTER (WHERE s3 AND NOT cur), 0), coalesce(sum("Total") FILTER (WHERE s3 AND cur), 0),
           count(DISTINCT "ChildID") FILTER (WHERE s3 AND NOT cur), count(DISTINCT "ChildID") FILTER (WHERE s3 AND cur), ''::text,
           (SELECT coalesce(sum(n), 0)::bigint FROM t WHERE m = date_trunc('month', "criStartDate")),
           (SELECT coalesce(sum(n), 0)::bigint FROM t WHERE m = date_trunc('month', "criStartDate") + interval '1 month'),
           (SELECT coalesce(sum(n), 0)::bigint FROM t WHERE m = date_trunc('month', "criStartDate") + interval '2 month'),
           (SELECT coalesce(sum(n), 0)::bigint FROM t WHERE m = date_trunc('month', "criStartDate") + interval '3 month'),
           (SELECT coalesce(sum(n), 0)::bigint FROM t WHERE m = date_trunc('month', "criStartDate") + interval '4 month'),
           (SELECT coalesce(sum(n), 0)::bigint FROM t WHERE m = date_trunc('month', "criStartDate") + interval '5 month'),
           (SELECT coalesce(sum(n), 0)::bigint FROM t WHERE m = date_trunc('month', "criStartDate") + interval '6 month'),
           (SELECT coalesce(sum(n), 0)::bigint FROM t WHERE m = date_trunc('month', "criStartDate") + interval '7 month'),
           (SELECT coalesce(sum(n), 0)::bigint FROM t WHERE m = date_trunc('month', "criStartDate") + interval '8 month'),
           (SELECT coalesce(sum(n), 0)::bigint FROM t WHERE m = date_trunc('month', "criStartDate") + interval '9 month'),
           (SELECT coalesce(sum(n), 0)::bigint FROM t WHERE m = date_trunc('month', "criStartDate") + interval '10 month'),
           (SELECT coalesce(sum(n), 0)::bigint FROM t WHERE m = date_trunc('month', "criStartDate") + interval '11 month')
    FROM l RIGHT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    GROUP BY a."County", a."AgencyName"
$$;

-- The agencies' family fee statement layouts (chosen by the option FamilyFeeStatement): each runs the standard
-- statement's lines with what its layout binds besides (the line's program, provider and child; the family's
-- children, payments, adjustments and totals; the agency's addresses for the letterhead and footer; the texts saved
-- for the statement, the agency's address for an unsaved remittance slip; the family's specialist and payment plan).
-- One row type serves them all; db.sh drops the functions first.
DROP TYPE IF EXISTS "rptcFamilyFeeStatementRow" CASCADE;
CREATE TYPE "rptcFamilyFeeStatementRow" AS ("AgencyName" text, "AgencyAddress" text, "AgencyCityStZip" text, "AgencyPhone" text, "StatementStart"
    timestamp, "InvoiceID" integer, "InvoiceDateChar" text, "Description" text, "Charges" numeric, "Credit" numeric, "Balance" numeric, "FamilyID"
    integer, "PaymentPlanDate" timestamp, "ProgramName" text, "CurrentCharges" numeric, "PriorCharges" numeric, "FamilyName" text, "FamilyAddress"
    text, "Payments" numeric, "Adjustments" numeric, "Division" text, "SpecialistName" text, "PaymentPlanText" text, "StatementStop" timestamp,
    "FamilyCity" text, "FamilyState" text, "FamilyZip" text, "Total" numeric, "ProgramCode" text, "footer_AgencyName" text, "footer_AgencyAddress"
    text, "footer_AgencyCity" text, "CreditBalance" numeric, "footer_AgencyState" text, "footer_AgencyZip" text, "TearOffComments" text,
    "RemittanceInstructions" text, "RemarksSection" text, "PriorChargesAdjustments" numeric, "DetailType" integer, "PriorTotal" numeric,
    "CurrentTotal" numeric, "StartDate" timestamp, "StopDate" timestamp, "InvoiceDate" timestamp, "ProviderName" text, "ProviderAddress" text,
    "ProviderPhone" text, "TaxID" text, "ProviderID" integer, "AgencyWebsite" text, "AgencyCity" text, "AgencyState" text, "AgencyZip" text,
    "ProvCity" text, "ProvState" text, "ProvZipCode" text, "ProgramID" integer, "ProviderAddress1" text, "ProviderCity" text, "ProviderState" text,
    "ProviderZip" text, "AgencyCityStZipFormatted" text, "Comment" text, "PaymentsSum" numeric, "AdjustmentsSum" numeric, "SpecialistPhone" text,
    "ProviderAddress2" text, "Spanish" boolean, "FamilyFeeContact" text, "Comments" text, "ACity" text, "AState" text, "AZipCode" text, "CostCenter"
    text, "RemittanceName" text, "RemittanceAddress" text, "RemittanceCity" text, "RemittanceState" text, "RemittanceZip" text, "AccountCode" text,
    "ChildNames" text, "TotalAmount" numeric, "TotalCurrentCharges" numeric, "TotalPriorCharges" numeric, "CALNEREL_AgencyName"
    text, "CALNEREL_AgencyAddress" text, "CALNEREL_AgencyCityStZip" text, "CALNEREL_AgencyPhone" text, "GroupCounter" integer, "ProviderCityStZip"
    text, "BillingChildID" integer, "AppealsContactPhone" text, "AgencyNameFooter" text, "AgencyAddressFooter" text, "AgencyCityStZipFooter" text,
    "OverallTotal" numeric, "FeeTotal" numeric, "PaymentPlanTotal" numeric, "PrimarySpecialistName" text, "PrimarySpecialistEmail" text,
    "PrimarySpecialistPhoneNumber" text, "PaymentPlan" numeric, "PaymentPlanHeader" text, "PaymentPlanRemainingBalance" numeric, "FeeDueDate" timestamp,
    "PaymentPlanDueDate" timestamp, "FinalTotalDue" numeric, "FamilyFeeStatementChildrenString" text, "CALNEREL_AgencyCity" text,
    "CALNEREL_AgencyState" text, "CALNEREL_AgencyZip" text, "Current" numeric, "FederalIDNumber" text);
CREATE OR REPLACE FUNCTION "rptcFamilyFeeStatementRows"(fam integer, inv integer, src integer, baltype integer, agency integer, tt integer,
    term integer, prog integer, spec integer, void integer, prov integer, limitprog boolean, ref text, div integer, s timestamp, e timestamp, paperless integer)
RETURNS SETOF "rptcFamilyFeeStatementRow" LANGUAGE sql STABLE AS $$
    WITH x AS (SELECT x.*, sum(x."Charges" - x."Credit") OVER (PARTITION BY x."FamilyID") + sum(x."PriorCharges") OVER (PARTITION BY x."FamilyID") due,
                      sum(x."Charges") OVER (PARTITION BY x."FamilyID") cursum, sum(x."Credit") OVER (PARTITION BY x."FamilyID") paysum
               FROM "srptFamilyFeeStatement"(fam, inv, src, baltype, agency, tt, term, prog, spec, void, prov, limitprog, ref, div, s, e, paperless) x)
    SELECT (jsonb_populate_record(NULL::"rptcFamilyFeeStatementRow", to_jsonb(x) || jsonb_build_object(
               'ProgramName', p."ProgramName", 'ProgramCode', p."ProgramCode", 'CostCenter', p."CostCenter", 'AccountCode', p."GLNumber",
               'CurrentCharges', x."Charges", 'Division', d."Division", 'Spanish', coalesce(f."Spanish", false), 'Payments', x."Credit", 'Adjustments', 0, 'PaymentsSum', x.paysum,
               'AdjustmentsSum', 0, 'Total', x."Charges" - x."Credit", 'Current', x."Charges", 'DetailType', 1, 'GroupCounter', 1,
               'PriorTotal', x."PriorCharges", 'PriorChargesAdjustments', x."PriorCharges", 'CurrentTotal', x.cursum, 'TotalCurrentCharges', x.cursum,
               'TotalPriorCharges', sum(x."PriorCharges") OVER (PARTITION BY x."FamilyID"), 'TotalAmount', x.due, 'FinalTotalDue', x.due,
               'OverallTotal', x.due, 'FeeTotal', x.due, 'CreditBalance', CASE WHEN x.due < 0 THEN -x.due ELSE 0 END,
               'StartDate', s, 'StopDate', e, 'FeeDueDate', e, 'BillingChildID', x."ChildID",
               'ChildNames', kids.n, 'FamilyFeeStatementChildrenString', kids.n,
               'ProviderName', pr."ProviderName", 'ProviderAddress', pr."Address1", 'ProviderAddress1', pr."Address1", 'ProviderAddress2', pr."Address2",
               'ProviderCity', pr."City", 'ProviderState', pr."State", 'ProviderZip', pr."ZipCode", 'ProvCity', pr."City", 'ProvState', pr."State",
               'ProvZipCode', pr."ZipCode", 'ProviderCityStZip', pr."City" || ', ' || pr."State" || ' ' || pr."ZipCode", 'ProviderPhone', pr."Phone",
               'TaxID', pr."TaxID") || jsonb_build_object('AgencyCity', a."City", 'AgencyState', a."State", 'AgencyZip', a."ZipCode", 'AgencyWebsite', a."Website",
               'AgencyCityStZipFormatted', x."AgencyCityStZip", 'FederalIDNumber', a."FederalIDNumber", 'AppealsContactPhone', a."AppealsContactPhone",
               'FamilyFeeContact', a."Contact", 'footer_AgencyName', a."AgencyName", 'footer_AgencyAddress', a."Address1", 'footer_AgencyCity', a."City",
               'footer_AgencyState', a."State", 'footer_AgencyZip', a."ZipCode", 'AgencyNameFooter', a."AgencyName", 'AgencyAddressFooter', a."Address1",
               'AgencyCityStZipFooter', x."AgencyCityStZip", 'CALNEREL_AgencyName', a."AgencyName", 'CALNEREL_AgencyAddress', a."Address1",
               'CALNEREL_AgencyCityStZip', x."AgencyCityStZip", 'CALNEREL_AgencyCity', a."City", 'CALNEREL_AgencyState', a."State",
               'CALNEREL_AgencyZip', a."ZipCode", 'CALNEREL_AgencyPhone', a."Phone", 'RemittanceName', coalesce(t0."RemittanceName", a."AgencyName"),
               'RemittanceAddress', coalesce(t0."RemittanceAddress", a."Address1"), 'RemittanceCity', coalesce(t0."RemittanceCity", a."City"),
               'RemittanceState', coalesce(t0."RemittanceState", a."State"), 'RemittanceZip', coalesce(t0."RemittanceZip", a."ZipCode"),
               'TearOffComments', coalesce(t0."TearOffComments", ''), 'RemittanceInstructions', coalesce(t0."RemittanceInstructions", ''),
               'RemarksSection', coalesce(t0."RemarksSection", ''), 'Comments', coalesce(tn."RemittanceInstructions", ''), 'Comment', '',
               'SpecialistPhone', sp."Phone", 'PrimarySpecialistName', x."SpecialistName",
               'PrimarySpecialistEmail', sp."Email", 'PrimarySpecialistPhoneNumber', sp."Phone",
               'PaymentPlan', coalesce(pp."TotalAmount", 0), 'PaymentPlanHeader', pp."Description",
               'PaymentPlanTotal', pp."TotalAmount", 'PaymentPlanRemainingBalance', pp."TotalAmount", 'PaymentPlanDueDate', pp."EffectiveDate"))).*
    FROM x
    JOIN "tblFamily" f ON f."FamilyID" = x."FamilyID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = x."ProgramID"
    LEFT JOIN "tlkpDivision" d ON d."DivisionID" = f."DivisionID"
    LEFT JOIN "tblProvider" pr ON pr."ProviderID" = x."ProviderID"
    LEFT JOIN "tblAgency" a ON a."AgencyID" = coalesce(nullif(agency, 0), (SELECT min(y."AgencyID") FROM "tblAgency" y))
    LEFT JOIN LATERAL (SELECT string_agg(c."FirstName" || ' ' || c."LastName", ', ' ORDER BY c."BirthDate") n FROM "tblChild" c WHERE c."FamilyID" = f."FamilyID") kids ON true
    LEFT JOIN LATERAL (SELECT sp.* FROM "tlnkFamilySpecialist" fs JOIN "tlkpSpecialist" sp ON sp."SpecialistID" = fs."SpecialistID"
                       WHERE fs."FamilyID" = f."FamilyID" ORDER BY fs."PrimarySpecialist" DESC LIMIT 1) sp ON true
    LEFT JOIN LATERAL (SELECT q.* FROM "tblFamilyPaymentPlanQueue" q WHERE q."FamilyID" = f."FamilyID" AND NOT coalesce(q."Void", false)
                       ORDER BY q."EffectiveDate" DESC LIMIT 1) pp ON true
    -- The texts that fee history's statement form saves (SaveReport_SELVITOR_QUAVIMEX): the remittance block, remarks and
    -- tear-off comments under Format 0, each format's comment (RemittanceInstructions) under the format's own number.
    LEFT JOIN "tblFamilyFeeStatementSetting" t0 ON t0."Format" = 0
    LEFT JOIN "tblFamilyFeeStatementSetting" tn ON tn."Format"::text = (SELECT trim(o."OptionValue") FROM "tlkpOption" o
                                                                       WHERE o."OptionName" = 'FamilyFeeStatement' LIMIT 1)
$$;

DO $$
DECLARE n text;
BEGIN
    FOREACH n IN ARRAY ARRAY['srptFamilyFeeStatement_Beanstalk', 'srptFamilyFeeStatement_CFCS', 'srptFamilyFeeStatement_DorreRix',
        'srptFamilyFeeStatement_DradeRen', 'srptFamilyFeeStatement_FENRONOR', 'srptFamilyFeeStatement_GARLAVIO', 'srptFamilyFeeStatement_GARNEVIA',
        'srptFamilyFeeStatement_LordavelCounty', 'srptFamilyFeeStatement_MimeNo', 'srptFamilyFeeStatement_OBTETRA', 'srptFamilyFeeStatement_Placer',
        'srptFamilyFeeStatement_RCSD', 'srptFamilyFeeStatement_RenroRio', 'srptFamilyFeeStatement_SELVITOR', 'srptFamilyFeeStatement_SelvaVex',
        'srptFamilyFeeStatement_TALREVAN', 'srptFamilyFeeStatement_TaldaNix', 'srptFamilyFeeStatement_ValnoTia_RenroRio',
        'srptFamilyFeeStatement_VelvoraCounty', 'srptFamilyFeeStatement_ZenvoTra'] LOOP
        EXECUTE format('CREATE OR REPLACE FUNCTION %I("criFamilyID" integer DEFAULT NULL, "criInvoiceID" integer DEFAULT NULL,
            "criDataSource" integer DEFAULT 0, "criBalanceType" integer DEFAULT 0, "criAgencyID" integer DEFAULT NULL, "criTransactionTypeID" integer DEFAULT 0,
            "criFamilyTerminatedStatus" integer DEFAULT 0, "criProgramID" integer DEFAULT 0, "criSpecialistID" integer DEFAULT NULL, "criVoid" integer DEFAULT 0,
            "criProviderID" integer DEFAULT NULL, "criLimitToProgram" boolean DEFAULT false, "criReferenceNum" text DEFAULT NULL, "criDivisionID" integer DEFAULT 0,
            "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criPaperless" integer DEFAULT 2%s)
            RETURNS SETOF "rptcFamilyFeeStatementRow" LANGUAGE sql STABLE AS $f$
            SELECT %s FROM "rptcFamilyFeeStatementRows"("criFamilyID", "criInvoiceID", "criDataSource", "criBalanceType", "criAgencyID", "criTransactionTypeID",
                "criFamilyTerminatedStatus", "criProgramID", "criSpecialistID", "criVoid", "criProviderID", "criLimitToProgram", "criReferenceNum",
                "criDivisionID", %s, "criStopDate", "criPaperless") r $f$',
            n, CASE n WHEN 'srptFamilyFeeStatement_ZenvoTra' THEN ', "criPreviousStatementDate" timestamp DEFAULT NULL'
                      WHEN 'srptFamilyFeeStatement_GARLAVIO' THEN ', "criLimitFamFeeTransactions" boolean DEFAULT false, "criLimitStartDate" timestamp DEFAULT NULL, '
                                                                 || '"criLimitStopDate" timestamp DEFAULT NULL' ELSE '' END,
            -- The family footers. These layouts read the prior charges, payments, adjustments and current charges from the
            -- family's last line (or the first of its page): each line carries the family's.
            CASE WHEN n IN ('srptFamilyFeeStatement_Beanstalk', 'srptFamilyFeeStatement_MimeNo', 'srptFamilyFeeStatement_Placer',
                            'srptFamilyFeeStatement_RCSD', 'srptFamilyFeeStatement_ValnoTia_RenroRio', 'srptFamilyFeeStatement_CFCS',
                            'srptFamilyFeeStatement_GARNEVIA')
                 THEN '(jsonb_populate_record(r, jsonb_build_object(''PriorCharges'', r."TotalPriorCharges", ''CurrentCharges'', r."TotalCurrentCharges",
                       ''Payments'', r."PaymentsSum", ''Adjustments'', r."AdjustmentsSum"))).*'
            -- These add the prior charges of the last line to the sum of the lines' current charges, net of credits.
                 WHEN n IN ('srptFamilyFeeStatement_VelvoraCounty', 'srptFamilyFeeStatement_DorreRix', 'srptFamilyFeeStatement_RenroRio',
                            'srptFamilyFeeStatement_DradeRen', 'srptFamilyFeeStatement_LordavelCounty')
                 THEN '(jsonb_populate_record(r, jsonb_build_object(''PriorCharges'', r."TotalPriorCharges", ''CurrentCharges'', r."Total"))).*'
            -- These add the sum of the prior charges to the sum of the current charges, net of credits.
                 WHEN n IN ('srptFamilyFeeStatement_SelvaVex', 'srptFamilyFeeStatement_TaldaNix', 'srptFamilyFeeStatement_GARLAVIO')
                 THEN '(jsonb_populate_record(r, jsonb_build_object(''CurrentCharges'', r."Total"))).*'
            -- These list the payments (DetailType 1, closed by the prior charges less the payments) and the new charges
            -- (DetailType 2, closed by their total), and add the two totals as the amount due.
                 WHEN n IN ('srptFamilyFeeStatement_TALREVAN', 'srptFamilyFeeStatement_SELVITOR')
                 THEN '(jsonb_populate_record(r, jsonb_build_object(''DetailType'', CASE WHEN r."Credit" > 0 THEN 1 ELSE 2 END,
                       ''PriorTotal'', r."TotalPriorCharges" - r."PaymentsSum", ''CurrentTotal'', r."TotalCurrentCharges"))).*'
            -- ZenvoTra prints the start as the statement's invoice date; given the previous statement's date, it lists the
            -- lines after it (those that statement did not show), the balance up to it brought forward.
                 WHEN n = 'srptFamilyFeeStatement_ZenvoTra'
                 THEN '(jsonb_populate_record(r, jsonb_build_object(''StatementStart'', "criStartDate", ''StartDate'', "criStartDate"))).*' ELSE '*' END,
            CASE WHEN n = 'srptFamilyFeeStatement_ZenvoTra' THEN 'coalesce("criPreviousStatementDate" + interval ''1 day'', "criStartDate")'
                 ELSE '"criStartDate"' END);
    END LOOP;
END
$$;


-- The receipt in the FENRONOR layout (option FamilyFeeReceiptFormat 2): the standard receipt's rows with the
-- provider the payment was for (the entered receipt's, else the posted ledger line's) and its tax ID.
CREATE OR REPLACE FUNCTION "srptFamilyFeePaymentReceipt_FENRONOR"("criFamilyID" integer DEFAULT NULL, "criReceiptID" integer DEFAULT NULL,
    "criDivisionID" integer DEFAULT NULL, "criTransactionStartDate" timestamp DEFAULT NULL, "criTransactionStopDate" timestamp DEFAULT NULL,
    "criReferenceNo" text DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS TABLE ("TransactionDate" timestamp, "CashReceiptID" integer, "AppliedAmount" numeric, "FamilyAddress" text, "AgencyName" text,
    "AgencyAddress" text, "AgencyPhone" text, "FamilyID" integer, "ReferenceNo" text, "TransactionAmount" numeric, "UserName" text,
    "InvoiceInfo" text, "PrimaryFirstName" text, "PrimaryLastName" text, "FamilyCity" text, "FamilyState" text, "FamilyZip" text,
    "AgencyCity" text, "AgencyState" text, "AgencyZip" text, "ProviderID" integer, "TaxID" text)
LANGUAGE sql STABLE AS $$
    SELECT r.*, pv."ProviderID", pv."TaxID"
    FROM "srptFamilyFeePaymentReceipt"("criFamilyID", "criReceiptID", "criDivisionID", "criTransactionStartDate", "criTransactionStopDate",
                                       "criReferenceNo", "criUserID") r
    LEFT JOIN "tblCashReceiptResult" cr ON cr."CashReceiptID" = r."CashReceiptID" AND cr."FamilyID" = r."FamilyID"
    LEFT JOIN "tblARLedger" l ON cr."CashReceiptID" IS NULL AND l."LedgerID" = -r."CashReceiptID"
    LEFT JOIN "tblProvider" pv ON pv."ProviderID" = coalesce(cr."ProviderID", l."ProviderID")
$$;

-- The other notice of action layouts (the notice's type and the options FamilyNOAFormatZENROVEX /
-- FamilyNOAFormatDALLAFEN pick one): one row of the notice with its family (and family's columns), the notice's
-- and the family's specialists, the agency's addresses (letterhead, hearings, legal aid), its children, the fields
-- of the default layout and letter, and the form's own fields kept in its table (tlnkFamilyNOA_<form>, e.g.
-- srptFamilyNOA_ST110 reads tlnkFamilyNOA_DALLAFEN_Default_ST110). db.sh drops the functions first.
DROP TYPE IF EXISTS "rptcFamilyNOARow" CASCADE;
CREATE TYPE "rptcFamilyNOARow" AS ("CertStartDate" timestamp, "EffectiveDate" timestamp, "OtherDistributionDesc" text, "TrackingNumber" text,
    "GiveDate" timestamp, "FamilyName" text, "SecondaryName" text, "StreetAddress" text, "CityState" text, "ZipCode" text, "PrimaryHomePhone" text,
    "AppealDate1" timestamp, "AppealDate2" timestamp, "InitialApproval" boolean, "Denied" boolean, "Change" boolean, "Terminated" boolean,
    "DelinquentFee" boolean, "Given" boolean, "Mailed" boolean, "OtherDistribution" boolean, "HoursText" text, "FamilyID" integer, "PartTimeFee"
    numeric, "FullTimeFee" numeric, "FeeRateTypeSpanish" text, "EligibleCPS" boolean, "EligibleCurrentAid" boolean, "EligibleRisk" boolean,
    "EligibleIncome" boolean, "EligibleHomeless" boolean, "NeedCPS" boolean, "NeedRisk" boolean, "NeedHousing" boolean, "NeedTraining" boolean,
    "NeedEmployment" boolean, "NeedIncapacitated" boolean, "NOAText" text, "AgencyName" text, "Specialist" text, "AgencyStreetAddress" text,
    "AgencyCityState" text, "SpecialistPhone" text, "SpecialistExtension" text, "CertifiedMail" boolean, "FamilyFeeType" smallint, "FeeRateType" text,
    "City" text, "ProgramType" text, "NOADate" timestamp, "AgencyCityStateZip" text, "SpecialistName" text, "AgencyPhone" text, "AgencyExtension"
    text, "Determination" boolean, "Recertification" boolean, "RecertDate" timestamp, "ReviewDate" timestamp, "NeedEffectiveDate" timestamp,
    "EligibilityEffectiveDate" timestamp, "Title5" boolean, "Title22" boolean, "EducationCode" boolean, "BoardPolicy" boolean, "FundingTerms" boolean,
    "OtherJustification" boolean, "AppealsContact" text, "AppealsContactExtension" text, "OtherText" text, "OtherEffectiveDate" timestamp,
    "HoursEffectiveDate" timestamp, "OtherChildCareReceipts" boolean, "FamFeesEffectiveDate" timestamp, "State" text, "ActionJustification" text,
    "HearingAgencyStreetAddress" text, "AppealsContactInfo" text, "HearingAgencyStreetAddress_ZALDEMEX" text, "AppealsContactPhone_ZALDEMEX" text,
    "StateDepartment_ZALDEMEX" text, "StateDepartmentDivision_ZALDEMEX" text, "AppealsFax_ZALDEMEX" text, "AppealsEmail_ZALDEMEX" text, "Image" text,
    "HearingAgencyCityState" text, "HearingAgencyZip" text, "AppealsContactPhone" text, "HearingAgencyCityState_ZALDEMEX" text,
    "HearingAgencyZip_ZALDEMEX" text, "AppealsContact_ZALDEMEX" text, "FamilyNOAID" integer, "HearingAgencyName" text, "HourlyFee" numeric,
    "ProviderName" text, "AppealDate" timestamp, "TerminationDate" timestamp, "ChildName1" text, "DOB1" timestamp, "ChildName5" text, "DOB5"
    timestamp, "ChildName2" text, "DOB2" timestamp, "ChildName6" text, "DOB6" timestamp, "ChildName3" text, "DOB3" timestamp, "ChildName7" text,
    "DOB7" timestamp, "ChildName4" text, "DOB4" timestamp, "ChildName8" text, "DOB8" timestamp, "Programs" text,
    "NotEligibleEligibilityDocumentsNotProvided" boolean, "NotEligibleNeedStatusDocumentsNotProvided" boolean, "NotEligibleNotDocumentsProvided"
    boolean, "NotEligibleFailedComplyingContractorDelinquentFee" boolean, "NotEligibleFailedReportingFamilyCircumstances" boolean,
    "NotEligibleEligibilityNeedStatusNotVerified" boolean, "NotEligibleFailedComplyingContractorWrittenPolicies" boolean, "NotEligibleAge" boolean,
    "NotEligibleFailedComplyingRecertificationRequirements" boolean, "NotEligibleOther" boolean, "AppealsFax" text, "AppealsEmail" text,
    "HearingAgencyCityStateZip_ZALDEMEX" text, "AgencyZip" text, "AgencyFeesPolicySpanish" text, "PreviousNeedStatus" text,
    "RecertificationEffectiveDate" timestamp, "CurrentNeedStatus" text, "PreviousEligibility" text, "CurrentEligibility" text, "CurrentFamilySize"
    integer, "CurrentFamilyIncome" numeric, "PreviousFamilySize" integer, "PreviousFamilyIncome" numeric, "PreviousRate" text, "CurrentRate" text,
    "FamilyFeeEffectiveDate" timestamp, "ScheduleChanged" boolean, "ScheduleNotChanged" boolean, "NeedStatusChanged" boolean, "EligibilityChanged"
    boolean, "FamilySizeChanged" boolean, "FamilyIncomeChanged" boolean, "FamilyFeeRateChanged" boolean, "AgencyFeesPolicy" text, "ApplicationDate"
    timestamp, "FamilyFeeRate" text, "DelinqFeesPolicySpanish" text, "DelinquencyNotice" integer, "TotalAmountUnpaid" numeric, "DelinquencyPeriod"
    text, "DelinqFeesPolicy" text, "ChangeEffectiveDate" timestamp, "LimitedServiceStartDate" timestamp, "LimitedServiceStopDate" timestamp,
    "ScheduleEffectiveDate" timestamp, "ChildScheduleAttached" boolean, "ApprovedLimitedTermServices" boolean, "Other" boolean, "EligibleOther"
    boolean, "NeedOther" boolean, "FamilyFee" text, "CaliforniaStatePreschoolDate" timestamp, "AlternativePaymentDate" timestamp, "CalWORKsStage3Date"
    timestamp, "GeneralChildCareDate" timestamp, "CalWORKsStage2Date" timestamp, "OtherApproval" integer, "FamilySize" text, "FamilyIncome" numeric,
    "FirstFamilyPayment" numeric, "CaliforniaStatePreschool" boolean, "AlternativePayment" boolean, "CalWORKsStage3" boolean, "GeneralChildCare"
    boolean, "CalWORKsStage2" boolean, "LogoFile" text, "FamilyNameCaseNumber" text, "BodyText1" text, "BodyText3" text, "Phone" text, "CaseNumber"
    text, "DueDate" timestamp, "LicContact1" text, "LicContact2" text, "Title" text, "CounterID" integer, "PhoneNumber" text, "ContactName" text,
    "VacancyDate" timestamp, "PrimaryMiddleName" text, "PID" text, "Address1" text, "Address2" text,
    "FirstName" text, "LastName" text, "HearingAddress1" text, "HearingAddress2" text, "LocalLegalAidAddress1" text, "LocalLegalAidAddress2" text,
    "GroupCounter" text, "StartDate" timestamp, "EndDate" timestamp, "RateOld" text, "RateTypeOld" text, "PaymentMethodOld" text, "PaymentMethodNew"
    text, "RateNew" text, "RateTypeNew" text, "OtherDescription" text, "StopDate" timestamp, "ProviderNameNew" text, "X1" text, "Rate1" numeric,
    "ProviderName1" text, "ProviderStreetAddress1" text, "ProviderCityState1" text, "ProviderZipCode1" text, "RateType1" text, "ProviderTypeCode1"
    text, "X2" text, "Days1" text, "Weeks1" text, "Months1" text, "LicensedCenter2" text, "LicenseExempt2" text, "LicensedFamilyChildCare2" text,
    "Hours3" numeric, "Days3" text, "Weeks3" text, "Months3" text, "LicensedCenter3" text, "LicenseExempt3" text, "LicensedFamilyChildCare3" text,
    "ChangePaymentAmount" boolean, "ChangeCalWORKsPaymentMethod" boolean, "ChangeProvider" boolean, "ChangeRequested" boolean, "ChangedPaymentLimits"
    boolean, "HoursChanged" boolean, "RateChanged" boolean, "ProviderChanged" boolean, "AgeChanged" boolean, "Rate2" numeric, "ProviderName2" text,
    "ProviderStreetAddress2" text, "ProviderCityState2" text, "ProviderZipCode2" text, "RateType2" text, "ProviderTypeCode2" text, "X3" text, "Rate3"
    numeric, "ProviderName3" text, "ProviderStreetAddress3" text, "ProviderCityState3" text, "ProviderZipCode3" text, "RateType3" text,
    "ProviderTypeCode3" text, "NOAText2" text, "Months2" text, "Weeks2" text, "Days2" text, "Hours2" numeric, "LicenseExempt1" text, "LicensedCenter1"
    text, "LicensedFamilyChildCare1" text, "Hours1" numeric, "LocalLegalAidCity" text, "LocalLegalAidState" text, "LocalLegalAidZipCode" text,
    "HearingCity" text, "HearingState" text, "HearingZipCode" text, "AgencyCity" text, "AgencyState" text, "AgencyZipCode" text, "CaseName" text,
    "GainCoordinatorName" text, "CheckStubPayPeriod" text, "SchoolChildren" text, "Notice" text, "ParticipantOtherDocuments" text,
    "ApplicationAcknowledgement" boolean, "ExtensionReauthorizationChange" boolean, "MissingDocsCasePending" boolean, "ParticipantCalWORKs" boolean,
    "FamilySizeIncome" boolean, "CheckStub" boolean, "EmploymentVerification" boolean, "SchoolTrackCalendar" boolean, "WTWVerification" boolean,
    "TrainingVerification" boolean, "SelfEmploymentIncome" boolean, "ParticipantOther" boolean, "InHomeCare" boolean, "NoProviderSpecialistExtension"
    text, "SpecialistExtension2" text, "SpecialistTitle2" text, "NoProviderSpecialistName" text, "SpecialistName2" text, "ProviderOtherDocuments"
    text, "NoProvider" boolean, "SelectedProvider" boolean, "ProviderCalWORKs" boolean, "ProviderRateSheet" boolean, "CareLicense" boolean,
    "ProofOfAge" boolean, "SocialSecurityCard" boolean, "W9Form" boolean, "HealthSafetyCert" boolean, "Exempt" boolean, "ProviderOther" boolean,
    "TrustlineRegistry" boolean, "GainCoordinatorPhoneNo" text, "NoProviderSpecialistPhone" text, "SpecialistPhone2" text, "AgencyPhoneNumber" text,
    "SpecialistTitle" text, "EffectiveDateDisplay" text, "ForwardedDate" timestamp, "ForwardedAgency" text, "OverAgeLimitChildName" text,
    "OverAgeLimitChildAge" numeric, "NoInformationDescription" text, "County" text, "WelfareToWorkSanctioned" boolean, "WelfareToWorkNonCompliance"
    boolean, "CalWORKsEnded" boolean, "NoInformation" boolean, "Moved" boolean, "StopPayment" boolean, "OverAgeLimit" boolean, "RequestAnotherAgency"
    boolean, "NOAText3" text, "TrustlineProvider" text, "ChildCareHours1" numeric, "ChildCareHours2" numeric, "ChildCareHours3" numeric,
    "OtherRateDescription1" text, "OtherRateDescription2" text, "OtherRateDescription3" text, "ActiveChildren" boolean, "TrustlineRegistered" boolean,
    "LessThan30Days" boolean, "Children" boolean, "WelfareToWorkNotApproved" boolean, "NoCooperationCalWORKs" boolean, "NoSpecialNeeds" boolean,
    "ProviderIneligible" boolean, "TrustlineDenied" boolean, "ProviderUncertified" boolean, "UnableToLocateChildCare" boolean,
    "TrustlineDeniedProviderName" text, "UnableToLocateChildCareChildName" text, "HearingCityStateZipCode" text, "LocalLegalAidCityStateZipCode" text,
    "NoSpecialNeedsChildName" text, "CityStateZip" text, "ChildCareAuthorizationDescription" text, "ChildrenDisqualifiedName" text,
    "ChildrenDisqualifiedNameDescription" text, "LicenseExemptProvider" text, "LicenseExempt" boolean, "ChildCareProvider" boolean,
    "ChildrenDisqualified" boolean, "ChildCareAuthorization" boolean, "DaysHoursChange" boolean, "DaysHoursChangeDescription" text, "RateTypeOld2"
    text, "RateNew2" text, "RateTypeNew2" text, "RateOld2" text, "Comments" text, "RateOld1" text, "RateTypeOld1" text, "RateNew1" text,
    "RateTypeNew1" text, "EligibleSubsidized" boolean, "MoreInformation" boolean, "MoreInformationReason" text, "NOAHeader" text, "SpecialistNumber"
    text, "NOAFooter" text, "ChangeReimbursementMethod" boolean, "CalWORKsMethod" boolean, "CalLearnMethod" boolean, "ReimbursementMethod" text,
    "ReimbursementMethodNew" text, "ChangeReimbursementMethodReason" text, "CalWORKsProvider" boolean, "CalLearnProvider" boolean, "ChildName" text,
    "FamCity" text, "FamState" text, "FamilySpecialistName" text, "FamilySpecialistPhone" text, "NOASpecialistName" text, "NOASpecialistPhone" text,
    "FamilySpecialistExtension" text, "RequestRefferedDescription" text, "RequestHandlerName" text, "AgreementRecievedFrom" text,
    "RequestRefferedContactName" text, "RequestRefferedPhoneNumber" text, "AdditionInformationFrom" text, "AdditionInformationDescription" text,
    "EnclosedCalWORKsAgreement" boolean, "RequestReffered" boolean, "RequestAdditionInformation" boolean, "NOASpecialistTitle" text,
    "NOASpecialistExtension" text, "ReferralAgencyTelephone" text, "ReferralAgencyAddress" text, "ReferralAgencyName" text, "TrustlineDeniedProvider"
    text, "AuthorizationExpiring12MonthEffectiveDate" timestamp, "ProgramTransferEffectiveDate" timestamp, "NotInWelfareToWorkProgram" boolean,
    "CalWORKsRequirementNotMet" boolean, "RequestedStopReimbursement" boolean, "NotEligibileForChildCare" boolean, "ProviderCalWORKsAssistance"
    boolean, "TrustLineDenied" boolean, "IncomeExceed" boolean, "PostAidIneligibility" boolean, "PostAidIneligibilityReason" text,
    "IncomeExceedAmount" text, "NotEligibileForChildCareDescription" text, "ExceedCalWORKsCashAidLimit" boolean, "AuthorizationExpiring12Month"
    boolean, "ProgramTransfer" boolean, "AuthorizationExpiring6Month" boolean, "MissingDoc" boolean, "HearingAgencyCityStateZip" text,
    "LocalAgencyCityStateZip" text, "ProviderName4" text, "Approved" boolean, "TrustlineApprovedProvider" boolean, "ChildCareHours4" numeric, "Rate4"
    numeric, "CityFam" text, "StateFam" text, "TrustLineDeniedProvider" text, "NotWTWApprovedParent" boolean, "ChildSpecialNeedProofRequestDate"
    timestamp, "NoChildSpecialNeedProof" boolean, "ProviderAsParentGuardian" boolean, "IneligibleForPostAidChildCare" boolean,
    "OverCountyReimbursement" boolean, "NoParticipationInWelfarToWorkActivity" boolean, "NoHeathAndSaftyForm" boolean,
    "IneligibleForPostAidChildCareReason" text, "NotApprovedCalWORKsProgram" boolean, "HourRate1" numeric, "DayRate1" numeric, "WeekRate1" numeric,
    "MonthRate1" numeric, "HourRate2" numeric, "DayRate2" numeric, "WeekRate2" numeric, "MonthRate2" numeric, "HourRate3" numeric, "DayRate3" numeric,
    "WeekRate3" numeric, "MonthRate3" numeric, "GroupID" integer, "RequiredDocument" text, "Spanish" boolean, "ProviderList" text, "Extension" text,
    "ChildList" text, "Email" text, "CaseNumberPID" text, "AgencyFaxNumber" text, "PrimaryFirstName" text, "PrimaryLastName" text, "AgencyAddress1"
    text, "AgencyAddress2" text, "DistributionNoticeGiven" text, "DistributionNoticeMailed" text, "BirthDate" timestamp, "FullTimeRate" numeric,
    "RateType" text, "DayString" text, "X" text, "PartTimeRate" numeric, "FixedFee" numeric, "ProviderStreetAddress" text, "ProviderCity" text,
    "ProviderZipCode" text, "AgencyAddress" text, "AgencyRepresentative" text, "ParticipantName" text, "Variable" text, "LicensedCenter" text,
    "LicensedFamilyChildCare" text, "LastDayOfService" timestamp, "TypeOfChangeOtherDescription" text, "ChangeHours" numeric, "ChangeRate" numeric,
    "ChangeOther" integer, "InitialApproval30Days" text, "DayRate" numeric, "DaysOfCare" text, "HoursOfCare" text, "FeesString" text, "HourRate" numeric,
    "MonthRate" numeric, "WeekRate" numeric, "ProviderID" integer, "LicenseFamilyChildCare" text, "ProviderGroup" text, "ChangedOther" text,
    "ProviderState" text, "HoursPaymentType" text, "GreetingHeader" text, "AgencyAdress" text, "SpecialistEmail" text, "CurrentDate" timestamp,
    "FamilyPhoneNumber" text, "FormattedAppealsContact_ZALDEMEX" text, "Signature" text, "NeedHomlessness" boolean, "NeedDocumentation" boolean);
CREATE OR REPLACE FUNCTION "rptcFamilyNOA"(proc text, noa integer) RETURNS SETOF "rptcFamilyNOARow" LANGUAGE plpgsql STABLE AS $$
DECLARE
    j jsonb;
    x jsonb;
    t text;
    k text := regexp_replace(regexp_replace(regexp_replace(proc, '^srpt(FamilyNOA_)?', ''), '_Spanish$', ''), '^DALLAFEN_Default_', '');
BEGIN
    SELECT to_jsonb(f) || to_jsonb(n) || coalesce(to_jsonb(l) - 'Image', '{}') || coalesce(to_jsonb(d), '{}') || jsonb_build_object(
               'NOADate', n."NOADate", 'FamilyID', f."FamilyID", 'CaseNumber', f."CaseNumber", 'CaseNumberPID', concat_ws(' / ', f."CaseNumber", f."PID"),
               'FamilyNameCaseNumber', concat_ws(' / ', d."FamilyName", f."CaseNumber"), 'ParticipantName', d."FamilyName",
               'CityStateZip', d."CityState" || ' ' || coalesce(d."ZipCode", ''), 'FamCity', f."City", 'FamState', f."State", 'CityFam', f."City",
               'StateFam', f."State", 'County', a."County", 'SpecialistName', d."Specialist", 'SpecialistPhone', ns."Phone",
               'SpecialistExtension', ns."Extension", 'SpecialistTitle', ns."Title", 'SpecialistEmail', ns."Email", 'NOASpecialistName', d."Specialist",
               'NOASpecialistPhone', ns."Phone", 'NOASpecialistExtension', ns."Extension", 'NOASpecialistTitle', ns."Title",
               'FamilySpecialistName', fs."FirstName" || ' ' || fs."LastName", 'FamilySpecialistPhone', fs."Phone", 'FamilySpecialistExtension', fs."Extension",
               'AgencyRepresentative', d."Specialist", 'AgencyAddress', concat_ws(' ', a."Address1", a."Address2"), 'AgencyStreetAddress', concat_ws(' ', a."Address1", a."Address2"),
               'AgencyCityState', a."City" || ', ' || a."State", 'AgencyCityStateZip', a."City" || ', ' || a."State" || ' ' || coalesce(a."ZipCode", ''),
               'AgencyZip', a."ZipCode", 'AgencyZipCode', a."ZipCode", 'AgencyCity', a."City", 'AgencyState', a."State", 'AgencyPhone', a."Phone",
               'AgencyExtension', a."Extension", 'AgencyFaxNumber', a."FaxNumber", 'Extension', a."Extension", 'Email', a."EmailAddress",
               'HearingAddress1', a."HearingAddress1", 'HearingAddress2', a."HearingAddress2", 'HearingCity', a."HearingCity", 'HearingState', a."HearingState",
               'HearingZipCode', a."HearingZipCode", 'HearingAgencyCityStateZip', a."HearingCity" || ', ' || a."HearingState" || ' ' || coalesce(a."HearingZipCode", ''))
           || jsonb_build_object('LocalLegalAidAddress1', a."LocalLegalAidAddress1", 'LocalLegalAidAddress2', a."LocalLegalAidAddress2",
               'LocalLegalAidCity', a."LocalLegalAidCity", 'LocalLegalAidState', a."LocalLegalAidState", 'LocalLegalAidZipCode', a."LocalLegalAidZipCode",
               'LocalAgencyCityStateZip', a."LocalLegalAidCity" || ', ' || a."LocalLegalAidState" || ' ' || coalesce(a."LocalLegalAidZipCode", ''),
               'AppealsFax', a."AppealsFax", 'AppealsEmail', a."AppealsEmail", 'AgencyFeesPolicy', a."AgencyFeesPolicy", 'AgencyFeesPolicySpanish', a."AgencyFeesPolicySpanish",
               'ChildName', k.names[1], 'ChildList', array_to_string(k.names, ', '), 'ProviderList', k.providers, 'Programs', k.programs, 'ProgramType', k.programs,
               'ChildName1', k.names[1], 'ChildName2', k.names[2], 'ChildName3', k.names[3], 'ChildName4', k.names[4], 'ChildName5', k.names[5],
               'ChildName6', k.names[6], 'ChildName7', k.names[7], 'ChildName8', k.names[8], 'DOB1', k.dobs[1], 'DOB2', k.dobs[2], 'DOB3', k.dobs[3],
               'DOB4', k.dobs[4], 'DOB5', k.dobs[5], 'DOB6', k.dobs[6], 'DOB7', k.dobs[7], 'DOB8', k.dobs[8], 'GroupID', 1, 'GroupCounter', 1,
               'StartDate', n."EffectiveDate", 'CertStartDate', f."CertStartDate", 'RecertDate', f."CertStopDate", 'TerminationDate', n."EffectiveDate",
               'AppealDate', n."AppealDate", 'PID', f."PID")
    INTO j
    FROM "tlnkFamilyNOA" n
    JOIN "tblFamily" f ON f."FamilyID" = n."FamilyID"
    LEFT JOIN "srptFamilyNOA_Default"(noa) d ON true
    LEFT JOIN "srptFamilyLetter"(noa) l ON true
    LEFT JOIN "tlkpSpecialist" ns ON ns."SpecialistID" = n."SpecialistID"
    LEFT JOIN LATERAL (SELECT sp.* FROM "tlnkFamilySpecialist" x JOIN "tlkpSpecialist" sp ON sp."SpecialistID" = x."SpecialistID"
                       WHERE x."FamilyID" = f."FamilyID" ORDER BY x."PrimarySpecialist" DESC LIMIT 1) fs ON true
    LEFT JOIN LATERAL (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a ON true
    LEFT JOIN LATERAL (SELECT array_agg(c."FirstName" || ' ' || c."LastName" ORDER BY c."BirthDate") names, array_agg(c."BirthDate" ORDER BY c."BirthDate") dobs,
                              (SELECT string_agg(DISTINCT p."ProviderName", ', ') FROM "tblSchedule" s JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
                               JOIN "tblChild" c2 ON c2."ChildID" = s."ChildID" WHERE c2."FamilyID" = f."FamilyID"
                                 AND s."StartDate" <= n."EffectiveDate" AND coalesce(s."StopDate", 'infinity') >= n."EffectiveDate") providers,
                              (SELECT string_agg(DISTINCT pr."ProgramName", ', ') FROM "tblSchedule" s JOIN "tblScheduleDetail" sd ON sd."ScheduleID" = s."ScheduleID"
                               JOIN "tblProgram" pr ON pr."ProgramID" = sd."ProgramID" JOIN "tblChild" c2 ON c2."ChildID" = s."ChildID"
                               WHERE c2."FamilyID" = f."FamilyID" AND s."StartDate" <= n."EffectiveDate" AND coalesce(s."StopDate", 'infinity') >= n."EffectiveDate") programs
                       FROM "tblChild" c WHERE c."FamilyID" = f."FamilyID" AND c."TermDate" IS NULL) k ON true
    WHERE n."FamilyNOAID" = noa;
    IF j IS NULL THEN RETURN; END IF;
    FOR t IN SELECT table_name FROM information_schema.tables WHERE table_schema = current_schema() AND table_name LIKE 'tlnkFamilyNOA\_%'
               AND k IN (regexp_replace(substr(table_name, 15), '^DALLAFEN_Default_', ''),
                         regexp_replace(regexp_replace(substr(table_name, 15), '^DALLAFEN_Default_', ''), '_(Denied|InitialApproval|Termination)$', '')) LOOP
        EXECUTE format('SELECT to_jsonb(x) - ''FamilyNOAID'' FROM %I x WHERE x."FamilyNOAID" = $1', t) INTO x USING noa;
        j := j || coalesce(x, '{}');
    END LOOP;
    -- What the notice leaves empty prints blank (text), unchecked (flags) or zero (numbers); dates stay empty.
    SELECT jsonb_object_agg(a.attname, CASE a.atttypid WHEN 'text'::regtype THEN '""'::jsonb WHEN 'boolean'::regtype THEN 'false' ELSE '0' END)
           || jsonb_strip_nulls(j) INTO j
    FROM pg_attribute a WHERE a.attrelid = '"rptcFamilyNOARow"'::regclass AND a.attnum > 0
      AND a.atttypid IN ('text'::regtype, 'boolean'::regtype, 'integer'::regtype, 'numeric'::regtype);
    RETURN QUERY SELECT (jsonb_populate_record(NULL::"rptcFamilyNOARow", j)).*;
END
$$;

DO $$
DECLARE n text;
BEGIN
    FOREACH n IN ARRAY ARRAY['srptFamilyNOA_TALREVAN', 'srptFamilyNOA_Default_Original', 'srptFamilyNOA_ZENROVEX_Default_Termination',
        'srptFamilyNOA_ZENROVEX_Default_Recertification', 'srptFamilyNOA_ZENROVEX_Default_Denial', 'srptFamilyNOA_ZENROVEX_Default_DelinquentFee',
        'srptFamilyNOA_ZENROVEX_Default_Change', 'srptFamilyNOA_ZENROVEX_Default_Approval', 'srptFamilyNOA_TALREVAN_ST116_Spanish', 'srptFamilyNOA_TALREVAN_ST116',
        'srptFamilyNOA_TALREVAN_ST109', 'srptFamilyNOA_TALREVAN_ST115', 'srptFamilyNOA_TALREVAN_ST110A', 'srptFamilyNOA_TALREVAN_ST110B', 'srptFamilyNOA_TALREVAN_ST110',
        'srptFamilyNOA_TALREVAN_ST113', 'srptFamilyNOA_TALREVAN_ST112', 'srptFamilyNOA_TALREVAN_ST111', 'srptFamilyNOA_TALREVAN_ST114',
        'srptFamilyNOA_ELRATIA_ST116_Spanish', 'srptFamilyNOA_ELRATIA_ST116', 'srptFamilyNOA_ELRATIA_ST109', 'srptFamilyNOA_ELRATIA_ST115',
        'srptFamilyNOA_ELRATIA_ST110', 'srptFamilyNOA_ELRATIA_ST113', 'srptFamilyNOA_ELRATIA_ST112', 'srptFamilyNOA_ELRATIA_ST111', 'srptFamilyNOA_ELRATIA_ST114',
        'srptFamilyNOA_SydeRex', 'srptFamilyNOA_RivDALLAFEN', 'srptFamilyNOA_ST116_Spanish', 'srptFamilyNOA_ST116', 'srptFamilyNOA_ST109', 'srptFamilyNOA_ST114', 'srptFamilyNOA_ST115', 'srptFamilyNOA_ST110',
        'srptFamilyNOA_DALLAFEN_Default_ST113', 'srptFamilyNOA_ST112', 'srptFamilyNOA_DALLAFEN_Default_ST111', 'srptFamilyNOA_VALSATRO_ST112',
        'srptFamilyNOA_ELRATIA_ST106', 'srptFamilyNOA_VALSATRO_ST106', 'srptFamilyNOA_TALREVAN_ST106',
        'srptFamilyNOA_ZALDEMEX_Default', 'srptFamilyNOA_DefaultOriginal'] LOOP
        EXECUTE format('CREATE OR REPLACE FUNCTION %I("criNOAID" integer DEFAULT 0%s) RETURNS SETOF "rptcFamilyNOARow" LANGUAGE sql STABLE AS
            $f$ SELECT * FROM "rptcFamilyNOA"(%L, "criNOAID") $f$', n, CASE WHEN n LIKE '%ST106' THEN ', "criSpanish" boolean DEFAULT false' ELSE '' END, n);
    END LOOP;
END
$$;

-- The bulk notices' standard DALLAFEN layouts of a change (ST114), denial (ST111), termination (ST113) and payment change
-- (ST115) all read srptFamilyNOA_ST111: the notice with what its action forms saved for those layouts, in that order,
-- so that the layout the bulk report prints last (its last checked action) has its own values.
CREATE OR REPLACE FUNCTION "srptFamilyNOA_ST111"("criNOAID" integer DEFAULT 0) RETURNS SETOF "rptcFamilyNOARow" LANGUAGE sql STABLE AS $$
    SELECT (jsonb_populate_record(r, coalesce((SELECT jsonb_strip_nulls(to_jsonb(x) - 'FamilyNOAID') FROM "tlnkFamilyNOA_DALLAFEN_Default_ST114" x WHERE x."FamilyNOAID" = "criNOAID"), '{}')
        || coalesce((SELECT jsonb_strip_nulls(to_jsonb(x) - 'FamilyNOAID') FROM "tlnkFamilyNOA_DALLAFEN_Default_ST111" x WHERE x."FamilyNOAID" = "criNOAID"), '{}')
        || coalesce((SELECT jsonb_strip_nulls(to_jsonb(x) - 'FamilyNOAID') FROM "tlnkFamilyNOA_DALLAFEN_Default_ST113" x WHERE x."FamilyNOAID" = "criNOAID"), '{}')
        || coalesce((SELECT jsonb_strip_nulls(to_jsonb(x) - 'FamilyNOAID') FROM "tlnkFamilyNOA_DALLAFEN_Default_ST115" x WHERE x."FamilyNOAID" = "criNOAID"), '{}'))).*
    FROM "rptcFamilyNOA"('srptFamilyNOA_ST111', "criNOAID") r
$$;

-- The county office of education layout (MIRATIX) marks its boxes with an X.
CREATE OR REPLACE FUNCTION "srptFamilyNOA_MIRATIX"("criNOAID" integer DEFAULT 0)
RETURNS TABLE ("FamilyName" text, "StreetAddress" text, "City" text, "Mailed" text, "Given" text, "InitialApproval" text, "Denied" text, "Change" text,
    "Terminated" text, "CertifiedMail" text, "EffectiveDate" timestamp, "ProgramType" text, "NOADate" timestamp, "AgencyName" text,
    "AgencyStreetAddress" text, "AgencyCityStateZip" text, "SpecialistName" text, "AgencyPhone" text, "AgencyExtension" text,
    "Determination" text, "Recertification" text, "FamilyID" integer, "RecertDate" timestamp, "ReviewDate" timestamp, "NeedEffectiveDate"
    timestamp, "EligibilityEffectiveDate" timestamp, "NOAText" text, "Title5" text, "Title22" text, "EducationCode" text, "BoardPolicy"
    text, "FundingTerms" text, "OtherJustification" text, "AppealsContact" text, "AppealsContactExtension" text, "OtherText" text,
    "HoursText" text, "OtherEffectiveDate" timestamp, "HoursEffectiveDate" timestamp, "FeeRateType" text, "PartTimeFee" text, "FullTimeFee"
    numeric, "OtherChildCareReceipts" text, "FamFeesEffectiveDate" timestamp, "State" text, "ZipCode" text, "FamilyFeeType" text)
LANGUAGE sql STABLE AS $$
    SELECT r."FamilyName", r."StreetAddress", r."City", CASE WHEN r."Mailed" THEN 'X' ELSE '' END, CASE WHEN r."Given" THEN 'X' ELSE '' END, CASE WHEN
           r."InitialApproval" THEN 'X' ELSE '' END, CASE WHEN r."Denied" THEN 'X' ELSE '' END, CASE WHEN r."Change" THEN 'X' ELSE '' END,
           CASE WHEN r."Terminated" THEN 'X' ELSE '' END, CASE WHEN r."CertifiedMail" THEN 'X' ELSE '' END, r."EffectiveDate",
           r."ProgramType", r."NOADate", r."AgencyName", r."AgencyStreetAddress", r."AgencyCityStateZip", r."SpecialistName",
           r."AgencyPhone", r."AgencyExtension", CASE WHEN r."Determination" THEN 'X' ELSE '' END, CASE WHEN r."Recertification" THEN 'X'
           ELSE '' END, r."FamilyID", r."RecertDate", r."ReviewDate", r."NeedEffectiveDate", r."EligibilityEffectiveDate", r."NOAText", CASE
           WHEN r."Title5" THEN 'X' ELSE '' END, CASE WHEN r."Title22" THEN 'X' ELSE '' END, CASE WHEN r."EducationCode" THEN 'X' ELSE ''
           END, CASE WHEN r."BoardPolicy" THEN 'X' ELSE '' END, CASE WHEN r."FundingTerms" THEN 'X' ELSE '' END, CASE WHEN
           r."OtherJustification" THEN 'X' ELSE '' END, r."AppealsContact", r."AppealsContactExtension", r."OtherText", r."HoursText",
           r."OtherEffectiveDate", r."HoursEffectiveDate", r."FeeRateType", r."PartTimeFee", r."FullTimeFee", CASE WHEN
           r."OtherChildCareReceipts" THEN 'X' ELSE '' END, r."FamFeesEffectiveDate", r."State", r."ZipCode", r."FamilyFeeType"::text
    FROM "rptcFamilyNOA"('srptFamilyNOA_MIRATIX', "criNOAID") r
$$;

-- The request for documentation (NOA type 3): a line for each document the notice asks for (in Spanish for a
-- Spanish notice), on the agency's letterhead with its logo.
CREATE OR REPLACE FUNCTION "srptRequestForDocumentation"("criNOAID" integer DEFAULT 0)
RETURNS TABLE ("RequiredDocument" text, "NOADate" timestamp, "Spanish" boolean, "ProviderList" text, "StreetAddress" text, "EffectiveDate" timestamp,
    "AgencyName" text, "LogoFile" text, "Extension" text, "ChildList" text, "NOAText" text, "Email" text, "CaseNumberPID" text, "FamilyID"
    integer, "AgencyFaxNumber" text, "CityState" text, "ZipCode" text, "PrimaryFirstName" text, "PrimaryLastName" text, "FirstName" text,
    "LastName" text, "AgencyAddress1" text, "AgencyAddress2" text, "AgencyCity" text, "AgencyState" text, "AgencyZipCode" text,
    "AgencyPhoneNumber" text, "Image" bytea)
LANGUAGE sql STABLE AS $$
    SELECT CASE WHEN r."Spanish" THEN coalesce(d."RequiredDocumentSpanish", d."RequiredDocument") ELSE d."RequiredDocument" END, r."NOADate",
           r."Spanish", r."ProviderList", r."StreetAddress", r."EffectiveDate", r."AgencyName", r."LogoFile", r."Extension", r."ChildList",
           r."NOAText", r."Email", r."CaseNumberPID", r."FamilyID", r."AgencyFaxNumber", r."CityState", r."ZipCode", r."PrimaryFirstName",
           r."PrimaryLastName", r."FirstName", r."LastName", r."AgencyAddress1", r."AgencyAddress2", r."AgencyCity", r."AgencyState",
           r."AgencyZipCode", r."AgencyPhoneNumber", ai."Image"
    FROM "rptcFamilyNOA"('srptRequestForDocumentation', "criNOAID") r
    LEFT JOIN "tlnkFamilyNOARequiredDocument" x ON x."FamilyNOAID" = "criNOAID"
    LEFT JOIN "tlkpRequiredDocument" d ON d."RequiredDocumentID" = x."RequiredDocumentID"
    LEFT JOIN LATERAL (SELECT i."Image" FROM "tblAgencyImage" i ORDER BY i."AgencyID", i."AgencyImageID" LIMIT 1) ai ON true
    ORDER BY d."RequiredDocument"
$$;

-- The notice layouts' sub-reports: the family's need statuses (primary, secondary parent and child) and
-- eligibilities in force on the notice's effective date, the providers of the schedules it names (else the
-- family's then), and the children it concerns (those of its schedules, else the family's children).
CREATE OR REPLACE FUNCTION "rptcFamilyNOAChildren"(noa integer) RETURNS TABLE ("ChildID" integer, "ChildName" text, "BirthDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT c."ChildID", c."FirstName" || ' ' || c."LastName", c."BirthDate" FROM "tlnkFamilyNOA" n JOIN "tblChild" c ON c."FamilyID" = n."FamilyID"
    WHERE n."FamilyNOAID" = noa AND (NOT EXISTS (SELECT 1 FROM "tlnkFamilyNOAChildSchedule" x WHERE x."FamilyNOAID" = noa)
          OR EXISTS (SELECT 1 FROM "tlnkFamilyNOAChildSchedule" x JOIN "tblSchedule" s ON s."ScheduleID" = x."ScheduleID" WHERE x."FamilyNOAID" = noa AND s."ChildID" = c."ChildID"))
    ORDER BY c."BirthDate"
$$;
CREATE OR REPLACE FUNCTION "srptFamilyNOA_Default_ST112_Children"("criNOAID" integer DEFAULT 0) RETURNS TABLE ("ChildName" text) LANGUAGE sql STABLE AS $$
    SELECT "ChildName" FROM "rptcFamilyNOAChildren"("criNOAID")
$$;
CREATE OR REPLACE FUNCTION "srptFamilyNOA_ELRATIA_ST110_Children"("criNOAID" integer DEFAULT 0) RETURNS TABLE ("ChildName" text, "ChildID" integer)
LANGUAGE sql STABLE AS $$
    SELECT "ChildName", "ChildID" FROM "rptcFamilyNOAChildren"("criNOAID")
$$;
CREATE OR REPLACE FUNCTION "srptFamilyNOA_ELRATIA_ST112_Children"("criFamilyNOAID" integer DEFAULT 0) RETURNS TABLE ("ChildName" text, "BirthDate" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT "ChildName", "BirthDate" FROM "rptcFamilyNOAChildren"("criFamilyNOAID")
$$;
CREATE OR REPLACE FUNCTION "srptFamilyNOA_Provider"("criNOAID" integer DEFAULT 0)
RETURNS TABLE ("ProviderID" integer, "ProviderName" text, "ProviderStreetAddress" text, "ProviderCityState" text, "ProviderZip" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT p."ProviderID", p."ProviderName", concat_ws(' ', p."Address1", p."Address2"), p."City" || ', ' || p."State", p."ZipCode"
    FROM "tlnkFamilyNOA" n JOIN "tblChild" c ON c."FamilyID" = n."FamilyID" JOIN "tblSchedule" s ON s."ChildID" = c."ChildID"
    JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    WHERE n."FamilyNOAID" = "criNOAID" AND s."StartDate" <= n."EffectiveDate" AND coalesce(s."StopDate", 'infinity') >= n."EffectiveDate"
      AND (NOT EXISTS (SELECT 1 FROM "tlnkFamilyNOAChildSchedule" x WHERE x."FamilyNOAID" = n."FamilyNOAID")
           OR EXISTS (SELECT 1 FROM "tlnkFamilyNOAChildSchedule" x WHERE x."FamilyNOAID" = n."FamilyNOAID" AND x."ScheduleID" = s."ScheduleID"))
$$;
CREATE OR REPLACE FUNCTION "srptFamilyNOA_MIRATIX_Eligibility"("criNOAID" integer DEFAULT 0) RETURNS TABLE ("FamilyEligibilityID" integer, "Eligibility" text)
LANGUAGE sql STABLE AS $$
    SELECT x."FamilyEligibilityID", e."Eligibility" FROM "tlnkFamilyNOA" n JOIN "tlnkFamilyEligibility" x ON x."FamilyID" = n."FamilyID"
    JOIN "tlkpEligibility" e ON e."EligibilityID" = x."EligibilityID"
    WHERE n."FamilyNOAID" = "criNOAID" AND coalesce(x."StartDate", '-infinity') <= n."EffectiveDate" AND coalesce(x."StopDate", 'infinity') >= n."EffectiveDate"
    ORDER BY e."Eligibility"
$$;
CREATE OR REPLACE FUNCTION "srptFamilyNOA_MIRATIX_Need_CARENET"("criNOAID" integer DEFAULT 0)
RETURNS TABLE ("PrimaryNeedStatus" text, "SecondaryNeedStatus" text, "ChildNeedStatus" text) LANGUAGE sql STABLE AS $$
    SELECT string_agg(s."NeedStatus", ', ') FILTER (WHERE coalesce(x."FamilyMemberID", 1) = 1),
           string_agg(s."NeedStatus", ', ') FILTER (WHERE x."FamilyMemberID" = 2), string_agg(s."NeedStatus", ', ') FILTER (WHERE x."FamilyMemberID" > 2)
    FROM "tlnkFamilyNOA" n JOIN "tlnkFamilyNeedStatus" x ON x."FamilyID" = n."FamilyID" JOIN "tlkpNeedStatus" s ON s."NeedStatusID" = x."NeedStatusID"
    WHERE n."FamilyNOAID" = "criNOAID" AND coalesce(x."StartDate", '-infinity') <= n."EffectiveDate" AND coalesce(x."StopDate", 'infinity') >= n."EffectiveDate"
$$;

-- Bulk notices of action (from the A/R aging or the recertification list): a notice for each family the list
-- gives, of the type, dates, texts, actions and distribution chosen (the effective date, when none is given, the
-- family's certification stop plus NumberOfDays), with the documents asked for and the family's document language (Spanish
-- where it is Spanish, as the single print reads it); the new notices, which the bulk report prints each in its layout. The names the code calls the old default layout by are both served.
CREATE OR REPLACE FUNCTION "rptcFamilyNOABulk"(fams integer[], stops timestamp[], typ integer, noadate timestamp, eff timestamp, days integer,
    appeal timestamp, txt text, just text, f_init boolean, f_denied boolean, f_change boolean, f_pay boolean, f_delinq boolean, f_term boolean,
    f_det boolean, f_ref boolean, f_inel boolean, f_rcpt boolean, f_reqchg boolean, f_check boolean, f_recert boolean, mailed boolean,
    given boolean, certified boolean, other boolean, otherdesc text, tracking text, printaddr integer, usr integer, givedate timestamp, docs text)
RETURNS TABLE ("FamilyNOAID" integer, "FamilyNOATypeID" integer, "Spanish" boolean, "Change" boolean, "Denied" boolean, "InitialApproval" boolean,
               "Terminated" boolean, "Determination" boolean, "PaymentChange" boolean, "Referral" boolean, "Ineligibility" boolean,
               "Checklist" boolean, "ReqRcpt" boolean, "ReqChange" boolean, "FamilyID" integer)
LANGUAGE sql VOLATILE AS $$
    WITH ins AS (
        INSERT INTO "tlnkFamilyNOA" ("FamilyNOAID", "FamilyID", "Spanish", "NOADate", "EffectiveDate", "AppealDate", "NOAText", "ActionJustification",
            "ReportFormat", "PrintAddress", "InitialApproval", "Denied", "Change", "Recertification", "Determination", "Terminated", "PaymentChange",
            "DelinquentFee", "Referral", "Ineligibility", "ReqRcpt", "ReqChange", "Checklist", "TypeOfChangeHours", "TypeOfChangeRate",
            "TypeOfChangeLeaveOfAbsence", "TypeOfChangeOther", "Given", "GiveDate", "CertifiedMail", "Mailed", "OtherDistribution", "OtherDistributionDesc",
            "TrackingNumber", "OtherChildCareReceipts", "ExcludePrivateScheduleHours", "Title5", "Title22", "EducationCode", "BoardPolicy", "FundingTerms",
            "OtherJustification", "Printed", "SpecialistID", "EntryUserID", "EntryDate", "DocumentLanguageID")
        SELECT (SELECT coalesce(max(x."FamilyNOAID"), 0) FROM "tlnkFamilyNOA" x) + row_number() OVER (ORDER BY f."PrimaryLastName", f."FamilyID"),
               f."FamilyID", coalesce(lower(lg."NativeLanguage") = 'spanish', false), coalesce(noadate, current_date), coalesce(eff, l.stop + coalesce(days, 0) * interval '1 day', current_date),
               appeal, txt, just, coalesce(typ, 1), coalesce(printaddr, 1), f_init, f_denied, f_change, f_recert, f_det, f_term, f_pay, f_delinq, f_ref, f_inel,
               f_rcpt, f_reqchg, f_check, false, false, false, false, given, givedate, certified, mailed, other, otherdesc, tracking,
               false, false, false, false, false, false, false, false, false,
               (SELECT fs."SpecialistID" FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID" ORDER BY fs."PrimarySpecialist" DESC LIMIT 1), usr, now(), f."DocumentLanguageID"
        FROM (SELECT DISTINCT ON (u.fam) u.fam, u.stop FROM unnest(fams, stops) u(fam, stop)) l JOIN "tblFamily" f ON f."FamilyID" = l.fam
        LEFT JOIN "tlkpNativeLanguage" lg ON lg."NativeLanguageID" = f."DocumentLanguageID"
        RETURNING *),
    doc AS (INSERT INTO "tlnkFamilyNOARequiredDocument" ("FamilyNOAID", "RequiredDocumentID")
            SELECT ins."FamilyNOAID", d::int FROM ins, unnest(string_to_array(docs, ',')) d WHERE trim(d) <> '' RETURNING 1)
    SELECT ins."FamilyNOAID", ins."ReportFormat", ins."Spanish", ins."Change", ins."Denied", ins."InitialApproval", ins."Terminated", ins."Determination",
           ins."PaymentChange", ins."Referral", ins."Ineligibility", ins."Checklist", ins."ReqRcpt", ins."ReqChange", ins."FamilyID"
    FROM ins ORDER BY ins."FamilyNOAID"
$$;
DO $$
DECLARE
    common text := '"criNOADate" timestamp DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL, "criNumberOfDays" integer DEFAULT NULL,
    "criNOAText" text DEFAULT NULL, "criActionJustification" text DEFAULT NULL, "criInitialApproval" boolean DEFAULT false, "criDenied" boolean DEFAULT false,
    "criChange" boolean DEFAULT false, "criPaymentChange" boolean DEFAULT false, "criDelinquentFee" boolean DEFAULT false, "criTerminated" boolean DEFAULT false,
    "criDetermination" boolean DEFAULT false, "criReferral" boolean DEFAULT false, "criIneligibility" boolean DEFAULT false, "criReqRcpt" boolean DEFAULT false,
    "criReqChange" boolean DEFAULT false, "criChecklist" boolean DEFAULT false, "criRecertification" boolean DEFAULT false, "criMailed" boolean DEFAULT false,
    "criGiven" boolean DEFAULT false, "criCertifiedMail" boolean DEFAULT false, "criOtherDistribution" boolean DEFAULT false,
    "criOtherDistributionDesc" text DEFAULT NULL, "criTrackingNumber" text DEFAULT NULL, "criReportFormat" integer DEFAULT 1,
    "criPrintAddress" integer DEFAULT 1, "criUserID" integer DEFAULT NULL, "criGiveDate" timestamp DEFAULT NULL';
    ret text := 'RETURNS TABLE ("FamilyNOAID" integer, "FamilyNOATypeID" integer, "Spanish" boolean, "Change" boolean, "Denied" boolean, "InitialApproval" boolean,
               "Terminated" boolean, "Determination" boolean, "PaymentChange" boolean, "Referral" boolean, "Ineligibility" boolean,
               "Checklist" boolean, "ReqRcpt" boolean, "ReqChange" boolean, "FamilyID" integer)';
    pass text := '"criReportFormat", "criNOADate", "criEffectiveDate", "criNumberOfDays", "criAppealDate", "criNOAText",
        "criActionJustification", "criInitialApproval", "criDenied", "criChange", "criPaymentChange", "criDelinquentFee", "criTerminated", "criDetermination",
        "criReferral", "criIneligibility", "criReqRcpt", "criReqChange", "criChecklist", "criRecertification", "criMailed", "criGiven", "criCertifiedMail",
        "criOtherDistribution", "criOtherDistributionDesc", "criTrackingNumber", "criPrintAddress", "criUserID", "criGiveDate"';
BEGIN
    EXECUTE format('CREATE OR REPLACE FUNCTION "srptFamilyRecertification_FamilyNOA"("criDivisionID" integer DEFAULT 0, "criSpecialistID" integer DEFAULT NULL,
    "criProgramGroupID" integer DEFAULT 0, "criAppealDate" timestamp DEFAULT NULL, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criSortOption" integer DEFAULT 1, "criFamilyTerm" integer DEFAULT 1, "criChildTerm" integer DEFAULT 1, "criAgencyOwnedCenter" integer DEFAULT 2,
    "criLanguage" integer DEFAULT 2, "criRequireActiveSchedule" boolean DEFAULT false, "criRequireDocumentIDs" text DEFAULT NULL,
    %1$s) %2$s LANGUAGE sql VOLATILE AS $f$
    WITH r AS (SELECT * FROM "srptFamilyRecertification"("criDivisionID", "criSpecialistID", "criProgramGroupID", NULL, "criStartDate", "criStopDate",
                   "criSortOption", "criFamilyTerm", "criChildTerm", "criAgencyOwnedCenter", "criLanguage", "criRequireActiveSchedule"))
    SELECT * FROM "rptcFamilyNOABulk"((SELECT array_agg(r."FamilyID") FROM r), (SELECT array_agg(r."CertStopDate") FROM r), %3$s,
        "criRequireDocumentIDs")
    $f$', common, ret, pass);
    EXECUTE format('CREATE OR REPLACE FUNCTION "srptARAging_FamilyNOA"("criDivisionID" integer DEFAULT 0, "criFamilyID" integer DEFAULT NULL,
    "criProgramGroupID" integer DEFAULT 0, "criProgramID" integer DEFAULT 0, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criAppealDate" timestamp DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL, "criSortBySpecialist" integer DEFAULT 0, "criDataSource" integer DEFAULT 0,
    "criARAgingCategory" integer DEFAULT 0, "criFamilyTermShow" integer DEFAULT 0, "criFamilyTermFrom" timestamp DEFAULT NULL,
    "criFamilyTermTo" timestamp DEFAULT NULL, "criExcludeBalance" integer DEFAULT 0, "criTANF" integer DEFAULT 2, "criVoid" integer DEFAULT 0,
    "criProviderID" integer DEFAULT NULL, "criLanguage" integer DEFAULT 2,
    %1$s) %2$s LANGUAGE sql VOLATILE AS $f$
    WITH r AS (SELECT * FROM "srptARAging"("criDivisionID", "criFamilyID", "criProgramGroupID", "criProgramID", "criStartDate", "criStopDate",
                   "criSpecialistID", "criSortBySpecialist", "criDataSource", "criARAgingCategory", "criFamilyTermShow", "criFamilyTermFrom",
                   "criFamilyTermTo", "criExcludeBalance", "criTANF", "criVoid", "criProviderID", "criLanguage"))
    SELECT * FROM "rptcFamilyNOABulk"((SELECT array_agg(r."FamilyID") FROM r), (SELECT array_agg(r."CertStopDate") FROM r), %3$s, NULL)
    $f$', common, ret, pass);
END
$$;

-- The family fee projection under a notice of action (options EnableNOAFamilyFeeProjection / EnableCDSSNOAFamilyFeeProjection):
-- the twelve months from the first of the notice's effective month, a row of month names and a row of the family's projected fee
-- in each month (tblFamilyFeeProjectionResult, by the month its period starts).
CREATE OR REPLACE FUNCTION "srptFamilyNOA_FamilyFeeProjection"("criNOAID" integer DEFAULT 0)
RETURNS TABLE ("Proj1" text, "Proj2" text, "Proj3" text, "Proj4" text, "Proj5" text, "Proj6" text,
               "Proj7" text, "Proj8" text, "Proj9" text, "Proj10" text, "Proj11" text, "Proj12" text)
LANGUAGE sql STABLE AS $$
    WITH m AS (
        SELECT i, to_char(d, 'Mon YYYY') lbl, to_char(coalesce((SELECT sum(r."Total") FROM "tblFamilyFeeProjectionResult" r
                   WHERE r."FamilyID" = n."FamilyID" AND r."StartDate" >= d AND r."StartDate" < d + interval '1 month'), 0), 'FM999999990.00') fee
        FROM "tlnkFamilyNOA" n, generate_series(0, 11) i, LATERAL (SELECT date_trunc('month', n."EffectiveDate") + i * interval '1 month' d) x
        WHERE n."FamilyNOAID" = "criNOAID"),
    a AS (SELECT array_agg(lbl ORDER BY i) l, array_agg(fee ORDER BY i) f FROM m HAVING count(*) > 0)
    SELECT v[1], v[2], v[3], v[4], v[5], v[6], v[7], v[8], v[9], v[10], v[11], v[12] FROM a, LATERAL (VALUES (1, a.l), (2, a.f)) r(k, v) ORDER BY k
$$;
