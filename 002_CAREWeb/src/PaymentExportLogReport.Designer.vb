Imports DDCssLib
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class PaymentExportLogReport
    Inherits GrapeCity.ActiveReports.SectionReport
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Public Sub New()
        MyBase.New()
        'This call is required by the Winform Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.

    End Sub
    Protected Overloads Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaymentExportLogReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.VoucherID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BatchID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ExportDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtPaymentExportDateRange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExportDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentExportDateRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label12, Me.Label13})
        Me.PageHeader.Height = 0.5416667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label0
        '
        Me.Label0.Height = 0.4583333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = vbCrLf & "Voucher ID"
        Me.Label0.Top = 0!
        Me.Label0.Width = 1.0!
        '
        'Label1
        '
        Me.Label1.Height = 0.4583333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = vbCrLf & "Batch ID"
        Me.Label1.Top = 0!
        Me.Label1.Width = 1.0!
        '
        'Label2
        '
        Me.Label2.Height = 0.4583333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = vbCrLf & "Child ID"
        Me.Label2.Top = 0!
        Me.Label2.Width = 1.0!
        '
        'Label3
        '
        Me.Label3.Height = 0.4583333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = vbCrLf & "Child Name"
        Me.Label3.Top = 0!
        Me.Label3.Width = 1.0!
        '
        'Label4
        '
        Me.Label4.Height = 0.4583333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = vbCrLf & "Provider ID"
        Me.Label4.Top = 0!
        Me.Label4.Width = 1.0!
        '
        'Label5
        '
        Me.Label5.Height = 0.4583333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Provider" & vbCrLf & "Name"
        Me.Label5.Top = 0!
        Me.Label5.Width = 1.0!
        '
        'Label6
        '
        Me.Label6.Height = 0.4583333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: right"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Total" & vbCrLf & "Amount"
        Me.Label6.Top = 0!
        Me.Label6.Width = 1.0!
        '
        'Label7
        '
        Me.Label7.Height = 0.4583333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 7.0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Date" & vbCrLf & "Exported"
        Me.Label7.Top = 0!
        Me.Label7.Width = 1.0!
        '
        'Label12
        '
        Me.Label12.Height = 0.4583333!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 8.0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Start" & vbCrLf & "Date"
        Me.Label12.Top = 0!
        Me.Label12.Width = 1.0!
        '
        'Label13
        '
        Me.Label13.Height = 0.4583333!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 9.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Stop" & vbCrLf & "Date"
        Me.Label13.Top = 0!
        Me.Label13.Width = 1.0!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.VoucherID, Me.BatchID, Me.ChildID, Me.ChildName, Me.ProviderID, Me.ProviderName, Me.Total, Me.ExportDate, Me.StartDate, Me.StopDate})
        Me.Detail.Height = 0.25!
        Me.Detail.Name = "Detail"
        Me.Detail.RepeatToFill = True
        '
        'VoucherID
        '
        Me.VoucherID.DataField = "VoucherID"
        Me.VoucherID.Height = 0.2083333!
        Me.VoucherID.Left = 0!
        Me.VoucherID.Name = "VoucherID"
        Me.VoucherID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.VoucherID.Tag = ""
        Me.VoucherID.Text = "VoucherID"
        Me.VoucherID.Top = 0!
        Me.VoucherID.Width = 1.0!
        '
        'BatchID
        '
        Me.BatchID.DataField = "BatchID"
        Me.BatchID.Height = 0.2083333!
        Me.BatchID.Left = 1.0!
        Me.BatchID.Name = "BatchID"
        Me.BatchID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.BatchID.Tag = ""
        Me.BatchID.Text = "BatchID"
        Me.BatchID.Top = 0!
        Me.BatchID.Width = 1.0!
        '
        'ChildID
        '
        Me.ChildID.DataField = "ChildID"
        Me.ChildID.Height = 0.2083333!
        Me.ChildID.Left = 2.0!
        Me.ChildID.Name = "ChildID"
        Me.ChildID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.ChildID.Tag = ""
        Me.ChildID.Text = "ChildID"
        Me.ChildID.Top = 0!
        Me.ChildID.Width = 1.0!
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.2083!
        Me.ChildName.Left = 3.0!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 0!
        Me.ChildName.Width = 1.0!
        '
        'ProviderID
        '
        Me.ProviderID.DataField = "ProviderID"
        Me.ProviderID.Height = 0.2083333!
        Me.ProviderID.Left = 4.0!
        Me.ProviderID.Name = "ProviderID"
        Me.ProviderID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.ProviderID.Tag = ""
        Me.ProviderID.Text = "ProviderID"
        Me.ProviderID.Top = 0!
        Me.ProviderID.Width = 1.0!
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083!
        Me.ProviderName.Left = 5.0!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0!
        Me.ProviderName.Width = 1.0!
        '
        'Total
        '
        Me.Total.DataField = "Total"
        Me.Total.Height = 0.2083333!
        Me.Total.Left = 6.0!
        Me.Total.Name = "Total"
        Me.Total.OutputFormat = resources.GetString("Total.OutputFormat")
        Me.Total.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right"
        Me.Total.Tag = ""
        Me.Total.Text = "Total"
        Me.Total.Top = 0!
        Me.Total.Width = 1.0!
        '
        'ExportDate
        '
        Me.ExportDate.DataField = "ExportDate"
        Me.ExportDate.Height = 0.2083333!
        Me.ExportDate.Left = 7.0!
        Me.ExportDate.Name = "ExportDate"
        Me.ExportDate.OutputFormat = resources.GetString("ExportDate.OutputFormat")
        Me.ExportDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: center"
        Me.ExportDate.Tag = ""
        Me.ExportDate.Text = "ExportDate"
        Me.ExportDate.Top = 0!
        Me.ExportDate.Width = 1.0!
        '
        'StartDate
        '
        Me.StartDate.DataField = "StartDate"
        Me.StartDate.Height = 0.2083333!
        Me.StartDate.Left = 8.0!
        Me.StartDate.Name = "StartDate"
        Me.StartDate.OutputFormat = resources.GetString("StartDate.OutputFormat")
        Me.StartDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: center"
        Me.StartDate.Tag = ""
        Me.StartDate.Text = "StartDate"
        Me.StartDate.Top = 0!
        Me.StartDate.Width = 1.0!
        '
        'StopDate
        '
        Me.StopDate.DataField = "StopDate"
        Me.StopDate.Height = 0.2083333!
        Me.StopDate.Left = 9.0!
        Me.StopDate.Name = "StopDate"
        Me.StopDate.OutputFormat = resources.GetString("StopDate.OutputFormat")
        Me.StopDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: center"
        Me.StopDate.Tag = ""
        Me.StopDate.Text = "StopDate"
        Me.StopDate.Top = 0!
        Me.StopDate.Width = 1.0!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Line32, Me.Label119})
        Me.PageFooter.Height = 0.3541667!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.1123333!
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
        Me.ReportInfo2.Top = 0.112!
        Me.ReportInfo2.Width = 3.125!
        '
        'Line32
        '
        Me.Line32.Height = 0!
        Me.Line32.Left = 0!
        Me.Line32.LineWeight = 0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.052!
        Me.Line32.Width = 10.0!
        Me.Line32.X1 = 0!
        Me.Line32.X2 = 10.0!
        Me.Line32.Y1 = 0.052!
        Me.Line32.Y2 = 0.052!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label20, Me.Line25, Me.Line26, Me.txtPaymentExportDateRange})
        Me.ReportHeader.Height = 0.6666667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label20
        '
        Me.Label20.Height = 0.4270833!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.04166667!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 2" &
    "4pt; font-weight: bold; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Payment Export Log"
        Me.Label20.Top = 0!
        Me.Label20.Width = 4.458333!
        '
        'Line25
        '
        Me.Line25.Height = 0!
        Me.Line25.Left = 0!
        Me.Line25.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line25.LineWeight = 2.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 0.5!
        Me.Line25.Width = 10.0!
        Me.Line25.X1 = 0!
        Me.Line25.X2 = 10.0!
        Me.Line25.Y1 = 0.5!
        Me.Line25.Y2 = 0.5!
        '
        'Line26
        '
        Me.Line26.Height = 0!
        Me.Line26.Left = 0!
        Me.Line26.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line26.LineWeight = 2.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 0.5416667!
        Me.Line26.Width = 10.0!
        Me.Line26.X1 = 0!
        Me.Line26.X2 = 10.0!
        Me.Line26.Y1 = 0.5416667!
        Me.Line26.Y2 = 0.5416667!
        '
        'txtPaymentExportDateRange
        '
        Me.txtPaymentExportDateRange.DataField = "DateRange"
        Me.txtPaymentExportDateRange.Height = 0.25!
        Me.txtPaymentExportDateRange.Left = 5.833!
        Me.txtPaymentExportDateRange.Name = "txtPaymentExportDateRange"
        Me.txtPaymentExportDateRange.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 12pt; font-weight: bold; text-align: right"
        Me.txtPaymentExportDateRange.Tag = ""
        Me.txtPaymentExportDateRange.Text = Nothing
        Me.txtPaymentExportDateRange.Top = 0!
        Me.txtPaymentExportDateRange.Width = 4.167!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.621708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.09375001!
        Me.Label119.Width = 0.7565833!
        '
        'PaymentExportLogReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportDesigner\Documents\CARERepo" &
    "rts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptPaymentExportLog]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" &
    "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExportDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentExportDateRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents VoucherID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents BatchID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ExportDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtPaymentExportDateRange As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
