' Builds an ActiveReports section report that turns per-child attendance rows into provider,
' division and grand totals of DaysOfEnrollment and DaysOfAttendance. InitializeComponent creates
' every control, places each one in a band, and adds the bands to Sections in nesting order:
' report and page headers, the title band, the Division group, the ProviderName group, the hidden
' Detail, then the matching footers in reverse order. Footer text boxes get their sums from
' SummaryType and SummaryGroup, and SummaryGroup names the group header as a string. Every
' BeginInit call is matched by an EndInit call after all properties are set.
Imports System.ComponentModel
Imports GrapeCity.ActiveReports

''' <summary>
''' Prints totals only: Detail is hidden, so the visible rows are the provider footer, division
''' footer and report footer sums. Rows must arrive sorted by Division, then ProviderName, because
''' each group starts a new band whenever its DataField value changes.
''' </summary>
Public Class EnrollmentAttendanceRegisterTotalsReport
    Inherits SectionReport

    ''' <summary>
    ''' InitializeComponent must run after the base constructor, since it adds sections and style
    ''' rules to the report the base sets up.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The report holds no resources of its own, so disposal goes straight to SectionReport.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

#Region "ActiveReports Designer generated code"
    ''' <summary>
    ''' PageHeader has zero height. The column captions live in TitleHeader instead.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Detail is laid out as a bordered grid row with its controls aligned at Top 0.07291666. Its
    ''' height of 0.2708333 only matters if Visible is turned back on.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' PageFooter has no controls and is only 0.01041667 high, so it takes almost no page space.
    ''' </summary>
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(EnrollmentAttendanceRegisterTotalsReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text181 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text85 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text87 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text88 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text89 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text90 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text91 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text92 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text93 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text94 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text95 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text96 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text97 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text98 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text99 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text100 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text101 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text102 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text103 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text104 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text105 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text106 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text107 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text108 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text109 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text110 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text111 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text112 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text113 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDaysOfAttendance = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text116 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text117 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text118 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text119 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text120 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line121 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line122 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line123 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line124 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line125 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text162 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text182 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text183 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text184 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text185 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line186 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DivisionHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DivisionFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TitleHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TitleFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.Text181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaysOfAttendance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text181, Me.Text85, Me.Text87, Me.Text88, Me.Text89, Me.Text90, Me.Text91, Me.Text92, Me.Text93, Me.Text94, Me.Text95, Me.Text96, Me.Text97, Me.Text98, Me.Text99, Me.Text100, Me.Text101, Me.Text102, Me.Text103, Me.Text104, Me.Text105, Me.Text106, Me.Text107, Me.Text108, Me.Text109, Me.Text110, Me.Text111, Me.Text112, Me.Text113, Me.txtDaysOfAttendance, Me.Text116, Me.Text117, Me.Text118, Me.Text119, Me.Text120, Me.Line121, Me.Line122, Me.Line123, Me.Line124, Me.Line125, Me.Text162, Me.Text182, Me.Text183, Me.Text184, Me.Text185, Me.Line186})
        Me.Detail.Height = 0.2708333!
        Me.Detail.Name = "Detail"
        Me.Detail.Visible = False
        '
        'Text181
        '
        Me.Text181.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text181.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text181.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text181.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text181.DataField = "Monday6"
        Me.Text181.Height = 0.1666667!
        Me.Text181.Left = 5.541667!
        Me.Text181.Name = "Text181"
        Me.Text181.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text181.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text181.Tag = ""
        Me.Text181.Text = "Monday6"
        Me.Text181.Top = 0.07291666!
        Me.Text181.Width = 0.125!
        '
        'Text85
        '
        Me.Text85.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text85.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text85.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text85.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text85.DataField = "ReferralCount"
        Me.Text85.Height = 0.1666667!
        Me.Text85.Left = 0!
        Me.Text85.Name = "Text85"
        Me.Text85.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center"
        Me.Text85.SummaryGroup = "ProviderNameHeader"
        Me.Text85.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text85.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text85.Tag = ""
        Me.Text85.Text = "=1"
        Me.Text85.Top = 0.07291666!
        Me.Text85.Width = 0.2916667!
        '
        'Text87
        '
        Me.Text87.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text87.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text87.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text87.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text87.CanGrow = False
        Me.Text87.DataField = "LastName"
        Me.Text87.Height = 0.1666667!
        Me.Text87.Left = 0.2916667!
        Me.Text87.Name = "Text87"
        Me.Text87.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text87.Tag = ""
        Me.Text87.Text = "LastName"
        Me.Text87.Top = 0.07291666!
        Me.Text87.Width = 1.0625!
        '
        'Text88
        '
        Me.Text88.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text88.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text88.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text88.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text88.CanGrow = False
        Me.Text88.DataField = "FirstName"
        Me.Text88.Height = 0.1666667!
        Me.Text88.Left = 1.329861!
        Me.Text88.Name = "Text88"
        Me.Text88.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text88.Tag = ""
        Me.Text88.Text = "FirstName"
        Me.Text88.Top = 0.07291666!
        Me.Text88.Width = 1.083333!
        '
        'Text89
        '
        Me.Text89.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text89.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text89.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text89.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text89.DataField = "Monday1"
        Me.Text89.Height = 0.1666667!
        Me.Text89.Left = 2.416667!
        Me.Text89.Name = "Text89"
        Me.Text89.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text89.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text89.Tag = ""
        Me.Text89.Text = "Monday1"
        Me.Text89.Top = 0.07291666!
        Me.Text89.Width = 0.125!
        '
        'Text90
        '
        Me.Text90.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text90.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text90.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text90.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text90.DataField = "Tuesday1"
        Me.Text90.Height = 0.1666667!
        Me.Text90.Left = 2.541667!
        Me.Text90.Name = "Text90"
        Me.Text90.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text90.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text90.Tag = ""
        Me.Text90.Text = "Tuesday1"
        Me.Text90.Top = 0.07291666!
        Me.Text90.Width = 0.125!
        '
        'Text91
        '
        Me.Text91.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text91.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text91.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text91.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text91.DataField = "Wednesday1"
        Me.Text91.Height = 0.1666667!
        Me.Text91.Left = 2.666667!
        Me.Text91.Name = "Text91"
        Me.Text91.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text91.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text91.Tag = ""
        Me.Text91.Text = "Wednesday1"
        Me.Text91.Top = 0.07291666!
        Me.Text91.Width = 0.125!
        '
        'Text92
        '
        Me.Text92.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text92.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text92.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text92.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text92.DataField = "Thursday1"
        Me.Text92.Height = 0.1666667!
        Me.Text92.Left = 2.791667!
        Me.Text92.Name = "Text92"
        Me.Text92.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text92.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text92.Tag = ""
        Me.Text92.Text = "Thursday1"
        Me.Text92.Top = 0.07291666!
        Me.Text92.Width = 0.125!
        '
        'Text93
        '
        Me.Text93.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text93.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text93.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text93.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text93.DataField = "Friday1"
        Me.Text93.Height = 0.1666667!
        Me.Text93.Left = 2.916667!
        Me.Text93.Name = "Text93"
        Me.Text93.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text93.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text93.Tag = ""
        Me.Text93.Text = "Friday1"
        Me.Text93.Top = 0.07291666!
        Me.Text93.Width = 0.125!
        '
        'Text94
        '
        Me.Text94.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text94.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text94.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text94.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text94.DataField = "Monday2"
        Me.Text94.Height = 0.1666667!
        Me.Text94.Left = 3.041667!
        Me.Text94.Name = "Text94"
        Me.Text94.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text94.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text94.Tag = ""
        Me.Text94.Text = "Monday2"
        Me.Text94.Top = 0.07291666!
        Me.Text94.Width = 0.125!
        '
        'Text95
        '
        Me.Text95.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text95.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text95.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text95.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text95.DataField = "Tuesday2"
        Me.Text95.Height = 0.1666667!
        Me.Text95.Left = 3.166667!
        Me.Text95.Name = "Text95"
        Me.Text95.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text95.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text95.Tag = ""
        Me.Text95.Text = "Tuesday2"
        Me.Text95.Top = 0.07291666!
        Me.Text95.Width = 0.125!
        '
        'Text96
        '
        Me.Text96.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text96.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text96.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text96.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text96.DataField = "Wednesday2"
        Me.Text96.Height = 0.1666667!
        Me.Text96.Left = 3.291667!
        Me.Text96.Name = "Text96"
        Me.Text96.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text96.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text96.Tag = ""
        Me.Text96.Text = "Wednesday2"
        Me.Text96.Top = 0.07291666!
        Me.Text96.Width = 0.125!
        '
        'Text97
        '
        Me.Text97.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text97.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text97.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text97.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text97.DataField = "Thursday2"
        Me.Text97.Height = 0.1666667!
        Me.Text97.Left = 3.416667!
        Me.Text97.Name = "Text97"
        Me.Text97.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text97.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text97.Tag = ""
        Me.Text97.Text = "Thursday2"
        Me.Text97.Top = 0.07291666!
        Me.Text97.Width = 0.125!
        '
        'Text98
        '
        Me.Text98.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text98.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text98.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text98.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text98.DataField = "Friday2"
        Me.Text98.Height = 0.1666667!
        Me.Text98.Left = 3.541667!
        Me.Text98.Name = "Text98"
        Me.Text98.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text98.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text98.Tag = ""
        Me.Text98.Text = "Friday2"
        Me.Text98.Top = 0.07291666!
        Me.Text98.Width = 0.125!
        '
        'Text99
        '
        Me.Text99.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text99.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text99.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text99.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text99.DataField = "Monday3"
        Me.Text99.Height = 0.1666667!
        Me.Text99.Left = 3.666667!
        Me.Text99.Name = "Text99"
        Me.Text99.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text99.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text99.Tag = ""
        Me.Text99.Text = "Monday3"
        Me.Text99.Top = 0.07291666!
        Me.Text99.Width = 0.125!
        '
        'Text100
        '
        Me.Text100.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text100.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text100.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text100.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text100.DataField = "Tuesday3"
        Me.Text100.Height = 0.1666667!
        Me.Text100.Left = 3.791667!
        Me.Text100.Name = "Text100"
        Me.Text100.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text100.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text100.Tag = ""
        Me.Text100.Text = "Tuesday3"
        Me.Text100.Top = 0.07291666!
        Me.Text100.Width = 0.125!
        '
        'Text101
        '
        Me.Text101.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text101.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text101.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text101.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text101.DataField = "Wednesday3"
        Me.Text101.Height = 0.1666667!
        Me.Text101.Left = 3.916667!
        Me.Text101.Name = "Text101"
        Me.Text101.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text101.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text101.Tag = ""
        Me.Text101.Text = "Wednesday3"
        Me.Text101.Top = 0.07291666!
        Me.Text101.Width = 0.125!
        '
        'Text102
        '
        Me.Text102.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text102.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text102.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text102.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text102.DataField = "Thursday3"
        Me.Text102.Height = 0.1666667!
        Me.Text102.Left = 4.041667!
        Me.Text102.Name = "Text102"
        Me.Text102.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text102.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text102.Tag = ""
        Me.Text102.Text = "Thursday3"
        Me.Text102.Top = 0.07291666!
        Me.Text102.Width = 0.125!
        '
        'Text103
        '
        Me.Text103.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text103.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text103.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text103.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text103.DataField = "Friday3"
        Me.Text103.Height = 0.1666667!
        Me.Text103.Left = 4.166667!
        Me.Text103.Name = "Text103"
        Me.Text103.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text103.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text103.Tag = ""
        Me.Text103.Text = "Friday3"
        Me.Text103.Top = 0.07291666!
        Me.Text103.Width = 0.125!
        '
        'Text104
        '
        Me.Text104.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text104.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text104.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text104.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text104.DataField = "Monday4"
        Me.Text104.Height = 0.1666667!
        Me.Text104.Left = 4.291667!
        Me.Text104.Name = "Text104"
        Me.Text104.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text104.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text104.Tag = ""
        Me.Text104.Text = "Monday4"
        Me.Text104.Top = 0.07291666!
        Me.Text104.Width = 0.125!
        '
        'Text105
        '
        Me.Text105.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text105.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text105.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text105.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text105.DataField = "Tuesday4"
        Me.Text105.Height = 0.1666667!
        Me.Text105.Left = 4.416667!
        Me.Text105.Name = "Text105"
        Me.Text105.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text105.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text105.Tag = ""
        Me.Text105.Text = "Tuesday4"
        Me.Text105.Top = 0.07291666!
        Me.Text105.Width = 0.125!
        '
        'Text106
        '
        Me.Text106.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text106.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text106.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text106.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text106.DataField = "Wednesday4"
        Me.Text106.Height = 0.1666667!
        Me.Text106.Left = 4.541667!
        Me.Text106.Name = "Text106"
        Me.Text106.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text106.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text106.Tag = ""
        Me.Text106.Text = "Wednesday4"
        Me.Text106.Top = 0.07291666!
        Me.Text106.Width = 0.125!
        '
        'Text107
        '
        Me.Text107.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text107.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text107.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text107.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text107.DataField = "Thursday4"
        Me.Text107.Height = 0.1666667!
        Me.Text107.Left = 4.666667!
        Me.Text107.Name = "Text107"
        Me.Text107.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text107.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text107.Tag = ""
        Me.Text107.Text = "Thursday4"
        Me.Text107.Top = 0.07291666!
        Me.Text107.Width = 0.125!
        '
        'Text108
        '
        Me.Text108.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text108.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text108.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text108.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text108.DataField = "Friday4"
        Me.Text108.Height = 0.1666667!
        Me.Text108.Left = 4.791667!
        Me.Text108.Name = "Text108"
        Me.Text108.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text108.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text108.Tag = ""
        Me.Text108.Text = "Friday4"
        Me.Text108.Top = 0.07291666!
        Me.Text108.Width = 0.125!
        '
        'Text109
        '
        Me.Text109.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text109.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text109.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text109.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text109.DataField = "Monday5"
        Me.Text109.Height = 0.1666667!
        Me.Text109.Left = 4.916667!
        Me.Text109.Name = "Text109"
        Me.Text109.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text109.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text109.Tag = ""
        Me.Text109.Text = "Monday5"
        Me.Text109.Top = 0.07291666!
        Me.Text109.Width = 0.125!
        '
        'Text110
        '
        Me.Text110.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text110.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text110.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text110.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text110.DataField = "Tuesday5"
        Me.Text110.Height = 0.1666667!
        Me.Text110.Left = 5.041667!
        Me.Text110.Name = "Text110"
        Me.Text110.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text110.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text110.Tag = ""
        Me.Text110.Text = "Tuesday5"
        Me.Text110.Top = 0.07291666!
        Me.Text110.Width = 0.125!
        '
        'Text111
        '
        Me.Text111.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text111.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text111.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text111.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text111.DataField = "Wednesday5"
        Me.Text111.Height = 0.1666667!
        Me.Text111.Left = 5.166667!
        Me.Text111.Name = "Text111"
        Me.Text111.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text111.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text111.Tag = ""
        Me.Text111.Text = "Wednesday5"
        Me.Text111.Top = 0.07291666!
        Me.Text111.Width = 0.125!
        '
        'Text112
        '
        Me.Text112.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text112.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text112.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text112.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text112.DataField = "Thursday5"
        Me.Text112.Height = 0.1666667!
        Me.Text112.Left = 5.291667!
        Me.Text112.Name = "Text112"
        Me.Text112.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text112.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text112.Tag = ""
        Me.Text112.Text = "Thursday5"
        Me.Text112.Top = 0.07291666!
        Me.Text112.Width = 0.125!
        '
        'Text113
        '
        Me.Text113.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text113.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text113.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text113.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text113.DataField = "Friday5"
        Me.Text113.Height = 0.1666667!
        Me.Text113.Left = 5.416667!
        Me.Text113.Name = "Text113"
        Me.Text113.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text113.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text113.Tag = ""
        Me.Text113.Text = "Friday5"
        Me.Text113.Top = 0.07291666!
        Me.Text113.Width = 0.125!
        '
        'txtDaysOfAttendance
        '
        Me.txtDaysOfAttendance.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDaysOfAttendance.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDaysOfAttendance.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDaysOfAttendance.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDaysOfAttendance.DataField = "DaysOfAttendance"
        Me.txtDaysOfAttendance.Height = 0.1666667!
        Me.txtDaysOfAttendance.Left = 6.666667!
        Me.txtDaysOfAttendance.Name = "txtDaysOfAttendance"
        Me.txtDaysOfAttendance.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtDaysOfAttendance.Tag = ""
        Me.txtDaysOfAttendance.Text = "DaysOfAttendance"
        Me.txtDaysOfAttendance.Top = 0.07291666!
        Me.txtDaysOfAttendance.Width = 0.5!
        '
        'Text116
        '
        Me.Text116.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text116.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text116.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text116.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text116.DataField = "DaysOfAbsence"
        Me.Text116.Height = 0.1666667!
        Me.Text116.Left = 7.166667!
        Me.Text116.Name = "Text116"
        Me.Text116.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text116.Tag = ""
        Me.Text116.Text = "DaysOfAbsence"
        Me.Text116.Top = 0.07291666!
        Me.Text116.Width = 0.5!
        '
        'Text117
        '
        Me.Text117.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text117.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text117.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text117.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text117.DataField = "PreviousBestInterestDays"
        Me.Text117.Height = 0.1666667!
        Me.Text117.Left = 7.666667!
        Me.Text117.Name = "Text117"
        Me.Text117.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text117.Tag = ""
        Me.Text117.Text = "PreviousBestInterestDays"
        Me.Text117.Top = 0.07291666!
        Me.Text117.Width = 0.5416667!
        '
        'Text118
        '
        Me.Text118.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text118.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text118.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text118.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text118.DataField = "DaysOfBestInterest"
        Me.Text118.Height = 0.1666667!
        Me.Text118.Left = 8.208333!
        Me.Text118.Name = "Text118"
        Me.Text118.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text118.Tag = ""
        Me.Text118.Text = "DaysOfBestInterest"
        Me.Text118.Top = 0.07291666!
        Me.Text118.Width = 0.5!
        '
        'Text119
        '
        Me.Text119.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text119.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text119.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text119.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text119.DataField = "TotalDaysOfBestInterest"
        Me.Text119.Height = 0.1666667!
        Me.Text119.Left = 8.708333!
        Me.Text119.Name = "Text119"
        Me.Text119.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text119.Tag = ""
        Me.Text119.Text = "TotalDaysOfBestInterest"
        Me.Text119.Top = 0.07291666!
        Me.Text119.Width = 0.5416667!
        '
        'Text120
        '
        Me.Text120.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text120.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text120.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text120.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text120.Height = 0.1666667!
        Me.Text120.Left = 9.25!
        Me.Text120.Name = "Text120"
        Me.Text120.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text120.Tag = ""
        Me.Text120.Text = Nothing
        Me.Text120.Top = 0.07291666!
        Me.Text120.Width = 1.197917!
        '
        'Line121
        '
        Me.Line121.Height = 0.1659722!
        Me.Line121.Left = 3.040972!
        Me.Line121.LineWeight = 2.0!
        Me.Line121.Name = "Line121"
        Me.Line121.Tag = ""
        Me.Line121.Top = 0.07291666!
        Me.Line121.Width = 0!
        Me.Line121.X1 = 3.040972!
        Me.Line121.X2 = 3.040972!
        Me.Line121.Y1 = 0.07291666!
        Me.Line121.Y2 = 0.2388889!
        '
        'Line122
        '
        Me.Line122.Height = 0.1659722!
        Me.Line122.Left = 3.666667!
        Me.Line122.LineWeight = 2.0!
        Me.Line122.Name = "Line122"
        Me.Line122.Tag = ""
        Me.Line122.Top = 0.07291666!
        Me.Line122.Width = 0!
        Me.Line122.X1 = 3.666667!
        Me.Line122.X2 = 3.666667!
        Me.Line122.Y1 = 0.07291666!
        Me.Line122.Y2 = 0.2388889!
        '
        'Line123
        '
        Me.Line123.Height = 0.1659722!
        Me.Line123.Left = 4.290972!
        Me.Line123.LineWeight = 2.0!
        Me.Line123.Name = "Line123"
        Me.Line123.Tag = ""
        Me.Line123.Top = 0.07291666!
        Me.Line123.Width = 0!
        Me.Line123.X1 = 4.290972!
        Me.Line123.X2 = 4.290972!
        Me.Line123.Y1 = 0.07291666!
        Me.Line123.Y2 = 0.2388889!
        '
        'Line124
        '
        Me.Line124.Height = 0.1659722!
        Me.Line124.Left = 4.916667!
        Me.Line124.LineWeight = 2.0!
        Me.Line124.Name = "Line124"
        Me.Line124.Tag = ""
        Me.Line124.Top = 0.07291666!
        Me.Line124.Width = 0!
        Me.Line124.X1 = 4.916667!
        Me.Line124.X2 = 4.916667!
        Me.Line124.Y1 = 0.07291666!
        Me.Line124.Y2 = 0.2388889!
        '
        'Line125
        '
        Me.Line125.Height = 0.1659722!
        Me.Line125.Left = 5.540972!
        Me.Line125.LineWeight = 2.0!
        Me.Line125.Name = "Line125"
        Me.Line125.Tag = ""
        Me.Line125.Top = 0.07291666!
        Me.Line125.Width = 0!
        Me.Line125.X1 = 5.540972!
        Me.Line125.X2 = 5.540972!
        Me.Line125.Y1 = 0.07291666!
        Me.Line125.Y2 = 0.2388889!
        '
        'Text162
        '
        Me.Text162.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text162.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text162.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text162.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text162.DataField = "DaysOfEnrollment"
        Me.Text162.Height = 0.1666667!
        Me.Text162.Left = 6.166667!
        Me.Text162.Name = "Text162"
        Me.Text162.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text162.Tag = ""
        Me.Text162.Text = "DaysOfEnrollment"
        Me.Text162.Top = 0.07291666!
        Me.Text162.Width = 0.5!
        '
        'Text182
        '
        Me.Text182.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text182.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text182.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text182.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text182.DataField = "Tuesday6"
        Me.Text182.Height = 0.1666667!
        Me.Text182.Left = 5.666667!
        Me.Text182.Name = "Text182"
        Me.Text182.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text182.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text182.Tag = ""
        Me.Text182.Text = "Tuesday6"
        Me.Text182.Top = 0.07291666!
        Me.Text182.Width = 0.125!
        '
        'Text183
        '
        Me.Text183.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text183.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text183.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text183.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text183.DataField = "Wednesday6"
        Me.Text183.Height = 0.1666667!
        Me.Text183.Left = 5.791667!
        Me.Text183.Name = "Text183"
        Me.Text183.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text183.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text183.Tag = ""
        Me.Text183.Text = "Wednesday6"
        Me.Text183.Top = 0.07291666!
        Me.Text183.Width = 0.125!
        '
        'Text184
        '
        Me.Text184.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text184.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text184.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text184.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text184.DataField = "Thursday6"
        Me.Text184.Height = 0.1666667!
        Me.Text184.Left = 5.916667!
        Me.Text184.Name = "Text184"
        Me.Text184.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text184.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text184.Tag = ""
        Me.Text184.Text = "Thursday6"
        Me.Text184.Top = 0.07291666!
        Me.Text184.Width = 0.125!
        '
        'Text185
        '
        Me.Text185.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text185.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text185.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text185.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text185.DataField = "Friday6"
        Me.Text185.Height = 0.1666667!
        Me.Text185.Left = 6.041667!
        Me.Text185.Name = "Text185"
        Me.Text185.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text185.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text185.Tag = ""
        Me.Text185.Text = "Friday6"
        Me.Text185.Top = 0.07291666!
        Me.Text185.Width = 0.125!
        '
        'Line186
        '
        Me.Line186.Height = 0.1659722!
        Me.Line186.Left = 6.165972!
        Me.Line186.LineWeight = 2.0!
        Me.Line186.Name = "Line186"
        Me.Line186.Tag = ""
        Me.Line186.Top = 0.07291666!
        Me.Line186.Width = 0!
        Me.Line186.X1 = 6.165972!
        Me.Line186.X2 = 6.165972!
        Me.Line186.Y1 = 0.07291666!
        Me.Line186.Y2 = 0.2388889!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.01041667!
        Me.PageFooter.Name = "PageFooter"
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.CanGrow = False
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.ProviderNameHeader.Height = 0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.TextBox1, Me.TextBox2, Me.txtProviderName})
        Me.ProviderNameFooter.Height = 0.1906667!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'Label6
        '
        Me.Label6.Height = 0.1563!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 9.58384!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Total days of reported attendance"
        Me.Label6.Top = 0.001999997!
        Me.Label6.Visible = False
        Me.Label6.Width = 0.2607003!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.DataField = "DaysOfAttendance"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 8.238!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.TextBox1.SummaryGroup = "ProviderNameHeader"
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "DaysOfAttendance"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 0.5!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.DataField = "DaysOfEnrollment"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 5.857!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.TextBox2.SummaryGroup = "ProviderNameHeader"
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "DaysOfEnrollment"
        Me.TextBox2.Top = 0.002!
        Me.TextBox2.Width = 0.5!
        '
        'txtProviderName
        '
        Me.txtProviderName.CanGrow = False
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 2!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.024!
        Me.txtProviderName.Width = 2.166667!
        '
        'DivisionHeader
        '
        Me.DivisionHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox3})
        Me.DivisionHeader.DataField = "Division"
        Me.DivisionHeader.Height = 0.1876667!
        Me.DivisionHeader.Name = "DivisionHeader"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "Division"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 0.292!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Division"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 2.166667!
        '
        'DivisionFooter
        '
        Me.DivisionFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.TextBox9, Me.TextBox10, Me.Label5, Me.TextBox6})
        Me.DivisionFooter.Height = 0.1983!
        Me.DivisionFooter.Name = "DivisionFooter"
        '
        'Label2
        '
        Me.Label2.Height = 0.1563!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 9.579742!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Total days of reported attendance"
        Me.Label2.Top = 0.0115!
        Me.Label2.Visible = False
        Me.Label2.Width = 0.2607003!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.DataField = "DaysOfAttendance"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 8.244!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.TextBox9.SummaryGroup = "DivisionHeader"
        Me.TextBox9.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "DaysOfAttendance"
        Me.TextBox9.Top = 0.01!
        Me.TextBox9.Width = 0.5!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.DataField = "DaysOfEnrollment"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 5.853!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.TextBox10.SummaryGroup = "DivisionHeader"
        Me.TextBox10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "DaysOfEnrollment"
        Me.TextBox10.Top = 0.012!
        Me.TextBox10.Width = 0.5!
        '
        'Label5
        '
        Me.Label5.Height = 0.1563!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.861!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: right; ddo-char-s" &
    "et: 0"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Total days for division"
        Me.Label5.Top = 0.031!
        Me.Label5.Width = 1.7292!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "Division"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 3.667!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: right; ddo-char-s" &
    "et: 0"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Division"
        Me.TextBox6.Top = 0.031!
        Me.TextBox6.Width = 1.874!
        '
        'TitleHeader
        '
        Me.TitleHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label7, Me.Label8, Me.Label1, Me.Label3, Me.Label9, Me.Line33})
        Me.TitleHeader.Height = 0.4373001!
        Me.TitleHeader.Name = "TitleHeader"
        '
        'Label7
        '
        Me.Label7.Height = 0.1563!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.354!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 0"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Days of Enrollment"
        Me.Label7.Top = 0.263!
        Me.Label7.Width = 1.312859!
        '
        'Label8
        '
        Me.Label8.Height = 0.1563!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 7.85!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 0"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Days of Attendance"
        Me.Label8.Top = 0.263!
        Me.Label8.Width = 1.302!
        '
        'Label1
        '
        Me.Label1.Height = 0.1563!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.162!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: 0"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Division"
        Me.Label1.Top = 0.263!
        Me.Label1.Width = 1.312859!
        '
        'Label3
        '
        Me.Label3.Height = 0.1563!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.979!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Provider"
        Me.Label3.Top = 0.266!
        Me.Label3.Width = 1.312859!
        '
        'Label9
        '
        Me.Label9.Height = 0.198!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 0"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Totals by Division"
        Me.Label9.Top = 0!
        Me.Label9.Width = 10.448!
        '
        'TitleFooter
        '
        Me.TitleFooter.Height = 0!
        Me.TitleFooter.Name = "TitleFooter"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox4, Me.TextBox5, Me.Label4})
        Me.ReportFooter1.Height = 0.1982167!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.DataField = "DaysOfEnrollment"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 5.853!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "DaysOfEnrollment"
        Me.TextBox4.Top = 0!
        Me.TextBox4.Width = 0.5!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.DataField = "DaysOfAttendance"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 8.244!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "DaysOfAttendance"
        Me.TextBox5.Top = 0!
        Me.TextBox5.Width = 0.5!
        '
        'Label4
        '
        Me.Label4.Height = 0.1563!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.86!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: right; ddo-char-s" &
    "et: 0"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Grand Total:"
        Me.Label4.Top = 0!
        Me.Label4.Width = 1.7292!
        '
        'Line33
        '
        Me.Line33.Height = 0.01099999!
        Me.Line33.Left = 0.04!
        Me.Line33.LineWeight = 2.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 0.198!
        Me.Line33.Width = 10.408!
        Me.Line33.X1 = 0.04!
        Me.Line33.X2 = 10.448!
        Me.Line33.Y1 = 0.209!
        Me.Line33.Y2 = 0.198!
        '
        'EnrollmentAttendanceRegisterTotalsReport
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.48958!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.TitleHeader)
        Me.Sections.Add(Me.DivisionHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.DivisionFooter)
        Me.Sections.Add(Me.TitleFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Text181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaysOfAttendance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    ''' <summary>
    ''' These Detail fields still bind each row's columns, which feed the footer sums.
    ''' Detail.Visible = False only keeps them off the page.
    ''' </summary>
    Private WithEvents Text181 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Text85 is the one Detail field with a SummaryType. It keeps a running SubTotal of
    ''' ReferralCount that restarts with each ProviderNameHeader group.
    ''' </summary>
    Private WithEvents Text85 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text87 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text88 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The day cells are 0.125 wide and step right by 0.125 from Monday1 at 2.416667. So Friday1
    ''' sits at 2.916667 and Monday2 at 3.041667.
    ''' </summary>
    Private WithEvents Text89 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text90 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text91 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text92 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text93 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text94 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text95 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text96 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text97 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text98 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text99 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text100 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text101 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text102 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text103 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text104 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text105 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text106 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text107 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text108 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text109 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text110 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text111 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text112 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text113 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDaysOfAttendance As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text116 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text117 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text118 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text119 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Text120 has no DataField and its Text is Nothing, so it draws an empty bordered cell. That
    ''' cell spans 9.25 to 10.447917, which matches the right edge of the Label9 title.
    ''' </summary>
    Private WithEvents Text120 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The week separators are drawn at a weight of 2. They sit about 0.625 apart, the width of
    ''' five day cells, with Line121 at 3.040972 just left of Monday2.
    ''' </summary>
    Private WithEvents Line121 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line122 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line123 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line124 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line125 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text162 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Week six continues the grid: Text181 (Monday6) starts at 5.541667, right after Friday5 ends.
    ''' Text182 through Text185 follow at 0.125 steps up to 6.041667.
    ''' </summary>
    Private WithEvents Text182 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text183 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text184 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text185 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line186 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' The name "ProviderNameHeader" is referenced by string in SummaryGroup on TextBox1, TextBox2
    ''' and Text85. Renaming this section without updating those strings breaks the provider
    ''' subtotals. GroupKeepTogether.All keeps each provider's group on one page where it fits.
    ''' </summary>
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' ProviderNameFooter prints one row per provider, with txtProviderName at Left 2 and the two
    ''' provider subtotals.
    ''' </summary>
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Label6 and Label2 are hidden (Visible False) and only 0.26 wide, so their captions never
    ''' print.
    ''' </summary>
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' These are per-provider subtotals of DaysOfAttendance and DaysOfEnrollment. They reset at
    ''' each new ProviderName.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The name "DivisionHeader" is referenced by string in SummaryGroup on TextBox9 and TextBox10.
    ''' Division is the outer group, so it must stay ahead of ProviderNameHeader in Sections.
    ''' </summary>
    Private WithEvents DivisionHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' DivisionFooter prints "Total days for division", the division name, and the TextBox9 and
    ''' TextBox10 sums.
    ''' </summary>
    Private WithEvents DivisionFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TextBox9 and TextBox10 reset at each new Division value. They sit under the provider
    ''' subtotal columns, within 0.006 of TextBox1 and TextBox2.
    ''' </summary>
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TitleHeader holds the title and column captions. Label7 spans 5.354 to 6.667 over the
    ''' enrollment totals at 5.853 to 6.353. Label8 spans 7.85 to 9.152 over the attendance totals
    ''' at 8.238 to 8.738.
    ''' </summary>
    Private WithEvents TitleHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TitleFooter and ReportHeader1 have zero height and no controls.
    ''' </summary>
    Private WithEvents TitleFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Because CanGrow is False, a long provider name is cut off at 2.166667 wide instead of making
    ''' the row taller.
    ''' </summary>
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox3 prints the division name in DivisionHeader, in line with the Division caption at
    ''' the left.
    ''' </summary>
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' These are grand totals over every row in ReportFooter1, independent of any group.
    ''' </summary>
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Label4 sits at 1.86, in line with Label5 at 1.861, so the grand total row lines up with the
    ''' division rows.
    ''' </summary>
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TextBox6 starts at 3.667, just after Label5 ends at 1.861 + 1.7292 = 3.5902, so the division
    ''' name follows its caption.
    ''' </summary>
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Label9 spans the full width from 0 to 10.448, and Line33 below it runs from 0.04 to the same
    ''' right edge.
    ''' </summary>
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line33 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
