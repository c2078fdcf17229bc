<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_Bananas
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents txtDayOfMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents shadingBox As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Line414 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line415 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line417 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line420 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line422 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line630 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line631 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line632 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text697 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
