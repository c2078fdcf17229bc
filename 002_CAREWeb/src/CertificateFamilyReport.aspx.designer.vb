<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CertificateFamilyReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Friend WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtNoDetail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStopTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDailyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFTCoPay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPTCoPay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line319 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line323 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtScheduleDetailID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label446 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtBarcode As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
