<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FiscalTransferByVoucherExportMonthSummaryReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer. 
    'Do not modify it using the code editor.
    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FiscalTransferByVoucherExportMonthSummaryReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtReportMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtParentFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucher = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TransferMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TransferMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramIDToHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ExportMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ExportMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtExportMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucher, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExportMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label45, Me.Label46, Me.txtReportMonth, Me.ReportInfo1})
        Me.PageHeader.Height = 0.7916667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.04166667!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "CHILD DEVELOPMENT PROGRAM"
        Me.Label1.Top = 0.04166667!
        Me.Label1.Width = 7.916667!
        '
        'Label45
        '
        Me.Label45.Height = 0.2083333!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0.04166667!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label45.Tag = ""
        Me.Label45.Text = "FISCAL TRANSFER BY VOUCHER EXPORT MONTH SUMMARY"
        Me.Label45.Top = 0.25!
        Me.Label45.Width = 7.916667!
        '
        'Label46
        '
        Me.Label46.Height = 0.2083333!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.04166667!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label46.Tag = ""
        Me.Label46.Text = "REPORT MONTH:"
        Me.Label46.Top = 0.4583333!
        Me.Label46.Width = 1.5!
        '
        'txtReportMonth
        '
        Me.txtReportMonth.DataField = "ReportYear"
        Me.txtReportMonth.Height = 0.25!
        Me.txtReportMonth.Left = 1.541667!
        Me.txtReportMonth.Name = "txtReportMonth"
        Me.txtReportMonth.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: left"
        Me.txtReportMonth.Tag = ""
        Me.txtReportMonth.Text = "=[TransferMonthName] & "", "" & [TransferYear] & "" for FY "" & [FiscalYear]"
        Me.txtReportMonth.Top = 0.4583333!
        Me.txtReportMonth.Width = 6.416667!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.177!
        Me.ReportInfo1.Left = 6.083!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.ReportInfo1.Top = 0.07300001!
        Me.ReportInfo1.Width = 1.875!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtParentFee, Me.txtVoucher})
        Me.Detail1.Height = 0.2086667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtParentFee
        '
        Me.txtParentFee.DataField = "ParentFee"
        Me.txtParentFee.Height = 0.1666667!
        Me.txtParentFee.Left = 5.073!
        Me.txtParentFee.Name = "txtParentFee"
        Me.txtParentFee.OutputFormat = resources.GetString("txtParentFee.OutputFormat")
        Me.txtParentFee.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: right; ddo-char-set: 1"
        Me.txtParentFee.Tag = ""
        Me.txtParentFee.Text = "ParentFee"
        Me.txtParentFee.Top = 0.042!
        Me.txtParentFee.Width = 1.375!
        '
        'txtVoucher
        '
        Me.txtVoucher.DataField = "VoucherAmount"
        Me.txtVoucher.Height = 0.1666667!
        Me.txtVoucher.Left = 6.531333!
        Me.txtVoucher.Name = "txtVoucher"
        Me.txtVoucher.OutputFormat = resources.GetString("txtVoucher.OutputFormat")
        Me.txtVoucher.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtVoucher.Tag = ""
        Me.txtVoucher.Text = "VoucherAmount"
        Me.txtVoucher.Top = 0.042!
        Me.txtVoucher.Width = 1.375!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line4, Me.ReportInfo2, Me.Label8})
        Me.PageFooter.Name = "PageFooter"
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.04166667!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.04166667!
        Me.Line4.Width = 7.916667!
        Me.Line4.X1 = 0.04166667!
        Me.Line4.X2 = 7.958333!
        Me.Line4.Y1 = 0.04166667!
        Me.Line4.Y2 = 0.04166667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1666667!
        Me.ReportInfo2.Left = 4.958!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.083!
        Me.ReportInfo2.Width = 3.0!
        '
        'Label8
        '
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.06800008!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 9.75pt; font-style: italic; text-align: center"
        Me.Label8.Text = "CARE"
        Me.Label8.Top = 0.04200001!
        Me.Label8.Width = 7.89!
        '
        'TransferMonthHeader
        '
        Me.TransferMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.TextBox4})
        Me.TransferMonthHeader.Name = "TransferMonthHeader"
        '
        'Label2
        '
        Me.Label2.Height = 0.2083333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.06770825!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "TOTAL:"
        Me.Label2.Top = 0.02083337!
        Me.Label2.Width = 0.8952918!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "TransferTotal"
        Me.TextBox4.Height = 0.2076667!
        Me.TextBox4.Left = 0.9630001!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "TransferTotal"
        Me.TextBox4.Top = 0.042!
        Me.TextBox4.Width = 1.74!
        '
        'TransferMonthFooter
        '
        Me.TransferMonthFooter.Height = 0.0!
        Me.TransferMonthFooter.Name = "TransferMonthFooter"
        '
        'ProgramIDToHeader
        '
        Me.ProgramIDToHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.Label4, Me.TextBox1, Me.TextBox2})
        Me.ProgramIDToHeader.Height = 0.6253332!
        Me.ProgramIDToHeader.Name = "ProgramIDToHeader"
        '
        'Label3
        '
        Me.Label3.Height = 0.2083333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.068!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "TRANSFER FROM PROGRAM:"
        Me.Label3.Top = 0.094!
        Me.Label3.Width = 2.635!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.068!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "TRANSFER TO PROGRAM:"
        Me.Label4.Top = 0.396!
        Me.Label4.Width = 2.635!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProgramNameFrom"
        Me.TextBox1.Height = 0.208!
        Me.TextBox1.Left = 2.703!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ProgramNameFrom"
        Me.TextBox1.Top = 0.09400001!
        Me.TextBox1.Width = 5.083!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ProgramNameTo"
        Me.TextBox2.Height = 0.208!
        Me.TextBox2.Left = 2.703!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ProgramNameTo"
        Me.TextBox2.Top = 0.396!
        Me.TextBox2.Width = 5.083!
        '
        'ExportMonthFooter
        '
        Me.ExportMonthFooter.Height = 0.0!
        Me.ExportMonthFooter.Name = "ExportMonthFooter"
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 5.005!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 2.953!
        Me.Line3.X1 = 5.005!
        Me.Line3.X2 = 7.958!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ParentFee"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 5.072667!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: right; ddo-char-set: 1"
        Me.TextBox3.SummaryGroup = "ExportMonthHeader"
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "ParentFee"
        Me.TextBox3.Top = 0.06183333!
        Me.TextBox3.Width = 1.323333!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "VoucherAmount"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 6.479!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-" &
    "align: right; ddo-char-set: 1"
        Me.TextBox5.SummaryGroup = "ExportMonthHeader"
        Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "VoucherAmount"
        Me.TextBox5.Top = 0.06183333!
        Me.TextBox5.Width = 1.427!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "ExportYear"
        Me.TextBox6.Height = 0.2076667!
        Me.TextBox6.Left = 2.651!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: right; ddo-char-set" &
    ": 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "ExportMonth"
        Me.TextBox6.Top = 0.000000001862645!
        Me.TextBox6.Width = 2.187!
        '
        'ExportMonthHeader
        '
        Me.ExportMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.Label7, Me.Line1, Me.Label5, Me.Line2, Me.txtExportMonth})
        Me.ExportMonthHeader.Height = 0.2919166!
        Me.ExportMonthHeader.Name = "ExportMonthHeader"
        '
        'Label6
        '
        Me.Label6.Height = 0.208!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.073!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: right; ddo-char-set:" &
    " 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Parent Fee"
        Me.Label6.Top = 0.052!
        Me.Label6.Width = 1.375!
        '
        'Label7
        '
        Me.Label7.Height = 0.208!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.531!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: right; ddo-char-set:" &
    " 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Voucher Amount"
        Me.Label7.Top = 0.052!
        Me.Label7.Width = 1.374999!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 2.703!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 5.255!
        Me.Line1.X1 = 2.703!
        Me.Line1.X2 = 7.958!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.703!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Export Date:"
        Me.Label5.Top = 0.052!
        Me.Label5.Width = 1.114!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 5.005!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.26!
        Me.Line2.Width = 2.953!
        Me.Line2.X1 = 5.005!
        Me.Line2.X2 = 7.958!
        Me.Line2.Y1 = 0.26!
        Me.Line2.Y2 = 0.26!
        '
        'txtExportMonth
        '
        Me.txtExportMonth.DataField = "ExportYear"
        Me.txtExportMonth.Height = 0.2076667!
        Me.txtExportMonth.Left = 3.765!
        Me.txtExportMonth.Name = "txtExportMonth"
        Me.txtExportMonth.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: right; ddo-char-se" &
    "t: 1"
        Me.txtExportMonth.Tag = ""
        Me.txtExportMonth.Text = "ExportMonth"
        Me.txtExportMonth.Top = 0.052!
        Me.txtExportMonth.Width = 1.125!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox3, Me.TextBox5, Me.TextBox6, Me.Line3})
        Me.GroupFooter3.Height = 0.2285!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'FiscalTransferByVoucherExportMonthSummaryReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFiscalTransferByExportMonthSummary]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.052083!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.TransferMonthHeader)
        Me.Sections.Add(Me.ProgramIDToHeader)
        Me.Sections.Add(Me.ExportMonthHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.ExportMonthFooter)
        Me.Sections.Add(Me.TransferMonthFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucher, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtParentFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVoucher As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtReportMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TransferMonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TransferMonthFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramIDToHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ExportMonthFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ExportMonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtExportMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label

End Class
