<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ImmunizationRecordReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents Text218 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text223 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text229 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text231 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text235 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text238 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text240 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text219 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text224 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text230 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text232 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text236 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text239 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text220 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text221 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text225 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text226 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text227 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text228 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text233 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text237 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text244 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line250 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line251 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line252 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label188 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line37 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
