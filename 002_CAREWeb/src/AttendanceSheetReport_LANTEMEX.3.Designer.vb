Partial Public Class AttendanceSheetReport_LANTEMEX
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer. 
    'Do not modify this procedure using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_LANTEMEX))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line416 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line418 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line419 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line421 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDayOfWeek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line584 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line588 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line598 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProviderName_Header = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress_Header = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderCityStateZip_Header = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.AttendanceSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label518 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label511 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label582 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label526 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label593 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label591 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label508 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label525 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label517 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label581 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label524 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonthName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box445 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line476 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line477 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line482 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label483 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label486 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyFeeString = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAccountantName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label491 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramDisplay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line512 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line513 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line514 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line516 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line520 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line527 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line529 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line583 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line586 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line590 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line592 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line594 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line596 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtTimeSheetID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Box507 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.AttendanceSheetIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label531 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label536 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label542 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box544 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line548 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line549 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label550 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label551 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label553 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label554 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label555 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label556 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label557 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label558 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line571 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line572 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lbl599 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line601 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line602 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label605 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.FamilyFeeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FamilyFeeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label562 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label570 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label566 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label565 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDayOfWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName_Header, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress_Header, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityStateZip_Header, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label525, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label517, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyFeeString, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccountantName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeSheetID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label556, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl599, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label562, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label570, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label566, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label565, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCalendarDate, Me.Box325, Me.Line414, Me.Line415, Me.Line416, Me.Line418, Me.Line419, Me.Line420, Me.Line421, Me.Line422, Me.txtDayOfWeek, Me.txtHasService, Me.Line584, Me.Line588, Me.Line598})
        Me.Detail.Height = 0.1979167!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 0.312!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.OutputFormat = resources.GetString("txtCalendarDate.OutputFormat")
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.01!
        Me.txtCalendarDate.Width = 0.667!
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.1979167!
        Me.Box325.Left = 0!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0!
        Me.Box325.Width = 7.5!
        '
        'Line414
        '
        Me.Line414.Height = 0.1979167!
        Me.Line414.Left = 0.312!
        Me.Line414.LineWeight = 0.0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0!
        Me.Line414.Width = 0.0!
        Me.Line414.X1 = 0.312!
        Me.Line414.X2 = 0.312!
        Me.Line414.Y1 = 0!
        Me.Line414.Y2 = 0.1979167!
        '
        'Line415
        '
        Me.Line415.Height = 0.1979167!
        Me.Line415.Left = 0.312!
        Me.Line415.LineWeight = 0.0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0!
        Me.Line415.Width = 0.0!
        Me.Line415.X1 = 0.312!
        Me.Line415.X2 = 0.312!
        Me.Line415.Y1 = 0!
        Me.Line415.Y2 = 0.1979167!
        '
        'Line416
        '
        Me.Line416.Height = 0.1979167!
        Me.Line416.Left = 1.5625!
        Me.Line416.LineWeight = 0.0!
        Me.Line416.Name = "Line416"
        Me.Line416.Tag = ""
        Me.Line416.Top = 0!
        Me.Line416.Width = 0.0!
        Me.Line416.X1 = 1.5625!
        Me.Line416.X2 = 1.5625!
        Me.Line416.Y1 = 0!
        Me.Line416.Y2 = 0.1979167!
        '
        'Line418
        '
        Me.Line418.Height = 0.1979167!
        Me.Line418.Left = 3.520833!
        Me.Line418.LineWeight = 0.0!
        Me.Line418.Name = "Line418"
        Me.Line418.Tag = ""
        Me.Line418.Top = 0!
        Me.Line418.Width = 0.0!
        Me.Line418.X1 = 3.520833!
        Me.Line418.X2 = 3.520833!
        Me.Line418.Y1 = 0!
        Me.Line418.Y2 = 0.1979167!
        '
        'Line419
        '
        Me.Line419.Height = 0.1979167!
        Me.Line419.Left = 2.84375!
        Me.Line419.LineWeight = 3.0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0!
        Me.Line419.Width = 0.0!
        Me.Line419.X1 = 2.84375!
        Me.Line419.X2 = 2.84375!
        Me.Line419.Y1 = 0!
        Me.Line419.Y2 = 0.1979167!
        '
        'Line420
        '
        Me.Line420.Height = 0.1979167!
        Me.Line420.Left = 3.90625!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0!
        Me.Line420.Width = 0.0!
        Me.Line420.X1 = 3.90625!
        Me.Line420.X2 = 3.90625!
        Me.Line420.Y1 = 0!
        Me.Line420.Y2 = 0.1979167!
        '
        'Line421
        '
        Me.Line421.Height = 0.1979167!
        Me.Line421.Left = 5.677083!
        Me.Line421.LineWeight = 0.0!
        Me.Line421.Name = "Line421"
        Me.Line421.Tag = ""
        Me.Line421.Top = 0!
        Me.Line421.Width = 0.0!
        Me.Line421.X1 = 5.677083!
        Me.Line421.X2 = 5.677083!
        Me.Line421.Y1 = 0!
        Me.Line421.Y2 = 0.1979167!
        '
        'Line422
        '
        Me.Line422.Height = 0.1979167!
        Me.Line422.Left = 7.0!
        Me.Line422.LineWeight = 0.0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0!
        Me.Line422.Width = 0.0!
        Me.Line422.X1 = 7.0!
        Me.Line422.X2 = 7.0!
        Me.Line422.Y1 = 0!
        Me.Line422.Y2 = 0.1979167!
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
        Me.txtDayOfWeek.Width = 0.27!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.125!
        Me.txtHasService.Left = 2.0!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'Line584
        '
        Me.Line584.Height = 0.1979167!
        Me.Line584.Left = 4.5625!
        Me.Line584.LineWeight = 0.0!
        Me.Line584.Name = "Line584"
        Me.Line584.Tag = ""
        Me.Line584.Top = 0!
        Me.Line584.Width = 0.0!
        Me.Line584.X1 = 4.5625!
        Me.Line584.X2 = 4.5625!
        Me.Line584.Y1 = 0!
        Me.Line584.Y2 = 0.1979167!
        '
        'Line588
        '
        Me.Line588.Height = 0.1979167!
        Me.Line588.Left = 4.968056!
        Me.Line588.LineWeight = 3.0!
        Me.Line588.Name = "Line588"
        Me.Line588.Tag = ""
        Me.Line588.Top = 0!
        Me.Line588.Width = 0.0!
        Me.Line588.X1 = 4.968056!
        Me.Line588.X2 = 4.968056!
        Me.Line588.Y1 = 0!
        Me.Line588.Y2 = 0.1979167!
        '
        'Line598
        '
        Me.Line598.Height = 0.1979167!
        Me.Line598.Left = 0.9!
        Me.Line598.LineWeight = 0.0!
        Me.Line598.Name = "Line598"
        Me.Line598.Tag = ""
        Me.Line598.Top = 0!
        Me.Line598.Width = 0.0!
        Me.Line598.X1 = 0.9!
        Me.Line598.X2 = 0.9!
        Me.Line598.Y1 = 0!
        Me.Line598.Y2 = 0.1979167!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName_Header, Me.txtProviderAddress_Header, Me.txtProviderCityStateZip_Header})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 3.0!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'txtProviderName_Header
        '
        Me.txtProviderName_Header.DataField = "ProviderName"
        Me.txtProviderName_Header.Height = 0.2083333!
        Me.txtProviderName_Header.Left = 0.5416667!
        Me.txtProviderName_Header.Name = "txtProviderName_Header"
        Me.txtProviderName_Header.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtProviderName_Header.Tag = ""
        Me.txtProviderName_Header.Text = "ProviderName"
        Me.txtProviderName_Header.Top = 2.0625!
        Me.txtProviderName_Header.Width = 3.75!
        '
        'txtProviderAddress_Header
        '
        Me.txtProviderAddress_Header.DataField = "=[ProviderAddress1] + "" "" + [ProviderAddress2]"
        Me.txtProviderAddress_Header.Height = 0.25!
        Me.txtProviderAddress_Header.Left = 0.5416667!
        Me.txtProviderAddress_Header.Name = "txtProviderAddress_Header"
        Me.txtProviderAddress_Header.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtProviderAddress_Header.Tag = ""
        Me.txtProviderAddress_Header.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.txtProviderAddress_Header.Top = 2.270833!
        Me.txtProviderAddress_Header.Width = 3.75!
        '
        'txtProviderCityStateZip_Header
        '
        Me.txtProviderCityStateZip_Header.DataField = "ProviderCityStateZipFormatted"
        Me.txtProviderCityStateZip_Header.Height = 0.2083333!
        Me.txtProviderCityStateZip_Header.Left = 0.5416667!
        Me.txtProviderCityStateZip_Header.Name = "txtProviderCityStateZip_Header"
        Me.txtProviderCityStateZip_Header.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtProviderCityStateZip_Header.Tag = ""
        Me.txtProviderCityStateZip_Header.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.txtProviderCityStateZip_Header.Top = 2.479167!
        Me.txtProviderCityStateZip_Header.Width = 3.75!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.Visible = False
        '
        'AttendanceSheetIDHeader
        '
        Me.AttendanceSheetIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label494, Me.Box530, Me.Label518, Me.Label511, Me.Label510, Me.Label582, Me.Label526, Me.Label585, Me.Label593, Me.Label591, Me.Label508, Me.Label608, Me.Label525, Me.Label517, Me.Label581, Me.Label524, Me.txtDueDate, Me.txtAgencyName, Me.txtAgencyPhone, Me.txtMonthName, Me.Box445, Me.txtProviderAddress, Me.txtProviderName, Me.txtChildName, Me.txtFamilyName, Me.ChildAge, Me.Label472, Me.Label474, Me.Line476, Me.Line477, Me.Label480, Me.Label481, Me.Line482, Me.Label483, Me.Label484, Me.Line485, Me.Label486, Me.Label487, Me.txtFamilyFeeString, Me.txtProviderPhone, Me.txtAccountantName, Me.Label491, Me.txtSpecialist, Me.Label493, Me.txtProgramDisplay, Me.Line512, Me.Line513, Me.Line514, Me.Line516, Me.Line520, Me.Line527, Me.Line529, Me.txtAgencyAddress, Me.txtCityStateZip, Me.Line583, Me.Line586, Me.Line590, Me.Line592, Me.Line594, Me.Line596, Me.txtTimeSheetID, Me.Barcode1, Me.Box507})
        Me.AttendanceSheetIDHeader.DataField = "TimesheetID"
        Me.AttendanceSheetIDHeader.Height = 1.927416!
        Me.AttendanceSheetIDHeader.KeepTogether = True
        Me.AttendanceSheetIDHeader.Name = "AttendanceSheetIDHeader"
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
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.7083333!
        Me.Box530.Width = 7.5!
        '
        'Label518
        '
        Me.Label518.Height = 0.28125!
        Me.Label518.HyperLink = Nothing
        Me.Label518.Left = 0.8333333!
        Me.Label518.Name = "Label518"
        Me.Label518.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label518.Tag = ""
        Me.Label518.Text = "Time In"
        Me.Label518.Top = 1.59375!
        Me.Label518.Width = 0.7291667!
        '
        'Label511
        '
        Me.Label511.Height = 0.4166667!
        Me.Label511.HyperLink = Nothing
        Me.Label511.Left = 0.354!
        Me.Label511.Name = "Label511"
        Me.Label511.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label511.Tag = ""
        Me.Label511.Text = "Date"
        Me.Label511.Top = 1.458333!
        Me.Label511.Width = 0.4793333!
        '
        'Label510
        '
        Me.Label510.Height = 0.4166667!
        Me.Label510.HyperLink = Nothing
        Me.Label510.Left = 0!
        Me.Label510.Name = "Label510"
        Me.Label510.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label510.Tag = ""
        Me.Label510.Text = "Day"
        Me.Label510.Top = 1.459028!
        Me.Label510.Width = 0.312!
        '
        'Label582
        '
        Me.Label582.Height = 0.28125!
        Me.Label582.HyperLink = Nothing
        Me.Label582.Left = 3.520833!
        Me.Label582.Name = "Label582"
        Me.Label582.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label582.Tag = ""
        Me.Label582.Text = "Prov. Init."
        Me.Label582.Top = 1.59375!
        Me.Label582.Width = 0.3902779!
        '
        'Label526
        '
        Me.Label526.Height = 0.28125!
        Me.Label526.HyperLink = Nothing
        Me.Label526.Left = 3.90625!
        Me.Label526.Name = "Label526"
        Me.Label526.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label526.Tag = ""
        Me.Label526.Text = "Time  In"
        Me.Label526.Top = 1.59375!
        Me.Label526.Width = 0.65625!
        '
        'Label585
        '
        Me.Label585.Height = 0.2805555!
        Me.Label585.HyperLink = Nothing
        Me.Label585.Left = 4.5625!
        Me.Label585.Name = "Label585"
        Me.Label585.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label585.Tag = ""
        Me.Label585.Text = "Prov. Init."
        Me.Label585.Top = 1.59375!
        Me.Label585.Width = 0.3902779!
        '
        'Label593
        '
        Me.Label593.Height = 0.2805555!
        Me.Label593.HyperLink = Nothing
        Me.Label593.Left = 6.979167!
        Me.Label593.Name = "Label593"
        Me.Label593.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label593.Tag = ""
        Me.Label593.Text = "Absence Reason"
        Me.Label593.Top = 1.59375!
        Me.Label593.Width = 0.5!
        '
        'Label591
        '
        Me.Label591.Height = 0.2805555!
        Me.Label591.HyperLink = Nothing
        Me.Label591.Left = 5.677083!
        Me.Label591.Name = "Label591"
        Me.Label591.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label591.Tag = ""
        Me.Label591.Text = "Parent's Signature"
        Me.Label591.Top = 1.59375!
        Me.Label591.Width = 1.302083!
        '
        'Label508
        '
        Me.Label508.Height = 0.1666667!
        Me.Label508.HyperLink = Nothing
        Me.Label508.Left = 4.947917!
        Me.Label508.Name = "Label508"
        Me.Label508.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label508.Tag = ""
        Me.Label508.Text = "Parent sign in this column only" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Absence"
        Me.Label508.Top = 1.427083!
        Me.Label508.Width = 2.53125!
        '
        'Label608
        '
        Me.Label608.Height = 0.28125!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 4.947917!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label608.Tag = ""
        Me.Label608.Text = "Time Out"
        Me.Label608.Top = 1.59375!
        Me.Label608.Width = 0.7291667!
        '
        'Label525
        '
        Me.Label525.Height = 0.28125!
        Me.Label525.HyperLink = Nothing
        Me.Label525.Left = 2.864583!
        Me.Label525.Name = "Label525"
        Me.Label525.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label525.Tag = ""
        Me.Label525.Text = "Time Out"
        Me.Label525.Top = 1.59375!
        Me.Label525.Width = 0.65625!
        '
        'Label517
        '
        Me.Label517.Height = 0.1770833!
        Me.Label517.HyperLink = Nothing
        Me.Label517.Left = 1.0!
        Me.Label517.Name = "Label517"
        Me.Label517.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label517.Tag = ""
        Me.Label517.Text = "Parent sign in this column only"
        Me.Label517.Top = 1.416667!
        Me.Label517.Width = 1.864583!
        '
        'Label581
        '
        Me.Label581.Height = 0.28125!
        Me.Label581.HyperLink = Nothing
        Me.Label581.Left = 1.5625!
        Me.Label581.Name = "Label581"
        Me.Label581.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label581.Tag = ""
        Me.Label581.Text = "Parent's Signature"
        Me.Label581.Top = 1.59375!
        Me.Label581.Width = 1.302083!
        '
        'Label524
        '
        Me.Label524.Height = 0.1770833!
        Me.Label524.HyperLink = Nothing
        Me.Label524.Left = 2.844!
        Me.Label524.Name = "Label524"
        Me.Label524.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label524.Tag = ""
        Me.Label524.Text = "Provider must initial if child has split schedule"
        Me.Label524.Top = 1.417!
        Me.Label524.Width = 2.109!
        '
        'txtDueDate
        '
        Me.txtDueDate.DataField = "ThirdDay"
        Me.txtDueDate.Height = 0.2083333!
        Me.txtDueDate.Left = 0!
        Me.txtDueDate.Name = "txtDueDate"
        Me.txtDueDate.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center"
        Me.txtDueDate.Tag = ""
        Me.txtDueDate.Text = "ThirdDay"
        Me.txtDueDate.Top = 0.4375!
        Me.txtDueDate.Width = 7.5!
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
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.CanGrow = False
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 0!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 0.5!
        Me.txtAgencyPhone.Width = 1.916667!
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
        Me.Box445.Height = 0.06241699!
        Me.Box445.Left = 0!
        Me.Box445.Name = "Box445"
        Me.Box445.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box445.Tag = ""
        Me.Box445.Top = 1.864583!
        Me.Box445.Width = 7.5!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.CanGrow = False
        Me.txtProviderAddress.DataField = "ProviderAddressFormatted"
        Me.txtProviderAddress.Height = 0.1666667!
        Me.txtProviderAddress.Left = 2.98!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2] & "" "" & [ProviderCity] & "" "" & [Provide" &
    "rZipCode]"
        Me.txtProviderAddress.Top = 0.9480001!
        Me.txtProviderAddress.Width = 2.32!
        '
        'txtProviderName
        '
        Me.txtProviderName.CanGrow = False
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 0.5116667!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.9483334!
        Me.txtProviderName.Width = 1.895333!
        '
        'txtChildName
        '
        Me.txtChildName.CanGrow = False
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 2.866!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.74!
        Me.txtChildName.Width = 1.426!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.CanGrow = False
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.47!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.74!
        Me.txtFamilyName.Width = 1.937!
        '
        'ChildAge
        '
        Me.ChildAge.CanGrow = False
        Me.ChildAge.DataField = "ChildAge"
        Me.ChildAge.Height = 0.1666667!
        Me.ChildAge.Left = 4.649!
        Me.ChildAge.Name = "ChildAge"
        Me.ChildAge.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.ChildAge.Tag = ""
        Me.ChildAge.Text = "ChildAge"
        Me.ChildAge.Top = 0.74!
        Me.ChildAge.Width = 0.6783332!
        '
        'Label472
        '
        Me.Label472.Height = 0.1666667!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 0.03125!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Provider:"
        Me.Label472.Top = 0.9479167!
        Me.Label472.Width = 0.5625!
        '
        'Label474
        '
        Me.Label474.Height = 0.1666667!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = 0!
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label474.Tag = ""
        Me.Label474.Text = "Mail To:"
        Me.Label474.Top = 0!
        Me.Label474.Width = 0.8333333!
        '
        'Line476
        '
        Me.Line476.Height = 0!
        Me.Line476.Left = 0!
        Me.Line476.LineWeight = 0.0!
        Me.Line476.Name = "Line476"
        Me.Line476.Tag = ""
        Me.Line476.Top = 0.9166667!
        Me.Line476.Width = 7.5!
        Me.Line476.X1 = 0!
        Me.Line476.X2 = 7.5!
        Me.Line476.Y1 = 0.9166667!
        Me.Line476.Y2 = 0.9166667!
        '
        'Line477
        '
        Me.Line477.Height = 0!
        Me.Line477.Left = 0!
        Me.Line477.LineWeight = 0.0!
        Me.Line477.Name = "Line477"
        Me.Line477.Tag = ""
        Me.Line477.Top = 1.125!
        Me.Line477.Width = 7.5!
        Me.Line477.X1 = 0!
        Me.Line477.X2 = 7.5!
        Me.Line477.Y1 = 1.125!
        Me.Line477.Y2 = 1.125!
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
        Me.Label480.Top = 0.7395833!
        Me.Label480.Width = 0.4375!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 2.5!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child:"
        Me.Label481.Top = 0.7395833!
        Me.Label481.Width = 0.5!
        '
        'Line482
        '
        Me.Line482.Height = 0.6249997!
        Me.Line482.Left = 2.458333!
        Me.Line482.LineWeight = 0.0!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 0.7083333!
        Me.Line482.Width = 0.0!
        Me.Line482.X1 = 2.458333!
        Me.Line482.X2 = 2.458333!
        Me.Line482.Y1 = 0.7083333!
        Me.Line482.Y2 = 1.333333!
        '
        'Label483
        '
        Me.Label483.Height = 0.1666667!
        Me.Label483.HyperLink = Nothing
        Me.Label483.Left = 2.489583!
        Me.Label483.Name = "Label483"
        Me.Label483.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label483.Tag = ""
        Me.Label483.Text = "Address:"
        Me.Label483.Top = 0.9479167!
        Me.Label483.Width = 0.5625!
        '
        'Label484
        '
        Me.Label484.Height = 0.1666667!
        Me.Label484.HyperLink = Nothing
        Me.Label484.Left = 4.368!
        Me.Label484.Name = "Label484"
        Me.Label484.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label484.Tag = ""
        Me.Label484.Text = "Age:"
        Me.Label484.Top = 0.74!
        Me.Label484.Width = 0.4439999!
        '
        'Line485
        '
        Me.Line485.Height = 0.6249999!
        Me.Line485.Left = 5.338!
        Me.Line485.LineWeight = 0.0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 0.708!
        Me.Line485.Width = 0.0!
        Me.Line485.X1 = 5.338!
        Me.Line485.X2 = 5.338!
        Me.Line485.Y1 = 0.708!
        Me.Line485.Y2 = 1.333!
        '
        'Label486
        '
        Me.Label486.Height = 0.1666667!
        Me.Label486.HyperLink = Nothing
        Me.Label486.Left = 5.369583!
        Me.Label486.Name = "Label486"
        Me.Label486.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label486.Tag = ""
        Me.Label486.Text = "Phone:"
        Me.Label486.Top = 0.9483334!
        Me.Label486.Width = 0.4375!
        '
        'Label487
        '
        Me.Label487.Height = 0.1666667!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 5.38!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label487.Tag = ""
        Me.Label487.Text = "Fee:"
        Me.Label487.Top = 0.74!
        Me.Label487.Width = 0.427!
        '
        'txtFamilyFeeString
        '
        Me.txtFamilyFeeString.CanGrow = False
        Me.txtFamilyFeeString.DataField = "FamilyFeeString"
        Me.txtFamilyFeeString.Height = 0.1666667!
        Me.txtFamilyFeeString.Left = 5.807!
        Me.txtFamilyFeeString.Name = "txtFamilyFeeString"
        Me.txtFamilyFeeString.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-char-set: 1; " &
    "ddo-wrap-mode: nowrap"
        Me.txtFamilyFeeString.Tag = ""
        Me.txtFamilyFeeString.Text = "FamilyFeeString"
        Me.txtFamilyFeeString.Top = 0.74!
        Me.txtFamilyFeeString.Width = 1.651!
        '
        'txtProviderPhone
        '
        Me.txtProviderPhone.CanGrow = False
        Me.txtProviderPhone.DataField = "ProviderPhone"
        Me.txtProviderPhone.Height = 0.1666667!
        Me.txtProviderPhone.Left = 5.84875!
        Me.txtProviderPhone.Name = "txtProviderPhone"
        Me.txtProviderPhone.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.txtProviderPhone.Tag = ""
        Me.txtProviderPhone.Text = "ProviderPhone"
        Me.txtProviderPhone.Top = 0.9483334!
        Me.txtProviderPhone.Width = 1.60925!
        '
        'txtAccountantName
        '
        Me.txtAccountantName.CanGrow = False
        Me.txtAccountantName.DataField = "AccountantName"
        Me.txtAccountantName.Height = 0.1666667!
        Me.txtAccountantName.Left = 0.7820001!
        Me.txtAccountantName.Name = "txtAccountantName"
        Me.txtAccountantName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.txtAccountantName.Tag = ""
        Me.txtAccountantName.Text = "AccountantName"
        Me.txtAccountantName.Top = 1.156417!
        Me.txtAccountantName.Width = 1.625!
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
        Me.Label491.Text = "Payment Tech:"
        Me.Label491.Top = 1.166667!
        Me.Label491.Width = 0.75!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.CanGrow = False
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.1666667!
        Me.txtSpecialist.Left = 3.792!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 1.156!
        Me.txtSpecialist.Width = 1.5!
        '
        'Label493
        '
        Me.Label493.Height = 0.15625!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 2.479167!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Family Services Specialist:"
        Me.Label493.Top = 1.166667!
        Me.Label493.Width = 1.431833!
        '
        'Label494
        '
        Me.Label494.Height = 0.1666667!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 5.359167!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Program:"
        Me.Label494.Top = 1.167084!
        Me.Label494.Width = 0.5625!
        '
        'txtProgramDisplay
        '
        Me.txtProgramDisplay.CanGrow = False
        Me.txtProgramDisplay.DataField = "ProgramDisplay"
        Me.txtProgramDisplay.Height = 0.1666667!
        Me.txtProgramDisplay.Left = 5.923!
        Me.txtProgramDisplay.Name = "txtProgramDisplay"
        Me.txtProgramDisplay.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.txtProgramDisplay.Tag = ""
        Me.txtProgramDisplay.Text = "ProgramDisplay"
        Me.txtProgramDisplay.Top = 1.156!
        Me.txtProgramDisplay.Width = 1.535!
        '
        'Line512
        '
        Me.Line512.Height = 0.5104159!
        Me.Line512.Left = 0.312!
        Me.Line512.LineWeight = 0.0!
        Me.Line512.Name = "Line512"
        Me.Line512.Tag = ""
        Me.Line512.Top = 1.417!
        Me.Line512.Width = 0.0!
        Me.Line512.X1 = 0.312!
        Me.Line512.X2 = 0.312!
        Me.Line512.Y1 = 1.417!
        Me.Line512.Y2 = 1.927416!
        '
        'Line513
        '
        Me.Line513.Height = 0.499416!
        Me.Line513.Left = 0.9!
        Me.Line513.LineWeight = 0.0!
        Me.Line513.Name = "Line513"
        Me.Line513.Tag = ""
        Me.Line513.Top = 1.428!
        Me.Line513.Width = 0.0!
        Me.Line513.X1 = 0.9!
        Me.Line513.X2 = 0.9!
        Me.Line513.Y1 = 1.428!
        Me.Line513.Y2 = 1.927416!
        '
        'Line514
        '
        Me.Line514.Height = 0.496667!
        Me.Line514.Left = 4.96875!
        Me.Line514.LineWeight = 3.0!
        Me.Line514.Name = "Line514"
        Me.Line514.Tag = ""
        Me.Line514.Top = 1.42!
        Me.Line514.Width = 0.0!
        Me.Line514.X1 = 4.96875!
        Me.Line514.X2 = 4.96875!
        Me.Line514.Y1 = 1.42!
        Me.Line514.Y2 = 1.916667!
        '
        'Line516
        '
        Me.Line516.Height = 0.0!
        Me.Line516.Left = 0.9!
        Me.Line516.LineWeight = 0.0!
        Me.Line516.Name = "Line516"
        Me.Line516.Tag = ""
        Me.Line516.Top = 1.59375!
        Me.Line516.Width = 6.6!
        Me.Line516.X1 = 0.9!
        Me.Line516.X2 = 7.5!
        Me.Line516.Y1 = 1.59375!
        Me.Line516.Y2 = 1.59375!
        '
        'Line520
        '
        Me.Line520.Height = 0.496667!
        Me.Line520.Left = 2.84375!
        Me.Line520.LineWeight = 3.0!
        Me.Line520.Name = "Line520"
        Me.Line520.Tag = ""
        Me.Line520.Top = 1.42!
        Me.Line520.Width = 0.0!
        Me.Line520.X1 = 2.84375!
        Me.Line520.X2 = 2.84375!
        Me.Line520.Y1 = 1.42!
        Me.Line520.Y2 = 1.916667!
        '
        'Line527
        '
        Me.Line527.Height = 0.322916!
        Me.Line527.Left = 3.520833!
        Me.Line527.LineWeight = 0.0!
        Me.Line527.Name = "Line527"
        Me.Line527.Tag = ""
        Me.Line527.Top = 1.593056!
        Me.Line527.Width = 0.0!
        Me.Line527.X1 = 3.520833!
        Me.Line527.X2 = 3.520833!
        Me.Line527.Y1 = 1.593056!
        Me.Line527.Y2 = 1.915972!
        '
        'Line529
        '
        Me.Line529.Height = 0.1979167!
        Me.Line529.Left = 4.336!
        Me.Line529.LineWeight = 0.0!
        Me.Line529.Name = "Line529"
        Me.Line529.Tag = ""
        Me.Line529.Top = 0.719!
        Me.Line529.Width = 0.0!
        Me.Line529.X1 = 4.336!
        Me.Line529.X2 = 4.336!
        Me.Line529.Y1 = 0.719!
        Me.Line529.Y2 = 0.9169167!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.CanGrow = False
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 0!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.1666667!
        Me.txtAgencyAddress.Width = 1.916667!
        '
        'txtCityStateZip
        '
        Me.txtCityStateZip.CanGrow = False
        Me.txtCityStateZip.DataField = "AgencyCityStateZip"
        Me.txtCityStateZip.Height = 0.1666667!
        Me.txtCityStateZip.Left = 0!
        Me.txtCityStateZip.Name = "txtCityStateZip"
        Me.txtCityStateZip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCityStateZip.Tag = ""
        Me.txtCityStateZip.Text = "AgencyCityStateZip"
        Me.txtCityStateZip.Top = 0.3333333!
        Me.txtCityStateZip.Width = 1.916667!
        '
        'Line583
        '
        Me.Line583.Height = 0.333333!
        Me.Line583.Left = 3.90625!
        Me.Line583.LineWeight = 0.0!
        Me.Line583.Name = "Line583"
        Me.Line583.Tag = ""
        Me.Line583.Top = 1.59375!
        Me.Line583.Width = 0.0!
        Me.Line583.X1 = 3.90625!
        Me.Line583.X2 = 3.90625!
        Me.Line583.Y1 = 1.59375!
        Me.Line583.Y2 = 1.927083!
        '
        'Line586
        '
        Me.Line586.Height = 0.333333!
        Me.Line586.Left = 4.5625!
        Me.Line586.LineWeight = 0.0!
        Me.Line586.Name = "Line586"
        Me.Line586.Tag = ""
        Me.Line586.Top = 1.59375!
        Me.Line586.Width = 0.0!
        Me.Line586.X1 = 4.5625!
        Me.Line586.X2 = 4.5625!
        Me.Line586.Y1 = 1.59375!
        Me.Line586.Y2 = 1.927083!
        '
        'Line590
        '
        Me.Line590.Height = 0.322222!
        Me.Line590.Left = 5.677083!
        Me.Line590.LineWeight = 0.0!
        Me.Line590.Name = "Line590"
        Me.Line590.Tag = ""
        Me.Line590.Top = 1.593056!
        Me.Line590.Width = 0.0!
        Me.Line590.X1 = 5.677083!
        Me.Line590.X2 = 5.677083!
        Me.Line590.Y1 = 1.593056!
        Me.Line590.Y2 = 1.915278!
        '
        'Line592
        '
        Me.Line592.Height = 0.332639!
        Me.Line592.Left = 7.0!
        Me.Line592.LineWeight = 0.0!
        Me.Line592.Name = "Line592"
        Me.Line592.Tag = ""
        Me.Line592.Top = 1.59375!
        Me.Line592.Width = 0.0!
        Me.Line592.X1 = 7.0!
        Me.Line592.X2 = 7.0!
        Me.Line592.Y1 = 1.59375!
        Me.Line592.Y2 = 1.926389!
        '
        'Line594
        '
        Me.Line594.Height = 0.322916!
        Me.Line594.Left = 1.5625!
        Me.Line594.LineWeight = 0.0!
        Me.Line594.Name = "Line594"
        Me.Line594.Tag = ""
        Me.Line594.Top = 1.593056!
        Me.Line594.Width = 0.0!
        Me.Line594.X1 = 1.5625!
        Me.Line594.X2 = 1.5625!
        Me.Line594.Y1 = 1.593056!
        Me.Line594.Y2 = 1.915972!
        '
        'Line596
        '
        Me.Line596.Height = 0.0!
        Me.Line596.Left = 2.84!
        Me.Line596.LineWeight = 3.0!
        Me.Line596.Name = "Line596"
        Me.Line596.Tag = ""
        Me.Line596.Top = 1.416667!
        Me.Line596.Width = 2.13!
        Me.Line596.X1 = 2.84!
        Me.Line596.X2 = 4.97!
        Me.Line596.Y1 = 1.416667!
        Me.Line596.Y2 = 1.416667!
        '
        'txtTimeSheetID
        '
        Me.txtTimeSheetID.DataField = "TimeSheetID"
        Me.txtTimeSheetID.Height = 0.1666667!
        Me.txtTimeSheetID.Left = 5.6875!
        Me.txtTimeSheetID.Name = "txtTimeSheetID"
        Me.txtTimeSheetID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t"
        Me.txtTimeSheetID.Tag = ""
        Me.txtTimeSheetID.Text = "TimeSheetID"
        Me.txtTimeSheetID.Top = 0!
        Me.txtTimeSheetID.Width = 1.791667!
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "Barcode"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.146!
        Me.Barcode1.Left = 6.021!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0.0!
        Me.Barcode1.QuietZoneLeft = 0.0!
        Me.Barcode1.QuietZoneRight = 0.0!
        Me.Barcode1.QuietZoneTop = 0.0!
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.208!
        Me.Barcode1.Width = 1.458!
        '
        'Box507
        '
        Me.Box507.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Height = 0.4479167!
        Me.Box507.Left = 7.450581E-09!
        Me.Box507.Name = "Box507"
        Me.Box507.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box507.Tag = ""
        Me.Box507.Top = 1.417!
        Me.Box507.Width = 7.5!
        '
        'AttendanceSheetIDFooter
        '
        Me.AttendanceSheetIDFooter.CanGrow = False
        Me.AttendanceSheetIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label531, Me.txtChildID, Me.txtProviderID, Me.Label536, Me.Line537, Me.Line538, Me.Label539, Me.Label540, Me.Label541, Me.Label542, Me.Box544, Me.Line548, Me.Line549, Me.Label550, Me.Label551, Me.Label553, Me.Label554, Me.Label555, Me.Label556, Me.Label557, Me.Label558, Me.Line571, Me.Line572, Me.lbl599, Me.Line601, Me.Line602, Me.Label605, Me.ReportInfo1})
        Me.AttendanceSheetIDFooter.Height = 2.197917!
        Me.AttendanceSheetIDFooter.KeepTogether = True
        Me.AttendanceSheetIDFooter.Name = "AttendanceSheetIDFooter"
        '
        'Label531
        '
        Me.Label531.Height = 0.16!
        Me.Label531.HyperLink = Nothing
        Me.Label531.Left = 0!
        Me.Label531.Name = "Label531"
        Me.Label531.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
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
        Me.txtChildID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 2.0!
        Me.txtChildID.Width = 0.6354167!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.15625!
        Me.txtProviderID.Left = 6.833333!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 2.0!
        Me.txtProviderID.Width = 0.6458333!
        '
        'Label536
        '
        Me.Label536.Height = 0.4375!
        Me.Label536.HyperLink = Nothing
        Me.Label536.Left = 0!
        Me.Label536.Name = "Label536"
        Me.Label536.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label536.Tag = ""
        Me.Label536.Text = resources.GetString("Label536.Text")
        Me.Label536.Top = 0.1604164!
        Me.Label536.Width = 7.458333!
        '
        'Line537
        '
        Me.Line537.Height = 0.0!
        Me.Line537.Left = 0!
        Me.Line537.LineWeight = 0.0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 0.8479164!
        Me.Line537.Width = 3.625!
        Me.Line537.X1 = 0!
        Me.Line537.X2 = 3.625!
        Me.Line537.Y1 = 0.8479164!
        Me.Line537.Y2 = 0.8479164!
        '
        'Line538
        '
        Me.Line538.Height = 0.0!
        Me.Line538.Left = 3.875!
        Me.Line538.LineWeight = 0.0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 0.8333333!
        Me.Line538.Width = 3.625!
        Me.Line538.X1 = 3.875!
        Me.Line538.X2 = 7.5!
        Me.Line538.Y1 = 0.8333333!
        Me.Line538.Y2 = 0.8333333!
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
        Me.Label539.Text = "Parent Signature"
        Me.Label539.Top = 0.8583331!
        Me.Label539.Width = 1.25!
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
        Me.Label540.Top = 0.84375!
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
        Me.Label541.Top = 0.84375!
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
        Me.Label542.Top = 0.84375!
        Me.Label542.Width = 1.25!
        '
        'Box544
        '
        Me.Box544.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Height = 0.84375!
        Me.Box544.Left = 0!
        Me.Box544.Name = "Box544"
        Me.Box544.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box544.Tag = ""
        Me.Box544.Top = 1.177083!
        Me.Box544.Width = 7.5!
        '
        'Line548
        '
        Me.Line548.Height = 0.843056!
        Me.Line548.Left = 2.0!
        Me.Line548.LineWeight = 0.0!
        Me.Line548.Name = "Line548"
        Me.Line548.Tag = ""
        Me.Line548.Top = 1.177083!
        Me.Line548.Width = 0.0!
        Me.Line548.X1 = 2.0!
        Me.Line548.X2 = 2.0!
        Me.Line548.Y1 = 1.177083!
        Me.Line548.Y2 = 2.020139!
        '
        'Line549
        '
        Me.Line549.Height = 0.84375!
        Me.Line549.Left = 5.5!
        Me.Line549.LineWeight = 0.0!
        Me.Line549.Name = "Line549"
        Me.Line549.Tag = ""
        Me.Line549.Top = 1.177083!
        Me.Line549.Width = 0.0!
        Me.Line549.X1 = 5.5!
        Me.Line549.X2 = 5.5!
        Me.Line549.Y1 = 1.177083!
        Me.Line549.Y2 = 2.020833!
        '
        'Label550
        '
        Me.Label550.Height = 0.2916667!
        Me.Label550.HyperLink = Nothing
        Me.Label550.Left = 0.04166668!
        Me.Label550.Name = "Label550"
        Me.Label550.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label550.Tag = ""
        Me.Label550.Text = "PT Days:"
        Me.Label550.Top = 1.177083!
        Me.Label550.Width = 0.5833333!
        '
        'Label551
        '
        Me.Label551.Height = 0.2916667!
        Me.Label551.HyperLink = Nothing
        Me.Label551.Left = 0.04166668!
        Me.Label551.Name = "Label551"
        Me.Label551.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label551.Tag = ""
        Me.Label551.Text = "FT Days:"
        Me.Label551.Top = 1.46875!
        Me.Label551.Width = 0.5833333!
        '
        'Label553
        '
        Me.Label553.Height = 0.2604167!
        Me.Label553.HyperLink = Nothing
        Me.Label553.Left = 0.04166668!
        Me.Label553.Name = "Label553"
        Me.Label553.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label553.Tag = ""
        Me.Label553.Text = "Entered:"
        Me.Label553.Top = 1.760417!
        Me.Label553.Width = 0.5833333!
        '
        'Label554
        '
        Me.Label554.Height = 0.2916667!
        Me.Label554.HyperLink = Nothing
        Me.Label554.Left = 5.541667!
        Me.Label554.Name = "Label554"
        Me.Label554.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label554.Tag = ""
        Me.Label554.Text = "Child Care Fees:"
        Me.Label554.Top = 1.177083!
        Me.Label554.Width = 1.0!
        '
        'Label555
        '
        Me.Label555.Height = 0.25!
        Me.Label555.HyperLink = Nothing
        Me.Label555.Left = 5.541667!
        Me.Label555.Name = "Label555"
        Me.Label555.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label555.Tag = ""
        Me.Label555.Text = "     - Family Fee:"
        Me.Label555.Top = 1.510417!
        Me.Label555.Width = 1.0!
        '
        'Label556
        '
        Me.Label556.Height = 0.2604167!
        Me.Label556.HyperLink = Nothing
        Me.Label556.Left = 5.541667!
        Me.Label556.Name = "Label556"
        Me.Label556.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label556.Tag = ""
        Me.Label556.Text = "Provider Payment:"
        Me.Label556.Top = 1.760417!
        Me.Label556.Width = 1.083333!
        '
        'Label557
        '
        Me.Label557.Height = 0.15625!
        Me.Label557.HyperLink = Nothing
        Me.Label557.Left = 4.916667!
        Me.Label557.Name = "Label557"
        Me.Label557.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label557.Tag = ""
        Me.Label557.Text = "Child ID"
        Me.Label557.Top = 2.0!
        Me.Label557.Width = 0.5416667!
        '
        'Label558
        '
        Me.Label558.Height = 0.15625!
        Me.Label558.HyperLink = Nothing
        Me.Label558.Left = 6.083333!
        Me.Label558.Name = "Label558"
        Me.Label558.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label558.Tag = ""
        Me.Label558.Text = "Provider ID"
        Me.Label558.Top = 2.0!
        Me.Label558.Width = 0.75!
        '
        'Line571
        '
        Me.Line571.Height = 0.0!
        Me.Line571.Left = 0!
        Me.Line571.LineWeight = 0.0!
        Me.Line571.Name = "Line571"
        Me.Line571.Tag = ""
        Me.Line571.Top = 1.46875!
        Me.Line571.Width = 2.0!
        Me.Line571.X1 = 0!
        Me.Line571.X2 = 2.0!
        Me.Line571.Y1 = 1.46875!
        Me.Line571.Y2 = 1.46875!
        '
        'Line572
        '
        Me.Line572.Height = 0.0!
        Me.Line572.Left = 5.5!
        Me.Line572.LineWeight = 0.0!
        Me.Line572.Name = "Line572"
        Me.Line572.Tag = ""
        Me.Line572.Top = 1.46875!
        Me.Line572.Width = 2.0!
        Me.Line572.X1 = 5.5!
        Me.Line572.X2 = 7.5!
        Me.Line572.Y1 = 1.46875!
        Me.Line572.Y2 = 1.46875!
        '
        'lbl599
        '
        Me.lbl599.Height = 0.18!
        Me.lbl599.HyperLink = Nothing
        Me.lbl599.Left = 0!
        Me.lbl599.Name = "lbl599"
        Me.lbl599.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.lbl599.Tag = ""
        Me.lbl599.Text = "For Staff Use Only"
        Me.lbl599.Top = 1.025!
        Me.lbl599.Width = 7.5!
        '
        'Line601
        '
        Me.Line601.Height = 0.0!
        Me.Line601.Left = 0!
        Me.Line601.LineWeight = 0.0!
        Me.Line601.Name = "Line601"
        Me.Line601.Tag = ""
        Me.Line601.Top = 1.760417!
        Me.Line601.Width = 2.0!
        Me.Line601.X1 = 0!
        Me.Line601.X2 = 2.0!
        Me.Line601.Y1 = 1.760417!
        Me.Line601.Y2 = 1.760417!
        '
        'Line602
        '
        Me.Line602.Height = 0.0!
        Me.Line602.Left = 5.5!
        Me.Line602.LineWeight = 0.0!
        Me.Line602.Name = "Line602"
        Me.Line602.Tag = ""
        Me.Line602.Top = 1.760417!
        Me.Line602.Width = 2.0!
        Me.Line602.X1 = 5.5!
        Me.Line602.X2 = 7.5!
        Me.Line602.Y1 = 1.760417!
        Me.Line602.Y2 = 1.760417!
        '
        'Label605
        '
        Me.Label605.Height = 0.1555556!
        Me.Label605.HyperLink = Nothing
        Me.Label605.Left = 0.04166668!
        Me.Label605.Name = "Label605"
        Me.Label605.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label605.Tag = ""
        Me.Label605.Text = "Printed:"
        Me.Label605.Top = 2.0!
        Me.Label605.Width = 0.5!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yy}"
        Me.ReportInfo1.Height = 0.177!
        Me.ReportInfo1.Left = 0.5420001!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.ReportInfo1.Top = 2.02!
        Me.ReportInfo1.Width = 1.708!
        '
        'FamilyFeeHeader
        '
        Me.FamilyFeeHeader.Height = 0.0!
        Me.FamilyFeeHeader.Name = "FamilyFeeHeader"
        Me.FamilyFeeHeader.Visible = False
        '
        'FamilyFeeFooter
        '
        Me.FamilyFeeFooter.CanGrow = False
        Me.FamilyFeeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label562, Me.Label570, Me.Label566, Me.txtFullTimeFee, Me.Label565, Me.txtPartTimeFee})
        Me.FamilyFeeFooter.Height = 0.1875!
        Me.FamilyFeeFooter.KeepTogether = True
        Me.FamilyFeeFooter.Name = "FamilyFeeFooter"
        '
        'Label562
        '
        Me.Label562.Height = 0.1875!
        Me.Label562.HyperLink = Nothing
        Me.Label562.Left = 0!
        Me.Label562.Name = "Label562"
        Me.Label562.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label562.Tag = ""
        Me.Label562.Text = "Please attach a receipt for the daily Family Fee of"
        Me.Label562.Top = 0!
        Me.Label562.Width = 3.416667!
        '
        'Label570
        '
        Me.Label570.Height = 0.1875!
        Me.Label570.HyperLink = Nothing
        Me.Label570.Left = 5.791667!
        Me.Label570.Name = "Label570"
        Me.Label570.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label570.Tag = ""
        Me.Label570.Text = "Part-Time to this form"
        Me.Label570.Top = 0!
        Me.Label570.Width = 1.583333!
        '
        'Label566
        '
        Me.Label566.Height = 0.1875!
        Me.Label566.HyperLink = Nothing
        Me.Label566.Left = 4.75!
        Me.Label566.Name = "Label566"
        Me.Label566.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label566.Tag = ""
        Me.Label566.Text = "and"
        Me.Label566.Top = 0!
        Me.Label566.Width = 0.3333333!
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.DataField = "FullTimeFee"
        Me.txtFullTimeFee.Height = 0.1875!
        Me.txtFullTimeFee.Left = 3.417!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = resources.GetString("txtFullTimeFee.OutputFormat")
        Me.txtFullTimeFee.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtFullTimeFee.Tag = ""
        Me.txtFullTimeFee.Text = "FullTimeFee"
        Me.txtFullTimeFee.Top = 0.01!
        Me.txtFullTimeFee.Width = 0.5833333!
        '
        'Label565
        '
        Me.Label565.Height = 0.1875!
        Me.Label565.HyperLink = Nothing
        Me.Label565.Left = 4.041667!
        Me.Label565.Name = "Label565"
        Me.Label565.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label565.Tag = ""
        Me.Label565.Text = "Full-Time"
        Me.Label565.Top = 0!
        Me.Label565.Width = 0.7083333!
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.DataField = "PartTimeFee"
        Me.txtPartTimeFee.Height = 0.1875!
        Me.txtPartTimeFee.Left = 5.125333!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = resources.GetString("txtPartTimeFee.OutputFormat")
        Me.txtPartTimeFee.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtPartTimeFee.Tag = ""
        Me.txtPartTimeFee.Text = "PartTimeFee"
        Me.txtPartTimeFee.Top = 0.01!
        Me.txtPartTimeFee.Width = 0.6666667!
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
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 0.0!
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Height = 0.0!
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        '
        'AttendanceSheetReport_LANTEMEX
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\reportuser\Documents\CARERep" &
    "orts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_Default]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.500333!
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
        Me.Sections.Add(Me.AttendanceSheetIDHeader)
        Me.Sections.Add(Me.FamilyFeeHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.FamilyFeeFooter)
        Me.Sections.Add(Me.AttendanceSheetIDFooter)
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" & _
                    ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayOfWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName_Header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress_Header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStateZip_Header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label526, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label525, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label517, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label524, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFeeString, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccountantName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeSheetID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label556, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl599, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label605, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label562, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label570, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label566, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label565, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
