<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HourlyFTRateReport

	Inherits GrapeCity.ActiveReports.SectionReport

	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	Friend WithEvents RegionalMarketRateID As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents RateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Text36 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Text37 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Text38 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Text39 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtFullTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Text44 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
	Friend WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents txtPrintDate As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	Private WithEvents txtPageNumber As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HourlyFTRateReport))
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.RegionalMarketRateID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.RateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text36 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text38 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtFullTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text44 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.txtPrintDate = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
		Me.txtPageNumber = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
		Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
		Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RegionalMarketRateID, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RateType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text36, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text37, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text38, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text39, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFullTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text44, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'PageHeader
		'
		Me.PageHeader.BackColor = System.Drawing.Color.White
		Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Line2})
		Me.PageHeader.Name = "PageHeader"
		'
		'Label1
		'
		Me.Label1.Height = 0.2292!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 0!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; text-align: left"
		Me.Label1.Tag = ""
		Me.Label1.Text = "Provider"
		Me.Label1.Top = 0!
		Me.Label1.Width = 1.9583!
		'
		'Label2
		'
		Me.Label2.Height = 0.2292!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 2.0!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; text-align: left"
		Me.Label2.Tag = ""
		Me.Label2.Text = "Child"
		Me.Label2.Top = 0!
		Me.Label2.Width = 1.625!
		'
		'Label3
		'
		Me.Label3.Height = 0.2292!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 3.625!
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; text-align: left"
		Me.Label3.Tag = ""
		Me.Label3.Text = "Family"
		Me.Label3.Top = 0!
		Me.Label3.Width = 1.9583!
		'
		'Label4
		'
		Me.Label4.Height = 0.2292!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 5.6667!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; text-align: left"
		Me.Label4.Tag = ""
		Me.Label4.Text = "Sch. ID"
		Me.Label4.Top = 0!
		Me.Label4.Width = 0.5!
		'
		'Label5
		'
		Me.Label5.Height = 0.2292!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 6.2813!
		Me.Label5.Name = "Label5"
		Me.Label5.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; text-align: left"
		Me.Label5.Tag = ""
		Me.Label5.Text = "Payment Type"
		Me.Label5.Top = 0!
		Me.Label5.Width = 0.9167!
		'
		'Label6
		'
		Me.Label6.Height = 0.2292!
		Me.Label6.HyperLink = Nothing
		Me.Label6.Left = 7.3438!
		Me.Label6.Name = "Label6"
		Me.Label6.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; text-align: left"
		Me.Label6.Tag = ""
		Me.Label6.Text = "Rate Type"
		Me.Label6.Top = 0!
		Me.Label6.Width = 0.8333!
		'
		'Label7
		'
		Me.Label7.Height = 0.2292!
		Me.Label7.HyperLink = Nothing
		Me.Label7.Left = 8.75!
		Me.Label7.Name = "Label7"
		Me.Label7.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; text-align: left"
		Me.Label7.Tag = ""
		Me.Label7.Text = "Full-Time Rate"
		Me.Label7.Top = 0!
		Me.Label7.Width = 0.9688!
		'
		'Line2
		'
		Me.Line2.Height = 0!
		Me.Line2.Left = 0!
		Me.Line2.LineWeight = 1.0!
		Me.Line2.Name = "Line2"
		Me.Line2.Tag = ""
		Me.Line2.Top = 0.25!
		Me.Line2.Width = 9.833333!
		Me.Line2.X1 = 0!
		Me.Line2.X2 = 9.833333!
		Me.Line2.Y1 = 0.25!
		Me.Line2.Y2 = 0.25!
		'
		'Detail1
		'
		Me.Detail1.BackColor = System.Drawing.Color.White
		Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.RegionalMarketRateID, Me.RateType, Me.txtProviderName, Me.Text36, Me.Text37, Me.Text38, Me.Text39, Me.txtRateType, Me.txtFullTimeRate, Me.Text44})
		Me.Detail1.Height = 0.2083333!
		Me.Detail1.KeepTogether = True
		Me.Detail1.Name = "Detail1"
		'
		'RegionalMarketRateID
		'
		Me.RegionalMarketRateID.DataField = "ProviderID"
		Me.RegionalMarketRateID.Height = 0.2083333!
		Me.RegionalMarketRateID.Left = 0!
		Me.RegionalMarketRateID.Name = "RegionalMarketRateID"
		Me.RegionalMarketRateID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
		Me.RegionalMarketRateID.Tag = ""
		Me.RegionalMarketRateID.Text = "ProviderID"
		Me.RegionalMarketRateID.Top = 0!
		Me.RegionalMarketRateID.Width = 0.5!
		'
		'RateType
		'
		Me.RateType.DataField = "PaymentType"
		Me.RateType.Height = 0.2083333!
		Me.RateType.Left = 6.395833!
		Me.RateType.Name = "RateType"
		Me.RateType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
		Me.RateType.Tag = ""
		Me.RateType.Text = "PaymentType"
		Me.RateType.Top = 0!
		Me.RateType.Width = 0.7916667!
		'
		'txtProviderName
		'
		Me.txtProviderName.DataField = "ProviderName"
		Me.txtProviderName.Height = 0.2083333!
		Me.txtProviderName.Left = 0.5!
		Me.txtProviderName.Name = "txtProviderName"
		Me.txtProviderName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
		Me.txtProviderName.Tag = ""
		Me.txtProviderName.Text = "ProviderName"
		Me.txtProviderName.Top = 0!
		Me.txtProviderName.Width = 1.458333!
		'
		'Text36
		'
		Me.Text36.DataField = "ChildID"
		Me.Text36.Height = 0.2083333!
		Me.Text36.Left = 2.0!
		Me.Text36.Name = "Text36"
		Me.Text36.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
		Me.Text36.Tag = ""
		Me.Text36.Text = "ChildID"
		Me.Text36.Top = 0!
		Me.Text36.Width = 0.40625!
		'
		'Text37
		'
		Me.Text37.DataField = "ChildName"
		Me.Text37.Height = 0.2083333!
		Me.Text37.Left = 2.40625!
		Me.Text37.Name = "Text37"
		Me.Text37.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
		Me.Text37.Tag = ""
		Me.Text37.Text = "ChildName"
		Me.Text37.Top = 0!
		Me.Text37.Width = 1.25!
		'
		'Text38
		'
		Me.Text38.DataField = "FamilyID"
		Me.Text38.Height = 0.2083333!
		Me.Text38.Left = 3.625!
		Me.Text38.Name = "Text38"
		Me.Text38.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
		Me.Text38.Tag = ""
		Me.Text38.Text = "FamilyID"
		Me.Text38.Top = 0!
		Me.Text38.Width = 0.4166667!
		'
		'Text39
		'
		Me.Text39.DataField = "FamilyName"
		Me.Text39.Height = 0.2083333!
		Me.Text39.Left = 4.0625!
		Me.Text39.Name = "Text39"
		Me.Text39.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
		Me.Text39.Tag = ""
		Me.Text39.Text = "FamilyName"
		Me.Text39.Top = 0!
		Me.Text39.Width = 1.583333!
		'
		'txtRateType
		'
		Me.txtRateType.DataField = "RateType"
		Me.txtRateType.Height = 0.2083333!
		Me.txtRateType.Left = 7.28125!
		Me.txtRateType.Name = "txtRateType"
		Me.txtRateType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
		Me.txtRateType.Tag = ""
		Me.txtRateType.Text = "RateType"
		Me.txtRateType.Top = 0!
		Me.txtRateType.Width = 0.90625!
		'
		'txtFullTimeRate
		'
		Me.txtFullTimeRate.DataField = "FullTimeRate"
		Me.txtFullTimeRate.Height = 0.2083333!
		Me.txtFullTimeRate.Left = 8.916667!
		Me.txtFullTimeRate.Name = "txtFullTimeRate"
		Me.txtFullTimeRate.OutputFormat = resources.GetString("txtFullTimeRate.OutputFormat")
		Me.txtFullTimeRate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
		Me.txtFullTimeRate.Tag = ""
		Me.txtFullTimeRate.Text = "FullTimeRate"
		Me.txtFullTimeRate.Top = 0!
		Me.txtFullTimeRate.Width = 0.75!
		'
		'Text44
		'
		Me.Text44.DataField = "ScheduleID"
		Me.Text44.Height = 0.2083333!
		Me.Text44.Left = 5.666667!
		Me.Text44.Name = "Text44"
		Me.Text44.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
		Me.Text44.Tag = ""
		Me.Text44.Text = "ScheduleID"
		Me.Text44.Top = 0!
		Me.Text44.Width = 0.5208333!
		'
		'PageFooter1
		'
		Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPrintDate, Me.txtPageNumber, Me.Line1, Me.Label119})
		Me.PageFooter1.Name = "PageFooter1"
		'
		'txtPrintDate
		'
		Me.txtPrintDate.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
		Me.txtPrintDate.Height = 0.2!
		Me.txtPrintDate.Left = 0!
		Me.txtPrintDate.Name = "txtPrintDate"
		Me.txtPrintDate.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: normal"
		Me.txtPrintDate.Top = 0!
		Me.txtPrintDate.Width = 4.562!
		'
		'txtPageNumber
		'
		Me.txtPageNumber.FormatString = "Page {PageNumber} of {PageCount}"
		Me.txtPageNumber.Height = 0.2!
		Me.txtPageNumber.Left = 6.27!
		Me.txtPageNumber.Name = "txtPageNumber"
		Me.txtPageNumber.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: normal; text-align: right"
		Me.txtPageNumber.Top = 0!
		Me.txtPageNumber.Width = 3.563!
		'
		'Line1
		'
		Me.Line1.Height = 0!
		Me.Line1.Left = 0!
		Me.Line1.LineWeight = 1.0!
		Me.Line1.Name = "Line1"
		Me.Line1.Tag = ""
		Me.Line1.Top = 0!
		Me.Line1.Width = 9.833333!
		Me.Line1.X1 = 0!
		Me.Line1.X2 = 9.833333!
		Me.Line1.Y1 = 0!
		Me.Line1.Y2 = 0!
		'
		'ReportHeader
		'
		Me.ReportHeader.BackColor = System.Drawing.Color.White
		Me.ReportHeader.CanGrow = False
		Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label20, Me.Line25, Me.Line26})
		Me.ReportHeader.Height = 0.625!
		Me.ReportHeader.Name = "ReportHeader"
		'
		'Label20
		'
		Me.Label20.Height = 0.4270833!
		Me.Label20.HyperLink = Nothing
		Me.Label20.Left = 0.04166667!
		Me.Label20.Name = "Label20"
		Me.Label20.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 24pt; font-weight: bold; text-align: left"
		Me.Label20.Tag = ""
		Me.Label20.Text = "Hourly Full Time Rates Report"
		Me.Label20.Top = 0.04166667!
		Me.Label20.Width = 4.458333!
		'
		'Line25
		'
		Me.Line25.Height = 0!
		Me.Line25.Left = 0!
		Me.Line25.LineColor = System.Drawing.Color.FromArgb(0, 64, 128)
		Me.Line25.LineWeight = 2.0!
		Me.Line25.Name = "Line25"
		Me.Line25.Tag = ""
		Me.Line25.Top = 0.5416667!
		Me.Line25.Width = 9.833333!
		Me.Line25.X1 = 0!
		Me.Line25.X2 = 9.833333!
		Me.Line25.Y1 = 0.5416667!
		Me.Line25.Y2 = 0.5416667!
		'
		'Line26
		'
		Me.Line26.Height = 0!
		Me.Line26.Left = 0!
		Me.Line26.LineColor = System.Drawing.Color.FromArgb(0, 64, 128)
		Me.Line26.LineWeight = 2.0!
		Me.Line26.Name = "Line26"
		Me.Line26.Tag = ""
		Me.Line26.Top = 0.5833333!
		Me.Line26.Width = 9.833333!
		Me.Line26.X1 = 0!
		Me.Line26.X2 = 9.833333!
		Me.Line26.Y1 = 0.5833333!
		Me.Line26.Y2 = 0.5833333!
		'
		'ReportFooter
		'
		Me.ReportFooter.BackColor = System.Drawing.Color.White
		Me.ReportFooter.CanGrow = False
		Me.ReportFooter.Height = 0!
		Me.ReportFooter.KeepTogether = True
		Me.ReportFooter.Name = "ReportFooter"
		'
		'Label119
		'
		Me.Label119.Height = 0.1666667!
		Me.Label119.HyperLink = Nothing
		Me.Label119.Left = 4.600858!
		Me.Label119.Name = "Label119"
		Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: normal; text-align: left"
		Me.Label119.Tag = ""
		Me.Label119.Text = "CARE"
		Me.Label119.Top = 0.04166666!
		Me.Label119.Width = 0.7565833!
		'
		'HourlyFTRateReport
		'
		Me.MasterReport = False
		OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
		OleDBDataSource1.SQL = "Select * from [qrptHourlyFTRates]"
		Me.DataSource = OleDBDataSource1
		Me.PageSettings.Margins.Bottom = 0.5!
		Me.PageSettings.Margins.Left = 0.25!
		Me.PageSettings.Margins.Right = 0.25!
		Me.PageSettings.Margins.Top = 0.5!
		Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 9.9583!
		Me.Script = resources.GetString("$this.Script")
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.Detail1)
		Me.Sections.Add(Me.PageFooter1)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RegionalMarketRateID, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RateType, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text36, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text37, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text38, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text39, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFullTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text44, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
	End Sub
End Class
