Partial Class FamilyFeeProjectionReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ProgramNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PendingProgramTotalHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PendingProgramTotalFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FamilyNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PendingHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PendingFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtProgramCounter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyCountLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramJulActual As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramJulProj As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildCountLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
