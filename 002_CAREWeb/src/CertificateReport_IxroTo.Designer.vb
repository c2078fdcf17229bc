<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CertificateReport_IxroTo
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents lblAmendment As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblCertificate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line263 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line153 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtSpecialistExt As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label425 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line426 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents subText As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents lblAmendmentText As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lnCaseManager As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lnApproval As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lblCaseManager As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblApproval As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblCaseManagerDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblApprovalDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label446 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
