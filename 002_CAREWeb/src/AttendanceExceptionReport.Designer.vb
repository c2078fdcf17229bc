<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceExceptionReport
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceExceptionReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.FamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Division = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AttendanceDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ScheduledHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportedHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ManualEntry = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text35 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line39 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFilterProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line81 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label139 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterDailyVariance = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterDailyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label175 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterDivision = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterAttendancePeriod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label200 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterAttendanceDays = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterManualEntries = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterClassroom = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterProgramGroup = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFilterProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CriteriaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SpecialistIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SpecialistIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SpecialistLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SpecialistLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SpecialistFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SpecialistFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Division, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttendanceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScheduledHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportedHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ManualEntry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterDailyVariance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterDailyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterDivision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterAttendancePeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterWeeklyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterAttendanceDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterManualEntries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterClassroom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterProgramGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.FamilyID, Me.txtFamilyName, Me.ChildID, Me.txtChildName, Me.Division, Me.AttendanceDate, Me.ScheduledHours, Me.ReportedHours, Me.ManualEntry, Me.Text13, Me.Label30, Me.Text34, Me.Text35, Me.Label36, Me.Label37, Me.Line39, Me.CheckBox1})
        Me.Detail.Height = 0.3958333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'FamilyID
        '
        Me.FamilyID.DataField = "FamilyID"
        Me.FamilyID.Height = 0.1666667!
        Me.FamilyID.Left = 0.0!
        Me.FamilyID.Name = "FamilyID"
        Me.FamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.FamilyID.Tag = ""
        Me.FamilyID.Text = "FamilyID"
        Me.FamilyID.Top = 0.0!
        Me.FamilyID.Width = 0.4166667!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.4166667!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "=FixName([FamilyFirstName],[FamilyLastName],2)"
        Me.txtFamilyName.Top = 0.0!
        Me.txtFamilyName.Width = 1.125!
        '
        'ChildID
        '
        Me.ChildID.DataField = "ChildID"
        Me.ChildID.Height = 0.1666667!
        Me.ChildID.Left = 1.541667!
        Me.ChildID.Name = "ChildID"
        Me.ChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.ChildID.Tag = ""
        Me.ChildID.Text = "ChildID"
        Me.ChildID.Top = 0.0!
        Me.ChildID.Width = 0.4166667!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 1.958333!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "=FixName([ChildFirstName],[ChildLastName],2)"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.125!
        '
        'Division
        '
        Me.Division.DataField = "Division"
        Me.Division.Height = 0.1666667!
        Me.Division.Left = 3.083333!
        Me.Division.Name = "Division"
        Me.Division.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Division.Tag = ""
        Me.Division.Text = "Division"
        Me.Division.Top = 0.0!
        Me.Division.Width = 1.083333!
        '
        'AttendanceDate
        '
        Me.AttendanceDate.DataField = "AttendanceDate"
        Me.AttendanceDate.Height = 0.1666667!
        Me.AttendanceDate.Left = 4.166667!
        Me.AttendanceDate.Name = "AttendanceDate"
        Me.AttendanceDate.OutputFormat = resources.GetString("AttendanceDate.OutputFormat")
        Me.AttendanceDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.AttendanceDate.Tag = ""
        Me.AttendanceDate.Text = "AttendanceDate"
        Me.AttendanceDate.Top = 0.0!
        Me.AttendanceDate.Width = 0.78125!
        '
        'ScheduledHours
        '
        Me.ScheduledHours.DataField = "ScheduledHours"
        Me.ScheduledHours.Height = 0.1666667!
        Me.ScheduledHours.Left = 5.291667!
        Me.ScheduledHours.Name = "ScheduledHours"
        Me.ScheduledHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.ScheduledHours.Tag = ""
        Me.ScheduledHours.Text = "ScheduledHours"
        Me.ScheduledHours.Top = 0.0!
        Me.ScheduledHours.Width = 0.5833333!
        '
        'ReportedHours
        '
        Me.ReportedHours.DataField = "ReportedHours"
        Me.ReportedHours.Height = 0.1666667!
        Me.ReportedHours.Left = 5.916667!
        Me.ReportedHours.Name = "ReportedHours"
        Me.ReportedHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.ReportedHours.Tag = ""
        Me.ReportedHours.Text = "ReportedHours"
        Me.ReportedHours.Top = 0.0!
        Me.ReportedHours.Width = 0.5!
        '
        'ManualEntry
        '
        Me.ManualEntry.DataField = "ManualEntry"
        Me.ManualEntry.Height = 0.1666667!
        Me.ManualEntry.Left = 7.0!
        Me.ManualEntry.Name = "ManualEntry"
        Me.ManualEntry.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.ManualEntry.Tag = ""
        Me.ManualEntry.Text = "ManualEntry"
        Me.ManualEntry.Top = 0.0!
        Me.ManualEntry.Width = 0.375!
        '
        'Text13
        '
        Me.Text13.DataField = "DailyVariance"
        Me.Text13.Height = 0.1666667!
        Me.Text13.Left = 6.458333!
        Me.Text13.Name = "Text13"
        Me.Text13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.Text13.Tag = ""
        Me.Text13.Text = "DailyVariance"
        Me.Text13.Top = 0.0!
        Me.Text13.Width = 0.5!
        '
        'Label30
        '
        Me.Label30.DataField = "PaymentType"
        Me.Label30.Height = 0.15625!
        Me.Label30.Left = 4.958333!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Label30.Tag = ""
        Me.Label30.Text = "PaymentType"
        Me.Label30.Top = 0.0!
        Me.Label30.Width = 0.2916667!
        '
        'Text34
        '
        Me.Text34.DataField = "ScheduleProgramName"
        Me.Text34.Height = 0.1666667!
        Me.Text34.Left = 1.25!
        Me.Text34.Name = "Text34"
        Me.Text34.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text34.Tag = ""
        Me.Text34.Text = "ScheduleProgramName"
        Me.Text34.Top = 0.2083333!
        Me.Text34.Width = 2.041667!
        '
        'Text35
        '
        Me.Text35.DataField = "AttendanceProgramName"
        Me.Text35.Height = 0.1666667!
        Me.Text35.Left = 4.75!
        Me.Text35.Name = "Text35"
        Me.Text35.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text35.Tag = ""
        Me.Text35.Text = "AttendanceProgramName"
        Me.Text35.Top = 0.2083333!
        Me.Text35.Width = 2.125!
        '
        'Label36
        '
        Me.Label36.Height = 0.1666667!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.04166667!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: l" &
    "eft"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Schedule Program:"
        Me.Label36.Top = 0.2083333!
        Me.Label36.Width = 1.166667!
        '
        'Label37
        '
        Me.Label37.Height = 0.1666667!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 3.5!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: l" &
    "eft"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Attendance Program:"
        Me.Label37.Top = 0.2083333!
        Me.Label37.Width = 1.260417!
        '
        'Line39
        '
        Me.Line39.Height = 0.0!
        Me.Line39.Left = 0.04166667!
        Me.Line39.LineWeight = 0.0!
        Me.Line39.Name = "Line39"
        Me.Line39.Tag = ""
        Me.Line39.Top = 0.3958333!
        Me.Line39.Width = 7.958333!
        Me.Line39.X1 = 0.04166667!
        Me.Line39.X2 = 8.0!
        Me.Line39.Y1 = 0.3958333!
        Me.Line39.Y2 = 0.3958333!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 7.5833!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 0.0!
        Me.CheckBox1.Width = 0.1806!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Label15})
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.0!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 3.0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 4.552!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label28, Me.Line42, Me.Line1})
        Me.ReportHeader.Height = 0.625!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label28
        '
        Me.Label28.Height = 0.4270833!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.0!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Attendance Exception Report"
        Me.Label28.Top = 0.0!
        Me.Label28.Width = 5.0!
        '
        'Line42
        '
        Me.Line42.Height = 0.0!
        Me.Line42.Left = 0.0!
        Me.Line42.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line42.LineWeight = 2.0!
        Me.Line42.Name = "Line42"
        Me.Line42.Tag = ""
        Me.Line42.Top = 0.5416667!
        Me.Line42.Width = 8.0!
        Me.Line42.X1 = 0.0!
        Me.Line42.X2 = 8.0!
        Me.Line42.Y1 = 0.5416667!
        Me.Line42.Y2 = 0.5416667!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.58!
        Me.Line1.Width = 8.0!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 8.0!
        Me.Line1.Y1 = 0.58!
        Me.Line1.Y2 = 0.58!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'CriteriaHeader
        '
        Me.CriteriaHeader.BackColor = System.Drawing.Color.White
        Me.CriteriaHeader.CanGrow = False
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label53, Me.Label55, Me.txtFilterProvider, Me.txtFilterProviderType, Me.Line81, Me.Label139, Me.txtFilterDailyVariance, Me.Label151, Me.Label171, Me.txtFilterDailyHours, Me.Label175, Me.txtFilterSpecialist, Me.Label179, Me.txtFilterDivision, Me.Label192, Me.txtFilterAttendancePeriod, Me.Label200, Me.txtFilterWeeklyHours, Me.Label21, Me.txtFilterAttendanceDays, Me.Label23, Me.txtFilterManualEntries, Me.Label32, Me.txtFilterClassroom, Me.Label40, Me.Label41, Me.txtFilterProgramGroup, Me.txtFilterProgram})
        Me.CriteriaHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.CriteriaHeader.Height = 1.5!
        Me.CriteriaHeader.KeepTogether = True
        Me.CriteriaHeader.Name = "CriteriaHeader"
        Me.CriteriaHeader.Visible = False
        '
        'Label53
        '
        Me.Label53.Height = 0.1666667!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.0!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Provider:"
        Me.Label53.Top = 0.8336666!
        Me.Label53.Width = 1.041667!
        '
        'Label55
        '
        Me.Label55.Height = 0.1666667!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.0!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label55.Tag = ""
        Me.Label55.Text = "Provider Type:"
        Me.Label55.Top = 1.167!
        Me.Label55.Width = 1.041667!
        '
        'txtFilterProvider
        '
        Me.txtFilterProvider.Height = 0.1666667!
        Me.txtFilterProvider.Left = 1.041667!
        Me.txtFilterProvider.Name = "txtFilterProvider"
        Me.txtFilterProvider.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtFilterProvider.Tag = ""
        Me.txtFilterProvider.Text = Nothing
        Me.txtFilterProvider.Top = 0.8336666!
        Me.txtFilterProvider.Width = 2.916667!
        '
        'txtFilterProviderType
        '
        Me.txtFilterProviderType.Height = 0.1666667!
        Me.txtFilterProviderType.Left = 1.041667!
        Me.txtFilterProviderType.Name = "txtFilterProviderType"
        Me.txtFilterProviderType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtFilterProviderType.Tag = ""
        Me.txtFilterProviderType.Text = Nothing
        Me.txtFilterProviderType.Top = 1.167!
        Me.txtFilterProviderType.Width = 2.916667!
        '
        'Line81
        '
        Me.Line81.Height = 0.0!
        Me.Line81.Left = 0.0!
        Me.Line81.LineColor = System.Drawing.Color.Navy
        Me.Line81.LineWeight = 2.0!
        Me.Line81.Name = "Line81"
        Me.Line81.Tag = ""
        Me.Line81.Top = 1.417!
        Me.Line81.Width = 8.0!
        Me.Line81.X1 = 0.0!
        Me.Line81.X2 = 8.0!
        Me.Line81.Y1 = 1.417!
        Me.Line81.Y2 = 1.417!
        '
        'Label139
        '
        Me.Label139.Height = 0.1666667!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 4.041667!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label139.Tag = ""
        Me.Label139.Text = "Daily Variance:"
        Me.Label139.Top = 0.667!
        Me.Label139.Width = 1.125!
        '
        'txtFilterDailyVariance
        '
        Me.txtFilterDailyVariance.Height = 0.1666667!
        Me.txtFilterDailyVariance.Left = 5.166667!
        Me.txtFilterDailyVariance.Name = "txtFilterDailyVariance"
        Me.txtFilterDailyVariance.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtFilterDailyVariance.Tag = ""
        Me.txtFilterDailyVariance.Text = Nothing
        Me.txtFilterDailyVariance.Top = 0.667!
        Me.txtFilterDailyVariance.Width = 2.833333!
        '
        'Label151
        '
        Me.Label151.Height = 0.1666667!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 0.0!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label151.Tag = ""
        Me.Label151.Text = "FILTER CRITERIA"
        Me.Label151.Top = 0.0!
        Me.Label151.Width = 1.333333!
        '
        'Label171
        '
        Me.Label171.Height = 0.1666667!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 4.041667!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label171.Tag = ""
        Me.Label171.Text = "Daily Hours:"
        Me.Label171.Top = 0.3336666!
        Me.Label171.Width = 1.125!
        '
        'txtFilterDailyHours
        '
        Me.txtFilterDailyHours.Height = 0.1666667!
        Me.txtFilterDailyHours.Left = 5.166667!
        Me.txtFilterDailyHours.Name = "txtFilterDailyHours"
        Me.txtFilterDailyHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtFilterDailyHours.Tag = ""
        Me.txtFilterDailyHours.Text = Nothing
        Me.txtFilterDailyHours.Top = 0.3336666!
        Me.txtFilterDailyHours.Width = 2.833333!
        '
        'Label175
        '
        Me.Label175.Height = 0.1666667!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 0.0!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label175.Tag = ""
        Me.Label175.Text = "Specialist:"
        Me.Label175.Top = 0.3336666!
        Me.Label175.Width = 1.041667!
        '
        'txtFilterSpecialist
        '
        Me.txtFilterSpecialist.Height = 0.1666667!
        Me.txtFilterSpecialist.Left = 1.041667!
        Me.txtFilterSpecialist.Name = "txtFilterSpecialist"
        Me.txtFilterSpecialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtFilterSpecialist.Tag = ""
        Me.txtFilterSpecialist.Text = Nothing
        Me.txtFilterSpecialist.Top = 0.3336666!
        Me.txtFilterSpecialist.Width = 2.916667!
        '
        'Label179
        '
        Me.Label179.Height = 0.1666667!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 0.0!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label179.Tag = ""
        Me.Label179.Text = "Division:"
        Me.Label179.Top = 0.167!
        Me.Label179.Width = 1.041667!
        '
        'txtFilterDivision
        '
        Me.txtFilterDivision.Height = 0.1666667!
        Me.txtFilterDivision.Left = 1.041667!
        Me.txtFilterDivision.Name = "txtFilterDivision"
        Me.txtFilterDivision.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtFilterDivision.Tag = ""
        Me.txtFilterDivision.Text = Nothing
        Me.txtFilterDivision.Top = 0.167!
        Me.txtFilterDivision.Width = 2.916667!
        '
        'Label192
        '
        Me.Label192.Height = 0.1666667!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 4.041667!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label192.Tag = ""
        Me.Label192.Text = "Attendance Period:"
        Me.Label192.Top = 0.167!
        Me.Label192.Width = 1.125!
        '
        'txtFilterAttendancePeriod
        '
        Me.txtFilterAttendancePeriod.Height = 0.1666667!
        Me.txtFilterAttendancePeriod.Left = 5.166667!
        Me.txtFilterAttendancePeriod.Name = "txtFilterAttendancePeriod"
        Me.txtFilterAttendancePeriod.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtFilterAttendancePeriod.Tag = ""
        Me.txtFilterAttendancePeriod.Text = Nothing
        Me.txtFilterAttendancePeriod.Top = 0.167!
        Me.txtFilterAttendancePeriod.Width = 2.833333!
        '
        'Label200
        '
        Me.Label200.Height = 0.1666667!
        Me.Label200.HyperLink = Nothing
        Me.Label200.Left = 4.041667!
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label200.Tag = ""
        Me.Label200.Text = "Weekly Hours:"
        Me.Label200.Top = 0.5003333!
        Me.Label200.Width = 1.125!
        '
        'txtFilterWeeklyHours
        '
        Me.txtFilterWeeklyHours.Height = 0.1666667!
        Me.txtFilterWeeklyHours.Left = 5.166667!
        Me.txtFilterWeeklyHours.Name = "txtFilterWeeklyHours"
        Me.txtFilterWeeklyHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtFilterWeeklyHours.Tag = ""
        Me.txtFilterWeeklyHours.Text = Nothing
        Me.txtFilterWeeklyHours.Top = 0.5003333!
        Me.txtFilterWeeklyHours.Width = 2.833333!
        '
        'Label21
        '
        Me.Label21.Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.041667!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Days of Attendance:"
        Me.Label21.Top = 0.8336666!
        Me.Label21.Width = 1.125!
        '
        'txtFilterAttendanceDays
        '
        Me.txtFilterAttendanceDays.Height = 0.1666667!
        Me.txtFilterAttendanceDays.Left = 5.166667!
        Me.txtFilterAttendanceDays.Name = "txtFilterAttendanceDays"
        Me.txtFilterAttendanceDays.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtFilterAttendanceDays.Tag = ""
        Me.txtFilterAttendanceDays.Text = Nothing
        Me.txtFilterAttendanceDays.Top = 0.8336666!
        Me.txtFilterAttendanceDays.Width = 2.833333!
        '
        'Label23
        '
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.041667!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Manual Entries:"
        Me.Label23.Top = 1.000333!
        Me.Label23.Width = 1.125!
        '
        'txtFilterManualEntries
        '
        Me.txtFilterManualEntries.Height = 0.1666667!
        Me.txtFilterManualEntries.Left = 5.166667!
        Me.txtFilterManualEntries.Name = "txtFilterManualEntries"
        Me.txtFilterManualEntries.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtFilterManualEntries.Tag = ""
        Me.txtFilterManualEntries.Text = Nothing
        Me.txtFilterManualEntries.Top = 1.000333!
        Me.txtFilterManualEntries.Width = 2.833333!
        '
        'Label32
        '
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Classroom:"
        Me.Label32.Top = 1.000333!
        Me.Label32.Width = 1.041667!
        '
        'txtFilterClassroom
        '
        Me.txtFilterClassroom.Height = 0.1666667!
        Me.txtFilterClassroom.Left = 1.041667!
        Me.txtFilterClassroom.Name = "txtFilterClassroom"
        Me.txtFilterClassroom.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtFilterClassroom.Tag = ""
        Me.txtFilterClassroom.Text = Nothing
        Me.txtFilterClassroom.Top = 1.000333!
        Me.txtFilterClassroom.Width = 2.916667!
        '
        'Label40
        '
        Me.Label40.Height = 0.1666667!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.0!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label40.Tag = ""
        Me.Label40.Text = "Program Group:"
        Me.Label40.Top = 0.5003333!
        Me.Label40.Width = 1.041667!
        '
        'Label41
        '
        Me.Label41.Height = 0.1666667!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.0!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Program:"
        Me.Label41.Top = 0.667!
        Me.Label41.Width = 1.041667!
        '
        'txtFilterProgramGroup
        '
        Me.txtFilterProgramGroup.Height = 0.1666667!
        Me.txtFilterProgramGroup.Left = 1.041667!
        Me.txtFilterProgramGroup.Name = "txtFilterProgramGroup"
        Me.txtFilterProgramGroup.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtFilterProgramGroup.Tag = ""
        Me.txtFilterProgramGroup.Text = Nothing
        Me.txtFilterProgramGroup.Top = 0.5003333!
        Me.txtFilterProgramGroup.Width = 2.916667!
        '
        'txtFilterProgram
        '
        Me.txtFilterProgram.Height = 0.1666667!
        Me.txtFilterProgram.Left = 1.041667!
        Me.txtFilterProgram.Name = "txtFilterProgram"
        Me.txtFilterProgram.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtFilterProgram.Tag = ""
        Me.txtFilterProgram.Text = Nothing
        Me.txtFilterProgram.Top = 0.667!
        Me.txtFilterProgram.Width = 2.916667!
        '
        'CriteriaFooter
        '
        Me.CriteriaFooter.Height = 0.0!
        Me.CriteriaFooter.Name = "CriteriaFooter"
        Me.CriteriaFooter.Visible = False
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Line2})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.5417!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label1
        '
        Me.Label1.DataField = "Provider"
        Me.Label1.Height = 0.1667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 8pt; font-weight: bold"
        Me.Label1.Text = "Provider:"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 1.0!
        '
        'Label2
        '
        Me.Label2.DataField = "ProviderID"
        Me.Label2.Height = 0.1667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 8pt; font-weight: bold"
        Me.Label2.Text = "ProviderID"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 0.4167!
        '
        'Label3
        '
        Me.Label3.DataField = "ProviderName"
        Me.Label3.Height = 0.1667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.4167!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 8pt; font-weight: bold"
        Me.Label3.Text = "ProviderName"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 6.5833!
        '
        'Label4
        '
        Me.Label4.Height = 0.2917!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 8pt; font-weight: normal"
        Me.Label4.Text = vbCrLf & "Family"
        Me.Label4.Top = 0.2083!
        Me.Label4.Width = 1.5417!
        '
        'Label5
        '
        Me.Label5.Height = 0.2917!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.5417!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 8pt; font-weight: normal"
        Me.Label5.Text = vbCrLf & "Child"
        Me.Label5.Top = 0.2083!
        Me.Label5.Width = 1.5417!
        '
        'Label6
        '
        Me.Label6.Height = 0.2917!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.0833!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 8pt; font-weight: normal"
        Me.Label6.Text = vbCrLf & "Division"
        Me.Label6.Top = 0.2083!
        Me.Label6.Width = 1.0833!
        '
        'Label7
        '
        Me.Label7.Height = 0.2917!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.1667!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label7.Text = "AttendanceDate"
        Me.Label7.Top = 0.2083!
        Me.Label7.Width = 0.6667!
        '
        'Label8
        '
        Me.Label8.Height = 0.1667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.9583!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label8.Text = "R/V"
        Me.Label8.Top = 0.3333!
        Me.Label8.Width = 0.2917!
        '
        'Label9
        '
        Me.Label9.Height = 0.2917!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.2917!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label9.Text = "ScheduledHours"
        Me.Label9.Top = 0.2083!
        Me.Label9.Width = 0.5833!
        '
        'Label10
        '
        Me.Label10.Height = 0.2917!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.9167!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label10.Text = "ReportedHours"
        Me.Label10.Top = 0.2083!
        Me.Label10.Width = 0.5!
        '
        'Label11
        '
        Me.Label11.Height = 0.2917!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.4583!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 8pt; font-weight: normal; text-align: right; vertical-align: bottom"
        Me.Label11.Text = "Variance"
        Me.Label11.Top = 0.2083!
        Me.Label11.Width = 0.5!
        '
        'Label12
        '
        Me.Label12.Height = 0.2917!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 7.0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 8pt; font-weight: normal; text-align: justify"
        Me.Label12.Text = "Man.Entry"
        Me.Label12.Top = 0.2083!
        Me.Label12.Width = 0.3125!
        '
        'Label13
        '
        Me.Label13.Height = 0.2917!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 7.4167!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 8pt; font-weight: normal; text-align: justify"
        Me.Label13.Text = "Non-Approved"
        Me.Label13.Top = 0.2083!
        Me.Label13.Width = 0.5313!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.52!
        Me.Line2.Width = 8.0!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 8.0!
        Me.Line2.Y1 = 0.52!
        Me.Line2.Y2 = 0.52!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.Visible = False
        '
        'SpecialistIDHeader
        '
        Me.SpecialistIDHeader.CanGrow = False
        Me.SpecialistIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label14, Me.TextBox1})
        Me.SpecialistIDHeader.Height = 0.4167!
        Me.SpecialistIDHeader.KeepTogether = True
        Me.SpecialistIDHeader.Name = "SpecialistIDHeader"
        Me.SpecialistIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label14
        '
        Me.Label14.Height = 0.2083!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 10pt; font-weight: bold; text-align: justify"
        Me.Label14.Text = "Specialist:"
        Me.Label14.Top = 0.125!
        Me.Label14.Width = 1.0!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "SpecialistName"
        Me.TextBox1.Height = 0.2083!
        Me.TextBox1.Left = 1.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-a" &
    "lign: justify"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "=FixName([SpecialistFirstName],[SpecialistLastName],2)"
        Me.TextBox1.Top = 0.125!
        Me.TextBox1.Width = 7.0!
        '
        'SpecialistIDFooter
        '
        Me.SpecialistIDFooter.Height = 0.0!
        Me.SpecialistIDFooter.Name = "SpecialistIDFooter"
        Me.SpecialistIDFooter.Visible = False
        '
        'SpecialistLastNameHeader
        '
        Me.SpecialistLastNameHeader.DataField = "SpecialistLastName"
        Me.SpecialistLastNameHeader.Height = 0.0!
        Me.SpecialistLastNameHeader.Name = "SpecialistLastNameHeader"
        '
        'SpecialistLastNameFooter
        '
        Me.SpecialistLastNameFooter.Height = 0.0!
        Me.SpecialistLastNameFooter.Name = "SpecialistLastNameFooter"
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'SpecialistFirstNameHeader
        '
        Me.SpecialistFirstNameHeader.DataField = "SpecialistFirstName"
        Me.SpecialistFirstNameHeader.Height = 0.0!
        Me.SpecialistFirstNameHeader.Name = "SpecialistFirstNameHeader"
        '
        'SpecialistFirstNameFooter
        '
        Me.SpecialistFirstNameFooter.Height = 0.0!
        Me.SpecialistFirstNameFooter.Name = "SpecialistFirstNameFooter"
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.34895!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: no" &
    "rmal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.02467079!
        Me.Label15.Width = 1.3021!
        '
        'AttendanceExceptionReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\carereports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptAttendanceException]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.55!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CriteriaHeader)
        Me.Sections.Add(Me.SpecialistLastNameHeader)
        Me.Sections.Add(Me.SpecialistFirstNameHeader)
        Me.Sections.Add(Me.SpecialistIDHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SpecialistIDFooter)
        Me.Sections.Add(Me.SpecialistFirstNameFooter)
        Me.Sections.Add(Me.SpecialistLastNameFooter)
        Me.Sections.Add(Me.CriteriaFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
                "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Division, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttendanceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduledHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportedHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ManualEntry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterDailyVariance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterDailyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterDivision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterAttendancePeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterWeeklyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterAttendanceDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterManualEntries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterClassroom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterProgramGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents FamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Division As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents AttendanceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ScheduledHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ReportedHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ManualEntry As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text34 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text35 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line39 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents CriteriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFilterProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFilterProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line81 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label139 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFilterDailyVariance As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label171 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFilterDailyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label175 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFilterSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label179 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFilterDivision As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label192 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFilterAttendancePeriod As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label200 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFilterWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFilterAttendanceDays As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFilterManualEntries As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFilterClassroom As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFilterProgramGroup As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFilterProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CriteriaFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents SpecialistIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SpecialistIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Friend WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents SpecialistLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SpecialistLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SpecialistFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SpecialistFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
