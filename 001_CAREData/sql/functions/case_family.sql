-- CARE procedures as PostgreSQL functions: the family case file and its sub-screens (Case management, family side).
-- Bodies are checked when they run: some call functions of files loaded after this one (dashboard.sql).
SET check_function_bodies = off;

-- The family search (Family/Search, FamilyRepository.Search): SearchFamilyNew's criteria over every row, the cell
-- phone and e-mail boxes narrowing further (the cell phone searched among the phones of the chosen parents).
-- SearchFamily is listed for the utilities helper; the family case file needs it first.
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

-- The restrictions a user has on a family through its children's providers (SecurityValidator.
-- CheckUserDataRestrictionRights): one row, each right 0 when a provider restriction of the user on a provider that
-- serves one of the family's children withholds it, else 1; all NULL when no such restriction exists.
-- Listed with the unreached procedures; every family save runs it.
CREATE OR REPLACE FUNCTION "FamilyProvidersRestrictedRights"("criUserID" integer DEFAULT NULL, "criFamilyID" integer DEFAULT NULL)
RETURNS TABLE ("CanView" integer, "CanAdd" integer, "CanEdit" integer, "CanDelete" integer)
LANGUAGE sql STABLE AS $$
    SELECT min(ps."CanView"::integer), min(ps."CanAdd"::integer), min(ps."CanEdit"::integer), min(ps."CanDelete"::integer)
    FROM "tlnkProviderSecurity" ps
    WHERE ps."UserID" = "criUserID"
      AND ps."ProviderID" IN (SELECT s."ProviderID" FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID"
                              WHERE c."FamilyID" = "criFamilyID")
$$;
RESET check_function_bodies;
