<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ChildAdultCareFoodProgramReport_Detail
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChildAdultCareFoodProgramReport_Detail))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLine = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeaderSection = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooterSection = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line48 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtSection = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSectionID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSectionIDFormatted = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line38 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSnackTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDinnerTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLunchTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBreakfastTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblBreakfastTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblLunchTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDinnerTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSnackTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSectionTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSectionTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Text41 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text43 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtSubSectionID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubSectionTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line51 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSubSectionID2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblChildName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblProviderName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblLineCount = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFamilyName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtChildName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFamilyName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtCalendarDate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtLine,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProviderName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSection,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSectionID,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSectionIDFormatted,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSnackTotal,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDinnerTotal,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtLunchTotal,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtBreakfastTotal,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblBreakfastTotal,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblLunchTotal,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblDinnerTotal,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblSnackTotal,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblSectionTotal,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSectionTotal,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text41,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text43,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSubSectionID,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSubSectionTotal,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label47,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSubSectionID2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblChildName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblProviderName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblLineCount,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblFamilyName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblCalendarDate,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'Detail
        '
        Me.Detail.CanGrow = false
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.txtFamilyName, Me.txtCalendarDate, Me.txtLine, Me.txtProviderName})
        Me.Detail.Height = 0.2604166!
        Me.Detail.KeepTogether = true
        Me.Detail.Name = "Detail"
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildNameAndID"
        Me.txtChildName.Height = 0.1875!
        Me.txtChildName.Left = 1.041667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "=StrConv([ChildName],3) & "" ("" & [ChildID] & "")"""
        Me.txtChildName.Top = 0!
        Me.txtChildName.Width = 2.291667!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyNameAndID"
        Me.txtFamilyName.Height = 0.1875!
        Me.txtFamilyName.Left = 3.375!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "=StrConv([FamilyName],3) & "" ("" & [FamilyID] & "")"""
        Me.txtFamilyName.Top = 0!
        Me.txtFamilyName.Width = 2.374305!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1875!
        Me.txtCalendarDate.Left = 6.083!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.OutputFormat = resources.GetString("txtCalendarDate.OutputFormat")
        Me.txtCalendarDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0!
        Me.txtCalendarDate.Width = 0.6666667!
        '
        'txtLine
        '
        Me.txtLine.DataField = "DetailCounter"
        Me.txtLine.Height = 0.1875!
        Me.txtLine.Left = 0.6666667!
        Me.txtLine.Name = "txtLine"
        Me.txtLine.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtLine.Tag = ""
        Me.txtLine.Text = "=1"
        Me.txtLine.Top = 0!
        Me.txtLine.Width = 0.3333333!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderNameAndID"
        Me.txtProviderName.Height = 0.187!
        Me.txtProviderName.Left = 1.042!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "=StrConv([ProviderName],3) & "" ("" & [ProviderID] & "")"""
        Me.txtProviderName.Top = 0!
        Me.txtProviderName.Visible = false
        Me.txtProviderName.Width = 2.291667!
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = false
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.CanGrow = false
        Me.ReportFooter.Height = 0.04166633!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeaderSection
        '
        Me.PageHeaderSection.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line19, Me.Label14, Me.Line17})
        Me.PageHeaderSection.Height = 0.5416667!
        Me.PageHeaderSection.Name = "PageHeaderSection"
        '
        'Line19
        '
        Me.Line19.Height = 0.04200011!
        Me.Line19.Left = 0!
        Me.Line19.LineWeight = 2!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.5!
        Me.Line19.Width = 6.76!
        Me.Line19.X1 = 0!
        Me.Line19.X2 = 6.76!
        Me.Line19.Y1 = 0.5!
        Me.Line19.Y2 = 0.5420001!
        '
        'Label14
        '
        Me.Label14.Height = 0.375!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.04166667!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: White; color: Black; font-size: 18pt; font-weight: bold; text" &
    "-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Child & Adult Care Food Program Detail Report"
        Me.Label14.Top = 0.04166667!
        Me.Label14.Width = 6.104167!
        '
        'Line17
        '
        Me.Line17.Height = 0.0003333278!
        Me.Line17.Left = 0!
        Me.Line17.LineWeight = 2!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 0.04166667!
        Me.Line17.Visible = false
        Me.Line17.Width = 6.76!
        Me.Line17.X1 = 0!
        Me.Line17.X2 = 6.76!
        Me.Line17.Y1 = 0.04166667!
        Me.Line17.Y2 = 0.042!
        '
        'PageFooterSection
        '
        Me.PageFooterSection.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line48, Me.ReportInfo1, Me.ReportInfo2, Me.Label15})
        Me.PageFooterSection.Height = 0.2291667!
        Me.PageFooterSection.Name = "PageFooterSection"
        '
        'Line48
        '
        Me.Line48.Height = 0!
        Me.Line48.Left = 0!
        Me.Line48.LineWeight = 2!
        Me.Line48.Name = "Line48"
        Me.Line48.Tag = ""
        Me.Line48.Top = 0!
        Me.Line48.Width = 6.749001!
        Me.Line48.X1 = 0!
        Me.Line48.X2 = 6.749001!
        Me.Line48.Y1 = 0!
        Me.Line48.Y2 = 0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = true
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = true
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 3.624!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 2.734366!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: no" &
    "rmal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.03925415!
        Me.Label15.Width = 1.3021!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanShrink = true
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtSection, Me.txtSectionID, Me.txtSectionIDFormatted, Me.Line37, Me.Line38, Me.txtSnackTotal, Me.txtDinnerTotal, Me.txtLunchTotal, Me.txtBreakfastTotal, Me.lblBreakfastTotal, Me.lblLunchTotal, Me.lblDinnerTotal, Me.lblSnackTotal, Me.lblSectionTotal, Me.txtSectionTotal, Me.TextBox1})
        Me.GroupHeader1.DataField = "SectionID"
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader1.Height = 0.5!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'txtSection
        '
        Me.txtSection.DataField = "Section"
        Me.txtSection.Height = 0.2708333!
        Me.txtSection.Left = 0.458!
        Me.txtSection.Name = "txtSection"
        Me.txtSection.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.txtSection.Tag = ""
        Me.txtSection.Text = "Section"
        Me.txtSection.Top = 0.2083333!
        Me.txtSection.Width = 5.625!
        '
        'txtSectionID
        '
        Me.txtSectionID.DataField = "SectionID"
        Me.txtSectionID.Height = 0.1666667!
        Me.txtSectionID.Left = 6.083!
        Me.txtSectionID.Name = "txtSectionID"
        Me.txtSectionID.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtSectionID.Tag = ""
        Me.txtSectionID.Text = "SectionID"
        Me.txtSectionID.Top = 0.219!
        Me.txtSectionID.Visible = false
        Me.txtSectionID.Width = 0.4166667!
        '
        'txtSectionIDFormatted
        '
        Me.txtSectionIDFormatted.DataField = "SectionID"
        Me.txtSectionIDFormatted.Height = 0.2708333!
        Me.txtSectionIDFormatted.Left = 0.04166667!
        Me.txtSectionIDFormatted.Name = "txtSectionIDFormatted"
        Me.txtSectionIDFormatted.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: right"
        Me.txtSectionIDFormatted.Tag = ""
        Me.txtSectionIDFormatted.Text = "=[SectionID] & "". """
        Me.txtSectionIDFormatted.Top = 0.2083333!
        Me.txtSectionIDFormatted.Width = 0.4163333!
        '
        'Line37
        '
        Me.Line37.Height = 0.02066669!
        Me.Line37.Left = 0!
        Me.Line37.LineWeight = 1!
        Me.Line37.Name = "Line37"
        Me.Line37.Tag = ""
        Me.Line37.Top = 0.4583333!
        Me.Line37.Width = 6.76!
        Me.Line37.X1 = 0!
        Me.Line37.X2 = 6.76!
        Me.Line37.Y1 = 0.4583333!
        Me.Line37.Y2 = 0.479!
        '
        'Line38
        '
        Me.Line38.Height = 0!
        Me.Line38.Left = 0!
        Me.Line38.LineWeight = 1!
        Me.Line38.Name = "Line38"
        Me.Line38.Tag = ""
        Me.Line38.Top = 0!
        Me.Line38.Visible = false
        Me.Line38.Width = 6.5!
        Me.Line38.X1 = 0!
        Me.Line38.X2 = 6.5!
        Me.Line38.Y1 = 0!
        Me.Line38.Y2 = 0!
        '
        'txtSnackTotal
        '
        Me.txtSnackTotal.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSnackTotal.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSnackTotal.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSnackTotal.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSnackTotal.DataField = "SnackTotal"
        Me.txtSnackTotal.Height = 0.25!
        Me.txtSnackTotal.Left = 5.083333!
        Me.txtSnackTotal.Name = "txtSnackTotal"
        Me.txtSnackTotal.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: right"
        Me.txtSnackTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtSnackTotal.Tag = "Sec10Totals=1"
        Me.txtSnackTotal.Text = "=Sum(IIf([SectionID]=10 And [SubSectionID] Between 10 And 12,1,0))"
        Me.txtSnackTotal.Top = 0.2083333!
        Me.txtSnackTotal.Visible = false
        Me.txtSnackTotal.Width = 0.6666667!
        '
        'txtDinnerTotal
        '
        Me.txtDinnerTotal.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDinnerTotal.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDinnerTotal.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDinnerTotal.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDinnerTotal.DataField = "DinnerTotal"
        Me.txtDinnerTotal.Height = 0.25!
        Me.txtDinnerTotal.Left = 4.375!
        Me.txtDinnerTotal.Name = "txtDinnerTotal"
        Me.txtDinnerTotal.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: right"
        Me.txtDinnerTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtDinnerTotal.Tag = "Sec10Totals=1"
        Me.txtDinnerTotal.Text = "=Sum(IIf([SectionID]=10 And [SubSectionID] Between 7 And 9,1,0))"
        Me.txtDinnerTotal.Top = 0.2083333!
        Me.txtDinnerTotal.Visible = false
        Me.txtDinnerTotal.Width = 0.6666667!
        '
        'txtLunchTotal
        '
        Me.txtLunchTotal.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLunchTotal.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLunchTotal.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLunchTotal.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLunchTotal.DataField = "LunchTotal"
        Me.txtLunchTotal.Height = 0.25!
        Me.txtLunchTotal.Left = 3.666667!
        Me.txtLunchTotal.Name = "txtLunchTotal"
        Me.txtLunchTotal.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: right"
        Me.txtLunchTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtLunchTotal.Tag = "Sec10Totals=1"
        Me.txtLunchTotal.Text = "=Sum(IIf([SectionID]=10 And [SubSectionID] Between 4 And 6,1,0))"
        Me.txtLunchTotal.Top = 0.2083333!
        Me.txtLunchTotal.Visible = false
        Me.txtLunchTotal.Width = 0.6666667!
        '
        'txtBreakfastTotal
        '
        Me.txtBreakfastTotal.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBreakfastTotal.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBreakfastTotal.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBreakfastTotal.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBreakfastTotal.DataField = "BreakFastTotal"
        Me.txtBreakfastTotal.Height = 0.25!
        Me.txtBreakfastTotal.Left = 2.958!
        Me.txtBreakfastTotal.Name = "txtBreakfastTotal"
        Me.txtBreakfastTotal.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: right"
        Me.txtBreakfastTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtBreakfastTotal.Tag = "Sec10Totals=1"
        Me.txtBreakfastTotal.Text = "=Sum(IIf([SectionID]=10 And [SubSectionID] Between 1 And 3,1,0))"
        Me.txtBreakfastTotal.Top = 0.208!
        Me.txtBreakfastTotal.Visible = false
        Me.txtBreakfastTotal.Width = 0.6666667!
        '
        'lblBreakfastTotal
        '
        Me.lblBreakfastTotal.Height = 0.1770833!
        Me.lblBreakfastTotal.HyperLink = Nothing
        Me.lblBreakfastTotal.Left = 2.958333!
        Me.lblBreakfastTotal.Name = "lblBreakfastTotal"
        Me.lblBreakfastTotal.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.lblBreakfastTotal.Tag = "Sec10Totals=1"
        Me.lblBreakfastTotal.Text = "Breakfast"
        Me.lblBreakfastTotal.Top = 0.04166667!
        Me.lblBreakfastTotal.Visible = false
        Me.lblBreakfastTotal.Width = 0.6659722!
        '
        'lblLunchTotal
        '
        Me.lblLunchTotal.Height = 0.1770833!
        Me.lblLunchTotal.HyperLink = Nothing
        Me.lblLunchTotal.Left = 3.666667!
        Me.lblLunchTotal.Name = "lblLunchTotal"
        Me.lblLunchTotal.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.lblLunchTotal.Tag = "Sec10Totals=1"
        Me.lblLunchTotal.Text = "Lunch"
        Me.lblLunchTotal.Top = 0.04166667!
        Me.lblLunchTotal.Visible = false
        Me.lblLunchTotal.Width = 0.6659722!
        '
        'lblDinnerTotal
        '
        Me.lblDinnerTotal.Height = 0.1770833!
        Me.lblDinnerTotal.HyperLink = Nothing
        Me.lblDinnerTotal.Left = 4.375!
        Me.lblDinnerTotal.Name = "lblDinnerTotal"
        Me.lblDinnerTotal.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.lblDinnerTotal.Tag = "Sec10Totals=1"
        Me.lblDinnerTotal.Text = "Dinner"
        Me.lblDinnerTotal.Top = 0.04166667!
        Me.lblDinnerTotal.Visible = false
        Me.lblDinnerTotal.Width = 0.65625!
        '
        'lblSnackTotal
        '
        Me.lblSnackTotal.Height = 0.1770833!
        Me.lblSnackTotal.HyperLink = Nothing
        Me.lblSnackTotal.Left = 5.083333!
        Me.lblSnackTotal.Name = "lblSnackTotal"
        Me.lblSnackTotal.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.lblSnackTotal.Tag = "Sec10Totals=1"
        Me.lblSnackTotal.Text = "Supplement"
        Me.lblSnackTotal.Top = 0.04166667!
        Me.lblSnackTotal.Visible = false
        Me.lblSnackTotal.Width = 0.6666667!
        '
        'lblSectionTotal
        '
        Me.lblSectionTotal.Height = 0.1770833!
        Me.lblSectionTotal.HyperLink = Nothing
        Me.lblSectionTotal.Left = 6.093667!
        Me.lblSectionTotal.Name = "lblSectionTotal"
        Me.lblSectionTotal.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.lblSectionTotal.Tag = "Sec10Totals=1"
        Me.lblSectionTotal.Text = "Total"
        Me.lblSectionTotal.Top = 0.04166667!
        Me.lblSectionTotal.Visible = false
        Me.lblSectionTotal.Width = 0.6666667!
        '
        'txtSectionTotal
        '
        Me.txtSectionTotal.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSectionTotal.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSectionTotal.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSectionTotal.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSectionTotal.DataField = "SectionCounter"
        Me.txtSectionTotal.Height = 0.25!
        Me.txtSectionTotal.Left = 6.083!
        Me.txtSectionTotal.Name = "txtSectionTotal"
        Me.txtSectionTotal.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: right"
        Me.txtSectionTotal.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtSectionTotal.Tag = "Sec10Totals=1"
        Me.txtSectionTotal.Text = Nothing
        Me.txtSectionTotal.Top = 0.208!
        Me.txtSectionTotal.Width = 0.6666667!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "SectionID"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 1.042!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: Aquamarine"
        Me.TextBox1.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.019!
        Me.TextBox1.Visible = false
        Me.TextBox1.Width = 1.0!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanGrow = false
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text41, Me.Text43})
        Me.GroupFooter1.Height = 0.2708333!
        Me.GroupFooter1.KeepTogether = true
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Text41
        '
        Me.Text41.Height = 0.2708333!
        Me.Text41.Left = 0.458!
        Me.Text41.Name = "Text41"
        Me.Text41.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: right"
        Me.Text41.Tag = ""
        Me.Text41.Text = "=""Section "" & [SectionID] & "" Total: """
        Me.Text41.Top = 0!
        Me.Text41.Width = 5.291667!
        '
        'Text43
        '
        Me.Text43.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text43.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text43.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text43.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text43.DataField = "SectionCounter"
        Me.Text43.Height = 0.2708333!
        Me.Text43.Left = 5.916!
        Me.Text43.Name = "Text43"
        Me.Text43.OutputFormat = resources.GetString("Text43.OutputFormat")
        Me.Text43.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: right"
        Me.Text43.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text43.Tag = ""
        Me.Text43.Text = "=Count([SortGroup1])"
        Me.Text43.Top = 0!
        Me.Text43.Width = 0.8333333!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.CanGrow = false
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtSubSectionID, Me.txtSubSectionTotal, Me.Label47, Me.Line51, Me.txtSubSectionID2})
        Me.GroupHeader2.DataField = "SubSectionID"
        Me.GroupHeader2.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader2.Height = 0.3541667!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'txtSubSectionID
        '
        Me.txtSubSectionID.DataField = "SubSection"
        Me.txtSubSectionID.Height = 0.2083333!
        Me.txtSubSectionID.Left = 0.3333333!
        Me.txtSubSectionID.Name = "txtSubSectionID"
        Me.txtSubSectionID.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.txtSubSectionID.Tag = ""
        Me.txtSubSectionID.Text = "SubSection"
        Me.txtSubSectionID.Top = 0.125!
        Me.txtSubSectionID.Width = 4.833333!
        '
        'txtSubSectionTotal
        '
        Me.txtSubSectionTotal.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSubSectionTotal.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSubSectionTotal.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSubSectionTotal.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSubSectionTotal.DataField = "SubSectionCounter"
        Me.txtSubSectionTotal.DistinctField = ""
        Me.txtSubSectionTotal.Height = 0.1979167!
        Me.txtSubSectionTotal.Left = 6.083!
        Me.txtSubSectionTotal.Name = "txtSubSectionTotal"
        Me.txtSubSectionTotal.Style = "color: Black; font-weight: bold; text-align: right"
        Me.txtSubSectionTotal.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtSubSectionTotal.SummaryGroup = ""
        Me.txtSubSectionTotal.Tag = ""
        Me.txtSubSectionTotal.Text = "=Count([SortGroup1])"
        Me.txtSubSectionTotal.Top = 0.135!
        Me.txtSubSectionTotal.Width = 0.6666667!
        '
        'Label47
        '
        Me.Label47.Height = 0.1979167!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 5.583!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-style: italic; font-weight: bold; text-align: right"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Total:"
        Me.Label47.Top = 0.135!
        Me.Label47.Width = 0.4583333!
        '
        'Line51
        '
        Me.Line51.Height = 0!
        Me.Line51.Left = 0!
        Me.Line51.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.Line51.LineWeight = 0!
        Me.Line51.Name = "Line51"
        Me.Line51.Tag = ""
        Me.Line51.Top = 0.3333333!
        Me.Line51.Width = 6.5!
        Me.Line51.X1 = 0!
        Me.Line51.X2 = 6.5!
        Me.Line51.Y1 = 0.3333333!
        Me.Line51.Y2 = 0.3333333!
        '
        'txtSubSectionID2
        '
        Me.txtSubSectionID2.DataField = "SubSectionID"
        Me.txtSubSectionID2.DistinctField = ""
        Me.txtSubSectionID2.Height = 0.2!
        Me.txtSubSectionID2.Left = 1.0!
        Me.txtSubSectionID2.Name = "txtSubSectionID2"
        Me.txtSubSectionID2.Style = "background-color: Aquamarine; color: Black"
        Me.txtSubSectionID2.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtSubSectionID2.SummaryGroup = ""
        Me.txtSubSectionID2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtSubSectionID2.Text = Nothing
        Me.txtSubSectionID2.Top = 0.0!
        Me.txtSubSectionID2.Visible = false
        Me.txtSubSectionID2.Width = 1.0!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.CanGrow = false
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.KeepTogether = true
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Visible = false
        '
        'GroupHeader3
        '
        Me.GroupHeader3.CanGrow = false
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblChildName, Me.lblProviderName, Me.lblLineCount, Me.lblFamilyName, Me.lblCalendarDate})
        Me.GroupHeader3.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader3.Height = 0.2295!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'lblChildName
        '
        Me.lblChildName.Height = 0.1875!
        Me.lblChildName.HyperLink = Nothing
        Me.lblChildName.Left = 1.042!
        Me.lblChildName.Name = "lblChildName"
        Me.lblChildName.Style = "color: Black; font-weight: normal; text-align: left; text-decoration: underline"
        Me.lblChildName.Tag = "DetachedLabel"
        Me.lblChildName.Text = "Child Name (ID)"
        Me.lblChildName.Top = 0.042!
        Me.lblChildName.Visible = false
        Me.lblChildName.Width = 2.291667!
        '
        'lblProviderName
        '
        Me.lblProviderName.Height = 0.1875!
        Me.lblProviderName.HyperLink = Nothing
        Me.lblProviderName.Left = 1.041667!
        Me.lblProviderName.Name = "lblProviderName"
        Me.lblProviderName.Style = "color: Black; font-weight: normal; text-align: left; text-decoration: underline"
        Me.lblProviderName.Tag = "DetachedLabel"
        Me.lblProviderName.Text = "Provider Name (ID)"
        Me.lblProviderName.Top = 0.04166667!
        Me.lblProviderName.Visible = false
        Me.lblProviderName.Width = 2.291667!
        '
        'lblLineCount
        '
        Me.lblLineCount.Height = 0.1875!
        Me.lblLineCount.HyperLink = Nothing
        Me.lblLineCount.Left = 0.6666667!
        Me.lblLineCount.Name = "lblLineCount"
        Me.lblLineCount.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; text-decora" &
    "tion: underline"
        Me.lblLineCount.Tag = ""
        Me.lblLineCount.Text = "#"
        Me.lblLineCount.Top = 0.04166667!
        Me.lblLineCount.Width = 0.3333333!
        '
        'lblFamilyName
        '
        Me.lblFamilyName.Height = 0.1875!
        Me.lblFamilyName.HyperLink = Nothing
        Me.lblFamilyName.Left = 3.375!
        Me.lblFamilyName.Name = "lblFamilyName"
        Me.lblFamilyName.Style = "color: Black; font-weight: normal; text-align: left; text-decoration: underline"
        Me.lblFamilyName.Tag = "DetachedLabel"
        Me.lblFamilyName.Text = "Family Name (ID)"
        Me.lblFamilyName.Top = 0.04166667!
        Me.lblFamilyName.Visible = false
        Me.lblFamilyName.Width = 2.374305!
        '
        'lblCalendarDate
        '
        Me.lblCalendarDate.Height = 0.1875!
        Me.lblCalendarDate.HyperLink = Nothing
        Me.lblCalendarDate.Left = 6.083!
        Me.lblCalendarDate.Name = "lblCalendarDate"
        Me.lblCalendarDate.Style = "color: Black; font-weight: normal; text-align: right; text-decoration: underline" &
    ""
        Me.lblCalendarDate.Tag = "DetachedLabel"
        Me.lblCalendarDate.Text = "Date"
        Me.lblCalendarDate.Top = 0.042!
        Me.lblCalendarDate.Visible = false
        Me.lblCalendarDate.Width = 0.6666667!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'ChildAdultCareFoodProgramReport_Detail
        '
        Me.MasterReport = false
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\dataserver.example\Users\jdoe\Imported" &
    " Reports\ImportedReport.mdb"
        OleDBDataSource1.SQL = "Select * From [qrptChildAndAdultCareFoodProgram]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.770833!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeaderSection)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooterSection)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s"& _ 
            "ize: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: 1"& _ 
            "", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtChildName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFamilyName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtCalendarDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtLine,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtProviderName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSectionID,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSectionIDFormatted,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSnackTotal,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDinnerTotal,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtLunchTotal,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtBreakfastTotal,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblBreakfastTotal,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblLunchTotal,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblDinnerTotal,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblSnackTotal,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblSectionTotal,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSectionTotal,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text41,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text43,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSubSectionID,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSubSectionTotal,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label47,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSubSectionID2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblChildName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblProviderName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblLineCount,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblFamilyName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblCalendarDate,System.ComponentModel.ISupportInitialize).EndInit

End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLine As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeaderSection As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageFooterSection As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Line48 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtSection As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSectionID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSectionIDFormatted As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line37 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line38 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtSnackTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDinnerTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLunchTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBreakfastTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblBreakfastTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblLunchTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDinnerTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSnackTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSectionTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSectionTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Text41 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text43 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtSubSectionID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubSectionTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line51 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents lblProviderName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblLineCount As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblChildName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFamilyName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCalendarDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubSectionID2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
