<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CertificateFamilyReport_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Friend WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtNoDetail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtREgWeekDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegularStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegularStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegularHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtREgRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegFullTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegPartTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegVariable As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacationWeekDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacationStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacationStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacationHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacationRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacFullTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacPartTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacVariable As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line345 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line346 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line348 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtRegFullTimeCoPay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegPartTimeCoPay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacFullTimeCoPay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacPartTimeCoPay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegPayActualEnrolled As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacPayActualEnrolled As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegularVacationID As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
