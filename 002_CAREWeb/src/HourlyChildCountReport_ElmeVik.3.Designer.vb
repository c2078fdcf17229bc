Partial Public Class HourlyChildCountReport_ElmeVik
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TypeIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TypeIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label426 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtMaximumEnrollment As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text428 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label429 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text431 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label433 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFooterFlag As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtClassroom As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text463 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtClassroomID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label530 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblChildName As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
