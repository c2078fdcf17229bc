Partial Public Class AttendanceSheetReport_NORRARA
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_NORRARA))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtDayOfMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line419 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line629 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line631 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line632 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.FirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.LastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TimeSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TimeSheetIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramDisplayHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramDisplayFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label611 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box593 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtReceivedBy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text495 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label602 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label613 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Label670 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text587 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text584 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text448 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text449 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text471 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text488 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text492 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label586 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text671 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line476 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line477 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line606 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line622 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line623 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line624 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line625 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line626 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line482 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label669 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text584, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDayOfMonth, Me.Box325, Me.Line414, Me.Line415, Me.Line417, Me.Line419, Me.Line420, Me.Line629, Me.Line630, Me.Line631, Me.Line632, Me.Line15})
        Me.Detail.Height = 0.191!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtDayOfMonth
        '
        Me.txtDayOfMonth.DataField = "DayOfMonth"
        Me.txtDayOfMonth.Height = 0.1666667!
        Me.txtDayOfMonth.Left = 0.0!
        Me.txtDayOfMonth.Name = "txtDayOfMonth"
        Me.txtDayOfMonth.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtDayOfMonth.Tag = ""
        Me.txtDayOfMonth.Text = "=DatePart(""d"",[CalendarDate])"
        Me.txtDayOfMonth.Top = 0.0!
        Me.txtDayOfMonth.Width = 0.5!
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.185!
        Me.Box325.Left = 0.0!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0.0!
        Me.Box325.Width = 8.0!
        '
        'Line414
        '
        Me.Line414.Height = 0.185!
        Me.Line414.Left = 0.5!
        Me.Line414.LineWeight = 0.0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0.0!
        Me.Line414.Width = 0.0!
        Me.Line414.X1 = 0.5!
        Me.Line414.X2 = 0.5!
        Me.Line414.Y1 = 0.0!
        Me.Line414.Y2 = 0.185!
        '
        'Line415
        '
        Me.Line415.Height = 0.185!
        Me.Line415.Left = 1.0!
        Me.Line415.LineWeight = 0.0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0.0!
        Me.Line415.Width = 0.0!
        Me.Line415.X1 = 1.0!
        Me.Line415.X2 = 1.0!
        Me.Line415.Y1 = 0.0!
        Me.Line415.Y2 = 0.185!
        '
        'Line417
        '
        Me.Line417.Height = 0.185!
        Me.Line417.Left = 2.698!
        Me.Line417.LineWeight = 0.0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 0.0!
        Me.Line417.Width = 0.0!
        Me.Line417.X1 = 2.698!
        Me.Line417.X2 = 2.698!
        Me.Line417.Y1 = 0.0!
        Me.Line417.Y2 = 0.185!
        '
        'Line419
        '
        Me.Line419.Height = 0.185!
        Me.Line419.Left = 3.698!
        Me.Line419.LineWeight = 0.0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0.0!
        Me.Line419.Width = 0.0!
        Me.Line419.X1 = 3.698!
        Me.Line419.X2 = 3.698!
        Me.Line419.Y1 = 0.0!
        Me.Line419.Y2 = 0.185!
        '
        'Line420
        '
        Me.Line420.Height = 0.185!
        Me.Line420.Left = 4.3!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0.0!
        Me.Line420.Width = 0.0!
        Me.Line420.X1 = 4.3!
        Me.Line420.X2 = 4.3!
        Me.Line420.Y1 = 0.0!
        Me.Line420.Y2 = 0.185!
        '
        'Line629
        '
        Me.Line629.Height = 0.185!
        Me.Line629.Left = 5.38!
        Me.Line629.LineWeight = 0.0!
        Me.Line629.Name = "Line629"
        Me.Line629.Tag = ""
        Me.Line629.Top = 0.0!
        Me.Line629.Width = 0.0!
        Me.Line629.X1 = 5.38!
        Me.Line629.X2 = 5.38!
        Me.Line629.Y1 = 0.0!
        Me.Line629.Y2 = 0.185!
        '
        'Line630
        '
        Me.Line630.Height = 0.185!
        Me.Line630.Left = 4.8!
        Me.Line630.LineWeight = 0.0!
        Me.Line630.Name = "Line630"
        Me.Line630.Tag = ""
        Me.Line630.Top = 0.006!
        Me.Line630.Width = 0.0!
        Me.Line630.X1 = 4.8!
        Me.Line630.X2 = 4.8!
        Me.Line630.Y1 = 0.006!
        Me.Line630.Y2 = 0.191!
        '
        'Line631
        '
        Me.Line631.Height = 0.185!
        Me.Line631.Left = 6.958!
        Me.Line631.LineWeight = 0.0!
        Me.Line631.Name = "Line631"
        Me.Line631.Tag = ""
        Me.Line631.Top = 0.0!
        Me.Line631.Width = 0.0!
        Me.Line631.X1 = 6.958!
        Me.Line631.X2 = 6.958!
        Me.Line631.Y1 = 0.0!
        Me.Line631.Y2 = 0.185!
        '
        'Line632
        '
        Me.Line632.Height = 0.185!
        Me.Line632.Left = 7.461!
        Me.Line632.LineWeight = 0.0!
        Me.Line632.Name = "Line632"
        Me.Line632.Tag = ""
        Me.Line632.Top = 0.0!
        Me.Line632.Width = 0.0!
        Me.Line632.X1 = 7.461!
        Me.Line632.X2 = 7.461!
        Me.Line632.Y1 = 0.0!
        Me.Line632.Y2 = 0.185!
        '
        'Line15
        '
        Me.Line15.Height = 0.185!
        Me.Line15.Left = 3.198!
        Me.Line15.LineWeight = 0.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 0.0!
        Me.Line15.Width = 0.0!
        Me.Line15.X1 = 3.198!
        Me.Line15.X2 = 3.198!
        Me.Line15.Y1 = 0.0!
        Me.Line15.Y2 = 0.185!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'FirstNameHeader
        '
        Me.FirstNameHeader.DataField = "SortByLastName"
        Me.FirstNameHeader.Height = 0.0!
        Me.FirstNameHeader.Name = "FirstNameHeader"
        '
        'FirstNameFooter
        '
        Me.FirstNameFooter.Height = 0.0!
        Me.FirstNameFooter.Name = "FirstNameFooter"
        '
        'LastNameHeader
        '
        Me.LastNameHeader.DataField = "SortByFirstName"
        Me.LastNameHeader.Height = 0.0!
        Me.LastNameHeader.Name = "LastNameHeader"
        '
        'LastNameFooter
        '
        Me.LastNameFooter.Height = 0.0!
        Me.LastNameFooter.Name = "LastNameFooter"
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
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text760, Me.Text761, Me.ProviderName})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.25!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Text760
        '
        Me.Text760.DataField = "=[ProviderAddress1] + "" "" + [ProviderAddress2]"
        Me.Text760.Height = 0.25!
        Me.Text760.Left = 0.5!
        Me.Text760.Name = "Text760"
        Me.Text760.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.Text760.Tag = ""
        Me.Text760.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.Text760.Top = 1.0!
        Me.Text760.Width = 3.75!
        '
        'Text761
        '
        Me.Text761.DataField = "=[ProviderCity] + "", "" + [ProviderState] + "" "" + [ProviderZipCode]"
        Me.Text761.Height = 0.2083333!
        Me.Text761.Left = 0.5!
        Me.Text761.Name = "Text761"
        Me.Text761.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.Text761.Tag = ""
        Me.Text761.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.Text761.Top = 1.248!
        Me.Text761.Width = 3.75!
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.5!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.788!
        Me.ProviderName.Width = 3.75!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'ChildLastNameHeader
        '
        Me.ChildLastNameHeader.DataField = "ChildLastName"
        Me.ChildLastNameHeader.Height = 0.0!
        Me.ChildLastNameHeader.Name = "ChildLastNameHeader"
        '
        'ChildLastNameFooter
        '
        Me.ChildLastNameFooter.Height = 0.0!
        Me.ChildLastNameFooter.Name = "ChildLastNameFooter"
        Me.ChildLastNameFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ChildFirstNameHeader
        '
        Me.ChildFirstNameHeader.DataField = "ChildFirstName"
        Me.ChildFirstNameHeader.Height = 0.0!
        Me.ChildFirstNameHeader.Name = "ChildFirstNameHeader"
        '
        'ChildFirstNameFooter
        '
        Me.ChildFirstNameFooter.Height = 0.0!
        Me.ChildFirstNameFooter.Name = "ChildFirstNameFooter"
        '
        'TimeSheetIDHeader
        '
        Me.TimeSheetIDHeader.DataField = "TimesheetID"
        Me.TimeSheetIDHeader.Height = 0.0!
        Me.TimeSheetIDHeader.Name = "TimeSheetIDHeader"
        '
        'TimeSheetIDFooter
        '
        Me.TimeSheetIDFooter.Height = 0.0!
        Me.TimeSheetIDFooter.Name = "TimeSheetIDFooter"
        Me.TimeSheetIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProgramDisplayHeader
        '
        Me.ProgramDisplayHeader.DataField = "ProgramDisplay"
        Me.ProgramDisplayHeader.Height = 0.0!
        Me.ProgramDisplayHeader.Name = "ProgramDisplayHeader"
        '
        'ProgramDisplayFooter
        '
        Me.ProgramDisplayFooter.Height = 0.0!
        Me.ProgramDisplayFooter.Name = "ProgramDisplayFooter"
        '
        'ScheduleYearHeader
        '
        Me.ScheduleYearHeader.DataField = "ScheduleYear"
        Me.ScheduleYearHeader.Height = 0.0!
        Me.ScheduleYearHeader.Name = "ScheduleYearHeader"
        '
        'ScheduleYearFooter
        '
        Me.ScheduleYearFooter.Height = 0.0!
        Me.ScheduleYearFooter.Name = "ScheduleYearFooter"
        '
        'ScheduleMonthHeader
        '
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label611, Me.Label20, Me.Label21, Me.Box593, Me.txtReceivedBy, Me.Box530, Me.Text495, Me.Label602, Me.Label613, Me.Label15, Me.Text574, Me.Text573, Me.Text575, Me.TextBox1, Me.Text579, Me.Text442, Me.TextBox2, Me.Label1, Me.LogoImage, Me.Label670, Me.Label494, Me.Text587, Me.Text584, Me.Text447, Me.Text448, Me.Text449, Me.Text471, Me.Label472, Me.Label480, Me.Label481, Me.Label484, Me.Label487, Me.Text488, Me.Text492, Me.Label493, Me.Label585, Me.Label586, Me.Text671, Me.Line476, Me.Label4, Me.CheckBox14, Me.Label2, Me.CheckBox1, Me.Line485, Me.Line477, Me.Label607, Me.Label608, Me.Label10, Me.Label14, Me.Label9, Me.Line606, Me.Line622, Me.Line623, Me.Line624, Me.Line625, Me.Line626, Me.Line1, Me.Line11, Me.Line16, Me.Line17, Me.Line482, Me.Line2})
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 2.482!
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'Label611
        '
        Me.Label611.Height = 0.3909999!
        Me.Label611.HyperLink = Nothing
        Me.Label611.Left = 5.38!
        Me.Label611.Name = "Label611"
        Me.Label611.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label611.Tag = ""
        Me.Label611.Text = "Full Signature"
        Me.Label611.Top = 2.061!
        Me.Label611.Width = 1.578!
        '
        'Label20
        '
        Me.Label20.Height = 0.4309999!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 1.0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Full Signature"
        Me.Label20.Top = 2.041!
        Me.Label20.Width = 1.656!
        '
        'Label21
        '
        Me.Label21.Height = 0.3909998!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.3!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Provider" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Initials"
        Me.Label21.Top = 2.051!
        Me.Label21.Width = 0.5000001!
        '
        'Box593
        '
        Me.Box593.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Height = 0.4720002!
        Me.Box593.Left = 0.0!
        Me.Box593.Name = "Box593"
        Me.Box593.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box593.Tag = ""
        Me.Box593.Top = 2.0!
        Me.Box593.Width = 8.0!
        '
        'txtReceivedBy
        '
        Me.txtReceivedBy.DataField = "DueDate"
        Me.txtReceivedBy.Height = 0.24!
        Me.txtReceivedBy.Left = 3.224!
        Me.txtReceivedBy.Name = "txtReceivedBy"
        Me.txtReceivedBy.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold; " &
    "text-align: center; ddo-char-set: 0"
        Me.txtReceivedBy.Tag = ""
        Me.txtReceivedBy.Text = "DueDate"
        Me.txtReceivedBy.Top = 0.719!
        Me.txtReceivedBy.Width = 3.276001!
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.635!
        Me.Box530.Left = 0.0!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.9490001!
        Me.Box530.Width = 8.0!
        '
        'Text495
        '
        Me.Text495.DataField = "ProgramDisplay"
        Me.Text495.Height = 0.1666667!
        Me.Text495.Left = 6.723001!
        Me.Text495.Name = "Text495"
        Me.Text495.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    ".75pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set:" &
    " 1"
        Me.Text495.Tag = ""
        Me.Text495.Text = "ProgramDisplay"
        Me.Text495.Top = 0.999!
        Me.Text495.Width = 1.149!
        '
        'Label602
        '
        Me.Label602.Height = 0.3710001!
        Me.Label602.HyperLink = Nothing
        Me.Label602.Left = 7.461!
        Me.Label602.Name = "Label602"
        Me.Label602.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label602.Tag = ""
        Me.Label602.Text = "OFFICE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "USE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ONLY"
        Me.Label602.Top = 2.061!
        Me.Label602.Width = 0.5!
        '
        'Label613
        '
        Me.Label613.Height = 0.391!
        Me.Label613.HyperLink = Nothing
        Me.Label613.Left = 6.958!
        Me.Label613.Name = "Label613"
        Me.Label613.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label613.Tag = ""
        Me.Label613.Text = "Actual" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hours"
        Me.Label613.Top = 2.061!
        Me.Label613.Width = 0.4579997!
        '
        'Label15
        '
        Me.Label15.Height = 0.3809999!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 2.698!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Time Out"
        Me.Label15.Top = 2.061!
        Me.Label15.Width = 0.5000002!
        '
        'Text574
        '
        Me.Text574.DataField = "AgencyCityStateZip"
        Me.Text574.Height = 0.188!
        Me.Text574.Left = 1.307!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    ".75pt; font-weight: normal; text-align: left"
        Me.Text574.Tag = ""
        Me.Text574.Text = "=FixCityStateZip([AgencyCity],[AgencyState],[AgencyZipCode])"
        Me.Text574.Top = 0.208!
        Me.Text574.Width = 1.916667!
        '
        'Text573
        '
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.188!
        Me.Text573.Left = 1.307!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    ".75pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode" &
    ": nowrap"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 0.01!
        Me.Text573.Width = 1.916667!
        '
        'Text575
        '
        Me.Text575.DataField = "AgencyPhone"
        Me.Text575.Height = 0.188!
        Me.Text575.Left = 1.307!
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    ".75pt; font-weight: normal; text-align: left"
        Me.Text575.Tag = ""
        Me.Text575.Text = "AgencyPhone"
        Me.Text575.Top = 0.405!
        Me.Text575.Width = 1.916667!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "AgencyEmail"
        Me.TextBox1.Height = 0.188!
        Me.TextBox1.Left = 1.307!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    ".75pt; font-weight: normal; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "AgencyEmail"
        Me.TextBox1.Top = 0.5930001!
        Me.TextBox1.Width = 1.916667!
        '
        'Text579
        '
        Me.Text579.DataField = "AgencyName"
        Me.Text579.Height = 0.24!
        Me.Text579.Left = 3.224!
        Me.Text579.Name = "Text579"
        Me.Text579.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold; " &
    "text-align: center; ddo-char-set: 0"
        Me.Text579.Tag = ""
        Me.Text579.Text = "AgencyName"
        Me.Text579.Top = 0.24!
        Me.Text579.Width = 3.276001!
        '
        'Text442
        '
        Me.Text442.DataField = "MonthName"
        Me.Text442.Height = 0.24!
        Me.Text442.Left = 3.224!
        Me.Text442.Name = "Text442"
        Me.Text442.Style = "color: Black; font-family: Times New Roman; font-size: 11.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Text442.Tag = ""
        Me.Text442.Text = "MonthName"
        Me.Text442.Top = 0.48!
        Me.Text442.Width = 3.276001!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.24!
        Me.TextBox2.Left = 3.224!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold; " &
    "text-align: center; ddo-char-set: 0"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ATTENDANCE RECORD"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 3.276001!
        '
        'Label1
        '
        Me.Label1.Height = 0.3029999!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.Top = 1.636!
        Me.Label1.Width = 7.5!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.823!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.021!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.01!
        Me.LogoImage.Width = 1.203!
        '
        'Label670
        '
        Me.Label670.Height = 0.1769999!
        Me.Label670.HyperLink = Nothing
        Me.Label670.Left = 2.188999!
        Me.Label670.Name = "Label670"
        Me.Label670.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label670.Tag = ""
        Me.Label670.Text = "Family ID:"
        Me.Label670.Top = 1.382!
        Me.Label670.Width = 0.6770012!
        '
        'Label494
        '
        Me.Label494.Height = 0.1666667!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 6.0!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Program:"
        Me.Label494.Top = 1.0!
        Me.Label494.Width = 0.7230003!
        '
        'Text587
        '
        Me.Text587.DataField = "ProviderID"
        Me.Text587.Height = 0.1666667!
        Me.Text587.Left = 2.925!
        Me.Text587.Name = "Text587"
        Me.Text587.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    ".75pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text587.Tag = ""
        Me.Text587.Text = "ProviderID"
        Me.Text587.Top = 0.9960001!
        Me.Text587.Width = 0.5!
        '
        'Text584
        '
        Me.Text584.DataField = "ProviderType"
        Me.Text584.Height = 0.1666667!
        Me.Text584.Left = 4.466!
        Me.Text584.Name = "Text584"
        Me.Text584.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    ".75pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set:" &
    " 1"
        Me.Text584.Tag = ""
        Me.Text584.Text = "ProviderType"
        Me.Text584.Top = 1.0!
        Me.Text584.Width = 1.446!
        '
        'Text447
        '
        Me.Text447.DataField = "ProviderName"
        Me.Text447.Height = 0.1360001!
        Me.Text447.Left = 0.628!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    ".75pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set:" &
    " 1"
        Me.Text447.Tag = ""
        Me.Text447.Text = "ProviderName"
        Me.Text447.Top = 0.9960001!
        Me.Text447.Width = 1.502!
        '
        'Text448
        '
        Me.Text448.DataField = "ChildName"
        Me.Text448.Height = 0.1666667!
        Me.Text448.Left = 0.628!
        Me.Text448.Name = "Text448"
        Me.Text448.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    ".75pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set:" &
    " 1"
        Me.Text448.Tag = ""
        Me.Text448.Text = "=FixName([ChildFirstName],[ChildLastName],2)"
        Me.Text448.Top = 1.183!
        Me.Text448.Width = 1.502!
        '
        'Text449
        '
        Me.Text449.DataField = "FamilyName"
        Me.Text449.Height = 0.157!
        Me.Text449.Left = 0.591!
        Me.Text449.Name = "Text449"
        Me.Text449.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    ".75pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set:" &
    " 1"
        Me.Text449.Tag = ""
        Me.Text449.Text = "=FixName([FamilyFirstName],[FamilyLastName],2)"
        Me.Text449.Top = 1.392!
        Me.Text449.Width = 1.539!
        '
        'Text471
        '
        Me.Text471.DataField = "ChildAge"
        Me.Text471.Height = 0.1666667!
        Me.Text471.Left = 4.47!
        Me.Text471.Name = "Text471"
        Me.Text471.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    ".75pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text471.Tag = ""
        Me.Text471.Text = "ChildAge"
        Me.Text471.Top = 1.188!
        Me.Text471.Width = 0.7104167!
        '
        'Label472
        '
        Me.Label472.Height = 0.1666667!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 0.04199886!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Provider:"
        Me.Label472.Top = 0.965!
        Me.Label472.Width = 0.5860012!
        '
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 0.04166603!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label480.Tag = ""
        Me.Label480.Text = "Parent:"
        Me.Label480.Top = 1.382!
        Me.Label480.Width = 0.549334!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 0.04199886!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child:"
        Me.Label481.Top = 1.174!
        Me.Label481.Width = 0.5490012!
        '
        'Label484
        '
        Me.Label484.Height = 0.1666667!
        Me.Label484.HyperLink = Nothing
        Me.Label484.Left = 3.581!
        Me.Label484.Name = "Label484"
        Me.Label484.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label484.Tag = ""
        Me.Label484.Text = "Child Age:"
        Me.Label484.Top = 1.183!
        Me.Label484.Width = 0.8890007!
        '
        'Label487
        '
        Me.Label487.Height = 0.1666667!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 2.21!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label487.Tag = ""
        Me.Label487.Text = "Child ID:"
        Me.Label487.Top = 1.194!
        Me.Label487.Width = 0.6140013!
        '
        'Text488
        '
        Me.Text488.DataField = "ChildID"
        Me.Text488.Height = 0.1666667!
        Me.Text488.Left = 2.866!
        Me.Text488.Name = "Text488"
        Me.Text488.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    ".75pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text488.Tag = ""
        Me.Text488.Text = "ChildID"
        Me.Text488.Top = 1.194!
        Me.Text488.Width = 0.5379997!
        '
        'Text492
        '
        Me.Text492.DataField = "SpecialistName"
        Me.Text492.Height = 0.1420002!
        Me.Text492.Left = 4.466!
        Me.Text492.Name = "Text492"
        Me.Text492.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.Text492.Tag = ""
        Me.Text492.Text = "=FixName([SpecialistFirstName],[SpecialistLastName])"
        Me.Text492.Top = 1.402!
        Me.Text492.Width = 1.446!
        '
        'Label493
        '
        Me.Label493.Height = 0.187!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 3.580999!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Specialist:"
        Me.Label493.Top = 1.382!
        Me.Label493.Width = 0.8850005!
        '
        'Label585
        '
        Me.Label585.Height = 0.1666667!
        Me.Label585.HyperLink = Nothing
        Me.Label585.Left = 3.580999!
        Me.Label585.Name = "Label585"
        Me.Label585.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label585.Tag = ""
        Me.Label585.Text = "Provider Type:"
        Me.Label585.Top = 1.0!
        Me.Label585.Width = 0.885!
        '
        'Label586
        '
        Me.Label586.Height = 0.1666667!
        Me.Label586.HyperLink = Nothing
        Me.Label586.Left = 2.189!
        Me.Label586.Name = "Label586"
        Me.Label586.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label586.Tag = ""
        Me.Label586.Text = "Provider ID:"
        Me.Label586.Top = 0.9960001!
        Me.Label586.Width = 0.7360013!
        '
        'Text671
        '
        Me.Text671.DataField = "FamilyID"
        Me.Text671.Height = 0.1769998!
        Me.Text671.Left = 2.865!
        Me.Text671.Name = "Text671"
        Me.Text671.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    ".75pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text671.Tag = ""
        Me.Text671.Text = "FamilyID"
        Me.Text671.Top = 1.382!
        Me.Text671.Width = 0.5599999!
        '
        'Line476
        '
        Me.Line476.Height = 0.0!
        Me.Line476.Left = 0.0!
        Me.Line476.LineWeight = 0.0!
        Me.Line476.Name = "Line476"
        Me.Line476.Tag = ""
        Me.Line476.Top = 1.167!
        Me.Line476.Width = 8.0!
        Me.Line476.X1 = 0.0!
        Me.Line476.X2 = 8.0!
        Me.Line476.Y1 = 1.167!
        Me.Line476.Y2 = 1.167!
        '
        'Label4
        '
        Me.Label4.Height = 0.1790001!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Pay Enrolled:"
        Me.Label4.Top = 1.365!
        Me.Label4.Width = 0.8660003!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "PayEnrolled"
        Me.CheckBox14.Height = 0.145!
        Me.CheckBox14.Left = 7.150001!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 1.382!
        Me.CheckBox14.Width = 0.1349997!
        '
        'Label2
        '
        Me.Label2.Height = 0.1769999!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 6.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Pay Actual:"
        Me.Label2.Top = 1.166!
        Me.Label2.Width = 0.7860003!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "PayActual"
        Me.CheckBox1.Height = 0.145!
        Me.CheckBox1.Left = 7.150001!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 1.198!
        Me.CheckBox1.Width = 0.1349997!
        '
        'Line485
        '
        Me.Line485.Height = 0.6353339!
        Me.Line485.Left = 5.959!
        Me.Line485.LineWeight = 0.0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 0.9490001!
        Me.Line485.Width = 0.0!
        Me.Line485.X1 = 5.959!
        Me.Line485.X2 = 5.959!
        Me.Line485.Y1 = 0.9490001!
        Me.Line485.Y2 = 1.584334!
        '
        'Line477
        '
        Me.Line477.Height = 0.0!
        Me.Line477.Left = 0.0!
        Me.Line477.LineWeight = 0.0!
        Me.Line477.Name = "Line477"
        Me.Line477.Tag = ""
        Me.Line477.Top = 1.355!
        Me.Line477.Width = 8.0!
        Me.Line477.X1 = 0.0!
        Me.Line477.X2 = 8.0!
        Me.Line477.Y1 = 1.355!
        Me.Line477.Y2 = 1.355!
        '
        'Label607
        '
        Me.Label607.Height = 0.411!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 0.0!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label607.Tag = ""
        Me.Label607.Text = "Date"
        Me.Label607.Top = 2.041!
        Me.Label607.Width = 0.5!
        '
        'Label608
        '
        Me.Label608.Height = 0.4109999!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 0.5!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label608.Tag = ""
        Me.Label608.Text = "Time In"
        Me.Label608.Top = 2.041!
        Me.Label608.Width = 0.5000001!
        '
        'Label10
        '
        Me.Label10.Height = 0.3809996!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 3.698!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Time In"
        Me.Label10.Top = 2.061!
        Me.Label10.Width = 0.5799999!
        '
        'Label14
        '
        Me.Label14.Height = 0.3909998!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.198!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Provider" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Initials"
        Me.Label14.Top = 2.061!
        Me.Label14.Width = 0.5000002!
        '
        'Label9
        '
        Me.Label9.Height = 0.3709999!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.8!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Time Out"
        Me.Label9.Top = 2.061!
        Me.Label9.Width = 0.5799999!
        '
        'Line606
        '
        Me.Line606.Height = 0.4719999!
        Me.Line606.Left = 7.461!
        Me.Line606.LineWeight = 0.0!
        Me.Line606.Name = "Line606"
        Me.Line606.Tag = ""
        Me.Line606.Top = 2.0!
        Me.Line606.Width = 0.0!
        Me.Line606.X1 = 7.461!
        Me.Line606.X2 = 7.461!
        Me.Line606.Y1 = 2.0!
        Me.Line606.Y2 = 2.472!
        '
        'Line622
        '
        Me.Line622.Height = 0.4719999!
        Me.Line622.Left = 3.198!
        Me.Line622.LineWeight = 0.0!
        Me.Line622.Name = "Line622"
        Me.Line622.Tag = ""
        Me.Line622.Top = 2.0!
        Me.Line622.Width = 0.0!
        Me.Line622.X1 = 3.198!
        Me.Line622.X2 = 3.198!
        Me.Line622.Y1 = 2.0!
        Me.Line622.Y2 = 2.472!
        '
        'Line623
        '
        Me.Line623.Height = 0.4619999!
        Me.Line623.Left = 3.698!
        Me.Line623.LineWeight = 0.0!
        Me.Line623.Name = "Line623"
        Me.Line623.Tag = ""
        Me.Line623.Top = 2.0!
        Me.Line623.Width = 0.0!
        Me.Line623.X1 = 3.698!
        Me.Line623.X2 = 3.698!
        Me.Line623.Y1 = 2.0!
        Me.Line623.Y2 = 2.462!
        '
        'Line624
        '
        Me.Line624.Height = 0.4719999!
        Me.Line624.Left = 4.3!
        Me.Line624.LineWeight = 0.0!
        Me.Line624.Name = "Line624"
        Me.Line624.Tag = ""
        Me.Line624.Top = 2.0!
        Me.Line624.Width = 0.0!
        Me.Line624.X1 = 4.3!
        Me.Line624.X2 = 4.3!
        Me.Line624.Y1 = 2.0!
        Me.Line624.Y2 = 2.472!
        '
        'Line625
        '
        Me.Line625.Height = 0.4719999!
        Me.Line625.Left = 5.38!
        Me.Line625.LineWeight = 0.0!
        Me.Line625.Name = "Line625"
        Me.Line625.Tag = ""
        Me.Line625.Top = 2.0!
        Me.Line625.Width = 0.0!
        Me.Line625.X1 = 5.38!
        Me.Line625.X2 = 5.38!
        Me.Line625.Y1 = 2.0!
        Me.Line625.Y2 = 2.472!
        '
        'Line626
        '
        Me.Line626.Height = 0.4719999!
        Me.Line626.Left = 6.958!
        Me.Line626.LineWeight = 0.0!
        Me.Line626.Name = "Line626"
        Me.Line626.Tag = ""
        Me.Line626.Top = 2.0!
        Me.Line626.Width = 0.0!
        Me.Line626.X1 = 6.958!
        Me.Line626.X2 = 6.958!
        Me.Line626.Y1 = 2.0!
        Me.Line626.Y2 = 2.472!
        '
        'Line1
        '
        Me.Line1.Height = 0.4820001!
        Me.Line1.Left = 4.8!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 2.0!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 4.8!
        Me.Line1.X2 = 4.8!
        Me.Line1.Y1 = 2.0!
        Me.Line1.Y2 = 2.482!
        '
        'Line11
        '
        Me.Line11.Height = 0.4820001!
        Me.Line11.Left = 2.698!
        Me.Line11.LineWeight = 0.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 2.0!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 2.698!
        Me.Line11.X2 = 2.698!
        Me.Line11.Y1 = 2.0!
        Me.Line11.Y2 = 2.482!
        '
        'Line16
        '
        Me.Line16.Height = 0.4719999!
        Me.Line16.Left = 1.0!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 2.0!
        Me.Line16.Width = 0.0!
        Me.Line16.X1 = 1.0!
        Me.Line16.X2 = 1.0!
        Me.Line16.Y1 = 2.0!
        Me.Line16.Y2 = 2.472!
        '
        'Line17
        '
        Me.Line17.Height = 0.4719999!
        Me.Line17.Left = 0.5!
        Me.Line17.LineWeight = 0.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 2.0!
        Me.Line17.Width = 0.0!
        Me.Line17.X1 = 0.5!
        Me.Line17.X2 = 0.5!
        Me.Line17.Y1 = 2.0!
        Me.Line17.Y2 = 2.472!
        '
        'Line482
        '
        Me.Line482.Height = 0.6203328!
        Me.Line482.Left = 2.167!
        Me.Line482.LineWeight = 0.0!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 0.9490001!
        Me.Line482.Width = 0.0!
        Me.Line482.X1 = 2.167!
        Me.Line482.X2 = 2.167!
        Me.Line482.Y1 = 0.9490001!
        Me.Line482.Y2 = 1.569333!
        '
        'Line2
        '
        Me.Line2.Height = 0.6353329!
        Me.Line2.Left = 3.469!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.9590001!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 3.469!
        Me.Line2.X2 = 3.469!
        Me.Line2.Y1 = 0.9590001!
        Me.Line2.Y2 = 1.594333!
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.Label19, Me.Label541, Me.Label539, Me.Label3, Me.Line537, Me.Line538, Me.Label669, Me.Label6, Me.Label11, Me.Label12, Me.Label13, Me.Line3, Me.Line4, Me.Line5, Me.Line8, Me.Line9, Me.Label5, Me.Label7, Me.Label8, Me.Label16, Me.Label17, Me.Label18, Me.Line10, Me.Line12, Me.Line13, Me.Line14, Me.Line6, Me.Shape2, Me.Line7})
        Me.ScheduleMonthFooter.Height = 1.932334!
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.9050001!
        Me.Shape1.Left = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.99!
        Me.Shape1.Width = 4.8!
        '
        'Label19
        '
        Me.Label19.Height = 0.167!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 5.263!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Amount Paid:"
        Me.Label19.Top = 1.665!
        Me.Label19.Width = 1.078!
        '
        'Label541
        '
        Me.Label541.Height = 0.2!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 4.0!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 11.25pt; font-weight: norm" &
    "al; text-align: center"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Parent Signature/ Date"
        Me.Label541.Top = 0.553!
        Me.Label541.Width = 3.935!
        '
        'Label539
        '
        Me.Label539.Height = 0.2!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 0.0!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 11.25pt; font-weight: norm" &
    "al; text-align: center"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Provider Signature/ Date"
        Me.Label539.Top = 0.563!
        Me.Label539.Width = 3.698!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.421!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "PT Hrly"
        Me.Label3.Top = 1.038!
        Me.Label3.Width = 0.5460002!
        '
        'Line537
        '
        Me.Line537.Height = 0.0004169941!
        Me.Line537.Left = 0.0!
        Me.Line537.LineWeight = 0.0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 0.552583!
        Me.Line537.Width = 3.749!
        Me.Line537.X1 = 0.0!
        Me.Line537.X2 = 3.749!
        Me.Line537.Y1 = 0.552583!
        Me.Line537.Y2 = 0.553!
        '
        'Line538
        '
        Me.Line538.Height = 0.0!
        Me.Line538.Left = 3.985!
        Me.Line538.LineWeight = 0.0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 0.543!
        Me.Line538.Width = 3.950001!
        Me.Line538.X1 = 3.985!
        Me.Line538.X2 = 7.935001!
        Me.Line538.Y1 = 0.543!
        Me.Line538.Y2 = 0.543!
        '
        'Label669
        '
        Me.Label669.Height = 0.3!
        Me.Label669.HyperLink = Nothing
        Me.Label669.Left = 0.0!
        Me.Label669.Name = "Label669"
        Me.Label669.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: left"
        Me.Label669.Tag = ""
        Me.Label669.Text = "I certify under penalty of perjury that services provided to the above named child" &
    " and the information on attendance record is true and correct."
        Me.Label669.Top = 0.0!
        Me.Label669.Width = 7.315001!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.083!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Agency Use Only"
        Me.Label6.Top = 1.038!
        Me.Label6.Width = 0.9060003!
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.625!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label11.Tag = ""
        Me.Label11.Text = "FT Mo."
        Me.Label11.Top = 1.498!
        Me.Label11.Width = 0.4970007!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.625!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label12.Tag = ""
        Me.Label12.Text = "PT Mo."
        Me.Label12.Top = 1.038!
        Me.Label12.Width = 0.4969997!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.042!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Calculations:"
        Me.Label13.Top = 1.038!
        Me.Label13.Width = 0.9689999!
        '
        'Line3
        '
        Me.Line3.Height = 0.9049999!
        Me.Line3.Left = 3.625!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.9900001!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 3.625!
        Me.Line3.X2 = 3.625!
        Me.Line3.Y1 = 0.9900001!
        Me.Line3.Y2 = 1.895!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 1.205!
        Me.Line4.Width = 4.8!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 4.8!
        Me.Line4.Y1 = 1.205!
        Me.Line4.Y2 = 1.205!
        '
        'Line5
        '
        Me.Line5.Height = 0.9049999!
        Me.Line5.Left = 4.122!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.9900001!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 4.122!
        Me.Line5.X2 = 4.122!
        Me.Line5.Y1 = 0.9900001!
        Me.Line5.Y2 = 1.895!
        '
        'Line8
        '
        Me.Line8.Height = 0.895!
        Me.Line8.Left = 3.0!
        Me.Line8.LineWeight = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 1.0!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 3.0!
        Me.Line8.X2 = 3.0!
        Me.Line8.Y1 = 1.0!
        Me.Line8.Y2 = 1.895!
        '
        'Line9
        '
        Me.Line9.Height = 0.8889999!
        Me.Line9.Left = 2.375!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.006!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 2.375!
        Me.Line9.X2 = 2.375!
        Me.Line9.Y1 = 1.006!
        Me.Line9.Y2 = 1.895!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.421!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label5.Tag = ""
        Me.Label5.Text = "FT Daily"
        Me.Label5.Top = 1.269!
        Me.Label5.Width = 0.5459999!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.421!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label7.Tag = ""
        Me.Label7.Text = "PT Wkly"
        Me.Label7.Top = 1.498!
        Me.Label7.Width = 0.546!
        '
        'Label8
        '
        Me.Label8.Height = 0.167!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.421!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label8.Tag = ""
        Me.Label8.Text = "FT Wkly"
        Me.Label8.Top = 1.703!
        Me.Label8.Width = 0.546!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 5.263!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Ceiling Used:"
        Me.Label16.Top = 1.015!
        Me.Label16.Width = 0.8780003!
        '
        'Label17
        '
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 5.263!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Adjusting Factor:"
        Me.Label17.Top = 1.205!
        Me.Label17.Width = 1.078!
        '
        'Label18
        '
        Me.Label18.Height = 0.1666667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 5.263!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Amount Billed:"
        Me.Label18.Top = 1.436!
        Me.Label18.Width = 1.078!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 5.261001!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 1.182!
        Me.Line10.Width = 2.198!
        Me.Line10.X1 = 5.261001!
        Me.Line10.X2 = 7.459001!
        Me.Line10.Y1 = 1.182!
        Me.Line10.Y2 = 1.182!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 5.261001!
        Me.Line12.LineWeight = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 1.381!
        Me.Line12.Width = 2.2!
        Me.Line12.X1 = 5.261001!
        Me.Line12.X2 = 7.461001!
        Me.Line12.Y1 = 1.381!
        Me.Line12.Y2 = 1.381!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 5.263!
        Me.Line13.LineWeight = 0.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 1.665!
        Me.Line13.Width = 2.198001!
        Me.Line13.X1 = 5.263!
        Me.Line13.X2 = 7.461001!
        Me.Line13.Y1 = 1.665!
        Me.Line13.Y2 = 1.665!
        '
        'Line14
        '
        Me.Line14.Height = 0.8799999!
        Me.Line14.Left = 6.341!
        Me.Line14.LineWeight = 0.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 0.9900001!
        Me.Line14.Width = 9.536743E-07!
        Me.Line14.X1 = 6.341001!
        Me.Line14.X2 = 6.341!
        Me.Line14.Y1 = 0.9900001!
        Me.Line14.Y2 = 1.87!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.0!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 1.436!
        Me.Line6.Width = 4.8!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 4.8!
        Me.Line6.Y1 = 1.436!
        Me.Line6.Y2 = 1.436!
        '
        'Shape2
        '
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.9050002!
        Me.Shape2.Left = 5.261001!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 0.9899999!
        Me.Shape2.Width = 2.2!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.0!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 1.665!
        Me.Line7.Width = 4.799997!
        Me.Line7.X1 = 0.0!
        Me.Line7.X2 = 4.799997!
        Me.Line7.Y1 = 1.665!
        Me.Line7.Y2 = 1.665!
        '
        'AttendanceSheetReport_NORRARA
        '
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.MasterReport = False
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.FirstNameHeader)
        Me.Sections.Add(Me.LastNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.TimeSheetIDHeader)
        Me.Sections.Add(Me.ProgramDisplayHeader)
        Me.Sections.Add(Me.ScheduleYearHeader)
        Me.Sections.Add(Me.ScheduleMonthHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleMonthFooter)
        Me.Sections.Add(Me.ScheduleYearFooter)
        Me.Sections.Add(Me.ProgramDisplayFooter)
        Me.Sections.Add(Me.TimeSheetIDFooter)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.LastNameFooter)
        Me.Sections.Add(Me.FirstNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight" &
            ": normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text495, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text584, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text449, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
