-- The child-care schedule's sub-screens (fixed fees, NOA/certificates, compliance).

-- ScheduleNOACertificateRepository.Delete (the schedule's NOA/certificate tab): the certificate goes with its schedule
-- lines, images and required documents; the deletion is noted in the audit log under the user.
CREATE OR REPLACE FUNCTION "spmCertificate_Delete"("criCertificateID" integer DEFAULT NULL, "criUserID" integer DEFAULT NULL)
RETURNS void LANGUAGE plpgsql AS $$
BEGIN
    PERFORM "sinsAuditLog"("criUserID", 'Certificate', 'Delete', c."FamilyID", s."ChildID", s."ScheduleID", s."ProviderID",
        'ID=' || s."CertificateID" || ';EffectiveDate: ' || to_char(t."EffectiveDate", 'MM/DD/YYYY'))
    FROM "tcertSchedule" s JOIN "tcertCertificate" t USING ("CertificateID") LEFT JOIN "tblChild" c ON c."ChildID" = s."ChildID"
    WHERE s."CertificateID" = "criCertificateID";
    DELETE FROM "tlnkProviderNOARequiredDocument" WHERE "CertificateID" = "criCertificateID";
    DELETE FROM "tcertCertificateImage" WHERE "CertificateID" = "criCertificateID";
    DELETE FROM "tcertSchedule" WHERE "CertificateID" = "criCertificateID";
    DELETE FROM "tcertCertificate" WHERE "CertificateID" = "criCertificateID";
END
$$;
