Partial Public Class AttendanceSheetReport_BriraRio
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_BriraRio))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line416 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line419 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line421 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDayOfWeek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label616 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaxWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonthName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box445 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line476 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line482 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyFeeString = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduleStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label491 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimarySpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramDisplay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box507 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label508 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label511 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line512 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line513 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line514 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line515 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line527 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line529 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line586 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtRegSun = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegTue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegThu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegSat = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegMon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegWed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegFri = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label464 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label466 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label467 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label468 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label469 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label470 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box478 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label496 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line611 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line501 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line502 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line503 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line504 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line505 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line506 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSpecialistPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label613 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line617 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line618 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line622 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label623 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label624 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label625 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label626 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label627 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label531 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label536 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label542 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box544 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line546 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line548 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line549 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label550 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label551 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label553 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label554 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label555 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label557 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line571 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line572 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text580 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtClassroomName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramDisplayHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramDisplayFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtDayOfWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxWeeklyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyFeeString, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimarySpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegSun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegTue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegThu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegSat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegWed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegFri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label623, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label624, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label625, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label627, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label550, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label551, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label553, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label554, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label555, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text580, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroomName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box325, Me.Line414, Me.Line415, Me.Line416, Me.Line419, Me.Line420, Me.Line421, Me.Line422, Me.txtDayOfWeek, Me.txtCalendarDate, Me.txtHasService})
        Me.Detail.Height = 0.1666667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.1666667!
        Me.Box325.Left = 0!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0!
        Me.Box325.Width = 7.5!
        '
        'Line414
        '
        Me.Line414.Height = 0.1666667!
        Me.Line414.Left = 0.375!
        Me.Line414.LineWeight = 0.0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0!
        Me.Line414.Width = 0.0!
        Me.Line414.X1 = 0.375!
        Me.Line414.X2 = 0.375!
        Me.Line414.Y1 = 0!
        Me.Line414.Y2 = 0.1666667!
        '
        'Line415
        '
        Me.Line415.Height = 0.1666667!
        Me.Line415.Left = 0.9583333!
        Me.Line415.LineWeight = 0.0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0!
        Me.Line415.Width = 0.0!
        Me.Line415.X1 = 0.9583333!
        Me.Line415.X2 = 0.9583333!
        Me.Line415.Y1 = 0!
        Me.Line415.Y2 = 0.1666667!
        '
        'Line416
        '
        Me.Line416.Height = 0.1666667!
        Me.Line416.Left = 1.655556!
        Me.Line416.LineWeight = 0.0!
        Me.Line416.Name = "Line416"
        Me.Line416.Tag = ""
        Me.Line416.Top = 0!
        Me.Line416.Width = 0.0!
        Me.Line416.X1 = 1.655556!
        Me.Line416.X2 = 1.655556!
        Me.Line416.Y1 = 0!
        Me.Line416.Y2 = 0.1666667!
        '
        'Line419
        '
        Me.Line419.Height = 0.1666667!
        Me.Line419.Left = 3.468055!
        Me.Line419.LineWeight = 0.0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0!
        Me.Line419.Width = 0.0!
        Me.Line419.X1 = 3.468055!
        Me.Line419.X2 = 3.468055!
        Me.Line419.Y1 = 0!
        Me.Line419.Y2 = 0.1666667!
        '
        'Line420
        '
        Me.Line420.Height = 0.1666667!
        Me.Line420.Left = 4.165972!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0!
        Me.Line420.Width = 0.0!
        Me.Line420.X1 = 4.165972!
        Me.Line420.X2 = 4.165972!
        Me.Line420.Y1 = 0!
        Me.Line420.Y2 = 0.1666667!
        '
        'Line421
        '
        Me.Line421.Height = 0.1666667!
        Me.Line421.Left = 6.0!
        Me.Line421.LineWeight = 0.0!
        Me.Line421.Name = "Line421"
        Me.Line421.Tag = ""
        Me.Line421.Top = 0!
        Me.Line421.Width = 0.0!
        Me.Line421.X1 = 6.0!
        Me.Line421.X2 = 6.0!
        Me.Line421.Y1 = 0!
        Me.Line421.Y2 = 0.1666667!
        '
        'Line422
        '
        Me.Line422.Height = 0.1666667!
        Me.Line422.Left = 6.75!
        Me.Line422.LineWeight = 0.0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0!
        Me.Line422.Width = 0.0!
        Me.Line422.X1 = 6.75!
        Me.Line422.X2 = 6.75!
        Me.Line422.Y1 = 0!
        Me.Line422.Y2 = 0.1666667!
        '
        'txtDayOfWeek
        '
        Me.txtDayOfWeek.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDayOfWeek.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDayOfWeek.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDayOfWeek.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDayOfWeek.DataField = "DayOfWeek"
        Me.txtDayOfWeek.Height = 0.1458333!
        Me.txtDayOfWeek.Left = 0!
        Me.txtDayOfWeek.Name = "txtDayOfWeek"
        Me.txtDayOfWeek.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.txtDayOfWeek.Tag = ""
        Me.txtDayOfWeek.Text = "DayOfWeek"
        Me.txtDayOfWeek.Top = 0.01041667!
        Me.txtDayOfWeek.Width = 0.375!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 0.375!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.OutputFormat = resources.GetString("txtCalendarDate.OutputFormat")
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0!
        Me.txtCalendarDate.Width = 0.5833333!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.125!
        Me.txtHasService.Left = 4.708333!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.04166667!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName, Me.txtProviderAddress, Me.txtProviderCityStateZip})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.2917!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.2083333!
        Me.txtProviderName.Left = 0.16!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.746!
        Me.txtProviderName.Width = 3.75!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "=[ProviderAddress1] + "" "" + [ProviderAddress2]"
        Me.txtProviderAddress.Height = 0.25!
        Me.txtProviderAddress.Left = 0.16!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.txtProviderAddress.Top = 0.958!
        Me.txtProviderAddress.Width = 3.75!
        '
        'txtProviderCityStateZip
        '
        Me.txtProviderCityStateZip.DataField = "=[ProviderCity] + "", "" + [ProviderState] + "" "" + [ProviderZipCode]"
        Me.txtProviderCityStateZip.Height = 0.2083333!
        Me.txtProviderCityStateZip.Left = 0.16!
        Me.txtProviderCityStateZip.Name = "txtProviderCityStateZip"
        Me.txtProviderCityStateZip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtProviderCityStateZip.Tag = ""
        Me.txtProviderCityStateZip.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.txtProviderCityStateZip.Top = 1.206!
        Me.txtProviderCityStateZip.Width = 3.75!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.Visible = False
        '
        'ScheduleMonthHeader
        '
        Me.ScheduleMonthHeader.CanGrow = False
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label616, Me.txtAgencyName, Me.txtMaxWeeklyHours, Me.txtMonthName, Me.Box445, Me.txtChildName, Me.txtParentName, Me.txtChildAge, Me.Line476, Me.Label480, Me.Label481, Me.Line482, Me.Label484, Me.Line485, Me.Label487, Me.txtFamilyFeeString, Me.txtScheduleStopDate, Me.Label491, Me.txtPrimarySpecialist, Me.Label493, Me.Label494, Me.txtProgramDisplay, Me.Box507, Me.Label508, Me.Label510, Me.Label511, Me.Line512, Me.Line513, Me.Line514, Me.Line515, Me.Line527, Me.Line529, Me.Box530, Me.Label585, Me.Line586, Me.txtRegSun, Me.txtRegTue, Me.txtRegThu, Me.txtRegSat, Me.txtRegMon, Me.txtRegWed, Me.txtRegFri, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Box478, Me.Box479, Me.Label496, Me.Line611, Me.Line501, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Line506, Me.txtSpecialistPhone, Me.Label613, Me.Line617, Me.Line618, Me.Line622, Me.Label623, Me.Label624, Me.Label625, Me.Label626, Me.Label627})
        Me.ScheduleMonthHeader.Height = 2.5521!
        Me.ScheduleMonthHeader.KeepTogether = True
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'Label616
        '
        Me.Label616.Height = 0.3333333!
        Me.Label616.HyperLink = Nothing
        Me.Label616.Left = 4.166667!
        Me.Label616.Name = "Label616"
        Me.Label616.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label616.Tag = ""
        Me.Label616.Text = "                                                 "
        Me.Label616.Top = 2.166667!
        Me.Label616.Width = 1.832639!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2916667!
        Me.txtAgencyName.Left = 0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: center"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0!
        Me.txtAgencyName.Width = 7.5!
        '
        'txtMaxWeeklyHours
        '
        Me.txtMaxWeeklyHours.DataField = "MaxWeeklyHours"
        Me.txtMaxWeeklyHours.Height = 0.1666667!
        Me.txtMaxWeeklyHours.Left = 1.166667!
        Me.txtMaxWeeklyHours.Name = "txtMaxWeeklyHours"
        Me.txtMaxWeeklyHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtMaxWeeklyHours.Tag = ""
        Me.txtMaxWeeklyHours.Text = "MaxWeeklyHours"
        Me.txtMaxWeeklyHours.Top = 1.125!
        Me.txtMaxWeeklyHours.Width = 1.25!
        '
        'txtMonthName
        '
        Me.txtMonthName.DataField = "MonthName"
        Me.txtMonthName.Height = 0.2708333!
        Me.txtMonthName.Left = 0!
        Me.txtMonthName.Name = "txtMonthName"
        Me.txtMonthName.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: center"
        Me.txtMonthName.Tag = ""
        Me.txtMonthName.Text = "MonthName"
        Me.txtMonthName.Top = 0.2083333!
        Me.txtMonthName.Width = 7.5!
        '
        'Box445
        '
        Me.Box445.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box445.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Height = 0.05208333!
        Me.Box445.Left = 0!
        Me.Box445.Name = "Box445"
        Me.Box445.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box445.Tag = ""
        Me.Box445.Top = 2.5!
        Me.Box445.Width = 7.5!
        '
        'txtChildName
        '
        Me.txtChildName.CanGrow = False
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 2.916667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.71875!
        Me.txtChildName.Width = 1.458333!
        '
        'txtParentName
        '
        Me.txtParentName.CanGrow = False
        Me.txtParentName.DataField = "FamilyName"
        Me.txtParentName.Height = 0.1666667!
        Me.txtParentName.Left = 0.5!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.txtParentName.Tag = ""
        Me.txtParentName.Text = "FamilyName"
        Me.txtParentName.Top = 0.71875!
        Me.txtParentName.Width = 1.916667!
        '
        'txtChildAge
        '
        Me.txtChildAge.CanGrow = False
        Me.txtChildAge.DataField = "ChildAge"
        Me.txtChildAge.Height = 0.1666667!
        Me.txtChildAge.Left = 4.75!
        Me.txtChildAge.Name = "txtChildAge"
        Me.txtChildAge.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.txtChildAge.Tag = ""
        Me.txtChildAge.Text = "ChildAge"
        Me.txtChildAge.Top = 0.71875!
        Me.txtChildAge.Width = 0.7104168!
        '
        'Line476
        '
        Me.Line476.Height = 0.0!
        Me.Line476.Left = 0!
        Me.Line476.LineWeight = 0.0!
        Me.Line476.Name = "Line476"
        Me.Line476.Tag = ""
        Me.Line476.Top = 0.8958333!
        Me.Line476.Width = 7.5!
        Me.Line476.X1 = 0!
        Me.Line476.X2 = 7.5!
        Me.Line476.Y1 = 0.8958333!
        Me.Line476.Y2 = 0.8958333!
        '
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 0.02083333!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = "Parent:"
        Me.Label480.Top = 0.71875!
        Me.Label480.Width = 0.4375!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 2.479167!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child:"
        Me.Label481.Top = 0.71875!
        Me.Label481.Width = 0.5!
        '
        'Line482
        '
        Me.Line482.Height = 0.614583!
        Me.Line482.Left = 2.458333!
        Me.Line482.LineWeight = 0.0!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 0.6875!
        Me.Line482.Width = 0.0!
        Me.Line482.X1 = 2.458333!
        Me.Line482.X2 = 2.458333!
        Me.Line482.Y1 = 0.6875!
        Me.Line482.Y2 = 1.302083!
        '
        'Label484
        '
        Me.Label484.Height = 0.1666667!
        Me.Label484.HyperLink = Nothing
        Me.Label484.Left = 4.458333!
        Me.Label484.Name = "Label484"
        Me.Label484.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label484.Tag = ""
        Me.Label484.Text = "Age:"
        Me.Label484.Top = 0.71875!
        Me.Label484.Width = 0.2916667!
        '
        'Line485
        '
        Me.Line485.Height = 0.614583!
        Me.Line485.Left = 5.458333!
        Me.Line485.LineWeight = 0.0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 0.6875!
        Me.Line485.Width = 0.0!
        Me.Line485.X1 = 5.458333!
        Me.Line485.X2 = 5.458333!
        Me.Line485.Y1 = 0.6875!
        Me.Line485.Y2 = 1.302083!
        '
        'Label487
        '
        Me.Label487.Height = 0.1666667!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 5.479167!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label487.Tag = ""
        Me.Label487.Text = "Family Fee:"
        Me.Label487.Top = 0.9375!
        Me.Label487.Width = 0.6875!
        '
        'txtFamilyFeeString
        '
        Me.txtFamilyFeeString.CanGrow = False
        Me.txtFamilyFeeString.DataField = "FamilyFeeString"
        Me.txtFamilyFeeString.Height = 0.1666667!
        Me.txtFamilyFeeString.Left = 6.15625!
        Me.txtFamilyFeeString.Name = "txtFamilyFeeString"
        Me.txtFamilyFeeString.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowr" &
    "ap"
        Me.txtFamilyFeeString.Tag = ""
        Me.txtFamilyFeeString.Text = "FamilyFeeString"
        Me.txtFamilyFeeString.Top = 0.9375!
        Me.txtFamilyFeeString.Width = 1.302083!
        '
        'txtScheduleStopDate
        '
        Me.txtScheduleStopDate.DataField = "ScheduleStopDate"
        Me.txtScheduleStopDate.Height = 0.1666667!
        Me.txtScheduleStopDate.Left = 0.7083333!
        Me.txtScheduleStopDate.Name = "txtScheduleStopDate"
        Me.txtScheduleStopDate.OutputFormat = resources.GetString("txtScheduleStopDate.OutputFormat")
        Me.txtScheduleStopDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtScheduleStopDate.Tag = ""
        Me.txtScheduleStopDate.Text = "ScheduleStopDate"
        Me.txtScheduleStopDate.Top = 0.9166667!
        Me.txtScheduleStopDate.Width = 1.708333!
        '
        'Label491
        '
        Me.Label491.Height = 0.1666667!
        Me.Label491.HyperLink = Nothing
        Me.Label491.Left = 0.02083333!
        Me.Label491.Name = "Label491"
        Me.Label491.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label491.Tag = ""
        Me.Label491.Text = "Stop Date:"
        Me.Label491.Top = 0.9166667!
        Me.Label491.Width = 0.7291667!
        '
        'txtPrimarySpecialist
        '
        Me.txtPrimarySpecialist.CanGrow = False
        Me.txtPrimarySpecialist.DataField = "SpecialistName"
        Me.txtPrimarySpecialist.Height = 0.1666667!
        Me.txtPrimarySpecialist.Left = 3.583333!
        Me.txtPrimarySpecialist.Name = "txtPrimarySpecialist"
        Me.txtPrimarySpecialist.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.txtPrimarySpecialist.Tag = ""
        Me.txtPrimarySpecialist.Text = "SpecialistName"
        Me.txtPrimarySpecialist.Top = 0.9166667!
        Me.txtPrimarySpecialist.Width = 1.833333!
        '
        'Label493
        '
        Me.Label493.Height = 0.1666667!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 2.479167!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Program Specialist:"
        Me.Label493.Top = 0.9166667!
        Me.Label493.Width = 1.145833!
        '
        'Label494
        '
        Me.Label494.Height = 0.1666667!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 5.479167!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Program:"
        Me.Label494.Top = 0.7180555!
        Me.Label494.Width = 0.5625!
        '
        'txtProgramDisplay
        '
        Me.txtProgramDisplay.DataField = "ProgramDisplay"
        Me.txtProgramDisplay.Height = 0.1666667!
        Me.txtProgramDisplay.Left = 6.083333!
        Me.txtProgramDisplay.Name = "txtProgramDisplay"
        Me.txtProgramDisplay.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtProgramDisplay.Tag = ""
        Me.txtProgramDisplay.Text = "ProgramDisplay"
        Me.txtProgramDisplay.Top = 0.7180555!
        Me.txtProgramDisplay.Width = 1.375!
        '
        'Box507
        '
        Me.Box507.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Height = 0.3333333!
        Me.Box507.Left = 0!
        Me.Box507.Name = "Box507"
        Me.Box507.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box507.Tag = ""
        Me.Box507.Top = 2.166667!
        Me.Box507.Width = 7.5!
        '
        'Label508
        '
        Me.Label508.Height = 0.2916667!
        Me.Label508.HyperLink = Nothing
        Me.Label508.Left = 6.0!
        Me.Label508.Name = "Label508"
        Me.Label508.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label508.Tag = ""
        Me.Label508.Text = "Reason for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Absence"
        Me.Label508.Top = 2.1875!
        Me.Label508.Width = 0.75!
        '
        'Label510
        '
        Me.Label510.Height = 0.1666667!
        Me.Label510.HyperLink = Nothing
        Me.Label510.Left = 0!
        Me.Label510.Name = "Label510"
        Me.Label510.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label510.Tag = ""
        Me.Label510.Text = "Day"
        Me.Label510.Top = 2.25!
        Me.Label510.Width = 0.375!
        '
        'Label511
        '
        Me.Label511.Height = 0.1666667!
        Me.Label511.HyperLink = Nothing
        Me.Label511.Left = 0.375!
        Me.Label511.Name = "Label511"
        Me.Label511.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label511.Tag = ""
        Me.Label511.Text = "Date"
        Me.Label511.Top = 2.25!
        Me.Label511.Width = 0.5833333!
        '
        'Line512
        '
        Me.Line512.Height = 0.385416!
        Me.Line512.Left = 0.375!
        Me.Line512.LineWeight = 0.0!
        Me.Line512.Name = "Line512"
        Me.Line512.Tag = ""
        Me.Line512.Top = 2.166667!
        Me.Line512.Width = 0.0!
        Me.Line512.X1 = 0.375!
        Me.Line512.X2 = 0.375!
        Me.Line512.Y1 = 2.166667!
        Me.Line512.Y2 = 2.552083!
        '
        'Line513
        '
        Me.Line513.Height = 0.385416!
        Me.Line513.Left = 0.9583333!
        Me.Line513.LineWeight = 0.0!
        Me.Line513.Name = "Line513"
        Me.Line513.Tag = ""
        Me.Line513.Top = 2.166667!
        Me.Line513.Width = 0.0!
        Me.Line513.X1 = 0.9583333!
        Me.Line513.X2 = 0.9583333!
        Me.Line513.Y1 = 2.166667!
        Me.Line513.Y2 = 2.552083!
        '
        'Line514
        '
        Me.Line514.Height = 0.385416!
        Me.Line514.Left = 6.0!
        Me.Line514.LineWeight = 0.0!
        Me.Line514.Name = "Line514"
        Me.Line514.Tag = ""
        Me.Line514.Top = 2.166667!
        Me.Line514.Width = 0.0!
        Me.Line514.X1 = 6.0!
        Me.Line514.X2 = 6.0!
        Me.Line514.Y1 = 2.166667!
        Me.Line514.Y2 = 2.552083!
        '
        'Line515
        '
        Me.Line515.Height = 0.385416!
        Me.Line515.Left = 6.75!
        Me.Line515.LineWeight = 0.0!
        Me.Line515.Name = "Line515"
        Me.Line515.Tag = ""
        Me.Line515.Top = 2.166667!
        Me.Line515.Width = 0.0!
        Me.Line515.X1 = 6.75!
        Me.Line515.X2 = 6.75!
        Me.Line515.Y1 = 2.166667!
        Me.Line515.Y2 = 2.552083!
        '
        'Line527
        '
        Me.Line527.Height = 0.384722!
        Me.Line527.Left = 1.655556!
        Me.Line527.LineWeight = 0.0!
        Me.Line527.Name = "Line527"
        Me.Line527.Tag = ""
        Me.Line527.Top = 2.166667!
        Me.Line527.Width = 0.0!
        Me.Line527.X1 = 1.655556!
        Me.Line527.X2 = 1.655556!
        Me.Line527.Y1 = 2.166667!
        Me.Line527.Y2 = 2.551389!
        '
        'Line529
        '
        Me.Line529.Height = 0.1979166!
        Me.Line529.Left = 4.416667!
        Me.Line529.LineWeight = 0.0!
        Me.Line529.Name = "Line529"
        Me.Line529.Tag = ""
        Me.Line529.Top = 0.6979167!
        Me.Line529.Width = 0.0!
        Me.Line529.X1 = 4.416667!
        Me.Line529.X2 = 4.416667!
        Me.Line529.Y1 = 0.6979167!
        Me.Line529.Y2 = 0.8958333!
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.625!
        Me.Box530.Left = 0!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.6875!
        Me.Box530.Width = 7.5!
        '
        'Label585
        '
        Me.Label585.Height = 0.1666667!
        Me.Label585.HyperLink = Nothing
        Me.Label585.Left = 0.02083333!
        Me.Label585.Name = "Label585"
        Me.Label585.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label585.Tag = ""
        Me.Label585.Text = "Max. Weekly Hours:"
        Me.Label585.Top = 1.125!
        Me.Label585.Width = 1.1875!
        '
        'Line586
        '
        Me.Line586.Height = 0.0!
        Me.Line586.Left = 0!
        Me.Line586.LineWeight = 0.0!
        Me.Line586.Name = "Line586"
        Me.Line586.Tag = ""
        Me.Line586.Top = 1.09375!
        Me.Line586.Width = 7.5!
        Me.Line586.X1 = 0!
        Me.Line586.X2 = 7.5!
        Me.Line586.Y1 = 1.09375!
        Me.Line586.Y2 = 1.09375!
        '
        'txtRegSun
        '
        Me.txtRegSun.DataField = "RegSun"
        Me.txtRegSun.Height = 0.2916667!
        Me.txtRegSun.Left = 1.104167!
        Me.txtRegSun.Name = "txtRegSun"
        Me.txtRegSun.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegSun.Tag = ""
        Me.txtRegSun.Text = "RegSun"
        Me.txtRegSun.Top = 1.572917!
        Me.txtRegSun.Width = 0.875!
        '
        'txtRegTue
        '
        Me.txtRegTue.DataField = "RegTue"
        Me.txtRegTue.Height = 0.2916667!
        Me.txtRegTue.Left = 2.9375!
        Me.txtRegTue.Name = "txtRegTue"
        Me.txtRegTue.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegTue.Tag = ""
        Me.txtRegTue.Text = "RegTue"
        Me.txtRegTue.Top = 1.572917!
        Me.txtRegTue.Width = 0.875!
        '
        'txtRegThu
        '
        Me.txtRegThu.DataField = "RegThu"
        Me.txtRegThu.Height = 0.2916667!
        Me.txtRegThu.Left = 4.770833!
        Me.txtRegThu.Name = "txtRegThu"
        Me.txtRegThu.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegThu.Tag = ""
        Me.txtRegThu.Text = "RegThu"
        Me.txtRegThu.Top = 1.572917!
        Me.txtRegThu.Width = 0.875!
        '
        'txtRegSat
        '
        Me.txtRegSat.DataField = "RegSat"
        Me.txtRegSat.Height = 0.2916667!
        Me.txtRegSat.Left = 6.604167!
        Me.txtRegSat.Name = "txtRegSat"
        Me.txtRegSat.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegSat.Tag = ""
        Me.txtRegSat.Text = "RegSat"
        Me.txtRegSat.Top = 1.572917!
        Me.txtRegSat.Width = 0.875!
        '
        'txtRegMon
        '
        Me.txtRegMon.DataField = "RegMon"
        Me.txtRegMon.Height = 0.2916667!
        Me.txtRegMon.Left = 2.020833!
        Me.txtRegMon.Name = "txtRegMon"
        Me.txtRegMon.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegMon.Tag = ""
        Me.txtRegMon.Text = "RegMon"
        Me.txtRegMon.Top = 1.572917!
        Me.txtRegMon.Width = 0.875!
        '
        'txtRegWed
        '
        Me.txtRegWed.DataField = "RegWed"
        Me.txtRegWed.Height = 0.2916667!
        Me.txtRegWed.Left = 3.854167!
        Me.txtRegWed.Name = "txtRegWed"
        Me.txtRegWed.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegWed.Tag = ""
        Me.txtRegWed.Text = "RegWed"
        Me.txtRegWed.Top = 1.572917!
        Me.txtRegWed.Width = 0.875!
        '
        'txtRegFri
        '
        Me.txtRegFri.DataField = "RegFri"
        Me.txtRegFri.Height = 0.2916667!
        Me.txtRegFri.Left = 5.6875!
        Me.txtRegFri.Name = "txtRegFri"
        Me.txtRegFri.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegFri.Tag = ""
        Me.txtRegFri.Text = "RegFri"
        Me.txtRegFri.Top = 1.572917!
        Me.txtRegFri.Width = 0.875!
        '
        'Label464
        '
        Me.Label464.Height = 0.1666667!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 2.0!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label464.Tag = ""
        Me.Label464.Text = "MON"
        Me.Label464.Top = 1.385417!
        Me.Label464.Width = 0.9166667!
        '
        'Label465
        '
        Me.Label465.Height = 0.1666667!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 2.916667!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label465.Tag = ""
        Me.Label465.Text = "TUES"
        Me.Label465.Top = 1.385417!
        Me.Label465.Width = 0.9166667!
        '
        'Label466
        '
        Me.Label466.Height = 0.1666667!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 3.833333!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label466.Tag = ""
        Me.Label466.Text = "WED"
        Me.Label466.Top = 1.385417!
        Me.Label466.Width = 0.9166667!
        '
        'Label467
        '
        Me.Label467.Height = 0.1666667!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 4.75!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label467.Tag = ""
        Me.Label467.Text = "THU"
        Me.Label467.Top = 1.385417!
        Me.Label467.Width = 0.9166667!
        '
        'Label468
        '
        Me.Label468.Height = 0.1666667!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 5.666667!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label468.Tag = ""
        Me.Label468.Text = "FRI"
        Me.Label468.Top = 1.385417!
        Me.Label468.Width = 0.9166667!
        '
        'Label469
        '
        Me.Label469.Height = 0.1666667!
        Me.Label469.HyperLink = Nothing
        Me.Label469.Left = 6.583333!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label469.Tag = ""
        Me.Label469.Text = "SAT"
        Me.Label469.Top = 1.385417!
        Me.Label469.Width = 0.9166667!
        '
        'Label470
        '
        Me.Label470.Height = 0.1875!
        Me.Label470.HyperLink = Nothing
        Me.Label470.Left = 1.083333!
        Me.Label470.Name = "Label470"
        Me.Label470.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label470.Tag = ""
        Me.Label470.Text = "SUN"
        Me.Label470.Top = 1.385417!
        Me.Label470.Width = 0.9166667!
        '
        'Box478
        '
        Me.Box478.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Height = 0.2083333!
        Me.Box478.Left = 0!
        Me.Box478.Name = "Box478"
        Me.Box478.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box478.Tag = ""
        Me.Box478.Top = 1.375!
        Me.Box478.Width = 7.5!
        '
        'Box479
        '
        Me.Box479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Height = 0.5!
        Me.Box479.Left = 0!
        Me.Box479.Name = "Box479"
        Me.Box479.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box479.Tag = ""
        Me.Box479.Top = 1.375!
        Me.Box479.Width = 7.5!
        '
        'Label496
        '
        Me.Label496.Height = 0.1666667!
        Me.Label496.HyperLink = Nothing
        Me.Label496.Left = 0.04166668!
        Me.Label496.Name = "Label496"
        Me.Label496.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label496.Tag = ""
        Me.Label496.Text = "Regular Schedule"
        Me.Label496.Top = 1.635417!
        Me.Label496.Width = 0.9583333!
        '
        'Line611
        '
        Me.Line611.Height = 0.5!
        Me.Line611.Left = 1.083333!
        Me.Line611.LineWeight = 0.0!
        Me.Line611.Name = "Line611"
        Me.Line611.Tag = ""
        Me.Line611.Top = 1.375!
        Me.Line611.Width = 0.0!
        Me.Line611.X1 = 1.083333!
        Me.Line611.X2 = 1.083333!
        Me.Line611.Y1 = 1.375!
        Me.Line611.Y2 = 1.875!
        '
        'Line501
        '
        Me.Line501.Height = 0.5!
        Me.Line501.Left = 2.0!
        Me.Line501.LineWeight = 0.0!
        Me.Line501.Name = "Line501"
        Me.Line501.Tag = ""
        Me.Line501.Top = 1.375!
        Me.Line501.Width = 0.0!
        Me.Line501.X1 = 2.0!
        Me.Line501.X2 = 2.0!
        Me.Line501.Y1 = 1.375!
        Me.Line501.Y2 = 1.875!
        '
        'Line502
        '
        Me.Line502.Height = 0.5!
        Me.Line502.Left = 2.916667!
        Me.Line502.LineWeight = 0.0!
        Me.Line502.Name = "Line502"
        Me.Line502.Tag = ""
        Me.Line502.Top = 1.375!
        Me.Line502.Width = 0.0!
        Me.Line502.X1 = 2.916667!
        Me.Line502.X2 = 2.916667!
        Me.Line502.Y1 = 1.375!
        Me.Line502.Y2 = 1.875!
        '
        'Line503
        '
        Me.Line503.Height = 0.5!
        Me.Line503.Left = 3.833333!
        Me.Line503.LineWeight = 0.0!
        Me.Line503.Name = "Line503"
        Me.Line503.Tag = ""
        Me.Line503.Top = 1.375!
        Me.Line503.Width = 0.0!
        Me.Line503.X1 = 3.833333!
        Me.Line503.X2 = 3.833333!
        Me.Line503.Y1 = 1.375!
        Me.Line503.Y2 = 1.875!
        '
        'Line504
        '
        Me.Line504.Height = 0.5!
        Me.Line504.Left = 4.75!
        Me.Line504.LineWeight = 0.0!
        Me.Line504.Name = "Line504"
        Me.Line504.Tag = ""
        Me.Line504.Top = 1.375!
        Me.Line504.Width = 0.0!
        Me.Line504.X1 = 4.75!
        Me.Line504.X2 = 4.75!
        Me.Line504.Y1 = 1.375!
        Me.Line504.Y2 = 1.875!
        '
        'Line505
        '
        Me.Line505.Height = 0.5!
        Me.Line505.Left = 5.666667!
        Me.Line505.LineWeight = 0.0!
        Me.Line505.Name = "Line505"
        Me.Line505.Tag = ""
        Me.Line505.Top = 1.375!
        Me.Line505.Width = 0.0!
        Me.Line505.X1 = 5.666667!
        Me.Line505.X2 = 5.666667!
        Me.Line505.Y1 = 1.375!
        Me.Line505.Y2 = 1.875!
        '
        'Line506
        '
        Me.Line506.Height = 0.5!
        Me.Line506.Left = 6.583333!
        Me.Line506.LineWeight = 0.0!
        Me.Line506.Name = "Line506"
        Me.Line506.Tag = ""
        Me.Line506.Top = 1.375!
        Me.Line506.Width = 0.0!
        Me.Line506.X1 = 6.583333!
        Me.Line506.X2 = 6.583333!
        Me.Line506.Y1 = 1.375!
        Me.Line506.Y2 = 1.875!
        '
        'txtSpecialistPhone
        '
        Me.txtSpecialistPhone.CanGrow = False
        Me.txtSpecialistPhone.DataField = "SpecialistPhone"
        Me.txtSpecialistPhone.Height = 0.1666667!
        Me.txtSpecialistPhone.Left = 3.583333!
        Me.txtSpecialistPhone.Name = "txtSpecialistPhone"
        Me.txtSpecialistPhone.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.txtSpecialistPhone.Tag = ""
        Me.txtSpecialistPhone.Text = "SpecialistPhone"
        Me.txtSpecialistPhone.Top = 1.125!
        Me.txtSpecialistPhone.Width = 1.8125!
        '
        'Label613
        '
        Me.Label613.Height = 0.1666667!
        Me.Label613.HyperLink = Nothing
        Me.Label613.Left = 2.479167!
        Me.Label613.Name = "Label613"
        Me.Label613.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label613.Tag = ""
        Me.Label613.Text = "Specialist Phone:"
        Me.Label613.Top = 1.125!
        Me.Label613.Width = 1.145833!
        '
        'Line617
        '
        Me.Line617.Height = 0.384722!
        Me.Line617.Left = 3.468055!
        Me.Line617.LineWeight = 0.0!
        Me.Line617.Name = "Line617"
        Me.Line617.Tag = ""
        Me.Line617.Top = 2.166667!
        Me.Line617.Width = 0.0!
        Me.Line617.X1 = 3.468055!
        Me.Line617.X2 = 3.468055!
        Me.Line617.Y1 = 2.166667!
        Me.Line617.Y2 = 2.551389!
        '
        'Line618
        '
        Me.Line618.Height = 0.384722!
        Me.Line618.Left = 4.165972!
        Me.Line618.LineWeight = 0.0!
        Me.Line618.Name = "Line618"
        Me.Line618.Tag = ""
        Me.Line618.Top = 2.166667!
        Me.Line618.Width = 0.0!
        Me.Line618.X1 = 4.165972!
        Me.Line618.X2 = 4.165972!
        Me.Line618.Y1 = 2.166667!
        Me.Line618.Y2 = 2.551389!
        '
        'Line622
        '
        Me.Line622.Height = 0.363889!
        Me.Line622.Left = 6.0!
        Me.Line622.LineWeight = 0.0!
        Me.Line622.Name = "Line622"
        Me.Line622.Tag = ""
        Me.Line622.Top = 2.186805!
        Me.Line622.Width = 0.0!
        Me.Line622.X1 = 6.0!
        Me.Line622.X2 = 6.0!
        Me.Line622.Y1 = 2.186805!
        Me.Line622.Y2 = 2.550694!
        '
        'Label623
        '
        Me.Label623.Height = 0.1666667!
        Me.Label623.HyperLink = Nothing
        Me.Label623.Left = 0.9583333!
        Me.Label623.Name = "Label623"
        Me.Label623.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label623.Tag = ""
        Me.Label623.Text = "Time-In"
        Me.Label623.Top = 2.25!
        Me.Label623.Width = 0.6979167!
        '
        'Label624
        '
        Me.Label624.Height = 0.1666667!
        Me.Label624.HyperLink = Nothing
        Me.Label624.Left = 2.171528!
        Me.Label624.Name = "Label624"
        Me.Label624.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label624.Tag = ""
        Me.Label624.Text = "Parent Signature"
        Me.Label624.Top = 2.25!
        Me.Label624.Width = 0.7916667!
        '
        'Label625
        '
        Me.Label625.Height = 0.1666667!
        Me.Label625.HyperLink = Nothing
        Me.Label625.Left = 3.552083!
        Me.Label625.Name = "Label625"
        Me.Label625.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label625.Tag = ""
        Me.Label625.Text = "Time-Out"
        Me.Label625.Top = 2.25!
        Me.Label625.Width = 0.4895833!
        '
        'Label626
        '
        Me.Label626.Height = 0.1666667!
        Me.Label626.HyperLink = Nothing
        Me.Label626.Left = 4.692361!
        Me.Label626.Name = "Label626"
        Me.Label626.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label626.Tag = ""
        Me.Label626.Text = "Parent Signature"
        Me.Label626.Top = 2.25!
        Me.Label626.Width = 0.7916667!
        '
        'Label627
        '
        Me.Label627.Height = 0.15625!
        Me.Label627.HyperLink = Nothing
        Me.Label627.Left = 0!
        Me.Label627.Name = "Label627"
        Me.Label627.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label627.Tag = ""
        Me.Label627.Text = "Sign in and out exact times on a daily basis with a full legible signature using " &
    "black or blue ink only."
        Me.Label627.Top = 1.958333!
        Me.Label627.Width = 5.625!
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.CanGrow = False
        Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label531, Me.txtChildID, Me.Label536, Me.Line537, Me.Line538, Me.Label539, Me.Label540, Me.Label541, Me.Label542, Me.Box544, Me.Line546, Me.Line548, Me.Line549, Me.Label550, Me.Label551, Me.Label553, Me.Label554, Me.Label555, Me.Label557, Me.Line571, Me.Line572, Me.Text580, Me.Label614, Me.txtClassroomName})
        Me.ScheduleMonthFooter.Height = 2.25!
        Me.ScheduleMonthFooter.KeepTogether = True
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        '
        'Label531
        '
        Me.Label531.Height = 0.1666667!
        Me.Label531.HyperLink = Nothing
        Me.Label531.Left = 0!
        Me.Label531.Name = "Label531"
        Me.Label531.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label531.Tag = ""
        Me.Label531.Text = "PARENTS AND PROVIDERS: READ AND SIGN MONTHLY DECLARATION"
        Me.Label531.Top = 0!
        Me.Label531.Width = 7.5!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.15625!
        Me.txtChildID.Left = 5.458333!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 2.072917!
        Me.txtChildID.Width = 0.6354167!
        '
        'Label536
        '
        Me.Label536.Height = 0.46875!
        Me.Label536.HyperLink = Nothing
        Me.Label536.Left = 0!
        Me.Label536.Name = "Label536"
        Me.Label536.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label536.Tag = ""
        Me.Label536.Text = resources.GetString("Label536.Text")
        Me.Label536.Top = 0.2083333!
        Me.Label536.Width = 7.458333!
        '
        'Line537
        '
        Me.Line537.Height = 0.0!
        Me.Line537.Left = 0!
        Me.Line537.LineWeight = 0.0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 0.9791667!
        Me.Line537.Width = 3.625!
        Me.Line537.X1 = 0!
        Me.Line537.X2 = 3.625!
        Me.Line537.Y1 = 0.9791667!
        Me.Line537.Y2 = 0.9791667!
        '
        'Line538
        '
        Me.Line538.Height = 0.0!
        Me.Line538.Left = 3.875!
        Me.Line538.LineWeight = 0.0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 0.9791667!
        Me.Line538.Width = 3.625!
        Me.Line538.X1 = 3.875!
        Me.Line538.X2 = 7.5!
        Me.Line538.Y1 = 0.9791667!
        Me.Line538.Y2 = 0.9791667!
        '
        'Label539
        '
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 0!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Parent Signature (Sign at end of month)"
        Me.Label539.Top = 0.9895833!
        Me.Label539.Width = 2.083333!
        '
        'Label540
        '
        Me.Label540.Height = 0.1666667!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = 2.375!
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label540.Tag = ""
        Me.Label540.Text = "Date"
        Me.Label540.Top = 0.9895833!
        Me.Label540.Width = 1.25!
        '
        'Label541
        '
        Me.Label541.Height = 0.1666667!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 3.875!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Provider Signature"
        Me.Label541.Top = 0.9895833!
        Me.Label541.Width = 1.25!
        '
        'Label542
        '
        Me.Label542.Height = 0.1666667!
        Me.Label542.HyperLink = Nothing
        Me.Label542.Left = 6.25!
        Me.Label542.Name = "Label542"
        Me.Label542.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label542.Tag = ""
        Me.Label542.Text = "Date"
        Me.Label542.Top = 0.9895833!
        Me.Label542.Width = 1.25!
        '
        'Box544
        '
        Me.Box544.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Height = 0.625!
        Me.Box544.Left = 0!
        Me.Box544.Name = "Box544"
        Me.Box544.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box544.Tag = ""
        Me.Box544.Top = 1.4375!
        Me.Box544.Width = 7.5!
        '
        'Line546
        '
        Me.Line546.Height = 0.0!
        Me.Line546.Left = 0!
        Me.Line546.LineWeight = 0.0!
        Me.Line546.Name = "Line546"
        Me.Line546.Tag = ""
        Me.Line546.Top = 1.854167!
        Me.Line546.Width = 7.5!
        Me.Line546.X1 = 0!
        Me.Line546.X2 = 7.5!
        Me.Line546.Y1 = 1.854167!
        Me.Line546.Y2 = 1.854167!
        '
        'Line548
        '
        Me.Line548.Height = 0.625!
        Me.Line548.Left = 2.0!
        Me.Line548.LineWeight = 0.0!
        Me.Line548.Name = "Line548"
        Me.Line548.Tag = ""
        Me.Line548.Top = 1.4375!
        Me.Line548.Width = 0.0!
        Me.Line548.X1 = 2.0!
        Me.Line548.X2 = 2.0!
        Me.Line548.Y1 = 1.4375!
        Me.Line548.Y2 = 2.0625!
        '
        'Line549
        '
        Me.Line549.Height = 0.625!
        Me.Line549.Left = 5.177083!
        Me.Line549.LineWeight = 0.0!
        Me.Line549.Name = "Line549"
        Me.Line549.Tag = ""
        Me.Line549.Top = 1.4375!
        Me.Line549.Width = 0.0!
        Me.Line549.X1 = 5.177083!
        Me.Line549.X2 = 5.177083!
        Me.Line549.Y1 = 1.4375!
        Me.Line549.Y2 = 2.0625!
        '
        'Label550
        '
        Me.Label550.Height = 0.2083333!
        Me.Label550.HyperLink = Nothing
        Me.Label550.Left = 0.04166668!
        Me.Label550.Name = "Label550"
        Me.Label550.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label550.Tag = ""
        Me.Label550.Text = "1/2 days:"
        Me.Label550.Top = 1.4375!
        Me.Label550.Width = 0.5833333!
        '
        'Label551
        '
        Me.Label551.Height = 0.2083333!
        Me.Label551.HyperLink = Nothing
        Me.Label551.Left = 0.04166668!
        Me.Label551.Name = "Label551"
        Me.Label551.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label551.Tag = ""
        Me.Label551.Text = "3/4 days:"
        Me.Label551.Top = 1.645833!
        Me.Label551.Width = 0.5833333!
        '
        'Label553
        '
        Me.Label553.Height = 0.2083333!
        Me.Label553.HyperLink = Nothing
        Me.Label553.Left = 2.041667!
        Me.Label553.Name = "Label553"
        Me.Label553.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label553.Tag = ""
        Me.Label553.Text = "Entered:"
        Me.Label553.Top = 1.854167!
        Me.Label553.Width = 0.5833333!
        '
        'Label554
        '
        Me.Label554.Height = 0.2083333!
        Me.Label554.HyperLink = Nothing
        Me.Label554.Left = 5.177083!
        Me.Label554.Name = "Label554"
        Me.Label554.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label554.Tag = ""
        Me.Label554.Text = " Child Care Fees:"
        Me.Label554.Top = 1.4375!
        Me.Label554.Width = 1.0!
        '
        'Label555
        '
        Me.Label555.Height = 0.1979167!
        Me.Label555.HyperLink = Nothing
        Me.Label555.Left = 5.177778!
        Me.Label555.Name = "Label555"
        Me.Label555.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label555.Tag = ""
        Me.Label555.Text = " Classroom Name:"
        Me.Label555.Top = 1.645833!
        Me.Label555.Width = 1.07!
        '
        'Label557
        '
        Me.Label557.Height = 0.15625!
        Me.Label557.HyperLink = Nothing
        Me.Label557.Left = 4.916667!
        Me.Label557.Name = "Label557"
        Me.Label557.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label557.Tag = ""
        Me.Label557.Text = "Child ID"
        Me.Label557.Top = 2.072917!
        Me.Label557.Width = 0.5416667!
        '
        'Line571
        '
        Me.Line571.Height = 0.0!
        Me.Line571.Left = 0!
        Me.Line571.LineWeight = 0.0!
        Me.Line571.Name = "Line571"
        Me.Line571.Tag = ""
        Me.Line571.Top = 1.645833!
        Me.Line571.Width = 2.0!
        Me.Line571.X1 = 0!
        Me.Line571.X2 = 2.0!
        Me.Line571.Y1 = 1.645833!
        Me.Line571.Y2 = 1.645833!
        '
        'Line572
        '
        Me.Line572.Height = 0.0!
        Me.Line572.Left = 5.188194!
        Me.Line572.LineWeight = 0.0!
        Me.Line572.Name = "Line572"
        Me.Line572.Tag = ""
        Me.Line572.Top = 1.645833!
        Me.Line572.Width = 2.302084!
        Me.Line572.X1 = 5.188194!
        Me.Line572.X2 = 7.490278!
        Me.Line572.Y1 = 1.645833!
        Me.Line572.Y2 = 1.645833!
        '
        'Text580
        '
        Me.Text580.DataField = "=""For "" + [AgencyName] + "" Accounting Staff Use Only"""
        Me.Text580.Height = 0.2083333!
        Me.Text580.Left = 0!
        Me.Text580.Name = "Text580"
        Me.Text580.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Text580.Tag = ""
        Me.Text580.Text = "=""For "" & [AgencyName] & "" Accounting Staff Use Only"""
        Me.Text580.Top = 1.229167!
        Me.Text580.Width = 7.5!
        '
        'Label614
        '
        Me.Label614.Height = 0.2083333!
        Me.Label614.HyperLink = Nothing
        Me.Label614.Left = 0.04166668!
        Me.Label614.Name = "Label614"
        Me.Label614.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label614.Tag = ""
        Me.Label614.Text = "FT days:"
        Me.Label614.Top = 1.854167!
        Me.Label614.Width = 0.5833333!
        '
        'txtClassroomName
        '
        Me.txtClassroomName.DataField = "ClassName"
        Me.txtClassroomName.Height = 0.1875!
        Me.txtClassroomName.Left = 6.239583!
        Me.txtClassroomName.Name = "txtClassroomName"
        Me.txtClassroomName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; vertical-align: middle"
        Me.txtClassroomName.Tag = ""
        Me.txtClassroomName.Text = "ClassName"
        Me.txtClassroomName.Top = 1.65625!
        Me.txtClassroomName.Width = 1.239583!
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
        Me.ScheduleYearHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'ScheduleYearFooter
        '
        Me.ScheduleYearFooter.Height = 0.0!
        Me.ScheduleYearFooter.Name = "ScheduleYearFooter"
        '
        'AttendanceSheetReport_BriraRio
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_Default]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = resources.GetString("$this.Script")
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
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 1" &
            "0pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading" &
            "2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDayOfWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxWeeklyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFeeString, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimarySpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegSun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegTue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegThu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegWed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegFri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label623, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label624, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label625, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label627, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label550, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label551, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label553, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label554, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label555, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text580, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroomName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
