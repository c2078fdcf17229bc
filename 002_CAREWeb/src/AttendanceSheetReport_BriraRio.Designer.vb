<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceSheetReport_BriraRio
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents Box325 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Line414 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line415 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line416 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line419 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line420 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line421 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line422 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtDayOfWeek As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
