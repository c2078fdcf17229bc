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
