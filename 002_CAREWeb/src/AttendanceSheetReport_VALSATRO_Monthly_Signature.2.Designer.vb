Partial Public Class AttendanceSheetReport_VALSATRO_Monthly_Signature
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the Active Reports Designer
    'It can be modified using the Active Reports Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_VALSATRO_Monthly_Signature))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.shpGray = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtDayOfMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line631 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line632 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line775 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line777 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line789 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ProviderNameIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderNameIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.MonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box809 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label589 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimaryParent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label586 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label600 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label602 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line603 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line604 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label610 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label612 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label615 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box672 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label673 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line675 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label678 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDOB = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label682 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label753 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text471 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label754 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text587 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label670 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text671 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label755 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegSun = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacSun = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegTue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacTue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegThu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacThu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegSat = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegMon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacMon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegWed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacWed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegFri = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacFri = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacSat = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label464 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label466 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label467 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label468 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label469 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label470 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label701 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label732 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTotalRegSunHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalRegTueHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalRegThuHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalRegSatHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalRegMonHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalRegWedHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalRegFriHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalVacSunHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalVacTueHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalVacThuHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalVacSatHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalVacMonHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalVacWedHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalVacFriHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line776 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line784 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line785 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line791 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line788 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label796 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRegularLabel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text806 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationLabel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box445 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.MonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label633 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line664 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box665 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtScheduleStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label684 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line687 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line693 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line695 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line698 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label669 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label756 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label757 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line764 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line765 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line766 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label769 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label770 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label771 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text778 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label779 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line790 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line793 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line794 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line795 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line811 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramCodeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label673, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label678, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label682, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label753, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label754, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label755, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegSun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacSun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegTue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacTue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegThu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacThu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegSat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegWed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacWed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegFri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacFri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacSat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label701, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label732, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalRegSunHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalRegTueHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalRegThuHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalRegSatHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalRegMonHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalRegWedHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalRegFriHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVacSunHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVacTueHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVacThuHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVacSatHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVacMonHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVacWedHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVacFriHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label796, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text806, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label684, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label756, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label757, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label769, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label770, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label771, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text778, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label779, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.shpGray, Me.txtDayOfMonth, Me.Line414, Me.Line417, Me.Line420, Me.txtCalendarDate, Me.txtHasService, Me.Line630, Me.Line631, Me.Line632, Me.Line775, Me.Line777, Me.Line789})
        Me.Detail1.Height = 0.1667!
        Me.Detail1.Name = "Detail1"
        '
        'shpGray
        '
        Me.shpGray.BackColor = System.Drawing.Color.White
        Me.shpGray.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.shpGray.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.shpGray.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.shpGray.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.shpGray.Height = 0.1666667!
        Me.shpGray.Left = 0.0!
        Me.shpGray.Name = "shpGray"
        Me.shpGray.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.shpGray.Tag = ""
        Me.shpGray.Top = 0.0!
        Me.shpGray.Width = 5.395833!
        '
        'txtDayOfMonth
        '
        Me.txtDayOfMonth.DataField = "Date"
        Me.txtDayOfMonth.Height = 0.1458333!
        Me.txtDayOfMonth.Left = 0.0!
        Me.txtDayOfMonth.Name = "txtDayOfMonth"
        Me.txtDayOfMonth.OutputFormat = resources.GetString("txtDayOfMonth.OutputFormat")
        Me.txtDayOfMonth.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtDayOfMonth.Tag = ""
        Me.txtDayOfMonth.Text = "=Format([CalendarDate],""ddd"") & "" "" & Format([CalendarDate],""m"") & ""/"" & DatePart(""d" &
    """,[CalendarDate])"
        Me.txtDayOfMonth.Top = 0.0!
        Me.txtDayOfMonth.Width = 0.5!
        '
        'Line414
        '
        Me.Line414.Height = 0.1666667!
        Me.Line414.Left = 0.5!
        Me.Line414.LineWeight = 0.0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0.0!
        Me.Line414.Width = 0.0!
        Me.Line414.X1 = 0.5!
        Me.Line414.X2 = 0.5!
        Me.Line414.Y1 = 0.0!
        Me.Line414.Y2 = 0.1666667!
        '
        'Line417
        '
        Me.Line417.Height = 0.1666667!
        Me.Line417.Left = 1.322917!
        Me.Line417.LineWeight = 0.0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 0.0!
        Me.Line417.Width = 0.0!
        Me.Line417.X1 = 1.322917!
        Me.Line417.X2 = 1.322917!
        Me.Line417.Y1 = 0.0!
        Me.Line417.Y2 = 0.1666667!
        '
        'Line420
        '
        Me.Line420.Height = 0.1666667!
        Me.Line420.Left = 2.145833!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0.0!
        Me.Line420.Width = 0.0!
        Me.Line420.X1 = 2.145833!
        Me.Line420.X2 = 2.145833!
        Me.Line420.Y1 = 0.0!
        Me.Line420.Y2 = 0.1666667!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 0.6666667!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.0!
        Me.txtCalendarDate.Visible = False
        Me.txtCalendarDate.Width = 0.1666667!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.1145833!
        Me.txtHasService.Left = 0.6770833!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.0!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 0.6666667!
        '
        'Line630
        '
        Me.Line630.Height = 0.1666667!
        Me.Line630.Left = 2.96875!
        Me.Line630.LineWeight = 0.0!
        Me.Line630.Name = "Line630"
        Me.Line630.Tag = ""
        Me.Line630.Top = 0.0!
        Me.Line630.Width = 0.0!
        Me.Line630.X1 = 2.96875!
        Me.Line630.X2 = 2.96875!
        Me.Line630.Y1 = 0.0!
        Me.Line630.Y2 = 0.1666667!
        '
        'Line631
        '
        Me.Line631.Height = 0.1666667!
        Me.Line631.Left = 3.791667!
        Me.Line631.LineWeight = 0.0!
        Me.Line631.Name = "Line631"
        Me.Line631.Tag = ""
        Me.Line631.Top = 0.0!
        Me.Line631.Width = 0.0!
        Me.Line631.X1 = 3.791667!
        Me.Line631.X2 = 3.791667!
        Me.Line631.Y1 = 0.0!
        Me.Line631.Y2 = 0.1666667!
        '
        'Line632
        '
        Me.Line632.Height = 0.1666667!
        Me.Line632.Left = 4.635417!
        Me.Line632.LineWeight = 0.0!
        Me.Line632.Name = "Line632"
        Me.Line632.Tag = ""
        Me.Line632.Top = 0.0!
        Me.Line632.Width = 0.0!
        Me.Line632.X1 = 4.635417!
        Me.Line632.X2 = 4.635417!
        Me.Line632.Y1 = 0.0!
        Me.Line632.Y2 = 0.1666667!
        '
        'Line775
        '
        Me.Line775.Height = 0.1666667!
        Me.Line775.Left = 5.40625!
        Me.Line775.LineWeight = 0.0!
        Me.Line775.Name = "Line775"
        Me.Line775.Tag = ""
        Me.Line775.Top = 0.0!
        Me.Line775.Width = 0.0!
        Me.Line775.X1 = 5.40625!
        Me.Line775.X2 = 5.40625!
        Me.Line775.Y1 = 0.0!
        Me.Line775.Y2 = 0.1666667!
        '
        'Line777
        '
        Me.Line777.Height = 0.1666667!
        Me.Line777.Left = 5.458333!
        Me.Line777.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Line777.LineWeight = 0.0!
        Me.Line777.Name = "Line777"
        Me.Line777.Tag = ""
        Me.Line777.Top = 0.0!
        Me.Line777.Width = 0.0!
        Me.Line777.X1 = 5.458333!
        Me.Line777.X2 = 5.458333!
        Me.Line777.Y1 = 0.0!
        Me.Line777.Y2 = 0.1666667!
        '
        'Line789
        '
        Me.Line789.Height = 0.1666667!
        Me.Line789.Left = 7.5!
        Me.Line789.LineWeight = 0.0!
        Me.Line789.Name = "Line789"
        Me.Line789.Tag = ""
        Me.Line789.Top = 0.0!
        Me.Line789.Width = 0.0!
        Me.Line789.X1 = 7.5!
        Me.Line789.X2 = 7.5!
        Me.Line789.Y1 = 0.0!
        Me.Line789.Y2 = 0.1666667!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.0!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ProviderNameIDHeader
        '
        Me.ProviderNameIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761})
        Me.ProviderNameIDHeader.DataField = "ProviderID"
        Me.ProviderNameIDHeader.Height = 1.260383!
        Me.ProviderNameIDHeader.Name = "ProviderNameIDHeader"
        Me.ProviderNameIDHeader.Visible = False
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.5420001!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.458!
        Me.ProviderName.Width = 3.75!
        '
        'Text760
        '
        Me.Text760.DataField = "ProviderAddresses"
        Me.Text760.Height = 0.25!
        Me.Text760.Left = 0.5420001!
        Me.Text760.Name = "Text760"
        Me.Text760.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.Text760.Tag = ""
        Me.Text760.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.Text760.Top = 0.666!
        Me.Text760.Width = 3.75!
        '
        'Text761
        '
        Me.Text761.DataField = "ProviderCityStateZip"
        Me.Text761.Height = 0.2083333!
        Me.Text761.Left = 0.5420001!
        Me.Text761.Name = "Text761"
        Me.Text761.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.Text761.Tag = ""
        Me.Text761.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.Text761.Top = 0.8750001!
        Me.Text761.Width = 3.75!
        '
        'ProviderNameIDFooter
        '
        Me.ProviderNameIDFooter.Height = 0.0!
        Me.ProviderNameIDFooter.Name = "ProviderNameIDFooter"
        '
        'MonthHeader
        '
        Me.MonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box809, Me.Label589, Me.txtAgencyName, Me.txtAgencyPhone, Me.txtProviderAddress, Me.txtProviderName, Me.txtMonth, Me.Label481, Me.txtPrimaryParent, Me.Label480, Me.txtProviderPhone, Me.txtProgram, Me.Label494, Me.txtAgencyAddress, Me.txtAgencyCityStateZip, Me.txtProviderType, Me.Label585, Me.Label586, Me.txtProviderID, Me.Label600, Me.Label602, Me.Line603, Me.Line604, Me.Label607, Me.Label608, Me.Label610, Me.Label612, Me.Label614, Me.Label615, Me.Box672, Me.Label673, Me.txtProviderCityStateZip, Me.Line675, Me.txtChildName, Me.Label678, Me.txtDOB, Me.Label682, Me.txtChildID, Me.Label753, Me.Text471, Me.Label484, Me.Label754, Me.Text587, Me.Label670, Me.Text671, Me.Text86, Me.Label755, Me.txtMemo, Me.txtRegSun, Me.txtVacSun, Me.txtRegTue, Me.txtVacTue, Me.txtRegThu, Me.txtVacThu, Me.txtRegSat, Me.txtRegMon, Me.txtVacMon, Me.txtRegWed, Me.txtVacWed, Me.txtRegFri, Me.txtVacFri, Me.txtVacSat, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Label701, Me.Label732, Me.txtTotalRegSunHours, Me.txtTotalRegTueHours, Me.txtTotalRegThuHours, Me.txtTotalRegSatHours, Me.txtTotalRegMonHours, Me.txtTotalRegWedHours, Me.txtTotalRegFriHours, Me.txtTotalVacSunHours, Me.txtTotalVacTueHours, Me.txtTotalVacThuHours, Me.txtTotalVacSatHours, Me.txtTotalVacMonHours, Me.txtTotalVacWedHours, Me.txtTotalVacFriHours, Me.txtRegularRateType, Me.Line776, Me.Line784, Me.Line785, Me.Line791, Me.Line788, Me.Label796, Me.txtRegularLabel, Me.txtRegularRate, Me.Text806, Me.txtVacationLabel, Me.txtVacationRate, Me.Box445, Me.Barcode1, Me.Line2, Me.Line1})
        Me.MonthHeader.DataField = "Month"
        Me.MonthHeader.Height = 5.4375!
        Me.MonthHeader.Name = "MonthHeader"
        '
        'Box809
        '
        Me.Box809.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Box809.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box809.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Box809.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box809.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Box809.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box809.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Box809.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box809.Height = 0.4684167!
        Me.Box809.Left = 6.042!
        Me.Box809.Name = "Box809"
        Me.Box809.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box809.Tag = ""
        Me.Box809.Top = 2.75!
        Me.Box809.Width = 0.875!
        '
        'Label589
        '
        Me.Label589.Height = 0.1666667!
        Me.Label589.HyperLink = Nothing
        Me.Label589.Left = 4.208333!
        Me.Label589.Name = "Label589"
        Me.Label589.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label589.Tag = ""
        Me.Label589.Text = "Office notes:"
        Me.Label589.Top = 1.458333!
        Me.Label589.Width = 1.833333!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 0.0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.1666667!
        Me.txtAgencyName.Width = 1.833333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 0.0!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.txtAgencyPhone.Top = 0.6666667!
        Me.txtAgencyPhone.Width = 1.833333!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "ProviderAddresses"
        Me.txtProviderAddress.Height = 0.1666667!
        Me.txtProviderAddress.Left = 0.9166667!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.txtProviderAddress.Top = 1.875!
        Me.txtProviderAddress.Width = 2.75!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 0.9166667!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 1.708333!
        Me.txtProviderName.Width = 2.75!
        '
        'txtMonth
        '
        Me.txtMonth.DataField = "ServiceMonth"
        Me.txtMonth.Height = 0.1666667!
        Me.txtMonth.Left = 3.458333!
        Me.txtMonth.Name = "txtMonth"
        Me.txtMonth.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtMonth.Tag = ""
        Me.txtMonth.Text = "=[Month] & "" "" & [Year]"
        Me.txtMonth.Top = 0.0!
        Me.txtMonth.Width = 1.5!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 2.625!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Service Month:"
        Me.Label481.Top = 0.0!
        Me.Label481.Width = 0.8333333!
        '
        'txtPrimaryParent
        '
        Me.txtPrimaryParent.DataField = "FamilyName"
        Me.txtPrimaryParent.Height = 0.1666667!
        Me.txtPrimaryParent.Left = 0.7083333!
        Me.txtPrimaryParent.Name = "txtPrimaryParent"
        Me.txtPrimaryParent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParent.Tag = ""
        Me.txtPrimaryParent.Text = "=FixName([FamilyFirstName],[FamilyLastName],2)"
        Me.txtPrimaryParent.Top = 1.083333!
        Me.txtPrimaryParent.Width = 2.083333!
        '
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 0.1666667!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label480.Tag = ""
        Me.Label480.Text = "Parent:"
        Me.Label480.Top = 1.083333!
        Me.Label480.Width = 0.5416667!
        '
        'txtProviderPhone
        '
        Me.txtProviderPhone.DataField = "ProviderPhone"
        Me.txtProviderPhone.Height = 0.1666667!
        Me.txtProviderPhone.Left = 0.9166667!
        Me.txtProviderPhone.Name = "txtProviderPhone"
        Me.txtProviderPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtProviderPhone.Tag = ""
        Me.txtProviderPhone.Text = "=FormatField([ProviderPhone],""PhoneNumber"")"
        Me.txtProviderPhone.Top = 1.291667!
        Me.txtProviderPhone.Width = 1.625!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramCode"
        Me.txtProgram.Height = 0.1666667!
        Me.txtProgram.Left = 3.458333!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtProgram.Tag = ""
        Me.txtProgram.Text = "ProgramCode"
        Me.txtProgram.Top = 0.1666667!
        Me.txtProgram.Width = 1.5!
        '
        'Label494
        '
        Me.Label494.Height = 0.1666667!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 2.625!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Funding:"
        Me.Label494.Top = 0.1666667!
        Me.Label494.Width = 0.8333333!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 0.0!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.3333333!
        Me.txtAgencyAddress.Width = 1.833333!
        '
        'txtAgencyCityStateZip
        '
        Me.txtAgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Height = 0.1666667!
        Me.txtAgencyCityStateZip.Left = 0.0!
        Me.txtAgencyCityStateZip.Name = "txtAgencyCityStateZip"
        Me.txtAgencyCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyCityStateZip.Tag = ""
        Me.txtAgencyCityStateZip.Text = "=FixCityStateZip([AgencyCity],[AgencyState],[AgencyZipCode],True)"
        Me.txtAgencyCityStateZip.Top = 0.5!
        Me.txtAgencyCityStateZip.Width = 1.833333!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderTypeCode"
        Me.txtProviderType.Height = 0.1666667!
        Me.txtProviderType.Left = 1.708333!
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderTypeCode"
        Me.txtProviderType.Top = 1.458333!
        Me.txtProviderType.Width = 0.8333333!
        '
        'Label585
        '
        Me.Label585.Height = 0.1666667!
        Me.Label585.HyperLink = Nothing
        Me.Label585.Left = 0.9166667!
        Me.Label585.Name = "Label585"
        Me.Label585.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.Label585.Tag = ""
        Me.Label585.Text = "Type of Care:"
        Me.Label585.Top = 1.458333!
        Me.Label585.Width = 0.7291667!
        '
        'Label586
        '
        Me.Label586.Height = 0.1666667!
        Me.Label586.HyperLink = Nothing
        Me.Label586.Left = 2.625!
        Me.Label586.Name = "Label586"
        Me.Label586.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label586.Tag = ""
        Me.Label586.Text = "Provider ID:"
        Me.Label586.Top = 1.458333!
        Me.Label586.Width = 0.7291667!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = 3.40625!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 1.458333!
        Me.txtProviderID.Width = 0.6770833!
        '
        'Label600
        '
        Me.Label600.Height = 0.25!
        Me.Label600.HyperLink = Nothing
        Me.Label600.Left = 1.333333!
        Me.Label600.Name = "Label600"
        Me.Label600.Style = "color: Black; font-size: 7pt; font-style: italic; font-weight: normal; text-align:" &
    " center"
        Me.Label600.Tag = ""
        Me.Label600.Text = "To be used for Split Schedules"
        Me.Label600.Top = 4.927083!
        Me.Label600.Width = 1.635417!
        '
        'Label602
        '
        Me.Label602.Height = 0.25!
        Me.Label602.HyperLink = Nothing
        Me.Label602.Left = 4.791667!
        Me.Label602.Name = "Label602"
        Me.Label602.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label602.Tag = ""
        Me.Label602.Text = "Office" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "use only"
        Me.Label602.Top = 5.166667!
        Me.Label602.Width = 0.4166667!
        '
        'Line603
        '
        Me.Line603.Height = 0.5!
        Me.Line603.Left = 1.322917!
        Me.Line603.LineWeight = 0.0!
        Me.Line603.Name = "Line603"
        Me.Line603.Tag = ""
        Me.Line603.Top = 4.927083!
        Me.Line603.Width = 0.0!
        Me.Line603.X1 = 1.322917!
        Me.Line603.X2 = 1.322917!
        Me.Line603.Y1 = 4.927083!
        Me.Line603.Y2 = 5.427083!
        '
        'Line604
        '
        Me.Line604.Height = 0.5!
        Me.Line604.Left = 2.96875!
        Me.Line604.LineWeight = 0.0!
        Me.Line604.Name = "Line604"
        Me.Line604.Tag = ""
        Me.Line604.Top = 4.927083!
        Me.Line604.Width = 0.0!
        Me.Line604.X1 = 2.96875!
        Me.Line604.X2 = 2.96875!
        Me.Line604.Y1 = 4.927083!
        Me.Line604.Y2 = 5.427083!
        '
        'Label607
        '
        Me.Label607.Height = 0.25!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 0.0!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label607.Tag = ""
        Me.Label607.Text = "DATE"
        Me.Label607.Top = 5.177083!
        Me.Label607.Width = 0.5!
        '
        'Label608
        '
        Me.Label608.Height = 0.2395833!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 0.5!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label608.Tag = ""
        Me.Label608.Text = "Time In" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AM/PM"
        Me.Label608.Top = 5.177083!
        Me.Label608.Width = 0.8229167!
        '
        'Label610
        '
        Me.Label610.Height = 0.2395833!
        Me.Label610.HyperLink = Nothing
        Me.Label610.Left = 2.96875!
        Me.Label610.Name = "Label610"
        Me.Label610.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label610.Tag = ""
        Me.Label610.Text = "Time Out" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AM/PM"
        Me.Label610.Top = 5.177083!
        Me.Label610.Width = 0.8229167!
        '
        'Label612
        '
        Me.Label612.Height = 0.2395833!
        Me.Label612.HyperLink = Nothing
        Me.Label612.Left = 4.041667!
        Me.Label612.Name = "Label612"
        Me.Label612.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label612.Tag = ""
        Me.Label612.Text = "Absence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reason"
        Me.Label612.Top = 5.177083!
        Me.Label612.Width = 0.4166667!
        '
        'Label614
        '
        Me.Label614.Height = 0.2395833!
        Me.Label614.HyperLink = Nothing
        Me.Label614.Left = 1.322917!
        Me.Label614.Name = "Label614"
        Me.Label614.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label614.Tag = ""
        Me.Label614.Text = "Time Out" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AM/PM"
        Me.Label614.Top = 5.177083!
        Me.Label614.Width = 0.8229167!
        '
        'Label615
        '
        Me.Label615.Height = 0.2395833!
        Me.Label615.HyperLink = Nothing
        Me.Label615.Left = 2.145833!
        Me.Label615.Name = "Label615"
        Me.Label615.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label615.Tag = ""
        Me.Label615.Text = "Time In" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AM/PM"
        Me.Label615.Top = 5.177083!
        Me.Label615.Width = 0.8229167!
        '
        'Box672
        '
        Me.Box672.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box672.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box672.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box672.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box672.Height = 0.9166667!
        Me.Box672.Left = 4.208333!
        Me.Box672.Name = "Box672"
        Me.Box672.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box672.Tag = ""
        Me.Box672.Top = 1.458333!
        Me.Box672.Width = 3.125!
        '
        'Label673
        '
        Me.Label673.Height = 0.1666667!
        Me.Label673.HyperLink = Nothing
        Me.Label673.Left = 0.0!
        Me.Label673.Name = "Label673"
        Me.Label673.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label673.Tag = ""
        Me.Label673.Text = "Return to:"
        Me.Label673.Top = 0.0!
        Me.Label673.Width = 1.833333!
        '
        'txtProviderCityStateZip
        '
        Me.txtProviderCityStateZip.DataField = "ProviderCityStateZip"
        Me.txtProviderCityStateZip.Height = 0.1666667!
        Me.txtProviderCityStateZip.Left = 0.9166667!
        Me.txtProviderCityStateZip.Name = "txtProviderCityStateZip"
        Me.txtProviderCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderCityStateZip.Tag = ""
        Me.txtProviderCityStateZip.Text = "=FixCityStateZip([ProviderCity],[ProviderState],[ProviderZipCode])"
        Me.txtProviderCityStateZip.Top = 2.041667!
        Me.txtProviderCityStateZip.Width = 2.75!
        '
        'Line675
        '
        Me.Line675.Height = 0.0!
        Me.Line675.Left = 0.0!
        Me.Line675.LineWeight = 1.0!
        Me.Line675.Name = "Line675"
        Me.Line675.Tag = ""
        Me.Line675.Top = 1.27!
        Me.Line675.Width = 7.5!
        Me.Line675.X1 = 0.0!
        Me.Line675.X2 = 7.5!
        Me.Line675.Y1 = 1.27!
        Me.Line675.Y2 = 1.27!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 3.416667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "=FixName([ChildFirstName],[ChildLastName],2)"
        Me.txtChildName.Top = 1.083333!
        Me.txtChildName.Width = 1.583333!
        '
        'Label678
        '
        Me.Label678.Height = 0.1666667!
        Me.Label678.HyperLink = Nothing
        Me.Label678.Left = 2.958333!
        Me.Label678.Name = "Label678"
        Me.Label678.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label678.Tag = ""
        Me.Label678.Text = "Child:"
        Me.Label678.Top = 1.083333!
        Me.Label678.Width = 0.4583333!
        '
        'txtDOB
        '
        Me.txtDOB.DataField = "BirthDate"
        Me.txtDOB.Height = 0.1666667!
        Me.txtDOB.Left = 6.676833!
        Me.txtDOB.Name = "txtDOB"
        Me.txtDOB.OutputFormat = resources.GetString("txtDOB.OutputFormat")
        Me.txtDOB.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtDOB.Tag = ""
        Me.txtDOB.Text = "BirthDate"
        Me.txtDOB.Top = 1.041667!
        Me.txtDOB.Width = 0.7501672!
        '
        'Label682
        '
        Me.Label682.Height = 0.1666667!
        Me.Label682.HyperLink = Nothing
        Me.Label682.Left = 6.343!
        Me.Label682.Name = "Label682"
        Me.Label682.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label682.Tag = ""
        Me.Label682.Text = "DOB:"
        Me.Label682.Top = 1.042!
        Me.Label682.Width = 0.3333333!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 3.416667!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.9166667!
        Me.txtChildID.Width = 0.5!
        '
        'Label753
        '
        Me.Label753.Height = 0.1666667!
        Me.Label753.HyperLink = Nothing
        Me.Label753.Left = 2.958333!
        Me.Label753.Name = "Label753"
        Me.Label753.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label753.Tag = ""
        Me.Label753.Text = "Child ID:"
        Me.Label753.Top = 0.9166667!
        Me.Label753.Width = 0.4583333!
        '
        'Text471
        '
        Me.Text471.DataField = "ChildAge"
        Me.Text471.Height = 0.1666667!
        Me.Text471.Left = 5.541667!
        Me.Text471.Name = "Text471"
        Me.Text471.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text471.Tag = ""
        Me.Text471.Text = "ChildAge"
        Me.Text471.Top = 1.041667!
        Me.Text471.Width = 0.8013333!
        '
        'Label484
        '
        Me.Label484.Height = 0.1666667!
        Me.Label484.HyperLink = Nothing
        Me.Label484.Left = 5.25!
        Me.Label484.Name = "Label484"
        Me.Label484.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label484.Tag = ""
        Me.Label484.Text = "Age:"
        Me.Label484.Top = 1.041667!
        Me.Label484.Width = 0.2916667!
        '
        'Label754
        '
        Me.Label754.Height = 0.1666667!
        Me.Label754.HyperLink = Nothing
        Me.Label754.Left = 5.25!
        Me.Label754.Name = "Label754"
        Me.Label754.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label754.Tag = ""
        Me.Label754.Text = "Schedule:"
        Me.Label754.Top = 0.875!
        Me.Label754.Width = 0.5416667!
        '
        'Text587
        '
        Me.Text587.DataField = "ScheduleID"
        Me.Text587.Height = 0.1666667!
        Me.Text587.Left = 5.791667!
        Me.Text587.Name = "Text587"
        Me.Text587.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text587.Tag = ""
        Me.Text587.Text = "ScheduleID"
        Me.Text587.Top = 0.875!
        Me.Text587.Width = 1.291667!
        '
        'Label670
        '
        Me.Label670.Height = 0.1666667!
        Me.Label670.HyperLink = Nothing
        Me.Label670.Left = 0.1666667!
        Me.Label670.Name = "Label670"
        Me.Label670.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label670.Tag = ""
        Me.Label670.Text = "Parent ID:"
        Me.Label670.Top = 0.9166667!
        Me.Label670.Width = 0.5416667!
        '
        'Text671
        '
        Me.Text671.DataField = "FamilyID"
        Me.Text671.Height = 0.1666667!
        Me.Text671.Left = 0.7083333!
        Me.Text671.Name = "Text671"
        Me.Text671.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Text671.Tag = ""
        Me.Text671.Text = "FamilyID"
        Me.Text671.Top = 0.9166667!
        Me.Text671.Width = 1.3125!
        '
        'Text86
        '
        Me.Text86.DataField = "TimeSheetID"
        Me.Text86.Height = 0.1666667!
        Me.Text86.Left = 5.698!
        Me.Text86.Name = "Text86"
        Me.Text86.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text86.Tag = ""
        Me.Text86.Text = "TimeSheetID"
        Me.Text86.Top = 0.173!
        Me.Text86.Width = 1.458!
        '
        'Label755
        '
        Me.Label755.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label755.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label755.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label755.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label755.Height = 0.1770833!
        Me.Label755.HyperLink = Nothing
        Me.Label755.Left = 0.0!
        Me.Label755.Name = "Label755"
        Me.Label755.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label755.Tag = ""
        Me.Label755.Text = "Child must be Timed-in at the time of arrival and Timed-out at the time of departu" &
    "re using actual times."
        Me.Label755.Top = 4.666667!
        Me.Label755.Width = 7.5!
        '
        'txtMemo
        '
        Me.txtMemo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.CanGrow = False
        Me.txtMemo.DataField = "Memo"
        Me.txtMemo.Height = 0.8125!
        Me.txtMemo.Left = 0.0!
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtMemo.Tag = ""
        Me.txtMemo.Text = "Memo"
        Me.txtMemo.Top = 2.510417!
        Me.txtMemo.Width = 7.5!
        '
        'txtRegSun
        '
        Me.txtRegSun.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegSun.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegSun.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegSun.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegSun.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegSun.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegSun.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegSun.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegSun.DataField = "RegSun"
        Me.txtRegSun.Height = 0.3020833!
        Me.txtRegSun.Left = 0.5!
        Me.txtRegSun.Name = "txtRegSun"
        Me.txtRegSun.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtRegSun.Tag = ""
        Me.txtRegSun.Text = "RegSun"
        Me.txtRegSun.Top = 3.65625!
        Me.txtRegSun.Width = 0.875!
        '
        'txtVacSun
        '
        Me.txtVacSun.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacSun.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacSun.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacSun.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacSun.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacSun.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacSun.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacSun.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacSun.DataField = "VacSun"
        Me.txtVacSun.Height = 0.3020833!
        Me.txtVacSun.Left = 0.5!
        Me.txtVacSun.Name = "txtVacSun"
        Me.txtVacSun.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtVacSun.Tag = ""
        Me.txtVacSun.Text = "VacSun"
        Me.txtVacSun.Top = 4.125!
        Me.txtVacSun.Width = 0.875!
        '
        'txtRegTue
        '
        Me.txtRegTue.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegTue.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegTue.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegTue.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegTue.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegTue.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegTue.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegTue.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegTue.DataField = "RegTue"
        Me.txtRegTue.Height = 0.3020833!
        Me.txtRegTue.Left = 2.25!
        Me.txtRegTue.Name = "txtRegTue"
        Me.txtRegTue.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtRegTue.Tag = ""
        Me.txtRegTue.Text = "RegTue"
        Me.txtRegTue.Top = 3.65625!
        Me.txtRegTue.Width = 0.875!
        '
        'txtVacTue
        '
        Me.txtVacTue.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacTue.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacTue.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacTue.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacTue.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacTue.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacTue.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacTue.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacTue.DataField = "VacTue"
        Me.txtVacTue.Height = 0.3020833!
        Me.txtVacTue.Left = 2.25!
        Me.txtVacTue.Name = "txtVacTue"
        Me.txtVacTue.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtVacTue.Tag = ""
        Me.txtVacTue.Text = "VacTue"
        Me.txtVacTue.Top = 4.125!
        Me.txtVacTue.Width = 0.875!
        '
        'txtRegThu
        '
        Me.txtRegThu.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegThu.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegThu.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegThu.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegThu.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegThu.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegThu.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegThu.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegThu.DataField = "RegThu"
        Me.txtRegThu.Height = 0.3020833!
        Me.txtRegThu.Left = 4.0!
        Me.txtRegThu.Name = "txtRegThu"
        Me.txtRegThu.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtRegThu.Tag = ""
        Me.txtRegThu.Text = "RegThu"
        Me.txtRegThu.Top = 3.65625!
        Me.txtRegThu.Width = 0.875!
        '
        'txtVacThu
        '
        Me.txtVacThu.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacThu.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacThu.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacThu.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacThu.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacThu.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacThu.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacThu.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacThu.DataField = "VacThu"
        Me.txtVacThu.Height = 0.3020833!
        Me.txtVacThu.Left = 4.0!
        Me.txtVacThu.Name = "txtVacThu"
        Me.txtVacThu.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtVacThu.Tag = ""
        Me.txtVacThu.Text = "VacThu"
        Me.txtVacThu.Top = 4.125!
        Me.txtVacThu.Width = 0.875!
        '
        'txtRegSat
        '
        Me.txtRegSat.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegSat.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegSat.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegSat.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegSat.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegSat.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegSat.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegSat.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegSat.DataField = "RegSat"
        Me.txtRegSat.Height = 0.3020833!
        Me.txtRegSat.Left = 5.75!
        Me.txtRegSat.Name = "txtRegSat"
        Me.txtRegSat.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtRegSat.Tag = ""
        Me.txtRegSat.Text = "RegSat"
        Me.txtRegSat.Top = 3.656!
        Me.txtRegSat.Width = 0.875!
        '
        'txtRegMon
        '
        Me.txtRegMon.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegMon.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegMon.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegMon.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegMon.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegMon.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegMon.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegMon.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegMon.DataField = "RegMon"
        Me.txtRegMon.Height = 0.3020833!
        Me.txtRegMon.Left = 1.375!
        Me.txtRegMon.Name = "txtRegMon"
        Me.txtRegMon.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtRegMon.Tag = ""
        Me.txtRegMon.Text = "RegMon"
        Me.txtRegMon.Top = 3.655555!
        Me.txtRegMon.Width = 0.875!
        '
        'txtVacMon
        '
        Me.txtVacMon.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacMon.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacMon.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacMon.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacMon.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacMon.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacMon.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacMon.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacMon.DataField = "VacMon"
        Me.txtVacMon.Height = 0.3020833!
        Me.txtVacMon.Left = 1.375!
        Me.txtVacMon.Name = "txtVacMon"
        Me.txtVacMon.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtVacMon.Tag = ""
        Me.txtVacMon.Text = "VacMon"
        Me.txtVacMon.Top = 4.125!
        Me.txtVacMon.Width = 0.875!
        '
        'txtRegWed
        '
        Me.txtRegWed.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegWed.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegWed.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegWed.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegWed.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegWed.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegWed.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegWed.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegWed.DataField = "RegWed"
        Me.txtRegWed.Height = 0.3020833!
        Me.txtRegWed.Left = 3.125!
        Me.txtRegWed.Name = "txtRegWed"
        Me.txtRegWed.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtRegWed.Tag = ""
        Me.txtRegWed.Text = "RegWed"
        Me.txtRegWed.Top = 3.65625!
        Me.txtRegWed.Width = 0.875!
        '
        'txtVacWed
        '
        Me.txtVacWed.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacWed.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacWed.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacWed.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacWed.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacWed.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacWed.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacWed.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacWed.DataField = "VacWed"
        Me.txtVacWed.Height = 0.3020833!
        Me.txtVacWed.Left = 3.125!
        Me.txtVacWed.Name = "txtVacWed"
        Me.txtVacWed.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtVacWed.Tag = ""
        Me.txtVacWed.Text = "VacWed"
        Me.txtVacWed.Top = 4.125!
        Me.txtVacWed.Width = 0.875!
        '
        'txtRegFri
        '
        Me.txtRegFri.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegFri.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFri.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegFri.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFri.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegFri.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFri.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegFri.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFri.DataField = "RegFri"
        Me.txtRegFri.Height = 0.3020833!
        Me.txtRegFri.Left = 4.875!
        Me.txtRegFri.Name = "txtRegFri"
        Me.txtRegFri.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtRegFri.Tag = ""
        Me.txtRegFri.Text = "RegFri"
        Me.txtRegFri.Top = 3.65625!
        Me.txtRegFri.Width = 0.875!
        '
        'txtVacFri
        '
        Me.txtVacFri.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacFri.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacFri.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacFri.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacFri.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacFri.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacFri.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacFri.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacFri.DataField = "VacFri"
        Me.txtVacFri.Height = 0.3020833!
        Me.txtVacFri.Left = 4.875!
        Me.txtVacFri.Name = "txtVacFri"
        Me.txtVacFri.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtVacFri.Tag = ""
        Me.txtVacFri.Text = "VacFri"
        Me.txtVacFri.Top = 4.125!
        Me.txtVacFri.Width = 0.875!
        '
        'txtVacSat
        '
        Me.txtVacSat.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacSat.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacSat.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacSat.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacSat.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacSat.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacSat.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtVacSat.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacSat.DataField = "VacSat"
        Me.txtVacSat.Height = 0.3020833!
        Me.txtVacSat.Left = 5.75!
        Me.txtVacSat.Name = "txtVacSat"
        Me.txtVacSat.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtVacSat.Tag = ""
        Me.txtVacSat.Text = "VacSat"
        Me.txtVacSat.Top = 4.125!
        Me.txtVacSat.Width = 0.875!
        '
        'Label464
        '
        Me.Label464.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label464.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label464.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label464.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label464.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label464.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label464.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label464.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label464.Height = 0.1666667!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 1.375!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label464.Tag = ""
        Me.Label464.Text = "Mon"
        Me.Label464.Top = 3.489583!
        Me.Label464.Width = 0.875!
        '
        'Label465
        '
        Me.Label465.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label465.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label465.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label465.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label465.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label465.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label465.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label465.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label465.Height = 0.1666667!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 2.25!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label465.Tag = ""
        Me.Label465.Text = "Tue"
        Me.Label465.Top = 3.489583!
        Me.Label465.Width = 0.875!
        '
        'Label466
        '
        Me.Label466.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label466.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label466.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label466.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label466.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label466.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label466.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label466.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label466.Height = 0.1666667!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 3.125!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label466.Tag = ""
        Me.Label466.Text = "Wed"
        Me.Label466.Top = 3.489583!
        Me.Label466.Width = 0.875!
        '
        'Label467
        '
        Me.Label467.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label467.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label467.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label467.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label467.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label467.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label467.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label467.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label467.Height = 0.1666667!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 4.0!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label467.Tag = ""
        Me.Label467.Text = "Thu"
        Me.Label467.Top = 3.489583!
        Me.Label467.Width = 0.875!
        '
        'Label468
        '
        Me.Label468.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label468.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label468.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label468.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label468.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label468.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label468.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label468.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label468.Height = 0.1666667!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 4.875!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label468.Tag = ""
        Me.Label468.Text = "Fri"
        Me.Label468.Top = 3.489583!
        Me.Label468.Width = 0.875!
        '
        'Label469
        '
        Me.Label469.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label469.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label469.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label469.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label469.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label469.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label469.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label469.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label469.Height = 0.1666667!
        Me.Label469.HyperLink = Nothing
        Me.Label469.Left = 5.75!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label469.Tag = ""
        Me.Label469.Text = "Sat"
        Me.Label469.Top = 3.489583!
        Me.Label469.Width = 0.875!
        '
        'Label470
        '
        Me.Label470.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label470.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label470.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label470.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label470.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label470.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label470.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label470.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label470.Height = 0.1666667!
        Me.Label470.HyperLink = Nothing
        Me.Label470.Left = 0.5!
        Me.Label470.Name = "Label470"
        Me.Label470.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label470.Tag = ""
        Me.Label470.Text = "Sun"
        Me.Label470.Top = 3.489583!
        Me.Label470.Width = 0.875!
        '
        'Label701
        '
        Me.Label701.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label701.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label701.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label701.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label701.Height = 0.46875!
        Me.Label701.HyperLink = Nothing
        Me.Label701.Left = 0.0!
        Me.Label701.Name = "Label701"
        Me.Label701.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label701.Tag = ""
        Me.Label701.Text = "Regular Schedule"
        Me.Label701.Top = 3.65625!
        Me.Label701.Width = 0.5!
        '
        'Label732
        '
        Me.Label732.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label732.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label732.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label732.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label732.Height = 0.4680555!
        Me.Label732.HyperLink = Nothing
        Me.Label732.Left = 0.0!
        Me.Label732.Name = "Label732"
        Me.Label732.Style = "background-color: White; color: Black; font-size: 7.5pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
        Me.Label732.Tag = ""
        Me.Label732.Text = "VacationSchedule"
        Me.Label732.Top = 4.125!
        Me.Label732.Width = 0.5!
        '
        'txtTotalRegSunHours
        '
        Me.txtTotalRegSunHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegSunHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegSunHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegSunHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegSunHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegSunHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegSunHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegSunHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegSunHours.DataField = "rSunHours"
        Me.txtTotalRegSunHours.Height = 0.1666667!
        Me.txtTotalRegSunHours.Left = 0.5!
        Me.txtTotalRegSunHours.Name = "txtTotalRegSunHours"
        Me.txtTotalRegSunHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalRegSunHours.Tag = ""
        Me.txtTotalRegSunHours.Text = "rSunHours"
        Me.txtTotalRegSunHours.Top = 3.958333!
        Me.txtTotalRegSunHours.Width = 0.875!
        '
        'txtTotalRegTueHours
        '
        Me.txtTotalRegTueHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegTueHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegTueHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegTueHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegTueHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegTueHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegTueHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegTueHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegTueHours.DataField = "rTueHours"
        Me.txtTotalRegTueHours.Height = 0.1666667!
        Me.txtTotalRegTueHours.Left = 2.25!
        Me.txtTotalRegTueHours.Name = "txtTotalRegTueHours"
        Me.txtTotalRegTueHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalRegTueHours.Tag = ""
        Me.txtTotalRegTueHours.Text = "rTueHours"
        Me.txtTotalRegTueHours.Top = 3.958333!
        Me.txtTotalRegTueHours.Width = 0.875!
        '
        'txtTotalRegThuHours
        '
        Me.txtTotalRegThuHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegThuHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegThuHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegThuHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegThuHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegThuHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegThuHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegThuHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegThuHours.DataField = "rThuHours"
        Me.txtTotalRegThuHours.Height = 0.1666667!
        Me.txtTotalRegThuHours.Left = 4.0!
        Me.txtTotalRegThuHours.Name = "txtTotalRegThuHours"
        Me.txtTotalRegThuHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalRegThuHours.Tag = ""
        Me.txtTotalRegThuHours.Text = "rThuHours"
        Me.txtTotalRegThuHours.Top = 3.958333!
        Me.txtTotalRegThuHours.Width = 0.875!
        '
        'txtTotalRegSatHours
        '
        Me.txtTotalRegSatHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegSatHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegSatHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegSatHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegSatHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegSatHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegSatHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegSatHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegSatHours.DataField = "rSatHours"
        Me.txtTotalRegSatHours.Height = 0.1666667!
        Me.txtTotalRegSatHours.Left = 5.75!
        Me.txtTotalRegSatHours.Name = "txtTotalRegSatHours"
        Me.txtTotalRegSatHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalRegSatHours.Tag = ""
        Me.txtTotalRegSatHours.Text = "rSatHours"
        Me.txtTotalRegSatHours.Top = 3.958333!
        Me.txtTotalRegSatHours.Width = 0.875!
        '
        'txtTotalRegMonHours
        '
        Me.txtTotalRegMonHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegMonHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegMonHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegMonHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegMonHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegMonHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegMonHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegMonHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegMonHours.DataField = "rMonHours"
        Me.txtTotalRegMonHours.Height = 0.1666667!
        Me.txtTotalRegMonHours.Left = 1.375!
        Me.txtTotalRegMonHours.Name = "txtTotalRegMonHours"
        Me.txtTotalRegMonHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalRegMonHours.Tag = ""
        Me.txtTotalRegMonHours.Text = "rMonHours"
        Me.txtTotalRegMonHours.Top = 3.958333!
        Me.txtTotalRegMonHours.Width = 0.875!
        '
        'txtTotalRegWedHours
        '
        Me.txtTotalRegWedHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegWedHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegWedHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegWedHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegWedHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegWedHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegWedHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegWedHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegWedHours.DataField = "rWedHours"
        Me.txtTotalRegWedHours.Height = 0.1666667!
        Me.txtTotalRegWedHours.Left = 3.125!
        Me.txtTotalRegWedHours.Name = "txtTotalRegWedHours"
        Me.txtTotalRegWedHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalRegWedHours.Tag = ""
        Me.txtTotalRegWedHours.Text = "rWedHours"
        Me.txtTotalRegWedHours.Top = 3.958333!
        Me.txtTotalRegWedHours.Width = 0.875!
        '
        'txtTotalRegFriHours
        '
        Me.txtTotalRegFriHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegFriHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegFriHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegFriHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegFriHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegFriHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegFriHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegFriHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegFriHours.DataField = "rFriHours"
        Me.txtTotalRegFriHours.Height = 0.1666667!
        Me.txtTotalRegFriHours.Left = 4.875!
        Me.txtTotalRegFriHours.Name = "txtTotalRegFriHours"
        Me.txtTotalRegFriHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalRegFriHours.Tag = ""
        Me.txtTotalRegFriHours.Text = "rFriHours"
        Me.txtTotalRegFriHours.Top = 3.958333!
        Me.txtTotalRegFriHours.Width = 0.875!
        '
        'txtTotalVacSunHours
        '
        Me.txtTotalVacSunHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSunHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSunHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSunHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSunHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSunHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSunHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSunHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSunHours.DataField = "vSunHours"
        Me.txtTotalVacSunHours.Height = 0.1666667!
        Me.txtTotalVacSunHours.Left = 0.5!
        Me.txtTotalVacSunHours.Name = "txtTotalVacSunHours"
        Me.txtTotalVacSunHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalVacSunHours.Tag = ""
        Me.txtTotalVacSunHours.Text = "vSunHours"
        Me.txtTotalVacSunHours.Top = 4.427083!
        Me.txtTotalVacSunHours.Width = 0.875!
        '
        'txtTotalVacTueHours
        '
        Me.txtTotalVacTueHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacTueHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacTueHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacTueHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacTueHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacTueHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacTueHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacTueHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacTueHours.DataField = "vTueHours"
        Me.txtTotalVacTueHours.Height = 0.1666667!
        Me.txtTotalVacTueHours.Left = 2.25!
        Me.txtTotalVacTueHours.Name = "txtTotalVacTueHours"
        Me.txtTotalVacTueHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalVacTueHours.Tag = ""
        Me.txtTotalVacTueHours.Text = "vTueHours"
        Me.txtTotalVacTueHours.Top = 4.427083!
        Me.txtTotalVacTueHours.Width = 0.875!
        '
        'txtTotalVacThuHours
        '
        Me.txtTotalVacThuHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacThuHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacThuHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacThuHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacThuHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacThuHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacThuHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacThuHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacThuHours.DataField = "vThuHours"
        Me.txtTotalVacThuHours.Height = 0.1666667!
        Me.txtTotalVacThuHours.Left = 4.0!
        Me.txtTotalVacThuHours.Name = "txtTotalVacThuHours"
        Me.txtTotalVacThuHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalVacThuHours.Tag = ""
        Me.txtTotalVacThuHours.Text = "vThuHours"
        Me.txtTotalVacThuHours.Top = 4.427083!
        Me.txtTotalVacThuHours.Width = 0.875!
        '
        'txtTotalVacSatHours
        '
        Me.txtTotalVacSatHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSatHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSatHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSatHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSatHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSatHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSatHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSatHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSatHours.DataField = "vSatHours"
        Me.txtTotalVacSatHours.Height = 0.1666667!
        Me.txtTotalVacSatHours.Left = 5.75!
        Me.txtTotalVacSatHours.Name = "txtTotalVacSatHours"
        Me.txtTotalVacSatHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalVacSatHours.Tag = ""
        Me.txtTotalVacSatHours.Text = "vSatHours"
        Me.txtTotalVacSatHours.Top = 4.427083!
        Me.txtTotalVacSatHours.Width = 0.875!
        '
        'txtTotalVacMonHours
        '
        Me.txtTotalVacMonHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacMonHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacMonHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacMonHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacMonHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacMonHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacMonHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacMonHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacMonHours.DataField = "vMonHours"
        Me.txtTotalVacMonHours.Height = 0.1666667!
        Me.txtTotalVacMonHours.Left = 1.375!
        Me.txtTotalVacMonHours.Name = "txtTotalVacMonHours"
        Me.txtTotalVacMonHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalVacMonHours.Tag = ""
        Me.txtTotalVacMonHours.Text = "vMonHours"
        Me.txtTotalVacMonHours.Top = 4.427083!
        Me.txtTotalVacMonHours.Width = 0.875!
        '
        'txtTotalVacWedHours
        '
        Me.txtTotalVacWedHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacWedHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacWedHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacWedHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacWedHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacWedHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacWedHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacWedHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacWedHours.DataField = "vWedHours"
        Me.txtTotalVacWedHours.Height = 0.1666667!
        Me.txtTotalVacWedHours.Left = 3.125!
        Me.txtTotalVacWedHours.Name = "txtTotalVacWedHours"
        Me.txtTotalVacWedHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalVacWedHours.Tag = ""
        Me.txtTotalVacWedHours.Text = "vWedHours"
        Me.txtTotalVacWedHours.Top = 4.427083!
        Me.txtTotalVacWedHours.Width = 0.875!
        '
        'txtTotalVacFriHours
        '
        Me.txtTotalVacFriHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacFriHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacFriHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacFriHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacFriHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacFriHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacFriHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacFriHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacFriHours.DataField = "vFriHours"
        Me.txtTotalVacFriHours.Height = 0.1666667!
        Me.txtTotalVacFriHours.Left = 4.875!
        Me.txtTotalVacFriHours.Name = "txtTotalVacFriHours"
        Me.txtTotalVacFriHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalVacFriHours.Tag = ""
        Me.txtTotalVacFriHours.Text = "vFriHours"
        Me.txtTotalVacFriHours.Top = 4.427083!
        Me.txtTotalVacFriHours.Width = 0.875!
        '
        'txtRegularRateType
        '
        Me.txtRegularRateType.DataField = "RegularRateType"
        Me.txtRegularRateType.Height = 0.1666667!
        Me.txtRegularRateType.Left = 6.791667!
        Me.txtRegularRateType.Name = "txtRegularRateType"
        Me.txtRegularRateType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; ddo-char-set: 1"
        Me.txtRegularRateType.Tag = ""
        Me.txtRegularRateType.Text = "RegularRateType"
        Me.txtRegularRateType.Top = 3.875!
        Me.txtRegularRateType.Width = 0.6354167!
        '
        'Line776
        '
        Me.Line776.Height = 0.59375!
        Me.Line776.Left = 5.458333!
        Me.Line776.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Line776.LineWeight = 0.0!
        Me.Line776.Name = "Line776"
        Me.Line776.Tag = ""
        Me.Line776.Top = 4.84375!
        Me.Line776.Width = 0.0!
        Me.Line776.X1 = 5.458333!
        Me.Line776.X2 = 5.458333!
        Me.Line776.Y1 = 4.84375!
        Me.Line776.Y2 = 5.4375!
        '
        'Line784
        '
        Me.Line784.Height = 0.0!
        Me.Line784.Left = 0.0!
        Me.Line784.LineWeight = 0.0!
        Me.Line784.Name = "Line784"
        Me.Line784.Tag = ""
        Me.Line784.Top = 3.489583!
        Me.Line784.Width = 0.5!
        Me.Line784.X1 = 0.0!
        Me.Line784.X2 = 0.5!
        Me.Line784.Y1 = 3.489583!
        Me.Line784.Y2 = 3.489583!
        '
        'Line785
        '
        Me.Line785.Height = 0.0003328323!
        Me.Line785.Left = 1.322917!
        Me.Line785.LineWeight = 0.0!
        Me.Line785.Name = "Line785"
        Me.Line785.Tag = ""
        Me.Line785.Top = 4.916667!
        Me.Line785.Width = 1.645833!
        Me.Line785.X1 = 1.322917!
        Me.Line785.X2 = 2.96875!
        Me.Line785.Y1 = 4.917!
        Me.Line785.Y2 = 4.916667!
        '
        'Line791
        '
        Me.Line791.Height = 2.15625!
        Me.Line791.Left = 0.0!
        Me.Line791.LineWeight = 0.0!
        Me.Line791.Name = "Line791"
        Me.Line791.Tag = ""
        Me.Line791.Top = 3.260417!
        Me.Line791.Width = 0.0!
        Me.Line791.X1 = 0.0!
        Me.Line791.X2 = 0.0!
        Me.Line791.Y1 = 3.260417!
        Me.Line791.Y2 = 5.416667!
        '
        'Line788
        '
        Me.Line788.Height = 2.170139!
        Me.Line788.Left = 7.5!
        Me.Line788.LineColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line788.LineWeight = 0.0!
        Me.Line788.Name = "Line788"
        Me.Line788.Tag = ""
        Me.Line788.Top = 3.259722!
        Me.Line788.Width = 0.0!
        Me.Line788.X1 = 7.5!
        Me.Line788.X2 = 7.5!
        Me.Line788.Y1 = 3.259722!
        Me.Line788.Y2 = 5.429861!
        '
        'Label796
        '
        Me.Label796.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label796.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label796.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label796.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label796.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label796.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label796.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label796.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label796.Height = 0.1659722!
        Me.Label796.HyperLink = Nothing
        Me.Label796.Left = 6.625!
        Me.Label796.Name = "Label796"
        Me.Label796.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label796.Tag = ""
        Me.Label796.Text = "Other rates may apply"
        Me.Label796.Top = 3.489583!
        Me.Label796.Width = 0.875!
        '
        'txtRegularLabel
        '
        Me.txtRegularLabel.DataField = "RegularRateTypeMontly"
        Me.txtRegularLabel.Height = 0.1666667!
        Me.txtRegularLabel.Left = 6.667361!
        Me.txtRegularLabel.Name = "txtRegularLabel"
        Me.txtRegularLabel.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtRegularLabel.Tag = ""
        Me.txtRegularLabel.Text = "RegularRateTypeMontly"
        Me.txtRegularLabel.Top = 3.708333!
        Me.txtRegularLabel.Width = 0.1979167!
        '
        'txtRegularRate
        '
        Me.txtRegularRate.DataField = "RegularRate"
        Me.txtRegularRate.Height = 0.1770833!
        Me.txtRegularRate.Left = 6.875!
        Me.txtRegularRate.Name = "txtRegularRate"
        Me.txtRegularRate.OutputFormat = resources.GetString("txtRegularRate.OutputFormat")
        Me.txtRegularRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtRegularRate.Tag = ""
        Me.txtRegularRate.Text = "RegularRate"
        Me.txtRegularRate.Top = 3.708333!
        Me.txtRegularRate.Width = 0.5729167!
        '
        'Text806
        '
        Me.Text806.DataField = "VacationRateType"
        Me.Text806.Height = 0.1666667!
        Me.Text806.Left = 6.791667!
        Me.Text806.Name = "Text806"
        Me.Text806.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.Text806.Tag = ""
        Me.Text806.Text = "VacationRateType"
        Me.Text806.Top = 4.333333!
        Me.Text806.Width = 0.6354167!
        '
        'txtVacationLabel
        '
        Me.txtVacationLabel.DataField = "VacationRateTypeMontly"
        Me.txtVacationLabel.Height = 0.1666667!
        Me.txtVacationLabel.Left = 6.667361!
        Me.txtVacationLabel.Name = "txtVacationLabel"
        Me.txtVacationLabel.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtVacationLabel.Tag = ""
        Me.txtVacationLabel.Text = "VacationRateTypeMontly"
        Me.txtVacationLabel.Top = 4.166667!
        Me.txtVacationLabel.Width = 0.1979167!
        '
        'txtVacationRate
        '
        Me.txtVacationRate.DataField = "VacationRate"
        Me.txtVacationRate.Height = 0.1770833!
        Me.txtVacationRate.Left = 6.875!
        Me.txtVacationRate.Name = "txtVacationRate"
        Me.txtVacationRate.OutputFormat = resources.GetString("txtVacationRate.OutputFormat")
        Me.txtVacationRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtVacationRate.Tag = ""
        Me.txtVacationRate.Text = "VacationRate"
        Me.txtVacationRate.Top = 4.166667!
        Me.txtVacationRate.Width = 0.5729167!
        '
        'Box445
        '
        Me.Box445.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box445.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Height = 0.01041667!
        Me.Box445.Left = 0.0!
        Me.Box445.Name = "Box445"
        Me.Box445.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box445.Tag = ""
        Me.Box445.Top = 5.416667!
        Me.Box445.Width = 5.395833!
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "Barcode"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.146!
        Me.Barcode1.Left = 5.698!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0.0!
        Me.Barcode1.QuietZoneLeft = 0.0!
        Me.Barcode1.QuietZoneRight = 0.0!
        Me.Barcode1.QuietZoneTop = 0.0!
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.0!
        Me.Barcode1.Width = 1.458!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 6.625!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 4.125!
        Me.Line2.Width = 0.875!
        Me.Line2.X1 = 6.625!
        Me.Line2.X2 = 7.5!
        Me.Line2.Y1 = 4.125!
        Me.Line2.Y2 = 4.125!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 6.625!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 4.594!
        Me.Line1.Width = 0.875!
        Me.Line1.X1 = 6.625!
        Me.Line1.X2 = 7.5!
        Me.Line1.Y1 = 4.594!
        Me.Line1.Y2 = 4.594!
        '
        'MonthFooter
        '
        Me.MonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label539, Me.Label541, Me.Label633, Me.Line664, Me.Box665, Me.txtScheduleStartDate, Me.Label684, Me.Line687, Me.Line693, Me.Line695, Me.Line698, Me.Label669, Me.Label756, Me.Label757, Me.Line764, Me.Line765, Me.Line766, Me.Label769, Me.Label770, Me.Label771, Me.Text778, Me.Label779, Me.Line790, Me.Line793, Me.Line794, Me.Line795, Me.Line811, Me.Line537, Me.Line538, Me.TextBox1, Me.Label1})
        Me.MonthFooter.Height = 2.6667!
        Me.MonthFooter.Name = "MonthFooter"
        Me.MonthFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label539
        '
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 4.25!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Provider Signature"
        Me.Label539.Top = 1.166667!
        Me.Label539.Width = 2.458333!
        '
        'Label541
        '
        Me.Label541.Height = 0.1666667!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 0.0!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Parent Signature"
        Me.Label541.Top = 1.166667!
        Me.Label541.Width = 1.166667!
        '
        'Label633
        '
        Me.Label633.Height = 0.1666667!
        Me.Label633.HyperLink = Nothing
        Me.Label633.Left = 2.296528!
        Me.Label633.Name = "Label633"
        Me.Label633.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label633.Tag = ""
        Me.Label633.Text = "Reimbursement Calculation Use Only (OFFICE USE)"
        Me.Label633.Top = 1.479167!
        Me.Label633.Width = 2.885417!
        '
        'Line664
        '
        Me.Line664.Height = 0.0!
        Me.Line664.Left = 3.6875!
        Me.Line664.LineWeight = 0.0!
        Me.Line664.Name = "Line664"
        Me.Line664.Tag = ""
        Me.Line664.Top = 1.854167!
        Me.Line664.Width = 0.958333!
        Me.Line664.X1 = 3.6875!
        Me.Line664.X2 = 4.645833!
        Me.Line664.Y1 = 1.854167!
        Me.Line664.Y2 = 1.854167!
        '
        'Box665
        '
        Me.Box665.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box665.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box665.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box665.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box665.Height = 1.15625!
        Me.Box665.Left = 0.0!
        Me.Box665.Name = "Box665"
        Me.Box665.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box665.Tag = ""
        Me.Box665.Top = 1.46875!
        Me.Box665.Width = 7.46875!
        '
        'txtScheduleStartDate
        '
        Me.txtScheduleStartDate.DataField = "StartDate"
        Me.txtScheduleStartDate.Height = 0.1666667!
        Me.txtScheduleStartDate.Left = 1.562!
        Me.txtScheduleStartDate.Name = "txtScheduleStartDate"
        Me.txtScheduleStartDate.OutputFormat = resources.GetString("txtScheduleStartDate.OutputFormat")
        Me.txtScheduleStartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtScheduleStartDate.Tag = ""
        Me.txtScheduleStartDate.Text = "StartDate"
        Me.txtScheduleStartDate.Top = 0.208!
        Me.txtScheduleStartDate.Width = 0.6875!
        '
        'Label684
        '
        Me.Label684.Height = 0.1666667!
        Me.Label684.HyperLink = Nothing
        Me.Label684.Left = 0.281!
        Me.Label684.Name = "Label684"
        Me.Label684.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label684.Tag = ""
        Me.Label684.Text = "Schedule Start Date:"
        Me.Label684.Top = 0.208!
        Me.Label684.Width = 1.208333!
        '
        'Line687
        '
        Me.Line687.Height = 0.0!
        Me.Line687.Left = 0.0!
        Me.Line687.LineWeight = 0.0!
        Me.Line687.Name = "Line687"
        Me.Line687.Tag = ""
        Me.Line687.Top = 0.4166667!
        Me.Line687.Width = 7.5!
        Me.Line687.X1 = 0.0!
        Me.Line687.X2 = 7.5!
        Me.Line687.Y1 = 0.4166667!
        Me.Line687.Y2 = 0.4166667!
        '
        'Line693
        '
        Me.Line693.Height = 0.0!
        Me.Line693.Left = 3.6875!
        Me.Line693.LineWeight = 0.0!
        Me.Line693.Name = "Line693"
        Me.Line693.Tag = ""
        Me.Line693.Top = 2.104167!
        Me.Line693.Width = 0.958333!
        Me.Line693.X1 = 3.6875!
        Me.Line693.X2 = 4.645833!
        Me.Line693.Y1 = 2.104167!
        Me.Line693.Y2 = 2.104167!
        '
        'Line695
        '
        Me.Line695.Height = 0.0!
        Me.Line695.Left = 3.6875!
        Me.Line695.LineWeight = 0.0!
        Me.Line695.Name = "Line695"
        Me.Line695.Tag = ""
        Me.Line695.Top = 2.354167!
        Me.Line695.Width = 0.958333!
        Me.Line695.X1 = 3.6875!
        Me.Line695.X2 = 4.645833!
        Me.Line695.Y1 = 2.354167!
        Me.Line695.Y2 = 2.354167!
        '
        'Line698
        '
        Me.Line698.Height = 0.0!
        Me.Line698.Left = 5.958333!
        Me.Line698.LineWeight = 0.0!
        Me.Line698.Name = "Line698"
        Me.Line698.Tag = ""
        Me.Line698.Top = 2.458333!
        Me.Line698.Width = 1.15625!
        Me.Line698.X1 = 5.958333!
        Me.Line698.X2 = 7.114583!
        Me.Line698.Y1 = 2.458333!
        Me.Line698.Y2 = 2.458333!
        '
        'Label669
        '
        Me.Label669.Height = 0.4583333!
        Me.Label669.HyperLink = Nothing
        Me.Label669.Left = 0.0!
        Me.Label669.Name = "Label669"
        Me.Label669.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label669.Tag = ""
        Me.Label669.Text = resources.GetString("Label669.Text")
        Me.Label669.Top = 0.4583333!
        Me.Label669.Width = 7.5!
        '
        'Label756
        '
        Me.Label756.Height = 0.1666667!
        Me.Label756.HyperLink = Nothing
        Me.Label756.Left = 2.458333!
        Me.Label756.Name = "Label756"
        Me.Label756.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label756.Tag = ""
        Me.Label756.Text = "Date"
        Me.Label756.Top = 1.166667!
        Me.Label756.Width = 0.6666667!
        '
        'Label757
        '
        Me.Label757.Height = 0.1666667!
        Me.Label757.HyperLink = Nothing
        Me.Label757.Left = 6.708333!
        Me.Label757.Name = "Label757"
        Me.Label757.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label757.Tag = ""
        Me.Label757.Text = "Date"
        Me.Label757.Top = 1.166667!
        Me.Label757.Width = 0.6666665!
        '
        'Line764
        '
        Me.Line764.Height = 0.0!
        Me.Line764.Left = 2.333333!
        Me.Line764.LineWeight = 0.0!
        Me.Line764.Name = "Line764"
        Me.Line764.Tag = ""
        Me.Line764.Top = 1.854167!
        Me.Line764.Width = 0.958334!
        Me.Line764.X1 = 2.333333!
        Me.Line764.X2 = 3.291667!
        Me.Line764.Y1 = 1.854167!
        Me.Line764.Y2 = 1.854167!
        '
        'Line765
        '
        Me.Line765.Height = 0.0!
        Me.Line765.Left = 2.333333!
        Me.Line765.LineWeight = 0.0!
        Me.Line765.Name = "Line765"
        Me.Line765.Tag = ""
        Me.Line765.Top = 2.104167!
        Me.Line765.Width = 0.958334!
        Me.Line765.X1 = 2.333333!
        Me.Line765.X2 = 3.291667!
        Me.Line765.Y1 = 2.104167!
        Me.Line765.Y2 = 2.104167!
        '
        'Line766
        '
        Me.Line766.Height = 0.0!
        Me.Line766.Left = 2.333333!
        Me.Line766.LineWeight = 0.0!
        Me.Line766.Name = "Line766"
        Me.Line766.Tag = ""
        Me.Line766.Top = 2.354167!
        Me.Line766.Width = 0.958334!
        Me.Line766.X1 = 2.333333!
        Me.Line766.X2 = 3.291667!
        Me.Line766.Y1 = 2.354167!
        Me.Line766.Y2 = 2.354167!
        '
        'Label769
        '
        Me.Label769.Height = 0.7708333!
        Me.Label769.HyperLink = Nothing
        Me.Label769.Left = 3.416667!
        Me.Label769.Name = "Label769"
        Me.Label769.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label769.Tag = ""
        Me.Label769.Text = "@" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "@" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "@"
        Me.Label769.Top = 1.708333!
        Me.Label769.Width = 0.15625!
        '
        'Label770
        '
        Me.Label770.Height = 0.15625!
        Me.Label770.HyperLink = Nothing
        Me.Label770.Left = 5.114583!
        Me.Label770.Name = "Label770"
        Me.Label770.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label770.Tag = ""
        Me.Label770.Text = "Total Amount $"
        Me.Label770.Top = 2.3125!
        Me.Label770.Width = 0.8229167!
        '
        'Label771
        '
        Me.Label771.Height = 0.2083333!
        Me.Label771.HyperLink = Nothing
        Me.Label771.Left = 0.1979167!
        Me.Label771.Name = "Label771"
        Me.Label771.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label771.Tag = ""
        Me.Label771.Text = "Rate Type @ Rate amount"
        Me.Label771.Top = 1.802083!
        Me.Label771.Width = 1.4375!
        '
        'Text778
        '
        Me.Text778.DataField = "SpecialistInitials"
        Me.Text778.Height = 0.1666667!
        Me.Text778.Left = 6.677001!
        Me.Text778.Name = "Text778"
        Me.Text778.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Text778.Tag = ""
        Me.Text778.Text = "SpecialistInitials"
        Me.Text778.Top = 0.2083333!
        Me.Text778.Width = 0.552166!
        '
        'Label779
        '
        Me.Label779.Height = 0.1666667!
        Me.Label779.HyperLink = Nothing
        Me.Label779.Left = 6.0!
        Me.Label779.Name = "Label779"
        Me.Label779.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label779.Tag = ""
        Me.Label779.Text = "Specialist:"
        Me.Label779.Top = 0.2083333!
        Me.Label779.Width = 0.625!
        '
        'Line790
        '
        Me.Line790.Height = 0.4166667!
        Me.Line790.Left = 7.5!
        Me.Line790.LineWeight = 0.0!
        Me.Line790.Name = "Line790"
        Me.Line790.Tag = ""
        Me.Line790.Top = 0.0!
        Me.Line790.Width = 0.0!
        Me.Line790.X1 = 7.5!
        Me.Line790.X2 = 7.5!
        Me.Line790.Y1 = 0.0!
        Me.Line790.Y2 = 0.4166667!
        '
        'Line793
        '
        Me.Line793.Height = 0.0!
        Me.Line793.Left = 0.0!
        Me.Line793.LineWeight = 0.0!
        Me.Line793.Name = "Line793"
        Me.Line793.Tag = ""
        Me.Line793.Top = 0.1666667!
        Me.Line793.Width = 7.489583!
        Me.Line793.X1 = 0.0!
        Me.Line793.X2 = 7.489583!
        Me.Line793.Y1 = 0.1666667!
        Me.Line793.Y2 = 0.1666667!
        '
        'Line794
        '
        Me.Line794.Height = 0.1354167!
        Me.Line794.Left = 0.0!
        Me.Line794.LineWeight = 0.0!
        Me.Line794.Name = "Line794"
        Me.Line794.Tag = ""
        Me.Line794.Top = 0.09375!
        Me.Line794.Width = 0.0!
        Me.Line794.X1 = 0.0!
        Me.Line794.X2 = 0.0!
        Me.Line794.Y1 = 0.09375!
        Me.Line794.Y2 = 0.2291667!
        '
        'Line795
        '
        Me.Line795.Height = 0.4166667!
        Me.Line795.Left = 0.0!
        Me.Line795.LineWeight = 0.0!
        Me.Line795.Name = "Line795"
        Me.Line795.Tag = ""
        Me.Line795.Top = 0.0!
        Me.Line795.Width = 0.0!
        Me.Line795.X1 = 0.0!
        Me.Line795.X2 = 0.0!
        Me.Line795.Y1 = 0.0!
        Me.Line795.Y2 = 0.4166667!
        '
        'Line811
        '
        Me.Line811.Height = 0.1666667!
        Me.Line811.Left = 5.458333!
        Me.Line811.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Line811.LineWeight = 0.0!
        Me.Line811.Name = "Line811"
        Me.Line811.Tag = ""
        Me.Line811.Top = 0.0!
        Me.Line811.Width = 0.0!
        Me.Line811.X1 = 5.458333!
        Me.Line811.X2 = 5.458333!
        Me.Line811.Y1 = 0.0!
        Me.Line811.Y2 = 0.1666667!
        '
        'Line537
        '
        Me.Line537.Height = 0.0!
        Me.Line537.Left = 4.25!
        Me.Line537.LineWeight = 0.0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 1.166667!
        Me.Line537.Width = 3.145833!
        Me.Line537.X1 = 4.25!
        Me.Line537.X2 = 7.395833!
        Me.Line537.Y1 = 1.166667!
        Me.Line537.Y2 = 1.166667!
        '
        'Line538
        '
        Me.Line538.Height = 0.0!
        Me.Line538.Left = 0.0!
        Me.Line538.LineWeight = 0.0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 1.166667!
        Me.Line538.Width = 3.145833!
        Me.Line538.X1 = 0.0!
        Me.Line538.X2 = 3.145833!
        Me.Line538.Y1 = 1.166667!
        Me.Line538.Y2 = 1.166667!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "StopDate"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 4.719!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "StopDate"
        Me.TextBox1.Top = 0.229!
        Me.TextBox1.Width = 0.6875!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.438!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Schedule Stop Date:"
        Me.Label1.Top = 0.229!
        Me.Label1.Width = 1.208333!
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.0!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ProgramCodeHeader
        '
        Me.ProgramCodeHeader.DataField = "ProgramCode"
        Me.ProgramCodeHeader.Height = 0.0!
        Me.ProgramCodeHeader.Name = "ProgramCodeHeader"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'AttendanceSheetReport_VALSATRO_Monthly_Signature
        '
        Me.PageSettings.DefaultPaperSize = False
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 14.0!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5007!
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.ProviderNameIDHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.ProgramCodeHeader)
        Me.Sections.Add(Me.MonthHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.MonthFooter)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ProviderNameIDFooter)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "He" &
            "ading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label673, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label678, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label682, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label753, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label754, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label755, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegSun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacSun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegTue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacTue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegThu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacThu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegWed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacWed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegFri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacFri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label701, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label732, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRegSunHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRegTueHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRegThuHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRegSatHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRegMonHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRegWedHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRegFriHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVacSunHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVacTueHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVacThuHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVacSatHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVacMonHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVacWedHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVacFriHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label796, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text806, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label684, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label756, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label757, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label769, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label770, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label771, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text778, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label779, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
