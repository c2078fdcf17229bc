<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ChildCareServiceAgreementReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents Sunday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Monday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Tuesday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Wednesday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Thursday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Friday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Saturday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StopTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Hours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents WeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Breakfast As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Lunch As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Snack As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Dinner As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFullFeeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPrivate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblFullFeeRate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents AgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblFullTimeRate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblPartTimeRate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents FamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ParentAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ParentCity As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ParentState As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtParentZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line53 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line54 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line59 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line55 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line56 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line57 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line58 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text60 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text62 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text64 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text66 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text70 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line72 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line73 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line74 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line75 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line76 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
