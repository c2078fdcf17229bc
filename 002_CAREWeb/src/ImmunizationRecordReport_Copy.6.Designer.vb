Partial Class ImmunizationRecordReport_Copy
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents RecordHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents RecordFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents InstructionsHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents InstructionsFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
