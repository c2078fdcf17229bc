<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RosterReport_FENRONOR
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RosterReport_FENRONOR))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detailbox = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtTuesday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFriday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBirthDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWednesday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtThursday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.txtDateRange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWeekStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTuesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFriday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWednesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThursday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeekStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.TextBox1, Me.txtTuesday, Me.txtFriday, Me.txtCounter, Me.txtProgCode, Me.txtBirthDate, Me.txtFamilyName, Me.txtMonday, Me.txtWednesday, Me.txtThursday, Me.Detailbox})
        Me.Detail.Height = 0.4040001!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'TextBox1
        '
        Me.TextBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.DataField = "ChildID"
        Me.TextBox1.Height = 0.3826945!
        Me.TextBox1.Left = 0.3330002!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center; white-space: inherit; ddo-wrap-mode: inherit"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ChildID"
        Me.TextBox1.Top = 0.021!
        Me.TextBox1.Width = 0.5209998!
        '
        'Detailbox
        '
        Me.Detailbox.Height = 0.404!
        Me.Detailbox.Left = 0.0!
        Me.Detailbox.Name = "Detailbox"
        Me.Detailbox.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Detailbox.Top = 0.0!
        Me.Detailbox.Width = 10.697!
        '
        'txtTuesday
        '
        Me.txtTuesday.DataField = "Tuesday"
        Me.txtTuesday.Height = 0.383!
        Me.txtTuesday.Left = 5.002!
        Me.txtTuesday.Name = "txtTuesday"
        Me.txtTuesday.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.txtTuesday.Tag = ""
        Me.txtTuesday.Text = "Tuesday"
        Me.txtTuesday.Top = 0.021!
        Me.txtTuesday.Width = 1.042!
        '
        'txtFriday
        '
        Me.txtFriday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday.DataField = "Friday"
        Me.txtFriday.Height = 0.383!
        Me.txtFriday.Left = 8.245001!
        Me.txtFriday.Name = "txtFriday"
        Me.txtFriday.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.txtFriday.Tag = ""
        Me.txtFriday.Text = "Friday"
        Me.txtFriday.Top = 0.02100012!
        Me.txtFriday.Width = 1.042!
        '
        'txtCounter
        '
        Me.txtCounter.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCounter.DataField = "ChildID"
        Me.txtCounter.Height = 0.3826945!
        Me.txtCounter.Left = 0.04166667!
        Me.txtCounter.Name = "txtCounter"
        Me.txtCounter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txtCounter.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtCounter.SummaryGroup = "ClassroomIDHeader"
        Me.txtCounter.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCounter.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCounter.Tag = ""
        Me.txtCounter.Text = "=1"
        Me.txtCounter.Top = 0.02083333!
        Me.txtCounter.Width = 0.2909722!
        '
        'txtProgCode
        '
        Me.txtProgCode.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgCode.DataField = "ProgramCode"
        Me.txtProgCode.Height = 0.383!
        Me.txtProgCode.Left = 3.412!
        Me.txtProgCode.Name = "txtProgCode"
        Me.txtProgCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center; white-space: inherit; ddo-wrap-mode: inherit"
        Me.txtProgCode.Tag = ""
        Me.txtProgCode.Text = "ProgramCode"
        Me.txtProgCode.Top = 0.021!
        Me.txtProgCode.Width = 0.5480003!
        '
        'txtChildName
        '
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.3826945!
        Me.txtChildName.Left = 0.937!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: inherit; ddo-wrap-mode: inherit"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.02083333!
        Me.txtChildName.Width = 1.243!
        '
        'txtBirthDate
        '
        Me.txtBirthDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBirthDate.DataField = "BirthDate"
        Me.txtBirthDate.Height = 0.3826945!
        Me.txtBirthDate.Left = 2.704!
        Me.txtBirthDate.Name = "txtBirthDate"
        Me.txtBirthDate.OutputFormat = "M/d/yyyy"
        Me.txtBirthDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txtBirthDate.Tag = ""
        Me.txtBirthDate.Text = "BirthDate"
        Me.txtBirthDate.Top = 0.021!
        Me.txtBirthDate.Width = 0.7076389!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyName.DataField = "FamilyID"
        Me.txtFamilyName.Height = 0.3826945!
        Me.txtFamilyName.Left = 2.238!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center; white-space: inherit; ddo-wrap-mode: inherit"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyID"
        Me.txtFamilyName.Top = 0.021!
        Me.txtFamilyName.Width = 0.465667!
        '
        'txtMonday
        '
        Me.txtMonday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday.DataField = "Monday"
        Me.txtMonday.Height = 0.383!
        Me.txtMonday.Left = 4.018!
        Me.txtMonday.Name = "txtMonday"
        Me.txtMonday.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.txtMonday.Tag = ""
        Me.txtMonday.Text = "Monday"
        Me.txtMonday.Top = 0.021!
        Me.txtMonday.Width = 0.9839997!
        '
        'txtWednesday
        '
        Me.txtWednesday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday.DataField = "Wednesday"
        Me.txtWednesday.Height = 0.383!
        Me.txtWednesday.Left = 6.061!
        Me.txtWednesday.Name = "txtWednesday"
        Me.txtWednesday.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.txtWednesday.Tag = ""
        Me.txtWednesday.Text = "Wednesday"
        Me.txtWednesday.Top = 0.021!
        Me.txtWednesday.Width = 1.042!
        '
        'txtThursday
        '
        Me.txtThursday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday.DataField = "Thursday"
        Me.txtThursday.Height = 0.383!
        Me.txtThursday.Left = 7.161!
        Me.txtThursday.Name = "txtThursday"
        Me.txtThursday.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.txtThursday.Tag = ""
        Me.txtThursday.Text = "Thursday"
        Me.txtThursday.Top = 0.021!
        Me.txtThursday.Width = 1.034!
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
        Me.ReportInfo2.Left = 7.079!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic;" &
    " font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.042!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0003004074!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic;" &
    " font-weight: normal"
        Me.ReportInfo1.Top = 0.05!
        Me.ReportInfo1.Width = 3.1667!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.621708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; " &
    "font-weight: normal; text-align: left"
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
        Me.WeekStartHeader.DataField = "Weekstart"
        Me.WeekStartHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.WeekStartHeader.Height = 0.0!
        Me.WeekStartHeader.Name = "WeekStartHeader"
        Me.WeekStartHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'txtProvider
        '
        Me.txtProvider.DataField = "ProviderName"
        Me.txtProvider.Height = 0.2083333!
        Me.txtProvider.Left = 0.03066667!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = "ProviderName"
        Me.txtProvider.Top = 0.508!
        Me.txtProvider.Width = 10.66633!
        '
        'Label231
        '
        Me.Label231.DataField = "AgencyName"
        Me.Label231.Height = 0.508!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 0.04166667!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label231.Tag = ""
        Me.Label231.Text = "Tellavex Unified School District" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Early Education and Extended Learning Pr" &
    "ograms"
        Me.Label231.Top = 0.0!
        Me.Label231.Width = 10.66633!
        '
        'txtDateRange
        '
        Me.txtDateRange.DataField = "WeekStart"
        Me.txtDateRange.Height = 0.1873333!
        Me.txtDateRange.Left = 0.9374999!
        Me.txtDateRange.Name = "txtDateRange"
        Me.txtDateRange.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtDateRange.Tag = ""
        Me.txtDateRange.Text = "WeekStart"
        Me.txtDateRange.Top = 1.013!
        Me.txtDateRange.Width = 0.75!
        '
        'txtWeekStop
        '
        Me.txtWeekStop.DataField = "WeekStop"
        Me.txtWeekStop.Height = 0.1873333!
        Me.txtWeekStop.Left = 2.0!
        Me.txtWeekStop.Name = "txtWeekStop"
        Me.txtWeekStop.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtWeekStop.Tag = ""
        Me.txtWeekStop.Text = "WeekStop"
        Me.txtWeekStop.Top = 1.013!
        Me.txtWeekStop.Width = 0.75!
        '
        'Label300
        '
        Me.Label300.Height = 0.1666667!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 1.729167!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label300.Tag = ""
        Me.Label300.Text = "-"
        Me.Label300.Top = 1.012833!
        Me.Label300.Width = 0.2083333!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "classname"
        Me.TextBox2.Height = 0.2083!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-" &
    "align: center"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ClassName"
        Me.TextBox2.Top = 0.7166667!
        Me.TextBox2.Width = 10.69667!
        '
        'Label11
        '
        Me.Label11.Height = 0.1979!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.042!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Date Range:"
        Me.Label11.Top = 0.9820001!
        Me.Label11.Width = 0.8120002!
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
        Me.ClassroomIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label4, Me.Label8, Me.Label7, Me.Label9, Me.Label6, Me.Label2, Me.Label3, Me.Label5, Me.Label10, Me.Label12, Me.Label13, Me.Line1, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.txtProvider, Me.Label231, Me.txtDateRange, Me.txtWeekStop, Me.Label300, Me.TextBox2, Me.Label11, Me.Label1, Me.Line2})
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Height = 1.576!
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        Me.ClassroomIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Shape3
        '
        Me.Shape3.BackColor = System.Drawing.Color.LightGray
        Me.Shape3.Height = 0.2679998!
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 1.308!
        Me.Shape3.Width = 10.697!
        '
        'Label4
        '
        Me.Label4.Height = 0.1667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.959999!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Mon"
        Me.Label4.Top = 1.331!
        Me.Label4.Width = 0.9910003!
        '
        'Label8
        '
        Me.Label8.Height = 0.1667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.002!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Tue"
        Me.Label8.Top = 1.331!
        Me.Label8.Width = 1.042!
        '
        'Label7
        '
        Me.Label7.Height = 0.1667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.993999!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Wed"
        Me.Label7.Top = 1.33!
        Me.Label7.Width = 1.042!
        '
        'Label9
        '
        Me.Label9.Height = 0.1667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 7.086!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Thur"
        Me.Label9.Top = 1.331!
        Me.Label9.Width = 0.958!
        '
        'Label6
        '
        Me.Label6.Height = 0.1667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 8.195!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Fri"
        Me.Label6.Top = 1.331!
        Me.Label6.Width = 1.025!
        '
        'Label2
        '
        Me.Label2.Height = 0.1667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.937!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Child's Name"
        Me.Label2.Top = 1.3614!
        Me.Label2.Width = 1.243!
        '
        'Label3
        '
        Me.Label3.Height = 0.1659!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.751999!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "DoB."
        Me.Label3.Top = 1.331!
        Me.Label3.Width = 0.631!
        '
        'Label5
        '
        Me.Label5.Height = 0.1667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.179999!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Fam ID"
        Me.Label5.Top = 1.331!
        Me.Label5.Width = 0.524!
        '
        'Label10
        '
        Me.Label10.Height = 0.1669!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "No."
        Me.Label10.Top = 1.361!
        Me.Label10.Width = 0.333!
        '
        'Label12
        '
        Me.Label12.Height = 0.167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.411999!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Prog."
        Me.Label12.Top = 1.331!
        Me.Label12.Width = 0.5480005!
        '
        'Label13
        '
        Me.Label13.Height = 0.1667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 9.347!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Comments"
        Me.Label13.Top = 1.331!
        Me.Label13.Width = 1.361!
        '
        'Line1
        '
        Me.Line1.Height = 0.232!
        Me.Line1.Left = 9.287001!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.33!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 9.287001!
        Me.Line1.X2 = 9.287001!
        Me.Line1.Y1 = 1.562!
        Me.Line1.Y2 = 1.33!
        '
        'Line4
        '
        Me.Line4.Height = 0.25!
        Me.Line4.Left = 8.195001!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.312!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 8.195001!
        Me.Line4.X2 = 8.195001!
        Me.Line4.Y1 = 1.562!
        Me.Line4.Y2 = 1.312!
        '
        'Line5
        '
        Me.Line5.Height = 0.25!
        Me.Line5.Left = 7.086!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 1.308!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 7.086!
        Me.Line5.X2 = 7.086!
        Me.Line5.Y1 = 1.558!
        Me.Line5.Y2 = 1.308!
        '
        'Line6
        '
        Me.Line6.Height = 0.25!
        Me.Line6.Left = 6.044!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 1.308!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 6.044!
        Me.Line6.X2 = 6.044!
        Me.Line6.Y1 = 1.558!
        Me.Line6.Y2 = 1.308!
        '
        'Line7
        '
        Me.Line7.Height = 0.232!
        Me.Line7.Left = 5.002!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 1.331!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 5.002!
        Me.Line7.X2 = 5.002!
        Me.Line7.Y1 = 1.563!
        Me.Line7.Y2 = 1.331!
        '
        'Line8
        '
        Me.Line8.Height = 0.25!
        Me.Line8.Left = 3.96!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 1.312!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 3.96!
        Me.Line8.X2 = 3.96!
        Me.Line8.Y1 = 1.562!
        Me.Line8.Y2 = 1.312!
        '
        'Line9
        '
        Me.Line9.Height = 0.25!
        Me.Line9.Left = 3.412!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 1.308!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 3.412!
        Me.Line9.X2 = 3.412!
        Me.Line9.Y1 = 1.558!
        Me.Line9.Y2 = 1.308!
        '
        'Line10
        '
        Me.Line10.Height = 0.25!
        Me.Line10.Left = 2.704!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 1.312!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 2.704!
        Me.Line10.X2 = 2.704!
        Me.Line10.Y1 = 1.562!
        Me.Line10.Y2 = 1.312!
        '
        'Line11
        '
        Me.Line11.Height = 0.25!
        Me.Line11.Left = 2.18!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 1.308!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 2.18!
        Me.Line11.X2 = 2.18!
        Me.Line11.Y1 = 1.558!
        Me.Line11.Y2 = 1.308!
        '
        'Line12
        '
        Me.Line12.Height = 0.25!
        Me.Line12.Left = 0.3330002!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 1.308!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 0.3330002!
        Me.Line12.X2 = 0.3330002!
        Me.Line12.Y1 = 1.558!
        Me.Line12.Y2 = 1.308!
        '
        'Label1
        '
        Me.Label1.Height = 0.1669!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.3870001!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "CID"
        Me.Label1.Top = 1.361!
        Me.Label1.Width = 0.4669999!
        '
        'Line2
        '
        Me.Line2.Height = 0.25!
        Me.Line2.Left = 0.8540001!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.313!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 0.8540001!
        Me.Line2.X2 = 0.8540001!
        Me.Line2.Y1 = 1.563!
        Me.Line2.Y2 = 1.313!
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
        'RosterReport_FENRONOR
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptRoster]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.1!
        Me.PageSettings.Margins.Right = 0.1!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.8!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading" &
            "2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTuesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFriday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWednesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtThursday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeekStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBirthDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtMonday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTuesday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtWednesday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtThursday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFriday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCounter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents WeekStartHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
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
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Detailbox As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
