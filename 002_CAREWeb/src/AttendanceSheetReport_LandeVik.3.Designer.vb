Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_LandeVik
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ProviderNameIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents MonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents MonthFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text760 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text761 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label589 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPrimaryParent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label480 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label494 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label585 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label586 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label600 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label602 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line603 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line604 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label607 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label608 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label610 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label612 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label614 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label615 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box672 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label673 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line675 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label678 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDOB As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label682 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label753 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text471 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label484 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label754 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text587 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label670 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text671 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label755 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
End Class
