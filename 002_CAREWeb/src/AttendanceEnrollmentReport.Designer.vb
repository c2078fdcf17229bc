<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceEnrollmentReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAttendanceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtScheduledHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtActualHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVariance As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSpecialNeed As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFullTimePlus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAbesenceReason As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFullTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtThreeQuarterTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHalfTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text321 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text322 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text323 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text324 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDateRange As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line204 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtAppliedAdjustmentFactors As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
