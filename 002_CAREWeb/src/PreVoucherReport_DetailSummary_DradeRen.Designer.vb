<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PreVoucherReport_DetailSummary_DradeRen
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PreVoucherReport_DetailSummary_DradeRen))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label193 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label195 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label196 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line200 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label207 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label211 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label213 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtControlNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtServiceMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line202 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtBatchTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line158 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtControlNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label28, Me.Label192, Me.Label193, Me.Label194, Me.Label195, Me.Label196, Me.Label197, Me.Line200, Me.Label207, Me.Label210, Me.Label211, Me.Label212, Me.Label213})
        Me.PageHeader.Height = 0.7083333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label28
        '
        Me.Label28.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Height = 0.2291667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Pre-Voucher Detail Summary Report"
        Me.Label28.Top = 0!
        Me.Label28.Width = 3.510417!
        '
        'Label192
        '
        Me.Label192.Height = 0.1666667!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 0!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label192.Tag = ""
        Me.Label192.Text = "Family Name"
        Me.Label192.Top = 0.4895833!
        Me.Label192.Width = 1.270833!
        '
        'Label193
        '
        Me.Label193.Height = 0.1666667!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 1.270833!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label193.Tag = ""
        Me.Label193.Text = "Family ID"
        Me.Label193.Top = 0.4895833!
        Me.Label193.Width = 0.6041672!
        '
        'Label194
        '
        Me.Label194.Height = 0.1666667!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 1.875!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label194.Tag = ""
        Me.Label194.Text = "Child Name"
        Me.Label194.Top = 0.4895833!
        Me.Label194.Width = 1.270833!
        '
        'Label195
        '
        Me.Label195.Height = 0.1666667!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 3.145833!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label195.Tag = ""
        Me.Label195.Text = "Child ID"
        Me.Label195.Top = 0.4895833!
        Me.Label195.Width = 0.5208333!
        '
        'Label196
        '
        Me.Label196.Height = 0.1666667!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 4.833333!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label196.Tag = ""
        Me.Label196.Text = "Control #"
        Me.Label196.Top = 0.4895833!
        Me.Label196.Width = 0.5416667!
        '
        'Label197
        '
        Me.Label197.Height = 0.1666667!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 5.438194!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label197.Tag = ""
        Me.Label197.Text = "Service Month"
        Me.Label197.Top = 0.4895833!
        Me.Label197.Width = 0.8645833!
        '
        'Line200
        '
        Me.Line200.Height = 0!
        Me.Line200.Left = 0!
        Me.Line200.LineWeight = 2.0!
        Me.Line200.Name = "Line200"
        Me.Line200.Tag = ""
        Me.Line200.Top = 0.6770833!
        Me.Line200.Width = 10.0!
        Me.Line200.X1 = 0!
        Me.Line200.X2 = 10.0!
        Me.Line200.Y1 = 0.6770833!
        Me.Line200.Y2 = 0.6770833!
        '
        'Label207
        '
        Me.Label207.Height = 0.1666667!
        Me.Label207.HyperLink = Nothing
        Me.Label207.Left = 3.75!
        Me.Label207.Name = "Label207"
        Me.Label207.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label207.Tag = ""
        Me.Label207.Text = "Program Name"
        Me.Label207.Top = 0.4895833!
        Me.Label207.Width = 1.083333!
        '
        'Label210
        '
        Me.Label210.Height = 0.1666667!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 6.302083!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label210.Tag = ""
        Me.Label210.Text = "Provider Name"
        Me.Label210.Top = 0.4895833!
        Me.Label210.Width = 1.25!
        '
        'Label211
        '
        Me.Label211.Height = 0.1666667!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 7.552083!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label211.Tag = ""
        Me.Label211.Text = "Provider ID"
        Me.Label211.Top = 0.4895833!
        Me.Label211.Width = 0.6879174!
        '
        'Label212
        '
        Me.Label212.Height = 0.1666667!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 8.239583!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label212.Tag = ""
        Me.Label212.Text = "Family APID"
        Me.Label212.Top = 0.4895833!
        Me.Label212.Width = 0.75!
        '
        'Label213
        '
        Me.Label213.Height = 0.1666667!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 9.0!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label213.Tag = ""
        Me.Label213.Text = "Payment Amount"
        Me.Label213.Top = 0.5100001!
        Me.Label213.Width = 0.9880009!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProgramName, Me.txtChildID, Me.txtChildName, Me.txtFamilyID, Me.txtFamilyName, Me.txtControlNumber, Me.txtTotal, Me.txtServiceMonth, Me.txtProviderAPID, Me.txtProviderID, Me.txtProviderName})
        Me.Detail.Height = 0.2083333!
        Me.Detail.Name = "Detail"
        '
        'txtProgramName
        '
        Me.txtProgramName.DataField = "ProgramName"
        Me.txtProgramName.Height = 0.1666667!
        Me.txtProgramName.Left = 3.75!
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProgramName.Tag = ""
        Me.txtProgramName.Text = "ProgramName"
        Me.txtProgramName.Top = 0.04166667!
        Me.txtProgramName.Width = 1.083333!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 3.145833!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.04166667!
        Me.txtChildID.Width = 0.5208333!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 1.875!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.04166667!
        Me.txtChildName.Width = 1.270833!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 1.270833!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.04166667!
        Me.txtFamilyID.Width = 0.5208333!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.04166667!
        Me.txtFamilyName.Width = 1.270833!
        '
        'txtControlNumber
        '
        Me.txtControlNumber.DataField = "ControlNumber"
        Me.txtControlNumber.Height = 0.1666667!
        Me.txtControlNumber.Left = 4.833333!
        Me.txtControlNumber.Name = "txtControlNumber"
        Me.txtControlNumber.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtControlNumber.Tag = ""
        Me.txtControlNumber.Text = "ControlNumber"
        Me.txtControlNumber.Top = 0.04166667!
        Me.txtControlNumber.Width = 0.5416667!
        '
        'txtTotal
        '
        Me.txtTotal.DataField = "Total"
        Me.txtTotal.Height = 0.1666667!
        Me.txtTotal.Left = 9.0625!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.OutputFormat = resources.GetString("txtTotal.OutputFormat")
        Me.txtTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtTotal.Tag = ""
        Me.txtTotal.Text = "Total"
        Me.txtTotal.Top = 0.04166667!
        Me.txtTotal.Width = 0.9263889!
        '
        'txtServiceMonth
        '
        Me.txtServiceMonth.DataField = "ServiceMonth"
        Me.txtServiceMonth.Height = 0.1666667!
        Me.txtServiceMonth.Left = 5.4375!
        Me.txtServiceMonth.Name = "txtServiceMonth"
        Me.txtServiceMonth.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtServiceMonth.Tag = ""
        Me.txtServiceMonth.Text = "ServiceMonth"
        Me.txtServiceMonth.Top = 0.04166667!
        Me.txtServiceMonth.Width = 0.7805555!
        '
        'txtProviderAPID
        '
        Me.txtProviderAPID.DataField = "ProviderAPID"
        Me.txtProviderAPID.Height = 0.1666667!
        Me.txtProviderAPID.Left = 8.25!
        Me.txtProviderAPID.Name = "txtProviderAPID"
        Me.txtProviderAPID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtProviderAPID.Tag = ""
        Me.txtProviderAPID.Text = "ProviderAPID"
        Me.txtProviderAPID.Top = 0.04166667!
        Me.txtProviderAPID.Width = 0.75!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = 7.552083!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 0.04166667!
        Me.txtProviderID.Width = 0.6041667!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 6.302083!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.04166667!
        Me.txtProviderName.Width = 1.25!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line202, Me.ReportInfo2, Me.ReportInfo1, Me.Label119})
        Me.PageFooter.Height = 0.3333333!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line202
        '
        Me.Line202.Height = 0!
        Me.Line202.Left = 0!
        Me.Line202.LineWeight = 0!
        Me.Line202.Name = "Line202"
        Me.Line202.Tag = ""
        Me.Line202.Top = 0.125!
        Me.Line202.Width = 10.0!
        Me.Line202.X1 = 0!
        Me.Line202.X2 = 10.0!
        Me.Line202.Y1 = 0.125!
        Me.Line202.Y2 = 0.125!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.865!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.133!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal"
        Me.ReportInfo1.Top = 0.133!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBatchTotal, Me.Label82, Me.Line158})
        Me.ReportFooter.Height = 0.2916667!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtBatchTotal
        '
        Me.txtBatchTotal.DataField = "Total"
        Me.txtBatchTotal.Height = 0.1979167!
        Me.txtBatchTotal.Left = 9.0625!
        Me.txtBatchTotal.Name = "txtBatchTotal"
        Me.txtBatchTotal.OutputFormat = resources.GetString("txtBatchTotal.OutputFormat")
        Me.txtBatchTotal.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: right"
        Me.txtBatchTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtBatchTotal.Tag = "Source=PaymentTotal"
        Me.txtBatchTotal.Text = "=Sum([Total])"
        Me.txtBatchTotal.Top = 0.09375!
        Me.txtBatchTotal.Width = 0.9256945!
        '
        'Label82
        '
        Me.Label82.Height = 0.1979167!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 8.125!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-a" &
    "lign: right"
        Me.Label82.Tag = ""
        Me.Label82.Text = " Batch Total:"
        Me.Label82.Top = 0.09375!
        Me.Label82.Width = 0.9166667!
        '
        'Line158
        '
        Me.Line158.Height = 0!
        Me.Line158.Left = 8.25!
        Me.Line158.LineWeight = 2.0!
        Me.Line158.Name = "Line158"
        Me.Line158.Tag = ""
        Me.Line158.Top = 0.07291666!
        Me.Line158.Width = 1.75!
        Me.Line158.X1 = 8.25!
        Me.Line158.X2 = 10.0!
        Me.Line158.Y1 = 0.07291666!
        Me.Line158.Y2 = 0.07291666!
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
        Me.Label119.Top = 0.134!
        Me.Label119.Width = 0.7565833!
        '
        'PreVoucherReport_DetailSummary_DradeRen
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREREPO" &
    "RTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptPreVoucher_DradeRen]"
        Me.DataSource = OleDBDataSource1
        Me.MasterReport = False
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
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtControlNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiceMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtControlNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtServiceMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderAPID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents txtBatchTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line158 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label192 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label193 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label194 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label195 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label196 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label197 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line200 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label207 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label211 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label212 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label213 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line202 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
