<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PreVoucherReport_Duplicate
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PreVoucherReport_Duplicate))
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
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.VoidTextHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.VoidTextFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label28.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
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
        Me.Label178.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.Label178.Tag = ""
        Me.Label178.Text = "Pre-Voucher Duplicate Report"
        Me.Label178.Top = 0.0!
        Me.Label178.Width = 5.03125!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.PaymentStartDate, Me.PaymentStopDate, Me.ProviderID, Me.txtProviderName, Me.Text141, Me.Text142, Me.TextBox2, Me.TextBox4})
        Me.Detail1.Height = 0.2916666!
        Me.Detail1.Name = "Detail1"
        '
        'PaymentStartDate
        '
        Me.PaymentStartDate.DataField = "StartDate"
        Me.PaymentStartDate.Height = 0.2083333!
        Me.PaymentStartDate.Left = 6.531!
        Me.PaymentStartDate.Name = "PaymentStartDate"
        Me.PaymentStartDate.OutputFormat = "M/d/yyyy"
        Me.PaymentStartDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.PaymentStartDate.Tag = "Source=PaymentStartDate"
        Me.PaymentStartDate.Text = "StartDate"
        Me.PaymentStartDate.Top = 2.980232E-08!
        Me.PaymentStartDate.Width = 0.7479166!
        '
        'PaymentStopDate
        '
        Me.PaymentStopDate.DataField = "StopDate"
        Me.PaymentStopDate.Height = 0.2083333!
        Me.PaymentStopDate.Left = 7.279!
        Me.PaymentStopDate.Name = "PaymentStopDate"
        Me.PaymentStopDate.OutputFormat = "M/d/yyyy"
        Me.PaymentStopDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.PaymentStopDate.Tag = "Source=PaymentStopDate"
        Me.PaymentStopDate.Text = "StopDate"
        Me.PaymentStopDate.Top = 2.980232E-08!
        Me.PaymentStopDate.Width = 0.7479166!
        '
        'ProviderID
        '
        Me.ProviderID.DataField = "ProviderID"
        Me.ProviderID.Height = 0.2083333!
        Me.ProviderID.Left = 0.0!
        Me.ProviderID.Name = "ProviderID"
        Me.ProviderID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.ProviderID.Tag = ""
        Me.ProviderID.Text = "ProviderID"
        Me.ProviderID.Top = 0.0!
        Me.ProviderID.Width = 0.854!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.2083333!
        Me.txtProviderName.Left = 0.854!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.0!
        Me.txtProviderName.Width = 2.478333!
        '
        'Text141
        '
        Me.Text141.DataField = "ChildID"
        Me.Text141.Height = 0.2083333!
        Me.Text141.Left = 3.3327!
        Me.Text141.Name = "Text141"
        Me.Text141.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Text141.Tag = "Source-ChildID"
        Me.Text141.Text = "ChildID"
        Me.Text141.Top = 2.980232E-08!
        Me.Text141.Width = 0.8333!
        '
        'Text142
        '
        Me.Text142.DataField = "ChildName"
        Me.Text142.Height = 0.2083333!
        Me.Text142.Left = 4.166!
        Me.Text142.Name = "Text142"
        Me.Text142.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; white-space: nowrap"
        Me.Text142.Tag = "Source=ChildName"
        Me.Text142.Text = "ChildName"
        Me.Text142.Top = 2.980232E-08!
        Me.Text142.Width = 2.365!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "BatchID"
        Me.TextBox2.Height = 0.2083!
        Me.TextBox2.Left = 8.25!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "BatchID"
        Me.TextBox2.Top = 2.980232E-08!
        Me.TextBox2.Width = 0.875!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "VoucherID"
        Me.TextBox4.Height = 0.2083!
        Me.TextBox4.Left = 9.124999!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "VoucherID"
        Me.TextBox4.Top = 2.980232E-08!
        Me.TextBox4.Width = 0.875!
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
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: normal"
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
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.133!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.622!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: left"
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
        Me.Label189.Left = 0.854!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label189.Tag = ""
        Me.Label189.Text = "Provider Name"
        Me.Label189.Top = 0.427!
        Me.Label189.Width = 2.478!
        '
        'Label192
        '
        Me.Label192.Height = 0.2083333!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 0.0!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label192.Tag = ""
        Me.Label192.Text = "Provider ID"
        Me.Label192.Top = 0.427!
        Me.Label192.Width = 0.854!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.333!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Child ID"
        Me.Label1.Top = 0.427!
        Me.Label1.Width = 0.8329999!
        '
        'Label2
        '
        Me.Label2.Height = 0.2083333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.166!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Child Name"
        Me.Label2.Top = 0.427!
        Me.Label2.Width = 2.365!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.531!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Start Date"
        Me.Label3.Top = 0.427!
        Me.Label3.Width = 0.7480001!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 7.279!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Stop Date"
        Me.Label4.Top = 0.427!
        Me.Label4.Width = 0.748!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 9.124999!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Voucher ID"
        Me.Label5.Top = 0.427!
        Me.Label5.Width = 0.8749998!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 8.25!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Batch ID"
        Me.Label6.Top = 0.427!
        Me.Label6.Width = 0.8749998!
        '
        'VoidTextHeader
        '
        Me.VoidTextHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.Label192, Me.Label189, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6})
        Me.VoidTextHeader.DataField = "VoidText"
        Me.VoidTextHeader.Height = 0.7083334!
        Me.VoidTextHeader.Name = "VoidTextHeader"
        Me.VoidTextHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "VoidText"
        Me.TextBox1.Height = 0.315!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-size: 14.25pt; font-weight: bold"
        Me.TextBox1.Text = "VoidText"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 9.51!
        '
        'VoidTextFooter
        '
        Me.VoidTextFooter.Height = 0.0!
        Me.VoidTextFooter.Name = "VoidTextFooter"
        '
        'PreVoucherReport_Duplicate
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREREPO" &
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
        Me.Sections.Add(Me.VoidTextHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.VoidTextFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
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
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Private WithEvents Label192 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text141 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text142 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents VoidTextHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents VoidTextFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
