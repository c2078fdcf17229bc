<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceSummaryReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtEnrolledDays As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPresent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtExcusedAbsences As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSpecialNeedCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFullTimePlus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAttendedDays As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFullTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtThreeQuarterTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHalfTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtUnExcusedAbsences As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtUnAdjustedCDEs As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtNonReimbersedDays As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTotalDays As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtNonErolledDays As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text365 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtGrandTotalCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtDateRange As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line204 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Box269 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label270 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line271 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label272 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
