-- CARE procedures as PostgreSQL functions: those the Utilities and Security screens call (security groups, users,
-- audit, locks, transfers, SMS, archive, updates, compliance batch, Stage 1 invoicing). Named and parametered as the
-- code calls them (EF function imports, or DatabaseUtilities with the SqlParameter names without "@").
-- The tables they keep beyond the EF model are in schema.sql's "utilities" block.

-- The audit log (tblAuditLog): one row per change. criAuditType names the audited entity (tlkpAuditLogItem's
-- CARENETEntityName) and criAction the action (tlkpAuditLogAction); either is added on first use. IDs of 0 are none.
CREATE OR REPLACE FUNCTION "sinsAuditLog"("criUserID" integer DEFAULT NULL, "criAuditType" text DEFAULT NULL,
    "criAction" text DEFAULT NULL, "criFamilyID" integer DEFAULT NULL, "criChildID" integer DEFAULT NULL,
    "criScheduleID" integer DEFAULT NULL, "criProviderID" integer DEFAULT NULL, "criDetail" text DEFAULT NULL) RETURNS void
LANGUAGE plpgsql AS $$
DECLARE
    item integer;
    act integer;
    cat integer;
BEGIN
    SELECT i."AuditLogItemID" INTO item FROM "tlkpAuditLogItem" i WHERE i."CARENETEntityName" = "criAuditType" LIMIT 1;
    IF item IS NULL THEN
        SELECT c."AuditLogCategoryID" INTO cat FROM "tlkpAuditLogCategory" c WHERE c."AuditLogCategory" = 'CARE' LIMIT 1;
        IF cat IS NULL THEN
            INSERT INTO "tlkpAuditLogCategory" ("AuditLogCategory") VALUES ('CARE') RETURNING "AuditLogCategoryID" INTO cat;
        END IF;
        INSERT INTO "tlkpAuditLogItem" ("AuditLogCategoryID", "AuditLogItem", "CARENETEntityName")
        VALUES (cat, "criAuditType", "criAuditType") RETURNING "AuditLogItemID" INTO item;
    END IF;
    SELECT a."AuditLogActionID" INTO act FROM "tlkpAuditLogAction" a WHERE a."AuditLogAction" = "criAction" LIMIT 1;
    IF act IS NULL THEN
        INSERT INTO "tlkpAuditLogAction" ("AuditLogAction") VALUES ("criAction") RETURNING "AuditLogActionID" INTO act;
    END IF;
    INSERT INTO "tblAuditLog" ("UserID", "AuditLogDate", "AuditLogItemID", "AuditLogActionID", "FamilyID", "ChildID",
        "ScheduleID", "ProviderID", "AuditLogDetail")
    VALUES ("criUserID", localtimestamp, item, act, nullif("criFamilyID", 0), nullif("criChildID", 0),
        nullif("criScheduleID", 0), nullif("criProviderID", 0), "criDetail");
END
$$;

-- A security right toggled on the Security screen: the object, the right (View/Add/Edit/Delete) and its new value.
CREATE OR REPLACE FUNCTION "AuditLogSecurity_Update"("criObjectID" integer DEFAULT NULL, "criAction" text DEFAULT NULL,
    "criValue" boolean DEFAULT NULL, "criLoggedInUserID" integer DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    SELECT "sinsAuditLog"("criLoggedInUserID", 'SecurityRight', 'Update', NULL, NULL, NULL, NULL,
        (SELECT o."ObjectAlias" FROM "tlkpObject" o WHERE o."ObjectID" = "criObjectID") || ': ' || "criAction" || ' = ' || "criValue"::text)
$$;

CREATE OR REPLACE FUNCTION "AuditLogUser_Insert"("criUserID" text DEFAULT NULL, "criLoggedInUserID" integer DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    SELECT "sinsAuditLog"("criLoggedInUserID", 'User', 'Add', NULL, NULL, NULL, NULL,
        (SELECT 'ID=' || u."UserID" || ';Logon: ' || u."Logon" FROM "tlkpUser" u WHERE u."UserID"::text = "criUserID"))
$$;

CREATE OR REPLACE FUNCTION "AuditLogUser_Delete"("criUserID" integer DEFAULT NULL, "criLoggedInUserID" integer DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    SELECT "sinsAuditLog"("criLoggedInUserID", 'User', 'Delete', NULL, NULL, NULL, NULL,
        (SELECT 'ID=' || u."UserID" || ';Logon: ' || u."Logon" FROM "tlkpUser" u WHERE u."UserID" = "criUserID"))
$$;

-- The user's fields before the update against the values about to be saved: only those that change.
CREATE OR REPLACE FUNCTION "AuditLogUser_Update"("criUserID" integer DEFAULT NULL, "criUserName" text DEFAULT NULL,
    "criDivisionID" integer DEFAULT NULL, "criFirstName" text DEFAULT NULL, "criLastName" text DEFAULT NULL,
    "criGroupID" integer DEFAULT NULL, "criLoggedInUserID" integer DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    SELECT "sinsAuditLog"("criLoggedInUserID", 'User', 'Update', NULL, NULL, NULL, NULL,
        concat_ws(';', 'ID=' || u."UserID",
            CASE WHEN u."Logon" IS DISTINCT FROM "criUserName" THEN 'Logon: Old - ' || u."Logon" || ', New - ' || "criUserName" END,
            CASE WHEN u."DivisionID" IS DISTINCT FROM "criDivisionID" THEN 'DivisionID: Old - ' || u."DivisionID" || ', New - ' || "criDivisionID" END,
            CASE WHEN u."FirstName" IS DISTINCT FROM "criFirstName" THEN 'FirstName: Old - ' || u."FirstName" || ', New - ' || "criFirstName" END,
            CASE WHEN u."LastName" IS DISTINCT FROM "criLastName" THEN 'LastName: Old - ' || u."LastName" || ', New - ' || "criLastName" END,
            CASE WHEN u."GroupID" IS DISTINCT FROM "criGroupID" THEN 'GroupID: Old - ' || u."GroupID" || ', New - ' || "criGroupID" END))
    FROM "tlkpUser" u WHERE u."UserID" = "criUserID"
$$;

CREATE OR REPLACE FUNCTION "SystemOption_Audit"("criUserID" integer DEFAULT NULL, "criName" text DEFAULT NULL,
    "criPriorValue" text DEFAULT NULL, "criValue" text DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    SELECT "sinsAuditLog"("criUserID", 'SystemOption', 'Update', NULL, NULL, NULL, NULL,
        "criName" || ': Old - ' || coalesce("criPriorValue", '') || ', New - ' || coalesce("criValue", ''))
$$;

-- Every object's four rights for the group: missing rows are added, existing ones all set (GrantAll) or cleared (RevokeAll).
CREATE OR REPLACE FUNCTION "SetAllRights"(groupName text, grant_ boolean, userID integer) RETURNS void
LANGUAGE plpgsql AS $$
DECLARE
    grp integer := (SELECT g."GroupID" FROM "tlkpGroup" g WHERE g."GroupName" = groupName);
BEGIN
    IF grp IS NULL THEN RETURN; END IF;
    UPDATE "tlnkSecurity" s SET "CanView" = grant_, "CanAdd" = grant_, "CanEdit" = grant_, "CanDelete" = grant_
    WHERE s."GroupID" = grp;
    INSERT INTO "tlnkSecurity" ("GroupID", "ObjectID", "CanView", "CanAdd", "CanEdit", "CanDelete")
    SELECT grp, o."ObjectID", grant_, grant_, grant_, grant_ FROM "tlkpObject" o
    WHERE NOT EXISTS (SELECT 1 FROM "tlnkSecurity" s WHERE s."GroupID" = grp AND s."ObjectID" = o."ObjectID");
    PERFORM "sinsAuditLog"(userID, 'SecurityRight', CASE WHEN grant_ THEN 'Grant All' ELSE 'Revoke All' END,
        NULL, NULL, NULL, NULL, 'Group: ' || groupName);
END
$$;

CREATE OR REPLACE FUNCTION "GrantAll"("criGroupName" text DEFAULT NULL, "criLoggedInUserID" integer DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$ SELECT "SetAllRights"("criGroupName", true, "criLoggedInUserID") $$;

CREATE OR REPLACE FUNCTION "RevokeAll"("criGroupName" text DEFAULT NULL, "criLoggedInUserID" integer DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$ SELECT "SetAllRights"("criGroupName", false, "criLoggedInUserID") $$;

-- The target group's rights become the source group's, object by object (rows the target lacks are added).
CREATE OR REPLACE FUNCTION "spCopyGroupRights"("intFromGroup" integer DEFAULT NULL, "intToGroup" integer DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    UPDATE "tlnkSecurity" t SET "CanView" = f."CanView", "CanAdd" = f."CanAdd", "CanEdit" = f."CanEdit", "CanDelete" = f."CanDelete"
    FROM "tlnkSecurity" f WHERE f."GroupID" = "intFromGroup" AND t."GroupID" = "intToGroup" AND t."ObjectID" = f."ObjectID"
      AND "intFromGroup" <> "intToGroup";
    INSERT INTO "tlnkSecurity" ("GroupID", "ObjectID", "CanView", "CanAdd", "CanEdit", "CanDelete")
    SELECT "intToGroup", f."ObjectID", f."CanView", f."CanAdd", f."CanEdit", f."CanDelete" FROM "tlnkSecurity" f
    WHERE f."GroupID" = "intFromGroup"
      AND NOT EXISTS (SELECT 1 FROM "tlnkSecurity" t WHERE t."GroupID" = "intToGroup" AND t."ObjectID" = f."ObjectID");
$$;

-- A group's rights, before the group itself is deleted.
CREATE OR REPLACE FUNCTION "sdelSecurityRights"("criGroupName" text DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    DELETE FROM "tlnkSecurity" s USING "tlkpGroup" g WHERE g."GroupID" = s."GroupID" AND g."GroupName" = "criGroupName"
$$;

CREATE OR REPLACE FUNCTION "GroupPermissions"("criGroupID" integer DEFAULT NULL)
RETURNS TABLE ("SecurityID" integer, "GroupID" integer, "ObjectDescription" text)
LANGUAGE sql STABLE AS $$
    SELECT s."SecurityID", s."GroupID", coalesce(o."ObjectDescription", o."ObjectAlias") FROM "tlnkSecurity" s
    JOIN "tlkpObject" o ON o."ObjectID" = s."ObjectID" WHERE s."GroupID" = "criGroupID" ORDER BY o."ObjectAlias"
$$;

-- Users whose first, last or "last, first" name contains criName and whose logon contains criUserNumber (empty: any).
CREATE OR REPLACE FUNCTION "Search_User"("criName" text DEFAULT NULL, "criUserNumber" text DEFAULT NULL)
RETURNS SETOF "tlkpUser"
LANGUAGE sql STABLE AS $$
    SELECT u.* FROM "tlkpUser" u
    WHERE (coalesce("criName", '') = '' OR concat_ws(' ', u."FirstName", u."LastName") ILIKE '%' || "criName" || '%'
           OR concat_ws(', ', u."LastName", u."FirstName") ILIKE '%' || "criName" || '%')
      AND (coalesce("criUserNumber", '') = '' OR u."Logon" ILIKE '%' || "criUserNumber" || '%')
    ORDER BY u."LastName", u."FirstName"
$$;

-- Record locks (tsysLock) a user holds, and removing one by its item.
CREATE OR REPLACE FUNCTION "UserSecurity_LockedProcesses"("criUserID" integer DEFAULT NULL)
RETURNS TABLE ("Item" text, "Locked" boolean, "UserID" integer)
LANGUAGE sql STABLE AS $$
    SELECT l."Item", l."Locked", l."UserID" FROM "tsysLock" l WHERE l."UserID" = "criUserID" ORDER BY l."Item"
$$;

CREATE OR REPLACE FUNCTION "UserSecurity_DeleteLock"("criItem" text DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$ DELETE FROM "tsysLock" WHERE "Item" = "criItem" $$;

-- Releases every provider payment queue record a user holds open, and the queue's own named lock.
CREATE OR REPLACE FUNCTION "spClearPPQLock"() RETURNS void
LANGUAGE sql AS $$ UPDATE "tblProviderPaymentQueue" SET "LockedUserID" = NULL WHERE "LockedUserID" IS NOT NULL;
    DELETE FROM "tsysLock" WHERE "Item" = 'Provider Payment Queue' $$;

-- Specialist transfer: the user's working list (tblSpecialistTransfer) of one specialist's families to move. TypeID 1
-- lists families by their primary specialist, any other value by every specialist. TermOption 1 leaves out families
-- terminated before TermDate, 2 keeps only those; otherwise all.
CREATE OR REPLACE FUNCTION "ClearSpecialsitTransferFamilyList"("criUserID" integer DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$ DELETE FROM "tblSpecialistTransfer" WHERE "UserID" = "criUserID" $$;

CREATE OR REPLACE FUNCTION "InsertTransferSpecialist"("criUserID" integer DEFAULT NULL, "criSpecialistID" integer DEFAULT NULL,
    "criTermOption" smallint DEFAULT NULL, "criTermDate" timestamp DEFAULT NULL, "criTypeID" integer DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    INSERT INTO "tblSpecialistTransfer" ("UserID", "FamilyID", "SpecialistID", "TypeID", "Assigned")
    SELECT DISTINCT "criUserID", fs."FamilyID", fs."SpecialistID", coalesce("criTypeID", 1), false
    FROM "tlnkFamilySpecialist" fs JOIN "tblFamily" f ON f."FamilyID" = fs."FamilyID"
    WHERE fs."SpecialistID" = "criSpecialistID" AND (coalesce("criTypeID", 1) <> 1 OR fs."PrimarySpecialist")
      AND CASE coalesce("criTermOption", 0)
              WHEN 1 THEN f."TermDate" IS NULL OR "criTermDate" IS NULL OR f."TermDate" >= "criTermDate"
              WHEN 2 THEN f."TermDate" < "criTermDate"
              ELSE true END
$$;

-- The families still to move (not yet assigned) and those moved to the new specialist in this session.
CREATE OR REPLACE FUNCTION "SpecialistTransferFamilies"(userID integer, typeID integer, assigned boolean)
RETURNS TABLE ("ID" integer, "Name" text)
LANGUAGE sql STABLE AS $$
    SELECT t."FamilyID", concat_ws(', ', f."PrimaryLastName", f."PrimaryFirstName") FROM "tblSpecialistTransfer" t
    JOIN "tblFamily" f ON f."FamilyID" = t."FamilyID"
    WHERE t."UserID" = userID AND t."Assigned" = assigned AND t."TypeID" = coalesce(typeID, 1) ORDER BY 2
$$;

CREATE OR REPLACE FUNCTION "SpecialistTransferList"("criUserID" integer DEFAULT NULL, "criTypeID" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "Name" text)
LANGUAGE sql STABLE AS $$ SELECT * FROM "SpecialistTransferFamilies"("criUserID", "criTypeID", false) $$;

CREATE OR REPLACE FUNCTION "SpecialistAssignedList"("criUserID" integer DEFAULT NULL, "criTypeID" integer DEFAULT NULL)
RETURNS TABLE ("ID" integer, "Name" text)
LANGUAGE sql STABLE AS $$ SELECT * FROM "SpecialistTransferFamilies"("criUserID", "criTypeID", true) $$;

-- Moves the listed families (comma-separated IDs) from one specialist to the other.
CREATE OR REPLACE FUNCTION "TransferSpecialist_Transfer"("criSpecialistFrom" integer DEFAULT NULL, "criSpecialistTo" integer DEFAULT NULL,
    "criIDList" text DEFAULT NULL, "criTypeID" integer DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    UPDATE "tlnkFamilySpecialist" fs SET "SpecialistID" = "criSpecialistTo", "UpdateDate" = localtimestamp,
        "UpdateUserID" = nullif(current_setting('care.user_id', true), '')::integer
    WHERE fs."SpecialistID" = "criSpecialistFrom" AND (coalesce("criTypeID", 1) <> 1 OR fs."PrimarySpecialist")
      AND fs."FamilyID"::text = ANY (string_to_array(replace("criIDList", ' ', ''), ','));
    UPDATE "tblSpecialistTransfer" t SET "Assigned" = true, "SpecialistID" = "criSpecialistTo"
    WHERE t."SpecialistID" = "criSpecialistFrom" AND t."FamilyID"::text = ANY (string_to_array(replace("criIDList", ' ', ''), ','));
$$;

-- Program transfer: the user's pairs in tblProgramTransfer (original program -> new). Child programs and schedule
-- details running on the effective date end the day before and go on in the new program; with criIncludeFuture, those
-- starting later move to the new program. Returns the number of records moved.
CREATE OR REPLACE FUNCTION "ProgramTransfer_Transfer"("criUserID" integer DEFAULT NULL, "criEffectiveDate" timestamp DEFAULT NULL,
    "criIncludeFuture" boolean DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    p record;
    moved integer := 0;
    n integer;
BEGIN
    FOR p IN SELECT * FROM "tblProgramTransfer" t WHERE t."UserID" = "criUserID" LOOP
        INSERT INTO "tlnkChildProgram" ("ChildID", "ProgramID", "StartDate", "StopDate", "EntryUserID", "EntryDate")
        SELECT c."ChildID", p."ProgramIDNew", "criEffectiveDate", c."StopDate", "criUserID", localtimestamp FROM "tlnkChildProgram" c
        WHERE c."ProgramID" = p."ProgramIDOriginal" AND c."StartDate" < "criEffectiveDate"
          AND (c."StopDate" IS NULL OR c."StopDate" >= "criEffectiveDate");
        GET DIAGNOSTICS n = ROW_COUNT;
        moved := moved + n;
        UPDATE "tlnkChildProgram" c SET "StopDate" = "criEffectiveDate" - interval '1 day', "UpdateUserID" = "criUserID", "UpdateDate" = localtimestamp
        WHERE c."ProgramID" = p."ProgramIDOriginal" AND c."StartDate" < "criEffectiveDate"
          AND (c."StopDate" IS NULL OR c."StopDate" >= "criEffectiveDate");
        UPDATE "tlnkChildProgram" c SET "ProgramID" = p."ProgramIDNew", "UpdateUserID" = "criUserID", "UpdateDate" = localtimestamp
        WHERE c."ProgramID" = p."ProgramIDOriginal" AND c."StartDate" >= "criEffectiveDate"
          AND (coalesce("criIncludeFuture", false) OR c."StartDate" = "criEffectiveDate");
        GET DIAGNOSTICS n = ROW_COUNT;
        moved := moved + n;
        UPDATE "tblScheduleDetail" d SET "ProgramID" = p."ProgramIDNew" FROM "tblSchedule" s
        WHERE s."ScheduleID" = d."ScheduleID" AND d."ProgramID" = p."ProgramIDOriginal"
          AND (s."StopDate" IS NULL OR s."StopDate" >= "criEffectiveDate")
          AND (coalesce("criIncludeFuture", false) OR s."StartDate" <= "criEffectiveDate");
        GET DIAGNOSTICS n = ROW_COUNT;
        moved := moved + n;
    END LOOP;
    RETURN moved;
END
$$;

-- The family's 9600 applications, with the family's primary parent's name; signed by staff once a staff signature is
-- saved for it (tbl9600ReportImage.Image, the signature queue's SaveSignature).
CREATE OR REPLACE FUNCTION "Family_lstELCD9600"("criFamilyID" integer DEFAULT NULL)
RETURNS TABLE ("C9600ReportID" integer, "FamilyID" integer, "EffectiveDate" timestamp, "ApplicationType" smallint,
    "PrintAddress" smallint, "SectionVIIEligibilityStatus" smallint, "EntryUserID" integer, "EntryDate" timestamp,
    "SignedInPortal" boolean, "SignedByStaff" boolean, "FirstName" text, "LastName" text)
LANGUAGE sql STABLE AS $$
    SELECT r."9600ReportID", r."FamilyID", r."EffectiveDate", r."ApplicationType", r."PrintAddress",
           r."SectionVIIEligibilityStatus", r."EntryUserID", r."EntryDate", r."SignedInPortal",
           coalesce(r."SignedByStaff", false) OR EXISTS (SELECT 1 FROM "tbl9600ReportImage" i
               WHERE i."9600ReportID" = r."9600ReportID" AND coalesce(i."Image", '') <> ''),
           f."PrimaryFirstName", f."PrimaryLastName"
    FROM "tbl9600Report" r JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID"
    WHERE coalesce("criFamilyID", 0) = 0 OR r."FamilyID" = "criFamilyID"
    ORDER BY r."EffectiveDate" DESC
$$;

-- SMS: the cell phones a text can go to. ID is "<id>-<code>": for families 02 the primary and 03 the secondary cell
-- (id the family's), 01 a child's emergency contact and 04 a family phone entry; for providers 02 the provider's
-- cell and 04 a provider phone entry. Only families/providers that take text messages. criObjectTypeID 0 families,
-- 1 providers; criObjectID one of them (0 or empty: all); the other criteria, when given, narrow the list (language 0:
-- any, as the Criteria screen passes it).
CREATE OR REPLACE FUNCTION "SMSUtility_lstFamilyProvider"("criObjectTypeID" integer DEFAULT NULL, "criObjectID" integer DEFAULT NULL,
    "criName" text DEFAULT NULL, "criZipCode" integer DEFAULT NULL, "criProvideTypeID" integer DEFAULT NULL,
    "criProviderID" integer DEFAULT NULL, "criSpecialist" text DEFAULT NULL, "criClassroom" text DEFAULT NULL,
    "criDivisionID" integer DEFAULT NULL, "criIncludeEmergencyContacts" smallint DEFAULT NULL, "criProgramID" integer DEFAULT NULL,
    "criCountyID" integer DEFAULT NULL, "criLanguage" text DEFAULT NULL, "criCertStopDateFrom" timestamp DEFAULT NULL,
    "criCertStopDateTo" timestamp DEFAULT NULL, "criUserID" integer DEFAULT NULL, "criCalledFromUtility" smallint DEFAULT NULL)
RETURNS TABLE ("ID" text, "Name" text, "Display" text)
LANGUAGE sql STABLE AS $$
    WITH fam AS (
        SELECT f.* FROM "tblFamily" f
        WHERE "criObjectTypeID" = 0 AND coalesce(f."ReceiveTextMessages", false)
          AND (coalesce("criObjectID", 0) <= 0 OR f."FamilyID" = "criObjectID")
          AND (coalesce("criName", '') = '' OR concat_ws(', ', f."PrimaryLastName", f."PrimaryFirstName") ILIKE '%' || "criName" || '%')
          AND (coalesce("criZipCode", 0) = 0 OR f."ZipCode" LIKE "criZipCode"::text || '%')
          AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criCountyID", 0) = 0 OR f."FIPSCountyID" = "criCountyID")
          AND (coalesce("criLanguage", '') IN ('', '0') OR EXISTS (SELECT 1 FROM "tlkpNativeLanguage" l
               WHERE l."NativeLanguageID" = f."PrimaryNativeLanguageID" AND l."NativeLanguageCode" = "criLanguage"))
          AND ("criCertStopDateFrom" IS NULL OR f."CertStopDate" >= "criCertStopDateFrom")
          AND ("criCertStopDateTo" IS NULL OR f."CertStopDate" <= "criCertStopDateTo")
          AND (coalesce("criSpecialist", '') = '' OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID"
               AND fs."SpecialistID"::text = ANY (string_to_array(replace("criSpecialist", ' ', ''), ','))))
          AND (coalesce("criProviderID", 0) = 0 AND coalesce("criProgramID", 0) = 0 AND coalesce("criClassroom", '') = ''
               OR EXISTS (SELECT 1 FROM "tblChild" c JOIN "tblSchedule" s ON s."ChildID" = c."ChildID"
                          WHERE c."FamilyID" = f."FamilyID" AND (s."StopDate" IS NULL OR s."StopDate" >= current_date)
                            AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
                            AND (coalesce("criClassroom", '') = '' OR s."ClassroomID"::text = ANY (string_to_array(replace("criClassroom", ' ', ''), ',')))
                            AND (coalesce("criProgramID", 0) = 0 OR EXISTS (SELECT 1 FROM "tblScheduleDetail" d
                                 WHERE d."ScheduleID" = s."ScheduleID" AND d."ProgramID" = "criProgramID"))))
    ), prov AS (
        SELECT p.* FROM "tblProvider" p
        WHERE "criObjectTypeID" = 1 AND coalesce(p."ReceiveTextMessages", false)
          AND (coalesce("criObjectID", 0) <= 0 OR p."ProviderID" = "criObjectID")
          AND (coalesce("criProviderID", 0) = 0 OR p."ProviderID" = "criProviderID")
          AND (coalesce("criProvideTypeID", 0) = 0 OR p."ProviderTypeID" = "criProvideTypeID")
          AND (coalesce("criName", '') = '' OR p."ProviderName" ILIKE '%' || "criName" || '%')
          AND (coalesce("criZipCode", 0) = 0 OR p."ZipCode" LIKE "criZipCode"::text || '%')
          AND (coalesce("criCountyID", 0) = 0 OR p."FIPSCountyID" = "criCountyID")
    )
    SELECT id, name, name || ' ' || phone FROM (
        SELECT f."FamilyID" || '-02' AS id, concat_ws(', ', f."PrimaryLastName", f."PrimaryFirstName") AS name, f."PrimaryCellPhone" AS phone
        FROM fam f WHERE coalesce(f."PrimaryCellPhone", '') <> ''
        UNION ALL
        SELECT f."FamilyID" || '-03', concat_ws(', ', f."SecondaryLastName", f."SecondaryFirstName"), f."SecondaryCellPhone"
        FROM fam f WHERE coalesce(f."SecondaryCellPhone", '') <> ''
        UNION ALL
        SELECT e."ChildEmergencyContactID" || '-01', e."ContactName", e."CellPhoneNumber"
        FROM fam f JOIN "tblChild" c ON c."FamilyID" = f."FamilyID" JOIN "tlnkChildEmergencyContact" e ON e."ChildID" = c."ChildID"
        WHERE coalesce("criIncludeEmergencyContacts", 0) <> 0 AND coalesce(e."CellPhoneNumber", '') <> ''
        UNION ALL
        SELECT m."FamilyCommunicationID" || '-04', concat_ws(', ', f."PrimaryLastName", f."PrimaryFirstName"), m."PhoneNumber"
        FROM fam f JOIN "tlnkFamilyCommunication" m ON m."FamilyID" = f."FamilyID" WHERE m."AddSMS" AND coalesce(m."PhoneNumber", '') <> ''
        UNION ALL
        SELECT p."ProviderID" || '-02', p."ProviderName", p."CellPhone" FROM prov p WHERE coalesce(p."CellPhone", '') <> ''
        UNION ALL
        SELECT m."providerCommunicationID" || '-04', p."ProviderName", m."PhoneNumber"
        FROM prov p JOIN "tlnkproviderCommunication" m ON m."providerID" = p."ProviderID" WHERE m."AddSMS" AND coalesce(m."PhoneNumber", '') <> ''
    ) x ORDER BY name, id
$$;

-- A text sent from the SMS screen: one row per family or provider it went to (criContactIDs: their IDs, comma-separated).
CREATE OR REPLACE FUNCTION "supdSMSSend"("criObjectTypeID" smallint DEFAULT NULL, "criContactIDs" text DEFAULT NULL,
    "criMessage" text DEFAULT NULL, "criUserID" integer DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    INSERT INTO "tblSMSSend" ("ObjectTypeID", "ObjectID", "Message", "UserID", "SendDate")
    SELECT DISTINCT "criObjectTypeID", id::integer, "criMessage", "criUserID", localtimestamp
    FROM unnest(string_to_array("criContactIDs", ',')) id WHERE id ~ '^\d+$'
$$;

-- The gateway's message ID of a text, with the user who sent it.
CREATE OR REPLACE FUNCTION "sinsSMSUserLog"("criMessageID" text DEFAULT NULL, "criUserID" integer DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    INSERT INTO "tblSMSLog" ("MessageID", "UserID") VALUES ("criMessageID", "criUserID")
    ON CONFLICT ("MessageID") DO UPDATE SET "UserID" = excluded."UserID"
$$;

-- A delivery report (criSend 1) or a reply (criSend 0) for a message: its number, status and description.
CREATE OR REPLACE FUNCTION "supdSMSLog"("criMessageID" text DEFAULT NULL, "criPhoneNumber" text DEFAULT NULL,
    "criDescription" text DEFAULT NULL, "criDateSend" timestamp DEFAULT NULL, "criSend" integer DEFAULT NULL,
    "criStatusID" integer DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    INSERT INTO "tblSMSLog" ("MessageID", "PhoneNumber", "Description", "DateSend", "Send", "StatusID")
    VALUES ("criMessageID", "criPhoneNumber", "criDescription", "criDateSend", "criSend" <> 0, "criStatusID")
    ON CONFLICT ("MessageID") DO UPDATE SET "PhoneNumber" = excluded."PhoneNumber", "Description" = excluded."Description",
        "DateSend" = excluded."DateSend", "Send" = excluded."Send", "StatusID" = excluded."StatusID"
$$;

-- A reply from a phone; "stop"/"cancel" (criStopSMS) turns off texts to the families and providers with that cell phone.
CREATE OR REPLACE FUNCTION "supdSMSResponse"("criPhoneNumber" text DEFAULT NULL, "criMessage" text DEFAULT NULL,
    "criDateRecieved" timestamp DEFAULT NULL, "criStopSMS" boolean DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    INSERT INTO "tblSMSResponse" ("PhoneNumber", "Message", "DateReceived", "StopSMS")
    VALUES ("criPhoneNumber", "criMessage", "criDateRecieved", coalesce("criStopSMS", false));
    UPDATE "tblFamily" f SET "ReceiveTextMessages" = false
    WHERE "criStopSMS" AND "criPhoneNumber" IN (regexp_replace(coalesce(f."PrimaryCellPhone", ''), '\D', '', 'g'),
                                                regexp_replace(coalesce(f."SecondaryCellPhone", ''), '\D', '', 'g'));
    UPDATE "tblProvider" p SET "ReceiveTextMessages" = false
    WHERE "criStopSMS" AND "criPhoneNumber" = regexp_replace(coalesce(p."CellPhone", ''), '\D', '', 'g');
$$;

-- Stage 1 invoicing: the rows just imported into tblStage1Invoicing_Import go into tblStage1Invoicing with the
-- import's date, and the import table is emptied.
CREATE OR REPLACE FUNCTION "sinsStage1Invoicing"() RETURNS void
LANGUAGE sql AS $$
    INSERT INTO "tblStage1Invoicing" ("CaseNumber", "PID", "ParticipantLastName", "ParticipantFirstName", "ChildLastName",
        "ChildFirstName", "StartDate", "StopDate", "ServiceMonthYear", "OADescription", "Amount", "ImportDate")
    SELECT i."CaseNumber", i."PID", i."ParticipantLastName", i."ParticipantFirstName", i."ChildLastName", i."ChildFirstName",
        i."StartDate", i."StopDate", i."ServiceMonthYear", i."OADescription", i."Amount", localtimestamp
    FROM "tblStage1Invoicing_Import" i;
    DELETE FROM "tblStage1Invoicing_Import";
$$;

-- Archive: one division's family fee ledger (invoices up to criInvoiceDate) and voucher ledger (periods ending by
-- criArchiveDate; criExported 1: only exported vouchers) move into the archive tables tarcARLedger / tarcAPLedger.
CREATE OR REPLACE FUNCTION "sarcFamilyFees"("criDivisionID" integer DEFAULT NULL, "criInvoiceDate" timestamp DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    WITH moved AS (
        DELETE FROM "tblARLedger" l USING "tblFamily" f
        WHERE f."FamilyID" = l."FamilyID" AND f."DivisionID" = "criDivisionID" AND l."InvoiceDate" <= "criInvoiceDate"
        RETURNING l.*)
    INSERT INTO "tarcARLedger" ("LedgerID", "LedgerDate", "BatchID", "InvoiceID", "InvoiceDate", "FamilyID", "ChildID", "ProgramID",
        "ScheduleID", "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total",
        "PostingTotal", "TransactionTypeID", "PaymentMethodID", "ReferenceNo", "Description", "Amount", "UserID", "Void")
    SELECT "LedgerID", "LedgerDate", "BatchID", "InvoiceID", "InvoiceDate", "FamilyID", "ChildID", "ProgramID",
        "ScheduleID", "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "RateTypeID", "CareTimeID", "Rate", "Units", "Total",
        "PostingTotal", "TransactionTypeID", "PaymentMethodID", "ReferenceNo", "Description", "Amount", "UserID", "Void" FROM moved
$$;

CREATE OR REPLACE FUNCTION "sarcVoucherHistory"("criDivisionID" integer DEFAULT NULL, "criArchiveDate" timestamp DEFAULT NULL,
    "criExported" smallint DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    WITH moved AS (
        DELETE FROM "tblAPLedger" l USING "tblFamily" f
        WHERE f."FamilyID" = l."FamilyID" AND f."DivisionID" = "criDivisionID" AND l."StopDate" <= "criArchiveDate"
          AND (coalesce("criExported", 0) = 0 OR l."Exported")
        RETURNING l.*)
    INSERT INTO "tarcAPLedger" SELECT * FROM moved
$$;

-- Marks the schedules running in the projection year (options ProjectionStart/ProjectionStop) for the projection,
-- and clears the mark on the others.
CREATE OR REPLACE FUNCTION "spUpdateIncludeInProjection"() RETURNS void
LANGUAGE sql AS $$
    UPDATE "tblSchedule" s SET "IncludeInProjection" =
        (s."StartDate" IS NULL OR s."StartDate" <= (SELECT "criValue"::date FROM "spGetSetupOption"('ProjectionStop')))
        AND (s."StopDate" IS NULL OR s."StopDate" >= (SELECT "criValue"::date FROM "spGetSetupOption"('ProjectionStart')))
$$;

-- Compliance task batch: the compliance task, due criDueDate, for each family (of the division, the specialist, the
-- provider or provider type, with a schedule in the date range) that lacks it. criTermDenied 1 takes families
-- terminated or denied on or after criEffectiveDate, otherwise the active ones; criSpecialistAssignedID 1 assigns
-- the task to the family's primary specialist. The values come from the form as text.
CREATE OR REPLACE FUNCTION "spComplianceTaskBatch_CARENet"("criDivisionID" text DEFAULT NULL, "criComplianceTaskID" text DEFAULT NULL,
    "criComplianceTypeID" text DEFAULT NULL, "criSpecialistID" text DEFAULT NULL, "criDueDate" text DEFAULT NULL,
    "criTermDenied" text DEFAULT NULL, "criEffectiveDate" text DEFAULT NULL, "criScheduleDateFrom" text DEFAULT NULL,
    "criScheduleDateTo" text DEFAULT NULL, "criProviderID" text DEFAULT NULL, "criProviderTypeID" text DEFAULT NULL,
    "criSpecialistAssignedID" text DEFAULT NULL, "criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE plpgsql AS $$
DECLARE
    fam record;
    compliance integer;
    added integer := 0;
    task integer := nullif("criComplianceTaskID", '')::integer;
    terminated boolean := coalesce("criTermDenied", '') IN ('1', 'true', 'True', 'on');
BEGIN
    FOR fam IN
        SELECT f."FamilyID", (SELECT fs."SpecialistID" FROM "tlnkFamilySpecialist" fs WHERE fs."FamilyID" = f."FamilyID"
                              ORDER BY fs."PrimarySpecialist" DESC LIMIT 1) AS specialist
        FROM "tblFamily" f
        WHERE (coalesce("criDivisionID", '') IN ('', '0') OR f."DivisionID" = "criDivisionID"::integer)
          AND CASE WHEN terminated THEN f."TermDate" >= "criEffectiveDate"::timestamp
                   ELSE f."TermDate" IS NULL OR f."TermDate" >= "criEffectiveDate"::timestamp END
          AND ("criSpecialistID" IS NULL OR EXISTS (SELECT 1 FROM "tlnkFamilySpecialist" fs
               WHERE fs."FamilyID" = f."FamilyID" AND fs."SpecialistID" = "criSpecialistID"::integer))
          AND ("criProviderID" IS NULL AND "criProviderTypeID" IS NULL AND "criScheduleDateFrom" IS NULL AND "criScheduleDateTo" IS NULL
               OR EXISTS (SELECT 1 FROM "tblChild" c JOIN "tblSchedule" s ON s."ChildID" = c."ChildID" JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
                          WHERE c."FamilyID" = f."FamilyID"
                            AND ("criProviderID" IS NULL OR s."ProviderID" = "criProviderID"::integer)
                            AND ("criProviderTypeID" IS NULL OR p."ProviderTypeID" = "criProviderTypeID"::integer)
                            AND ("criScheduleDateFrom" IS NULL OR s."StartDate" >= "criScheduleDateFrom"::timestamp)
                            AND ("criScheduleDateTo" IS NULL OR s."StartDate" <= "criScheduleDateTo"::timestamp)))
          AND NOT EXISTS (SELECT 1 FROM "tblFamilyCompliance" fc JOIN "tblFamilyComplianceTask" t ON t."FamilyComplianceID" = fc."FamilyComplianceID"
                          WHERE fc."FamilyID" = f."FamilyID" AND t."ComplianceTaskID" = task AND t."CompletionDate" IS NULL)
    LOOP
        INSERT INTO "tblFamilyCompliance" ("FamilyID", "SpecialistID", "DueDate", "EntryUserID", "EntryDate")
        VALUES (fam."FamilyID", CASE WHEN coalesce("criSpecialistAssignedID", '') IN ('1', 'true', 'True', 'on') THEN fam.specialist END,
                "criDueDate"::timestamp, "criUserID", localtimestamp)
        RETURNING "FamilyComplianceID" INTO compliance;
        INSERT INTO "tblFamilyComplianceTask" ("FamilyComplianceID", "ComplianceTaskID") VALUES (compliance, task);
        added := added + 1;
    END LOOP;
    RETURN added;
END
$$;

-- The form's empty compliance type comes as the number 0, a chosen one as text.
CREATE OR REPLACE FUNCTION "spComplianceTaskBatch_CARENet"("criDivisionID" text, "criComplianceTaskID" text,
    "criComplianceTypeID" integer, "criSpecialistID" text DEFAULT NULL, "criDueDate" text DEFAULT NULL,
    "criTermDenied" text DEFAULT NULL, "criEffectiveDate" text DEFAULT NULL, "criScheduleDateFrom" text DEFAULT NULL,
    "criScheduleDateTo" text DEFAULT NULL, "criProviderID" text DEFAULT NULL, "criProviderTypeID" text DEFAULT NULL,
    "criSpecialistAssignedID" text DEFAULT NULL, "criUserID" integer DEFAULT NULL) RETURNS integer
LANGUAGE sql AS $$
    SELECT "spComplianceTaskBatch_CARENet"("criDivisionID", "criComplianceTaskID", "criComplianceTypeID"::text, "criSpecialistID",
        "criDueDate", "criTermDenied", "criEffectiveDate", "criScheduleDateFrom", "criScheduleDateTo", "criProviderID",
        "criProviderTypeID", "criSpecialistAssignedID", "criUserID")
$$;

-- "View update activity" of a record (SecureRepository.ViewUpdateActivity): who entered and last updated the row of
-- criTable whose criField is criID (its EntryUserID/EntryDate/UpdateUserID/UpdateDate, where the table has them), and
-- the latest audit log entry for that record (tblAuditLog's column of the same name).
CREATE OR REPLACE FUNCTION "ViewActivity"("criTable" text DEFAULT NULL, "criField" text DEFAULT NULL, "criID" integer DEFAULT NULL)
RETURNS TABLE ("InsertUser" text, "EntryDate" timestamp, "UpdateUser" text, "UpdateDate" timestamp, "AuditDate" timestamp,
    "AuditUser" text, "AuditDetail" text)
LANGUAGE plpgsql STABLE AS $$
DECLARE
    r jsonb;
BEGIN
    EXECUTE format('SELECT to_jsonb(t) FROM %I t WHERE %I = $1', "criTable", "criField") INTO r USING "criID";
    IF r IS NULL THEN RETURN; END IF;
    RETURN QUERY
    SELECT (SELECT concat_ws(' ', u."FirstName", u."LastName") FROM "tlkpUser" u WHERE u."UserID" = (r->>'EntryUserID')::integer),
           (r->>'EntryDate')::timestamp,
           (SELECT concat_ws(' ', u."FirstName", u."LastName") FROM "tlkpUser" u WHERE u."UserID" = (r->>'UpdateUserID')::integer),
           (r->>'UpdateDate')::timestamp,
           a."AuditLogDate", concat_ws(' ', au."FirstName", au."LastName"), a."AuditLogDetail"
    FROM (SELECT 1) one
    LEFT JOIN LATERAL (SELECT l.* FROM "tblAuditLog" l WHERE to_jsonb(l)->>"criField" = "criID"::text
                       ORDER BY l."AuditLogDate" DESC, l."AuditLogID" DESC LIMIT 1) a ON true
    LEFT JOIN "tlkpUser" au ON au."UserID" = a."UserID";
END
$$;

-- The latest audited change of a schedule's details: a detail that gives the new values, then "PRIOR" and the old.
CREATE OR REPLACE FUNCTION "ViewActivity_ScheduleDetail"("criID" integer DEFAULT NULL)
RETURNS TABLE ("AuditLogDate" timestamp, "Action" text, "Detail" text, "FirstName" text, "LastName" text)
LANGUAGE sql STABLE AS $$
    SELECT l."AuditLogDate", a."AuditLogAction", l."AuditLogDetail", u."FirstName", u."LastName"
    FROM "tblAuditLog" l
    JOIN "tlkpAuditLogItem" i ON i."AuditLogItemID" = l."AuditLogItemID" AND i."CARENETEntityName" = 'ScheduleDetail'
    JOIN "tlkpAuditLogAction" a ON a."AuditLogActionID" = l."AuditLogActionID"
    LEFT JOIN "tlkpUser" u ON u."UserID" = l."UserID"
    WHERE l."ScheduleID" = "criID" AND l."AuditLogDetail" LIKE '%PRIOR%'
    ORDER BY l."AuditLogDate" DESC, l."AuditLogID" DESC LIMIT 1
$$;

-- Family fees on a new fee schedule: each family active on criEffectiveDate whose latest income/fee history row
-- began before it gets a new row from that date with the same income and size, ranked on the fee schedule
-- (tsysFamilyFee) in effect then: the schedule row of its size with the highest income not above its own.
CREATE OR REPLACE FUNCTION "spUpdateFamilyFees"("criEffectiveDate" timestamp DEFAULT NULL) RETURNS void
LANGUAGE sql AS $$
    WITH schedule AS (
        SELECT max(s."EffectiveDate") AS "EffectiveDate" FROM "tsysFamilyFee" s WHERE s."EffectiveDate" <= "criEffectiveDate"
    ), latest AS (
        SELECT DISTINCT ON (h."FamilyID") h.* FROM "tblFamilyIncomeFeeHistory" h JOIN "tblFamily" f ON f."FamilyID" = h."FamilyID"
        WHERE h."EffectiveDate" <= "criEffectiveDate" AND (f."TermDate" IS NULL OR f."TermDate" >= "criEffectiveDate")
        ORDER BY h."FamilyID", h."EffectiveDate" DESC, h."IncomeFeeID" DESC
    )
    INSERT INTO "tblFamilyIncomeFeeHistory" ("FamilyID", "IncomeAssessment", "EffectiveDate", "FamilyFeeEffectiveDate", "FoodProgramCertDate",
        "Rank", "Size", "Percentile", "IncomeTotal", "FamilyFeeType", "FoodProgramSize", "FoodProgramIncomeTotal", "WaiveFee",
        "WaiveFoodProgramEligibility", "EntryUserID", "EntryDate", "InitialStateMedian", "NewFamilyFeeSchedule", "FamilyFeeScheduleDate",
        "Report801Aand801BSize")
    SELECT l."FamilyID", l."IncomeAssessment", "criEffectiveDate", "criEffectiveDate", l."FoodProgramCertDate", r."Rank", l."Size",
        r."Percentile", l."IncomeTotal", l."FamilyFeeType", l."FoodProgramSize", l."FoodProgramIncomeTotal", l."WaiveFee",
        l."WaiveFoodProgramEligibility", nullif(current_setting('care.user_id', true), '')::integer, localtimestamp,
        l."InitialStateMedian", true, sc."EffectiveDate", l."Report801Aand801BSize"
    FROM latest l CROSS JOIN schedule sc
    CROSS JOIN LATERAL (SELECT s."Rank", s."Percentile" FROM "tsysFamilyFee" s
                        WHERE s."EffectiveDate" = sc."EffectiveDate" AND s."FamilySize" = l."Size" AND s."FamilyIncome" <= coalesce(l."IncomeTotal", 0)
                        ORDER BY s."FamilyIncome" DESC LIMIT 1) r
    WHERE l."EffectiveDate" < "criEffectiveDate"
$$;

-- Independent contractors: a provider is reported as one (ICReport, read by the independent contractor report)
-- when its provider type is license-exempt, and not otherwise.
CREATE OR REPLACE FUNCTION "spUpdateIndependanceContractor_CARENet"() RETURNS void
LANGUAGE sql AS $$
    UPDATE "tblProvider" p SET "ICReport" = t."ProviderTypeExempt"
    FROM "tlkpProviderType" t WHERE t."ProviderTypeID" = p."ProviderTypeID" AND p."ICReport" IS DISTINCT FROM t."ProviderTypeExempt"
$$;

-- The provider payment queue's sort choices: the orders that ProviderPaymentQueueSummary takes as criSortBy.
CREATE OR REPLACE FUNCTION "ProviderPaymentQueueSortList"() RETURNS TABLE ("ID" integer, "Name" text)
LANGUAGE sql IMMUTABLE AS $$
    VALUES (0, 'Queue ID'), (1, 'Provider Name'), (2, 'Child Name'), (3, 'Service Date'), (4, 'Control Number')
$$;
