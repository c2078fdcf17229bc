<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceHoursByMonthReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the report designer
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents MonthYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TotalHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtSortGroupBy As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeaderSection As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooterSection As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortGroup1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortGroup2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortGroup3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box23 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortGroup4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TotalHours_Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter4 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceHoursByMonthReport))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.MonthYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TotalHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSortGroupBy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeaderSection = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooterSection = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortGroup1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortGroup2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortGroup3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box23 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortGroup4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TotalHours_Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.MonthYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSortGroupBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SortGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SortGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SortGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SortGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalHours_Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.MonthYear, Me.TotalHours})
        Me.Detail.Height = 0.25!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'MonthYear
        '
        Me.MonthYear.DataField = "MonthYear"
        Me.MonthYear.Height = 0.1875!
        Me.MonthYear.Left = 1.291667!
        Me.MonthYear.Name = "MonthYear"
        Me.MonthYear.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.MonthYear.Tag = ""
        Me.MonthYear.Text = "MonthYear"
        Me.MonthYear.Top = 0.04166667!
        Me.MonthYear.Width = 2.541667!
        '
        'TotalHours
        '
        Me.TotalHours.DataField = "TotalHours"
        Me.TotalHours.Height = 0.1875!
        Me.TotalHours.Left = 3.875!
        Me.TotalHours.Name = "TotalHours"
        Me.TotalHours.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TotalHours.Tag = ""
        Me.TotalHours.Text = "TotalHours"
        Me.TotalHours.Top = 0.04166667!
        Me.TotalHours.Width = 1.625!
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label12, Me.Line15, Me.Line16, Me.txtSortGroupBy})
        Me.ReportHeader.Height = 0.4895834!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label12
        '
        Me.Label12.Height = 0.4166667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.04166667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 24pt; font-weight: bold; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Attendance Hours By Month Report"
        Me.Label12.Top = 0.04166667!
        Me.Label12.Width = 4.895833!
        '
        'Line15
        '
        Me.Line15.Height = 0!
        Me.Line15.Left = 0!
        Me.Line15.LineWeight = 0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 0.4583333!
        Me.Line15.Width = 7.916667!
        Me.Line15.X1 = 0!
        Me.Line15.X2 = 7.916667!
        Me.Line15.Y1 = 0.4583333!
        Me.Line15.Y2 = 0.4583333!
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 0!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.4791667!
        Me.Line16.Width = 7.916667!
        Me.Line16.X1 = 0!
        Me.Line16.X2 = 7.916667!
        Me.Line16.Y1 = 0.4791667!
        Me.Line16.Y2 = 0.4791667!
        '
        'txtSortGroupBy
        '
        Me.txtSortGroupBy.DataField = "SortGroupBy"
        Me.txtSortGroupBy.Height = 0.2083333!
        Me.txtSortGroupBy.Left = 6.083!
        Me.txtSortGroupBy.Name = "txtSortGroupBy"
        Me.txtSortGroupBy.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtSortGroupBy.Tag = ""
        Me.txtSortGroupBy.Text = "SortGroupBy"
        Me.txtSortGroupBy.Top = 0.208!
        Me.txtSortGroupBy.Visible = False
        Me.txtSortGroupBy.Width = 0.7083333!
        '
        'ReportFooter
        '
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeaderSection
        '
        Me.PageHeaderSection.Height = 0!
        Me.PageHeaderSection.Name = "PageHeaderSection"
        '
        'PageFooterSection
        '
        Me.PageFooterSection.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line24, Me.Line25, Me.ReportInfo1, Me.ReportInfo2, Me.Label15})
        Me.PageFooterSection.Height = 0.3541667!
        Me.PageFooterSection.Name = "PageFooterSection"
        '
        'Line24
        '
        Me.Line24.Height = 0!
        Me.Line24.Left = 0!
        Me.Line24.LineWeight = 0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 0!
        Me.Line24.Width = 7.916667!
        Me.Line24.X1 = 0!
        Me.Line24.X2 = 7.916667!
        Me.Line24.Y1 = 0!
        Me.Line24.Y2 = 0!
        '
        'Line25
        '
        Me.Line25.Height = 0!
        Me.Line25.Left = 0!
        Me.Line25.LineWeight = 0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 0.02083333!
        Me.Line25.Width = 7.916667!
        Me.Line25.X1 = 0!
        Me.Line25.X2 = 7.916667!
        Me.Line25.Y1 = 0.02083333!
        Me.Line25.Y2 = 0.02083333!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.042!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: normal"
        Me.ReportInfo1.Top = 0.07700001!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.749!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.07700001!
        Me.ReportInfo2.Width = 3.125!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.CanShrink = True
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SortGroup1})
        Me.GroupHeader1.DataField = "SortGroup1"
        Me.GroupHeader1.Height = 0.3854167!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnColumn
        '
        'SortGroup1
        '
        Me.SortGroup1.DataField = "SortGroup1"
        Me.SortGroup1.Height = 0.2916667!
        Me.SortGroup1.Left = 0.04166667!
        Me.SortGroup1.Name = "SortGroup1"
        Me.SortGroup1.Style = "color: Black; font-family: Times New Roman; font-size: 16pt; font-weight: normal; text-align: left"
        Me.SortGroup1.Tag = ""
        Me.SortGroup1.Text = "SortGroup1"
        Me.SortGroup1.Top = 0.04166667!
        Me.SortGroup1.Width = 7.833333!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.CanGrow = False
        Me.GroupHeader2.CanShrink = True
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SortGroup2})
        Me.GroupHeader2.DataField = "SortGroup2"
        Me.GroupHeader2.Height = 0.3645833!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'SortGroup2
        '
        Me.SortGroup2.DataField = "SortGroup2"
        Me.SortGroup2.Height = 0.28125!
        Me.SortGroup2.Left = 0.2076389!
        Me.SortGroup2.Name = "SortGroup2"
        Me.SortGroup2.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold; text-align: left"
        Me.SortGroup2.Tag = ""
        Me.SortGroup2.Text = "SortGroup2"
        Me.SortGroup2.Top = 0.04166667!
        Me.SortGroup2.Width = 7.666667!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.CanGrow = False
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SortGroup3, Me.Box23})
        Me.GroupHeader3.DataField = "FamilyID"
        Me.GroupHeader3.Height = 0.3645832!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'SortGroup3
        '
        Me.SortGroup3.DataField = "FamilyID"
        Me.SortGroup3.Height = 0.2708333!
        Me.SortGroup3.Left = 0.375!
        Me.SortGroup3.Name = "SortGroup3"
        Me.SortGroup3.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: normal; text-align: left"
        Me.SortGroup3.Tag = ""
        Me.SortGroup3.Text = "FamilyID"
        Me.SortGroup3.Top = 0.04166667!
        Me.SortGroup3.Width = 7.5!
        '
        'Box23
        '
        Me.Box23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Box23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Box23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Box23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Box23.Height = 0.3541667!
        Me.Box23.Left = 0!
        Me.Box23.Name = "Box23"
        Me.Box23.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box23.Tag = ""
        Me.Box23.Top = 0!
        Me.Box23.Width = 7.916667!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.CanGrow = False
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SortGroup4, Me.TotalHours_Label, Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.Text30})
        Me.GroupHeader4.DataField = "ChildID"
        Me.GroupHeader4.Height = 0.625!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'SortGroup4
        '
        Me.SortGroup4.DataField = "ChildID"
        Me.SortGroup4.Height = 0.2083333!
        Me.SortGroup4.Left = 0.5416667!
        Me.SortGroup4.Name = "SortGroup4"
        Me.SortGroup4.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.SortGroup4.Tag = ""
        Me.SortGroup4.Text = "ChildID"
        Me.SortGroup4.Top = 0.04166667!
        Me.SortGroup4.Width = 7.333333!
        '
        'TotalHours_Label
        '
        Me.TotalHours_Label.Height = 0.1875!
        Me.TotalHours_Label.HyperLink = Nothing
        Me.TotalHours_Label.Left = 3.875!
        Me.TotalHours_Label.Name = "TotalHours_Label"
        Me.TotalHours_Label.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.TotalHours_Label.Tag = "DetachedLabel"
        Me.TotalHours_Label.Text = "Total Hours"
        Me.TotalHours_Label.Top = 0.3541667!
        Me.TotalHours_Label.Width = 1.625!
        '
        'Line19
        '
        Me.Line19.Height = 0!
        Me.Line19.Left = 1.291667!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = "DetachedLabel"
        Me.Line19.Top = 0.3541667!
        Me.Line19.Width = 4.208333!
        Me.Line19.X1 = 1.291667!
        Me.Line19.X2 = 5.5!
        Me.Line19.Y1 = 0.3541667!
        Me.Line19.Y2 = 0.3541667!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 1.291667!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = "DetachedLabel"
        Me.Line20.Top = 0.3333333!
        Me.Line20.Width = 4.208333!
        Me.Line20.X1 = 1.291667!
        Me.Line20.X2 = 5.5!
        Me.Line20.Y1 = 0.3333333!
        Me.Line20.Y2 = 0.3333333!
        '
        'Line21
        '
        Me.Line21.Height = 0!
        Me.Line21.Left = 1.291667!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = "DetachedLabel"
        Me.Line21.Top = 0.5416667!
        Me.Line21.Width = 4.208333!
        Me.Line21.X1 = 1.291667!
        Me.Line21.X2 = 5.5!
        Me.Line21.Y1 = 0.5416667!
        Me.Line21.Y2 = 0.5416667!
        '
        'Line22
        '
        Me.Line22.Height = 0!
        Me.Line22.Left = 1.291667!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = "DetachedLabel"
        Me.Line22.Top = 0.5625!
        Me.Line22.Width = 4.208333!
        Me.Line22.X1 = 1.291667!
        Me.Line22.X2 = 5.5!
        Me.Line22.Y1 = 0.5625!
        Me.Line22.Y2 = 0.5625!
        '
        'Text30
        '
        Me.Text30.Height = 0.2083333!
        Me.Text30.Left = 1.302083!
        Me.Text30.Name = "Text30"
        Me.Text30.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Text30.Tag = ""
        Me.Text30.Text = "Month & Year"
        Me.Text30.Top = 0.375!
        Me.Text30.Width = 1.291667!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.Label1})
        Me.GroupFooter4.Height = 0.3020833!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "AverageHours"
        Me.TextBox1.Height = 0.1875!
        Me.TextBox1.Left = 3.875!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "=Avg([TotalHours])"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 1.625!
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.302!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Times New Roman; font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label1.Text = "Average Hours Per Month:"
        Me.Label1.Top = 0!
        Me.Label1.Width = 1.75!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.328116!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: normal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.1017541!
        Me.Label15.Width = 1.3021!
        '
        'AttendanceHoursByMonthReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\reportuser.CORP\Desktop\CARE Report - Attendance Hours by Month.mdb"
        OleDBDataSource1.SQL = "Select * From [qrptAttendanceSummary]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.958333!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeaderSection)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooterSection)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
        CType(Me.MonthYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSortGroupBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SortGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SortGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SortGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SortGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalHours_Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
