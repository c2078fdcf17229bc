<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AttendanceSheetReport_LANTEMEX
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents Box325 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Line414 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line415 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line416 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line418 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line419 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line420 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line421 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line422 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtDayOfWeek As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line584 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line588 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line598 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
