Partial Public Class AttendanceSheetReport_SOLRORIA
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceSheetReport_SOLRORIA))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtDayOfWeek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line416 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line419 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line421 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortbyFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonthName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape5 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaxWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduleStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramDisplay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegSun = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegTue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegThu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegSat = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegMon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegWed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegFri = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label496 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSecondaryParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label663 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line688 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtClassroomName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box544 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label550 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line572 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TimeSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtDayOfWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxWeeklyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegSun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegTue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegThu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegSat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegWed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegFri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label663, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroomName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label550, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDayOfWeek, Me.txtCalendarDate, Me.Box325, Me.Line414, Me.Line415, Me.Line416, Me.Line419, Me.Line420, Me.txtHasService, Me.Line421, Me.Line23, Me.Line24})
        Me.Detail.Height = 0.229!
        Me.Detail.Name = "Detail"
        '
        'txtDayOfWeek
        '
        Me.txtDayOfWeek.DataField = "DayOfWeek"
        Me.txtDayOfWeek.Height = 0.1458333!
        Me.txtDayOfWeek.Left = 2.980232E-08!
        Me.txtDayOfWeek.Name = "txtDayOfWeek"
        Me.txtDayOfWeek.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtDayOfWeek.Tag = ""
        Me.txtDayOfWeek.Text = "DayOfWeek"
        Me.txtDayOfWeek.Top = 0.01041669!
        Me.txtDayOfWeek.Width = 0.375!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 0.375!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.OutputFormat = resources.GetString("txtCalendarDate.OutputFormat")
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.0!
        Me.txtCalendarDate.Width = 0.5833333!
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.22!
        Me.Box325.Left = 2.980232E-08!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0.0!
        Me.Box325.Width = 7.5!
        '
        'Line414
        '
        Me.Line414.Height = 0.22!
        Me.Line414.Left = 0.375!
        Me.Line414.LineWeight = 0.0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0.0!
        Me.Line414.Width = 0.0!
        Me.Line414.X1 = 0.375!
        Me.Line414.X2 = 0.375!
        Me.Line414.Y1 = 0.0!
        Me.Line414.Y2 = 0.22!
        '
        'Line415
        '
        Me.Line415.Height = 0.22!
        Me.Line415.Left = 0.9583334!
        Me.Line415.LineWeight = 0.0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0.0!
        Me.Line415.Width = 0.0!
        Me.Line415.X1 = 0.9583334!
        Me.Line415.X2 = 0.9583334!
        Me.Line415.Y1 = 0.0!
        Me.Line415.Y2 = 0.22!
        '
        'Line416
        '
        Me.Line416.Height = 0.22!
        Me.Line416.Left = 1.417!
        Me.Line416.LineWeight = 0.0!
        Me.Line416.Name = "Line416"
        Me.Line416.Tag = ""
        Me.Line416.Top = 0.0!
        Me.Line416.Width = 0.0!
        Me.Line416.X1 = 1.417!
        Me.Line416.X2 = 1.417!
        Me.Line416.Y1 = 0.0!
        Me.Line416.Y2 = 0.22!
        '
        'Line419
        '
        Me.Line419.Height = 0.22!
        Me.Line419.Left = 3.021!
        Me.Line419.LineWeight = 0.0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0.0!
        Me.Line419.Width = 0.0!
        Me.Line419.X1 = 3.021!
        Me.Line419.X2 = 3.021!
        Me.Line419.Y1 = 0.0!
        Me.Line419.Y2 = 0.22!
        '
        'Line420
        '
        Me.Line420.Height = 0.22!
        Me.Line420.Left = 3.562!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0.0!
        Me.Line420.Width = 0.0!
        Me.Line420.X1 = 3.562!
        Me.Line420.X2 = 3.562!
        Me.Line420.Y1 = 0.0!
        Me.Line420.Y2 = 0.22!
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
        Me.txtHasService.Top = 0.04166669!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'Line421
        '
        Me.Line421.Height = 0.21!
        Me.Line421.Left = 5.123668!
        Me.Line421.LineWeight = 0.0!
        Me.Line421.Name = "Line421"
        Me.Line421.Tag = ""
        Me.Line421.Top = 0.009666204!
        Me.Line421.Width = 0.0!
        Me.Line421.X1 = 5.123668!
        Me.Line421.X2 = 5.123668!
        Me.Line421.Y1 = 0.009666204!
        Me.Line421.Y2 = 0.2196662!
        '
        'Line23
        '
        Me.Line23.Height = 0.21!
        Me.Line23.Left = 6.5!
        Me.Line23.LineWeight = 0.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Tag = ""
        Me.Line23.Top = 0.0!
        Me.Line23.Width = 0.0!
        Me.Line23.X1 = 6.5!
        Me.Line23.X2 = 6.5!
        Me.Line23.Y1 = 0.0!
        Me.Line23.Y2 = 0.21!
        '
        'Line24
        '
        Me.Line24.Height = 0.21!
        Me.Line24.Left = 6.99!
        Me.Line24.LineWeight = 0.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 0.01!
        Me.Line24.Width = 0.0!
        Me.Line24.X1 = 6.99!
        Me.Line24.X2 = 6.99!
        Me.Line24.Y1 = 0.01!
        Me.Line24.Y2 = 0.22!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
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
        'SortbyFirstNameFooter
        '
        Me.SortbyFirstNameFooter.Height = 0.0!
        Me.SortbyFirstNameFooter.Name = "SortbyFirstNameFooter"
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
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName, Me.txtProviderAddress, Me.txtProviderCityStateZip})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.292!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.2083333!
        Me.txtProviderName.Left = 0.542!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.458!
        Me.txtProviderName.Width = 3.75!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "=[ProviderAddress1] + "" "" + [ProviderAddress2]"
        Me.txtProviderAddress.Height = 0.25!
        Me.txtProviderAddress.Left = 0.542!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.txtProviderAddress.Top = 0.667!
        Me.txtProviderAddress.Width = 3.75!
        '
        'txtProviderCityStateZip
        '
        Me.txtProviderCityStateZip.DataField = "=[ProviderCity] + "", "" + [ProviderState] + "" "" + [ProviderZipCode]"
        Me.txtProviderCityStateZip.Height = 0.2083333!
        Me.txtProviderCityStateZip.Left = 0.542!
        Me.txtProviderCityStateZip.Name = "txtProviderCityStateZip"
        Me.txtProviderCityStateZip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtProviderCityStateZip.Tag = ""
        Me.txtProviderCityStateZip.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.txtProviderCityStateZip.Top = 0.875!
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
        Me.ProgramDisplayHeader.DataField = "ProgramID"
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
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape2, Me.Label27, Me.txtProvider, Me.Label22, Me.Label23, Me.txtFamilyID, Me.txtMonthName, Me.Label28, Me.Label16, Me.Shape5, Me.txtChildName, Me.txtAgencyName, Me.txtMaxWeeklyHours, Me.txtChildAge, Me.txtScheduleStopDate, Me.txtProgramDisplay, Me.txtRegSun, Me.txtRegTue, Me.txtRegThu, Me.txtRegSat, Me.txtRegMon, Me.txtRegWed, Me.txtRegFri, Me.Label496, Me.txtChildID, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Shape1, Me.Line1, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Label8, Me.Line8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Shape4, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Line14, Me.Line15, Me.Label17, Me.Line16, Me.Line17, Me.Label18, Me.Label19, Me.txtFamilyName, Me.Label20, Me.Label21, Me.Label24, Me.txtSecondaryParentName, Me.Label663, Me.Label25, Me.Label26, Me.Line688, Me.txtClassroomName, Me.Line20, Me.Line18, Me.Line21, Me.Line22, Me.TextBox1, Me.Shape3})
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 2.405333!
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'Label27
        '
        Me.Label27.Height = 0.292!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 6.5!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Totals Hours"
        Me.Label27.Top = 2.030417!
        Me.Label27.Width = 0.5!
        '
        'txtProvider
        '
        Me.txtProvider.DataField = "ProviderName"
        Me.txtProvider.Height = 0.1666667!
        Me.txtProvider.Left = 2.771!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = "ProviderName"
        Me.txtProvider.Top = 0.7704999!
        Me.txtProvider.Width = 2.208!
        '
        'Label22
        '
        Me.Label22.Height = 0.1666667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 3.854667!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Stop Date:"
        Me.Label22.Top = 0.52!
        Me.Label22.Width = 0.5623336!
        '
        'Label23
        '
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 5.143!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Program:"
        Me.Label23.Top = 0.518!
        Me.Label23.Width = 0.5416667!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 5.705!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.7690001!
        Me.txtFamilyID.Width = 0.3970003!
        '
        'txtMonthName
        '
        Me.txtMonthName.DataField = "MonthName"
        Me.txtMonthName.Height = 0.2708333!
        Me.txtMonthName.Left = 0.0!
        Me.txtMonthName.Name = "txtMonthName"
        Me.txtMonthName.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: center"
        Me.txtMonthName.Tag = ""
        Me.txtMonthName.Text = "MonthName"
        Me.txtMonthName.Top = 0.2083333!
        Me.txtMonthName.Width = 7.5!
        '
        'Label28
        '
        Me.Label28.Height = 0.292!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 6.979001!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label28.Tag = ""
        Me.Label28.Text = "HS    Code"
        Me.Label28.Top = 2.009417!
        Me.Label28.Width = 0.5!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 6.188!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "HS FID:"
        Me.Label16.Top = 0.771!
        Me.Label16.Width = 0.4470001!
        '
        'Shape5
        '
        Me.Shape5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Height = 0.52!
        Me.Shape5.Left = 0.0!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape5.Tag = ""
        Me.Shape5.Top = 1.2285!
        Me.Shape5.Width = 7.5!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 2.605!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 1.0195!
        Me.txtChildName.Width = 2.374666!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2916667!
        Me.txtAgencyName.Left = 0.0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: center"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.0!
        Me.txtAgencyName.Width = 7.5!
        '
        'txtMaxWeeklyHours
        '
        Me.txtMaxWeeklyHours.DataField = "MaxWeeklyHours"
        Me.txtMaxWeeklyHours.Height = 0.1666667!
        Me.txtMaxWeeklyHours.Left = 1.167!
        Me.txtMaxWeeklyHours.Name = "txtMaxWeeklyHours"
        Me.txtMaxWeeklyHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtMaxWeeklyHours.Tag = ""
        Me.txtMaxWeeklyHours.Text = "MaxWeeklyHours"
        Me.txtMaxWeeklyHours.Top = 1.021!
        Me.txtMaxWeeklyHours.Width = 0.8953331!
        '
        'txtChildAge
        '
        Me.txtChildAge.DataField = "ChildAge"
        Me.txtChildAge.Height = 0.1666667!
        Me.txtChildAge.Left = 7.104001!
        Me.txtChildAge.Name = "txtChildAge"
        Me.txtChildAge.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtChildAge.Tag = ""
        Me.txtChildAge.Text = "ChildAge"
        Me.txtChildAge.Top = 0.52!
        Me.txtChildAge.Width = 0.3567491!
        '
        'txtScheduleStopDate
        '
        Me.txtScheduleStopDate.DataField = "ScheduleStopDate"
        Me.txtScheduleStopDate.Height = 0.1666667!
        Me.txtScheduleStopDate.Left = 4.438!
        Me.txtScheduleStopDate.Name = "txtScheduleStopDate"
        Me.txtScheduleStopDate.OutputFormat = resources.GetString("txtScheduleStopDate.OutputFormat")
        Me.txtScheduleStopDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtScheduleStopDate.Tag = ""
        Me.txtScheduleStopDate.Text = "ScheduleStopDate"
        Me.txtScheduleStopDate.Top = 0.5204999!
        Me.txtScheduleStopDate.Width = 0.5833335!
        '
        'txtProgramDisplay
        '
        Me.txtProgramDisplay.DataField = "ProgramDisplay"
        Me.txtProgramDisplay.Height = 0.1666667!
        Me.txtProgramDisplay.Left = 5.625!
        Me.txtProgramDisplay.Name = "txtProgramDisplay"
        Me.txtProgramDisplay.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.txtProgramDisplay.Tag = ""
        Me.txtProgramDisplay.Text = "ProgramDisplay"
        Me.txtProgramDisplay.Top = 0.5204999!
        Me.txtProgramDisplay.Width = 1.187!
        '
        'txtRegSun
        '
        Me.txtRegSun.DataField = "RegSun"
        Me.txtRegSun.Height = 0.23!
        Me.txtRegSun.Left = 1.146!
        Me.txtRegSun.Name = "txtRegSun"
        Me.txtRegSun.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.txtRegSun.Tag = ""
        Me.txtRegSun.Text = "RegSun"
        Me.txtRegSun.Top = 1.459417!
        Me.txtRegSun.Width = 0.875!
        '
        'txtRegTue
        '
        Me.txtRegTue.DataField = "RegTue"
        Me.txtRegTue.Height = 0.23!
        Me.txtRegTue.Left = 2.979332!
        Me.txtRegTue.Name = "txtRegTue"
        Me.txtRegTue.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.txtRegTue.Tag = ""
        Me.txtRegTue.Text = "RegTue"
        Me.txtRegTue.Top = 1.459417!
        Me.txtRegTue.Width = 0.875!
        '
        'txtRegThu
        '
        Me.txtRegThu.DataField = "RegThu"
        Me.txtRegThu.Height = 0.23!
        Me.txtRegThu.Left = 4.812666!
        Me.txtRegThu.Name = "txtRegThu"
        Me.txtRegThu.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.txtRegThu.Tag = ""
        Me.txtRegThu.Text = "RegThu"
        Me.txtRegThu.Top = 1.459417!
        Me.txtRegThu.Width = 0.875!
        '
        'txtRegSat
        '
        Me.txtRegSat.DataField = "RegSat"
        Me.txtRegSat.Height = 0.23!
        Me.txtRegSat.Left = 6.615334!
        Me.txtRegSat.Name = "txtRegSat"
        Me.txtRegSat.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.txtRegSat.Tag = ""
        Me.txtRegSat.Text = "RegSat"
        Me.txtRegSat.Top = 1.459417!
        Me.txtRegSat.Width = 0.875!
        '
        'txtRegMon
        '
        Me.txtRegMon.DataField = "RegMon"
        Me.txtRegMon.Height = 0.23!
        Me.txtRegMon.Left = 2.062666!
        Me.txtRegMon.Name = "txtRegMon"
        Me.txtRegMon.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.txtRegMon.Tag = ""
        Me.txtRegMon.Text = "RegMon"
        Me.txtRegMon.Top = 1.459417!
        Me.txtRegMon.Width = 0.875!
        '
        'txtRegWed
        '
        Me.txtRegWed.DataField = "RegWed"
        Me.txtRegWed.Height = 0.23!
        Me.txtRegWed.Left = 3.896!
        Me.txtRegWed.Name = "txtRegWed"
        Me.txtRegWed.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.txtRegWed.Tag = ""
        Me.txtRegWed.Text = "RegWed"
        Me.txtRegWed.Top = 1.459417!
        Me.txtRegWed.Width = 0.875!
        '
        'txtRegFri
        '
        Me.txtRegFri.DataField = "RegFri"
        Me.txtRegFri.Height = 0.23!
        Me.txtRegFri.Left = 5.729333!
        Me.txtRegFri.Name = "txtRegFri"
        Me.txtRegFri.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.txtRegFri.Tag = ""
        Me.txtRegFri.Text = "RegFri"
        Me.txtRegFri.Top = 1.459417!
        Me.txtRegFri.Width = 0.875!
        '
        'Label496
        '
        Me.Label496.Height = 0.1666667!
        Me.Label496.HyperLink = Nothing
        Me.Label496.Left = 0.042!
        Me.Label496.Name = "Label496"
        Me.Label496.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label496.Tag = ""
        Me.Label496.Text = "Regular Schedule"
        Me.Label496.Top = 1.489917!
        Me.Label496.Width = 0.9583333!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1659722!
        Me.txtChildID.Left = 5.758!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 1.0195!
        Me.txtChildID.Width = 0.7420003!
        '
        'Label1
        '
        Me.Label1.Height = 0.2916667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.143!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Specific Reason for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Absence"
        Me.Label1.Top = 2.030417!
        Me.Label1.Width = 1.357!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Day"
        Me.Label2.Top = 2.093084!
        Me.Label2.Width = 0.375!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.375!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Date"
        Me.Label3.Top = 2.093084!
        Me.Label3.Width = 0.5833333!
        '
        'Label4
        '
        Me.Label4.Height = 0.292!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.9580001!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Exact" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time In"
        Me.Label4.Top = 2.030417!
        Me.Label4.Width = 0.4583333!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.411806!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Legal Guardian/Parent Signature"
        Me.Label5.Top = 2.093084!
        Me.Label5.Width = 1.567194!
        '
        'Label6
        '
        Me.Label6.Height = 0.292!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.021!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Exact" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time Out"
        Me.Label6.Top = 2.051417!
        Me.Label6.Width = 0.5!
        '
        'Label7
        '
        Me.Label7.Height = 0.167!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.557139!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Legal Guardian/Parent Signature"
        Me.Label7.Top = 2.093084!
        Me.Label7.Width = 1.567!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.05208333!
        Me.Shape1.Left = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 2.343084!
        Me.Shape1.Width = 7.5!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.7288334!
        Me.Line1.Width = 7.5!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.5!
        Me.Line1.Y1 = 0.7288334!
        Me.Line1.Y2 = 0.7288334!
        '
        'Line2
        '
        Me.Line2.Height = 0.749999!
        Me.Line2.Left = 2.135!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.479!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 2.135!
        Me.Line2.X2 = 2.135!
        Me.Line2.Y1 = 0.479!
        Me.Line2.Y2 = 1.228999!
        '
        'Line3
        '
        Me.Line3.Height = 0.749999!
        Me.Line3.Left = 5.073!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.489!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 5.073!
        Me.Line3.X2 = 5.073!
        Me.Line3.Y1 = 0.489!
        Me.Line3.Y2 = 1.238999!
        '
        'Line4
        '
        Me.Line4.Height = 0.385416!
        Me.Line4.Left = 0.375!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 2.009751!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 0.375!
        Me.Line4.X2 = 0.375!
        Me.Line4.Y1 = 2.009751!
        Me.Line4.Y2 = 2.395167!
        '
        'Line5
        '
        Me.Line5.Height = 0.385416!
        Me.Line5.Left = 0.9583333!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 2.009751!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 0.9583333!
        Me.Line5.X2 = 0.9583333!
        Me.Line5.Y1 = 2.009751!
        Me.Line5.Y2 = 2.395167!
        '
        'Line6
        '
        Me.Line6.Height = 0.3847208!
        Me.Line6.Left = 1.416667!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 2.009751!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 1.416667!
        Me.Line6.X2 = 1.416667!
        Me.Line6.Y1 = 2.009751!
        Me.Line6.Y2 = 2.394472!
        '
        'Line7
        '
        Me.Line7.Height = 0.2493053!
        Me.Line7.Left = 3.813!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.479!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 3.813!
        Me.Line7.X2 = 3.813!
        Me.Line7.Y1 = 0.479!
        Me.Line7.Y2 = 0.7283053!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.04166668!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Max. Weekly Hours:"
        Me.Label8.Top = 1.0205!
        Me.Label8.Width = 1.166667!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.0!
        Me.Line8.LineWeight = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.9788331!
        Me.Line8.Width = 7.5!
        Me.Line8.X1 = 0.0!
        Me.Line8.X2 = 7.5!
        Me.Line8.Y1 = 0.9788331!
        Me.Line8.Y2 = 0.9788331!
        '
        'Label9
        '
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label9.Tag = ""
        Me.Label9.Text = "MON"
        Me.Label9.Top = 1.238917!
        Me.Label9.Width = 0.9166667!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 2.916667!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "TUES"
        Me.Label10.Top = 1.238917!
        Me.Label10.Width = 0.9166667!
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.833333!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label11.Tag = ""
        Me.Label11.Text = "WED"
        Me.Label11.Top = 1.238917!
        Me.Label11.Width = 0.9166667!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.75!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label12.Tag = ""
        Me.Label12.Text = "THU"
        Me.Label12.Top = 1.238917!
        Me.Label12.Width = 0.9166667!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.666667!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label13.Tag = ""
        Me.Label13.Text = "FRI"
        Me.Label13.Top = 1.238917!
        Me.Label13.Width = 0.9166667!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 6.583333!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label14.Tag = ""
        Me.Label14.Text = "SAT"
        Me.Label14.Top = 1.238917!
        Me.Label14.Width = 0.9166667!
        '
        'Label15
        '
        Me.Label15.Height = 0.1875!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.083333!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = "SUN"
        Me.Label15.Top = 1.238917!
        Me.Label15.Width = 0.9166667!
        '
        'Shape4
        '
        Me.Shape4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Height = 0.2083333!
        Me.Shape4.Left = 0.0!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Tag = ""
        Me.Shape4.Top = 1.2285!
        Me.Shape4.Width = 7.5!
        '
        'Line9
        '
        Me.Line9.Height = 0.500001!
        Me.Line9.Left = 1.083333!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.2285!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 1.083333!
        Me.Line9.X2 = 1.083333!
        Me.Line9.Y1 = 1.2285!
        Me.Line9.Y2 = 1.728501!
        '
        'Line10
        '
        Me.Line10.Height = 0.519917!
        Me.Line10.Left = 2.0!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 1.2285!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 2.0!
        Me.Line10.X2 = 2.0!
        Me.Line10.Y1 = 1.2285!
        Me.Line10.Y2 = 1.748417!
        '
        'Line11
        '
        Me.Line11.Height = 0.519917!
        Me.Line11.Left = 2.916667!
        Me.Line11.LineWeight = 0.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 1.2285!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 2.916667!
        Me.Line11.X2 = 2.916667!
        Me.Line11.Y1 = 1.2285!
        Me.Line11.Y2 = 1.748417!
        '
        'Line12
        '
        Me.Line12.Height = 0.519917!
        Me.Line12.Left = 3.833333!
        Me.Line12.LineWeight = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 1.2285!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 3.833333!
        Me.Line12.X2 = 3.833333!
        Me.Line12.Y1 = 1.2285!
        Me.Line12.Y2 = 1.748417!
        '
        'Line13
        '
        Me.Line13.Height = 0.519917!
        Me.Line13.Left = 4.75!
        Me.Line13.LineWeight = 0.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 1.2285!
        Me.Line13.Width = 0.0!
        Me.Line13.X1 = 4.75!
        Me.Line13.X2 = 4.75!
        Me.Line13.Y1 = 1.2285!
        Me.Line13.Y2 = 1.748417!
        '
        'Line14
        '
        Me.Line14.Height = 0.519917!
        Me.Line14.Left = 5.666667!
        Me.Line14.LineWeight = 0.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 1.2285!
        Me.Line14.Width = 0.0!
        Me.Line14.X1 = 5.666667!
        Me.Line14.X2 = 5.666667!
        Me.Line14.Y1 = 1.2285!
        Me.Line14.Y2 = 1.748417!
        '
        'Line15
        '
        Me.Line15.Height = 0.519917!
        Me.Line15.Left = 6.583333!
        Me.Line15.LineWeight = 0.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 1.2285!
        Me.Line15.Width = 0.0!
        Me.Line15.X1 = 6.583333!
        Me.Line15.X2 = 6.583333!
        Me.Line15.Y1 = 1.2285!
        Me.Line15.Y2 = 1.748417!
        '
        'Label17
        '
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 2.188!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Child:"
        Me.Label17.Top = 1.02!
        Me.Label17.Width = 0.4791667!
        '
        'Line16
        '
        Me.Line16.Height = 0.3847208!
        Me.Line16.Left = 3.021!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 2.009751!
        Me.Line16.Width = 0.0!
        Me.Line16.X1 = 3.021!
        Me.Line16.X2 = 3.021!
        Me.Line16.Y1 = 2.009751!
        Me.Line16.Y2 = 2.394472!
        '
        'Line17
        '
        Me.Line17.Height = 0.3847208!
        Me.Line17.Left = 3.562!
        Me.Line17.LineWeight = 0.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 2.009751!
        Me.Line17.Width = 0.0!
        Me.Line17.X1 = 3.562!
        Me.Line17.X2 = 3.562!
        Me.Line17.Y1 = 2.009751!
        Me.Line17.Y2 = 2.394472!
        '
        'Label18
        '
        Me.Label18.Height = 0.15625!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Sign in and out exact times on a daily basis with a full legible signature using b" &
    "lack or blue ink only."
        Me.Label18.Top = 1.801417!
        Me.Label18.Width = 5.625!
        '
        'Label19
        '
        Me.Label19.Height = 0.1666667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 5.143!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Child ID:"
        Me.Label19.Top = 1.019!
        Me.Label19.Width = 0.5625!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.625!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.5205001!
        Me.txtFamilyName.Width = 1.437!
        '
        'Label20
        '
        Me.Label20.Height = 0.1666667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.04166668!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Parent A:"
        Me.Label20.Top = 0.5205001!
        Me.Label20.Width = 0.5833333!
        '
        'Label21
        '
        Me.Label21.Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 2.188!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Classroom:"
        Me.Label21.Top = 0.52!
        Me.Label21.Width = 0.6666667!
        '
        'Label24
        '
        Me.Label24.Height = 0.1666667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 6.812!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Age:"
        Me.Label24.Top = 0.521!
        Me.Label24.Width = 0.2916667!
        '
        'txtSecondaryParentName
        '
        Me.txtSecondaryParentName.DataField = "SecondaryParentName"
        Me.txtSecondaryParentName.Height = 0.1666667!
        Me.txtSecondaryParentName.Left = 0.625!
        Me.txtSecondaryParentName.Name = "txtSecondaryParentName"
        Me.txtSecondaryParentName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtSecondaryParentName.Tag = ""
        Me.txtSecondaryParentName.Text = "SecondaryParentName"
        Me.txtSecondaryParentName.Top = 0.771!
        Me.txtSecondaryParentName.Width = 1.437!
        '
        'Label663
        '
        Me.Label663.Height = 0.1666667!
        Me.Label663.HyperLink = Nothing
        Me.Label663.Left = 0.04166668!
        Me.Label663.Name = "Label663"
        Me.Label663.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label663.Tag = ""
        Me.Label663.Text = "Parent B:"
        Me.Label663.Top = 0.7705001!
        Me.Label663.Width = 0.5833333!
        '
        'Label25
        '
        Me.Label25.Height = 0.1666667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 2.188!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Provider:"
        Me.Label25.Top = 0.77!
        Me.Label25.Width = 0.6041667!
        '
        'Label26
        '
        Me.Label26.Height = 0.1666667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 5.143!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Family ID:"
        Me.Label26.Top = 0.7690001!
        Me.Label26.Width = 0.5620003!
        '
        'Line688
        '
        Me.Line688.Height = 0.2493053!
        Me.Line688.Left = 6.812!
        Me.Line688.LineWeight = 0.0!
        Me.Line688.Name = "Line688"
        Me.Line688.Tag = ""
        Me.Line688.Top = 0.479!
        Me.Line688.Width = 0.0!
        Me.Line688.X1 = 6.812!
        Me.Line688.X2 = 6.812!
        Me.Line688.Y1 = 0.479!
        Me.Line688.Y2 = 0.7283053!
        '
        'txtClassroomName
        '
        Me.txtClassroomName.DataField = "ClassName"
        Me.txtClassroomName.Height = 0.1659722!
        Me.txtClassroomName.Left = 2.813!
        Me.txtClassroomName.Name = "txtClassroomName"
        Me.txtClassroomName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtClassroomName.Tag = ""
        Me.txtClassroomName.Text = "ClassName"
        Me.txtClassroomName.Top = 0.5204999!
        Me.txtClassroomName.Width = 0.957584!
        '
        'Line20
        '
        Me.Line20.Height = 0.249305!
        Me.Line20.Left = 6.178!
        Me.Line20.LineWeight = 0.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.73!
        Me.Line20.Width = 0.0!
        Me.Line20.X1 = 6.178!
        Me.Line20.X2 = 6.178!
        Me.Line20.Y1 = 0.73!
        Me.Line20.Y2 = 0.979305!
        '
        'Line18
        '
        Me.Line18.Height = 0.384721!
        Me.Line18.Left = 5.124!
        Me.Line18.LineWeight = 0.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 2.009417!
        Me.Line18.Width = 0.0!
        Me.Line18.X1 = 5.124!
        Me.Line18.X2 = 5.124!
        Me.Line18.Y1 = 2.009417!
        Me.Line18.Y2 = 2.394138!
        '
        'Line21
        '
        Me.Line21.Height = 0.384721!
        Me.Line21.Left = 6.5!
        Me.Line21.LineWeight = 0.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 2.009417!
        Me.Line21.Width = 0.0!
        Me.Line21.X1 = 6.5!
        Me.Line21.X2 = 6.5!
        Me.Line21.Y1 = 2.009417!
        Me.Line21.Y2 = 2.394138!
        '
        'Line22
        '
        Me.Line22.Height = 0.384721!
        Me.Line22.Left = 6.99!
        Me.Line22.LineWeight = 0.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = ""
        Me.Line22.Top = 2.009417!
        Me.Line22.Width = 0.0!
        Me.Line22.X1 = 6.99!
        Me.Line22.X2 = 6.99!
        Me.Line22.Y1 = 2.009417!
        Me.Line22.Y2 = 2.394138!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "CaseNumber"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 6.635!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "CaseNum"
        Me.TextBox1.Top = 0.771!
        Me.TextBox1.Width = 0.8260002!
        '
        'Shape3
        '
        Me.Shape3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Height = 0.75!
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Tag = ""
        Me.Shape3.Top = 0.4788336!
        Me.Shape3.Width = 7.5!
        '
        'Shape2
        '
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.3333333!
        Me.Shape2.Left = 0.0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 2.009751!
        Me.Shape2.Width = 7.5!
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.CanGrow = False
        Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label32, Me.Label31, Me.Label30, Me.Label29, Me.Label550, Me.Line572, Me.Line19, Me.Line25, Me.Line26, Me.Box544})
        Me.ScheduleMonthFooter.Height = 0.9065834!
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        '
        'Label32
        '
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 6.417!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Date"
        Me.Label32.Top = 0.625!
        Me.Label32.Width = 0.8331937!
        '
        'Label31
        '
        Me.Label31.Height = 0.1666667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 2.625!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Date"
        Me.Label31.Top = 0.625!
        Me.Label31.Width = 0.8331938!
        '
        'Label30
        '
        Me.Label30.Height = 0.281!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 3.998!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Head Start Approved for Submission/ Center Director"
        Me.Label30.Top = 0.625!
        Me.Label30.Width = 1.911!
        '
        'Label29
        '
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.289!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Head Start Completed By"
        Me.Label29.Top = 0.625!
        Me.Label29.Width = 1.567194!
        '
        'Box544
        '
        Me.Box544.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Height = 0.3336667!
        Me.Box544.Left = 0.0!
        Me.Box544.Name = "Box544"
        Me.Box544.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box544.Tag = ""
        Me.Box544.Top = 0.0003333092!
        Me.Box544.Width = 7.5!
        '
        'Label550
        '
        Me.Label550.Height = 0.2083333!
        Me.Label550.HyperLink = Nothing
        Me.Label550.Left = 0.04166668!
        Me.Label550.Name = "Label550"
        Me.Label550.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left"
        Me.Label550.Tag = ""
        Me.Label550.Text = "MEMO:"
        Me.Label550.Top = 0.0003333092!
        Me.Label550.Width = 0.5833333!
        '
        'Line572
        '
        Me.Line572.Height = 0.0!
        Me.Line572.Left = 0.0!
        Me.Line572.LineWeight = 0.0!
        Me.Line572.Name = "Line572"
        Me.Line572.Tag = ""
        Me.Line572.Top = 0.625!
        Me.Line572.Width = 2.302084!
        Me.Line572.X1 = 0.0!
        Me.Line572.X2 = 2.302084!
        Me.Line572.Y1 = 0.625!
        Me.Line572.Y2 = 0.625!
        '
        'Line19
        '
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 3.813!
        Me.Line19.LineWeight = 0.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.625!
        Me.Line19.Width = 2.302084!
        Me.Line19.X1 = 3.813!
        Me.Line19.X2 = 6.115084!
        Me.Line19.Y1 = 0.625!
        Me.Line19.Y2 = 0.625!
        '
        'Line25
        '
        Me.Line25.Height = 0.0!
        Me.Line25.Left = 6.178!
        Me.Line25.LineWeight = 0.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 0.625!
        Me.Line25.Width = 1.301043!
        Me.Line25.X1 = 6.178!
        Me.Line25.X2 = 7.479043!
        Me.Line25.Y1 = 0.625!
        Me.Line25.Y2 = 0.625!
        '
        'Line26
        '
        Me.Line26.Height = 0.0!
        Me.Line26.Left = 2.417!
        Me.Line26.LineWeight = 0.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 0.625!
        Me.Line26.Width = 1.301042!
        Me.Line26.X1 = 2.417!
        Me.Line26.X2 = 3.718042!
        Me.Line26.Y1 = 0.625!
        Me.Line26.Y2 = 0.625!
        '
        'TimeSheetIDHeader
        '
        Me.TimeSheetIDHeader.DataField = "TimeSheetID"
        Me.TimeSheetIDHeader.Height = 0.0!
        Me.TimeSheetIDHeader.Name = "TimeSheetIDHeader"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'AttendanceSheetReport_SOLRORIA
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.TimeSheetIDHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ProgramDisplayHeader)
        Me.Sections.Add(Me.ScheduleYearHeader)
        Me.Sections.Add(Me.ScheduleMonthHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleMonthFooter)
        Me.Sections.Add(Me.ScheduleYearFooter)
        Me.Sections.Add(Me.ProgramDisplayFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortbyFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; " &
            "font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDayOfWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxWeeklyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegSun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegTue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegThu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegWed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegFri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label663, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroomName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label550, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
