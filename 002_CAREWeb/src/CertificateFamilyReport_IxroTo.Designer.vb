<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CertificateFamilyReport_IxroTo
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents txtRegularRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegularWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegularFullTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegularPartTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line319 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtRegularScheduleDetailID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label326 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label327 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line78 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtVacationRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacationWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacationFullTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacationPartTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label404 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label405 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line456 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtVacationScheduleDetailID As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
