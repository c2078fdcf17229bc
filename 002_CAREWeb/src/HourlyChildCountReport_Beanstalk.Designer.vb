<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HourlyChildCountReport_Beanstalk
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtTime3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTime5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
