<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FamilyFeeStatementReport_DradeRen
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents txtInvoiceID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtInvoiceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCredit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBalance As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPrior As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCurrent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFeeStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFeeStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStatementPeriodEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStatementPeriodSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblStatementHeader As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
