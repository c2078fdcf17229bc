<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VoucherExportFileSummaryReport_Norrodex
    Inherits GrapeCity.ActiveReports.SectionReport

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VoucherExportFileSummaryReport_Norrodex))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtAccount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPostingKey = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGLNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCostCenter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentMethod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPostingKey2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtReference = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHeaderText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtExportRange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPostingKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGLNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCostCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPostingKey2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeaderText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExportRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label10, Me.Label16, Me.Label17, Me.Label20, Me.Line23, Me.Label24})
        Me.PageHeader.Height = 0.375!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label0
        '
        Me.Label0.Height = 0.15625!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.65625!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Reference"
        Me.Label0.Top = 0.125!
        Me.Label0.Width = 0.5729167!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.25!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Header Text"
        Me.Label1.Top = 0.125!
        Me.Label1.Width = 1.708333!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.041667!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Account"
        Me.Label2.Top = 0.125!
        Me.Label2.Width = 0.6243055!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.708333!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Amount"
        Me.Label3.Top = 0.125!
        Me.Label3.Width = 0.75!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.53125!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Posting Key"
        Me.Label4.Top = 0.125!
        Me.Label4.Width = 1.635417!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.96875!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Cost Center"
        Me.Label5.Top = 0.125!
        Me.Label5.Width = 0.6243055!
        '
        'Label10
        '
        Me.Label10.Height = 0.2916667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Voucher Date"
        Me.Label10.Top = 0!
        Me.Label10.Width = 0.5416667!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 6.291667!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "GL Number"
        Me.Label16.Top = 0.125!
        Me.Label16.Width = 0.625!
        '
        'Label17
        '
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 7.677083!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Posting Key 2"
        Me.Label17.Top = 0.125!
        Me.Label17.Width = 1.134722!
        '
        'Label20
        '
        Me.Label20.Height = 0.2916667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 8.875!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Payment Method"
        Me.Label20.Top = 0!
        Me.Label20.Width = 0.4895833!
        '
        'Line23
        '
        Me.Line23.Height = 0!
        Me.Line23.Left = 0!
        Me.Line23.LineWeight = 2!
        Me.Line23.Name = "Line23"
        Me.Line23.Tag = ""
        Me.Line23.Top = 0.3333333!
        Me.Line23.Width = 10.34375!
        Me.Line23.X1 = 0!
        Me.Line23.X2 = 10.34375!
        Me.Line23.Y1 = 0.3333333!
        Me.Line23.Y2 = 0.3333333!
        '
        'Label24
        '
        Me.Label24.Height = 0.1666667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 9.4375!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Voucher Number"
        Me.Label24.Top = 0.125!
        Me.Label24.Width = 0.8958333!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAccount, Me.txtAmount, Me.txtPostingKey, Me.txtGLNumber, Me.txtCostCenter, Me.txtPaymentMethod, Me.txtVoucherDate, Me.txtPostingKey2, Me.txtReference, Me.txtHeaderText, Me.txtVoucherNumber})
        Me.Detail1.Height = 0.4166667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtAccount
        '
        Me.txtAccount.DataField = "Account"
        Me.txtAccount.Height = 0.1770833!
        Me.txtAccount.Left = 3.041667!
        Me.txtAccount.Name = "txtAccount"
        Me.txtAccount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtAccount.Tag = ""
        Me.txtAccount.Text = "Account"
        Me.txtAccount.Top = 0!
        Me.txtAccount.Width = 0.6243055!
        '
        'txtAmount
        '
        Me.txtAmount.DataField = "Amount"
        Me.txtAmount.Height = 0.1770833!
        Me.txtAmount.Left = 3.708333!
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.OutputFormat = resources.GetString("txtAmount.OutputFormat")
        Me.txtAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtAmount.Tag = ""
        Me.txtAmount.Text = "Amount"
        Me.txtAmount.Top = 0!
        Me.txtAmount.Width = 0.7916667!
        '
        'txtPostingKey
        '
        Me.txtPostingKey.DataField = "PostingKey"
        Me.txtPostingKey.Height = 0.1770833!
        Me.txtPostingKey.Left = 4.53125!
        Me.txtPostingKey.Name = "txtPostingKey"
        Me.txtPostingKey.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtPostingKey.Tag = ""
        Me.txtPostingKey.Text = "PostingKey"
        Me.txtPostingKey.Top = 0!
        Me.txtPostingKey.Width = 1.71875!
        '
        'txtGLNumber
        '
        Me.txtGLNumber.DataField = "GLNumber"
        Me.txtGLNumber.Height = 0.1770833!
        Me.txtGLNumber.Left = 6.292361!
        Me.txtGLNumber.Name = "txtGLNumber"
        Me.txtGLNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtGLNumber.Tag = ""
        Me.txtGLNumber.Text = "GLNumber"
        Me.txtGLNumber.Top = 0!
        Me.txtGLNumber.Width = 0.625!
        '
        'txtCostCenter
        '
        Me.txtCostCenter.DataField = "CostCenter"
        Me.txtCostCenter.Height = 0.1666667!
        Me.txtCostCenter.Left = 6.96875!
        Me.txtCostCenter.Name = "txtCostCenter"
        Me.txtCostCenter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtCostCenter.Tag = ""
        Me.txtCostCenter.Text = "CostCenter"
        Me.txtCostCenter.Top = 0!
        Me.txtCostCenter.Width = 0.625!
        '
        'txtPaymentMethod
        '
        Me.txtPaymentMethod.Height = 0.1666667!
        Me.txtPaymentMethod.Left = 8.875!
        Me.txtPaymentMethod.Name = "txtPaymentMethod"
        Me.txtPaymentMethod.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtPaymentMethod.Tag = ""
        Me.txtPaymentMethod.Text = "K"
        Me.txtPaymentMethod.Top = 0!
        Me.txtPaymentMethod.Width = 0.4680555!
        '
        'txtVoucherDate
        '
        Me.txtVoucherDate.DataField = "VoucherDate"
        Me.txtVoucherDate.Height = 0.1770833!
        Me.txtVoucherDate.Left = 0!
        Me.txtVoucherDate.Name = "txtVoucherDate"
        Me.txtVoucherDate.OutputFormat = resources.GetString("txtVoucherDate.OutputFormat")
        Me.txtVoucherDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtVoucherDate.Tag = ""
        Me.txtVoucherDate.Text = "VoucherDate"
        Me.txtVoucherDate.Top = 0!
        Me.txtVoucherDate.Width = 0.625!
        '
        'txtPostingKey2
        '
        Me.txtPostingKey2.DataField = "PostingKey2"
        Me.txtPostingKey2.Height = 0.1666667!
        Me.txtPostingKey2.Left = 7.677778!
        Me.txtPostingKey2.Name = "txtPostingKey2"
        Me.txtPostingKey2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtPostingKey2.Tag = ""
        Me.txtPostingKey2.Text = "PostingKey2"
        Me.txtPostingKey2.Top = 0!
        Me.txtPostingKey2.Width = 1.166667!
        '
        'txtReference
        '
        Me.txtReference.DataField = "Reference"
        Me.txtReference.Height = 0.1770833!
        Me.txtReference.Left = 0.6666667!
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtReference.Tag = ""
        Me.txtReference.Text = "Reference"
        Me.txtReference.Top = 0!
        Me.txtReference.Width = 0.5!
        '
        'txtHeaderText
        '
        Me.txtHeaderText.DataField = "HeaderText"
        Me.txtHeaderText.Height = 0.1770833!
        Me.txtHeaderText.Left = 1.25!
        Me.txtHeaderText.Name = "txtHeaderText"
        Me.txtHeaderText.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtHeaderText.Tag = ""
        Me.txtHeaderText.Text = "HeaderText"
        Me.txtHeaderText.Top = 0!
        Me.txtHeaderText.Width = 1.708333!
        '
        'txtVoucherNumber
        '
        Me.txtVoucherNumber.DataField = "VoucherNumber"
        Me.txtVoucherNumber.Height = 0.1666667!
        Me.txtVoucherNumber.Left = 9.4375!
        Me.txtVoucherNumber.Name = "txtVoucherNumber"
        Me.txtVoucherNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtVoucherNumber.Tag = ""
        Me.txtVoucherNumber.Text = "VoucherNumber"
        Me.txtVoucherNumber.Top = 0!
        Me.txtVoucherNumber.Width = 0.8958333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.292!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.txtExportRange})
        Me.ReportHeader.Height = 0.625!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.25!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Voucher Export File Summary Report"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 7.5!
        '
        'txtExportRange
        '
        Me.txtExportRange.DataField = "DateRange"
        Me.txtExportRange.Height = 0.1666667!
        Me.txtExportRange.Left = 0!
        Me.txtExportRange.Name = "txtExportRange"
        Me.txtExportRange.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtExportRange.Tag = ""
        Me.txtExportRange.Text = "=""Exported between "" & [Forms]![frptVoucherExportFileSummary]![txtStartDate] & "" " &
    "and "" & [Forms]![frptVoucherExportFileSummary]![txtStopDate]"
        Me.txtExportRange.Top = 0.25!
        Me.txtExportRange.Width = 7.5!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: normal"
        Me.ReportInfo1.Top = 0.09200001!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 8.333!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.09200001!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.840375!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.09166667!
        Me.Label119.Width = 0.7565833!
        '
        'VoucherExportFileSummaryReport_Norrodex
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERepor" &
    "t2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptVoucherExportFileSummary_Norrodex]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.375!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
                    "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPostingKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGLNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCostCenter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentMethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPostingKey2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeaderText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents txtAccount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPostingKey As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtGLNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCostCenter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPaymentMethod As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVoucherDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPostingKey2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtReference As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHeaderText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVoucherNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtExportRange As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
