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
