Partial Public Class AttendanceSummaryReport
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSummaryReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDateRange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line204 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box269 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label270 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line271 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label272 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtTotalDays = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEnrolledDays = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPresent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtExcusedAbsences = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialNeedCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFullTimePlus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAttendedDays = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFullTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtThreeQuarterTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHalfTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUnExcusedAbsences = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUnAdjustedCDEs = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNonReimbersedDays = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNonErolledDays = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Text365 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGrandTotalCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AgencyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AgencyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox35 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox36 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox38 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox40 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox41 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox42 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox43 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox46 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox47 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox50 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox49 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox51 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProgramCodeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramCodeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox44 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox45 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AgencyNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.AgencyNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox52 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox53 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox54 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox55 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox56 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox57 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox58 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox59 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox60 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox61 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox62 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox63 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox64 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox65 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label272, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnrolledDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPresent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExcusedAbsences, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialNeedCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimePlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAttendedDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThreeQuarterTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHalfTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnExcusedAbsences, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnAdjustedCDEs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNonReimbersedDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNonErolledDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotalCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label231, Me.txtDateRange, Me.Line204, Me.Box269, Me.Label270, Me.Line271, Me.Label272})
        Me.PageHeader.Height = 0.6666667!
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
        Me.Label231.Text = "Attendance Summary Report"
        Me.Label231.Top = 0.02083333!
        Me.Label231.Width = 10.5!
        '
        'txtDateRange
        '
        Me.txtDateRange.DataField = "DateRange"
        Me.txtDateRange.Height = 0.2083333!
        Me.txtDateRange.Left = 0!
        Me.txtDateRange.Name = "txtDateRange"
        Me.txtDateRange.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-" &
    "align: center"
        Me.txtDateRange.Tag = ""
        Me.txtDateRange.Text = "=[StartDate] & "" to "" & [StopDate]"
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
        Me.Box269.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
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
        Me.Label270.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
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
        Me.Label272.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label272.Tag = ""
        Me.Label272.Text = "(V) - Variable Schedule" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time Categories - Enrolled Time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Present - Attendance Time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Absences - Attendance Time" &
    ""
        Me.Label272.Top = 0.02083333!
        Me.Label272.Width = 1.822917!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTotalDays, Me.txtGrandTotal, Me.txtChildName, Me.txtEnrolledDays, Me.txtPresent, Me.txtExcusedAbsences, Me.txtProgramCode, Me.txtSpecialNeedCode, Me.txtFullTimePlus, Me.txtAttendedDays, Me.txtFullTime, Me.txtThreeQuarterTime, Me.txtHalfTime, Me.txtUnExcusedAbsences, Me.txtUnAdjustedCDEs, Me.txtNonReimbersedDays, Me.txtNonErolledDays})
        Me.Detail.Height = 0.2083333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtTotalDays
        '
        Me.txtTotalDays.DataField = "TotalDays"
        Me.txtTotalDays.Height = 0.1666667!
        Me.txtTotalDays.Left = 9.957639!
        Me.txtTotalDays.Name = "txtTotalDays"
        Me.txtTotalDays.OutputFormat = resources.GetString("txtTotalDays.OutputFormat")
        Me.txtTotalDays.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtTotalDays.Tag = ""
        Me.txtTotalDays.Text = "TotalDays"
        Me.txtTotalDays.Top = 0!
        Me.txtTotalDays.Width = 0.375!
        '
        'txtGrandTotal
        '
        Me.txtGrandTotal.DataField = "GrandTotalCount"
        Me.txtGrandTotal.DistinctField = ""
        Me.txtGrandTotal.Height = 0.1666667!
        Me.txtGrandTotal.Left = 9.875!
        Me.txtGrandTotal.Name = "txtGrandTotal"
        Me.txtGrandTotal.Style = "background-color: Turquoise; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtGrandTotal.SummaryGroup = ""
        Me.txtGrandTotal.Tag = ""
        Me.txtGrandTotal.Text = "GrandTotalCount"
        Me.txtGrandTotal.Top = 0!
        Me.txtGrandTotal.Visible = False
        Me.txtGrandTotal.Width = 0.5416667!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0!
        Me.txtChildName.Width = 2.375!
        '
        'txtEnrolledDays
        '
        Me.txtEnrolledDays.DataField = "EnrolledDays"
        Me.txtEnrolledDays.Height = 0.1666667!
        Me.txtEnrolledDays.Left = 5.125!
        Me.txtEnrolledDays.Name = "txtEnrolledDays"
        Me.txtEnrolledDays.OutputFormat = resources.GetString("txtEnrolledDays.OutputFormat")
        Me.txtEnrolledDays.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtEnrolledDays.Tag = ""
        Me.txtEnrolledDays.Text = "EnrolledDays"
        Me.txtEnrolledDays.Top = 0!
        Me.txtEnrolledDays.Width = 0.5!
        '
        'txtPresent
        '
        Me.txtPresent.DataField = "Present"
        Me.txtPresent.Height = 0.1666667!
        Me.txtPresent.Left = 5.708333!
        Me.txtPresent.Name = "txtPresent"
        Me.txtPresent.OutputFormat = resources.GetString("txtPresent.OutputFormat")
        Me.txtPresent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtPresent.Tag = ""
        Me.txtPresent.Text = "Present"
        Me.txtPresent.Top = 0!
        Me.txtPresent.Width = 0.5!
        '
        'txtExcusedAbsences
        '
        Me.txtExcusedAbsences.DataField = "ExcusedAbsences"
        Me.txtExcusedAbsences.Height = 0.1666667!
        Me.txtExcusedAbsences.Left = 6.291667!
        Me.txtExcusedAbsences.Name = "txtExcusedAbsences"
        Me.txtExcusedAbsences.OutputFormat = resources.GetString("txtExcusedAbsences.OutputFormat")
        Me.txtExcusedAbsences.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtExcusedAbsences.Tag = ""
        Me.txtExcusedAbsences.Text = "ExcusedAbsences"
        Me.txtExcusedAbsences.Top = 0!
        Me.txtExcusedAbsences.Width = 0.5!
        '
        'txtProgramCode
        '
        Me.txtProgramCode.DataField = "ProgramCode"
        Me.txtProgramCode.Height = 0.1666667!
        Me.txtProgramCode.Left = 2.5!
        Me.txtProgramCode.Name = "txtProgramCode"
        Me.txtProgramCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtProgramCode.Tag = ""
        Me.txtProgramCode.Text = "ProgramCode"
        Me.txtProgramCode.Top = 0!
        Me.txtProgramCode.Width = 0.5416667!
        '
        'txtSpecialNeedCode
        '
        Me.txtSpecialNeedCode.DataField = "SpecialNeedCode"
        Me.txtSpecialNeedCode.Height = 0.1666667!
        Me.txtSpecialNeedCode.Left = 3.125!
        Me.txtSpecialNeedCode.Name = "txtSpecialNeedCode"
        Me.txtSpecialNeedCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtSpecialNeedCode.Tag = ""
        Me.txtSpecialNeedCode.Text = "SpecialNeedCode"
        Me.txtSpecialNeedCode.Top = 0!
        Me.txtSpecialNeedCode.Width = 0.4159722!
        '
        'txtFullTimePlus
        '
        Me.txtFullTimePlus.DataField = "FullTimePlus"
        Me.txtFullTimePlus.Height = 0.1666667!
        Me.txtFullTimePlus.Left = 3.625!
        Me.txtFullTimePlus.Name = "txtFullTimePlus"
        Me.txtFullTimePlus.OutputFormat = resources.GetString("txtFullTimePlus.OutputFormat")
        Me.txtFullTimePlus.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtFullTimePlus.Tag = ""
        Me.txtFullTimePlus.Text = "FullTimePlus"
        Me.txtFullTimePlus.Top = 0!
        Me.txtFullTimePlus.Width = 0.28125!
        '
        'txtAttendedDays
        '
        Me.txtAttendedDays.DataField = "AttendanceDays"
        Me.txtAttendedDays.Height = 0.1666667!
        Me.txtAttendedDays.Left = 6.895833!
        Me.txtAttendedDays.Name = "txtAttendedDays"
        Me.txtAttendedDays.OutputFormat = resources.GetString("txtAttendedDays.OutputFormat")
        Me.txtAttendedDays.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtAttendedDays.Tag = ""
        Me.txtAttendedDays.Text = "AttendanceDays"
        Me.txtAttendedDays.Top = 0!
        Me.txtAttendedDays.Width = 0.5!
        '
        'txtFullTime
        '
        Me.txtFullTime.DataField = "FullTime"
        Me.txtFullTime.Height = 0.1666667!
        Me.txtFullTime.Left = 4.041667!
        Me.txtFullTime.Name = "txtFullTime"
        Me.txtFullTime.OutputFormat = resources.GetString("txtFullTime.OutputFormat")
        Me.txtFullTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtFullTime.Tag = ""
        Me.txtFullTime.Text = "FullTime"
        Me.txtFullTime.Top = 0!
        Me.txtFullTime.Width = 0.28125!
        '
        'txtThreeQuarterTime
        '
        Me.txtThreeQuarterTime.DataField = "ThreeQuarterTime"
        Me.txtThreeQuarterTime.Height = 0.1666667!
        Me.txtThreeQuarterTime.Left = 4.416667!
        Me.txtThreeQuarterTime.Name = "txtThreeQuarterTime"
        Me.txtThreeQuarterTime.OutputFormat = resources.GetString("txtThreeQuarterTime.OutputFormat")
        Me.txtThreeQuarterTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtThreeQuarterTime.Tag = ""
        Me.txtThreeQuarterTime.Text = "ThreeQuarterTime"
        Me.txtThreeQuarterTime.Top = 0!
        Me.txtThreeQuarterTime.Width = 0.28125!
        '
        'txtHalfTime
        '
        Me.txtHalfTime.DataField = "HalfTime"
        Me.txtHalfTime.Height = 0.1666667!
        Me.txtHalfTime.Left = 4.791667!
        Me.txtHalfTime.Name = "txtHalfTime"
        Me.txtHalfTime.OutputFormat = resources.GetString("txtHalfTime.OutputFormat")
        Me.txtHalfTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtHalfTime.Tag = ""
        Me.txtHalfTime.Text = "HalfTime"
        Me.txtHalfTime.Top = 0!
        Me.txtHalfTime.Width = 0.28125!
        '
        'txtUnExcusedAbsences
        '
        Me.txtUnExcusedAbsences.DataField = "UnexcusedAbsences"
        Me.txtUnExcusedAbsences.Height = 0.1666667!
        Me.txtUnExcusedAbsences.Left = 7.5!
        Me.txtUnExcusedAbsences.Name = "txtUnExcusedAbsences"
        Me.txtUnExcusedAbsences.OutputFormat = resources.GetString("txtUnExcusedAbsences.OutputFormat")
        Me.txtUnExcusedAbsences.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtUnExcusedAbsences.Tag = ""
        Me.txtUnExcusedAbsences.Text = "UnexcusedAbsences"
        Me.txtUnExcusedAbsences.Top = 0!
        Me.txtUnExcusedAbsences.Width = 0.625!
        '
        'txtUnAdjustedCDEs
        '
        Me.txtUnAdjustedCDEs.DataField = "UnadjustedCDEs"
        Me.txtUnAdjustedCDEs.Height = 0.1666667!
        Me.txtUnAdjustedCDEs.Left = 8.208333!
        Me.txtUnAdjustedCDEs.Name = "txtUnAdjustedCDEs"
        Me.txtUnAdjustedCDEs.OutputFormat = resources.GetString("txtUnAdjustedCDEs.OutputFormat")
        Me.txtUnAdjustedCDEs.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtUnAdjustedCDEs.Tag = ""
        Me.txtUnAdjustedCDEs.Text = "UnadjustedCDEs"
        Me.txtUnAdjustedCDEs.Top = 0!
        Me.txtUnAdjustedCDEs.Width = 0.625!
        '
        'txtNonReimbersedDays
        '
        Me.txtNonReimbersedDays.DataField = "NonReimbursedDays"
        Me.txtNonReimbersedDays.Height = 0.1666667!
        Me.txtNonReimbersedDays.Left = 8.915972!
        Me.txtNonReimbersedDays.Name = "txtNonReimbersedDays"
        Me.txtNonReimbersedDays.OutputFormat = resources.GetString("txtNonReimbersedDays.OutputFormat")
        Me.txtNonReimbersedDays.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtNonReimbersedDays.Tag = ""
        Me.txtNonReimbersedDays.Text = "NonReimbursedDays"
        Me.txtNonReimbersedDays.Top = 0!
        Me.txtNonReimbersedDays.Width = 0.4159722!
        '
        'txtNonErolledDays
        '
        Me.txtNonErolledDays.DataField = "NonEnrollmentDays"
        Me.txtNonErolledDays.Height = 0.1666667!
        Me.txtNonErolledDays.Left = 9.457639!
        Me.txtNonErolledDays.Name = "txtNonErolledDays"
        Me.txtNonErolledDays.OutputFormat = resources.GetString("txtNonErolledDays.OutputFormat")
        Me.txtNonErolledDays.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtNonErolledDays.Tag = ""
        Me.txtNonErolledDays.Text = "NonEnrollmentDays"
        Me.txtNonErolledDays.Top = 0!
        Me.txtNonErolledDays.Width = 0.375!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label15, Me.TextBox52})
        Me.PageFooter.Height = 0.4291667!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0!
        Me.Line32.Left = 0!
        Me.Line32.LineWeight = 0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.1666667!
        Me.Line32.Width = 10.47917!
        Me.Line32.X1 = 0!
        Me.Line32.X2 = 10.47917!
        Me.Line32.Y1 = 0.1666667!
        Me.Line32.Y2 = 0.1666667!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.2287!
        Me.ReportInfo1.Width = 4.552!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1667!
        Me.ReportInfo2.Left = 6.499!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.229!
        Me.ReportInfo2.Width = 3.8333!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.599!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.23!
        Me.Label15.Width = 1.3021!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text365, Me.txtGrandTotalCount, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65})
        Me.ReportFooter.Height = 0.1667!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Text365
        '
        Me.Text365.Height = 0.1666667!
        Me.Text365.Left = 0!
        Me.Text365.Name = "Text365"
        Me.Text365.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.Text365.Tag = ""
        Me.Text365.Text = "Grand Total Number of Children:"
        Me.Text365.Top = 0!
        Me.Text365.Width = 2.375!
        '
        'txtGrandTotalCount
        '
        Me.txtGrandTotalCount.DataField = "GrandTotalCount"
        Me.txtGrandTotalCount.Height = 0.1666667!
        Me.txtGrandTotalCount.Left = 2.5!
        Me.txtGrandTotalCount.Name = "txtGrandTotalCount"
        Me.txtGrandTotalCount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtGrandTotalCount.Tag = ""
        Me.txtGrandTotalCount.Text = "GrandTotalCount"
        Me.txtGrandTotalCount.Top = 0!
        Me.txtGrandTotalCount.Width = 0.5416667!
        '
        'AgencyIDHeader
        '
        Me.AgencyIDHeader.CanGrow = False
        Me.AgencyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1})
        Me.AgencyIDHeader.DataField = "AgencyName"
        Me.AgencyIDHeader.KeepTogether = True
        Me.AgencyIDHeader.Name = "AgencyIDHeader"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "AgencyName"
        Me.TextBox1.Height = 0.2083!
        Me.TextBox1.Left = 0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-a" &
    "lign: center"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "AgencyName"
        Me.TextBox1.Top = 0.0208!
        Me.TextBox1.Width = 10.4792!
        '
        'AgencyIDFooter
        '
        Me.AgencyIDFooter.CanGrow = False
        Me.AgencyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3})
        Me.AgencyIDFooter.Height = 0.0417!
        Me.AgencyIDFooter.KeepTogether = True
        Me.AgencyIDFooter.Name = "AgencyIDFooter"
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0!
        Me.Line3.Width = 10.5!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 10.5!
        Me.Line3.Y1 = 0!
        Me.Line3.Y2 = 0!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.2917!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ProviderName"
        Me.TextBox2.Height = 0.2083!
        Me.TextBox2.Left = 0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: center"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ProviderName"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 10.5!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox46, Me.TextBox47})
        Me.ProviderIDFooter.Height = 0.4583!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'TextBox28
        '
        Me.TextBox28.Height = 0.1667!
        Me.TextBox28.Left = 0!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Style = "background-color: White; font-size: 8pt; font-weight: bold"
        Me.TextBox28.Text = "Totals for Center:"
        Me.TextBox28.Top = 0!
        Me.TextBox28.Width = 1.0!
        '
        'TextBox29
        '
        Me.TextBox29.Height = 0.1667!
        Me.TextBox29.Left = 0!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Style = "background-color: White; font-size: 8pt; font-weight: bold"
        Me.TextBox29.Text = "Total Children:"
        Me.TextBox29.Top = 0.1875!
        Me.TextBox29.Width = 1.0!
        '
        'TextBox30
        '
        Me.TextBox30.DataField = "ChildCount"
        Me.TextBox30.Height = 0.1667!
        Me.TextBox30.Left = 2.5!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "background-color: White; font-size: 8pt; font-weight: bold"
        Me.TextBox30.Text = "ProviderChildCount"
        Me.TextBox30.Top = 0.1875!
        Me.TextBox30.Width = 0.5417!
        '
        'TextBox31
        '
        Me.TextBox31.DataField = "FullTimePlus"
        Me.TextBox31.Height = 0.1667!
        Me.TextBox31.Left = 3.625!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.OutputFormat = resources.GetString("TextBox31.OutputFormat")
        Me.TextBox31.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox31.SummaryGroup = "ProviderIDHeader"
        Me.TextBox31.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox31.Text = "TotalProviderFullTimePlus"
        Me.TextBox31.Top = 0!
        Me.TextBox31.Width = 0.2813!
        '
        'TextBox32
        '
        Me.TextBox32.DataField = "FullTime"
        Me.TextBox32.Height = 0.1667!
        Me.TextBox32.Left = 4.0417!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.OutputFormat = resources.GetString("TextBox32.OutputFormat")
        Me.TextBox32.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox32.SummaryGroup = "ProviderIDHeader"
        Me.TextBox32.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox32.Text = "TotalProviderFullTime"
        Me.TextBox32.Top = 0!
        Me.TextBox32.Width = 0.2813001!
        '
        'TextBox33
        '
        Me.TextBox33.DataField = "ThreeQuarterTime"
        Me.TextBox33.Height = 0.1667!
        Me.TextBox33.Left = 4.4167!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.OutputFormat = resources.GetString("TextBox33.OutputFormat")
        Me.TextBox33.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox33.SummaryGroup = "ProviderIDHeader"
        Me.TextBox33.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox33.Text = "TotalProviderThreeQuarterTime"
        Me.TextBox33.Top = 0!
        Me.TextBox33.Width = 0.2813001!
        '
        'TextBox34
        '
        Me.TextBox34.DataField = "HalfTime"
        Me.TextBox34.Height = 0.1667!
        Me.TextBox34.Left = 4.7917!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.OutputFormat = resources.GetString("TextBox34.OutputFormat")
        Me.TextBox34.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox34.SummaryGroup = "ProviderIDHeader"
        Me.TextBox34.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox34.Text = "TotalProviderHalfTime"
        Me.TextBox34.Top = 0!
        Me.TextBox34.Width = 0.2813001!
        '
        'TextBox35
        '
        Me.TextBox35.DataField = "EnrolledDays"
        Me.TextBox35.Height = 0.1667!
        Me.TextBox35.Left = 5.125!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.OutputFormat = resources.GetString("TextBox35.OutputFormat")
        Me.TextBox35.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox35.SummaryGroup = "ProviderIDHeader"
        Me.TextBox35.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox35.Text = "TotalProviderEnrolledDays"
        Me.TextBox35.Top = 0!
        Me.TextBox35.Width = 0.5!
        '
        'TextBox36
        '
        Me.TextBox36.DataField = "Present"
        Me.TextBox36.Height = 0.1667!
        Me.TextBox36.Left = 5.7083!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.OutputFormat = resources.GetString("TextBox36.OutputFormat")
        Me.TextBox36.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox36.SummaryGroup = "ProviderIDHeader"
        Me.TextBox36.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox36.Text = "TotalProviderPresent"
        Me.TextBox36.Top = 0!
        Me.TextBox36.Width = 0.5!
        '
        'TextBox37
        '
        Me.TextBox37.DataField = "ExcusedAbsences"
        Me.TextBox37.Height = 0.1667!
        Me.TextBox37.Left = 6.2917!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.OutputFormat = resources.GetString("TextBox37.OutputFormat")
        Me.TextBox37.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox37.SummaryGroup = "ProviderIDHeader"
        Me.TextBox37.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox37.Text = "TotalProviderExcusedAbsences"
        Me.TextBox37.Top = 0!
        Me.TextBox37.Width = 0.5!
        '
        'TextBox38
        '
        Me.TextBox38.DataField = "AttendanceDays"
        Me.TextBox38.Height = 0.1667!
        Me.TextBox38.Left = 6.8958!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.OutputFormat = resources.GetString("TextBox38.OutputFormat")
        Me.TextBox38.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox38.SummaryGroup = "ProviderIDHeader"
        Me.TextBox38.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox38.Text = "TotalProviderAttendedDays"
        Me.TextBox38.Top = 0!
        Me.TextBox38.Width = 0.5!
        '
        'TextBox39
        '
        Me.TextBox39.DataField = "UnexcusedAbsences"
        Me.TextBox39.Height = 0.1667!
        Me.TextBox39.Left = 7.5!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.OutputFormat = resources.GetString("TextBox39.OutputFormat")
        Me.TextBox39.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox39.SummaryGroup = "ProviderIDHeader"
        Me.TextBox39.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox39.Text = "TotalProviderUnexcusedAbsences"
        Me.TextBox39.Top = 0!
        Me.TextBox39.Width = 0.625!
        '
        'TextBox40
        '
        Me.TextBox40.DataField = "UnadjustedCDEs"
        Me.TextBox40.Height = 0.1667!
        Me.TextBox40.Left = 8.2083!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.OutputFormat = resources.GetString("TextBox40.OutputFormat")
        Me.TextBox40.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox40.SummaryGroup = "ProviderIDHeader"
        Me.TextBox40.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox40.Text = "TotalProviderUnAdjusted"
        Me.TextBox40.Top = 0!
        Me.TextBox40.Width = 0.625!
        '
        'TextBox41
        '
        Me.TextBox41.DataField = "NonReimbursedDays"
        Me.TextBox41.Height = 0.1667!
        Me.TextBox41.Left = 8.916!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.OutputFormat = resources.GetString("TextBox41.OutputFormat")
        Me.TextBox41.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.TextBox41.SummaryGroup = "ProviderIDHeader"
        Me.TextBox41.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox41.Tag = ""
        Me.TextBox41.Text = "TotalProviderNonReimbursedDays"
        Me.TextBox41.Top = 0!
        Me.TextBox41.Width = 0.416!
        '
        'TextBox42
        '
        Me.TextBox42.DataField = "NonEnrollmentDays"
        Me.TextBox42.Height = 0.1667!
        Me.TextBox42.Left = 9.4576!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.OutputFormat = resources.GetString("TextBox42.OutputFormat")
        Me.TextBox42.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox42.SummaryGroup = "ProviderIDHeader"
        Me.TextBox42.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox42.Text = "TotalProviderNonEnrollmentDays"
        Me.TextBox42.Top = 0!
        Me.TextBox42.Width = 0.375!
        '
        'TextBox43
        '
        Me.TextBox43.DataField = "TotalDays"
        Me.TextBox43.Height = 0.1667!
        Me.TextBox43.Left = 9.9576!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.OutputFormat = resources.GetString("TextBox43.OutputFormat")
        Me.TextBox43.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.TextBox43.SummaryGroup = "ProviderIDHeader"
        Me.TextBox43.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox43.Tag = ""
        Me.TextBox43.Text = "TotalProviderDays"
        Me.TextBox43.Top = 0!
        Me.TextBox43.Width = 0.375!
        '
        'TextBox46
        '
        Me.TextBox46.DataField = "ProviderName"
        Me.TextBox46.Height = 0.167!
        Me.TextBox46.Left = 1.0!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Style = "font-size: 8pt; font-weight: bold"
        Me.TextBox46.Text = "ProviderName"
        Me.TextBox46.Top = 0!
        Me.TextBox46.Width = 1.375!
        '
        'TextBox47
        '
        Me.TextBox47.DataField = "ProviderName"
        Me.TextBox47.Height = 0.187!
        Me.TextBox47.Left = 1.0!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "font-size: 8pt; font-weight: bold"
        Me.TextBox47.Text = "ProviderName"
        Me.TextBox47.Top = 0.167!
        Me.TextBox47.Width = 1.375!
        '
        'ProgramIDHeader
        '
        Me.ProgramIDHeader.CanGrow = False
        Me.ProgramIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox3, Me.TextBox4, Me.Label1, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Line2, Me.TextBox50})
        Me.ProgramIDHeader.DataField = "ProgramID"
        Me.ProgramIDHeader.Height = 0.4757445!
        Me.ProgramIDHeader.KeepTogether = True
        Me.ProgramIDHeader.Name = "ProgramIDHeader"
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.3333!
        Me.TextBox3.Left = 2.5!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-size: 8pt; font-weight: bold"
        Me.TextBox3.Text = "Program Code"
        Me.TextBox3.Top = 0.125!
        Me.TextBox3.Width = 0.5417!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.3333!
        Me.TextBox4.Left = 3.1257!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox4.Text = "Needs Code"
        Me.TextBox4.Top = 0.125!
        Me.TextBox4.Width = 0.4167!
        '
        'Label1
        '
        Me.Label1.Height = 0.1667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.625!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label1.Text = "---- Enrolled Category ----"
        Me.Label1.Top = 0.125!
        Me.Label1.Width = 1.4167!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.1563!
        Me.TextBox5.Left = 3.6563!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox5.Text = "FT+"
        Me.TextBox5.Top = 0.2813!
        Me.TextBox5.Width = 0.25!
        '
        'TextBox6
        '
        Me.TextBox6.Height = 0.1563!
        Me.TextBox6.Left = 4.0417!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox6.Text = "FT"
        Me.TextBox6.Top = 0.2813!
        Me.TextBox6.Width = 0.25!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.1563!
        Me.TextBox7.Left = 4.8125!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox7.Text = "1/2"
        Me.TextBox7.Top = 0.2813!
        Me.TextBox7.Width = 0.25!
        '
        'TextBox8
        '
        Me.TextBox8.Height = 0.1563!
        Me.TextBox8.Left = 4.4167!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox8.Text = "3/4"
        Me.TextBox8.Top = 0.2813!
        Me.TextBox8.Width = 0.25!
        '
        'TextBox9
        '
        Me.TextBox9.Height = 0.3333!
        Me.TextBox9.Left = 5.125!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox9.Text = "Enrolled Days"
        Me.TextBox9.Top = 0.125!
        Me.TextBox9.Width = 0.5!
        '
        'TextBox10
        '
        Me.TextBox10.Height = 0.2083!
        Me.TextBox10.Left = 5.7083!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox10.Text = "Present"
        Me.TextBox10.Top = 0.25!
        Me.TextBox10.Width = 0.5!
        '
        'Label2
        '
        Me.Label2.Height = 0.3333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 6.2813!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label2.Text = "Excused Absence"
        Me.Label2.Top = 0.125!
        Me.Label2.Width = 0.5313!
        '
        'Label3
        '
        Me.Label3.Height = 0.3333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.8958!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label3.Text = "Attended Days"
        Me.Label3.Top = 0.125!
        Me.Label3.Width = 0.6042004!
        '
        'Label4
        '
        Me.Label4.Height = 0.3333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 7.5!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label4.Text = "Unexcused Absences"
        Me.Label4.Top = 0.125!
        Me.Label4.Width = 0.625!
        '
        'Label5
        '
        Me.Label5.Height = 0.3333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 8.2083!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label5.Text = "Unadjusted CDEs"
        Me.Label5.Top = 0.125!
        Me.Label5.Width = 0.64!
        '
        'Label6
        '
        Me.Label6.Height = 0.4583!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 8.9167!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label6.Text = "Non Reimb Days"
        Me.Label6.Top = 0!
        Me.Label6.Width = 0.4167!
        '
        'Label7
        '
        Me.Label7.Height = 0.4583!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 9.4583!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label7.Text = "Non Enroll Days"
        Me.Label7.Top = 0!
        Me.Label7.Width = 0.375!
        '
        'Label8
        '
        Me.Label8.Height = 0.3333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 9.9583!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label8.Text = "Total Days"
        Me.Label8.Top = 0.125!
        Me.Label8.Width = 0.33!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.4688!
        Me.Line2.Width = 10.4792!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 10.4792!
        Me.Line2.Y1 = 0.4688!
        Me.Line2.Y2 = 0.4688!
        '
        'TextBox50
        '
        Me.TextBox50.DataField = "Child Name"
        Me.TextBox50.Height = 0.2083!
        Me.TextBox50.Left = 0!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Style = "font-size: 8pt; font-weight: bold"
        Me.TextBox50.Text = "Child Name"
        Me.TextBox50.Top = 0.25!
        Me.TextBox50.Width = 2.375!
        '
        'ProgramIDFooter
        '
        Me.ProgramIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox49, Me.TextBox51, Me.Line1})
        Me.ProgramIDFooter.Height = 0.53125!
        Me.ProgramIDFooter.KeepTogether = True
        Me.ProgramIDFooter.Name = "ProgramIDFooter"
        '
        'TextBox11
        '
        Me.TextBox11.Height = 0.1667!
        Me.TextBox11.Left = 0!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; font-size: 8pt; font-weight: bold"
        Me.TextBox11.Text = "Totals for Program:"
        Me.TextBox11.Top = 0!
        Me.TextBox11.Width = 1.531!
        '
        'TextBox12
        '
        Me.TextBox12.Height = 0.1667!
        Me.TextBox12.Left = 0!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; font-size: 8pt; font-weight: bold"
        Me.TextBox12.Text = "Total Children for Program:"
        Me.TextBox12.Top = 0.2083!
        Me.TextBox12.Width = 1.531!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "ProgramCode"
        Me.TextBox13.Height = 0.1667!
        Me.TextBox13.Left = 2.5!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; font-size: 8pt; font-weight: bold"
        Me.TextBox13.Text = "ProgramCode"
        Me.TextBox13.Top = 0!
        Me.TextBox13.Width = 0.5417!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "ChildCountProgram"
        Me.TextBox14.Height = 0.1667!
        Me.TextBox14.Left = 2.5!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; font-size: 8pt; font-weight: bold"
        Me.TextBox14.Text = "ChildCountProgram"
        Me.TextBox14.Top = 0.2083!
        Me.TextBox14.Width = 0.5417!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "FullTimePlus"
        Me.TextBox15.Height = 0.1667!
        Me.TextBox15.Left = 3.625!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox15.SummaryGroup = "ProgramIDHeader"
        Me.TextBox15.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox15.Text = "TotalProgramFullTimePlus"
        Me.TextBox15.Top = 0!
        Me.TextBox15.Width = 0.2813!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "NonReimbursedDays"
        Me.TextBox16.Height = 0.1667!
        Me.TextBox16.Left = 8.916!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.TextBox16.SummaryGroup = "ProgramIDHeader"
        Me.TextBox16.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "TotalProgramNonReimbursedDays"
        Me.TextBox16.Top = 0!
        Me.TextBox16.Width = 0.416!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "TotalDays"
        Me.TextBox17.Height = 0.1667!
        Me.TextBox17.Left = 9.9576!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.TextBox17.SummaryGroup = "ProgramIDHeader"
        Me.TextBox17.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "TotalProgramDays"
        Me.TextBox17.Top = 0!
        Me.TextBox17.Width = 0.375!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "FullTime"
        Me.TextBox18.Height = 0.1667!
        Me.TextBox18.Left = 4.0417!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox18.SummaryGroup = "ProgramIDHeader"
        Me.TextBox18.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox18.Text = "TotalProgramFullTime"
        Me.TextBox18.Top = 0!
        Me.TextBox18.Width = 0.2813001!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "ThreeQuarterTime"
        Me.TextBox19.Height = 0.1667!
        Me.TextBox19.Left = 4.4167!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox19.SummaryGroup = "ProgramIDHeader"
        Me.TextBox19.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox19.Text = "TotalProgramThreeQuarterTime"
        Me.TextBox19.Top = 0!
        Me.TextBox19.Width = 0.2813001!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "HalfTime"
        Me.TextBox20.Height = 0.1667!
        Me.TextBox20.Left = 4.7917!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.OutputFormat = resources.GetString("TextBox20.OutputFormat")
        Me.TextBox20.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox20.SummaryGroup = "ProgramIDHeader"
        Me.TextBox20.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox20.Text = "TotalProgramHalfTime"
        Me.TextBox20.Top = 0!
        Me.TextBox20.Width = 0.2813001!
        '
        'TextBox21
        '
        Me.TextBox21.DataField = "EnrolledDays"
        Me.TextBox21.Height = 0.1667!
        Me.TextBox21.Left = 5.125!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.OutputFormat = resources.GetString("TextBox21.OutputFormat")
        Me.TextBox21.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox21.SummaryGroup = "ProgramIDHeader"
        Me.TextBox21.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox21.Text = "TotalProgramEnrolledDays"
        Me.TextBox21.Top = 0!
        Me.TextBox21.Width = 0.5!
        '
        'TextBox22
        '
        Me.TextBox22.DataField = "Present"
        Me.TextBox22.Height = 0.1667!
        Me.TextBox22.Left = 5.7083!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.OutputFormat = resources.GetString("TextBox22.OutputFormat")
        Me.TextBox22.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox22.SummaryGroup = "ProgramIDHeader"
        Me.TextBox22.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox22.Text = "TotalProgramPresent"
        Me.TextBox22.Top = 0!
        Me.TextBox22.Width = 0.5!
        '
        'TextBox23
        '
        Me.TextBox23.DataField = "ExcusedAbsences"
        Me.TextBox23.Height = 0.1667!
        Me.TextBox23.Left = 6.2917!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.OutputFormat = resources.GetString("TextBox23.OutputFormat")
        Me.TextBox23.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox23.SummaryGroup = "ProgramIDHeader"
        Me.TextBox23.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox23.Text = "TotalProgramExcusedAbsences"
        Me.TextBox23.Top = 0!
        Me.TextBox23.Width = 0.5!
        '
        'TextBox24
        '
        Me.TextBox24.DataField = "AttendanceDays"
        Me.TextBox24.Height = 0.1667!
        Me.TextBox24.Left = 6.8958!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.OutputFormat = resources.GetString("TextBox24.OutputFormat")
        Me.TextBox24.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox24.SummaryGroup = "ProgramIDHeader"
        Me.TextBox24.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox24.Text = "TotalProgramAttendedDays"
        Me.TextBox24.Top = 0!
        Me.TextBox24.Width = 0.5!
        '
        'TextBox25
        '
        Me.TextBox25.DataField = "UnexcusedAbsences"
        Me.TextBox25.Height = 0.1667!
        Me.TextBox25.Left = 7.5!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.OutputFormat = resources.GetString("TextBox25.OutputFormat")
        Me.TextBox25.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox25.SummaryGroup = "ProgramIDHeader"
        Me.TextBox25.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox25.Text = "TotalProgramUnexcusedAbsences"
        Me.TextBox25.Top = 0!
        Me.TextBox25.Width = 0.625!
        '
        'TextBox26
        '
        Me.TextBox26.DataField = "UnadjustedCDEs"
        Me.TextBox26.Height = 0.1667!
        Me.TextBox26.Left = 8.2083!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.OutputFormat = resources.GetString("TextBox26.OutputFormat")
        Me.TextBox26.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox26.SummaryGroup = "ProgramIDHeader"
        Me.TextBox26.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox26.Text = "TotalProgramUnAdjusted"
        Me.TextBox26.Top = 0!
        Me.TextBox26.Width = 0.625!
        '
        'TextBox27
        '
        Me.TextBox27.DataField = "NonEnrollmentDays"
        Me.TextBox27.Height = 0.1667!
        Me.TextBox27.Left = 9.4576!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.OutputFormat = resources.GetString("TextBox27.OutputFormat")
        Me.TextBox27.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox27.SummaryGroup = "ProgramIDHeader"
        Me.TextBox27.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox27.Text = "TotalProgramNonEnrollmentDays"
        Me.TextBox27.Top = 0!
        Me.TextBox27.Width = 0.375!
        '
        'TextBox49
        '
        Me.TextBox49.DataField = "ProgramName"
        Me.TextBox49.Height = 0.167!
        Me.TextBox49.Left = 1.531!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Style = "font-size: 8pt; font-weight: bold"
        Me.TextBox49.Text = "ProgramName"
        Me.TextBox49.Top = 0!
        Me.TextBox49.Width = 0.8440001!
        '
        'TextBox51
        '
        Me.TextBox51.DataField = "ProgramName"
        Me.TextBox51.Height = 0.1667!
        Me.TextBox51.Left = 1.531!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Style = "background-color: White; font-size: 8pt; font-weight: bold"
        Me.TextBox51.Text = "ProgramName"
        Me.TextBox51.Top = 0.208!
        Me.TextBox51.Width = 0.8440003!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0!
        Me.Line1.Width = 10.4792!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.4792!
        Me.Line1.Y1 = 0!
        Me.Line1.Y2 = 0!
        '
        'ProgramCodeHeader
        '
        Me.ProgramCodeHeader.Height = 0!
        Me.ProgramCodeHeader.Name = "ProgramCodeHeader"
        Me.ProgramCodeHeader.Visible = False
        '
        'ProgramCodeFooter
        '
        Me.ProgramCodeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox44, Me.TextBox45, Me.TextBox48})
        Me.ProgramCodeFooter.KeepTogether = True
        Me.ProgramCodeFooter.Name = "ProgramCodeFooter"
        '
        'TextBox44
        '
        Me.TextBox44.Height = 0.1667!
        Me.TextBox44.Left = 0!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Style = "background-color: White; font-size: 8pt; font-weight: bold"
        Me.TextBox44.Text = "Total Children for Program Code:"
        Me.TextBox44.Top = 0!
        Me.TextBox44.Width = 1.854!
        '
        'TextBox45
        '
        Me.TextBox45.DataField = "ChildCountProgramCode"
        Me.TextBox45.Height = 0.1667!
        Me.TextBox45.Left = 2.5!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "background-color: White; font-size: 8pt; font-weight: bold"
        Me.TextBox45.Text = "ChildCountProgramCode"
        Me.TextBox45.Top = 0!
        Me.TextBox45.Width = 0.5417!
        '
        'TextBox48
        '
        Me.TextBox48.DataField = "ProgramCode"
        Me.TextBox48.Height = 0.1666667!
        Me.TextBox48.Left = 1.833!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.TextBox48.Tag = ""
        Me.TextBox48.Text = "ProgramCode"
        Me.TextBox48.Top = 0!
        Me.TextBox48.Width = 0.5416667!
        '
        'AgencyNameHeader
        '
        Me.AgencyNameHeader.DataField = "AgencyName"
        Me.AgencyNameHeader.Height = 0!
        Me.AgencyNameHeader.Name = "AgencyNameHeader"
        '
        'AgencyNameFooter
        '
        Me.AgencyNameFooter.Height = 0!
        Me.AgencyNameFooter.Name = "AgencyNameFooter"
        Me.AgencyNameFooter.Tag = "AgencyName"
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
        'ProgramNameHeader
        '
        Me.ProgramNameHeader.DataField = "ProgramName"
        Me.ProgramNameHeader.Height = 0!
        Me.ProgramNameHeader.Name = "ProgramNameHeader"
        '
        'ProgramNameFooter
        '
        Me.ProgramNameFooter.Height = 0!
        Me.ProgramNameFooter.Name = "ProgramNameFooter"
        '
        'TextBox52
        '
        Me.TextBox52.DataField = "FullTimePlus"
        Me.TextBox52.Height = 0.1667!
        Me.TextBox52.Left = 3.5!
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.OutputFormat = resources.GetString("TextBox52.OutputFormat")
        Me.TextBox52.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox52.SummaryGroup = "ProviderIDHeader"
        Me.TextBox52.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox52.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox52.Text = "TotalProviderFullTimePlus"
        Me.TextBox52.Top = 0!
        Me.TextBox52.Visible = False
        Me.TextBox52.Width = 0.2813!
        '
        'TextBox53
        '
        Me.TextBox53.DataField = "FullTimePlus"
        Me.TextBox53.Height = 0.1667!
        Me.TextBox53.Left = 3.625!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.OutputFormat = resources.GetString("TextBox53.OutputFormat")
        Me.TextBox53.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox53.SummaryGroup = "ProviderIDHeader"
        Me.TextBox53.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox53.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox53.Text = "TotalProviderFullTimePlus"
        Me.TextBox53.Top = 0!
        Me.TextBox53.Width = 0.2813001!
        '
        'TextBox54
        '
        Me.TextBox54.DataField = "FullTime"
        Me.TextBox54.Height = 0.1667!
        Me.TextBox54.Left = 4.042!
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.OutputFormat = resources.GetString("TextBox54.OutputFormat")
        Me.TextBox54.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox54.SummaryGroup = "ProviderIDHeader"
        Me.TextBox54.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox54.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox54.Text = "TotalProviderFullTime"
        Me.TextBox54.Top = 0!
        Me.TextBox54.Width = 0.2812998!
        '
        'TextBox55
        '
        Me.TextBox55.DataField = "ThreeQuarterTime"
        Me.TextBox55.Height = 0.1667!
        Me.TextBox55.Left = 4.385!
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.OutputFormat = resources.GetString("TextBox55.OutputFormat")
        Me.TextBox55.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox55.SummaryGroup = "ProviderIDHeader"
        Me.TextBox55.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox55.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox55.Text = "TotalProviderThreeQuarterTime"
        Me.TextBox55.Top = 0!
        Me.TextBox55.Width = 0.2813001!
        '
        'TextBox56
        '
        Me.TextBox56.DataField = "HalfTime"
        Me.TextBox56.Height = 0.1667!
        Me.TextBox56.Left = 4.76!
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.OutputFormat = resources.GetString("TextBox56.OutputFormat")
        Me.TextBox56.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox56.SummaryGroup = "ProviderIDHeader"
        Me.TextBox56.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox56.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox56.Text = "TotalProviderHalfTime"
        Me.TextBox56.Top = 0!
        Me.TextBox56.Width = 0.2813001!
        '
        'TextBox57
        '
        Me.TextBox57.DataField = "EnrolledDays"
        Me.TextBox57.Height = 0.1667!
        Me.TextBox57.Left = 5.125!
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.OutputFormat = resources.GetString("TextBox57.OutputFormat")
        Me.TextBox57.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox57.SummaryGroup = "ProviderIDHeader"
        Me.TextBox57.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox57.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox57.Text = "TotalProviderEnrolledDays"
        Me.TextBox57.Top = 0!
        Me.TextBox57.Width = 0.5!
        '
        'TextBox58
        '
        Me.TextBox58.DataField = "Present"
        Me.TextBox58.Height = 0.1667!
        Me.TextBox58.Left = 5.708!
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.OutputFormat = resources.GetString("TextBox58.OutputFormat")
        Me.TextBox58.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox58.SummaryGroup = "ProviderIDHeader"
        Me.TextBox58.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox58.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox58.Text = "TotalProviderPresent"
        Me.TextBox58.Top = 0!
        Me.TextBox58.Width = 0.5!
        '
        'TextBox59
        '
        Me.TextBox59.DataField = "ExcusedAbsences"
        Me.TextBox59.Height = 0.1667!
        Me.TextBox59.Left = 6.396!
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.OutputFormat = resources.GetString("TextBox59.OutputFormat")
        Me.TextBox59.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox59.SummaryGroup = "ProviderIDHeader"
        Me.TextBox59.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox59.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox59.Text = "TotalProviderExcusedAbsences"
        Me.TextBox59.Top = 0!
        Me.TextBox59.Width = 0.5!
        '
        'TextBox60
        '
        Me.TextBox60.DataField = "AttendanceDays"
        Me.TextBox60.Height = 0.1667!
        Me.TextBox60.Left = 6.896!
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.OutputFormat = resources.GetString("TextBox60.OutputFormat")
        Me.TextBox60.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox60.SummaryGroup = "ProviderIDHeader"
        Me.TextBox60.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox60.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox60.Text = "TotalProviderAttendedDays"
        Me.TextBox60.Top = 0!
        Me.TextBox60.Width = 0.5!
        '
        'TextBox61
        '
        Me.TextBox61.DataField = "UnexcusedAbsences"
        Me.TextBox61.Height = 0.1667!
        Me.TextBox61.Left = 7.5!
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.OutputFormat = resources.GetString("TextBox61.OutputFormat")
        Me.TextBox61.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox61.SummaryGroup = "ProviderIDHeader"
        Me.TextBox61.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox61.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox61.Text = "TotalProviderUnexcusedAbsences"
        Me.TextBox61.Top = 0!
        Me.TextBox61.Width = 0.625!
        '
        'TextBox62
        '
        Me.TextBox62.DataField = "UnadjustedCDEs"
        Me.TextBox62.Height = 0.1667!
        Me.TextBox62.Left = 8.223001!
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.OutputFormat = resources.GetString("TextBox62.OutputFormat")
        Me.TextBox62.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox62.SummaryGroup = "ProviderIDHeader"
        Me.TextBox62.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox62.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox62.Text = "TotalProviderUnAdjusted"
        Me.TextBox62.Top = 0!
        Me.TextBox62.Width = 0.625!
        '
        'TextBox63
        '
        Me.TextBox63.DataField = "NonReimbursedDays"
        Me.TextBox63.Height = 0.1667!
        Me.TextBox63.Left = 8.917001!
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.OutputFormat = resources.GetString("TextBox63.OutputFormat")
        Me.TextBox63.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.TextBox63.SummaryGroup = "ProviderIDHeader"
        Me.TextBox63.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox63.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox63.Tag = ""
        Me.TextBox63.Text = "TotalProviderNonReimbursedDays"
        Me.TextBox63.Top = 0!
        Me.TextBox63.Width = 0.4160004!
        '
        'TextBox64
        '
        Me.TextBox64.DataField = "NonEnrollmentDays"
        Me.TextBox64.Height = 0.1667!
        Me.TextBox64.Left = 9.458!
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.OutputFormat = resources.GetString("TextBox64.OutputFormat")
        Me.TextBox64.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox64.SummaryGroup = "ProviderIDHeader"
        Me.TextBox64.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox64.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox64.Text = "TotalProviderNonEnrollmentDays"
        Me.TextBox64.Top = 0!
        Me.TextBox64.Width = 0.375!
        '
        'TextBox65
        '
        Me.TextBox65.DataField = "TotalDays"
        Me.TextBox65.Height = 0.1667!
        Me.TextBox65.Left = 9.957001!
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.OutputFormat = resources.GetString("TextBox65.OutputFormat")
        Me.TextBox65.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.TextBox65.SummaryGroup = "ProviderIDHeader"
        Me.TextBox65.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox65.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox65.Tag = ""
        Me.TextBox65.Text = "TotalProviderDays"
        Me.TextBox65.Top = 0!
        Me.TextBox65.Width = 0.375!
        '
        'AttendanceSummaryReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptAttendanceSummary]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.AgencyNameHeader)
        Me.Sections.Add(Me.AgencyIDHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ProgramCodeHeader)
        Me.Sections.Add(Me.ProgramNameHeader)
        Me.Sections.Add(Me.ProgramIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ProgramIDFooter)
        Me.Sections.Add(Me.ProgramNameFooter)
        Me.Sections.Add(Me.ProgramCodeFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.AgencyIDFooter)
        Me.Sections.Add(Me.AgencyNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label272, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnrolledDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPresent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExcusedAbsences, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialNeedCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimePlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAttendedDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtThreeQuarterTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHalfTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnExcusedAbsences, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnAdjustedCDEs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNonReimbersedDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNonErolledDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotalCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
