'''<summary>
'''Summary description for RosterReport.
'''</summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class RosterReport
	Inherits GrapeCity.ActiveReports.SectionReport

	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtBirthDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtMonday As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtTuesday As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtWednesday As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtThursday As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtFriday As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Line295 As GrapeCity.ActiveReports.SectionReportModel.Line
	Friend WithEvents txtCounter As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
	Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents WeekStartHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Friend WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents txtSemester As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtSemesterYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
	Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents txtBlankLine As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label

	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RosterReport))
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtBirthDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtMonday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtTuesday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtWednesday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtThursday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtFriday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line295 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.txtCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtBlankLine = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
		Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
		Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
		Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
		Me.WeekStartHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtSemester = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtSemesterYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtDateRange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtWeekStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.WeekStartFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMonday, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTuesday, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtWednesday, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtThursday, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFriday, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtBlankLine, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSemester, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSemesterYear, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtWeekStop, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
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
		Me.Detail.CanShrink = True
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.txtBirthDate, Me.txtFamilyName, Me.txtMonday, Me.txtTuesday, Me.txtWednesday, Me.txtThursday, Me.txtFriday, Me.Line295, Me.txtCounter, Me.txtBlankLine})
		Me.Detail.Height = 0.4062499!
		Me.Detail.KeepTogether = True
		Me.Detail.Name = "Detail"
		'
		'txtChildName
		'
		Me.txtChildName.CanGrow = False
		Me.txtChildName.DataField = "ChildName"
		Me.txtChildName.Height = 0.1666667!
		Me.txtChildName.Left = 0.375!
		Me.txtChildName.Name = "txtChildName"
		Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap"
		Me.txtChildName.Tag = ""
		Me.txtChildName.Text = "ChildName"
		Me.txtChildName.Top = 0.02083333!
		Me.txtChildName.Width = 1.58!
		'
		'txtBirthDate
		'
		Me.txtBirthDate.DataField = "BirthDate"
		Me.txtBirthDate.Height = 0.1666667!
		Me.txtBirthDate.Left = 2.0!
		Me.txtBirthDate.Name = "txtBirthDate"
		Me.txtBirthDate.OutputFormat = resources.GetString("txtBirthDate.OutputFormat")
		Me.txtBirthDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
		Me.txtBirthDate.Tag = ""
		Me.txtBirthDate.Text = "BirthDate"
		Me.txtBirthDate.Top = 0.02083333!
		Me.txtBirthDate.Width = 0.7076389!
		'
		'txtFamilyName
		'
		Me.txtFamilyName.CanGrow = False
		Me.txtFamilyName.DataField = "ParentName"
		Me.txtFamilyName.Height = 0.1666667!
		Me.txtFamilyName.Left = 2.708333!
		Me.txtFamilyName.Name = "txtFamilyName"
		Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap"
		Me.txtFamilyName.Tag = ""
		Me.txtFamilyName.Text = "ParentName"
		Me.txtFamilyName.Top = 0.02083333!
		Me.txtFamilyName.Width = 1.85!
		'
		'txtMonday
		'
		Me.txtMonday.DataField = "Monday"
		Me.txtMonday.Height = 0.1659722!
		Me.txtMonday.Left = 4.604167!
		Me.txtMonday.Name = "txtMonday"
		Me.txtMonday.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
		Me.txtMonday.Tag = ""
		Me.txtMonday.Text = "Monday"
		Me.txtMonday.Top = 0.02083333!
		Me.txtMonday.Width = 1.041667!
		'
		'txtTuesday
		'
		Me.txtTuesday.DataField = "Tuesday"
		Me.txtTuesday.Height = 0.1659722!
		Me.txtTuesday.Left = 5.666667!
		Me.txtTuesday.Name = "txtTuesday"
		Me.txtTuesday.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
		Me.txtTuesday.Tag = ""
		Me.txtTuesday.Text = "Tuesday"
		Me.txtTuesday.Top = 0.02083333!
		Me.txtTuesday.Width = 1.041667!
		'
		'txtWednesday
		'
		Me.txtWednesday.DataField = "Wednesday"
		Me.txtWednesday.Height = 0.1659722!
		Me.txtWednesday.Left = 6.729167!
		Me.txtWednesday.Name = "txtWednesday"
		Me.txtWednesday.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
		Me.txtWednesday.Tag = ""
		Me.txtWednesday.Text = "Wednesday"
		Me.txtWednesday.Top = 0.02083333!
		Me.txtWednesday.Width = 1.041667!
		'
		'txtThursday
		'
		Me.txtThursday.DataField = "Thursday"
		Me.txtThursday.Height = 0.1659722!
		Me.txtThursday.Left = 7.8125!
		Me.txtThursday.Name = "txtThursday"
		Me.txtThursday.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
		Me.txtThursday.Tag = ""
		Me.txtThursday.Text = "Thursday"
		Me.txtThursday.Top = 0.02083333!
		Me.txtThursday.Width = 1.041667!
		'
		'txtFriday
		'
		Me.txtFriday.DataField = "Friday"
		Me.txtFriday.Height = 0.1659722!
		Me.txtFriday.Left = 8.885417!
		Me.txtFriday.Name = "txtFriday"
		Me.txtFriday.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
		Me.txtFriday.Tag = ""
		Me.txtFriday.Text = "Friday"
		Me.txtFriday.Top = 0.02083333!
		Me.txtFriday.Width = 1.020833!
		'
		'Line295
		'
		Me.Line295.Height = 0!
		Me.Line295.Left = 0.04166667!
		Me.Line295.LineWeight = 0!
		Me.Line295.Name = "Line295"
		Me.Line295.Tag = ""
		Me.Line295.Top = 0!
		Me.Line295.Width = 9.916666!
		Me.Line295.X1 = 0.04166667!
		Me.Line295.X2 = 9.958333!
		Me.Line295.Y1 = 0!
		Me.Line295.Y2 = 0!
		'
		'txtCounter
		'
		Me.txtCounter.DataField = "ChildID"
		Me.txtCounter.Height = 0.1666667!
		Me.txtCounter.Left = 0.04166667!
		Me.txtCounter.Name = "txtCounter"
		Me.txtCounter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
		Me.txtCounter.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
		Me.txtCounter.SummaryGroup = "ClassroomIDHeader"
		Me.txtCounter.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.txtCounter.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.txtCounter.Tag = ""
		Me.txtCounter.Text = "=1"
		Me.txtCounter.Top = 0.02083333!
		Me.txtCounter.Width = 0.2909722!
		'
		'txtBlankLine
		'
		Me.txtBlankLine.Height = 0.1979167!
		Me.txtBlankLine.Left = 0!
		Me.txtBlankLine.Name = "txtBlankLine"
		Me.txtBlankLine.Text = Nothing
		Me.txtBlankLine.Top = 0.188!
		Me.txtBlankLine.Visible = False
		Me.txtBlankLine.Width = 9.957999!
		'
		'PageFooter
		'
		Me.PageFooter.BackColor = System.Drawing.Color.White
		Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo2, Me.ReportInfo1, Me.Label119})
		Me.PageFooter.Name = "PageFooter"
		'
		'Line32
		'
		Me.Line32.Height = 0!
		Me.Line32.Left = 0!
		Me.Line32.LineWeight = 0!
		Me.Line32.Name = "Line32"
		Me.Line32.Tag = ""
		Me.Line32.Top = 0!
		Me.Line32.Width = 9.958333!
		Me.Line32.X1 = 0!
		Me.Line32.X2 = 9.958333!
		Me.Line32.Y1 = 0!
		Me.Line32.Y2 = 0!
		'
		'ReportInfo2
		'
		Me.ReportInfo2.CanShrink = True
		Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
		Me.ReportInfo2.Height = 0.2!
		Me.ReportInfo2.Left = 6.781!
		Me.ReportInfo2.Name = "ReportInfo2"
		Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: normal; text-align: right"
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
		Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: normal"
		Me.ReportInfo1.Top = 0.05!
		Me.ReportInfo1.Width = 3.1667!
		'
		'Label119
		'
		Me.Label119.Height = 0.1666667!
		Me.Label119.HyperLink = Nothing
		Me.Label119.Left = 4.621708!
		Me.Label119.Name = "Label119"
		Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: normal; text-align: left"
		Me.Label119.Tag = ""
		Me.Label119.Text = "CARE"
		Me.Label119.Top = 0.04166666!
		Me.Label119.Width = 0.7565833!
		'
		'ReportHeader
		'
		Me.ReportHeader.BackColor = System.Drawing.Color.White
		Me.ReportHeader.CanGrow = False
		Me.ReportHeader.Height = 0!
		Me.ReportHeader.Name = "ReportHeader"
		'
		'ReportFooter
		'
		Me.ReportFooter.BackColor = System.Drawing.Color.White
		Me.ReportFooter.CanGrow = False
		Me.ReportFooter.Height = 0!
		Me.ReportFooter.Name = "ReportFooter"
		'
		'WeekStartHeader
		'
		Me.WeekStartHeader.BackColor = System.Drawing.Color.White
		Me.WeekStartHeader.CanGrow = False
		Me.WeekStartHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProvider, Me.Label231, Me.txtSemester, Me.txtSemesterYear, Me.txtDateRange, Me.txtWeekStop, Me.Label300})
		Me.WeekStartHeader.DataField = "Weekstart"
		Me.WeekStartHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
		Me.WeekStartHeader.Height = 0.6666667!
		Me.WeekStartHeader.Name = "WeekStartHeader"
		Me.WeekStartHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
		'
		'txtProvider
		'
		Me.txtProvider.DataField = "ProviderName"
		Me.txtProvider.Height = 0.2083333!
		Me.txtProvider.Left = 0.04166667!
		Me.txtProvider.Name = "txtProvider"
		Me.txtProvider.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
		Me.txtProvider.Tag = ""
		Me.txtProvider.Text = "ProviderName"
		Me.txtProvider.Top = 0.2083333!
		Me.txtProvider.Width = 9.916667!
		'
		'Label231
		'
		Me.Label231.Height = 0.2083333!
		Me.Label231.HyperLink = Nothing
		Me.Label231.Left = 0.04166667!
		Me.Label231.Name = "Label231"
		Me.Label231.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
		Me.Label231.Tag = ""
		Me.Label231.Text = "ROSTER"
		Me.Label231.Top = 0!
		Me.Label231.Width = 9.916667!
		'
		'txtSemester
		'
		Me.txtSemester.DataField = "Semester"
		Me.txtSemester.Height = 0.2083333!
		Me.txtSemester.Left = 4.520833!
		Me.txtSemester.Name = "txtSemester"
		Me.txtSemester.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
		Me.txtSemester.Tag = ""
		Me.txtSemester.Text = "Semester"
		Me.txtSemester.Top = 0.4166667!
		Me.txtSemester.Width = 0.4791667!
		'
		'txtSemesterYear
		'
		Me.txtSemesterYear.DataField = "SemesterYear"
		Me.txtSemesterYear.Height = 0.2083333!
		Me.txtSemesterYear.Left = 5.0!
		Me.txtSemesterYear.Name = "txtSemesterYear"
		Me.txtSemesterYear.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
		Me.txtSemesterYear.Tag = ""
		Me.txtSemesterYear.Text = "SemesterYear"
		Me.txtSemesterYear.Top = 0.4166667!
		Me.txtSemesterYear.Width = 0.4583333!
		'
		'txtDateRange
		'
		Me.txtDateRange.DataField = "WeekStart"
		Me.txtDateRange.Height = 0.2083333!
		Me.txtDateRange.Left = 0.04166667!
		Me.txtDateRange.Name = "txtDateRange"
		Me.txtDateRange.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
		Me.txtDateRange.Tag = ""
		Me.txtDateRange.Text = "WeekStart"
		Me.txtDateRange.Top = 0!
		Me.txtDateRange.Width = 0.75!
		'
		'txtWeekStop
		'
		Me.txtWeekStop.DataField = "WeekStop"
		Me.txtWeekStop.Height = 0.2083333!
		Me.txtWeekStop.Left = 1.104167!
		Me.txtWeekStop.Name = "txtWeekStop"
		Me.txtWeekStop.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
		Me.txtWeekStop.Tag = ""
		Me.txtWeekStop.Text = "WeekStop"
		Me.txtWeekStop.Top = 0!
		Me.txtWeekStop.Width = 0.75!
		'
		'Label300
		'
		Me.Label300.Height = 0.1666667!
		Me.Label300.HyperLink = Nothing
		Me.Label300.Left = 0.8333333!
		Me.Label300.Name = "Label300"
		Me.Label300.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
		Me.Label300.Tag = ""
		Me.Label300.Text = "To"
		Me.Label300.Top = 0.02083333!
		Me.Label300.Width = 0.2083333!
		'
		'WeekStartFooter
		'
		Me.WeekStartFooter.BackColor = System.Drawing.Color.White
		Me.WeekStartFooter.CanGrow = False
		Me.WeekStartFooter.Height = 0!
		Me.WeekStartFooter.KeepTogether = True
		Me.WeekStartFooter.Name = "WeekStartFooter"
		Me.WeekStartFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
		'
		'ClassroomIDHeader
		'
		Me.ClassroomIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Label8, Me.Label7, Me.Label9, Me.Label6, Me.TextBox2, Me.Label2, Me.Label3, Me.Label5, Me.Line1})
		Me.ClassroomIDHeader.DataField = "ClassroomID"
		Me.ClassroomIDHeader.Height = 0.58333!
		Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
		'
		'Label4
		'
		Me.Label4.Height = 0.1667!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 4.6049!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
		Me.Label4.Tag = ""
		Me.Label4.Text = "MONDAY"
		Me.Label4.Top = 0.3854!
		Me.Label4.Width = 1.0417!
		'
		'Label8
		'
		Me.Label8.Height = 0.1667!
		Me.Label8.HyperLink = Nothing
		Me.Label8.Left = 5.6674!
		Me.Label8.Name = "Label8"
		Me.Label8.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
		Me.Label8.Tag = ""
		Me.Label8.Text = "TUESDAY"
		Me.Label8.Top = 0.3854!
		Me.Label8.Width = 1.0417!
		'
		'Label7
		'
		Me.Label7.Height = 0.1667!
		Me.Label7.HyperLink = Nothing
		Me.Label7.Left = 6.7299!
		Me.Label7.Name = "Label7"
		Me.Label7.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
		Me.Label7.Tag = ""
		Me.Label7.Text = "WEDNESDAY"
		Me.Label7.Top = 0.3854!
		Me.Label7.Width = 1.0417!
		'
		'Label9
		'
		Me.Label9.Height = 0.1667!
		Me.Label9.HyperLink = Nothing
		Me.Label9.Left = 7.8132!
		Me.Label9.Name = "Label9"
		Me.Label9.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
		Me.Label9.Tag = ""
		Me.Label9.Text = "THURSDAY"
		Me.Label9.Top = 0.3854!
		Me.Label9.Width = 1.0417!
		'
		'Label6
		'
		Me.Label6.Height = 0.1667!
		Me.Label6.HyperLink = Nothing
		Me.Label6.Left = 8.8861!
		Me.Label6.Name = "Label6"
		Me.Label6.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
		Me.Label6.Tag = ""
		Me.Label6.Text = "FRIDAY"
		Me.Label6.Top = 0.3854!
		Me.Label6.Width = 1.0208!
		'
		'TextBox2
		'
		Me.TextBox2.CanGrow = False
		Me.TextBox2.DataField = "classname"
		Me.TextBox2.Height = 0.2083!
		Me.TextBox2.Left = 0.0417!
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-align: left"
		Me.TextBox2.Tag = ""
		Me.TextBox2.Text = "ClassName"
		Me.TextBox2.Top = 0.0417!
		Me.TextBox2.Width = 4.1667!
		'
		'Label2
		'
		Me.Label2.Height = 0.1667!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 0.375!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
		Me.Label2.Tag = ""
		Me.Label2.Text = "Child Name"
		Me.Label2.Top = 0.3854!
		Me.Label2.Width = 1.5417!
		'
		'Label3
		'
		Me.Label3.Height = 0.1979!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 2.0!
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
		Me.Label3.Tag = ""
		Me.Label3.Text = "DOB"
		Me.Label3.Top = 0.3854!
		Me.Label3.Width = 0.3646!
		'
		'Label5
		'
		Me.Label5.Height = 0.1667!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 2.709!
		Me.Label5.Name = "Label5"
		Me.Label5.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
		Me.Label5.Tag = ""
		Me.Label5.Text = "Family Name"
		Me.Label5.Top = 0.3854!
		Me.Label5.Width = 1.9063!
		'
		'Line1
		'
		Me.Line1.Height = 0!
		Me.Line1.Left = 0!
		Me.Line1.LineWeight = 0!
		Me.Line1.Name = "Line1"
		Me.Line1.Tag = ""
		Me.Line1.Top = 0.5521!
		Me.Line1.Width = 9.916666!
		Me.Line1.X1 = 0!
		Me.Line1.X2 = 9.916666!
		Me.Line1.Y1 = 0.5521!
		Me.Line1.Y2 = 0.5521!
		'
		'ClassroomIDFooter
		'
		Me.ClassroomIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line2, Me.Shape1, Me.Shape2, Me.Label1, Me.TextBox1, Me.Line3})
		Me.ClassroomIDFooter.Height = 0.354!
		Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
		Me.ClassroomIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
		'
		'Line2
		'
		Me.Line2.Height = 0!
		Me.Line2.Left = 0!
		Me.Line2.LineWeight = 0!
		Me.Line2.Name = "Line2"
		Me.Line2.Tag = ""
		Me.Line2.Top = 0!
		Me.Line2.Width = 9.916667!
		Me.Line2.X1 = 0!
		Me.Line2.X2 = 9.916667!
		Me.Line2.Y1 = 0!
		Me.Line2.Y2 = 0!
		'
		'Shape1
		'
		Me.Shape1.BackColor = System.Drawing.Color.FromArgb(0, 0, 0)
		Me.Shape1.Height = 0.198!
		Me.Shape1.Left = 0.05299968!
		Me.Shape1.Name = "Shape1"
		Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
		Me.Shape1.Top = 0.156!
		Me.Shape1.Width = 2.406!
		'
		'Shape2
		'
		Me.Shape2.BackColor = System.Drawing.Color.White
		Me.Shape2.Height = 0.3022!
		Me.Shape2.Left = 0.0529995!
		Me.Shape2.Name = "Shape2"
		Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
		Me.Shape2.Top = 0!
		Me.Shape2.Width = 2.375!
		'
		'Label1
		'
		Me.Label1.Height = 0.1563!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 0.1039997!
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
		Me.TextBox1.Left = 1.26!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: 1"
		Me.TextBox1.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
		Me.TextBox1.SummaryGroup = "ClassroomIDHeader"
		Me.TextBox1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox1.Tag = ""
		Me.TextBox1.Text = "=Count([ChildID])"
		Me.TextBox1.Top = 0.073!
		Me.TextBox1.Width = 1.0729!
		'
		'Line3
		'
		Me.Line3.Height = 0!
		Me.Line3.Left = 0.01099968!
		Me.Line3.LineWeight = 0!
		Me.Line3.Name = "Line3"
		Me.Line3.Tag = ""
		Me.Line3.Top = 0!
		Me.Line3.Width = 9.978001!
		Me.Line3.X1 = 0.01099968!
		Me.Line3.X2 = 9.989!
		Me.Line3.Y1 = 0!
		Me.Line3.Y2 = 0!
		'
		'ProviderNameHeader
		'
		Me.ProviderNameHeader.DataField = "ProviderId"
		Me.ProviderNameHeader.Height = 0!
		Me.ProviderNameHeader.Name = "ProviderNameHeader"
		'
		'ProviderNameFooter
		'
		Me.ProviderNameFooter.Height = 0!
		Me.ProviderNameFooter.Name = "ProviderNameFooter"
		'
		'ClassNameHeader
		'
		Me.ClassNameHeader.Height = 0!
		Me.ClassNameHeader.Name = "ClassNameHeader"
		'
		'ClassNameFooter
		'
		Me.ClassNameFooter.Height = 0!
		Me.ClassNameFooter.Name = "ClassNameFooter"
		'
		'RosterReport
		'
		Me.MasterReport = False
		OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReports2000.mdb"
		OleDBDataSource1.SQL = "Select * from [qrptRoster]"
		Me.DataSource = OleDBDataSource1
		Me.PageSettings.Margins.Bottom = 0.25!
		Me.PageSettings.Margins.Left = 0.5!
		Me.PageSettings.Margins.Right = 0.5!
		Me.PageSettings.Margins.Top = 0.25!
		Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 10.0!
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
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtMonday, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTuesday, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtWednesday, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtThursday, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFriday, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtBlankLine, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSemester, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSemesterYear, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtWeekStop, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
	End Sub
End Class
