Partial Class AttendanceSheetReport_Lordavel
	Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Box_10 As GrapeCity.ActiveReports.SectionReportModel.Shape = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box_31 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_30 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_29 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_28 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_27 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_26 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_25 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_24 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_23 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_22 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_21 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_20 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_19 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_18 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_17 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_16 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_15 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_14 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_13 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_12 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_11 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_9 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_8 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_7 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_6 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_5 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box_1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtCalendarDate_31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay_17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line194 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line195 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line196 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line198 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line199 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line200 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line201 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line204 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line205 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtHasService_17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate_16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line197 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line203 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text449 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtReceivedBy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text446 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text448 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line476 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line477 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box478 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line482 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label483 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label486 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text488 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text489 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text492 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text495 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text581 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label582 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line583 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text584 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label670 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text671 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text672 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label674 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label675 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line689 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text690 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text692 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Box665 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.subText = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Text532 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text533 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label557 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label558 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label634 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label635 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label636 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label637 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label638 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label639 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line642 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line643 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line644 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line645 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line646 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label654 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label658 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label659 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label660 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line661 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line662 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line663 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line664 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label676 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label677 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line678 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line679 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label680 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box682 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label683 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label684 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label685 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line686 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line687 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line688 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label633 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line681 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        Me.ProgramDisplayHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramDisplayFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label615 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box593 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label612 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label693 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label610 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line603 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line620 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line621 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line695 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TimesheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.txtCalendarDate_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text584, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text672, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label674, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label675, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text690, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text692, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label635, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label636, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label637, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label639, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label677, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label680, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label683, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label684, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label685, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label693, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Box_10
        '
        Box_10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Box_10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Box_10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Box_10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Box_10.Height = 0.197!
        Box_10.Left = 0!
        Box_10.Name = "Box_10"
        Box_10.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Box_10.Tag = ""
        Box_10.Top = 1.792!
        Box_10.Width = 3.656!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box_31, Me.Box_30, Me.Box_29, Me.Box_28, Me.Box_27, Me.Box_26, Me.Box_25, Me.Box_24, Me.Box_23, Me.Box_22, Me.Box_21, Me.Box_20, Me.Box_19, Me.Box_18, Me.Box_17, Me.Box_16, Me.Box_15, Me.Box_14, Me.Box_13, Me.Box_12, Me.Box_11, Box_10, Me.Box_9, Me.Box_8, Me.Box_7, Me.Box_6, Me.Box_5, Me.Box_4, Me.Box_3, Me.Box_2, Me.Box_1, Me.txtCalendarDate_31, Me.txtCalendarDate_30, Me.txtCalendarDate_29, Me.txtCalendarDate_28, Me.txtCalendarDate_27, Me.txtCalendarDate_26, Me.txtCalendarDate_25, Me.txtCalendarDate_24, Me.txtCalendarDate_23, Me.txtCalendarDate_22, Me.txtCalendarDate_21, Me.txtCalendarDate_20, Me.txtCalendarDate_19, Me.txtCalendarDate_18, Me.txtCalendarDate_17, Me.txtDay_16, Me.txtDay_15, Me.txtDay_14, Me.txtDay_13, Me.txtDay_12, Me.txtDay_11, Me.txtDay_10, Me.txtDay_9, Me.txtDay_8, Me.txtDay_7, Me.txtDay_6, Me.txtDay_5, Me.txtDay_4, Me.txtDay_3, Me.txtDay_2, Me.txtDay_1, Me.txtDay_31, Me.txtDay_30, Me.txtDay_29, Me.txtDay_28, Me.txtDay_27, Me.txtDay_26, Me.txtDay_25, Me.txtDay_24, Me.txtDay_23, Me.txtDay_22, Me.txtDay_21, Me.txtDay_20, Me.txtDay_19, Me.txtDay_18, Me.txtDay_17, Me.Line194, Me.Line195, Me.Line196, Me.Line198, Me.Line199, Me.Line200, Me.Line201, Me.Line204, Me.Line205, Me.txtHasService_17, Me.txtHasService_18, Me.txtHasService_19, Me.txtHasService_20, Me.txtHasService_21, Me.txtHasService_22, Me.txtHasService_23, Me.txtHasService_24, Me.txtHasService_25, Me.txtHasService_26, Me.txtHasService_27, Me.txtHasService_28, Me.txtHasService_29, Me.txtHasService_30, Me.txtHasService_31, Me.txtHasService_1, Me.txtHasService_2, Me.txtHasService_3, Me.txtHasService_4, Me.txtHasService_5, Me.txtHasService_6, Me.txtHasService_7, Me.txtHasService_8, Me.txtHasService_9, Me.txtHasService_10, Me.txtHasService_11, Me.txtHasService_12, Me.txtHasService_13, Me.txtHasService_14, Me.txtHasService_15, Me.txtHasService_16, Me.txtCalendarDate, Me.txtHasService, Me.txtCalendarDate_1, Me.txtCalendarDate_2, Me.txtCalendarDate_3, Me.txtCalendarDate_4, Me.txtCalendarDate_5, Me.txtCalendarDate_6, Me.txtCalendarDate_7, Me.txtCalendarDate_8, Me.txtCalendarDate_9, Me.txtCalendarDate_10, Me.txtCalendarDate_11, Me.txtCalendarDate_12, Me.txtCalendarDate_13, Me.txtCalendarDate_14, Me.txtCalendarDate_15, Me.txtCalendarDate_16, Me.Line10, Me.Line197, Me.Line203})
        Me.Detail.Height = 3.212!
        Me.Detail.Name = "Detail"
        '
        'Box_31
        '
        Me.Box_31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_31.Height = 0.197!
        Me.Box_31.Left = 3.656!
        Me.Box_31.Name = "Box_31"
        Me.Box_31.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box_31.Tag = ""
        Me.Box_31.Top = 2.771!
        Me.Box_31.Width = 3.844!
        '
        'Box_30
        '
        Me.Box_30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_30.Height = 0.197!
        Me.Box_30.Left = 3.656!
        Me.Box_30.Name = "Box_30"
        Me.Box_30.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box_30.Tag = ""
        Me.Box_30.Top = 2.574!
        Me.Box_30.Width = 3.844!
        '
        'Box_29
        '
        Me.Box_29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_29.Height = 0.197!
        Me.Box_29.Left = 3.656!
        Me.Box_29.Name = "Box_29"
        Me.Box_29.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box_29.Tag = ""
        Me.Box_29.Top = 2.386!
        Me.Box_29.Width = 3.844!
        '
        'Box_28
        '
        Me.Box_28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_28.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_28.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_28.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_28.Height = 0.197!
        Me.Box_28.Left = 3.656!
        Me.Box_28.Name = "Box_28"
        Me.Box_28.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box_28.Tag = ""
        Me.Box_28.Top = 2.189!
        Me.Box_28.Width = 3.844!
        '
        'Box_27
        '
        Me.Box_27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_27.Height = 0.197!
        Me.Box_27.Left = 3.656!
        Me.Box_27.Name = "Box_27"
        Me.Box_27.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box_27.Tag = ""
        Me.Box_27.Top = 2.001!
        Me.Box_27.Width = 3.844!
        '
        'Box_26
        '
        Me.Box_26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_26.Height = 0.197!
        Me.Box_26.Left = 3.656!
        Me.Box_26.Name = "Box_26"
        Me.Box_26.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box_26.Tag = ""
        Me.Box_26.Top = 1.792!
        Me.Box_26.Width = 3.844!
        '
        'Box_25
        '
        Me.Box_25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_25.Height = 0.197!
        Me.Box_25.Left = 3.656!
        Me.Box_25.Name = "Box_25"
        Me.Box_25.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box_25.Tag = ""
        Me.Box_25.Top = 1.595001!
        Me.Box_25.Width = 3.844!
        '
        'Box_24
        '
        Me.Box_24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_24.Height = 0.197!
        Me.Box_24.Left = 3.656!
        Me.Box_24.Name = "Box_24"
        Me.Box_24.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box_24.Tag = ""
        Me.Box_24.Top = 1.407!
        Me.Box_24.Width = 3.844!
        '
        'Box_23
        '
        Me.Box_23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_23.Height = 0.197!
        Me.Box_23.Left = 3.656!
        Me.Box_23.Name = "Box_23"
        Me.Box_23.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box_23.Tag = ""
        Me.Box_23.Top = 1.198!
        Me.Box_23.Width = 3.844!
        '
        'Box_22
        '
        Me.Box_22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_22.Height = 0.197!
        Me.Box_22.Left = 3.656!
        Me.Box_22.Name = "Box_22"
        Me.Box_22.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box_22.Tag = ""
        Me.Box_22.Top = 0.999!
        Me.Box_22.Width = 3.844!
        '
        'Box_21
        '
        Me.Box_21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_21.Height = 0.197!
        Me.Box_21.Left = 3.656!
        Me.Box_21.Name = "Box_21"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
