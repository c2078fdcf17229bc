Partial Class AttendanceSheetReport_VALSATRO
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtDayOfMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line419 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line629 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line631 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line632 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderNameProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.MonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label589 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrimaryParent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label586 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label592 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label595 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box445 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label600 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label601 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label602 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label609 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label610 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label611 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label612 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label613 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label615 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label616 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label619 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line620 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line621 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line622 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line623 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line624 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line625 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line626 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box672 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtProviderCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line675 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label678 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDOB = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label682 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label753 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line604 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line606 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line603 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box593 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line594 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.txtMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.MonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label689 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label699 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box723 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label633 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label636 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line649 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label660 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line664 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box665 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label666 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistInitials = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtScheduleStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduleStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label686 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line687 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label688 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label690 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line691 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label692 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line693 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label694 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line695 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line698 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box700 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label701 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label702 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRegularRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label724 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label725 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label726 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label727 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label728 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label729 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label730 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box731 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label732 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label733 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVacationRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label750 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label751 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label684 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.ProgramNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.YearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.YearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label678, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label682, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label753, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label689, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label699, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label636, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label666, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistInitials, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtScheduleStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label686, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label688, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label690, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label692, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label694, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label701, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label702, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label724, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label725, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label726, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label727, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label728, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label729, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label730, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label732, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label733, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationRateType, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label750, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label751, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label684, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDayOfMonth, Me.Box325, Me.Line414, Me.Line415, Me.Line417, Me.Line419, Me.Line420, Me.Line422, Me.txtCalendarDate, Me.txtHasService, Me.Line629, Me.Line630, Me.Line631, Me.Line632})
        Me.Detail.Height = 0.1666667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtDayOfMonth
        '
        Me.txtDayOfMonth.DataField = "DayOfMonth"
        Me.txtDayOfMonth.Height = 0.1458333!
        Me.txtDayOfMonth.Left = 0.0!
        Me.txtDayOfMonth.Name = "txtDayOfMonth"
        Me.txtDayOfMonth.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtDayOfMonth.Tag = ""
        Me.txtDayOfMonth.Text = "DayOfMonth"
        Me.txtDayOfMonth.Top = 0.0!
        Me.txtDayOfMonth.Width = 0.5!
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.1666667!
        Me.Box325.Left = 0.0!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0.0!
        Me.Box325.Width = 7.5!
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
        'Line415
        '
        Me.Line415.Height = 0.1666667!
        Me.Line415.Left = 0.9166667!
        Me.Line415.LineWeight = 0.0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0.0!
        Me.Line415.Width = 0.0!
        Me.Line415.X1 = 0.9166667!
        Me.Line415.X2 = 0.9166667!
        Me.Line415.Y1 = 0.0!
        Me.Line415.Y2 = 0.1666667!
        '
        'Line417
        '
        Me.Line417.Height = 0.1666667!
        Me.Line417.Left = 2.333333!
        Me.Line417.LineWeight = 0.0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 0.0!
        Me.Line417.Width = 0.0!
        Me.Line417.X1 = 2.333333!
        Me.Line417.X2 = 2.333333!
        Me.Line417.Y1 = 0.0!
        Me.Line417.Y2 = 0.1666667!
        '
        'Line419
        '
        Me.Line419.Height = 0.1666667!
        Me.Line419.Left = 2.708333!
        Me.Line419.LineWeight = 0.0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0.0!
        Me.Line419.Width = 0.0!
        Me.Line419.X1 = 2.708333!
        Me.Line419.X2 = 2.708333!
        Me.Line419.Y1 = 0.0!
        Me.Line419.Y2 = 0.1666667!
        '
        'Line420
        '
        Me.Line420.Height = 0.1666667!
        Me.Line420.Left = 3.5!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0.0!
        Me.Line420.Width = 0.0!
        Me.Line420.X1 = 3.5!
        Me.Line420.X2 = 3.5!
        Me.Line420.Y1 = 0.0!
        Me.Line420.Y2 = 0.1666667!
        '
        'Line422
        '
        Me.Line422.Height = 0.1666667!
        Me.Line422.Left = 7.0!
        Me.Line422.LineWeight = 0.0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0.0!
        Me.Line422.Width = 0.0!
        Me.Line422.X1 = 7.0!
        Me.Line422.X2 = 7.0!
        Me.Line422.Y1 = 0.0!
        Me.Line422.Y2 = 0.1666667!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 0.6666667!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.0!
        Me.txtCalendarDate.Visible = False
        Me.txtCalendarDate.Width = 0.5833333!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.1354167!
        Me.txtHasService.Left = 1.416667!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.01041667!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'Line629
        '
        Me.Line629.Height = 0.1666667!
        Me.Line629.Left = 3.875!
        Me.Line629.LineWeight = 0.0!
        Me.Line629.Name = "Line629"
        Me.Line629.Tag = ""
        Me.Line629.Top = 0.0!
        Me.Line629.Width = 0.0!
        Me.Line629.X1 = 3.875!
        Me.Line629.X2 = 3.875!
        Me.Line629.Y1 = 0.0!
        Me.Line629.Y2 = 0.1666667!
        '
        'Line630
        '
        Me.Line630.Height = 0.1666667!
        Me.Line630.Left = 4.666667!
        Me.Line630.LineWeight = 0.0!
        Me.Line630.Name = "Line630"
        Me.Line630.Tag = ""
        Me.Line630.Top = 0.0!
        Me.Line630.Width = 0.0!
        Me.Line630.X1 = 4.666667!
        Me.Line630.X2 = 4.666667!
        Me.Line630.Y1 = 0.0!
        Me.Line630.Y2 = 0.1666667!
        '
        'Line631
        '
        Me.Line631.Height = 0.1666667!
        Me.Line631.Left = 5.083333!
        Me.Line631.LineWeight = 0.0!
        Me.Line631.Name = "Line631"
        Me.Line631.Tag = ""
        Me.Line631.Top = 0.0!
        Me.Line631.Width = 0.0!
        Me.Line631.X1 = 5.083333!
        Me.Line631.X2 = 5.083333!
        Me.Line631.Y1 = 0.0!
        Me.Line631.Y2 = 0.1666667!
        '
        'Line632
        '
        Me.Line632.Height = 0.1666667!
        Me.Line632.Left = 6.5!
        Me.Line632.LineWeight = 0.0!
        Me.Line632.Name = "Line632"
        Me.Line632.Tag = ""
        Me.Line632.Top = 0.0!
        Me.Line632.Width = 0.0!
        Me.Line632.X1 = 6.5!
        Me.Line632.X2 = 6.5!
        Me.Line632.Y1 = 0.0!
        Me.Line632.Y2 = 0.1666667!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.2083!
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
        Me.ProviderName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.4583333!
        Me.ProviderName.Width = 3.75!
        '
        'Text760
        '
        Me.Text760.DataField = "ProviderAddress"
        Me.Text760.Height = 0.25!
        Me.Text760.Left = 0.5416667!
        Me.Text760.Name = "Text760"
        Me.Text760.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.Text760.Tag = ""
        Me.Text760.Text = "ProviderAddress"
        Me.Text760.Top = 0.6666667!
        Me.Text760.Width = 3.75!
        '
        'Text761
        '
        Me.Text761.DataField = "ProviderCityStateZip"
        Me.Text761.Height = 0.2083333!
        Me.Text761.Left = 0.5416667!
        Me.Text761.Name = "Text761"
        Me.Text761.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.Text761.Tag = ""
        Me.Text761.Text = "ProviderCityStateZip"
        Me.Text761.Top = 0.875!
        Me.Text761.Width = 3.75!
        '
        'ProviderNameProviderIDFooter
        '
        Me.ProviderNameProviderIDFooter.Height = 0.0!
        Me.ProviderNameProviderIDFooter.Name = "ProviderNameProviderIDFooter"
        Me.ProviderNameProviderIDFooter.Visible = False
        '
        'MonthHeader
        '
        Me.MonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label607, Me.Label589, Me.txtAgencyName, Me.txtAgencyPhone, Me.txtProviderAddress, Me.txtProviderName, Me.txtPrimaryParent, Me.Label480, Me.txtProviderPhone, Me.Label494, Me.txtProgram, Me.txtAgencyAddress, Me.txtAgencyCityStateZip, Me.txtProviderType, Me.Label585, Me.Label586, Me.txtProviderID, Me.Label592, Me.Label595, Me.Box445, Me.Label600, Me.Label601, Me.Label602, Me.Label608, Me.Label609, Me.Label610, Me.Label611, Me.Label612, Me.Label613, Me.Label614, Me.Label615, Me.Label616, Me.Label619, Me.Line620, Me.Line621, Me.Line622, Me.Line623, Me.Line624, Me.Line625, Me.Line626, Me.Box672, Me.txtProviderCityStateZip, Me.Line675, Me.txtChildName, Me.Label678, Me.txtDOB, Me.Label682, Me.txtChildID, Me.Label753, Me.Label2, Me.Label3, Me.FamilyID, Me.Label4, Me.Label5, Me.ScheduleID, Me.ChildAge, Me.Line604, Me.Line606, Me.Line603, Me.Box593, Me.Line594, Me.TextBox6, Me.Barcode1, Me.txtMonth, Me.Label481})
        Me.MonthHeader.DataField = "Month"
        Me.MonthHeader.Height = 3.5!
        Me.MonthHeader.KeepTogether = True
        Me.MonthHeader.Name = "MonthHeader"
        '
        'Label607
        '
        Me.Label607.Height = 0.25!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 0.0!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label607.Tag = ""
        Me.Label607.Text = "DAY OF" & vbCrLf & "MONTH"
        Me.Label607.Top = 3.0!
        Me.Label607.Width = 0.5!
        '
        'Label589
        '
        Me.Label589.Height = 0.1667!
        Me.Label589.HyperLink = Nothing
        Me.Label589.Left = 4.2083!
        Me.Label589.Name = "Label589"
        Me.Label589.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label589.Tag = ""
        Me.Label589.Text = "Office notes:"
        Me.Label589.Top = 1.4583!
        Me.Label589.Width = 1.833333!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.CanGrow = False
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 0.0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; white-space: " &
    "nowrap"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.1666667!
        Me.txtAgencyName.Width = 1.8333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.CanGrow = False
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 0.0!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left; white-space: nowrap"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 0.6666667!
        Me.txtAgencyPhone.Width = 1.8333!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.CanGrow = False
        Me.txtProviderAddress.DataField = "ProviderAddress"
        Me.txtProviderAddress.Height = 0.1666667!
        Me.txtProviderAddress.Left = 0.9166667!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "ProviderAddress"
        Me.txtProviderAddress.Top = 1.875!
        Me.txtProviderAddress.Width = 2.75!
        '
        'txtProviderName
        '
        Me.txtProviderName.CanGrow = False
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 0.9167!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 1.7083!
        Me.txtProviderName.Width = 2.75!
        '
        'txtPrimaryParent
        '
        Me.txtPrimaryParent.CanGrow = False
        Me.txtPrimaryParent.DataField = "FamilyName"
        Me.txtPrimaryParent.Height = 0.1666667!
        Me.txtPrimaryParent.Left = 0.75!
        Me.txtPrimaryParent.Name = "txtPrimaryParent"
        Me.txtPrimaryParent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap"
        Me.txtPrimaryParent.Tag = ""
        Me.txtPrimaryParent.Text = "FamilyName"
        Me.txtPrimaryParent.Top = 0.875!
        Me.txtPrimaryParent.Width = 1.916667!
        '
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 0.2083!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = "Parent:"
        Me.Label480.Top = 0.875!
        Me.Label480.Width = 0.5417!
        '
        'txtProviderPhone
        '
        Me.txtProviderPhone.CanGrow = False
        Me.txtProviderPhone.DataField = "ProviderPhone"
        Me.txtProviderPhone.Height = 0.1666667!
        Me.txtProviderPhone.Left = 0.9167!
        Me.txtProviderPhone.Name = "txtProviderPhone"
        Me.txtProviderPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap"
        Me.txtProviderPhone.Tag = ""
        Me.txtProviderPhone.Text = "ProviderPhone"
        Me.txtProviderPhone.Top = 1.2917!
        Me.txtProviderPhone.Width = 1.625!
        '
        'Label494
        '
        Me.Label494.Height = 0.1666667!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 2.625!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Funding:"
        Me.Label494.Top = 0.1670001!
        Me.Label494.Width = 0.8333!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramName"
        Me.txtProgram.Height = 0.1666667!
        Me.txtProgram.Left = 3.4583!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProgram.Tag = ""
        Me.txtProgram.Text = "ProgramName"
        Me.txtProgram.Top = 0.1670001!
        Me.txtProgram.Width = 1.6977!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.CanGrow = False
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 0.0!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.3333333!
        Me.txtAgencyAddress.Width = 1.8333!
        '
        'txtAgencyCityStateZip
        '
        Me.txtAgencyCityStateZip.CanGrow = False
        Me.txtAgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Height = 0.1666667!
        Me.txtAgencyCityStateZip.Left = 0.0!
        Me.txtAgencyCityStateZip.Name = "txtAgencyCityStateZip"
        Me.txtAgencyCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap"
        Me.txtAgencyCityStateZip.Tag = ""
        Me.txtAgencyCityStateZip.Text = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Top = 0.5!
        Me.txtAgencyCityStateZip.Width = 1.8333!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderTypeCode"
        Me.txtProviderType.Height = 0.1666667!
        Me.txtProviderType.Left = 1.7083!
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderTypeCode"
        Me.txtProviderType.Top = 1.4583!
        Me.txtProviderType.Width = 0.8333!
        '
        'Label585
        '
        Me.Label585.Height = 0.1666667!
        Me.Label585.HyperLink = Nothing
        Me.Label585.Left = 0.9167!
        Me.Label585.Name = "Label585"
        Me.Label585.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label585.Tag = ""
        Me.Label585.Text = "Type of Care:"
        Me.Label585.Top = 1.4583!
        Me.Label585.Width = 0.7291667!
        '
        'Label586
        '
        Me.Label586.Height = 0.1666667!
        Me.Label586.HyperLink = Nothing
        Me.Label586.Left = 2.625!
        Me.Label586.Name = "Label586"
        Me.Label586.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label586.Tag = ""
        Me.Label586.Text = "Provider ID:"
        Me.Label586.Top = 1.4583!
        Me.Label586.Width = 0.7291667!
        '
        'txtProviderID
        '
        Me.txtProviderID.CanGrow = False
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = 3.4063!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 1.4583!
        Me.txtProviderID.Width = 0.6771!
        '
        'Label592
        '
        Me.Label592.Height = 0.15625!
        Me.Label592.HyperLink = Nothing
        Me.Label592.Left = 0.0!
        Me.Label592.Name = "Label592"
        Me.Label592.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label592.Tag = ""
        Me.Label592.Text = "Return to:"
        Me.Label592.Top = 0.0!
        Me.Label592.Width = 1.8333!
        '
        'Label595
        '
        Me.Label595.Height = 0.25!
        Me.Label595.HyperLink = Nothing
        Me.Label595.Left = 0.0!
        Me.Label595.Name = "Label595"
        Me.Label595.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label595.Tag = ""
        Me.Label595.Text = "PARENT SIGN IN" & vbCrLf & "THIS COLUMN ONLY"
        Me.Label595.Top = 2.75!
        Me.Label595.Width = 2.333333!
        '
        'Box445
        '
        Me.Box445.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box445.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
