<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SetupFamilyFeeReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetupFamilyFeeReport))
        Dim OleDBDataSource2 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblFamilySize = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblIncome = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtFamilySize = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHourly = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPercentile = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblFamilySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHourly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPercentile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblFamilySize, Me.lblIncome, Me.Label1, Me.Label3, Me.Label4, Me.Label5, Me.Line1})
        Me.PageHeader.Height = 0.3!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblFamilySize
        '
        Me.lblFamilySize.Height = 0.1979167!
        Me.lblFamilySize.HyperLink = Nothing
        Me.lblFamilySize.Left = 0.04166667!
        Me.lblFamilySize.Name = "lblFamilySize"
        Me.lblFamilySize.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.lblFamilySize.Tag = "DetachedLabel"
        Me.lblFamilySize.Text = "FamilySize"
        Me.lblFamilySize.Top = 0.04166667!
        Me.lblFamilySize.Width = 0.875!
        '
        'lblIncome
        '
        Me.lblIncome.Height = 0.2291667!
        Me.lblIncome.HyperLink = Nothing
        Me.lblIncome.Left = 0.9583333!
        Me.lblIncome.Name = "lblIncome"
        Me.lblIncome.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.lblIncome.Tag = "DetachedLabel"
        Me.lblIncome.Text = "Income"
        Me.lblIncome.Top = 0.04166667!
        Me.lblIncome.Width = 0.875!
        '
        'Label1
        '
        Me.Label1.Height = 0.1979!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.8333!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "FullTimeFee"
        Me.Label1.Top = 0.0417!
        Me.Label1.Width = 1.1667!
        '
        'Label3
        '
        Me.Label3.Height = 0.1979!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.0417!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "PartTimeFee"
        Me.Label3.Top = 0.0417!
        Me.Label3.Width = 1.1667!
        '
        'Label4
        '
        Me.Label4.Height = 0.1979!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.25!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = "Hourly"
        Me.Label4.Top = 0.0417!
        Me.Label4.Width = 1.125!
        '
        'Label5
        '
        Me.Label5.Height = 0.2292!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.4583!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label5.Tag = "DetachedLabel"
        Me.Label5.Text = "Percentile"
        Me.Label5.Top = 0.0417!
        Me.Label5.Width = 0.7604!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.2396!
        Me.Line1.Width = 6.458333!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 6.458333!
        Me.Line1.Y1 = 0.2396!
        Me.Line1.Y2 = 0.2396!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilySize, Me.txtIncome, Me.txtFullTimeFee, Me.txtPartTimeFee, Me.txtHourly, Me.txtPercentile})
        Me.Detail1.Height = 0.2708333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtFamilySize
        '
        Me.txtFamilySize.DataField = "FamilySize"
        Me.txtFamilySize.Height = 0.1875!
        Me.txtFamilySize.Left = 0.04166667!
        Me.txtFamilySize.Name = "txtFamilySize"
        Me.txtFamilySize.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtFamilySize.Tag = ""
        Me.txtFamilySize.Text = "FamilySize"
        Me.txtFamilySize.Top = 0.04166667!
        Me.txtFamilySize.Width = 0.875!
        '
        'txtIncome
        '
        Me.txtIncome.DataField = "FamilyIncome"
        Me.txtIncome.Height = 0.1875!
        Me.txtIncome.Left = 0.9583333!
        Me.txtIncome.Name = "txtIncome"
        Me.txtIncome.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtIncome.Tag = ""
        Me.txtIncome.Text = "FamilyIncome"
        Me.txtIncome.Top = 0.04166667!
        Me.txtIncome.Width = 0.875!
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.DataField = "FTDailyFee"
        Me.txtFullTimeFee.Height = 0.1875!
        Me.txtFullTimeFee.Left = 1.833333!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtFullTimeFee.Tag = ""
        Me.txtFullTimeFee.Text = "FTDailyFee"
        Me.txtFullTimeFee.Top = 0.04166667!
        Me.txtFullTimeFee.Width = 1.166667!
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.DataField = "PTDailyFee"
        Me.txtPartTimeFee.Height = 0.1875!
        Me.txtPartTimeFee.Left = 3.041667!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtPartTimeFee.Tag = ""
        Me.txtPartTimeFee.Text = "PTDailyFee"
        Me.txtPartTimeFee.Top = 0.04166667!
        Me.txtPartTimeFee.Width = 1.166667!
        '
        'txtHourly
        '
        Me.txtHourly.DataField = "HourlyFee"
        Me.txtHourly.Height = 0.1875!
        Me.txtHourly.Left = 4.25!
        Me.txtHourly.Name = "txtHourly"
        Me.txtHourly.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtHourly.Tag = ""
        Me.txtHourly.Text = "HourlyFee"
        Me.txtHourly.Top = 0.04166667!
        Me.txtHourly.Width = 1.125!
        '
        'txtPercentile
        '
        Me.txtPercentile.DataField = "Percentile"
        Me.txtPercentile.Height = 0.1875!
        Me.txtPercentile.Left = 5.458333!
        Me.txtPercentile.Name = "txtPercentile"
        Me.txtPercentile.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtPercentile.Tag = ""
        Me.txtPercentile.Text = "Percentile"
        Me.txtPercentile.Top = 0.04166667!
        Me.txtPercentile.Width = 1.125!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line10, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter1.Height = 0.302!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.042!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 0.0!
        Me.Line10.Width = 6.416666!
        Me.Line10.X1 = 0.042!
        Me.Line10.X2 = 6.458666!
        Me.Line10.Y1 = 0.0!
        Me.Line10.Y2 = 0.0!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20})
        Me.ReportHeader.Height = 0.71875!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.125!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size: " &
    "24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Family Fee Report"
        Me.lblTitle.Top = 0.04166667!
        Me.lblTitle.Width = 2.708333!
        '
        'Line19
        '
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 0.04166667!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.5416667!
        Me.Line19.Width = 6.458333!
        Me.Line19.X1 = 0.04166667!
        Me.Line19.X2 = 6.5!
        Me.Line19.Y1 = 0.5416667!
        Me.Line19.Y2 = 0.5416667!
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0.04166667!
        Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.5833333!
        Me.Line20.Width = 6.458333!
        Me.Line20.X1 = 0.04166667!
        Me.Line20.X2 = 6.5!
        Me.Line20.Y1 = 0.5833333!
        Me.Line20.Y2 = 0.5833333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.04200006!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.05516666!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.458!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.05316666!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.913708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.04683333!
        Me.Label119.Width = 0.7565833!
        '
        'SetupFamilyFeeReport
        '
        Me.MasterReport = False
        OleDBDataSource2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREREPOR" &
    "TS2000 (5.18.1).mdb"
        OleDBDataSource2.SQL = "Select * from [qlkpFamilyFee]"
        Me.DataSource = OleDBDataSource2
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = "/*Option Compare Database" & vbCrLf & "Option Explicit" & vbCrLf & vbCrLf & "Private Sub Report_Close()" & vbCrLf & vbCrLf &
            "    DoCmd.Restore" & vbCrLf & vbCrLf & "End Sub" & vbCrLf & vbCrLf & "Private Sub Report_Open(Cancel As Integer)" & vbCrLf & vbCrLf &
            "    DoCmd.Maximize" & vbCrLf & vbCrLf & "End Su*/"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblFamilySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHourly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPercentile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents txtFamilySize As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtIncome As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHourly As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPercentile As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents lblFamilySize As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblIncome As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
