Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.ComponentModel
Imports System.Drawing

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RMRExceptionReport
    Inherits GrapeCity.ActiveReports.SectionReport
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Public Sub New()
        MyBase.New
        Me.InitializeComponent
    End Sub
	
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
	
	<System.Diagnostics.DebuggerStepThrough()>  _
	Private Sub InitializeComponent()
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
		Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(RMRExceptionReport))
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
		Me.Text51 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Text52 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Text53 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Text54 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Text55 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtMultiplier = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtMarketRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtRegionalMarketRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtEveningWeekendPercent = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.chkPremium = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
		Me.chkWeekend = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
		Me.chkEvening = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
		Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
		Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
		Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.chkSpecialNeeds = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
		Me.chkExceptionalNeeds = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
		Me.chkSeverelyHandicapped = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.PrimaryLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.PrimaryLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.PrimaryFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.PrimaryFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.ChildLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.ChildLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        CType(Me.Text51,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text52,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text53,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text54,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text55,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtMultiplier,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtMarketRate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtWeeklyHours,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRegionalMarketRate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRateType,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtEveningWeekendPercent,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.chkPremium,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.chkWeekend,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.chkEvening,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.chkSpecialNeeds,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.chkExceptionalNeeds,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.chkSeverelyHandicapped,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label21,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label22,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label23,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label24,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label25,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label26,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = false
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text51, Me.Text52, Me.Text53, Me.Text54, Me.Text55, Me.txtRate, Me.txtMultiplier, Me.txtMarketRate, Me.txtWeeklyHours, Me.txtRegionalMarketRate, Me.txtRateType, Me.txtEveningWeekendPercent, Me.chkPremium, Me.chkWeekend, Me.chkEvening})
        Me.Detail.Height = 0.2083333!
        Me.Detail.KeepTogether = true
        Me.Detail.Name = "Detail"
        '
        'Text51
        '
        Me.Text51.DataField = "StartDate"
        Me.Text51.Height = 0.2083333!
        Me.Text51.Left = 0!
        Me.Text51.Name = "Text51"
        Me.Text51.OutputFormat = resources.GetString("Text51.OutputFormat")
        Me.Text51.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Text51.Tag = ""
        Me.Text51.Text = "StartDate"
        Me.Text51.Top = 0!
        Me.Text51.Width = 0.625!
        '
        'Text52
        '
        Me.Text52.DataField = "StopDate"
        Me.Text52.Height = 0.2083333!
        Me.Text52.Left = 0.625!
        Me.Text52.Name = "Text52"
        Me.Text52.OutputFormat = resources.GetString("Text52.OutputFormat")
        Me.Text52.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Text52.Tag = ""
        Me.Text52.Text = "StopDate"
        Me.Text52.Top = 0!
        Me.Text52.Width = 0.6666667!
        '
        'Text53
        '
        Me.Text53.DataField = "ScheduleID"
        Me.Text53.Height = 0.2083333!
        Me.Text53.Left = 1.291667!
        Me.Text53.Name = "Text53"
        Me.Text53.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Text53.Tag = ""
        Me.Text53.Text = "ScheduleID"
        Me.Text53.Top = 0!
        Me.Text53.Width = 0.5833333!
        '
        'Text54
        '
        Me.Text54.DataField = "PaymentType"
        Me.Text54.Height = 0.2083333!
        Me.Text54.Left = 3.458333!
        Me.Text54.Name = "Text54"
        Me.Text54.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Text54.Tag = ""
        Me.Text54.Text = "PaymentType"
        Me.Text54.Top = 0!
        Me.Text54.Width = 0.4166667!
        '
        'Text55
        '
        Me.Text55.DataField = "CareTime"
        Me.Text55.Height = 0.2083333!
        Me.Text55.Left = 3.875!
        Me.Text55.Name = "Text55"
        Me.Text55.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Text55.Tag = ""
        Me.Text55.Text = "CareTime"
        Me.Text55.Top = 0!
        Me.Text55.Width = 0.4166667!
        '
        'txtRate
        '
        Me.txtRate.DataField = "Rate"
        Me.txtRate.Height = 0.2083333!
        Me.txtRate.Left = 5.541667!
        Me.txtRate.Name = "txtRate"
        Me.txtRate.OutputFormat = resources.GetString("txtRate.OutputFormat")
        Me.txtRate.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"& _ 
            "; text-decoration: underline"
        Me.txtRate.Tag = ""
        Me.txtRate.Text = "Rate"
        Me.txtRate.Top = 0!
        Me.txtRate.Width = 0.5833333!
        '
        'txtMultiplier
        '
        Me.txtMultiplier.DataField = "Multiplier"
        Me.txtMultiplier.Height = 0.2083333!
        Me.txtMultiplier.Left = 6.708333!
        Me.txtMultiplier.Name = "txtMultiplier"
        Me.txtMultiplier.OutputFormat = resources.GetString("txtMultiplier.OutputFormat")
        Me.txtMultiplier.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: rig"& _ 
            "ht"
        Me.txtMultiplier.Tag = ""
        Me.txtMultiplier.Text = "Multiplier"
        Me.txtMultiplier.Top = 0!
        Me.txtMultiplier.Width = 0.7083333!
        '
        'txtMarketRate
        '
        Me.txtMarketRate.DataField = "=Multiplier*RegionalMarketRate"
        Me.txtMarketRate.Height = 0.2083333!
        Me.txtMarketRate.Left = 7.416667!
        Me.txtMarketRate.Name = "txtMarketRate"
        Me.txtMarketRate.OutputFormat = resources.GetString("txtMarketRate.OutputFormat")
        Me.txtMarketRate.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"& _ 
            "; text-decoration: underline"
        Me.txtMarketRate.Tag = ""
        Me.txtMarketRate.Text = "=Multiplier*RegionalMarketRate"
        Me.txtMarketRate.Top = 0!
        Me.txtMarketRate.Width = 0.5833333!
        '
        'txtWeeklyHours
        '
        Me.txtWeeklyHours.DataField = "WeeklyHours"
        Me.txtWeeklyHours.Height = 0.2083333!
        Me.txtWeeklyHours.Left = 4.958333!
        Me.txtWeeklyHours.Name = "txtWeeklyHours"
        Me.txtWeeklyHours.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: rig"& _ 
            "ht"
        Me.txtWeeklyHours.Tag = ""
        Me.txtWeeklyHours.Text = "WeeklyHours"
        Me.txtWeeklyHours.Top = 0!
        Me.txtWeeklyHours.Width = 0.5833333!
        '
        'txtRegionalMarketRate
        '
        Me.txtRegionalMarketRate.DataField = "RegionalMarketRate"
        Me.txtRegionalMarketRate.Height = 0.2083333!
        Me.txtRegionalMarketRate.Left = 6.125!
        Me.txtRegionalMarketRate.Name = "txtRegionalMarketRate"
        Me.txtRegionalMarketRate.OutputFormat = resources.GetString("txtRegionalMarketRate.OutputFormat")
        Me.txtRegionalMarketRate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: rig"& _ 
            "ht; ddo-char-set: 1"
        Me.txtRegionalMarketRate.Tag = ""
        Me.txtRegionalMarketRate.Text = "RegionalMarketRate"
        Me.txtRegionalMarketRate.Top = 0!
        Me.txtRegionalMarketRate.Width = 0.5833333!
        '
        'txtRateType
        '
        Me.txtRateType.DataField = "RateType"
        Me.txtRateType.Height = 0.2083333!
        Me.txtRateType.Left = 4.291667!
        Me.txtRateType.Name = "txtRateType"
        Me.txtRateType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.txtRateType.Tag = ""
        Me.txtRateType.Text = "RateType"
        Me.txtRateType.Top = 0!
        Me.txtRateType.Width = 0.6666667!
        '
        'txtEveningWeekendPercent
        '
        Me.txtEveningWeekendPercent.DataField = "EveningWeekendPercent"
        Me.txtEveningWeekendPercent.Height = 0.2083333!
        Me.txtEveningWeekendPercent.Left = 2.875!
        Me.txtEveningWeekendPercent.Name = "txtEveningWeekendPercent"
        Me.txtEveningWeekendPercent.OutputFormat = resources.GetString("txtEveningWeekendPercent.OutputFormat")
        Me.txtEveningWeekendPercent.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: rig"& _ 
            "ht"
        Me.txtEveningWeekendPercent.Tag = ""
        Me.txtEveningWeekendPercent.Text = "EveningWeekendPercent"
        Me.txtEveningWeekendPercent.Top = 0!
        Me.txtEveningWeekendPercent.Width = 0.5833333!
        '
        'chkPremium
        '
        Me.chkPremium.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPremium.DataField = "Premium"
        Me.chkPremium.Height = 0.2083!
        Me.chkPremium.Left = 1.875!
        Me.chkPremium.Name = "chkPremium"
        Me.chkPremium.Style = "font-family: Times New Roman; ddo-char-set: 1"
        Me.chkPremium.Text = ""
        Me.chkPremium.Top = 0!
        Me.chkPremium.Width = 0.3330002!
        '
        'chkWeekend
        '
        Me.chkWeekend.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkWeekend.DataField = "Weekend"
        Me.chkWeekend.Height = 0.2083!
        Me.chkWeekend.Left = 2.208!
        Me.chkWeekend.Name = "chkWeekend"
        Me.chkWeekend.Style = "font-family: Times New Roman; ddo-char-set: 1"
        Me.chkWeekend.Text = ""
        Me.chkWeekend.Top = 0!
        Me.chkWeekend.Width = 0.3380001!
        '
        'chkEvening
        '
        Me.chkEvening.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkEvening.DataField = "Evening"
        Me.chkEvening.Height = 0.2083!
        Me.chkEvening.Left = 2.542!
        Me.chkEvening.Name = "chkEvening"
        Me.chkEvening.Style = "font-family: Times New Roman; ddo-char-set: 1"
        Me.chkEvening.Text = ""
        Me.chkEvening.Top = 0!
        Me.chkEvening.Width = 0.3380001!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line24, Me.ReportInfo1, Me.ReportInfo2, Me.Label4})
        Me.PageFooter.Height = 0.3!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line24
        '
        Me.Line24.Height = 0!
        Me.Line24.Left = 0!
        Me.Line24.LineWeight = 0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 0.04166667!
        Me.Line24.Width = 8.0!
        Me.Line24.X1 = 0!
        Me.Line24.X2 = 8.0!
        Me.Line24.Y1 = 0.04166667!
        Me.Line24.Y2 = 0.04166667!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = true
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f"& _ 
            "ont-weight: normal"
        Me.ReportInfo1.Top = 0.1!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = true
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.875!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f"& _ 
            "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.1!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = false
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label20, Me.Line25, Me.Line26})
        Me.ReportHeader.Height = 0.625!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label20
        '
        Me.Label20.Height = 0.4270833!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.04166667!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 1"& _ 
            "6pt; font-weight: bold; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Regional Market Rate Exception Report"
        Me.Label20.Top = 0.04166667!
        Me.Label20.Width = 6.541667!
        '
        'Line25
        '
        Me.Line25.Height = 0!
        Me.Line25.Left = 0!
        Me.Line25.LineColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Line25.LineWeight = 2!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 0.5416667!
        Me.Line25.Width = 8.0!
        Me.Line25.X1 = 0!
        Me.Line25.X2 = 8.0!
        Me.Line25.Y1 = 0.5416667!
        Me.Line25.Y2 = 0.5416667!
        '
        'Line26
        '
        Me.Line26.Height = 0!
        Me.Line26.Left = 0!
        Me.Line26.LineColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Line26.LineWeight = 2!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 0.5833333!
        Me.Line26.Width = 8.0!
        Me.Line26.X1 = 0!
        Me.Line26.X2 = 8.0!
        Me.Line26.Y1 = 0.5833333!
        Me.Line26.Y2 = 0.5833333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = false
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.CanGrow = false
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.TextBox1, Me.TextBox2, Me.Label6, Me.TextBox3, Me.TextBox4})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 0.4167!
        Me.FamilyIDHeader.KeepTogether = true
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.2083!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: left"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "Family:"
        Me.Label1.Top = 0!
        Me.Label1.Width = 0.7083!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "FamilyID"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 0.7083!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "FamilyID"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 0.75!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = false
        Me.TextBox2.DataField = "FamilyName"
        Me.TextBox2.Height = 0.2083!
        Me.TextBox2.Left = 1.4583!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left; white-space: nowrap"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "=fixname([PrimaryFirstName],[PrimaryLastName])"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 2.5!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: left"
        Me.Label6.Tag = "DetachedLabel"
        Me.Label6.Text = "Specialist:"
        Me.Label6.Top = 0.2083!
        Me.Label6.Width = 0.7083!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = false
        Me.TextBox3.DataField = "SpecialistName"
        Me.TextBox3.Height = 0.2083!
        Me.TextBox3.Left = 1.4583!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left; white-space: nowrap"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "=fixname([SpecialistFirstName],[SpecialistLastName])"
        Me.TextBox3.Top = 0.2083!
        Me.TextBox3.Width = 2.5!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = false
        Me.TextBox4.DataField = "SpecialistID"
        Me.TextBox4.Height = 0.2083333!
        Me.TextBox4.Left = 0.7076!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "SpecialistID"
        Me.TextBox4.Top = 0.2083!
        Me.TextBox4.Width = 0.75!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.CanGrow = false
        Me.FamilyIDFooter.Height = 0.0417!
        Me.FamilyIDFooter.KeepTogether = true
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.CanGrow = false
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label3, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.chkSpecialNeeds, Me.chkExceptionalNeeds, Me.chkSeverelyHandicapped, Me.Line1})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.4583334!
        Me.ChildIDHeader.KeepTogether = true
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'Label2
        '
        Me.Label2.Height = 0.2083!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: left"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "Child:"
        Me.Label2.Top = 0!
        Me.Label2.Width = 0.7083!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: left"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Child Age:"
        Me.Label3.Top = 0.2083!
        Me.Label3.Width = 0.7076!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "ChildID"
        Me.TextBox5.Height = 0.2083333!
        Me.TextBox5.Left = 0.7083!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "ChildID"
        Me.TextBox5.Top = 0!
        Me.TextBox5.Width = 0.75!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = false
        Me.TextBox6.DataField = "ChildName"
        Me.TextBox6.Height = 0.2083!
        Me.TextBox6.Left = 1.4583!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left; white-space: nowrap"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "=FixName([ChildFirstName],[ChildLastName])"
        Me.TextBox6.Top = 0!
        Me.TextBox6.Width = 2.5!
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = false
        Me.TextBox7.DataField = "ChildAge"
        Me.TextBox7.Height = 0.2083333!
        Me.TextBox7.Left = 0.7076!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "ChildAge"
        Me.TextBox7.Top = 0.2083!
        Me.TextBox7.Width = 0.7504001!
        '
        'chkSpecialNeeds
        '
        Me.chkSpecialNeeds.DataField = "SpecialNeeds"
        Me.chkSpecialNeeds.Height = 0.1979167!
        Me.chkSpecialNeeds.Left = 4.156!
        Me.chkSpecialNeeds.Name = "chkSpecialNeeds"
        Me.chkSpecialNeeds.Style = "font-family: Times New Roman; font-size: 8pt"
        Me.chkSpecialNeeds.Text = " Special Needs"
        Me.chkSpecialNeeds.Top = 0!
        Me.chkSpecialNeeds.Width = 1!
        '
        'chkExceptionalNeeds
        '
        Me.chkExceptionalNeeds.DataField = "ExceptionalNeeds"
        Me.chkExceptionalNeeds.Height = 0.1979167!
        Me.chkExceptionalNeeds.Left = 5.312!
        Me.chkExceptionalNeeds.Name = "chkExceptionalNeeds"
        Me.chkExceptionalNeeds.Style = "font-family: Times New Roman; font-size: 8pt"
        Me.chkExceptionalNeeds.Text = " Exceptional Needs"
        Me.chkExceptionalNeeds.Top = 0!
        Me.chkExceptionalNeeds.Width = 1.146!
        '
        'chkSeverelyHandicapped
        '
        Me.chkSeverelyHandicapped.DataField = "SeverelyHandicapped"
        Me.chkSeverelyHandicapped.Height = 0.1979167!
        Me.chkSeverelyHandicapped.Left = 6.667!
        Me.chkSeverelyHandicapped.Name = "chkSeverelyHandicapped"
        Me.chkSeverelyHandicapped.Style = "font-family: Times New Roman; font-size: 8pt"
        Me.chkSeverelyHandicapped.Text = " Severely Handicapped"
        Me.chkSeverelyHandicapped.Top = 0!
        Me.chkSeverelyHandicapped.Width = 1.333!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Line1.LineWeight = 1!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.4167!
        Me.Line1.Width = 8.0!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 8.0!
        Me.Line1.Y1 = 0.4167!
        Me.Line1.Y2 = 0.4167!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        Me.ChildIDFooter.Visible = false
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.TextBox8, Me.TextBox9, Me.TextBox10})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.6667!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'Label8
        '
        Me.Label8.Height = 0.375!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: left"
        Me.Label8.Tag = "DetachedLabel"
        Me.Label8.Text = ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Start "
        Me.Label8.Top = 0.25!
        Me.Label8.Width = 0.625!
        '
        'Label9
        '
        Me.Label9.Height = 0.375!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.625!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: left"
        Me.Label9.Tag = "DetachedLabel"
        Me.Label9.Text = ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Stop"
        Me.Label9.Top = 0.25!
        Me.Label9.Width = 0.66667!
        '
        'Label10
        '
        Me.Label10.Height = 0.375!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 1.2917!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: left"
        Me.Label10.Tag = "DetachedLabel"
        Me.Label10.Text = "Schedule ID"
        Me.Label10.Top = 0.25!
        Me.Label10.Width = 0.5833!
        '
        'Label11
        '
        Me.Label11.Height = 0.375!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 1.875!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: left"
        Me.Label11.Tag = "DetachedLabel"
        Me.Label11.Text = ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Prm"
        Me.Label11.Top = 0.25!
        Me.Label11.Width = 0.333!
        '
        'Label12
        '
        Me.Label12.Height = 0.2083!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.2083!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: center"
        Me.Label12.Tag = "DetachedLabel"
        Me.Label12.Text = "Wk."
        Me.Label12.Top = 0.4167!
        Me.Label12.Width = 0.3333!
        '
        'Label13
        '
        Me.Label13.Height = 0.2083!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 2.5465!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: center"
        Me.Label13.Tag = "DetachedLabel"
        Me.Label13.Text = "Eve."
        Me.Label13.Top = 0.4167!
        Me.Label13.Width = 0.3333!
        '
        'Label14
        '
        Me.Label14.Height = 0.1667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 2.2083!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: center"
        Me.Label14.Tag = "DetachedLabel"
        Me.Label14.Text = "Includes"
        Me.Label14.Top = 0.25!
        Me.Label14.Width = 0.6667!
        '
        'Label15
        '
        Me.Label15.Height = 0.375!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 2.875!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: center"
        Me.Label15.Tag = "DetachedLabel"
        Me.Label15.Text = "Eve./Wk. Percent"
        Me.Label15.Top = 0.25!
        Me.Label15.Width = 0.5833!
        '
        'Label16
        '
        Me.Label16.Height = 0.375!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.4583!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: left"
        Me.Label16.Tag = "DetachedLabel"
        Me.Label16.Text = "Pmt. Type"
        Me.Label16.Top = 0.25!
        Me.Label16.Width = 0.4167!
        '
        'Label17
        '
        Me.Label17.Height = 0.375!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 3.875!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: left"
        Me.Label17.Tag = "DetachedLabel"
        Me.Label17.Text = "Care Time"
        Me.Label17.Top = 0.25!
        Me.Label17.Width = 0.4167!
        '
        'Label18
        '
        Me.Label18.Height = 0.375!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 4.2917!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: left"
        Me.Label18.Tag = "DetachedLabel"
        Me.Label18.Text = "Rate "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Type"
        Me.Label18.Top = 0.25!
        Me.Label18.Width = 0.6667!
        '
        'Label19
        '
        Me.Label19.Height = 0.375!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 4.9583!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: right"
        Me.Label19.Tag = "DetachedLabel"
        Me.Label19.Text = "Weekly Hours"
        Me.Label19.Top = 0.25!
        Me.Label19.Width = 0.58333!
        '
        'Label21
        '
        Me.Label21.Height = 0.375!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.5465!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: right"
        Me.Label21.Tag = "DetachedLabel"
        Me.Label21.Text = ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Rate "&Global.Microsoft.VisualBasic.ChrW(13)
        Me.Label21.Top = 0.25!
        Me.Label21.Width = 0.5833!
        '
        'Label22
        '
        Me.Label22.Height = 0.375!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 6.125!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: right"
        Me.Label22.Tag = "DetachedLabel"
        Me.Label22.Text = ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RMR"
        Me.Label22.Top = 0.25!
        Me.Label22.Width = 0.5833!
        '
        'Label23
        '
        Me.Label23.Height = 0.375!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 6.7132!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: right"
        Me.Label23.Tag = "DetachedLabel"
        Me.Label23.Text = ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Multiplier"
        Me.Label23.Top = 0.25!
        Me.Label23.Width = 0.7083!
        '
        'Label24
        '
        Me.Label24.Height = 0.375!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 7.4167!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: right"
        Me.Label24.Tag = "DetachedLabel"
        Me.Label24.Text = "Market Rate"
        Me.Label24.Top = 0.25!
        Me.Label24.Width = 0.5833!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: left"
        Me.Label25.Tag = "DetachedLabel"
        Me.Label25.Text = "Provider:"
        Me.Label25.Top = 0!
        Me.Label25.Width = 0.6667!
        '
        'Label26
        '
        Me.Label26.Height = 0.2083!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.9583!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t"& _ 
            "ext-align: left"
        Me.Label26.Tag = "DetachedLabel"
        Me.Label26.Text = "Provider Type:"
        Me.Label26.Top = 0!
        Me.Label26.Width = 0.9583!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "ProviderID"
        Me.TextBox8.Height = 0.2083333!
        Me.TextBox8.Left = 0.6667!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "ProviderID"
        Me.TextBox8.Top = 0!
        Me.TextBox8.Width = 0.7917!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = false
        Me.TextBox9.DataField = "ProviderName"
        Me.TextBox9.Height = 0.2083333!
        Me.TextBox9.Left = 1.4583!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t; white-space: nowrap"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "ProviderName"
        Me.TextBox9.Top = 0!
        Me.TextBox9.Width = 2.5!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "ProviderType"
        Me.TextBox10.Height = 0.2083333!
        Me.TextBox10.Left = 5.0!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "ProviderType"
        Me.TextBox10.Top = 0!
        Me.TextBox10.Width = 2.6667!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.CanGrow = false
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line18})
        Me.ProviderIDFooter.Height = 0.0833!
        Me.ProviderIDFooter.KeepTogether = true
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0!
        Me.Line18.LineColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Line18.LineWeight = 1!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 0.0417!
        Me.Line18.Width = 8.0!
        Me.Line18.X1 = 0!
        Me.Line18.X2 = 8.0!
        Me.Line18.Y1 = 0.0417!
        Me.Line18.Y2 = 0.0417!
        '
        'PrimaryLastNameHeader
        '
        Me.PrimaryLastNameHeader.DataField = "PrimaryLastName"
        Me.PrimaryLastNameHeader.Height = 0!
        Me.PrimaryLastNameHeader.Name = "PrimaryLastNameHeader"
        '
        'PrimaryLastNameFooter
        '
        Me.PrimaryLastNameFooter.Height = 0!
        Me.PrimaryLastNameFooter.Name = "PrimaryLastNameFooter"
        '
        'PrimaryFirstNameHeader
        '
        Me.PrimaryFirstNameHeader.DataField = "PrimaryFirstName"
        Me.PrimaryFirstNameHeader.Height = 0!
        Me.PrimaryFirstNameHeader.Name = "PrimaryFirstNameHeader"
        '
        'PrimaryFirstNameFooter
        '
        Me.PrimaryFirstNameFooter.Height = 0!
        Me.PrimaryFirstNameFooter.Name = "PrimaryFirstNameFooter"
        '
        'ChildLastNameHeader
        '
        Me.ChildLastNameHeader.DataField = "ChildLastName"
        Me.ChildLastNameHeader.Height = 0!
        Me.ChildLastNameHeader.Name = "ChildLastNameHeader"
        '
        'ChildLastNameFooter
        '
        Me.ChildLastNameFooter.Height = 0!
        Me.ChildLastNameFooter.Name = "ChildLastNameFooter"
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'Label4
        '
        Me.Label4.Height = 0.15415!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.04200006!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f"& _ 
            "ont-weight: normal; text-align: center"
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = "CARE"
        Me.Label4.Top = 0.1!
        Me.Label4.Width = 7.958!
        '
        'RMRExceptionReport
        '
        Me.MasterReport = false
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CARERepo"& _ 
            "rts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptRMRException]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.PrimaryLastNameHeader)
        Me.Sections.Add(Me.PrimaryFirstNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PrimaryFirstNameFooter)
        Me.Sections.Add(Me.PrimaryLastNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz"& _ 
                    "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Text51,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text52,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text53,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text54,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text55,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMultiplier,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMarketRate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtWeeklyHours,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRegionalMarketRate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRateType,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtEveningWeekendPercent,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkPremium,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkWeekend,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkEvening,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkSpecialNeeds,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkExceptionalNeeds,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkSeverelyHandicapped,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label25,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
End Sub
	
	Friend WithEvents Text51 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Text52 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Text53 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Text54 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Text55 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtMultiplier As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtMarketRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtRegionalMarketRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtEveningWeekendPercent As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
	Friend WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents chkPremium As GrapeCity.ActiveReports.SectionReportModel.CheckBox
	Private WithEvents chkWeekend As GrapeCity.ActiveReports.SectionReportModel.CheckBox
	Private WithEvents chkEvening As GrapeCity.ActiveReports.SectionReportModel.CheckBox
	Private WithEvents chkSpecialNeeds As GrapeCity.ActiveReports.SectionReportModel.CheckBox
	Private WithEvents chkExceptionalNeeds As GrapeCity.ActiveReports.SectionReportModel.CheckBox
	Private WithEvents chkSeverelyHandicapped As GrapeCity.ActiveReports.SectionReportModel.CheckBox
	Private WithEvents PrimaryLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents PrimaryLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents PrimaryFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents PrimaryFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents ChildLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents ChildLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
