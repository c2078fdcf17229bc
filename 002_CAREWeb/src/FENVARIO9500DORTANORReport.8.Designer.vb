Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class FENVARIO9500DORTANORReport
    Inherits GrapeCity.ActiveReports.SectionReport


    Private WithEvents TextBox87 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox128 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox142 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox143 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox144 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox145 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox146 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox147 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox148 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox149 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox150 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox151 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox152 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox153 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox155 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox156 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox157 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox158 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHeaderTittle As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtGroupHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSectionIPartII As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box1066 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape50 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape51 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape52 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape53 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label299 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label295 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label298 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSectionFlag As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSectionIIPartII As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblDayOfEnroll As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box277 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtCert_Header As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents DaysOfAttendanceHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DaysOfAttendanceFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DaysOfOperationHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DaysOfOperationFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DaysOfEnrollmentHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DaysOfEnrollmentFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents lblNoNonCertifiedChildren_First As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblNoNonCertifiedChildren As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPriorPeriodDaysOfAttendance As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCurrentDaysOfAttendance As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDaysOfAttendanceC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1164 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1166 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1168 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1169 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDaysOfOperationC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCurrentDaysOfOperation As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPriorDaysOfOperation As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1152 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1154 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1156 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1157 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1160 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox161 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line38 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line39 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line41 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox162 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox83 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
