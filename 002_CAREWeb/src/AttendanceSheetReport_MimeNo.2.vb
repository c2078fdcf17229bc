Partial Public Class AttendanceSheetReport_MimeNo
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " ActiveReports Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_MimeNo))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtDayOfMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line419 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line629 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line631 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line632 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line683 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line685 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ProviderNameProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Label595 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label602 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label601 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label611 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label609 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label616 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label600 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label610 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label612 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text458 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label468 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label619 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label615 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label613 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text448 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text449 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text452 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text453 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text454 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text455 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text457 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text459 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text460 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text461 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text462 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label464 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label466 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label467 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line482 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label486 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text489 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label496 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label497 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line498 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line499 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line500 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line502 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line503 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line504 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line505 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line594 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line603 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line604 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line606 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line620 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line621 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line622 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line623 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line624 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line625 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line626 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label676 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label677 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line476 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box593 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Box665 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Label699 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label633 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label634 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label638 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line642 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line646 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label650 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label654 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line661 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label669 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line693 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line694 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line696 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line697 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line698 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.SortByLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.SortByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.SortByFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ChildLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ChildLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ChildFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ChildFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ProgramDisplayHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ProgramDisplayFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ScheduleYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ScheduleYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text458, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text453, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text455, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text460, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text461, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text462, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label677, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label699, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box325, Me.txtCalendarDate, Me.txtDayOfMonth, Me.Line414, Me.Line415, Me.Line417, Me.Line419, Me.Line420, Me.Line422, Me.txtHasService, Me.Line629, Me.Line630, Me.Line631, Me.Line632, Me.Line683, Me.Line685})
        Me.Detail.Height = 0.28!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.28!
        Me.Box325.Left = 0.0!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0.0!
        Me.Box325.Width = 7.927001!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1666667!
        Me.txtCalendarDate.Left = 0.6666667!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
            "ext-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.0!
        Me.txtCalendarDate.Visible = False
        Me.txtCalendarDate.Width = 0.5833333!
        '
        'txtDayOfMonth
        '
        Me.txtDayOfMonth.DataField = "DayOfMonth"
        Me.txtDayOfMonth.Height = 0.25!
        Me.txtDayOfMonth.Left = 0.0!
        Me.txtDayOfMonth.Name = "txtDayOfMonth"
        Me.txtDayOfMonth.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtDayOfMonth.Tag = ""
        Me.txtDayOfMonth.Text = "DayOfMonth"
        Me.txtDayOfMonth.Top = 0.0!
        Me.txtDayOfMonth.Width = 0.583!
        '
        'Line414
        '
        Me.Line414.Height = 0.28!
        Me.Line414.Left = 0.604!
        Me.Line414.LineWeight = 0.0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0.0!
        Me.Line414.Width = 0.0!
        Me.Line414.X1 = 0.604!
        Me.Line414.X2 = 0.604!
        Me.Line414.Y1 = 0.0!
        Me.Line414.Y2 = 0.28!
        '
        'Line415
        '
        Me.Line415.Height = 0.28!
        Me.Line415.Left = 1.0!
        Me.Line415.LineWeight = 0.0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0.0!
        Me.Line415.Width = 0.0!
        Me.Line415.X1 = 1.0!
        Me.Line415.X2 = 1.0!
        Me.Line415.Y1 = 0.0!
        Me.Line415.Y2 = 0.28!
        '
        'Line417
        '
        Me.Line417.Height = 0.28!
        Me.Line417.Left = 2.717!
        Me.Line417.LineWeight = 2.0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 0.0!
        Me.Line417.Width = 0.0!
        Me.Line417.X1 = 2.717!
        Me.Line417.X2 = 2.717!
        Me.Line417.Y1 = 0.0!
        Me.Line417.Y2 = 0.28!
        '
        'Line419
        '
        Me.Line419.Height = 0.28!
        Me.Line419.Left = 3.134!
        Me.Line419.LineWeight = 0.0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0.0!
        Me.Line419.Width = 0.0!
        Me.Line419.X1 = 3.134!
        Me.Line419.X2 = 3.134!
        Me.Line419.Y1 = 0.0!
        Me.Line419.Y2 = 0.28!
        '
        'Line420
        '
        Me.Line420.Height = 0.28!
        Me.Line420.Left = 3.551!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0.0!
        Me.Line420.Width = 0.0!
        Me.Line420.X1 = 3.551!
        Me.Line420.X2 = 3.551!
        Me.Line420.Y1 = 0.0!
        Me.Line420.Y2 = 0.28!
        '
        'Line422
        '
        Me.Line422.Height = 0.28!
        Me.Line422.Left = 7.427001!
        Me.Line422.LineWeight = 0.0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0.0!
        Me.Line422.Width = 0.0!
        Me.Line422.X1 = 7.427001!
        Me.Line422.X2 = 7.427001!
        Me.Line422.Y1 = 0.0!
        Me.Line422.Y2 = 0.28!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.1458333!
        Me.txtHasService.Left = 1.416667!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.04166668!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'Line629
        '
        Me.Line629.Height = 0.28!
        Me.Line629.Left = 4.021!
        Me.Line629.LineWeight = 0.0!
        Me.Line629.Name = "Line629"
        Me.Line629.Tag = ""
        Me.Line629.Top = 0.0!
        Me.Line629.Width = 0.0!
        Me.Line629.X1 = 4.021!
        Me.Line629.X2 = 4.021!
        Me.Line629.Y1 = 0.0!
        Me.Line629.Y2 = 0.28!
        '
        'Line630
        '
        Me.Line630.Height = 0.28!
        Me.Line630.Left = 4.479!
        Me.Line630.LineWeight = 2.0!
        Me.Line630.Name = "Line630"
        Me.Line630.Tag = ""
        Me.Line630.Top = 0.0!
        Me.Line630.Width = 0.0!
        Me.Line630.X1 = 4.479!
        Me.Line630.X2 = 4.479!
        Me.Line630.Y1 = 0.0!
        Me.Line630.Y2 = 0.28!
        '
        'Line631
        '
        Me.Line631.Height = 0.28!
        Me.Line631.Left = 4.896!
        Me.Line631.LineWeight = 0.0!
        Me.Line631.Name = "Line631"
        Me.Line631.Tag = ""
        Me.Line631.Top = 0.0!
        Me.Line631.Width = 0.0!
        Me.Line631.X1 = 4.896!
        Me.Line631.X2 = 4.896!
        Me.Line631.Y1 = 0.0!
        Me.Line631.Y2 = 0.28!
        '
        'Line632
        '
        Me.Line632.Height = 0.28!
        Me.Line632.Left = 6.885!
        Me.Line632.LineWeight = 0.0!
        Me.Line632.Name = "Line632"
        Me.Line632.Tag = ""
        Me.Line632.Top = 0.0!
        Me.Line632.Width = 0.0!
        Me.Line632.X1 = 6.885!
        Me.Line632.X2 = 6.885!
        Me.Line632.Y1 = 0.0!
        Me.Line632.Y2 = 0.28!
        '
        'Line683
        '
        Me.Line683.Height = 0.28!
        Me.Line683.Left = 7.583!
        Me.Line683.LineWeight = 0.0!
        Me.Line683.Name = "Line683"
        Me.Line683.Tag = ""
        Me.Line683.Top = 0.0!
        Me.Line683.Width = 0.0!
        Me.Line683.X1 = 7.583!
        Me.Line683.X2 = 7.583!
        Me.Line683.Y1 = 0.0!
        Me.Line683.Y2 = 0.28!
        '
        'Line685
        '
        Me.Line685.Height = 0.28!
        Me.Line685.Left = 7.752!
        Me.Line685.LineWeight = 0.0!
        Me.Line685.Name = "Line685"
        Me.Line685.Tag = ""
        Me.Line685.Top = 0.0!
        Me.Line685.Width = 0.0!
        Me.Line685.X1 = 7.752!
        Me.Line685.X2 = 7.752!
        Me.Line685.Y1 = 0.0!
        Me.Line685.Y2 = 0.28!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.25!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.5416667!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
            " normal; text-align: left"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.4583333!
        Me.ProviderName.Width = 3.75!
        '
        'Text760
        '
        Me.Text760.DataField = "=[ProviderAddress1] + "" "" + [ProviderAddress2]"
        Me.Text760.Height = 0.25!
        Me.Text760.Left = 0.5416667!
        Me.Text760.Name = "Text760"
        Me.Text760.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
            " normal; text-align: left"
        Me.Text760.Tag = ""
        Me.Text760.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.Text760.Top = 0.6666667!
        Me.Text760.Width = 3.75!
        '
        'Text761
        '
        Me.Text761.DataField = "=[ProviderCity] + "", "" + [ProviderState] + "" "" + [ProviderZipCode]"
        Me.Text761.Height = 0.2083333!
        Me.Text761.Left = 0.5416667!
        Me.Text761.Name = "Text761"
        Me.Text761.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
            " normal; text-align: left"
        Me.Text761.Tag = ""
        Me.Text761.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.Text761.Top = 0.875!
        Me.Text761.Width = 3.75!
        '
        'ProviderNameProviderIDFooter
        '
        Me.ProviderNameProviderIDFooter.Height = 0.0!
        Me.ProviderNameProviderIDFooter.Name = "ProviderNameProviderIDFooter"
        Me.ProviderNameProviderIDFooter.Visible = False
        '
        'ScheduleMonthHeader
        '
        Me.ScheduleMonthHeader.CanGrow = False
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label595, Me.Label602, Me.Label601, Me.Label611, Me.Label607, Me.Label608, Me.Label609, Me.Label614, Me.Label616, Me.Label600, Me.Label610, Me.Label612, Me.Text458, Me.Label468, Me.Label619, Me.Label615, Me.Label613, Me.Text579, Me.Text442, Me.Text447, Me.Text448, Me.Text449, Me.Text452, Me.Text453, Me.Text454, Me.Text455, Me.Text457, Me.Text459, Me.Text460, Me.Text461, Me.Text462, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label472, Me.Label480, Me.Label481, Me.Line482, Me.Line485, Me.Label486, Me.Text489, Me.Label496, Me.Label497, Me.Line498, Me.Line499, Me.Line500, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Line594, Me.Line603, Me.Line604, Me.Line606, Me.Line620, Me.Line621, Me.Line622, Me.Line623, Me.Line624, Me.Line625, Me.Line626, Me.Label676, Me.Label677, Me.TextBox1, Me.Label1, Me.Line476, Me.Box593, Me.Box530, Me.Box479})
        Me.ScheduleMonthHeader.DataField = "TimeSheetID"
        Me.ScheduleMonthHeader.Height = 2.21!
        Me.ScheduleMonthHeader.KeepTogether = True
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'Label595
        '
        Me.Label595.Height = 0.25!
        Me.Label595.HyperLink = Nothing
        Me.Label595.Left = 0.0!
        Me.Label595.Name = "Label595"
        Me.Label595.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label595.Tag = ""
        Me.Label595.Text = "PARENT SIGN IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THIS COLUMN ONLY"
        Me.Label595.Top = 1.711!
        Me.Label595.Width = 2.717!
        '
        'Label602
        '
        Me.Label602.Height = 0.25!
        Me.Label602.HyperLink = Nothing
        Me.Label602.Left = 7.437!
        Me.Label602.Name = "Label602"
        Me.Label602.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label602.Tag = ""
        Me.Label602.Text = "MARK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MEALS"
        Me.Label602.Top = 1.698!
        Me.Label602.Width = 0.5!
        '
        'Label601
        '
        Me.Label601.Height = 0.25!
        Me.Label601.HyperLink = Nothing
        Me.Label601.Left = 4.479!
        Me.Label601.Name = "Label601"
        Me.Label601.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label601.Tag = ""
        Me.Label601.Text = "PARENT SIGN OUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THIS COLUMN ONLY"
        Me.Label601.Top = 1.711!
        Me.Label601.Width = 2.958!
        '
        'Label611
        '
        Me.Label611.Height = 0.25!
        Me.Label611.HyperLink = Nothing
        Me.Label611.Left = 4.969!
        Me.Label611.Name = "Label611"
        Me.Label611.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label611.Tag = ""
        Me.Label611.Text = "PARENT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(PRINT NAME)"
        Me.Label611.Top = 1.961!
        Me.Label611.Width = 1.916!
        '
        'Label607
        '
        Me.Label607.Height = 0.25!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 0.0!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label607.Tag = ""
        Me.Label607.Text = "DAY OF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MONTH"
        Me.Label607.Top = 1.961!
        Me.Label607.Width = 0.5!
        '
        'Label608
        '
        Me.Label608.Height = 0.25!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 0.583!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label608.Tag = ""
        Me.Label608.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IN"
        Me.Label608.Top = 1.961!
        Me.Label608.Width = 0.4166667!
        '
        'Label609
        '
        Me.Label609.Height = 0.25!
        Me.Label609.HyperLink = Nothing
        Me.Label609.Left = 0.9166667!
        Me.Label609.Name = "Label609"
        Me.Label609.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label609.Tag = ""
        Me.Label609.Text = "PARENT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(PRINT NAME)"
        Me.Label609.Top = 1.961!
        Me.Label609.Width = 1.800333!
        '
        'Label614
        '
        Me.Label614.Height = 0.25!
        Me.Label614.HyperLink = Nothing
        Me.Label614.Left = 2.717!
        Me.Label614.Name = "Label614"
        Me.Label614.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label614.Tag = ""
        Me.Label614.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OUT"
        Me.Label614.Top = 1.961!
        Me.Label614.Width = 0.4166667!
        '
        'Label616
        '
        Me.Label616.Height = 0.25!
        Me.Label616.HyperLink = Nothing
        Me.Label616.Left = 3.134!
        Me.Label616.Name = "Label616"
        Me.Label616.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label616.Tag = ""
        Me.Label616.Text = "STAFF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INIT"
        Me.Label616.Top = 1.961!
        Me.Label616.Width = 0.4166667!
        '
        'Label600
        '
        Me.Label600.Height = 0.25!
        Me.Label600.HyperLink = Nothing
        Me.Label600.Left = 2.717!
        Me.Label600.Name = "Label600"
        Me.Label600.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label600.Tag = ""
        Me.Label600.Text = "STAFF MUST INITIAL IF CHILD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HAS A SPLIT SCHEDULE"
        Me.Label600.Top = 1.711!
        Me.Label600.Width = 1.761667!
        '
        'Label610
        '
        Me.Label610.Height = 0.25!
        Me.Label610.HyperLink = Nothing
        Me.Label610.Left = 4.479!
        Me.Label610.Name = "Label610"
        Me.Label610.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label610.Tag = ""
        Me.Label610.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OUT"
        Me.Label610.Top = 1.961!
        Me.Label610.Width = 0.4166667!
        '
        'Label612
        '
        Me.Label612.Height = 0.25!
        Me.Label612.HyperLink = Nothing
        Me.Label612.Left = 6.885!
        Me.Label612.Name = "Label612"
        Me.Label612.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label612.Tag = ""
        Me.Label612.Text = "ABSENCE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "REASON"
        Me.Label612.Top = 1.961!
        Me.Label612.Width = 0.5009999!
        '
        'Text458
        '
        Me.Text458.DataField = "VacMon"
        Me.Text458.Height = 0.1769997!
        Me.Text458.Left = 1.083!
        Me.Text458.Name = "Text458"
        Me.Text458.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left"
        Me.Text458.Tag = ""
        Me.Text458.Text = "VacMon"
        Me.Text458.Top = 1.437!
        Me.Text458.Width = 1.313!
        '
        'Label468
        '
        Me.Label468.Height = 0.1666667!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 6.459!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label468.Tag = ""
        Me.Label468.Text = "FRI"
        Me.Label468.Top = 0.937!
        Me.Label468.Width = 1.334!
        '
        'Label619
        '
        Me.Label619.Height = 0.25!
        Me.Label619.HyperLink = Nothing
        Me.Label619.Left = 4.062!
        Me.Label619.Name = "Label619"
        Me.Label619.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label619.Tag = ""
        Me.Label619.Text = "STAFF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INIT"
        Me.Label619.Top = 1.951!
        Me.Label619.Width = 0.4166667!
        '
        'Label615
        '
        Me.Label615.Height = 0.25!
        Me.Label615.HyperLink = Nothing
        Me.Label615.Left = 3.583!
        Me.Label615.Name = "Label615"
        Me.Label615.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label615.Tag = ""
        Me.Label615.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IN"
        Me.Label615.Top = 1.951!
        Me.Label615.Width = 0.4166667!
        '
        'Label613
        '
        Me.Label613.Height = 0.25!
        Me.Label613.HyperLink = Nothing
        Me.Label613.Left = 7.458!
        Me.Label613.Name = "Label613"
        Me.Label613.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label613.Tag = ""
        Me.Label613.Text = "B"
        Me.Label613.Top = 1.948!
        Me.Label613.Width = 0.125!
        '
        'Text579
        '
        Me.Text579.DataField = "Classname"
        Me.Text579.Height = 0.2916667!
        Me.Text579.Left = 0.0!
        Me.Text579.Name = "Text579"
        Me.Text579.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" & _
            "xt-align: center"
        Me.Text579.Tag = ""
        Me.Text579.Text = "Classroom"
        Me.Text579.Top = 0.0!
        Me.Text579.Width = 7.927001!
        '
        'Text442
        '
        Me.Text442.DataField = "MonthName"
        Me.Text442.Height = 0.2708333!
        Me.Text442.Left = 0.0!
        Me.Text442.Name = "Text442"
        Me.Text442.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal; " & _
            "text-align: center"
        Me.Text442.Tag = ""
        Me.Text442.Text = "MonthName"
        Me.Text442.Top = 0.1979167!
        Me.Text442.Width = 7.927001!
        '
        'Text447
        '
        Me.Text447.DataField = "ProviderName"
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 0.6041667!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text447.Tag = ""
        Me.Text447.Text = "ProviderName"
        Me.Text447.Top = 0.71925!
        Me.Text447.Width = 4.620833!
        '
        'Text448
        '
        Me.Text448.DataField = "ChildName"
        Me.Text448.Height = 0.1666667!
        Me.Text448.Left = 0.5206671!
        Me.Text448.Name = "Text448"
        Me.Text448.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text448.Tag = ""
        Me.Text448.Text = "ChildName"
        Me.Text448.Top = 0.521!
        Me.Text448.Width = 2.083333!
        '
        'Text449
        '
        Me.Text449.DataField = "FamilyName"
        Me.Text449.Height = 0.1666667!
        Me.Text449.Left = 3.304!
        Me.Text449.Name = "Text449"
        Me.Text449.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text449.Tag = ""
        Me.Text449.Text = "FamilyName"
        Me.Text449.Top = 0.521!
        Me.Text449.Width = 1.862!
        '
        'Text452
        '
        Me.Text452.DataField = "RegTue"
        Me.Text452.Height = 0.2916667!
        Me.Text452.Left = 2.458!
        Me.Text452.Name = "Text452"
        Me.Text452.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left"
        Me.Text452.Tag = ""
        Me.Text452.Text = "RegTue"
        Me.Text452.Top = 1.124417!
        Me.Text452.Width = 1.293!
        '
        'Text453
        '
        Me.Text453.DataField = "VacTue"
        Me.Text453.Height = 0.1875831!
        Me.Text453.Left = 2.458!
        Me.Text453.Name = "Text453"
        Me.Text453.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left"
        Me.Text453.Tag = ""
        Me.Text453.Text = "VacTue"
        Me.Text453.Top = 1.426417!
        Me.Text453.Width = 1.293!
        '
        'Text454
        '
        Me.Text454.DataField = "RegThu"
        Me.Text454.Height = 0.2916667!
        Me.Text454.Left = 5.104!
        Me.Text454.Name = "Text454"
        Me.Text454.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left"
        Me.Text454.Tag = ""
        Me.Text454.Text = "RegThu"
        Me.Text454.Top = 1.124!
        Me.Text454.Width = 1.315!
        '
        'Text455
        '
        Me.Text455.DataField = "VacThu"
        Me.Text455.Height = 0.1875831!
        Me.Text455.Left = 5.104!
        Me.Text455.Name = "Text455"
        Me.Text455.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left"
        Me.Text455.Tag = ""
        Me.Text455.Text = "VacThu"
        Me.Text455.Top = 1.426!
        Me.Text455.Width = 1.315!
        '
        'Text457
        '
        Me.Text457.DataField = "RegMon"
        Me.Text457.Height = 0.2916667!
        Me.Text457.Left = 1.083!
        Me.Text457.Name = "Text457"
        Me.Text457.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left"
        Me.Text457.Tag = ""
        Me.Text457.Text = "RegMon"
        Me.Text457.Top = 1.135!
        Me.Text457.Width = 1.313!
        '
        'Text459
        '
        Me.Text459.DataField = "RegWed"
        Me.Text459.Height = 0.2916667!
        Me.Text459.Left = 3.76!
        Me.Text459.Name = "Text459"
        Me.Text459.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left"
        Me.Text459.Tag = ""
        Me.Text459.Text = "RegWed"
        Me.Text459.Top = 1.124!
        Me.Text459.Width = 1.281!
        '
        'Text460
        '
        Me.Text460.DataField = "VacWed"
        Me.Text460.Height = 0.1875831!
        Me.Text460.Left = 3.76!
        Me.Text460.Name = "Text460"
        Me.Text460.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left"
        Me.Text460.Tag = ""
        Me.Text460.Text = "VacWed"
        Me.Text460.Top = 1.426!
        Me.Text460.Width = 1.281!
        '
        'Text461
        '
        Me.Text461.DataField = "RegFri"
        Me.Text461.Height = 0.2916667!
        Me.Text461.Left = 6.5!
        Me.Text461.Name = "Text461"
        Me.Text461.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left"
        Me.Text461.Tag = ""
        Me.Text461.Text = "RegFri"
        Me.Text461.Top = 1.124!
        Me.Text461.Width = 1.365!
        '
        'Text462
        '
        Me.Text462.DataField = "VacFri"
        Me.Text462.Height = 0.1875831!
        Me.Text462.Left = 6.5!
        Me.Text462.Name = "Text462"
        Me.Text462.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left"
        Me.Text462.Tag = ""
        Me.Text462.Text = "VacFri"
        Me.Text462.Top = 1.426!
        Me.Text462.Width = 1.365!
        '
        'Label464
        '
        Me.Label464.Height = 0.1666667!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 1.083!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label464.Tag = ""
        Me.Label464.Text = "MON"
        Me.Label464.Top = 0.937!
        Me.Label464.Width = 1.334!
        '
        'Label465
        '
        Me.Label465.Height = 0.1666667!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 2.417!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label465.Tag = ""
        Me.Label465.Text = "TUES"
        Me.Label465.Top = 0.937!
        Me.Label465.Width = 1.334!
        '
        'Label466
        '
        Me.Label466.Height = 0.1666667!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 3.751!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label466.Tag = ""
        Me.Label466.Text = "WED"
        Me.Label466.Top = 0.937!
        Me.Label466.Width = 1.334!
        '
        'Label467
        '
        Me.Label467.Height = 0.1666667!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 5.085!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label467.Tag = ""
        Me.Label467.Text = "THU"
        Me.Label467.Top = 0.937!
        Me.Label467.Width = 1.334!
        '
        'Label472
        '
        Me.Label472.Height = 0.1666667!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 0.04166668!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Provider:"
        Me.Label472.Top = 0.71925!
        Me.Label472.Width = 0.5520833!
        '
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 2.821!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = "Parent:"
        Me.Label480.Top = 0.521!
        Me.Label480.Width = 0.4166667!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 0.1040001!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child:"
        Me.Label481.Top = 0.521!
        Me.Label481.Width = 0.5!
        '
        'Line482
        '
        Me.Line482.Height = 0.219!
        Me.Line482.Left = 2.717!
        Me.Line482.LineWeight = 0.0!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 0.469!
        Me.Line482.Width = 0.0!
        Me.Line482.X1 = 2.717!
        Me.Line482.X2 = 2.717!
        Me.Line482.Y1 = 0.469!
        Me.Line482.Y2 = 0.688!
        '
        'Line485
        '
        Me.Line485.Height = 0.417!
        Me.Line485.Left = 5.284!
        Me.Line485.LineWeight = 0.0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 0.469!
        Me.Line485.Width = 4.768372E-07!
        Me.Line485.X1 = 5.284!
        Me.Line485.X2 = 5.284!
        Me.Line485.Y1 = 0.469!
        Me.Line485.Y2 = 0.886!
        '
        'Label486
        '
        Me.Label486.Height = 0.1666667!
        Me.Label486.HyperLink = Nothing
        Me.Label486.Left = 5.348!
        Me.Label486.Name = "Label486"
        Me.Label486.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label486.Tag = ""
        Me.Label486.Text = "Phone:"
        Me.Label486.Top = 0.719!
        Me.Label486.Width = 0.4166667!
        '
        'Text489
        '
        Me.Text489.DataField = "ProviderPhone"
        Me.Text489.Height = 0.1666667!
        Me.Text489.Left = 5.775083!
        Me.Text489.Name = "Text489"
        Me.Text489.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left"
        Me.Text489.Tag = ""
        Me.Text489.Text = "ProviderPhone"
        Me.Text489.Top = 0.719!
        Me.Text489.Width = 2.052917!
        '
        'Label496
        '
        Me.Label496.Height = 0.1666667!
        Me.Label496.HyperLink = Nothing
        Me.Label496.Left = 0.0416668!
        Me.Label496.Name = "Label496"
        Me.Label496.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label496.Tag = ""
        Me.Label496.Text = "Regular Schedule"
        Me.Label496.Top = 1.186917!
        Me.Label496.Width = 0.9583333!
        '
        'Label497
        '
        Me.Label497.Height = 0.1666667!
        Me.Label497.HyperLink = Nothing
        Me.Label497.Left = 0.04200012!
        Me.Label497.Name = "Label497"
        Me.Label497.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label497.Tag = ""
        Me.Label497.Text = "Vacation Schedule"
        Me.Label497.Top = 1.426667!
        Me.Label497.Width = 0.9583333!
        '
        'Line498
        '
        Me.Line498.Height = 0.0!
        Me.Line498.Left = 1.192093E-07!
        Me.Line498.LineWeight = 0.0!
        Me.Line498.Name = "Line498"
        Me.Line498.Tag = ""
        Me.Line498.Top = 1.427!
        Me.Line498.Width = 7.927001!
        Me.Line498.X1 = 1.192093E-07!
        Me.Line498.X2 = 7.927001!
        Me.Line498.Y1 = 1.427!
        Me.Line498.Y2 = 1.427!
        '
        'Line499
        '
        Me.Line499.Height = 0.0!
        Me.Line499.Left = 1.192093E-07!
        Me.Line499.LineWeight = 0.0!
        Me.Line499.Name = "Line499"
        Me.Line499.Tag = ""
        Me.Line499.Top = 1.135!
        Me.Line499.Width = 7.927001!
        Me.Line499.X1 = 1.192093E-07!
        Me.Line499.X2 = 7.927001!
        Me.Line499.Y1 = 1.135!
        Me.Line499.Y2 = 1.135!
        '
        'Line500
        '
        Me.Line500.Height = 0.7285!
        Me.Line500.Left = 1.083!
        Me.Line500.LineWeight = 0.0!
        Me.Line500.Name = "Line500"
        Me.Line500.Tag = ""
        Me.Line500.Top = 0.9265001!
        Me.Line500.Width = 0.0003330708!
        Me.Line500.X1 = 1.083333!
        Me.Line500.X2 = 1.083!
        Me.Line500.Y1 = 0.9265001!
        Me.Line500.Y2 = 1.655!
        '
        'Line502
        '
        Me.Line502.Height = 0.7179999!
        Me.Line502.Left = 2.417!
        Me.Line502.LineWeight = 0.0!
        Me.Line502.Name = "Line502"
        Me.Line502.Tag = ""
        Me.Line502.Top = 0.937!
        Me.Line502.Width = 0.0!
        Me.Line502.X1 = 2.417!
        Me.Line502.X2 = 2.417!
        Me.Line502.Y1 = 0.937!
        Me.Line502.Y2 = 1.655!
        '
        'Line503
        '
        Me.Line503.Height = 0.7289999!
        Me.Line503.Left = 3.751!
        Me.Line503.LineWeight = 0.0!
        Me.Line503.Name = "Line503"
        Me.Line503.Tag = ""
        Me.Line503.Top = 0.9260001!
        Me.Line503.Width = 0.0!
        Me.Line503.X1 = 3.751!
        Me.Line503.X2 = 3.751!
        Me.Line503.Y1 = 0.9260001!
        Me.Line503.Y2 = 1.655!
        '
        'Line504
        '
        Me.Line504.Height = 0.7389998!
        Me.Line504.Left = 5.085!
        Me.Line504.LineWeight = 0.0!
        Me.Line504.Name = "Line504"
        Me.Line504.Tag = ""
        Me.Line504.Top = 0.9160002!
        Me.Line504.Width = 0.0!
        Me.Line504.X1 = 5.085!
        Me.Line504.X2 = 5.085!
        Me.Line504.Y1 = 0.9160002!
        Me.Line504.Y2 = 1.655!
        '
        'Line505
        '
        Me.Line505.Height = 0.7289999!
        Me.Line505.Left = 6.459!
        Me.Line505.LineWeight = 0.0!
        Me.Line505.Name = "Line505"
        Me.Line505.Tag = ""
        Me.Line505.Top = 0.9260001!
        Me.Line505.Width = 0.0!
        Me.Line505.X1 = 6.459!
        Me.Line505.X2 = 6.459!
        Me.Line505.Y1 = 0.9260001!
        Me.Line505.Y2 = 1.655!
        '
        'Line594
        '
        Me.Line594.Height = 0.0!
        Me.Line594.Left = 0.0!
        Me.Line594.LineWeight = 0.0!
        Me.Line594.Name = "Line594"
        Me.Line594.Tag = ""
        Me.Line594.Top = 1.948!
        Me.Line594.Width = 7.927001!
        Me.Line594.X1 = 0.0!
        Me.Line594.X2 = 7.927001!
        Me.Line594.Y1 = 1.948!
        Me.Line594.Y2 = 1.948!
        '
        'Line603
        '
        Me.Line603.Height = 0.4999999!
        Me.Line603.Left = 2.717!
        Me.Line603.LineWeight = 0.0!
        Me.Line603.Name = "Line603"
        Me.Line603.Tag = ""
        Me.Line603.Top = 1.711!
        Me.Line603.Width = 0.0!
        Me.Line603.X1 = 2.717!
        Me.Line603.X2 = 2.717!
        Me.Line603.Y1 = 1.711!
        Me.Line603.Y2 = 2.211!
        '
        'Line604
        '
        Me.Line604.Height = 0.4999999!
        Me.Line604.Left = 4.479!
        Me.Line604.LineWeight = 0.0!
        Me.Line604.Name = "Line604"
        Me.Line604.Tag = ""
        Me.Line604.Top = 1.711!
        Me.Line604.Width = 0.0!
        Me.Line604.X1 = 4.479!
        Me.Line604.X2 = 4.479!
        Me.Line604.Y1 = 1.711!
        Me.Line604.Y2 = 2.211!
        '
        'Line606
        '
        Me.Line606.Height = 0.4999999!
        Me.Line606.Left = 7.427001!
        Me.Line606.LineWeight = 0.0!
        Me.Line606.Name = "Line606"
        Me.Line606.Tag = ""
        Me.Line606.Top = 1.698!
        Me.Line606.Width = 0.0!
        Me.Line606.X1 = 7.427001!
        Me.Line606.X2 = 7.427001!
        Me.Line606.Y1 = 1.698!
        Me.Line606.Y2 = 2.198!
        '
        'Line620
        '
        Me.Line620.Height = 0.2604169!
        Me.Line620.Left = 0.583!
        Me.Line620.LineWeight = 0.0!
        Me.Line620.Name = "Line620"
        Me.Line620.Tag = ""
        Me.Line620.Top = 1.961!
        Me.Line620.Width = 0.0!
        Me.Line620.X1 = 0.583!
        Me.Line620.X2 = 0.583!
        Me.Line620.Y1 = 1.961!
        Me.Line620.Y2 = 2.221417!
        '
        'Line621
        '
        Me.Line621.Height = 0.2604169!
        Me.Line621.Left = 1.0!
        Me.Line621.LineWeight = 0.0!
        Me.Line621.Name = "Line621"
        Me.Line621.Tag = ""
        Me.Line621.Top = 1.961!
        Me.Line621.Width = 0.0!
        Me.Line621.X1 = 1.0!
        Me.Line621.X2 = 1.0!
        Me.Line621.Y1 = 1.961!
        Me.Line621.Y2 = 2.221417!
        '
        'Line622
        '
        Me.Line622.Height = 0.2604171!
        Me.Line622.Left = 3.134!
        Me.Line622.LineWeight = 0.0!
        Me.Line622.Name = "Line622"
        Me.Line622.Tag = ""
        Me.Line622.Top = 1.951!
        Me.Line622.Width = 0.0!
        Me.Line622.X1 = 3.134!
        Me.Line622.X2 = 3.134!
        Me.Line622.Y1 = 1.951!
        Me.Line622.Y2 = 2.211417!
        '
        'Line623
        '
        Me.Line623.Height = 0.2604169!
        Me.Line623.Left = 3.551!
        Me.Line623.LineWeight = 0.0!
        Me.Line623.Name = "Line623"
        Me.Line623.Tag = ""
        Me.Line623.Top = 1.961!
        Me.Line623.Width = 0.0!
        Me.Line623.X1 = 3.551!
        Me.Line623.X2 = 3.551!
        Me.Line623.Y1 = 1.961!
        Me.Line623.Y2 = 2.221417!
        '
        'Line624
        '
        Me.Line624.Height = 0.2604169!
        Me.Line624.Left = 4.021!
        Me.Line624.LineWeight = 0.0!
        Me.Line624.Name = "Line624"
        Me.Line624.Tag = ""
        Me.Line624.Top = 1.961!
        Me.Line624.Width = 0.0!
        Me.Line624.X1 = 4.021!
        Me.Line624.X2 = 4.021!
        Me.Line624.Y1 = 1.961!
        Me.Line624.Y2 = 2.221417!
        '
        'Line625
        '
        Me.Line625.Height = 0.2604171!
        Me.Line625.Left = 4.896!
        Me.Line625.LineWeight = 0.0!
        Me.Line625.Name = "Line625"
        Me.Line625.Tag = ""
        Me.Line625.Top = 1.951!
        Me.Line625.Width = 0.0!
        Me.Line625.X1 = 4.896!
        Me.Line625.X2 = 4.896!
        Me.Line625.Y1 = 1.951!
        Me.Line625.Y2 = 2.211417!
        '
        'Line626
        '
        Me.Line626.Height = 0.2604169!
        Me.Line626.Left = 6.885!
        Me.Line626.LineWeight = 0.0!
        Me.Line626.Name = "Line626"
        Me.Line626.Tag = ""
        Me.Line626.Top = 1.961!
        Me.Line626.Width = 0.0!
        Me.Line626.X1 = 6.885!
        Me.Line626.X2 = 6.885!
        Me.Line626.Y1 = 1.961!
        Me.Line626.Y2 = 2.221417!
        '
        'Label676
        '
        Me.Label676.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label676.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label676.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label676.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label676.Height = 0.273!
        Me.Label676.HyperLink = Nothing
        Me.Label676.Left = 7.583!
        Me.Label676.Name = "Label676"
        Me.Label676.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label676.Tag = ""
        Me.Label676.Text = "L"
        Me.Label676.Top = 1.948!
        Me.Label676.Width = 0.1690001!
        '
        'Label677
        '
        Me.Label677.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label677.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label677.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label677.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label677.Height = 0.273!
        Me.Label677.HyperLink = Nothing
        Me.Label677.Left = 7.752!
        Me.Label677.Name = "Label677"
        Me.Label677.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label677.Tag = ""
        Me.Label677.Text = "S"
        Me.Label677.Top = 1.948!
        Me.Label677.Width = 0.1650004!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ChildID"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 5.906!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left; white-space: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ChildID"
        Me.TextBox1.Top = 0.521!
        Me.TextBox1.Width = 1.48!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.348!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Child ID:"
        Me.Label1.Top = 0.521!
        Me.Label1.Width = 0.5580001!
        '
        'Line476
        '
        Me.Line476.Height = 5.960464E-08!
        Me.Line476.Left = 0.0!
        Me.Line476.LineWeight = 0.0!
        Me.Line476.Name = "Line476"
        Me.Line476.Tag = ""
        Me.Line476.Top = 0.688!
        Me.Line476.Width = 7.927001!
        Me.Line476.X1 = 0.0!
        Me.Line476.X2 = 7.927001!
        Me.Line476.Y1 = 0.688!
        Me.Line476.Y2 = 0.6880001!
        '
        'Box479
        '
        Me.Box479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Height = 0.7285001!
        Me.Box479.Left = 1.192093E-07!
        Me.Box479.Name = "Box479"
        Me.Box479.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box479.Tag = ""
        Me.Box479.Top = 0.9265001!
        Me.Box479.Width = 7.927001!
        '
        'Box593
        '
        Me.Box593.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Height = 0.5239999!
        Me.Box593.Left = 0.0!
        Me.Box593.Name = "Box593"
        Me.Box593.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box593.Tag = ""
        Me.Box593.Top = 1.687!
        Me.Box593.Width = 7.927001!
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.417!
        Me.Box530.Left = 0.0!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.469!
        Me.Box530.Width = 7.917!
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box665, Me.Label699, Me.Label633, Me.Label634, Me.Label638, Me.Line642, Me.Line646, Me.Label650, Me.Label654, Me.Line661, Me.Label669, Me.Line693, Me.Line694, Me.Line696, Me.Line697, Me.Line698, Me.Label76, Me.Label100, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.Label67, Me.Label, Me.Line1, Me.Line2, Me.Label3, Me.Label4, Me.Label2, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Shape1})
        Me.ScheduleMonthFooter.Height = 2.1146!
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        Me.ScheduleMonthFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Box665
        '
        Me.Box665.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Height = 0.42675!
        Me.Box665.Left = 0.0003333241!
        Me.Box665.Name = "Box665"
        Me.Box665.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box665.Tag = ""
        Me.Box665.Top = 0.11475!
        Me.Box665.Width = 6.083333!
        '
        'Label699
        '
        Me.Label699.Height = 0.25!
        Me.Label699.HyperLink = Nothing
        Me.Label699.Left = 7.427001!
        Me.Label699.Name = "Label699"
        Me.Label699.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label699.Tag = ""
        Me.Label699.Text = "MEAL TOTALS"
        Me.Label699.Top = 0.2916667!
        Me.Label699.Width = 0.5!
        '
        'Label633
        '
        Me.Label633.Height = 0.15!
        Me.Label633.HyperLink = Nothing
        Me.Label633.Left = 0.042!
        Me.Label633.Name = "Label633"
        Me.Label633.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label633.Tag = ""
        Me.Label633.Text = "OFFICE USE ONLY"
        Me.Label633.Top = 0.146!
        Me.Label633.Width = 5.989583!
        '
        'Label634
        '
        Me.Label634.Height = 0.1666667!
        Me.Label634.HyperLink = Nothing
        Me.Label634.Left = 0.042!
        Me.Label634.Name = "Label634"
        Me.Label634.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" & _
            "ext-align: left"
        Me.Label634.Tag = ""
        Me.Label634.Text = "TOTAL CARE"
        Me.Label634.Top = 0.3331667!
        Me.Label634.Width = 0.6666667!
        '
        'Label638
        '
        Me.Label638.Height = 0.1666667!
        Me.Label638.HyperLink = Nothing
        Me.Label638.Left = 2.125333!
        Me.Label638.Name = "Label638"
        Me.Label638.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" & _
            "ext-align: left"
        Me.Label638.Tag = ""
        Me.Label638.Text = "x  COST"
        Me.Label638.Top = 0.3331667!
        Me.Label638.Width = 0.40625!
        '
        'Line642
        '
        Me.Line642.Height = 0.0!
        Me.Line642.Left = 0.7086666!
        Me.Line642.LineWeight = 0.0!
        Me.Line642.Name = "Line642"
        Me.Line642.Tag = ""
        Me.Line642.Top = 0.4581667!
        Me.Line642.Width = 1.375!
        Me.Line642.X1 = 0.7086666!
        Me.Line642.X2 = 2.083666!
        Me.Line642.Y1 = 0.4581667!
        Me.Line642.Y2 = 0.4581667!
        '
        'Line646
        '
        Me.Line646.Height = 0.0!
        Me.Line646.Left = 2.625333!
        Me.Line646.LineWeight = 0.0!
        Me.Line646.Name = "Line646"
        Me.Line646.Tag = ""
        Me.Line646.Top = 0.4581667!
        Me.Line646.Width = 0.926389!
        Me.Line646.X1 = 2.625333!
        Me.Line646.X2 = 3.551722!
        Me.Line646.Y1 = 0.4581667!
        Me.Line646.Y2 = 0.4581667!
        '
        'Label650
        '
        Me.Label650.Height = 0.1666667!
        Me.Label650.HyperLink = Nothing
        Me.Label650.Left = 2.531583!
        Me.Label650.Name = "Label650"
        Me.Label650.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" & _
            "ext-align: center"
        Me.Label650.Tag = ""
        Me.Label650.Text = "$"
        Me.Label650.Top = 0.3331667!
        Me.Label650.Width = 0.07291666!
        '
        'Label654
        '
        Me.Label654.Height = 0.1666667!
        Me.Label654.HyperLink = Nothing
        Me.Label654.Left = 3.583666!
        Me.Label654.Name = "Label654"
        Me.Label654.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" & _
            "ext-align: center"
        Me.Label654.Tag = ""
        Me.Label654.Text = "= $"
        Me.Label654.Top = 0.3331667!
        Me.Label654.Width = 0.2286673!
        '
        'Line661
        '
        Me.Line661.Height = 0.0003334284!
        Me.Line661.Left = 3.812333!
        Me.Line661.LineWeight = 0.0!
        Me.Line661.Name = "Line661"
        Me.Line661.Tag = ""
        Me.Line661.Top = 0.4581667!
        Me.Line661.Width = 0.8234169!
        Me.Line661.X1 = 3.812333!
        Me.Line661.X2 = 4.63575!
        Me.Line661.Y1 = 0.4585001!
        Me.Line661.Y2 = 0.4581667!
        '
        'Label669
        '
        Me.Label669.Height = 0.3133333!
        Me.Label669.HyperLink = Nothing
        Me.Label669.Left = 0.011!
        Me.Label669.Name = "Label669"
        Me.Label669.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label669.Tag = ""
        Me.Label669.Text = "I CERTIFY THAT SERVICES WERE PROVIDED TO THE NAMED CHILD, AND THAT THE DAYS OF AT" & _
            "TENDANCE WERE RECORDED EACH DAY AND ARE ACURATE. I REALIZE ANY FALSE STATEMENTS" & _
            " ARE REASON FOR CONTRACT SUSPENSION."
        Me.Label669.Top = 1.418!
        Me.Label669.Width = 7.375!
        '
        'Line693
        '
        Me.Line693.Height = 0.3020833!
        Me.Line693.Left = 7.427001!
        Me.Line693.LineWeight = 0.0!
        Me.Line693.Name = "Line693"
        Me.Line693.Tag = ""
        Me.Line693.Top = 0.0!
        Me.Line693.Width = 0.0!
        Me.Line693.X1 = 7.427001!
        Me.Line693.X2 = 7.427001!
        Me.Line693.Y1 = 0.0!
        Me.Line693.Y2 = 0.3020833!
        '
        'Line694
        '
        Me.Line694.Height = 0.3013889!
        Me.Line694.Left = 7.583!
        Me.Line694.LineWeight = 0.0!
        Me.Line694.Name = "Line694"
        Me.Line694.Tag = ""
        Me.Line694.Top = 0.0!
        Me.Line694.Width = 0.0!
        Me.Line694.X1 = 7.583!
        Me.Line694.X2 = 7.583!
        Me.Line694.Y1 = 0.0!
        Me.Line694.Y2 = 0.3013889!
        '
        'Line696
        '
        Me.Line696.Height = 0.3013889!
        Me.Line696.Left = 7.752!
        Me.Line696.LineWeight = 0.0!
        Me.Line696.Name = "Line696"
        Me.Line696.Tag = ""
        Me.Line696.Top = 0.0!
        Me.Line696.Width = 0.0!
        Me.Line696.X1 = 7.752!
        Me.Line696.X2 = 7.752!
        Me.Line696.Y1 = 0.0!
        Me.Line696.Y2 = 0.3013889!
        '
        'Line697
        '
        Me.Line697.Height = 0.3013889!
        Me.Line697.Left = 7.927001!
        Me.Line697.LineWeight = 0.0!
        Me.Line697.Name = "Line697"
        Me.Line697.Tag = ""
        Me.Line697.Top = 0.0!
        Me.Line697.Width = 0.0!
        Me.Line697.X1 = 7.927001!
        Me.Line697.X2 = 7.927001!
        Me.Line697.Y1 = 0.0!
        Me.Line697.Y2 = 0.3013889!
        '
        'Line698
        '
        Me.Line698.Height = 0.0!
        Me.Line698.Left = 7.427001!
        Me.Line698.LineWeight = 0.0!
        Me.Line698.Name = "Line698"
        Me.Line698.Tag = ""
        Me.Line698.Top = 0.302!
        Me.Line698.Width = 0.5!
        Me.Line698.X1 = 7.427001!
        Me.Line698.X2 = 7.927001!
        Me.Line698.Y1 = 0.302!
        Me.Line698.Y2 = 0.302!
        '
        'Label76
        '
        Me.Label76.Height = 0.125!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 5.524638!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label76.Tag = ""
        Me.Label76.Text = "WEEKLY"
        Me.Label76.Top = 0.1980833!
        Me.Label76.Width = 0.5!
        '
        'Label100
        '
        Me.Label100.Height = 0.125!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 5.521166!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label100.Tag = ""
        Me.Label100.Text = "MONTHLY"
        Me.Label100.Top = 0.3644167!
        Me.Label100.Width = 0.5521674!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.13475!
        Me.CheckBox1.Left = 4.729333!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 0.1985!
        Me.CheckBox1.Width = 0.1869998!
        '
        'CheckBox2
        '
        Me.CheckBox2.Height = 0.125!
        Me.CheckBox2.Left = 5.337333!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 0.1985!
        Me.CheckBox2.Width = 0.1869998!
        '
        'CheckBox3
        '
        Me.CheckBox3.Height = 0.135!
        Me.CheckBox3.Left = 4.729333!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 0.3645!
        Me.CheckBox3.Width = 0.1869998!
        '
        'CheckBox4
        '
        Me.CheckBox4.Height = 0.135!
        Me.CheckBox4.Left = 5.337333!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 0.3645!
        Me.CheckBox4.Width = 0.1869998!
        '
        'Label67
        '
        Me.Label67.Height = 0.125!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 4.896333!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label67.Tag = ""
        Me.Label67.Text = "HOURLY"
        Me.Label67.Top = 0.1985!
        Me.Label67.Width = 0.4515832!
        '
        'Label
        '
        Me.Label.Height = 0.125!
        Me.Label.HyperLink = Nothing
        Me.Label.Left = 4.909333!
        Me.Label.Name = "Label"
        Me.Label.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label.Tag = ""
        Me.Label.Text = "DAILY"
        Me.Label.Top = 0.3645!
        Me.Label.Width = 0.3751114!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 4.117!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.916!
        Me.Line1.Width = 3.669001!
        Me.Line1.X1 = 4.117!
        Me.Line1.X2 = 7.786001!
        Me.Line1.Y1 = 1.916!
        Me.Line1.Y2 = 1.916!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 1.005828E-07!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 1.916!
        Me.Line2.Width = 3.709!
        Me.Line2.X1 = 1.005828E-07!
        Me.Line2.X2 = 3.709!
        Me.Line2.Y1 = 1.916!
        Me.Line2.Y2 = 1.916!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.054!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" & _
            "ext-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "SIGNATURE OF PROVIDER/TEACHER"
        Me.Label3.Top = 1.957!
        Me.Label3.Width = 1.958333!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.175!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" & _
            "ext-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "DATE"
        Me.Label4.Top = 1.957!
        Me.Label4.Width = 0.4689997!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.16!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" & _
            "ext-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "SITE SUPERVISOR/MANAGER SIGNATURE"
        Me.Label2.Top = 1.957!
        Me.Label2.Width = 2.094!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 7.282!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" & _
            "ext-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "DATE"
        Me.Label5.Top = 1.957!
        Me.Label5.Width = 0.4689997!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.06150003!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; " & _
            "text-align: left; ddo-char-set: 0"
        Me.Label6.Tag = ""
        Me.Label6.Text = "*REASONS:"
        Me.Label6.Top = 0.583!
        Me.Label6.Width = 1.958333!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.104!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: normal" & _
            "; text-align: left; ddo-char-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "CS- Child sick (any illness other than cold, fever or sore throat)"
        Me.Label7.Top = 0.7500001!
        Me.Label7.Width = 3.708!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.104!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: normal" & _
            "; text-align: left; ddo-char-set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "SC- Sick with cold"
        Me.Label8.Top = 0.9170001!
        Me.Label8.Width = 3.708!
        '
        'Label9
        '
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.104!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: normal" & _
            "; text-align: left; ddo-char-set: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "SF - Sick with fever"
        Me.Label9.Top = 1.084!
        Me.Label9.Width = 3.708!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.104!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: normal" & _
            "; text-align: left; ddo-char-set: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "ST – Sore throat"
        Me.Label10.Top = 1.247!
        Me.Label10.Width = 3.708!
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.0415!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: normal" & _
            "; text-align: left; ddo-char-set: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "BI – Best Interest (vacation, family time, stay home)"
        Me.Label11.Top = 0.583!
        Me.Label11.Width = 3.542!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.041!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: normal" & _
            "; text-align: left; ddo-char-set: 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "PS- Parent sick"
        Me.Label12.Top = 0.7500001!
        Me.Label12.Width = 3.584001!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 4.041!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: normal" & _
            "; text-align: left; ddo-char-set: 1"
        Me.Label13.Tag = ""
        Me.Label13.Text = "NT - No Transportation"
        Me.Label13.Top = 0.9170001!
        Me.Label13.Width = 3.584001!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.041!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: normal" & _
            "; text-align: left; ddo-char-set: 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "DA - Doctor's appointment"
        Me.Label14.Top = 1.08!
        Me.Label14.Width = 3.584001!
        '
        'Label15
        '
        Me.Label15.Height = 0.1666667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.041!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: normal" & _
            "; text-align: left; ddo-char-set: 1"
        Me.Label15.Tag = ""
        Me.Label15.Text = "CV - Court visitation\ Custody"
        Me.Label15.Top = 1.251!
        Me.Label15.Width = 3.584001!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.831!
        Me.Shape1.Left = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.583!
        Me.Shape1.Width = 7.8285!
        '
        'SortByLastNameHeader
        '
        Me.SortByLastNameHeader.DataField = "SortByLastName"
        Me.SortByLastNameHeader.Height = 0.0!
        Me.SortByLastNameHeader.Name = "SortByLastNameHeader"
        '
        'SortByLastNameFooter
        '
        Me.SortByLastNameFooter.Height = 0.0!
        Me.SortByLastNameFooter.Name = "SortByLastNameFooter"
        '
        'SortByFirstNameHeader
        '
        Me.SortByFirstNameHeader.DataField = "SortByFirstName"
        Me.SortByFirstNameHeader.Height = 0.0!
        Me.SortByFirstNameHeader.Name = "SortByFirstNameHeader"
        '
        'SortByFirstNameFooter
        '
        Me.SortByFirstNameFooter.Height = 0.0!
        Me.SortByFirstNameFooter.Name = "SortByFirstNameFooter"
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
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0.0!
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Height = 0.0!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        '
        'ProgramDisplayHeader
        '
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
        'AttendanceSheetReport_MimeNo
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport" & _
            "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_Default]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.1!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.1!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.937!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ProgramDisplayHeader)
        Me.Sections.Add(Me.ScheduleYearHeader)
        Me.Sections.Add(Me.ScheduleMonthHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleMonthFooter)
        Me.Sections.Add(Me.ScheduleYearFooter)
        Me.Sections.Add(Me.ProgramDisplayFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.ProviderNameProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" & _
                    "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text458, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text449, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text452, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text453, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text454, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text455, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text459, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text460, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text461, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text462, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label677, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label699, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
