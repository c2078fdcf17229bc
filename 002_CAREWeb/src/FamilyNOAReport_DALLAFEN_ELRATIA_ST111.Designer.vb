<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents Line272 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text281 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text282 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text283 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Comments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label321 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label322 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text323 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text324 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text325 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text326 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text327 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text328 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line329 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line330 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line331 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line332 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line333 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line334 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
