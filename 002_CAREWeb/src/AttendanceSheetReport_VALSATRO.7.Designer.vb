Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Partial Public Class AttendanceSheetReport_VALSATRO
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Line537 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line538 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label539 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label633 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label636 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line649 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label660 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line664 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box665 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label666 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSpecialistInitials As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegSun As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacSun As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegTue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacTue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegThu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacThu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegSat As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegMon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacMon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegWed As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacWed As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegFri As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacFri As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacSat As GrapeCity.ActiveReports.SectionReportModel.TextBox


    Private WithEvents Label464 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label465 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label466 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label467 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label468 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label469 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label470 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box479 As GrapeCity.ActiveReports.SectionReportModel.Shape

    Private WithEvents txtScheduleStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtScheduleStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label686 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line687 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label688 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label689 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label690 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line691 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label692 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line693 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label694 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line695 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line698 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label699 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box700 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label701 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label702 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRegularRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegularRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label724 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label725 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label726 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label727 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label728 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label729 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label730 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box731 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label732 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label733 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVacationRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtTotalRegSunHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalRegTueHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalRegThuHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalRegSatHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalRegMonHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalRegWedHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalRegFriHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalVacSunHours As GrapeCity.ActiveReports.SectionReportModel.TextBox


End Class
