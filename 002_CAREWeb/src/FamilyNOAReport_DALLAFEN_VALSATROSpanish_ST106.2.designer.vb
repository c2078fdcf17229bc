Partial Public Class FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST106

    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Header1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Footer1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label368 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label150 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label346 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label347 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label349 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderCity As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label351 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label354 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label356 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label358 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyCity As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label360 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label363 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label365 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label367 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label390 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label391 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label395 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyRepresentative As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label398 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtParticipantName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label497 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label500 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text501 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line528 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Header2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label406 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label503 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label506 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Footer2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents NoaPageHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label317 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label318 As GrapeCity.ActiveReports.SectionReportModel.Label

End Class
