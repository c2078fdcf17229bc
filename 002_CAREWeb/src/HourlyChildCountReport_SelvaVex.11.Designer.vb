Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Document.Drawing
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class HourlyChildCountReport_SelvaVex
	Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label426 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtMaximumEnrollment2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label433 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDifference1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDifference0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaximumEnrollment0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label1134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents tot0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents tot21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
