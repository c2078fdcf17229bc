' Lays out a landscape weekly enrollment listing as an ActiveReports section report. Rows are
' grouped by ProviderId, then weekstart, then classroom, and each detail row shows one child with
' family name, start and stop dates and seven day columns. Each classroom ends with a child count
' and a page break. Two detail events adjust every row: Format shows or hides a spacer box from
' the "_BlankLines" parameter, and BeforePrint evens out the cell heights.
Imports GrapeCity.ActiveReports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class RosterReport_EnrollmentListing
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Detail_Format reads the "_BlankLines" parameter by name on every row, so that parameter has
    ''' to be available before rendering.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Only forwards to the base class; the report holds no disposable members of its own.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Zero height, so nothing prints here; the page-top headings come from ClassroomIdHeader,
    ''' which repeats on each page.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Each 0.375-inch row holds the data cells at top 0 and the hidden spacer box starting at
    ''' 0.1671667 below them.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Holds the run time on the left, the "CARE" label in the centre and "Page N of M" on the
    ''' right.
    ''' </summary>
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RosterReport_EnrollmentListing))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTuesday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWednesday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtThursday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFriday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBlankLine = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSaturday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSunday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line295 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.WeekStartHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDateRange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWeekStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.WeekStartFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassroomIdHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ClassroomIdFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTuesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWednesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThursday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFriday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBlankLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaturday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSunday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeekStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.txtFamilyName, Me.txtMonday, Me.txtTuesday, Me.txtWednesday, Me.txtThursday, Me.txtFriday, Me.txtCounter, Me.txtBlankLine, Me.txtStartDate, Me.txtStopDate, Me.txtSaturday, Me.txtSunday, Me.Line295})
        Me.Detail.Height = 0.375!
        Me.Detail.Name = "Detail"
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.15!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: inherit; ddo-wrap-mode: inherit"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0!
        Me.txtChildName.Width = 0.965!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "ParentName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 1.104!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: inherit; ddo-wrap-mode: inherit"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "ParentName"
        Me.txtFamilyName.Top = 0!
        Me.txtFamilyName.Width = 0.965!
        '
        'txtMonday
        '
        Me.txtMonday.DataField = "Monday"
        Me.txtMonday.Height = 0.1659722!
        Me.txtMonday.Left = 4.09!
        Me.txtMonday.Name = "txtMonday"
        Me.txtMonday.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtMonday.Tag = ""
        Me.txtMonday.Text = "Monday"
        Me.txtMonday.Top = 0.001!
        Me.txtMonday.Width = 1.05!
        '
        'txtTuesday
        '
        Me.txtTuesday.DataField = "Tuesday"
        Me.txtTuesday.Height = 0.1659722!
        Me.txtTuesday.Left = 5.14!
        Me.txtTuesday.Name = "txtTuesday"
        Me.txtTuesday.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtTuesday.Tag = ""
        Me.txtTuesday.Text = "Tuesday"
        Me.txtTuesday.Top = 0!
        Me.txtTuesday.Width = 1.05!
        '
        'txtWednesday
        '
        Me.txtWednesday.DataField = "Wednesday"
        Me.txtWednesday.Height = 0.1659722!
        Me.txtWednesday.Left = 6.19!
        Me.txtWednesday.Name = "txtWednesday"
        Me.txtWednesday.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtWednesday.Tag = ""
        Me.txtWednesday.Text = "Wednesday"
        Me.txtWednesday.Top = 0!
        Me.txtWednesday.Width = 1.05!
        '
        'txtThursday
        '
        Me.txtThursday.DataField = "Thursday"
        Me.txtThursday.Height = 0.1659722!
        Me.txtThursday.Left = 7.24!
        Me.txtThursday.Name = "txtThursday"
        Me.txtThursday.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtThursday.Tag = ""
        Me.txtThursday.Text = "Thursday"
        Me.txtThursday.Top = 0.001!
        Me.txtThursday.Width = 1.05!
        '
        'txtFriday
        '
        Me.txtFriday.DataField = "Friday"
        Me.txtFriday.Height = 0.1659722!
        Me.txtFriday.Left = 8.29!
        Me.txtFriday.Name = "txtFriday"
        Me.txtFriday.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtFriday.Tag = ""
        Me.txtFriday.Text = "Friday"
        Me.txtFriday.Top = 0.001!
        Me.txtFriday.Width = 1.05!
        '
        'txtCounter
        '
        Me.txtCounter.DataField = "ChildID"
        Me.txtCounter.Height = 0.1666667!
        Me.txtCounter.Left = 0!
        Me.txtCounter.Name = "txtCounter"
        Me.txtCounter.Style = "background-color: White; color: Black; font-size: 6.75pt; font-weight: normal; " &
    "text-align: left"
        Me.txtCounter.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtCounter.SummaryGroup = "ClassroomIdHeader"
        Me.txtCounter.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCounter.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCounter.Tag = ""
        Me.txtCounter.Text = "=1"
        Me.txtCounter.Top = 0!
        Me.txtCounter.Width = 0.15!
        '
        'txtBlankLine
        '
        Me.txtBlankLine.Height = 0.1979167!
        Me.txtBlankLine.Left = 0!
        Me.txtBlankLine.Name = "txtBlankLine"
        Me.txtBlankLine.Text = Nothing
        Me.txtBlankLine.Top = 0.1671667!
        Me.txtBlankLine.Visible = False
        Me.txtBlankLine.Width = 10.709!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.DistinctField = ""
        Me.txtStartDate.Height = 0.167!
        Me.txtStartDate.Left = 2.08!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap"
        Me.txtStartDate.SummaryGroup = ""
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 0!
        Me.txtStartDate.Width = 0.4800002!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.DistinctField = ""
        Me.txtStopDate.Height = 0.167!
        Me.txtStopDate.Left = 2.56!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap"
        Me.txtStopDate.SummaryGroup = ""
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 0!
        Me.txtStopDate.Width = 0.4799998!
        '
        'txtSaturday
        '
        Me.txtSaturday.DataField = "Saturday"
        Me.txtSaturday.DistinctField = ""
        Me.txtSaturday.Height = 0.1659722!
        Me.txtSaturday.Left = 9.34!
        Me.txtSaturday.Name = "txtSaturday"
        Me.txtSaturday.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtSaturday.SummaryGroup = ""
        Me.txtSaturday.Tag = ""
        Me.txtSaturday.Text = "Saturday"
        Me.txtSaturday.Top = 0.001!
        Me.txtSaturday.Width = 1.05!
        '
        'txtSunday
        '
        Me.txtSunday.DataField = "Sunday"
        Me.txtSunday.DistinctField = ""
        Me.txtSunday.Height = 0.1659722!
        Me.txtSunday.Left = 3.04!
        Me.txtSunday.Name = "txtSunday"
        Me.txtSunday.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtSunday.SummaryGroup = ""
        Me.txtSunday.Tag = ""
        Me.txtSunday.Text = "Sunday"
        Me.txtSunday.Top = 0.001!
        Me.txtSunday.Width = 1.05!
        '
        'Line295
        '
        Me.Line295.Height = 0!
        Me.Line295.Left = 0.15!
        Me.Line295.LineWeight = 0!
        Me.Line295.Name = "Line295"
        Me.Line295.Tag = ""
        Me.Line295.Top = 0!
        Me.Line295.Width = 10.24!
        Me.Line295.X1 = 0.15!
        Me.Line295.X2 = 10.39!
        Me.Line295.Y1 = 0!
        Me.Line295.Y2 = 0!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Label119})
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.82785!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.02916667!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.04715014!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal"
        Me.ReportInfo1.Top = 0.02916667!
        Me.ReportInfo1.Width = 3.1667!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.668557!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; " &
    "font-weight: normal; text-align: center"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.02083333!
        Me.Label119.Width = 0.7565833!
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
        'WeekStartHeader
        '
        Me.WeekStartHeader.CanGrow = False
        Me.WeekStartHeader.DataField = "weekstart"
        Me.WeekStartHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.WeekStartHeader.Height = 0.0!
        Me.WeekStartHeader.Name = "WeekStartHeader"
        Me.WeekStartHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'txtProvider
        '
        Me.txtProvider.DataField = "ProviderName"
        Me.txtProvider.Height = 0.2083333!
        Me.txtProvider.Left = 0.1503335!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = "ProviderName"
        Me.txtProvider.Top = 0.584!
        Me.txtProvider.Width = 9.916667!
        '
        'Label231
        '
        Me.Label231.Height = 0.2083333!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 0.156!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label231.Tag = ""
        Me.Label231.Text = "Weekly Enrollment Listing"
        Me.Label231.Top = 0!
        Me.Label231.Width = 9.916667!
        '
        'txtDateRange
        '
        Me.txtDateRange.DataField = "WeekStart"
        Me.txtDateRange.Height = 0.2083333!
        Me.txtDateRange.Left = 4.013333!
        Me.txtDateRange.Name = "txtDateRange"
        Me.txtDateRange.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: left"
        Me.txtDateRange.Tag = ""
        Me.txtDateRange.Text = "WeekStart"
        Me.txtDateRange.Top = 0.292!
        Me.txtDateRange.Width = 0.9584999!
        '
        'txtWeekStop
        '
        Me.txtWeekStop.DataField = "WeekStop"
        Me.txtWeekStop.Height = 0.2083333!
        Me.txtWeekStop.Left = 5.254333!
        Me.txtWeekStop.Name = "txtWeekStop"
        Me.txtWeekStop.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: left"
        Me.txtWeekStop.Tag = ""
        Me.txtWeekStop.Text = "WeekStop"
        Me.txtWeekStop.Top = 0.292!
        Me.txtWeekStop.Width = 0.9584999!
        '
        'Label300
        '
        Me.Label300.Height = 0.208!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 4.972333!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label300.Tag = ""
        Me.Label300.Text = "To"
        Me.Label300.Top = 0.292!
        Me.Label300.Width = 0.2708338!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "classname"
        Me.TextBox2.Height = 0.2083!
        Me.TextBox2.Left = 0.1503335!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: center; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ClassName"
        Me.TextBox2.Top = 0.7920001!
        Me.TextBox2.Width = 9.917001!
        '
        'WeekStartFooter
        '
        Me.WeekStartFooter.CanGrow = False
        Me.WeekStartFooter.Height = 0.0!
        Me.WeekStartFooter.KeepTogether = True
        Me.WeekStartFooter.Name = "WeekStartFooter"
        Me.WeekStartFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ClassroomIdHeader
        '
        Me.ClassroomIdHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.Label12, Me.Label11, Me.Label10, Me.Label3, Me.Label4, Me.Label8, Me.Label7, Me.Label9, Me.Label6, Me.Label2, Me.Line1, Me.txtProvider, Me.Label231, Me.txtDateRange, Me.txtWeekStop, Me.Label300, Me.TextBox2})
        Me.ClassroomIdHeader.DataField = "ClassRoomID "
        Me.ClassroomIdHeader.Height = 1.38925!
        Me.ClassroomIdHeader.Name = "ClassroomIdHeader"
        Me.ClassroomIdHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'Label5
        '
        Me.Label5.Height = 0.1667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.104!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Family Name"
        Me.Label5.Top = 1.189!
        Me.Label5.Width = 0.9650002!
        '
        'Label12
        '
        Me.Label12.Height = 0.1667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.029!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "SUNDAY"
        Me.Label12.Top = 1.19!
        Me.Label12.Width = 1.05!
        '
        'Label11
        '
        Me.Label11.Height = 0.1667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 9.329!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "SATURDAY"
        Me.Label11.Top = 1.19!
        Me.Label11.Width = 1.05!
        '
        'Label10
        '
        Me.Label10.Height = 0.324!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 2.549!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Stop Date"
        Me.Label10.Top = 1.033!
        Me.Label10.Width = 0.42!
        '
        'Label3
        '
        Me.Label3.Height = 0.324!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.069!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Date"
        Me.Label3.Top = 1.032!
        Me.Label3.Width = 0.4199998!
        '
        'Label4
        '
        Me.Label4.Height = 0.1667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.079!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "MONDAY"
        Me.Label4.Top = 1.19!
        Me.Label4.Width = 1.05!
        '
        'Label8
        '
        Me.Label8.Height = 0.1667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.129!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "TUESDAY"
        Me.Label8.Top = 1.19!
        Me.Label8.Width = 1.05!
        '
        'Label7
        '
        Me.Label7.Height = 0.1667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.179!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "WEDNESDAY"
        Me.Label7.Top = 1.19!
        Me.Label7.Width = 1.05!
        '
        'Label9
        '
        Me.Label9.Height = 0.1667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 7.229!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "THURSDAY"
        Me.Label9.Top = 1.19!
        Me.Label9.Width = 1.05!
        '
        'Label6
        '
        Me.Label6.Height = 0.1667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 8.278999!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "FRIDAY"
        Me.Label6.Top = 1.19!
        Me.Label6.Width = 1.05!
        '
        'Label2
        '
        Me.Label2.Height = 0.1667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.1389999!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Child Name"
        Me.Label2.Top = 1.189!
        Me.Label2.Width = 0.965!
        '
        'Line1
        '
        Me.Line1.Height = 0.0009999275!
        Me.Line1.Left = 0.1389999!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.357!
        Me.Line1.Width = 10.24!
        Me.Line1.X1 = 0.1389999!
        Me.Line1.X2 = 10.379!
        Me.Line1.Y1 = 1.358!
        Me.Line1.Y2 = 1.357!
        '
        'ClassroomIdFooter
        '
        Me.ClassroomIdFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.Shape2, Me.Label1, Me.TextBox1})
        Me.ClassroomIdFooter.Height = 0.354!
        Me.ClassroomIdFooter.Name = "ClassroomIdFooter"
        Me.ClassroomIdFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape1.Height = 0.198!
        Me.Shape1.Left = 2.384186E-07!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0.156!
        Me.Shape1.Width = 2.406!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.White
        Me.Shape2.Height = 0.3022!
        Me.Shape2.Left = 0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Top = 0!
        Me.Shape2.Width = 2.375!
        '
        'Label1
        '
        Me.Label1.Height = 0.1563!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.05100012!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Total Children:"
        Me.Label1.Top = 0.073!
        Me.Label1.Width = 1.1563!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ChildID"
        Me.TextBox1.Height = 0.1458!
        Me.TextBox1.Left = 1.207001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox1.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox1.SummaryGroup = "ClassroomIdHeader"
        Me.TextBox1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "=Count([ChildID])"
        Me.TextBox1.Top = 0.073!
        Me.TextBox1.Width = 1.0729!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'RosterReport_EnrollmentListing
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.379!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.WeekStartHeader)
        Me.Sections.Add(Me.ClassroomIdHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ClassroomIdFooter)
        Me.Sections.Add(Me.WeekStartFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Hea" &
            "ding2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTuesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWednesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtThursday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFriday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBlankLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaturday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSunday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeekStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Groups on ProviderId but has zero height, so it only breaks the data into provider groups;
    ''' the provider name prints in the classroom header.
    ''' </summary>
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Groups on weekstart, keeps the whole week together and repeats on each page; its footer
    ''' forces a new page after each week.
    ''' </summary>
    Private WithEvents WeekStartHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents WeekStartFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Repeats on every page, even pages with no detail rows. It holds the title, provider, week
    ''' range, classroom name and column headings.
    ''' </summary>
    Private WithEvents ClassroomIdHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Starts a new page after each classroom, so every classroom begins on a fresh page.
    ''' </summary>
    Private WithEvents ClassroomIdFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Together with Label300 and txtWeekStop this prints the heading as WeekStart "To" WeekStop.
    ''' </summary>
    Private WithEvents txtDateRange As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtWeekStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMonday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTuesday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtWednesday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtThursday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFriday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Counts ChildID as a running total that restarts at each ClassroomIdHeader, so children are
    ''' numbered 1, 2, 3 within a classroom. TextBox1 in the footer uses the same grouping to give
    ''' the classroom total.
    ''' </summary>
    Private WithEvents txtCounter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Spans the full print width and is hidden at design time. Detail_Format decides per row
    ''' whether the empty line is shown.
    ''' </summary>
    Private WithEvents txtBlankLine As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Shape1 is black, listed before Shape2 and set lower and a little wider, so its edge shows
    ''' behind the white box around the total.
    ''' </summary>
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Counts ChildID over the classroom group. The summary settings produce the printed total
    ''' rather than the "=Count([ChildID])" text.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The start and stop date display formats are read from the report's resource strings.
    ''' </summary>
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSaturday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Sunday sits at Left 3.04, before Monday, so the day columns run Sunday to Saturday.
    ''' </summary>
    Private WithEvents txtSunday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line295 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Runs once per detail row before layout, so the spacer setting is applied to every row.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' This is read again for every row. A Nothing value converts to False, and text that isn't
        ' a Boolean throws. The flag only shows or hides the empty box that sits under the data
        ' row.
        If CBool(Me.Parameters("_BlankLines").Value) Then
            txtBlankLine.Visible = True
        Else
            txtBlankLine.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Runs for every row and stretches each cell to the tallest of the listed boxes, so a column
    ''' whose text wraps doesn't leave its neighbours shorter.
    ''' </summary>
    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint
        ' Heights are Single; they are converted to Decimal for the Max call and back to Single
        ' when assigned.
        Dim maxHeight As Decimal
        ' For example, if Wednesday wraps to 0.33 and the other boxes stay at 0.1659722, all
        ' eleven boxes become 0.33.
        maxHeight = New Decimal() _
            {CDec(txtChildName.Height), CDec(txtFamilyName.Height), CDec(txtStartDate.Height), CDec(txtStopDate.Height), CDec(txtSunday.Height),
             CDec(txtMonday.Height), CDec(txtTuesday.Height), CDec(txtWednesday.Height), CDec(txtThursday.Height),
             CDec(txtFriday.Height), CDec(txtSaturday.Height)}.Max()
        ' The maximum is computed before any assignment, so the order of these lines does not
        ' matter. txtCounter, txtBlankLine and Line295 are not in the list and keep their own
        ' heights.
        txtFamilyName.Height = CSng(maxHeight)
        txtChildName.Height = CSng(maxHeight)
        txtStartDate.Height = CSng(maxHeight)
        txtStopDate.Height = CSng(maxHeight)
        txtSunday.Height = CSng(maxHeight)
        txtMonday.Height = CSng(maxHeight)
        txtTuesday.Height = CSng(maxHeight)
        txtWednesday.Height = CSng(maxHeight)
        txtThursday.Height = CSng(maxHeight)
        txtFriday.Height = CSng(maxHeight)
        txtSaturday.Height = CSng(maxHeight)
    End Sub
End Class
