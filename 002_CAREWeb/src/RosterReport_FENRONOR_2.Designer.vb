<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RosterReport_FENRONOR_2
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RosterReport_FENRONOR_2))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBirthDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.WeekStartHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDateRange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWeekStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.WeekStartFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeekStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanShrink = True
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.TextBox1, Me.txtBirthDate, Me.txtCounter, Me.Line14, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.Line21, Me.Line22, Me.Line1, Me.Line2, Me.TextBox4, Me.Shape4})
        Me.Detail.Height = 0.4129445!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Shape4
        '
        Me.Shape4.Height = 0.404!
        Me.Shape4.Left = 0!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0!
        Me.Shape4.Width = 9.992001!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "classname"
        Me.TextBox1.Height = 0.3826945!
        Me.TextBox1.Left = 3.887!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "classname"
        Me.TextBox1.Top = 0.021!
        Me.TextBox1.Width = 1.912!
        '
        'txtBirthDate
        '
        Me.txtBirthDate.DataField = "BirthDate"
        Me.txtBirthDate.Height = 0.3826945!
        Me.txtBirthDate.Left = 3.112!
        Me.txtBirthDate.Name = "txtBirthDate"
        Me.txtBirthDate.OutputFormat = "M/d/yyyy"
        Me.txtBirthDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtBirthDate.Tag = ""
        Me.txtBirthDate.Text = "BirthDate"
        Me.txtBirthDate.Top = 0.021!
        Me.txtBirthDate.Width = 0.7076389!
        '
        'txtChildName
        '
        Me.txtChildName.CanGrow = False
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.3826945!
        Me.txtChildName.Left = 1.073!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.02083333!
        Me.txtChildName.Width = 1.941!
        '
        'txtCounter
        '
        Me.txtCounter.DataField = "ChildID"
        Me.txtCounter.Height = 0.3826945!
        Me.txtCounter.Left = 0.04166667!
        Me.txtCounter.Name = "txtCounter"
        Me.txtCounter.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtCounter.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtCounter.SummaryGroup = "ClassroomIDHeader"
        Me.txtCounter.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCounter.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCounter.Tag = ""
        Me.txtCounter.Text = "=1"
        Me.txtCounter.Top = 0.02083333!
        Me.txtCounter.Width = 0.2909722!
        '
        'Line14
        '
        Me.Line14.Height = 0.404!
        Me.Line14.Left = 9.17!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 0!
        Me.Line14.Width = 9.536743E-07!
        Me.Line14.X1 = 9.17!
        Me.Line14.X2 = 9.170001!
        Me.Line14.Y1 = 0!
        Me.Line14.Y2 = 0.404!
        '
        'Line15
        '
        Me.Line15.Height = 0.404!
        Me.Line15.Left = 8.348001!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 0!
        Me.Line15.Width = 0!
        Me.Line15.X1 = 8.348001!
        Me.Line15.X2 = 8.348001!
        Me.Line15.Y1 = 0!
        Me.Line15.Y2 = 0.404!
        '
        'Line16
        '
        Me.Line16.Height = 0.404!
        Me.Line16.Left = 7.526!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 0!
        Me.Line16.Width = 1.907349E-06!
        Me.Line16.X1 = 7.526!
        Me.Line16.X2 = 7.526002!
        Me.Line16.Y1 = 0!
        Me.Line16.Y2 = 0.404!
        '
        'Line17
        '
        Me.Line17.Height = 0.404!
        Me.Line17.Left = 6.704!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 0!
        Me.Line17.Width = 9.536743E-07!
        Me.Line17.X1 = 6.704!
        Me.Line17.X2 = 6.704001!
        Me.Line17.Y1 = 0!
        Me.Line17.Y2 = 0.404!
        '
        'Line18
        '
        Me.Line18.Height = 0.404!
        Me.Line18.Left = 3.82!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 0.002!
        Me.Line18.Width = 9.536743E-07!
        Me.Line18.X1 = 3.82!
        Me.Line18.X2 = 3.820001!
        Me.Line18.Y1 = 0.002!
        Me.Line18.Y2 = 0.406!
        '
        'Line19
        '
        Me.Line19.Height = 0.4039999!
        Me.Line19.Left = 3.064!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 0!
        Me.Line19.Width = 1.192093E-06!
        Me.Line19.X1 = 3.064!
        Me.Line19.X2 = 3.064001!
        Me.Line19.Y1 = 0!
        Me.Line19.Y2 = 0.4039999!
        '
        'Line21
        '
        Me.Line21.Height = 0.404!
        Me.Line21.Left = 5.799!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 0!
        Me.Line21.Width = 1.430511E-06!
        Me.Line21.X1 = 5.799!
        Me.Line21.X2 = 5.799001!
        Me.Line21.Y1 = 0!
        Me.Line21.Y2 = 0.404!
        '
        'Line22
        '
        Me.Line22.Height = 0.404!
        Me.Line22.Left = 0.3329991!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 0!
        Me.Line22.Width = 8.940697E-07!
        Me.Line22.X1 = 0.3329991!
        Me.Line22.X2 = 0.333!
        Me.Line22.Y1 = 0!
        Me.Line22.Y2 = 0.404!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo2, Me.ReportInfo1, Me.Label119})
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0!
        Me.Line32.Width = 10.292!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 10.292!
        Me.Line32.Y1 = 0.0!
        Me.Line32.Y2 = 0.0!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.809!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.05!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0003004074!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal"
        Me.ReportInfo1.Top = 0.05!
        Me.ReportInfo1.Width = 3.1667!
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
        Me.Label119.Top = 0.04166666!
        Me.Label119.Width = 0.7565833!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'WeekStartHeader
        '
        Me.WeekStartHeader.BackColor = System.Drawing.Color.White
        Me.WeekStartHeader.CanGrow = False
        Me.WeekStartHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProvider, Me.txtDateRange, Me.txtWeekStop, Me.Label300, Me.TextBox2, Me.Label11, Me.Label12, Me.TextBox3})
        Me.WeekStartHeader.DataField = "Weekstart"
        Me.WeekStartHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.WeekStartHeader.Height = 1.075333!
        Me.WeekStartHeader.Name = "WeekStartHeader"
        Me.WeekStartHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'txtProvider
        '
        Me.txtProvider.DataField = "ProviderName"
        Me.txtProvider.Height = 0.2083333!
        Me.txtProvider.Left = 0.03066667!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = "ProviderName"
        Me.txtProvider.Top = 0.0!
        Me.txtProvider.Width = 9.961333!
        '
        'txtDateRange
        '
        Me.txtDateRange.DataField = "WeekStart"
        Me.txtDateRange.Height = 0.1873333!
        Me.txtDateRange.Left = 1.021!
        Me.txtDateRange.Name = "txtDateRange"
        Me.txtDateRange.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtDateRange.Tag = ""
        Me.txtDateRange.Text = "WeekStart"
        Me.txtDateRange.Top = 0.505!
        Me.txtDateRange.Width = 0.75!
        '
        'txtWeekStop
        '
        Me.txtWeekStop.DataField = "WeekStop"
        Me.txtWeekStop.Height = 0.1873333!
        Me.txtWeekStop.Left = 2.0835!
        Me.txtWeekStop.Name = "txtWeekStop"
        Me.txtWeekStop.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtWeekStop.Tag = ""
        Me.txtWeekStop.Text = "WeekStop"
        Me.txtWeekStop.Top = 0.505!
        Me.txtWeekStop.Width = 0.75!
        '
        'Label300
        '
        Me.Label300.Height = 0.1666667!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 1.812667!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label300.Tag = ""
        Me.Label300.Text = "-"
        Me.Label300.Top = 0.504833!
        Me.Label300.Width = 0.2083333!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Height = 0.2083!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: center; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Child Roster"
        Me.TextBox2.Top = 0.2086667!
        Me.TextBox2.Width = 9.991668!
        '
        'Label11
        '
        Me.Label11.Height = 0.1979!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.042!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Date Range:"
        Me.Label11.Top = 0.4740001!
        Me.Label11.Width = 0.979!
        '
        'Label12
        '
        Me.Label12.Height = 0.231!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.04200006!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Programs:"
        Me.Label12.Top = 0.778!
        Me.Label12.Width = 0.979!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "ProgramCodeStr"
        Me.TextBox3.Height = 0.2240139!
        Me.TextBox3.Left = 1.021!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "ProgramCodeStr"
        Me.TextBox3.Top = 0.7780001!
        Me.TextBox3.Width = 3.962!
        '
        'WeekStartFooter
        '
        Me.WeekStartFooter.BackColor = System.Drawing.Color.White
        Me.WeekStartFooter.CanGrow = False
        Me.WeekStartFooter.Height = 0.0!
        Me.WeekStartFooter.KeepTogether = True
        Me.WeekStartFooter.Name = "WeekStartFooter"
        Me.WeekStartFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label4, Me.Label8, Me.Label7, Me.Label9, Me.Label6, Me.Label2, Me.Label3, Me.Label10, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line11, Me.Line12, Me.Label1, Me.Label5, Me.Line3})
        Me.ClassroomIDHeader.Height = 0.2785834!
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        Me.ClassroomIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Shape3
        '
        Me.Shape3.BackColor = System.Drawing.Color.LightGray
        Me.Shape3.Height = 0.2679998!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 2.384186E-07!
        Me.Shape3.Width = 9.992001!
        '
        'Label4
        '
        Me.Label4.Height = 0.1667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 5.882!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 0"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Mon"
        Me.Label4.Top = 0.021!
        Me.Label4.Width = 0.7389994!
        '
        'Label8
        '
        Me.Label8.Height = 0.1667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.704!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 0"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Tue"
        Me.Label8.Top = 0.021!
        Me.Label8.Width = 0.822!
        '
        'Label7
        '
        Me.Label7.Height = 0.1667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 7.526!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 0"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Wed"
        Me.Label7.Top = 0.021!
        Me.Label7.Width = 0.822!
        '
        'Label9
        '
        Me.Label9.Height = 0.1667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 8.348001!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 0"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Thur"
        Me.Label9.Top = 0.021!
        Me.Label9.Width = 0.822!
        '
        'Label6
        '
        Me.Label6.Height = 0.1667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 9.17!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 0"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Fri"
        Me.Label6.Top = 0.021!
        Me.Label6.Width = 0.763999!
        '
        'Label2
        '
        Me.Label2.Height = 0.1667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.125!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Child's Name"
        Me.Label2.Top = 0.021!
        Me.Label2.Width = 1.939!
        '
        'Label3
        '
        Me.Label3.Height = 0.1659!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.167!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "DoB"
        Me.Label3.Top = 0.021!
        Me.Label3.Width = 0.631!
        '
        'Label10
        '
        Me.Label10.Height = 0.1669!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label10.Tag = ""
        Me.Label10.Text = "No."
        Me.Label10.Top = 0.021!
        Me.Label10.Width = 0.333!
        '
        'Line4
        '
        Me.Line4.Height = 0.268!
        Me.Line4.Left = 9.17!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 9.17!
        Me.Line4.X2 = 9.17!
        Me.Line4.Y1 = 0.268!
        Me.Line4.Y2 = 0!
        '
        'Line5
        '
        Me.Line5.Height = 0.268!
        Me.Line5.Left = 8.348001!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 8.348001!
        Me.Line5.X2 = 8.348001!
        Me.Line5.Y1 = 0.268!
        Me.Line5.Y2 = 0!
        '
        'Line6
        '
        Me.Line6.Height = 0.268!
        Me.Line6.Left = 7.526!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 7.526!
        Me.Line6.X2 = 7.526!
        Me.Line6.Y1 = 0.268!
        Me.Line6.Y2 = 0!
        '
        'Line7
        '
        Me.Line7.Height = 0.268!
        Me.Line7.Left = 6.704!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 6.704!
        Me.Line7.X2 = 6.704!
        Me.Line7.Y1 = 0.268!
        Me.Line7.Y2 = 0!
        '
        'Line8
        '
        Me.Line8.Height = 0.268!
        Me.Line8.Left = 5.799!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 3.552713E-15!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 5.799!
        Me.Line8.X2 = 5.799!
        Me.Line8.Y1 = 0.268!
        Me.Line8.Y2 = 3.552713E-15!
        '
        'Line9
        '
        Me.Line9.Height = 0.268!
        Me.Line9.Left = 3.82!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 3.82!
        Me.Line9.X2 = 3.82!
        Me.Line9.Y1 = 0.268!
        Me.Line9.Y2 = 0!
        '
        'Line11
        '
        Me.Line11.Height = 0.268!
        Me.Line11.Left = 3.064!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 3.064!
        Me.Line11.X2 = 3.064!
        Me.Line11.Y1 = 0.268!
        Me.Line11.Y2 = 0!
        '
        'Line12
        '
        Me.Line12.Height = 0.268!
        Me.Line12.Left = 0.333!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0!
        Me.Line12.Width = 2.086163E-07!
        Me.Line12.X1 = 0.333!
        Me.Line12.X2 = 0.3330002!
        Me.Line12.Y1 = 0.268!
        Me.Line12.Y2 = 0!
        '
        'Label1
        '
        Me.Label1.Height = 0.231!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.913!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Class Room"
        Me.Label1.Top = 0.021!
        Me.Label1.Width = 1.819!
        '
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.Height = 0.0!
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
        Me.ClassroomIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderId"
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'ClassNameHeader
        '
        Me.ClassNameHeader.Height = 0.0!
        Me.ClassNameHeader.Name = "ClassNameHeader"
        '
        'ClassNameFooter
        '
        Me.ClassNameFooter.Height = 0.0!
        Me.ClassNameFooter.Name = "ClassNameFooter"
        '
        'Label5
        '
        Me.Label5.Height = 0.1669!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.406!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 0"
        Me.Label5.Tag = ""
        Me.Label5.Text = "CID"
        Me.Label5.Top = 0.02!
        Me.Label5.Width = 0.55!
        '
        'Line1
        '
        Me.Line1.Height = 0.404!
        Me.Line1.Left = 1.021!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0!
        Me.Line1.Width = 9.536743E-07!
        Me.Line1.X1 = 1.021!
        Me.Line1.X2 = 1.021001!
        Me.Line1.Y1 = 0!
        Me.Line1.Y2 = 0.404!
        '
        'Line2
        '
        Me.Line2.Height = 0.4039999!
        Me.Line2.Left = 5.004165!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.004472286!
        Me.Line2.Width = 4.768372E-07!
        Me.Line2.X1 = 5.004165!
        Me.Line2.X2 = 5.004165!
        Me.Line2.Y1 = 0.004472286!
        Me.Line2.Y2 = 0.4084722!
        '
        'Line3
        '
        Me.Line3.Height = 0.268!
        Me.Line3.Left = 1.021!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0!
        Me.Line3.Width = 0!
        Me.Line3.X1 = 1.021!
        Me.Line3.X2 = 1.021!
        Me.Line3.Y1 = 0.268!
        Me.Line3.Y2 = 0!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "ChildID"
        Me.TextBox4.Height = 0.3616945!
        Me.TextBox4.Left = 0.4060001!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "CID"
        Me.TextBox4.Top = 0.021!
        Me.TextBox4.Width = 0.55!
        '
        'RosterReport_FENRONOR_2
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CARERepo" &
    "rts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptRoster]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.00833!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.WeekStartHeader)
        Me.Sections.Add(Me.ClassNameHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ClassNameFooter)
        Me.Sections.Add(Me.WeekStartFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeekStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBirthDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCounter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents WeekStartHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDateRange As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtWeekStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents WeekStartFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
