Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class AttendanceSheetReport_TALREVAN_DailySignature
    Inherits GrapeCity.ActiveReports.SectionReport


#Region "ActiveReport Designer generated code"
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Label397 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box331 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box336 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line290 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line291 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line292 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line293 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line295 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line296 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtDay1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
#End Region


End Class
