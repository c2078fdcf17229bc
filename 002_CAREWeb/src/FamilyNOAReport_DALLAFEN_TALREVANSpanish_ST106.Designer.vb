<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST106

    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBirthDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStartStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDayString As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHoursPaymentType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFeesString As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRowNum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtApprovedPaymentRates As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label542 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label543 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text544 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text546 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text547 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text548 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line428 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
