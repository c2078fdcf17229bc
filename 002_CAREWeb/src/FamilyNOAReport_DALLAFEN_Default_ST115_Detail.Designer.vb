<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class FamilyNOAReport_DALLAFEN_Default_ST115_Detail
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_Default_ST115_Detail))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line55 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line56 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line57 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line58 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line72 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateUnits = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderTypeCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderTypeCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanShrink = True
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.Label54, Me.Line55, Me.Line56, Me.Line57, Me.Line58, Me.Line59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Label68, Me.Line72, Me.txtRate, Me.txtRateUnits, Me.txtRateTotal, Me.txtProviderName, Me.txtRateType, Me.txtProviderTypeCode, Me.Label14, Me.Label16, Me.Label18, Me.Label23, Me.CheckBox3, Me.CheckBox1, Me.CheckBox2, Me.CheckBox4})
        Me.Detail1.Height = 1.2085!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label54
        '
        Me.Label54.Height = 0.2083333!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Child(ren):"
        Me.Label54.Top = 0!
        Me.Label54.Width = 0.625!
        '
        'Line55
        '
        Me.Line55.Height = 0!
        Me.Line55.Left = 0.6670001!
        Me.Line55.LineWeight = 0!
        Me.Line55.Name = "Line55"
        Me.Line55.Tag = ""
        Me.Line55.Top = 0.177!
        Me.Line55.Width = 2.75!
        Me.Line55.X1 = 0.6670001!
        Me.Line55.X2 = 3.417!
        Me.Line55.Y1 = 0.177!
        Me.Line55.Y2 = 0.177!
        '
        'Line56
        '
        Me.Line56.Height = 0!
        Me.Line56.Left = 0.6666667!
        Me.Line56.LineWeight = 0!
        Me.Line56.Name = "Line56"
        Me.Line56.Tag = ""
        Me.Line56.Top = 0.375!
        Me.Line56.Width = 0.7708333!
        Me.Line56.X1 = 0.6666667!
        Me.Line56.X2 = 1.4375!
        Me.Line56.Y1 = 0.375!
        Me.Line56.Y2 = 0.375!
        '
        'Line57
        '
        Me.Line57.Height = 0!
        Me.Line57.Left = 0.6666667!
        Me.Line57.LineWeight = 0!
        Me.Line57.Name = "Line57"
        Me.Line57.Tag = ""
        Me.Line57.Top = 0.5625!
        Me.Line57.Width = 0.7708333!
        Me.Line57.X1 = 0.6666667!
        Me.Line57.X2 = 1.4375!
        Me.Line57.Y1 = 0.5625!
        Me.Line57.Y2 = 0.5625!
        '
        'Line58
        '
        Me.Line58.Height = 0!
        Me.Line58.Left = 0.6666667!
        Me.Line58.LineWeight = 0!
        Me.Line58.Name = "Line58"
        Me.Line58.Tag = ""
        Me.Line58.Top = 0.75!
        Me.Line58.Width = 0.7708333!
        Me.Line58.X1 = 0.6666667!
        Me.Line58.X2 = 1.4375!
        Me.Line58.Y1 = 0.75!
        Me.Line58.Y2 = 0.75!
        '
        'Line59
        '
        Me.Line59.Height = 0!
        Me.Line59.Left = 1.739583!
        Me.Line59.LineWeight = 0!
        Me.Line59.Name = "Line59"
        Me.Line59.Tag = ""
        Me.Line59.Top = 0.75!
        Me.Line59.Width = 0.96875!
        Me.Line59.X1 = 1.739583!
        Me.Line59.X2 = 2.708333!
        Me.Line59.Y1 = 0.75!
        Me.Line59.Y2 = 0.75!
        '
        'Label60
        '
        Me.Label60.Height = 0.1770833!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 1.4375!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label60.Tag = ""
        Me.Label60.Text = "per"
        Me.Label60.Top = 0.6145833!
        Me.Label60.Width = 0.25!
        '
        'Label61
        '
        Me.Label61.Height = 0.2083333!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.5!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label61.Tag = ""
        Me.Label61.Text = "$"
        Me.Label61.Top = 0.2083333!
        Me.Label61.Width = 0.125!
        '
        'Label62
        '
        Me.Label62.Height = 0.1979167!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 0.1666667!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label62.Tag = ""
        Me.Label62.Text = "X"
        Me.Label62.Top = 0.4166667!
        Me.Label62.Width = 0.1666667!
        '
        'Label63
        '
        Me.Label63.Height = 0.1979167!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.1666667!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label63.Tag = ""
        Me.Label63.Text = "="
        Me.Label63.Top = 0.6041667!
        Me.Label63.Width = 0.1666667!
        '
        'Label64
        '
        Me.Label64.Height = 0.2083333!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.5!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label64.Tag = ""
        Me.Label64.Text = "$"
        Me.Label64.Top = 0.5833333!
        Me.Label64.Width = 0.125!
        '
        'Label65
        '
        Me.Label65.Height = 0.1770833!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 1.46875!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label65.Tag = ""
        Me.Label65.Text = "rate"
        Me.Label65.Top = 0.2395833!
        Me.Label65.Width = 0.2708333!
        '
        'Label68
        '
        Me.Label68.Height = 0.1875!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label68.Tag = ""
        Me.Label68.Text = "Provider Name:"
        Me.Label68.Top = 0.8125!
        Me.Label68.Width = 0.9166667!
        '
        'Line72
        '
        Me.Line72.Height = 0!
        Me.Line72.Left = 0.9166667!
        Me.Line72.LineWeight = 0!
        Me.Line72.Name = "Line72"
        Me.Line72.Tag = ""
        Me.Line72.Top = 0.9791667!
        Me.Line72.Width = 2.5!
        Me.Line72.X1 = 0.9166667!
        Me.Line72.X2 = 3.416667!
        Me.Line72.Y1 = 0.9791667!
        Me.Line72.Y2 = 0.9791667!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1354167!
        Me.txtChildName.Left = 0.708!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 0"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0!
        Me.txtChildName.Width = 2.666667!
        '
        'txtRate
        '
        Me.txtRate.Height = 0.15625!
        Me.txtRate.Left = 0.7083333!
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtRate.Tag = ""
        Me.txtRate.Text = Nothing
        Me.txtRate.Top = 0.2083333!
        Me.txtRate.Width = 0.7083333!
        '
        'txtRateUnits
        '
        Me.txtRateUnits.Height = 0.15625!
        Me.txtRateUnits.Left = 0.7083333!
        Me.txtRateUnits.Name = "txtRateUnits"
        Me.txtRateUnits.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtRateUnits.Tag = ""
        Me.txtRateUnits.Text = Nothing
        Me.txtRateUnits.Top = 0.3958333!
        Me.txtRateUnits.Width = 0.7083333!
        '
        'txtRateTotal
        '
        Me.txtRateTotal.Height = 0.15625!
        Me.txtRateTotal.Left = 0.7083333!
        Me.txtRateTotal.Name = "txtRateTotal"
        Me.txtRateTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtRateTotal.Tag = ""
        Me.txtRateTotal.Text = Nothing
        Me.txtRateTotal.Top = 0.5833333!
        Me.txtRateTotal.Width = 0.7083333!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1354167!
        Me.txtProviderName.Left = 0.9170001!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "9pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 0" &
    ""
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.803!
        Me.txtProviderName.Width = 2.479167!
        '
        'txtRateType
        '
        Me.txtRateType.Height = 0.15625!
        Me.txtRateType.Left = 1.770833!
        Me.txtRateType.Name = "txtRateType"
        Me.txtRateType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtRateType.Tag = ""
        Me.txtRateType.Text = Nothing
        Me.txtRateType.Top = 0.5833333!
        Me.txtRateType.Width = 0.8958333!
        '
        'txtProviderTypeCode
        '
        Me.txtProviderTypeCode.DataField = "ProviderTypeCode"
        Me.txtProviderTypeCode.Height = 0.1666667!
        Me.txtProviderTypeCode.Left = 3.083333!
        Me.txtProviderTypeCode.Name = "txtProviderTypeCode"
        Me.txtProviderTypeCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtProviderTypeCode.Tag = ""
        Me.txtProviderTypeCode.Text = "ProviderTypeCode"
        Me.txtProviderTypeCode.Top = 1.0!
        Me.txtProviderTypeCode.Visible = False
        Me.txtProviderTypeCode.Width = 0.3333333!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 1.624!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label14.Tag = ""
        Me.Label14.Text = "hours"
        Me.Label14.Top = 0.417!
        Me.Label14.Width = 0.34375!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 2.124!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label16.Tag = ""
        Me.Label16.Text = "days"
        Me.Label16.Top = 0.417!
        Me.Label16.Width = 0.3020833!
        '
        'Label18
        '
        Me.Label18.Height = 0.15625!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 2.570667!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label18.Tag = ""
        Me.Label18.Text = "weeks"
        Me.Label18.Top = 0.4173333!
        Me.Label18.Width = 0.4166667!
        '
        'Label23
        '
        Me.Label23.Height = 0.1979167!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.090667!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label23.Tag = ""
        Me.Label23.Text = "month"
        Me.Label23.Top = 0.4173333!
        Me.Label23.Width = 0.438!
        '
        'CheckBox3
        '
        Me.CheckBox3.Height = 0.125!
        Me.CheckBox3.Left = 1.457667!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 0.4383333!
        Me.CheckBox3.Width = 0.1799999!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.125!
        Me.CheckBox1.Left = 1.957667!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 0.4383333!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.Height = 0.125!
        Me.CheckBox2.Left = 2.409667!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 0.4373333!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox4
        '
        Me.CheckBox4.Height = 0.125!
        Me.CheckBox4.Left = 2.933667!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox1"
        Me.CheckBox4.Top = 0.4383333!
        Me.CheckBox4.Width = 0.1806!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.CanShrink = True
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.CanShrink = True
        Me.ReportFooter1.Height = 0!
        Me.ReportFooter1.Name = "ReportFooter1"
        Me.ReportFooter1.PrintAtBottom = True
        '
        'FamilyNOAReport_DALLAFEN_Default_ST115_Detail
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERep" &
    "ort2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_Child]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: n" &
            "ormal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black" &
            "; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-s" &
            "ize: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderTypeCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line55 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line56 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line57 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line58 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line59 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line72 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRateUnits As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRateTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderTypeCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
End Class
