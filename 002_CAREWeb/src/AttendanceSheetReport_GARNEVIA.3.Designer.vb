Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_GARNEVIA
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Box700 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box593 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label607 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label608 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label610 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label611 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label613 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label615 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line620 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line621 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line623 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line676 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line679 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box325 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtDayOfMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line414 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line415 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line419 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line420 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line630 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box702 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents DayOfWeek As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label597 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text601 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label602 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text603 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box479 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtFixedFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents txtDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text579 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text442 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text575 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label474 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text573 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text574 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtScheduleStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text694 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label695 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label696 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text697 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label698 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text700 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text701 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label721 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text722 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyFeeType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFamilyFee As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPartTimeFeeRateType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label494 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label584 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFT As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPT As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label685 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text686 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text687 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text688 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegPartTimeRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegFullTimeRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacPartTimeRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacFullTimeRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label581 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
