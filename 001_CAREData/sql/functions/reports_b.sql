-- CARE report procedures as PostgreSQL functions (report jobs J121–J150: CD-9608, CDD-801, certificates, check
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

-- J126: the schedules of a division that overlap the dates, with their certificate status.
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

-- J145: a family's notes dated in the range.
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

-- J140: the families whose enhanced referral (ST-101) is dated in the month.
CREATE OR REPLACE FUNCTION "srptEnhancedReferralListing"("criStartDate" timestamp DEFAULT NULL, "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("PrimaryLastName" text, "PrimaryFirstName" text, "CaseNumber" text)
LANGUAGE sql STABLE AS $$
    SELECT DISTINCT f."PrimaryLastName", f."PrimaryFirstName", f."CaseNumber"
    FROM "tlnkFamilyST101" r JOIN "tblFamily" f ON f."FamilyID" = r."FamilyID"
    WHERE r."EnhancedReferralDate" >= "criStartDate" AND r."EnhancedReferralDate" < "criStopDate" + interval '1 day'
    ORDER BY 1, 2
$$;

-- J138: the children scheduled in each classroom in the dates (agency-owned centers with AgencyOwnedCenter 1),
-- with the classroom's count of children.
CREATE OR REPLACE FUNCTION "srptMealCount"("criDivisionID" double precision DEFAULT 0, "criAgencyOwnedCenter" double precision DEFAULT 1,
    "criProviderID" double precision DEFAULT 0, "criClassroomID" double precision DEFAULT 0, "criStartDate" timestamp DEFAULT NULL,
    "criStopDate" timestamp DEFAULT NULL)
RETURNS TABLE ("ProviderID" integer, "ClassroomID" integer, "ProviderName" text, "ClassName" text, "ChildName" text, "ReferralCount" bigint)
LANGUAGE sql STABLE AS $$
    SELECT x.*, count(*) OVER (PARTITION BY x."ProviderID", x."ClassroomID") FROM (
        SELECT DISTINCT p."ProviderID", cl."ClassroomID", p."ProviderName", cl."ClassName", c."LastName" || ', ' || c."FirstName"
        FROM "tblSchedule" s
        JOIN "tblChild" c ON c."ChildID" = s."ChildID"
        JOIN "tblFamily" f ON f."FamilyID" = c."FamilyID"
        JOIN "tblProvider" p ON p."ProviderID" = s."ProviderID"
        JOIN "tblClassroom" cl ON cl."ClassroomID" = s."ClassroomID"
        WHERE (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
          AND (coalesce("criAgencyOwnedCenter", 0) <> 1 OR p."AgencyOwnedCenter")
          AND (coalesce("criProviderID", 0) = 0 OR s."ProviderID" = "criProviderID")
          AND (coalesce("criClassroomID", 0) = 0 OR s."ClassroomID" = "criClassroomID")
          AND s."StartDate" <= coalesce("criStopDate", s."StartDate") AND coalesce(s."StopDate", "criStartDate") >= coalesce("criStartDate", s."StopDate")) x
    ORDER BY 3, 4, 5
$$;

-- Families (FamilyTermStatus / TerminationStatus): 0 active, 1 terminated as of the effective date, 2 both.
CREATE OR REPLACE FUNCTION "rptbTermMatch"(st double precision, term timestamp, eff timestamp)
RETURNS boolean
LANGUAGE sql IMMUTABLE AS $$
    SELECT coalesce(st, 2) = 2 OR (st = 1) = (term IS NOT NULL AND term <= coalesce(eff, now()))
$$;

-- J129: the children who reach the age criChildAge between the dates.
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

-- J128: each child's absences of a type in the dates: the number of absence days (clipped to the dates), for children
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

-- J134: the absent scheduled weekdays that belong to a run of at least criConsecutiveEnrolledDaysAbsentCount consecutive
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

-- J143: the evening/weekend schedule lines active on the effective date (all schedule lines with IncludeAllSchedules).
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
           d."Weekend", NOT d."Weekend", NOT d."Weekend", NOT d."Weekend", NOT d."Weekend", NOT d."Weekend", d."Weekend",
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
    WHERE (d."Evening" OR d."Weekend" OR coalesce("criIncludeAllSchedules", false))
      AND (coalesce("criDivisionID", 0) = 0 OR f."DivisionID" = "criDivisionID")
      AND (coalesce("criSpecialistID", 0) = 0 OR sp."SpecialistID" = "criSpecialistID")
      AND (coalesce("criProgramID", 0) = 0 OR d."ProgramID" = "criProgramID")
      AND ("criEffectiveDate" IS NULL OR ("criEffectiveDate" >= s."StartDate" AND "criEffectiveDate" <= coalesce(s."StopDate", "criEffectiveDate")))
    ORDER BY 19, c."LastName", c."FirstName", s."StartDate"
$$;
