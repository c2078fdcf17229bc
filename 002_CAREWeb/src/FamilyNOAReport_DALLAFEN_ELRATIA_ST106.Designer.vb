<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST106
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBirthDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtScheduleStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtScheduleStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRateTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRateUnits As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblPer As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text503 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label504 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label505 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text506 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text507 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label508 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFixedFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label317 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label318 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtDateOfNotice As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line345 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label383 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label385 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label387 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label436 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label437 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
