Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupRegionalMarketRateReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetupRegionalMarketRateReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.RegionalMarketRateID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.AgeBracket = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.CareTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.RateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Rate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegionalMarketRateID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgeBracket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CareTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7})
        Me.PageHeader.Height = 0.5416667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.4167!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0833!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" & _
            "2pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Regional Market Rate ID"
        Me.Label1.Top = 0.0417!
        Me.Label1.Width = 1.2917!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.5!
        Me.Line1.Width = 8.916667!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 8.916667!
        Me.Line1.Y1 = 0.5!
        Me.Line1.Y2 = 0.5!
        '
        'Label3
        '
        Me.Label3.Height = 0.4167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.375!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" & _
            "2pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Provider" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type"
        Me.Label3.Top = 0.0417!
        Me.Label3.Width = 2.0417!
        '
        'Label4
        '
        Me.Label4.Height = 0.4167!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.4167!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" & _
            "2pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Age " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bracket"
        Me.Label4.Top = 0.0417!
        Me.Label4.Width = 1.625!
        '
        'Label5
        '
        Me.Label5.Height = 0.4167!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.0417!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" & _
            "2pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Care " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time"
        Me.Label5.Top = 0.0417!
        Me.Label5.Width = 0.9583!
        '
        'Label6
        '
        Me.Label6.Height = 0.4167!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" & _
            "2pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Rate " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type"
        Me.Label6.Top = 0.0417!
        Me.Label6.Width = 1.0833!
        '
        'Label7
        '
        Me.Label7.Height = 0.4167!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 7.0833!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" & _
            "2pt; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rate " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label7.Top = 0.0417!
        Me.Label7.Width = 1.0833!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.RegionalMarketRateID, Me.ProviderType, Me.AgeBracket, Me.CareTime, Me.RateType, Me.Rate})
        Me.Detail1.Height = 0.2916667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'RegionalMarketRateID
        '
        Me.RegionalMarketRateID.DataField = "RegionalMarketRateID"
        Me.RegionalMarketRateID.Height = 0.2083333!
        Me.RegionalMarketRateID.Left = 0.125!
        Me.RegionalMarketRateID.Name = "RegionalMarketRateID"
        Me.RegionalMarketRateID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.RegionalMarketRateID.Tag = ""
        Me.RegionalMarketRateID.Text = "RegionalMarketRateID"
        Me.RegionalMarketRateID.Top = 0.04166667!
        Me.RegionalMarketRateID.Width = 0.5833333!
        '
        'ProviderType
        '
        Me.ProviderType.DataField = "ProviderType"
        Me.ProviderType.Height = 0.2083333!
        Me.ProviderType.Left = 1.333333!
        Me.ProviderType.Name = "ProviderType"
        Me.ProviderType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" & _
            "t; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.ProviderType.Tag = ""
        Me.ProviderType.Text = "ProviderType"
        Me.ProviderType.Top = 0.04166667!
        Me.ProviderType.Width = 1.89!
        '
        'AgeBracket
        '
        Me.AgeBracket.DataField = "AgeBracket"
        Me.AgeBracket.Height = 0.2083333!
        Me.AgeBracket.Left = 3.416667!
        Me.AgeBracket.Name = "AgeBracket"
        Me.AgeBracket.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.AgeBracket.Tag = ""
        Me.AgeBracket.Text = "AgeBracket"
        Me.AgeBracket.Top = 0.04166667!
        Me.AgeBracket.Width = 1.625!
        '
        'CareTime
        '
        Me.CareTime.DataField = "CareTime"
        Me.CareTime.Height = 0.2083333!
        Me.CareTime.Left = 5.041667!
        Me.CareTime.Name = "CareTime"
        Me.CareTime.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.CareTime.Tag = ""
        Me.CareTime.Text = "CareTime"
        Me.CareTime.Top = 0.04166667!
        Me.CareTime.Width = 0.9583333!
        '
        'RateType
        '
        Me.RateType.DataField = "RateType"
        Me.RateType.Height = 0.2083333!
        Me.RateType.Left = 6!
        Me.RateType.Name = "RateType"
        Me.RateType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.RateType.Tag = ""
        Me.RateType.Text = "RateType"
        Me.RateType.Top = 0.04166667!
        Me.RateType.Width = 1.083333!
        '
        'Rate
        '
        Me.Rate.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.Rate.DataField = "Rate"
        Me.Rate.Height = 0.2083333!
        Me.Rate.Left = 7.083333!
        Me.Rate.Name = "Rate"
        Me.Rate.OutputFormat = resources.GetString("Rate.OutputFormat")
        Me.Rate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Rate.Tag = ""
        Me.Rate.Text = "Rate"
        Me.Rate.Top = 0.04166667!
        Me.Rate.Width = 0.9166667!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line16, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter1.Name = "PageFooter1"
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 0.04166572!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0!
        Me.Line16.Width = 8.875335!
        Me.Line16.X1 = 0.04166572!
        Me.Line16.X2 = 8.917001!
        Me.Line16.Y1 = 0!
        Me.Line16.Y2 = 0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.08299994!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
            "ont-weight: normal"
        Me.ReportInfo1.Top = 0.021!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.917!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.021!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.163708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.02083333!
        Me.Label119.Width = 0.7565833!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label20, Me.Line25, Me.Line26})
        Me.ReportHeader.Height = 0.71875!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label20
        '
        Me.Label20.Height = 0.4270833!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.04166667!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 24" & _
            "pt; font-weight: bold; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Regional Market Rate Report"
        Me.Label20.Top = 0.04166667!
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
        Me.Line25.Top = 0.5416667!
        Me.Line25.Width = 8.916667!
        Me.Line25.X1 = 0!
        Me.Line25.X2 = 8.916667!
        Me.Line25.Y1 = 0.5416667!
        Me.Line25.Y2 = 0.5416667!
        '
        'Line26
        '
        Me.Line26.Height = 0!
        Me.Line26.Left = 0!
        Me.Line26.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line26.LineWeight = 2.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 0.5833333!
        Me.Line26.Width = 8.916667!
        Me.Line26.X1 = 0!
        Me.Line26.X2 = 8.916667!
        Me.Line26.Y1 = 0.5833333!
        Me.Line26.Y2 = 0.5833333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'SetupRegionalMarketRateReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREREPOR" & _
            "TS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qlkpRegionalMarketRate]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 9.0!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Close" & _
            "()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Restore" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report" & _
            "_Open(Cancel As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Su*/"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" & _
                    "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegionalMarketRateID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgeBracket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CareTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents RegionalMarketRateID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents AgeBracket As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents CareTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents RateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Rate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label

End Class
