<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NineDataElementsReport_TALREVAN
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
    Friend WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtPrimaryName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSecondaryName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtPrimaryHomePhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSecondaryHomePhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtPrimaryCell As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSecondaryCell As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line46 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line47 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line48 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line49 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line50 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line51 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line52 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line83 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line84 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line85 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line86 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line87 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line88 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line100 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line102 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents subChildHours As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents subChildBirthday As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents txtFamilySize As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtIncome As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label113 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label199 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents subEmploymentSchool As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents subEmploymentSchool2 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents subProvider As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents txtCity As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line213 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label214 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtState As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line216 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label217 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line219 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents subRates As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents Label200 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line97 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label227 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line228 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label239 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label241 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label243 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label468 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label469 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label470 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents subIncome As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents Line246 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line247 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label248 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label249 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label463 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class
