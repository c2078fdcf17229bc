Partial Public Class AttendanceSheetReport_GARNEVIA
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_GARNEVIA))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.DayOfWeek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayOfMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line419 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box702 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.AttendanceSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text605 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label730 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text606 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label731 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text607 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label732 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text489 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label733 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text734 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label735 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line736 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line737 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line739 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line740 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label729 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text615 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text450 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text451 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text452 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text453 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text454 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text455 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text456 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text457 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text458 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text459 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text460 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text461 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text462 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text463 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label466 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label467 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label468 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label469 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label470 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label496 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label497 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label464 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.AttendanceSheetIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
        Me.Label597 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text601 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label602 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text603 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtFixedFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.txtDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduleStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text694 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label695 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label696 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text697 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label698 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text700 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text701 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label721 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text722 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyFeeType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamilyFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPartTimeFeeRateType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label584 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFT = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPT = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label685 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text686 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text687 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text688 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegPartTimeRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegFullTimeRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacPartTimeRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacFullTimeRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label581 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label583 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label586 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label587 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label588 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label591 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label594 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label595 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label596 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text598 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text599 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text689 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text592 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label719 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text495 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chkVariable = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.lblFullTimeFeeRateType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text600 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label536 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label542 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label718 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label531 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box700 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label613 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box593 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label611 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label610 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label615 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line620 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line621 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line623 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line676 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line679 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DayOfWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label730, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text606, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label731, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label732, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label733, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text734, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label735, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label729, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text450, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text453, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text455, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text456, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text458, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text460, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text461, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text462, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text463, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label597, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text603, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFixedFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text694, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label695, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label696, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text697, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label698, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text700, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text701, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label721, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text722, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyFeeType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPartTimeFeeRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label584, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label685, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text686, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text687, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text688, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegPartTimeRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegFullTimeRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacPartTimeRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacFullTimeRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label583, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label587, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label588, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label594, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label596, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text598, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text599, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text689, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text592, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label719, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVariable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFullTimeFeeRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label718, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCalendarDate, Me.Box325, Me.DayOfWeek, Me.txtDayOfMonth, Me.Line414, Me.Line415, Me.Line419, Me.Line420, Me.txtHasService, Me.Line630, Me.Box702})
        Me.Detail.Height = 0.1775833!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 4.906333!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.01!
        Me.txtCalendarDate.Visible = False
        Me.txtCalendarDate.Width = 0.5833333!
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.18!
        Me.Box325.Left = 0.0!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0.0!
        Me.Box325.Width = 7.958!
        '
        'DayOfWeek
        '
        Me.DayOfWeek.DataField = "DayOfWeek"
        Me.DayOfWeek.Height = 0.125!
        Me.DayOfWeek.Left = 0.6020001!
        Me.DayOfWeek.Name = "DayOfWeek"
        Me.DayOfWeek.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.DayOfWeek.Tag = ""
        Me.DayOfWeek.Text = "DayOfWeek"
        Me.DayOfWeek.Top = 0.01!
        Me.DayOfWeek.Width = 0.3023333!
        '
        'txtDayOfMonth
        '
        Me.txtDayOfMonth.DataField = "CalendarDate"
        Me.txtDayOfMonth.Height = 0.135!
        Me.txtDayOfMonth.Left = 0.0!
        Me.txtDayOfMonth.Name = "txtDayOfMonth"
        Me.txtDayOfMonth.OutputFormat = resources.GetString("txtDayOfMonth.OutputFormat")
        Me.txtDayOfMonth.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtDayOfMonth.Tag = ""
        Me.txtDayOfMonth.Text = "=Format$([CalendarDate],""mm/dd/yy"")"
        Me.txtDayOfMonth.Top = 0.0!
        Me.txtDayOfMonth.Width = 0.642!
        '
        'Line414
        '
        Me.Line414.Height = 0.19!
        Me.Line414.Left = 0.8750001!
        Me.Line414.LineWeight = 0.0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0.0!
        Me.Line414.Width = 2.980232E-07!
        Me.Line414.X1 = 0.8750001!
        Me.Line414.X2 = 0.8750004!
        Me.Line414.Y1 = 0.0!
        Me.Line414.Y2 = 0.19!
        '
        'Line415
        '
        Me.Line415.Height = 0.18!
        Me.Line415.Left = 1.708!
        Me.Line415.LineWeight = 0.0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0.01!
        Me.Line415.Width = 0.0!
        Me.Line415.X1 = 1.708!
        Me.Line415.X2 = 1.708!
        Me.Line415.Y1 = 0.01!
        Me.Line415.Y2 = 0.19!
        '
        'Line419
        '
        Me.Line419.Height = 0.179!
        Me.Line419.Left = 2.552!
        Me.Line419.LineWeight = 0.0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0.011!
        Me.Line419.Width = 0.0!
        Me.Line419.X1 = 2.552!
        Me.Line419.X2 = 2.552!
        Me.Line419.Y1 = 0.011!
        Me.Line419.Y2 = 0.19!
        '
        'Line420
        '
        Me.Line420.Height = 0.179!
        Me.Line420.Left = 3.396!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0.011!
        Me.Line420.Width = 0.0!
        Me.Line420.X1 = 3.396!
        Me.Line420.X2 = 3.396!
        Me.Line420.Y1 = 0.011!
        Me.Line420.Y2 = 0.19!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.125!
        Me.txtHasService.Left = 5.614666!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & "-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.01!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'Line630
        '
        Me.Line630.Height = 0.179!
        Me.Line630.Left = 4.25!
        Me.Line630.LineWeight = 0.0!
        Me.Line630.Name = "Line630"
        Me.Line630.Tag = ""
        Me.Line630.Top = 0.011!
        Me.Line630.Width = 0.0!
        Me.Line630.X1 = 4.25!
        Me.Line630.X2 = 4.25!
        Me.Line630.Y1 = 0.011!
        Me.Line630.Y2 = 0.19!
        '
        'Box702
        '
        Me.Box702.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box702.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box702.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box702.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box702.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box702.Height = 0.178!
        Me.Box702.Left = 7.0!
        Me.Box702.Name = "Box702"
        Me.Box702.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box702.Tag = ""
        Me.Box702.Top = 0.0!
        Me.Box702.Width = 0.9580002!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 3.0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.ProviderIDHeader.Visible = False
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.5420001!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & " normal; text-align: left"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 2.083!
        Me.ProviderName.Width = 3.75!
        '
        'Text760
        '
        Me.Text760.DataField = "=[ProviderAddress1] + "" "" + [ProviderAddress2]"
        Me.Text760.Height = 0.25!
        Me.Text760.Left = 0.5420001!
        Me.Text760.Name = "Text760"
        Me.Text760.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & " normal; text-align: left"
        Me.Text760.Tag = ""
        Me.Text760.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.Text760.Top = 2.291334!
        Me.Text760.Width = 3.75!
        '
        'Text761
        '
        Me.Text761.DataField = "=[ProviderCity] + "", "" + [ProviderState] + "" "" + [ProviderZipCode]"
        Me.Text761.Height = 0.2083333!
        Me.Text761.Left = 0.5420001!
        Me.Text761.Name = "Text761"
        Me.Text761.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & " normal; text-align: left"
        Me.Text761.Tag = ""
        Me.Text761.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.Text761.Top = 2.499667!
        Me.Text761.Width = 3.75!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'AttendanceSheetIDHeader
        '
        Me.AttendanceSheetIDHeader.DataField = "TimeSheetID"
        Me.AttendanceSheetIDHeader.Height = 0.0!
        Me.AttendanceSheetIDHeader.KeepTogether = True
        Me.AttendanceSheetIDHeader.Name = "AttendanceSheetIDHeader"
        '
        'Text605
        '
        Me.Text605.DataField = "ProviderName"
        Me.Text605.Height = 0.1666667!
        Me.Text605.Left = 1.833!
        Me.Text605.Name = "Text605"
        Me.Text605.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & " normal; text-align: left"
        Me.Text605.Tag = ""
        Me.Text605.Text = "ProviderName"
        Me.Text605.Top = 0.696!
        Me.Text605.Width = 3.041667!
        '
        'Label730
        '
        Me.Label730.Height = 0.1666667!
        Me.Label730.HyperLink = Nothing
        Me.Label730.Left = 0.8330001!
        Me.Label730.Name = "Label730"
        Me.Label730.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label730.Tag = ""
        Me.Label730.Text = "NAME:"
        Me.Label730.Top = 0.696!
        Me.Label730.Width = 1.0!
        '
        'Text606
        '
        Me.Text606.DataField = "=[ProviderAddress1] + "" "" + [ProviderAddress2]"
        Me.Text606.Height = 0.1666667!
        Me.Text606.Left = 1.833!
        Me.Text606.Name = "Text606"
        Me.Text606.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & " normal; text-align: left"
        Me.Text606.Tag = ""
        Me.Text606.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.Text606.Top = 0.8940001!
        Me.Text606.Width = 3.041667!
        '
        'Label731
        '
        Me.Label731.Height = 0.1666667!
        Me.Label731.HyperLink = Nothing
        Me.Label731.Left = 0.8330001!
        Me.Label731.Name = "Label731"
        Me.Label731.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label731.Tag = ""
        Me.Label731.Text = "ADDRESS:"
        Me.Label731.Top = 0.8940001!
        Me.Label731.Width = 1.0!
        '
        'Text607
        '
        Me.Text607.DataField = "provCityStateZipCode"
        Me.Text607.Height = 0.1666667!
        Me.Text607.Left = 1.850333!
        Me.Text607.Name = "Text607"
        Me.Text607.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & " normal; text-align: left"
        Me.Text607.Tag = ""
        Me.Text607.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.Text607.Top = 1.092!
        Me.Text607.Width = 3.041667!
        '
        'Label732
        '
        Me.Label732.Height = 0.1666667!
        Me.Label732.HyperLink = Nothing
        Me.Label732.Left = 0.642!
        Me.Label732.Name = "Label732"
        Me.Label732.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label732.Tag = ""
        Me.Label732.Text = "CITY, STATE, ZIP:"
        Me.Label732.Top = 1.092!
        Me.Label732.Width = 1.208333!
        '
        'Text489
        '
        Me.Text489.DataField = "ProviderPhone"
        Me.Text489.Height = 0.1666667!
        Me.Text489.Left = 5.833!
        Me.Text489.Name = "Text489"
        Me.Text489.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text489.Tag = ""
        Me.Text489.Text = "ProviderPhone"
        Me.Text489.Top = 0.696!
        Me.Text489.Width = 1.5!
        '
        'Label733
        '
        Me.Label733.Height = 0.1666667!
        Me.Label733.HyperLink = Nothing
        Me.Label733.Left = 5.208!
        Me.Label733.Name = "Label733"
        Me.Label733.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label733.Tag = ""
        Me.Label733.Text = "Phone:"
        Me.Label733.Top = 0.696!
        Me.Label733.Width = 0.625!
        '
        'Text734
        '
        Me.Text734.DataField = "ProviderID"
        Me.Text734.Height = 0.1666667!
        Me.Text734.Left = 5.832667!
        Me.Text734.Name = "Text734"
        Me.Text734.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text734.Tag = ""
        Me.Text734.Text = "Prov ID"
        Me.Text734.Top = 0.8940001!
        Me.Text734.Width = 1.5!
        '
        'Label735
        '
        Me.Label735.Height = 0.1666667!
        Me.Label735.HyperLink = Nothing
        Me.Label735.Left = 5.207667!
        Me.Label735.Name = "Label735"
        Me.Label735.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label735.Tag = ""
        Me.Label735.Text = "Prov ID #:"
        Me.Label735.Top = 0.8940001!
        Me.Label735.Width = 0.625!
        '
        'Line736
        '
        Me.Line736.Height = 0.0!
        Me.Line736.Left = 1.833!
        Me.Line736.LineWeight = 0.0!
        Me.Line736.Name = "Line736"
        Me.Line736.Tag = ""
        Me.Line736.Top = 0.863!
        Me.Line736.Width = 2.666667!
        Me.Line736.X1 = 1.833!
        Me.Line736.X2 = 4.499667!
        Me.Line736.Y1 = 0.863!
        Me.Line736.Y2 = 0.863!
        '
        'Line737
        '
        Me.Line737.Height = 0.0!
        Me.Line737.Left = 1.833!
        Me.Line737.LineWeight = 0.0!
        Me.Line737.Name = "Line737"
        Me.Line737.Tag = ""
        Me.Line737.Top = 1.060667!
        Me.Line737.Width = 2.666667!
        Me.Line737.X1 = 1.833!
        Me.Line737.X2 = 4.499667!
        Me.Line737.Y1 = 1.060667!
        Me.Line737.Y2 = 1.060667!
        '
        'Line739
        '
        Me.Line739.Height = 0.0!
        Me.Line739.Left = 5.833!
        Me.Line739.LineWeight = 0.0!
        Me.Line739.Name = "Line739"
        Me.Line739.Tag = ""
        Me.Line739.Top = 0.862667!
        Me.Line739.Width = 1.5!
        Me.Line739.X1 = 5.833!
        Me.Line739.X2 = 7.333!
        Me.Line739.Y1 = 0.862667!
        Me.Line739.Y2 = 0.862667!
        '
        'Line740
        '
        Me.Line740.Height = 0.0!
        Me.Line740.Left = 5.832667!
        Me.Line740.LineWeight = 0.0!
        Me.Line740.Name = "Line740"
        Me.Line740.Tag = ""
        Me.Line740.Top = 1.060667!
        Me.Line740.Width = 1.5!
        Me.Line740.X1 = 5.832667!
        Me.Line740.X2 = 7.332667!
        Me.Line740.Y1 = 1.060667!
        Me.Line740.Y2 = 1.060667!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ProviderType"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 6.017!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & "ext-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Prov Type"
        Me.TextBox2.Top = 1.091666!
        Me.TextBox2.Width = 1.9!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 5.225!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Provider Type:"
        Me.Label2.Top = 1.091666!
        Me.Label2.Width = 0.7920003!
        '
        'Label729
        '
        Me.Label729.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label729.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label729.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label729.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label729.Height = 0.6179999!
        Me.Label729.HyperLink = Nothing
        Me.Label729.Left = 0.0!
        Me.Label729.Name = "Label729"
        Me.Label729.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label729.Tag = ""
        Me.Label729.Text = "Provider" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Information:"
        Me.Label729.Top = 0.696!
        Me.Label729.Width = 7.958333!
        '
        'Label614
        '
        Me.Label614.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label614.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label614.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label614.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label614.Height = 0.173!
        Me.Label614.HyperLink = Nothing
        Me.Label614.Left = 0.0!
        Me.Label614.Name = "Label614"
        Me.Label614.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" & " bold; text-align: center"
        Me.Label614.Tag = ""
        Me.Label614.Text = "Schedule Memo"
        Me.Label614.Top = 1.314!
        Me.Label614.Width = 7.958333!
        '
        'Text615
        '
        Me.Text615.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text615.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text615.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text615.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text615.CanGrow = False
        Me.Text615.DataField = "Memo"
        Me.Text615.Height = 0.3!
        Me.Text615.Left = 0.0!
        Me.Text615.Name = "Text615"
        Me.Text615.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text615.Tag = ""
        Me.Text615.Text = "Memo"
        Me.Text615.Top = 1.486667!
        Me.Text615.Width = 7.958333!
        '
        'Text450
        '
        Me.Text450.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text450.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text450.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text450.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text450.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text450.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text450.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text450.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text450.CanGrow = False
        Me.Text450.DataField = "RegSun"
        Me.Text450.Height = 0.27!
        Me.Text450.Left = 0.9580001!
        Me.Text450.Name = "Text450"
        Me.Text450.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text450.Tag = ""
        Me.Text450.Text = "RegSun"
        Me.Text450.Top = 0.146!
        Me.Text450.Width = 1.0!
        '
        'Text451
        '
        Me.Text451.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text451.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text451.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text451.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text451.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text451.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text451.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text451.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text451.CanGrow = False
        Me.Text451.DataField = "VacSun"
        Me.Text451.Height = 0.28!
        Me.Text451.Left = 0.9583333!
        Me.Text451.Name = "Text451"
        Me.Text451.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text451.Tag = ""
        Me.Text451.Text = "VacSun"
        Me.Text451.Top = 0.416333!
        Me.Text451.Width = 1.0!
        '
        'Text452
        '
        Me.Text452.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text452.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text452.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text452.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text452.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text452.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text452.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text452.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text452.CanGrow = False
        Me.Text452.DataField = "RegTue"
        Me.Text452.Height = 0.27!
        Me.Text452.Left = 2.958!
        Me.Text452.Name = "Text452"
        Me.Text452.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text452.Tag = ""
        Me.Text452.Text = "RegTue"
        Me.Text452.Top = 0.146!
        Me.Text452.Width = 1.0!
        '
        'Text453
        '
        Me.Text453.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text453.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text453.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text453.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text453.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text453.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text453.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text453.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text453.CanGrow = False
        Me.Text453.DataField = "VacTue"
        Me.Text453.Height = 0.28!
        Me.Text453.Left = 2.958333!
        Me.Text453.Name = "Text453"
        Me.Text453.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text453.Tag = ""
        Me.Text453.Text = "VacTue"
        Me.Text453.Top = 0.416333!
        Me.Text453.Width = 1.0!
        '
        'Text454
        '
        Me.Text454.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text454.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text454.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text454.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text454.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text454.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text454.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text454.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text454.CanGrow = False
        Me.Text454.DataField = "RegThu"
        Me.Text454.Height = 0.27!
        Me.Text454.Left = 4.958!
        Me.Text454.Name = "Text454"
        Me.Text454.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text454.Tag = ""
        Me.Text454.Text = "RegThu"
        Me.Text454.Top = 0.146!
        Me.Text454.Width = 1.0!
        '
        'Text455
        '
        Me.Text455.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text455.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text455.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text455.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text455.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text455.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text455.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text455.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text455.CanGrow = False
        Me.Text455.DataField = "VacThu"
        Me.Text455.Height = 0.28!
        Me.Text455.Left = 4.958333!
        Me.Text455.Name = "Text455"
        Me.Text455.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text455.Tag = ""
        Me.Text455.Text = "VacThu"
        Me.Text455.Top = 0.416333!
        Me.Text455.Width = 1.0!
        '
        'Text456
        '
        Me.Text456.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text456.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text456.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text456.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text456.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text456.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text456.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text456.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text456.CanGrow = False
        Me.Text456.DataField = "RegSat"
        Me.Text456.Height = 0.27!
        Me.Text456.Left = 6.958!
        Me.Text456.Name = "Text456"
        Me.Text456.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text456.Tag = ""
        Me.Text456.Text = "RegSat"
        Me.Text456.Top = 0.146!
        Me.Text456.Width = 1.0!
        '
        'Text457
        '
        Me.Text457.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text457.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text457.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text457.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text457.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text457.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text457.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text457.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text457.CanGrow = False
        Me.Text457.DataField = "RegMon"
        Me.Text457.Height = 0.27!
        Me.Text457.Left = 1.958!
        Me.Text457.Name = "Text457"
        Me.Text457.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text457.Tag = ""
        Me.Text457.Text = "RegMon"
        Me.Text457.Top = 0.146!
        Me.Text457.Width = 1.0!
        '
        'Text458
        '
        Me.Text458.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text458.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text458.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text458.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text458.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text458.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text458.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text458.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text458.CanGrow = False
        Me.Text458.DataField = "VacMon"
        Me.Text458.Height = 0.28!
        Me.Text458.Left = 1.958333!
        Me.Text458.Name = "Text458"
        Me.Text458.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text458.Tag = ""
        Me.Text458.Text = "VacMon"
        Me.Text458.Top = 0.416333!
        Me.Text458.Width = 1.0!
        '
        'Text459
        '
        Me.Text459.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text459.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text459.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text459.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text459.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text459.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text459.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text459.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text459.CanGrow = False
        Me.Text459.DataField = "RegWed"
        Me.Text459.Height = 0.27!
        Me.Text459.Left = 3.958!
        Me.Text459.Name = "Text459"
        Me.Text459.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text459.Tag = ""
        Me.Text459.Text = "RegWed"
        Me.Text459.Top = 0.146!
        Me.Text459.Width = 1.0!
        '
        'Text460
        '
        Me.Text460.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text460.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text460.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text460.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text460.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text460.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text460.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text460.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text460.CanGrow = False
        Me.Text460.DataField = "VacWed"
        Me.Text460.Height = 0.28!
        Me.Text460.Left = 3.958333!
        Me.Text460.Name = "Text460"
        Me.Text460.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text460.Tag = ""
        Me.Text460.Text = "VacWed"
        Me.Text460.Top = 0.416333!
        Me.Text460.Width = 1.0!
        '
        'Text461
        '
        Me.Text461.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text461.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text461.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text461.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text461.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text461.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text461.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text461.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text461.CanGrow = False
        Me.Text461.DataField = "RegFri"
        Me.Text461.Height = 0.27!
        Me.Text461.Left = 5.958!
        Me.Text461.Name = "Text461"
        Me.Text461.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text461.Tag = ""
        Me.Text461.Text = "RegFri"
        Me.Text461.Top = 0.146!
        Me.Text461.Width = 1.0!
        '
        'Text462
        '
        Me.Text462.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text462.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text462.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text462.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text462.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text462.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text462.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text462.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text462.CanGrow = False
        Me.Text462.DataField = "VacFri"
        Me.Text462.Height = 0.28!
        Me.Text462.Left = 5.958333!
        Me.Text462.Name = "Text462"
        Me.Text462.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text462.Tag = ""
        Me.Text462.Text = "VacFri"
        Me.Text462.Top = 0.416333!
        Me.Text462.Width = 1.0!
        '
        'Text463
        '
        Me.Text463.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text463.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text463.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text463.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text463.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text463.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text463.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text463.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text463.CanGrow = False
        Me.Text463.DataField = "VacSat"
        Me.Text463.Height = 0.28!
        Me.Text463.Left = 6.958333!
        Me.Text463.Name = "Text463"
        Me.Text463.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text463.Tag = ""
        Me.Text463.Text = "VacSat"
        Me.Text463.Top = 0.416333!
        Me.Text463.Width = 1.0!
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
        Me.Label465.Left = 2.958333!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label465.Tag = ""
        Me.Label465.Text = "TUES"
        Me.Label465.Top = 0.0!
        Me.Label465.Width = 1.0!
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
        Me.Label466.Left = 3.958333!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label466.Tag = ""
        Me.Label466.Text = "WED"
        Me.Label466.Top = 0.0!
        Me.Label466.Width = 1.0!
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
        Me.Label467.Left = 4.958333!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label467.Tag = ""
        Me.Label467.Text = "THU"
        Me.Label467.Top = 0.0!
        Me.Label467.Width = 1.0!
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
        Me.Label468.Left = 5.958333!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label468.Tag = ""
        Me.Label468.Text = "FRI"
        Me.Label468.Top = 0.0!
        Me.Label468.Width = 1.0!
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
        Me.Label469.Left = 6.958333!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label469.Tag = ""
        Me.Label469.Text = "SAT"
        Me.Label469.Top = 0.0!
        Me.Label469.Width = 1.0!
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
        Me.Label470.Left = 0.9583333!
        Me.Label470.Name = "Label470"
        Me.Label470.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label470.Tag = ""
        Me.Label470.Text = "SUN"
        Me.Label470.Top = 0.0!
        Me.Label470.Width = 1.0!
        '
        'Label496
        '
        Me.Label496.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label496.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label496.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label496.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label496.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label496.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label496.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label496.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label496.Height = 0.27!
        Me.Label496.HyperLink = Nothing
        Me.Label496.Left = 0.0!
        Me.Label496.Name = "Label496"
        Me.Label496.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label496.Tag = ""
        Me.Label496.Text = "Regular Schedule"
        Me.Label496.Top = 0.146!
        Me.Label496.Width = 0.9583333!
        '
        'Label497
        '
        Me.Label497.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label497.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label497.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label497.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label497.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label497.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label497.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label497.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label497.Height = 0.28!
        Me.Label497.HyperLink = Nothing
        Me.Label497.Left = 0.0!
        Me.Label497.Name = "Label497"
        Me.Label497.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label497.Tag = ""
        Me.Label497.Text = "Vacation Schedule"
        Me.Label497.Top = 0.416333!
        Me.Label497.Width = 0.958!
        '
        'Line1
        '
        Me.Line1.Height = 1.01!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.167!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 0.0!
        Me.Line1.Y1 = 0.167!
        Me.Line1.Y2 = 1.177!
        '
        'Label3
        '
        Me.Label3.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.146!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label3.Tag = ""
        Me.Label3.Text = ""
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 0.9580001!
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
        Me.Label464.Left = 1.958333!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label464.Tag = ""
        Me.Label464.Text = "MON"
        Me.Label464.Top = 0.0!
        Me.Label464.Width = 1.0!
        '
        'AttendanceSheetIDFooter
        '
        Me.AttendanceSheetIDFooter.Height = 0.0!
        Me.AttendanceSheetIDFooter.Name = "AttendanceSheetIDFooter"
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
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label597, Me.Text601, Me.Label602, Me.Text603, Me.Box479, Me.txtFixedFee, Me.ReportInfo2, Me.txtDueDate, Me.Text579, Me.Text442, Me.Text575, Me.Label474, Me.Text573, Me.Text574, Me.txtScheduleStartDate, Me.Text694, Me.Label695, Me.Label696, Me.Text697, Me.Label698, Me.Text700, Me.Text701, Me.Label721, Me.Text722, Me.txtFamilyFeeType, Me.lblFamilyFee, Me.lblPartTimeFeeRateType, Me.Label494, Me.Label584, Me.txtFullTimeFee, Me.lblFT, Me.txtPartTimeFee, Me.lblPT, Me.Label685, Me.Text686, Me.Text687, Me.Text688, Me.txtRegPartTimeRateType, Me.txtRegFullTimeRateType, Me.txtVacPartTimeRateType, Me.txtVacFullTimeRateType, Me.Label581, Me.Label583, Me.Label585, Me.Label586, Me.Label587, Me.Label588, Me.Label591, Me.Label594, Me.Label595, Me.Label596, Me.Text598, Me.Text599, Me.Text689, Me.Text592, Me.Label719, Me.txtScheduleID, Me.Text495, Me.chkVariable, Me.lblFullTimeFeeRateType, Me.Line2, Me.Text600, Me.Label1, Me.TextBox1})
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 1.663!
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'Label597
        '
        Me.Label597.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label597.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label597.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label597.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label597.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label597.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label597.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label597.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label597.Height = 0.1666667!
        Me.Label597.HyperLink = Nothing
        Me.Label597.Left = 4.834209!
        Me.Label597.Name = "Label597"
        Me.Label597.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label597.Tag = ""
        Me.Label597.Text = "Age:"
        Me.Label597.Top = 0.962!
        Me.Label597.Width = 0.3!
        '
        'Text601
        '
        Me.Text601.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text601.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text601.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text601.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text601.DataField = "ChildAgeExtended"
        Me.Text601.Height = 0.1530001!
        Me.Text601.Left = 5.134209!
        Me.Text601.Name = "Text601"
        Me.Text601.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text601.Tag = ""
        Me.Text601.Text = "ChildAge"
        Me.Text601.Top = 0.962!
        Me.Text601.Width = 0.7916667!
        '
        'Label602
        '
        Me.Label602.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label602.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label602.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label602.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label602.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label602.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label602.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label602.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label602.Height = 0.1526668!
        Me.Label602.HyperLink = Nothing
        Me.Label602.Left = 5.927209!
        Me.Label602.Name = "Label602"
        Me.Label602.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label602.Tag = ""
        Me.Label602.Text = "DOB:"
        Me.Label602.Top = 0.962!
        Me.Label602.Width = 0.3333335!
        '
        'Text603
        '
        Me.Text603.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text603.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text603.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text603.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text603.DataField = "BirthDate"
        Me.Text603.Height = 0.153!
        Me.Text603.Left = 6.260209!
        Me.Text603.Name = "Text603"
        Me.Text603.OutputFormat = resources.GetString("Text603.OutputFormat")
        Me.Text603.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text603.Tag = ""
        Me.Text603.Text = "BirthDate"
        Me.Text603.Top = 0.962!
        Me.Text603.Width = 0.6360002!
        '
        'Box479
        '
        Me.Box479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Height = 0.715!
        Me.Box479.Left = 0.0002090931!
        Me.Box479.Name = "Box479"
        Me.Box479.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box479.Tag = ""
        Me.Box479.Top = 0.948!
        Me.Box479.Width = 7.958!
        '
        'txtFixedFee
        '
        Me.txtFixedFee.DataField = "FixedFee"
        Me.txtFixedFee.Height = 0.1666667!
        Me.txtFixedFee.Left = 2.208209!
        Me.txtFixedFee.Name = "txtFixedFee"
        Me.txtFixedFee.OutputFormat = resources.GetString("txtFixedFee.OutputFormat")
        Me.txtFixedFee.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtFixedFee.Tag = ""
        Me.txtFixedFee.Text = "FixedFee"
        Me.txtFixedFee.Top = 0.962!
        Me.txtFixedFee.Width = 0.792!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.ReportInfo2.Height = 0.167!
        Me.ReportInfo2.Left = 7.301792!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: normal; f" &
    "ont-weight: normal; text-align: left; ddo-char-set: 1"
        Me.ReportInfo2.SummaryGroup = "ScheduleMonthHeader"
        Me.ReportInfo2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo2.Top = 0.6000001!
        Me.ReportInfo2.Width = 0.6563005!
        '
        'txtDueDate
        '
        Me.txtDueDate.DataField = "ReceivedBy"
        Me.txtDueDate.Height = 0.2!
        Me.txtDueDate.Left = 0.0002090931!
        Me.txtDueDate.Name = "txtDueDate"
        Me.txtDueDate.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        Me.txtDueDate.Tag = ""
        Me.txtDueDate.Text = "ReceivedBy"
        Me.txtDueDate.Top = 0.4!
        Me.txtDueDate.Width = 7.958333!
        '
        'Text579
        '
        Me.Text579.DataField = "AgencyName"
        Me.Text579.Height = 0.2!
        Me.Text579.Left = 0.0002090931!
        Me.Text579.Name = "Text579"
        Me.Text579.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Text579.Tag = ""
        Me.Text579.Text = "AgencyName"
        Me.Text579.Top = 0.0!
        Me.Text579.Width = 7.958333!
        '
        'Text442
        '
        Me.Text442.DataField = "MonthName"
        Me.Text442.Height = 0.2!
        Me.Text442.Left = 0.0002090931!
        Me.Text442.Name = "Text442"
        Me.Text442.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Text442.Tag = ""
        Me.Text442.Text = "MonthName"
        Me.Text442.Top = 0.2!
        Me.Text442.Width = 7.958333!
        '
        'Text575
        '
        Me.Text575.DataField = "AgencyPhone"
        Me.Text575.Height = 0.15!
        Me.Text575.Left = 5.593209!
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Text575.Tag = ""
        Me.Text575.Text = "AgencyPhone"
        Me.Text575.Top = 0.45!
        Me.Text575.Width = 2.375!
        '
        'Label474
        '
        Me.Label474.Height = 0.15!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = 6.666209!
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: right"
        Me.Label474.Tag = ""
        Me.Label474.Text = "Mail To:"
        Me.Label474.Top = 0.0!
        Me.Label474.Width = 1.291667!
        '
        'Text573
        '
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.15!
        Me.Text573.Left = 5.58321!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 0.15!
        Me.Text573.Width = 2.375!
        '
        'Text574
        '
        Me.Text574.DataField = "AgencyCityStateZip"
        Me.Text574.Height = 0.15!
        Me.Text574.Left = 5.58321!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Text574.Tag = ""
        Me.Text574.Text = "AgencyCityStateZip"
        Me.Text574.Top = 0.3!
        Me.Text574.Width = 2.375!
        '
        'txtScheduleStartDate
        '
        Me.txtScheduleStartDate.DataField = "DorreRixStartDate"
        Me.txtScheduleStartDate.Height = 0.1666667!
        Me.txtScheduleStartDate.Left = 1.864375!
        Me.txtScheduleStartDate.Name = "txtScheduleStartDate"
        Me.txtScheduleStartDate.OutputFormat = resources.GetString("txtScheduleStartDate.OutputFormat")
        Me.txtScheduleStartDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "9pt; font-weight: normal; text-align: left"
        Me.txtScheduleStartDate.Tag = ""
        Me.txtScheduleStartDate.Text = "DorreRixStartDate"
        Me.txtScheduleStartDate.Top = 0.61!
        Me.txtScheduleStartDate.Width = 0.6145833!
        '
        'Text694
        '
        Me.Text694.DataField = "DorreRixStopDate"
        Me.Text694.Height = 0.1666667!
        Me.Text694.Left = 3.103959!
        Me.Text694.Name = "Text694"
        Me.Text694.OutputFormat = resources.GetString("Text694.OutputFormat")
        Me.Text694.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9p" &
    "t; font-weight: normal; text-align: left"
        Me.Text694.Tag = ""
        Me.Text694.Text = "DorreRixStopDate"
        Me.Text694.Top = 0.61!
        Me.Text694.Width = 0.6145833!
        '
        'Label695
        '
        Me.Label695.Height = 0.1666667!
        Me.Label695.HyperLink = Nothing
        Me.Label695.Left = 1.281042!
        Me.Label695.Name = "Label695"
        Me.Label695.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label695.Tag = ""
        Me.Label695.Text = "Start Date:"
        Me.Label695.Top = 0.61!
        Me.Label695.Width = 0.5833333!
        '
        'Label696
        '
        Me.Label696.Height = 0.1666667!
        Me.Label696.HyperLink = Nothing
        Me.Label696.Left = 2.510209!
        Me.Label696.Name = "Label696"
        Me.Label696.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label696.Tag = ""
        Me.Label696.Text = "Stop Date:"
        Me.Label696.Top = 0.61!
        Me.Label696.Width = 0.5833333!
        '
        'Text697
        '
        Me.Text697.DataField = "SpecialistName"
        Me.Text697.Height = 0.1666667!
        Me.Text697.Left = 4.364375!
        Me.Text697.Name = "Text697"
        Me.Text697.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text697.Tag = ""
        Me.Text697.Text = "SpecialistName"
        Me.Text697.Top = 0.61!
        Me.Text697.Width = 1.46875!
        '
        'Label698
        '
        Me.Label698.Height = 0.1666667!
        Me.Label698.HyperLink = Nothing
        Me.Label698.Left = 3.760209!
        Me.Label698.Name = "Label698"
        Me.Label698.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label698.Tag = ""
        Me.Label698.Text = "Specialist:"
        Me.Label698.Top = 0.61!
        Me.Label698.Width = 0.5625!
        '
        'Text700
        '
        Me.Text700.DataField = "FullMonthName"
        Me.Text700.Height = 0.1666667!
        Me.Text700.Left = 0.03104243!
        Me.Text700.Name = "Text700"
        Me.Text700.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9p" &
    "t; font-weight: bold; text-align: center"
        Me.Text700.Tag = ""
        Me.Text700.Text = "FullMonthName"
        Me.Text700.Top = 0.5995833!
        Me.Text700.Width = 0.625!
        '
        'Text701
        '
        Me.Text701.DataField = "ScheduleYear"
        Me.Text701.Height = 0.1666667!
        Me.Text701.Left = 0.6560425!
        Me.Text701.Name = "Text701"
        Me.Text701.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9p" &
    "t; font-weight: bold; text-align: left"
        Me.Text701.Tag = ""
        Me.Text701.Text = "ScheduleYear"
        Me.Text701.Top = 0.5995833!
        Me.Text701.Width = 0.5833333!
        '
        'Label721
        '
        Me.Label721.Height = 0.1770833!
        Me.Label721.HyperLink = Nothing
        Me.Label721.Left = 5.885209!
        Me.Label721.Name = "Label721"
        Me.Label721.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label721.Tag = ""
        Me.Label721.Text = "Phone:"
        Me.Label721.Top = 0.61!
        Me.Label721.Width = 0.375!
        '
        'Text722
        '
        Me.Text722.DataField = "SpecialistPhone"
        Me.Text722.Height = 0.1666667!
        Me.Text722.Left = 6.291459!
        Me.Text722.Name = "Text722"
        Me.Text722.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left"
        Me.Text722.Tag = ""
        Me.Text722.Text = "SpecialistPhone"
        Me.Text722.Top = 0.61!
        Me.Text722.Width = 0.96875!
        '
        'txtFamilyFeeType
        '
        Me.txtFamilyFeeType.DataField = "FamilyFeeType"
        Me.txtFamilyFeeType.DistinctField = ""
        Me.txtFamilyFeeType.Height = 0.2!
        Me.txtFamilyFeeType.Left = 0.0002090931!
        Me.txtFamilyFeeType.Name = "txtFamilyFeeType"
        Me.txtFamilyFeeType.Style = "background-color: Aqua; color: Black"
        Me.txtFamilyFeeType.SummaryGroup = ""
        Me.txtFamilyFeeType.Text = "FamilyFeeType"
        Me.txtFamilyFeeType.Top = 0.0!
        Me.txtFamilyFeeType.Visible = False
        Me.txtFamilyFeeType.Width = 1.0!
        '
        'lblFamilyFee
        '
        Me.lblFamilyFee.Height = 0.1556667!
        Me.lblFamilyFee.HyperLink = Nothing
        Me.lblFamilyFee.Left = 3.647209!
        Me.lblFamilyFee.Name = "lblFamilyFee"
        Me.lblFamilyFee.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.lblFamilyFee.Tag = ""
        Me.lblFamilyFee.Text = "Family Fee:                     "
        Me.lblFamilyFee.Top = 1.487!
        Me.lblFamilyFee.Width = 0.6250001!
        '
        'lblPartTimeFeeRateType
        '
        Me.lblPartTimeFeeRateType.DataField = "FeeRateType"
        Me.lblPartTimeFeeRateType.Height = 0.1559999!
        Me.lblPartTimeFeeRateType.HyperLink = Nothing
        Me.lblPartTimeFeeRateType.Left = 6.70721!
        Me.lblPartTimeFeeRateType.Name = "lblPartTimeFeeRateType"
        Me.lblPartTimeFeeRateType.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.lblPartTimeFeeRateType.Tag = ""
        Me.lblPartTimeFeeRateType.Text = "FeeRateType"
        Me.lblPartTimeFeeRateType.Top = 1.487!
        Me.lblPartTimeFeeRateType.Width = 0.625!
        '
        'Label494
        '
        Me.Label494.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label494.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label494.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label494.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label494.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label494.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label494.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label494.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label494.Height = 0.1770833!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 6.89621!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: normal;" &
    " text-align: right"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Prog.:"
        Me.Label494.Top = 1.12!
        Me.Label494.Width = 0.5419998!
        '
        'Label584
        '
        Me.Label584.Height = 0.1666667!
        Me.Label584.HyperLink = Nothing
        Me.Label584.Left = 0.0002090931!
        Me.Label584.Name = "Label584"
        Me.Label584.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label584.Tag = ""
        Me.Label584.Text = "Reg. PT:"
        Me.Label584.Top = 0.9536673!
        Me.Label584.Width = 0.5208333!
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFullTimeFee.DataField = "FullTimeFee"
        Me.txtFullTimeFee.Height = 0.1556667!
        Me.txtFullTimeFee.Left = 5.480209!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = resources.GetString("txtFullTimeFee.OutputFormat")
        Me.txtFullTimeFee.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtFullTimeFee.Tag = ""
        Me.txtFullTimeFee.Text = "FullTimeFee"
        Me.txtFullTimeFee.Top = 1.487!
        Me.txtFullTimeFee.Width = 0.5833334!
        '
        'lblFT
        '
        Me.lblFT.Height = 0.156!
        Me.lblFT.HyperLink = Nothing
        Me.lblFT.Left = 4.272209!
        Me.lblFT.Name = "lblFT"
        Me.lblFT.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.lblFT.Tag = ""
        Me.lblFT.Text = "Full Time"
        Me.lblFT.Top = 1.487!
        Me.lblFT.Width = 0.5833333!
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPartTimeFee.DataField = "PartTimeFee"
        Me.txtPartTimeFee.Height = 0.1559999!
        Me.txtPartTimeFee.Left = 7.343209!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = resources.GetString("txtPartTimeFee.OutputFormat")
        Me.txtPartTimeFee.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtPartTimeFee.Tag = ""
        Me.txtPartTimeFee.Text = "PartTimeFee"
        Me.txtPartTimeFee.Top = 1.487!
        Me.txtPartTimeFee.Width = 0.5833334!
        '
        'lblPT
        '
        Me.lblPT.Height = 0.156!
        Me.lblPT.HyperLink = Nothing
        Me.lblPT.Left = 6.124209!
        Me.lblPT.Name = "lblPT"
        Me.lblPT.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.lblPT.Tag = ""
        Me.lblPT.Text = "Part Time"
        Me.lblPT.Top = 1.487!
        Me.lblPT.Width = 0.5833334!
        '
        'Label685
        '
        Me.Label685.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.Label685.DataField = "RegPartTimeRate"
        Me.Label685.Height = 0.153!
        Me.Label685.Left = 0.5212092!
        Me.Label685.Name = "Label685"
        Me.Label685.OutputFormat = resources.GetString("Label685.OutputFormat")
        Me.Label685.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Label685.Tag = ""
        Me.Label685.Text = "RegPartTimeRate"
        Me.Label685.Top = 0.962!
        Me.Label685.Width = 0.5833333!
        '
        'Text686
        '
        Me.Text686.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.Text686.DataField = "RegFullTimeRate"
        Me.Text686.Height = 0.158333!
        Me.Text686.Left = 0.5260702!
        Me.Text686.Name = "Text686"
        Me.Text686.OutputFormat = resources.GetString("Text686.OutputFormat")
        Me.Text686.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text686.Tag = ""
        Me.Text686.Text = "RegFullTimeRate"
        Me.Text686.Top = 1.128667!
        Me.Text686.Width = 0.5833333!
        '
        'Text687
        '
        Me.Text687.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.Text687.DataField = "VacPartTimeRate"
        Me.Text687.Height = 0.1586672!
        Me.Text687.Left = 0.5260702!
        Me.Text687.Name = "Text687"
        Me.Text687.OutputFormat = resources.GetString("Text687.OutputFormat")
        Me.Text687.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text687.Tag = ""
        Me.Text687.Text = "VacPartTimeRate"
        Me.Text687.Top = 1.295333!
        Me.Text687.Width = 0.5833333!
        '
        'Text688
        '
        Me.Text688.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.Text688.DataField = "VacFullTimeRate"
        Me.Text688.Height = 0.1580001!
        Me.Text688.Left = 0.5212092!
        Me.Text688.Name = "Text688"
        Me.Text688.OutputFormat = resources.GetString("Text688.OutputFormat")
        Me.Text688.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text688.Tag = ""
        Me.Text688.Text = "VacFullTimeRate"
        Me.Text688.Top = 1.462!
        Me.Text688.Width = 0.5881944!
        '
        'txtRegPartTimeRateType
        '
        Me.txtRegPartTimeRateType.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtRegPartTimeRateType.DataField = "RegPartTimeRateType"
        Me.txtRegPartTimeRateType.Height = 0.153!
        Me.txtRegPartTimeRateType.Left = 1.083709!
        Me.txtRegPartTimeRateType.Name = "txtRegPartTimeRateType"
        Me.txtRegPartTimeRateType.OutputFormat = resources.GetString("txtRegPartTimeRateType.OutputFormat")
        Me.txtRegPartTimeRateType.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtRegPartTimeRateType.Tag = ""
        Me.txtRegPartTimeRateType.Text = "RegPartTimeRateType"
        Me.txtRegPartTimeRateType.Top = 0.962!
        Me.txtRegPartTimeRateType.Width = 0.5833333!
        '
        'txtRegFullTimeRateType
        '
        Me.txtRegFullTimeRateType.DataField = "RegFullTimeRateType"
        Me.txtRegFullTimeRateType.Height = 0.159028!
        Me.txtRegFullTimeRateType.Left = 1.08857!
        Me.txtRegFullTimeRateType.Name = "txtRegFullTimeRateType"
        Me.txtRegFullTimeRateType.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtRegFullTimeRateType.Tag = ""
        Me.txtRegFullTimeRateType.Text = "RegFullTimeRateType"
        Me.txtRegFullTimeRateType.Top = 1.127972!
        Me.txtRegFullTimeRateType.Width = 0.5833333!
        '
        'txtVacPartTimeRateType
        '
        Me.txtVacPartTimeRateType.DataField = "VacPartTimeRateType"
        Me.txtVacPartTimeRateType.Height = 0.1586672!
        Me.txtVacPartTimeRateType.Left = 1.08857!
        Me.txtVacPartTimeRateType.Name = "txtVacPartTimeRateType"
        Me.txtVacPartTimeRateType.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtVacPartTimeRateType.Tag = ""
        Me.txtVacPartTimeRateType.Text = "VacPartTimeRateType"
        Me.txtVacPartTimeRateType.Top = 1.295333!
        Me.txtVacPartTimeRateType.Width = 0.5833333!
        '
        'txtVacFullTimeRateType
        '
        Me.txtVacFullTimeRateType.DataField = "VacFullTimeRateType"
        Me.txtVacFullTimeRateType.Height = 0.1580001!
        Me.txtVacFullTimeRateType.Left = 1.08857!
        Me.txtVacFullTimeRateType.Name = "txtVacFullTimeRateType"
        Me.txtVacFullTimeRateType.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtVacFullTimeRateType.Tag = ""
        Me.txtVacFullTimeRateType.Text = "VacFullTimeRateType"
        Me.txtVacFullTimeRateType.Top = 1.462!
        Me.txtVacFullTimeRateType.Width = 0.5786394!
        '
        'Label581
        '
        Me.Label581.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label581.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label581.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label581.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label581.Height = 0.1666667!
        Me.Label581.HyperLink = Nothing
        Me.Label581.Left = 0.0002090931!
        Me.Label581.Name = "Label581"
        Me.Label581.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: center"
        Me.Label581.Tag = ""
        Me.Label581.Text = "Rate Memo"
        Me.Label581.Top = 0.787!
        Me.Label581.Width = 3.625!
        '
        'Label583
        '
        Me.Label583.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label583.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label583.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label583.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label583.Height = 0.1666667!
        Me.Label583.HyperLink = Nothing
        Me.Label583.Left = 3.625209!
        Me.Label583.Name = "Label583"
        Me.Label583.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: center"
        Me.Label583.Tag = ""
        Me.Label583.Text = "Child"
        Me.Label583.Top = 0.787!
        Me.Label583.Width = 4.333001!
        '
        'Label585
        '
        Me.Label585.Height = 0.1666667!
        Me.Label585.HyperLink = Nothing
        Me.Label585.Left = 0.0002090931!
        Me.Label585.Name = "Label585"
        Me.Label585.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label585.Tag = ""
        Me.Label585.Text = "Reg. FT:"
        Me.Label585.Top = 1.120334!
        Me.Label585.Width = 0.5208333!
        '
        'Label586
        '
        Me.Label586.Height = 0.1666667!
        Me.Label586.HyperLink = Nothing
        Me.Label586.Left = 0.0002090931!
        Me.Label586.Name = "Label586"
        Me.Label586.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label586.Tag = ""
        Me.Label586.Text = "Vac. PT:"
        Me.Label586.Top = 1.287!
        Me.Label586.Width = 0.5208333!
        '
        'Label587
        '
        Me.Label587.Height = 0.1666667!
        Me.Label587.HyperLink = Nothing
        Me.Label587.Left = 0.0002090931!
        Me.Label587.Name = "Label587"
        Me.Label587.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label587.Tag = ""
        Me.Label587.Text = "Vac. FT:"
        Me.Label587.Top = 1.453667!
        Me.Label587.Width = 0.5208333!
        '
        'Label588
        '
        Me.Label588.Height = 0.1666667!
        Me.Label588.HyperLink = Nothing
        Me.Label588.Left = 1.833209!
        Me.Label588.Name = "Label588"
        Me.Label588.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label588.Tag = ""
        Me.Label588.Text = "Other:"
        Me.Label588.Top = 1.131!
        Me.Label588.Width = 0.375!
        '
        'Label591
        '
        Me.Label591.Height = 0.1666667!
        Me.Label591.HyperLink = Nothing
        Me.Label591.Left = 1.833209!
        Me.Label591.Name = "Label591"
        Me.Label591.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label591.Tag = ""
        Me.Label591.Text = "Fixed:"
        Me.Label591.Top = 0.962!
        Me.Label591.Width = 0.375!
        '
        'Label594
        '
        Me.Label594.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label594.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label594.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label594.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label594.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label594.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label594.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label594.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label594.Height = 0.1566667!
        Me.Label594.HyperLink = Nothing
        Me.Label594.Left = 3.625209!
        Me.Label594.Name = "Label594"
        Me.Label594.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label594.Tag = ""
        Me.Label594.Text = "Child ID:"
        Me.Label594.Top = 0.962!
        Me.Label594.Width = 0.6359999!
        '
        'Label595
        '
        Me.Label595.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label595.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label595.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label595.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label595.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label595.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label595.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label595.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label595.Height = 0.1770833!
        Me.Label595.HyperLink = Nothing
        Me.Label595.Left = 3.625209!
        Me.Label595.Name = "Label595"
        Me.Label595.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: normal" &
    "; text-align: right"
        Me.Label595.Tag = ""
        Me.Label595.Text = "Child:"
        Me.Label595.Top = 1.119!
        Me.Label595.Width = 0.6249999!
        '
        'Label596
        '
        Me.Label596.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label596.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label596.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label596.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label596.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label596.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label596.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label596.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label596.Height = 0.1659999!
        Me.Label596.HyperLink = Nothing
        Me.Label596.Left = 3.625209!
        Me.Label596.Name = "Label596"
        Me.Label596.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label596.Tag = ""
        Me.Label596.Text = "Parent:"
        Me.Label596.Top = 1.298!
        Me.Label596.Width = 0.625!
        '
        'Text598
        '
        Me.Text598.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text598.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text598.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text598.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text598.DataField = "ChildID"
        Me.Text598.Height = 0.1666667!
        Me.Text598.Left = 4.250209!
        Me.Text598.Name = "Text598"
        Me.Text598.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text598.Tag = ""
        Me.Text598.Text = "ChildID"
        Me.Text598.Top = 0.962!
        Me.Text598.Width = 0.5840003!
        '
        'Text599
        '
        Me.Text599.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text599.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text599.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text599.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text599.DataField = "ChildName"
        Me.Text599.Height = 0.1770833!
        Me.Text599.Left = 4.250209!
        Me.Text599.Name = "Text599"
        Me.Text599.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8." &
    "25pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: " &
    "0"
        Me.Text599.Tag = ""
        Me.Text599.Text = "ChildName"
        Me.Text599.Top = 1.119!
        Me.Text599.Width = 2.646!
        '
        'Text689
        '
        Me.Text689.DataField = "OtherRate1"
        Me.Text689.Height = 0.1666667!
        Me.Text689.Left = 2.208209!
        Me.Text689.Name = "Text689"
        Me.Text689.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text689.Tag = ""
        Me.Text689.Text = "OtherRate1"
        Me.Text689.Top = 1.131!
        Me.Text689.Width = 0.792!
        '
        'Text592
        '
        Me.Text592.Height = 0.3125!
        Me.Text592.HyperLink = Nothing
        Me.Text592.Left = 3.000209!
        Me.Text592.Name = "Text592"
        Me.Text592.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Text592.Tag = ""
        Me.Text592.Text = "Variable " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Schedule"
        Me.Text592.Top = 1.079!
        Me.Text592.Width = 0.6033329!
        '
        'Label719
        '
        Me.Label719.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label719.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label719.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label719.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label719.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label719.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label719.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label719.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label719.Height = 0.153!
        Me.Label719.HyperLink = Nothing
        Me.Label719.Left = 6.89621!
        Me.Label719.Name = "Label719"
        Me.Label719.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label719.Tag = ""
        Me.Label719.Text = "Sched. ID:"
        Me.Label719.Top = 0.962!
        Me.Label719.Width = 0.5419998!
        '
        'txtScheduleID
        '
        Me.txtScheduleID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.DataField = "ScheduleID"
        Me.txtScheduleID.Height = 0.1540001!
        Me.txtScheduleID.Left = 7.438209!
        Me.txtScheduleID.Name = "txtScheduleID"
        Me.txtScheduleID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtScheduleID.Tag = ""
        Me.txtScheduleID.Text = "ScheduleID"
        Me.txtScheduleID.Top = 0.962!
        Me.txtScheduleID.Width = 0.5200009!
        '
        'Text495
        '
        Me.Text495.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text495.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text495.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text495.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text495.DataField = "ProgramDisplay"
        Me.Text495.Height = 0.1770833!
        Me.Text495.Left = 7.438209!
        Me.Text495.Name = "Text495"
        Me.Text495.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text495.Tag = ""
        Me.Text495.Text = "ProgramDisplay"
        Me.Text495.Top = 1.120334!
        Me.Text495.Width = 0.52!
        '
        'chkVariable
        '
        Me.chkVariable.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkVariable.DataField = "Variable"
        Me.chkVariable.Height = 0.1879167!
        Me.chkVariable.Left = 3.000209!
        Me.chkVariable.Name = "chkVariable"
        Me.chkVariable.Style = ""
        Me.chkVariable.Text = ""
        Me.chkVariable.Top = 1.391!
        Me.chkVariable.Width = 0.6029997!
        '
        'lblFullTimeFeeRateType
        '
        Me.lblFullTimeFeeRateType.DataField = "FeeRateType"
        Me.lblFullTimeFeeRateType.Height = 0.156!
        Me.lblFullTimeFeeRateType.HyperLink = Nothing
        Me.lblFullTimeFeeRateType.Left = 4.855209!
        Me.lblFullTimeFeeRateType.Name = "lblFullTimeFeeRateType"
        Me.lblFullTimeFeeRateType.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        Me.lblFullTimeFeeRateType.Tag = ""
        Me.lblFullTimeFeeRateType.Text = "FeeRateType"
        Me.lblFullTimeFeeRateType.Top = 1.487!
        Me.lblFullTimeFeeRateType.Width = 0.625!
        '
        'Line2
        '
        Me.Line2.Height = 0.711!
        Me.Line2.Left = 3.625209!
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.952!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 3.625209!
        Me.Line2.X2 = 3.625209!
        Me.Line2.Y1 = 0.952!
        Me.Line2.Y2 = 1.663!
        '
        'Text600
        '
        Me.Text600.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text600.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text600.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text600.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text600.DataField = "FamilyName"
        Me.Text600.Height = 0.1666667!
        Me.Text600.Left = 4.250209!
        Me.Text600.Name = "Text600"
        Me.Text600.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text600.Tag = ""
        Me.Text600.Text = "FamilyName"
        Me.Text600.Top = 1.297417!
        Me.Text600.Width = 2.646!
        '
        'Label1
        '
        Me.Label1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.89621!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Fam ID:"
        Me.Label1.Top = 1.298!
        Me.Label1.Width = 0.542!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.DataField = "FamilyID"
        Me.TextBox1.Height = 0.1673331!
        Me.TextBox1.Left = 7.438209!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "FamID"
        Me.TextBox1.Top = 1.297667!
        Me.TextBox1.Width = 0.52!
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label536, Me.Label539, Me.Label540, Me.Label541, Me.Label542, Me.Label718, Me.Label531, Me.Line538, Me.Line537})
        Me.ScheduleMonthFooter.Height = 1.031667!
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        Me.ScheduleMonthFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label536
        '
        Me.Label536.Height = 0.52!
        Me.Label536.HyperLink = Nothing
        Me.Label536.Left = 0.005042076!
        Me.Label536.Name = "Label536"
        Me.Label536.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label536.Tag = ""
        Me.Label536.Text = resources.GetString("Label536.Text")
        Me.Label536.Top = 0.167!
        Me.Label536.Width = 7.916667!
        '
        'Label539
        '
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 0.005042076!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Parent Signature"
        Me.Label539.Top = 0.865!
        Me.Label539.Width = 1.25!
        '
        'Label540
        '
        Me.Label540.Height = 0.1666667!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = 2.380042!
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label540.Tag = ""
        Me.Label540.Text = "Date"
        Me.Label540.Top = 0.865!
        Me.Label540.Width = 1.25!
        '
        'Label541
        '
        Me.Label541.Height = 0.1666667!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 3.880043!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Provider Signature"
        Me.Label541.Top = 0.865!
        Me.Label541.Width = 1.25!
        '
        'Label542
        '
        Me.Label542.Height = 0.1666667!
        Me.Label542.HyperLink = Nothing
        Me.Label542.Left = 6.682126!
        Me.Label542.Name = "Label542"
        Me.Label542.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label542.Tag = ""
        Me.Label542.Text = "Date"
        Me.Label542.Top = 0.865!
        Me.Label542.Width = 1.25!
        '
        'Label718
        '
        Me.Label718.Height = 0.1666667!
        Me.Label718.HyperLink = Nothing
        Me.Label718.Left = 3.880043!
        Me.Label718.Name = "Label718"
        Me.Label718.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label718.Tag = ""
        Me.Label718.Text = "Providers:  Make a copy for your records."
        Me.Label718.Top = 0.495!
        Me.Label718.Width = 2.416667!
        '
        'Label531
        '
        Me.Label531.Height = 0.1666667!
        Me.Label531.HyperLink = Nothing
        Me.Label531.Left = 0.005042314!
        Me.Label531.Name = "Label531"
        Me.Label531.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label531.Tag = ""
        Me.Label531.Text = "PARENTS AND PROVIDERS: READ AND SIGN MONTHLY DECLARATION"
        Me.Label531.Top = 0.0!
        Me.Label531.Width = 7.958333!
        '
        'Line538
        '
        Me.Line538.Height = 0.0!
        Me.Line538.Left = 3.880043!
        Me.Line538.LineWeight = 0.0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 0.865!
        Me.Line538.Width = 4.041665!
        Me.Line538.X1 = 3.880043!
        Me.Line538.X2 = 7.921708!
        Me.Line538.Y1 = 0.865!
        Me.Line538.Y2 = 0.865!
        '
        'Line537
        '
        Me.Line537.Height = 0.0!
        Me.Line537.Left = 0.005042076!
        Me.Line537.LineWeight = 0.0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 0.865!
        Me.Line537.Width = 3.625001!
        Me.Line537.X1 = 0.005042076!
        Me.Line537.X2 = 3.630043!
        Me.Line537.Y1 = 0.865!
        Me.Line537.Y2 = 0.865!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box700, Me.Label613, Me.Box593, Me.Label607, Me.Label611, Me.Label610, Me.Label615, Me.Label4, Me.Label608, Me.Line620, Me.Line621, Me.Line623, Me.Line676, Me.Line679, Me.Label614, Me.Text615, Me.Line1, Me.Text605, Me.Label730, Me.Text606, Me.Label731, Me.Text607, Me.Label732, Me.Text489, Me.Label733, Me.Text734, Me.Label735, Me.Line736, Me.Line737, Me.Line739, Me.Line740, Me.TextBox2, Me.Label2, Me.Line3, Me.Line4, Me.Text451, Me.Text453, Me.Text455, Me.Text458, Me.Text460, Me.Text462, Me.Text463, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Label497, Me.Label3, Me.Label464, Me.Label729, Me.Label496, Me.Text450, Me.Text457, Me.Text452, Me.Text459, Me.Text454, Me.Text461, Me.Text456})
        Me.GroupHeader1.Height = 1.930583!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Box700
        '
        Me.Box700.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box700.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box700.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box700.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box700.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box700.Height = 0.1413331!
        Me.Box700.Left = 7.0!
        Me.Box700.Name = "Box700"
        Me.Box700.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box700.Tag = ""
        Me.Box700.Top = 1.786667!
        Me.Box700.Width = 0.9580002!
        '
        'Label613
        '
        Me.Label613.Height = 0.128333!
        Me.Label613.HyperLink = Nothing
        Me.Label613.Left = 7.049!
        Me.Label613.Name = "Label613"
        Me.Label613.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label613.Tag = ""
        Me.Label613.Text = "OFFICE USE"
        Me.Label613.Top = 1.787667!
        Me.Label613.Width = 0.8777494!
        '
        'Box593
        '
        Me.Box593.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Height = 0.14!
        Me.Box593.Left = 0.0!
        Me.Box593.Name = "Box593"
        Me.Box593.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box593.Tag = ""
        Me.Box593.Top = 1.787834!
        Me.Box593.Width = 7.958!
        '
        'Label607
        '
        Me.Label607.Height = 0.129!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 0.0!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label607.Tag = ""
        Me.Label607.Text = "DATE"
        Me.Label607.Top = 1.786667!
        Me.Label607.Width = 0.642!
        '
        'Label611
        '
        Me.Label611.Height = 0.129!
        Me.Label611.HyperLink = Nothing
        Me.Label611.Left = 4.292!
        Me.Label611.Name = "Label611"
        Me.Label611.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label611.Tag = ""
        Me.Label611.Text = "Reason for Absence"
        Me.Label611.Top = 1.786667!
        Me.Label611.Width = 2.635334!
        '
        'Label610
        '
        Me.Label610.Height = 0.129!
        Me.Label610.HyperLink = Nothing
        Me.Label610.Left = 3.448!
        Me.Label610.Name = "Label610"
        Me.Label610.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label610.Tag = ""
        Me.Label610.Text = "Time Out"
        Me.Label610.Top = 1.786667!
        Me.Label610.Width = 0.75!
        '
        'Label615
        '
        Me.Label615.Height = 0.129!
        Me.Label615.HyperLink = Nothing
        Me.Label615.Left = 2.593!
        Me.Label615.Name = "Label615"
        Me.Label615.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label615.Tag = ""
        Me.Label615.Text = "Time In"
        Me.Label615.Top = 1.786667!
        Me.Label615.Width = 0.75!
        '
        'Label4
        '
        Me.Label4.Height = 0.129!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.76!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Time Out"
        Me.Label4.Top = 1.786667!
        Me.Label4.Width = 0.75!
        '
        'Label608
        '
        Me.Label608.Height = 0.129!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 0.9170001!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label608.Tag = ""
        Me.Label608.Text = "Time In"
        Me.Label608.Top = 1.786667!
        Me.Label608.Width = 0.75!
        '
        'Line620
        '
        Me.Line620.Height = 0.127833!
        Me.Line620.Left = 0.8750002!
        Me.Line620.LineWeight = 0.0!
        Me.Line620.Name = "Line620"
        Me.Line620.Tag = ""
        Me.Line620.Top = 1.787834!
        Me.Line620.Width = 0.0001671314!
        Me.Line620.X1 = 0.8750002!
        Me.Line620.X2 = 0.8751673!
        Me.Line620.Y1 = 1.787834!
        Me.Line620.Y2 = 1.915667!
        '
        'Line621
        '
        Me.Line621.Height = 0.127833!
        Me.Line621.Left = 1.708333!
        Me.Line621.LineWeight = 0.0!
        Me.Line621.Name = "Line621"
        Me.Line621.Tag = ""
        Me.Line621.Top = 1.787834!
        Me.Line621.Width = 0.0001670122!
        Me.Line621.X1 = 1.708333!
        Me.Line621.X2 = 1.7085!
        Me.Line621.Y1 = 1.787834!
        Me.Line621.Y2 = 1.915667!
        '
        'Line623
        '
        Me.Line623.Height = 0.127833!
        Me.Line623.Left = 3.395833!
        Me.Line623.LineWeight = 0.0!
        Me.Line623.Name = "Line623"
        Me.Line623.Tag = ""
        Me.Line623.Top = 1.787834!
        Me.Line623.Width = 0.000166893!
        Me.Line623.X1 = 3.395833!
        Me.Line623.X2 = 3.396!
        Me.Line623.Y1 = 1.787834!
        Me.Line623.Y2 = 1.915667!
        '
        'Line676
        '
        Me.Line676.Height = 0.127833!
        Me.Line676.Left = 4.25!
        Me.Line676.LineWeight = 0.0!
        Me.Line676.Name = "Line676"
        Me.Line676.Tag = ""
        Me.Line676.Top = 1.787834!
        Me.Line676.Width = 0.000166893!
        Me.Line676.X1 = 4.25!
        Me.Line676.X2 = 4.250167!
        Me.Line676.Y1 = 1.787834!
        Me.Line676.Y2 = 1.915667!
        '
        'Line679
        '
        Me.Line679.Height = 0.127833!
        Me.Line679.Left = 2.552083!
        Me.Line679.LineWeight = 0.0!
        Me.Line679.Name = "Line679"
        Me.Line679.Tag = ""
        Me.Line679.Top = 1.787834!
        Me.Line679.Width = 0.000166893!
        Me.Line679.X1 = 2.552083!
        Me.Line679.X2 = 2.55225!
        Me.Line679.Y1 = 1.787834!
        Me.Line679.Y2 = 1.915667!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.85!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 1.258666!
        Me.Line3.Width = 2.666667!
        Me.Line3.X1 = 1.85!
        Me.Line3.X2 = 4.516667!
        Me.Line3.Y1 = 1.258666!
        Me.Line3.Y2 = 1.258666!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 6.017001!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 1.258666!
        Me.Line4.Width = 1.499998!
        Me.Line4.X1 = 6.017001!
        Me.Line4.X2 = 7.516999!
        Me.Line4.Y1 = 1.258666!
        Me.Line4.Y2 = 1.258666!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.0!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.01041667!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'AttendanceSheetReport_GARNEVIA
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERep" &
    "orts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_Default]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.968418!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.AttendanceSheetIDHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ProgramDisplayHeader)
        Me.Sections.Add(Me.ScheduleYearHeader)
        Me.Sections.Add(Me.ScheduleMonthHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ScheduleMonthFooter)
        Me.Sections.Add(Me.ScheduleYearFooter)
        Me.Sections.Add(Me.ProgramDisplayFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.AttendanceSheetIDFooter)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Hea" &
            "ding2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DayOfWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text605, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label730, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text606, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label731, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label732, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label733, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text734, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label735, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label729, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text450, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text451, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text452, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text453, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text454, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text455, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text456, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text458, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text459, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text460, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text461, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text462, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text463, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label597, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text603, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFixedFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text694, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label695, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label696, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text697, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label698, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text700, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text701, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label721, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text722, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFeeType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPartTimeFeeRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label584, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label685, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text686, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text687, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text688, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegPartTimeRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegFullTimeRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacPartTimeRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacFullTimeRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label583, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label587, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label588, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label594, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label596, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text598, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text599, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text689, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text592, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label719, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text495, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVariable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFullTimeFeeRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text600, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label718, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
