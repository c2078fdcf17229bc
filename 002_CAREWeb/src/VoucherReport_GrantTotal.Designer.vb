<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VoucherReport_GrantTotal
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(VoucherReport_GrantTotal))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtBatchTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBatchNo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label28, Me.Line42})
        Me.PageHeader.Height = 0.5628335!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label28
        '
        Me.Label28.Height = 0.4270833!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.09399998!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Voucher Grand Total Report"
        Me.Label28.Top = 0.0!
        Me.Label28.Width = 4.906!
        '
        'Line42
        '
        Me.Line42.Height = 0.0!
        Me.Line42.Left = 0.0!
        Me.Line42.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line42.LineWeight = 2.0!
        Me.Line42.Name = "Line42"
        Me.Line42.Tag = ""
        Me.Line42.Top = 0.532!
        Me.Line42.Width = 6.5!
        Me.Line42.X1 = 0.0!
        Me.Line42.X2 = 6.5!
        Me.Line42.Y1 = 0.532!
        Me.Line42.Y2 = 0.532!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBatchTotal, Me.Label179, Me.txtProviderCount, Me.Label210, Me.txtBatchNo, Me.Label78})
        Me.Detail.Height = 0.2187501!
        Me.Detail.Name = "Detail"
        '
        'txtBatchTotal
        '
        Me.txtBatchTotal.DataField = ""
        Me.txtBatchTotal.DistinctField = ""
        Me.txtBatchTotal.Height = 0.2083333!
        Me.txtBatchTotal.Left = 5.094!
        Me.txtBatchTotal.Name = "txtBatchTotal"
        Me.txtBatchTotal.OutputFormat = resources.GetString("txtBatchTotal.OutputFormat")
        Me.txtBatchTotal.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left"
        Me.txtBatchTotal.SummaryGroup = ""
        Me.txtBatchTotal.Tag = "Source=PaymentTotal"
        Me.txtBatchTotal.Text = "=Sum([Total])"
        Me.txtBatchTotal.Top = 0.0!
        Me.txtBatchTotal.Width = 1.406001!
        '
        'Label179
        '
        Me.Label179.Height = 0.2083333!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 4.188!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left"
        Me.Label179.Tag = ""
        Me.Label179.Text = "Batch Total:"
        Me.Label179.Top = 0.0!
        Me.Label179.Width = 0.9060001!
        '
        'txtProviderCount
        '
        Me.txtProviderCount.DataField = "ProviderCount"
        Me.txtProviderCount.Height = 0.2083333!
        Me.txtProviderCount.Left = 3.063!
        Me.txtProviderCount.Name = "txtProviderCount"
        Me.txtProviderCount.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left"
        Me.txtProviderCount.Tag = ""
        Me.txtProviderCount.Text = "ProviderCount"
        Me.txtProviderCount.Top = 0.0!
        Me.txtProviderCount.Width = 0.9687501!
        '
        'Label210
        '
        Me.Label210.Height = 0.2083333!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 2.032!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: right"
        Me.Label210.Tag = ""
        Me.Label210.Text = "Provider Count:"
        Me.Label210.Top = 0.0!
        Me.Label210.Width = 1.03125!
        '
        'txtBatchNo
        '
        Me.txtBatchNo.DataField = "BatchID"
        Me.txtBatchNo.Height = 0.2083333!
        Me.txtBatchNo.Left = 1.0!
        Me.txtBatchNo.Name = "txtBatchNo"
        Me.txtBatchNo.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.txtBatchNo.Tag = "Source=BatchNo"
        Me.txtBatchNo.Text = "BatchID"
        Me.txtBatchNo.Top = 0.0!
        Me.txtBatchNo.Width = 0.865!
        '
        'Label78
        '
        Me.Label78.Height = 0.2083333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 0.24!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; d" &
    "do-char-set: 1"
        Me.Label78.Tag = ""
        Me.Label78.Text = "Batch No:"
        Me.Label78.Top = 0.0!
        Me.Label78.Width = 0.76!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.Label33, Me.ReportInfo2})
        Me.PageFooter.Height = 0.3329167!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 2.980232E-08!
        Me.Line32.Width = 6.5!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 6.5!
        Me.Line32.Y1 = 2.980232E-08!
        Me.Line32.Y2 = 2.980232E-08!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.032!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.07000002!
        Me.ReportInfo1.Width = 2.0!
        '
        'Label33
        '
        Me.Label33.Height = 0.1667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 2.115!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: center; text-decoration: none"
        Me.Label33.Tag = ""
        Me.Label33.Text = "CARE"
        Me.Label33.Top = 0.103!
        Me.Label33.Width = 2.417!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.053!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.07000002!
        Me.ReportInfo2.Width = 1.000001!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.DataField = "BatchID"
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'txtGrandTotal
        '
        Me.txtGrandTotal.DataField = ""
        Me.txtGrandTotal.DistinctField = "GrandTotals"
        Me.txtGrandTotal.Height = 0.2083333!
        Me.txtGrandTotal.Left = 5.0!
        Me.txtGrandTotal.Name = "txtGrandTotal"
        Me.txtGrandTotal.OutputFormat = resources.GetString("txtGrandTotal.OutputFormat")
        Me.txtGrandTotal.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left"
        Me.txtGrandTotal.SummaryGroup = "GroupHeader1"
        Me.txtGrandTotal.Tag = "Source=PaymentTotal"
        Me.txtGrandTotal.Text = "=Sum([Total])"
        Me.txtGrandTotal.Top = 0.104!
        Me.txtGrandTotal.Width = 1.406!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.094!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Grand Total:"
        Me.Label1.Top = 0.104!
        Me.Label1.Width = 0.9060001!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Height = 0.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtGrandTotal, Me.Label1, Me.Line1})
        Me.GroupFooter2.Height = 0.3125!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 6.5!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 6.5!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'VoucherReport_GrantTotal
        '
        Me.PageSettings.PaperHeight = 11.0!
        Me.MasterReport = False
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.583583!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBatchTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label179 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents txtBatchNo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
