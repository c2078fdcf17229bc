<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class VoucherHistoryReport_ChildMonth
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Friend WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtReportDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text82 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text83 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text84 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text119 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text120 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text107 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label144 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox39 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
