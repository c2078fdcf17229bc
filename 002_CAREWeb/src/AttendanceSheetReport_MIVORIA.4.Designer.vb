Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_MIVORIA
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents AttendanceSheetIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents AttendanceSheetIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text760 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text761 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text532 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text533 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line537 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line538 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label539 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label557 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label558 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label633 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label634 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label635 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label636 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label637 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label638 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label639 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label640 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label641 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line642 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line643 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line644 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line645 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line646 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line647 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line648 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line649 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label650 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label651 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label652 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label653 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label654 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label658 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label659 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label660 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line661 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line662 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line663 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line664 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box665 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label666 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box667 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label669 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label672 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box673 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label677 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label678 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line689 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line690 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtReceivedBy As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text579 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text575 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text442 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text446 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text447 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
