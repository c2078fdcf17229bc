-- CARE report procedures as PostgreSQL functions (CD-9608, CDD-801, certificates, check
-- register, absences, child aging, CACFP, emergency contacts, compliance, CW-115, meal counts, demographic export,
-- referrals, enrollment, evening/weekend schedules, family contact/correspondence/count, family fees).
-- Named and parametered as the report controllers call them. An ID criterion of 0 (or none) means every one;
-- IDs are double precision since controllers send them as Int, BigInt (a double) or Decimal. DataSource 2 reads
-- the archive, 1 the current rows.

-- A family's primary specialist (else any of its specialists).
CREATE OR REPLACE FUNCTION "rptbSpecialist"(fam integer)
RETURNS TABLE ("SpecialistID" integer, "FirstName" text, "LastName" text)
LANGUAGE sql STABLE AS $$
    SELECT s."SpecialistID", s."FirstName", s."LastName" FROM "tlnkFamilySpecialist" fs
    JOIN "tlkpSpecialist" s ON s."SpecialistID" = fs."SpecialistID"
    WHERE fs."FamilyID" = fam ORDER BY fs."PrimarySpecialist" DESC, fs."FamilySpecialistID" LIMIT 1
$$;

-- Whether a schedule has a program of the program / program group criteria (0 = any).
CREATE OR REPLACE FUNCTION "rptbScheduleInProgram"(sch integer, prog double precision, pg double precision)
RETURNS boolean
LANGUAGE sql STABLE AS $$
    SELECT (coalesce(prog, 0) = 0 OR EXISTS (SELECT 1 FROM "tblScheduleDetail" d WHERE d."ScheduleID" = sch AND d."ProgramID" = prog))
       AND (coalesce(pg, 0) = 0 OR EXISTS (SELECT 1 FROM "tblScheduleDetail" d JOIN "tlnkProgramGroupProgram" g ON g."ProgramID" = d."ProgramID"
                                           WHERE d."ScheduleID" = sch AND g."ProgramGroupID" = pg))
$$;

-- A schedule's first program.
CREATE OR REPLACE FUNCTION "rptbScheduleProgram"(sch integer)
RETURNS "tblProgram"
LANGUAGE sql STABLE AS $$
    SELECT p.* FROM "tblScheduleDetail" d JOIN "tblProgram" p ON p."ProgramID" = d."ProgramID"
    WHERE d."ScheduleID" = sch ORDER BY d."ScheduleDetailID" LIMIT 1
$$;

-- The schedules of a division that overlap the dates, with their certificate status.
CREATE OR REPLACE FUNCTION "srptCertificateStatus"("criDivisionID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criCertificateStatusID" double precision DEFAULT NULL)
RETURNS TABLE ("ChildName" text, "ProviderName" text, "ScheduleID" integer, "StartDate" timestamp, "StopDate" timestamp, "CertificateStatus" text)
LANGUAGE sql STABLE AS $$
    SELECT c."LastName" || ', ' || c."FirstName", p."ProviderName", s."ScheduleID", s."StartDate", s."StopDate", cs."CertificateStatus"
    FROM "tblSchedule" s
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    LEFT JOIN "tlkpCertificateStatus" cs ON cs."CertificateStatusID" = s."CertificateStatusID"
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND ("criCertificateStatusID" IS NULL OR s."CertificateStatusID" = "criCertificateStatusID")
      AND ("criStopDate" IS NULL OR s."StartDate" <= "criStopDate")
      AND ("criStartDate" IS NULL OR coalesce(s."StopDate", "criStartDate") >= "criStartDate")
    ORDER BY cs."CertificateStatus", c."LastName", c."FirstName", s."StartDate"
$$;

-- A family's notes dated in the range.
CREATE OR REPLACE FUNCTION "srptFamilyNotes"("criFamilyID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("FamilyName" text, "FamilyID" integer, "NotesDate" timestamp, "EntryDate" timestamp, "EnteredBy" text,
               "UpdateDate" timestamp, "UpdatedBy" text, "Notes" text, "FamilyNoteType" text, "ShowTimeStamp" boolean)
LANGUAGE sql STABLE AS $$
    SELECT f."PrimaryLastName" || ', ' || f."PrimaryFirstName", f."FamilyID", n."NotesDate", n."EntryDate",
           eu."FirstName" || ' ' || eu."LastName", n."UpdateDate", uu."FirstName" || ' ' || uu."LastName", n."Notes", t."FamilyNoteType",
           n."UpdateDate" IS NOT NULL
    FROM "tlnkFamilyNotes" n
    JOIN "tblFamily" f ON f."FamilyID" = n."FamilyID"
    LEFT JOIN "tlkpFamilyNoteType" t ON t."FamilyNoteTypeID" = n."FamilyNoteTypeID"
    LEFT JOIN "tlkpUser" eu ON eu."UserID" = n."EntryUserID"
    LEFT JOIN "tlkpUser" uu ON uu."UserID" = n."UpdateUserID"
    WHERE (coalesce("criFamilyID", 0) = 0 OR n."FamilyID" = "criFamilyID")
      AND ("criStartDate" IS NULL OR n."NotesDate" >= "criStartDate")
      AND ("criStopDate" IS NULL OR n."NotesDate" < "criStopDate" + interval '1 day')
    ORDER BY f."PrimaryLastName", f."FamilyID", n."NotesDate"
$$;

-- The families whose enhanced referral (ST-101) is dated in the month.
CREATE OR REPLACE FUNCTION "srptEnhancedReferralListing"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("PrimaryLastName" text, "PrimaryFirstName" text, "CaseNumber" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT f."PrimaryLastName", f."PrimaryFirstName", f."CaseNumber"
    FROM "tlnkFamilyST101" r JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID"
    WHERE r."EnhancedReferralDate" >= "criStartDate" AND r."EnhancedReferralDate" < "criStopDate" + interval '1 day'
    ORDER BY 1, 2
$$;

-- The children scheduled in each classroom in the dates (agency-owned centers with AgencyOwnedCenter 1),
-- with the classroom's count of children.
CREATE OR REPLACE FUNCTION "srptMealCount"("criDivisionID" double precision DEFAULT 0, "criAgencyOwnedCenter" double precision DEFAULT 1,
    "criProviderID" double precision DEFAULT 0, "criClassroomID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ProviderID" integer, "ClassroomID" integer, "ProviderName" text, "ClassName" text, "ChildName" text, "ChildID" integer,
               "WeekStart" timestamp, "WeekStop" timestamp, "ChildStatus" text, "Image" bytea, "ReferralCount" bigint)
LANGUAGE sql STABLE AS $$
    -- Each child scheduled in a classroom, once a week (Monday to Friday) of the dates that the schedule overlaps, with
    -- the child's status of that week and the agency's logo (meal count sheets); the daily sheet counts the classroom's children of the week.
    SELECT x.*, (SELECT st."ChildStatus" FROM "tlnkChildStatus" cs JOIN "tlkpChildStatus" st ON st."ChildStatusID" = cs."StatusID"
                 WHERE cs."ChildID" = x."ChildID" AND coalesce(cs."StatusStartDate", x.ws) <= x.ws + interval '4 days' ORDER BY cs."StatusStartDate" DESC LIMIT 1),
           (SELECT i."Image" FROM "tblAgencyImage" i WHERE i."Image" IS NOT NULL ORDER BY i."AgencyID", i."AgencyImageID" LIMIT 1),
           count(*) OVER (PARTITION BY x."ProviderID", x."ClassroomID", x.ws) FROM (
        SELECT DISTINCT p."ProviderID", cl."ClassroomID", p."ProviderName", cl."ClassName", c."LastName" || ', ' || c."FirstName", c."ChildID",
               w ws, w + interval '4 days'
        FROM "tblSchedule" s
        JOIN "tblChild" c ON c."ChildID" = s."ChildID"
        JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
        JOIN "tblClassroom" cl ON cl."ClassroomID" = s."ClassroomID"
        CROSS JOIN generate_series(date_trunc('week', coalesce("criStartDate", "criStopDate", now())), coalesce("criStopDate", "criStartDate", now()), interval '1 week') w
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criAgencyOwnedCenter", 0) <> 1 OR p."AgencyOwnedCenter")
          AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
          AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID")
          AND s."StartDate" <= coalesce("criStopDate", s."StartDate") AND coalesce(s."StopDate", "criStartDate") >= coalesce("criStartDate", s."StopDate")
          AND s."StartDate" < w + interval '5 days' AND coalesce(s."StopDate", w) >= w) x
    ORDER BY 3, 1, 4, 2, 7, 5
$$;

-- Families (FamilyTermStatus / TerminationStatus): 0 active, 1 terminated as of the effective date, 2 both.
CREATE OR REPLACE FUNCTION "rptbTermMatch"(st double precision, term timestamp, eff timestamp)
RETURNS boolean
LANGUAGE sql IMMUTABLE AS $$
    SELECT coalesce(st, 2) = 2 OR (st = 1) = (term IS NOT NULL AND term <= coalesce(eff, now()))
$$;

-- The children who reach the age criChildAge between the dates.
CREATE OR REPLACE FUNCTION "srptChildAging"("criDivisionID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criProgramGroupID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0, "criChildAge" numeric DEFAULT NULL,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criFamilyTermStatus" double precision DEFAULT 2,
    "criFamilyEffectiveDate" timestamp DEFAULT NULL, "criChildTermStatus" double precision DEFAULT 2,
    "criChildEffectiveDate" timestamp DEFAULT NULL, "criProviderID" double precision DEFAULT 0)
RETURNS TABLE ("BirthDate" timestamp, "ProgramName" text, "FamilyID" integer, "ChildID" integer, "ProviderName" text,
               "ChildFirstName" text, "ChildLastName" text, "PrimaryFirstName" text, "PrimaryLastName" text,
               "SpecialistFirstName" text, "SpecialistLastName" text)
LANGUAGE sql STABLE AS $$
    SELECT c."BirthDate", (SELECT string_agg(DISTINCT (("rptbScheduleProgram"(s."ScheduleID"))."ProgramName"), ', ') FROM "tblSchedule" s WHERE s."ChildID" = c."ChildID"),
           f."FamilyID", c."ChildID",
           (SELECT p."ProviderName" FROM "tblSchedule" s JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID" WHERE s."ChildID" = c."ChildID" ORDER BY s."StartDate" DESC LIMIT 1),
           c."FirstName", c."LastName", f."PrimaryFirstName", f."PrimaryLastName", sp."FirstName", sp."LastName"
    FROM "tblChild" c
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criSpecialistID", 0) = 0 OR sp."SpecialistID" = "criSpecialistID")
      AND "rptbTermMatch"("criFamilyTermStatus", f."TermDate", "criFamilyEffectiveDate")
      AND "rptbTermMatch"("criChildTermStatus", c."TermDate", "criChildEffectiveDate")
      AND ("criChildAge" IS NULL OR (c."BirthDate" + make_interval(months => ("criChildAge" * 12)::int)) BETWEEN coalesce("criStartDate", '-infinity') AND coalesce("criStopDate", 'infinity'))
      AND ((coalesce("criProgramID", 0) = 0 AND coalesce("criProgramGroupID", 0) = 0 AND coalesce("criProviderID", 0) = 0)
           OR EXISTS (SELECT 1 FROM "tblSchedule" s WHERE s."ChildID" = c."ChildID" AND "rptbScheduleInProgram"(s."ScheduleID", "criProgramID", "criProgramGroupID")
                      AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")))
    ORDER BY c."BirthDate", c."LastName", c."FirstName"
$$;

-- Each child's absences of a type in the dates: the number of absence days (clipped to the dates), for children
-- whose count is within AbsenceNumberStart–Stop. SortID 1 by child name, 2 by parent name, 3 by specialist.
CREATE OR REPLACE FUNCTION "srptChildAbsence"("criDivisionID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT NULL,
    "criAbsenceTypeID" double precision DEFAULT 0, "criAbsenceNumberStart" double precision DEFAULT NULL,
    "criAbsenceNumberStop" double precision DEFAULT NULL, "criProgramGroupID" double precision DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criTerminationStatus" double precision DEFAULT 2,
    "criEffectiveDate" timestamp DEFAULT NULL, "criSortID" double precision DEFAULT 1)
RETURNS TABLE ("Absences" bigint, "AbsenceType" text, "Excused" boolean, "ProgramName" text, "ChildID" integer, "FamilyID" integer,
               "SortID" text, "BirthDate" timestamp, "ChildFirstName" text, "ChildLastName" text, "ParentFirstName" text,
               "ParentLastName" text, "SpecialistFirstName" text, "SpecialistLastName" text)
LANGUAGE sql STABLE AS $$
    SELECT x.* FROM (
        SELECT sum((least(a."AbsenceStopDate", coalesce("criStopDate", a."AbsenceStopDate"))::date
                    - greatest(a."AbsenceStartDate", coalesce("criStartDate", a."AbsenceStartDate"))::date) + 1) n,
               t."AbsenceType", t."Excused",
               (SELECT p."ProgramName" FROM "tblSchedule" s, "rptbScheduleProgram"(s."ScheduleID") p WHERE s."ChildID" = c."ChildID" ORDER BY s."StartDate" DESC LIMIT 1) prog,
               c."ChildID", f."FamilyID",
               CASE coalesce("criSortID", 1) WHEN 2 THEN f."PrimaryLastName" || ' ' || f."PrimaryFirstName"
                    WHEN 3 THEN sp."LastName" || ' ' || sp."FirstName" ELSE c."LastName" || ' ' || c."FirstName" END srt,
               c."BirthDate", c."FirstName", c."LastName", f."PrimaryFirstName", f."PrimaryLastName", sp."FirstName" sf, sp."LastName" sl
        FROM "tblChildAbsence" a
        JOIN "tlkpAbsenceType" t ON t."AbsenceTypeID" = a."AbsenceTypeID"
        JOIN "tblChild" c ON c."ChildID" = a."ChildID"
        JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criSpecialistID", 0) = 0 OR sp."SpecialistID" = "criSpecialistID")
          AND (coalesce("criAbsenceTypeID", 0) = 0 OR a."AbsenceTypeID" = "criAbsenceTypeID")
          AND (coalesce("criProgramGroupID", 0) = 0 OR EXISTS (SELECT 1 FROM "tblSchedule" s WHERE s."ChildID" = c."ChildID" AND "rptbScheduleInProgram"(s."ScheduleID", 0, "criProgramGroupID")))
          AND "rptbTermMatch"("criTerminationStatus", f."TermDate", "criEffectiveDate")
          AND ("criStopDate" IS NULL OR a."AbsenceStartDate" < "criStopDate" + interval '1 day')
          AND ("criStartDate" IS NULL OR coalesce(a."AbsenceStopDate", a."AbsenceStartDate") >= "criStartDate")
        GROUP BY t."AbsenceType", t."Excused", c."ChildID", f."FamilyID", sp."FirstName", sp."LastName") x
    WHERE ("criAbsenceNumberStart" IS NULL OR x.n >= "criAbsenceNumberStart") AND ("criAbsenceNumberStop" IS NULL OR x.n <= "criAbsenceNumberStop")
    ORDER BY x.srt, x."AbsenceType"
$$;

-- The absent scheduled days that belong to a run of at least criConsecutiveEnrolledDaysAbsentCount consecutive
-- scheduled days without attendance, one row per day, with the day's absence type when one is recorded.
CREATE OR REPLACE FUNCTION "srptConsecutiveAbsence"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0, "criClassroomID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0,
    "criConsecutiveEnrolledDaysAbsentCount" double precision DEFAULT 1, "criDataSource" double precision DEFAULT 1,
    "criExport" double precision DEFAULT 0)
RETURNS TABLE ("AbsName" text, "AbsCode" text, "AttendanceDate" timestamp, "Classroom" text, "ProviderName" text, "ChildName" text,
               "ChildID" integer, "DataSource" text, "SortID" text)
LANGUAGE sql STABLE AS $$
    WITH d AS (
        SELECT x.*, row_number() OVER (PARTITION BY x."ChildID", x."ProviderID" ORDER BY x.d)
                  - row_number() OVER (PARTITION BY x."ChildID", x."ProviderID", x."Attended" ORDER BY x.d) grp
        FROM "rptaAttendanceDays"("criStartDate", "criStopDate", "criDivisionID", 0, "criProviderID", "criClassroomID",
                                  "criProgramGroupID", "criProgramID", "criDataSource"::integer) x
        WHERE "rptbScheduleInProgram"(x."ScheduleID", "criProgramID", "criProgramGroupID")),
    runs AS (SELECT d.*, count(*) OVER (PARTITION BY d."ChildID", d."ProviderID", d.grp) len FROM d WHERE NOT d."Attended")
    SELECT t."AbsenceType", t."AbsenceTypeCode", r.d::timestamp, cl."ClassName", p."ProviderName", c."LastName" || ', ' || c."FirstName",
           c."ChildID", CASE WHEN "criDataSource" = 2 THEN 'Archive' ELSE 'Current' END, p."ProviderName" || c."LastName" || c."FirstName"
    FROM runs r
    JOIN "tblChild" c ON c."ChildID" = r."ChildID"
    JOIN "tblProvider" p ON p."ProviderID" = r."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = r."ClassroomID"
    LEFT JOIN "tlkpAbsenceType" t ON t."AbsenceTypeID" = r."AbsenceTypeID"
    WHERE r.len >= coalesce("criConsecutiveEnrolledDaysAbsentCount", 1)
    ORDER BY p."ProviderName", c."LastName", c."FirstName", r.d
$$;

-- The evening/weekend schedule lines active on the effective date (all schedule lines with IncludeAllSchedules),
-- each with the week days of its schedule (tlnkScheduleDetailDay, 1 Sunday ... 7 Saturday).
-- SortID 1 groups by provider, 2 by specialist, 3 by family.
CREATE OR REPLACE FUNCTION "srptEveningWeekendSchedules"("criDivisionID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criSpecialistID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0, "criSortID" double precision DEFAULT 1,
    "criIncludeAllSchedules" boolean DEFAULT false)
RETURNS TABLE ("PaymentType" text, "RateType" text, "StartTime" timestamp, "StopTime" timestamp, "EveningWeekendPercent" numeric,
               "EveningWeekendText" text, "Multiplier" numeric, "FullTimeRate" numeric, "PartTimeRate" numeric,
               "Sunday" boolean, "Monday" boolean, "Tuesday" boolean, "Wednesday" boolean, "Thursday" boolean, "Friday" boolean, "Saturday" boolean,
               "GroupID" integer, "GroupLabel" text, "GroupName" text, "SortID" text, "FamilyID" integer, "SpecialistName" text, "ChildID" integer,
               "BirthDate" timestamp, "ScheduleID" integer, "StartDate" timestamp, "StopDate" timestamp, "ProviderID" integer, "ProviderName" text,
               "ProviderType" text, "PrimaryLastName" text, "PrimaryFirstName" text, "LastName" text, "FirstName" text)
LANGUAGE sql STABLE AS $$
    SELECT pt."PaymentType", rt."RateType", d."StartTime", d."StopTime",
           CASE WHEN d."Evening" OR d."Weekend" THEN 100 ELSE 0 END::numeric,
           concat_ws(' / ', CASE WHEN d."Evening" THEN 'Evening' END, CASE WHEN d."Weekend" THEN 'Weekend' END),
           1::numeric, d."FullTimeRate", d."PartTimeRate",
           1 = ANY (dy.days), 2 = ANY (dy.days), 3 = ANY (dy.days), 4 = ANY (dy.days), 5 = ANY (dy.days), 6 = ANY (dy.days), 7 = ANY (dy.days),
           CASE coalesce("criSortID", 1) WHEN 2 THEN sp."SpecialistID" WHEN 3 THEN f."FamilyID" ELSE p."ProviderID" END,
           CASE coalesce("criSortID", 1) WHEN 2 THEN 'Specialist:' WHEN 3 THEN 'Family:' ELSE 'Provider:' END,
           CASE coalesce("criSortID", 1) WHEN 2 THEN sp."FirstName" || ' ' || sp."LastName" WHEN 3 THEN f."PrimaryLastName" || ', ' || f."PrimaryFirstName" ELSE p."ProviderName" END,
           c."LastName" || c."FirstName", f."FamilyID", sp."FirstName" || ' ' || sp."LastName", c."ChildID", c."BirthDate", s."ScheduleID",
           s."StartDate", s."StopDate", p."ProviderID", p."ProviderName", ty."ProviderType", f."PrimaryLastName", f."PrimaryFirstName",
           c."LastName", c."FirstName"
    FROM "tblScheduleDetail" d
    JOIN "tblSchedule" s ON s."ScheduleID" = d."ScheduleID"
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    LEFT JOIN "tlkpProviderType" ty ON ty."ProviderTypeID" = p."ProviderTypeID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = d."PaymentTypeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = d."RateTypeID"
    LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
    LEFT JOIN LATERAL (SELECT coalesce(array_agg(dd."DayID"::int), '{}') days FROM "tlnkScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = d."ScheduleDetailID") dy ON true
    WHERE (d."Evening" OR d."Weekend" OR coalesce("criIncludeAllSchedules", false))
      AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criSpecialistID", 0) = 0 OR sp."SpecialistID" = "criSpecialistID")
      AND (coalesce("criProgramID", 0) = 0 OR d."ProgramID" = "criProgramID")
      AND ("criEffectiveDate" IS NULL OR ("criEffectiveDate" >= s."StartDate" AND "criEffectiveDate" <= coalesce(s."StopDate", "criEffectiveDate")))
    ORDER BY 19, 17, f."PrimaryLastName", f."PrimaryFirstName", f."FamilyID", c."LastName", c."FirstName", c."ChildID", p."ProviderName", s."ScheduleID", s."StartDate"
$$;

-- The emergency contacts of the child (the first of the list that the form posts), with the family's phones,
-- the child's physician and the contact named as dentist.
CREATE OR REPLACE FUNCTION "srptChildEmergencyContact"("criChildID" double precision DEFAULT NULL)
RETURNS TABLE ("ChildName" text, "BirthDate" timestamp, "Address" text, "PrimaryParentLastName" text, "PrimaryParentFirstName" text,
               "PrimaryCellNumber" text, "PrimaryHomeNumber" text, "PrimaryWorkNumber" text, "SecondaryParentLastName" text,
               "SecondaryParentFirstName" text, "SecondaryCellNumber" text, "SecondaryHomeNumber" text, "SecondaryWorkNumber" text,
               "ContactName" text, "CellNumber" text, "HomeNumber" text, "WorkNumber" text, "RelationShip" text,
               "PhysicianName" text, "PhysicianNumber" text, "PhysicianAddress" text, "DentistName" text, "DentistNumber" text,
               "DentistAddress" text, "ChildEmergencyContactID" integer, "LastName" text, "MiddleName" text, "FirstName" text,
               "Gender" text, "City" text, "State" text, "ZipCode" text, "PrimaryParentMiddleName" text, "SecondaryParentMiddleName" text)
LANGUAGE sql STABLE AS $$
    SELECT c."FirstName" || ' ' || c."LastName", c."BirthDate", concat_ws(', ', f."Address1", f."Address2"),
           f."PrimaryLastName", f."PrimaryFirstName", f."PrimaryCellPhone", f."PrimaryHomePhone", f."PrimaryWorkPhone",
           f."SecondaryLastName", f."SecondaryFirstName", f."SecondaryCellPhone", f."SecondaryHomePhone", f."SecondaryWorkPhone",
           e."ContactName", e."CellPhoneNumber", e."HomePhoneNumber", e."PhoneNumber", coalesce(r."Relationship", e."Relationship"),
           c."PhysicianName", c."PhysicianPhoneNumber", NULL::text, d."ContactName", d."PhoneNumber", d."Address",
           e."ChildEmergencyContactID", c."LastName", c."MiddleName", c."FirstName", g."Gender", f."City", f."State", f."ZipCode",
           f."PrimaryMiddleName", NULL::text
    FROM "tblChild" c
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    LEFT JOIN "tlkpGender" g ON g."GenderID" = c."GenderID"
    LEFT JOIN "tlnkChildEmergencyContact" e ON e."ChildID" = c."ChildID"
    LEFT JOIN "tlkpRelationship" r ON r."RelationshipID" = e."RelationshipID"
    LEFT JOIN LATERAL (SELECT x."ContactName", x."PhoneNumber", x."Address" FROM "tlnkChildEmergencyContact" x
                       WHERE x."ChildID" = c."ChildID" AND x."Relationship" ILIKE '%dentist%' LIMIT 1) d ON true
    WHERE c."ChildID" = "criChildID"
    ORDER BY c."LastName", c."FirstName", e."ChildEmergencyContactID"
$$;

CREATE OR REPLACE FUNCTION "srptChildEmergencyContactInfo"("criChildID" double precision DEFAULT NULL)
RETURNS TABLE ("ChildName" text, "BirthDate" timestamp, "Address" text, "PrimaryParentLastName" text, "PrimaryParentFirstName" text,
               "PrimaryCellNumber" text, "PrimaryHomeNumber" text, "PrimaryWorkNumber" text, "SecondaryParentLastName" text,
               "SecondaryParentFirstName" text, "SecondaryCellNumber" text, "SecondaryHomeNumber" text, "SecondaryWorkNumber" text,
               "ContactName" text, "CellNumber" text, "HomeNumber" text, "WorkNumber" text, "RelationShip" text,
               "PhysicianName" text, "PhysicianNumber" text, "PhysicianAddress" text, "DentistName" text, "DentistNumber" text,
               "DentistAddress" text, "ChildEmergencyContactID" integer, "LastName" text, "MiddleName" text, "FirstName" text,
               "Gender" text, "City" text, "State" text, "ZipCode" text, "PrimaryParentMiddleName" text, "SecondaryParentMiddleName" text)
LANGUAGE sql STABLE AS $$ SELECT * FROM "srptChildEmergencyContact"("criChildID") $$;

-- Compliance tasks (type 1 family, 2 schedule (the child's), 3 provider; 0 all) of a division. CompletedStatus 1 completed,
-- 2 not completed, 0 all. SortOption 1 by subject name, 2 by due date. ComplianceTypeID is the ID the layout prints beside
-- the subject (the family's, the child's or the provider's).
CREATE OR REPLACE FUNCTION "srptCompliance"("criDivisionID" double precision DEFAULT 0, "criCompletedStatus" double precision DEFAULT 0,
    "criCompletionDateFrom" timestamp DEFAULT NULL, "criCompletionDateTo" timestamp DEFAULT NULL, "criDueDateFrom" timestamp DEFAULT NULL,
    "criDueDateTo" timestamp DEFAULT NULL, "criServiceDateFrom" timestamp DEFAULT NULL, "criServiceDateTo" timestamp DEFAULT NULL,
    "criComplianceType" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0, "criSortOption" double precision DEFAULT 1,
    "criComplianceTaskID" double precision DEFAULT 0)
RETURNS TABLE ("ComplianceTask" text, "CompletionDate" timestamp, "Memo" text, "SpecialistID" integer, "SpecialistName" text,
               "ComplianceSubjectID" integer, "ComplianceSubjectName" text, "MailingAddress" text, "ComplianceTypeID" integer, "Phone" text,
               "ComplianceType" integer, "ComplianceID" integer, "DueDate" timestamp, "SortByLastName" text, "SortByFirstName" text,
               "MailingCity" text, "MailingState" text, "MailingZipCode" text)
LANGUAGE sql STABLE AS $$
    WITH t AS (
        SELECT 1 ty, 'Family' tyn, fc."FamilyComplianceID" id, fc."SpecialistID" sid, fc."DueDate" due, ft."ComplianceTaskID" task, ft."Memo" memo,
               ft."CompletionDate" done, f."FamilyID" subj, f."FamilyID" xid, f."PrimaryFirstName" || ' ' || f."PrimaryLastName" nm, f."PrimaryLastName" ln, f."PrimaryFirstName" fn,
               coalesce(f."MailAddress1", f."Address1") ad, coalesce(f."MailCity", f."City") ci, coalesce(f."MailState", f."State") st,
               coalesce(f."MailZipCode", f."ZipCode") zc, f."PrimaryHomePhone" ph, f."DivisionID" div, NULL::timestamp svc0, NULL::timestamp svc1
        FROM "tblFamilyCompliance" fc JOIN "tblFamilyComplianceTask" ft ON ft."FamilyComplianceID" = fc."FamilyComplianceID"
        JOIN "tblFamily" f ON f."FamilyID" = fc."FamilyID"
        UNION ALL
        SELECT 3, 'Provider', pc."ProviderComplianceID", pc."SpecialistID", pc."DueDate", pt."ComplianceTaskID", pt."Memo", pt."CompletionDate",
               p."ProviderID", p."ProviderID", p."ProviderName", p."ProviderName", p."ProviderName", coalesce(p."MailAddress1", p."Address1"), coalesce(p."MailCity", p."City"),
               coalesce(p."MailState", p."State"), coalesce(p."MailZipCode", p."ZipCode"), p."Phone", NULL, p."ServiceStartDate", p."ServiceStopDate"
        FROM "tblProviderCompliance" pc JOIN "tblProviderComplianceTask" pt ON pt."ProviderComplianceID" = pc."ProviderComplianceID"
        JOIN "tblProvider" p ON p."ProviderID" = pc."ProviderID"
        UNION ALL
        SELECT 2, 'Schedule', sc."ScheduleComplianceID", sc."SpecialistID", sc."DueDate", st."ComplianceTaskID", st."Memo", st."CompletionDate",
               s."ScheduleID", c."ChildID", c."FirstName" || ' ' || c."LastName", c."LastName", c."FirstName", f."Address1", f."City", f."State", f."ZipCode",
               f."PrimaryHomePhone", f."DivisionID", s."StartDate", s."StopDate"
        FROM "tblScheduleCompliance" sc JOIN "tblScheduleComplianceTask" st ON st."ScheduleComplianceID" = sc."ScheduleComplianceID"
        JOIN "tblSchedule" s ON s."ScheduleID" = sc."ScheduleID" JOIN "tblChild" c ON c."ChildID" = s."ChildID" JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID")
    SELECT k."ComplianceTask", t.done, t.memo, t.sid, sp."FirstName" || ' ' || sp."LastName", t.subj, t.nm, t.ad, t.xid, t.ph, t.ty, t.id, t.due,
           t.ln, t.fn, t.ci, t.st, t.zc
    FROM t JOIN "tlkpComplianceTask" k ON k."ComplianceTaskID" = t.task
    LEFT JOIN "tlkpSpecialist" sp ON sp."SpecialistID" = t.sid
    WHERE (coalesce("criComplianceType", 0) = 0 OR t.ty = "criComplianceType")
      AND (coalesce("criDivisionID", 0) = 0 OR t.div IS NULL OR t.div = "criDivisionID")
      AND (coalesce("criSpecialistID", 0) = 0 OR t.sid = "criSpecialistID")
      AND (coalesce("criComplianceTaskID", 0) = 0 OR t.task = "criComplianceTaskID")
      AND (coalesce("criCompletedStatus", 0) = 0 OR ("criCompletedStatus" = 1) = (t.done IS NOT NULL))
      AND ("criCompletionDateFrom" IS NULL OR t.done >= "criCompletionDateFrom") AND ("criCompletionDateTo" IS NULL OR t.done <= "criCompletionDateTo")
      AND ("criDueDateFrom" IS NULL OR t.due >= "criDueDateFrom") AND ("criDueDateTo" IS NULL OR t.due <= "criDueDateTo")
      AND ("criServiceDateFrom" IS NULL OR t.svc0 >= "criServiceDateFrom") AND ("criServiceDateTo" IS NULL OR t.svc0 <= "criServiceDateTo")
    ORDER BY t.ln, t.fn, t.sid, t.nm, t.subj, t.due, t.id, t.tyn, CASE WHEN "criSortOption" = 2 THEN to_char(t.due, 'YYYYMMDD') ELSE t.ln || ' ' || t.fn END, k."ComplianceTask"
$$;

-- The children scheduled in the dates (at agency-owned centers with AgencyOwnedCenter 1) for the consent form.
CREATE OR REPLACE FUNCTION "srptEmergencyMedicalTreatment"("criDivisionID" double precision DEFAULT 0, "criFamilyID" double precision DEFAULT 0,
    "criChildID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0, "criAgencyOwnedCenter" double precision DEFAULT 0,
    "criScheduleDateFrom" timestamp DEFAULT NULL, "criScheduleDateTo" timestamp DEFAULT NULL)
RETURNS TABLE ("HomeAddress" text, "ProviderName" text, "ChildName" text, "PrimaryHomePhone" text, "WorkPhone" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT concat_ws(', ', f."Address1", f."Address2", f."City", f."State" || ' ' || f."ZipCode"), p."ProviderName",
           c."FirstName" || ' ' || c."LastName", f."PrimaryHomePhone", f."PrimaryWorkPhone"
    FROM "tblSchedule" s
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
      AND (coalesce("criChildID", 0) = 0 OR c."ChildID" = "criChildID")
      AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
      AND (coalesce("criAgencyOwnedCenter", 0) <> 1 OR p."AgencyOwnedCenter")
      AND ("criScheduleDateTo" IS NULL OR s."StartDate" <= "criScheduleDateTo")
      AND ("criScheduleDateFrom" IS NULL OR coalesce(s."StopDate", "criScheduleDateFrom") >= "criScheduleDateFrom")
    ORDER BY 2, 3
$$;

-- Family fee ledger rows (tblARLedger, or the archive tarcARLedger with DataSource true).
CREATE OR REPLACE FUNCTION "rptbARLedger"(arc boolean DEFAULT false)
RETURNS TABLE ("LedgerID" integer, "BatchID" integer, "InvoiceID" integer, "InvoiceDate" timestamp, "FamilyID" integer, "ChildID" integer,
               "ProgramID" integer, "ProviderID" integer, "StartDate" timestamp, "StopDate" timestamp, "Total" numeric, "Amount" numeric,
               "TransactionTypeID" integer, "Description" text, "UserID" integer, "Void" boolean)
LANGUAGE sql STABLE AS $$
    SELECT "LedgerID", "BatchID", "InvoiceID", "InvoiceDate", "FamilyID", "ChildID", "ProgramID", "ProviderID", "StartDate", "StopDate",
           "Total", "Amount", "TransactionTypeID", "Description", "UserID", "Void" FROM "tblARLedger" WHERE NOT coalesce(arc, false)
    UNION ALL
    SELECT "LedgerID", "BatchID", "InvoiceID", "InvoiceDate", "FamilyID", "ChildID", "ProgramID", "ProviderID", "StartDate", "StopDate",
           "Total", "Amount", "TransactionTypeID", "Description", "UserID", "Void" FROM "tarcARLedger" WHERE coalesce(arc, false)
$$;

-- Family fee ledger history in the criteria (ReportFormat 1 without the family groups, as the report shows it).
-- ExcludeCreditBalances leaves out families whose balance is below zero.
CREATE OR REPLACE FUNCTION "srptFamilyFeeHistory"("criBatchIDStart" double precision DEFAULT NULL, "criBatchIDStop" double precision DEFAULT NULL,
    "criServiceStart" timestamp DEFAULT NULL, "criServiceStop" timestamp DEFAULT NULL, "criInvoiceIDStart" double precision DEFAULT NULL,
    "criInvoiceIDStop" double precision DEFAULT NULL, "criInvoiceStartDate" timestamp DEFAULT NULL, "criInvoiceStopDate" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0, "criFamilyID" double precision DEFAULT NULL, "criChildID" double precision DEFAULT NULL,
    "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT NULL, "criTransactionTypeID" double precision DEFAULT NULL,
    "criVoid" boolean DEFAULT false, "criDataSource" boolean DEFAULT false, "criProviderID" double precision DEFAULT NULL,
    "criReportFormat" double precision DEFAULT 1, "criExcludeCreditBalances" boolean DEFAULT false)
RETURNS TABLE ("BatchID" integer, "InvoiceID" integer, "StopDate" timestamp, "TransactionType" text, "Description" text, "Amount" numeric,
               "InvoiceDate" timestamp, "StartDate" timestamp, "Void" boolean, "GroupID" integer, "GroupType" text, "FamilyID" integer,
               "GroupName" text, "FamilyName" text, "ChildID" integer, "ChildName" text, "ProgramID" integer, "ProgramName" text,
               "UserID" integer, "UserName" text, "ProviderID" integer, "ProviderName" text)
LANGUAGE sql STABLE AS $$
    SELECT l."BatchID", l."InvoiceID", l."StopDate", t."TransactionType", l."Description", coalesce(l."Total", l."Amount"), l."InvoiceDate",
           l."StartDate", l."Void", f."FamilyID", 'Family', f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName",
           f."PrimaryLastName" || ', ' || f."PrimaryFirstName", c."ChildID", c."LastName" || ', ' || c."FirstName", p."ProgramID", p."ProgramName",
           u."UserID", u."FirstName" || ' ' || u."LastName", pr."ProviderID", pr."ProviderName"
    FROM "rptbARLedger"("criDataSource") l
    JOIN "tblFamily" f ON f."FamilyID" = l."FamilyID"
    LEFT JOIN "tblChild" c ON c."ChildID" = l."ChildID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = l."ProgramID"
    LEFT JOIN "tblProvider" pr ON pr."ProviderID" = l."ProviderID"
    LEFT JOIN "tlkpTransactionType" t ON t."TransactionTypeID" = l."TransactionTypeID"
    LEFT JOIN "tlkpUser" u ON u."UserID" = l."UserID"
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criFamilyID", 0) = 0 OR l."FamilyID" = "criFamilyID")
      AND (coalesce("criChildID", 0) = 0 OR l."ChildID" = "criChildID")
      AND (coalesce("criProviderID", 0) = 0 OR l."ProviderID" = "criProviderID")
      AND ("criProgramID" IS NULL OR l."ProgramID" = "criProgramID")
      AND (coalesce("criProgramGroupID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkProgramGroupProgram" g WHERE g."ProgramID" = l."ProgramID" AND g."ProgramGroupID" = "criProgramGroupID"))
      AND ("criTransactionTypeID" IS NULL OR l."TransactionTypeID" = "criTransactionTypeID")
      AND (coalesce("criVoid", false) OR NOT coalesce(l."Void", false))
      AND ("criBatchIDStart" IS NULL OR l."BatchID" >= "criBatchIDStart") AND ("criBatchIDStop" IS NULL OR l."BatchID" <= "criBatchIDStop")
      AND ("criInvoiceIDStart" IS NULL OR l."InvoiceID" >= "criInvoiceIDStart") AND ("criInvoiceIDStop" IS NULL OR l."InvoiceID" <= "criInvoiceIDStop")
      AND ("criServiceStart" IS NULL OR l."StartDate" >= "criServiceStart") AND ("criServiceStop" IS NULL OR l."StartDate" <= "criServiceStop")
      AND ("criInvoiceStartDate" IS NULL OR l."InvoiceDate" >= "criInvoiceStartDate") AND ("criInvoiceStopDate" IS NULL OR l."InvoiceDate" <= "criInvoiceStopDate")
      AND (NOT coalesce("criExcludeCreditBalances", false)
           OR (SELECT sum(coalesce(x."Total", x."Amount")) FROM "tblARLedger" x WHERE x."FamilyID" = f."FamilyID" AND NOT coalesce(x."Void", false)) >= 0)
    ORDER BY f."PrimaryLastName", f."FamilyID", l."InvoiceDate", l."LedgerID"
$$;

-- Each family's fee activity in the dates: an opening balance line, then each charge (fee), payment and
-- adjustment; Balance is the line's amount, which the report adds up to the amount due.
CREATE OR REPLACE FUNCTION "srptFamilyFeeActivityStatement"("criDivisionID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criProviderID" double precision DEFAULT NULL, "criFamilyID" double precision DEFAULT NULL,
    "criSpecialistID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT NULL,
    "criLimitToProgram" boolean DEFAULT false)
RETURNS TABLE ("InvoiceID" integer, "InvoiceDateChar" text, "Description" text, "Charges" numeric, "Credit" numeric, "Balance" numeric,
               "Adjustments" numeric, "InvoiceDate" timestamp, "Payments" numeric, "Fees" numeric, "FamilyID" integer, "FamilyAddress" text,
               "SpecialistName" text, "ProviderName" text, "ProviderAddress" text, "ProviderPhone" text, "TaxID" text, "FamilyName" text,
               "SortPrimaryByLastName" text, "SortPrimaryByFirstName" text, "TransactionTypeCode" text, "TransactionTypeID" integer,
               "StatementStart" timestamp, "StatementStop" timestamp, "FamilyCity" text, "FamilyState" text, "FamilyZip" text,
               "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text)
LANGUAGE sql STABLE AS $$
    WITH l AS (
        SELECT l.*, coalesce(l."Total", l."Amount", 0) amt, t."TransactionTypeCode" code FROM "tblARLedger" l
        LEFT JOIN "tlkpTransactionType" t ON t."TransactionTypeID" = l."TransactionTypeID"
        WHERE NOT coalesce(l."Void", false)
          AND (NOT coalesce("criLimitToProgram", false) OR "criProgramID" IS NULL OR l."ProgramID" = "criProgramID")
          AND (coalesce("criProviderID", 0) = 0 OR l."ProviderID" = "criProviderID")),
    fam AS (
        SELECT f.*, sp."FirstName" || ' ' || sp."LastName" spn, sp."SpecialistID" sid FROM "tblFamily" f
        LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
          AND (coalesce("criSpecialistID", 0) = 0 OR sp."SpecialistID" = "criSpecialistID")
          AND EXISTS (SELECT 1 FROM l WHERE l."FamilyID" = f."FamilyID" AND l."InvoiceDate" <= "criStopDate"
                      AND ("criProgramID" IS NULL OR l."ProgramID" = "criProgramID")
                      AND (coalesce("criProgramGroupID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkProgramGroupProgram" g WHERE g."ProgramID" = l."ProgramID" AND g."ProgramGroupID" = "criProgramGroupID")))),
    lines AS (
        SELECT f."FamilyID", NULL::integer inv, "criStartDate" d, 'Balance forward' descr, NULL::text code, NULL::integer ttid, NULL::integer prov,
               (SELECT coalesce(sum(l.amt), 0) FROM l WHERE l."FamilyID" = f."FamilyID" AND l."InvoiceDate" < "criStartDate") amt, 0 ord
        FROM fam f
        UNION ALL
        SELECT l."FamilyID", l."InvoiceID", l."InvoiceDate", l."Description", l.code, l."TransactionTypeID", l."ProviderID", l.amt, l."LedgerID"
        FROM l JOIN fam f ON f."FamilyID" = l."FamilyID"
        WHERE l."InvoiceDate" >= "criStartDate" AND l."InvoiceDate" < "criStopDate" + interval '1 day')
    SELECT x.inv, to_char(x.d, 'MM/DD/YYYY'), x.descr,
           CASE WHEN x.ord > 0 AND x.amt > 0 AND coalesce(x.code, '') <> '03' THEN x.amt ELSE 0 END,
           CASE WHEN x.ord > 0 AND x.amt < 0 AND coalesce(x.code, '') <> '03' THEN -x.amt ELSE 0 END,
           x.amt,
           CASE WHEN x.code = '03' THEN x.amt ELSE 0 END, x.d,
           CASE WHEN x.ord > 0 AND x.amt < 0 AND coalesce(x.code, '') <> '03' THEN -x.amt ELSE 0 END,
           CASE WHEN x.ord > 0 AND x.amt > 0 AND coalesce(x.code, '') <> '03' THEN x.amt ELSE 0 END,
           f."FamilyID", concat_ws(', ', f."Address1", f."Address2"), f.spn, p."ProviderName", concat_ws(', ', p."Address1", p."Address2"), p."Phone",
           p."TaxID", f."PrimaryFirstName" || ' ' || f."PrimaryLastName", f."PrimaryLastName", f."PrimaryFirstName", x.code, x.ttid,
           "criStartDate", "criStopDate", f."City", f."State", f."ZipCode", p."City", p."State", p."ZipCode"
    FROM lines x JOIN fam f ON f."FamilyID" = x."FamilyID"
    LEFT JOIN "tblProvider" p ON p."ProviderID" = x.prov
    ORDER BY f."PrimaryLastName", f."PrimaryFirstName", f."FamilyID", x.d, x.ord
$$;

-- The family fee adjustments calculated for the user (tblFamilyFeeAdjustmentResult): the billed charge and the
-- recalculated one, and the exceptions: months of the dates with no family fee billed for a scheduled child.
CREATE OR REPLACE FUNCTION "srptFamilyFeeAdjustmentSummary"("criDivisionID" double precision DEFAULT 0, "criFamilyID" double precision DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criChildID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0,
    "criProviderID" double precision DEFAULT 0, "criVariable" double precision DEFAULT 2, "criUserID" double precision DEFAULT 0,
    "criInvoiceDate" timestamp DEFAULT NULL)
RETURNS TABLE ("StartDate" timestamp, "ChildName" text, "ChildID" integer, "CareTime" text, "ProgramID" integer, "Total" numeric,
               "RealCareTime" text, "RealProgramID" integer, "RealTotal" numeric, "AdjustmentTotal" numeric, "FamilyID" integer, "FamilyName" text)
LANGUAGE sql STABLE AS $$
    SELECT r."StartDate", c."LastName" || ', ' || c."FirstName", c."ChildID", ct."CareTime", r."ProgramID", r."Total", rct."CareTime",
           r."RealProgramID", r."RealTotal", r."AdjustmentTotal", f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName"
    FROM "tblFamilyFeeAdjustmentResult" r
    JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID"
    LEFT JOIN "tblChild" c ON c."ChildID" = r."ChildID"
    LEFT JOIN "tlkpCareTime" ct ON ct."CareTimeID" = r."CareTimeID"
    LEFT JOIN "tlkpCareTime" rct ON rct."CareTimeID" = r."RealCareTimeID"
    WHERE (coalesce("criUserID", 0) = 0 OR r."UserID" = "criUserID")
      AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criFamilyID", 0) = 0 OR r."FamilyID" = "criFamilyID")
      AND (coalesce("criChildID", 0) = 0 OR r."ChildID" = "criChildID")
      AND (coalesce("criProviderID", 0) = 0 OR r."ProviderID" = "criProviderID")
      AND (coalesce("criProgramID", 0) = 0 OR r."ProgramID" = "criProgramID")
      AND ("criStartDate" IS NULL OR r."StartDate" >= "criStartDate") AND ("criStopDate" IS NULL OR r."StartDate" <= "criStopDate")
    ORDER BY f."PrimaryLastName", f."FamilyID", c."LastName", r."StartDate"
$$;

CREATE OR REPLACE FUNCTION "srptFamilyFeeAdjustmentException"("criDivisionID" double precision DEFAULT 0, "criFamilyID" double precision DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criChildID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0,
    "criProviderID" double precision DEFAULT 0, "criVariable" double precision DEFAULT 2, "criUserID" double precision DEFAULT 0)
RETURNS TABLE ("ChildID" integer, "ChildName" text, "MonthDate" timestamp, "Billed" boolean, "FamilyID" integer, "FamilyName" text)
LANGUAGE sql STABLE AS $$
    SELECT c."ChildID", c."LastName" || ', ' || c."FirstName", m::timestamp, false, f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName"
    FROM "tblSchedule" s
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    CROSS JOIN generate_series(date_trunc('month', "criStartDate"), "criStopDate", interval '1 month') m
    WHERE s."IncludeInFamilyFee" AND NOT coalesce(f."WaiveFee", false)
      AND s."StartDate" < m + interval '1 month' AND coalesce(s."StopDate", m) >= m
      AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
      AND (coalesce("criChildID", 0) = 0 OR c."ChildID" = "criChildID")
      AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
      AND "rptbScheduleInProgram"(s."ScheduleID", "criProgramID", "criProgramGroupID")
      AND NOT EXISTS (SELECT 1 FROM "tblARLedger" l WHERE l."ChildID" = c."ChildID" AND NOT coalesce(l."Void", false) AND coalesce(l."Total", 0) > 0
                      AND l."StartDate" < m + interval '1 month' AND coalesce(l."StopDate", l."StartDate") >= m)
    GROUP BY c."ChildID", m, f."FamilyID"
    ORDER BY 4, 6, 5, 2, 3
$$;

-- Family fee charges of a child that overlap another charge of the same child: among the billed ledger
-- (DuplicateLocation "Billed", PreviouslyBilled 1) or the calculated fees not yet billed ("Entry", PreviouslyBilled 0); 2 both.
CREATE OR REPLACE FUNCTION "srptFamilyFeeEntry_DuplicateSubmission"("criFamilyID" double precision DEFAULT 0, "criChildID" double precision DEFAULT 0,
    "criDivisionID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criSpecialistID" double precision DEFAULT 0, "criUserID" double precision DEFAULT 0,
    "criProviderID" double precision DEFAULT 0, "criPreviouslyBilled" double precision DEFAULT 2)
RETURNS TABLE ("StartDate" timestamp, "StopDate" timestamp, "FamilyID" integer, "ChildID" integer, "DuplicateLocation" text,
               "PrimaryFirstName" text, "PrimaryLastName" text, "FirstName" text, "LastName" text)
LANGUAGE sql STABLE AS $$
    WITH e AS (
        SELECT 'Billed' loc, l."LedgerID" id, l."ChildID", l."ProgramID", l."ProviderID", l."StartDate", l."StopDate" FROM "tblARLedger" l
        WHERE NOT coalesce(l."Void", false) AND coalesce(l."Total", 0) > 0 AND l."ChildID" IS NOT NULL
        UNION ALL
        SELECT 'Entry', -r."ResultID", r."ChildID", r."ProgramID", r."ProviderID", r."StartDate", r."StopDate" FROM "tblFamilyFeeResult" r)
    SELECT DISTINCT a."StartDate", a."StopDate", f."FamilyID", c."ChildID", a.loc, f."PrimaryFirstName", f."PrimaryLastName", c."FirstName", c."LastName"
    FROM e a JOIN e b ON b."ChildID" = a."ChildID" AND b.id <> a.id AND b."StartDate" <= coalesce(a."StopDate", a."StartDate")
                     AND coalesce(b."StopDate", b."StartDate") >= a."StartDate" AND coalesce(b."ProgramID", 0) = coalesce(a."ProgramID", 0)
    JOIN "tblChild" c ON c."ChildID" = a."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
    WHERE (coalesce("criPreviouslyBilled", 2) = 2 OR ("criPreviouslyBilled" = 1) = (a.loc = 'Billed'))
      AND (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
      AND (coalesce("criChildID", 0) = 0 OR c."ChildID" = "criChildID")
      AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criProgramID", 0) = 0 OR a."ProgramID" = "criProgramID")
      AND (coalesce("criProviderID", 0) = 0 OR a."ProviderID" = "criProviderID")
      AND (coalesce("criSpecialistID", 0) = 0 OR sp."SpecialistID" = "criSpecialistID")
      AND ("criStartDate" IS NULL OR a."StartDate" >= "criStartDate") AND ("criStopDate" IS NULL OR a."StartDate" <= "criStopDate")
    ORDER BY 5, 7, 6, 9, 8, 1
$$;

-- Enrollment activity of the dates from the schedules: children enrolled on the first day (beginning),
-- starting in the dates (entries), stopping in the dates (lefts), and served (beginning + entries); by provider,
-- or with criSubReport 1 (the report's program sub-report) by program.
CREATE OR REPLACE FUNCTION "srptEnrollmentActivity"("criDivisionID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criProviderID" double precision DEFAULT 0, "criClassroomID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0,
    "criSubReport" double precision DEFAULT 0)
RETURNS TABLE ("AgencyID" integer, "AgencyName" text, "ProviderID" integer, "ProviderName" text, "ProgramName" text,
               "BeginningEnrollment" bigint, "Entries" bigint, "Lefts" bigint, "TotalServed" bigint, "StartDate" timestamp, "StopDate" timestamp)
LANGUAGE sql STABLE AS $$
    WITH s AS (
        SELECT s."ChildID", s."ProviderID", p."ProgramName",
               (s."StartDate" < "criStartDate" AND coalesce(s."StopDate", "criStartDate") >= "criStartDate") b,
               (s."StartDate" >= "criStartDate" AND s."StartDate" <= "criStopDate") e,
               (s."StopDate" >= "criStartDate" AND s."StopDate" < "criStopDate") l
        FROM "tblSchedule" s
        JOIN "tblChild" c ON c."ChildID" = s."ChildID"
        JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        LEFT JOIN LATERAL "rptbScheduleProgram"(s."ScheduleID") p ON true
        LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
          AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID")
          AND (coalesce("criSpecialistID", 0) = 0 OR sp."SpecialistID" = "criSpecialistID")
          AND "rptbScheduleInProgram"(s."ScheduleID", "criProgramID", "criProgramGroupID")
          AND s."StartDate" <= "criStopDate" AND coalesce(s."StopDate", "criStartDate") >= "criStartDate")
    SELECT a."AgencyID", a."AgencyName", CASE WHEN coalesce("criSubReport", 0) = 1 THEN NULL ELSE pr."ProviderID" END,
           CASE WHEN coalesce("criSubReport", 0) = 1 THEN NULL ELSE pr."ProviderName" END,
           CASE WHEN coalesce("criSubReport", 0) = 1 THEN s."ProgramName" END,
           count(DISTINCT s."ChildID") FILTER (WHERE s.b), count(DISTINCT s."ChildID") FILTER (WHERE s.e),
           count(DISTINCT s."ChildID") FILTER (WHERE s.l), count(DISTINCT s."ChildID") FILTER (WHERE s.b OR s.e), "criStartDate", "criStopDate"
    FROM s JOIN "tblProvider" pr ON pr."ProviderID" = s."ProviderID"
    CROSS JOIN (SELECT "AgencyID", "AgencyName" FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a
    GROUP BY a."AgencyID", a."AgencyName", 3, 4, 5
    ORDER BY 2, 1, 4, 3, 5
$$;

-- The number of distinct values in a window from their dense_rank up and down: up + down - 1.
CREATE OR REPLACE FUNCTION "rptbDistinctCount"(up bigint, down bigint) RETURNS bigint
LANGUAGE sql IMMUTABLE AS $$ SELECT up + down - 1 $$;

-- The children of the families in the criteria with their schedules' providers in the dates; the counts of
-- children, families and providers in all, by group (1 city, 2 zip code, 3 child age) and families by provider.
-- SingleParent and ActiveFamily: 1 yes, 0 no, 2 either.
CREATE OR REPLACE FUNCTION "srptFamilyCount"("criDivisionID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criProgramGroupID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0, "criZipCodeFrom" text DEFAULT NULL,
    "criZipCodeTo" text DEFAULT NULL, "criCityFrom" text DEFAULT NULL, "criCityTo" text DEFAULT NULL, "criChildAgeFrom" numeric DEFAULT NULL,
    "criChildAgeTo" numeric DEFAULT NULL, "criSingleParent" double precision DEFAULT 2, "criActiveFamily" double precision DEFAULT 2,
    "criNeedStatusID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criGroupBy" double precision DEFAULT 1, "criReportFormat" double precision DEFAULT 1, "criProviderID" double precision DEFAULT 0)
RETURNS TABLE ("LastName" text, "FirstName" text, "ChildID" integer, "ChildAge" integer, "ProgramName" text, "ChildStatus" text,
               "FamilyID" integer, "PrimaryLastName" text, "PrimaryFirstName" text, "Address1" text, "Address2" text, "PrimaryPhone" text,
               "ProviderID" integer, "ProviderName" text, "ProviderAddress1" text, "ProviderAddress2" text, "ProviderPhone" text,
               "GroupBy" text, "GroupByChildAge" integer, "ChildCountTotal" bigint, "FamilyCountTotal" bigint, "ProviderCountTotal" bigint,
               "FamilyCountByProvider" bigint, "FamilyCountByGroup" bigint, "ChildCountByGroup" bigint, "ProviderCountByGroup" bigint)
LANGUAGE sql STABLE AS $$
    WITH r AS (
        SELECT c."LastName", c."FirstName", c."ChildID", date_part('year', age(coalesce("criStopDate", now()), c."BirthDate"))::int age,
               p."ProgramName", (SELECT st."ChildStatus" FROM "tlnkChildStatus" cs JOIN "tlkpChildStatus" st ON st."ChildStatusID" = cs."StatusID"
                                 WHERE cs."ChildID" = c."ChildID" ORDER BY cs."StatusStartDate" DESC LIMIT 1) cst,
               f."FamilyID", f."PrimaryLastName", f."PrimaryFirstName", f."Address1", f."Address2", f."PrimaryHomePhone",
               CASE WHEN "criReportFormat" = 2 THEN pr."ProviderID" END prov, pr."ProviderName", pr."Address1" pa1, pr."Address2" pa2, pr."Phone",
               CASE coalesce("criGroupBy", 1) WHEN 2 THEN f."ZipCode" WHEN 3 THEN date_part('year', age(coalesce("criStopDate", now()), c."BirthDate"))::text ELSE f."City" END grp
        FROM "tblSchedule" s
        JOIN "tblChild" c ON c."ChildID" = s."ChildID"
        JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        JOIN "tblProvider" pr ON pr."ProviderID" = s."ProviderID"
        LEFT JOIN LATERAL "rptbScheduleProgram"(s."ScheduleID") p ON true
        LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criSpecialistID", 0) = 0 OR sp."SpecialistID" = "criSpecialistID")
          AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
          AND "rptbScheduleInProgram"(s."ScheduleID", "criProgramID", "criProgramGroupID")
          AND ("criZipCodeFrom" IS NULL OR f."ZipCode" >= "criZipCodeFrom") AND ("criZipCodeTo" IS NULL OR f."ZipCode" <= "criZipCodeTo")
          AND ("criCityFrom" IS NULL OR upper(f."City") >= upper("criCityFrom")) AND ("criCityTo" IS NULL OR upper(f."City") <= upper("criCityTo"))
          AND ("criChildAgeFrom" IS NULL OR date_part('year', age(coalesce("criStopDate", now()), c."BirthDate")) >= "criChildAgeFrom")
          AND ("criChildAgeTo" IS NULL OR date_part('year', age(coalesce("criStopDate", now()), c."BirthDate")) <= "criChildAgeTo")
          AND (coalesce("criSingleParent", 2) = 2 OR ("criSingleParent" = 1) = coalesce(f."SingleParent", false))
          AND (coalesce("criActiveFamily", 2) = 2 OR ("criActiveFamily" = 1) = (f."TermDate" IS NULL OR f."TermDate" > now()))
          AND (coalesce("criNeedStatusID", 0) = 0 OR EXISTS (SELECT 1 FROM "tlnkFamilyNeedStatus" n WHERE n."FamilyID" = f."FamilyID" AND n."NeedStatusID" = "criNeedStatusID"))
          AND ("criStopDate" IS NULL OR s."StartDate" <= "criStopDate") AND ("criStartDate" IS NULL OR coalesce(s."StopDate", "criStartDate") >= "criStartDate"))
    SELECT DISTINCT r."LastName", r."FirstName", r."ChildID", r.age, r."ProgramName", r.cst, r."FamilyID", r."PrimaryLastName", r."PrimaryFirstName",
           r."Address1", r."Address2", r."PrimaryHomePhone", r.prov, CASE WHEN r.prov IS NOT NULL THEN r."ProviderName" END, r.pa1, r.pa2, r."Phone",
           r.grp, CASE WHEN "criGroupBy" = 3 THEN r.age END,
           "rptbDistinctCount"(dense_rank() OVER (ORDER BY r."ChildID"), dense_rank() OVER (ORDER BY r."ChildID" DESC)),
           "rptbDistinctCount"(dense_rank() OVER (ORDER BY r."FamilyID"), dense_rank() OVER (ORDER BY r."FamilyID" DESC)),
           "rptbDistinctCount"(dense_rank() OVER (ORDER BY r."ProviderName"), dense_rank() OVER (ORDER BY r."ProviderName" DESC)),
           "rptbDistinctCount"(dense_rank() OVER (PARTITION BY r.prov ORDER BY r."FamilyID"), dense_rank() OVER (PARTITION BY r.prov ORDER BY r."FamilyID" DESC)),
           "rptbDistinctCount"(dense_rank() OVER (PARTITION BY r.grp ORDER BY r."FamilyID"), dense_rank() OVER (PARTITION BY r.grp ORDER BY r."FamilyID" DESC)),
           "rptbDistinctCount"(dense_rank() OVER (PARTITION BY r.grp ORDER BY r."ChildID"), dense_rank() OVER (PARTITION BY r.grp ORDER BY r."ChildID" DESC)),
           "rptbDistinctCount"(dense_rank() OVER (PARTITION BY r.grp ORDER BY r."ProviderName"), dense_rank() OVER (PARTITION BY r.grp ORDER BY r."ProviderName" DESC))
    FROM r
    ORDER BY r.grp, 14, 13, r."PrimaryLastName", r."FamilyID", r."LastName", r."FirstName"
$$;

-- Families referred (ST-101 date) in the dates: the days from referral to contact (the enhanced referral) and
-- from contact to intake (the authorization), what is pending, and the group's totals (GroupBy 1 specialist, 2 division,
-- 0 none). ReportFormat 1 (summary) gives one row a group, 2 one row a family.
CREATE OR REPLACE FUNCTION "srptFamilyContactStatus"("criFamilyID" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0,
    "criSpecialistID" double precision DEFAULT 0, "criReferralDateFrom" timestamp DEFAULT NULL, "criReferralDateTo" timestamp DEFAULT NULL,
    "criGroupBy" double precision DEFAULT 0, "criReportFormat" double precision DEFAULT 2)
RETURNS TABLE ("ReferralDateFrom" timestamp, "ReferralDateTo" timestamp, "TotalReferrals" bigint, "TotalContactedWithin24Hours" bigint,
               "TotalContactedAfter24Hours" bigint, "TotalIntakesWithin5Days" bigint, "TotalIntakesAfter5Days" bigint, "TotalContactPending" bigint,
               "TotalIntakesPending" bigint, "TotalCompletedStage1" bigint, "TotalCompletedStage2" bigint, "TotalDenials" bigint,
               "GroupByName" text, "SortBy" text, "ContactDate" timestamp, "ReferralDate" timestamp, "PrimaryParentName" text,
               "NoDaysContactAfterReferral" integer, "IntakeDate" timestamp, "NoDaysIntakeAfterContact" integer, "ContactPending" boolean,
               "IntakePending" boolean, "GroupBy" text, "FamilyID" integer, "FamilyName" text)
LANGUAGE sql STABLE AS $$
    WITH r AS (
        SELECT f."FamilyID", f."PrimaryFirstName" || ' ' || f."PrimaryLastName" pn, f."PrimaryLastName" || ', ' || f."PrimaryFirstName" fname,
               x."ST101Date" rd, x."EnhancedReferralDate" cd, x."AuthorizationDate" id, x."DenialDate" dd, f."Stage1Stop", f."Stage2Stop",
               CASE "criGroupBy" WHEN 1 THEN sp."FirstName" || ' ' || sp."LastName" WHEN 2 THEN d."Division" ELSE '' END grp
        FROM "tlnkFamilyST101" x
        JOIN "tblFamily" f ON f."FamilyID" = x."FamilyID"
        LEFT JOIN "tlkpDivision" d ON d."DivisionID" = f."DivisionID"
        LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
        WHERE (coalesce("criFamilyID", 0) = 0 OR f."FamilyID" = "criFamilyID")
          AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criSpecialistID", 0) = 0 OR sp."SpecialistID" = "criSpecialistID")
          AND ("criReferralDateFrom" IS NULL OR x."ST101Date" >= "criReferralDateFrom")
          AND ("criReferralDateTo" IS NULL OR x."ST101Date" < "criReferralDateTo" + interval '1 day')),
    t AS (
        SELECT r.*, count(*) OVER g tr, count(*) FILTER (WHERE r.cd <= r.rd + interval '1 day') OVER g c24,
               count(*) FILTER (WHERE r.cd > r.rd + interval '1 day') OVER g c24a, count(*) FILTER (WHERE r.id <= r.cd + interval '5 days') OVER g i5,
               count(*) FILTER (WHERE r.id > r.cd + interval '5 days') OVER g i5a, count(*) FILTER (WHERE r.cd IS NULL) OVER g cp,
               count(*) FILTER (WHERE r.id IS NULL) OVER g ip, count(*) FILTER (WHERE r."Stage1Stop" IS NOT NULL) OVER g s1,
               count(*) FILTER (WHERE r."Stage2Stop" IS NOT NULL) OVER g s2, count(*) FILTER (WHERE r.dd IS NOT NULL) OVER g den,
               row_number() OVER (PARTITION BY r.grp ORDER BY r.fname) n
        FROM r WINDOW g AS (PARTITION BY r.grp))
    SELECT "criReferralDateFrom", "criReferralDateTo", t.tr, t.c24, t.c24a, t.i5, t.i5a, t.cp, t.ip, t.s1, t.s2, t.den, t.grp, t.grp,
           t.cd, t.rd, t.pn, (t.cd::date - t.rd::date), t.id, (t.id::date - t.cd::date), t.cd IS NULL, t.id IS NULL, t.grp, t."FamilyID", t.fname
    FROM t WHERE coalesce("criReportFormat", 2) <> 1 OR t.n = 1
    ORDER BY t.grp, t.fname, t."FamilyID"
$$;

-- The checks (tblCheck) with the payment lines (tblAPLedger, or the archive with DataSource 2) that they pay,
-- and the reconciled, not reconciled and voided totals of each check's bank account (its footer's). CheckType 0 checks, 1 direct deposits, 2 both;
-- Void and Reconciled 1 yes, 0 no, 2 either.
CREATE OR REPLACE FUNCTION "srptCheckRegister"("criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0, "criBankAccountID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criDatePrintedFrom" timestamp DEFAULT NULL, "criDatePrintedTo" timestamp DEFAULT NULL,
    "criCheckNumberFrom" double precision DEFAULT 0, "criCheckNumberTo" double precision DEFAULT 0, "criCheckType" double precision DEFAULT 2,
    "criVoid" double precision DEFAULT 2, "criReconciled" double precision DEFAULT 2, "criPrintDetail" double precision DEFAULT 0,
    "criDataSource" double precision DEFAULT 1)
RETURNS TABLE ("CheckID" integer, "CheckNumber" integer, "CheckDate" timestamp, "CheckPrintedDate" timestamp, "BankAccountID" integer,
               "Description" text, "PayToName" text, "Payee" text, "Void" boolean, "VoidDate" timestamp, "Reconciled" boolean, "CheckType" text,
               "CheckTotal" numeric, "ProgramName" text, "StartDate" timestamp, "StopDate" timestamp, "Units" numeric, "Rate" numeric,
               "Total" numeric, "RateType" text, "CareTime" text, "BatchID" integer, "VoucherID" integer, "FirstName" text, "LastName" text,
               "ReconciledTotal" numeric, "ReconciledNumberOfChecks" bigint, "NonReconciledTotal" numeric, "NonReconciledNumberOfChecks" bigint,
               "VoidedTotal" numeric)
LANGUAGE sql STABLE AS $$
    WITH ap AS (
        SELECT "CheckID", "ProgramID", "ProviderID", "FamilyID", "ChildID", "StartDate", "StopDate", "Units", "Rate", "Total", "RateTypeID",
               "CareTimeID", "BatchID", "VoucherID", "PayFamily" FROM "tblAPLedger" WHERE coalesce("criDataSource", 1) <> 2
        UNION ALL
        SELECT "CheckID", "ProgramID", "ProviderID", "FamilyID", "ChildID", "StartDate", "StopDate", "Units", "Rate", "Total", "RateTypeID",
               "CareTimeID", "BatchID", "VoucherID", "PayFamily" FROM "tarcAPLedger" WHERE "criDataSource" = 2),
    r AS (
        SELECT k."CheckID", k."CheckNumber", k."CheckDate", k."CheckPrintedDate", k."BankAccountID", k."Void", k."VoidDate", k."Reconciled",
               k."DirectDeposit", b."Description" bank, coalesce(CASE WHEN a."PayFamily" = 1 THEN f."PrimaryFirstName" || ' ' || f."PrimaryLastName" END,
               p."PayeeName", p."ProviderName") payto, p."ProviderName" payee, a."StartDate", a."StopDate", a."Units", a."Rate", a."Total",
               a."BatchID", a."VoucherID", pg."ProgramName", rt."RateType", ct."CareTime",
               c."FirstName" cfn, c."LastName" cln, sum(a."Total") OVER (PARTITION BY k."CheckID") ctot
        FROM "tblCheck" k
        JOIN ap a ON a."CheckID" = k."CheckID"
        LEFT JOIN "tlkpBankAccount" b ON b."BankAccountID" = k."BankAccountID"
        LEFT JOIN "tblProvider" p ON p."ProviderID" = a."ProviderID"
        LEFT JOIN "tblFamily" f ON f."FamilyID" = a."FamilyID"
        LEFT JOIN "tblChild" c ON c."ChildID" = a."ChildID"
        LEFT JOIN "tblProgram" pg ON pg."ProgramID" = a."ProgramID"
        LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = a."RateTypeID"
        LEFT JOIN "tlkpCareTime" ct ON ct."CareTimeID" = a."CareTimeID"
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID" OR f."FamilyID" IS NULL)
          AND (coalesce("criProviderID", 0) = 0 OR a."ProviderID" = "criProviderID")
          AND (coalesce("criProgramID", 0) = 0 OR a."ProgramID" = "criProgramID")
          AND (coalesce("criBankAccountID", 0) = 0 OR k."BankAccountID" = "criBankAccountID")
          AND ("criStartDate" IS NULL OR k."CheckDate" >= "criStartDate") AND ("criStopDate" IS NULL OR k."CheckDate" < "criStopDate" + interval '1 day')
          AND ("criDatePrintedFrom" IS NULL OR k."CheckPrintedDate" >= "criDatePrintedFrom")
          AND ("criDatePrintedTo" IS NULL OR k."CheckPrintedDate" < "criDatePrintedTo" + interval '1 day')
          AND (coalesce("criCheckNumberFrom", 0) = 0 OR k."CheckNumber" >= "criCheckNumberFrom")
          AND (coalesce("criCheckNumberTo", 0) = 0 OR k."CheckNumber" <= "criCheckNumberTo")
          AND (coalesce("criCheckType", 2) = 2 OR ("criCheckType" = 1) = coalesce(k."DirectDeposit", false))
          AND (coalesce("criVoid", 2) = 2 OR ("criVoid" = 1) = coalesce(k."Void", false))
          AND (coalesce("criReconciled", 2) = 2 OR ("criReconciled" = 1) = coalesce(k."Reconciled", false))),
    t AS (SELECT DISTINCT "CheckID", "BankAccountID", ctot, "Void", "Reconciled" FROM r)
    SELECT r."CheckID", r."CheckNumber", r."CheckDate", r."CheckPrintedDate", r."BankAccountID", r.bank, r.payto, r.payee, r."Void", r."VoidDate",
           r."Reconciled", CASE WHEN r."DirectDeposit" THEN 'Direct Deposit' ELSE 'Check' END, r.ctot, r."ProgramName", r."StartDate", r."StopDate",
           r."Units", r."Rate", r."Total", r."RateType", r."CareTime", r."BatchID", r."VoucherID", r.cfn, r.cln,
           (SELECT coalesce(sum(ctot), 0) FROM t WHERE t."BankAccountID" IS NOT DISTINCT FROM r."BankAccountID" AND t."Reconciled" AND NOT coalesce(t."Void", false)),
           (SELECT count(*) FROM t WHERE t."BankAccountID" IS NOT DISTINCT FROM r."BankAccountID" AND t."Reconciled" AND NOT coalesce(t."Void", false)),
           (SELECT coalesce(sum(ctot), 0) FROM t WHERE t."BankAccountID" IS NOT DISTINCT FROM r."BankAccountID" AND NOT coalesce(t."Reconciled", false) AND NOT coalesce(t."Void", false)),
           (SELECT count(*) FROM t WHERE t."BankAccountID" IS NOT DISTINCT FROM r."BankAccountID" AND NOT coalesce(t."Reconciled", false) AND NOT coalesce(t."Void", false)),
           (SELECT coalesce(sum(ctot), 0) FROM t WHERE t."BankAccountID" IS NOT DISTINCT FROM r."BankAccountID" AND t."Void")
    FROM r ORDER BY r."BankAccountID", r."CheckNumber", r."CheckID", r."StartDate"
$$;

-- The check register export: one line a check.
CREATE OR REPLACE FUNCTION "srptCheckRegister_Export"("criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0, "criBankAccountID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criDatePrintedFrom" timestamp DEFAULT NULL, "criDatePrintedTo" timestamp DEFAULT NULL,
    "criCheckNumberFrom" double precision DEFAULT 0, "criCheckNumberTo" double precision DEFAULT 0, "criCheckType" double precision DEFAULT 2,
    "criVoid" double precision DEFAULT 2, "criReconciled" double precision DEFAULT 2, "criPrintDetail" double precision DEFAULT 0,
    "criDataSource" double precision DEFAULT 1)
RETURNS TABLE ("CheckNumber" integer, "CheckDate" text, "PayToName" text, "CheckTotal" numeric, "Void" boolean, "Reconciled" boolean, "BankAccount" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT r."CheckNumber", to_char(r."CheckDate", 'MM/DD/YYYY'), r."PayToName", r."CheckTotal", r."Void", r."Reconciled", r."Description"
    FROM "srptCheckRegister"("criDivisionID", "criProviderID", "criProgramID", "criBankAccountID", "criStartDate", "criStopDate", "criDatePrintedFrom",
                             "criDatePrintedTo", "criCheckNumberFrom", "criCheckNumberTo", "criCheckType", "criVoid", "criReconciled", "criPrintDetail",
                             "criDataSource") r
    ORDER BY 1
$$;

-- The children with a schedule effective in the dates and their family's demographics, one line a child and provider.
CREATE OR REPLACE FUNCTION "srptDemographicDataExport"("criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0,
    "criClassroomID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0,
    "criScheduleEffectiveDateFrom" timestamp DEFAULT NULL, "criScheduleEffectiveDateTo" timestamp DEFAULT NULL)
RETURNS TABLE ("RowID" bigint, "ChildID" integer, "LastName" text, "FirstName" text, "BirthDate" text, "Gender" text, "Ethnicity" text,
               "FamilyID" integer, "PrimaryLastName" text, "PrimaryFirstName" text, "Address" text, "City" text, "State" text, "ZipCode" text,
               "SingleParent" boolean, "ProviderName" text, "ClassName" text, "ProgramName" text)
LANGUAGE sql STABLE AS $$
    SELECT row_number() OVER (ORDER BY c."LastName", c."FirstName", c."ChildID"), c."ChildID", c."LastName", c."FirstName",
           to_char(c."BirthDate", 'MM/DD/YYYY'), g."Gender", e."Ethnicity", f."FamilyID", f."PrimaryLastName", f."PrimaryFirstName",
           f."Address1", f."City", f."State", f."ZipCode", f."SingleParent", p."ProviderName", cl."ClassName", pg."ProgramName"
    FROM "tblSchedule" s
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = s."ClassroomID"
    LEFT JOIN "tlkpGender" g ON g."GenderID" = c."GenderID"
    LEFT JOIN "tlkpEthnicity" e ON e."EthnicityID" = c."EthnicityID"
    LEFT JOIN LATERAL "rptbScheduleProgram"(s."ScheduleID") pg ON true
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
      AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID")
      AND "rptbScheduleInProgram"(s."ScheduleID", "criProgramID", "criProgramGroupID")
      AND ("criScheduleEffectiveDateTo" IS NULL OR s."StartDate" <= "criScheduleEffectiveDateTo")
      AND ("criScheduleEffectiveDateFrom" IS NULL OR coalesce(s."StopDate", "criScheduleEffectiveDateFrom") >= "criScheduleEffectiveDateFrom")
$$;

-- CD-9608 (children eleven or twelve years old at some time in the dates, in subsidized care whose schedules
-- overlap the dates; ExceptionalNeeds 1 with a special need, 0 without, 2 all). ReportFormat 2/3: a letter a child to the family (Language 1 Spanish families only, 0 all),
-- Copies times; 4: a mailing label a family; 1 (CD-9608B): the summary counts — section II: A served, B with the CD-9608
-- on file, C transferred, D remaining in subsidized care; section III: those remaining by reason (A–I, the reason's
-- order), part time (under 30 weekly hours) and all; the estimated monthly savings of the transferred — or with
-- Detail 1 one row a child and section line.
CREATE OR REPLACE FUNCTION "srptCD9608"("criDivisionID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0,
    "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL, "criExceptionalNeeds" double precision DEFAULT 2,
    "criReportFormat" double precision DEFAULT 2, "criLanguage" double precision DEFAULT 0, "criCopies" double precision DEFAULT 1,
    "criDetail" double precision DEFAULT 0)
RETURNS TABLE ("AgencyName" text, "Address1" text, "Address2" text, "City" text, "State" text, "ZipCode" text, "Spanish" boolean,
               "FirstName" text, "LastName" text, "PrimaryFirstName" text, "PrimaryLastName" text, "FamilyAddress1" text, "FamilyAddress2" text,
               "FamilyCity" text, "FamilyState" text, "FamilyZipCode" text, "ReportPeriodEndDate" timestamp,
               "IIA" bigint, "IIB" bigint, "IIC" bigint, "IID" bigint,
               "IIIAPart" bigint, "IIIBPart" bigint, "IIICPart" bigint, "IIIDPart" bigint, "IIIEPart" bigint, "IIIFPart" bigint, "IIIGPart" bigint,
               "IIIHPart" bigint, "IIIIPart" bigint, "IIIAAll" bigint, "IIIBAll" bigint, "IIICAll" bigint, "IIIDAll" bigint, "IIIEAll" bigint,
               "IIIFAll" bigint, "IIIGAll" bigint, "IIIHAll" bigint, "IIIIAll" bigint, "TotalEstimatedSavings" numeric,
               "ChildID" integer, "ChildName" text, "EstimatedSavings" numeric, "Section" text, "SectionLetter" text, "SectionHeader" text,
               "SubSection1Header" text, "SubSection2Header" text, "ID" bigint, "SectionCode" text)
LANGUAGE sql STABLE AS $$
    WITH k AS (
        SELECT c.*, f."PrimaryFirstName", f."PrimaryLastName", f."Address1" fa1, f."Address2" fa2, f."City" fc, f."State" fs, f."ZipCode" fz, f."Spanish",
               coalesce((SELECT max(s."WeeklyHoursRegular") FROM "tblSchedule" s WHERE s."ChildID" = c."ChildID"), 0) < 30 part,
               (SELECT chr(64 + count(*)::int) FROM "tlkpCD9608Reason" r WHERE r."CD9608ReasonID" <= c."CD9608ReasonForRemainingInSubsidizedCare"
                HAVING count(*) > 0) letter,
               (SELECT r."CD9608Reason" FROM "tlkpCD9608Reason" r WHERE r."CD9608ReasonID" = c."CD9608ReasonForRemainingInSubsidizedCare") reason
        FROM "tblChild" c JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criSpecialistID", 0) = 0 OR sp."SpecialistID" = "criSpecialistID")
          AND (coalesce("criExceptionalNeeds", 2) = 2 OR ("criExceptionalNeeds" = 1) = EXISTS (SELECT 1 FROM "tlnkChildSpecialNeed" n WHERE n."ChildID" = c."ChildID"))
          AND (coalesce("criLanguage", 0) = 0 OR f."Spanish")
          AND c."BirthDate" + interval '11 years' <= "criStopDate" AND c."BirthDate" + interval '13 years' > "criStartDate"
          AND EXISTS (SELECT 1 FROM "tblSchedule" s WHERE s."ChildID" = c."ChildID" AND s."StartDate" <= "criStopDate" AND coalesce(s."StopDate", "criStartDate") >= "criStartDate")),
    a AS (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1),
    lines AS (
        SELECT 'II' sec, 'A' l, 'Children served' h, k."ChildID", 1 o FROM k
        UNION ALL SELECT 'II', 'B', 'CD-9608 on file', k."ChildID", 2 FROM k WHERE k."CD9608OnFile"
        UNION ALL SELECT 'II', 'C', 'Transferred', k."ChildID", 3 FROM k WHERE k."CD9608Transfer" = 1
        UNION ALL SELECT 'II', 'D', 'Remaining in subsidized care', k."ChildID", 4 FROM k WHERE k.letter IS NOT NULL
        UNION ALL SELECT 'III', k.letter, k.reason, k."ChildID", 5 FROM k WHERE k.letter IS NOT NULL
        UNION ALL SELECT 'IV', 'A', 'Estimated savings', k."ChildID", 6 FROM k WHERE k."CD9608Transfer" = 1),
    n AS (SELECT count(*) FILTER (WHERE x.sec = 'III' AND x.l = y.l AND k.part) p, count(*) FILTER (WHERE x.sec = 'III' AND x.l = y.l) al, y.l
          FROM (SELECT chr(64 + g) l FROM generate_series(1, 9) g) y LEFT JOIN lines x ON x.l = y.l LEFT JOIN k ON k."ChildID" = x."ChildID" GROUP BY y.l),
    summary AS (
        SELECT (SELECT count(*) FROM lines WHERE sec = 'II' AND l = 'A') iia, (SELECT count(*) FROM lines WHERE sec = 'II' AND l = 'B') iib,
               (SELECT count(*) FROM lines WHERE sec = 'II' AND l = 'C') iic, (SELECT count(*) FROM lines WHERE sec = 'II' AND l = 'D') iid,
               (SELECT coalesce(sum(k."CD9608EstimatedMonthlySavings"), 0) FROM k WHERE k."CD9608Transfer" = 1) sav)
    SELECT a."AgencyName", a."Address1", a."Address2", a."City", a."State", a."ZipCode", k."Spanish", k."FirstName", k."LastName",
           k."PrimaryFirstName", k."PrimaryLastName", k.fa1, k.fa2, k.fc, k.fs, k.fz, "criStopDate",
           NULL::bigint, NULL::bigint, NULL::bigint, NULL::bigint, NULL::bigint, NULL::bigint, NULL::bigint, NULL::bigint, NULL::bigint, NULL::bigint,
           NULL::bigint, NULL::bigint, NULL::bigint, NULL::bigint, NULL::bigint, NULL::bigint, NULL::bigint, NULL::bigint, NULL::bigint, NULL::bigint,
           NULL::bigint, NULL::bigint, NULL::numeric, k."ChildID", k."FirstName" || ' ' || k."LastName", NULL::numeric, NULL, NULL, NULL, NULL, NULL,
           NULL::bigint, NULL
    FROM k CROSS JOIN a CROSS JOIN generate_series(1, greatest(coalesce("criCopies", 1), 1)::int) copy
    WHERE "criReportFormat" IN (2, 3)
       OR ("criReportFormat" = 4 AND k."ChildID" = (SELECT min(x."ChildID") FROM k x WHERE x."FamilyID" = k."FamilyID") AND copy = 1)
    UNION ALL
    SELECT a."AgencyName", a."Address1", a."Address2", a."City", a."State", a."ZipCode", NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL,
           "criStopDate", s.iia, s.iib, s.iic, s.iid,
           (SELECT p FROM n WHERE n.l = 'A'), (SELECT p FROM n WHERE n.l = 'B'), (SELECT p FROM n WHERE n.l = 'C'), (SELECT p FROM n WHERE n.l = 'D'),
           (SELECT p FROM n WHERE n.l = 'E'), (SELECT p FROM n WHERE n.l = 'F'), (SELECT p FROM n WHERE n.l = 'G'), (SELECT p FROM n WHERE n.l = 'H'),
           (SELECT p FROM n WHERE n.l = 'I'), (SELECT al FROM n WHERE n.l = 'A'), (SELECT al FROM n WHERE n.l = 'B'), (SELECT al FROM n WHERE n.l = 'C'),
           (SELECT al FROM n WHERE n.l = 'D'), (SELECT al FROM n WHERE n.l = 'E'), (SELECT al FROM n WHERE n.l = 'F'), (SELECT al FROM n WHERE n.l = 'G'),
           (SELECT al FROM n WHERE n.l = 'H'), (SELECT al FROM n WHERE n.l = 'I'), s.sav,
           x."ChildID", k."FirstName" || ' ' || k."LastName", CASE WHEN x.sec = 'IV' THEN k."CD9608EstimatedMonthlySavings" END, x.sec, x.l,
           'Section ' || x.sec, x.h, CASE WHEN x.sec = 'III' THEN CASE WHEN k.part THEN 'Part time' ELSE 'Full time' END END,
           row_number() OVER (ORDER BY x.o, x.l, k."LastName"), x.sec || x.l || CASE WHEN x.sec = 'III' AND k.part THEN 'Part' WHEN x.sec = 'III' THEN 'All' ELSE '' END
    FROM summary s CROSS JOIN a
    LEFT JOIN lines x ON "criDetail" = 1
    LEFT JOIN k ON k."ChildID" = x."ChildID"
    WHERE "criReportFormat" = 1
    ORDER BY 8, 9
$$;

-- The template report's one row: the report asked for and the agency's heading.
CREATE OR REPLACE FUNCTION "srptTemplate"("criReportID" double precision DEFAULT 0, "criReportName" text DEFAULT NULL)
RETURNS TABLE ("ReportID" integer, "ReportName" text, "AgencyName" text, "Address" text, "Phone" text)
LANGUAGE sql STABLE AS $$
    SELECT "criReportID"::int, "criReportName", a."AgencyName", concat_ws(', ', a."Address1", a."City", a."State" || ' ' || a."ZipCode"), a."Phone"
    FROM "tblAgency" a ORDER BY a."AgencyID" LIMIT 1
$$;

-- The contracting data form of each child of the list (comma-separated IDs) with its family, its school-age
-- data, the provider (criProviderID, else the child's latest schedule's) and the user; Blank 1 keeps only the headings.
CREATE OR REPLACE FUNCTION "srptContractingData_CARENET"("criChildIDList" text DEFAULT NULL, "criProviderID" double precision DEFAULT 0,
    "criCalledFrom" double precision DEFAULT 1, "criBlank" double precision DEFAULT 0, "criUserID" double precision DEFAULT 0)
RETURNS TABLE ("ChildID" integer, "FirstName" text, "LastName" text, "Gender" text, "BirthDate" timestamp, "ChildAge" integer, "SchoolName" text,
               "SchoolTrack" text, "ProgramID" integer, "HasFamilyFee" boolean, "FamilyID" integer, "PrimaryFirstName" text, "PrimaryLastName" text,
               "FamilyAddress1" text, "FamilyAddress2" text, "FamilyCity" text, "FamilyState" text, "FamilyZipCode" text, "PrimaryHomePhone" text,
               "AgencyName" text, "PhoneNumber" text, "ProviderID" integer, "ProviderName" text, "ProviderAPID" text, "ProviderAddress1" text,
               "ProviderAddress2" text, "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text, "Phone" text, "Contact" text,
               "LFCH" boolean, "LECCC" boolean, "LCCC" boolean, "LENonRelative" boolean, "LEELIGRelative" boolean, "UserName" text)
LANGUAGE sql STABLE AS $$
    SELECT c."ChildID", c."FirstName", c."LastName", g."Gender", c."BirthDate", date_part('year', age(now(), c."BirthDate"))::int, NULL::text, NULL::text,
           (SELECT s."ProgramID" FROM "tblSchedule" x, "rptbScheduleProgram"(x."ScheduleID") s WHERE x."ChildID" = c."ChildID" ORDER BY x."StartDate" DESC LIMIT 1),
           NOT coalesce(f."WaiveFee", false), f."FamilyID", f."PrimaryFirstName", f."PrimaryLastName", f."Address1", f."Address2", f."City", f."State",
           f."ZipCode", f."PrimaryHomePhone", a."AgencyName", a."Phone", p."ProviderID", p."ProviderName", p."ProviderAPID", p."Address1", p."Address2",
           p."City", p."State", p."ZipCode", p."Phone", p."Contact", ty."ProviderTypeCode" = 'FCCH', ty."ProviderTypeCode" = 'LECCC',
           ty."ProviderTypeCode" = 'LCCC', ty."ProviderTypeCode" = 'LENR', p."Relative", u."FirstName" || ' ' || u."LastName"
    FROM "tblChild" c
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    LEFT JOIN "tlkpGender" g ON g."GenderID" = c."GenderID"
    LEFT JOIN LATERAL (SELECT * FROM "tblProvider" p WHERE p."ProviderID" = coalesce(nullif("criProviderID", 0),
                       (SELECT s."ProviderID" FROM "tblSchedule" s WHERE s."ChildID" = c."ChildID" ORDER BY s."StartDate" DESC LIMIT 1))) p ON true
    LEFT JOIN "tlkpProviderType" ty ON ty."ProviderTypeID" = p."ProviderTypeID"
    LEFT JOIN "tlkpUser" u ON u."UserID" = "criUserID"
    CROSS JOIN (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a
    WHERE coalesce("criBlank", 0) = 0
      AND c."ChildID" = ANY (string_to_array(replace(coalesce("criChildIDList", ''), ' ', ''), ',')::int[])
    UNION ALL
    SELECT NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, a."AgencyName", a."Phone",
           NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL
    FROM (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a WHERE "criBlank" = 1
$$;

-- A family's income and fee record in force on a date.
CREATE OR REPLACE FUNCTION "rptbIncomeFee"(fam integer, d timestamp)
RETURNS SETOF "tblFamilyIncomeFeeHistory"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "tblFamilyIncomeFeeHistory" h WHERE h."FamilyID" = fam AND h."EffectiveDate" <= coalesce(d, now())
    ORDER BY h."EffectiveDate" DESC LIMIT 1
$$;

-- CDD-801B for a family and month: the family's record (income and size in force, the fee billed in the month,
-- its income by kind, its programs) under the agency's heading.
CREATE OR REPLACE FUNCTION "srptCDD801B"("criFamilyID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criUseHeader" boolean DEFAULT false)
RETURNS TABLE ("CaseNumber" text, "PrimarySSN" text, "PrimaryLastName" text, "TANF" boolean, "Percentile" numeric, "ReasonReceiving" text,
               "ProgramString" text, "FIPSCode" text, "SingleParent" boolean, "MonthlyChildCareFamilyFee" numeric, "Income" numeric,
               "Employment" numeric, "CalWORKs" numeric, "Housing" numeric, "FoodStamp" numeric, "OtherFederal" numeric, "CPS" boolean,
               "FamilySize" smallint, "OtherIncome" numeric, "Contact" text, "Phone" text, "FaxNumber" text, "AgencyName" text,
               "AgencyAddress" text, "EMail" text, "City" text, "Zip" text, "ZipCode" text, "FirstServedDate" timestamp)
LANGUAGE sql STABLE AS $$
    WITH inc AS (
        SELECT i."IncomeAmount" amt, upper(coalesce(s."IncomeSource", '')) src FROM "rptbIncomeFee"("criFamilyID"::int, "criStopDate") h
        JOIN "tlnkFamilyIncome" i ON i."IncomeFeeID" = h."IncomeFeeID" LEFT JOIN "tlkpIncomeSource" s ON s."IncomeSourceID" = i."IncomeSourceID")
    SELECT f."CaseNumber", f."PrimarySSN", f."PrimaryLastName", coalesce(f."OnAid", false), h."Percentile",
           CASE WHEN f."OnAid" THEN 'CalWORKs' ELSE 'Income eligible' END,
           (SELECT string_agg(DISTINCT coalesce(p."ProgramCode", p."ProgramName"), ',') FROM "tblSchedule" s JOIN "tblChild" c ON c."ChildID" = s."ChildID",
                   "rptbScheduleProgram"(s."ScheduleID") p WHERE c."FamilyID" = f."FamilyID" AND s."StartDate" <= "criStopDate" AND coalesce(s."StopDate", "criStartDate") >= "criStartDate"),
           a."FIPSCode", f."SingleParent",
           (SELECT coalesce(sum(l."Total"), 0) FROM "tblARLedger" l WHERE l."FamilyID" = f."FamilyID" AND coalesce(l."Total", 0) > 0 AND NOT coalesce(l."Void", false)
                   AND l."StartDate" <= "criStopDate" AND coalesce(l."StopDate", l."StartDate") >= "criStartDate"),
           h."IncomeTotal",
           (SELECT sum(amt) FROM inc WHERE src LIKE '%EMPLOY%' OR src LIKE '%WAGE%'), (SELECT sum(amt) FROM inc WHERE src LIKE '%CALWORKS%' OR src LIKE '%TANF%'),
           (SELECT sum(amt) FROM inc WHERE src LIKE '%HOUSING%'), (SELECT sum(amt) FROM inc WHERE src LIKE '%FOOD%'),
           (SELECT sum(amt) FROM inc WHERE src LIKE '%FEDERAL%'), false, coalesce(h."Report801Aand801BSize", h."Size"),
           (SELECT sum(amt) FROM inc WHERE NOT (src LIKE '%EMPLOY%' OR src LIKE '%WAGE%' OR src LIKE '%CALWORKS%' OR src LIKE '%TANF%' OR src LIKE '%HOUSING%'
                                               OR src LIKE '%FOOD%' OR src LIKE '%FEDERAL%')),
           a."Contact", a."Phone", a."FaxNumber", a."AgencyName", concat_ws(' ', a."Address1", a."Address2"), a."EmailAddress", a."City", a."ZipCode",
           f."ZipCode", f."FirstServedDate"
    FROM "tblFamily" f
    LEFT JOIN LATERAL "rptbIncomeFee"(f."FamilyID", "criStopDate") h ON true
    CROSS JOIN (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a
    WHERE f."FamilyID" = "criFamilyID"
$$;

-- The family's children served in the month.
CREATE OR REPLACE FUNCTION "srptCDD801B_Child"("criFamilyID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("LastName" text, "FirstName" text, "Ethnicity" text, "Indian" boolean, "Asian" boolean, "Black" boolean, "Hawaiian" boolean,
               "Caucasian" boolean, "Gender" text, "BirthDate" timestamp, "HasIEP" boolean)
LANGUAGE sql STABLE AS $$
    SELECT c."LastName", c."FirstName", e."Ethnicity", e."Ethnicity" ILIKE '%indian%', e."Ethnicity" ILIKE '%asian%', e."Ethnicity" ILIKE '%black%',
           e."Ethnicity" ILIKE '%hawaii%', e."Ethnicity" ILIKE '%white%' OR e."Ethnicity" ILIKE '%caucasian%', g."GenderCode", c."BirthDate",
           EXISTS (SELECT 1 FROM "tlnkChildSpecialNeed" n WHERE n."ChildID" = c."ChildID")
    FROM "tblChild" c
    LEFT JOIN "tlkpEthnicity" e ON e."EthnicityID" = c."EthnicityID"
    LEFT JOIN "tlkpGender" g ON g."GenderID" = c."GenderID"
    WHERE c."FamilyID" = "criFamilyID"
      AND EXISTS (SELECT 1 FROM "tblSchedule" s WHERE s."ChildID" = c."ChildID" AND s."StartDate" <= "criStopDate" AND coalesce(s."StopDate", "criStartDate") >= "criStartDate")
    ORDER BY c."BirthDate"
$$;

-- The family's children's schedules in the month: program, provider, the hours of care (weekly hours × weeks of the
-- month in the schedule) and what the provider was paid for the month.
CREATE OR REPLACE FUNCTION "srptCDD801B_ChildSchedule"("criFamilyID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("LastName" text, "FirstName" text, "ProgramCode" text, "TypeOfCareCode" text, "AccreditationStatus" text, "TotalMonthlyHours" numeric,
               "ZipCode" text, "Total" numeric, "QRISParticipation" text, "ProviderAddress" text, "ProviderCityState" text)
LANGUAGE sql STABLE AS $$
    SELECT c."LastName", c."FirstName", p."ProgramCode", ty."ProviderTypeCode", pr."AccreditationStatusID"::text,
           round(coalesce(s."WeeklyHoursRegular", 0) * ((least(coalesce(s."StopDate", "criStopDate"), "criStopDate")::date - greatest(s."StartDate", "criStartDate")::date + 1) / 7.0), 2),
           pr."ZipCode",
           (SELECT coalesce(sum(l."Total"), 0) FROM "tblAPLedger" l WHERE l."ScheduleID" = s."ScheduleID" AND NOT coalesce(l."Void", false)
                   AND l."StartDate" <= "criStopDate" AND coalesce(l."StopDate", l."StartDate") >= "criStartDate"),
           q."Description", concat_ws(' ', pr."Address1", pr."Address2"), pr."City" || ', ' || pr."State"
    FROM "tblSchedule" s
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblProvider" pr ON pr."ProviderID" = s."ProviderID"
    LEFT JOIN "tlkpProviderType" ty ON ty."ProviderTypeID" = pr."ProviderTypeID"
    LEFT JOIN "tlkpQRISParticipation" q ON q."ID" = pr."QRISParticipationID"
    LEFT JOIN LATERAL "rptbScheduleProgram"(s."ScheduleID") p ON true
    WHERE c."FamilyID" = "criFamilyID" AND s."StartDate" <= "criStopDate" AND coalesce(s."StopDate", "criStartDate") >= "criStartDate"
    ORDER BY c."BirthDate", s."StartDate"
$$;

-- The enrollment and attendance register of a month: a row a child and classroom with the mark of each scheduled
-- weekday in the calendar grid (week 1–6, Monday–Friday, the form's key: 1 present, A excused absence, U unexcused), the day of the
-- month of each grid cell (Day1–Day42, Sunday first), and the days of enrollment, attendance, absence and best interest
-- (excused absences) of the month and of the fiscal year before it.
CREATE OR REPLACE FUNCTION "srptEnrollmentAttendanceRegister"("criDivisionID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criProviderID" double precision DEFAULT 0, "criClassroomID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 0)
RETURNS TABLE ("ChildID" integer, "LastName" text, "FirstName" text, "ProviderID" integer, "ProviderName" text, "ClassName" text,
               "ClassroomTeacherName" text, "ProgramID" integer, "ProgramName" text, "MonthYear" text, "AgencyName" text, "Division" text,
               "DaysOfEnrollment" bigint, "DaysOfAttendance" bigint, "DaysOfAbsence" bigint, "DaysOfBestInterest" bigint,
               "PreviousBestInterestDays" bigint, "TotalDaysOfBestInterest" bigint, "Monday1" text, "Tuesday1" text, "Wednesday1" text, "Thursday1" text, "Friday1" text, "Monday2" text, "Tuesday2" text, "Wednesday2" text, "Thursday2" text, "Friday2" text, "Monday3" text, "Tuesday3" text, "Wednesday3" text, "Thursday3" text, "Friday3" text, "Monday4" text, "Tuesday4" text, "Wednesday4" text, "Thursday4" text, "Friday4" text, "Monday5" text, "Tuesday5" text, "Wednesday5" text, "Thursday5" text, "Friday5" text, "Monday6" text, "Tuesday6" text, "Wednesday6" text, "Thursday6" text, "Friday6" text, "Day1" integer, "Day2" integer, "Day3" integer, "Day4" integer, "Day5" integer, "Day6" integer, "Day7" integer, "Day8" integer, "Day9" integer, "Day10" integer, "Day11" integer, "Day12" integer, "Day13" integer, "Day14" integer, "Day15" integer, "Day16" integer, "Day17" integer, "Day18" integer, "Day19" integer, "Day20" integer, "Day21" integer, "Day22" integer, "Day23" integer, "Day24" integer, "Day25" integer, "Day26" integer, "Day27" integer, "Day28" integer, "Day29" integer, "Day30" integer, "Day31" integer, "Day32" integer, "Day33" integer, "Day34" integer, "Day35" integer, "Day36" integer, "Day37" integer, "Day38" integer, "Day39" integer, "Day40" integer, "Day41" integer, "Day42" integer,
               "Cri_StartDate" timestamp, "Cri_StopDate" timestamp, "Cri_DivisionName" text, "Cri_ProgramGroup" text, "Cri_Program" text,
               "Cri_Provider" text, "Cri_Classroom" text, "Cri_DataSource" text)
LANGUAGE sql STABLE AS $$
    WITH m AS (SELECT g, extract(dow FROM date_trunc('month', "criStartDate")) + extract(day FROM g) k
               FROM generate_series(date_trunc('month', "criStartDate"), date_trunc('month', "criStartDate") + interval '1 month' - interval '1 day', interval '1 day') g),
    x AS (SELECT a.*, ((extract(day FROM a.d)::int + extract(dow FROM date_trunc('month', a.d))::int - 1) / 7) + 1 w, extract(dow FROM a.d)::int dow,
                 CASE WHEN a."Attended" THEN '1' WHEN a."Excused" THEN 'A' ELSE 'U' END mark
          FROM "rptaAttendanceDays"("criStartDate", "criStopDate", "criDivisionID", 0, "criProviderID", "criClassroomID", "criProgramGroupID",
                                    "criProgramID", "criDataSource"::integer) a
          WHERE "rptbScheduleInProgram"(a."ScheduleID", "criProgramID", "criProgramGroupID")),
    prior AS (SELECT a."ChildID", a."ClassroomID", count(*) FILTER (WHERE NOT a."Attended" AND a."Excused") n
              FROM "rptaAttendanceDays"(make_date(extract(year FROM "criStartDate" - interval '6 months')::int, 7, 1)::timestamp, "criStartDate" - interval '1 day',
                                        "criDivisionID", 0, "criProviderID", "criClassroomID", "criProgramGroupID", "criProgramID", "criDataSource"::integer) a
              GROUP BY 1, 2)
    SELECT c."ChildID", c."LastName", c."FirstName", p."ProviderID", p."ProviderName", cl."ClassName", cl."Description", pg."ProgramID", pg."ProgramName",
           to_char("criStartDate", 'FMMonth YYYY'), (SELECT "AgencyName" FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1), dv."Division",
           count(*), count(*) FILTER (WHERE x."Attended"), count(*) FILTER (WHERE NOT x."Attended"), count(*) FILTER (WHERE NOT x."Attended" AND x."Excused"),
           coalesce(max(pr.n), 0), coalesce(max(pr.n), 0) + count(*) FILTER (WHERE NOT x."Attended" AND x."Excused"),
           max(CASE WHEN x.w = 1 AND x.dow = 1 THEN x.mark END) "Monday1", max(CASE WHEN x.w = 1 AND x.dow = 2 THEN x.mark END) "Tuesday1", max(CASE WHEN x.w = 1 AND x.dow = 3 THEN x.mark END) "Wednesday1", max(CASE WHEN x.w = 1 AND x.dow = 4 THEN x.mark END) "Thursday1", max(CASE WHEN x.w = 1 AND x.dow = 5 THEN x.mark END) "Friday1", max(CASE WHEN x.w = 2 AND x.dow = 1 THEN x.mark END) "Monday2", max(CASE WHEN x.w = 2 AND x.dow = 2 THEN x.mark END) "Tuesday2", max(CASE WHEN x.w = 2 AND x.dow = 3 THEN x.mark END) "Wednesday2", max(CASE WHEN x.w = 2 AND x.dow = 4 THEN x.mark END) "Thursday2", max(CASE WHEN x.w = 2 AND x.dow = 5 THEN x.mark END) "Friday2", max(CASE WHEN x.w = 3 AND x.dow = 1 THEN x.mark END) "Monday3", max(CASE WHEN x.w = 3 AND x.dow = 2 THEN x.mark END) "Tuesday3", max(CASE WHEN x.w = 3 AND x.dow = 3 THEN x.mark END) "Wednesday3", max(CASE WHEN x.w = 3 AND x.dow = 4 THEN x.mark END) "Thursday3", max(CASE WHEN x.w = 3 AND x.dow = 5 THEN x.mark END) "Friday3", max(CASE WHEN x.w = 4 AND x.dow = 1 THEN x.mark END) "Monday4", max(CASE WHEN x.w = 4 AND x.dow = 2 THEN x.mark END) "Tuesday4", max(CASE WHEN x.w = 4 AND x.dow = 3 THEN x.mark END) "Wednesday4", max(CASE WHEN x.w = 4 AND x.dow = 4 THEN x.mark END) "Thursday4", max(CASE WHEN x.w = 4 AND x.dow = 5 THEN x.mark END) "Friday4", max(CASE WHEN x.w = 5 AND x.dow = 1 THEN x.mark END) "Monday5", max(CASE WHEN x.w = 5 AND x.dow = 2 THEN x.mark END) "Tuesday5", max(CASE WHEN x.w = 5 AND x.dow = 3 THEN x.mark END) "Wednesday5", max(CASE WHEN x.w = 5 AND x.dow = 4 THEN x.mark END) "Thursday5", max(CASE WHEN x.w = 5 AND x.dow = 5 THEN x.mark END) "Friday5", max(CASE WHEN x.w = 6 AND x.dow = 1 THEN x.mark END) "Monday6", max(CASE WHEN x.w = 6 AND x.dow = 2 THEN x.mark END) "Tuesday6", max(CASE WHEN x.w = 6 AND x.dow = 3 THEN x.mark END) "Wednesday6", max(CASE WHEN x.w = 6 AND x.dow = 4 THEN x.mark END) "Thursday6", max(CASE WHEN x.w = 6 AND x.dow = 5 THEN x.mark END) "Friday6",
           (SELECT extract(day FROM g)::int FROM m WHERE m.k = 1) "Day1", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 2) "Day2", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 3) "Day3", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 4) "Day4", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 5) "Day5", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 6) "Day6", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 7) "Day7", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 8) "Day8", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 9) "Day9", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 10) "Day10", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 11) "Day11", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 12) "Day12", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 13) "Day13", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 14) "Day14", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 15) "Day15", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 16) "Day16", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 17) "Day17", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 18) "Day18", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 19) "Day19", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 20) "Day20", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 21) "Day21", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 22) "Day22", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 23) "Day23", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 24) "Day24", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 25) "Day25", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 26) "Day26", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 27) "Day27", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 28) "Day28", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 29) "Day29", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 30) "Day30", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 31) "Day31", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 32) "Day32", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 33) "Day33", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 34) "Day34", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 35) "Day35", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 36) "Day36", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 37) "Day37", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 38) "Day38", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 39) "Day39", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 40) "Day40", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 41) "Day41", (SELECT extract(day FROM g)::int FROM m WHERE m.k = 42) "Day42",
           "criStartDate", "criStopDate", (SELECT "Division" FROM "tlkpDivision" WHERE "DivisionID" = "criDivisionID"),
           (SELECT "ProgramGroup" FROM "tlkpProgramGroup" WHERE "ProgramGroupID" = "criProgramGroupID"),
           (SELECT "ProgramName" FROM "tblProgram" WHERE "ProgramID" = "criProgramID"), (SELECT "ProviderName" FROM "tblProvider" WHERE "ProviderID" = "criProviderID"),
           (SELECT "ClassName" FROM "tblClassroom" WHERE "ClassroomID" = "criClassroomID"), CASE WHEN "criDataSource" = 2 THEN 'Archive' ELSE 'Current' END
    FROM x
    JOIN "tblChild" c ON c."ChildID" = x."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    LEFT JOIN "tlkpDivision" dv ON dv."DivisionID" = f."DivisionID"
    JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
    LEFT JOIN "tblClassroom" cl ON cl."ClassroomID" = x."ClassroomID"
    LEFT JOIN "tblProgram" pg ON pg."ProgramID" = x."ProgramID"
    LEFT JOIN prior pr ON pr."ChildID" = x."ChildID" AND pr."ClassroomID" IS NOT DISTINCT FROM x."ClassroomID"
    GROUP BY c."ChildID", p."ProviderID", cl."ClassroomID", pg."ProgramID", dv."Division"
    ORDER BY p."ProviderName", cl."ClassName", pg."ProgramName", c."LastName", c."FirstName"
$$;

-- The register's totals sub-report: the same rows, each counting one referral, under their division.
CREATE OR REPLACE FUNCTION "srptEnrollmentAttendanceRegister_SubReport"("criDivisionID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL, "criProgramGroupID" double precision DEFAULT 0, "criProgramID" double precision DEFAULT 0,
    "criProviderID" double precision DEFAULT 0, "criClassroomID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 0)
RETURNS TABLE ("Division" text, "ProviderName" text, "LastName" text, "FirstName" text, "ReferralCount" integer, "DaysOfEnrollment" bigint,
               "DaysOfAttendance" bigint, "DaysOfAbsence" bigint, "DaysOfBestInterest" bigint, "PreviousBestInterestDays" bigint,
               "TotalDaysOfBestInterest" bigint, "Monday1" text, "Tuesday1" text, "Wednesday1" text, "Thursday1" text, "Friday1" text, "Monday2" text, "Tuesday2" text, "Wednesday2" text, "Thursday2" text, "Friday2" text, "Monday3" text, "Tuesday3" text, "Wednesday3" text, "Thursday3" text, "Friday3" text, "Monday4" text, "Tuesday4" text, "Wednesday4" text, "Thursday4" text, "Friday4" text, "Monday5" text, "Tuesday5" text, "Wednesday5" text, "Thursday5" text, "Friday5" text, "Monday6" text, "Tuesday6" text, "Wednesday6" text, "Thursday6" text, "Friday6" text)
LANGUAGE sql STABLE AS $$
    SELECT r."Division", r."ProviderName", r."LastName", r."FirstName", 1, r."DaysOfEnrollment", r."DaysOfAttendance", r."DaysOfAbsence",
           r."DaysOfBestInterest", r."PreviousBestInterestDays", r."TotalDaysOfBestInterest", r."Monday1", r."Tuesday1", r."Wednesday1", r."Thursday1", r."Friday1", r."Monday2", r."Tuesday2", r."Wednesday2", r."Thursday2", r."Friday2", r."Monday3", r."Tuesday3", r."Wednesday3", r."Thursday3", r."Friday3", r."Monday4", r."Tuesday4", r."Wednesday4", r."Thursday4", r."Friday4", r."Monday5", r."Tuesday5", r."Wednesday5", r."Thursday5", r."Friday5", r."Monday6", r."Tuesday6", r."Wednesday6", r."Thursday6", r."Friday6"
    FROM "srptEnrollmentAttendanceRegister"("criDivisionID", "criStartDate", "criStopDate", "criProgramGroupID", "criProgramID", "criProviderID",
                                            "criClassroomID", "criDataSource") r
    ORDER BY r."Division", r."ProviderName", r."LastName"
$$;

-- CDD-801A, the month's child care population: one line a child served in the month by the program group's
-- programs (attendance or archive with DataSource 2 need not exist: a schedule in the month serves), with the
-- family's size, income, its rank against the state median (percentile), and the care. ExcludePrivate leaves out
-- families not certified.
CREATE OR REPLACE FUNCTION "srptCDD801A_Export"("criDivisionID" double precision DEFAULT 0, "criProgramGroupID" double precision DEFAULT 0,
    "criDataSource" double precision DEFAULT 1, "criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criExcludePrivate" boolean DEFAULT false, "criIncludeChild" boolean DEFAULT true)
RETURNS TABLE ("FamilyID" integer, "CaseNumber" text, "ChildID" integer, "LastName" text, "FirstName" text, "BirthDate" text, "Gender" text,
               "Ethnicity" text, "FamilySize" smallint, "MonthlyIncome" numeric, "Percentile" numeric, "ProgramCode" text, "TypeOfCareCode" text,
               "ZipCode" text, "MonthlyHours" numeric)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT ON (c."ChildID") f."FamilyID", f."CaseNumber", c."ChildID", c."LastName", c."FirstName", to_char(c."BirthDate", 'MMDDYYYY'), g."GenderCode",
           e."EthnicityCode", coalesce(h."Report801Aand801BSize", h."Size"), h."IncomeTotal", h."Percentile", p."ProgramCode", ty."ProviderTypeCode",
           f."ZipCode",
           round(coalesce(s."WeeklyHoursRegular", 0) * ((least(coalesce(s."StopDate", "criStopDate"), "criStopDate")::date - greatest(s."StartDate", "criStartDate")::date + 1) / 7.0), 2)
    FROM "tblSchedule" s
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" pr ON pr."ProviderID" = s."ProviderID"
    LEFT JOIN "tlkpProviderType" ty ON ty."ProviderTypeID" = pr."ProviderTypeID"
    LEFT JOIN "tlkpGender" g ON g."GenderID" = c."GenderID"
    LEFT JOIN "tlkpEthnicity" e ON e."EthnicityID" = c."EthnicityID"
    LEFT JOIN LATERAL "rptbScheduleProgram"(s."ScheduleID") p ON true
    LEFT JOIN LATERAL "rptbIncomeFee"(f."FamilyID", "criStopDate") h ON true
    WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND "rptbScheduleInProgram"(s."ScheduleID", 0, "criProgramGroupID")
      AND (NOT coalesce("criExcludePrivate", false) OR f."Certified")
      AND coalesce("criIncludeChild", true)
      AND s."StartDate" <= "criStopDate" AND coalesce(s."StopDate", "criStartDate") >= "criStartDate"
    ORDER BY c."ChildID", s."StartDate" DESC
$$;

-- A child's food program category on a date from the family's income record in force and the eligibility scale:
-- F free, R reduced, B base (paid).
CREATE OR REPLACE FUNCTION "rptbFoodCategory"(fam integer, d timestamp) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT coalesce((SELECT CASE WHEN h."WaiveFoodProgramEligibility" THEN 'F' ELSE upper(left(st."FoodProgramEligibilityStatus", 1)) END
                     FROM "rptbIncomeFee"(fam, d) h
                     LEFT JOIN LATERAL (SELECT e.* FROM "tlkpFoodProgramEligibility" e WHERE e."EffectiveDate" <= d AND e."FamilySize" = coalesce(h."FoodProgramSize", h."Size")
                                        AND coalesce(h."FoodProgramIncomeTotal", h."IncomeTotal") BETWEEN e."IncomeStart" AND e."IncomeStop"
                                        ORDER BY e."EffectiveDate" DESC LIMIT 1) e ON true
                     LEFT JOIN "tlkpFoodProgramEligibilityStatus" st ON st."FoodProgramEligibilityStatusID" = e."FoodProgramEligibilityStatusID"
                     WHERE upper(left(st."FoodProgramEligibilityStatus", 1)) IN ('F', 'R') OR h."WaiveFoodProgramEligibility"), 'B')
$$;

-- The CACFP claim of a month from the attendance (archive with DataSource 2) of children not excluded from the
-- food program, with the holidays and the providers' non-operational days left out when asked: children enrolled and
-- meals served (breakfast, lunch, supper, supplements) by category, days meals were served, average daily participation, sites.
-- With criDetailReport 1, the lines behind them (the claim's items): section 6 each site (provider), 7 each child enrolled by
-- category (subsection 1 free, 2 reduced, 3 base), 8 each day meals were served, 10 each meal by meal and category
-- (subsections 1–12), with their counts (0 where there are none).
CREATE OR REPLACE FUNCTION "srptChildAndAdultCareFoodProgram"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0, "criSpecialistID" double precision DEFAULT 0,
    "criProgramID" double precision DEFAULT 0, "criDataSource" double precision DEFAULT 1, "criExcludeHolidays" boolean DEFAULT false,
    "criExcludeNonOperationalDays" boolean DEFAULT false, "criDetailReport" double precision DEFAULT 0)
RETURNS TABLE ("EligibileFreeMeals" bigint, "EligibileReducedMeals" bigint, "EligibileBaseMeals" bigint, "BreakFastFree" bigint, "BreakFastReduced" bigint, "BreakFastBase" bigint, "LunchFree" bigint, "LunchReduced" bigint, "LunchBase" bigint, "SupperFree" bigint, "SupperReduced" bigint, "SupperBase" bigint, "SupplementsFree" bigint, "SupplementsReduced" bigint, "SupplementsBase" bigint,
               "NumberOfDaysServiced" bigint, "AverageDailyParticipation" numeric, "NumberOfApprovedSites" bigint,
               "Section" text, "SectionID" integer, "SectionCounter" bigint, "SubSectionID" integer, "SubSection" text, "SubSectionCounter" bigint,
               "CalendarDate" timestamp, "S" integer, "ChildID" integer, "ChildName" text, "ProviderID" integer, "ProviderName" text,
               "FamilyID" integer, "FamilyName" text, "Section6Count" bigint, "Section7Count" bigint, "Section8Count" bigint, "Section10Count" bigint,
               "Section7SubSection1Count" bigint, "Section7SubSection2Count" bigint, "Section7SubSection3Count" bigint, "Section10SubSection1Count" bigint, "Section10SubSection2Count" bigint, "Section10SubSection3Count" bigint, "Section10SubSection4Count" bigint, "Section10SubSection5Count" bigint, "Section10SubSection6Count" bigint, "Section10SubSection7Count" bigint, "Section10SubSection8Count" bigint, "Section10SubSection9Count" bigint, "Section10SubSection10Count" bigint, "Section10SubSection11Count" bigint, "Section10SubSection12Count" bigint)
LANGUAGE sql STABLE AS $$
    WITH d AS (
        SELECT a."ChildID", a."ProviderID", a."AttendanceDate"::date dt, a."Breakfast", a."Lunch", a."Dinner", a."Snack", c."FamilyID",
               "rptbFoodCategory"(c."FamilyID", a."AttendanceDate") cat, a."Breakfast" OR a."Lunch" OR a."Dinner" OR a."Snack" meal
        FROM (SELECT "ChildID", "ProviderID", "AttendanceDate", "Breakfast", "Lunch", "Dinner", "Snack" FROM "tblAttendance" WHERE coalesce("criDataSource", 1) <> 2
              UNION ALL
              SELECT "ChildID", "ProviderID", "AttendanceDate", "Breakfast", "Lunch", "Dinner", "Snack" FROM "tblAttendanceHistory" WHERE "criDataSource" = 2) a
        JOIN "tblChild" c ON c."ChildID" = a."ChildID"
        JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
        WHERE a."AttendanceDate" >= "criStartDate" AND a."AttendanceDate" < "criStopDate" + interval '1 day'
          AND NOT coalesce(c."ExcludeFromFoodProgram", false)
          AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criProviderID", 0) = 0 OR a."ProviderID" = "criProviderID")
          AND (coalesce("criSpecialistID", 0) = 0 OR sp."SpecialistID" = "criSpecialistID")
          AND (coalesce("criProgramID", 0) = 0 OR EXISTS (SELECT 1 FROM "tblSchedule" s JOIN "tblScheduleDetail" sd ON sd."ScheduleID" = s."ScheduleID"
                                                          WHERE s."ChildID" = a."ChildID" AND sd."ProgramID" = "criProgramID"))
          AND NOT (coalesce("criExcludeHolidays", false) AND EXISTS (SELECT 1 FROM "tlkpHoliday" h WHERE h."HolidayDate"::date = a."AttendanceDate"::date))
          AND NOT (coalesce("criExcludeNonOperationalDays", false) AND EXISTS (SELECT 1 FROM "tlnkProviderNonOperationalDays" n
                   WHERE n."ProviderID" = a."ProviderID" AND n."NonOperationalDate"::date = a."AttendanceDate"::date))),
    s AS (
        SELECT count(DISTINCT d."ChildID") FILTER (WHERE d.cat = 'F') ef, count(DISTINCT d."ChildID") FILTER (WHERE d.cat = 'R') er,
               count(DISTINCT d."ChildID") FILTER (WHERE d.cat = 'B') eb, count(*) FILTER (WHERE d."Breakfast" AND d.cat = 'F'), count(*) FILTER (WHERE d."Breakfast" AND d.cat = 'R'), count(*) FILTER (WHERE d."Breakfast" AND d.cat = 'B'), count(*) FILTER (WHERE d."Lunch" AND d.cat = 'F'), count(*) FILTER (WHERE d."Lunch" AND d.cat = 'R'), count(*) FILTER (WHERE d."Lunch" AND d.cat = 'B'), count(*) FILTER (WHERE d."Dinner" AND d.cat = 'F'), count(*) FILTER (WHERE d."Dinner" AND d.cat = 'R'), count(*) FILTER (WHERE d."Dinner" AND d.cat = 'B'), count(*) FILTER (WHERE d."Snack" AND d.cat = 'F'), count(*) FILTER (WHERE d."Snack" AND d.cat = 'R'), count(*) FILTER (WHERE d."Snack" AND d.cat = 'B'),
               count(DISTINCT d.dt) FILTER (WHERE d.meal) days, round(count(*) FILTER (WHERE d.meal)::numeric / nullif(count(DISTINCT d.dt) FILTER (WHERE d.meal), 0), 2) adp,
               count(DISTINCT d."ProviderID") sites FROM d),
    lines AS (
        SELECT DISTINCT 6 sec, 'Approved sites' secn, 0 sub, NULL::text subn, NULL::date dt, NULL::integer "ChildID", d."ProviderID", NULL::integer "FamilyID" FROM d
        UNION ALL
        SELECT DISTINCT 8, 'Days meals were served', 0, NULL::text, d.dt, NULL::integer, NULL::integer, NULL::integer FROM d WHERE d.meal
        UNION ALL
        SELECT DISTINCT 7, 'Children enrolled', CASE d.cat WHEN 'F' THEN 1 WHEN 'R' THEN 2 ELSE 3 END,
               CASE d.cat WHEN 'F' THEN 'Free' WHEN 'R' THEN 'Reduced' ELSE 'Base' END, NULL::date, d."ChildID", d."ProviderID", d."FamilyID" FROM d
        UNION ALL
        SELECT 10, 'Meals served', (m.i - 1) * 3 + CASE d.cat WHEN 'F' THEN 1 WHEN 'R' THEN 2 ELSE 3 END,
               m.n || ' ' || CASE d.cat WHEN 'F' THEN 'Free' WHEN 'R' THEN 'Reduced' ELSE 'Base' END, d.dt, d."ChildID", d."ProviderID", d."FamilyID"
        FROM d CROSS JOIN (VALUES (1, 'Breakfast'), (2, 'Lunch'), (3, 'Snack'), (4, 'Supper')) m(i, n)
        WHERE CASE m.i WHEN 1 THEN d."Breakfast" WHEN 2 THEN d."Lunch" WHEN 3 THEN d."Snack" ELSE d."Dinner" END),
    det AS (
        SELECT l.*, count(*) FILTER (WHERE sec = 6) OVER () c6, count(*) FILTER (WHERE sec = 7) OVER () c7, count(*) FILTER (WHERE sec = 8) OVER () c8,
               count(*) FILTER (WHERE sec = 10) OVER () c10, count(*) FILTER (WHERE sec = 7 AND sub = 1) OVER () "Section7SubSection1Count", count(*) FILTER (WHERE sec = 7 AND sub = 2) OVER () "Section7SubSection2Count", count(*) FILTER (WHERE sec = 7 AND sub = 3) OVER () "Section7SubSection3Count", count(*) FILTER (WHERE sec = 10 AND sub = 1) OVER () "Section10SubSection1Count", count(*) FILTER (WHERE sec = 10 AND sub = 2) OVER () "Section10SubSection2Count", count(*) FILTER (WHERE sec = 10 AND sub = 3) OVER () "Section10SubSection3Count", count(*) FILTER (WHERE sec = 10 AND sub = 4) OVER () "Section10SubSection4Count", count(*) FILTER (WHERE sec = 10 AND sub = 5) OVER () "Section10SubSection5Count", count(*) FILTER (WHERE sec = 10 AND sub = 6) OVER () "Section10SubSection6Count", count(*) FILTER (WHERE sec = 10 AND sub = 7) OVER () "Section10SubSection7Count", count(*) FILTER (WHERE sec = 10 AND sub = 8) OVER () "Section10SubSection8Count", count(*) FILTER (WHERE sec = 10 AND sub = 9) OVER () "Section10SubSection9Count", count(*) FILTER (WHERE sec = 10 AND sub = 10) OVER () "Section10SubSection10Count", count(*) FILTER (WHERE sec = 10 AND sub = 11) OVER () "Section10SubSection11Count", count(*) FILTER (WHERE sec = 10 AND sub = 12) OVER () "Section10SubSection12Count",
               dense_rank() OVER (ORDER BY sec) sc, count(*) OVER (PARTITION BY sec, sub) ssc
        FROM lines l WHERE "criDetailReport" = 1)
    SELECT s.*, 'Section ' || det.sec || '. ' || det.secn, coalesce(det.sec, 0), det.sc, det.sub, det.subn, det.ssc, det.dt::timestamp, 1,
           c."ChildID", c."LastName" || ', ' || c."FirstName", p."ProviderID", p."ProviderName", f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName",
           coalesce(det.c6, 0), coalesce(det.c7, 0), coalesce(det.c8, 0), coalesce(det.c10, 0), coalesce(det."Section7SubSection1Count", 0), coalesce(det."Section7SubSection2Count", 0), coalesce(det."Section7SubSection3Count", 0), coalesce(det."Section10SubSection1Count", 0), coalesce(det."Section10SubSection2Count", 0), coalesce(det."Section10SubSection3Count", 0), coalesce(det."Section10SubSection4Count", 0), coalesce(det."Section10SubSection5Count", 0), coalesce(det."Section10SubSection6Count", 0), coalesce(det."Section10SubSection7Count", 0), coalesce(det."Section10SubSection8Count", 0), coalesce(det."Section10SubSection9Count", 0), coalesce(det."Section10SubSection10Count", 0), coalesce(det."Section10SubSection11Count", 0), coalesce(det."Section10SubSection12Count", 0)
    FROM s
    LEFT JOIN det ON true
    LEFT JOIN "tblChild" c ON c."ChildID" = det."ChildID"
    LEFT JOIN "tblProvider" p ON p."ProviderID" = det."ProviderID"
    LEFT JOIN "tblFamily" f ON f."FamilyID" = det."FamilyID"
    ORDER BY det.sec, det.sub, det.dt, c."LastName"
$$;

-- CW-115 (CalWORKs child care): the payment lines (tblAPLedger, archive with DataSource 2) of the period, each with its
-- family's aid category (WelfareWork on aid, NoAid no longer on aid, SafetyNet otherwise; CalLearn has no mark in the
-- data), the child's age at the period's end and the care (Exempt for an exempt provider type, FCCH a family child
-- care home, CCC a center). Control numbers of the current period narrow the lines; TwoParent keeps two-parent families.
CREATE OR REPLACE FUNCTION "rptbCW115"(s timestamp, e timestamp, div double precision, src double precision, cn0 text, cn1 text, two boolean)
RETURNS TABLE ("FamilyID" integer, "FamilyName" text, "ChildID" integer, "MemberName" text, "VoucherID" integer, "Total" numeric, cat text,
               age integer, care text)
LANGUAGE sql STABLE AS $$
    SELECT f."FamilyID", f."PrimaryLastName" || ', ' || f."PrimaryFirstName", c."ChildID", c."LastName" || ', ' || c."FirstName", l."VoucherID", l."Total",
           CASE WHEN f."OnAid" THEN 'WelfareWork' WHEN f."NoLongerOnAid" THEN 'NoAid' ELSE 'SafetyNet' END,
           date_part('year', age(e, c."BirthDate"))::int,
           CASE WHEN ty."ProviderTypeExempt" THEN 'Exempt' WHEN ty."ProviderTypeCode" ILIKE 'FCC%' OR ty."ProviderType" ILIKE '%home%' THEN 'FCCH' ELSE 'CCC' END
    FROM (SELECT "FamilyID", "ChildID", "ProviderID", "VoucherID", "Total", "StartDate", "Void", "ControlNumber" FROM "tblAPLedger" WHERE coalesce(src, 0) <> 2
          UNION ALL
          SELECT "FamilyID", "ChildID", "ProviderID", "VoucherID", "Total", "StartDate", "Void", "ControlNumber" FROM "tarcAPLedger" WHERE src = 2) l
    JOIN "tblChild" c ON c."ChildID" = l."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = l."ProviderID"
    LEFT JOIN "tlkpProviderType" ty ON ty."ProviderTypeID" = p."ProviderTypeID"
    WHERE NOT coalesce(l."Void", false) AND l."StartDate" >= s AND l."StartDate" < e + interval '1 day'
      AND (coalesce(div, 0) = 0 OR f."DivisionID" = div)
      AND (cn0 IS NULL OR l."ControlNumber" >= cn0) AND (cn1 IS NULL OR l."ControlNumber" <= cn1)
      AND (NOT coalesce(two, false) OR f."TwoParent")
$$;

-- CW-115 version 3 (July 2015): families and children by aid category, children by age and by care, and the
-- expenditures by aid category and care; the stage transfers and waiting reasons are not in the data (0).
CREATE OR REPLACE FUNCTION "srptCW115_201507"("criStart" timestamp DEFAULT NULL, "criStop" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0,
    "criDataSource" double precision DEFAULT 0, "criCurrentPeriodFrom" text DEFAULT NULL, "criCurrentPeriodTo" text DEFAULT NULL,
    "criPriorPeriodFrom" text DEFAULT NULL, "criPriorPeriodTo" text DEFAULT NULL, "criTwoParent" boolean DEFAULT false)
RETURNS TABLE ("FamWelfareWork" bigint,
           "FamCalLearn" bigint,
           "FamNoAid" bigint,
           "FamSafetyNet" bigint,
           "ChildWelfareWork_Under2" bigint,
           "ChildWelfareWork_2to5" bigint,
           "ChildWelfareWork_6plus" bigint,
           "ChildCalLearn_Under2" bigint,
           "ChildCalLearn_2to5" bigint,
           "ChildCalLearn_6plus" bigint,
           "ChildNoAid_Under2" bigint,
           "ChildNoAid_2to5" bigint,
           "ChildNoAid_6plus" bigint,
           "ChildSafetyNet_Under2" bigint,
           "ChildSafetyNet_2to5" bigint,
           "ChildSafetyNet_6plus" bigint,
           "ChildWelfareWork_CCC" bigint,
           "ChildWelfareWork_FCCH" bigint,
           "ChildWelfareWork_Exempt" bigint,
           "ChildCalLearn_CCC" bigint,
           "ChildCalLearn_FCCH" bigint,
           "ChildCalLearn_Exempt" bigint,
           "ChildNoAid_CCC" bigint,
           "ChildNoAid_FCCH" bigint,
           "ChildNoAid_Exempt" bigint,
           "ChildSafetyNet_CCC" bigint,
           "ChildSafetyNet_FCCH" bigint,
           "ChildSafetyNet_Exempt" bigint,
           "ExpendituresTotalWelfareWork_CCC" numeric,
           "ExpendituresTotalWelfareWork_FCCH" numeric,
           "ExpendituresTotalWelfareWork_Exempt" numeric,
           "ExpendituresTotalCalLearn_CCC" numeric,
           "ExpendituresTotalCalLearn_FCCH" numeric,
           "ExpendituresTotalCalLearn_Exempt" numeric,
           "ExpendituresTotalNoAid_CCC" numeric,
           "ExpendituresTotalNoAid_FCCH" numeric,
           "ExpendituresTotalNoAid_Exempt" numeric,
           "ExpendituresTotalSafetyNet_CCC" numeric,
           "ExpendituresTotalSafetyNet_FCCH" numeric,
           "ExpendituresTotalSafetyNet_Exempt" numeric,
           "Stage1To2WelfareWork" bigint,
           "Stage1To2CalLearn" bigint,
           "Stage1To2NoAid" bigint,
           "Stage1To2SafetyNet" bigint,
           "Stage1WaitToTxProgramWelfareWork" bigint,
           "Stage1WaitToTxProgramCalLearn" bigint,
           "Stage1WaitToTxProgramNoAid" bigint,
           "Stage1WaitToTxProgramSafetyNet" bigint,
           "Stage1WaitToTxFundingWelfareWork" bigint,
           "Stage1WaitToTxFundingCalLearn" bigint,
           "Stage1WaitToTxFundingNoAid" bigint,
           "Stage1WaitToTxFundingSafetyNet" bigint,
           "Stage1WaitToTxStaffingWelfareWork" bigint,
           "Stage1WaitToTxStaffingCalLearn" bigint,
           "Stage1WaitToTxStaffingNoAid" bigint,
           "Stage1WaitToTxStaffingSafetyNet" bigint,
           "NoFunding" bigint,
           "NoProvider" bigint,
           "NoTransportation" bigint,
           "Other" bigint,
           "NoProviderUntraditional" bigint)
LANGUAGE sql STABLE AS $$
    SELECT count(DISTINCT x."FamilyID") FILTER (WHERE x.cat = 'WelfareWork'),
           count(DISTINCT x."FamilyID") FILTER (WHERE x.cat = 'CalLearn'),
           count(DISTINCT x."FamilyID") FILTER (WHERE x.cat = 'NoAid'),
           count(DISTINCT x."FamilyID") FILTER (WHERE x.cat = 'SafetyNet'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'WelfareWork' AND x.age < 2),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'WelfareWork' AND x.age BETWEEN 2 AND 5),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'WelfareWork' AND x.age >= 6),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'CalLearn' AND x.age < 2),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'CalLearn' AND x.age BETWEEN 2 AND 5),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'CalLearn' AND x.age >= 6),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'NoAid' AND x.age < 2),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'NoAid' AND x.age BETWEEN 2 AND 5),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'NoAid' AND x.age >= 6),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'SafetyNet' AND x.age < 2),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'SafetyNet' AND x.age BETWEEN 2 AND 5),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'SafetyNet' AND x.age >= 6),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'WelfareWork' AND x.care = 'CCC'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'WelfareWork' AND x.care = 'FCCH'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'WelfareWork' AND x.care = 'Exempt'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'CalLearn' AND x.care = 'CCC'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'CalLearn' AND x.care = 'FCCH'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'CalLearn' AND x.care = 'Exempt'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'NoAid' AND x.care = 'CCC'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'NoAid' AND x.care = 'FCCH'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'NoAid' AND x.care = 'Exempt'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'SafetyNet' AND x.care = 'CCC'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'SafetyNet' AND x.care = 'FCCH'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'SafetyNet' AND x.care = 'Exempt'),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'WelfareWork' AND x.care = 'CCC'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'WelfareWork' AND x.care = 'FCCH'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'WelfareWork' AND x.care = 'Exempt'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'CalLearn' AND x.care = 'CCC'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'CalLearn' AND x.care = 'FCCH'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'CalLearn' AND x.care = 'Exempt'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'NoAid' AND x.care = 'CCC'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'NoAid' AND x.care = 'FCCH'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'NoAid' AND x.care = 'Exempt'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'SafetyNet' AND x.care = 'CCC'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'SafetyNet' AND x.care = 'FCCH'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'SafetyNet' AND x.care = 'Exempt'), 0),
           0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0
    FROM "rptbCW115"("criStart", "criStop", "criDivisionID", "criDataSource", "criCurrentPeriodFrom", "criCurrentPeriodTo", "criTwoParent") x
$$;

-- CW-115 versions 1 (srptCW115) and 2 (January 2003): families and children by aid category, exempt and licensed.
CREATE OR REPLACE FUNCTION "srptCW115_200301"("criStart" timestamp DEFAULT NULL, "criStop" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0,
    "criDataSource" double precision DEFAULT 0, "criCurrentPeriodFrom" text DEFAULT NULL, "criCurrentPeriodTo" text DEFAULT NULL,
    "criPriorPeriodFrom" text DEFAULT NULL, "criPriorPeriodTo" text DEFAULT NULL, "criTwoParent" boolean DEFAULT false)
RETURNS TABLE ("FamWelfareWork" bigint,
           "FamCalLearn" bigint,
           "FamNoAid" bigint,
           "FamSafetyNet" bigint,
           "ChildWelfareWork" bigint,
           "ChildCalLearn" bigint,
           "ChildNoAid" bigint,
           "ChildSafetyNet" bigint,
           "ChildExemptWelfareWork" bigint,
           "ChildExemptCalLearn" bigint,
           "ChildExemptNoAid" bigint,
           "ChildExemptSafetyNet" bigint,
           "ChildLicensedWelfareWork" bigint,
           "ChildLicensedCalLearn" bigint,
           "ChildLicensedNoAid" bigint,
           "ChildLicensedSafetyNet" bigint,
           "ExpendituresLicensedTotalWelfareWork" numeric,
           "ExpendituresLicensedTotalCalLearn" numeric,
           "ExpendituresLicensedTotalNoAid" numeric,
           "ExpendituresLicensedTotalSafetyNet" numeric,
           "ExpendituresExemptTotalWelfareWork" numeric,
           "ExpendituresExemptTotalCalLearn" numeric,
           "ExpendituresExemptTotalNoAid" numeric,
           "ExpendituresExemptTotalSafetyNet" numeric,
           "Stage1To2WelfareWork" bigint,
           "Stage1To2CalLearn" bigint,
           "Stage1To2NoAid" bigint,
           "Stage1To2SafetyNet" bigint,
           "Stage1To3WelfareWork" bigint,
           "Stage1To3CalLearn" bigint,
           "Stage1To3NoAid" bigint,
           "Stage1To3SafetyNet" bigint,
           "Stage1WaitToTxProgramWelfareWork" bigint,
           "Stage1WaitToTxProgramCalLearn" bigint,
           "Stage1WaitToTxProgramNoAid" bigint,
           "Stage1WaitToTxProgramSafetyNet" bigint,
           "Stage1WaitToTxFundingWelfareWork" bigint,
           "Stage1WaitToTxFundingCalLearn" bigint,
           "Stage1WaitToTxFundingNoAid" bigint,
           "Stage1WaitToTxFundingSafetyNet" bigint,
           "Stage1WaitToTxStaffingWelfareWork" bigint,
           "Stage1WaitToTxStaffingCalLearn" bigint,
           "Stage1WaitToTxStaffingNoAid" bigint,
           "Stage1WaitToTxStaffingSafetyNet" bigint,
           "Stage2MovedToStage1WelfareWork" bigint,
           "Stage2MovedToStage1CalLearn" bigint,
           "Stage2MovedToStage1NoAid" bigint,
           "Stage2MovedToStage1SafetyNet" bigint,
           "Stage1CareNotAvailable0To10" bigint,
           "NoFunding0To10" bigint,
           "NoFunding11To12" bigint,
           "NoProviderUnder2" bigint,
           "NoProvider2To10" bigint,
           "NoProvider11To12" bigint,
           "NoProviderUntraditional0To10" bigint,
           "NoProviderUntraditional11To12" bigint,
           "NoTransportation0To10" bigint,
           "NoTransportation11To12" bigint,
           "Other0To10" bigint,
           "Other11To12" bigint)
LANGUAGE sql STABLE AS $$
    SELECT count(DISTINCT x."FamilyID") FILTER (WHERE x.cat = 'WelfareWork'),
           count(DISTINCT x."FamilyID") FILTER (WHERE x.cat = 'CalLearn'),
           count(DISTINCT x."FamilyID") FILTER (WHERE x.cat = 'NoAid'),
           count(DISTINCT x."FamilyID") FILTER (WHERE x.cat = 'SafetyNet'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'WelfareWork'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'CalLearn'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'NoAid'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'SafetyNet'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'WelfareWork' AND x.care = 'Exempt'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'CalLearn' AND x.care = 'Exempt'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'NoAid' AND x.care = 'Exempt'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'SafetyNet' AND x.care = 'Exempt'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'WelfareWork' AND x.care <> 'Exempt'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'CalLearn' AND x.care <> 'Exempt'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'NoAid' AND x.care <> 'Exempt'),
           count(DISTINCT x."ChildID") FILTER (WHERE x.cat = 'SafetyNet' AND x.care <> 'Exempt'),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'WelfareWork' AND x.care <> 'Exempt'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'CalLearn' AND x.care <> 'Exempt'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'NoAid' AND x.care <> 'Exempt'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'SafetyNet' AND x.care <> 'Exempt'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'WelfareWork' AND x.care = 'Exempt'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'CalLearn' AND x.care = 'Exempt'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'NoAid' AND x.care = 'Exempt'), 0),
           coalesce(sum(x."Total") FILTER (WHERE x.cat = 'SafetyNet' AND x.care = 'Exempt'), 0),
           0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0
    FROM "rptbCW115"("criStart", "criStop", "criDivisionID", "criDataSource", "criCurrentPeriodFrom", "criCurrentPeriodTo", "criTwoParent") x
$$;

CREATE OR REPLACE FUNCTION "srptCW115"("criStart" timestamp DEFAULT NULL, "criStop" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0,
    "criDataSource" double precision DEFAULT 0, "criCurrentPeriodFrom" text DEFAULT NULL, "criCurrentPeriodTo" text DEFAULT NULL,
    "criPriorPeriodFrom" text DEFAULT NULL, "criPriorPeriodTo" text DEFAULT NULL, "criTwoParent" boolean DEFAULT false)
RETURNS TABLE ("FamWelfareWork" bigint,
           "FamCalLearn" bigint,
           "FamNoAid" bigint,
           "FamSafetyNet" bigint,
           "ChildWelfareWork" bigint,
           "ChildCalLearn" bigint,
           "ChildNoAid" bigint,
           "ChildSafetyNet" bigint,
           "ChildExemptWelfareWork" bigint,
           "ChildExemptCalLearn" bigint,
           "ChildExemptNoAid" bigint,
           "ChildExemptSafetyNet" bigint,
           "ChildLicensedWelfareWork" bigint,
           "ChildLicensedCalLearn" bigint,
           "ChildLicensedNoAid" bigint,
           "ChildLicensedSafetyNet" bigint,
           "ExpendituresLicensedTotalWelfareWork" numeric,
           "ExpendituresLicensedTotalCalLearn" numeric,
           "ExpendituresLicensedTotalNoAid" numeric,
           "ExpendituresLicensedTotalSafetyNet" numeric,
           "ExpendituresExemptTotalWelfareWork" numeric,
           "ExpendituresExemptTotalCalLearn" numeric,
           "ExpendituresExemptTotalNoAid" numeric,
           "ExpendituresExemptTotalSafetyNet" numeric,
           "Stage1To2WelfareWork" bigint,
           "Stage1To2CalLearn" bigint,
           "Stage1To2NoAid" bigint,
           "Stage1To2SafetyNet" bigint,
           "Stage1To3WelfareWork" bigint,
           "Stage1To3CalLearn" bigint,
           "Stage1To3NoAid" bigint,
           "Stage1To3SafetyNet" bigint,
           "Stage1WaitToTxProgramWelfareWork" bigint,
           "Stage1WaitToTxProgramCalLearn" bigint,
           "Stage1WaitToTxProgramNoAid" bigint,
           "Stage1WaitToTxProgramSafetyNet" bigint,
           "Stage1WaitToTxFundingWelfareWork" bigint,
           "Stage1WaitToTxFundingCalLearn" bigint,
           "Stage1WaitToTxFundingNoAid" bigint,
           "Stage1WaitToTxFundingSafetyNet" bigint,
           "Stage1WaitToTxStaffingWelfareWork" bigint,
           "Stage1WaitToTxStaffingCalLearn" bigint,
           "Stage1WaitToTxStaffingNoAid" bigint,
           "Stage1WaitToTxStaffingSafetyNet" bigint,
           "Stage2MovedToStage1WelfareWork" bigint,
           "Stage2MovedToStage1CalLearn" bigint,
           "Stage2MovedToStage1NoAid" bigint,
           "Stage2MovedToStage1SafetyNet" bigint,
           "Stage1CareNotAvailable0To10" bigint,
           "NoFunding0To10" bigint,
           "NoFunding11To12" bigint,
           "NoProviderUnder2" bigint,
           "NoProvider2To10" bigint,
           "NoProvider11To12" bigint,
           "NoProviderUntraditional0To10" bigint,
           "NoProviderUntraditional11To12" bigint,
           "NoTransportation0To10" bigint,
           "NoTransportation11To12" bigint,
           "Other0To10" bigint,
           "Other11To12" bigint)
LANGUAGE sql STABLE AS $$
    SELECT * FROM "srptCW115_200301"("criStart", "criStop", "criDivisionID", "criDataSource", "criCurrentPeriodFrom", "criCurrentPeriodTo",
                                     "criPriorPeriodFrom", "criPriorPeriodTo", "criTwoParent")
$$;

-- The CW-115 detail listing: the families (boxes 1–4, by aid category), children (5–8) and payment lines (9–12) behind
-- the counts, for the boxes ticked (criBoxes ",n,,m,"; none ticked: all).
CREATE OR REPLACE FUNCTION "srptCW115_201507_DetailListing"("criStart" timestamp DEFAULT NULL, "criStop" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0,
    "criDataSource" double precision DEFAULT 0, "criCurrentPeriodFrom" text DEFAULT NULL, "criCurrentPeriodTo" text DEFAULT NULL,
    "criPriorPeriodFrom" text DEFAULT NULL, "criPriorPeriodTo" text DEFAULT NULL, "criTwoParent" boolean DEFAULT false, "criBoxes" text DEFAULT NULL)
RETURNS TABLE ("Box" integer, "LineDescription" text, "FamilyID" integer, "FamilyName" text, "ID" integer, "MemberName" text, "VoucherID" integer,
               "Total" numeric, "ReportMonthYear" text, "FilterStartDate" timestamp, "FilterStop" timestamp, "FilterDivision" text,
               "FilerDataSource" text, "FilterCurrentStart" text, "FilterCurrentStop" text, "FilterPriorStart" text, "FilterPriorStop" text,
               "FilterTwoParent" text, "FilterVersion" text)
LANGUAGE sql STABLE AS $$
    WITH x AS (SELECT x.*, array_position(ARRAY['WelfareWork', 'CalLearn', 'NoAid', 'SafetyNet'], x.cat) k FROM "rptbCW115"("criStart", "criStop", "criDivisionID", "criDataSource", "criCurrentPeriodFrom", "criCurrentPeriodTo", "criTwoParent") x),
    b AS (
        SELECT DISTINCT x.k box, 'Families: ' || x.cat d, x."FamilyID", x."FamilyName", x."FamilyID" id, x."FamilyName" mem, NULL::integer v, NULL::numeric t FROM x
        UNION ALL
        SELECT DISTINCT 4 + x.k, 'Children: ' || x.cat, x."FamilyID", x."FamilyName", x."ChildID", x."MemberName", NULL::integer, NULL::numeric FROM x
        UNION ALL
        SELECT 8 + x.k, 'Expenditures: ' || x.cat, x."FamilyID", x."FamilyName", x."ChildID", x."MemberName", x."VoucherID", x."Total" FROM x)
    SELECT b.*, to_char("criStop", 'MM/YYYY'), "criStart", "criStop", (SELECT "Division" FROM "tlkpDivision" WHERE "DivisionID" = "criDivisionID"),
           CASE WHEN "criDataSource" = 2 THEN 'Archive' ELSE 'Current' END, "criCurrentPeriodFrom", "criCurrentPeriodTo", "criPriorPeriodFrom",
           "criPriorPeriodTo", CASE WHEN "criTwoParent" THEN 'Yes' ELSE 'No' END, 'July 2015'
    FROM b WHERE coalesce("criBoxes", '') = '' OR "criBoxes" LIKE '%,' || b.box || ',%'
    ORDER BY b.box, b."FamilyName", b.mem
$$;

CREATE OR REPLACE FUNCTION "srptCW115_200301_DetailListing"("criStart" timestamp DEFAULT NULL, "criStop" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0,
    "criDataSource" double precision DEFAULT 0, "criCurrentPeriodFrom" text DEFAULT NULL, "criCurrentPeriodTo" text DEFAULT NULL,
    "criPriorPeriodFrom" text DEFAULT NULL, "criPriorPeriodTo" text DEFAULT NULL, "criTwoParent" boolean DEFAULT false, "criBoxes" text DEFAULT NULL)
RETURNS TABLE ("Box" integer, "LineDescription" text, "FamilyID" integer, "FamilyName" text, "ID" integer, "MemberName" text, "VoucherID" integer,
               "Total" numeric, "ReportMonthYear" text)
LANGUAGE sql STABLE AS $$
    SELECT "Box", "LineDescription", "FamilyID", "FamilyName", "ID", "MemberName", "VoucherID", "Total", "ReportMonthYear"
    FROM "srptCW115_201507_DetailListing"("criStart", "criStop", "criDivisionID", "criDataSource", "criCurrentPeriodFrom", "criCurrentPeriodTo",
                                          "criPriorPeriodFrom", "criPriorPeriodTo", "criTwoParent", "criBoxes")
$$;

-- The columns of a certificate line (rptbCertificateLines and the certificate procedures that return its rows).
DO $$ DECLARE a record; BEGIN
    IF to_regtype('"rptbCertificateLine"') IS NULL THEN
        CREATE TYPE "rptbCertificateLine" AS ("ScheduleDetailID" integer, "ScheduleID" integer, "ScheduleType" text, "RateBook" boolean, "Variable" boolean, "RateType" text,
            "StartTime" timestamp, "StopTime" timestamp, "Hours" numeric, "WeeklyHours" numeric, "TotalHours" numeric, "VarHours" text,
            "FullTimeRate" numeric, "PartTimeRate" numeric, "FullTimeCoPay" numeric, "PartTimeCoPay" numeric, "ProgramCode" text, "ProgramSort" text,
            "Sunday" boolean, "Monday" boolean, "Tuesday" boolean, "Wednesday" boolean, "Thursday" boolean, "Friday" boolean, "Saturday" boolean,
            "Evening" boolean, "Weekend" boolean, "SpecialNeeds" boolean, "ExceptionalNeeds" boolean, "SeverelyHandicapped" boolean,
            "Breakfast" boolean, "Lunch" boolean, "Snack" boolean, "Dinner" boolean, "StartDate" timestamp, "StopDate" timestamp, "Memo" text,
            "PaidByParent" boolean, "SiblingDiscount" boolean, "AboveRMR" boolean, "NonZeroCoPay" boolean, "PayEnrolled" boolean, "PayActual" boolean,
            "FeeAmount" numeric, "FeeDate" timestamp, "FullTimeFee" numeric, "PartTimeFee" numeric, "FamilyFeeType" smallint,
            "ChildID" integer, "FirstName" text, "LastName" text, "BirthDate" timestamp, "FamilyID" integer, "GroupID" integer,
            "ParentFirstName" text, "ParentLastName" text, "ParentName" text, "ParentLastNameSort" text, "ParentAddress" text,
            "ParentPrintAddress" text, "ParentPrintCityStateZip" text, "ProviderID" integer, "ProviderPayeeName" text, "ProviderPayeeLabel" text,
            "ProviderPayeeLabelSpanish" text, "ProviderType" text, "ProviderTypeID" integer, "ProviderAddress1" text, "ProviderAddress2" text,
            "ProviderCity" text, "ProviderState" text, "ProviderZipCode" text, "SpecialistName" text, "SpecialistLastNameSort" text,
            "SpecialistFirstNameSort" text, "AgencyName" text, "Address1" text, "AgencyCSZ" text, "AgencyPhone" text, "Extension" text,
            "Image" bytea, "Barcode" text, "CreationDate" timestamp, "FeeRateTypeSpanish" text, "ChildName" text, "ProgramName" text,
            "FamilyFeeEffectiveDate" timestamp, "FaxNumber" text);
    END IF;
    FOR a IN SELECT * FROM (VALUES (1, 'ChildName', 'text'), (2, 'ProgramName', 'text'), (3, 'FamilyFeeEffectiveDate', 'timestamp'), (4, 'FaxNumber', 'text'),
                                   (5, 'FeeRateType', 'text')) v(i, n, t)
             WHERE NOT EXISTS (SELECT 1 FROM pg_attribute WHERE attrelid = '"rptbCertificateLine"'::regclass AND attname = v.n) ORDER BY i LOOP
        EXECUTE format('ALTER TYPE "rptbCertificateLine" ADD ATTRIBUTE %I %s', a.n, a.t);
    END LOOP;
END $$;

-- Certificate lines: each schedule line (tblScheduleDetail) of the schedules in force on the effective date
-- (division, family, provider, child: 0 or none for all; a certificate's own schedules, tcertSchedule, with criCertificateID),
-- with the child, the family (its print address), the provider as payee, the specialist, the agency heading and the
-- certificate's signature and the family's fee in force (FamilyFees_FeeList) with its rate type (spGetFamilyFee). Each line ticks the week days of its
-- schedule (tlnkScheduleDetailDay, 1 Sunday ... 7 Saturday); a variable line prints its weekly hours as VarHours.
CREATE OR REPLACE FUNCTION "rptbCertificateLines"(eff timestamp, div double precision, fam double precision, prov double precision,
    kid double precision, cert double precision)
RETURNS SETOF "rptbCertificateLine"
LANGUAGE sql STABLE AS $$
    SELECT d."ScheduleDetailID", s."ScheduleID", 'Regular Schedule', d."RateBookDetailID" IS NOT NULL, d."Variable", rt."RateType", d."StartTime", d."StopTime",
           d."Hours", d."WeeklyHours", coalesce(s."WeeklyHoursRegular", d."WeeklyHours"), CASE WHEN d."Variable" THEN coalesce(d."WeeklyHours", 0)::text ELSE '' END,
           d."FullTimeRate", d."PartTimeRate", d."FullTimeCoPay", d."PartTimeCoPay", p."ProgramCode", p."ProgramName",
           1 = ANY (dy.days), 2 = ANY (dy.days), 3 = ANY (dy.days), 4 = ANY (dy.days), 5 = ANY (dy.days), 6 = ANY (dy.days), 7 = ANY (dy.days), d."Evening", d."Weekend",
           EXISTS (SELECT 1 FROM "tlnkChildSpecialNeed" n WHERE n."ChildID" = c."ChildID"), false, false,
           d."Breakfast", d."Lunch", d."Snack", d."Dinner", s."StartDate", s."StopDate", s."Memo", s."PayFamily", s."SiblingDiscount",
           EXISTS (SELECT 1 FROM "Schedule_ValidateRMR"(s."ScheduleID", c."ChildID", s."ProviderID", NULL, s."StartDate") v WHERE v."ScheduleDetailID" = d."ScheduleDetailID" AND v."AboveRMR"),
           coalesce(d."FullTimeCoPay", 0) <> 0 OR coalesce(d."PartTimeCoPay", 0) <> 0, s."PayEnrolled", s."PayActual",
           NULL::numeric, NULL::timestamp, fee."FullTimeFee"::numeric, fee."PartTimeFee"::numeric, h."FamilyFeeType",
           c."ChildID", c."FirstName", c."LastName", c."BirthDate", f."FamilyID", f."FamilyID",
           f."PrimaryFirstName", f."PrimaryLastName", f."PrimaryFirstName" || ' ' || f."PrimaryLastName", f."PrimaryLastName",
           concat_ws(' ', coalesce(f."MailAddress1", f."Address1"), coalesce(f."MailAddress2", f."Address2")), coalesce(f."MailAddress1", f."Address1"),
           coalesce(f."MailCity", f."City") || ', ' || coalesce(f."MailState", f."State") || ' ' || coalesce(f."MailZipCode", f."ZipCode"),
           pr."ProviderID", coalesce(pr."PayeeName", pr."ProviderName"), 'Provider', 'Proveedor', ty."ProviderType", pr."ProviderTypeID",
           pr."Address1", pr."Address2", pr."City", pr."State", pr."ZipCode", sp."FirstName" || ' ' || sp."LastName", sp."LastName", sp."FirstName",
           a."AgencyName", a."Address1", a."City" || ', ' || a."State" || ' ' || a."ZipCode", a."Phone", a."Extension",
           (SELECT decode(i."Image", 'base64') FROM "tcertCertificateImage" i WHERE i."CertificateID" = cert AND i."Image" ~ '^[A-Za-z0-9+/=]+$' LIMIT 1),
           'S' || s."ScheduleID", (SELECT t."CreationDate" FROM "tcertCertificate" t WHERE t."CertificateID" = cert), frt."RateTypeSpanish",
           c."FirstName" || ' ' || c."LastName", p."ProgramName", h."FamilyFeeEffectiveDate", a."FaxNumber", frt."RateType"
    FROM "tblSchedule" s
    JOIN "tblScheduleDetail" d ON d."ScheduleID" = s."ScheduleID"
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" pr ON pr."ProviderID" = s."ProviderID"
    LEFT JOIN "tlkpProviderType" ty ON ty."ProviderTypeID" = pr."ProviderTypeID"
    LEFT JOIN "tlkpRateType" rt ON rt."RateTypeID" = d."RateTypeID"
    LEFT JOIN "tblProgram" p ON p."ProgramID" = d."ProgramID"
    LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
    LEFT JOIN LATERAL "rptbIncomeFee"(f."FamilyID", eff) h ON true
    LEFT JOIN LATERAL (SELECT x.* FROM "FamilyFees_FeeList"(f."FamilyID") x WHERE x."IncomeFeeID" = h."IncomeFeeID") fee ON true
    LEFT JOIN LATERAL (SELECT t.* FROM "spGetFamilyFee"(h."FamilyID", h."FamilyFeeEffectiveDate", h."Size", h."IncomeTotal", (SELECT g."FamilyFeeDescriptionID"
                       FROM "sfrmFamilyIncomeFee_GetFamilyFeeSchedule"(h."FamilyID", h."FamilyFeeEffectiveDate") g)) x JOIN "tlkpRateType" t ON t."RateTypeID" = x."RateTypeID") frt ON true
    LEFT JOIN LATERAL (SELECT coalesce(array_agg(dd."DayID"::int), '{}') days FROM "tlnkScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = d."ScheduleDetailID") dy ON true
    CROSS JOIN (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a
    WHERE (coalesce(cert, 0) = 0 OR s."ScheduleID" IN (SELECT x."ScheduleID" FROM "tcertSchedule" x WHERE x."CertificateID" = cert))
      AND (coalesce(cert, 0) <> 0 OR eff IS NULL OR (s."StartDate" <= eff AND coalesce(s."StopDate", eff) >= eff))
      AND (coalesce(div, 0) = 0 OR f."DivisionID" = div)
      AND (coalesce(fam, 0) = 0 OR f."FamilyID" = fam)
      AND (coalesce(prov, 0) = 0 OR s."ProviderID" = prov)
      AND (coalesce(kid, 0) = 0 OR c."ChildID" = kid)
$$;

-- The family certificates (all children of a family together, or one a child and provider (ReportFormat 2)), in the
-- order of their layouts' groups, which nest every sort column (specialist, program, parent, payee), so SortOption
-- orders nothing beyond them; then parent, family, provider, child.
CREATE OR REPLACE FUNCTION "srptCertificate_Family"("criEffectiveDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0,
    "criFamilyID" double precision DEFAULT NULL, "criProviderID" double precision DEFAULT NULL, "criChildID" double precision DEFAULT NULL,
    "criUserID" double precision DEFAULT NULL, "criPrintAddress" double precision DEFAULT NULL, "criSortOption" double precision DEFAULT NULL,
    "criReportFormat" double precision DEFAULT NULL, "criCalledFrom" double precision DEFAULT NULL, "criCertificateID" double precision DEFAULT 0)
RETURNS SETOF "rptbCertificateLine"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "rptbCertificateLines"("criEffectiveDate", "criDivisionID", "criFamilyID", "criProviderID", "criChildID", "criCertificateID") x
    ORDER BY x."SpecialistLastNameSort", x."SpecialistFirstNameSort", x."ProgramSort", CASE WHEN "criReportFormat" = 2 THEN NULL ELSE x."ParentLastNameSort" END,
             x."ProviderPayeeName", x."ProviderID", x."ParentLastNameSort", CASE WHEN "criReportFormat" = 2 THEN x."LastName" END,
             CASE WHEN "criReportFormat" = 2 THEN x."FirstName" END, CASE WHEN "criReportFormat" = 2 THEN NULL ELSE x."GroupID" END, x."ScheduleType",
             x."ParentLastName", x."FamilyID", x."ProviderID", x."LastName", x."ChildID", x."ScheduleID", x."ScheduleDetailID"
$$;

-- A certificate's schedule lines of a payment type (the rates of each), its co-payments and its fixed fees (the lines
-- marked fixed fee, on the schedule's start date, paid by the agency).
CREATE OR REPLACE FUNCTION "srptCertificate_Schedule"("criCertificateID" double precision DEFAULT 0, "criPaymentTypeCode" text DEFAULT NULL)
RETURNS TABLE ("ScheduleID" integer, "DayID" integer, "DayOfWeek" text, "StartTime" timestamp, "StopTime" timestamp, "Hours" numeric,
               "RateType" text, "FullTimeRate" numeric, "PartTimeRate" numeric, "Variable" boolean, "PayActualEnrolled" text)
LANGUAGE sql STABLE AS $$
    SELECT x."ScheduleID", g, to_char(date '2023-01-01' + g - 1, 'FMDay'), x."StartTime", x."StopTime", x."Hours", x."RateType", x."FullTimeRate",
           x."PartTimeRate", x."Variable", CASE WHEN x."PayActual" THEN 'Actual' WHEN x."PayEnrolled" THEN 'Enrolled' END
    FROM "rptbCertificateLines"(NULL, 0, 0, 0, 0, "criCertificateID") x
    JOIN "tblScheduleDetail" d ON d."ScheduleDetailID" = x."ScheduleDetailID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = d."PaymentTypeID"
    CROSS JOIN generate_series(1, 7) g
    WHERE ("criPaymentTypeCode" IS NULL OR pt."PaymentTypeCode" = "criPaymentTypeCode")
      AND EXISTS (SELECT 1 FROM "tlnkScheduleDetailDay" dd WHERE dd."ScheduleDetailID" = x."ScheduleDetailID" AND dd."DayID" = g)
    ORDER BY x."ScheduleID", g
$$;

CREATE OR REPLACE FUNCTION "srptCertificate_CoPay"("criCertificateID" double precision DEFAULT 0, "criPaymentTypeCode" text DEFAULT NULL)
RETURNS TABLE ("PaymentRateType" text, "FullTimeRate" numeric, "PartTimeRate" numeric, "FullTimeCoPay" numeric, "PartTimeCoPay" numeric)
LANGUAGE sql STABLE AS $$
    SELECT x."RateType", x."FullTimeRate", x."PartTimeRate", x."FullTimeCoPay", x."PartTimeCoPay"
    FROM "rptbCertificateLines"(NULL, 0, 0, 0, 0, "criCertificateID") x
    JOIN "tblScheduleDetail" d ON d."ScheduleDetailID" = x."ScheduleDetailID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = d."PaymentTypeID"
    WHERE "criPaymentTypeCode" IS NULL OR pt."PaymentTypeCode" = "criPaymentTypeCode"
$$;

CREATE OR REPLACE FUNCTION "srptCertificate_FixedFees"("criCertificateID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS TABLE ("FeeAmount" numeric, "FeeDate" timestamp, "PaidByParent" boolean)
LANGUAGE sql STABLE AS $$
    SELECT x."FullTimeRate", x."StartDate", false FROM "rptbCertificateLines"(NULL, 0, 0, 0, 0, "criCertificateID") x
    JOIN "tblScheduleDetail" d ON d."ScheduleDetailID" = x."ScheduleDetailID"
    WHERE d."FixedFee" AND ("criEffectiveDate" IS NULL OR x."StopDate" IS NULL OR x."StopDate" >= "criEffectiveDate")
$$;

-- The schedules a certificate prints: its own (tcertSchedule) with criCertificateID, else the schedules of the
-- division, family, child and provider criteria (0 or none for all); with the certificate's effective date, notes, creation
-- date and signature (the captured image, base64 in tcertCertificateImage).
CREATE OR REPLACE FUNCTION "rptbCertificateSchedules"(cert double precision, div double precision, fam double precision,
    kid double precision, prov double precision)
RETURNS TABLE ("ScheduleID" integer, "CertificateID" integer, "EffectiveDate" timestamp, "Notes" text, "CreationDate" timestamp, "Image" bytea)
LANGUAGE sql STABLE AS $$
    SELECT s."ScheduleID", t."CertificateID", t."EffectiveDate", t."Notes", t."CreationDate",
           (SELECT decode(i."Image", 'base64') FROM "tcertCertificateImage" i WHERE i."CertificateID" = t."CertificateID" AND i."Image" ~ '^[A-Za-z0-9+/=]+$' LIMIT 1)
    FROM "tblSchedule" s
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    LEFT JOIN "tcertCertificate" t ON t."CertificateID" = cert
    WHERE (coalesce(cert, 0) = 0 OR s."ScheduleID" IN (SELECT x."ScheduleID" FROM "tcertSchedule" x WHERE x."CertificateID" = cert))
      AND (coalesce(div, 0) = 0 OR f."DivisionID" = div)
      AND (coalesce(fam, 0) = 0 OR f."FamilyID" = fam)
      AND (coalesce(kid, 0) = 0 OR c."ChildID" = kid)
      AND (coalesce(prov, 0) = 0 OR s."ProviderID" = prov)
$$;

-- The office of the agency that a notice's footer names by number (tblAgency's AgencyID), with its address on one line.
CREATE OR REPLACE FUNCTION "rptbAgencyFooter"(n integer)
RETURNS TABLE ("Location" text, "Phone" text, "FaxNumber" text, "Website" text, addr text)
LANGUAGE sql STABLE AS $$
    SELECT a."Location", a."Phone", a."FaxNumber", a."Website", concat_ws(', ', a."Address1", a."City" || ', ' || a."State" || ' ' || a."ZipCode")
    FROM "tblAgency" a WHERE a."AgencyID" = n
$$;

-- The provider's notice that care ends: a line per schedule of the certificate, effective on the certificate's date
-- (else the schedule's stop date).
CREATE OR REPLACE FUNCTION "srptProviderNOATerm"("criCertificateID" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0,
    "criFamilyID" double precision DEFAULT 0, "criChildID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0)
RETURNS TABLE ("CertificateID" integer, "ScheduleID" integer, "ChildID" integer, "ChildFirstName" text, "ChildLastName" text, "FamilyID" integer,
               "FamilyFirstName" text, "FamilyLastName" text, "SecondaryFamilyFirstName" text, "SecondaryFamilyLastName" text, "ProviderID" integer,
               "ProviderName" text, "ProviderType" text, "ProviderAddress1" text, "ProviderAddress2" text, "ProviderCity" text, "ProviderState" text,
               "ProviderZipCode" text, "EffectiveDate" timestamp, "CreationDate" timestamp, "Notes" text, "ProgramName" text, "ContractingTech" text,
               "SpecialistName" text, "AgencyName" text, "AgencyAddress" text, "AgencyCity" text, "AgencyState" text, "AgencyZipCode" text,
               "AgencyPhone" text, "AgencyFaxNumber" text, "LogoFile" text, "Image" bytea, "FooterAgency1_Location" text,
               "FooterAgency1_Telephone" text, "FooterAgency1_Address" text, "FooterAgency1_Website" text, "FooterAgency2_Location" text,
               "FooterAgency2_Telephone" text, "FooterAgency2_TelephoneFax" text, "FooterAgency2_Address" text, "FooterAgency5_Location" text,
               "FooterAgency5_Telephone" text, "FooterAgency5_Address" text, "FooterAgency6_Location" text, "FooterAgency6_Telephone" text,
               "FooterAgency6_Address" text)
LANGUAGE sql STABLE AS $$
    SELECT cs."CertificateID", s."ScheduleID", c."ChildID", c."FirstName", c."LastName", f."FamilyID", f."PrimaryFirstName", f."PrimaryLastName",
           f."SecondaryFirstName", f."SecondaryLastName", p."ProviderID", p."ProviderName", ty."ProviderType", p."Address1", p."Address2", p."City",
           p."State", p."ZipCode", coalesce(cs."EffectiveDate", s."StopDate"), cs."CreationDate", cs."Notes",
           (("rptbScheduleProgram"(s."ScheduleID"))."ProgramName"), tech."FirstName" || ' ' || tech."LastName", fs."FirstName" || ' ' || fs."LastName",
           a."AgencyName", concat_ws(' ', a."Address1", a."Address2"), a."City", a."State", a."ZipCode", a."Phone", a."FaxNumber", a."LogoFile", cs."Image",
           a1."Location", a1."Phone", a1.addr, a1."Website", a2."Location", a2."Phone", concat_ws(' / Fax ', a2."Phone", a2."FaxNumber"), a2.addr,
           a5."Location", a5."Phone", a5.addr, a6."Location", a6."Phone", a6.addr
    FROM "rptbCertificateSchedules"("criCertificateID", "criDivisionID", "criFamilyID", "criChildID", "criProviderID") cs
    JOIN "tblSchedule" s ON s."ScheduleID" = cs."ScheduleID"
    JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    LEFT JOIN "tlkpProviderType" ty ON ty."ProviderTypeID" = p."ProviderTypeID"
    LEFT JOIN "tlkpSpecialist" tech ON tech."SpecialistID" = p."ProviderSpecialistID"
    LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") fs ON true
    CROSS JOIN (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a
    LEFT JOIN "rptbAgencyFooter"(1) a1 ON true LEFT JOIN "rptbAgencyFooter"(2) a2 ON true
    LEFT JOIN "rptbAgencyFooter"(5) a5 ON true LEFT JOIN "rptbAgencyFooter"(6) a6 ON true
    ORDER BY p."ProviderID", c."LastName", c."ChildID", s."ScheduleID"
$$;

-- A certificate's own lines (PrintCertificate); the criteria of the provider NOA screen narrow them.
CREATE OR REPLACE FUNCTION "srptCertificate_Default"("criCertificateID" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0,
    "criFamilyID" double precision DEFAULT 0, "criChildID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0)
RETURNS SETOF "rptbCertificateLine"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "rptbCertificateLines"(NULL, "criDivisionID", "criFamilyID", "criProviderID", "criChildID", "criCertificateID") x
    ORDER BY x."ProviderID", x."ChildID", x."ScheduleID", x."ScheduleDetailID"
$$;

-- The columns of a certificate's regular and vacation lines side by side (the IxroTo layouts).
DO $$ BEGIN
    IF to_regtype('"rptbCertificateSideBySide"') IS NULL THEN
        CREATE TYPE "rptbCertificateSideBySide" AS ("ScheduleID" integer, "ChildID" integer, "ChildName" text, "BirthDate" timestamp, "FamilyID" integer, "ParentName" text,
            "ParentAddress" text, "HomePhone" text, "WorkPhone" text, "ProviderID" integer, "ProviderName" text, "ProviderAddress" text,
            "ProviderMailingAddress" text, "ProviderPhoneNumber" text, "ProviderType" text, "PayeeName" text, "StartDate" timestamp,
            "StopDate" timestamp, "EffectiveDate" timestamp, "ProgramCode" text, "Memo" text, "SiblingDiscount" boolean, "FeeAmount" numeric,
            "FeeDate" timestamp, "RegularScheduleDetailID" integer, "RegularRateType" text, "RegularWeeklyHours" numeric,
            "RegularFullTimeRate" numeric, "RegularPartTimeRate" numeric, "RegularVariable" boolean, "RegularSunday" boolean,
            "RegularMonday" boolean, "RegularTuesday" boolean, "RegularWednesday" boolean, "RegularThursday" boolean, "RegularFriday" boolean,
            "RegularSaturday" boolean, "VacationScheduleDetailID" integer, "VacationRateType" text, "VacationWeeklyHours" numeric,
            "VacationFullTimeRate" numeric, "VacationPartTimeRate" numeric, "VacationVariable" boolean, "VacationSunday" boolean,
            "VacationMonday" boolean, "VacationTuesday" boolean, "VacationWednesday" boolean, "VacationThursday" boolean,
            "VacationFriday" boolean, "VacationSaturday" boolean, "SpecialistName" text, "SpecialistExtension" text, "AgencyName" text,
            "AgencyAddress" text, "AgencyPhone" text, "Image" bytea, "AgencyRepImage" bytea);
    END IF;
END $$;

-- IxroTo: a line per schedule and line number, the regular (payment type 01) and vacation (02) schedule lines side by side,
-- each with its days, with the schedule's fixed fee of that number.
CREATE OR REPLACE FUNCTION "srptCertificate_Default_4CsRenroRio"("criCertificateID" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0,
    "criFamilyID" double precision DEFAULT 0, "criChildID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0,
    "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS SETOF "rptbCertificateSideBySide"
LANGUAGE sql STABLE AS $$
    WITH x AS (SELECT l.*, coalesce(pt."PaymentTypeCode", '01') = '02' vac,
                      row_number() OVER (PARTITION BY l."ScheduleID", coalesce(pt."PaymentTypeCode", '01') = '02' ORDER BY l."ScheduleDetailID") n
               FROM "rptbCertificateLines"("criEffectiveDate", "criDivisionID", "criFamilyID", "criProviderID", "criChildID", "criCertificateID") l
               JOIN "tblScheduleDetail" d ON d."ScheduleDetailID" = l."ScheduleDetailID"
               LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = d."PaymentTypeID"),
    fees AS (SELECT f.*, row_number() OVER (PARTITION BY f."ScheduleID" ORDER BY f."FeeDate", f."ScheduleFeeID") n FROM "tblScheduleFee" f),
    lines AS (SELECT DISTINCT "ScheduleID", n FROM x)
    SELECT s."ScheduleID", s."ChildID", s."ChildName", s."BirthDate", s."FamilyID", s."ParentName", s."ParentAddress", f."PrimaryHomePhone",
           f."PrimaryWorkPhone", p."ProviderID", p."ProviderName", concat_ws(' ', p."Address1", p."Address2", p."City", p."State", p."ZipCode"),
           concat_ws(' ', p."MailAddress1", p."MailAddress2", p."MailCity", p."MailState", p."MailZipCode"), p."Phone", s."ProviderType",
           s."ProviderPayeeName", s."StartDate", s."StopDate", coalesce((SELECT t."EffectiveDate" FROM "tcertCertificate" t WHERE t."CertificateID" = "criCertificateID"),
           "criEffectiveDate", s."StartDate"), s."ProgramCode", s."Memo", s."SiblingDiscount", fe."FeeAmount", fe."FeeDate",
           r."ScheduleDetailID", r."RateType", r."TotalHours", r."FullTimeRate", r."PartTimeRate", r."Variable", r."Sunday", r."Monday", r."Tuesday",
           r."Wednesday", r."Thursday", r."Friday", r."Saturday", v."ScheduleDetailID", v."RateType", v."TotalHours", v."FullTimeRate", v."PartTimeRate",
           v."Variable", v."Sunday", v."Monday", v."Tuesday", v."Wednesday", v."Thursday", v."Friday", v."Saturday", s."SpecialistName", sp."Extension",
           s."AgencyName", concat_ws(' ', s."Address1", s."AgencyCSZ"), s."AgencyPhone", s."Image", NULL::bytea
    FROM lines l
    JOIN LATERAL (SELECT * FROM x WHERE x."ScheduleID" = l."ScheduleID" ORDER BY x.vac, x.n LIMIT 1) s ON true
    JOIN "tblFamily" f ON f."FamilyID" = s."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
    LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") fs ON true
    LEFT JOIN "tlkpSpecialist" sp ON sp."SpecialistID" = fs."SpecialistID"
    LEFT JOIN x r ON r."ScheduleID" = l."ScheduleID" AND r.n = l.n AND NOT r.vac
    LEFT JOIN x v ON v."ScheduleID" = l."ScheduleID" AND v.n = l.n AND v.vac
    LEFT JOIN fees fe ON fe."ScheduleID" = l."ScheduleID" AND fe.n = l.n
    ORDER BY p."ProviderID", s."ChildID", l."ScheduleID", l.n
$$;


-- The columns of a certificate's line a day (the ELRATIA layouts).
DO $$ BEGIN
    IF to_regtype('"rptbCertificateDay"') IS NULL THEN
        CREATE TYPE "rptbCertificateDay" AS ("CertificateID" integer, "ScheduleID" integer, "ChildID" integer, "ChildFirstName" text, "ChildLastName" text, "BirthDate" timestamp,
            "FamilyID" integer, "PrimaryFirstName" text, "PrimaryLastName" text, "SecondaryFirstName" text, "SecondaryLastName" text,
            "FamilyAddress1" text, "FamilyAddress2" text, "ProviderID" integer, "ProviderName" text, "PayeeName" text, "ProviderType" text,
            "ProviderAddress1" text, "ProviderAddress2" text, "ProviderMainCSZ" text, "MailAddress1" text, "MailAddress2" text,
            "ProviderMailCSZ" text, "ProviderPhone" text, "StartDate" timestamp, "StopDate" timestamp, "PayEnrolled" boolean, "PayActual" boolean,
            "WeekDay" text, "TimeInOut" text, "Hours" numeric, "Variable" boolean, "VariableHours" numeric, "ContractedHours" numeric,
            "PaymentType" text, "Memo" text, "CertificateText" text, "SpecialistFirstName" text, "SpecialistLastName" text, "Address1" text,
            "Address2" text, "AgencyCSZ" text, "Phone" text, "Image" bytea);
    END IF;
END $$;

-- ELRATIA: a line per day of each schedule line of the certificate (else of the criteria on the effective date), with
-- its times in and out, its payment type and the certificate's texts; _All for the family certificates.
CREATE OR REPLACE FUNCTION "srptCertificate_ELRATIA_CAREnet"("criCertificateID" double precision DEFAULT 0, "criDivisionID" double precision DEFAULT 0,
    "criFamilyID" double precision DEFAULT 0, "criChildID" double precision DEFAULT 0, "criProviderID" double precision DEFAULT 0,
    "criEffectiveDate" timestamp DEFAULT NULL)
RETURNS SETOF "rptbCertificateDay"
LANGUAGE sql STABLE AS $$
    SELECT nullif("criCertificateID", 0)::int, x."ScheduleID", x."ChildID", x."FirstName", x."LastName", x."BirthDate", x."FamilyID",
           f."PrimaryFirstName", f."PrimaryLastName", f."SecondaryFirstName", f."SecondaryLastName", f."Address1", f."Address2", p."ProviderID",
           p."ProviderName", x."ProviderPayeeName", x."ProviderType", p."Address1", p."Address2", concat_ws(' ', p."City", p."State", p."ZipCode"),
           p."MailAddress1", p."MailAddress2", concat_ws(' ', p."MailCity", p."MailState", p."MailZipCode"), p."Phone", x."StartDate", x."StopDate",
           x."PayEnrolled", x."PayActual", to_char(date '2023-01-01' + g - 1, 'FMDay'),
           to_char(x."StartTime", 'FMHH12:MI AM') || ' - ' || to_char(x."StopTime", 'FMHH12:MI AM'), x."Hours", x."Variable",
           CASE WHEN x."Variable" THEN x."WeeklyHours" END, x."TotalHours", pt."PaymentType", x."Memo",
           (SELECT string_agg(t."CertificateText", E'\n') FROM "srptCertificate_Text"(false) t), sp."FirstName", sp."LastName", a."Address1", a."Address2",
           x."AgencyCSZ", x."AgencyPhone", NULL::bytea
    FROM "rptbCertificateLines"("criEffectiveDate", "criDivisionID", "criFamilyID", "criProviderID", "criChildID", "criCertificateID") x
    JOIN "tblScheduleDetail" d ON d."ScheduleDetailID" = x."ScheduleDetailID"
    LEFT JOIN "tlkpPaymentType" pt ON pt."PaymentTypeID" = d."PaymentTypeID"
    JOIN "tblFamily" f ON f."FamilyID" = x."FamilyID"
    JOIN "tblProvider" p ON p."ProviderID" = x."ProviderID"
    LEFT JOIN LATERAL "rptbSpecialist"(f."FamilyID") sp ON true
    CROSS JOIN (SELECT * FROM "tblAgency" ORDER BY "AgencyID" LIMIT 1) a
    CROSS JOIN generate_series(1, 7) g
    WHERE (ARRAY[x."Sunday", x."Monday", x."Tuesday", x."Wednesday", x."Thursday", x."Friday", x."Saturday"])[g]
    ORDER BY x."ProviderID", x."ChildID", x."ScheduleID", x."ScheduleDetailID", g
$$;

CREATE OR REPLACE FUNCTION "srptCertificate_ELRATIA_All"("criEffectiveDate" timestamp DEFAULT NULL, "criDivisionID" double precision DEFAULT 0,
    "criFamilyID" double precision DEFAULT NULL, "criProviderID" double precision DEFAULT NULL, "criChildID" double precision DEFAULT NULL,
    "criUserID" double precision DEFAULT NULL)
RETURNS SETOF "rptbCertificateDay"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "srptCertificate_ELRATIA_CAREnet"(0, "criDivisionID", "criFamilyID", "criChildID", "criProviderID", "criEffectiveDate")
$$;

-- The family certificates in the IxroTo layout (a certificate's own, or the criteria on the effective date).
CREATE OR REPLACE FUNCTION "srptCertificate_Family_4CsRenroRio"("criCertificateID" double precision DEFAULT 0, "criEffectiveDate" timestamp DEFAULT NULL,
    "criDivisionID" double precision DEFAULT 0, "criFamilyID" double precision DEFAULT NULL, "criProviderID" double precision DEFAULT NULL,
    "criChildID" double precision DEFAULT NULL)
RETURNS SETOF "rptbCertificateSideBySide"
LANGUAGE sql STABLE AS $$
    SELECT * FROM "srptCertificate_Default_4CsRenroRio"("criCertificateID", "criDivisionID", "criFamilyID", "criChildID", "criProviderID", "criEffectiveDate")
$$;

