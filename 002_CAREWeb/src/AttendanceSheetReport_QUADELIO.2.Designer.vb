Partial Public Class AttendanceSheetReport_QUADELIO
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_QUADELIO))
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtRegVac = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtDayOfMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line419 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line629 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line631 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line632 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line717 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.AttendanceSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.Label670 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label702 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label703 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label704 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Box712 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Label701 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text446 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text448 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text449 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
		Me.Label464 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label466 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label467 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label468 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label469 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label470 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text471 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Box478 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Text488 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text489 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label496 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label497 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line498 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line501 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line502 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line503 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line504 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line505 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line506 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text587 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label595 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Box445 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Line594 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line603 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line604 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line606 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label610 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label615 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line620 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line621 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line622 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line623 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line624 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line625 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line626 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label671 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Box672 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Box673 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Label674 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label675 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtProviderCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label681 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label682 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line683 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line684 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line685 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line686 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line687 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label688 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label689 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label690 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label691 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text692 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label693 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line694 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line695 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line696 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line697 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line698 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label708 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text709 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line710 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line713 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line715 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line716 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line748 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Text749 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line751 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label752 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label600 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label601 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label611 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label612 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label613 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label619 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label609 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label616 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label714 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label700 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label770 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label772 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.AttendanceSheetIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.lblVoid = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Box736 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Box665 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
		Me.Label654 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label658 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label659 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label660 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label666 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label669 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtSpecialistLastName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtSpecialistFirstName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line722 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label723 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line728 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label729 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line730 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label731 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Box732 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Label733 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label734 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label735 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line737 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line738 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line739 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line740 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line741 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line742 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line743 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line744 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line745 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label763 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label764 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtUserID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text773 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
		Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
		Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.SortByLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.SortByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.SortByFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.ProviderZipCodeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.ProviderZipCodeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
		CType(Me.txtRegVac, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label670, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label702, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label703, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label704, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label701, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text446, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text448, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text449, System.ComponentModel.ISupportInitialize).BeginInit()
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
		CType(Me.Label464, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label466, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label467, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label468, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label469, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label470, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text471, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text488, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text489, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label497, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text587, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label610, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label615, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label671, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label674, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label675, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label681, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label682, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label688, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label689, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label690, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label691, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text692, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label693, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label708, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text709, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text749, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label752, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label600, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label601, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label611, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label612, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label613, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label619, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label609, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label616, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label714, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label700, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label770, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label772, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblVoid, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label633, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label634, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label635, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label636, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label637, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label638, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label639, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label640, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label641, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label654, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label658, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label659, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label660, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label666, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label669, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSpecialistLastName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSpecialistFirstName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label723, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label729, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label731, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label733, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label734, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label735, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label763, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label764, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtUserID, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text773, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.BackColor = System.Drawing.Color.White
		Me.Detail.CanGrow = False
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCalendarDate, Me.txtRegVac, Me.txtDayOfMonth, Me.Line414, Me.Line415, Me.Line417, Me.Line419, Me.Line420, Me.Line422, Me.txtHasService, Me.Line629, Me.Line630, Me.Line631, Me.Line632, Me.Line717, Me.Line3, Me.Line4, Me.Line5, Me.Line6})
		Me.Detail.Height = 0.1565835!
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
		Me.txtCalendarDate.Left = 6.75!
		Me.txtCalendarDate.Name = "txtCalendarDate"
		Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: left"
		Me.txtCalendarDate.Tag = ""
		Me.txtCalendarDate.Text = "CalendarDate"
		Me.txtCalendarDate.Top = 0!
		Me.txtCalendarDate.Visible = False
		Me.txtCalendarDate.Width = 0.5833333!
		'
		'txtRegVac
		'
		Me.txtRegVac.DataField = "Type"
		Me.txtRegVac.Height = 0.125!
		Me.txtRegVac.Left = 0.3333333!
		Me.txtRegVac.Name = "txtRegVac"
		Me.txtRegVac.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
	"t: 1"
		Me.txtRegVac.Tag = ""
		Me.txtRegVac.Text = "Type"
		Me.txtRegVac.Top = 0!
		Me.txtRegVac.Width = 0.4166667!
		'
		'txtDayOfMonth
		'
		Me.txtDayOfMonth.DataField = "DayOfMonth"
		Me.txtDayOfMonth.Height = 0.125!
		Me.txtDayOfMonth.Left = 0!
		Me.txtDayOfMonth.Name = "txtDayOfMonth"
		Me.txtDayOfMonth.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
	"t: 1"
		Me.txtDayOfMonth.Tag = ""
		Me.txtDayOfMonth.Text = "DayOfMonth"
		Me.txtDayOfMonth.Top = 0!
		Me.txtDayOfMonth.Width = 0.3333333!
		'
		'Line414
		'
		Me.Line414.Height = 0.146!
		Me.Line414.Left = 0.333!
		Me.Line414.LineWeight = 0!
		Me.Line414.Name = "Line414"
		Me.Line414.Tag = ""
		Me.Line414.Top = 0!
		Me.Line414.Width = 0.0003333092!
		Me.Line414.X1 = 0.3333333!
		Me.Line414.X2 = 0.333!
		Me.Line414.Y1 = 0!
		Me.Line414.Y2 = 0.146!
		'
		'Line415
		'
		Me.Line415.Height = 0.146!
		Me.Line415.Left = 0.75!
		Me.Line415.LineWeight = 0!
		Me.Line415.Name = "Line415"
		Me.Line415.Tag = ""
		Me.Line415.Top = 0!
		Me.Line415.Width = 1.192093E-07!
		Me.Line415.X1 = 0.75!
		Me.Line415.X2 = 0.7500001!
		Me.Line415.Y1 = 0!
		Me.Line415.Y2 = 0.146!
		'
		'Line417
		'
		Me.Line417.Height = 0.146!
		Me.Line417.Left = 2.583333!
		Me.Line417.LineWeight = 0!
		Me.Line417.Name = "Line417"
		Me.Line417.Tag = ""
		Me.Line417.Top = 0!
		Me.Line417.Width = 0!
		Me.Line417.X1 = 2.583333!
		Me.Line417.X2 = 2.583333!
		Me.Line417.Y1 = 0!
		Me.Line417.Y2 = 0.146!
		'
		'Line419
		'
		Me.Line419.Height = 0.146!
		Me.Line419.Left = 2.958333!
		Me.Line419.LineWeight = 0!
		Me.Line419.Name = "Line419"
		Me.Line419.Tag = ""
		Me.Line419.Top = 0!
		Me.Line419.Width = 0!
		Me.Line419.X1 = 2.958333!
		Me.Line419.X2 = 2.958333!
		Me.Line419.Y1 = 0!
		Me.Line419.Y2 = 0.146!
		'
		'Line420
		'
		Me.Line420.Height = 0.146!
		Me.Line420.Left = 3.625!
		Me.Line420.LineWeight = 0!
		Me.Line420.Name = "Line420"
		Me.Line420.Tag = ""
		Me.Line420.Top = 0!
		Me.Line420.Width = 0!
		Me.Line420.X1 = 3.625!
		Me.Line420.X2 = 3.625!
		Me.Line420.Y1 = 0!
		Me.Line420.Y2 = 0.146!
		'
		'Line422
		'
		Me.Line422.Height = 0.146!
		Me.Line422.Left = 7!
		Me.Line422.LineWeight = 0!
		Me.Line422.Name = "Line422"
		Me.Line422.Tag = ""
		Me.Line422.Top = 0!
		Me.Line422.Width = 0!
		Me.Line422.X1 = 7!
		Me.Line422.X2 = 7!
		Me.Line422.Y1 = 0!
		Me.Line422.Y2 = 0.146!
		'
		'txtHasService
		'
		Me.txtHasService.DataField = "HasService"
		Me.txtHasService.Height = 0.125!
		Me.txtHasService.Left = 1.479!
		Me.txtHasService.Name = "txtHasService"
		Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.txtHasService.Tag = ""
		Me.txtHasService.Text = "HasService"
		Me.txtHasService.Top = 0!
		Me.txtHasService.Visible = False
		Me.txtHasService.Width = 1!
		'
		'Line629
		'
		Me.Line629.Height = 0.146!
		Me.Line629.Left = 4!
		Me.Line629.LineWeight = 0!
		Me.Line629.Name = "Line629"
		Me.Line629.Tag = ""
		Me.Line629.Top = 0!
		Me.Line629.Width = 0!
		Me.Line629.X1 = 4!
		Me.Line629.X2 = 4!
		Me.Line629.Y1 = 0!
		Me.Line629.Y2 = 0.146!
		'
		'Line630
		'
		Me.Line630.Height = 0.146!
		Me.Line630.Left = 4.666667!
		Me.Line630.LineWeight = 0!
		Me.Line630.Name = "Line630"
		Me.Line630.Tag = ""
		Me.Line630.Top = 0!
		Me.Line630.Width = 0!
		Me.Line630.X1 = 4.666667!
		Me.Line630.X2 = 4.666667!
		Me.Line630.Y1 = 0!
		Me.Line630.Y2 = 0.146!
		'
		'Line631
		'
		Me.Line631.Height = 0.146!
		Me.Line631.Left = 5.083333!
		Me.Line631.LineWeight = 0!
		Me.Line631.Name = "Line631"
		Me.Line631.Tag = ""
		Me.Line631.Top = 0!
		Me.Line631.Width = 0!
		Me.Line631.X1 = 5.083333!
		Me.Line631.X2 = 5.083333!
		Me.Line631.Y1 = 0!
		Me.Line631.Y2 = 0.146!
		'
		'Line632
		'
		Me.Line632.Height = 0.146!
		Me.Line632.Left = 6.5!
		Me.Line632.LineWeight = 0!
		Me.Line632.Name = "Line632"
		Me.Line632.Tag = ""
		Me.Line632.Top = 0!
		Me.Line632.Width = 0!
		Me.Line632.X1 = 6.5!
		Me.Line632.X2 = 6.5!
		Me.Line632.Y1 = 0!
		Me.Line632.Y2 = 0.146!
		'
		'Line717
		'
		Me.Line717.Height = 0.146!
		Me.Line717.Left = 1.166667!
		Me.Line717.LineWeight = 0!
		Me.Line717.Name = "Line717"
		Me.Line717.Tag = ""
		Me.Line717.Top = 0!
		Me.Line717.Width = 0.0003330708!
		Me.Line717.X1 = 1.166667!
		Me.Line717.X2 = 1.167!
		Me.Line717.Y1 = 0!
		Me.Line717.Y2 = 0.146!
		'
		'Line3
		'
		Me.Line3.Height = 0.146!
		Me.Line3.Left = 7.5!
		Me.Line3.LineWeight = 0!
		Me.Line3.Name = "Line3"
		Me.Line3.Tag = ""
		Me.Line3.Top = 0!
		Me.Line3.Width = 0!
		Me.Line3.X1 = 7.5!
		Me.Line3.X2 = 7.5!
		Me.Line3.Y1 = 0!
		Me.Line3.Y2 = 0.146!
		'
		'Line4
		'
		Me.Line4.Height = 0.146!
		Me.Line4.Left = 0!
		Me.Line4.LineWeight = 0!
		Me.Line4.Name = "Line4"
		Me.Line4.Tag = ""
		Me.Line4.Top = 0!
		Me.Line4.Width = 0!
		Me.Line4.X1 = 0!
		Me.Line4.X2 = 0!
		Me.Line4.Y1 = 0!
		Me.Line4.Y2 = 0.146!
		'
		'Line5
		'
		Me.Line5.Height = 0!
		Me.Line5.Left = 0!
		Me.Line5.LineWeight = 0!
		Me.Line5.Name = "Line5"
		Me.Line5.Tag = ""
		Me.Line5.Top = 0.146!
		Me.Line5.Width = 7.5!
		Me.Line5.X1 = 0!
		Me.Line5.X2 = 7.5!
		Me.Line5.Y1 = 0.146!
		Me.Line5.Y2 = 0.146!
		'
		'Line6
		'
		Me.Line6.Height = 0!
		Me.Line6.Left = 0!
		Me.Line6.LineWeight = 0!
		Me.Line6.Name = "Line6"
		Me.Line6.Tag = ""
		Me.Line6.Top = 0!
		Me.Line6.Width = 7.5!
		Me.Line6.X1 = 0!
		Me.Line6.X2 = 7.5!
		Me.Line6.Y1 = 0!
		Me.Line6.Y2 = 0!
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
		Me.ProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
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
	" normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
		Me.Text760.Tag = ""
		Me.Text760.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
		Me.Text760.Top = 0.6666667!
		Me.Text760.Width = 3.75!
		'
		'Text761
		'
		Me.Text761.DataField = "ProviderCityStateZip"
		Me.Text761.Height = 0.2083333!
		Me.Text761.Left = 0.5416667!
		Me.Text761.Name = "Text761"
		Me.Text761.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
		Me.Text761.Tag = ""
		Me.Text761.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
		Me.Text761.Top = 0.875!
		Me.Text761.Width = 3.75!
		'
		'ProviderIDFooter
		'
		Me.ProviderIDFooter.Height = 0!
		Me.ProviderIDFooter.Name = "ProviderIDFooter"
		Me.ProviderIDFooter.Visible = False
		'
		'AttendanceSheetIDHeader
		'
		Me.AttendanceSheetIDHeader.CanGrow = False
		Me.AttendanceSheetIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label670, Me.Label702, Me.Label703, Me.Label704, Me.Box712, Me.Label701, Me.Text579, Me.Text575, Me.Text446, Me.Text447, Me.Text448, Me.Text449, Me.Text450, Me.Text451, Me.Text452, Me.Text453, Me.Text454, Me.Text455, Me.Text456, Me.Text457, Me.Text458, Me.Text459, Me.Text460, Me.Text461, Me.Text462, Me.Text463, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Text471, Me.Box478, Me.Box479, Me.Text488, Me.Text489, Me.Label496, Me.Label497, Me.Line498, Me.Line501, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Line506, Me.Text573, Me.Text574, Me.Text587, Me.Label595, Me.Box445, Me.Line594, Me.Line603, Me.Line604, Me.Line606, Me.Label610, Me.Label615, Me.Line620, Me.Line621, Me.Line622, Me.Line623, Me.Line624, Me.Line625, Me.Line626, Me.Label671, Me.Box672, Me.Box673, Me.Label674, Me.Label675, Me.txtProviderCityStateZip, Me.Label681, Me.Label682, Me.Line683, Me.Line684, Me.Line685, Me.Line686, Me.Line687, Me.Label688, Me.Label689, Me.Label690, Me.Label691, Me.Text692, Me.Label693, Me.Line694, Me.Line695, Me.Line696, Me.Line697, Me.Line698, Me.Label708, Me.Text709, Me.Line710, Me.Line713, Me.Line715, Me.Line716, Me.Line748, Me.Text749, Me.Line751, Me.Label752, Me.Label600, Me.Label601, Me.Label611, Me.Label612, Me.Label613, Me.Label619, Me.Label607, Me.Label608, Me.Label609, Me.Label614, Me.Label616, Me.Label714, Me.Label700, Me.Label770, Me.Label772, Me.Line1, Me.Line2})
		Me.AttendanceSheetIDHeader.DataField = "TimeSheetID"
		Me.AttendanceSheetIDHeader.Height = 4.822917!
		Me.AttendanceSheetIDHeader.KeepTogether = True
		Me.AttendanceSheetIDHeader.Name = "AttendanceSheetIDHeader"
		'
		'Label670
		'
		Me.Label670.Height = 0.1875!
		Me.Label670.HyperLink = Nothing
		Me.Label670.Left = 0.01041667!
		Me.Label670.Name = "Label670"
		Me.Label670.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: bold; text-al" &
	"ign: center"
		Me.Label670.Tag = ""
		Me.Label670.Text = "Care Type"
		Me.Label670.Top = 3.447917!
		Me.Label670.Width = 1.072917!
		'
		'Label702
		'
		Me.Label702.Height = 0.15625!
		Me.Label702.HyperLink = Nothing
		Me.Label702.Left = 4.02!
		Me.Label702.Name = "Label702"
		Me.Label702.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; text-decorati" &
	"on: underline"
		Me.Label702.Tag = ""
		Me.Label702.Text = "NOT"
		Me.Label702.Top = 2.292!
		Me.Label702.Width = 0.2916667!
		'
		'Label703
		'
		Me.Label703.Height = 0.15625!
		Me.Label703.HyperLink = Nothing
		Me.Label703.Left = 5.11!
		Me.Label703.Name = "Label703"
		Me.Label703.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; text-decorati" &
	"on: underline"
		Me.Label703.Tag = ""
		Me.Label703.Text = "DAILY"
		Me.Label703.Top = 2.42!
		Me.Label703.Width = 0.375!
		'
		'Label704
		'
		Me.Label704.Height = 0.15625!
		Me.Label704.HyperLink = Nothing
		Me.Label704.Left = 5.77!
		Me.Label704.Name = "Label704"
		Me.Label704.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; text-decorati" &
	"on: underline"
		Me.Label704.Tag = ""
		Me.Label704.Text = "FULL SIGNATURE."
		Me.Label704.Top = 2.42!
		Me.Label704.Width = 1.094!
		'
		'Box712
		'
		Me.Box712.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box712.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box712.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box712.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box712.Height = 1.125!
		Me.Box712.Left = 0!
		Me.Box712.Name = "Box712"
		Me.Box712.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
		Me.Box712.Tag = ""
		Me.Box712.Top = 2.25!
		Me.Box712.Width = 7.5!
		'
		'Label701
		'
		Me.Label701.Height = 0.15625!
		Me.Label701.HyperLink = Nothing
		Me.Label701.Left = 0.03125!
		Me.Label701.Name = "Label701"
		Me.Label701.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label701.Tag = ""
		Me.Label701.Text = "     PLEASE PRINT IN BLACK OR BLUE INK."
		Me.Label701.Top = 2.9375!
		Me.Label701.Width = 2.84375!
		'
		'Text579
		'
		Me.Text579.DataField = "AgencyName"
		Me.Text579.Height = 0.2083333!
		Me.Text579.Left = 0!
		Me.Text579.Name = "Text579"
		Me.Text579.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
	"xt-align: center"
		Me.Text579.Tag = ""
		Me.Text579.Text = "AgencyName"
		Me.Text579.Top = 0.2083333!
		Me.Text579.Width = 7.5!
		'
		'Text575
		'
		Me.Text575.DataField = "AgencyPhone"
		Me.Text575.Height = 0.2083333!
		Me.Text575.Left = 0!
		Me.Text575.Name = "Text575"
		Me.Text575.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
	"xt-align: center"
		Me.Text575.Tag = ""
		Me.Text575.Text = "AgencyPhone"
		Me.Text575.Top = 0.8333333!
		Me.Text575.Width = 7.5!
		'
		'Text446
		'
		Me.Text446.DataField = "=[ProviderAddress1] + "" "" + [ProviderAddress2]"
		Me.Text446.Height = 0.1875!
		Me.Text446.Left = 0.5833333!
		Me.Text446.Name = "Text446"
		Me.Text446.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
		Me.Text446.Tag = ""
		Me.Text446.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
		Me.Text446.Top = 1.75!
		Me.Text446.Width = 3.25!
		'
		'Text447
		'
		Me.Text447.DataField = "ProviderName"
		Me.Text447.Height = 0.1875!
		Me.Text447.Left = 0.5833333!
		Me.Text447.Name = "Text447"
		Me.Text447.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
		Me.Text447.Tag = ""
		Me.Text447.Text = "ProviderName"
		Me.Text447.Top = 1.541667!
		Me.Text447.Width = 3.25!
		'
		'Text448
		'
		Me.Text448.DataField = "ChildName"
		Me.Text448.Height = 0.1875!
		Me.Text448.Left = 0.7916667!
		Me.Text448.Name = "Text448"
		Me.Text448.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
		Me.Text448.Tag = ""
		Me.Text448.Text = "ChildName"
		Me.Text448.Top = 1.291667!
		Me.Text448.Width = 2.333333!
		'
		'Text449
		'
		Me.Text449.DataField = "FamilyName"
		Me.Text449.Height = 0.1875!
		Me.Text449.Left = 5.354167!
		Me.Text449.Name = "Text449"
		Me.Text449.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
		Me.Text449.Tag = ""
		Me.Text449.Text = "FamilyName"
		Me.Text449.Top = 1.291667!
		Me.Text449.Width = 2.083333!
		'
		'Text450
		'
		Me.Text450.DataField = "RegSun"
		Me.Text450.Height = 0.2916667!
		Me.Text450.Left = 1.104167!
		Me.Text450.Name = "Text450"
		Me.Text450.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left; ddo-char-set: 1"
		Me.Text450.Tag = ""
		Me.Text450.Text = "RegSun"
		Me.Text450.Top = 3.635417!
		Me.Text450.Width = 0.875!
		'
		'Text451
		'
		Me.Text451.DataField = "VacSun"
		Me.Text451.Height = 0.1982505!
		Me.Text451.Left = 1.104167!
		Me.Text451.Name = "Text451"
		Me.Text451.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.Text451.Tag = ""
		Me.Text451.Text = "VacSun"
		Me.Text451.Top = 3.96875!
		Me.Text451.Width = 0.875!
		'
		'Text452
		'
		Me.Text452.DataField = "RegTue"
		Me.Text452.Height = 0.2916667!
		Me.Text452.Left = 2.9375!
		Me.Text452.Name = "Text452"
		Me.Text452.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.Text452.Tag = ""
		Me.Text452.Text = "RegTue"
		Me.Text452.Top = 3.635417!
		Me.Text452.Width = 0.875!
		'
		'Text453
		'
		Me.Text453.DataField = "VacTue"
		Me.Text453.Height = 0.1982505!
		Me.Text453.Left = 2.9375!
		Me.Text453.Name = "Text453"
		Me.Text453.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.Text453.Tag = ""
		Me.Text453.Text = "VacTue"
		Me.Text453.Top = 3.96875!
		Me.Text453.Width = 0.875!
		'
		'Text454
		'
		Me.Text454.DataField = "RegThu"
		Me.Text454.Height = 0.2916667!
		Me.Text454.Left = 4.770833!
		Me.Text454.Name = "Text454"
		Me.Text454.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.Text454.Tag = ""
		Me.Text454.Text = "RegThu"
		Me.Text454.Top = 3.635417!
		Me.Text454.Width = 0.875!
		'
		'Text455
		'
		Me.Text455.DataField = "VacThu"
		Me.Text455.Height = 0.1982505!
		Me.Text455.Left = 4.770833!
		Me.Text455.Name = "Text455"
		Me.Text455.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.Text455.Tag = ""
		Me.Text455.Text = "VacThu"
		Me.Text455.Top = 3.96875!
		Me.Text455.Width = 0.875!
		'
		'Text456
		'
		Me.Text456.DataField = "RegSat"
		Me.Text456.Height = 0.2916667!
		Me.Text456.Left = 6.604167!
		Me.Text456.Name = "Text456"
		Me.Text456.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.Text456.Tag = ""
		Me.Text456.Text = "RegSat"
		Me.Text456.Top = 3.635417!
		Me.Text456.Width = 0.875!
		'
		'Text457
		'
		Me.Text457.DataField = "RegMon"
		Me.Text457.Height = 0.2916667!
		Me.Text457.Left = 2.020833!
		Me.Text457.Name = "Text457"
		Me.Text457.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.Text457.Tag = ""
		Me.Text457.Text = "RegMon"
		Me.Text457.Top = 3.635417!
		Me.Text457.Width = 0.875!
		'
		'Text458
		'
		Me.Text458.DataField = "VacMon"
		Me.Text458.Height = 0.1982505!
		Me.Text458.Left = 2.020833!
		Me.Text458.Name = "Text458"
		Me.Text458.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.Text458.Tag = ""
		Me.Text458.Text = "VacMon"
		Me.Text458.Top = 3.96875!
		Me.Text458.Width = 0.875!
		'
		'Text459
		'
		Me.Text459.DataField = "RegWed"
		Me.Text459.Height = 0.2916667!
		Me.Text459.Left = 3.854167!
		Me.Text459.Name = "Text459"
		Me.Text459.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.Text459.Tag = ""
		Me.Text459.Text = "RegWed"
		Me.Text459.Top = 3.635417!
		Me.Text459.Width = 0.875!
		'
		'Text460
		'
		Me.Text460.DataField = "VacWed"
		Me.Text460.Height = 0.1982505!
		Me.Text460.Left = 3.854167!
		Me.Text460.Name = "Text460"
		Me.Text460.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.Text460.Tag = ""
		Me.Text460.Text = "VacWed"
		Me.Text460.Top = 3.96875!
		Me.Text460.Width = 0.875!
		'
		'Text461
		'
		Me.Text461.DataField = "RegFri"
		Me.Text461.Height = 0.2916667!
		Me.Text461.Left = 5.6875!
		Me.Text461.Name = "Text461"
		Me.Text461.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.Text461.Tag = ""
		Me.Text461.Text = "RegFri"
		Me.Text461.Top = 3.635417!
		Me.Text461.Width = 0.875!
		'
		'Text462
		'
		Me.Text462.DataField = "VacFri"
		Me.Text462.Height = 0.1982505!
		Me.Text462.Left = 5.6875!
		Me.Text462.Name = "Text462"
		Me.Text462.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.Text462.Tag = ""
		Me.Text462.Text = "VacFri"
		Me.Text462.Top = 3.96875!
		Me.Text462.Width = 0.875!
		'
		'Text463
		'
		Me.Text463.DataField = "VacSat"
		Me.Text463.Height = 0.1982505!
		Me.Text463.Left = 6.604167!
		Me.Text463.Name = "Text463"
		Me.Text463.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.Text463.Tag = ""
		Me.Text463.Text = "VacSat"
		Me.Text463.Top = 3.96875!
		Me.Text463.Width = 0.875!
		'
		'Label464
		'
		Me.Label464.Height = 0.1875!
		Me.Label464.HyperLink = Nothing
		Me.Label464.Left = 2!
		Me.Label464.Name = "Label464"
		Me.Label464.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: bold; text-a" &
	"lign: center"
		Me.Label464.Tag = ""
		Me.Label464.Text = "Monday"
		Me.Label464.Top = 3.447917!
		Me.Label464.Width = 0.9166667!
		'
		'Label465
		'
		Me.Label465.Height = 0.1875!
		Me.Label465.HyperLink = Nothing
		Me.Label465.Left = 2.916667!
		Me.Label465.Name = "Label465"
		Me.Label465.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: bold; text-a" &
	"lign: center"
		Me.Label465.Tag = ""
		Me.Label465.Text = "Tuesday"
		Me.Label465.Top = 3.447917!
		Me.Label465.Width = 0.9166667!
		'
		'Label466
		'
		Me.Label466.Height = 0.1875!
		Me.Label466.HyperLink = Nothing
		Me.Label466.Left = 3.833333!
		Me.Label466.Name = "Label466"
		Me.Label466.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: bold; text-a" &
	"lign: center"
		Me.Label466.Tag = ""
		Me.Label466.Text = "Wednesday"
		Me.Label466.Top = 3.447917!
		Me.Label466.Width = 0.9166667!
		'
		'Label467
		'
		Me.Label467.Height = 0.1875!
		Me.Label467.HyperLink = Nothing
		Me.Label467.Left = 4.75!
		Me.Label467.Name = "Label467"
		Me.Label467.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: bold; text-a" &
	"lign: center"
		Me.Label467.Tag = ""
		Me.Label467.Text = "Thursday"
		Me.Label467.Top = 3.447917!
		Me.Label467.Width = 0.9166667!
		'
		'Label468
		'
		Me.Label468.Height = 0.1875!
		Me.Label468.HyperLink = Nothing
		Me.Label468.Left = 5.666667!
		Me.Label468.Name = "Label468"
		Me.Label468.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: bold; text-a" &
	"lign: center"
		Me.Label468.Tag = ""
		Me.Label468.Text = "Friday"
		Me.Label468.Top = 3.447917!
		Me.Label468.Width = 0.9166667!
		'
		'Label469
		'
		Me.Label469.Height = 0.1875!
		Me.Label469.HyperLink = Nothing
		Me.Label469.Left = 6.583333!
		Me.Label469.Name = "Label469"
		Me.Label469.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: bold; text-a" &
	"lign: center"
		Me.Label469.Tag = ""
		Me.Label469.Text = "Saturday"
		Me.Label469.Top = 3.447917!
		Me.Label469.Width = 0.9166667!
		'
		'Label470
		'
		Me.Label470.Height = 0.1875!
		Me.Label470.HyperLink = Nothing
		Me.Label470.Left = 1.083333!
		Me.Label470.Name = "Label470"
		Me.Label470.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: bold; text-a" &
	"lign: center"
		Me.Label470.Tag = ""
		Me.Label470.Text = "Sunday"
		Me.Label470.Top = 3.447917!
		Me.Label470.Width = 0.9166667!
		'
		'Text471
		'
		Me.Text471.DataField = "ChildAge"
		Me.Text471.Height = 0.1875!
		Me.Text471.Left = 3.625!
		Me.Text471.Name = "Text471"
		Me.Text471.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: left"
		Me.Text471.Tag = ""
		Me.Text471.Text = "ChildAge"
		Me.Text471.Top = 1.291667!
		Me.Text471.Width = 0.8770834!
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
		Me.Box478.Top = 3.437!
		Me.Box478.Width = 7.5!
		'
		'Box479
		'
		Me.Box479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box479.Height = 0.7600005!
		Me.Box479.Left = 0!
		Me.Box479.Name = "Box479"
		Me.Box479.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
		Me.Box479.Tag = ""
		Me.Box479.Top = 3.438!
		Me.Box479.Width = 7.5!
		'
		'Text488
		'
		Me.Text488.DataField = "ChildID"
		Me.Text488.Height = 0.1875!
		Me.Text488.Left = 0.625!
		Me.Text488.Name = "Text488"
		Me.Text488.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: left"
		Me.Text488.Tag = ""
		Me.Text488.Text = "ChildID"
		Me.Text488.Top = 1.083333!
		Me.Text488.Width = 0.5416667!
		'
		'Text489
		'
		Me.Text489.DataField = "ProviderPhone"
		Me.Text489.Height = 0.1875!
		Me.Text489.Left = 5.916667!
		Me.Text489.Name = "Text489"
		Me.Text489.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: left"
		Me.Text489.Tag = ""
		Me.Text489.Text = "ProviderPhone"
		Me.Text489.Top = 1.541667!
		Me.Text489.Width = 1.541667!
		'
		'Label496
		'
		Me.Label496.Height = 0.1666667!
		Me.Label496.HyperLink = Nothing
		Me.Label496.Left = 0.04166668!
		Me.Label496.Name = "Label496"
		Me.Label496.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
	" 1"
		Me.Label496.Tag = ""
		Me.Label496.Text = "Regular Schedule"
		Me.Label496.Top = 3.697917!
		Me.Label496.Width = 0.9583333!
		'
		'Label497
		'
		Me.Label497.Height = 0.1357505!
		Me.Label497.HyperLink = Nothing
		Me.Label497.Left = 0.04166668!
		Me.Label497.Name = "Label497"
		Me.Label497.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
	" 1"
		Me.Label497.Tag = ""
		Me.Label497.Text = "Vacation Schedule"
		Me.Label497.Top = 4.03125!
		Me.Label497.Width = 1.041667!
		'
		'Line498
		'
		Me.Line498.Height = 0!
		Me.Line498.Left = 0!
		Me.Line498.LineWeight = 0!
		Me.Line498.Name = "Line498"
		Me.Line498.Tag = ""
		Me.Line498.Top = 3.947917!
		Me.Line498.Width = 7.5!
		Me.Line498.X1 = 0!
		Me.Line498.X2 = 7.5!
		Me.Line498.Y1 = 3.947917!
		Me.Line498.Y2 = 3.947917!
		'
		'Line501
		'
		Me.Line501.Height = 0.7605!
		Me.Line501.Left = 2!
		Me.Line501.LineWeight = 0!
		Me.Line501.Name = "Line501"
		Me.Line501.Tag = ""
		Me.Line501.Top = 3.4375!
		Me.Line501.Width = 0!
		Me.Line501.X1 = 2!
		Me.Line501.X2 = 2!
		Me.Line501.Y1 = 3.4375!
		Me.Line501.Y2 = 4.198!
		'
		'Line502
		'
		Me.Line502.Height = 0.7605!
		Me.Line502.Left = 2.916667!
		Me.Line502.LineWeight = 0!
		Me.Line502.Name = "Line502"
		Me.Line502.Tag = ""
		Me.Line502.Top = 3.4375!
		Me.Line502.Width = 0.0003330708!
		Me.Line502.X1 = 2.916667!
		Me.Line502.X2 = 2.917!
		Me.Line502.Y1 = 3.4375!
		Me.Line502.Y2 = 4.198!
		'
		'Line503
		'
		Me.Line503.Height = 0.7605!
		Me.Line503.Left = 3.833!
		Me.Line503.LineWeight = 0!
		Me.Line503.Name = "Line503"
		Me.Line503.Tag = ""
		Me.Line503.Top = 3.4375!
		Me.Line503.Width = 0.0003330708!
		Me.Line503.X1 = 3.833333!
		Me.Line503.X2 = 3.833!
		Me.Line503.Y1 = 3.4375!
		Me.Line503.Y2 = 4.198!
		'
		'Line504
		'
		Me.Line504.Height = 0.7605!
		Me.Line504.Left = 4.75!
		Me.Line504.LineWeight = 0!
		Me.Line504.Name = "Line504"
		Me.Line504.Tag = ""
		Me.Line504.Top = 3.4375!
		Me.Line504.Width = 0!
		Me.Line504.X1 = 4.75!
		Me.Line504.X2 = 4.75!
		Me.Line504.Y1 = 3.4375!
		Me.Line504.Y2 = 4.198!
		'
		'Line505
		'
		Me.Line505.Height = 0.7605!
		Me.Line505.Left = 5.666667!
		Me.Line505.LineWeight = 0!
		Me.Line505.Name = "Line505"
		Me.Line505.Tag = ""
		Me.Line505.Top = 3.4375!
		Me.Line505.Width = 0.0003328323!
		Me.Line505.X1 = 5.666667!
		Me.Line505.X2 = 5.667!
		Me.Line505.Y1 = 3.4375!
		Me.Line505.Y2 = 4.198!
		'
		'Line506
		'
		Me.Line506.Height = 0.7605!
		Me.Line506.Left = 6.583!
		Me.Line506.LineWeight = 0!
		Me.Line506.Name = "Line506"
		Me.Line506.Tag = ""
		Me.Line506.Top = 3.4375!
		Me.Line506.Width = 0.0003328323!
		Me.Line506.X1 = 6.583333!
		Me.Line506.X2 = 6.583!
		Me.Line506.Y1 = 3.4375!
		Me.Line506.Y2 = 4.198!
		'
		'Text573
		'
		Me.Text573.DataField = "AgencyAddress"
		Me.Text573.Height = 0.2083333!
		Me.Text573.Left = 0!
		Me.Text573.Name = "Text573"
		Me.Text573.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
	"xt-align: center"
		Me.Text573.Tag = ""
		Me.Text573.Text = "AgencyAddress"
		Me.Text573.Top = 0.4166667!
		Me.Text573.Width = 7.5!
		'
		'Text574
		'
		Me.Text574.DataField = "AgencyCityStateZip"
		Me.Text574.Height = 0.2083333!
		Me.Text574.Left = 0!
		Me.Text574.Name = "Text574"
		Me.Text574.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
	"xt-align: center"
		Me.Text574.Tag = ""
		Me.Text574.Text = "AgencyCityStateZip"
		Me.Text574.Top = 0.625!
		Me.Text574.Width = 7.5!
		'
		'Text587
		'
		Me.Text587.DataField = "ProviderID"
		Me.Text587.Height = 0.1875!
		Me.Text587.Left = 5.916667!
		Me.Text587.Name = "Text587"
		Me.Text587.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: left"
		Me.Text587.Tag = ""
		Me.Text587.Text = "ProviderID"
		Me.Text587.Top = 1.958333!
		Me.Text587.Width = 1.541667!
		'
		'Label595
		'
		Me.Label595.Height = 0.2925!
		Me.Label595.HyperLink = Nothing
		Me.Label595.Left = 0.75!
		Me.Label595.Name = "Label595"
		Me.Label595.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
	"-align: center; ddo-char-set: 1"
		Me.Label595.Tag = ""
		Me.Label595.Text = "PARENT SIGN IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THIS COLUMN ONLY"
		Me.Label595.Top = 4.27!
		Me.Label595.Width = 1.833!
		'
		'Box445
		'
		Me.Box445.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Box445.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box445.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box445.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box445.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box445.Height = 0!
		Me.Box445.Left = 0!
		Me.Box445.Name = "Box445"
		Me.Box445.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
		Me.Box445.Tag = ""
		Me.Box445.Top = 4.8125!
		Me.Box445.Width = 7.5!
		'
		'Line594
		'
		Me.Line594.Height = 0!
		Me.Line594.Left = 0!
		Me.Line594.LineWeight = 0!
		Me.Line594.Name = "Line594"
		Me.Line594.Tag = ""
		Me.Line594.Top = 4.5625!
		Me.Line594.Width = 7.5!
		Me.Line594.X1 = 0!
		Me.Line594.X2 = 7.5!
		Me.Line594.Y1 = 4.5625!
		Me.Line594.Y2 = 4.5625!
		'
		'Line603
		'
		Me.Line603.Height = 0.5!
		Me.Line603.Left = 2.583333!
		Me.Line603.LineWeight = 0!
		Me.Line603.Name = "Line603"
		Me.Line603.Tag = ""
		Me.Line603.Top = 4.3125!
		Me.Line603.Width = 0!
		Me.Line603.X1 = 2.583333!
		Me.Line603.X2 = 2.583333!
		Me.Line603.Y1 = 4.3125!
		Me.Line603.Y2 = 4.8125!
		'
		'Line604
		'
		Me.Line604.Height = 0.5!
		Me.Line604.Left = 4.666667!
		Me.Line604.LineWeight = 0!
		Me.Line604.Name = "Line604"
		Me.Line604.Tag = ""
		Me.Line604.Top = 4.3125!
		Me.Line604.Width = 0!
		Me.Line604.X1 = 4.666667!
		Me.Line604.X2 = 4.666667!
		Me.Line604.Y1 = 4.3125!
		Me.Line604.Y2 = 4.8125!
		'
		'Line606
		'
		Me.Line606.Height = 0.479167!
		Me.Line606.Left = 6.5!
		Me.Line606.LineWeight = 0!
		Me.Line606.Name = "Line606"
		Me.Line606.Tag = ""
		Me.Line606.Top = 4.3125!
		Me.Line606.Width = 0!
		Me.Line606.X1 = 6.5!
		Me.Line606.X2 = 6.5!
		Me.Line606.Y1 = 4.3125!
		Me.Line606.Y2 = 4.791667!
		'
		'Label610
		'
		Me.Label610.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label610.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label610.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label610.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label610.Height = 0.2605004!
		Me.Label610.HyperLink = Nothing
		Me.Label610.Left = 4.666667!
		Me.Label610.Name = "Label610"
		Me.Label610.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
	"-align: center; ddo-char-set: 1"
		Me.Label610.Tag = ""
		Me.Label610.Text = "Time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Out"
		Me.Label610.Top = 4.5625!
		Me.Label610.Width = 0.4166667!
		'
		'Label615
		'
		Me.Label615.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label615.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label615.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label615.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label615.Height = 0.2605004!
		Me.Label615.HyperLink = Nothing
		Me.Label615.Left = 3.625!
		Me.Label615.Name = "Label615"
		Me.Label615.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
	"-align: center; ddo-char-set: 1"
		Me.Label615.Tag = ""
		Me.Label615.Text = "Time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In"
		Me.Label615.Top = 4.5625!
		Me.Label615.Width = 0.375!
		'
		'Line620
		'
		Me.Line620.Height = 0.260417!
		Me.Line620.Left = 0.75!
		Me.Line620.LineWeight = 0!
		Me.Line620.Name = "Line620"
		Me.Line620.Tag = ""
		Me.Line620.Top = 4.5625!
		Me.Line620.Width = 0!
		Me.Line620.X1 = 0.75!
		Me.Line620.X2 = 0.75!
		Me.Line620.Y1 = 4.5625!
		Me.Line620.Y2 = 4.822917!
		'
		'Line621
		'
		Me.Line621.Height = 0.260417!
		Me.Line621.Left = 1.166667!
		Me.Line621.LineWeight = 0!
		Me.Line621.Name = "Line621"
		Me.Line621.Tag = ""
		Me.Line621.Top = 4.5625!
		Me.Line621.Width = 0!
		Me.Line621.X1 = 1.166667!
		Me.Line621.X2 = 1.166667!
		Me.Line621.Y1 = 4.5625!
		Me.Line621.Y2 = 4.822917!
		'
		'Line622
		'
		Me.Line622.Height = 0.260417!
		Me.Line622.Left = 2.958333!
		Me.Line622.LineWeight = 0!
		Me.Line622.Name = "Line622"
		Me.Line622.Tag = ""
		Me.Line622.Top = 4.5625!
		Me.Line622.Width = 0!
		Me.Line622.X1 = 2.958333!
		Me.Line622.X2 = 2.958333!
		Me.Line622.Y1 = 4.5625!
		Me.Line622.Y2 = 4.822917!
		'
		'Line623
		'
		Me.Line623.Height = 0.260417!
		Me.Line623.Left = 3.625!
		Me.Line623.LineWeight = 0!
		Me.Line623.Name = "Line623"
		Me.Line623.Tag = ""
		Me.Line623.Top = 4.5625!
		Me.Line623.Width = 0!
		Me.Line623.X1 = 3.625!
		Me.Line623.X2 = 3.625!
		Me.Line623.Y1 = 4.5625!
		Me.Line623.Y2 = 4.822917!
		'
		'Line624
		'
		Me.Line624.Height = 0.260417!
		Me.Line624.Left = 4!
		Me.Line624.LineWeight = 0!
		Me.Line624.Name = "Line624"
		Me.Line624.Tag = ""
		Me.Line624.Top = 4.5625!
		Me.Line624.Width = 0!
		Me.Line624.X1 = 4!
		Me.Line624.X2 = 4!
		Me.Line624.Y1 = 4.5625!
		Me.Line624.Y2 = 4.822917!
		'
		'Line625
		'
		Me.Line625.Height = 0.260417!
		Me.Line625.Left = 5.083333!
		Me.Line625.LineWeight = 0!
		Me.Line625.Name = "Line625"
		Me.Line625.Tag = ""
		Me.Line625.Top = 4.5625!
		Me.Line625.Width = 0!
		Me.Line625.X1 = 5.083333!
		Me.Line625.X2 = 5.083333!
		Me.Line625.Y1 = 4.5625!
		Me.Line625.Y2 = 4.822917!
		'
		'Line626
		'
		Me.Line626.Height = 0.260417!
		Me.Line626.Left = 6.5!
		Me.Line626.LineWeight = 0!
		Me.Line626.Name = "Line626"
		Me.Line626.Tag = ""
		Me.Line626.Top = 4.5625!
		Me.Line626.Width = 0!
		Me.Line626.X1 = 6.5!
		Me.Line626.X2 = 6.5!
		Me.Line626.Y1 = 4.5625!
		Me.Line626.Y2 = 4.822917!
		'
		'Label671
		'
		Me.Label671.Height = 0.2083333!
		Me.Label671.HyperLink = Nothing
		Me.Label671.Left = 0!
		Me.Label671.Name = "Label671"
		Me.Label671.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
	"xt-align: center"
		Me.Label671.Tag = ""
		Me.Label671.Text = "Attendance Sheet"
		Me.Label671.Top = 0!
		Me.Label671.Width = 7.5!
		'
		'Box672
		'
		Me.Box672.BackColor = System.Drawing.Color.White
		Me.Box672.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box672.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box672.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box672.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box672.Height = 1!
		Me.Box672.Left = 0.04166668!
		Me.Box672.Name = "Box672"
		Me.Box672.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
		Me.Box672.Tag = ""
		Me.Box672.Top = 0!
		Me.Box672.Width = 1.5!
		'
		'Box673
		'
		Me.Box673.BackColor = System.Drawing.Color.White
		Me.Box673.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box673.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box673.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box673.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box673.Height = 1!
		Me.Box673.Left = 5.958333!
		Me.Box673.Name = "Box673"
		Me.Box673.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
		Me.Box673.Tag = ""
		Me.Box673.Top = 0!
		Me.Box673.Width = 1.5!
		'
		'Label674
		'
		Me.Label674.Height = 0.2916667!
		Me.Label674.HyperLink = Nothing
		Me.Label674.Left = 0.08333334!
		Me.Label674.Name = "Label674"
		Me.Label674.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: center"
		Me.Label674.Tag = ""
		Me.Label674.Text = "For Office Use Only" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Date Received"
		Me.Label674.Top = 0.04166668!
		Me.Label674.Width = 1.416667!
		'
		'Label675
		'
		Me.Label675.Height = 0.2916667!
		Me.Label675.HyperLink = Nothing
		Me.Label675.Left = 6!
		Me.Label675.Name = "Label675"
		Me.Label675.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: center"
		Me.Label675.Tag = ""
		Me.Label675.Text = "For Office Use Only" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Paid Received"
		Me.Label675.Top = 0.04166668!
		Me.Label675.Width = 1.416667!
		'
		'txtProviderCityStateZip
		'
		Me.txtProviderCityStateZip.DataField = "ProviderCityStateZip"
		Me.txtProviderCityStateZip.Height = 0.1875!
		Me.txtProviderCityStateZip.Left = 0.5833333!
		Me.txtProviderCityStateZip.Name = "txtProviderCityStateZip"
		Me.txtProviderCityStateZip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
	": normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
		Me.txtProviderCityStateZip.Tag = ""
		Me.txtProviderCityStateZip.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
		Me.txtProviderCityStateZip.Top = 1.958333!
		Me.txtProviderCityStateZip.Width = 3.25!
		'
		'Label681
		'
		Me.Label681.Height = 0.1666667!
		Me.Label681.HyperLink = Nothing
		Me.Label681.Left = 5.083333!
		Me.Label681.Name = "Label681"
		Me.Label681.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
		Me.Label681.Tag = ""
		Me.Label681.Text = "Phone:"
		Me.Label681.Top = 1.541667!
		Me.Label681.Width = 0.7916667!
		'
		'Label682
		'
		Me.Label682.Height = 0.1666667!
		Me.Label682.HyperLink = Nothing
		Me.Label682.Left = 5.083333!
		Me.Label682.Name = "Label682"
		Me.Label682.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
		Me.Label682.Tag = ""
		Me.Label682.Text = "Provider ID:"
		Me.Label682.Top = 1.958333!
		Me.Label682.Width = 0.7916667!
		'
		'Line683
		'
		Me.Line683.Height = 0!
		Me.Line683.Left = 0.5833333!
		Me.Line683.LineWeight = 0!
		Me.Line683.Name = "Line683"
		Me.Line683.Tag = ""
		Me.Line683.Top = 1.729167!
		Me.Line683.Width = 3.25!
		Me.Line683.X1 = 0.5833333!
		Me.Line683.X2 = 3.833333!
		Me.Line683.Y1 = 1.729167!
		Me.Line683.Y2 = 1.729167!
		'
		'Line684
		'
		Me.Line684.Height = 0!
		Me.Line684.Left = 0.5833333!
		Me.Line684.LineWeight = 0!
		Me.Line684.Name = "Line684"
		Me.Line684.Tag = ""
		Me.Line684.Top = 1.9375!
		Me.Line684.Width = 3.25!
		Me.Line684.X1 = 0.5833333!
		Me.Line684.X2 = 3.833333!
		Me.Line684.Y1 = 1.9375!
		Me.Line684.Y2 = 1.9375!
		'
		'Line685
		'
		Me.Line685.Height = 0!
		Me.Line685.Left = 0.5833333!
		Me.Line685.LineWeight = 0!
		Me.Line685.Name = "Line685"
		Me.Line685.Tag = ""
		Me.Line685.Top = 2.15625!
		Me.Line685.Width = 3.25!
		Me.Line685.X1 = 0.5833333!
		Me.Line685.X2 = 3.833333!
		Me.Line685.Y1 = 2.15625!
		Me.Line685.Y2 = 2.15625!
		'
		'Line686
		'
		Me.Line686.Height = 0!
		Me.Line686.Left = 5.916667!
		Me.Line686.LineWeight = 0!
		Me.Line686.Name = "Line686"
		Me.Line686.Tag = ""
		Me.Line686.Top = 1.729167!
		Me.Line686.Width = 1.541666!
		Me.Line686.X1 = 5.916667!
		Me.Line686.X2 = 7.458333!
		Me.Line686.Y1 = 1.729167!
		Me.Line686.Y2 = 1.729167!
		'
		'Line687
		'
		Me.Line687.Height = 0!
		Me.Line687.Left = 5.916667!
		Me.Line687.LineWeight = 0!
		Me.Line687.Name = "Line687"
		Me.Line687.Tag = ""
		Me.Line687.Top = 2.15625!
		Me.Line687.Width = 1.541666!
		Me.Line687.X1 = 5.916667!
		Me.Line687.X2 = 7.458333!
		Me.Line687.Y1 = 2.15625!
		Me.Line687.Y2 = 2.15625!
		'
		'Label688
		'
		Me.Label688.Height = 0.1666667!
		Me.Label688.HyperLink = Nothing
		Me.Label688.Left = 0.04166668!
		Me.Label688.Name = "Label688"
		Me.Label688.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
		Me.Label688.Tag = ""
		Me.Label688.Text = "Child ID:"
		Me.Label688.Top = 1.083333!
		Me.Label688.Width = 0.5416667!
		'
		'Label689
		'
		Me.Label689.Height = 0.1666667!
		Me.Label689.HyperLink = Nothing
		Me.Label689.Left = 0.04166668!
		Me.Label689.Name = "Label689"
		Me.Label689.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
		Me.Label689.Tag = ""
		Me.Label689.Text = "Child Name:"
		Me.Label689.Top = 1.291667!
		Me.Label689.Width = 0.7503334!
		'
		'Label690
		'
		Me.Label690.Height = 0.2083333!
		Me.Label690.HyperLink = Nothing
		Me.Label690.Left = 3.25!
		Me.Label690.Name = "Label690"
		Me.Label690.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
		Me.Label690.Tag = ""
		Me.Label690.Text = "Age:"
		Me.Label690.Top = 1.291667!
		Me.Label690.Width = 0.3333333!
		'
		'Label691
		'
		Me.Label691.Height = 0.1979167!
		Me.Label691.HyperLink = Nothing
		Me.Label691.Left = 4.53125!
		Me.Label691.Name = "Label691"
		Me.Label691.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
		Me.Label691.Tag = ""
		Me.Label691.Text = "Parent Name:"
		Me.Label691.Top = 1.291667!
		Me.Label691.Width = 0.8125!
		'
		'Text692
		'
		Me.Text692.DataField = "ProgramDisplay"
		Me.Text692.Height = 0.1875!
		Me.Text692.Left = 3.208333!
		Me.Text692.Name = "Text692"
		Me.Text692.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
		Me.Text692.Tag = ""
		Me.Text692.Text = "ProgramDisplay"
		Me.Text692.Top = 1.083333!
		Me.Text692.Width = 2.291667!
		'
		'Label693
		'
		Me.Label693.Height = 0.1875!
		Me.Label693.HyperLink = Nothing
		Me.Label693.Left = 2.625!
		Me.Label693.Name = "Label693"
		Me.Label693.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
		Me.Label693.Tag = ""
		Me.Label693.Text = "Program:"
		Me.Label693.Top = 1.083333!
		Me.Label693.Width = 0.5416667!
		'
		'Line694
		'
		Me.Line694.Height = 0!
		Me.Line694.Left = 0.625!
		Me.Line694.LineWeight = 0!
		Me.Line694.Name = "Line694"
		Me.Line694.Tag = ""
		Me.Line694.Top = 1.270833!
		Me.Line694.Width = 0.541667!
		Me.Line694.X1 = 0.625!
		Me.Line694.X2 = 1.166667!
		Me.Line694.Y1 = 1.270833!
		Me.Line694.Y2 = 1.270833!
		'
		'Line695
		'
		Me.Line695.Height = 0!
		Me.Line695.Left = 0.7916667!
		Me.Line695.LineWeight = 0!
		Me.Line695.Name = "Line695"
		Me.Line695.Tag = ""
		Me.Line695.Top = 1.479167!
		Me.Line695.Width = 2.333333!
		Me.Line695.X1 = 0.7916667!
		Me.Line695.X2 = 3.125!
		Me.Line695.Y1 = 1.479167!
		Me.Line695.Y2 = 1.479167!
		'
		'Line696
		'
		Me.Line696.Height = 0!
		Me.Line696.Left = 3.208333!
		Me.Line696.LineWeight = 0!
		Me.Line696.Name = "Line696"
		Me.Line696.Tag = ""
		Me.Line696.Top = 1.270833!
		Me.Line696.Width = 2.291667!
		Me.Line696.X1 = 3.208333!
		Me.Line696.X2 = 5.5!
		Me.Line696.Y1 = 1.270833!
		Me.Line696.Y2 = 1.270833!
		'
		'Line697
		'
		Me.Line697.Height = 0!
		Me.Line697.Left = 3.625!
		Me.Line697.LineWeight = 0!
		Me.Line697.Name = "Line697"
		Me.Line697.Tag = ""
		Me.Line697.Top = 1.479167!
		Me.Line697.Width = 0.875!
		Me.Line697.X1 = 3.625!
		Me.Line697.X2 = 4.5!
		Me.Line697.Y1 = 1.479167!
		Me.Line697.Y2 = 1.479167!
		'
		'Line698
		'
		Me.Line698.Height = 0!
		Me.Line698.Left = 5.375!
		Me.Line698.LineWeight = 0!
		Me.Line698.Name = "Line698"
		Me.Line698.Tag = ""
		Me.Line698.Top = 1.489583!
		Me.Line698.Width = 2.041667!
		Me.Line698.X1 = 5.375!
		Me.Line698.X2 = 7.416667!
		Me.Line698.Y1 = 1.489583!
		Me.Line698.Y2 = 1.489583!
		'
		'Label708
		'
		Me.Label708.Height = 0.1875!
		Me.Label708.HyperLink = Nothing
		Me.Label708.Left = 5.583333!
		Me.Label708.Name = "Label708"
		Me.Label708.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
		Me.Label708.Tag = ""
		Me.Label708.Text = "Service Month:"
		Me.Label708.Top = 1.083333!
		Me.Label708.Width = 0.9583333!
		'
		'Text709
		'
		Me.Text709.DataField = "MonthName"
		Me.Text709.Height = 0.1875!
		Me.Text709.Left = 6.583333!
		Me.Text709.Name = "Text709"
		Me.Text709.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
		Me.Text709.Tag = ""
		Me.Text709.Text = "MonthName"
		Me.Text709.Top = 1.083333!
		Me.Text709.Width = 0.875!
		'
		'Line710
		'
		Me.Line710.Height = 0!
		Me.Line710.Left = 6.583333!
		Me.Line710.LineWeight = 0!
		Me.Line710.Name = "Line710"
		Me.Line710.Tag = ""
		Me.Line710.Top = 1.270833!
		Me.Line710.Width = 0.875!
		Me.Line710.X1 = 6.583333!
		Me.Line710.X2 = 7.458333!
		Me.Line710.Y1 = 1.270833!
		Me.Line710.Y2 = 1.270833!
		'
		'Line713
		'
		Me.Line713.Height = 0.260417!
		Me.Line713.Left = 0.3333333!
		Me.Line713.LineWeight = 0!
		Me.Line713.Name = "Line713"
		Me.Line713.Tag = ""
		Me.Line713.Top = 4.5625!
		Me.Line713.Width = 0!
		Me.Line713.X1 = 0.3333333!
		Me.Line713.X2 = 0.3333333!
		Me.Line713.Y1 = 4.5625!
		Me.Line713.Y2 = 4.822917!
		'
		'Line715
		'
		Me.Line715.Height = 0.510417!
		Me.Line715.Left = 0.75!
		Me.Line715.LineWeight = 0!
		Me.Line715.Name = "Line715"
		Me.Line715.Tag = ""
		Me.Line715.Top = 4.3125!
		Me.Line715.Width = 0!
		Me.Line715.X1 = 0.75!
		Me.Line715.X2 = 0.75!
		Me.Line715.Y1 = 4.3125!
		Me.Line715.Y2 = 4.822917!
		'
		'Line716
		'
		Me.Line716.Height = 0.260417!
		Me.Line716.Left = 0.3333333!
		Me.Line716.LineWeight = 0!
		Me.Line716.Name = "Line716"
		Me.Line716.Tag = ""
		Me.Line716.Top = 4.5625!
		Me.Line716.Width = 0!
		Me.Line716.X1 = 0.3333333!
		Me.Line716.X2 = 0.3333333!
		Me.Line716.Y1 = 4.5625!
		Me.Line716.Y2 = 4.822917!
		'
		'Line748
		'
		Me.Line748.Height = 0.260417!
		Me.Line748.Left = 7!
		Me.Line748.LineWeight = 0!
		Me.Line748.Name = "Line748"
		Me.Line748.Tag = ""
		Me.Line748.Top = 4.5625!
		Me.Line748.Width = 0!
		Me.Line748.X1 = 7!
		Me.Line748.X2 = 7!
		Me.Line748.Y1 = 4.5625!
		Me.Line748.Y2 = 4.822917!
		'
		'Text749
		'
		Me.Text749.DataField = "ScheduleID"
		Me.Text749.Height = 0.1875!
		Me.Text749.Left = 2!
		Me.Text749.Name = "Text749"
		Me.Text749.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: left"
		Me.Text749.Tag = ""
		Me.Text749.Text = "ScheduleID"
		Me.Text749.Top = 1.083333!
		Me.Text749.Width = 0.5833333!
		'
		'Line751
		'
		Me.Line751.Height = 0!
		Me.Line751.Left = 2!
		Me.Line751.LineWeight = 0!
		Me.Line751.Name = "Line751"
		Me.Line751.Tag = ""
		Me.Line751.Top = 1.270833!
		Me.Line751.Width = 0.583333!
		Me.Line751.X1 = 2!
		Me.Line751.X2 = 2.583333!
		Me.Line751.Y1 = 1.270833!
		Me.Line751.Y2 = 1.270833!
		'
		'Label752
		'
		Me.Label752.Height = 0.1666667!
		Me.Label752.HyperLink = Nothing
		Me.Label752.Left = 1.208333!
		Me.Label752.Name = "Label752"
		Me.Label752.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
		Me.Label752.Tag = ""
		Me.Label752.Text = "Schedule ID:"
		Me.Label752.Top = 1.083333!
		Me.Label752.Width = 0.75!
		'
		'Label600
		'
		Me.Label600.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label600.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label600.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label600.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label600.Height = 0.2920003!
		Me.Label600.HyperLink = Nothing
		Me.Label600.Left = 2.583!
		Me.Label600.Name = "Label600"
		Me.Label600.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
	"-align: center; ddo-char-set: 1"
		Me.Label600.Tag = ""
		Me.Label600.Text = "PROVIDER MUST INITIAL IF CHILD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HAS A SPLIT SCHEDULE"
		Me.Label600.Top = 4.27!
		Me.Label600.Width = 2.084!
		'
		'Label601
		'
		Me.Label601.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label601.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label601.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label601.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label601.Height = 0.2924995!
		Me.Label601.HyperLink = Nothing
		Me.Label601.Left = 4.666667!
		Me.Label601.Name = "Label601"
		Me.Label601.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
	"-align: center; ddo-char-set: 1"
		Me.Label601.Tag = ""
		Me.Label601.Text = "PARENT SIGN OUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THIS COLUMN ONLY"
		Me.Label601.Top = 4.27!
		Me.Label601.Width = 2.333333!
		'
		'Label611
		'
		Me.Label611.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label611.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label611.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label611.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label611.Height = 0.2605004!
		Me.Label611.HyperLink = Nothing
		Me.Label611.Left = 5.083333!
		Me.Label611.Name = "Label611"
		Me.Label611.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
	"-align: center"
		Me.Label611.Tag = ""
		Me.Label611.Text = "Full" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Signature"
		Me.Label611.Top = 4.5625!
		Me.Label611.Width = 1.416667!
		'
		'Label612
		'
		Me.Label612.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label612.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label612.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label612.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label612.Height = 0.2605004!
		Me.Label612.HyperLink = Nothing
		Me.Label612.Left = 6.5!
		Me.Label612.Name = "Label612"
		Me.Label612.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
	"-align: center; ddo-char-set: 1"
		Me.Label612.Tag = ""
		Me.Label612.Text = "Absence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reason"
		Me.Label612.Top = 4.5625!
		Me.Label612.Width = 0.5!
		'
		'Label613
		'
		Me.Label613.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label613.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label613.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label613.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label613.Height = 0.2605004!
		Me.Label613.HyperLink = Nothing
		Me.Label613.Left = 7!
		Me.Label613.Name = "Label613"
		Me.Label613.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
	"-align: center"
		Me.Label613.Tag = ""
		Me.Label613.Text = "Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hours"
		Me.Label613.Top = 4.5625!
		Me.Label613.Width = 0.5!
		'
		'Label619
		'
		Me.Label619.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label619.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label619.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label619.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label619.Height = 0.2605004!
		Me.Label619.HyperLink = Nothing
		Me.Label619.Left = 4!
		Me.Label619.Name = "Label619"
		Me.Label619.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
	"-align: center"
		Me.Label619.Tag = ""
		Me.Label619.Text = "Provider" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Initials"
		Me.Label619.Top = 4.5625!
		Me.Label619.Width = 0.6666667!
		'
		'Label607
		'
		Me.Label607.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label607.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label607.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label607.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label607.Height = 0.2605004!
		Me.Label607.HyperLink = Nothing
		Me.Label607.Left = 0!
		Me.Label607.Name = "Label607"
		Me.Label607.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
	"-align: center; ddo-char-set: 1"
		Me.Label607.Tag = ""
		Me.Label607.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Day"
		Me.Label607.Top = 4.5625!
		Me.Label607.Width = 0.3333333!
		'
		'Label608
		'
		Me.Label608.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label608.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label608.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label608.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label608.Height = 0.2605004!
		Me.Label608.HyperLink = Nothing
		Me.Label608.Left = 0.75!
		Me.Label608.Name = "Label608"
		Me.Label608.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
	"-align: center; ddo-char-set: 1"
		Me.Label608.Tag = ""
		Me.Label608.Text = "Time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In"
		Me.Label608.Top = 4.5625!
		Me.Label608.Width = 0.4166667!
		'
		'Label609
		'
		Me.Label609.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label609.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label609.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label609.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label609.Height = 0.2605004!
		Me.Label609.HyperLink = Nothing
		Me.Label609.Left = 1.166667!
		Me.Label609.Name = "Label609"
		Me.Label609.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
	"-align: center"
		Me.Label609.Tag = ""
		Me.Label609.Text = "Full" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Signature"
		Me.Label609.Top = 4.5625!
		Me.Label609.Width = 1.416667!
		'
		'Label614
		'
		Me.Label614.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label614.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label614.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label614.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label614.Height = 0.2605004!
		Me.Label614.HyperLink = Nothing
		Me.Label614.Left = 2.583333!
		Me.Label614.Name = "Label614"
		Me.Label614.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
	"-align: center; ddo-char-set: 1"
		Me.Label614.Tag = ""
		Me.Label614.Text = "Time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Out"
		Me.Label614.Top = 4.5625!
		Me.Label614.Width = 0.375!
		'
		'Label616
		'
		Me.Label616.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label616.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label616.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label616.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label616.Height = 0.2605004!
		Me.Label616.HyperLink = Nothing
		Me.Label616.Left = 2.958333!
		Me.Label616.Name = "Label616"
		Me.Label616.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
	"-align: center"
		Me.Label616.Tag = ""
		Me.Label616.Text = "Provider" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Initials"
		Me.Label616.Top = 4.5625!
		Me.Label616.Width = 0.6666667!
		'
		'Label714
		'
		Me.Label714.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label714.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label714.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label714.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label714.Height = 0.2605004!
		Me.Label714.HyperLink = Nothing
		Me.Label714.Left = 0.3333333!
		Me.Label714.Name = "Label714"
		Me.Label714.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" &
	"-align: center"
		Me.Label714.Tag = ""
		Me.Label714.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type"
		Me.Label714.Top = 4.5625!
		Me.Label714.Width = 0.4166667!
		'
		'Label700
		'
		Me.Label700.Height = 1.041667!
		Me.Label700.HyperLink = Nothing
		Me.Label700.Left = 0.04166668!
		Me.Label700.Name = "Label700"
		Me.Label700.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
	" 1"
		Me.Label700.Tag = ""
		Me.Label700.Text = resources.GetString("Label700.Text")
		Me.Label700.Top = 2.291667!
		Me.Label700.Width = 7.437334!
		'
		'Label770
		'
		Me.Label770.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label770.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label770.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label770.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label770.Height = 0.2924995!
		Me.Label770.HyperLink = Nothing
		Me.Label770.Left = 0!
		Me.Label770.Name = "Label770"
		Me.Label770.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: bold; text-a" &
	"lign: center"
		Me.Label770.Tag = ""
		Me.Label770.Text = ""
		Me.Label770.Top = 4.27!
		Me.Label770.Width = 0.75!
		'
		'Label772
		'
		Me.Label772.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label772.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label772.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label772.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label772.Height = 0.2924995!
		Me.Label772.HyperLink = Nothing
		Me.Label772.Left = 7!
		Me.Label772.Name = "Label772"
		Me.Label772.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: bold; text-a" &
	"lign: center"
		Me.Label772.Tag = ""
		Me.Label772.Text = ""
		Me.Label772.Top = 4.27!
		Me.Label772.Width = 0.5!
		'
		'Line1
		'
		Me.Line1.Height = 0.75!
		Me.Line1.Left = 1.083!
		Me.Line1.LineWeight = 0!
		Me.Line1.Name = "Line1"
		Me.Line1.Tag = ""
		Me.Line1.Top = 3.448!
		Me.Line1.Width = 0!
		Me.Line1.X1 = 1.083!
		Me.Line1.X2 = 1.083!
		Me.Line1.Y1 = 3.448!
		Me.Line1.Y2 = 4.198!
		'
		'Line2
		'
		Me.Line2.Height = 0!
		Me.Line2.Left = 0.7500001!
		Me.Line2.LineWeight = 2!
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 4.27!
		Me.Line2.Width = 1.833!
		Me.Line2.X1 = 0.7500001!
		Me.Line2.X2 = 2.583!
		Me.Line2.Y1 = 4.27!
		Me.Line2.Y2 = 4.27!
		'
		'AttendanceSheetIDFooter
		'
		Me.AttendanceSheetIDFooter.CanGrow = False
		Me.AttendanceSheetIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblVoid, Me.Box736, Me.Box665, Me.Line537, Me.Label539, Me.Label633, Me.Label634, Me.Label635, Me.Label636, Me.Label637, Me.Label638, Me.Label639, Me.Label640, Me.Label641, Me.Line642, Me.Line643, Me.Line644, Me.Line645, Me.Label654, Me.Label658, Me.Label659, Me.Label660, Me.Label666, Me.Label669, Me.txtSpecialistLastName, Me.txtSpecialistFirstName, Me.Line722, Me.Label723, Me.Line728, Me.Label729, Me.Line730, Me.Label731, Me.Box732, Me.Label733, Me.Label734, Me.Label735, Me.Line737, Me.Line738, Me.Line739, Me.Line740, Me.Line741, Me.Line742, Me.Line743, Me.Line744, Me.Line745, Me.Label763, Me.Label764, Me.txtUserID, Me.Text773, Me.ReportInfo2, Me.Barcode1})
		Me.AttendanceSheetIDFooter.Height = 3.2295!
		Me.AttendanceSheetIDFooter.KeepTogether = True
		Me.AttendanceSheetIDFooter.Name = "AttendanceSheetIDFooter"
		Me.AttendanceSheetIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
		'
		'lblVoid
		'
		Me.lblVoid.Height = 0.1870001!
		Me.lblVoid.HyperLink = Nothing
		Me.lblVoid.Left = 5.708!
		Me.lblVoid.Name = "lblVoid"
		Me.lblVoid.Style = "color: Black; font-size: 60pt; font-weight: bold; text-align: center"
		Me.lblVoid.Tag = ""
		Me.lblVoid.Text = "VOID"
		Me.lblVoid.Top = 2.197833!
		Me.lblVoid.Visible = False
		Me.lblVoid.Width = 1.052!
		'
		'Box736
		'
		Me.Box736.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Box736.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box736.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box736.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box736.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box736.Height = 0.25!
		Me.Box736.Left = 0!
		Me.Box736.Name = "Box736"
		Me.Box736.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
		Me.Box736.Tag = ""
		Me.Box736.Top = 0.03116664!
		Me.Box736.Width = 7.5!
		'
		'Box665
		'
		Me.Box665.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Box665.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box665.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box665.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box665.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box665.Height = 0.9166667!
		Me.Box665.Left = 0!
		Me.Box665.Name = "Box665"
		Me.Box665.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
		Me.Box665.Tag = ""
		Me.Box665.Top = 0.2811666!
		Me.Box665.Width = 5.333333!
		'
		'Line537
		'
		Me.Line537.Height = 0!
		Me.Line537.Left = 0.063!
		Me.Line537.LineWeight = 0!
		Me.Line537.Name = "Line537"
		Me.Line537.Tag = ""
		Me.Line537.Top = 2.384583!
		Me.Line537.Width = 3.25!
		Me.Line537.X1 = 0.063!
		Me.Line537.X2 = 3.313!
		Me.Line537.Y1 = 2.384583!
		Me.Line537.Y2 = 2.384583!
		'
		'Label539
		'
		Me.Label539.Height = 0.1666667!
		Me.Label539.HyperLink = Nothing
		Me.Label539.Left = 0.063!
		Me.Label539.Name = "Label539"
		Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: left"
		Me.Label539.Tag = ""
		Me.Label539.Text = "Signature of Provider"
		Me.Label539.Top = 2.395!
		Me.Label539.Width = 1.166667!
		'
		'Label633
		'
		Me.Label633.Height = 0.1979167!
		Me.Label633.HyperLink = Nothing
		Me.Label633.Left = 0.04166668!
		Me.Label633.Name = "Label633"
		Me.Label633.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
	"xt-align: center"
		Me.Label633.Tag = ""
		Me.Label633.Text = "OFFICE USE ONLY"
		Me.Label633.Top = 0.052!
		Me.Label633.Width = 7.416667!
		'
		'Label634
		'
		Me.Label634.Height = 0.1666667!
		Me.Label634.HyperLink = Nothing
		Me.Label634.Left = 0.04166668!
		Me.Label634.Name = "Label634"
		Me.Label634.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: left"
		Me.Label634.Tag = ""
		Me.Label634.Text = "Total Hours"
		Me.Label634.Top = 0.3645!
		Me.Label634.Width = 0.7916667!
		'
		'Label635
		'
		Me.Label635.Height = 0.1666667!
		Me.Label635.HyperLink = Nothing
		Me.Label635.Left = 0.04166668!
		Me.Label635.Name = "Label635"
		Me.Label635.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: left"
		Me.Label635.Tag = ""
		Me.Label635.Text = "Total Days"
		Me.Label635.Top = 0.5728333!
		Me.Label635.Width = 0.7916667!
		'
		'Label636
		'
		Me.Label636.Height = 0.1666667!
		Me.Label636.HyperLink = Nothing
		Me.Label636.Left = 0.04166668!
		Me.Label636.Name = "Label636"
		Me.Label636.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: left"
		Me.Label636.Tag = ""
		Me.Label636.Text = "Total Weeks"
		Me.Label636.Top = 0.7811666!
		Me.Label636.Width = 0.7916667!
		'
		'Label637
		'
		Me.Label637.Height = 0.1666667!
		Me.Label637.HyperLink = Nothing
		Me.Label637.Left = 0.04166668!
		Me.Label637.Name = "Label637"
		Me.Label637.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: left"
		Me.Label637.Tag = ""
		Me.Label637.Text = "Total Months"
		Me.Label637.Top = 0.9895003!
		Me.Label637.Width = 0.7916667!
		'
		'Label638
		'
		Me.Label638.Height = 0.1666667!
		Me.Label638.HyperLink = Nothing
		Me.Label638.Left = 1.958333!
		Me.Label638.Name = "Label638"
		Me.Label638.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: left"
		Me.Label638.Tag = ""
		Me.Label638.Text = "x   Hourly Pay"
		Me.Label638.Top = 0.3645!
		Me.Label638.Width = 0.9166667!
		'
		'Label639
		'
		Me.Label639.Height = 0.1666667!
		Me.Label639.HyperLink = Nothing
		Me.Label639.Left = 1.958333!
		Me.Label639.Name = "Label639"
		Me.Label639.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: left"
		Me.Label639.Tag = ""
		Me.Label639.Text = "x   Daily Pay"
		Me.Label639.Top = 0.5728333!
		Me.Label639.Width = 0.9166667!
		'
		'Label640
		'
		Me.Label640.Height = 0.1666667!
		Me.Label640.HyperLink = Nothing
		Me.Label640.Left = 1.958333!
		Me.Label640.Name = "Label640"
		Me.Label640.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: left"
		Me.Label640.Tag = ""
		Me.Label640.Text = "x   Weekly Pay"
		Me.Label640.Top = 0.7811666!
		Me.Label640.Width = 0.9166667!
		'
		'Label641
		'
		Me.Label641.Height = 0.1666667!
		Me.Label641.HyperLink = Nothing
		Me.Label641.Left = 1.958333!
		Me.Label641.Name = "Label641"
		Me.Label641.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: left"
		Me.Label641.Tag = ""
		Me.Label641.Text = "x   Monthly Pay"
		Me.Label641.Top = 0.9895003!
		Me.Label641.Width = 0.9166667!
		'
		'Line642
		'
		Me.Line642.Height = 0!
		Me.Line642.Left = 0.8333333!
		Me.Line642.LineWeight = 0!
		Me.Line642.Name = "Line642"
		Me.Line642.Tag = ""
		Me.Line642.Top = 0.4895!
		Me.Line642.Width = 1.041667!
		Me.Line642.X1 = 0.8333333!
		Me.Line642.X2 = 1.875!
		Me.Line642.Y1 = 0.4895!
		Me.Line642.Y2 = 0.4895!
		'
		'Line643
		'
		Me.Line643.Height = 0!
		Me.Line643.Left = 0.8333333!
		Me.Line643.LineWeight = 0!
		Me.Line643.Name = "Line643"
		Me.Line643.Tag = ""
		Me.Line643.Top = 0.6978333!
		Me.Line643.Width = 1.041667!
		Me.Line643.X1 = 0.8333333!
		Me.Line643.X2 = 1.875!
		Me.Line643.Y1 = 0.6978333!
		Me.Line643.Y2 = 0.6978333!
		'
		'Line644
		'
		Me.Line644.Height = 0!
		Me.Line644.Left = 0.8333333!
		Me.Line644.LineWeight = 0!
		Me.Line644.Name = "Line644"
		Me.Line644.Tag = ""
		Me.Line644.Top = 0.9061666!
		Me.Line644.Width = 1.041667!
		Me.Line644.X1 = 0.8333333!
		Me.Line644.X2 = 1.875!
		Me.Line644.Y1 = 0.9061666!
		Me.Line644.Y2 = 0.9061666!
		'
		'Line645
		'
		Me.Line645.Height = 0!
		Me.Line645.Left = 0.8333333!
		Me.Line645.LineWeight = 0!
		Me.Line645.Name = "Line645"
		Me.Line645.Tag = ""
		Me.Line645.Top = 1.1145!
		Me.Line645.Width = 1.041667!
		Me.Line645.X1 = 0.8333333!
		Me.Line645.X2 = 1.875!
		Me.Line645.Y1 = 1.1145!
		Me.Line645.Y2 = 1.1145!
		'
		'Label654
		'
		Me.Label654.Height = 0.1666667!
		Me.Label654.HyperLink = Nothing
		Me.Label654.Left = 4!
		Me.Label654.Name = "Label654"
		Me.Label654.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
	"xt-align: center"
		Me.Label654.Tag = ""
		Me.Label654.Text = "="
		Me.Label654.Top = 0.3645!
		Me.Label654.Width = 0.2083333!
		'
		'Label658
		'
		Me.Label658.Height = 0.1666667!
		Me.Label658.HyperLink = Nothing
		Me.Label658.Left = 4!
		Me.Label658.Name = "Label658"
		Me.Label658.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
	"xt-align: center"
		Me.Label658.Tag = ""
		Me.Label658.Text = "="
		Me.Label658.Top = 0.5728333!
		Me.Label658.Width = 0.2083333!
		'
		'Label659
		'
		Me.Label659.Height = 0.1666667!
		Me.Label659.HyperLink = Nothing
		Me.Label659.Left = 4!
		Me.Label659.Name = "Label659"
		Me.Label659.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
	"xt-align: center"
		Me.Label659.Tag = ""
		Me.Label659.Text = "="
		Me.Label659.Top = 0.7811666!
		Me.Label659.Width = 0.2083333!
		'
		'Label660
		'
		Me.Label660.Height = 0.1666667!
		Me.Label660.HyperLink = Nothing
		Me.Label660.Left = 4!
		Me.Label660.Name = "Label660"
		Me.Label660.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
	"xt-align: center"
		Me.Label660.Tag = ""
		Me.Label660.Text = "="
		Me.Label660.Top = 0.9895003!
		Me.Label660.Width = 0.2083333!
		'
		'Label666
		'
		Me.Label666.Height = 0.1666667!
		Me.Label666.HyperLink = Nothing
		Me.Label666.Left = 5.625!
		Me.Label666.Name = "Label666"
		Me.Label666.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
	"xt-align: center; text-decoration: underline"
		Me.Label666.Tag = ""
		Me.Label666.Text = "Technical Assistant"
		Me.Label666.Top = 1.2395!
		Me.Label666.Width = 1.833333!
		'
		'Label669
		'
		Me.Label669.Height = 0.8854997!
		Me.Label669.HyperLink = Nothing
		Me.Label669.Left = 0.04166668!
		Me.Label669.Name = "Label669"
		Me.Label669.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
	"text-align: left"
		Me.Label669.Tag = ""
		Me.Label669.Text = resources.GetString("Label669.Text")
		Me.Label669.Top = 1.2395!
		Me.Label669.Width = 5.541667!
		'
		'txtSpecialistLastName
		'
		Me.txtSpecialistLastName.DataField = "SpecialistLastName"
		Me.txtSpecialistLastName.Height = 0.2083333!
		Me.txtSpecialistLastName.Left = 5.625!
		Me.txtSpecialistLastName.Name = "txtSpecialistLastName"
		Me.txtSpecialistLastName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 12" &
	"pt; font-weight: normal; text-align: center"
		Me.txtSpecialistLastName.Tag = ""
		Me.txtSpecialistLastName.Text = "SpecialistLastName"
		Me.txtSpecialistLastName.Top = 1.4895!
		Me.txtSpecialistLastName.Width = 1.833333!
		'
		'txtSpecialistFirstName
		'
		Me.txtSpecialistFirstName.DataField = "SpecialistFirstName"
		Me.txtSpecialistFirstName.Height = 0.2083333!
		Me.txtSpecialistFirstName.Left = 5.625!
		Me.txtSpecialistFirstName.Name = "txtSpecialistFirstName"
		Me.txtSpecialistFirstName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 12" &
	"pt; font-weight: normal; text-align: center"
		Me.txtSpecialistFirstName.Tag = ""
		Me.txtSpecialistFirstName.Text = "SpecialistFirstName"
		Me.txtSpecialistFirstName.Top = 1.697833!
		Me.txtSpecialistFirstName.Width = 1.833333!
		'
		'Line722
		'
		Me.Line722.Height = 0!
		Me.Line722.Left = 3.479666!
		Me.Line722.LineWeight = 0!
		Me.Line722.Name = "Line722"
		Me.Line722.Tag = ""
		Me.Line722.Top = 2.384583!
		Me.Line722.Width = 0.8750002!
		Me.Line722.X1 = 3.479666!
		Me.Line722.X2 = 4.354666!
		Me.Line722.Y1 = 2.384583!
		Me.Line722.Y2 = 2.384583!
		'
		'Label723
		'
		Me.Label723.Height = 0.1666667!
		Me.Label723.HyperLink = Nothing
		Me.Label723.Left = 3.479666!
		Me.Label723.Name = "Label723"
		Me.Label723.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: left"
		Me.Label723.Tag = ""
		Me.Label723.Text = "Date"
		Me.Label723.Top = 2.395!
		Me.Label723.Width = 0.375!
		'
		'Line728
		'
		Me.Line728.Height = 0!
		Me.Line728.Left = 0.063!
		Me.Line728.LineWeight = 0!
		Me.Line728.Name = "Line728"
		Me.Line728.Tag = ""
		Me.Line728.Top = 2.967917!
		Me.Line728.Width = 3.25!
		Me.Line728.X1 = 0.063!
		Me.Line728.X2 = 3.313!
		Me.Line728.Y1 = 2.967917!
		Me.Line728.Y2 = 2.967917!
		'
		'Label729
		'
		Me.Label729.Height = 0.1666667!
		Me.Label729.HyperLink = Nothing
		Me.Label729.Left = 0.063!
		Me.Label729.Name = "Label729"
		Me.Label729.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: left"
		Me.Label729.Tag = ""
		Me.Label729.Text = "Signature of Parent"
		Me.Label729.Top = 2.978333!
		Me.Label729.Width = 1.166667!
		'
		'Line730
		'
		Me.Line730.Height = 0!
		Me.Line730.Left = 3.479666!
		Me.Line730.LineWeight = 0!
		Me.Line730.Name = "Line730"
		Me.Line730.Tag = ""
		Me.Line730.Top = 2.967917!
		Me.Line730.Width = 0.8750002!
		Me.Line730.X1 = 3.479666!
		Me.Line730.X2 = 4.354666!
		Me.Line730.Y1 = 2.967917!
		Me.Line730.Y2 = 2.967917!
		'
		'Label731
		'
		Me.Label731.Height = 0.1666667!
		Me.Label731.HyperLink = Nothing
		Me.Label731.Left = 3.479666!
		Me.Label731.Name = "Label731"
		Me.Label731.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: left"
		Me.Label731.Tag = ""
		Me.Label731.Text = "Date"
		Me.Label731.Top = 2.978333!
		Me.Label731.Width = 0.375!
		'
		'Box732
		'
		Me.Box732.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Box732.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box732.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box732.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box732.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box732.Height = 0.9166667!
		Me.Box732.Left = 5.333333!
		Me.Box732.Name = "Box732"
		Me.Box732.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
		Me.Box732.Tag = ""
		Me.Box732.Top = 0.2811666!
		Me.Box732.Width = 2.166667!
		'
		'Label733
		'
		Me.Label733.Height = 0.1666667!
		Me.Label733.HyperLink = Nothing
		Me.Label733.Left = 5.416667!
		Me.Label733.Name = "Label733"
		Me.Label733.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
	"xt-align: left"
		Me.Label733.Tag = ""
		Me.Label733.Text = "Grand Total $"
		Me.Label733.Top = 0.3228333!
		Me.Label733.Width = 0.7916667!
		'
		'Label734
		'
		Me.Label734.Height = 0.1666667!
		Me.Label734.HyperLink = Nothing
		Me.Label734.Left = 5.416667!
		Me.Label734.Name = "Label734"
		Me.Label734.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: left"
		Me.Label734.Tag = ""
		Me.Label734.Text = "Date"
		Me.Label734.Top = 0.6561666!
		Me.Label734.Width = 0.7916667!
		'
		'Label735
		'
		Me.Label735.Height = 0.1666667!
		Me.Label735.HyperLink = Nothing
		Me.Label735.Left = 5.416667!
		Me.Label735.Name = "Label735"
		Me.Label735.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
	"ext-align: left"
		Me.Label735.Tag = ""
		Me.Label735.Text = "TA"
		Me.Label735.Top = 0.9895003!
		Me.Label735.Width = 0.2916667!
		'
		'Line737
		'
		Me.Line737.Height = 0!
		Me.Line737.Left = 5.708333!
		Me.Line737.LineWeight = 0!
		Me.Line737.Name = "Line737"
		Me.Line737.Tag = ""
		Me.Line737.Top = 1.1145!
		Me.Line737.Width = 1!
		Me.Line737.X1 = 5.708333!
		Me.Line737.X2 = 6.708333!
		Me.Line737.Y1 = 1.1145!
		Me.Line737.Y2 = 1.1145!
		'
		'Line738
		'
		Me.Line738.Height = 0!
		Me.Line738.Left = 2.875!
		Me.Line738.LineWeight = 0!
		Me.Line738.Name = "Line738"
		Me.Line738.Tag = ""
		Me.Line738.Top = 0.4895!
		Me.Line738.Width = 1.041667!
		Me.Line738.X1 = 2.875!
		Me.Line738.X2 = 3.916667!
		Me.Line738.Y1 = 0.4895!
		Me.Line738.Y2 = 0.4895!
		'
		'Line739
		'
		Me.Line739.Height = 0!
		Me.Line739.Left = 2.875!
		Me.Line739.LineWeight = 0!
		Me.Line739.Name = "Line739"
		Me.Line739.Tag = ""
		Me.Line739.Top = 0.6978333!
		Me.Line739.Width = 1.041667!
		Me.Line739.X1 = 2.875!
		Me.Line739.X2 = 3.916667!
		Me.Line739.Y1 = 0.6978333!
		Me.Line739.Y2 = 0.6978333!
		'
		'Line740
		'
		Me.Line740.Height = 0!
		Me.Line740.Left = 2.875!
		Me.Line740.LineWeight = 0!
		Me.Line740.Name = "Line740"
		Me.Line740.Tag = ""
		Me.Line740.Top = 0.9061666!
		Me.Line740.Width = 1.041667!
		Me.Line740.X1 = 2.875!
		Me.Line740.X2 = 3.916667!
		Me.Line740.Y1 = 0.9061666!
		Me.Line740.Y2 = 0.9061666!
		'
		'Line741
		'
		Me.Line741.Height = 0!
		Me.Line741.Left = 2.875!
		Me.Line741.LineWeight = 0!
		Me.Line741.Name = "Line741"
		Me.Line741.Tag = ""
		Me.Line741.Top = 1.1145!
		Me.Line741.Width = 1.041667!
		Me.Line741.X1 = 2.875!
		Me.Line741.X2 = 3.916667!
		Me.Line741.Y1 = 1.1145!
		Me.Line741.Y2 = 1.1145!
		'
		'Line742
		'
		Me.Line742.Height = 0!
		Me.Line742.Left = 4.25!
		Me.Line742.LineWeight = 0!
		Me.Line742.Name = "Line742"
		Me.Line742.Tag = ""
		Me.Line742.Top = 0.4895!
		Me.Line742.Width = 1!
		Me.Line742.X1 = 4.25!
		Me.Line742.X2 = 5.25!
		Me.Line742.Y1 = 0.4895!
		Me.Line742.Y2 = 0.4895!
		'
		'Line743
		'
		Me.Line743.Height = 0!
		Me.Line743.Left = 4.25!
		Me.Line743.LineWeight = 0!
		Me.Line743.Name = "Line743"
		Me.Line743.Tag = ""
		Me.Line743.Top = 0.6978333!
		Me.Line743.Width = 1!
		Me.Line743.X1 = 4.25!
		Me.Line743.X2 = 5.25!
		Me.Line743.Y1 = 0.6978333!
		Me.Line743.Y2 = 0.6978333!
		'
		'Line744
		'
		Me.Line744.Height = 0!
		Me.Line744.Left = 4.25!
		Me.Line744.LineWeight = 0!
		Me.Line744.Name = "Line744"
		Me.Line744.Tag = ""
		Me.Line744.Top = 0.9061666!
		Me.Line744.Width = 1!
		Me.Line744.X1 = 4.25!
		Me.Line744.X2 = 5.25!
		Me.Line744.Y1 = 0.9061666!
		Me.Line744.Y2 = 0.9061666!
		'
		'Line745
		'
		Me.Line745.Height = 0!
		Me.Line745.Left = 4.25!
		Me.Line745.LineWeight = 0!
		Me.Line745.Name = "Line745"
		Me.Line745.Tag = ""
		Me.Line745.Top = 1.1145!
		Me.Line745.Width = 1!
		Me.Line745.X1 = 4.25!
		Me.Line745.X2 = 5.25!
		Me.Line745.Y1 = 1.1145!
		Me.Line745.Y2 = 1.1145!
		'
		'Label763
		'
		Me.Label763.Height = 0.15625!
		Me.Label763.HyperLink = Nothing
		Me.Label763.Left = 6.104666!
		Me.Label763.Name = "Label763"
		Me.Label763.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
		Me.Label763.Tag = ""
		Me.Label763.Text = "Date Printed:"
		Me.Label763.Top = 3.05125!
		Me.Label763.Width = 0.625!
		'
		'Label764
		'
		Me.Label764.Height = 0.15625!
		Me.Label764.HyperLink = Nothing
		Me.Label764.Left = 5.021333!
		Me.Label764.Name = "Label764"
		Me.Label764.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
		Me.Label764.Tag = ""
		Me.Label764.Text = "User ID:"
		Me.Label764.Top = 3.05125!
		Me.Label764.Width = 0.4166667!
		'
		'txtUserID
		'
		Me.txtUserID.DataField = "UserID"
		Me.txtUserID.Height = 0.1666667!
		Me.txtUserID.Left = 5.438!
		Me.txtUserID.Name = "txtUserID"
		Me.txtUserID.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
	"align: left; ddo-char-set: 1"
		Me.txtUserID.Tag = ""
		Me.txtUserID.Text = Nothing
		Me.txtUserID.Top = 3.05125!
		Me.txtUserID.Width = 0.625!
		'
		'Text773
		'
		Me.Text773.DataField = "=""Attendance Sheet ID: "" + [TimeSheetID]"
		Me.Text773.Height = 0.1666667!
		Me.Text773.Left = 5!
		Me.Text773.Name = "Text773"
		Me.Text773.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
		Me.Text773.Tag = ""
		Me.Text773.Text = "=""Attendance Sheet ID: "" & [TimeSheetID]"
		Me.Text773.Top = 2.031166!
		Me.Text773.Width = 2.458333!
		'
		'ReportInfo2
		'
		Me.ReportInfo2.CanShrink = True
		Me.ReportInfo2.FormatString = "{RunDateTime:M/d/yyyy}"
		Me.ReportInfo2.Height = 0.167!
		Me.ReportInfo2.Left = 6.729333!
		Me.ReportInfo2.Name = "ReportInfo2"
		Me.ReportInfo2.Style = "color: Black; font-family: Arial; font-size: 7pt; font-style: normal; font-weight" &
	": normal; text-align: left; ddo-char-set: 1"
		Me.ReportInfo2.SummaryGroup = "AttendanceSheetIDHeader"
		Me.ReportInfo2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.ReportInfo2.Top = 3.05125!
		Me.ReportInfo2.Width = 0.7923002!
		'
		'Barcode1
		'
		Me.Barcode1.CheckSumEnabled = False
		Me.Barcode1.DataField = "Barcode"
		Me.Barcode1.Font = New System.Drawing.Font("Times New Roman", 8.0!)
		Me.Barcode1.Height = 0.178833!
		Me.Barcode1.Left = 5.708!
		Me.Barcode1.Name = "Barcode1"
		Me.Barcode1.QuietZoneBottom = 0!
		Me.Barcode1.QuietZoneLeft = 0!
		Me.Barcode1.QuietZoneRight = 0!
		Me.Barcode1.QuietZoneTop = 0!
		Me.Barcode1.Text = "Barcode1"
		Me.Barcode1.Top = 2.239!
		Me.Barcode1.Width = 1.25!
		'
		'SortByLastNameHeader
		'
		Me.SortByLastNameHeader.DataField = "SortByLastName"
		Me.SortByLastNameHeader.Height = 0!
		Me.SortByLastNameHeader.Name = "SortByLastNameHeader"
		'
		'SortByLastNameFooter
		'
		Me.SortByLastNameFooter.Height = 0!
		Me.SortByLastNameFooter.Name = "SortByLastNameFooter"
		'
		'SortByFirstNameHeader
		'
		Me.SortByFirstNameHeader.DataField = "SortByFirstName"
		Me.SortByFirstNameHeader.Height = 0!
		Me.SortByFirstNameHeader.Name = "SortByFirstNameHeader"
		'
		'SortByFirstNameFooter
		'
		Me.SortByFirstNameFooter.Height = 0!
		Me.SortByFirstNameFooter.Name = "SortByFirstNameFooter"
		'
		'ProviderZipCodeHeader
		'
		Me.ProviderZipCodeHeader.DataField = "ProviderZipCode"
		Me.ProviderZipCodeHeader.Height = 0!
		Me.ProviderZipCodeHeader.Name = "ProviderZipCodeHeader"
		'
		'ProviderZipCodeFooter
		'
		Me.ProviderZipCodeFooter.Height = 0!
		Me.ProviderZipCodeFooter.Name = "ProviderZipCodeFooter"
		'
		'ProviderNameHeader
		'
		Me.ProviderNameHeader.DataField = "ProviderName"
		Me.ProviderNameHeader.Height = 0!
		Me.ProviderNameHeader.Name = "ProviderNameHeader"
		'
		'ProviderNameFooter
		'
		Me.ProviderNameFooter.Height = 0!
		Me.ProviderNameFooter.Name = "ProviderNameFooter"
		'
		'ChildLastNameHeader
		'
		Me.ChildLastNameHeader.DataField = "ChildLastName"
		Me.ChildLastNameHeader.Height = 0!
		Me.ChildLastNameHeader.Name = "ChildLastNameHeader"
		'
		'ChildLastNameFooter
		'
		Me.ChildLastNameFooter.Height = 0!
		Me.ChildLastNameFooter.Name = "ChildLastNameFooter"
		'
		'ChildFirstNameHeader
		'
		Me.ChildFirstNameHeader.DataField = "ChildFirstName"
		Me.ChildFirstNameHeader.Height = 0!
		Me.ChildFirstNameHeader.Name = "ChildFirstNameHeader"
		'
		'ChildFirstNameFooter
		'
		Me.ChildFirstNameFooter.Height = 0!
		Me.ChildFirstNameFooter.Name = "ChildFirstNameFooter"
		'
		'ScheduleIDHeader
		'
		Me.ScheduleIDHeader.DataField = "ScheduleID"
		Me.ScheduleIDHeader.Height = 0!
		Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
		'
		'ScheduleIDFooter
		'
		Me.ScheduleIDFooter.Height = 0!
		Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
		'
		'ProgramDisplayHeader
		'
		Me.ProgramDisplayHeader.DataField = "ProgramDisplay"
		Me.ProgramDisplayHeader.Height = 0!
		Me.ProgramDisplayHeader.Name = "ProgramDisplayHeader"
		'
		'ProgramDisplayFooter
		'
		Me.ProgramDisplayFooter.Height = 0!
		Me.ProgramDisplayFooter.Name = "ProgramDisplayFooter"
		'
		'ScheduleYearHeader
		'
		Me.ScheduleYearHeader.DataField = "ScheduleYear"
		Me.ScheduleYearHeader.Height = 0!
		Me.ScheduleYearHeader.Name = "ScheduleYearHeader"
		'
		'ScheduleYearFooter
		'
		Me.ScheduleYearFooter.Height = 0!
		Me.ScheduleYearFooter.Name = "ScheduleYearFooter"
		'
		'ScheduleMonthHeader
		'
		Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
		Me.ScheduleMonthHeader.Height = 0!
		Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
		'
		'ScheduleMonthFooter
		'
		Me.ScheduleMonthFooter.Height = 0!
		Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
		'
		'AttendanceSheetReport_QUADELIO
		'
		Me.MasterReport = False
		OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERep" &
	"orts2000.mdb"
		OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_Default]"
		Me.DataSource = OleDBDataSource1
		Me.PageSettings.DefaultPaperSize = False
		Me.PageSettings.Margins.Bottom = 0.25!
		Me.PageSettings.Margins.Left = 0.5!
		Me.PageSettings.Margins.Right = 0.5!
		Me.PageSettings.Margins.Top = 0.25!
		Me.PageSettings.PaperHeight = 14.0!
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Legal
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 7.500333!
		Me.Script = resources.GetString("$this.Script")
		Me.Sections.Add(Me.SortByLastNameHeader)
		Me.Sections.Add(Me.SortByFirstNameHeader)
		Me.Sections.Add(Me.ProviderZipCodeHeader)
		Me.Sections.Add(Me.ProviderNameHeader)
		Me.Sections.Add(Me.ProviderIDHeader)
		Me.Sections.Add(Me.ChildLastNameHeader)
		Me.Sections.Add(Me.ChildFirstNameHeader)
		Me.Sections.Add(Me.ScheduleIDHeader)
		Me.Sections.Add(Me.ProgramDisplayHeader)
		Me.Sections.Add(Me.ScheduleYearHeader)
		Me.Sections.Add(Me.ScheduleMonthHeader)
		Me.Sections.Add(Me.AttendanceSheetIDHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.AttendanceSheetIDFooter)
		Me.Sections.Add(Me.ScheduleMonthFooter)
		Me.Sections.Add(Me.ScheduleYearFooter)
		Me.Sections.Add(Me.ProgramDisplayFooter)
		Me.Sections.Add(Me.ScheduleIDFooter)
		Me.Sections.Add(Me.ChildFirstNameFooter)
		Me.Sections.Add(Me.ChildLastNameFooter)
		Me.Sections.Add(Me.ProviderIDFooter)
		Me.Sections.Add(Me.ProviderNameFooter)
		Me.Sections.Add(Me.ProviderZipCodeFooter)
		Me.Sections.Add(Me.SortByFirstNameFooter)
		Me.Sections.Add(Me.SortByLastNameFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weigh" &
			"t: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: i" &
			"talic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtRegVac, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label670, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label702, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label703, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label704, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label701, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text446, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text448, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text449, System.ComponentModel.ISupportInitialize).EndInit()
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
		CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label469, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label470, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text471, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text488, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text489, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text587, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label595, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label615, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label671, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label674, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label675, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label681, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label682, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label688, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label689, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label690, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label691, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text692, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label693, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label708, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text709, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text749, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label752, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label600, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label601, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label611, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label612, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label619, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label714, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label700, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label770, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label772, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblVoid, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label633, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label634, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label635, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label636, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label637, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label638, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label639, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label640, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label641, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label654, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label658, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label659, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label660, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label666, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label669, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSpecialistLastName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSpecialistFirstName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label723, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label729, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label731, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label733, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label734, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label735, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label763, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label764, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtUserID, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text773, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub

End Class
