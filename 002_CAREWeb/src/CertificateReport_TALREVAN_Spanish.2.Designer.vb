Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CertificateReport_TALREVAN_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtRegularStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegularWeekDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegularStopTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationWeekDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationStopTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFixedFeeType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents lnDayTime As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lnVDayTime As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lnFixedFeeLabels As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents NotesFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents RMRFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents OtherRatesFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TotalHoursFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtNoFixedFees_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVacWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label174 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFeeTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFixedFeeTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProviderNOAReport_OtherRates As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label225 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line226 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label227 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label228 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line230 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label232 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label234 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line235 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CertificateReport_TALREVAN_RMR_Spanish As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents GroupHeader5 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lnFixedFee_3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeDescription As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeAmount As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
