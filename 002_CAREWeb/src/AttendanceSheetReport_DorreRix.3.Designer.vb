Partial Public Class AttendanceSheetReport_DorreRix
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_DorreRix))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label633 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label627 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label628 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label629 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label626 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label630 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label631 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label632 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label635 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label634 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label636 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text704 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.AttendanceSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label719 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label721 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label581 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label583 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label695 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label602 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text613 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text612 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text611 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text607 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text606 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text605 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label588 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text689 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label586 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label587 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label584 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFixedFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label685 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text686 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text687 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text688 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegPartTimeRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegFullTimeRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacPartTimeRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacFullTimeRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label443 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label511 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label517 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label518 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label589 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label590 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label591 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label594 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label595 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label596 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label597 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text598 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text599 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text600 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text601 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text603 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label604 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label609 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label610 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text615 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label616 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label618 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label619 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label620 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label621 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label622 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label623 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label624 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label625 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text690 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text691 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduleStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text694 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label696 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text697 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label698 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text700 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text701 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label702 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label703 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line706 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line707 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line710 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text592 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text722 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chkVariable = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.AttendanceSheetIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label542 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label637 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label638 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label639 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label640 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label641 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label642 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label643 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label644 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line645 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label646 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line647 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label648 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line649 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label650 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line651 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label652 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line653 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label654 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line655 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label657 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label658 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label659 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label660 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label661 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label662 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label663 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label664 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label665 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label666 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label667 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label668 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line669 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line670 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line671 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line672 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line673 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line674 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label676 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box677 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box678 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label679 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label680 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box681 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label682 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box713 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label536 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.placeHolder = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.brbBarcode = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.FamilyFeeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FamilyFeeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label562 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFT = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPT = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label627, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label628, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label629, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label630, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label631, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label632, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label635, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label636, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text704, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label719, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label721, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label583, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label695, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text606, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label588, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text689, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label587, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label584, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFixedFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label685, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text686, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text687, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text688, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegPartTimeRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegFullTimeRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacPartTimeRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacFullTimeRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label443, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label517, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label590, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label594, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label596, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label597, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text598, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text599, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text603, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label604, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label618, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label620, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label621, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label622, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label623, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label624, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label625, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text690, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text691, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text694, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label696, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text697, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label698, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text700, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text701, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label702, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label703, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text592, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text722, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVariable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label637, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label639, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label640, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label641, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label642, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label643, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label644, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label646, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label648, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label652, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label657, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label661, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label662, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label663, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label664, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label665, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label666, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label667, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label668, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label679, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label680, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label682, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.placeHolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label562, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPT, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label633, Me.txtHasService, Me.Label627, Me.Label628, Me.Label629, Me.Label626, Me.Label630, Me.Label631, Me.Label632, Me.Label635, Me.Label634, Me.Label636, Me.Text704})
        Me.Detail.Height = 0.21!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label633
        '
        Me.Label633.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label633.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label633.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label633.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label633.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label633.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label633.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label633.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label633.Height = 0.2083333!
        Me.Label633.Left = 4.333333!
        Me.Label633.Name = "Label633"
        Me.Label633.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label633.Tag = ""
        Me.Label633.Text = Nothing
        Me.Label633.Top = 0.0!
        Me.Label633.Width = 0.5!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.1666667!
        Me.txtHasService.Left = 3.416667!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.0!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'Label627
        '
        Me.Label627.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label627.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label627.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label627.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label627.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label627.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label627.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label627.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label627.DataField = "DayOfWeek"
        Me.Label627.Height = 0.2083333!
        Me.Label627.Left = 0.0!
        Me.Label627.Name = "Label627"
        Me.Label627.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label627.Tag = ""
        Me.Label627.Text = "DayOfWeek"
        Me.Label627.Top = 0.0!
        Me.Label627.Width = 0.4583333!
        '
        'Label628
        '
        Me.Label628.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label628.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label628.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label628.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label628.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label628.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label628.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label628.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label628.DataField = "CalendarDate"
        Me.Label628.Height = 0.2083333!
        Me.Label628.Left = 0.4583333!
        Me.Label628.Name = "Label628"
        Me.Label628.OutputFormat = resources.GetString("Label628.OutputFormat")
        Me.Label628.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label628.Tag = ""
        Me.Label628.Text = "CalendarDate"
        Me.Label628.Top = 0.0!
        Me.Label628.Width = 0.4166667!
        '
        'Label629
        '
        Me.Label629.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label629.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label629.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label629.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label629.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label629.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label629.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label629.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label629.Height = 0.2083333!
        Me.Label629.Left = 0.875!
        Me.Label629.Name = "Label629"
        Me.Label629.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label629.Tag = ""
        Me.Label629.Text = Nothing
        Me.Label629.Top = 0.0!
        Me.Label629.Width = 0.4993055!
        '
        'Label626
        '
        Me.Label626.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label626.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label626.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label626.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label626.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label626.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label626.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label626.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label626.Height = 0.2083333!
        Me.Label626.Left = 1.375!
        Me.Label626.Name = "Label626"
        Me.Label626.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label626.Tag = ""
        Me.Label626.Text = Nothing
        Me.Label626.Top = 0.0!
        Me.Label626.Width = 1.5!
        '
        'Label630
        '
        Me.Label630.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label630.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label630.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label630.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label630.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label630.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label630.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label630.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label630.Height = 0.2083333!
        Me.Label630.Left = 2.875!
        Me.Label630.Name = "Label630"
        Me.Label630.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label630.Tag = ""
        Me.Label630.Text = Nothing
        Me.Label630.Top = 0.0!
        Me.Label630.Width = 0.46875!
        '
        'Label631
        '
        Me.Label631.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label631.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label631.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label631.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label631.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label631.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label631.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label631.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label631.Height = 0.2083333!
        Me.Label631.Left = 3.333333!
        Me.Label631.Name = "Label631"
        Me.Label631.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label631.Tag = ""
        Me.Label631.Text = Nothing
        Me.Label631.Top = 0.0!
        Me.Label631.Width = 0.5104167!
        '
        'Label632
        '
        Me.Label632.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label632.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label632.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label632.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label632.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label632.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label632.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label632.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label632.Height = 0.2083333!
        Me.Label632.Left = 3.833333!
        Me.Label632.Name = "Label632"
        Me.Label632.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label632.Tag = ""
        Me.Label632.Text = Nothing
        Me.Label632.Top = 0.0!
        Me.Label632.Width = 0.4895833!
        '
        'Label635
        '
        Me.Label635.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label635.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label635.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label635.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label635.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label635.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label635.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label635.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label635.Height = 0.2083333!
        Me.Label635.Left = 4.833333!
        Me.Label635.Name = "Label635"
        Me.Label635.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label635.Tag = ""
        Me.Label635.Text = Nothing
        Me.Label635.Top = 0.0!
        Me.Label635.Width = 0.4166667!
        '
        'Label634
        '
        Me.Label634.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label634.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label634.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label634.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label634.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label634.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label634.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label634.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label634.Height = 0.2083333!
        Me.Label634.Left = 5.25!
        Me.Label634.Name = "Label634"
        Me.Label634.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label634.Tag = ""
        Me.Label634.Text = Nothing
        Me.Label634.Top = 0.0!
        Me.Label634.Width = 1.5!
        '
        'Label636
        '
        Me.Label636.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label636.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label636.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label636.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label636.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label636.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label636.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label636.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label636.Height = 0.2083333!
        Me.Label636.Left = 6.75!
        Me.Label636.Name = "Label636"
        Me.Label636.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label636.Tag = ""
        Me.Label636.Text = Nothing
        Me.Label636.Top = 0.0!
        Me.Label636.Width = 0.7083333!
        '
        'Text704
        '
        Me.Text704.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text704.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text704.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text704.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text704.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text704.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text704.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text704.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text704.Height = 0.2083333!
        Me.Text704.Left = 7.458333!
        Me.Text704.Name = "Text704"
        Me.Text704.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Text704.Tag = ""
        Me.Text704.Text = Nothing
        Me.Text704.Top = 0.0!
        Me.Text704.Width = 0.5!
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
        Me.ProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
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
        Me.Text760.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.Text760.Tag = ""
        Me.Text760.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.Text760.Top = 0.6666667!
        Me.Text760.Width = 3.75!
        '
        'Text761
        '
        Me.Text761.DataField = "ProviderAddress"
        Me.Text761.Height = 0.2083333!
        Me.Text761.Left = 0.5416667!
        Me.Text761.Name = "Text761"
        Me.Text761.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.Text761.Tag = ""
        Me.Text761.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.Text761.Top = 0.875!
        Me.Text761.Width = 3.75!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'AttendanceSheetIDHeader
        '
        Me.AttendanceSheetIDHeader.CanGrow = False
        Me.AttendanceSheetIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label719, Me.Label721, Me.Label581, Me.Label583, Me.Label695, Me.Label608, Me.Label602, Me.Text613, Me.Text612, Me.Text611, Me.Text607, Me.Text606, Me.Text605, Me.Label588, Me.Text689, Me.ReportInfo2, Me.Label586, Me.Label587, Me.Label584, Me.Label585, Me.txtFixedFee, Me.Label685, Me.Text686, Me.Text687, Me.Text688, Me.txtRegPartTimeRateType, Me.txtRegFullTimeRateType, Me.txtVacPartTimeRateType, Me.txtVacFullTimeRateType, Me.txtDueDate, Me.Text579, Me.Text442, Me.Label443, Me.Label510, Me.Label511, Me.Label517, Me.Label518, Me.Label589, Me.Label590, Me.Label591, Me.Label594, Me.Label595, Me.Label596, Me.Label597, Me.Text598, Me.Text599, Me.Text600, Me.Text601, Me.Text603, Me.Label604, Me.Label609, Me.Label610, Me.Label614, Me.Text615, Me.Label616, Me.Label618, Me.Label619, Me.Label620, Me.Label621, Me.Label622, Me.Label623, Me.Label624, Me.Label625, Me.Text690, Me.Text691, Me.Text575, Me.Label474, Me.Text573, Me.Text574, Me.txtScheduleStartDate, Me.Text694, Me.Label696, Me.Text697, Me.Label698, Me.Text700, Me.Text701, Me.Label702, Me.Label703, Me.Line706, Me.Line707, Me.Line710, Me.Text592, Me.txtScheduleID, Me.Text722, Me.chkVariable, Me.Line2})
        Me.AttendanceSheetIDHeader.DataField = "TimeSheetID"
        Me.AttendanceSheetIDHeader.Height = 3.729167!
        Me.AttendanceSheetIDHeader.KeepTogether = True
        Me.AttendanceSheetIDHeader.Name = "AttendanceSheetIDHeader"
        '
        'Label719
        '
        Me.Label719.Height = 0.1666667!
        Me.Label719.HyperLink = Nothing
        Me.Label719.Left = 5.875!
        Me.Label719.Name = "Label719"
        Me.Label719.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right"
        Me.Label719.Tag = ""
        Me.Label719.Text = "Sched. ID:"
        Me.Label719.Top = 1.125!
        Me.Label719.Width = 0.5416667!
        '
        'Label721
        '
        Me.Label721.Height = 0.1770833!
        Me.Label721.HyperLink = Nothing
        Me.Label721.Left = 5.885417!
        Me.Label721.Name = "Label721"
        Me.Label721.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left"
        Me.Label721.Tag = ""
        Me.Label721.Text = "Phone:"
        Me.Label721.Top = 0.75!
        Me.Label721.Width = 0.375!
        '
        'Label581
        '
        Me.Label581.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label581.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label581.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label581.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label581.Height = 0.19!
        Me.Label581.HyperLink = Nothing
        Me.Label581.Left = 0.0!
        Me.Label581.Name = "Label581"
        Me.Label581.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: center"
        Me.Label581.Tag = ""
        Me.Label581.Text = "Rate Memo"
        Me.Label581.Top = 0.927!
        Me.Label581.Width = 4.5!
        '
        'Label583
        '
        Me.Label583.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label583.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label583.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label583.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label583.Height = 0.19!
        Me.Label583.HyperLink = Nothing
        Me.Label583.Left = 4.458!
        Me.Label583.Name = "Label583"
        Me.Label583.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: center"
        Me.Label583.Tag = ""
        Me.Label583.Text = "Child"
        Me.Label583.Top = 0.927!
        Me.Label583.Width = 3.5!
        '
        'Label695
        '
        Me.Label695.Height = 0.1666667!
        Me.Label695.HyperLink = Nothing
        Me.Label695.Left = 1.28125!
        Me.Label695.Name = "Label695"
        Me.Label695.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left"
        Me.Label695.Tag = ""
        Me.Label695.Text = "Start Date:"
        Me.Label695.Top = 0.75!
        Me.Label695.Width = 0.5833333!
        '
        'Label608
        '
        Me.Label608.Height = 0.1979167!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 4.0!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label608.Tag = ""
        Me.Label608.Text = "Provider ID:"
        Me.Label608.Top = 1.968!
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
