-- CARE procedures as PostgreSQL functions: those the report classes call for their sub-reports.
-- Named and parametered as the code calls them.

-- The certificate text paragraphs (Setup › Certificate texts) that CertificateReport_Text prints under a
-- certificate: the original's texts, or with criAmendment the amendment's; English or Spanish.
CREATE OR REPLACE FUNCTION "srptCertificate_Text"("criAmendment" boolean DEFAULT NULL)
RETURNS TABLE ("CertificateText" text)
LANGUAGE sql STABLE AS $$
    SELECT t."CertificateText" FROM "tlkpCertificateText" t
    WHERE t."Amendment" = coalesce("criAmendment", false)
    ORDER BY t."CertificateTextID"
$$;

CREATE OR REPLACE FUNCTION "srptCertificate_Text_Spanish"("criAmendment" boolean DEFAULT NULL)
RETURNS TABLE ("CertificateText" text)
LANGUAGE sql STABLE AS $$
    SELECT t."CertificateTextSpanish" FROM "tlkpCertificateText" t
    WHERE t."Amendment" = coalesce("criAmendment", false)
    ORDER BY t."CertificateTextID"
$$;
