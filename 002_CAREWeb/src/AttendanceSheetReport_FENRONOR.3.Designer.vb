Partial Public Class AttendanceSheetReport_FENRONOR
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_FENRONOR))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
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
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.txtReceivedBy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text448 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text449 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Text471 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line476 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line477 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line482 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text488 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text492 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text495 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblRegSched = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVacSched = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line500 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line501 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line502 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line503 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line504 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line505 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line529 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text581 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label582 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line583 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text584 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label586 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text587 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box588 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label589 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label592 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label595 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box445 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box593 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line594 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label600 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label601 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label602 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line603 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line604 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line606 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label670 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text671 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Text532 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text533 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label557 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label558 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label633 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label634 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label635 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label636 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label637 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label638 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label639 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label640 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label641 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line642 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line643 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line644 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line645 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line646 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line647 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line648 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line649 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label650 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label651 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label652 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label653 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label654 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label658 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label659 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label660 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line661 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line662 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line663 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line664 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box665 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label666 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box667 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label669 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBarcode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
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
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line506 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.TimesheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TimesheetIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text449, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRegSched, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVacSched, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text584, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label635, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label636, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label637, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label639, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label640, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label641, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label651, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label652, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label653, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label666, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBarcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.0!
        Me.txtCalendarDate.Visible = False
        Me.txtCalendarDate.Width = 0.5833333!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.125!
        Me.txtHasService.Left = 1.416667!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.04166667!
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
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.16!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.746!
        Me.ProviderName.Width = 3.75!
        '
        'Text760
        '
        Me.Text760.DataField = "=[ProviderAddress1] + "" "" + [ProviderAddress2]"
        Me.Text760.Height = 0.25!
        Me.Text760.Left = 0.16!
        Me.Text760.Name = "Text760"
        Me.Text760.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.Text760.Tag = ""
        Me.Text760.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.Text760.Top = 0.958!
        Me.Text760.Width = 3.75!
        '
        'Text761
        '
        Me.Text761.DataField = "=[ProviderCity] + "", "" + [ProviderState] + "" "" + [ProviderZipCode]"
        Me.Text761.Height = 0.2083333!
        Me.Text761.Left = 0.16!
        Me.Text761.Name = "Text761"
        Me.Text761.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.Text761.Tag = ""
        Me.Text761.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.Text761.Top = 1.206!
        Me.Text761.Width = 3.75!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Visible = False
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'txtReceivedBy
        '
        Me.txtReceivedBy.DataField = "DueDate"
        Me.txtReceivedBy.Height = 0.2083333!
        Me.txtReceivedBy.Left = 0.007000029!
        Me.txtReceivedBy.Name = "txtReceivedBy"
        Me.txtReceivedBy.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center"
        Me.txtReceivedBy.Tag = ""
        Me.txtReceivedBy.Text = "DueDate"
        Me.txtReceivedBy.Top = 0.5500834!
        Me.txtReceivedBy.Width = 7.5!
        '
        'Text579
        '
        Me.Text579.DataField = "AgencyName"
        Me.Text579.Height = 0.406!
        Me.Text579.Left = 0.0!
        Me.Text579.Name = "Text579"
        Me.Text579.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Text579.Tag = ""
        Me.Text579.Text = "AgencyName"
        Me.Text579.Top = 0.0!
        Me.Text579.Width = 7.5!
        '
        'Text575
        '
        Me.Text575.DataField = "AgencyPhone"
        Me.Text575.Height = 0.1458333!
        Me.Text575.Left = 6.069!
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right"
        Me.Text575.Tag = ""
        Me.Text575.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.Text575.Top = 0.4583333!
        Me.Text575.Width = 1.431!
        '
        'Text442
        '
        Me.Text442.DataField = "MonthName"
        Me.Text442.Height = 0.2380001!
        Me.Text442.Left = 0.0!
        Me.Text442.Name = "Text442"
        Me.Text442.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Text442.Tag = ""
        Me.Text442.Text = "MonthName"
        Me.Text442.Top = 0.312!
        Me.Text442.Width = 7.5!
        '
        'Text447
        '
        Me.Text447.DataField = "ProviderName"
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 0.5486667!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text447.Tag = ""
        Me.Text447.Text = " "
        Me.Text447.Top = 0.9983333!
        Me.Text447.Width = 4.918333!
        '
        'Text448
        '
        Me.Text448.DataField = "ChildName"
        Me.Text448.Height = 0.1666667!
        Me.Text448.Left = 2.923667!
        Me.Text448.Name = "Text448"
        Me.Text448.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text448.Tag = ""
        Me.Text448.Text = "=FixName([ChildFirstName],[ChildLastName],2)"
        Me.Text448.Top = 0.79!
        Me.Text448.Width = 1.458333!
        '
        'Text449
        '
        Me.Text449.DataField = "FamilyName"
        Me.Text449.Height = 0.1666667!
        Me.Text449.Left = 0.507!
        Me.Text449.Name = "Text449"
        Me.Text449.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text449.Tag = ""
        Me.Text449.Text = "=FixName([FamilyFirstName],[FamilyLastName],2)"
        Me.Text449.Top = 0.79!
        Me.Text449.Width = 1.916667!
        '
        'txtRegSun
        '
        Me.txtRegSun.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegSun.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegSun.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegSun.DataField = "RegSun"
        Me.txtRegSun.Height = 0.2916667!
        Me.txtRegSun.Left = 1.083!
        Me.txtRegSun.Name = "txtRegSun"
        Me.txtRegSun.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegSun.Tag = ""
        Me.txtRegSun.Text = "RegSun"
        Me.txtRegSun.Top = 0.0!
        Me.txtRegSun.Width = 0.91!
        '
        'txtVacSun
        '
        Me.txtVacSun.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacSun.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacSun.DataField = "VacSun"
        Me.txtVacSun.Height = 0.3335001!
        Me.txtVacSun.Left = 1.083!
        Me.txtVacSun.Name = "txtVacSun"
        Me.txtVacSun.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtVacSun.Tag = ""
        Me.txtVacSun.Text = "VacSun"
        Me.txtVacSun.Top = 0.0!
        Me.txtVacSun.Width = 0.91!
        '
        'txtRegTue
        '
        Me.txtRegTue.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegTue.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegTue.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegTue.DataField = "RegTue"
        Me.txtRegTue.Height = 0.2916667!
        Me.txtRegTue.Left = 2.917!
        Me.txtRegTue.Name = "txtRegTue"
        Me.txtRegTue.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegTue.Tag = ""
        Me.txtRegTue.Text = "RegTue"
        Me.txtRegTue.Top = 0.0!
        Me.txtRegTue.Width = 0.9160001!
        '
        'txtVacTue
        '
        Me.txtVacTue.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacTue.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacTue.DataField = "VacTue"
        Me.txtVacTue.Height = 0.334!
        Me.txtVacTue.Left = 2.917!
        Me.txtVacTue.Name = "txtVacTue"
        Me.txtVacTue.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtVacTue.Tag = ""
        Me.txtVacTue.Text = "VacTue"
        Me.txtVacTue.Top = 0.0!
        Me.txtVacTue.Width = 0.917!
        '
        'txtRegThu
        '
        Me.txtRegThu.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegThu.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegThu.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegThu.DataField = "RegThu"
        Me.txtRegThu.Height = 0.2916667!
        Me.txtRegThu.Left = 4.75!
        Me.txtRegThu.Name = "txtRegThu"
        Me.txtRegThu.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegThu.Tag = ""
        Me.txtRegThu.Text = "RegThu"
        Me.txtRegThu.Top = 0.0!
        Me.txtRegThu.Width = 0.9169998!
        '
        'txtVacThu
        '
        Me.txtVacThu.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacThu.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacThu.DataField = "VacThu"
        Me.txtVacThu.Height = 0.334!
        Me.txtVacThu.Left = 4.75!
        Me.txtVacThu.Name = "txtVacThu"
        Me.txtVacThu.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtVacThu.Tag = ""
        Me.txtVacThu.Text = "VacThu"
        Me.txtVacThu.Top = 0.0!
        Me.txtVacThu.Width = 0.9169998!
        '
        'txtRegSat
        '
        Me.txtRegSat.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegSat.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegSat.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegSat.DataField = "RegSat"
        Me.txtRegSat.Height = 0.2916667!
        Me.txtRegSat.Left = 6.583!
        Me.txtRegSat.Name = "txtRegSat"
        Me.txtRegSat.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegSat.Tag = ""
        Me.txtRegSat.Text = "RegSat"
        Me.txtRegSat.Top = 0.0!
        Me.txtRegSat.Width = 0.9100003!
        '
        'txtRegMon
        '
        Me.txtRegMon.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegMon.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegMon.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegMon.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegMon.DataField = "RegMon"
        Me.txtRegMon.Height = 0.2916667!
        Me.txtRegMon.Left = 2.0!
        Me.txtRegMon.Name = "txtRegMon"
        Me.txtRegMon.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegMon.Tag = ""
        Me.txtRegMon.Text = "RegMon"
        Me.txtRegMon.Top = 0.0!
        Me.txtRegMon.Width = 0.9169998!
        '
        'txtVacMon
        '
        Me.txtVacMon.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacMon.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacMon.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacMon.DataField = "VacMon"
        Me.txtVacMon.Height = 0.3335001!
        Me.txtVacMon.Left = 2.0!
        Me.txtVacMon.Name = "txtVacMon"
        Me.txtVacMon.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtVacMon.Tag = ""
        Me.txtVacMon.Text = "VacMon"
        Me.txtVacMon.Top = 0.0!
        Me.txtVacMon.Width = 0.9169998!
        '
        'txtRegWed
        '
        Me.txtRegWed.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegWed.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegWed.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegWed.DataField = "RegWed"
        Me.txtRegWed.Height = 0.2916667!
        Me.txtRegWed.Left = 3.833!
        Me.txtRegWed.Name = "txtRegWed"
        Me.txtRegWed.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegWed.Tag = ""
        Me.txtRegWed.Text = "RegWed"
        Me.txtRegWed.Top = 0.0!
        Me.txtRegWed.Width = 0.9170003!
        '
        'txtVacWed
        '
        Me.txtVacWed.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacWed.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacWed.DataField = "VacWed"
        Me.txtVacWed.Height = 0.334!
        Me.txtVacWed.Left = 3.833!
        Me.txtVacWed.Name = "txtVacWed"
        Me.txtVacWed.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtVacWed.Tag = ""
        Me.txtVacWed.Text = "VacWed"
        Me.txtVacWed.Top = 0.0!
        Me.txtVacWed.Width = 0.9170003!
        '
        'txtRegFri
        '
        Me.txtRegFri.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFri.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFri.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFri.DataField = "RegFri"
        Me.txtRegFri.Height = 0.2916667!
        Me.txtRegFri.Left = 5.667!
        Me.txtRegFri.Name = "txtRegFri"
        Me.txtRegFri.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegFri.Tag = ""
        Me.txtRegFri.Text = "RegFri"
        Me.txtRegFri.Top = 0.0!
        Me.txtRegFri.Width = 0.9159999!
        '
        'txtVacFri
        '
        Me.txtVacFri.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacFri.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacFri.DataField = "VacFri"
        Me.txtVacFri.Height = 0.334!
        Me.txtVacFri.Left = 5.667!
        Me.txtVacFri.Name = "txtVacFri"
        Me.txtVacFri.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtVacFri.Tag = ""
        Me.txtVacFri.Text = "VacFri"
        Me.txtVacFri.Top = 0.0!
        Me.txtVacFri.Width = 0.9159999!
        '
        'txtVacSat
        '
        Me.txtVacSat.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacSat.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacSat.DataField = "VacSat"
        Me.txtVacSat.Height = 0.334!
        Me.txtVacSat.Left = 6.583!
        Me.txtVacSat.Name = "txtVacSat"
        Me.txtVacSat.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtVacSat.Tag = ""
        Me.txtVacSat.Text = "VacSat"
        Me.txtVacSat.Top = 0.0!
        Me.txtVacSat.Width = 0.9100003!
        '
        'Label464
        '
        Me.Label464.Height = 0.1666667!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 2.007!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label464.Tag = ""
        Me.Label464.Text = "MON"
        Me.Label464.Top = 1.665!
        Me.Label464.Width = 0.9166667!
        '
        'Label465
        '
        Me.Label465.Height = 0.1666667!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 2.923667!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label465.Tag = ""
        Me.Label465.Text = "TUES"
        Me.Label465.Top = 1.665!
        Me.Label465.Width = 0.9166667!
        '
        'Label466
        '
        Me.Label466.Height = 0.1666667!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 3.840333!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label466.Tag = ""
        Me.Label466.Text = "WED"
        Me.Label466.Top = 1.665!
        Me.Label466.Width = 0.9166667!
        '
        'Label467
        '
        Me.Label467.Height = 0.1666667!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 4.757!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label467.Tag = ""
        Me.Label467.Text = "THU"
        Me.Label467.Top = 1.665!
        Me.Label467.Width = 0.9166665!
        '
        'Label468
        '
        Me.Label468.Height = 0.1666667!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 5.673667!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label468.Tag = ""
        Me.Label468.Text = "FRI"
        Me.Label468.Top = 1.665!
        Me.Label468.Width = 0.9166667!
        '
        'Label469
        '
        Me.Label469.Height = 0.1666667!
        Me.Label469.HyperLink = Nothing
        Me.Label469.Left = 6.590333!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label469.Tag = ""
        Me.Label469.Text = "SAT"
        Me.Label469.Top = 1.665!
        Me.Label469.Width = 0.9096677!
        '
        'Label470
        '
        Me.Label470.Height = 0.1666667!
        Me.Label470.HyperLink = Nothing
        Me.Label470.Left = 1.090333!
        Me.Label470.Name = "Label470"
        Me.Label470.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label470.Tag = ""
        Me.Label470.Text = "SUN"
        Me.Label470.Top = 1.665!
        Me.Label470.Width = 0.9166667!
        '
        'Text471
        '
        Me.Text471.DataField = "ChildAge"
        Me.Text471.Height = 0.1666667!
        Me.Text471.Left = 4.757!
        Me.Text471.Name = "Text471"
        Me.Text471.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text471.Tag = ""
        Me.Text471.Text = "ChildAge"
        Me.Text471.Top = 0.79!
        Me.Text471.Width = 0.7104167!
        '
        'Label472
        '
        Me.Label472.Height = 0.1666667!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 0.04866671!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Provider:"
        Me.Label472.Top = 0.9983333!
        Me.Label472.Width = 0.5520833!
        '
        'Label474
        '
        Me.Label474.Height = 0.1666667!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = 6.666667!
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label474.Tag = ""
        Me.Label474.Text = "Mail To:"
        Me.Label474.Top = 0.0!
        Me.Label474.Width = 0.8333333!
        '
        'Line476
        '
        Me.Line476.Height = 0.0!
        Me.Line476.Left = 0.007000029!
        Me.Line476.LineWeight = 0.0!
        Me.Line476.Name = "Line476"
        Me.Line476.Tag = ""
        Me.Line476.Top = 0.9670833!
        Me.Line476.Width = 7.5!
        Me.Line476.X1 = 0.007000029!
        Me.Line476.X2 = 7.507!
        Me.Line476.Y1 = 0.9670833!
        Me.Line476.Y2 = 0.9670833!
        '
        'Line477
        '
        Me.Line477.Height = 0.0!
        Me.Line477.Left = 0.007000029!
        Me.Line477.LineWeight = 0.0!
        Me.Line477.Name = "Line477"
        Me.Line477.Tag = ""
        Me.Line477.Top = 1.175416!
        Me.Line477.Width = 7.5!
        Me.Line477.X1 = 0.007000029!
        Me.Line477.X2 = 7.507!
        Me.Line477.Y1 = 1.175416!
        Me.Line477.Y2 = 1.175416!
        '
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 0.04866671!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = "Parent:"
        Me.Label480.Top = 0.79!
        Me.Label480.Width = 0.4166667!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 2.507!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child:"
        Me.Label481.Top = 0.79!
        Me.Label481.Width = 0.5!
        '
        'Line482
        '
        Me.Line482.Height = 0.4269999!
        Me.Line482.Left = 2.465!
        Me.Line482.LineWeight = 0.0!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 1.165083!
        Me.Line482.Width = 0.0003330708!
        Me.Line482.X1 = 2.465!
        Me.Line482.X2 = 2.465333!
        Me.Line482.Y1 = 1.165083!
        Me.Line482.Y2 = 1.592083!
        '
        'Label484
        '
        Me.Label484.Height = 0.1666667!
        Me.Label484.HyperLink = Nothing
        Me.Label484.Left = 4.465333!
        Me.Label484.Name = "Label484"
        Me.Label484.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label484.Tag = ""
        Me.Label484.Text = "Age:"
        Me.Label484.Top = 0.79!
        Me.Label484.Width = 0.2916667!
        '
        'Line485
        '
        Me.Line485.Height = 0.4169999!
        Me.Line485.Left = 5.465333!
        Me.Line485.LineWeight = 0.0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 1.175083!
        Me.Line485.Width = 0.001667023!
        Me.Line485.X1 = 5.467!
        Me.Line485.X2 = 5.465333!
        Me.Line485.Y1 = 1.175083!
        Me.Line485.Y2 = 1.592083!
        '
        'Label487
        '
        Me.Label487.Height = 0.1666667!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 5.507!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label487.Tag = ""
        Me.Label487.Text = "Child ID:"
        Me.Label487.Top = 0.79!
        Me.Label487.Width = 0.5625!
        '
        'Text488
        '
        Me.Text488.DataField = "ChildID"
        Me.Text488.Height = 0.1666667!
        Me.Text488.Left = 6.090333!
        Me.Text488.Name = "Text488"
        Me.Text488.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text488.Tag = ""
        Me.Text488.Text = "ChildID"
        Me.Text488.Top = 0.79!
        Me.Text488.Width = 1.354167!
        '
        'Text492
        '
        Me.Text492.DataField = "SpecialistName"
        Me.Text492.Height = 0.1666667!
        Me.Text492.Left = 3.132!
        Me.Text492.Name = "Text492"
        Me.Text492.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text492.Tag = ""
        Me.Text492.Text = "=FixName([SpecialistFirstName],[SpecialistLastName])"
        Me.Text492.Top = 1.206666!
        Me.Text492.Width = 2.3125!
        '
        'Label493
        '
        Me.Label493.Height = 0.1666667!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 2.507!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Specialist:"
        Me.Label493.Top = 1.206666!
        Me.Label493.Width = 0.6666667!
        '
        'Label494
        '
        Me.Label494.Height = 0.1666667!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 0.04866671!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Program:"
        Me.Label494.Top = 1.206666!
        Me.Label494.Width = 0.5416667!
        '
        'Text495
        '
        Me.Text495.DataField = "ProgramDisplay"
        Me.Text495.Height = 0.1666667!
        Me.Text495.Left = 0.632!
        Me.Text495.Name = "Text495"
        Me.Text495.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text495.Tag = ""
        Me.Text495.Text = "ProgramDisplay"
        Me.Text495.Top = 1.206666!
        Me.Text495.Width = 1.791667!
        '
        'lblRegSched
        '
        Me.lblRegSched.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblRegSched.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblRegSched.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblRegSched.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblRegSched.Height = 0.292!
        Me.lblRegSched.HyperLink = Nothing
        Me.lblRegSched.Left = 9.313226E-10!
        Me.lblRegSched.Name = "lblRegSched"
        Me.lblRegSched.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.lblRegSched.Tag = ""
        Me.lblRegSched.Text = "Regular Schedule"
        Me.lblRegSched.Top = 0.0004997253!
        Me.lblRegSched.Width = 1.083!
        '
        'lblVacSched
        '
        Me.lblVacSched.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblVacSched.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblVacSched.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblVacSched.Height = 0.3340001!
        Me.lblVacSched.HyperLink = Nothing
        Me.lblVacSched.Left = 9.313226E-10!
        Me.lblVacSched.Name = "lblVacSched"
        Me.lblVacSched.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.lblVacSched.Tag = ""
        Me.lblVacSched.Text = "Vacation Schedule"
        Me.lblVacSched.Top = 0.0!
        Me.lblVacSched.Width = 1.083!
        '
        'Line500
        '
        Me.Line500.Height = 0.166!
        Me.Line500.Left = 1.082667!
        Me.Line500.LineWeight = 0.0!
        Me.Line500.Name = "Line500"
        Me.Line500.Tag = ""
        Me.Line500.Top = 1.665!
        Me.Line500.Width = 0.0003329515!
        Me.Line500.X1 = 1.083!
        Me.Line500.X2 = 1.082667!
        Me.Line500.Y1 = 1.665!
        Me.Line500.Y2 = 1.831!
        '
        'Line501
        '
        Me.Line501.Height = 0.166!
        Me.Line501.Left = 2.0!
        Me.Line501.LineWeight = 0.0!
        Me.Line501.Name = "Line501"
        Me.Line501.Tag = ""
        Me.Line501.Top = 1.665!
        Me.Line501.Width = 0.0!
        Me.Line501.X1 = 2.0!
        Me.Line501.X2 = 2.0!
        Me.Line501.Y1 = 1.665!
        Me.Line501.Y2 = 1.831!
        '
        'Line502
        '
        Me.Line502.Height = 0.166!
        Me.Line502.Left = 2.917!
        Me.Line502.LineWeight = 0.0!
        Me.Line502.Name = "Line502"
        Me.Line502.Tag = ""
        Me.Line502.Top = 1.665!
        Me.Line502.Width = 0.0003328323!
        Me.Line502.X1 = 2.917!
        Me.Line502.X2 = 2.917333!
        Me.Line502.Y1 = 1.665!
        Me.Line502.Y2 = 1.831!
        '
        'Line503
        '
        Me.Line503.Height = 0.166!
        Me.Line503.Left = 3.832667!
        Me.Line503.LineWeight = 0.0!
        Me.Line503.Name = "Line503"
        Me.Line503.Tag = ""
        Me.Line503.Top = 1.665!
        Me.Line503.Width = 0.0003328323!
        Me.Line503.X1 = 3.833!
        Me.Line503.X2 = 3.832667!
        Me.Line503.Y1 = 1.665!
        Me.Line503.Y2 = 1.831!
        '
        'Line504
        '
        Me.Line504.Height = 0.166!
        Me.Line504.Left = 4.75!
        Me.Line504.LineWeight = 0.0!
        Me.Line504.Name = "Line504"
        Me.Line504.Tag = ""
        Me.Line504.Top = 1.665!
        Me.Line504.Width = 0.0!
        Me.Line504.X1 = 4.75!
        Me.Line504.X2 = 4.75!
        Me.Line504.Y1 = 1.665!
        Me.Line504.Y2 = 1.831!
        '
        'Line505
        '
        Me.Line505.Height = 0.166!
        Me.Line505.Left = 5.667!
        Me.Line505.LineWeight = 0.0!
        Me.Line505.Name = "Line505"
        Me.Line505.Tag = ""
        Me.Line505.Top = 1.665!
        Me.Line505.Width = 0.0003333092!
        Me.Line505.X1 = 5.667!
        Me.Line505.X2 = 5.667333!
        Me.Line505.Y1 = 1.665!
        Me.Line505.Y2 = 1.831!
        '
        'Line529
        '
        Me.Line529.Height = 0.1979167!
        Me.Line529.Left = 4.423667!
        Me.Line529.LineWeight = 0.0!
        Me.Line529.Name = "Line529"
        Me.Line529.Tag = ""
        Me.Line529.Top = 0.7691666!
        Me.Line529.Width = 0.0!
        Me.Line529.X1 = 4.423667!
        Me.Line529.X2 = 4.423667!
        Me.Line529.Y1 = 0.7691666!
        Me.Line529.Y2 = 0.9670833!
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.8333333!
        Me.Box530.Left = 0.007000029!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.75875!
        Me.Box530.Width = 7.5!
        '
        'Text573
        '
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.1458333!
        Me.Text573.Left = 6.007!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 0.1666667!
        Me.Text573.Width = 1.493!
        '
        'Text574
        '
        Me.Text574.DataField = "AgencyCityStateZip"
        Me.Text574.Height = 0.1458333!
        Me.Text574.Left = 6.069!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right"
        Me.Text574.Tag = ""
        Me.Text574.Text = "=FixCityStateZip([AgencyCity],[AgencyState],[AgencyZipCode])"
        Me.Text574.Top = 0.3125!
        Me.Text574.Width = 1.431!
        '
        'Text581
        '
        Me.Text581.DataField = "ProviderAPID"
        Me.Text581.Height = 0.1666667!
        Me.Text581.Left = 0.882!
        Me.Text581.Name = "Text581"
        Me.Text581.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text581.Tag = ""
        Me.Text581.Text = "ProviderAPID"
        Me.Text581.Top = 1.415!
        Me.Text581.Width = 1.541667!
        '
        'Label582
        '
        Me.Label582.Height = 0.1666667!
        Me.Label582.HyperLink = Nothing
        Me.Label582.Left = 0.04866671!
        Me.Label582.Name = "Label582"
        Me.Label582.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label582.Tag = ""
        Me.Label582.Text = "Provider APID:"
        Me.Label582.Top = 1.415!
        Me.Label582.Width = 0.875!
        '
        'Line583
        '
        Me.Line583.Height = 0.0!
        Me.Line583.Left = 0.007000029!
        Me.Line583.LineWeight = 0.0!
        Me.Line583.Name = "Line583"
        Me.Line583.Tag = ""
        Me.Line583.Top = 1.38375!
        Me.Line583.Width = 7.5!
        Me.Line583.X1 = 0.007000029!
        Me.Line583.X2 = 7.507!
        Me.Line583.Y1 = 1.38375!
        Me.Line583.Y2 = 1.38375!
        '
        'Text584
        '
        Me.Text584.DataField = "ProviderType"
        Me.Text584.Height = 0.1666667!
        Me.Text584.Left = 3.257!
        Me.Text584.Name = "Text584"
        Me.Text584.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text584.Tag = ""
        Me.Text584.Text = "ProviderType"
        Me.Text584.Top = 1.415!
        Me.Text584.Width = 2.166667!
        '
        'Label585
        '
        Me.Label585.Height = 0.1666667!
        Me.Label585.HyperLink = Nothing
        Me.Label585.Left = 2.507!
        Me.Label585.Name = "Label585"
        Me.Label585.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label585.Tag = ""
        Me.Label585.Text = "Provider Type:"
        Me.Label585.Top = 1.415!
        Me.Label585.Width = 0.8333333!
        '
        'Label586
        '
        Me.Label586.Height = 0.1666667!
        Me.Label586.HyperLink = Nothing
        Me.Label586.Left = 5.507!
        Me.Label586.Name = "Label586"
        Me.Label586.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label586.Tag = ""
        Me.Label586.Text = "Provider ID:"
        Me.Label586.Top = 1.415!
        Me.Label586.Width = 0.7083333!
        '
        'Text587
        '
        Me.Text587.DataField = "ProviderID"
        Me.Text587.Height = 0.1666667!
        Me.Text587.Left = 6.173667!
        Me.Text587.Name = "Text587"
        Me.Text587.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text587.Tag = ""
        Me.Text587.Text = "ProviderID"
        Me.Text587.Top = 1.415!
        Me.Text587.Width = 1.291667!
        '
        'Box588
        '
        Me.Box588.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Height = 0.375!
        Me.Box588.Left = 0.0!
        Me.Box588.Name = "Box588"
        Me.Box588.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box588.Tag = ""
        Me.Box588.Top = 0.25!
        Me.Box588.Width = 1.875!
        '
        'Label589
        '
        Me.Label589.Height = 0.15625!
        Me.Label589.HyperLink = Nothing
        Me.Label589.Left = 0.021!
        Me.Label589.Name = "Label589"
        Me.Label589.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label589.Tag = ""
        Me.Label589.Text = "For office use only"
        Me.Label589.Top = 0.25!
        Me.Label589.Width = 1.854167!
        '
        'Label592
        '
        Me.Label592.Height = 0.15625!
        Me.Label592.HyperLink = Nothing
        Me.Label592.Left = 0.0!
        Me.Label592.Name = "Label592"
        Me.Label592.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label592.Tag = ""
        Me.Label592.Text = "Date Received"
        Me.Label592.Top = 0.0!
        Me.Label592.Width = 1.854167!
        '
        'Label595
        '
        Me.Label595.Height = 0.25!
        Me.Label595.HyperLink = Nothing
        Me.Label595.Left = 0.0!
        Me.Label595.Name = "Label595"
        Me.Label595.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label595.Tag = ""
        Me.Label595.Text = "PARENT SIGN IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THIS COLUMN ONLY"
        Me.Label595.Top = 0.083!
        Me.Label595.Width = 2.333333!
        '
        'Box445
        '
        Me.Box445.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box445.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Height = 0.0!
        Me.Box445.Left = 0.007000029!
        Me.Box445.Name = "Box445"
        Me.Box445.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box445.Tag = ""
        Me.Box445.Top = 3.050416!
        Me.Box445.Width = 7.5!
        '
        'Box593
        '
        Me.Box593.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Height = 0.5!
        Me.Box593.Left = 0.0!
        Me.Box593.Name = "Box593"
        Me.Box593.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box593.Tag = ""
        Me.Box593.Top = 0.083!
        Me.Box593.Width = 7.5!
        '
        'Line594
        '
        Me.Line594.Height = 0.0!
        Me.Line594.Left = 0.0!
        Me.Line594.LineWeight = 0.0!
        Me.Line594.Name = "Line594"
        Me.Line594.Tag = ""
        Me.Line594.Top = 0.333!
        Me.Line594.Width = 7.5!
        Me.Line594.X1 = 0.0!
        Me.Line594.X2 = 7.5!
        Me.Line594.Y1 = 0.333!
        Me.Line594.Y2 = 0.333!
        '
        'Label600
        '
        Me.Label600.Height = 0.25!
        Me.Label600.HyperLink = Nothing
        Me.Label600.Left = 2.333333!
        Me.Label600.Name = "Label600"
        Me.Label600.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label600.Tag = ""
        Me.Label600.Text = "PROVIDER MUST INITIAL IF CHILD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HAS A SPLIT SCHEDULE"
        Me.Label600.Top = 0.083!
        Me.Label600.Width = 2.333333!
        '
        'Label601
        '
        Me.Label601.Height = 0.25!
        Me.Label601.HyperLink = Nothing
        Me.Label601.Left = 4.666667!
        Me.Label601.Name = "Label601"
        Me.Label601.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label601.Tag = ""
        Me.Label601.Text = "PARENT SIGN IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THIS COLUMN ONLY"
        Me.Label601.Top = 0.083!
        Me.Label601.Width = 2.333333!
        '
        'Label602
        '
        Me.Label602.Height = 0.25!
        Me.Label602.HyperLink = Nothing
        Me.Label602.Left = 7.0!
        Me.Label602.Name = "Label602"
        Me.Label602.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label602.Tag = ""
        Me.Label602.Text = "OFFICE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "USE"
        Me.Label602.Top = 0.083!
        Me.Label602.Width = 0.5!
        '
        'Line603
        '
        Me.Line603.Height = 0.5!
        Me.Line603.Left = 2.333333!
        Me.Line603.LineWeight = 0.0!
        Me.Line603.Name = "Line603"
        Me.Line603.Tag = ""
        Me.Line603.Top = 0.083!
        Me.Line603.Width = 0.0!
        Me.Line603.X1 = 2.333333!
        Me.Line603.X2 = 2.333333!
        Me.Line603.Y1 = 0.083!
        Me.Line603.Y2 = 0.583!
        '
        'Line604
        '
        Me.Line604.Height = 0.5!
        Me.Line604.Left = 4.666667!
        Me.Line604.LineWeight = 0.0!
        Me.Line604.Name = "Line604"
        Me.Line604.Tag = ""
        Me.Line604.Top = 0.083!
        Me.Line604.Width = 0.0!
        Me.Line604.X1 = 4.666667!
        Me.Line604.X2 = 4.666667!
        Me.Line604.Y1 = 0.083!
        Me.Line604.Y2 = 0.583!
        '
        'Line606
        '
        Me.Line606.Height = 0.5!
        Me.Line606.Left = 7.0!
        Me.Line606.LineWeight = 0.0!
        Me.Line606.Name = "Line606"
        Me.Line606.Tag = ""
        Me.Line606.Top = 0.083!
        Me.Line606.Width = 0.0!
        Me.Line606.X1 = 7.0!
        Me.Line606.X2 = 7.0!
        Me.Line606.Y1 = 0.083!
        Me.Line606.Y2 = 0.583!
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
        Me.Label607.Top = 0.333!
        Me.Label607.Width = 0.5!
        '
        'Label608
        '
        Me.Label608.Height = 0.25!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 0.5!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label608.Tag = ""
        Me.Label608.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IN"
        Me.Label608.Top = 0.333!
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
        Me.Label609.Text = "PARENT'S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SIGNATURE"
        Me.Label609.Top = 0.333!
        Me.Label609.Width = 1.416667!
        '
        'Label610
        '
        Me.Label610.Height = 0.25!
        Me.Label610.HyperLink = Nothing
        Me.Label610.Left = 4.666667!
        Me.Label610.Name = "Label610"
        Me.Label610.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label610.Tag = ""
        Me.Label610.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OUT"
        Me.Label610.Top = 0.333!
        Me.Label610.Width = 0.4166667!
        '
        'Label611
        '
        Me.Label611.Height = 0.25!
        Me.Label611.HyperLink = Nothing
        Me.Label611.Left = 5.083333!
        Me.Label611.Name = "Label611"
        Me.Label611.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label611.Tag = ""
        Me.Label611.Text = "PARENT'S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SIGNATURE"
        Me.Label611.Top = 0.333!
        Me.Label611.Width = 1.416667!
        '
        'Label612
        '
        Me.Label612.Height = 0.25!
        Me.Label612.HyperLink = Nothing
        Me.Label612.Left = 6.5!
        Me.Label612.Name = "Label612"
        Me.Label612.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label612.Tag = ""
        Me.Label612.Text = "ABSENCE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "REASON"
        Me.Label612.Top = 0.333!
        Me.Label612.Width = 0.5!
        '
        'Label613
        '
        Me.Label613.Height = 0.25!
        Me.Label613.HyperLink = Nothing
        Me.Label613.Left = 7.0!
        Me.Label613.Name = "Label613"
        Me.Label613.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label613.Tag = ""
        Me.Label613.Text = "TOTAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HOURS"
        Me.Label613.Top = 0.333!
        Me.Label613.Width = 0.5!
        '
        'Label614
        '
        Me.Label614.Height = 0.25!
        Me.Label614.HyperLink = Nothing
        Me.Label614.Left = 2.333333!
        Me.Label614.Name = "Label614"
        Me.Label614.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label614.Tag = ""
        Me.Label614.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OUT"
        Me.Label614.Top = 0.333!
        Me.Label614.Width = 0.375!
        '
        'Label615
        '
        Me.Label615.Height = 0.25!
        Me.Label615.HyperLink = Nothing
        Me.Label615.Left = 3.5!
        Me.Label615.Name = "Label615"
        Me.Label615.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label615.Tag = ""
        Me.Label615.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IN"
        Me.Label615.Top = 0.333!
        Me.Label615.Width = 0.375!
        '
        'Label616
        '
        Me.Label616.Height = 0.25!
        Me.Label616.HyperLink = Nothing
        Me.Label616.Left = 2.708333!
        Me.Label616.Name = "Label616"
        Me.Label616.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label616.Tag = ""
        Me.Label616.Text = "PROVIDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INITIALS"
        Me.Label616.Top = 0.333!
        Me.Label616.Width = 0.7916667!
        '
        'Label619
        '
        Me.Label619.Height = 0.25!
        Me.Label619.HyperLink = Nothing
        Me.Label619.Left = 3.875!
        Me.Label619.Name = "Label619"
        Me.Label619.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label619.Tag = ""
        Me.Label619.Text = "PROVIDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INITIALS"
        Me.Label619.Top = 0.333!
        Me.Label619.Width = 0.7916667!
        '
        'Line620
        '
        Me.Line620.Height = 0.260417!
        Me.Line620.Left = 0.5!
        Me.Line620.LineWeight = 0.0!
        Me.Line620.Name = "Line620"
        Me.Line620.Tag = ""
        Me.Line620.Top = 0.333!
        Me.Line620.Width = 0.0!
        Me.Line620.X1 = 0.5!
        Me.Line620.X2 = 0.5!
        Me.Line620.Y1 = 0.333!
        Me.Line620.Y2 = 0.593417!
        '
        'Line621
        '
        Me.Line621.Height = 0.260417!
        Me.Line621.Left = 0.9166667!
        Me.Line621.LineWeight = 0.0!
        Me.Line621.Name = "Line621"
        Me.Line621.Tag = ""
        Me.Line621.Top = 0.333!
        Me.Line621.Width = 0.0!
        Me.Line621.X1 = 0.9166667!
        Me.Line621.X2 = 0.9166667!
        Me.Line621.Y1 = 0.333!
        Me.Line621.Y2 = 0.593417!
        '
        'Line622
        '
        Me.Line622.Height = 0.260417!
        Me.Line622.Left = 2.708333!
        Me.Line622.LineWeight = 0.0!
        Me.Line622.Name = "Line622"
        Me.Line622.Tag = ""
        Me.Line622.Top = 0.333!
        Me.Line622.Width = 0.0!
        Me.Line622.X1 = 2.708333!
        Me.Line622.X2 = 2.708333!
        Me.Line622.Y1 = 0.333!
        Me.Line622.Y2 = 0.593417!
        '
        'Line623
        '
        Me.Line623.Height = 0.260417!
        Me.Line623.Left = 3.5!
        Me.Line623.LineWeight = 0.0!
        Me.Line623.Name = "Line623"
        Me.Line623.Tag = ""
        Me.Line623.Top = 0.333!
        Me.Line623.Width = 0.0!
        Me.Line623.X1 = 3.5!
        Me.Line623.X2 = 3.5!
        Me.Line623.Y1 = 0.333!
        Me.Line623.Y2 = 0.593417!
        '
        'Line624
        '
        Me.Line624.Height = 0.260417!
        Me.Line624.Left = 3.875!
        Me.Line624.LineWeight = 0.0!
        Me.Line624.Name = "Line624"
        Me.Line624.Tag = ""
        Me.Line624.Top = 0.333!
        Me.Line624.Width = 0.0!
        Me.Line624.X1 = 3.875!
        Me.Line624.X2 = 3.875!
        Me.Line624.Y1 = 0.333!
        Me.Line624.Y2 = 0.593417!
        '
        'Line625
        '
        Me.Line625.Height = 0.260417!
        Me.Line625.Left = 5.083333!
        Me.Line625.LineWeight = 0.0!
        Me.Line625.Name = "Line625"
        Me.Line625.Tag = ""
        Me.Line625.Top = 0.333!
        Me.Line625.Width = 0.0!
        Me.Line625.X1 = 5.083333!
        Me.Line625.X2 = 5.083333!
        Me.Line625.Y1 = 0.333!
        Me.Line625.Y2 = 0.593417!
        '
        'Line626
        '
        Me.Line626.Height = 0.260417!
        Me.Line626.Left = 6.5!
        Me.Line626.LineWeight = 0.0!
        Me.Line626.Name = "Line626"
        Me.Line626.Tag = ""
        Me.Line626.Top = 0.333!
        Me.Line626.Width = 0.0!
        Me.Line626.X1 = 6.5!
        Me.Line626.X2 = 6.5!
        Me.Line626.Y1 = 0.333!
        Me.Line626.Y2 = 0.593417!
        '
        'Label670
        '
        Me.Label670.Height = 0.1666667!
        Me.Label670.HyperLink = Nothing
        Me.Label670.Left = 5.507!
        Me.Label670.Name = "Label670"
        Me.Label670.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label670.Tag = ""
        Me.Label670.Text = "Family ID:"
        Me.Label670.Top = 1.206666!
        Me.Label670.Width = 0.625!
        '
        'Text671
        '
        Me.Text671.DataField = "FamilyID"
        Me.Text671.Height = 0.1666667!
        Me.Text671.Left = 6.132!
        Me.Text671.Name = "Text671"
        Me.Text671.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text671.Tag = ""
        Me.Text671.Text = "FamilyID"
        Me.Text671.Top = 1.206666!
        Me.Text671.Width = 1.3125!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'Text532
        '
        Me.Text532.DataField = "ChildID"
        Me.Text532.Height = 0.1666667!
        Me.Text532.Left = 5.875!
        Me.Text532.Name = "Text532"
        Me.Text532.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: right"
        Me.Text532.Tag = ""
        Me.Text532.Text = "ChildID"
        Me.Text532.Top = 1.625!
        Me.Text532.Width = 0.4583333!
        '
        'Text533
        '
        Me.Text533.DataField = "ProviderID"
        Me.Text533.Height = 0.1666667!
        Me.Text533.Left = 7.041667!
        Me.Text533.Name = "Text533"
        Me.Text533.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: right"
        Me.Text533.Tag = ""
        Me.Text533.Text = "ProviderID"
        Me.Text533.Top = 1.625!
        Me.Text533.Width = 0.4583333!
        '
        'Line537
        '
        Me.Line537.Height = 0.0!
        Me.Line537.Left = 0.04166668!
        Me.Line537.LineWeight = 0.0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 2.125!
        Me.Line537.Width = 2.583333!
        Me.Line537.X1 = 0.04166668!
        Me.Line537.X2 = 2.625!
        Me.Line537.Y1 = 2.125!
        Me.Line537.Y2 = 2.125!
        '
        'Line538
        '
        Me.Line538.Height = 0.0!
        Me.Line538.Left = 2.833333!
        Me.Line538.LineWeight = 0.0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 2.125!
        Me.Line538.Width = 2.583334!
        Me.Line538.X1 = 2.833333!
        Me.Line538.X2 = 5.416667!
        Me.Line538.Y1 = 2.125!
        Me.Line538.Y2 = 2.125!
        '
        'Label539
        '
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 0.04166668!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left"
        Me.Label539.Tag = ""
        Me.Label539.Text = "SIGNATURE OF PROVIDER"
        Me.Label539.Top = 2.135417!
        Me.Label539.Width = 1.958333!
        '
        'Label541
        '
        Me.Label541.Height = 0.1666667!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 2.833333!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left"
        Me.Label541.Tag = ""
        Me.Label541.Text = "SIGNATURE OF PARENT"
        Me.Label541.Top = 2.135417!
        Me.Label541.Width = 1.958333!
        '
        'Label557
        '
        Me.Label557.Height = 0.1666667!
        Me.Label557.HyperLink = Nothing
        Me.Label557.Left = 5.416667!
        Me.Label557.Name = "Label557"
        Me.Label557.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label557.Tag = ""
        Me.Label557.Text = "Child ID"
        Me.Label557.Top = 1.625!
        Me.Label557.Width = 0.4583333!
        '
        'Label558
        '
        Me.Label558.Height = 0.1666667!
        Me.Label558.HyperLink = Nothing
        Me.Label558.Left = 6.416667!
        Me.Label558.Name = "Label558"
        Me.Label558.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label558.Tag = ""
        Me.Label558.Text = "Provider ID"
        Me.Label558.Top = 1.625!
        Me.Label558.Width = 0.625!
        '
        'Label633
        '
        Me.Label633.Height = 0.1666667!
        Me.Label633.HyperLink = Nothing
        Me.Label633.Left = 0.04166668!
        Me.Label633.Name = "Label633"
        Me.Label633.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label633.Tag = ""
        Me.Label633.Text = "OFFICE USE ONLY"
        Me.Label633.Top = 0.125!
        Me.Label633.Width = 6.083333!
        '
        'Label634
        '
        Me.Label634.Height = 0.1666667!
        Me.Label634.HyperLink = Nothing
        Me.Label634.Left = 0.04166668!
        Me.Label634.Name = "Label634"
        Me.Label634.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label634.Tag = ""
        Me.Label634.Text = "TOTAL HOURS OF CARE"
        Me.Label634.Top = 0.3333333!
        Me.Label634.Width = 1.5!
        '
        'Label635
        '
        Me.Label635.Height = 0.1666667!
        Me.Label635.HyperLink = Nothing
        Me.Label635.Left = 0.04166668!
        Me.Label635.Name = "Label635"
        Me.Label635.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label635.Tag = ""
        Me.Label635.Text = "TOTAL DAYS OF CARE"
        Me.Label635.Top = 0.5416667!
        Me.Label635.Width = 1.5!
        '
        'Label636
        '
        Me.Label636.Height = 0.1666667!
        Me.Label636.HyperLink = Nothing
        Me.Label636.Left = 0.04166668!
        Me.Label636.Name = "Label636"
        Me.Label636.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label636.Tag = ""
        Me.Label636.Text = "TOTAL WEEKS OF CARE"
        Me.Label636.Top = 0.75!
        Me.Label636.Width = 1.5!
        '
        'Label637
        '
        Me.Label637.Height = 0.1666667!
        Me.Label637.HyperLink = Nothing
        Me.Label637.Left = 0.04166668!
        Me.Label637.Name = "Label637"
        Me.Label637.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label637.Tag = ""
        Me.Label637.Text = "TOTAL MONTHS OF CARE"
        Me.Label637.Top = 0.9583333!
        Me.Label637.Width = 1.5!
        '
        'Label638
        '
        Me.Label638.Height = 0.1666667!
        Me.Label638.HyperLink = Nothing
        Me.Label638.Left = 2.583333!
        Me.Label638.Name = "Label638"
        Me.Label638.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label638.Tag = ""
        Me.Label638.Text = "x   HOURLY PAY"
        Me.Label638.Top = 0.3333333!
        Me.Label638.Width = 1.166667!
        '
        'Label639
        '
        Me.Label639.Height = 0.1666667!
        Me.Label639.HyperLink = Nothing
        Me.Label639.Left = 2.583333!
        Me.Label639.Name = "Label639"
        Me.Label639.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label639.Tag = ""
        Me.Label639.Text = "x   DAILY PAY"
        Me.Label639.Top = 0.5416667!
        Me.Label639.Width = 1.166667!
        '
        'Label640
        '
        Me.Label640.Height = 0.1666667!
        Me.Label640.HyperLink = Nothing
        Me.Label640.Left = 2.583333!
        Me.Label640.Name = "Label640"
        Me.Label640.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label640.Tag = ""
        Me.Label640.Text = "x   WEEKLY PAY"
        Me.Label640.Top = 0.75!
        Me.Label640.Width = 1.166667!
        '
        'Label641
        '
        Me.Label641.Height = 0.1666667!
        Me.Label641.HyperLink = Nothing
        Me.Label641.Left = 2.583333!
        Me.Label641.Name = "Label641"
        Me.Label641.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label641.Tag = ""
        Me.Label641.Text = "x   MONTHLY PAY"
        Me.Label641.Top = 0.9583333!
        Me.Label641.Width = 1.166667!
        '
        'Line642
        '
        Me.Line642.Height = 0.0!
        Me.Line642.Left = 1.583333!
        Me.Line642.LineWeight = 0.0!
        Me.Line642.Name = "Line642"
        Me.Line642.Tag = ""
        Me.Line642.Top = 0.4583333!
        Me.Line642.Width = 0.958334!
        Me.Line642.X1 = 1.583333!
        Me.Line642.X2 = 2.541667!
        Me.Line642.Y1 = 0.4583333!
        Me.Line642.Y2 = 0.4583333!
        '
        'Line643
        '
        Me.Line643.Height = 0.0!
        Me.Line643.Left = 1.583333!
        Me.Line643.LineWeight = 0.0!
        Me.Line643.Name = "Line643"
        Me.Line643.Tag = ""
        Me.Line643.Top = 0.6666667!
        Me.Line643.Width = 0.958334!
        Me.Line643.X1 = 1.583333!
        Me.Line643.X2 = 2.541667!
        Me.Line643.Y1 = 0.6666667!
        Me.Line643.Y2 = 0.6666667!
        '
        'Line644
        '
        Me.Line644.Height = 0.0!
        Me.Line644.Left = 1.583333!
        Me.Line644.LineWeight = 0.0!
        Me.Line644.Name = "Line644"
        Me.Line644.Tag = ""
        Me.Line644.Top = 0.875!
        Me.Line644.Width = 0.958334!
        Me.Line644.X1 = 1.583333!
        Me.Line644.X2 = 2.541667!
        Me.Line644.Y1 = 0.875!
        Me.Line644.Y2 = 0.875!
        '
        'Line645
        '
        Me.Line645.Height = 0.0!
        Me.Line645.Left = 1.583333!
        Me.Line645.LineWeight = 0.0!
        Me.Line645.Name = "Line645"
        Me.Line645.Tag = ""
        Me.Line645.Top = 1.083333!
        Me.Line645.Width = 0.958334!
        Me.Line645.X1 = 1.583333!
        Me.Line645.X2 = 2.541667!
        Me.Line645.Y1 = 1.083333!
        Me.Line645.Y2 = 1.083333!
        '
        'Line646
        '
        Me.Line646.Height = 0.0!
        Me.Line646.Left = 3.916667!
        Me.Line646.LineWeight = 0.0!
        Me.Line646.Name = "Line646"
        Me.Line646.Tag = ""
        Me.Line646.Top = 0.4583333!
        Me.Line646.Width = 0.958333!
        Me.Line646.X1 = 3.916667!
        Me.Line646.X2 = 4.875!
        Me.Line646.Y1 = 0.4583333!
        Me.Line646.Y2 = 0.4583333!
        '
        'Line647
        '
        Me.Line647.Height = 0.0!
        Me.Line647.Left = 3.916667!
        Me.Line647.LineWeight = 0.0!
        Me.Line647.Name = "Line647"
        Me.Line647.Tag = ""
        Me.Line647.Top = 0.6666667!
        Me.Line647.Width = 0.958333!
        Me.Line647.X1 = 3.916667!
        Me.Line647.X2 = 4.875!
        Me.Line647.Y1 = 0.6666667!
        Me.Line647.Y2 = 0.6666667!
        '
        'Line648
        '
        Me.Line648.Height = 0.0!
        Me.Line648.Left = 3.916667!
        Me.Line648.LineWeight = 0.0!
        Me.Line648.Name = "Line648"
        Me.Line648.Tag = ""
        Me.Line648.Top = 0.875!
        Me.Line648.Width = 0.958333!
        Me.Line648.X1 = 3.916667!
        Me.Line648.X2 = 4.875!
        Me.Line648.Y1 = 0.875!
        Me.Line648.Y2 = 0.875!
        '
        'Line649
        '
        Me.Line649.Height = 0.0!
        Me.Line649.Left = 3.916667!
        Me.Line649.LineWeight = 0.0!
        Me.Line649.Name = "Line649"
        Me.Line649.Tag = ""
        Me.Line649.Top = 1.083333!
        Me.Line649.Width = 0.958333!
        Me.Line649.X1 = 3.916667!
        Me.Line649.X2 = 4.875!
        Me.Line649.Y1 = 1.083333!
        Me.Line649.Y2 = 1.083333!
        '
        'Label650
        '
        Me.Label650.Height = 0.1666667!
        Me.Label650.HyperLink = Nothing
        Me.Label650.Left = 3.75!
        Me.Label650.Name = "Label650"
        Me.Label650.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label650.Tag = ""
        Me.Label650.Text = "$"
        Me.Label650.Top = 0.3333333!
        Me.Label650.Width = 0.1666667!
        '
        'Label651
        '
        Me.Label651.Height = 0.1666667!
        Me.Label651.HyperLink = Nothing
        Me.Label651.Left = 3.75!
        Me.Label651.Name = "Label651"
        Me.Label651.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label651.Tag = ""
        Me.Label651.Text = "$"
        Me.Label651.Top = 0.5416667!
        Me.Label651.Width = 0.1666667!
        '
        'Label652
        '
        Me.Label652.Height = 0.1666667!
        Me.Label652.HyperLink = Nothing
        Me.Label652.Left = 3.75!
        Me.Label652.Name = "Label652"
        Me.Label652.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label652.Tag = ""
        Me.Label652.Text = "$"
        Me.Label652.Top = 0.75!
        Me.Label652.Width = 0.1666667!
        '
        'Label653
        '
        Me.Label653.Height = 0.1666667!
        Me.Label653.HyperLink = Nothing
        Me.Label653.Left = 3.75!
        Me.Label653.Name = "Label653"
        Me.Label653.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label653.Tag = ""
        Me.Label653.Text = "$"
        Me.Label653.Top = 0.9583333!
        Me.Label653.Width = 0.1666667!
        '
        'Label654
        '
        Me.Label654.Height = 0.1666667!
        Me.Label654.HyperLink = Nothing
        Me.Label654.Left = 4.916667!
        Me.Label654.Name = "Label654"
        Me.Label654.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label654.Tag = ""
        Me.Label654.Text = "= $"
        Me.Label654.Top = 0.3333333!
        Me.Label654.Width = 0.2083333!
        '
        'Label658
        '
        Me.Label658.Height = 0.1666667!
        Me.Label658.HyperLink = Nothing
        Me.Label658.Left = 4.916667!
        Me.Label658.Name = "Label658"
        Me.Label658.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label658.Tag = ""
        Me.Label658.Text = "= $"
        Me.Label658.Top = 0.5416667!
        Me.Label658.Width = 0.2083333!
        '
        'Label659
        '
        Me.Label659.Height = 0.1666667!
        Me.Label659.HyperLink = Nothing
        Me.Label659.Left = 4.916667!
        Me.Label659.Name = "Label659"
        Me.Label659.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label659.Tag = ""
        Me.Label659.Text = "= $"
        Me.Label659.Top = 0.75!
        Me.Label659.Width = 0.2083333!
        '
        'Label660
        '
        Me.Label660.Height = 0.1666667!
        Me.Label660.HyperLink = Nothing
        Me.Label660.Left = 4.916667!
        Me.Label660.Name = "Label660"
        Me.Label660.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label660.Tag = ""
        Me.Label660.Text = "= $"
        Me.Label660.Top = 0.9583333!
        Me.Label660.Width = 0.2083333!
        '
        'Line661
        '
        Me.Line661.Height = 0.0!
        Me.Line661.Left = 5.166667!
        Me.Line661.LineWeight = 0.0!
        Me.Line661.Name = "Line661"
        Me.Line661.Tag = ""
        Me.Line661.Top = 0.4583333!
        Me.Line661.Width = 0.958333!
        Me.Line661.X1 = 5.166667!
        Me.Line661.X2 = 6.125!
        Me.Line661.Y1 = 0.4583333!
        Me.Line661.Y2 = 0.4583333!
        '
        'Line662
        '
        Me.Line662.Height = 0.0!
        Me.Line662.Left = 5.166667!
        Me.Line662.LineWeight = 0.0!
        Me.Line662.Name = "Line662"
        Me.Line662.Tag = ""
        Me.Line662.Top = 0.6666667!
        Me.Line662.Width = 0.958333!
        Me.Line662.X1 = 5.166667!
        Me.Line662.X2 = 6.125!
        Me.Line662.Y1 = 0.6666667!
        Me.Line662.Y2 = 0.6666667!
        '
        'Line663
        '
        Me.Line663.Height = 0.0!
        Me.Line663.Left = 5.166667!
        Me.Line663.LineWeight = 0.0!
        Me.Line663.Name = "Line663"
        Me.Line663.Tag = ""
        Me.Line663.Top = 0.875!
        Me.Line663.Width = 0.958333!
        Me.Line663.X1 = 5.166667!
        Me.Line663.X2 = 6.125!
        Me.Line663.Y1 = 0.875!
        Me.Line663.Y2 = 0.875!
        '
        'Line664
        '
        Me.Line664.Height = 0.0!
        Me.Line664.Left = 5.166667!
        Me.Line664.LineWeight = 0.0!
        Me.Line664.Name = "Line664"
        Me.Line664.Tag = ""
        Me.Line664.Top = 1.083333!
        Me.Line664.Width = 0.958333!
        Me.Line664.X1 = 5.166667!
        Me.Line664.X2 = 6.125!
        Me.Line664.Y1 = 1.083333!
        Me.Line664.Y2 = 1.083333!
        '
        'Box665
        '
        Me.Box665.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Height = 1.083333!
        Me.Box665.Left = 0.0!
        Me.Box665.Name = "Box665"
        Me.Box665.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box665.Tag = ""
        Me.Box665.Top = 0.08333334!
        Me.Box665.Width = 6.166667!
        '
        'Label666
        '
        Me.Label666.Height = 0.1666667!
        Me.Label666.HyperLink = Nothing
        Me.Label666.Left = 6.375!
        Me.Label666.Name = "Label666"
        Me.Label666.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label666.Tag = ""
        Me.Label666.Text = "COUNSELOR"
        Me.Label666.Top = 0.375!
        Me.Label666.Width = 0.9166667!
        '
        'Box667
        '
        Me.Box667.BackColor = System.Drawing.Color.White
        Me.Box667.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Height = 0.2916667!
        Me.Box667.Left = 6.375!
        Me.Box667.Name = "Box667"
        Me.Box667.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box667.Tag = ""
        Me.Box667.Top = 0.5416667!
        Me.Box667.Width = 0.9166667!
        '
        'Label669
        '
        Me.Label669.Height = 0.75!
        Me.Label669.HyperLink = Nothing
        Me.Label669.Left = 0.04166668!
        Me.Label669.Name = "Label669"
        Me.Label669.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label669.Tag = ""
        Me.Label669.Text = resources.GetString("Label669.Text")
        Me.Label669.Top = 1.208333!
        Me.Label669.Width = 4.666667!
        '
        'txtBarcode
        '
        Me.txtBarcode.DataField = "Barcode"
        Me.txtBarcode.Height = 0.2916667!
        Me.txtBarcode.Left = 5.5!
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.Style = "background-color: White; color: Black; font-size: 16pt; font-weight: normal; text" &
    "-align: right"
        Me.txtBarcode.Tag = ""
        Me.txtBarcode.Text = "Barcode"
        Me.txtBarcode.Top = 1.26!
        Me.txtBarcode.Visible = False
        Me.txtBarcode.Width = 1.791667!
        '
        'Text86
        '
        Me.Text86.DataField = "TimeSheetID"
        Me.Text86.Height = 0.1666667!
        Me.Text86.Left = 5.687!
        Me.Text86.Name = "Text86"
        Me.Text86.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: right"
        Me.Text86.Tag = ""
        Me.Text86.Text = "TimeSheetID"
        Me.Text86.Top = 1.833!
        Me.Text86.Width = 1.791667!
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
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text760, Me.Text761, Me.ProviderName})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.25!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.ProviderIDHeader.Visible = False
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
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox4, Me.Text579, Me.Text442, Me.Text574, Me.Text573, Me.txtReceivedBy, Me.Text587, Me.Text584, Me.Text581, Me.Box530, Me.Text575, Me.Text447, Me.Text448, Me.Text449, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Text471, Me.Label472, Me.Label474, Me.Line476, Me.Line477, Me.Label480, Me.Label481, Me.Line482, Me.Label484, Me.Line485, Me.Label487, Me.Text488, Me.Text492, Me.Label493, Me.Label494, Me.Text495, Me.Line500, Me.Line501, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Line506, Me.Line529, Me.Label582, Me.Line583, Me.Label585, Me.Label586, Me.Label589, Me.Label592, Me.Box445, Me.Label670, Me.Text671, Me.Line1, Me.Line2, Me.Box588})
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 1.830084!
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'TextBox4
        '
        Me.TextBox4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Height = 0.1660001!
        Me.TextBox4.Left = 0.007!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Text = Nothing
        Me.TextBox4.Top = 1.665!
        Me.TextBox4.Width = 7.493001!
        '
        'Line506
        '
        Me.Line506.Height = 0.166417!
        Me.Line506.Left = 6.582667!
        Me.Line506.LineWeight = 0.0!
        Me.Line506.Name = "Line506"
        Me.Line506.Tag = ""
        Me.Line506.Top = 1.665!
        Me.Line506.Width = 0.0003333092!
        Me.Line506.X1 = 6.583!
        Me.Line506.X2 = 6.582667!
        Me.Line506.Y1 = 1.665!
        Me.Line506.Y2 = 1.831417!
        '
        'Line1
        '
        Me.Line1.Height = 0.1979167!
        Me.Line1.Left = 2.465!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.7590834!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 2.465!
        Me.Line1.X2 = 2.465!
        Me.Line1.Y1 = 0.7590834!
        Me.Line1.Y2 = 0.9570001!
        '
        'Line2
        '
        Me.Line2.Height = 0.1979167!
        Me.Line2.Left = 5.465!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.7690833!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 5.465!
        Me.Line2.X2 = 5.465!
        Me.Line2.Y1 = 0.7690833!
        Me.Line2.Y2 = 0.967!
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box665, Me.Text533, Me.Line537, Me.Line538, Me.Label539, Me.Label541, Me.Label557, Me.Label558, Me.Label633, Me.Label634, Me.Label635, Me.Label636, Me.Label637, Me.Label638, Me.Label639, Me.Label640, Me.Label641, Me.Line642, Me.Line643, Me.Line644, Me.Line645, Me.Line646, Me.Line647, Me.Line648, Me.Line649, Me.Label650, Me.Label651, Me.Label652, Me.Label653, Me.Label654, Me.Label658, Me.Label659, Me.Label660, Me.Line661, Me.Line662, Me.Line663, Me.Line664, Me.Text532, Me.Label666, Me.Box667, Me.Label669, Me.txtBarcode, Me.Text86, Me.Barcode1})
        Me.ScheduleMonthFooter.Height = 2.302084!
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        Me.ScheduleMonthFooter.Visible = False
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "Barcode"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.146!
        Me.Barcode1.Left = 6.007!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0.0!
        Me.Barcode1.QuietZoneLeft = 0.0!
        Me.Barcode1.QuietZoneRight = 0.0!
        Me.Barcode1.QuietZoneTop = 0.0!
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 2.0!
        Me.Barcode1.Width = 1.458!
        '
        'TimesheetIDHeader
        '
        Me.TimesheetIDHeader.DataField = "TimesheetID"
        Me.TimesheetIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.TimesheetIDHeader.Height = 0.0!
        Me.TimesheetIDHeader.Name = "TimesheetIDHeader"
        '
        'TimesheetIDFooter
        '
        Me.TimesheetIDFooter.Height = 0.0!
        Me.TimesheetIDFooter.Name = "TimesheetIDFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtRegSun, Me.txtRegSat, Me.txtRegFri, Me.lblRegSched, Me.txtRegThu, Me.txtRegWed, Me.txtRegTue, Me.txtRegMon})
        Me.GroupHeader1.Height = 0.300833!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtVacSat, Me.txtVacFri, Me.txtVacThu, Me.txtVacWed, Me.txtVacTue, Me.txtVacMon, Me.txtVacSun, Me.lblVacSched})
        Me.GroupHeader2.Height = 0.35!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label602, Me.Label613, Me.Label612, Me.Label611, Me.Label601, Me.Label610, Me.Label619, Me.Label615, Me.Label616, Me.Label614, Me.Label600, Me.Label607, Me.Label608, Me.Label609, Me.Label595, Me.Box593, Me.Line594, Me.Line603, Me.Line604, Me.Line606, Me.Line620, Me.Line621, Me.Line622, Me.Line623, Me.Line624, Me.Line625, Me.Line626})
        Me.GroupHeader3.Height = 0.5850837!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'AttendanceSheetReport_FENRONOR
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERe" &
    "ports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_FENRONOR]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.505!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.TimesheetIDHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ProgramDisplayHeader)
        Me.Sections.Add(Me.ScheduleYearHeader)
        Me.Sections.Add(Me.ScheduleMonthHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ScheduleMonthFooter)
        Me.Sections.Add(Me.ScheduleYearFooter)
        Me.Sections.Add(Me.ProgramDisplayFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.TimesheetIDFooter)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text449, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text495, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRegSched, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVacSched, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text581, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text584, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label635, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label636, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label637, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label639, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label640, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label641, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label651, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label652, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label653, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label666, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBarcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
