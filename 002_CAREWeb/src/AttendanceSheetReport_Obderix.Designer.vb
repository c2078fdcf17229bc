<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AttendanceSheetReport_Obderix
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents txtDayOfMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Box325 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Line414 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line415 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line417 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line419 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line420 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line422 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line629 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line630 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line631 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line632 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
