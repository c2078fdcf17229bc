Partial Class AttendanceSheetReport_Bananas
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_Bananas))
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.shadingBox = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.txtDayOfMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line631 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line632 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Text697 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text451 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label675 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text463 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text462 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text455 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text460 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text453 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text458 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text456 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text461 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text454 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text459 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text452 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text450 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text457 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label612 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label469 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label601 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label693 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label674 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text692 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text492 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text495 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text449 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label486 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text489 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text446 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label483 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label600 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtReceivedBy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label464 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label466 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label467 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label468 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label470 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text488 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label496 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label497 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line498 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line500 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line501 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line502 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line503 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line504 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line505 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line506 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line529 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text581 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label595 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line603 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line604 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line620 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line622 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line626 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label670 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text671 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line695 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Text448 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line482 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Text471 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label582 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text672 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text690 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text584 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line477 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line594 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line499 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Box593 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Box478 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Line476 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label676 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label677 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text532 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text533 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label557 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label558 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
		Me.Label669 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line678 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line679 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label680 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label683 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label684 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label685 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line686 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line687 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line688 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label633 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
		Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Box665 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
		Me.ProgramDisplayFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.ScheduleYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.ScheduleYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.TimeHeaderID = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.TimeSheeIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text697, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text451, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label675, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text463, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text462, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text455, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text460, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text453, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text458, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text456, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text461, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text454, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text459, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text452, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text450, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text457, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label612, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label469, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label601, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label693, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label674, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text692, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text492, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text495, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text449, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label486, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text489, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text446, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label483, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label600, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text442, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label464, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label466, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label467, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label468, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label470, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text488, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label497, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text581, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label670, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text671, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text448, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text471, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label582, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text672, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text690, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text584, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label676, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label677, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text532, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text533, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label557, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label558, System.ComponentModel.ISupportInitialize).BeginInit()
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
		CType(Me.Label669, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label680, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label683, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label684, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label685, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label633, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.BackColor = System.Drawing.Color.White
		Me.Detail.CanGrow = False
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtHasService, Me.txtCalendarDate, Me.shadingBox, Me.txtDayOfMonth, Me.Line414, Me.Line415, Me.Line417, Me.Line420, Me.Line422, Me.Line630, Me.Line631, Me.Line632, Me.Text697, Me.Line10, Me.Line11})
		Me.Detail.Height = 0.167!
		Me.Detail.KeepTogether = True
		Me.Detail.Name = "Detail"
		'
		'txtHasService
		'
		Me.txtHasService.DataField = "HasService"
		Me.txtHasService.Height = 0.125!
		Me.txtHasService.Left = 5.708333!
		Me.txtHasService.Name = "txtHasService"
		Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
		Me.txtHasService.Tag = ""
		Me.txtHasService.Text = "HasService"
		Me.txtHasService.Top = 0!
		Me.txtHasService.Visible = False
		Me.txtHasService.Width = 0.2286673!
		'
		'txtCalendarDate
		'
		Me.txtCalendarDate.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.txtCalendarDate.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.txtCalendarDate.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.txtCalendarDate.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.txtCalendarDate.DataField = "CalendarDate"
		Me.txtCalendarDate.Height = 0.1458333!
		Me.txtCalendarDate.Left = 1.625!
		Me.txtCalendarDate.Name = "txtCalendarDate"
		Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
		Me.txtCalendarDate.Tag = ""
		Me.txtCalendarDate.Text = "CalendarDate"
		Me.txtCalendarDate.Top = 0!
		Me.txtCalendarDate.Visible = False
		Me.txtCalendarDate.Width = 0.5833333!
		'
		'shadingBox
		'
		Me.shadingBox.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.shadingBox.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.shadingBox.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.shadingBox.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.shadingBox.Height = 0.1666667!
		Me.shadingBox.Left = 0!
		Me.shadingBox.Name = "shadingBox"
		Me.shadingBox.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
		Me.shadingBox.Tag = ""
		Me.shadingBox.Top = 0!
		Me.shadingBox.Width = 6.632!
		'
		'txtDayOfMonth
		'
		Me.txtDayOfMonth.DataField = "DayOfMonth"
		Me.txtDayOfMonth.Height = 0.1666667!
		Me.txtDayOfMonth.Left = 0.375!
		Me.txtDayOfMonth.Name = "txtDayOfMonth"
		Me.txtDayOfMonth.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
		Me.txtDayOfMonth.Tag = ""
		Me.txtDayOfMonth.Text = "DayOfMonth"
		Me.txtDayOfMonth.Top = 0!
		Me.txtDayOfMonth.Width = 0.375!
		'
		'Line414
		'
		Me.Line414.Height = 0.1666667!
		Me.Line414.Left = 0.375!
		Me.Line414.LineWeight = 0!
		Me.Line414.Name = "Line414"
		Me.Line414.Tag = ""
		Me.Line414.Top = 0!
		Me.Line414.Width = 0!
		Me.Line414.X1 = 0.375!
		Me.Line414.X2 = 0.375!
		Me.Line414.Y1 = 0!
		Me.Line414.Y2 = 0.1666667!
		'
		'Line415
		'
		Me.Line415.Height = 0.1666667!
		Me.Line415.Left = 0.7500001!
		Me.Line415.LineWeight = 0!
		Me.Line415.Name = "Line415"
		Me.Line415.Tag = ""
		Me.Line415.Top = 0!
		Me.Line415.Width = 0!
		Me.Line415.X1 = 0.7500001!
		Me.Line415.X2 = 0.7500001!
		Me.Line415.Y1 = 0!
		Me.Line415.Y2 = 0.1666667!
		'
		'Line417
		'
		Me.Line417.Height = 0.1666667!
		Me.Line417.Left = 1.509!
		Me.Line417.LineWeight = 0!
		Me.Line417.Name = "Line417"
		Me.Line417.Tag = ""
		Me.Line417.Top = 0!
		Me.Line417.Width = 0!
		Me.Line417.X1 = 1.509!
		Me.Line417.X2 = 1.509!
		Me.Line417.Y1 = 0!
		Me.Line417.Y2 = 0.1666667!
		'
		'Line420
		'
		Me.Line420.Height = 0.1666667!
		Me.Line420.Left = 3.019!
		Me.Line420.LineWeight = 0!
		Me.Line420.Name = "Line420"
		Me.Line420.Tag = ""
		Me.Line420.Top = 0!
		Me.Line420.Width = 0!
		Me.Line420.X1 = 3.019!
		Me.Line420.X2 = 3.019!
		Me.Line420.Y1 = 0!
		Me.Line420.Y2 = 0.1666667!
		'
		'Line422
		'
		Me.Line422.Height = 0.1666667!
		Me.Line422.Left = 6.632!
		Me.Line422.LineWeight = 0!
		Me.Line422.Name = "Line422"
		Me.Line422.Tag = ""
		Me.Line422.Top = 0!
		Me.Line422.Width = 0!
		Me.Line422.X1 = 6.632!
		Me.Line422.X2 = 6.632!
		Me.Line422.Y1 = 0!
		Me.Line422.Y2 = 0.1666667!
		'
		'Line630
		'
		Me.Line630.Height = 0.1666667!
		Me.Line630.Left = 2.268!
		Me.Line630.LineWeight = 0!
		Me.Line630.Name = "Line630"
		Me.Line630.Tag = ""
		Me.Line630.Top = 0!
		Me.Line630.Width = 0!
		Me.Line630.X1 = 2.268!
		Me.Line630.X2 = 2.268!
		Me.Line630.Y1 = 0!
		Me.Line630.Y2 = 0.1666667!
		'
		'Line631
		'
		Me.Line631.Height = 0.1666667!
		Me.Line631.Left = 3.778!
		Me.Line631.LineWeight = 0!
		Me.Line631.Name = "Line631"
		Me.Line631.Tag = ""
		Me.Line631.Top = 0!
		Me.Line631.Width = 0!
		Me.Line631.X1 = 3.778!
		Me.Line631.X2 = 3.778!
		Me.Line631.Y1 = 0!
		Me.Line631.Y2 = 0.1666667!
		'
		'Line632
		'
		Me.Line632.Height = 0.1666667!
		Me.Line632.Left = 5.667!
		Me.Line632.LineWeight = 0!
		Me.Line632.Name = "Line632"
		Me.Line632.Tag = ""
		Me.Line632.Top = 0!
		Me.Line632.Width = 0!
		Me.Line632.X1 = 5.667!
		Me.Line632.X2 = 5.667!
		Me.Line632.Y1 = 0!
		Me.Line632.Y2 = 0.1666667!
		'
		'Text697
		'
		Me.Text697.DataField = "DayOfMonthName"
		Me.Text697.Height = 0.1666667!
		Me.Text697.Left = 0!
		Me.Text697.Name = "Text697"
		Me.Text697.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
		Me.Text697.Tag = ""
		Me.Text697.Text = "DayOfMonthName"
		Me.Text697.Top = 0!
		Me.Text697.Width = 0.375!
		'
		'Line10
		'
		Me.Line10.Height = 0.1666667!
		Me.Line10.Left = 0.375!
		Me.Line10.LineWeight = 0!
		Me.Line10.Name = "Line10"
		Me.Line10.Tag = ""
		Me.Line10.Top = 0!
		Me.Line10.Width = 0!
		Me.Line10.X1 = 0.375!
		Me.Line10.X2 = 0.375!
		Me.Line10.Y1 = 0!
		Me.Line10.Y2 = 0.1666667!
		'
		'Line11
		'
		Me.Line11.Height = 0.167!
		Me.Line11.Left = 7.948!
		Me.Line11.LineWeight = 0!
		Me.Line11.Name = "Line11"
		Me.Line11.Tag = ""
		Me.Line11.Top = 0!
		Me.Line11.Width = 0!
		Me.Line11.X1 = 7.948!
		Me.Line11.X2 = 7.948!
		Me.Line11.Y1 = 0!
		Me.Line11.Y2 = 0.167!
		'
		'ScheduleMonthHeader
		'
		Me.ScheduleMonthHeader.CanGrow = False
		Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box530, Me.TextBox2, Me.Text451, Me.Label675, Me.Label3, Me.Label585, Me.Text463, Me.Text462, Me.Text455, Me.Text460, Me.Text453, Me.Text458, Me.Text456, Me.Text461, Me.Text454, Me.Text459, Me.Text452, Me.Text450, Me.Text457, Me.Label612, Me.Label5, Me.Label469, Me.Label601, Me.Label493, Me.Label484, Me.Label693, Me.Label10, Me.Label11, Me.Label7, Me.Label8, Me.Label4, Me.Label674, Me.Text692, Me.Text492, Me.Label494, Me.Text495, Me.Text449, Me.Label480, Me.Label486, Me.Text489, Me.Text446, Me.Label483, Me.Label607, Me.Label608, Me.Label600, Me.txtReceivedBy, Me.Text579, Me.Text575, Me.Text442, Me.Text447, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label470, Me.Label472, Me.Label474, Me.Label487, Me.Text488, Me.Label496, Me.Label497, Me.Line498, Me.Line500, Me.Line501, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Line506, Me.Line529, Me.Text573, Me.Text574, Me.Text581, Me.Label595, Me.Line603, Me.Line604, Me.Line620, Me.Line622, Me.Line626, Me.Label670, Me.Text671, Me.Line695, Me.Label1, Me.Shape1, Me.Text448, Me.Label481, Me.Line482, Me.Text471, Me.Line1, Me.Label2, Me.TextBox1, Me.Line4, Me.Label582, Me.Text672, Me.Text690, Me.Text584, Me.TextBox3, Me.Line5, Me.Label12, Me.Line9, Me.TextBox5, Me.TextBox6, Me.Line485, Me.Line477, Me.Line7, Me.Line594, Me.Line499, Me.Label9, Me.Line6, Me.Line8, Me.Box593, Me.Line3, Me.Line2, Me.Box478, Me.Box479, Me.Line476})
		Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
		Me.ScheduleMonthHeader.Height = 3.063!
		Me.ScheduleMonthHeader.KeepTogether = True
		Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
		'
		'Box530
		'
		Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box530.Height = 0.743!
		Me.Box530.Left = 0!
		Me.Box530.Name = "Box530"
		Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
		Me.Box530.Tag = ""
		Me.Box530.Top = 0.8640001!
		Me.Box530.Width = 7.948!
		'
		'TextBox2
		'
		Me.TextBox2.DataField = "SchoolName"
		Me.TextBox2.Height = 0.1666667!
		Me.TextBox2.Left = 3.812!
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
		Me.TextBox2.Tag = ""
		Me.TextBox2.Text = "SchoolName"
		Me.TextBox2.Top = 1.083!
		Me.TextBox2.Width = 2.351!
		'
		'Text451
		'
		Me.Text451.DataField = "VacSun"
		Me.Text451.Height = 0.2916667!
		Me.Text451.Left = 1.104167!
		Me.Text451.Name = "Text451"
		Me.Text451.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Text451.Tag = ""
		Me.Text451.Text = "VacSun"
		Me.Text451.Top = 2.08675!
		Me.Text451.Width = 0.875!
		'
		'Label675
		'
		Me.Label675.Height = 0.167!
		Me.Label675.HyperLink = Nothing
		Me.Label675.Left = 2.083!
		Me.Label675.Name = "Label675"
		Me.Label675.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label675.Tag = ""
		Me.Label675.Text = "Max Weekly Hours:"
		Me.Label675.Top = 1.44!
		Me.Label675.Width = 0.874!
		'
		'Label3
		'
		Me.Label3.Height = 0.1666667!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 3.469!
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label3.Tag = ""
		Me.Label3.Text = "School:"
		Me.Label3.Top = 1.083!
		Me.Label3.Width = 0.3430002!
		'
		'Label585
		'
		Me.Label585.Height = 0.1666667!
		Me.Label585.HyperLink = Nothing
		Me.Label585.Left = 3.469!
		Me.Label585.Name = "Label585"
		Me.Label585.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label585.Tag = ""
		Me.Label585.Text = "Prov. Type:"
		Me.Label585.Top = 1.44!
		Me.Label585.Width = 0.5110003!
		'
		'Text463
		'
		Me.Text463.DataField = "VacSat"
		Me.Text463.Height = 0.2916667!
		Me.Text463.Left = 6.832834!
		Me.Text463.Name = "Text463"
		Me.Text463.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Text463.Tag = ""
		Me.Text463.Text = "VacSat"
		Me.Text463.Top = 2.086083!
		Me.Text463.Width = 1.083833!
		'
		'Text462
		'
		Me.Text462.DataField = "VacFri"
		Me.Text462.Height = 0.2916667!
		Me.Text462.Left = 5.6875!
		Me.Text462.Name = "Text462"
		Me.Text462.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Text462.Tag = ""
		Me.Text462.Text = "VacFri"
		Me.Text462.Top = 2.08675!
		Me.Text462.Width = 1.1245!
		'
		'Text455
		'
		Me.Text455.DataField = "VacThu"
		Me.Text455.Height = 0.2916667!
		Me.Text455.Left = 4.770833!
		Me.Text455.Name = "Text455"
		Me.Text455.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Text455.Tag = ""
		Me.Text455.Text = "VacThu"
		Me.Text455.Top = 2.08675!
		Me.Text455.Width = 0.875!
		'
		'Text460
		'
		Me.Text460.DataField = "VacWed"
		Me.Text460.Height = 0.2916667!
		Me.Text460.Left = 3.854167!
		Me.Text460.Name = "Text460"
		Me.Text460.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Text460.Tag = ""
		Me.Text460.Text = "VacWed"
		Me.Text460.Top = 2.08675!
		Me.Text460.Width = 0.875!
		'
		'Text453
		'
		Me.Text453.DataField = "VacTue"
		Me.Text453.Height = 0.2916667!
		Me.Text453.Left = 2.9375!
		Me.Text453.Name = "Text453"
		Me.Text453.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Text453.Tag = ""
		Me.Text453.Text = "VacTue"
		Me.Text453.Top = 2.08675!
		Me.Text453.Width = 0.875!
		'
		'Text458
		'
		Me.Text458.DataField = "VacMon"
		Me.Text458.Height = 0.2916667!
		Me.Text458.Left = 2.020833!
		Me.Text458.Name = "Text458"
		Me.Text458.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Text458.Tag = ""
		Me.Text458.Text = "VacMon"
		Me.Text458.Top = 2.08675!
		Me.Text458.Width = 0.875!
		'
		'Text456
		'
		Me.Text456.DataField = "RegSat"
		Me.Text456.Height = 0.2916667!
		Me.Text456.Left = 6.832834!
		Me.Text456.Name = "Text456"
		Me.Text456.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Text456.Tag = ""
		Me.Text456.Text = "RegSat"
		Me.Text456.Top = 1.752749!
		Me.Text456.Width = 1.083833!
		'
		'Text461
		'
		Me.Text461.DataField = "RegFri"
		Me.Text461.Height = 0.2916667!
		Me.Text461.Left = 5.6875!
		Me.Text461.Name = "Text461"
		Me.Text461.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Text461.Tag = ""
		Me.Text461.Text = "RegFri"
		Me.Text461.Top = 1.753416!
		Me.Text461.Width = 1.1245!
		'
		'Text454
		'
		Me.Text454.DataField = "RegThu"
		Me.Text454.Height = 0.2916667!
		Me.Text454.Left = 4.770833!
		Me.Text454.Name = "Text454"
		Me.Text454.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Text454.Tag = ""
		Me.Text454.Text = "RegThu"
		Me.Text454.Top = 1.753416!
		Me.Text454.Width = 0.875!
		'
		'Text459
		'
		Me.Text459.DataField = "RegWed"
		Me.Text459.Height = 0.2916667!
		Me.Text459.Left = 3.854167!
		Me.Text459.Name = "Text459"
		Me.Text459.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Text459.Tag = ""
		Me.Text459.Text = "RegWed"
		Me.Text459.Top = 1.753416!
		Me.Text459.Width = 0.875!
		'
		'Text452
		'
		Me.Text452.DataField = "RegTue"
		Me.Text452.Height = 0.2916667!
		Me.Text452.Left = 2.9375!
		Me.Text452.Name = "Text452"
		Me.Text452.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Text452.Tag = ""
		Me.Text452.Text = "RegTue"
		Me.Text452.Top = 1.753416!
		Me.Text452.Width = 0.875!
		'
		'Text450
		'
		Me.Text450.DataField = "RegSun"
		Me.Text450.Height = 0.2916667!
		Me.Text450.Left = 1.104167!
		Me.Text450.Name = "Text450"
		Me.Text450.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Text450.Tag = ""
		Me.Text450.Text = "RegSun"
		Me.Text450.Top = 1.753416!
		Me.Text450.Width = 0.875!
		'
		'Text457
		'
		Me.Text457.DataField = "RegMon"
		Me.Text457.Height = 0.2916667!
		Me.Text457.Left = 2.020833!
		Me.Text457.Name = "Text457"
		Me.Text457.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
		Me.Text457.Tag = ""
		Me.Text457.Text = "RegMon"
		Me.Text457.Top = 1.753416!
		Me.Text457.Width = 0.875!
		'
		'Label612
		'
		Me.Label612.Height = 0.25!
		Me.Label612.HyperLink = Nothing
		Me.Label612.Left = 5.687!
		Me.Label612.Name = "Label612"
		Me.Label612.Style = "background-color: LightGrey; color: Black; font-family: Times New Roman; font-size" &
    ": 6.75pt; font-weight: bold; text-align: center"
		Me.Label612.Tag = ""
		Me.Label612.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            NOTES" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		Me.Label612.Top = 2.806083!
		Me.Label612.Width = 2.250001!
		'
		'Label5
		'
		Me.Label5.Height = 0.1666667!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 0!
		Me.Label5.Name = "Label5"
		Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
		Me.Label5.Tag = ""
		Me.Label5.Text = "Actual times must be used at arrival and departure"
		Me.Label5.Top = 2.388583!
		Me.Label5.Width = 7.948!
		'
		'Label469
		'
		Me.Label469.Height = 0.1145833!
		Me.Label469.HyperLink = Nothing
		Me.Label469.Left = 6.812!
		Me.Label469.Name = "Label469"
		Me.Label469.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: center"
		Me.Label469.Tag = ""
		Me.Label469.Text = "SAT"
		Me.Label469.Top = 1.617333!
		Me.Label469.Width = 1.104667!
		'
		'Label601
		'
		Me.Label601.Height = 0.2504166!
		Me.Label601.HyperLink = Nothing
		Me.Label601.Left = 5.687!
		Me.Label601.Name = "Label601"
		Me.Label601.Style = "background-color: LightGrey; color: Black; font-family: Times New Roman; font-size" &
    ": 6.75pt; font-weight: bold; text-align: center"
		Me.Label601.Tag = ""
		Me.Label601.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OFFICE USE ONLY"
		Me.Label601.Top = 2.566333!
		Me.Label601.Width = 2.24!
		'
		'Label493
		'
		Me.Label493.Height = 0.167!
		Me.Label493.HyperLink = Nothing
		Me.Label493.Left = 3.469!
		Me.Label493.Name = "Label493"
		Me.Label493.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label493.Tag = ""
		Me.Label493.Text = "Specialist:"
		Me.Label493.Top = 1.273!
		Me.Label493.Width = 0.4690002!
		'
		'Label484
		'
		Me.Label484.Height = 0.1666667!
		Me.Label484.HyperLink = Nothing
		Me.Label484.Left = 2.083!
		Me.Label484.Name = "Label484"
		Me.Label484.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label484.Tag = ""
		Me.Label484.Text = "Age:"
		Me.Label484.Top = 1.083!
		Me.Label484.Width = 0.24!
		'
		'Label693
		'
		Me.Label693.Height = 0.260417!
		Me.Label693.HyperLink = Nothing
		Me.Label693.Left = 0.375!
		Me.Label693.Name = "Label693"
		Me.Label693.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label693.Tag = ""
		Me.Label693.Text = "Date"
		Me.Label693.Top = 2.795333!
		Me.Label693.Width = 0.375!
		'
		'Label10
		'
		Me.Label10.Height = 0.25!
		Me.Label10.HyperLink = Nothing
		Me.Label10.Left = 1.509!
		Me.Label10.Name = "Label10"
		Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label10.Tag = ""
		Me.Label10.Text = "TIME OUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AM/PM"
		Me.Label10.Top = 2.795583!
		Me.Label10.Width = 0.759!
		'
		'Label11
		'
		Me.Label11.Height = 0.25!
		Me.Label11.HyperLink = Nothing
		Me.Label11.Left = 2.268!
		Me.Label11.Name = "Label11"
		Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label11.Tag = ""
		Me.Label11.Text = "TIME IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AM/PM"
		Me.Label11.Top = 2.805583!
		Me.Label11.Width = 0.759!
		'
		'Label7
		'
		Me.Label7.Height = 0.2289998!
		Me.Label7.HyperLink = Nothing
		Me.Label7.Left = 5.896!
		Me.Label7.Name = "Label7"
		Me.Label7.Style = "background-color: LightGrey; color: Black; font-family: Times New Roman; font-size" &
    ": 6pt; font-weight: bold; text-align: center; ddo-char-set: 0"
		Me.Label7.Tag = ""
		Me.Label7.Text = "TOTAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HOURS"
		Me.Label7.Top = 2.816333!
		Me.Label7.Width = 0.4900002!
		'
		'Label8
		'
		Me.Label8.Height = 0.156!
		Me.Label8.HyperLink = Nothing
		Me.Label8.Left = 3.778!
		Me.Label8.Name = "Label8"
		Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: normal" &
    "; text-align: center; ddo-char-set: 0"
		Me.Label8.Tag = ""
		Me.Label8.Text = "Absence Reason"
		Me.Label8.Top = 2.618583!
		Me.Label8.Width = 1.889!
		'
		'Label4
		'
		Me.Label4.Height = 0.1666667!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 6.178!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label4.Tag = ""
		Me.Label4.Text = "Provider ID:"
		Me.Label4.Top = 1.44!
		Me.Label4.Width = 0.5720005!
		'
		'Label674
		'
		Me.Label674.Height = 0.167!
		Me.Label674.HyperLink = Nothing
		Me.Label674.Left = 5.032!
		Me.Label674.Name = "Label674"
		Me.Label674.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label674.Tag = ""
		Me.Label674.Text = "Phone:"
		Me.Label674.Top = 1.273!
		Me.Label674.Width = 0.375!
		'
		'Text692
		'
		Me.Text692.DataField = "FamilyPhone"
		Me.Text692.Height = 0.167!
		Me.Text692.Left = 5.386!
		Me.Text692.Name = "Text692"
		Me.Text692.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Text692.Tag = ""
		Me.Text692.Text = "FamilyPhone"
		Me.Text692.Top = 1.273!
		Me.Text692.Width = 0.7920003!
		'
		'Text492
		'
		Me.Text492.DataField = "SpecialistName"
		Me.Text492.Height = 0.167!
		Me.Text492.Left = 3.938!
		Me.Text492.Name = "Text492"
		Me.Text492.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
		Me.Text492.Tag = ""
		Me.Text492.Text = "SpecialistName"
		Me.Text492.Top = 1.273!
		Me.Text492.Width = 1.062!
		'
		'Label494
		'
		Me.Label494.Height = 0.167!
		Me.Label494.HyperLink = Nothing
		Me.Label494.Left = 2.083!
		Me.Label494.Name = "Label494"
		Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label494.Tag = ""
		Me.Label494.Text = "Program:"
		Me.Label494.Top = 1.273!
		Me.Label494.Width = 0.4379999!
		'
		'Text495
		'
		Me.Text495.DataField = "ProgramDisplay"
		Me.Text495.Height = 0.167!
		Me.Text495.Left = 2.521!
		Me.Text495.Name = "Text495"
		Me.Text495.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
		Me.Text495.Tag = ""
		Me.Text495.Text = "ProgramDisplay"
		Me.Text495.Top = 1.273!
		Me.Text495.Width = 0.9479997!
		'
		'Text449
		'
		Me.Text449.DataField = "FamilyName"
		Me.Text449.Height = 0.1666667!
		Me.Text449.Left = 0.355!
		Me.Text449.Name = "Text449"
		Me.Text449.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
		Me.Text449.Tag = ""
		Me.Text449.Text = "FamilyName"
		Me.Text449.Top = 1.273!
		Me.Text449.Width = 1.696!
		'
		'Label480
		'
		Me.Label480.Height = 0.1666667!
		Me.Label480.HyperLink = Nothing
		Me.Label480.Left = 2.980232E-08!
		Me.Label480.Name = "Label480"
		Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label480.Tag = ""
		Me.Label480.Text = "Parent:"
		Me.Label480.Top = 1.273!
		Me.Label480.Width = 0.355!
		'
		'Label486
		'
		Me.Label486.Height = 0.1666667!
		Me.Label486.HyperLink = Nothing
		Me.Label486.Left = 5.032!
		Me.Label486.Name = "Label486"
		Me.Label486.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label486.Tag = ""
		Me.Label486.Text = "Phone:"
		Me.Label486.Top = 0.895!
		Me.Label486.Width = 0.3340001!
		'
		'Text489
		'
		Me.Text489.DataField = "ProviderPhone"
		Me.Text489.Height = 0.1666667!
		Me.Text489.Left = 5.366!
		Me.Text489.Name = "Text489"
		Me.Text489.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Text489.Tag = ""
		Me.Text489.Text = "ProviderPhone"
		Me.Text489.Top = 0.895!
		Me.Text489.Width = 0.8110008!
		'
		'Text446
		'
		Me.Text446.DataField = "=[ProviderAddress1] + "" "" + [ProviderAddress2] + "" "" + [ProviderCity] + "" "" + [Prov" &
    "iderZipCode]"
		Me.Text446.Height = 0.1666667!
		Me.Text446.Left = 2.486!
		Me.Text446.Name = "Text446"
		Me.Text446.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
		Me.Text446.Tag = ""
		Me.Text446.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2] & "" "" & [ProviderCity] & "" "" & [Provider" &
    "ZipCode]"
		Me.Text446.Top = 0.895!
		Me.Text446.Width = 2.545!
		'
		'Label483
		'
		Me.Label483.Height = 0.1666667!
		Me.Label483.HyperLink = Nothing
		Me.Label483.Left = 2.083!
		Me.Label483.Name = "Label483"
		Me.Label483.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label483.Tag = ""
		Me.Label483.Text = "Address:"
		Me.Label483.Top = 0.895!
		Me.Label483.Width = 0.455!
		'
		'Label607
		'
		Me.Label607.Height = 0.2500003!
		Me.Label607.HyperLink = Nothing
		Me.Label607.Left = 0!
		Me.Label607.Name = "Label607"
		Me.Label607.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label607.Tag = ""
		Me.Label607.Text = "Day"
		Me.Label607.Top = 2.795333!
		Me.Label607.Width = 0.375!
		'
		'Label608
		'
		Me.Label608.Height = 0.25!
		Me.Label608.HyperLink = Nothing
		Me.Label608.Left = 0.75!
		Me.Label608.Name = "Label608"
		Me.Label608.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label608.Tag = ""
		Me.Label608.Text = "TIME IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AM/PM"
		Me.Label608.Top = 2.795333!
		Me.Label608.Width = 0.759!
		'
		'Label600
		'
		Me.Label600.Height = 0.24!
		Me.Label600.HyperLink = Nothing
		Me.Label600.Left = 1.509!
		Me.Label600.Name = "Label600"
		Me.Label600.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label600.Tag = ""
		Me.Label600.Text = "PROVIDER USE FOR SPLIT " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SCHEDULE"
		Me.Label600.Top = 2.555583!
		Me.Label600.Width = 1.51!
		'
		'txtReceivedBy
		'
		Me.txtReceivedBy.DataField = "DueDate"
		Me.txtReceivedBy.Height = 0.2083333!
		Me.txtReceivedBy.Left = 0!
		Me.txtReceivedBy.Name = "txtReceivedBy"
		Me.txtReceivedBy.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center"
		Me.txtReceivedBy.Tag = ""
		Me.txtReceivedBy.Text = "DueDate"
		Me.txtReceivedBy.Top = 0.5206667!
		Me.txtReceivedBy.Width = 7.5!
		'
		'Text579
		'
		Me.Text579.DataField = "AgencyName"
		Me.Text579.Height = 0.2916667!
		Me.Text579.Left = 0!
		Me.Text579.Name = "Text579"
		Me.Text579.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: center"
		Me.Text579.Tag = ""
		Me.Text579.Text = "AgencyName"
		Me.Text579.Top = 0.104!
		Me.Text579.Width = 7.5!
		'
		'Text575
		'
		Me.Text575.DataField = "AgencyPhone"
		Me.Text575.Height = 0.1458333!
		Me.Text575.Left = 0!
		Me.Text575.Name = "Text575"
		Me.Text575.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8." &
    "25pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
		Me.Text575.Tag = ""
		Me.Text575.Text = "AgencyPhone"
		Me.Text575.Top = 0.6876666!
		Me.Text575.Width = 1.916667!
		'
		'Text442
		'
		Me.Text442.DataField = "MonthName"
		Me.Text442.Height = 0.2708333!
		Me.Text442.Left = 0!
		Me.Text442.Name = "Text442"
		Me.Text442.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: center"
		Me.Text442.Tag = ""
		Me.Text442.Text = "MonthName"
		Me.Text442.Top = 0.3019167!
		Me.Text442.Width = 7.5!
		'
		'Text447
		'
		Me.Text447.DataField = "ProviderName"
		Me.Text447.Height = 0.1666667!
		Me.Text447.Left = 0.438!
		Me.Text447.Name = "Text447"
		Me.Text447.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
		Me.Text447.Tag = ""
		Me.Text447.Text = "ProviderName"
		Me.Text447.Top = 0.895!
		Me.Text447.Width = 1.613!
		'
		'Label464
		'
		Me.Label464.Height = 0.1145833!
		Me.Label464.HyperLink = Nothing
		Me.Label464.Left = 2!
		Me.Label464.Name = "Label464"
		Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: center"
		Me.Label464.Tag = ""
		Me.Label464.Text = "MON"
		Me.Label464.Top = 1.618!
		Me.Label464.Width = 0.9166667!
		'
		'Label465
		'
		Me.Label465.Height = 0.1145833!
		Me.Label465.HyperLink = Nothing
		Me.Label465.Left = 2.916667!
		Me.Label465.Name = "Label465"
		Me.Label465.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: center"
		Me.Label465.Tag = ""
		Me.Label465.Text = "TUES"
		Me.Label465.Top = 1.618!
		Me.Label465.Width = 0.9166667!
		'
		'Label466
		'
		Me.Label466.Height = 0.1145833!
		Me.Label466.HyperLink = Nothing
		Me.Label466.Left = 3.833333!
		Me.Label466.Name = "Label466"
		Me.Label466.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: center"
		Me.Label466.Tag = ""
		Me.Label466.Text = "WED"
		Me.Label466.Top = 1.618!
		Me.Label466.Width = 0.9166667!
		'
		'Label467
		'
		Me.Label467.Height = 0.1145833!
		Me.Label467.HyperLink = Nothing
		Me.Label467.Left = 4.75!
		Me.Label467.Name = "Label467"
		Me.Label467.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: center"
		Me.Label467.Tag = ""
		Me.Label467.Text = "THU"
		Me.Label467.Top = 1.618!
		Me.Label467.Width = 0.9166667!
		'
		'Label468
		'
		Me.Label468.Height = 0.1145833!
		Me.Label468.HyperLink = Nothing
		Me.Label468.Left = 5.666667!
		Me.Label468.Name = "Label468"
		Me.Label468.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: center"
		Me.Label468.Tag = ""
		Me.Label468.Text = "FRI"
		Me.Label468.Top = 1.618!
		Me.Label468.Width = 1.166167!
		'
		'Label470
		'
		Me.Label470.Height = 0.1145833!
		Me.Label470.HyperLink = Nothing
		Me.Label470.Left = 1.083333!
		Me.Label470.Name = "Label470"
		Me.Label470.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: center"
		Me.Label470.Tag = ""
		Me.Label470.Text = "SUN"
		Me.Label470.Top = 1.618!
		Me.Label470.Width = 0.9166667!
		'
		'Label472
		'
		Me.Label472.Height = 0.1666667!
		Me.Label472.HyperLink = Nothing
		Me.Label472.Left = 0!
		Me.Label472.Name = "Label472"
		Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label472.Tag = ""
		Me.Label472.Text = "Provider:"
		Me.Label472.Top = 0.8949999!
		Me.Label472.Width = 0.438!
		'
		'Label474
		'
		Me.Label474.Height = 0.1666667!
		Me.Label474.HyperLink = Nothing
		Me.Label474.Left = 0.01!
		Me.Label474.Name = "Label474"
		Me.Label474.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
		Me.Label474.Tag = ""
		Me.Label474.Text = "Mail To:"
		Me.Label474.Top = 0.104!
		Me.Label474.Width = 0.8333333!
		'
		'Label487
		'
		Me.Label487.Height = 0.1666667!
		Me.Label487.HyperLink = Nothing
		Me.Label487.Left = 6.178!
		Me.Label487.Name = "Label487"
		Me.Label487.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label487.Tag = ""
		Me.Label487.Text = "Fee:"
		Me.Label487.Top = 0.8952497!
		Me.Label487.Width = 0.3!
		'
		'Text488
		'
		Me.Text488.CanGrow = False
		Me.Text488.DataField = "FamilyFeeString"
		Me.Text488.Height = 0.167!
		Me.Text488.Left = 6.394001!
		Me.Text488.Name = "Text488"
		Me.Text488.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
		Me.Text488.Tag = ""
		Me.Text488.Text = "FamilyFeeString"
		Me.Text488.Top = 0.895!
		Me.Text488.Width = 1.533!
		'
		'Label496
		'
		Me.Label496.Height = 0.1666667!
		Me.Label496.HyperLink = Nothing
		Me.Label496.Left = 0.04166668!
		Me.Label496.Name = "Label496"
		Me.Label496.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Label496.Tag = ""
		Me.Label496.Text = "Regular Schedule"
		Me.Label496.Top = 1.815916!
		Me.Label496.Width = 0.9583333!
		'
		'Label497
		'
		Me.Label497.Height = 0.1666667!
		Me.Label497.HyperLink = Nothing
		Me.Label497.Left = 0.04166668!
		Me.Label497.Name = "Label497"
		Me.Label497.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Label497.Tag = ""
		Me.Label497.Text = "Vacation Schedule"
		Me.Label497.Top = 2.14925!
		Me.Label497.Width = 0.9583333!
		'
		'Line498
		'
		Me.Line498.Height = 0!
		Me.Line498.Left = 0!
		Me.Line498.LineWeight = 0!
		Me.Line498.Name = "Line498"
		Me.Line498.Tag = ""
		Me.Line498.Top = 2.065916!
		Me.Line498.Width = 7.937!
		Me.Line498.X1 = 0!
		Me.Line498.X2 = 7.937!
		Me.Line498.Y1 = 2.065916!
		Me.Line498.Y2 = 2.065916!
		'
		'Line500
		'
		Me.Line500.Height = 0.770833!
		Me.Line500.Left = 1.083333!
		Me.Line500.LineWeight = 0!
		Me.Line500.Name = "Line500"
		Me.Line500.Tag = ""
		Me.Line500.Top = 1.618!
		Me.Line500.Width = 0!
		Me.Line500.X1 = 1.083333!
		Me.Line500.X2 = 1.083333!
		Me.Line500.Y1 = 1.618!
		Me.Line500.Y2 = 2.388833!
		'
		'Line501
		'
		Me.Line501.Height = 0.770833!
		Me.Line501.Left = 2!
		Me.Line501.LineWeight = 0!
		Me.Line501.Name = "Line501"
		Me.Line501.Tag = ""
		Me.Line501.Top = 1.618!
		Me.Line501.Width = 0!
		Me.Line501.X1 = 2!
		Me.Line501.X2 = 2!
		Me.Line501.Y1 = 1.618!
		Me.Line501.Y2 = 2.388833!
		'
		'Line502
		'
		Me.Line502.Height = 0.770833!
		Me.Line502.Left = 2.916667!
		Me.Line502.LineWeight = 0!
		Me.Line502.Name = "Line502"
		Me.Line502.Tag = ""
		Me.Line502.Top = 1.618!
		Me.Line502.Width = 0!
		Me.Line502.X1 = 2.916667!
		Me.Line502.X2 = 2.916667!
		Me.Line502.Y1 = 1.618!
		Me.Line502.Y2 = 2.388833!
		'
		'Line503
		'
		Me.Line503.Height = 0.770833!
		Me.Line503.Left = 3.833333!
		Me.Line503.LineWeight = 0!
		Me.Line503.Name = "Line503"
		Me.Line503.Tag = ""
		Me.Line503.Top = 1.618!
		Me.Line503.Width = 0!
		Me.Line503.X1 = 3.833333!
		Me.Line503.X2 = 3.833333!
		Me.Line503.Y1 = 1.618!
		Me.Line503.Y2 = 2.388833!
		'
		'Line504
		'
		Me.Line504.Height = 0.770833!
		Me.Line504.Left = 4.75!
		Me.Line504.LineWeight = 0!
		Me.Line504.Name = "Line504"
		Me.Line504.Tag = ""
		Me.Line504.Top = 1.618!
		Me.Line504.Width = 0!
		Me.Line504.X1 = 4.75!
		Me.Line504.X2 = 4.75!
		Me.Line504.Y1 = 1.618!
		Me.Line504.Y2 = 2.388833!
		'
		'Line505
		'
		Me.Line505.Height = 0.770833!
		Me.Line505.Left = 5.666667!
		Me.Line505.LineWeight = 0!
		Me.Line505.Name = "Line505"
		Me.Line505.Tag = ""
		Me.Line505.Top = 1.618!
		Me.Line505.Width = 0!
		Me.Line505.X1 = 5.666667!
		Me.Line505.X2 = 5.666667!
		Me.Line505.Y1 = 1.618!
		Me.Line505.Y2 = 2.388833!
		'
		'Line506
		'
		Me.Line506.Height = 0.770833!
		Me.Line506.Left = 6.833!
		Me.Line506.LineWeight = 0!
		Me.Line506.Name = "Line506"
		Me.Line506.Tag = ""
		Me.Line506.Top = 1.607333!
		Me.Line506.Width = 0!
		Me.Line506.X1 = 6.833!
		Me.Line506.X2 = 6.833!
		Me.Line506.Y1 = 1.607333!
		Me.Line506.Y2 = 2.378166!
		'
		'Line529
		'
		Me.Line529.Height = 0.20775!
		Me.Line529.Left = 5.031!
		Me.Line529.LineWeight = 0!
		Me.Line529.Name = "Line529"
		Me.Line529.Tag = ""
		Me.Line529.Top = 0.864!
		Me.Line529.Width = 0!
		Me.Line529.X1 = 5.031!
		Me.Line529.X2 = 5.031!
		Me.Line529.Y1 = 0.864!
		Me.Line529.Y2 = 1.07175!
		'
		'Text573
		'
		Me.Text573.DataField = "AgencyAddress"
		Me.Text573.Height = 0.1458333!
		Me.Text573.Left = 0!
		Me.Text573.Name = "Text573"
		Me.Text573.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8." &
    "25pt; font-weight: bold; text-align: left"
		Me.Text573.Tag = ""
		Me.Text573.Text = "AgencyAddress"
		Me.Text573.Top = 0.396!
		Me.Text573.Width = 1.916667!
		'
		'Text574
		'
		Me.Text574.DataField = "AgencyCityStateZip"
		Me.Text574.Height = 0.1458333!
		Me.Text574.Left = 0!
		Me.Text574.Name = "Text574"
		Me.Text574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8." &
    "25pt; font-weight: bold; text-align: left"
		Me.Text574.Tag = ""
		Me.Text574.Text = "AgencyCityStateZip"
		Me.Text574.Top = 0.5418333!
		Me.Text574.Width = 1.916667!
		'
		'Text581
		'
		Me.Text581.DataField = "ProviderAPID"
		Me.Text581.Height = 0.1666667!
		Me.Text581.Left = 4.906333!
		Me.Text581.Name = "Text581"
		Me.Text581.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
		Me.Text581.Tag = ""
		Me.Text581.Text = "ProviderAPID"
		Me.Text581.Top = 0.1036667!
		Me.Text581.Visible = False
		Me.Text581.Width = 1.541667!
		'
		'Label595
		'
		Me.Label595.Height = 0.25!
		Me.Label595.HyperLink = Nothing
		Me.Label595.Left = 0.7820001!
		Me.Label595.Name = "Label595"
		Me.Label595.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label595.Tag = ""
		Me.Label595.Text = "PARENT/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GUARDIAN"
		Me.Label595.Top = 2.566333!
		Me.Label595.Width = 0.698!
		'
		'Line603
		'
		Me.Line603.Height = 0.49!
		Me.Line603.Left = 1.509!
		Me.Line603.LineWeight = 0!
		Me.Line603.Name = "Line603"
		Me.Line603.Tag = ""
		Me.Line603.Top = 2.555583!
		Me.Line603.Width = 0!
		Me.Line603.X1 = 1.509!
		Me.Line603.X2 = 1.509!
		Me.Line603.Y1 = 2.555583!
		Me.Line603.Y2 = 3.045583!
		'
		'Line604
		'
		Me.Line604.Height = 0.5!
		Me.Line604.Left = 5.667!
		Me.Line604.LineWeight = 0!
		Me.Line604.Name = "Line604"
		Me.Line604.Tag = ""
		Me.Line604.Top = 2.567333!
		Me.Line604.Width = 0!
		Me.Line604.X1 = 5.667!
		Me.Line604.X2 = 5.667!
		Me.Line604.Y1 = 2.567333!
		Me.Line604.Y2 = 3.067333!
		'
		'Line620
		'
		Me.Line620.Height = 0.260417!
		Me.Line620.Left = 0.375!
		Me.Line620.LineWeight = 0!
		Me.Line620.Name = "Line620"
		Me.Line620.Tag = ""
		Me.Line620.Top = 2.795333!
		Me.Line620.Width = 0!
		Me.Line620.X1 = 0.375!
		Me.Line620.X2 = 0.375!
		Me.Line620.Y1 = 2.795333!
		Me.Line620.Y2 = 3.05575!
		'
		'Line622
		'
		Me.Line622.Height = 0.250417!
		Me.Line622.Left = 2.268!
		Me.Line622.LineWeight = 0!
		Me.Line622.Name = "Line622"
		Me.Line622.Tag = ""
		Me.Line622.Top = 2.805583!
		Me.Line622.Width = 0!
		Me.Line622.X1 = 2.268!
		Me.Line622.X2 = 2.268!
		Me.Line622.Y1 = 2.805583!
		Me.Line622.Y2 = 3.056!
		'
		'Line626
		'
		Me.Line626.Height = 0.24!
		Me.Line626.Left = 6.632!
		Me.Line626.LineWeight = 0!
		Me.Line626.Name = "Line626"
		Me.Line626.Tag = ""
		Me.Line626.Top = 2.816333!
		Me.Line626.Width = 0!
		Me.Line626.X1 = 6.632!
		Me.Line626.X2 = 6.632!
		Me.Line626.Y1 = 2.816333!
		Me.Line626.Y2 = 3.056333!
		'
		'Label670
		'
		Me.Label670.Height = 0.1666667!
		Me.Label670.HyperLink = Nothing
		Me.Label670.Left = 6.178!
		Me.Label670.Name = "Label670"
		Me.Label670.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label670.Tag = ""
		Me.Label670.Text = "Family ID:"
		Me.Label670.Top = 1.273!
		Me.Label670.Width = 0.5100001!
		'
		'Text671
		'
		Me.Text671.DataField = "FamilyID"
		Me.Text671.Height = 0.167!
		Me.Text671.Left = 6.688!
		Me.Text671.Name = "Text671"
		Me.Text671.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
		Me.Text671.Tag = ""
		Me.Text671.Text = "FamilyID"
		Me.Text671.Top = 1.273!
		Me.Text671.Width = 0.5826669!
		'
		'Line695
		'
		Me.Line695.Height = 0.4801672!
		Me.Line695.Left = 0.7500001!
		Me.Line695.LineWeight = 0!
		Me.Line695.Name = "Line695"
		Me.Line695.Tag = ""
		Me.Line695.Top = 2.555333!
		Me.Line695.Width = 0!
		Me.Line695.X1 = 0.7500001!
		Me.Line695.X2 = 0.7500001!
		Me.Line695.Y1 = 2.555333!
		Me.Line695.Y2 = 3.0355!
		'
		'Label1
		'
		Me.Label1.Height = 0.1666667!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 6.219!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; " &
    "text-align: center"
		Me.Label1.Tag = ""
		Me.Label1.Text = "Date Received at "
		Me.Label1.Top = 0.1040001!
		Me.Label1.Width = 0.9370005!
		'
		'Shape1
		'
		Me.Shape1.Height = 0.416!
		Me.Shape1.Left = 6.24!
		Me.Shape1.LineWeight = 3.0!
		Me.Shape1.Name = "Shape1"
		Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
		Me.Shape1.Top = 0.271!
		Me.Shape1.Width = 1.698001!
		'
		'Text448
		'
		Me.Text448.DataField = "ChildName"
		Me.Text448.Height = 0.1666667!
		Me.Text448.Left = 0.302!
		Me.Text448.Name = "Text448"
		Me.Text448.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
		Me.Text448.Tag = ""
		Me.Text448.Text = "ChildName"
		Me.Text448.Top = 1.083!
		Me.Text448.Width = 1.749!
		'
		'Label481
		'
		Me.Label481.Height = 0.1666667!
		Me.Label481.HyperLink = Nothing
		Me.Label481.Left = 0!
		Me.Label481.Name = "Label481"
		Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label481.Tag = ""
		Me.Label481.Text = "Child:"
		Me.Label481.Top = 1.083!
		Me.Label481.Width = 0.302!
		'
		'Line482
		'
		Me.Line482.Height = 0.743!
		Me.Line482.Left = 2.062!
		Me.Line482.LineWeight = 0!
		Me.Line482.Name = "Line482"
		Me.Line482.Tag = ""
		Me.Line482.Top = 0.864!
		Me.Line482.Width = 0!
		Me.Line482.X1 = 2.062!
		Me.Line482.X2 = 2.062!
		Me.Line482.Y1 = 0.864!
		Me.Line482.Y2 = 1.607!
		'
		'Text471
		'
		Me.Text471.DataField = "ChildAge"
		Me.Text471.Height = 0.1666667!
		Me.Text471.Left = 2.323!
		Me.Text471.Name = "Text471"
		Me.Text471.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
		Me.Text471.Tag = ""
		Me.Text471.Text = "ChildAge"
		Me.Text471.Top = 1.083!
		Me.Text471.Width = 1.136!
		'
		'Line1
		'
		Me.Line1.Height = 0.188!
		Me.Line1.Left = 3.469!
		Me.Line1.LineWeight = 0!
		Me.Line1.Name = "Line1"
		Me.Line1.Tag = ""
		Me.Line1.Top = 1.072!
		Me.Line1.Width = 0!
		Me.Line1.X1 = 3.469!
		Me.Line1.X2 = 3.469!
		Me.Line1.Y1 = 1.072!
		Me.Line1.Y2 = 1.26!
		'
		'Label2
		'
		Me.Label2.Height = 0.1666667!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 6.178!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label2.Tag = ""
		Me.Label2.Text = "Child ID:"
		Me.Label2.Top = 1.083!
		Me.Label2.Width = 0.4540003!
		'
		'TextBox1
		'
		Me.TextBox1.DataField = "ChildID"
		Me.TextBox1.Height = 0.1666667!
		Me.TextBox1.Left = 6.632!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
		Me.TextBox1.Tag = ""
		Me.TextBox1.Text = "ChildID"
		Me.TextBox1.Top = 1.083!
		Me.TextBox1.Width = 0.6386666!
		'
		'Line4
		'
		Me.Line4.Height = 0.34675!
		Me.Line4.Left = 3.469!
		Me.Line4.LineWeight = 0!
		Me.Line4.Name = "Line4"
		Me.Line4.Tag = ""
		Me.Line4.Top = 1.26025!
		Me.Line4.Width = 0!
		Me.Line4.X1 = 3.469!
		Me.Line4.X2 = 3.469!
		Me.Line4.Y1 = 1.26025!
		Me.Line4.Y2 = 1.607!
		'
		'Label582
		'
		Me.Label582.Height = 0.1666667!
		Me.Label582.HyperLink = Nothing
		Me.Label582.Left = 0!
		Me.Label582.Name = "Label582"
		Me.Label582.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
		Me.Label582.Tag = ""
		Me.Label582.Text = "Stop Date:"
		Me.Label582.Top = 1.44!
		Me.Label582.Width = 0.49!
		'
		'Text672
		'
		Me.Text672.DataField = "ScheduleStopDate"
		Me.Text672.Height = 0.167!
		Me.Text672.Left = 0.49!
		Me.Text672.Name = "Text672"
		Me.Text672.OutputFormat = resources.GetString("Text672.OutputFormat")
		Me.Text672.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Text672.Tag = ""
		Me.Text672.Text = "ScheduleStopDate"
		Me.Text672.Top = 1.44!
		Me.Text672.Width = 1.561!
		'
		'Text690
		'
		Me.Text690.DataField = "MaxWeeklyHours"
		Me.Text690.Height = 0.167!
		Me.Text690.Left = 2.957!
		Me.Text690.Name = "Text690"
		Me.Text690.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Text690.Tag = ""
		Me.Text690.Text = "MaxWeeklyHours"
		Me.Text690.Top = 1.44!
		Me.Text690.Width = 0.5019996!
		'
		'Text584
		'
		Me.Text584.CanGrow = False
		Me.Text584.DataField = "ProviderType"
		Me.Text584.Height = 0.167!
		Me.Text584.Left = 4!
		Me.Text584.Name = "Text584"
		Me.Text584.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
		Me.Text584.Tag = ""
		Me.Text584.Text = "ProviderType"
		Me.Text584.Top = 1.44!
		Me.Text584.Width = 2.177!
		'
		'TextBox3
		'
		Me.TextBox3.DataField = "ProviderID"
		Me.TextBox3.Height = 0.1666667!
		Me.TextBox3.Left = 6.75!
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
		Me.TextBox3.Tag = ""
		Me.TextBox3.Text = "ProviderID"
		Me.TextBox3.Top = 1.44!
		Me.TextBox3.Width = 0.6036668!
		'
		'Line5
		'
		Me.Line5.Height = 0.2501669!
		Me.Line5.Left = 0.7500001!
		Me.Line5.LineWeight = 0!
		Me.Line5.Name = "Line5"
		Me.Line5.Tag = ""
		Me.Line5.Top = 2.805583!
		Me.Line5.Width = 0!
		Me.Line5.X1 = 0.7500001!
		Me.Line5.X2 = 0.7500001!
		Me.Line5.Y1 = 2.805583!
		Me.Line5.Y2 = 3.05575!
		'
		'Label12
		'
		Me.Label12.Height = 0.25!
		Me.Label12.HyperLink = Nothing
		Me.Label12.Left = 3.019!
		Me.Label12.Name = "Label12"
		Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label12.Tag = ""
		Me.Label12.Text = "TIME OUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AM/PM"
		Me.Label12.Top = 2.805583!
		Me.Label12.Width = 0.7590005!
		'
		'Line9
		'
		Me.Line9.Height = 0!
		Me.Line9.Left = 6.426!
		Me.Line9.LineWeight = 0!
		Me.Line9.Name = "Line9"
		Me.Line9.Tag = ""
		Me.Line9.Top = 2.805333!
		Me.Line9.Width = 1.511!
		Me.Line9.X1 = 6.426!
		Me.Line9.X2 = 7.937!
		Me.Line9.Y1 = 2.805333!
		Me.Line9.Y2 = 2.805333!
		'
		'TextBox5
		'
		Me.TextBox5.DataField = "AgencyName"
		Me.TextBox5.Height = 0.1458333!
		Me.TextBox5.Left = 0!
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8." &
    "25pt; font-weight: bold; text-align: left"
		Me.TextBox5.Tag = ""
		Me.TextBox5.Text = "AgencyName"
		Me.TextBox5.Top = 0.2710001!
		Me.TextBox5.Width = 1.916667!
		'
		'TextBox6
		'
		Me.TextBox6.DataField = "AgencyName"
		Me.TextBox6.Height = 0.1458333!
		Me.TextBox6.Left = 7.156001!
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; " &
    "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
		Me.TextBox6.Tag = ""
		Me.TextBox6.Text = "AgencyName"
		Me.TextBox6.Top = 0.104!
		Me.TextBox6.Width = 0.7710004!
		'
		'Line485
		'
		Me.Line485.Height = 0.7437501!
		Me.Line485.Left = 6.177001!
		Me.Line485.LineWeight = 0!
		Me.Line485.Name = "Line485"
		Me.Line485.Tag = ""
		Me.Line485.Top = 0.8632499!
		Me.Line485.Width = 0!
		Me.Line485.X1 = 6.177001!
		Me.Line485.X2 = 6.177001!
		Me.Line485.Y1 = 0.8632499!
		Me.Line485.Y2 = 1.607!
		'
		'Line477
		'
		Me.Line477.Height = 0.0002499819!
		Me.Line477.Left = 0!
		Me.Line477.LineWeight = 0!
		Me.Line477.Name = "Line477"
		Me.Line477.Tag = ""
		Me.Line477.Top = 1.26!
		Me.Line477.Width = 7.937!
		Me.Line477.X1 = 0!
		Me.Line477.X2 = 7.937!
		Me.Line477.Y1 = 1.26025!
		Me.Line477.Y2 = 1.26!
		'
		'Line7
		'
		Me.Line7.Height = 0.240417!
		Me.Line7.Left = 3.019!
		Me.Line7.LineWeight = 0!
		Me.Line7.Name = "Line7"
		Me.Line7.Tag = ""
		Me.Line7.Top = 2.555333!
		Me.Line7.Width = 0!
		Me.Line7.X1 = 3.019!
		Me.Line7.X2 = 3.019!
		Me.Line7.Y1 = 2.555333!
		Me.Line7.Y2 = 2.79575!
		'
		'Line594
		'
		Me.Line594.Height = 0!
		Me.Line594.Left = 0!
		Me.Line594.LineWeight = 0!
		Me.Line594.Name = "Line594"
		Me.Line594.Tag = ""
		Me.Line594.Top = 2.805583!
		Me.Line594.Width = 6.426!
		Me.Line594.X1 = 0!
		Me.Line594.X2 = 6.426!
		Me.Line594.Y1 = 2.805583!
		Me.Line594.Y2 = 2.805583!
		'
		'Line499
		'
		Me.Line499.Height = 0!
		Me.Line499.Left = 0!
		Me.Line499.LineWeight = 0!
		Me.Line499.Name = "Line499"
		Me.Line499.Tag = ""
		Me.Line499.Top = 1.753416!
		Me.Line499.Width = 7.937!
		Me.Line499.X1 = 0!
		Me.Line499.X2 = 7.937!
		Me.Line499.Y1 = 1.753416!
		Me.Line499.Y2 = 1.753416!
		'
		'Label9
		'
		Me.Label9.Height = 0.2499999!
		Me.Label9.HyperLink = Nothing
		Me.Label9.Left = 3.08!
		Me.Label9.Name = "Label9"
		Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label9.Tag = ""
		Me.Label9.Text = "PARENT/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GUARDIAN"
		Me.Label9.Top = 2.566333!
		Me.Label9.Width = 0.698!
		'
		'Line6
		'
		Me.Line6.Height = 0.49!
		Me.Line6.Left = 3.778!
		Me.Line6.LineWeight = 0!
		Me.Line6.Name = "Line6"
		Me.Line6.Tag = ""
		Me.Line6.Top = 2.555583!
		Me.Line6.Width = 0!
		Me.Line6.X1 = 3.778!
		Me.Line6.X2 = 3.778!
		Me.Line6.Y1 = 2.555583!
		Me.Line6.Y2 = 3.045583!
		'
		'Line8
		'
		Me.Line8.Height = 0.250417!
		Me.Line8.Left = 3.019!
		Me.Line8.LineWeight = 0!
		Me.Line8.Name = "Line8"
		Me.Line8.Tag = ""
		Me.Line8.Top = 2.805583!
		Me.Line8.Width = 0!
		Me.Line8.X1 = 3.019!
		Me.Line8.X2 = 3.019!
		Me.Line8.Y1 = 2.805583!
		Me.Line8.Y2 = 3.056!
		'
		'Box593
		'
		Me.Box593.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box593.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box593.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box593.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box593.Height = 0.5007504!
		Me.Box593.Left = 0!
		Me.Box593.Name = "Box593"
		Me.Box593.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
		Me.Box593.Tag = ""
		Me.Box593.Top = 2.555583!
		Me.Box593.Width = 7.948!
		'
		'Line3
		'
		Me.Line3.Height = 0.1800001!
		Me.Line3.Left = 5.031!
		Me.Line3.LineWeight = 0!
		Me.Line3.Name = "Line3"
		Me.Line3.Tag = ""
		Me.Line3.Top = 1.26!
		Me.Line3.Width = 0!
		Me.Line3.X1 = 5.031!
		Me.Line3.X2 = 5.031!
		Me.Line3.Y1 = 1.26!
		Me.Line3.Y2 = 1.44!
		'
		'Line2
		'
		Me.Line2.Height = 0.0002501011!
		Me.Line2.Left = 0!
		Me.Line2.LineWeight = 0!
		Me.Line2.Name = "Line2"
		Me.Line2.Tag = ""
		Me.Line2.Top = 1.43975!
		Me.Line2.Width = 7.937!
		Me.Line2.X1 = 0!
		Me.Line2.X2 = 7.937!
		Me.Line2.Y1 = 1.44!
		Me.Line2.Y2 = 1.43975!
		'
		'Box478
		'
		Me.Box478.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box478.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box478.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box478.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box478.Height = 0.1458333!
		Me.Box478.Left = 0!
		Me.Box478.Name = "Box478"
		Me.Box478.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
		Me.Box478.Tag = ""
		Me.Box478.Top = 1.618!
		Me.Box478.Width = 7.948!
		'
		'Box479
		'
		Me.Box479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Box479.Height = 0.7708333!
		Me.Box479.Left = 0!
		Me.Box479.Name = "Box479"
		Me.Box479.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
		Me.Box479.Tag = ""
		Me.Box479.Top = 1.618!
		Me.Box479.Width = 7.948!
		'
		'Line476
		'
		Me.Line476.Height = 0.0002499819!
		Me.Line476.Left = 0!
		Me.Line476.LineWeight = 0!
		Me.Line476.Name = "Line476"
		Me.Line476.Tag = ""
		Me.Line476.Top = 1.07175!
		Me.Line476.Width = 7.937!
		Me.Line476.X1 = 0!
		Me.Line476.X2 = 7.937!
		Me.Line476.Y1 = 1.072!
		Me.Line476.Y2 = 1.07175!
		'
		'ScheduleMonthFooter
		'
		Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label539, Me.Label676, Me.Label541, Me.Label677, Me.Text532, Me.Text533, Me.Line537, Me.Line538, Me.Label557, Me.Label558, Me.Label634, Me.Label635, Me.Label636, Me.Label637, Me.Label638, Me.Label639, Me.Label640, Me.Label641, Me.Line642, Me.Line643, Me.Line644, Me.Line645, Me.Line646, Me.Line647, Me.Line648, Me.Line649, Me.Label650, Me.Label651, Me.Label652, Me.Label653, Me.Label654, Me.Label658, Me.Label659, Me.Label660, Me.Line661, Me.Line662, Me.Line663, Me.Line664, Me.Label669, Me.Text86, Me.Line678, Me.Line679, Me.Label680, Me.Label683, Me.Label684, Me.Label685, Me.Line686, Me.Line687, Me.Line688, Me.Label633, Me.Barcode1, Me.TextBox4, Me.Label6, Me.Line12, Me.Box665, Me.Label13, Me.CheckBox1})
		Me.ScheduleMonthFooter.Height = 2.536!
		Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
		Me.ScheduleMonthFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
		'
		'Label539
		'
		Me.Label539.Height = 0.1666667!
		Me.Label539.HyperLink = Nothing
		Me.Label539.Left = 0.74!
		Me.Label539.Name = "Label539"
		Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label539.Tag = ""
		Me.Label539.Text = "Parent Signature"
		Me.Label539.Top = 0.876!
		Me.Label539.Width = 1.125!
		'
		'Label676
		'
		Me.Label676.Height = 0.1666667!
		Me.Label676.HyperLink = Nothing
		Me.Label676.Left = 2.688!
		Me.Label676.Name = "Label676"
		Me.Label676.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label676.Tag = ""
		Me.Label676.Text = "Date"
		Me.Label676.Top = 0.8650002!
		Me.Label676.Width = 0.5416667!
		'
		'Label541
		'
		Me.Label541.Height = 0.1666667!
		Me.Label541.HyperLink = Nothing
		Me.Label541.Left = 4.854!
		Me.Label541.Name = "Label541"
		Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label541.Tag = ""
		Me.Label541.Text = "Provider Signature"
		Me.Label541.Top = 0.876!
		Me.Label541.Width = 1.041667!
		'
		'Label677
		'
		Me.Label677.Height = 0.1666667!
		Me.Label677.HyperLink = Nothing
		Me.Label677.Left = 6.771!
		Me.Label677.Name = "Label677"
		Me.Label677.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label677.Tag = ""
		Me.Label677.Text = "Date"
		Me.Label677.Top = 0.876!
		Me.Label677.Width = 0.5416667!
		'
		'Text532
		'
		Me.Text532.DataField = "ChildID"
		Me.Text532.Height = 0.1449999!
		Me.Text532.Left = 0.5313332!
		Me.Text532.Name = "Text532"
		Me.Text532.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
		Me.Text532.Tag = ""
		Me.Text532.Text = "ChildID"
		Me.Text532.Top = 2.341!
		Me.Text532.Width = 0.4583333!
		'
		'Text533
		'
		Me.Text533.DataField = "ProviderID"
		Me.Text533.Height = 0.1453328!
		Me.Text533.Left = 3.197667!
		Me.Text533.Name = "Text533"
		Me.Text533.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
		Me.Text533.Tag = ""
		Me.Text533.Text = "ProviderID"
		Me.Text533.Top = 2.340667!
		Me.Text533.Width = 0.5699995!
		'
		'Line537
		'
		Me.Line537.Height = 0!
		Me.Line537.Left = 0.1043333!
		Me.Line537.LineWeight = 0!
		Me.Line537.Name = "Line537"
		Me.Line537.Tag = ""
		Me.Line537.Top = 0.8653334!
		Me.Line537.Width = 2.416667!
		Me.Line537.X1 = 0.1043333!
		Me.Line537.X2 = 2.521!
		Me.Line537.Y1 = 0.8653334!
		Me.Line537.Y2 = 0.8653334!
		'
		'Line538
		'
		Me.Line538.Height = 0!
		Me.Line538.Left = 4.062667!
		Me.Line538.LineWeight = 0!
		Me.Line538.Name = "Line538"
		Me.Line538.Tag = ""
		Me.Line538.Top = 0.8653334!
		Me.Line538.Width = 2.415972!
		Me.Line538.X1 = 4.062667!
		Me.Line538.X2 = 6.478639!
		Me.Line538.Y1 = 0.8653334!
		Me.Line538.Y2 = 0.8653334!
		'
		'Label557
		'
		Me.Label557.Height = 0.1449999!
		Me.Label557.HyperLink = Nothing
		Me.Label557.Left = 0.07300001!
		Me.Label557.Name = "Label557"
		Me.Label557.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
		Me.Label557.Tag = ""
		Me.Label557.Text = "Child ID:"
		Me.Label557.Top = 2.341!
		Me.Label557.Width = 0.4583333!
		'
		'Label558
		'
		Me.Label558.Height = 0.1453328!
		Me.Label558.HyperLink = Nothing
		Me.Label558.Left = 2.572667!
		Me.Label558.Name = "Label558"
		Me.Label558.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
		Me.Label558.Tag = ""
		Me.Label558.Text = "Provider ID:"
		Me.Label558.Top = 2.340667!
		Me.Label558.Width = 0.625!
		'
		'Label634
		'
		Me.Label634.Height = 0.1666667!
		Me.Label634.HyperLink = Nothing
		Me.Label634.Left = 0.03199977!
		Me.Label634.Name = "Label634"
		Me.Label634.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Label634.Tag = ""
		Me.Label634.Text = "TOTAL HOURS OF CARE"
		Me.Label634.Top = 1.506!
		Me.Label634.Width = 1.5!
		'
		'Label635
		'
		Me.Label635.Height = 0.1666667!
		Me.Label635.HyperLink = Nothing
		Me.Label635.Left = 0.03199977!
		Me.Label635.Name = "Label635"
		Me.Label635.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Label635.Tag = ""
		Me.Label635.Text = "TOTAL DAYS OF CARE"
		Me.Label635.Top = 1.714334!
		Me.Label635.Width = 1.5!
		'
		'Label636
		'
		Me.Label636.Height = 0.1666667!
		Me.Label636.HyperLink = Nothing
		Me.Label636.Left = 0.03199977!
		Me.Label636.Name = "Label636"
		Me.Label636.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Label636.Tag = ""
		Me.Label636.Text = "TOTAL WEEKS OF CARE"
		Me.Label636.Top = 1.922667!
		Me.Label636.Width = 1.5!
		'
		'Label637
		'
		Me.Label637.Height = 0.1666667!
		Me.Label637.HyperLink = Nothing
		Me.Label637.Left = 0.03199977!
		Me.Label637.Name = "Label637"
		Me.Label637.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Label637.Tag = ""
		Me.Label637.Text = "TOTAL MONTHS OF CARE"
		Me.Label637.Top = 2.131!
		Me.Label637.Width = 1.5!
		'
		'Label638
		'
		Me.Label638.Height = 0.1666667!
		Me.Label638.HyperLink = Nothing
		Me.Label638.Left = 2.407!
		Me.Label638.Name = "Label638"
		Me.Label638.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Label638.Tag = ""
		Me.Label638.Text = "x   HOURLY PAY"
		Me.Label638.Top = 1.506!
		Me.Label638.Width = 1.083333!
		'
		'Label639
		'
		Me.Label639.Height = 0.1666667!
		Me.Label639.HyperLink = Nothing
		Me.Label639.Left = 2.407!
		Me.Label639.Name = "Label639"
		Me.Label639.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Label639.Tag = ""
		Me.Label639.Text = "x   DAILY PAY"
		Me.Label639.Top = 1.714334!
		Me.Label639.Width = 1.083333!
		'
		'Label640
		'
		Me.Label640.Height = 0.1666667!
		Me.Label640.HyperLink = Nothing
		Me.Label640.Left = 2.407!
		Me.Label640.Name = "Label640"
		Me.Label640.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Label640.Tag = ""
		Me.Label640.Text = "x   WEEKLY PAY"
		Me.Label640.Top = 1.922667!
		Me.Label640.Width = 1.083333!
		'
		'Label641
		'
		Me.Label641.Height = 0.1666667!
		Me.Label641.HyperLink = Nothing
		Me.Label641.Left = 2.407!
		Me.Label641.Name = "Label641"
		Me.Label641.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Label641.Tag = ""
		Me.Label641.Text = "x   MONTHLY PAY"
		Me.Label641.Top = 2.131!
		Me.Label641.Width = 1.083333!
		'
		'Line642
		'
		Me.Line642.Height = 0!
		Me.Line642.Left = 1.584!
		Me.Line642.LineWeight = 0!
		Me.Line642.Name = "Line642"
		Me.Line642.Tag = ""
		Me.Line642.Top = 1.589!
		Me.Line642.Width = 0.7083341!
		Me.Line642.X1 = 1.584!
		Me.Line642.X2 = 2.292334!
		Me.Line642.Y1 = 1.589!
		Me.Line642.Y2 = 1.589!
		'
		'Line643
		'
		Me.Line643.Height = 0!
		Me.Line643.Left = 1.584!
		Me.Line643.LineWeight = 0!
		Me.Line643.Name = "Line643"
		Me.Line643.Tag = ""
		Me.Line643.Top = 1.797334!
		Me.Line643.Width = 0.7083341!
		Me.Line643.X1 = 1.584!
		Me.Line643.X2 = 2.292334!
		Me.Line643.Y1 = 1.797334!
		Me.Line643.Y2 = 1.797334!
		'
		'Line644
		'
		Me.Line644.Height = 0!
		Me.Line644.Left = 1.584!
		Me.Line644.LineWeight = 0!
		Me.Line644.Name = "Line644"
		Me.Line644.Tag = ""
		Me.Line644.Top = 2.005667!
		Me.Line644.Width = 0.7083341!
		Me.Line644.X1 = 1.584!
		Me.Line644.X2 = 2.292334!
		Me.Line644.Y1 = 2.005667!
		Me.Line644.Y2 = 2.005667!
		'
		'Line645
		'
		Me.Line645.Height = 0!
		Me.Line645.Left = 1.584!
		Me.Line645.LineWeight = 0!
		Me.Line645.Name = "Line645"
		Me.Line645.Tag = ""
		Me.Line645.Top = 2.214!
		Me.Line645.Width = 0.7083341!
		Me.Line645.X1 = 1.584!
		Me.Line645.X2 = 2.292334!
		Me.Line645.Y1 = 2.214!
		Me.Line645.Y2 = 2.214!
		'
		'Line646
		'
		Me.Line646.Height = 0!
		Me.Line646.Left = 3.666667!
		Me.Line646.LineWeight = 0!
		Me.Line646.Name = "Line646"
		Me.Line646.Tag = ""
		Me.Line646.Top = 1.631!
		Me.Line646.Width = 0.791666!
		Me.Line646.X1 = 3.666667!
		Me.Line646.X2 = 4.458333!
		Me.Line646.Y1 = 1.631!
		Me.Line646.Y2 = 1.631!
		'
		'Line647
		'
		Me.Line647.Height = 0!
		Me.Line647.Left = 3.666667!
		Me.Line647.LineWeight = 0!
		Me.Line647.Name = "Line647"
		Me.Line647.Tag = ""
		Me.Line647.Top = 1.797!
		Me.Line647.Width = 0.791666!
		Me.Line647.X1 = 3.666667!
		Me.Line647.X2 = 4.458333!
		Me.Line647.Y1 = 1.797!
		Me.Line647.Y2 = 1.797!
		'
		'Line648
		'
		Me.Line648.Height = 0!
		Me.Line648.Left = 3.677667!
		Me.Line648.LineWeight = 0!
		Me.Line648.Name = "Line648"
		Me.Line648.Tag = ""
		Me.Line648.Top = 2.006!
		Me.Line648.Width = 0.7916663!
		Me.Line648.X1 = 3.677667!
		Me.Line648.X2 = 4.469333!
		Me.Line648.Y1 = 2.006!
		Me.Line648.Y2 = 2.006!
		'
		'Line649
		'
		Me.Line649.Height = 0!
		Me.Line649.Left = 3.666667!
		Me.Line649.LineWeight = 0!
		Me.Line649.Name = "Line649"
		Me.Line649.Tag = ""
		Me.Line649.Top = 2.214!
		Me.Line649.Width = 0.791666!
		Me.Line649.X1 = 3.666667!
		Me.Line649.X2 = 4.458333!
		Me.Line649.Y1 = 2.214!
		Me.Line649.Y2 = 2.214!
		'
		'Label650
		'
		Me.Label650.Height = 0.1666667!
		Me.Label650.HyperLink = Nothing
		Me.Label650.Left = 3.5!
		Me.Label650.Name = "Label650"
		Me.Label650.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label650.Tag = ""
		Me.Label650.Text = "$"
		Me.Label650.Top = 1.506!
		Me.Label650.Width = 0.1666667!
		'
		'Label651
		'
		Me.Label651.Height = 0.1666667!
		Me.Label651.HyperLink = Nothing
		Me.Label651.Left = 3.5!
		Me.Label651.Name = "Label651"
		Me.Label651.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label651.Tag = ""
		Me.Label651.Text = "$"
		Me.Label651.Top = 1.672!
		Me.Label651.Width = 0.1666667!
		'
		'Label652
		'
		Me.Label652.Height = 0.1666667!
		Me.Label652.HyperLink = Nothing
		Me.Label652.Left = 3.5!
		Me.Label652.Name = "Label652"
		Me.Label652.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label652.Tag = ""
		Me.Label652.Text = "$"
		Me.Label652.Top = 1.881!
		Me.Label652.Width = 0.1666667!
		'
		'Label653
		'
		Me.Label653.Height = 0.1666667!
		Me.Label653.HyperLink = Nothing
		Me.Label653.Left = 3.5!
		Me.Label653.Name = "Label653"
		Me.Label653.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label653.Tag = ""
		Me.Label653.Text = "$"
		Me.Label653.Top = 2.089!
		Me.Label653.Width = 0.1666667!
		'
		'Label654
		'
		Me.Label654.Height = 0.1666667!
		Me.Label654.HyperLink = Nothing
		Me.Label654.Left = 4.541667!
		Me.Label654.Name = "Label654"
		Me.Label654.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label654.Tag = ""
		Me.Label654.Text = "= $"
		Me.Label654.Top = 1.506!
		Me.Label654.Width = 0.2083333!
		'
		'Label658
		'
		Me.Label658.Height = 0.1666667!
		Me.Label658.HyperLink = Nothing
		Me.Label658.Left = 4.541667!
		Me.Label658.Name = "Label658"
		Me.Label658.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label658.Tag = ""
		Me.Label658.Text = "= $"
		Me.Label658.Top = 1.672!
		Me.Label658.Width = 0.2083333!
		'
		'Label659
		'
		Me.Label659.Height = 0.1666667!
		Me.Label659.HyperLink = Nothing
		Me.Label659.Left = 4.552667!
		Me.Label659.Name = "Label659"
		Me.Label659.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label659.Tag = ""
		Me.Label659.Text = "= $"
		Me.Label659.Top = 1.881!
		Me.Label659.Width = 0.2083333!
		'
		'Label660
		'
		Me.Label660.Height = 0.1666667!
		Me.Label660.HyperLink = Nothing
		Me.Label660.Left = 4.541667!
		Me.Label660.Name = "Label660"
		Me.Label660.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
		Me.Label660.Tag = ""
		Me.Label660.Text = "= $"
		Me.Label660.Top = 2.089!
		Me.Label660.Width = 0.2083333!
		'
		'Line661
		'
		Me.Line661.Height = 0!
		Me.Line661.Left = 4.791667!
		Me.Line661.LineWeight = 0!
		Me.Line661.Name = "Line661"
		Me.Line661.Tag = ""
		Me.Line661.Top = 1.631!
		Me.Line661.Width = 0.791666!
		Me.Line661.X1 = 4.791667!
		Me.Line661.X2 = 5.583333!
		Me.Line661.Y1 = 1.631!
		Me.Line661.Y2 = 1.631!
		'
		'Line662
		'
		Me.Line662.Height = 0!
		Me.Line662.Left = 4.791667!
		Me.Line662.LineWeight = 0!
		Me.Line662.Name = "Line662"
		Me.Line662.Tag = ""
		Me.Line662.Top = 1.797!
		Me.Line662.Width = 0.791666!
		Me.Line662.X1 = 4.791667!
		Me.Line662.X2 = 5.583333!
		Me.Line662.Y1 = 1.797!
		Me.Line662.Y2 = 1.797!
		'
		'Line663
		'
		Me.Line663.Height = 0!
		Me.Line663.Left = 4.802667!
		Me.Line663.LineWeight = 0!
		Me.Line663.Name = "Line663"
		Me.Line663.Tag = ""
		Me.Line663.Top = 2.006!
		Me.Line663.Width = 0.791666!
		Me.Line663.X1 = 4.802667!
		Me.Line663.X2 = 5.594333!
		Me.Line663.Y1 = 2.006!
		Me.Line663.Y2 = 2.006!
		'
		'Line664
		'
		Me.Line664.Height = 0!
		Me.Line664.Left = 4.791667!
		Me.Line664.LineWeight = 0!
		Me.Line664.Name = "Line664"
		Me.Line664.Tag = ""
		Me.Line664.Top = 2.214!
		Me.Line664.Width = 0.791666!
		Me.Line664.X1 = 4.791667!
		Me.Line664.X2 = 5.583333!
		Me.Line664.Y1 = 2.214!
		Me.Line664.Y2 = 2.214!
		'
		'Label669
		'
		Me.Label669.Height = 0.4373333!
		Me.Label669.HyperLink = Nothing
		Me.Label669.Left = 0.08333334!
		Me.Label669.Name = "Label669"
		Me.Label669.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
		Me.Label669.Tag = ""
		Me.Label669.Text = resources.GetString("Label669.Text")
		Me.Label669.Top = 0.1666667!
		Me.Label669.Width = 7.864667!
		'
		'Text86
		'
		Me.Text86.DataField = "TimeSheetID"
		Me.Text86.Height = 0.1666667!
		Me.Text86.Left = 4.375!
		Me.Text86.Name = "Text86"
		Me.Text86.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-siz" &
    "e: 8pt; font-weight: normal; text-align: right"
		Me.Text86.Tag = ""
		Me.Text86.Text = "TimeSheetID"
		Me.Text86.Top = 2.340333!
		Me.Text86.Width = 1.791667!
		'
		'Line678
		'
		Me.Line678.Height = 0!
		Me.Line678.Left = 2.636!
		Me.Line678.LineWeight = 0!
		Me.Line678.Name = "Line678"
		Me.Line678.Tag = ""
		Me.Line678.Top = 0.8650002!
		Me.Line678.Width = 0.666667!
		Me.Line678.X1 = 2.636!
		Me.Line678.X2 = 3.302667!
		Me.Line678.Y1 = 0.8650002!
		Me.Line678.Y2 = 0.8650002!
		'
		'Line679
		'
		Me.Line679.Height = 0!
		Me.Line679.Left = 6.687667!
		Me.Line679.LineWeight = 0!
		Me.Line679.Name = "Line679"
		Me.Line679.Tag = ""
		Me.Line679.Top = 0.8653334!
		Me.Line679.Width = 0.666666!
		Me.Line679.X1 = 6.687667!
		Me.Line679.X2 = 7.354333!
		Me.Line679.Y1 = 0.8653334!
		Me.Line679.Y2 = 0.8653334!
		'
		'Label680
		'
		Me.Label680.Height = 0.1666667!
		Me.Label680.HyperLink = Nothing
		Me.Label680.Left = 0.08333334!
		Me.Label680.Name = "Label680"
		Me.Label680.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
		Me.Label680.Tag = ""
		Me.Label680.Text = "PARENT AND PROVIDERS: READ AND SIGN THIS MONTHLY DECLARATION"
		Me.Label680.Top = 0!
		Me.Label680.Width = 7.864667!
		'
		'Label683
		'
		Me.Label683.Height = 0.1666667!
		Me.Label683.HyperLink = Nothing
		Me.Label683.Left = 5.782!
		Me.Label683.Name = "Label683"
		Me.Label683.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Label683.Tag = ""
		Me.Label683.Text = "Child Care Fees:"
		Me.Label683.Top = 1.506!
		Me.Label683.Width = 0.875!
		'
		'Label684
		'
		Me.Label684.Height = 0.1666667!
		Me.Label684.HyperLink = Nothing
		Me.Label684.Left = 5.782!
		Me.Label684.Name = "Label684"
		Me.Label684.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Label684.Tag = ""
		Me.Label684.Text = "Less Family Fees:"
		Me.Label684.Top = 1.756!
		Me.Label684.Width = 0.875!
		'
		'Label685
		'
		Me.Label685.Height = 0.2916667!
		Me.Label685.HyperLink = Nothing
		Me.Label685.Left = 5.782!
		Me.Label685.Name = "Label685"
		Me.Label685.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
		Me.Label685.Tag = ""
		Me.Label685.Text = "Provider" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reimbursement:"
		Me.Label685.Top = 1.964334!
		Me.Label685.Width = 0.875!
		'
		'Line686
		'
		Me.Line686.Height = 0!
		Me.Line686.Left = 6.708!
		Me.Line686.LineWeight = 0!
		Me.Line686.Name = "Line686"
		Me.Line686.Tag = ""
		Me.Line686.Top = 1.589!
		Me.Line686.Width = 0.7083349!
		Me.Line686.X1 = 6.708!
		Me.Line686.X2 = 7.416335!
		Me.Line686.Y1 = 1.589!
		Me.Line686.Y2 = 1.589!
		'
		'Line687
		'
		Me.Line687.Height = 0!
		Me.Line687.Left = 6.708!
		Me.Line687.LineWeight = 0!
		Me.Line687.Name = "Line687"
		Me.Line687.Tag = ""
		Me.Line687.Top = 1.839!
		Me.Line687.Width = 0.7083349!
		Me.Line687.X1 = 6.708!
		Me.Line687.X2 = 7.416335!
		Me.Line687.Y1 = 1.839!
		Me.Line687.Y2 = 1.839!
		'
		'Line688
		'
		Me.Line688.Height = 0!
		Me.Line688.Left = 6.708!
		Me.Line688.LineWeight = 0!
		Me.Line688.Name = "Line688"
		Me.Line688.Tag = ""
		Me.Line688.Top = 2.131!
		Me.Line688.Width = 0.6783347!
		Me.Line688.X1 = 6.708!
		Me.Line688.X2 = 7.386335!
		Me.Line688.Y1 = 2.131!
		Me.Line688.Y2 = 2.131!
		'
		'Label633
		'
		Me.Label633.Height = 0.1143336!
		Me.Label633.Left = 0.07300001!
		Me.Label633.Name = "Label633"
		Me.Label633.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: center; ddo-char-set: 1"
		Me.Label633.Tag = ""
		Me.Label633.Text = "OFFICE USE ONLY"
		Me.Label633.Top = 1.339!
		Me.Label633.Width = 7.375!
		'
		'Barcode1
		'
		Me.Barcode1.CheckSumEnabled = False
		Me.Barcode1.DataField = "Barcode"
		Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
		Me.Barcode1.Height = 0.146!
		Me.Barcode1.Left = 6.459!
		Me.Barcode1.Name = "Barcode1"
		Me.Barcode1.QuietZoneBottom = 0!
		Me.Barcode1.QuietZoneLeft = 0!
		Me.Barcode1.QuietZoneRight = 0!
		Me.Barcode1.QuietZoneTop = 0!
		Me.Barcode1.Text = "Barcode1"
		Me.Barcode1.Top = 2.34!
		Me.Barcode1.Width = 1.458!
		'
		'TextBox4
		'
		Me.TextBox4.DataField = "FamilyID"
		Me.TextBox4.Height = 0.1453328!
		Me.TextBox4.Left = 1.739668!
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
		Me.TextBox4.Tag = ""
		Me.TextBox4.Text = "FamilyID"
		Me.TextBox4.Top = 2.340667!
		Me.TextBox4.Width = 0.5179985!
		'
		'Label6
		'
		Me.Label6.Height = 0.1453328!
		Me.Label6.HyperLink = Nothing
		Me.Label6.Left = 1.114667!
		Me.Label6.Name = "Label6"
		Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
		Me.Label6.Tag = ""
		Me.Label6.Text = "Family ID:"
		Me.Label6.Top = 2.340667!
		Me.Label6.Width = 0.625!
		'
		'Line12
		'
		Me.Line12.Height = 0!
		Me.Line12.Left = 0!
		Me.Line12.LineWeight = 0!
		Me.Line12.Name = "Line12"
		Me.Line12.Tag = ""
		Me.Line12.Top = 0!
		Me.Line12.Width = 7.937!
		Me.Line12.X1 = 0!
		Me.Line12.X2 = 7.937!
		Me.Line12.Y1 = 0!
		Me.Line12.Y2 = 0!
		'
		'Box665
		'
		Me.Box665.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
		Me.Box665.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
		Me.Box665.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
		Me.Box665.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
		Me.Box665.Height = 0.97!
		Me.Box665.Left = 7.450581E-09!
		Me.Box665.Name = "Box665"
		Me.Box665.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
		Me.Box665.Tag = ""
		Me.Box665.Top = 1.328!
		Me.Box665.Width = 7.938!
		'
		'Label13
		'
		Me.Label13.Height = 0.4630001!
		Me.Label13.HyperLink = Nothing
		Me.Label13.Left = 0.062!
		Me.Label13.Name = "Label13"
		Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 7.8pt; font-weight: bold; t" &
    "ext-align: left"
		Me.Label13.Tag = ""
		Me.Label13.Text = resources.GetString("Label13.Text")
		Me.Label13.Top = 1.043!
		Me.Label13.Width = 7.864667!
		'
		'CheckBox1
		'
		Me.CheckBox1.Height = 0.2!
		Me.CheckBox1.Left = 0.104!
		Me.CheckBox1.Name = "CheckBox1"
		Me.CheckBox1.Style = "font-family: Times New Roman; font-size: 7.8pt; font-weight: bold; ddo-char-set: 1" &
    ""
		Me.CheckBox1.Text = "∏"
		Me.CheckBox1.Top = 1.043!
		Me.CheckBox1.Width = 0.251!
		'
		'ProviderIDHeader
		'
		Me.ProviderIDHeader.CanGrow = False
		Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761})
		Me.ProviderIDHeader.DataField = "ProviderID"
		Me.ProviderIDHeader.Height = 2.299833!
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
    " normal; text-align: left"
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
		Me.Text761.DataField = "=[ProviderCity] + "", "" + [ProviderState] + "" "" + [ProviderZipCode]"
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
		Me.ProviderIDFooter.Height = 0!
		Me.ProviderIDFooter.Name = "ProviderIDFooter"
		Me.ProviderIDFooter.Visible = False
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
		'ProgramNameHeader
		'
		Me.ProgramNameHeader.DataField = "ProgramName"
		Me.ProgramNameHeader.Height = 0!
		Me.ProgramNameHeader.Name = "ProgramNameHeader"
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
		'TimeHeaderID
		'
		Me.TimeHeaderID.DataField = "TimeSheetID"
		Me.TimeHeaderID.Height = 0!
		Me.TimeHeaderID.Name = "TimeHeaderID"
		'
		'TimeSheeIDFooter
		'
		Me.TimeSheeIDFooter.Height = 0!
		Me.TimeSheeIDFooter.Name = "TimeSheeIDFooter"
		'
		'AttendanceSheetReport_Bananas
		'
		Me.MasterReport = False
		OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "s2000.mdb"
		OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_Default]"
		Me.DataSource = OleDBDataSource1
		Me.PageSettings.Margins.Bottom = 0.1!
		Me.PageSettings.Margins.Left = 0.25!
		Me.PageSettings.Margins.Right = 0.25!
		Me.PageSettings.Margins.Top = 0.1!
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 8.0!
		Me.Script = resources.GetString("$this.Script")
		Me.Sections.Add(Me.SortByLastNameHeader)
		Me.Sections.Add(Me.SortByFirstNameHeader)
		Me.Sections.Add(Me.ProviderNameHeader)
		Me.Sections.Add(Me.ProviderIDHeader)
		Me.Sections.Add(Me.ChildLastNameHeader)
		Me.Sections.Add(Me.ChildFirstNameHeader)
		Me.Sections.Add(Me.TimeHeaderID)
		Me.Sections.Add(Me.ScheduleIDHeader)
		Me.Sections.Add(Me.ProgramNameHeader)
		Me.Sections.Add(Me.ScheduleYearHeader)
		Me.Sections.Add(Me.ScheduleMonthHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.ScheduleMonthFooter)
		Me.Sections.Add(Me.ScheduleYearFooter)
		Me.Sections.Add(Me.ProgramDisplayFooter)
		Me.Sections.Add(Me.ScheduleIDFooter)
		Me.Sections.Add(Me.TimeSheeIDFooter)
		Me.Sections.Add(Me.ChildFirstNameFooter)
		Me.Sections.Add(Me.ChildLastNameFooter)
		Me.Sections.Add(Me.ProviderIDFooter)
		Me.Sections.Add(Me.ProviderNameFooter)
		Me.Sections.Add(Me.SortByFirstNameFooter)
		Me.Sections.Add(Me.SortByLastNameFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text697, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text451, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label675, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label585, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text463, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text462, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text455, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text460, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text453, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text458, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text456, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text461, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text454, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text459, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text452, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text450, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text457, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label612, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label469, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label601, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label693, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label674, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text692, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text492, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text495, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text449, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label486, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text489, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text446, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label483, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label600, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text442, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label470, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label487, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text488, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text581, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label595, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label670, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text671, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text448, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text471, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label582, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text672, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text690, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text584, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label676, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label677, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text532, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text533, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label557, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label558, System.ComponentModel.ISupportInitialize).EndInit()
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
		CType(Me.Label669, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label680, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label683, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label684, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label685, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label633, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
End Class
