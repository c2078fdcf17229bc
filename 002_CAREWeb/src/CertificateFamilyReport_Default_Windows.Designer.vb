Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CertificateFamilyReport_Default_Windows
    Inherits GrapeCity.ActiveReports.SectionReport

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
