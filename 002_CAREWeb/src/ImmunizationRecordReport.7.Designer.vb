Partial Public Class ImmunizationRecordReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents RecordHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents RecordFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents InstructionsHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents InstructionsFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box530 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line482 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line485 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
End Class
