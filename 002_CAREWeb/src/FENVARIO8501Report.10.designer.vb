Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class FENVARIO8501Report
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtColumnD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtColumnA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtColumnB As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtColumnC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtColumnE As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1082 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1083 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1084 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1085 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1086 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1106 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1107 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1108 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtCertifiedFlag As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents SectionHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SectionFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents NoNonCertifiedChildrenHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents NoNonCertifiedChildrenFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FenroTra_Header As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents NorveVio_Header As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCounty As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtReportYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtContractNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubtitle_FenroTra As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblFiscalAnalyst As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblContractor As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtContractor As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFENVARIOAnalyst As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtReportMonthEnding As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVendorCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubtitle As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents txtSubtitle_ValdeDor As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Box18 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Section10Footer As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox88 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox89 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox90 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox91 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox92 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox93 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox94 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox95 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox96 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox97 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape13 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape14 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape15 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape16 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label95 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
