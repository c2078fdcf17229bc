-- CARE procedures as PostgreSQL functions: those the case-management dashboard (Home/Dashboard) runs.
-- A user's caseload is the specialists linked to the user (tlnkSpecialistUser); a reminder is current once its due
-- date falls within the link's ExpirationNotice days from today (FamilyReminderRepository.CurrentAndOverdueReminders).

-- The dashboard's family search, one page of it. Criteria left empty match everything. criPrimarySecondary picks the
-- parent whose name, SSN and phones are searched: 1 primary, 2 secondary, anything else both. criTermShow: 0 families
-- terminated between criTermDateFrom and criTermDateTo, 1 families with no term date by criTermDateTo, 2 all.
-- criSearchString is matched against the fields whose criSearchBy flag is set (all of them when none is).
-- RowNum numbers the whole result; NumberOfRows counts it.
CREATE OR REPLACE FUNCTION "SearchFamilyNew"("criFamilyID" integer DEFAULT NULL, "criPrimarySecondary" smallint DEFAULT NULL,
    "criFamilyName" text DEFAULT NULL, "criCaseNumber" text DEFAULT NULL, "criSSN" text DEFAULT NULL,
    "criPhoneNumber" text DEFAULT NULL, "criAddress1" text DEFAULT NULL, "criCity" text DEFAULT NULL,
    "criState" text DEFAULT NULL, "criZipCode" text DEFAULT NULL, "criTermShow" smallint DEFAULT NULL,
    "criTermDateFrom" timestamp DEFAULT NULL, "criTermDateTo" timestamp DEFAULT NULL, "criSearchString" text DEFAULT NULL,
    "criSearchByFamilyID" boolean DEFAULT NULL, "criSearchByFamilyName" boolean DEFAULT NULL,
    "criSearchByCaseNumber" boolean DEFAULT NULL, "criSearchBySSN" boolean DEFAULT NULL,
    "criSearchByPhoneNumber" boolean DEFAULT NULL, "criSearchByCellPhone" boolean DEFAULT NULL,
    "criSearchByAddress" boolean DEFAULT NULL, "criSearchByCity" boolean DEFAULT NULL,
    "criSearchByState" boolean DEFAULT NULL, "criSearchByZipCode" boolean DEFAULT NULL,
    "criSearchByEmail" boolean DEFAULT NULL, "criLimitByUser" boolean DEFAULT NULL, "criUserID" integer DEFAULT NULL,
    "criPageNumber" integer DEFAULT NULL, "criRecordsPerPage" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "PrimaryFirstName" text, "PrimaryLastName" text, "SecondaryFirstName" text,
    "SecondaryLastName" text, "CaseNumber" text, "PrimarySSN" text, "SecondarySSN" text, "Address1" text,
    "Address2" text, "City" text, "ZipCode" text, "TermDate" timestamp, "Division" text, "SpecialistFirstName" text,
    "SpecialistLastName" text, "RowNum" bigint, "NumberOfRows" integer)
LANGUAGE sql STABLE AS $$
    WITH arg AS (
        SELECT coalesce("criPrimarySecondary", 0) IN (0, 1) OR "criPrimarySecondary" > 2 AS prim,
               coalesce("criPrimarySecondary", 0) IN (0, 2) OR "criPrimarySecondary" > 2 AS sec,
               nullif(trim("criSearchString"), '') AS s,
               nullif(regexp_replace(coalesce("criSearchString", ''), '\D', '', 'g'), '') AS sdigits,
               NOT (coalesce("criSearchByFamilyID", false) OR coalesce("criSearchByFamilyName", false)
                    OR coalesce("criSearchByCaseNumber", false) OR coalesce("criSearchBySSN", false)
                    OR coalesce("criSearchByPhoneNumber", false) OR coalesce("criSearchByCellPhone", false)
                    OR coalesce("criSearchByAddress", false) OR coalesce("criSearchByCity", false)
                    OR coalesce("criSearchByState", false) OR coalesce("criSearchByZipCode", false)
                    OR coalesce("criSearchByEmail", false)) AS anyfield
    ),
    fam AS (
        SELECT f.*,
               concat_ws(' ', CASE WHEN a.prim THEN concat_ws(' ', f."PrimaryFirstName", f."PrimaryLastName", f."PrimaryLastName" || ', ' || f."PrimaryFirstName") END,
                              CASE WHEN a.sec THEN concat_ws(' ', f."SecondaryFirstName", f."SecondaryLastName", f."SecondaryLastName" || ', ' || f."SecondaryFirstName") END) AS names,
               regexp_replace(concat_ws(' ', CASE WHEN a.prim THEN f."PrimarySSN" END, CASE WHEN a.sec THEN f."SecondarySSN" END), '\D', '', 'g') AS ssns,
               concat_ws(' ', CASE WHEN a.prim THEN concat_ws(' ', regexp_replace(f."PrimaryHomePhone", '\D', '', 'g'), regexp_replace(f."PrimaryWorkPhone", '\D', '', 'g')) END,
                              CASE WHEN a.sec THEN concat_ws(' ', regexp_replace(f."SecondaryHomePhone", '\D', '', 'g'), regexp_replace(f."SecondaryWorkPhone", '\D', '', 'g')) END) AS phones,
               concat_ws(' ', CASE WHEN a.prim THEN regexp_replace(f."PrimaryCellPhone", '\D', '', 'g') END,
                              CASE WHEN a.sec THEN regexp_replace(f."SecondaryCellPhone", '\D', '', 'g') END) AS cells,
               a.s, a.sdigits, a.anyfield
        FROM "tblFamily" f CROSS JOIN arg a
    ),
    found AS (
        SELECT f."FamilyID", f."PrimaryFirstName", f."PrimaryLastName", f."SecondaryFirstName", f."SecondaryLastName",
               f."CaseNumber", f."PrimarySSN", f."SecondarySSN", f."Address1", f."Address2", f."City", f."ZipCode",
               f."TermDate", d."Division", sp."FirstName" AS sfirst, sp."LastName" AS slast
        FROM fam f
        LEFT JOIN "tlkpDivision" d ON d."DivisionID" = f."DivisionID"
        LEFT JOIN LATERAL (SELECT s."FirstName", s."LastName" FROM "tlnkFamilySpecialist" fs
                           JOIN "tlkpSpecialist" s ON s."SpecialistID" = fs."SpecialistID"
                           WHERE fs."FamilyID" = f."FamilyID"
                           ORDER BY fs."PrimarySpecialist" DESC, fs."FamilySpecialistID" DESC LIMIT 1) sp ON true
        WHERE (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
          AND (coalesce("criFamilyName", '') = '' OR f.names ILIKE '%' || "criFamilyName" || '%')
          AND (coalesce("criCaseNumber", '') = '' OR f."CaseNumber" ILIKE '%' || "criCaseNumber" || '%')
          AND (coalesce(regexp_replace("criSSN", '\D', '', 'g'), '') = '' OR f.ssns LIKE '%' || regexp_replace("criSSN", '\D', '', 'g') || '%')
          AND (coalesce(regexp_replace("criPhoneNumber", '\D', '', 'g'), '') = ''
               OR f.phones || ' ' || f.cells LIKE '%' || regexp_replace("criPhoneNumber", '\D', '', 'g') || '%')
          AND (coalesce("criAddress1", '') = '' OR concat_ws(' ', f."Address1", f."Address2") ILIKE '%' || "criAddress1" || '%')
          AND (coalesce("criCity", '') = '' OR f."City" ILIKE '%' || "criCity" || '%')
          AND (coalesce("criState", '') = '' OR f."State" ILIKE "criState")
          AND (coalesce("criZipCode", '') = '' OR f."ZipCode" ILIKE "criZipCode" || '%')
          AND CASE coalesce("criTermShow", 2)
                  WHEN 0 THEN f."TermDate" >= coalesce("criTermDateFrom", '-infinity') AND f."TermDate" <= coalesce("criTermDateTo", 'infinity')
                  WHEN 1 THEN f."TermDate" IS NULL OR f."TermDate" > coalesce("criTermDateTo", 'infinity')
                  ELSE true END
          AND (NOT coalesce("criLimitByUser", false) OR EXISTS (
                  SELECT 1 FROM "tlnkFamilySpecialist" fs JOIN "tlnkSpecialistUser" su ON su."SpecialistID" = fs."SpecialistID"
                  WHERE fs."FamilyID" = f."FamilyID" AND su."UserID" = "criUserID"))
          AND (f.s IS NULL
               OR ((f.anyfield OR "criSearchByFamilyID") AND f."FamilyID"::text = f.s)
               OR ((f.anyfield OR "criSearchByFamilyName") AND f.names ILIKE '%' || f.s || '%')
               OR ((f.anyfield OR "criSearchByCaseNumber") AND f."CaseNumber" ILIKE '%' || f.s || '%')
               OR ((f.anyfield OR "criSearchBySSN") AND f.sdigits IS NOT NULL AND f.ssns LIKE '%' || f.sdigits || '%')
               OR ((f.anyfield OR "criSearchByPhoneNumber") AND f.sdigits IS NOT NULL AND f.phones LIKE '%' || f.sdigits || '%')
               OR ((f.anyfield OR "criSearchByCellPhone") AND f.sdigits IS NOT NULL AND f.cells LIKE '%' || f.sdigits || '%')
               OR ((f.anyfield OR "criSearchByAddress") AND concat_ws(' ', f."Address1", f."Address2") ILIKE '%' || f.s || '%')
               OR ((f.anyfield OR "criSearchByCity") AND f."City" ILIKE '%' || f.s || '%')
               OR ((f.anyfield OR "criSearchByState") AND f."State" ILIKE f.s)
               OR ((f.anyfield OR "criSearchByZipCode") AND f."ZipCode" ILIKE f.s || '%')
               OR ((f.anyfield OR "criSearchByEmail") AND concat_ws(' ', f."PrimaryEmailAddress", f."SecondaryEmailAddress") ILIKE '%' || f.s || '%'))
    ),
    numbered AS (
        SELECT r.*, row_number() OVER (ORDER BY lower(r."PrimaryLastName"), lower(r."PrimaryFirstName"), r."FamilyID") AS rn,
               count(*) OVER ()::integer AS total
        FROM found r
    )
    SELECT n."FamilyID", n."PrimaryFirstName", n."PrimaryLastName", n."SecondaryFirstName", n."SecondaryLastName",
           n."CaseNumber", n."PrimarySSN", n."SecondarySSN", n."Address1", n."Address2", n."City", n."ZipCode",
           n."TermDate", n."Division", n.sfirst, n.slast, n.rn, n.total
    FROM numbered n
    WHERE coalesce("criRecordsPerPage", 0) <= 0
       OR n.rn > (greatest(coalesce("criPageNumber", 1), 1) - 1)::bigint * "criRecordsPerPage"
          AND n.rn <= greatest(coalesce("criPageNumber", 1), 1)::bigint * "criRecordsPerPage"
    ORDER BY n.rn
$$;

-- The reminders (reviews and compliance entries) of the user's caseload that are open and due within the notice days
-- or overdue. A compliance entry without a description lists its open tasks.
CREATE OR REPLACE FUNCTION "DashboardReminders"("criUserID" integer DEFAULT NULL)
RETURNS TABLE ("FamilyID" integer, "FamilyName" text, "NotificationType" text, "FamilyReminderID" integer,
    "DueDate" timestamp, "Description" text)
LANGUAGE sql STABLE AS $$
    SELECT r."FamilyID", concat_ws(', ', f."PrimaryLastName", f."PrimaryFirstName"),
           CASE WHEN r."ComplianceEntry" THEN 'Compliance' ELSE 'Review' END
               || CASE WHEN r."DueDate" < current_date THEN ' Overdue' ELSE ' Due' END,
           r."FamilyReminderID", r."DueDate",
           coalesce(nullif(r."Description", ''),
                    (SELECT string_agg(c."ComplianceTask", ', ' ORDER BY c."ComplianceTask") FROM "tblFamilyComplianceTask" t
                     JOIN "tlkpComplianceTask" c ON c."ComplianceTaskID" = t."ComplianceTaskID"
                     WHERE t."FamilyComplianceID" = r."FamilyReminderID" AND t."CompletionDate" IS NULL))
    FROM "tlnkFamilyReminder" r
    JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID"
    WHERE r."CompletionDate" IS NULL
      AND EXISTS (SELECT 1 FROM "tlnkSpecialistUser" su
                  WHERE su."SpecialistID" = r."SpecialistID" AND su."UserID" = "criUserID"
                    AND r."DueDate" < current_date + coalesce(su."ExpirationNotice", 0))
    ORDER BY r."DueDate", f."PrimaryLastName", f."PrimaryFirstName"
$$;

-- The same for the providers' reminders.
CREATE OR REPLACE FUNCTION "Dashboard_Reminders_Provider"("criUserID" integer DEFAULT NULL)
RETURNS TABLE ("ProviderID" integer, "ProviderName" text, "NotificationType" text, "ProviderReminderID" integer,
    "DueDate" timestamp, "Description" text)
LANGUAGE sql STABLE AS $$
    SELECT r."ProviderID", p."ProviderName",
           CASE WHEN r."ComplianceEntry" THEN 'Compliance' ELSE 'Review' END
               || CASE WHEN r."DueDate" < current_date THEN ' Overdue' ELSE ' Due' END,
           r."ProviderReminderID", r."DueDate",
           coalesce(nullif(r."Description", ''),
                    (SELECT string_agg(c."ComplianceTask", ', ' ORDER BY c."ComplianceTask") FROM "tblProviderComplianceTask" t
                     JOIN "tlkpComplianceTask" c ON c."ComplianceTaskID" = t."ComplianceTaskID"
                     WHERE t."ProviderComplianceID" = r."ProviderReminderID" AND t."CompletionDate" IS NULL))
    FROM "tlnkProviderReminder" r
    JOIN "tblProvider" p ON p."ProviderID" = r."ProviderID"
    WHERE r."CompletionDate" IS NULL
      AND EXISTS (SELECT 1 FROM "tlnkSpecialistUser" su
                  WHERE su."SpecialistID" = r."SpecialistID" AND su."UserID" = "criUserID"
                    AND r."DueDate" < current_date + coalesce(su."ExpirationNotice", 0))
    ORDER BY r."DueDate", p."ProviderName"
$$;

-- The open, current or overdue reminders of the families and providers that take text messages (ReceiveTextMessages
-- and a cell phone), whom a text should remind. ID is the family's or the provider's, as NotificationType says. A user
-- whose SMSCaseloadOnly is false sees every such reminder; otherwise those of the user's caseload.
CREATE OR REPLACE FUNCTION "SMSReminderNotifications"("criUserID" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "Name" text, "NotificationType" text, "ReminderID" integer, "DueDate" timestamp,
    "Description" text)
LANGUAGE sql STABLE AS $$
    WITH u AS (
        SELECT coalesce(usr."SMSCaseloadOnly", true) AS caseload,
               coalesce((SELECT max(su."ExpirationNotice") FROM "tlnkSpecialistUser" su WHERE su."UserID" = usr."UserID"), 0) AS notice
        FROM "tlkpUser" usr WHERE usr."UserID" = "criUserID"
    ),
    due AS (
        SELECT r."FamilyID" AS id, concat_ws(', ', f."PrimaryLastName", f."PrimaryFirstName") AS name, 'Family' AS kind,
               r."FamilyReminderID" AS reminder, r."DueDate", r."Description", r."ComplianceEntry", r."SpecialistID"
        FROM "tlnkFamilyReminder" r JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID"
        WHERE r."CompletionDate" IS NULL AND coalesce(f."ReceiveTextMessages", false)
          AND coalesce(f."PrimaryCellPhone", f."SecondaryCellPhone", '') <> ''
        UNION ALL
        SELECT r."ProviderID", p."ProviderName", 'Provider', r."ProviderReminderID", r."DueDate", r."Description",
               r."ComplianceEntry", r."SpecialistID"
        FROM "tlnkProviderReminder" r JOIN "tblProvider" p ON p."ProviderID" = r."ProviderID"
        WHERE r."CompletionDate" IS NULL AND coalesce(p."ReceiveTextMessages", false) AND coalesce(p."CellPhone", '') <> ''
    )
    SELECT d.id, d.name,
           d.kind || CASE WHEN d."ComplianceEntry" THEN ' Compliance' ELSE ' Review' END
               || CASE WHEN d."DueDate" < current_date THEN ' Overdue' ELSE ' Due' END,
           d.reminder, d."DueDate", d."Description"
    FROM due d CROSS JOIN u
    WHERE CASE WHEN u.caseload
               THEN EXISTS (SELECT 1 FROM "tlnkSpecialistUser" su
                            WHERE su."SpecialistID" = d."SpecialistID" AND su."UserID" = "criUserID"
                              AND d."DueDate" < current_date + coalesce(su."ExpirationNotice", 0))
               ELSE d."DueDate" < current_date + u.notice END
    ORDER BY d."DueDate", d.name
$$;

-- The dashboard's child search. Criteria left empty match everything; criTermShow as in SearchFamilyNew, on the
-- child's term date. criSearchString is matched against the fields whose criSearchBy flag is set (all when none is);
-- a birth date is written m/d/yyyy or yyyy-mm-dd. CurrentProgram is the program of the child's schedule in effect on
-- criEffectiveDate (today when empty), else the child's default program. Specialist: the family's primary one.
CREATE OR REPLACE FUNCTION "SearchChild"("criChildID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL,
    "criChildName" text DEFAULT NULL, "criCaseNumber" text DEFAULT NULL, "criBirthDateFrom" timestamp DEFAULT NULL,
    "criBirthDateTo" timestamp DEFAULT NULL, "criTermShow" smallint DEFAULT NULL, "criTermDateFrom" timestamp DEFAULT NULL,
    "criTermDateTo" timestamp DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL, "criSearchString" text DEFAULT NULL,
    "criSearchByChildID" boolean DEFAULT NULL, "criSearchByChildName" boolean DEFAULT NULL,
    "criSearchByCaseNumber" boolean DEFAULT NULL, "criSearchByBirthDate" boolean DEFAULT NULL,
    "criLimitByUser" boolean DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "FirstName" text, "LastName" text, "CaseNumber" text, "BirthDate" timestamp,
    "TermDate" timestamp, "FamilyID" integer, "FamilyFirstName" text, "FamilyLastName" text, "SpecialistFirstName" text,
    "SpecialistLastName" text, "CurrentProgramID" integer, "CurrentProgramName" text)
LANGUAGE sql STABLE AS $$
    WITH arg AS (
        SELECT nullif(trim("criSearchString"), '') AS s,
               CASE WHEN trim("criSearchString") ~ '^\d{1,2}/\d{1,2}/\d{4}$' THEN to_date(trim("criSearchString"), 'MM/DD/YYYY')
                    WHEN trim("criSearchString") ~ '^\d{4}-\d{1,2}-\d{1,2}$' THEN to_date(trim("criSearchString"), 'YYYY-MM-DD') END AS sdate,
               NOT (coalesce("criSearchByChildID", false) OR coalesce("criSearchByChildName", false)
                    OR coalesce("criSearchByCaseNumber", false) OR coalesce("criSearchByBirthDate", false)) AS anyfield,
               coalesce("criEffectiveDate", current_date) AS eff
    )
    SELECT c."ChildID", c."FirstName", c."LastName", c."CaseNumber", c."BirthDate", c."TermDate", c."FamilyID",
           f."PrimaryFirstName", f."PrimaryLastName", sp."FirstName", sp."LastName",
           coalesce(cur."ProgramID", c."DefaultProgramID"),
           coalesce(cur."ProgramName", (SELECT p."ProgramName" FROM "tblProgram" p WHERE p."ProgramID" = c."DefaultProgramID"))
    FROM "tblChild" c CROSS JOIN arg a
    LEFT JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    LEFT JOIN LATERAL (SELECT s."FirstName", s."LastName" FROM "tlnkFamilySpecialist" fs
                       JOIN "tlkpSpecialist" s ON s."SpecialistID" = fs."SpecialistID"
                       WHERE fs."FamilyID" = c."FamilyID"
                       ORDER BY fs."PrimarySpecialist" DESC, fs."FamilySpecialistID" DESC LIMIT 1) sp ON true
    LEFT JOIN LATERAL (SELECT p."ProgramID", p."ProgramName" FROM "tblSchedule" sc
                       JOIN "tblScheduleDetail" d ON d."ScheduleID" = sc."ScheduleID"
                       JOIN "tblProgram" p ON p."ProgramID" = d."ProgramID"
                       WHERE sc."ChildID" = c."ChildID" AND coalesce(sc."StartDate", '-infinity') <= a.eff
                         AND coalesce(sc."StopDate", 'infinity') >= a.eff
                       ORDER BY sc."PrimaryProvider" DESC, sc."StartDate" DESC NULLS LAST, d."ScheduleDetailID" LIMIT 1) cur ON true
    WHERE (coalesce("criChildID", 0) = 0 OR c."ChildID" = "criChildID")
      AND (coalesce("criFamilyID", 0) = 0 OR c."FamilyID" = "criFamilyID")
      AND (coalesce("criChildName", '') = ''
           OR concat_ws(' ', c."FirstName", c."LastName", c."LastName" || ', ' || c."FirstName") ILIKE '%' || "criChildName" || '%')
      AND (coalesce("criCaseNumber", '') = '' OR c."CaseNumber" ILIKE '%' || "criCaseNumber" || '%')
      AND ("criBirthDateFrom" IS NULL OR c."BirthDate" >= "criBirthDateFrom")
      AND ("criBirthDateTo" IS NULL OR c."BirthDate" <= "criBirthDateTo")
      AND CASE coalesce("criTermShow", 2)
              WHEN 0 THEN c."TermDate" >= coalesce("criTermDateFrom", '-infinity') AND c."TermDate" <= coalesce("criTermDateTo", 'infinity')
              WHEN 1 THEN c."TermDate" IS NULL OR c."TermDate" > coalesce("criTermDateTo", 'infinity')
              ELSE true END
      AND (NOT coalesce("criLimitByUser", false) OR EXISTS (
              SELECT 1 FROM "tlnkFamilySpecialist" fs JOIN "tlnkSpecialistUser" su ON su."SpecialistID" = fs."SpecialistID"
              WHERE fs."FamilyID" = c."FamilyID" AND su."UserID" = "criUserID"))
      AND (a.s IS NULL
           OR ((a.anyfield OR "criSearchByChildID") AND c."ChildID"::text = a.s)
           OR ((a.anyfield OR "criSearchByChildName")
               AND concat_ws(' ', c."FirstName", c."LastName", c."LastName" || ', ' || c."FirstName") ILIKE '%' || a.s || '%')
           OR ((a.anyfield OR "criSearchByCaseNumber") AND c."CaseNumber" ILIKE '%' || a.s || '%')
           OR ((a.anyfield OR "criSearchByBirthDate") AND c."BirthDate"::date = a.sdate))
    ORDER BY lower(c."LastName"), lower(c."FirstName"), c."ChildID"
$$;

-- The dashboard's provider search. Criteria left empty match everything. criDenied: 0 providers not denied,
-- 1 denied ones, anything else all. criSearchString is matched against the fields whose criSearchBy flag is set
-- (all when none is). Specialist: the provider's specialist; Type: its provider type.
CREATE OR REPLACE FUNCTION "SearchProvider"("criProviderID" integer DEFAULT NULL, "criProviderName" text DEFAULT NULL,
    "criPayeeName" text DEFAULT NULL, "criProviderAPID" text DEFAULT NULL, "criTaxID" text DEFAULT NULL,
    "criLicenseNumber" text DEFAULT NULL, "criPhoneNumber" text DEFAULT NULL, "criCellPhoneNumber" text DEFAULT NULL,
    "criEmail" text DEFAULT NULL, "criAddress1" text DEFAULT NULL, "criCity" text DEFAULT NULL, "criState" text DEFAULT NULL,
    "criZipCode" text DEFAULT NULL, "criDenied" smallint DEFAULT NULL, "criSearchString" text DEFAULT NULL,
    "criSearchByProviderID" boolean DEFAULT NULL, "criSearchByProviderName" boolean DEFAULT NULL,
    "criSearchByPayeeName" boolean DEFAULT NULL, "criSearchByProviderAPID" boolean DEFAULT NULL,
    "criSearchByTaxID" boolean DEFAULT NULL, "criSearchByAltID" boolean DEFAULT NULL,
    "criSearchBySecondaryID" boolean DEFAULT NULL, "criSearchByLicenseNumber" boolean DEFAULT NULL,
    "criSearchByPhoneNumber" boolean DEFAULT NULL, "criSearchByAddress" boolean DEFAULT NULL,
    "criSearchByCity" boolean DEFAULT NULL, "criSearchByState" boolean DEFAULT NULL,
    "criSearchByZipCode" boolean DEFAULT NULL, "criSearchByEmail" boolean DEFAULT NULL,
    "criSearchByCellPhone" boolean DEFAULT NULL, "criLimitByUser" boolean DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "Name" text, "PayeeName" text, "APID" text, "TaxID" text, "Address1" text,
    "Address2" text, "City" text, "ZipCode" text, "Denied" boolean, "LicenseNumberInfant" text,
    "SpecialistFirstName" text, "SpecialistLastName" text, "Type" text, "LicenseNumberPreschool" text,
    "LicenseNumberSchool" text, "LicenseNumberFCC" text)
LANGUAGE sql STABLE AS $$
    WITH arg AS (
        SELECT nullif(trim("criSearchString"), '') AS s,
               nullif(regexp_replace(coalesce("criSearchString", ''), '\D', '', 'g'), '') AS sdigits,
               NOT (coalesce("criSearchByProviderID", false) OR coalesce("criSearchByProviderName", false)
                    OR coalesce("criSearchByPayeeName", false) OR coalesce("criSearchByProviderAPID", false)
                    OR coalesce("criSearchByTaxID", false) OR coalesce("criSearchByAltID", false)
                    OR coalesce("criSearchBySecondaryID", false) OR coalesce("criSearchByLicenseNumber", false)
                    OR coalesce("criSearchByPhoneNumber", false) OR coalesce("criSearchByAddress", false)
                    OR coalesce("criSearchByCity", false) OR coalesce("criSearchByState", false)
                    OR coalesce("criSearchByZipCode", false) OR coalesce("criSearchByEmail", false)
                    OR coalesce("criSearchByCellPhone", false)) AS anyfield
    ),
    prov AS (
        SELECT p.*, concat_ws(' ', p."LicenseNoInfant", p."LicenseNoPreSchool", p."LicenseNoSchool", p."LicenseNoFCC") AS licenses,
               regexp_replace(coalesce(p."Phone", ''), '\D', '', 'g') AS phone,
               regexp_replace(coalesce(p."CellPhone", ''), '\D', '', 'g') AS cell,
               regexp_replace(coalesce(p."TaxID", ''), '\D', '', 'g') AS taxdigits
        FROM "tblProvider" p
    )
    SELECT p."ProviderID", p."ProviderName", p."PayeeName", p."ProviderAPID", p."TaxID", p."Address1", p."Address2",
           p."City", p."ZipCode", p."Denied", p."LicenseNoInfant", s."FirstName", s."LastName", t."ProviderType",
           p."LicenseNoPreSchool", p."LicenseNoSchool", p."LicenseNoFCC"
    FROM prov p CROSS JOIN arg a
    LEFT JOIN "tlkpSpecialist" s ON s."SpecialistID" = p."ProviderSpecialistID"
    LEFT JOIN "tlkpProviderType" t ON t."ProviderTypeID" = p."ProviderTypeID"
    WHERE (coalesce("criProviderID", 0) = 0 OR p."ProviderID" = "criProviderID")
      AND (coalesce("criProviderName", '') = '' OR p."ProviderName" ILIKE '%' || "criProviderName" || '%')
      AND (coalesce("criPayeeName", '') = '' OR p."PayeeName" ILIKE '%' || "criPayeeName" || '%')
      AND (coalesce("criProviderAPID", '') = '' OR p."ProviderAPID" ILIKE '%' || "criProviderAPID" || '%')
      AND (coalesce(regexp_replace("criTaxID", '\D', '', 'g'), '') = '' OR p.taxdigits LIKE '%' || regexp_replace("criTaxID", '\D', '', 'g') || '%')
      AND (coalesce("criLicenseNumber", '') = '' OR p.licenses ILIKE '%' || "criLicenseNumber" || '%')
      AND (coalesce(regexp_replace("criPhoneNumber", '\D', '', 'g'), '') = '' OR p.phone LIKE '%' || regexp_replace("criPhoneNumber", '\D', '', 'g') || '%')
      AND (coalesce(regexp_replace("criCellPhoneNumber", '\D', '', 'g'), '') = '' OR p.cell LIKE '%' || regexp_replace("criCellPhoneNumber", '\D', '', 'g') || '%')
      AND (coalesce("criEmail", '') = '' OR p."Email" ILIKE '%' || "criEmail" || '%')
      AND (coalesce("criAddress1", '') = '' OR concat_ws(' ', p."Address1", p."Address2") ILIKE '%' || "criAddress1" || '%')
      AND (coalesce("criCity", '') = '' OR p."City" ILIKE '%' || "criCity" || '%')
      AND (coalesce("criState", '') = '' OR p."State" ILIKE "criState")
      AND (coalesce("criZipCode", '') = '' OR p."ZipCode" ILIKE "criZipCode" || '%')
      AND (coalesce("criDenied", 2) NOT IN (0, 1) OR p."Denied" = ("criDenied" = 1))
      AND (NOT coalesce("criLimitByUser", false) OR EXISTS (
              SELECT 1 FROM "tlnkSpecialistUser" su WHERE su."SpecialistID" = p."ProviderSpecialistID" AND su."UserID" = "criUserID"))
      AND (a.s IS NULL
           OR ((a.anyfield OR "criSearchByProviderID") AND p."ProviderID"::text = a.s)
           OR ((a.anyfield OR "criSearchByProviderName") AND p."ProviderName" ILIKE '%' || a.s || '%')
           OR ((a.anyfield OR "criSearchByPayeeName") AND p."PayeeName" ILIKE '%' || a.s || '%')
           OR ((a.anyfield OR "criSearchByProviderAPID") AND p."ProviderAPID" ILIKE '%' || a.s || '%')
           OR ((a.anyfield OR "criSearchByTaxID") AND a.sdigits IS NOT NULL AND p.taxdigits LIKE '%' || a.sdigits || '%')
           OR ((a.anyfield OR "criSearchByAltID") AND p."AlternativeProviderID" ILIKE '%' || a.s || '%')
           OR ((a.anyfield OR "criSearchBySecondaryID") AND p."SecondaryProviderID" ILIKE '%' || a.s || '%')
           OR ((a.anyfield OR "criSearchByLicenseNumber") AND p.licenses ILIKE '%' || a.s || '%')
           OR ((a.anyfield OR "criSearchByPhoneNumber") AND a.sdigits IS NOT NULL AND p.phone LIKE '%' || a.sdigits || '%')
           OR ((a.anyfield OR "criSearchByAddress") AND concat_ws(' ', p."Address1", p."Address2") ILIKE '%' || a.s || '%')
           OR ((a.anyfield OR "criSearchByCity") AND p."City" ILIKE '%' || a.s || '%')
           OR ((a.anyfield OR "criSearchByState") AND p."State" ILIKE a.s)
           OR ((a.anyfield OR "criSearchByZipCode") AND p."ZipCode" ILIKE a.s || '%')
           OR ((a.anyfield OR "criSearchByEmail") AND p."Email" ILIKE '%' || a.s || '%')
           OR ((a.anyfield OR "criSearchByCellPhone") AND a.sdigits IS NOT NULL AND p.cell LIKE '%' || a.sdigits || '%'))
    ORDER BY lower(p."ProviderName"), p."ProviderID"
$$;
