<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PaymentsIntoGEARSReport
	Inherits GrapeCity.ActiveReports.SectionReport

	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaymentsIntoGEARSReport))
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.txtCaseNo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtCID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtAuthorizationDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtPaymentDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtAmountPerChild = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtGainNo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
		Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
		Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
		Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
		Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
		Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtTotalPayments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtCheckDateRange2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.BatchNumberHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text46 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.BatchNumberFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TotalPayment = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text56 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text57 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		CType(Me.txtCaseNo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCID, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAuthorizationDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPaymentDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAmountPerChild, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtGainNo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTotalPayments, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCheckDateRange2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text46, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TotalPayment, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text56, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text57, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'PageHeader
		'
		Me.PageHeader.BackColor = System.Drawing.Color.White
		Me.PageHeader.Height = 0!
		Me.PageHeader.Name = "PageHeader"
		'
		'Detail1
		'
		Me.Detail1.BackColor = System.Drawing.Color.White
		Me.Detail1.CanGrow = False
		Me.Detail1.ColumnSpacing = 0!
		Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCaseNo, Me.txtCID, Me.txtAuthorizationDate, Me.txtPaymentDate, Me.txtAmountPerChild, Me.txtGainNo, Me.txtChildID, Me.txtProviderID, Me.TextBox4, Me.TextBox5})
		Me.Detail1.Height = 0.25!
		Me.Detail1.Name = "Detail1"
		'
		'txtCaseNo
		'
		Me.txtCaseNo.DataField = "CaseNumber"
		Me.txtCaseNo.Height = 0.1666667!
		Me.txtCaseNo.Left = 0.04166667!
		Me.txtCaseNo.Name = "txtCaseNo"
		Me.txtCaseNo.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.txtCaseNo.Tag = ""
		Me.txtCaseNo.Text = "CaseNumber"
		Me.txtCaseNo.Top = 0.04166667!
		Me.txtCaseNo.Width = 1.458333!
		'
		'txtCID
		'
		Me.txtCID.DataField = "CID"
		Me.txtCID.Height = 0.1666667!
		Me.txtCID.Left = 1.541667!
		Me.txtCID.Name = "txtCID"
		Me.txtCID.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.txtCID.Tag = ""
		Me.txtCID.Text = "CID"
		Me.txtCID.Top = 0.04166667!
		Me.txtCID.Width = 0.4583333!
		'
		'txtAuthorizationDate
		'
		Me.txtAuthorizationDate.DataField = "AuthorizationDate"
		Me.txtAuthorizationDate.Height = 0.1666667!
		Me.txtAuthorizationDate.Left = 2.041667!
		Me.txtAuthorizationDate.Name = "txtAuthorizationDate"
		Me.txtAuthorizationDate.OutputFormat = resources.GetString("txtAuthorizationDate.OutputFormat")
		Me.txtAuthorizationDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.txtAuthorizationDate.Tag = ""
		Me.txtAuthorizationDate.Text = "AuthorizationDate"
		Me.txtAuthorizationDate.Top = 0.04166667!
		Me.txtAuthorizationDate.Width = 0.9583333!
		'
		'txtPaymentDate
		'
		Me.txtPaymentDate.DataField = "PaymentDate"
		Me.txtPaymentDate.Height = 0.1666667!
		Me.txtPaymentDate.Left = 3.041667!
		Me.txtPaymentDate.Name = "txtPaymentDate"
		Me.txtPaymentDate.OutputFormat = resources.GetString("txtPaymentDate.OutputFormat")
		Me.txtPaymentDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.txtPaymentDate.Tag = ""
		Me.txtPaymentDate.Text = "PaymentDate"
		Me.txtPaymentDate.Top = 0.04166667!
		Me.txtPaymentDate.Width = 1.083333!
		'
		'txtAmountPerChild
		'
		Me.txtAmountPerChild.DataField = "AmountPerChild"
		Me.txtAmountPerChild.Height = 0.1666667!
		Me.txtAmountPerChild.Left = 4.166667!
		Me.txtAmountPerChild.Name = "txtAmountPerChild"
		Me.txtAmountPerChild.OutputFormat = resources.GetString("txtAmountPerChild.OutputFormat")
		Me.txtAmountPerChild.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
		Me.txtAmountPerChild.Tag = ""
		Me.txtAmountPerChild.Text = "AmountPerChild"
		Me.txtAmountPerChild.Top = 0.04166667!
		Me.txtAmountPerChild.Width = 0.7083333!
		'
		'txtGainNo
		'
		Me.txtGainNo.DataField = "GAINNumber"
		Me.txtGainNo.Height = 0.1666667!
		Me.txtGainNo.Left = 4.916667!
		Me.txtGainNo.Name = "txtGainNo"
		Me.txtGainNo.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.txtGainNo.Tag = ""
		Me.txtGainNo.Text = "GAINNumber"
		Me.txtGainNo.Top = 0.04166667!
		Me.txtGainNo.Width = 0.9583333!
		'
		'txtChildID
		'
		Me.txtChildID.DataField = "ChildID"
		Me.txtChildID.Height = 0.1666667!
		Me.txtChildID.Left = 5.916667!
		Me.txtChildID.Name = "txtChildID"
		Me.txtChildID.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.txtChildID.Tag = ""
		Me.txtChildID.Text = "ChildID"
		Me.txtChildID.Top = 0.04166667!
		Me.txtChildID.Width = 0.8333333!
		'
		'txtProviderID
		'
		Me.txtProviderID.DataField = "ProviderID"
		Me.txtProviderID.Height = 0.1666667!
		Me.txtProviderID.Left = 6.791667!
		Me.txtProviderID.Name = "txtProviderID"
		Me.txtProviderID.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.txtProviderID.Tag = ""
		Me.txtProviderID.Text = "ProviderID"
		Me.txtProviderID.Top = 0.04166667!
		Me.txtProviderID.Width = 0.6666667!
		'
		'TextBox4
		'
		Me.TextBox4.DataField = "AmountPerChild"
		Me.TextBox4.Height = 0.1666667!
		Me.TextBox4.Left = 0!
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
		Me.TextBox4.Style = "background-color: LightBlue; color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
		Me.TextBox4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
		Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
		Me.TextBox4.Tag = ""
		Me.TextBox4.Text = "GrandTotal"
		Me.TextBox4.Top = 0!
		Me.TextBox4.Visible = False
		Me.TextBox4.Width = 0.375!
		'
		'TextBox5
		'
		Me.TextBox5.DataField = "StartDate"
		Me.TextBox5.Height = 0.1666667!
		Me.TextBox5.Left = 1.364!
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
		Me.TextBox5.Style = "background-color: LightBlue; color: Black; font-size: 9.75pt; font-weight: normal; text-align: right; ddo-char-set: 1"
		Me.TextBox5.Tag = ""
		Me.TextBox5.Text = "StartDate"
		Me.TextBox5.Top = 0!
		Me.TextBox5.Visible = False
		Me.TextBox5.Width = 0.5316666!
		'
		'PageFooter
		'
		Me.PageFooter.BackColor = System.Drawing.Color.White
		Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label17, Me.ReportInfo1, Me.ReportInfo2})
		Me.PageFooter.Height = 0.25!
		Me.PageFooter.Name = "PageFooter"
		'
		'Label17
		'
		Me.Label17.Height = 0.1666667!
		Me.Label17.HyperLink = Nothing
		Me.Label17.Left = 0!
		Me.Label17.Name = "Label17"
		Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Label17.Tag = ""
		Me.Label17.Text = "Payments into GEARS Report"
		Me.Label17.Top = 0.05!
		Me.Label17.Width = 1.614583!
		'
		'ReportInfo1
		'
		Me.ReportInfo1.CanShrink = True
		Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
		Me.ReportInfo1.Height = 0.2!
		Me.ReportInfo1.Left = 5.771!
		Me.ReportInfo1.Name = "ReportInfo1"
		Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; font-weight: normal; text-align: right"
		Me.ReportInfo1.Top = 0.05!
		Me.ReportInfo1.Width = 1.687!
		'
		'ReportInfo2
		'
		Me.ReportInfo2.CanShrink = True
		Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
		Me.ReportInfo2.Height = 0.2!
		Me.ReportInfo2.Left = 0!
		Me.ReportInfo2.Name = "ReportInfo2"
		Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; font-weight: normal; text-align: center"
		Me.ReportInfo2.Top = 0.05!
		Me.ReportInfo2.Width = 7.458!
		'
		'ReportHeader
		'
		Me.ReportHeader.BackColor = System.Drawing.Color.White
		Me.ReportHeader.CanGrow = False
		Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label4, Me.Label6, Me.txtStartDate, Me.txtStopDate, Me.ReportInfo3, Me.TextBox6})
		Me.ReportHeader.Height = 0.5833333!
		Me.ReportHeader.Name = "ReportHeader"
		'
		'Label0
		'
		Me.Label0.Height = 0.2916667!
		Me.Label0.HyperLink = Nothing
		Me.Label0.Left = 0.04166667!
		Me.Label0.Name = "Label0"
		Me.Label0.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center"
		Me.Label0.Tag = ""
		Me.Label0.Text = "Payments into GEARS Data Entry Report"
		Me.Label0.Top = 0.04166667!
		Me.Label0.Width = 7.416667!
		'
		'Label4
		'
		Me.Label4.Height = 0.1666667!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 0.04166667!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Label4.Tag = ""
		Me.Label4.Text = "Check Date Range:"
		Me.Label4.Top = 0.375!
		Me.Label4.Width = 1.041667!
		'
		'Label6
		'
		Me.Label6.Height = 0.1666667!
		Me.Label6.HyperLink = Nothing
		Me.Label6.Left = 5.958333!
		Me.Label6.Name = "Label6"
		Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Label6.Tag = ""
		Me.Label6.Text = "Run Date:"
		Me.Label6.Top = 0.375!
		Me.Label6.Width = 0.5833333!
		'
		'txtStartDate
		'
		Me.txtStartDate.DataField = "StartDate"
		Me.txtStartDate.Height = 0.1666667!
		Me.txtStartDate.Left = 4.104!
		Me.txtStartDate.Name = "txtStartDate"
		Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
		Me.txtStartDate.Style = "background-color: LightCyan; color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.txtStartDate.Tag = ""
		Me.txtStartDate.Text = "StartDate"
		Me.txtStartDate.Top = 0.375!
		Me.txtStartDate.Visible = False
		Me.txtStartDate.Width = 0.5416667!
		'
		'txtStopDate
		'
		Me.txtStopDate.DataField = "StopDate"
		Me.txtStopDate.Height = 0.1666667!
		Me.txtStopDate.Left = 4.792!
		Me.txtStopDate.Name = "txtStopDate"
		Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
		Me.txtStopDate.Style = "background-color: LightCyan; color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.txtStopDate.Tag = ""
		Me.txtStopDate.Text = "StopDate"
		Me.txtStopDate.Top = 0.375!
		Me.txtStopDate.Visible = False
		Me.txtStopDate.Width = 0.5416667!
		'
		'ReportInfo3
		'
		Me.ReportInfo3.CanShrink = True
		Me.ReportInfo3.FormatString = "{RunDateTime:M/d/yyyy}"
		Me.ReportInfo3.Height = 0.167!
		Me.ReportInfo3.Left = 6.542!
		Me.ReportInfo3.Name = "ReportInfo3"
		Me.ReportInfo3.Style = "color: Black; font-family: Arial; font-size: 8pt; font-style: normal; font-weight: normal; text-align: right"
		Me.ReportInfo3.Top = 0.375!
		Me.ReportInfo3.Width = 0.9159999!
		'
		'TextBox6
		'
		Me.TextBox6.DataField = "CheckDateRange"
		Me.TextBox6.Height = 0.1666667!
		Me.TextBox6.Left = 1.083!
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
		Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: 1"
		Me.TextBox6.Tag = ""
		Me.TextBox6.Text = "CheckDateRange"
		Me.TextBox6.Top = 0.375!
		Me.TextBox6.Width = 1.624667!
		'
		'ReportFooter
		'
		Me.ReportFooter.BackColor = System.Drawing.Color.White
		Me.ReportFooter.CanGrow = False
		Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label31, Me.Label32, Me.Label33, Me.Label34, Me.txtTotalPayments, Me.TextBox2, Me.txtCheckDateRange2, Me.TextBox3})
		Me.ReportFooter.Height = 1.21875!
		Me.ReportFooter.Name = "ReportFooter"
		'
		'Label31
		'
		Me.Label31.Height = 0.1979167!
		Me.Label31.HyperLink = Nothing
		Me.Label31.Left = 3.333333!
		Me.Label31.Name = "Label31"
		Me.Label31.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Label31.Tag = ""
		Me.Label31.Text = "TOTAL PAYMENTS"
		Me.Label31.Top = 0.1666667!
		Me.Label31.Width = 1.3125!
		'
		'Label32
		'
		Me.Label32.Height = 0.1666667!
		Me.Label32.HyperLink = Nothing
		Me.Label32.Left = 4.125!
		Me.Label32.Name = "Label32"
		Me.Label32.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Label32.Tag = ""
		Me.Label32.Text = "CHECK DATE RANGE"
		Me.Label32.Top = 0.375!
		Me.Label32.Width = 1.5!
		'
		'Label33
		'
		Me.Label33.Height = 0.1979167!
		Me.Label33.HyperLink = Nothing
		Me.Label33.Left = 3.333333!
		Me.Label33.Name = "Label33"
		Me.Label33.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Label33.Tag = ""
		Me.Label33.Text = "TOTAL PAYMENT RECORDS"
		Me.Label33.Top = 0.6666667!
		Me.Label33.Width = 1.958333!
		'
		'Label34
		'
		Me.Label34.Height = 0.1666667!
		Me.Label34.HyperLink = Nothing
		Me.Label34.Left = 4.125!
		Me.Label34.Name = "Label34"
		Me.Label34.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Label34.Tag = ""
		Me.Label34.Text = "CHECK DATE RANGE"
		Me.Label34.Top = 0.875!
		Me.Label34.Width = 1.5!
		'
		'txtTotalPayments
		'
		Me.txtTotalPayments.DataField = "AmountPerChild"
		Me.txtTotalPayments.Height = 0.1666667!
		Me.txtTotalPayments.Left = 5.666667!
		Me.txtTotalPayments.Name = "txtTotalPayments"
		Me.txtTotalPayments.OutputFormat = resources.GetString("txtTotalPayments.OutputFormat")
		Me.txtTotalPayments.Style = "background-color: White; color: Black; font-weight: bold; text-align: right"
		Me.txtTotalPayments.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
		Me.txtTotalPayments.Tag = ""
		Me.txtTotalPayments.Text = "GrandTotal"
		Me.txtTotalPayments.Top = 0.1666667!
		Me.txtTotalPayments.Width = 1.625!
		'
		'TextBox2
		'
		Me.TextBox2.DataField = "ChildID"
		Me.TextBox2.Height = 0.1666667!
		Me.TextBox2.Left = 5.667!
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
		Me.TextBox2.Style = "background-color: White; color: Black; font-weight: bold; text-align: right"
		Me.TextBox2.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
		Me.TextBox2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
		Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
		Me.TextBox2.Tag = ""
		Me.TextBox2.Text = "PaymentCount"
		Me.TextBox2.Top = 0.6670001!
		Me.TextBox2.Width = 1.625!
		'
		'txtCheckDateRange2
		'
		Me.txtCheckDateRange2.DataField = "CheckDateRange"
		Me.txtCheckDateRange2.Height = 0.1666667!
		Me.txtCheckDateRange2.Left = 5.667!
		Me.txtCheckDateRange2.Name = "txtCheckDateRange2"
		Me.txtCheckDateRange2.OutputFormat = resources.GetString("txtCheckDateRange2.OutputFormat")
		Me.txtCheckDateRange2.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: right"
		Me.txtCheckDateRange2.Tag = ""
		Me.txtCheckDateRange2.Text = "CheckDateRange"
		Me.txtCheckDateRange2.Top = 0.375!
		Me.txtCheckDateRange2.Width = 1.624667!
		'
		'TextBox3
		'
		Me.TextBox3.DataField = "CheckDateRange"
		Me.TextBox3.Height = 0.1666667!
		Me.TextBox3.Left = 5.667!
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
		Me.TextBox3.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: right"
		Me.TextBox3.Tag = ""
		Me.TextBox3.Text = "CheckDateRange"
		Me.TextBox3.Top = 0.8750001!
		Me.TextBox3.Width = 1.624667!
		'
		'BatchNumberHeader
		'
		Me.BatchNumberHeader.BackColor = System.Drawing.Color.White
		Me.BatchNumberHeader.CanGrow = False
		Me.BatchNumberHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label16, Me.Label15, Me.Label14, Me.Label13, Me.Label12, Me.Label11, Me.Label10, Me.Label7, Me.Text46, Me.Label47, Me.Line8})
		Me.BatchNumberHeader.DataField = "BatchNumber"
		Me.BatchNumberHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
		Me.BatchNumberHeader.Height = 0.7916667!
		Me.BatchNumberHeader.Name = "BatchNumberHeader"
		'
		'Label16
		'
		Me.Label16.Height = 0.2083333!
		Me.Label16.HyperLink = Nothing
		Me.Label16.Left = 6.791667!
		Me.Label16.Name = "Label16"
		Me.Label16.Style = "color: Black; font-weight: bold; text-align: left"
		Me.Label16.Tag = ""
		Me.Label16.Text = "Prov. ID"
		Me.Label16.Top = 0.46875!
		Me.Label16.Width = 0.5833333!
		'
		'Label15
		'
		Me.Label15.Height = 0.2083333!
		Me.Label15.HyperLink = Nothing
		Me.Label15.Left = 5.916667!
		Me.Label15.Name = "Label15"
		Me.Label15.Style = "color: Black; font-weight: bold; text-align: left"
		Me.Label15.Tag = ""
		Me.Label15.Text = "Child ID"
		Me.Label15.Top = 0.46875!
		Me.Label15.Width = 0.5833333!
		'
		'Label14
		'
		Me.Label14.Height = 0.2083333!
		Me.Label14.HyperLink = Nothing
		Me.Label14.Left = 4.916667!
		Me.Label14.Name = "Label14"
		Me.Label14.Style = "color: Black; font-weight: bold; text-align: left"
		Me.Label14.Tag = ""
		Me.Label14.Text = "GAIN #"
		Me.Label14.Top = 0.46875!
		Me.Label14.Width = 0.5833333!
		'
		'Label13
		'
		Me.Label13.Height = 0.375!
		Me.Label13.HyperLink = Nothing
		Me.Label13.Left = 4.166667!
		Me.Label13.Name = "Label13"
		Me.Label13.Style = "color: Black; font-weight: bold; text-align: left"
		Me.Label13.Tag = ""
		Me.Label13.Text = "Amount" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "per child"
		Me.Label13.Top = 0.3020833!
		Me.Label13.Width = 0.625!
		'
		'Label12
		'
		Me.Label12.Height = 0.375!
		Me.Label12.HyperLink = Nothing
		Me.Label12.Left = 3.041667!
		Me.Label12.Name = "Label12"
		Me.Label12.Style = "color: Black; font-weight: bold; text-align: left"
		Me.Label12.Tag = ""
		Me.Label12.Text = "Payment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Date"
		Me.Label12.Top = 0.3020833!
		Me.Label12.Width = 0.75!
		'
		'Label11
		'
		Me.Label11.Height = 0.375!
		Me.Label11.HyperLink = Nothing
		Me.Label11.Left = 2.041667!
		Me.Label11.Name = "Label11"
		Me.Label11.Style = "color: Black; font-weight: bold; text-align: left"
		Me.Label11.Tag = ""
		Me.Label11.Text = "Auth." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Date"
		Me.Label11.Top = 0.3020833!
		Me.Label11.Width = 0.5416667!
		'
		'Label10
		'
		Me.Label10.Height = 0.2083333!
		Me.Label10.HyperLink = Nothing
		Me.Label10.Left = 1.541667!
		Me.Label10.Name = "Label10"
		Me.Label10.Style = "color: Black; font-weight: bold; text-align: left"
		Me.Label10.Tag = ""
		Me.Label10.Text = "CID"
		Me.Label10.Top = 0.46875!
		Me.Label10.Width = 0.3333333!
		'
		'Label7
		'
		Me.Label7.Height = 0.2083333!
		Me.Label7.HyperLink = Nothing
		Me.Label7.Left = 0.04166667!
		Me.Label7.Name = "Label7"
		Me.Label7.Style = "color: Black; font-weight: bold; text-align: left"
		Me.Label7.Tag = ""
		Me.Label7.Text = "Case #"
		Me.Label7.Top = 0.46875!
		Me.Label7.Width = 0.5833333!
		'
		'Text46
		'
		Me.Text46.DataField = "BatchNumber"
		Me.Text46.Height = 0.1666667!
		Me.Text46.Left = 0.625!
		Me.Text46.Name = "Text46"
		Me.Text46.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
		Me.Text46.Tag = ""
		Me.Text46.Text = "BatchNumber"
		Me.Text46.Top = 0.042!
		Me.Text46.Width = 1.0!
		'
		'Label47
		'
		Me.Label47.Height = 0.1666667!
		Me.Label47.HyperLink = Nothing
		Me.Label47.Left = 0.04166667!
		Me.Label47.Name = "Label47"
		Me.Label47.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Label47.Tag = ""
		Me.Label47.Text = "Batch #:"
		Me.Label47.Top = 0.04166667!
		Me.Label47.Width = 0.5833333!
		'
		'Line8
		'
		Me.Line8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line8.Height = 0!
		Me.Line8.Left = 0.04166667!
		Me.Line8.LineWeight = 0!
		Me.Line8.Name = "Line8"
		Me.Line8.Tag = ""
		Me.Line8.Top = 0.6770833!
		Me.Line8.Width = 7.416667!
		Me.Line8.X1 = 0.04166667!
		Me.Line8.X2 = 7.458333!
		Me.Line8.Y1 = 0.6770833!
		Me.Line8.Y2 = 0.6770833!
		'
		'BatchNumberFooter
		'
		Me.BatchNumberFooter.BackColor = System.Drawing.Color.White
		Me.BatchNumberFooter.CanGrow = False
		Me.BatchNumberFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label48, Me.Label50, Me.TotalPayment, Me.Text56, Me.Text57, Me.TextBox1})
		Me.BatchNumberFooter.Height = 0.5833333!
		Me.BatchNumberFooter.KeepTogether = True
		Me.BatchNumberFooter.Name = "BatchNumberFooter"
		Me.BatchNumberFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
		'
		'Label48
		'
		Me.Label48.Height = 0.1666667!
		Me.Label48.HyperLink = Nothing
		Me.Label48.Left = 0.8330001!
		Me.Label48.Name = "Label48"
		Me.Label48.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Label48.Tag = ""
		Me.Label48.Text = "TOTAL PAYMENTS FOR BATCH #"
		Me.Label48.Top = 0.125!
		Me.Label48.Width = 2.322917!
		'
		'Label50
		'
		Me.Label50.Height = 0.1666667!
		Me.Label50.HyperLink = Nothing
		Me.Label50.Left = 0.8333333!
		Me.Label50.Name = "Label50"
		Me.Label50.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Label50.Tag = ""
		Me.Label50.Text = "TOTAL PAYMENT RECORDS FOR BATCH #"
		Me.Label50.Top = 0.3333333!
		Me.Label50.Width = 2.947917!
		'
		'TotalPayment
		'
		Me.TotalPayment.DataField = "AmountPerChild"
		Me.TotalPayment.Height = 0.1666667!
		Me.TotalPayment.Left = 4.5!
		Me.TotalPayment.Name = "TotalPayment"
		Me.TotalPayment.OutputFormat = resources.GetString("TotalPayment.OutputFormat")
		Me.TotalPayment.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
		Me.TotalPayment.SummaryGroup = "BatchNumberHeader"
		Me.TotalPayment.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TotalPayment.Tag = ""
		Me.TotalPayment.Text = "AmountPerChild"
		Me.TotalPayment.Top = 0.125!
		Me.TotalPayment.Width = 1.125!
		'
		'Text56
		'
		Me.Text56.DataField = "BatchNumber"
		Me.Text56.Height = 0.1666667!
		Me.Text56.Left = 3.833!
		Me.Text56.Name = "Text56"
		Me.Text56.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
		Me.Text56.Tag = ""
		Me.Text56.Text = "BatchNumber"
		Me.Text56.Top = 0.125!
		Me.Text56.Width = 0.5833333!
		'
		'Text57
		'
		Me.Text57.DataField = "BatchNumber"
		Me.Text57.Height = 0.1666667!
		Me.Text57.Left = 3.833333!
		Me.Text57.Name = "Text57"
		Me.Text57.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
		Me.Text57.Tag = ""
		Me.Text57.Text = "BatchNumber"
		Me.Text57.Top = 0.3333333!
		Me.Text57.Width = 0.5833333!
		'
		'TextBox1
		'
		Me.TextBox1.DataField = "ChildID"
		Me.TextBox1.Height = 0.1666667!
		Me.TextBox1.Left = 4.5!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
		Me.TextBox1.Style = "background-color: White; color: Black; font-weight: bold; text-align: right"
		Me.TextBox1.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
		Me.TextBox1.SummaryGroup = "BatchNumberHeader"
		Me.TextBox1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox1.Tag = ""
		Me.TextBox1.Text = "PaymentCount"
		Me.TextBox1.Top = 0.333!
		Me.TextBox1.Width = 1.125!
		'
		'PaymentsIntoGEARSReport
		'
		Me.MasterReport = False
		OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
		OleDBDataSource1.SQL = "Select * from [qrptPaymentsIntoGEARS]"
		Me.DataSource = OleDBDataSource1
		Me.PageSettings.Margins.Left = 0.5!
		Me.PageSettings.Margins.Right = 0.5!
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 7.5!
		Me.Script = resources.GetString("$this.Script")
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.BatchNumberHeader)
		Me.Sections.Add(Me.Detail1)
		Me.Sections.Add(Me.BatchNumberFooter)
		Me.Sections.Add(Me.PageFooter)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.txtCaseNo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCID, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAuthorizationDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPaymentDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAmountPerChild, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGainNo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTotalPayments, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCheckDateRange2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text46, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TotalPayment, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text56, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text57, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
    Friend WithEvents txtCaseNo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAuthorizationDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPaymentDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAmountPerChild As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtGainNo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtTotalPayments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents BatchNumberHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Text46 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents BatchNumberFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TotalPayment As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text56 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text57 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCheckDateRange2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
