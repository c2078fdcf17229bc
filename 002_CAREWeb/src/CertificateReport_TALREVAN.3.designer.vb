Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CertificateReport_TALREVAN
    Inherits SectionReport

    Private WithEvents Detail As Detail
    Private WithEvents txtRegularStartTime As TextBox
    Private WithEvents txtRegularWeekDay As TextBox
    Private WithEvents txtRegularStopTime As TextBox
    Private WithEvents txtVacationStartTime As TextBox
    Private WithEvents txtVacationWeekDay As TextBox
    Private WithEvents txtVacationStopTime As TextBox
    Private WithEvents txtFeeDate As TextBox
    Private WithEvents txtFeeDescription As TextBox
    Private WithEvents txtTotalAmount As TextBox
    Private WithEvents txtFixedFeeType As TextBox
    Private WithEvents PageHeader As PageHeader
    Private WithEvents lnDayTime As Line
    Private WithEvents lnVDayTime As Line
    Private WithEvents lnFixedFeeLabels As Line
    Private WithEvents PageFooter As PageFooter
    Private WithEvents GroupHeader1 As GroupHeader
    Private WithEvents NotesFooter As GroupFooter
    Private WithEvents GroupHeader2 As GroupHeader
    Private WithEvents RMRFooter As GroupFooter
    Private WithEvents Label2 As Label
    Private WithEvents Line2 As Line
    Private WithEvents GroupHeader3 As GroupHeader
    Private WithEvents OtherRateFooter As GroupFooter
    Private WithEvents GroupHeader4 As GroupHeader
    Private WithEvents TotalHoursFooter As GroupFooter
    Private WithEvents lblFixedFeeTotal As Label
    Private WithEvents Label5 As Label
    Private WithEvents Label6 As Label
    Private WithEvents TextBox1 As TextBox
    Private WithEvents TextBox2 As TextBox
    Private WithEvents TextBox3 As TextBox
    Private WithEvents ProviderNOAReport_OtherRates As SubReport
    Private WithEvents Label225 As Label
    Private WithEvents Line226 As Line
    Private WithEvents Label227 As Label
    Private WithEvents Label228 As Label
    Private WithEvents Label229 As Label
    Private WithEvents Line230 As Line
    Private WithEvents Label231 As Label
    Private WithEvents Label232 As Label
    Private WithEvents txtNotes As TextBox
    Private WithEvents CertificateReport_TALREVAN_RMR As SubReport
    Private WithEvents GroupHeader5 As GroupHeader
    Private WithEvents GroupFooter1 As GroupFooter
    Private WithEvents Line1 As Line
    Private WithEvents Line3 As Line
    Private WithEvents lnFixedFee_3 As Line
    Private WithEvents NOAPageHeader As GroupHeader
    Private WithEvents GroupFooter2 As GroupFooter
    Private WithEvents Label3 As Label
    Private WithEvents Line5 As Line
    Private WithEvents TextBox4 As TextBox
    Private WithEvents Label7 As Label
    Private WithEvents TextBox5 As TextBox
    Private WithEvents Label9 As Label
    Private WithEvents TextBox6 As TextBox
    Private WithEvents Label10 As Label
    Private WithEvents TextBox7 As TextBox
    Private WithEvents TextBox8 As TextBox
    Private WithEvents TextBox9 As TextBox
    Private WithEvents TextBox10 As TextBox
    Private WithEvents Label11 As Label
    Private WithEvents TextBox11 As TextBox
    Private WithEvents Label12 As Label
    Private WithEvents TextBox12 As TextBox
    Private WithEvents Label13 As Label
    Private WithEvents TextBox13 As TextBox
    Private WithEvents Label14 As Label
End Class
