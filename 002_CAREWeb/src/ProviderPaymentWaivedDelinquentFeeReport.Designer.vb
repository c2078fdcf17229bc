<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProviderPaymentWaivedDelinquentFeeReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderPaymentWaivedDelinquentFeeReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label178 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PaymentStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text141 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text142 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.WaivedDelinquentFeeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.WaivedDelinquentFeeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label28, Me.Line42, Me.Label178})
        Me.PageHeader.Height = 0.6145833!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label28
        '
        Me.Label28.Height = 0.4270833!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = -18.0!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size" &
    ": 24pt; font-weight: bold; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Pre-Voucher Summary Report"
        Me.Label28.Top = 0.0!
        Me.Label28.Width = 18.0!
        '
        'Line42
        '
        Me.Line42.Height = 0.0!
        Me.Line42.Left = 0.0!
        Me.Line42.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line42.LineWeight = 2.0!
        Me.Line42.Name = "Line42"
        Me.Line42.Tag = ""
        Me.Line42.Top = 0.5416667!
        Me.Line42.Width = 10.0!
        Me.Line42.X1 = 0.0!
        Me.Line42.X2 = 10.0!
        Me.Line42.Y1 = 0.5416667!
        Me.Line42.Y2 = 0.5416667!
        '
        'Label178
        '
        Me.Label178.Height = 0.4270833!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 0.0!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size" &
    ": 24pt; font-weight: bold; text-align: left"
        Me.Label178.Tag = ""
        Me.Label178.Text = "Provider Payment - Waived/Delinquent Fee Report"
        Me.Label178.Top = 0.0!
        Me.Label178.Width = 9.306001!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.PaymentStartDate, Me.PaymentStopDate, Me.ProviderID, Me.txtProviderName, Me.Text141, Me.Text142, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6})
        Me.Detail1.Height = 0.2916666!
        Me.Detail1.Name = "Detail1"
        '
        'PaymentStartDate
        '
        Me.PaymentStartDate.DataField = "StartDate"
        Me.PaymentStartDate.Height = 0.2083333!
        Me.PaymentStartDate.Left = 5.958!
        Me.PaymentStartDate.Name = "PaymentStartDate"
        Me.PaymentStartDate.OutputFormat = "M/d/yyyy"
        Me.PaymentStartDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cen" &
    "ter"
        Me.PaymentStartDate.Tag = "Source=PaymentStartDate"
        Me.PaymentStartDate.Text = "StartDate"
        Me.PaymentStartDate.Top = 2.980232E-08!
        Me.PaymentStartDate.Width = 0.7479166!
        '
        'PaymentStopDate
        '
        Me.PaymentStopDate.DataField = "StopDate"
        Me.PaymentStopDate.Height = 0.2083333!
        Me.PaymentStopDate.Left = 6.706001!
        Me.PaymentStopDate.Name = "PaymentStopDate"
        Me.PaymentStopDate.OutputFormat = "M/d/yyyy"
        Me.PaymentStopDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cen" &
    "ter"
        Me.PaymentStopDate.Tag = "Source=PaymentStopDate"
        Me.PaymentStopDate.Text = "StopDate"
        Me.PaymentStopDate.Top = 2.980232E-08!
        Me.PaymentStopDate.Width = 0.7479166!
        '
        'ProviderID
        '
        Me.ProviderID.DataField = "FamilyID"
        Me.ProviderID.Height = 0.2083333!
        Me.ProviderID.Left = 0.0!
        Me.ProviderID.Name = "ProviderID"
        Me.ProviderID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.ProviderID.Tag = ""
        Me.ProviderID.Text = "FamilyID"
        Me.ProviderID.Top = 0.0!
        Me.ProviderID.Width = 0.583!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "FamilyName"
        Me.txtProviderName.Height = 0.2083333!
        Me.txtProviderName.Left = 0.583!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; white-space: inherit; ddo-wrap-mode: inherit"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "FamilyName"
        Me.txtProviderName.Top = 0.0!
        Me.txtProviderName.Width = 1.416!
        '
        'Text141
        '
        Me.Text141.DataField = "ChildID"
        Me.Text141.Height = 0.2083333!
        Me.Text141.Left = 1.999!
        Me.Text141.Name = "Text141"
        Me.Text141.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Text141.Tag = "Source-ChildID"
        Me.Text141.Text = "ChildID"
        Me.Text141.Top = 0.0!
        Me.Text141.Width = 0.594!
        '
        'Text142
        '
        Me.Text142.DataField = "ChildName"
        Me.Text142.Height = 0.2083333!
        Me.Text142.Left = 2.593!
        Me.Text142.Name = "Text142"
        Me.Text142.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; white-space: inherit; ddo-wrap-mode: inherit"
        Me.Text142.Tag = "Source=ChildName"
        Me.Text142.Text = "ChildName"
        Me.Text142.Top = 0.0!
        Me.Text142.Width = 1.375!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ProviderID"
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 3.968!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ProviderID"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.5930003!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ProviderName"
        Me.TextBox3.Height = 0.2083333!
        Me.TextBox3.Left = 4.561001!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; white-space: inherit; ddo-wrap-mode: inherit"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "ProviderName"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 1.397!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "CareTime"
        Me.TextBox4.Height = 0.2083333!
        Me.TextBox4.Left = 7.454!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = ""
        Me.TextBox4.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cente" &
    "r"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "CareTime"
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 0.9979157!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "RateType"
        Me.TextBox5.Height = 0.2083333!
        Me.TextBox5.Left = 8.452001!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = ""
        Me.TextBox5.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cente" &
    "r"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "RateType"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.7999163!
        '
        'TextBox6
        '
        Me.TextBox6.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox6.DataField = "Amount"
        Me.TextBox6.Height = 0.2083333!
        Me.TextBox6.Left = 9.252!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox6.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right" &
    ""
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Amount"
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 0.7479166!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.3333333!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.062!
        Me.Line32.Width = 10.0!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 10.0!
        Me.Line32.Y1 = 0.062!
        Me.Line32.Y2 = 0.062!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 4.768372E-07!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.133!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.875!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.133!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.622!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.144!
        Me.Label119.Width = 0.7565833!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label189
        '
        Me.Label189.Height = 0.2083333!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 0.0!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold" &
    "; text-align: left"
        Me.Label189.Tag = ""
        Me.Label189.Text = "Family"
        Me.Label189.Top = 0.333!
        Me.Label189.Width = 1.999!
        '
        'Label2
        '
        Me.Label2.Height = 0.2083333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.999!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Child"
        Me.Label2.Top = 0.333!
        Me.Label2.Width = 1.969!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.958!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Start Date"
        Me.Label3.Top = 0.333!
        Me.Label3.Width = 0.7480001!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.706001!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Stop Date"
        Me.Label4.Top = 0.333!
        Me.Label4.Width = 0.748!
        '
        'WaivedDelinquentFeeHeader
        '
        Me.WaivedDelinquentFeeHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.Label189, Me.Label2, Me.Label3, Me.Label4, Me.Label6, Me.Label1, Me.Label5, Me.Label7})
        Me.WaivedDelinquentFeeHeader.DataField = "WaivedDelinquentFee"
        Me.WaivedDelinquentFeeHeader.Height = 0.5625001!
        Me.WaivedDelinquentFeeHeader.Name = "WaivedDelinquentFeeHeader"
        Me.WaivedDelinquentFeeHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "WaivedDelinquentFeeDescription"
        Me.TextBox1.Height = 0.273!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-size: 14.25pt; font-weight: bold"
        Me.TextBox1.Text = "WaivedDelinquentFeeDescription"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 9.51!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.968!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Provider"
        Me.Label6.Top = 0.333!
        Me.Label6.Width = 1.99!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 7.454!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Care Time"
        Me.Label1.Top = 0.333!
        Me.Label1.Width = 0.9979997!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 8.452001!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Rate Type"
        Me.Label5.Top = 0.333!
        Me.Label5.Width = 0.8000002!
        '
        'Label7
        '
        Me.Label7.Height = 0.2083333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 9.252001!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Amount"
        Me.Label7.Top = 0.333!
        Me.Label7.Width = 0.748!
        '
        'WaivedDelinquentFeeFooter
        '
        Me.WaivedDelinquentFeeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox7, Me.Label8})
        Me.WaivedDelinquentFeeFooter.Height = 0.2916667!
        Me.WaivedDelinquentFeeFooter.Name = "WaivedDelinquentFeeFooter"
        '
        'TextBox7
        '
        Me.TextBox7.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox7.DataField = "Amount"
        Me.TextBox7.Height = 0.2083333!
        Me.TextBox7.Left = 9.002001!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox7.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.TextBox7.SummaryGroup = "WaivedDelinquentFeeHeader"
        Me.TextBox7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "Amount"
        Me.TextBox7.Top = 0.083!
        Me.TextBox7.Width = 0.9979162!
        '
        'Label8
        '
        Me.Label8.Height = 0.2083333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 8.254001!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-style: normal; font-weight: bold;" &
    " text-align: right"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Total:"
        Me.Label8.Top = 0.083!
        Me.Label8.Width = 0.748!
        '
        'OleDBDataSource1
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\JDoe\Documents\CAREREPO" &
    "RTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptPreVoucher]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.3!
        Me.PageSettings.Margins.Right = 0.3!
        Me.PageSettings.Margins.Top = 0.3!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.WaivedDelinquentFeeHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.WaivedDelinquentFeeFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "He" &
            "ading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents PaymentStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label178 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label189 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text141 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text142 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents WaivedDelinquentFeeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents WaivedDelinquentFeeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
