Partial Public Class AttendanceSheetReport_ZennonoCDC
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceSheetReport_ZennonoCDC))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.DetailSched = New GrapeCity.ActiveReports.SectionReportModel.Shape()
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
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByLastName = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByFirstName = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
        Me.ScheduleMonthlyHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label616 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label491 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimarySpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramDisplay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label508 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label511 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line512 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line513 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line514 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line515 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line527 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line529 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line586 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtRegTue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegThu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegMon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegWed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegFri = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label464 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label466 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label467 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label468 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label496 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line611 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line502 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line503 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line504 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line505 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line617 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line618 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line622 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label623 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label624 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label625 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label626 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label627 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box507 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ScheduleMonthlyFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
        CType(Me.txtDayOfWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScheduleMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyFeeString, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimarySpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegTue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegThu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegWed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegFri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label623, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label624, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label625, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label627, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.DetailSched, Me.Line414, Me.Line415, Me.Line416, Me.Line419, Me.Line420, Me.Line421, Me.Line422, Me.txtDayOfWeek, Me.txtCalendarDate, Me.txtHasService, Me.Line4, Me.Line5, Me.ScheduleMonth})
        Me.Detail.Height = 0.206!
        Me.Detail.Name = "Detail"
        '
        'DetailSched
        '
        Me.DetailSched.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.DetailSched.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.DetailSched.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.DetailSched.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.DetailSched.Height = 0.206!
        Me.DetailSched.Left = 0.0!
        Me.DetailSched.Name = "DetailSched"
        Me.DetailSched.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.DetailSched.Tag = ""
        Me.DetailSched.Top = 0.0!
        Me.DetailSched.Width = 7.5!
        '
        'Line414
        '
        Me.Line414.Height = 0.206!
        Me.Line414.Left = 0.375!
        Me.Line414.LineWeight = 0.0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0.0!
        Me.Line414.Width = 0.0!
        Me.Line414.X1 = 0.375!
        Me.Line414.X2 = 0.375!
        Me.Line414.Y1 = 0.0!
        Me.Line414.Y2 = 0.206!
        '
        'Line415
        '
        Me.Line415.Height = 0.206!
        Me.Line415.Left = 0.9580001!
        Me.Line415.LineWeight = 0.0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0.0!
        Me.Line415.Width = 0.00033319!
        Me.Line415.X1 = 0.9583333!
        Me.Line415.X2 = 0.9580001!
        Me.Line415.Y1 = 0.0!
        Me.Line415.Y2 = 0.206!
        '
        'Line416
        '
        Me.Line416.Height = 0.206!
        Me.Line416.Left = 1.655556!
        Me.Line416.LineWeight = 0.0!
        Me.Line416.Name = "Line416"
        Me.Line416.Tag = ""
        Me.Line416.Top = 0.0!
        Me.Line416.Width = 0.0004440546!
        Me.Line416.X1 = 1.655556!
        Me.Line416.X2 = 1.656!
        Me.Line416.Y1 = 0.0!
        Me.Line416.Y2 = 0.206!
        '
        'Line419
        '
        Me.Line419.Height = 0.206!
        Me.Line419.Left = 3.468!
        Me.Line419.LineWeight = 0.0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0.0!
        Me.Line419.Width = 5.507469E-05!
        Me.Line419.X1 = 3.468055!
        Me.Line419.X2 = 3.468!
        Me.Line419.Y1 = 0.0!
        Me.Line419.Y2 = 0.206!
        '
        'Line420
        '
        Me.Line420.Height = 0.206!
        Me.Line420.Left = 4.165972!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0.0!
        Me.Line420.Width = 2.765656E-05!
        Me.Line420.X1 = 4.165972!
        Me.Line420.X2 = 4.166!
        Me.Line420.Y1 = 0.0!
        Me.Line420.Y2 = 0.206!
        '
        'Line421
        '
        Me.Line421.Height = 0.206!
        Me.Line421.Left = 6.0!
        Me.Line421.LineWeight = 0.0!
        Me.Line421.Name = "Line421"
        Me.Line421.Tag = ""
        Me.Line421.Top = 0.0!
        Me.Line421.Width = 0.0!
        Me.Line421.X1 = 6.0!
        Me.Line421.X2 = 6.0!
        Me.Line421.Y1 = 0.0!
        Me.Line421.Y2 = 0.206!
        '
        'Line422
        '
        Me.Line422.Height = 0.206!
        Me.Line422.Left = 6.75!
        Me.Line422.LineWeight = 0.0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0.0!
        Me.Line422.Width = 0.0!
        Me.Line422.X1 = 6.75!
        Me.Line422.X2 = 6.75!
        Me.Line422.Y1 = 0.0!
        Me.Line422.Y2 = 0.206!
        '
        'txtDayOfWeek
        '
        Me.txtDayOfWeek.DataField = "DayOfWeek"
        Me.txtDayOfWeek.Height = 0.1458333!
        Me.txtDayOfWeek.Left = 0.0!
        Me.txtDayOfWeek.Name = "txtDayOfWeek"
        Me.txtDayOfWeek.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtDayOfWeek.Tag = ""
        Me.txtDayOfWeek.Text = "DayOfWeek"
        Me.txtDayOfWeek.Top = 0.01041667!
        Me.txtDayOfWeek.Width = 0.334!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 0.416!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.OutputFormat = resources.GetString("txtCalendarDate.OutputFormat")
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.021!
        Me.txtCalendarDate.Width = 0.5420001!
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
        Me.txtHasService.Top = 0.04166668!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'Line4
        '
        Me.Line4.Height = 0.206!
        Me.Line4.Left = 7.011!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.0!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 7.011!
        Me.Line4.X2 = 7.011!
        Me.Line4.Y1 = 0.0!
        Me.Line4.Y2 = 0.206!
        '
        'Line5
        '
        Me.Line5.Height = 0.206!
        Me.Line5.Left = 7.25!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.0!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 7.25!
        Me.Line5.X2 = 7.25!
        Me.Line5.Y1 = 0.0!
        Me.Line5.Y2 = 0.206!
        '
        'ScheduleMonth
        '
        Me.ScheduleMonth.DataField = "ScheduleMonth"
        Me.ScheduleMonth.Height = 0.125!
        Me.ScheduleMonth.Left = 4.708!
        Me.ScheduleMonth.Name = "ScheduleMonth"
        Me.ScheduleMonth.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.ScheduleMonth.Tag = ""
        Me.ScheduleMonth.Text = "ScheduleMonth"
        Me.ScheduleMonth.Top = 0.042!
        Me.ScheduleMonth.Visible = False
        Me.ScheduleMonth.Width = 1.0!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.0!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'SortByLastNameHeader
        '
        Me.SortByLastNameHeader.DataField = "SortByLastName"
        Me.SortByLastNameHeader.Height = 0.0!
        Me.SortByLastNameHeader.Name = "SortByLastNameHeader"
        '
        'SortByLastName
        '
        Me.SortByLastName.Height = 0.0!
        Me.SortByLastName.Name = "SortByLastName"
        '
        'SortByFirstNameHeader
        '
        Me.SortByFirstNameHeader.DataField = "SortByFirstName"
        Me.SortByFirstNameHeader.Height = 0.0!
        Me.SortByFirstNameHeader.Name = "SortByFirstNameHeader"
        '
        'SortByFirstName
        '
        Me.SortByFirstName.Height = 0.0!
        Me.SortByFirstName.Name = "SortByFirstName"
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
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName, Me.txtProviderAddress, Me.txtProviderCityStateZip})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.063!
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
        Me.txtProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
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
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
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
        Me.txtProviderCityStateZip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtProviderCityStateZip.Tag = ""
        Me.txtProviderCityStateZip.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.txtProviderCityStateZip.Top = 1.206!
        Me.txtProviderCityStateZip.Width = 3.75!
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
        Me.ScheduleIDHeader.DataField = "TimeSheetID"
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
        '
        'ScheduleYearFooter
        '
        Me.ScheduleYearFooter.Height = 0.0!
        Me.ScheduleYearFooter.Name = "ScheduleYearFooter"
        Me.ScheduleYearFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ScheduleMonthlyHeader
        '
        Me.ScheduleMonthlyHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label616, Me.txtAgencyName, Me.txtMonthName, Me.Box445, Me.txtChildName, Me.txtParentName, Me.txtChildAge, Me.Line476, Me.Label480, Me.Label481, Me.Line482, Me.Label484, Me.Line485, Me.Label487, Me.txtFamilyFeeString, Me.Label491, Me.txtPrimarySpecialist, Me.Label493, Me.Label494, Me.txtProgramDisplay, Me.Label508, Me.Label510, Me.Label511, Me.Line512, Me.Line513, Me.Line514, Me.Line515, Me.Line527, Me.Line529, Me.Line586, Me.txtRegTue, Me.txtRegThu, Me.txtRegMon, Me.txtRegWed, Me.txtRegFri, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label496, Me.Line611, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Line617, Me.Line618, Me.Line622, Me.Label623, Me.Label624, Me.Label625, Me.Label626, Me.Label627, Me.Label1, Me.Line1, Me.Line2, Me.Label2, Me.Label3, Me.Label4, Me.Line3, Me.Box507, Me.Line6, Me.Line7, Me.TextBox1, Me.Box479, Me.Line8, Me.Box530})
        Me.ScheduleMonthlyHeader.DataField = "ScheduleMonthly"
        Me.ScheduleMonthlyHeader.Height = 2.084083!
        Me.ScheduleMonthlyHeader.Name = "ScheduleMonthlyHeader"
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
        Me.Label616.Top = 1.698667!
        Me.Label616.Width = 1.832639!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2916667!
        Me.txtAgencyName.Left = 0.0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: center"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.0!
        Me.txtAgencyName.Width = 7.5!
        '
        'txtMonthName
        '
        Me.txtMonthName.DataField = "MonthName"
        Me.txtMonthName.Height = 0.2708333!
        Me.txtMonthName.Left = 0.0!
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
        Me.Box445.Left = 0.0!
        Me.Box445.Name = "Box445"
        Me.Box445.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box445.Tag = ""
        Me.Box445.Top = 2.031!
        Me.Box445.Width = 7.5!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.509!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.5100001!
        Me.txtChildName.Width = 1.93!
        '
        'txtParentName
        '
        Me.txtParentName.DataField = "FamilyName"
        Me.txtParentName.Height = 0.1666667!
        Me.txtParentName.Left = 2.958!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.txtParentName.Tag = ""
        Me.txtParentName.Text = "FamilyName"
        Me.txtParentName.Top = 0.5100001!
        Me.txtParentName.Width = 1.458833!
        '
        'txtChildAge
        '
        Me.txtChildAge.DataField = "ChildAge"
        Me.txtChildAge.Height = 0.1666667!
        Me.txtChildAge.Left = 4.75!
        Me.txtChildAge.Name = "txtChildAge"
        Me.txtChildAge.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtChildAge.Tag = ""
        Me.txtChildAge.Text = "ChildAge"
        Me.txtChildAge.Top = 0.511!
        Me.txtChildAge.Width = 0.7104167!
        '
        'Line476
        '
        Me.Line476.Height = 0.0!
        Me.Line476.Left = 0.001!
        Me.Line476.LineWeight = 0.0!
        Me.Line476.Name = "Line476"
        Me.Line476.Tag = ""
        Me.Line476.Top = 0.688!
        Me.Line476.Width = 7.5!
        Me.Line476.X1 = 0.001!
        Me.Line476.X2 = 7.501!
        Me.Line476.Y1 = 0.688!
        Me.Line476.Y2 = 0.688!
        '
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 2.458!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = "Parent:"
        Me.Label480.Top = 0.511!
        Me.Label480.Width = 0.4375!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 0.021!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child:"
        Me.Label481.Top = 0.511!
        Me.Label481.Width = 0.5!
        '
        'Line482
        '
        Me.Line482.Height = 0.232!
        Me.Line482.Left = 2.458!
        Me.Line482.LineWeight = 0.0!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 0.448!
        Me.Line482.Width = 0.0003330708!
        Me.Line482.X1 = 2.458!
        Me.Line482.X2 = 2.458333!
        Me.Line482.Y1 = 0.448!
        Me.Line482.Y2 = 0.68!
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
        Me.Label484.Top = 0.511!
        Me.Label484.Width = 0.2916667!
        '
        'Line485
        '
        Me.Line485.Height = 0.20025!
        Me.Line485.Left = 5.458333!
        Me.Line485.LineWeight = 0.0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 0.47975!
        Me.Line485.Width = 0.0!
        Me.Line485.X1 = 5.458333!
        Me.Line485.X2 = 5.458333!
        Me.Line485.Y1 = 0.47975!
        Me.Line485.Y2 = 0.68!
        '
        'Label487
        '
        Me.Label487.Height = 0.1666667!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 4.458!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label487.Tag = ""
        Me.Label487.Text = "Family Fee:"
        Me.Label487.Top = 0.719!
        Me.Label487.Width = 0.6875!
        '
        'txtFamilyFeeString
        '
        Me.txtFamilyFeeString.DataField = "FamilyFeeString"
        Me.txtFamilyFeeString.Height = 0.1666667!
        Me.txtFamilyFeeString.Left = 5.145!
        Me.txtFamilyFeeString.Name = "txtFamilyFeeString"
        Me.txtFamilyFeeString.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: left"
        Me.txtFamilyFeeString.Tag = ""
        Me.txtFamilyFeeString.Text = "FamilyFeeString"
        Me.txtFamilyFeeString.Top = 0.729!
        Me.txtFamilyFeeString.Width = 2.345!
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
        Me.Label491.Text = "Family ID:"
        Me.Label491.Top = 0.7089167!
        Me.Label491.Width = 0.7291667!
        '
        'txtPrimarySpecialist
        '
        Me.txtPrimarySpecialist.DataField = "SpecialistName"
        Me.txtPrimarySpecialist.Height = 0.1666667!
        Me.txtPrimarySpecialist.Left = 2.875!
        Me.txtPrimarySpecialist.Name = "txtPrimarySpecialist"
        Me.txtPrimarySpecialist.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtPrimarySpecialist.Tag = ""
        Me.txtPrimarySpecialist.Text = "SpecialistName"
        Me.txtPrimarySpecialist.Top = 0.719!
        Me.txtPrimarySpecialist.Width = 1.49!
        '
        'Label493
        '
        Me.Label493.Height = 0.1666667!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 1.698!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Program Specialist:"
        Me.Label493.Top = 0.719!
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
        Me.Label494.Top = 0.5103055!
        Me.Label494.Width = 0.5625!
        '
        'txtProgramDisplay
        '
        Me.txtProgramDisplay.DataField = "ProgramDisplay"
        Me.txtProgramDisplay.Height = 0.1666667!
        Me.txtProgramDisplay.Left = 6.083333!
        Me.txtProgramDisplay.Name = "txtProgramDisplay"
        Me.txtProgramDisplay.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtProgramDisplay.Tag = ""
        Me.txtProgramDisplay.Text = "ProgramDisplay"
        Me.txtProgramDisplay.Top = 0.5103055!
        Me.txtProgramDisplay.Width = 1.375!
        '
        'Label508
        '
        Me.Label508.Height = 0.2916667!
        Me.Label508.HyperLink = Nothing
        Me.Label508.Left = 6.0!
        Me.Label508.Name = "Label508"
        Me.Label508.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label508.Tag = ""
        Me.Label508.Text = "Reason for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Absence"
        Me.Label508.Top = 1.7195!
        Me.Label508.Width = 0.75!
        '
        'Label510
        '
        Me.Label510.Height = 0.1666667!
        Me.Label510.HyperLink = Nothing
        Me.Label510.Left = 0.0!
        Me.Label510.Name = "Label510"
        Me.Label510.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label510.Tag = ""
        Me.Label510.Text = "Day"
        Me.Label510.Top = 1.782!
        Me.Label510.Width = 0.375!
        '
        'Label511
        '
        Me.Label511.Height = 0.1666667!
        Me.Label511.HyperLink = Nothing
        Me.Label511.Left = 0.375!
        Me.Label511.Name = "Label511"
        Me.Label511.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label511.Tag = ""
        Me.Label511.Text = "Date"
        Me.Label511.Top = 1.782!
        Me.Label511.Width = 0.5833333!
        '
        'Line512
        '
        Me.Line512.Height = 0.385416!
        Me.Line512.Left = 0.375!
        Me.Line512.LineWeight = 0.0!
        Me.Line512.Name = "Line512"
        Me.Line512.Tag = ""
        Me.Line512.Top = 1.698667!
        Me.Line512.Width = 0.0!
        Me.Line512.X1 = 0.375!
        Me.Line512.X2 = 0.375!
        Me.Line512.Y1 = 1.698667!
        Me.Line512.Y2 = 2.084083!
        '
        'Line513
        '
        Me.Line513.Height = 0.385416!
        Me.Line513.Left = 0.9583333!
        Me.Line513.LineWeight = 0.0!
        Me.Line513.Name = "Line513"
        Me.Line513.Tag = ""
        Me.Line513.Top = 1.698667!
        Me.Line513.Width = 0.0!
        Me.Line513.X1 = 0.9583333!
        Me.Line513.X2 = 0.9583333!
        Me.Line513.Y1 = 1.698667!
        Me.Line513.Y2 = 2.084083!
        '
        'Line514
        '
        Me.Line514.Height = 0.385416!
        Me.Line514.Left = 6.0!
        Me.Line514.LineWeight = 0.0!
        Me.Line514.Name = "Line514"
        Me.Line514.Tag = ""
        Me.Line514.Top = 1.698667!
        Me.Line514.Width = 0.0!
        Me.Line514.X1 = 6.0!
        Me.Line514.X2 = 6.0!
        Me.Line514.Y1 = 1.698667!
        Me.Line514.Y2 = 2.084083!
        '
        'Line515
        '
        Me.Line515.Height = 0.385416!
        Me.Line515.Left = 6.75!
        Me.Line515.LineWeight = 0.0!
        Me.Line515.Name = "Line515"
        Me.Line515.Tag = ""
        Me.Line515.Top = 1.698667!
        Me.Line515.Width = 0.0!
        Me.Line515.X1 = 6.75!
        Me.Line515.X2 = 6.75!
        Me.Line515.Y1 = 1.698667!
        Me.Line515.Y2 = 2.084083!
        '
        'Line527
        '
        Me.Line527.Height = 0.384722!
        Me.Line527.Left = 1.655556!
        Me.Line527.LineWeight = 0.0!
        Me.Line527.Name = "Line527"
        Me.Line527.Tag = ""
        Me.Line527.Top = 1.698667!
        Me.Line527.Width = 0.0!
        Me.Line527.X1 = 1.655556!
        Me.Line527.X2 = 1.655556!
        Me.Line527.Y1 = 1.698667!
        Me.Line527.Y2 = 2.083389!
        '
        'Line529
        '
        Me.Line529.Height = 0.2400834!
        Me.Line529.Left = 4.416667!
        Me.Line529.LineWeight = 0.0!
        Me.Line529.Name = "Line529"
        Me.Line529.Tag = ""
        Me.Line529.Top = 0.448!
        Me.Line529.Width = 0.0003328323!
        Me.Line529.X1 = 4.417!
        Me.Line529.X2 = 4.416667!
        Me.Line529.Y1 = 0.448!
        Me.Line529.Y2 = 0.6880834!
        '
        'Line586
        '
        Me.Line586.Height = 0.0!
        Me.Line586.Left = 0.0!
        Me.Line586.LineWeight = 0.0!
        Me.Line586.Name = "Line586"
        Me.Line586.Tag = ""
        Me.Line586.Top = 0.896!
        Me.Line586.Width = 7.5!
        Me.Line586.X1 = 0.0!
        Me.Line586.X2 = 7.5!
        Me.Line586.Y1 = 0.896!
        Me.Line586.Y2 = 0.896!
        '
        'txtRegTue
        '
        Me.txtRegTue.DataField = "RegTue"
        Me.txtRegTue.Height = 0.2720001!
        Me.txtRegTue.Left = 2.281!
        Me.txtRegTue.Name = "txtRegTue"
        Me.txtRegTue.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.txtRegTue.Tag = ""
        Me.txtRegTue.Text = "RegTue"
        Me.txtRegTue.Top = 1.166!
        Me.txtRegTue.Width = 1.344!
        '
        'txtRegThu
        '
        Me.txtRegThu.DataField = "RegThu"
        Me.txtRegThu.Height = 0.2820001!
        Me.txtRegThu.Left = 5.021!
        Me.txtRegThu.Name = "txtRegThu"
        Me.txtRegThu.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.txtRegThu.Tag = ""
        Me.txtRegThu.Text = "RegThu"
        Me.txtRegThu.Top = 1.156!
        Me.txtRegThu.Width = 1.229!
        '
        'txtRegMon
        '
        Me.txtRegMon.DataField = "RegMon"
        Me.txtRegMon.Height = 0.2720001!
        Me.txtRegMon.Left = 1.083!
        Me.txtRegMon.Name = "txtRegMon"
        Me.txtRegMon.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.txtRegMon.Tag = ""
        Me.txtRegMon.Text = "RegMon"
        Me.txtRegMon.Top = 1.166!
        Me.txtRegMon.Width = 1.177!
        '
        'txtRegWed
        '
        Me.txtRegWed.DataField = "RegWed"
        Me.txtRegWed.Height = 0.2820001!
        Me.txtRegWed.Left = 3.646!
        Me.txtRegWed.Name = "txtRegWed"
        Me.txtRegWed.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.txtRegWed.Tag = ""
        Me.txtRegWed.Text = "RegWed"
        Me.txtRegWed.Top = 1.156!
        Me.txtRegWed.Width = 1.365!
        '
        'txtRegFri
        '
        Me.txtRegFri.DataField = "RegFri"
        Me.txtRegFri.Height = 0.2820001!
        Me.txtRegFri.Left = 6.271!
        Me.txtRegFri.Name = "txtRegFri"
        Me.txtRegFri.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.txtRegFri.Tag = ""
        Me.txtRegFri.Text = "RegFri"
        Me.txtRegFri.Top = 1.156!
        Me.txtRegFri.Width = 1.171!
        '
        'Label464
        '
        Me.Label464.Height = 0.1666667!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 1.083!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label464.Tag = ""
        Me.Label464.Text = "MON"
        Me.Label464.Top = 0.9580001!
        Me.Label464.Width = 1.198!
        '
        'Label465
        '
        Me.Label465.Height = 0.1666667!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 2.281!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label465.Tag = ""
        Me.Label465.Text = "TUES"
        Me.Label465.Top = 0.9580001!
        Me.Label465.Width = 1.344!
        '
        'Label466
        '
        Me.Label466.Height = 0.1666667!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 3.625!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label466.Tag = ""
        Me.Label466.Text = "WED"
        Me.Label466.Top = 0.9580001!
        Me.Label466.Width = 1.386!
        '
        'Label467
        '
        Me.Label467.Height = 0.1666667!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 5.011!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label467.Tag = ""
        Me.Label467.Text = "THU"
        Me.Label467.Top = 0.9580001!
        Me.Label467.Width = 1.239001!
        '
        'Label468
        '
        Me.Label468.Height = 0.1666667!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 6.241!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label468.Tag = ""
        Me.Label468.Text = "FRI"
        Me.Label468.Top = 0.9580001!
        Me.Label468.Width = 1.192!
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
        Me.Label496.Top = 1.218417!
        Me.Label496.Width = 0.9583333!
        '
        'Line611
        '
        Me.Line611.Height = 0.511!
        Me.Line611.Left = 1.083!
        Me.Line611.LineWeight = 0.0!
        Me.Line611.Name = "Line611"
        Me.Line611.Tag = ""
        Me.Line611.Top = 0.937!
        Me.Line611.Width = 0.0!
        Me.Line611.X1 = 1.083!
        Me.Line611.X2 = 1.083!
        Me.Line611.Y1 = 0.937!
        Me.Line611.Y2 = 1.448!
        '
        'Line502
        '
        Me.Line502.Height = 0.4999999!
        Me.Line502.Left = 2.281!
        Me.Line502.LineWeight = 0.0!
        Me.Line502.Name = "Line502"
        Me.Line502.Tag = ""
        Me.Line502.Top = 0.9480001!
        Me.Line502.Width = 0.0!
        Me.Line502.X1 = 2.281!
        Me.Line502.X2 = 2.281!
        Me.Line502.Y1 = 0.9480001!
        Me.Line502.Y2 = 1.448!
        '
        'Line503
        '
        Me.Line503.Height = 0.511!
        Me.Line503.Left = 3.625!
        Me.Line503.LineWeight = 0.0!
        Me.Line503.Name = "Line503"
        Me.Line503.Tag = ""
        Me.Line503.Top = 0.937!
        Me.Line503.Width = 0.0!
        Me.Line503.X1 = 3.625!
        Me.Line503.X2 = 3.625!
        Me.Line503.Y1 = 0.937!
        Me.Line503.Y2 = 1.448!
        '
        'Line504
        '
        Me.Line504.Height = 0.511!
        Me.Line504.Left = 5.011!
        Me.Line504.LineWeight = 0.0!
        Me.Line504.Name = "Line504"
        Me.Line504.Tag = ""
        Me.Line504.Top = 0.937!
        Me.Line504.Width = 0.0!
        Me.Line504.X1 = 5.011!
        Me.Line504.X2 = 5.011!
        Me.Line504.Y1 = 0.937!
        Me.Line504.Y2 = 1.448!
        '
        'Line505
        '
        Me.Line505.Height = 0.4819999!
        Me.Line505.Left = 6.25!
        Me.Line505.LineWeight = 0.0!
        Me.Line505.Name = "Line505"
        Me.Line505.Tag = ""
        Me.Line505.Top = 0.9580001!
        Me.Line505.Width = 0.0!
        Me.Line505.X1 = 6.25!
        Me.Line505.X2 = 6.25!
        Me.Line505.Y1 = 0.9580001!
        Me.Line505.Y2 = 1.44!
        '
        'Line617
        '
        Me.Line617.Height = 0.384722!
        Me.Line617.Left = 3.468055!
        Me.Line617.LineWeight = 0.0!
        Me.Line617.Name = "Line617"
        Me.Line617.Tag = ""
        Me.Line617.Top = 1.698667!
        Me.Line617.Width = 0.0!
        Me.Line617.X1 = 3.468055!
        Me.Line617.X2 = 3.468055!
        Me.Line617.Y1 = 1.698667!
        Me.Line617.Y2 = 2.083389!
        '
        'Line618
        '
        Me.Line618.Height = 0.384722!
        Me.Line618.Left = 4.165972!
        Me.Line618.LineWeight = 0.0!
        Me.Line618.Name = "Line618"
        Me.Line618.Tag = ""
        Me.Line618.Top = 1.698667!
        Me.Line618.Width = 0.0!
        Me.Line618.X1 = 4.165972!
        Me.Line618.X2 = 4.165972!
        Me.Line618.Y1 = 1.698667!
        Me.Line618.Y2 = 2.083389!
        '
        'Line622
        '
        Me.Line622.Height = 0.3638891!
        Me.Line622.Left = 6.0!
        Me.Line622.LineWeight = 0.0!
        Me.Line622.Name = "Line622"
        Me.Line622.Tag = ""
        Me.Line622.Top = 1.718805!
        Me.Line622.Width = 0.0!
        Me.Line622.X1 = 6.0!
        Me.Line622.X2 = 6.0!
        Me.Line622.Y1 = 1.718805!
        Me.Line622.Y2 = 2.082694!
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
        Me.Label623.Top = 1.782!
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
        Me.Label624.Top = 1.782!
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
        Me.Label625.Top = 1.782!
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
        Me.Label626.Top = 1.782!
        Me.Label626.Width = 0.7916667!
        '
        'Label627
        '
        Me.Label627.Height = 0.15625!
        Me.Label627.HyperLink = Nothing
        Me.Label627.Left = 0.042!
        Me.Label627.Name = "Label627"
        Me.Label627.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label627.Tag = ""
        Me.Label627.Text = "Sign in and out exact times on a daily basis with a full legible signature using b" &
    "lack or blue ink only."
        Me.Label627.Top = 1.51!
        Me.Label627.Width = 5.625!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.761!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Mark Meals"
        Me.Label1.Top = 1.719!
        Me.Label1.Width = 0.6976666!
        '
        'Line1
        '
        Me.Line1.Height = 0.2399169!
        Me.Line1.Left = 7.011!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.844!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 7.011!
        Me.Line1.X2 = 7.011!
        Me.Line1.Y1 = 1.844!
        Me.Line1.Y2 = 2.083917!
        '
        'Line2
        '
        Me.Line2.Height = 0.2189169!
        Me.Line2.Left = 7.25!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 1.865!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 7.25!
        Me.Line2.X2 = 7.25!
        Me.Line2.Y1 = 1.865!
        Me.Line2.Y2 = 2.083917!
        '
        'Label2
        '
        Me.Label2.Height = 0.1459998!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 6.812!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "B"
        Me.Label2.Top = 1.865!
        Me.Label2.Width = 0.1146671!
        '
        'Label3
        '
        Me.Label3.Height = 0.125!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 7.072001!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "L"
        Me.Label3.Top = 1.865!
        Me.Label3.Width = 0.1146669!
        '
        'Label4
        '
        Me.Label4.Height = 0.125!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 7.327!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "S"
        Me.Label4.Top = 1.865!
        Me.Label4.Width = 0.1146671!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 6.761!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.844!
        Me.Line3.Width = 0.7289996!
        Me.Line3.X1 = 6.761!
        Me.Line3.X2 = 7.49!
        Me.Line3.Y1 = 1.844!
        Me.Line3.Y2 = 1.844!
        '
        'Box507
        '
        Me.Box507.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Height = 0.3333333!
        Me.Box507.Left = 0.0!
        Me.Box507.Name = "Box507"
        Me.Box507.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box507.Tag = ""
        Me.Box507.Top = 1.698!
        Me.Box507.Width = 7.500001!
        '
        'Line6
        '
        Me.Line6.Height = 0.2079168!
        Me.Line6.Left = 1.656!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.688!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 1.656!
        Me.Line6.X2 = 1.656!
        Me.Line6.Y1 = 0.688!
        Me.Line6.Y2 = 0.8959168!
        '
        'Line7
        '
        Me.Line7.Height = 0.2002501!
        Me.Line7.Left = 4.417!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.688!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 4.417!
        Me.Line7.X2 = 4.417!
        Me.Line7.Y1 = 0.688!
        Me.Line7.Y2 = 0.8882501!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "FamilyID"
        Me.TextBox1.Height = 0.157!
        Me.TextBox1.Left = 0.7500001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.TextBox1.Text = "TextBox1"
        Me.TextBox1.Top = 0.719!
        Me.TextBox1.Width = 0.844!
        '
        'Box479
        '
        Me.Box479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Height = 0.5210001!
        Me.Box479.Left = 0.0!
        Me.Box479.Name = "Box479"
        Me.Box479.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box479.Tag = ""
        Me.Box479.Top = 0.927!
        Me.Box479.Width = 7.5!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.0!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 1.125!
        Me.Line8.Width = 7.5!
        Me.Line8.X1 = 0.0!
        Me.Line8.X2 = 7.5!
        Me.Line8.Y1 = 1.125!
        Me.Line8.Y2 = 1.125!
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.448!
        Me.Box530.Left = 7.450581E-09!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.448!
        Me.Box530.Width = 7.5!
        '
        'ScheduleMonthlyFooter
        '
        Me.ScheduleMonthlyFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label531, Me.txtChildID, Me.Label536, Me.Line537, Me.Line538, Me.Label539, Me.Label540, Me.Label541, Me.Label542, Me.Box544, Me.Line546, Me.Line548, Me.Line549, Me.Label550, Me.Label551, Me.Label553, Me.Label554, Me.Label555, Me.Label557, Me.Line571, Me.Line572, Me.Text580, Me.Label614, Me.txtClassroomName})
        Me.ScheduleMonthlyFooter.Height = 1.803333!
        Me.ScheduleMonthlyFooter.Name = "ScheduleMonthlyFooter"
        '
        'Label531
        '
        Me.Label531.Height = 0.1666667!
        Me.Label531.HyperLink = Nothing
        Me.Label531.Left = 0.021!
        Me.Label531.Name = "Label531"
        Me.Label531.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label531.Tag = ""
        Me.Label531.Text = "PARENTS : READ AND SIGN MONTHLY DECLARATION"
        Me.Label531.Top = 0.0!
        Me.Label531.Width = 7.469!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.15625!
        Me.txtChildID.Left = 5.730667!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 1.595!
        Me.txtChildID.Width = 0.6354167!
        '
        'Label536
        '
        Me.Label536.Height = 0.3126667!
        Me.Label536.HyperLink = Nothing
        Me.Label536.Left = 0.021!
        Me.Label536.Name = "Label536"
        Me.Label536.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label536.Tag = ""
        Me.Label536.Text = "I declare under penalty of perjury that the above information is true and that thi" &
    "s child care was provided at the above location, for the sole purpose for which " &
    "this child care was certified. "
        Me.Label536.Top = 0.2083333!
        Me.Label536.Width = 7.458333!
        '
        'Line537
        '
        Me.Line537.Height = 0.0!
        Me.Line537.Left = 0.064!
        Me.Line537.LineWeight = 0.0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 0.719!
        Me.Line537.Width = 3.625!
        Me.Line537.X1 = 0.064!
        Me.Line537.X2 = 3.689!
        Me.Line537.Y1 = 0.719!
        Me.Line537.Y2 = 0.719!
        '
        'Line538
        '
        Me.Line538.Height = 0.0!
        Me.Line538.Left = 3.896!
        Me.Line538.LineWeight = 0.0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 0.719!
        Me.Line538.Width = 3.594!
        Me.Line538.X1 = 3.896!
        Me.Line538.X2 = 7.49!
        Me.Line538.Y1 = 0.719!
        Me.Line538.Y2 = 0.719!
        '
        'Label539
        '
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 0.064!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Parent Signature (Sign at end of month)"
        Me.Label539.Top = 0.762!
        Me.Label539.Width = 2.083333!
        '
        'Label540
        '
        Me.Label540.Height = 0.1666667!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = 2.439!
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label540.Tag = ""
        Me.Label540.Text = "Date"
        Me.Label540.Top = 0.762!
        Me.Label540.Width = 1.25!
        '
        'Label541
        '
        Me.Label541.Height = 0.1666667!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 3.939!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Provider Signature"
        Me.Label541.Top = 0.762!
        Me.Label541.Width = 1.25!
        '
        'Label542
        '
        Me.Label542.Height = 0.1666667!
        Me.Label542.HyperLink = Nothing
        Me.Label542.Left = 6.192!
        Me.Label542.Name = "Label542"
        Me.Label542.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label542.Tag = ""
        Me.Label542.Text = "Date"
        Me.Label542.Top = 0.762!
        Me.Label542.Width = 1.25!
        '
        'Box544
        '
        Me.Box544.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Height = 0.625!
        Me.Box544.Left = 0.001!
        Me.Box544.Name = "Box544"
        Me.Box544.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box544.Tag = ""
        Me.Box544.Top = 1.178333!
        Me.Box544.Width = 7.5!
        '
        'Line546
        '
        Me.Line546.Height = 0.0!
        Me.Line546.Left = 0.001!
        Me.Line546.LineWeight = 0.0!
        Me.Line546.Name = "Line546"
        Me.Line546.Tag = ""
        Me.Line546.Top = 1.595!
        Me.Line546.Width = 7.499998!
        Me.Line546.X1 = 0.001!
        Me.Line546.X2 = 7.500998!
        Me.Line546.Y1 = 1.595!
        Me.Line546.Y2 = 1.595!
        '
        'Line548
        '
        Me.Line548.Height = 0.625!
        Me.Line548.Left = 2.001!
        Me.Line548.LineWeight = 0.0!
        Me.Line548.Name = "Line548"
        Me.Line548.Tag = ""
        Me.Line548.Top = 1.178333!
        Me.Line548.Width = 0.0!
        Me.Line548.X1 = 2.001!
        Me.Line548.X2 = 2.001!
        Me.Line548.Y1 = 1.178333!
        Me.Line548.Y2 = 1.803333!
        '
        'Line549
        '
        Me.Line549.Height = 0.625!
        Me.Line549.Left = 5.178082!
        Me.Line549.LineWeight = 0.0!
        Me.Line549.Name = "Line549"
        Me.Line549.Tag = ""
        Me.Line549.Top = 1.178333!
        Me.Line549.Width = 0.0!
        Me.Line549.X1 = 5.178082!
        Me.Line549.X2 = 5.178082!
        Me.Line549.Y1 = 1.178333!
        Me.Line549.Y2 = 1.803333!
        '
        'Label550
        '
        Me.Label550.Height = 0.2083333!
        Me.Label550.HyperLink = Nothing
        Me.Label550.Left = 0.04266668!
        Me.Label550.Name = "Label550"
        Me.Label550.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label550.Tag = ""
        Me.Label550.Text = "1/2 days:"
        Me.Label550.Top = 1.178333!
        Me.Label550.Width = 0.5833333!
        '
        'Label551
        '
        Me.Label551.Height = 0.2083333!
        Me.Label551.HyperLink = Nothing
        Me.Label551.Left = 0.04266668!
        Me.Label551.Name = "Label551"
        Me.Label551.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label551.Tag = ""
        Me.Label551.Text = "3/4 days:"
        Me.Label551.Top = 1.386667!
        Me.Label551.Width = 0.5833333!
        '
        'Label553
        '
        Me.Label553.Height = 0.2083333!
        Me.Label553.HyperLink = Nothing
        Me.Label553.Left = 2.042667!
        Me.Label553.Name = "Label553"
        Me.Label553.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label553.Tag = ""
        Me.Label553.Text = "Entered:"
        Me.Label553.Top = 1.595!
        Me.Label553.Width = 0.5833333!
        '
        'Label554
        '
        Me.Label554.Height = 0.2083333!
        Me.Label554.HyperLink = Nothing
        Me.Label554.Left = 5.178082!
        Me.Label554.Name = "Label554"
        Me.Label554.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label554.Tag = ""
        Me.Label554.Text = " Child Care Fees:"
        Me.Label554.Top = 1.178333!
        Me.Label554.Width = 1.0!
        '
        'Label555
        '
        Me.Label555.Height = 0.1979167!
        Me.Label555.HyperLink = Nothing
        Me.Label555.Left = 5.178777!
        Me.Label555.Name = "Label555"
        Me.Label555.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label555.Tag = ""
        Me.Label555.Text = " Classroom Name:"
        Me.Label555.Top = 1.386667!
        Me.Label555.Width = 1.07!
        '
        'Label557
        '
        Me.Label557.Height = 0.15625!
        Me.Label557.HyperLink = Nothing
        Me.Label557.Left = 5.189!
        Me.Label557.Name = "Label557"
        Me.Label557.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; " &
    "text-align: left"
        Me.Label557.Tag = ""
        Me.Label557.Text = "Child ID: "
        Me.Label557.Top = 1.595!
        Me.Label557.Width = 0.565!
        '
        'Line571
        '
        Me.Line571.Height = 0.0!
        Me.Line571.Left = 0.001!
        Me.Line571.LineWeight = 0.0!
        Me.Line571.Name = "Line571"
        Me.Line571.Tag = ""
        Me.Line571.Top = 1.386667!
        Me.Line571.Width = 2.0!
        Me.Line571.X1 = 0.001!
        Me.Line571.X2 = 2.001!
        Me.Line571.Y1 = 1.386667!
        Me.Line571.Y2 = 1.386667!
        '
        'Line572
        '
        Me.Line572.Height = 0.0!
        Me.Line572.Left = 5.189193!
        Me.Line572.LineWeight = 0.0!
        Me.Line572.Name = "Line572"
        Me.Line572.Tag = ""
        Me.Line572.Top = 1.386667!
        Me.Line572.Width = 2.302084!
        Me.Line572.X1 = 5.189193!
        Me.Line572.X2 = 7.491277!
        Me.Line572.Y1 = 1.386667!
        Me.Line572.Y2 = 1.386667!
        '
        'Text580
        '
        Me.Text580.DataField = "=""For "" + [AgencyName] + "" Accounting Staff Use Only"""
        Me.Text580.Height = 0.2083333!
        Me.Text580.Left = 0.001!
        Me.Text580.Name = "Text580"
        Me.Text580.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Text580.Tag = ""
        Me.Text580.Text = "=""For "" & [AgencyName] & "" Accounting Staff Use Only"""
        Me.Text580.Top = 0.97!
        Me.Text580.Width = 7.5!
        '
        'Label614
        '
        Me.Label614.Height = 0.2083333!
        Me.Label614.HyperLink = Nothing
        Me.Label614.Left = 0.04266668!
        Me.Label614.Name = "Label614"
        Me.Label614.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label614.Tag = ""
        Me.Label614.Text = "FT days:"
        Me.Label614.Top = 1.595!
        Me.Label614.Width = 0.5833333!
        '
        'txtClassroomName
        '
        Me.txtClassroomName.DataField = "ClassName"
        Me.txtClassroomName.Height = 0.1875!
        Me.txtClassroomName.Left = 6.240582!
        Me.txtClassroomName.Name = "txtClassroomName"
        Me.txtClassroomName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; vertical-align: middle"
        Me.txtClassroomName.Tag = ""
        Me.txtClassroomName.Text = "ClassName"
        Me.txtClassroomName.Top = 1.397083!
        Me.txtClassroomName.Width = 1.239583!
        '
        'AttendanceSheetReport_ZennonoCDC
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.500333!
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ProgramDisplayHeader)
        Me.Sections.Add(Me.ScheduleYearHeader)
        Me.Sections.Add(Me.ScheduleMonthlyHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleMonthlyFooter)
        Me.Sections.Add(Me.ScheduleYearFooter)
        Me.Sections.Add(Me.ProgramDisplayFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstName)
        Me.Sections.Add(Me.SortByLastName)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size:" &
            " 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDayOfWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduleMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFeeString, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimarySpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegTue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegThu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegWed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegFri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label623, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label624, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label625, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label627, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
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
