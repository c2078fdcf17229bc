<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AverageDailyAttendanceReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line204 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box269 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label270 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line271 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label272 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtEnrolledDays As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPresent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtExcusedAbsences As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFullTimePlus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAttendedDays As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFullTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtThreeQuarterTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHalfTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtUnExcusedAbsences As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAverageDailyAttendance As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOutputType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lnTop_Detail As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalChildren As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents lblScheduledHours As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblActualHours As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblProgramCode As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFullTimePlus As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFullTime As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblThreeQuarterTime As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblHalfTime As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label318 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label319 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label320 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label367 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label375 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label378 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label374 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Text365 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtGrandTotalCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtDateRange As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AverageDailyAttendanceReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDateRange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line204 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box269 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label270 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line271 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label272 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtEnrolledDays = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPresent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtExcusedAbsences = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFullTimePlus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAttendedDays = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFullTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtThreeQuarterTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHalfTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUnExcusedAbsences = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAverageDailyAttendance = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOutputType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lnTop_Detail = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalChildren = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtGrandTotalCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text365 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblScheduledHours = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblActualHours = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblProgramCode = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFullTimePlus = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFullTime = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblThreeQuarterTime = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHalfTime = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label318 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label319 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label320 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label367 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label375 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label378 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label374 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label272, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnrolledDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPresent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExcusedAbsences, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimePlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAttendedDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThreeQuarterTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHalfTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnExcusedAbsences, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAverageDailyAttendance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOutputType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalChildren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotalCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblScheduledHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblActualHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFullTimePlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFullTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblThreeQuarterTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHalfTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label231, Me.txtDateRange, Me.Line204, Me.Box269, Me.Label270, Me.Line271, Me.Label272, Me.txtStartDate, Me.txtStopDate})
        Me.PageHeader.Height = 0.6355833!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label231
        '
        Me.Label231.Height = 0.25!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 0!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center"
        Me.Label231.Tag = ""
        Me.Label231.Text = "Average Daily Attendance Report"
        Me.Label231.Top = 0.021!
        Me.Label231.Width = 10.5!
        '
        'txtDateRange
        '
        Me.txtDateRange.Height = 0.2083333!
        Me.txtDateRange.Left = 0!
        Me.txtDateRange.Name = "txtDateRange"
        Me.txtDateRange.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-align: center"
        Me.txtDateRange.Tag = ""
        Me.txtDateRange.Text = "=DateRage"
        Me.txtDateRange.Top = 0.3125!
        Me.txtDateRange.Width = 10.47917!
        '
        'Line204
        '
        Me.Line204.Height = 0!
        Me.Line204.Left = 0!
        Me.Line204.LineWeight = 2.0!
        Me.Line204.Name = "Line204"
        Me.Line204.Tag = ""
        Me.Line204.Top = 0.6145833!
        Me.Line204.Width = 10.48958!
        Me.Line204.X1 = 0!
        Me.Line204.X2 = 10.48958!
        Me.Line204.Y1 = 0.6145833!
        Me.Line204.Y2 = 0.6145833!
        '
        'Box269
        '
        Me.Box269.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box269.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box269.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box269.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box269.Height = 0.5729167!
        Me.Box269.Left = 8.322917!
        Me.Box269.Name = "Box269"
        Me.Box269.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box269.Tag = ""
        Me.Box269.Top = 0!
        Me.Box269.Width = 2.145833!
        '
        'Label270
        '
        Me.Label270.Height = 0.5208333!
        Me.Label270.HyperLink = Nothing
        Me.Label270.Left = 8.354167!
        Me.Label270.Name = "Label270"
        Me.Label270.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label270.Tag = ""
        Me.Label270.Text = "KEY"
        Me.Label270.Top = 0.0625!
        Me.Label270.Width = 0.125!
        '
        'Line271
        '
        Me.Line271.Height = 0.5729167!
        Me.Line271.Left = 8.53125!
        Me.Line271.LineWeight = 1.0!
        Me.Line271.Name = "Line271"
        Me.Line271.Tag = ""
        Me.Line271.Top = 0!
        Me.Line271.Width = 0!
        Me.Line271.X1 = 8.53125!
        Me.Line271.X2 = 8.53125!
        Me.Line271.Y1 = 0!
        Me.Line271.Y2 = 0.5729167!
        '
        'Label272
        '
        Me.Label272.Height = 0.5520833!
        Me.Label272.HyperLink = Nothing
        Me.Label272.Left = 8.59375!
        Me.Label272.Name = "Label272"
        Me.Label272.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label272.Tag = ""
        Me.Label272.Text = "Time Categories - Enrolled Time" & vbCrLf & "Present - Attendance Time" & vbCrLf & "Absences - Attendance Time"
        Me.Label272.Top = 0.02083333!
        Me.Label272.Width = 1.822917!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.2083333!
        Me.txtStartDate.Left = 0.01!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-align: center"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 0.771!
        Me.txtStartDate.Visible = False
        Me.txtStartDate.Width = 2.198!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.2083333!
        Me.txtStopDate.Left = 2.208!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-align: center"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 0.771!
        Me.txtStopDate.Visible = False
        Me.txtStopDate.Width = 2.198!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtEnrolledDays, Me.txtPresent, Me.txtExcusedAbsences, Me.txtProgramCode, Me.txtFullTimePlus, Me.txtAttendedDays, Me.txtFullTime, Me.txtThreeQuarterTime, Me.txtHalfTime, Me.txtUnExcusedAbsences, Me.txtAverageDailyAttendance, Me.txtProgramName, Me.txtProviderName, Me.txtOutputType, Me.lnTop_Detail, Me.Text14, Me.txtTotalChildren})
        Me.Detail.Height = 0.1667!
        Me.Detail.Name = "Detail"
        '
        'txtEnrolledDays
        '
        Me.txtEnrolledDays.DataField = "EnrolledDays"
        Me.txtEnrolledDays.Height = 0.1666667!
        Me.txtEnrolledDays.Left = 6.875!
        Me.txtEnrolledDays.Name = "txtEnrolledDays"
        Me.txtEnrolledDays.OutputFormat = resources.GetString("txtEnrolledDays.OutputFormat")
        Me.txtEnrolledDays.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtEnrolledDays.Tag = ""
        Me.txtEnrolledDays.Text = "EnrolledDays"
        Me.txtEnrolledDays.Top = 0!
        Me.txtEnrolledDays.Width = 0.5!
        '
        'txtPresent
        '
        Me.txtPresent.DataField = "Present"
        Me.txtPresent.Height = 0.1666667!
        Me.txtPresent.Left = 7.458333!
        Me.txtPresent.Name = "txtPresent"
        Me.txtPresent.OutputFormat = resources.GetString("txtPresent.OutputFormat")
        Me.txtPresent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtPresent.Tag = ""
        Me.txtPresent.Text = "Present"
        Me.txtPresent.Top = 0!
        Me.txtPresent.Width = 0.5!
        '
        'txtExcusedAbsences
        '
        Me.txtExcusedAbsences.DataField = "ExcusedAbsences"
        Me.txtExcusedAbsences.Height = 0.1666667!
        Me.txtExcusedAbsences.Left = 8.041667!
        Me.txtExcusedAbsences.Name = "txtExcusedAbsences"
        Me.txtExcusedAbsences.OutputFormat = resources.GetString("txtExcusedAbsences.OutputFormat")
        Me.txtExcusedAbsences.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtExcusedAbsences.Tag = ""
        Me.txtExcusedAbsences.Text = "ExcusedAbsences"
        Me.txtExcusedAbsences.Top = 0!
        Me.txtExcusedAbsences.Width = 0.5!
        '
        'txtProgramCode
        '
        Me.txtProgramCode.DataField = "ProgramCode"
        Me.txtProgramCode.Height = 0.1666667!
        Me.txtProgramCode.Left = 2.083333!
        Me.txtProgramCode.Name = "txtProgramCode"
        Me.txtProgramCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProgramCode.Tag = ""
        Me.txtProgramCode.Text = "ProgramCode"
        Me.txtProgramCode.Top = 0!
        Me.txtProgramCode.Width = 0.5416667!
        '
        'txtFullTimePlus
        '
        Me.txtFullTimePlus.DataField = "FullTimePlus"
        Me.txtFullTimePlus.Height = 0.1666667!
        Me.txtFullTimePlus.Left = 5.375!
        Me.txtFullTimePlus.Name = "txtFullTimePlus"
        Me.txtFullTimePlus.OutputFormat = resources.GetString("txtFullTimePlus.OutputFormat")
        Me.txtFullTimePlus.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtFullTimePlus.Tag = ""
        Me.txtFullTimePlus.Text = "FullTimePlus"
        Me.txtFullTimePlus.Top = 0!
        Me.txtFullTimePlus.Width = 0.28125!
        '
        'txtAttendedDays
        '
        Me.txtAttendedDays.DataField = "AttendanceDays"
        Me.txtAttendedDays.Height = 0.1666667!
        Me.txtAttendedDays.Left = 8.645833!
        Me.txtAttendedDays.Name = "txtAttendedDays"
        Me.txtAttendedDays.OutputFormat = resources.GetString("txtAttendedDays.OutputFormat")
        Me.txtAttendedDays.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtAttendedDays.Tag = ""
        Me.txtAttendedDays.Text = "AttendanceDays"
        Me.txtAttendedDays.Top = 0!
        Me.txtAttendedDays.Width = 0.5!
        '
        'txtFullTime
        '
        Me.txtFullTime.DataField = "FullTime"
        Me.txtFullTime.Height = 0.1666667!
        Me.txtFullTime.Left = 5.791667!
        Me.txtFullTime.Name = "txtFullTime"
        Me.txtFullTime.OutputFormat = resources.GetString("txtFullTime.OutputFormat")
        Me.txtFullTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtFullTime.Tag = ""
        Me.txtFullTime.Text = "FullTime"
        Me.txtFullTime.Top = 0!
        Me.txtFullTime.Width = 0.28125!
        '
        'txtThreeQuarterTime
        '
        Me.txtThreeQuarterTime.DataField = "ThreeQuarterTime"
        Me.txtThreeQuarterTime.Height = 0.1666667!
        Me.txtThreeQuarterTime.Left = 6.166667!
        Me.txtThreeQuarterTime.Name = "txtThreeQuarterTime"
        Me.txtThreeQuarterTime.OutputFormat = resources.GetString("txtThreeQuarterTime.OutputFormat")
        Me.txtThreeQuarterTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtThreeQuarterTime.Tag = ""
        Me.txtThreeQuarterTime.Text = "ThreeQuarterTime"
        Me.txtThreeQuarterTime.Top = 0!
        Me.txtThreeQuarterTime.Width = 0.28125!
        '
        'txtHalfTime
        '
        Me.txtHalfTime.DataField = "HalfTime"
        Me.txtHalfTime.Height = 0.1666667!
        Me.txtHalfTime.Left = 6.541667!
        Me.txtHalfTime.Name = "txtHalfTime"
        Me.txtHalfTime.OutputFormat = resources.GetString("txtHalfTime.OutputFormat")
        Me.txtHalfTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtHalfTime.Tag = ""
        Me.txtHalfTime.Text = "HalfTime"
        Me.txtHalfTime.Top = 0!
        Me.txtHalfTime.Width = 0.28125!
        '
        'txtUnExcusedAbsences
        '
        Me.txtUnExcusedAbsences.DataField = "UnexcusedAbsences"
        Me.txtUnExcusedAbsences.Height = 0.1666667!
        Me.txtUnExcusedAbsences.Left = 9.208333!
        Me.txtUnExcusedAbsences.Name = "txtUnExcusedAbsences"
        Me.txtUnExcusedAbsences.OutputFormat = resources.GetString("txtUnExcusedAbsences.OutputFormat")
        Me.txtUnExcusedAbsences.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtUnExcusedAbsences.Tag = ""
        Me.txtUnExcusedAbsences.Text = "UnexcusedAbsences"
        Me.txtUnExcusedAbsences.Top = 0!
        Me.txtUnExcusedAbsences.Width = 0.625!
        '
        'txtAverageDailyAttendance
        '
        Me.txtAverageDailyAttendance.DataField = "AverageDailyAttendance"
        Me.txtAverageDailyAttendance.Height = 0.1666667!
        Me.txtAverageDailyAttendance.Left = 9.875!
        Me.txtAverageDailyAttendance.Name = "txtAverageDailyAttendance"
        Me.txtAverageDailyAttendance.OutputFormat = resources.GetString("txtAverageDailyAttendance.OutputFormat")
        Me.txtAverageDailyAttendance.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtAverageDailyAttendance.Tag = ""
        Me.txtAverageDailyAttendance.Text = "AverageDailyAttendance"
        Me.txtAverageDailyAttendance.Top = 0!
        Me.txtAverageDailyAttendance.Width = 0.5833333!
        '
        'txtProgramName
        '
        Me.txtProgramName.DataField = "ProgramName"
        Me.txtProgramName.Height = 0.1666667!
        Me.txtProgramName.Left = 2.666667!
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProgramName.Tag = ""
        Me.txtProgramName.Text = "ProgramName"
        Me.txtProgramName.Top = 0!
        Me.txtProgramName.Width = 2.125!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 0!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0!
        Me.txtProviderName.Width = 2.041667!
        '
        'txtOutputType
        '
        Me.txtOutputType.DataField = "OutputType"
        Me.txtOutputType.Height = 0.1666667!
        Me.txtOutputType.Left = 10.375!
        Me.txtOutputType.Name = "txtOutputType"
        Me.txtOutputType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtOutputType.Tag = "Hide"
        Me.txtOutputType.Text = "OutputType"
        Me.txtOutputType.Top = 0!
        Me.txtOutputType.Visible = False
        Me.txtOutputType.Width = 0.03125!
        '
        'lnTop_Detail
        '
        Me.lnTop_Detail.Height = 0!
        Me.lnTop_Detail.Left = 0!
        Me.lnTop_Detail.LineWeight = 0!
        Me.lnTop_Detail.Name = "lnTop_Detail"
        Me.lnTop_Detail.Tag = ""
        Me.lnTop_Detail.Top = 0.1666667!
        Me.lnTop_Detail.Width = 10.47917!
        Me.lnTop_Detail.X1 = 0!
        Me.lnTop_Detail.X2 = 10.47917!
        Me.lnTop_Detail.Y1 = 0.1666667!
        Me.lnTop_Detail.Y2 = 0.1666667!
        '
        'Text14
        '
        Me.Text14.DataField = "OperationalDays"
        Me.Text14.Height = 0.1666667!
        Me.Text14.Left = 10.41667!
        Me.Text14.Name = "Text14"
        Me.Text14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Text14.Tag = "Hide"
        Me.Text14.Text = "OperationalDays"
        Me.Text14.Top = 0!
        Me.Text14.Visible = False
        Me.Text14.Width = 0.04166668!
        '
        'txtTotalChildren
        '
        Me.txtTotalChildren.DataField = "TotalChildren"
        Me.txtTotalChildren.Height = 0.1666667!
        Me.txtTotalChildren.Left = 4.833333!
        Me.txtTotalChildren.Name = "txtTotalChildren"
        Me.txtTotalChildren.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtTotalChildren.Tag = ""
        Me.txtTotalChildren.Text = "TotalChildren"
        Me.txtTotalChildren.Top = 0!
        Me.txtTotalChildren.Width = 0.4583333!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label15, Me.Line4})
        Me.PageFooter.Height = 0.1875!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0!
        Me.Line4.Width = 10.47917!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 10.47917!
        Me.Line4.Y1 = 0!
        Me.Line4.Y2 = 0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{RunDateTime:MMMM d, yyyy}"
        Me.ReportInfo1.Height = 0.1875!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 8pt; font-style: italic; ddo-char-set: 1"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 3.5!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1667!
        Me.ReportInfo2.Left = 6.604!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-family: Times New Roman; font-size: 8pt; font-style: italic; text-align: right; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 3.8333!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtGrandTotalCount, Me.Text365})
        Me.ReportFooter.Height = 0.2!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtGrandTotalCount
        '
        Me.txtGrandTotalCount.DataField = "GrandTotalCount"
        Me.txtGrandTotalCount.Height = 0.2!
        Me.txtGrandTotalCount.Left = 4.792!
        Me.txtGrandTotalCount.Name = "txtGrandTotalCount"
        Me.txtGrandTotalCount.Style = "font-size: 9.75pt; font-weight: bold; text-align: center"
        Me.txtGrandTotalCount.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Max
        Me.txtGrandTotalCount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtGrandTotalCount.Text = "GrandTotalCount"
        Me.txtGrandTotalCount.Top = 0!
        Me.txtGrandTotalCount.Width = 0.5!
        '
        'Text365
        '
        Me.Text365.Height = 0.1666667!
        Me.Text365.Left = 0!
        Me.Text365.Name = "Text365"
        Me.Text365.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Text365.Tag = ""
        Me.Text365.Text = "Grand Total Number of Children:"
        Me.Text365.Top = 0!
        Me.Text365.Width = 2.375!
        '
        'GroupHeader
        '
        Me.GroupHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblScheduledHours, Me.lblActualHours, Me.lblProgramCode, Me.lblFullTimePlus, Me.lblFullTime, Me.lblThreeQuarterTime, Me.lblHalfTime, Me.Label318, Me.Label319, Me.Label320, Me.Label367, Me.Label375, Me.Label378, Me.Label7, Me.Label374})
        Me.GroupHeader.Height = 0.3333333!
        Me.GroupHeader.Name = "GroupHeader"
        '
        'lblScheduledHours
        '
        Me.lblScheduledHours.Height = 0.3333333!
        Me.lblScheduledHours.HyperLink = Nothing
        Me.lblScheduledHours.Left = 6.875!
        Me.lblScheduledHours.Name = "lblScheduledHours"
        Me.lblScheduledHours.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.lblScheduledHours.Tag = ""
        Me.lblScheduledHours.Text = "Enrolled Days"
        Me.lblScheduledHours.Top = 0!
        Me.lblScheduledHours.Width = 0.5!
        '
        'lblActualHours
        '
        Me.lblActualHours.Height = 0.2083333!
        Me.lblActualHours.HyperLink = Nothing
        Me.lblActualHours.Left = 7.458333!
        Me.lblActualHours.Name = "lblActualHours"
        Me.lblActualHours.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.lblActualHours.Tag = ""
        Me.lblActualHours.Text = "Present"
        Me.lblActualHours.Top = 0.125!
        Me.lblActualHours.Width = 0.5!
        '
        'lblProgramCode
        '
        Me.lblProgramCode.Height = 0.3333333!
        Me.lblProgramCode.HyperLink = Nothing
        Me.lblProgramCode.Left = 2.083333!
        Me.lblProgramCode.Name = "lblProgramCode"
        Me.lblProgramCode.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblProgramCode.Tag = ""
        Me.lblProgramCode.Text = "Program Code"
        Me.lblProgramCode.Top = 0!
        Me.lblProgramCode.Width = 0.5416667!
        '
        'lblFullTimePlus
        '
        Me.lblFullTimePlus.Height = 0.15625!
        Me.lblFullTimePlus.HyperLink = Nothing
        Me.lblFullTimePlus.Left = 5.416667!
        Me.lblFullTimePlus.Name = "lblFullTimePlus"
        Me.lblFullTimePlus.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.lblFullTimePlus.Tag = ""
        Me.lblFullTimePlus.Text = "FT+"
        Me.lblFullTimePlus.Top = 0.1666667!
        Me.lblFullTimePlus.Width = 0.25!
        '
        'lblFullTime
        '
        Me.lblFullTime.Height = 0.15625!
        Me.lblFullTime.HyperLink = Nothing
        Me.lblFullTime.Left = 5.802083!
        Me.lblFullTime.Name = "lblFullTime"
        Me.lblFullTime.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.lblFullTime.Tag = ""
        Me.lblFullTime.Text = "FT"
        Me.lblFullTime.Top = 0.1666667!
        Me.lblFullTime.Width = 0.25!
        '
        'lblThreeQuarterTime
        '
        Me.lblThreeQuarterTime.Height = 0.15625!
        Me.lblThreeQuarterTime.HyperLink = Nothing
        Me.lblThreeQuarterTime.Left = 6.177083!
        Me.lblThreeQuarterTime.Name = "lblThreeQuarterTime"
        Me.lblThreeQuarterTime.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.lblThreeQuarterTime.Tag = ""
        Me.lblThreeQuarterTime.Text = "3/4"
        Me.lblThreeQuarterTime.Top = 0.1666667!
        Me.lblThreeQuarterTime.Width = 0.25!
        '
        'lblHalfTime
        '
        Me.lblHalfTime.Height = 0.15625!
        Me.lblHalfTime.HyperLink = Nothing
        Me.lblHalfTime.Left = 6.552778!
        Me.lblHalfTime.Name = "lblHalfTime"
        Me.lblHalfTime.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.lblHalfTime.Tag = ""
        Me.lblHalfTime.Text = "1/2"
        Me.lblHalfTime.Top = 0.1666667!
        Me.lblHalfTime.Width = 0.25!
        '
        'Label318
        '
        Me.Label318.Height = 0.3333333!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 8.03125!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label318.Tag = ""
        Me.Label318.Text = "Excused Absences"
        Me.Label318.Top = 0!
        Me.Label318.Width = 0.59375!
        '
        'Label319
        '
        Me.Label319.Height = 0.3333333!
        Me.Label319.HyperLink = Nothing
        Me.Label319.Left = 8.645833!
        Me.Label319.Name = "Label319"
        Me.Label319.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label319.Tag = ""
        Me.Label319.Text = "Attended Days"
        Me.Label319.Top = 0!
        Me.Label319.Width = 0.5!
        '
        'Label320
        '
        Me.Label320.Height = 0.3333333!
        Me.Label320.HyperLink = Nothing
        Me.Label320.Left = 9.208333!
        Me.Label320.Name = "Label320"
        Me.Label320.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label320.Tag = ""
        Me.Label320.Text = "Unexcused Absences"
        Me.Label320.Top = 0!
        Me.Label320.Width = 0.625!
        '
        'Label367
        '
        Me.Label367.Height = 0.1666667!
        Me.Label367.HyperLink = Nothing
        Me.Label367.Left = 5.375!
        Me.Label367.Name = "Label367"
        Me.Label367.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label367.Tag = ""
        Me.Label367.Text = "---- Enrolled Category ----"
        Me.Label367.Top = 0!
        Me.Label367.Width = 1.416667!
        '
        'Label375
        '
        Me.Label375.Height = 0.3333333!
        Me.Label375.HyperLink = Nothing
        Me.Label375.Left = 9.875!
        Me.Label375.Name = "Label375"
        Me.Label375.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label375.Tag = ""
        Me.Label375.Text = "Avg Daily" & vbCrLf & "Attend."
        Me.Label375.Top = 0!
        Me.Label375.Width = 0.5625!
        '
        'Label378
        '
        Me.Label378.Height = 0.3333333!
        Me.Label378.HyperLink = Nothing
        Me.Label378.Left = 2.666667!
        Me.Label378.Name = "Label378"
        Me.Label378.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label378.Tag = ""
        Me.Label378.Text = vbCrLf & "Program Name"
        Me.Label378.Top = 0!
        Me.Label378.Width = 2.125!
        '
        'Label7
        '
        Me.Label7.Height = 0.3333333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = vbCrLf & "Provider Name"
        Me.Label7.Top = 0!
        Me.Label7.Width = 2.041667!
        '
        'Label374
        '
        Me.Label374.Height = 0.3333333!
        Me.Label374.HyperLink = Nothing
        Me.Label374.Left = 4.833333!
        Me.Label374.Name = "Label374"
        Me.Label374.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label374.Tag = ""
        Me.Label374.Text = "Child" & vbCrLf & "Count"
        Me.Label374.Top = 0!
        Me.Label374.Width = 0.4583333!
        '
        'GroupFooter
        '
        Me.GroupFooter.Height = 0!
        Me.GroupFooter.Name = "GroupFooter"
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.5991!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: normal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.0184208!
        Me.Label15.Width = 1.3021!
        '
        'AverageDailyAttendanceReport
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.5003!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label272, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnrolledDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPresent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExcusedAbsences, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimePlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAttendedDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtThreeQuarterTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHalfTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnExcusedAbsences, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAverageDailyAttendance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOutputType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalChildren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotalCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblScheduledHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblActualHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFullTimePlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFullTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblThreeQuarterTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHalfTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label320, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label374, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
