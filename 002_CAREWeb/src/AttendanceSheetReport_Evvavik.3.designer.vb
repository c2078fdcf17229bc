Partial Class AttendanceSheetReport_Evvavik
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
        Me.Line629 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line631 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line632 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label711 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label710 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label709 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label704 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label707 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label706 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label679 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label600 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label690 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label689 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label688 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtReceivedBy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line476 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label483 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label486 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text488 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text489 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label496 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label497 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line498 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line499 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line500 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line501 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line502 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line503 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line504 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line505 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line506 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line529 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box588 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label589 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label592 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label595 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box593 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line594 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text446 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line482 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text492 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text495 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text581 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label582 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line583 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text584 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label586 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text587 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label670 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text671 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line673 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label674 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label675 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label676 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label677 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label678 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label681 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label682 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label683 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label684 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label685 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label686 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label687 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label691 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label692 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label693 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label694 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label695 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label696 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label697 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label698 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label699 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label700 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label701 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label702 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label703 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label705 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label708 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpanishSpeaking = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label721 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label717 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text532 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text533 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label672 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label713 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label714 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label715 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label716 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label718 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label720 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label711, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label710, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label709, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label704, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label707, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label706, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label679, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label690, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label689, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label688, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text584, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label674, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label675, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label677, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label678, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label681, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label682, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label683, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label684, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label685, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label686, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label687, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label691, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label692, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label693, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label694, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label695, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label696, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label697, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label698, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label699, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label700, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label701, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label702, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label703, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label705, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label708, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpanishSpeaking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label721, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label717, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label672, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label713, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label714, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label715, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label716, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label718, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label720, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDayOfMonth, Me.Box325, Me.Line414, Me.Line415, Me.Line417, Me.Line419, Me.Line420, Me.Line422, Me.Line629, Me.Line630, Me.Line631, Me.Line632, Me.txtCalendarDate, Me.txtHasService})
        Me.Detail.Height = 0.213!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtDayOfMonth
        '
        Me.txtDayOfMonth.DataField = "DayOfMonth"
        Me.txtDayOfMonth.Height = 0.2083333!
        Me.txtDayOfMonth.Left = 0!
        Me.txtDayOfMonth.Name = "txtDayOfMonth"
        Me.txtDayOfMonth.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtDayOfMonth.Tag = ""
        Me.txtDayOfMonth.Text = "DayOfMonth"
        Me.txtDayOfMonth.Top = 0!
        Me.txtDayOfMonth.Width = 0.5!
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.2083333!
        Me.Box325.Left = 0!
        Me.Box325.LineWeight = 0!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0!
        Me.Box325.Width = 7.521!
        '
        'Line414
        '
        Me.Line414.Height = 0.2083333!
        Me.Line414.Left = 0.521!
        Me.Line414.LineWeight = 0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0!
        Me.Line414.Width = 0!
        Me.Line414.X1 = 0.521!
        Me.Line414.X2 = 0.521!
        Me.Line414.Y1 = 0!
        Me.Line414.Y2 = 0.2083333!
        '
        'Line415
        '
        Me.Line415.Height = 0.2083333!
        Me.Line415.Left = 0.938!
        Me.Line415.LineWeight = 0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0!
        Me.Line415.Width = 0!
        Me.Line415.X1 = 0.938!
        Me.Line415.X2 = 0.938!
        Me.Line415.Y1 = 0!
        Me.Line415.Y2 = 0.2083333!
        '
        'Line417
        '
        Me.Line417.Height = 0.2083333!
        Me.Line417.Left = 2.354!
        Me.Line417.LineWeight = 0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 0!
        Me.Line417.Width = 0!
        Me.Line417.X1 = 2.354!
        Me.Line417.X2 = 2.354!
        Me.Line417.Y1 = 0!
        Me.Line417.Y2 = 0.2083333!
        '
        'Line419
        '
        Me.Line419.Height = 0.2083333!
        Me.Line419.Left = 2.729!
        Me.Line419.LineWeight = 0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0!
        Me.Line419.Width = 0!
        Me.Line419.X1 = 2.729!
        Me.Line419.X2 = 2.729!
        Me.Line419.Y1 = 0!
        Me.Line419.Y2 = 0.2083333!
        '
        'Line420
        '
        Me.Line420.Height = 0.2083333!
        Me.Line420.Left = 3.521!
        Me.Line420.LineWeight = 0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0!
        Me.Line420.Width = 0!
        Me.Line420.X1 = 3.521!
        Me.Line420.X2 = 3.521!
        Me.Line420.Y1 = 0!
        Me.Line420.Y2 = 0.2083333!
        '
        'Line422
        '
        Me.Line422.Height = 0.2083333!
        Me.Line422.Left = 7.021!
        Me.Line422.LineWeight = 0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0!
        Me.Line422.Width = 0!
        Me.Line422.X1 = 7.021!
        Me.Line422.X2 = 7.021!
        Me.Line422.Y1 = 0!
        Me.Line422.Y2 = 0.2083333!
        '
        'Line629
        '
        Me.Line629.Height = 0.2083333!
        Me.Line629.Left = 3.979!
        Me.Line629.LineWeight = 0!
        Me.Line629.Name = "Line629"
        Me.Line629.Tag = ""
        Me.Line629.Top = 0!
        Me.Line629.Width = 0!
        Me.Line629.X1 = 3.979!
        Me.Line629.X2 = 3.979!
        Me.Line629.Y1 = 0!
        Me.Line629.Y2 = 0.2083333!
        '
        'Line630
        '
        Me.Line630.Height = 0.2083333!
        Me.Line630.Left = 4.688!
        Me.Line630.LineWeight = 0!
        Me.Line630.Name = "Line630"
        Me.Line630.Tag = ""
        Me.Line630.Top = 0!
        Me.Line630.Width = 0!
        Me.Line630.X1 = 4.688!
        Me.Line630.X2 = 4.688!
        Me.Line630.Y1 = 0!
        Me.Line630.Y2 = 0.2083333!
        '
        'Line631
        '
        Me.Line631.Height = 0.2083333!
        Me.Line631.Left = 5.104!
        Me.Line631.LineWeight = 0!
        Me.Line631.Name = "Line631"
        Me.Line631.Tag = ""
        Me.Line631.Top = 0!
        Me.Line631.Width = 0!
        Me.Line631.X1 = 5.104!
        Me.Line631.X2 = 5.104!
        Me.Line631.Y1 = 0!
        Me.Line631.Y2 = 0.2083333!
        '
        'Line632
        '
        Me.Line632.Height = 0.2083333!
        Me.Line632.Left = 6.521!
        Me.Line632.LineWeight = 0!
        Me.Line632.Name = "Line632"
        Me.Line632.Tag = ""
        Me.Line632.Top = 0!
        Me.Line632.Width = 0!
        Me.Line632.X1 = 6.521!
        Me.Line632.X2 = 6.521!
        Me.Line632.Y1 = 0!
        Me.Line632.Y2 = 0.2083333!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.2083333!
        Me.txtCalendarDate.Left = 0.521!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.012!
        Me.txtCalendarDate.Visible = False
        Me.txtCalendarDate.Width = 0.5833333!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.2083333!
        Me.txtHasService.Left = 1.208!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.012!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.3646!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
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
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'ScheduleMonthHeader
        '
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box479, Me.Label711, Me.Label710, Me.Label709, Me.Label704, Me.Label707, Me.Label706, Me.Label493, Me.Label679, Me.Label600, Me.Label690, Me.Label689, Me.Label688, Me.txtReceivedBy, Me.Text579, Me.Text442, Me.Text447, Me.Text448, Me.Text449, Me.Text450, Me.Text451, Me.Text452, Me.Text453, Me.Text454, Me.Text455, Me.Text456, Me.Text457, Me.Text458, Me.Text459, Me.Text460, Me.Text461, Me.Text462, Me.Text463, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Text471, Me.Label472, Me.Line476, Me.Label480, Me.Label481, Me.Label483, Me.Label484, Me.Label486, Me.Label487, Me.Text488, Me.Text489, Me.Label496, Me.Label497, Me.Line498, Me.Line499, Me.Line500, Me.Line501, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Line506, Me.Line529, Me.Box588, Me.Label589, Me.Label592, Me.Label595, Me.Box593, Me.Line594, Me.Label601, Me.Label602, Me.Line603, Me.Line604, Me.Line606, Me.Label607, Me.Label608, Me.Label609, Me.Label610, Me.Label611, Me.Label612, Me.Label613, Me.Label614, Me.Label615, Me.Label616, Me.Label619, Me.Line620, Me.Line621, Me.Line622, Me.Line623, Me.Line624, Me.Line625, Me.Line626, Me.Text86, Me.Text446, Me.Box530, Me.Line482, Me.Line485, Me.Text492, Me.Label494, Me.Text495, Me.Text581, Me.Label582, Me.Line583, Me.Text584, Me.Label585, Me.Label586, Me.Text587, Me.Label670, Me.Text671, Me.Line673, Me.Label674, Me.Label675, Me.Label676, Me.Label677, Me.Label678, Me.Label681, Me.Label682, Me.Label683, Me.Label684, Me.Label685, Me.Label686, Me.Label687, Me.Label691, Me.Label692, Me.Label693, Me.Label694, Me.Label695, Me.Label696, Me.Label697, Me.Label698, Me.Label699, Me.Label700, Me.Label701, Me.Label702, Me.Label703, Me.Label705, Me.Label708, Me.txtSpanishSpeaking, Me.Label721, Me.Barcode1})
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 3.957916!
        Me.ScheduleMonthHeader.KeepTogether = True
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'Box479
        '
        Me.Box479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Height = 0.8430002!
        Me.Box479.Left = 0.01!
        Me.Box479.LineWeight = 0!
        Me.Box479.Name = "Box479"
        Me.Box479.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box479.Tag = ""
        Me.Box479.Top = 2.625!
        Me.Box479.Width = 7.511!
        '
        'Label711
        '
        Me.Label711.Height = 0.25!
        Me.Label711.HyperLink = Nothing
        Me.Label711.Left = 7.021!
        Me.Label711.Name = "Label711"
        Me.Label711.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label711.Tag = "Spanish=1"
        Me.Label711.Text = "TOTAL"
        Me.Label711.Top = 3.76!
        Me.Label711.Width = 0.5!
        '
        'Label710
        '
        Me.Label710.Height = 0.25!
        Me.Label710.HyperLink = Nothing
        Me.Label710.Left = 6.521!
        Me.Label710.Name = "Label710"
        Me.Label710.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label710.Tag = "Spanish=1"
        Me.Label710.Text = "AUSENCIA"
        Me.Label710.Top = 3.76!
        Me.Label710.Width = 0.5!
        '
        'Label709
        '
        Me.Label709.Height = 0.25!
        Me.Label709.HyperLink = Nothing
        Me.Label709.Left = 5.104333!
        Me.Label709.Name = "Label709"
        Me.Label709.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label709.Tag = "Spanish=1"
        Me.Label709.Text = "FIRMA DEL MADRE/PADRE"
        Me.Label709.Top = 3.76!
        Me.Label709.Width = 1.416667!
        '
        'Label704
        '
        Me.Label704.Height = 0.25!
        Me.Label704.HyperLink = Nothing
        Me.Label704.Left = 4.687667!
        Me.Label704.Name = "Label704"
        Me.Label704.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label704.Tag = "Spanish=1"
        Me.Label704.Text = " SALIDA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label704.Top = 3.76!
        Me.Label704.Width = 0.4166667!
        '
        'Label707
        '
        Me.Label707.Height = 0.25!
        Me.Label707.HyperLink = Nothing
        Me.Label707.Left = 4.021!
        Me.Label707.Name = "Label707"
        Me.Label707.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label707.Tag = "Spanish=1"
        Me.Label707.Text = "INICIALES DEL PROVEEDOR"
        Me.Label707.Top = 3.76!
        Me.Label707.Width = 0.6659721!
        '
        'Label706
        '
        Me.Label706.Height = 0.25!
        Me.Label706.HyperLink = Nothing
        Me.Label706.Left = 2.729333!
        Me.Label706.Name = "Label706"
        Me.Label706.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label706.Tag = "Spanish=1"
        Me.Label706.Text = "INICIALES DEL PROVEEDOR"
        Me.Label706.Top = 3.76!
        Me.Label706.Width = 0.7916667!
        '
        'Label493
        '
        Me.Label493.Height = 0.15625!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 2.5!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label493.Tag = "Spanish=1"
        Me.Label493.Text = "Especialista:"
        Me.Label493.Top = 1.0!
        Me.Label493.Width = 0.7083333!
        '
        'Label679
        '
        Me.Label679.Height = 0.15625!
        Me.Label679.HyperLink = Nothing
        Me.Label679.Left = 2.5!
        Me.Label679.Name = "Label679"
        Me.Label679.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label679.Tag = "Spanish=0"
        Me.Label679.Text = "Specialist:"
        Me.Label679.Top = 1.0!
        Me.Label679.Width = 0.7083333!
        '
        'Label600
        '
        Me.Label600.Height = 0.25!
        Me.Label600.HyperLink = Nothing
        Me.Label600.Left = 2.354333!
        Me.Label600.Name = "Label600"
        Me.Label600.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label600.Tag = "Spanish=0"
        Me.Label600.Text = "PROVIDER MUST INITIAL IF CHILD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HAS A SPLIT SCHEDULE"
        Me.Label600.Top = 3.499583!
        Me.Label600.Width = 2.333333!
        '
        'Label690
        '
        Me.Label690.Height = 0.15625!
        Me.Label690.HyperLink = Nothing
        Me.Label690.Left = 2.979333!
        Me.Label690.Name = "Label690"
        Me.Label690.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label690.Tag = "Spanish=0"
        Me.Label690.Text = "Tuesday"
        Me.Label690.Top = 2.635!
        Me.Label690.Width = 0.8333333!
        '
        'Label689
        '
        Me.Label689.Height = 0.15625!
        Me.Label689.HyperLink = Nothing
        Me.Label689.Left = 2.021!
        Me.Label689.Name = "Label689"
        Me.Label689.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label689.Tag = "Spanish=0"
        Me.Label689.Text = "Monday"
        Me.Label689.Top = 2.635!
        Me.Label689.Width = 0.9166667!
        '
        'Label688
        '
        Me.Label688.Height = 0.15625!
        Me.Label688.HyperLink = Nothing
        Me.Label688.Left = 1.146!
        Me.Label688.Name = "Label688"
        Me.Label688.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label688.Tag = "Spanish=0"
        Me.Label688.Text = "Sunday"
        Me.Label688.Top = 2.635!
        Me.Label688.Width = 0.8333333!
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
        Me.txtReceivedBy.Top = 0.4166667!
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
        Me.Text579.Top = 0!
        Me.Text579.Width = 7.5!
        '
        'Text442
        '
        Me.Text442.DataField = "MonthName"
        Me.Text442.Height = 0.2708333!
        Me.Text442.Left = 0!
        Me.Text442.Name = "Text442"
        Me.Text442.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Text442.Tag = ""
        Me.Text442.Text = "MonthName"
        Me.Text442.Top = 0.1979167!
        Me.Text442.Width = 7.5!
        '
        'Text447
        '
        Me.Text447.CanGrow = False
        Me.Text447.DataField = "ProviderName"
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 1.0!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
