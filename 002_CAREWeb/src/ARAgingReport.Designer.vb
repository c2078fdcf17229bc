<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARAgingReport
	Inherits GrapeCity.ActiveReports.SectionReport

	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	'Report overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ARAgingReport))
		Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
		Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
		Me.InvoiceID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.AmountOwed = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.StartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Current1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Over30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Over60 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Over90 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtVoid = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Text146 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
		Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
		Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
		Me.GroupByProviderHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.GroupByProviderFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.GroupByHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.GroupByFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.PrimaryLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.PrimaryLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.PrimaryFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.PrimaryFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
		TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		CType(TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InvoiceID, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AmountOwed, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StartDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Current1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Over30, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Over60, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Over90, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtVoid, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text146, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'TextBox13
		'
		TextBox13.CanGrow = false
		TextBox13.DataField = "CertStopDate"
		TextBox13.Height = 0.1667!
		TextBox13.Left = 4.2188!
		TextBox13.Name = "TextBox13"
		TextBox13.OutputFormat = "MM/dd/yyyy"
		TextBox13.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		TextBox13.Tag = ""
		TextBox13.Text = "CertStopDate"
		TextBox13.Top = 0.25!
		TextBox13.Width = 0.9167!
		'
		'PageHeader1
		'
		Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label17, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Line1, Me.Line2})
		Me.PageHeader1.Height = 0.2713!
		Me.PageHeader1.Name = "PageHeader1"
		'
		'Label17
		'
		Me.Label17.Height = 0.2083!
		Me.Label17.HyperLink = Nothing
		Me.Label17.Left = 3.726!
		Me.Label17.Name = "Label17"
		Me.Label17.Style = "color: Navy; font-family: Times New Roman; font-size: 12pt; font-style: italic; f" & _
			"ont-weight: bold; text-align: left; vertical-align: top; ddo-font-vertical: non" & _
			"e"
		Me.Label17.Text = "Prov. Name"
		Me.Label17.Top = 0.021!
		Me.Label17.Width = 2.343!
		'
		'Label1
		'
		Me.Label1.Height = 0.2083!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 0.33!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "color: Navy; font-family: Times New Roman; font-size: 12pt; font-style: italic; f" & _
			"ont-weight: bold"
		Me.Label1.Text = "Inv No"
		Me.Label1.Top = 0.021!
		Me.Label1.Width = 0.4200001!
		'
		'Label2
		'
		Me.Label2.Height = 0.2083!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 0.7500001!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = "color: Navy; font-family: Times New Roman; font-size: 12pt; font-style: italic; f" & _
			"ont-weight: bold; text-align: right"
		Me.Label2.Text = "Date"
		Me.Label2.Top = 0.021!
		Me.Label2.Width = 0.6667!
		'
		'Label3
		'
		Me.Label3.Height = 0.2083!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 1.417!
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "color: Navy; font-family: Times New Roman; font-size: 12pt; font-style: italic; f" & _
			"ont-weight: bold; text-align: center"
		Me.Label3.Text = "Void"
		Me.Label3.Top = 0.021!
		Me.Label3.Width = 0.5!
		'
		'Label4
		'
		Me.Label4.Height = 0.2083!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 1.917!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "color: Navy; font-family: Times New Roman; font-size: 12pt; font-style: italic; f" & _
			"ont-weight: bold; text-align: left; vertical-align: top; ddo-font-vertical: non" & _
			"e"
		Me.Label4.Text = "Program"
		Me.Label4.Top = 0.021!
		Me.Label4.Width = 1.7301!
		'
		'Label5
		'
		Me.Label5.Height = 0.2083!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 6.125!
		Me.Label5.Name = "Label5"
		Me.Label5.Style = "color: Navy; font-family: Times New Roman; font-size: 12pt; font-style: italic; f" & _
			"ont-weight: bold; text-align: right"
		Me.Label5.Text = "Balance Due"
		Me.Label5.Top = 0.021!
		Me.Label5.Width = 0.756!
		'
		'Label6
		'
		Me.Label6.Height = 0.2083!
		Me.Label6.HyperLink = Nothing
		Me.Label6.Left = 6.881001!
		Me.Label6.Name = "Label6"
		Me.Label6.Style = "color: Navy; font-family: Times New Roman; font-size: 12pt; font-style: italic; f" & _
			"ont-weight: bold; text-align: right"
		Me.Label6.Text = "Current"
		Me.Label6.Top = 0.021!
		Me.Label6.Width = 0.892!
		'
		'Label7
		'
		Me.Label7.Height = 0.2083!
		Me.Label7.HyperLink = Nothing
		Me.Label7.Left = 7.773!
		Me.Label7.Name = "Label7"
		Me.Label7.Style = "color: Navy; font-family: Times New Roman; font-size: 12pt; font-style: italic; f" & _
			"ont-weight: bold; text-align: right"
		Me.Label7.Text = "30 Days"
		Me.Label7.Top = 0.021!
		Me.Label7.Width = 0.7249999!
		'
		'Label8
		'
		Me.Label8.Height = 0.2083!
		Me.Label8.HyperLink = Nothing
		Me.Label8.Left = 8.498!
		Me.Label8.Name = "Label8"
		Me.Label8.Style = "color: Navy; font-family: Times New Roman; font-size: 12pt; font-style: italic; f" & _
			"ont-weight: bold; text-align: right"
		Me.Label8.Text = "60 Days"
		Me.Label8.Top = 0.021!
		Me.Label8.Width = 0.6839991!
		'
		'Label9
		'
		Me.Label9.Height = 0.2292!
		Me.Label9.HyperLink = Nothing
		Me.Label9.Left = 9.182!
		Me.Label9.Name = "Label9"
		Me.Label9.Style = "color: Navy; font-family: Times New Roman; font-size: 12pt; font-style: italic; f" & _
			"ont-weight: bold; text-align: right"
		Me.Label9.Text = "90 + Days"
		Me.Label9.Top = 0.021!
		Me.Label9.Width = 0.7340002!
		'
		'Line1
		'
		Me.Line1.Height = 0.0!
		Me.Line1.Left = 0.0!
		Me.Line1.LineColor = System.Drawing.Color.Navy
		Me.Line1.LineWeight = 2.0!
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 0.0!
		Me.Line1.Width = 10.0!
		Me.Line1.X1 = 10.0!
		Me.Line1.X2 = 0.0!
		Me.Line1.Y1 = 0.0!
		Me.Line1.Y2 = 0.0!
		'
		'Line2
		'
		Me.Line2.Height = 0.0!
		Me.Line2.Left = 0.0!
		Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Line2.LineWeight = 2.0!
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 0.25!
		Me.Line2.Width = 10.0!
		Me.Line2.X1 = 10.0!
		Me.Line2.X2 = 0.0!
		Me.Line2.Y1 = 0.25!
		Me.Line2.Y2 = 0.25!
		'
		'Detail
		'
		Me.Detail.BackColor = System.Drawing.Color.White
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.InvoiceID, Me.AmountOwed, Me.StartDate, Me.Current1, Me.Over30, Me.Over60, Me.Over90, Me.txtVoid, Me.Text146, Me.TextBox1, Me.TextBox28})
		Me.Detail.Height = 0.2293333!
		Me.Detail.KeepTogether = true
		Me.Detail.Name = "Detail"
		'
		'InvoiceID
		'
		Me.InvoiceID.DataField = "InvoiceID"
		Me.InvoiceID.Height = 0.2083333!
		Me.InvoiceID.Left = 0.3333333!
		Me.InvoiceID.Name = "InvoiceID"
		Me.InvoiceID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
		Me.InvoiceID.Tag = "Source=InvoiceNo"
		Me.InvoiceID.Text = "InvoiceID"
		Me.InvoiceID.Top = 0.02083333!
		Me.InvoiceID.Width = 0.4166667!
		'
		'AmountOwed
		'
		Me.AmountOwed.DataField = "AmountOwed"
		Me.AmountOwed.Height = 0.2083333!
		Me.AmountOwed.Left = 6.125!
		Me.AmountOwed.Name = "AmountOwed"
		Me.AmountOwed.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.AmountOwed.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
		Me.AmountOwed.Tag = "Source=AmountOwed"
		Me.AmountOwed.Text = "AmountOwed"
		Me.AmountOwed.Top = 0.021!
		Me.AmountOwed.Width = 0.7559166!
		'
		'StartDate
		'
		Me.StartDate.DataField = "InvoiceDate"
		Me.StartDate.Height = 0.2083333!
		Me.StartDate.Left = 0.7500001!
		Me.StartDate.Name = "StartDate"
		Me.StartDate.OutputFormat = "M/d/yyyy"
		Me.StartDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
		Me.StartDate.Tag = "Source=InvoiceDate"
		Me.StartDate.Text = "InvoiceDate"
		Me.StartDate.Top = 0.021!
		Me.StartDate.Width = 0.6666667!
		'
		'Current1
		'
		Me.Current1.DataField = "Current1"
		Me.Current1.Height = 0.2083333!
		Me.Current1.Left = 6.881001!
		Me.Current1.Name = "Current1"
		Me.Current1.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.Current1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
		Me.Current1.Tag = "Source=Current1"
		Me.Current1.Text = "Current1"
		Me.Current1.Top = 0.021!
		Me.Current1.Width = 0.8919163!
		'
		'Over30
		'
		Me.Over30.DataField = "Over30"
		Me.Over30.Height = 0.2083333!
		Me.Over30.Left = 7.773!
		Me.Over30.Name = "Over30"
		Me.Over30.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.Over30.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
		Me.Over30.Tag = "Source=Over30"
		Me.Over30.Text = "Over30"
		Me.Over30.Top = 0.021!
		Me.Over30.Width = 0.7250009!
		'
		'Over60
		'
		Me.Over60.DataField = "Over60"
		Me.Over60.Height = 0.2083333!
		Me.Over60.Left = 8.498!
		Me.Over60.Name = "Over60"
		Me.Over60.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.Over60.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
		Me.Over60.Tag = "Source=Over60"
		Me.Over60.Text = "Over60"
		Me.Over60.Top = 0.021!
		Me.Over60.Width = 0.683917!
		'
		'Over90
		'
		Me.Over90.DataField = "Over90"
		Me.Over90.Height = 0.2083333!
		Me.Over90.Left = 9.182!
		Me.Over90.Name = "Over90"
		Me.Over90.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.Over90.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
		Me.Over90.Tag = "Source=Over90"
		Me.Over90.Text = "Over90"
		Me.Over90.Top = 0.021!
		Me.Over90.Width = 0.7579174!
		'
		'txtVoid
		'
		Me.txtVoid.DataField = "Void"
		Me.txtVoid.Height = 0.2083333!
		Me.txtVoid.Left = 1.417!
		Me.txtVoid.Name = "txtVoid"
		Me.txtVoid.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
		Me.txtVoid.Tag = ""
		Me.txtVoid.Text = "Void"
		Me.txtVoid.Top = 0.021!
		Me.txtVoid.Width = 0.5!
		'
		'Text146
		'
		Me.Text146.DataField = "ProgramName"
		Me.Text146.Height = 0.2083333!
		Me.Text146.Left = 1.917!
		Me.Text146.Name = "Text146"
		Me.Text146.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" & _
			" inherit; ddo-wrap-mode: inherit"
		Me.Text146.Tag = "Source=FamilyName"
		Me.Text146.Text = "ProgramName"
		Me.Text146.Top = 0.021!
		Me.Text146.Width = 1.73!
		'
		'TextBox1
		'
		Me.TextBox1.DataField = "FamilyCount"
		Me.TextBox1.Height = 0.2083333!
		Me.TextBox1.Left = 0.0!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.TextBox1.Tag = ""
		Me.TextBox1.Text = Nothing
		Me.TextBox1.Top = 0.0!
		Me.TextBox1.Visible = false
		Me.TextBox1.Width = 0.271!
		'
		'TextBox28
		'
		Me.TextBox28.DataField = "ProviderName"
		Me.TextBox28.Height = 0.2083333!
		Me.TextBox28.Left = 3.726!
		Me.TextBox28.Name = "TextBox28"
		Me.TextBox28.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" & _
			" inherit; ddo-wrap-mode: inherit"
		Me.TextBox28.Tag = "Source=FamilyName"
		Me.TextBox28.Text = "ProviderName"
		Me.TextBox28.Top = 0.021!
		Me.TextBox28.Width = 2.343!
		'
		'PageFooter1
		'
		Me.PageFooter1.CanGrow = false
		Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label16, Me.ReportInfo1, Me.ReportInfo2})
		Me.PageFooter1.Height = 0.36!
		Me.PageFooter1.Name = "PageFooter1"
		'
		'Label16
		'
		Me.Label16.Height = 0.2083333!
		Me.Label16.HyperLink = Nothing
		Me.Label16.Left = 0.0!
		Me.Label16.Name = "Label16"
		Me.Label16.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" & _
			"nt-weight: normal; text-align: center"
		Me.Label16.Tag = ""
		Me.Label16.Text = "CARE"
		Me.Label16.Top = 0.106!
		Me.Label16.Width = 9.916!
		'
		'ReportInfo1
		'
		Me.ReportInfo1.CanShrink = true
		Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
		Me.ReportInfo1.Height = 0.2!
		Me.ReportInfo1.Left = 0.0!
		Me.ReportInfo1.Name = "ReportInfo1"
		Me.ReportInfo1.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
			"nt-weight: normal"
		Me.ReportInfo1.Top = 0.125!
		Me.ReportInfo1.Width = 3.1667!
		'
		'ReportInfo2
		'
		Me.ReportInfo2.CanShrink = true
		Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
		Me.ReportInfo2.Height = 0.2!
		Me.ReportInfo2.Left = 6.791!
		Me.ReportInfo2.Name = "ReportInfo2"
		Me.ReportInfo2.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
			"nt-weight: normal; text-align: right"
		Me.ReportInfo2.Top = 0.106!
		Me.ReportInfo2.Width = 3.125!
		'
		'ReportHeader
		'
		Me.ReportHeader.BackColor = System.Drawing.Color.White
		Me.ReportHeader.CanGrow = false
		Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle})
		Me.ReportHeader.Height = 0.4166667!
		Me.ReportHeader.Name = "ReportHeader"
		'
		'lblTitle
		'
		Me.lblTitle.Height = 0.3541667!
		Me.lblTitle.HyperLink = Nothing
		Me.lblTitle.Left = 0.04166667!
		Me.lblTitle.Name = "lblTitle"
		Me.lblTitle.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 20" & _
			"pt; font-style: italic; font-weight: bold; text-align: left"
		Me.lblTitle.Tag = ""
		Me.lblTitle.Text = "Family Fee Aging"
		Me.lblTitle.Top = 0.04166667!
		Me.lblTitle.Width = 4.291667!
		'
		'ReportFooter
		'
		Me.ReportFooter.BackColor = System.Drawing.Color.White
		Me.ReportFooter.Height = 0.0!
		Me.ReportFooter.KeepTogether = true
		Me.ReportFooter.Name = "ReportFooter"
		Me.ReportFooter.Visible = false
		'
		'GroupByProviderHeader
		'
		Me.GroupByProviderHeader.CanGrow = false
		Me.GroupByProviderHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2, Me.TextBox3})
		Me.GroupByProviderHeader.DataField = "GroupByProvider"
		Me.GroupByProviderHeader.Height = 0.1978833!
		Me.GroupByProviderHeader.KeepTogether = true
		Me.GroupByProviderHeader.Name = "GroupByProviderHeader"
		'
		'TextBox2
		'
		Me.TextBox2.DataField = "GroupByProvider"
		Me.TextBox2.Height = 0.1667!
		Me.TextBox2.Left = 1.2604!
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: bold; text-" & _
			"align: left"
		Me.TextBox2.Tag = ""
		Me.TextBox2.Text = "GroupByProvider"
		Me.TextBox2.Top = 0.0313!
		Me.TextBox2.Width = 3.2083!
		'
		'TextBox3
		'
		Me.TextBox3.CanGrow = false
		Me.TextBox3.DataField = "GroupName"
		Me.TextBox3.Height = 0.1875!
		Me.TextBox3.Left = 0.0417!
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-weight: bold; te" & _
			"xt-align: left"
		Me.TextBox3.Tag = ""
		Me.TextBox3.Text = "=IIf([Forms]![frptARAging]![cmbSortOption]=1,'Specialist','Provider')"
		Me.TextBox3.Top = 0.0208!
		Me.TextBox3.Width = 1.0417!
		'
		'GroupByProviderFooter
		'
		Me.GroupByProviderFooter.BackColor = System.Drawing.Color.White
		Me.GroupByProviderFooter.CanGrow = false
		Me.GroupByProviderFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9})
		Me.GroupByProviderFooter.Height = 0.3229166!
		Me.GroupByProviderFooter.KeepTogether = true
		Me.GroupByProviderFooter.Name = "GroupByProviderFooter"
		'
		'TextBox4
		'
		Me.TextBox4.CanGrow = false
		Me.TextBox4.DataField = "GroupNameTotal"
		Me.TextBox4.Height = 0.2188!
		Me.TextBox4.Left = 4.163!
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-weight: bold; te" & _
			"xt-align: right"
		Me.TextBox4.Tag = ""
		Me.TextBox4.Text = "=IIf([Forms]![frptARAging]![cmbSortOption]=1,'Specialist Total:','Provider Total" & _
			":')"
		Me.TextBox4.Top = 0.0!
		Me.TextBox4.Width = 1.9063!
		'
		'TextBox5
		'
		Me.TextBox5.CanGrow = false
		Me.TextBox5.DataField = "AmountOwed"
		Me.TextBox5.Height = 0.2083333!
		Me.TextBox5.Left = 6.125!
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox5.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
		Me.TextBox5.SummaryGroup = "GroupByProviderHeader"
		Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox5.Tag = "Source=AmountOwed"
		Me.TextBox5.Text = "=Sum([AmountOwed])"
		Me.TextBox5.Top = 0.01!
		Me.TextBox5.Width = 0.756!
		'
		'TextBox6
		'
		Me.TextBox6.CanGrow = false
		Me.TextBox6.DataField = "Current1"
		Me.TextBox6.Height = 0.2083333!
		Me.TextBox6.Left = 6.881001!
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
		Me.TextBox6.SummaryGroup = "GroupByProviderHeader"
		Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox6.Tag = "Source=Current1"
		Me.TextBox6.Text = "=Sum([Current1])"
		Me.TextBox6.Top = 0.01!
		Me.TextBox6.Width = 0.8943329!
		'
		'TextBox7
		'
		Me.TextBox7.DataField = "Over30"
		Me.TextBox7.Height = 0.2083!
		Me.TextBox7.Left = 7.773!
		Me.TextBox7.Name = "TextBox7"
		Me.TextBox7.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox7.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
		Me.TextBox7.SummaryGroup = "GroupByProviderHeader"
		Me.TextBox7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox7.Tag = "Source=Over30"
		Me.TextBox7.Text = "=Sum([Over30])"
		Me.TextBox7.Top = 0.01!
		Me.TextBox7.Width = 0.7249999!
		'
		'TextBox8
		'
		Me.TextBox8.DataField = "Over60"
		Me.TextBox8.Height = 0.2083333!
		Me.TextBox8.Left = 8.498!
		Me.TextBox8.Name = "TextBox8"
		Me.TextBox8.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox8.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
		Me.TextBox8.SummaryGroup = "GroupByProviderHeader"
		Me.TextBox8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox8.Tag = "Source=over60"
		Me.TextBox8.Text = "=Sum([Over60])"
		Me.TextBox8.Top = 0.01!
		Me.TextBox8.Width = 0.684!
		'
		'TextBox9
		'
		Me.TextBox9.DataField = "Over90"
		Me.TextBox9.Height = 0.2083333!
		Me.TextBox9.Left = 9.215!
		Me.TextBox9.Name = "TextBox9"
		Me.TextBox9.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox9.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
		Me.TextBox9.SummaryGroup = "GroupByProviderHeader"
		Me.TextBox9.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox9.Tag = "Source=over90"
		Me.TextBox9.Text = "=Sum([Over90])"
		Me.TextBox9.Top = 0.01!
		Me.TextBox9.Width = 0.7350006!
		'
		'Line5
		'
		Me.Line5.Height = 0.0!
		Me.Line5.Left = 6.125!
		Me.Line5.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Line5.LineWeight = 0.0!
		Me.Line5.Name = "Line5"
		Me.Line5.Top = 0.0!
		Me.Line5.Width = 0.756001!
		Me.Line5.X1 = 6.881001!
		Me.Line5.X2 = 6.125!
		Me.Line5.Y1 = 0.0!
		Me.Line5.Y2 = 0.0!
		'
		'Line6
		'
		Me.Line6.Height = 0.0!
		Me.Line6.Left = 7.773!
		Me.Line6.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Line6.LineWeight = 0.0!
		Me.Line6.Name = "Line6"
		Me.Line6.Top = 0.0!
		Me.Line6.Width = 0.7250004!
		Me.Line6.X1 = 8.498!
		Me.Line6.X2 = 7.773!
		Me.Line6.Y1 = 0.0!
		Me.Line6.Y2 = 0.0!
		'
		'Line7
		'
		Me.Line7.Height = 0.0003000023!
		Me.Line7.Left = 8.498!
		Me.Line7.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Line7.LineWeight = 0.0!
		Me.Line7.Name = "Line7"
		Me.Line7.Top = 0.0!
		Me.Line7.Width = 0.684!
		Me.Line7.X1 = 9.182!
		Me.Line7.X2 = 8.498!
		Me.Line7.Y1 = 0.0003000023!
		Me.Line7.Y2 = 0.0!
		'
		'Line8
		'
		Me.Line8.Height = 0.0!
		Me.Line8.Left = 6.881001!
		Me.Line8.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Line8.LineWeight = 0.0!
		Me.Line8.Name = "Line8"
		Me.Line8.Top = 0.0!
		Me.Line8.Width = 0.8919988!
		Me.Line8.X1 = 7.773!
		Me.Line8.X2 = 6.881001!
		Me.Line8.Y1 = 0.0!
		Me.Line8.Y2 = 0.0!
		'
		'Line9
		'
		Me.Line9.Height = 0.0!
		Me.Line9.Left = 9.182!
		Me.Line9.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Line9.LineWeight = 0.0!
		Me.Line9.Name = "Line9"
		Me.Line9.Top = 0.0!
		Me.Line9.Width = 0.7680006!
		Me.Line9.X1 = 9.950001!
		Me.Line9.X2 = 9.182!
		Me.Line9.Y1 = 0.0!
		Me.Line9.Y2 = 0.0!
		'
		'FamilyIDHeader
		'
		Me.FamilyIDHeader.CanGrow = false
		Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox10, Me.TextBox11, Me.Label11, Me.TextBox12, Me.Label12, TextBox13, Me.Label13, Me.TextBox14, Me.Label14, Me.TextBox15, Me.Line3, Me.Line4})
		Me.FamilyIDHeader.DataField = "FamilyID"
		Me.FamilyIDHeader.Height = 0.5417!
		Me.FamilyIDHeader.KeepTogether = true
		Me.FamilyIDHeader.Name = "FamilyIDHeader"
		'
		'TextBox10
		'
		Me.TextBox10.CanGrow = false
		Me.TextBox10.DataField = "FamilyID"
		Me.TextBox10.Height = 0.2083!
		Me.TextBox10.Left = 0.0!
		Me.TextBox10.Name = "TextBox10"
		Me.TextBox10.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.TextBox10.Tag = "Source=FamilyID"
		Me.TextBox10.Text = "FamilyID"
		Me.TextBox10.Top = 0.0417!
		Me.TextBox10.Width = 0.5!
		'
		'TextBox11
		'
		Me.TextBox11.CanGrow = false
		Me.TextBox11.DataField = "FamilyName"
		Me.TextBox11.Height = 0.2083!
		Me.TextBox11.Left = 0.5!
		Me.TextBox11.Name = "TextBox11"
		Me.TextBox11.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify; white-space" & _
			": nowrap"
		Me.TextBox11.Tag = "Source=FamilyName"
		Me.TextBox11.Text = "FamilyName"
		Me.TextBox11.Top = 0.0417!
		Me.TextBox11.Width = 4.635!
		'
		'Label11
		'
		Me.Label11.Height = 0.1667!
		Me.Label11.HyperLink = Nothing
		Me.Label11.Left = 1.1354!
		Me.Label11.Name = "Label11"
		Me.Label11.Style = "color: Black; font-family: Arial; font-size: 8pt; font-style: normal; font-weight" & _
			": bold; text-align: left"
		Me.Label11.Tag = "Source=FamilyID"
		Me.Label11.Text = "Family Cert. Start: "
		Me.Label11.Top = 0.25!
		Me.Label11.Width = 1.0104!
		'
		'TextBox12
		'
		Me.TextBox12.CanGrow = false
		Me.TextBox12.DataField = "CertStartDate"
		Me.TextBox12.Height = 0.1667!
		Me.TextBox12.Left = 2.1458!
		Me.TextBox12.Name = "TextBox12"
		Me.TextBox12.OutputFormat = "MM/dd/yyyy"
		Me.TextBox12.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.TextBox12.Tag = ""
		Me.TextBox12.Text = "CertStartDate"
		Me.TextBox12.Top = 0.25!
		Me.TextBox12.Width = 0.9167!
		'
		'Label12
		'
		Me.Label12.Height = 0.1667!
		Me.Label12.HyperLink = Nothing
		Me.Label12.Left = 3.2083!
		Me.Label12.Name = "Label12"
		Me.Label12.Style = "color: Black; font-family: Arial; font-size: 8pt; font-style: normal; font-weight" & _
			": bold; text-align: left"
		Me.Label12.Tag = "Source=FamilyID"
		Me.Label12.Text = "Family Cert. Stop: "
		Me.Label12.Top = 0.25!
		Me.Label12.Width = 1.0104!
		'
		'Label13
		'
		Me.Label13.Height = 0.1667!
		Me.Label13.HyperLink = Nothing
		Me.Label13.Left = 5.2292!
		Me.Label13.Name = "Label13"
		Me.Label13.Style = "color: Black; font-family: Arial; font-size: 8pt; font-style: normal; font-weight" & _
			": bold; text-align: left"
		Me.Label13.Tag = ""
		Me.Label13.Text = "Family Termination Date: "
		Me.Label13.Top = 0.25!
		Me.Label13.Width = 1.3854!
		'
		'TextBox14
		'
		Me.TextBox14.CanGrow = false
		Me.TextBox14.DataField = "TermDate"
		Me.TextBox14.Height = 0.1667!
		Me.TextBox14.Left = 6.6146!
		Me.TextBox14.Name = "TextBox14"
		Me.TextBox14.OutputFormat = "MM/dd/yyyy"
		Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.TextBox14.Tag = "Source=FamilyName"
		Me.TextBox14.Text = "TermDate"
		Me.TextBox14.Top = 0.25!
		Me.TextBox14.Width = 0.82!
		'
		'Label14
		'
		Me.Label14.Height = 0.2083!
		Me.Label14.HyperLink = Nothing
		Me.Label14.Left = 6.125!
		Me.Label14.Name = "Label14"
		Me.Label14.Style = "color: Black; font-family: Arial; font-size: 8pt; font-style: normal; font-weight" & _
			": bold; text-align: left"
		Me.Label14.Tag = ""
		Me.Label14.Text = "Specialist: "
		Me.Label14.Top = 0.0417!
		Me.Label14.Width = 0.7083!
		'
		'TextBox15
		'
		Me.TextBox15.CanGrow = false
		Me.TextBox15.DataField = "SpecialistName"
		Me.TextBox15.Height = 0.2083!
		Me.TextBox15.Left = 6.833!
		Me.TextBox15.Name = "TextBox15"
		Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify; white-space" & _
			": nowrap"
		Me.TextBox15.Tag = "Source=FamilyName"
		Me.TextBox15.Text = "SpecialistName"
		Me.TextBox15.Top = 0.0417!
		Me.TextBox15.Width = 2.084001!
		'
		'Line3
		'
		Me.Line3.Height = 0.0!
		Me.Line3.Left = 0.0!
		Me.Line3.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Line3.LineWeight = 2.0!
		Me.Line3.Name = "Line3"
		Me.Line3.Top = 0.4688!
		Me.Line3.Width = 10.0!
		Me.Line3.X1 = 10.0!
		Me.Line3.X2 = 0.0!
		Me.Line3.Y1 = 0.4688!
		Me.Line3.Y2 = 0.4688!
		'
		'Line4
		'
		Me.Line4.Height = 0.0!
		Me.Line4.Left = 0.0!
		Me.Line4.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Line4.LineWeight = 2.0!
		Me.Line4.Name = "Line4"
		Me.Line4.Top = 0.0!
		Me.Line4.Width = 10.0!
		Me.Line4.X1 = 10.0!
		Me.Line4.X2 = 0.0!
		Me.Line4.Y1 = 0.0!
		Me.Line4.Y2 = 0.0!
		'
		'FamilyIDFooter
		'
		Me.FamilyIDFooter.CanGrow = false
		Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Line14})
		Me.FamilyIDFooter.Height = 0.2486333!
		Me.FamilyIDFooter.KeepTogether = true
		Me.FamilyIDFooter.Name = "FamilyIDFooter"
		'
		'Label15
		'
		Me.Label15.Height = 0.1875!
		Me.Label15.HyperLink = Nothing
		Me.Label15.Left = 5.225!
		Me.Label15.Name = "Label15"
		Me.Label15.Style = "color: Navy; font-family: Times New Roman; font-size: 10pt; font-style: italic; f" & _
			"ont-weight: bold; text-align: right"
		Me.Label15.Text = "Family Total:"
		Me.Label15.Top = 0.0!
		Me.Label15.Width = 0.8438!
		'
		'TextBox16
		'
		Me.TextBox16.CanGrow = false
		Me.TextBox16.DataField = "AmountOwed"
		Me.TextBox16.Height = 0.2083333!
		Me.TextBox16.Left = 6.125!
		Me.TextBox16.Name = "TextBox16"
		Me.TextBox16.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
		Me.TextBox16.SummaryGroup = "FamilyIDHeader"
		Me.TextBox16.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox16.Tag = "Source=AmountOwed"
		Me.TextBox16.Text = "=Sum([AmountOwed])"
		Me.TextBox16.Top = 0.021!
		Me.TextBox16.Width = 0.756!
		'
		'TextBox17
		'
		Me.TextBox17.CanGrow = false
		Me.TextBox17.DataField = "Current1"
		Me.TextBox17.Height = 0.2083!
		Me.TextBox17.Left = 6.881001!
		Me.TextBox17.Name = "TextBox17"
		Me.TextBox17.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox17.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
		Me.TextBox17.SummaryGroup = "FamilyIDHeader"
		Me.TextBox17.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox17.Tag = "Source=Current1"
		Me.TextBox17.Text = "=Sum([Current1])"
		Me.TextBox17.Top = 0.021!
		Me.TextBox17.Width = 0.8917999!
		'
		'TextBox18
		'
		Me.TextBox18.CanGrow = false
		Me.TextBox18.DataField = "Over30"
		Me.TextBox18.Height = 0.2083!
		Me.TextBox18.Left = 7.773!
		Me.TextBox18.Name = "TextBox18"
		Me.TextBox18.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox18.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
		Me.TextBox18.SummaryGroup = "FamilyIDHeader"
		Me.TextBox18.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox18.Tag = "Source=Over30"
		Me.TextBox18.Text = "=Sum([Over30])"
		Me.TextBox18.Top = 0.021!
		Me.TextBox18.Width = 0.7249999!
		'
		'TextBox19
		'
		Me.TextBox19.CanGrow = false
		Me.TextBox19.DataField = "Over60"
		Me.TextBox19.Height = 0.2083!
		Me.TextBox19.Left = 8.498!
		Me.TextBox19.Name = "TextBox19"
		Me.TextBox19.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox19.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
		Me.TextBox19.SummaryGroup = "FamilyIDHeader"
		Me.TextBox19.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox19.Tag = "Source=Over60"
		Me.TextBox19.Text = "=Sum([Over60])"
		Me.TextBox19.Top = 0.021!
		Me.TextBox19.Width = 0.6839991!
		'
		'TextBox20
		'
		Me.TextBox20.CanGrow = false
		Me.TextBox20.DataField = "Over90"
		Me.TextBox20.Height = 0.2083!
		Me.TextBox20.Left = 9.215!
		Me.TextBox20.Name = "TextBox20"
		Me.TextBox20.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox20.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
		Me.TextBox20.SummaryGroup = "FamilyIDHeader"
		Me.TextBox20.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox20.Tag = "Source=Over90"
		Me.TextBox20.Text = "=Sum([Over90])"
		Me.TextBox20.Top = 0.021!
		Me.TextBox20.Width = 0.7349997!
		'
		'Line10
		'
		Me.Line10.Height = 0.0002999995!
		Me.Line10.Left = 6.125!
		Me.Line10.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Line10.LineWeight = 0.0!
		Me.Line10.Name = "Line10"
		Me.Line10.Top = 0.0!
		Me.Line10.Width = 0.756001!
		Me.Line10.X1 = 6.881001!
		Me.Line10.X2 = 6.125!
		Me.Line10.Y1 = 0.0002999995!
		Me.Line10.Y2 = 0.0!
		'
		'Line11
		'
		Me.Line11.Height = 0.0002999995!
		Me.Line11.Left = 6.881001!
		Me.Line11.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Line11.LineWeight = 0.0!
		Me.Line11.Name = "Line11"
		Me.Line11.Top = 0.0!
		Me.Line11.Width = 0.8919988!
		Me.Line11.X1 = 7.773!
		Me.Line11.X2 = 6.881001!
		Me.Line11.Y1 = 0.0002999995!
		Me.Line11.Y2 = 0.0!
		'
		'Line12
		'
		Me.Line12.Height = 0.0!
		Me.Line12.Left = 7.773!
		Me.Line12.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Line12.LineWeight = 0.0!
		Me.Line12.Name = "Line12"
		Me.Line12.Top = 0.0!
		Me.Line12.Width = 0.7250004!
		Me.Line12.X1 = 8.498!
		Me.Line12.X2 = 7.773!
		Me.Line12.Y1 = 0.0!
		Me.Line12.Y2 = 0.0!
		'
		'Line13
		'
		Me.Line13.Height = 0.0002999976!
		Me.Line13.Left = 8.498!
		Me.Line13.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Line13.LineWeight = 0.0!
		Me.Line13.Name = "Line13"
		Me.Line13.Top = 0.0!
		Me.Line13.Width = 0.684!
		Me.Line13.X1 = 9.182!
		Me.Line13.X2 = 8.498!
		Me.Line13.Y1 = 0.0002999976!
		Me.Line13.Y2 = 0.0!
		'
		'Line14
		'
		Me.Line14.Height = 0.0002999976!
		Me.Line14.Left = 9.182!
		Me.Line14.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Line14.LineWeight = 0.0!
		Me.Line14.Name = "Line14"
		Me.Line14.Top = 0.0!
		Me.Line14.Width = 0.7680006!
		Me.Line14.X1 = 9.950001!
		Me.Line14.X2 = 9.182!
		Me.Line14.Y1 = 0.0002999976!
		Me.Line14.Y2 = 0.0!
		'
		'GroupByHeader
		'
		Me.GroupByHeader.DataField = "GroupBy"
		Me.GroupByHeader.Height = 0.0!
		Me.GroupByHeader.Name = "GroupByHeader"
		'
		'GroupByFooter
		'
		Me.GroupByFooter.Height = 0.0!
		Me.GroupByFooter.Name = "GroupByFooter"
		'
		'PrimaryLastNameHeader
		'
		Me.PrimaryLastNameHeader.DataField = "PrimaryLastName"
		Me.PrimaryLastNameHeader.Height = 0.0!
		Me.PrimaryLastNameHeader.Name = "PrimaryLastNameHeader"
		'
		'PrimaryLastNameFooter
		'
		Me.PrimaryLastNameFooter.Height = 0.0!
		Me.PrimaryLastNameFooter.Name = "PrimaryLastNameFooter"
		'
		'PrimaryFirstNameHeader
		'
		Me.PrimaryFirstNameHeader.DataField = "PrimaryFirstName"
		Me.PrimaryFirstNameHeader.Height = 0.0!
		Me.PrimaryFirstNameHeader.Name = "PrimaryFirstNameHeader"
		'
		'PrimaryFirstNameFooter
		'
		Me.PrimaryFirstNameFooter.Height = 0.0!
		Me.PrimaryFirstNameFooter.Name = "PrimaryFirstNameFooter"
		'
		'GroupHeader1
		'
		Me.GroupHeader1.Height = 0.0!
		Me.GroupHeader1.Name = "GroupHeader1"
		'
		'GroupFooter1
		'
		Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label18, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.Line15, Me.Line16, Me.TextBox26, Me.Label19})
		Me.GroupFooter1.Height = 0.8333333!
		Me.GroupFooter1.KeepTogether = true
		Me.GroupFooter1.Name = "GroupFooter1"
		'
		'Label18
		'
		Me.Label18.Height = 0.2083333!
		Me.Label18.HyperLink = Nothing
		Me.Label18.Left = 4.652!
		Me.Label18.Name = "Label18"
		Me.Label18.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" & _
			"ont-weight: bold; text-align: right"
		Me.Label18.Tag = "DetachedLabel"
		Me.Label18.Text = "Report Total:  "
		Me.Label18.Top = 0.21!
		Me.Label18.Width = 1.416667!
		'
		'TextBox21
		'
		Me.TextBox21.DataField = "AmountOwed"
		Me.TextBox21.Height = 0.2083333!
		Me.TextBox21.Left = 6.125!
		Me.TextBox21.Name = "TextBox21"
		Me.TextBox21.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox21.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
		Me.TextBox21.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
		Me.TextBox21.Tag = "Source=AmountOwed"
		Me.TextBox21.Text = "=Sum([AmountOwed])"
		Me.TextBox21.Top = 0.21!
		Me.TextBox21.Width = 0.756!
		'
		'TextBox22
		'
		Me.TextBox22.DataField = "Current1"
		Me.TextBox22.Height = 0.2083333!
		Me.TextBox22.Left = 6.881001!
		Me.TextBox22.Name = "TextBox22"
		Me.TextBox22.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox22.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
		Me.TextBox22.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
		Me.TextBox22.Tag = "Source=Current1"
		Me.TextBox22.Text = "=Sum([Current1])"
		Me.TextBox22.Top = 0.21!
		Me.TextBox22.Width = 0.8943329!
		'
		'TextBox23
		'
		Me.TextBox23.DataField = "Over30"
		Me.TextBox23.Height = 0.2083333!
		Me.TextBox23.Left = 7.773!
		Me.TextBox23.Name = "TextBox23"
		Me.TextBox23.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox23.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
		Me.TextBox23.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
		Me.TextBox23.Tag = "Source=Over30"
		Me.TextBox23.Text = "=Sum([Over30])"
		Me.TextBox23.Top = 0.21!
		Me.TextBox23.Width = 0.7250009!
		'
		'TextBox24
		'
		Me.TextBox24.DataField = "Over60"
		Me.TextBox24.Height = 0.2083333!
		Me.TextBox24.Left = 8.498!
		Me.TextBox24.Name = "TextBox24"
		Me.TextBox24.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox24.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
		Me.TextBox24.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
		Me.TextBox24.Tag = "Source=over60"
		Me.TextBox24.Text = "=Sum([Over60])"
		Me.TextBox24.Top = 0.21!
		Me.TextBox24.Width = 0.6839161!
		'
		'TextBox25
		'
		Me.TextBox25.DataField = "Over90"
		Me.TextBox25.Height = 0.2083333!
		Me.TextBox25.Left = 9.215!
		Me.TextBox25.Name = "TextBox25"
		Me.TextBox25.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox25.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
		Me.TextBox25.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
		Me.TextBox25.Tag = "Source=over90"
		Me.TextBox25.Text = "=Sum([Over90])"
		Me.TextBox25.Top = 0.21!
		Me.TextBox25.Width = 0.7350006!
		'
		'Line15
		'
		Me.Line15.Height = 0.0!
		Me.Line15.Left = 7.315001!
		Me.Line15.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Line15.LineWeight = 2.0!
		Me.Line15.Name = "Line15"
		Me.Line15.Tag = ""
		Me.Line15.Top = 0.46!
		Me.Line15.Width = 2.625!
		Me.Line15.X1 = 7.315001!
		Me.Line15.X2 = 9.940001!
		Me.Line15.Y1 = 0.46!
		Me.Line15.Y2 = 0.46!
		'
		'Line16
		'
		Me.Line16.Height = 0.001666725!
		Me.Line16.Left = 7.315001!
		Me.Line16.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Line16.LineWeight = 2.0!
		Me.Line16.Name = "Line16"
		Me.Line16.Tag = ""
		Me.Line16.Top = 0.5!
		Me.Line16.Width = 2.625!
		Me.Line16.X1 = 7.315001!
		Me.Line16.X2 = 9.940001!
		Me.Line16.Y1 = 0.5!
		Me.Line16.Y2 = 0.5016667!
		'
		'TextBox26
		'
		Me.TextBox26.DataField = "FamilyCount"
		Me.TextBox26.Height = 0.2083333!
		Me.TextBox26.Left = 8.731701!
		Me.TextBox26.Name = "TextBox26"
		Me.TextBox26.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
		Me.TextBox26.Tag = ""
		Me.TextBox26.Text = "FamilyCount"
		Me.TextBox26.Top = 0.585!
		Me.TextBox26.Width = 1.197917!
		'
		'Label19
		'
		Me.Label19.Height = 0.2083!
		Me.Label19.HyperLink = Nothing
		Me.Label19.Left = 7.315001!
		Me.Label19.Name = "Label19"
		Me.Label19.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" & _
			"ont-weight: bold; text-align: left"
		Me.Label19.Text = "Total Family Count:"
		Me.Label19.Top = 0.585!
		Me.Label19.Width = 1.375!
		'
		'ARAgingReport
		'
		OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\reportuser\Documents\carerep" & _
			"ort2000.mdb"
		OleDBDataSource1.SQL = "Select * from [qrptARAging]"
		Me.DataSource = OleDBDataSource1
		Me.PageSettings.Margins.Bottom = 0.5!
		Me.PageSettings.Margins.Left = 0.25!
		Me.PageSettings.Margins.Right = 0.25!
		Me.PageSettings.Margins.Top = 0.5!
		Me.PageSettings.Orientation = Global.GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 10.0!
		Me.Script = resources.GetString("$this.Script")
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.PageHeader1)
		Me.Sections.Add(Me.GroupHeader1)
		Me.Sections.Add(Me.GroupByProviderHeader)
		Me.Sections.Add(Me.GroupByHeader)
		Me.Sections.Add(Me.PrimaryLastNameHeader)
		Me.Sections.Add(Me.PrimaryFirstNameHeader)
		Me.Sections.Add(Me.FamilyIDHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.FamilyIDFooter)
		Me.Sections.Add(Me.PrimaryFirstNameFooter)
		Me.Sections.Add(Me.PrimaryLastNameFooter)
		Me.Sections.Add(Me.GroupByFooter)
		Me.Sections.Add(Me.GroupByProviderFooter)
		Me.Sections.Add(Me.GroupFooter1)
		Me.Sections.Add(Me.PageFooter1)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" & _
						"ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.InvoiceID, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AmountOwed, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.StartDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Current1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Over30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Over60, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Over90, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtVoid, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text146, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub

	Friend WithEvents InvoiceID As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents AmountOwed As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents StartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Current1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Over30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Over60 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Over90 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtVoid As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Text146 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
	Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	Private WithEvents GroupByProviderHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents GroupByProviderFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents GroupByHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents GroupByFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents PrimaryLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents PrimaryLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents PrimaryFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents PrimaryFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
