Partial Public Class AttendanceSheetReport_OBLATIX
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_OBLATIX))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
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
        Me.DayOfWeek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line707 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Memo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text456 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text463 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text453 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label613 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label612 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label610 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label619 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label615 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label616 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label708 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label609 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label600 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label601 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label611 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtReceivedBy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text448 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text450 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text451 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text452 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text454 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text455 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text457 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text458 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text459 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text460 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text461 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text462 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line482 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text488 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line583 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text584 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label586 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text587 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label595 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box445 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box593 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line603 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line604 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line606 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line620 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line621 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line622 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line623 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line624 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line625 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line626 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label670 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text671 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text449 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line672 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text492 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line673 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text495 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line674 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label709 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label710 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label711 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line715 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line717 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.chkPayActual = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkPayEnrolled = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label676 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label677 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label721 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label722 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label669 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line675 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line678 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box679 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box680 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line681 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line682 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line683 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label684 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label685 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line686 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line687 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line688 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line689 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line691 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line692 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        Me.Line703 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line704 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DayOfWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Memo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text456, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text463, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text453, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label708, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text450, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text455, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text458, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text460, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text461, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text462, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text584, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label709, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label710, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label711, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPayActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPayEnrolled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label677, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label721, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label722, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label684, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label685, System.ComponentModel.ISupportInitialize).BeginInit()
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
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line414, Me.Line415, Me.Line417, Me.Line419, Me.Line420, Me.Line422, Me.txtCalendarDate, Me.txtHasService, Me.Line629, Me.Line630, Me.Line631, Me.Line632, Me.DayOfWeek, Me.Line707, Me.Box325})
        Me.Detail.Height = 0.1798611!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Line414
        '
        Me.Line414.Height = 0.1798611!
        Me.Line414.Left = 0.9166667!
        Me.Line414.LineWeight = 0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0!
        Me.Line414.Width = 0!
        Me.Line414.X1 = 0.9166667!
        Me.Line414.X2 = 0.9166667!
        Me.Line414.Y1 = 0!
        Me.Line414.Y2 = 0.1798611!
        '
        'Line415
        '
        Me.Line415.Height = 0.1798611!
        Me.Line415.Left = 1.333333!
        Me.Line415.LineWeight = 0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0!
        Me.Line415.Width = 0!
        Me.Line415.X1 = 1.333333!
        Me.Line415.X2 = 1.333333!
        Me.Line415.Y1 = 0!
        Me.Line415.Y2 = 0.1798611!
        '
        'Line417
        '
        Me.Line417.Height = 0.1798611!
        Me.Line417.Left = 2.5!
        Me.Line417.LineWeight = 0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 0!
        Me.Line417.Width = 0!
        Me.Line417.X1 = 2.5!
        Me.Line417.X2 = 2.5!
        Me.Line417.Y1 = 0!
        Me.Line417.Y2 = 0.1798611!
        '
        'Line419
        '
        Me.Line419.Height = 0.1798611!
        Me.Line419.Left = 2.875!
        Me.Line419.LineWeight = 0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0!
        Me.Line419.Width = 0!
        Me.Line419.X1 = 2.875!
        Me.Line419.X2 = 2.875!
        Me.Line419.Y1 = 0!
        Me.Line419.Y2 = 0.1798611!
        '
        'Line420
        '
        Me.Line420.Height = 0.1798611!
        Me.Line420.Left = 3.666667!
        Me.Line420.LineWeight = 0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0!
        Me.Line420.Width = 0!
        Me.Line420.X1 = 3.666667!
        Me.Line420.X2 = 3.666667!
        Me.Line420.Y1 = 0!
        Me.Line420.Y2 = 0.1798611!
        '
        'Line422
        '
        Me.Line422.Height = 0.1798611!
        Me.Line422.Left = 7.0!
        Me.Line422.LineWeight = 0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0!
        Me.Line422.Width = 0!
        Me.Line422.X1 = 7.0!
        Me.Line422.X2 = 7.0!
        Me.Line422.Y1 = 0!
        Me.Line422.Y2 = 0.1798611!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1659722!
        Me.txtCalendarDate.Left = 0.0!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.OutputFormat = resources.GetString("txtCalendarDate.OutputFormat")
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.0!
        Me.txtCalendarDate.Width = 0.4166667!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.15625!
        Me.txtHasService.Left = 0.9583333!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.0!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 0.3333333!
        '
        'Line629
        '
        Me.Line629.Height = 0.1798611!
        Me.Line629.Left = 4.041667!
        Me.Line629.LineWeight = 0!
        Me.Line629.Name = "Line629"
        Me.Line629.Tag = ""
        Me.Line629.Top = 0!
        Me.Line629.Width = 0!
        Me.Line629.X1 = 4.041667!
        Me.Line629.X2 = 4.041667!
        Me.Line629.Y1 = 0!
        Me.Line629.Y2 = 0.1798611!
        '
        'Line630
        '
        Me.Line630.Height = 0.1798611!
        Me.Line630.Left = 4.833333!
        Me.Line630.LineWeight = 0!
        Me.Line630.Name = "Line630"
        Me.Line630.Tag = ""
        Me.Line630.Top = 0!
        Me.Line630.Width = 0!
        Me.Line630.X1 = 4.833333!
        Me.Line630.X2 = 4.833333!
        Me.Line630.Y1 = 0!
        Me.Line630.Y2 = 0.1798611!
        '
        'Line631
        '
        Me.Line631.Height = 0.1798611!
        Me.Line631.Left = 5.25!
        Me.Line631.LineWeight = 0!
        Me.Line631.Name = "Line631"
        Me.Line631.Tag = ""
        Me.Line631.Top = 0!
        Me.Line631.Width = 0!
        Me.Line631.X1 = 5.25!
        Me.Line631.X2 = 5.25!
        Me.Line631.Y1 = 0!
        Me.Line631.Y2 = 0.1798611!
        '
        'Line632
        '
        Me.Line632.Height = 0.1798611!
        Me.Line632.Left = 6.5!
        Me.Line632.LineWeight = 0!
        Me.Line632.Name = "Line632"
        Me.Line632.Tag = ""
        Me.Line632.Top = 0!
        Me.Line632.Width = 0!
        Me.Line632.X1 = 6.5!
        Me.Line632.X2 = 6.5!
        Me.Line632.Y1 = 0!
        Me.Line632.Y2 = 0.1798611!
        '
        'DayOfWeek
        '
        Me.DayOfWeek.DataField = "DayOfWeek"
        Me.DayOfWeek.Height = 0.1458333!
        Me.DayOfWeek.Left = 0.4583333!
        Me.DayOfWeek.Name = "DayOfWeek"
        Me.DayOfWeek.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.DayOfWeek.Tag = ""
        Me.DayOfWeek.Text = "DayOfWeek"
        Me.DayOfWeek.Top = 0.01041667!
        Me.DayOfWeek.Width = 0.4166667!
        '
        'Line707
        '
        Me.Line707.Height = 0.1798611!
        Me.Line707.Left = 0.4166667!
        Me.Line707.LineWeight = 0!
        Me.Line707.Name = "Line707"
        Me.Line707.Tag = ""
        Me.Line707.Top = 0!
        Me.Line707.Width = 0!
        Me.Line707.X1 = 0.4166667!
        Me.Line707.X2 = 0.4166667!
        Me.Line707.Y1 = 0!
        Me.Line707.Y2 = 0.1798611!
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.1798611!
        Me.Box325.Left = 0.0!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0.0!
        Me.Box325.Width = 7.458333!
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
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.Visible = False
        '
        'ScheduleMonthHeader
        '
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box479, Me.Memo, Me.Text456, Me.Text463, Me.Text453, Me.Label613, Me.Label612, Me.Label610, Me.Label619, Me.Label615, Me.Label616, Me.Label614, Me.Label607, Me.Label708, Me.Label608, Me.Label609, Me.Label600, Me.Label601, Me.Label611, Me.txtReceivedBy, Me.Text579, Me.Text575, Me.Text442, Me.Text447, Me.Text448, Me.Text450, Me.Text451, Me.Text452, Me.Text454, Me.Text455, Me.Text457, Me.Text458, Me.Text459, Me.Text460, Me.Text461, Me.Text462, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Text471, Me.Label472, Me.Label474, Me.Line476, Me.Line477, Me.Box478, Me.Label481, Me.Line482, Me.Label484, Me.Label487, Me.Text488, Me.Label496, Me.Label497, Me.Line498, Me.Line499, Me.Line500, Me.Line501, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Line506, Me.Box530, Me.Text573, Me.Text574, Me.Line583, Me.Text584, Me.Label585, Me.Label586, Me.Text587, Me.Label595, Me.Box445, Me.Box593, Me.Line603, Me.Line604, Me.Line606, Me.Line620, Me.Line621, Me.Line622, Me.Line623, Me.Line624, Me.Line625, Me.Line626, Me.Label670, Me.Text671, Me.Text449, Me.Label480, Me.Line672, Me.Text492, Me.Label493, Me.Line673, Me.Label494, Me.Text495, Me.Line674, Me.Label709, Me.Text86, Me.Label710, Me.Label711, Me.Line715, Me.Line717, Me.chkPayActual, Me.chkPayEnrolled, Me.Barcode1})
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 3.083333!
        Me.ScheduleMonthHeader.KeepTogether = True
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'Memo
        '
        Me.Memo.DataField = "Memo"
        Me.Memo.Height = 0.3145833!
        Me.Memo.Left = 1.0!
        Me.Memo.Name = "Memo"
        Me.Memo.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Memo.Tag = ""
        Me.Memo.Text = "Memo"
        Me.Memo.Top = 2.229167!
        Me.Memo.Width = 6.416667!
        '
        'Text456
        '
        Me.Text456.DataField = "RegSat"
        Me.Text456.Height = 0.2916667!
        Me.Text456.Left = 6.604167!
        Me.Text456.Name = "Text456"
        Me.Text456.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text456.Tag = ""
        Me.Text456.Text = "RegSat"
        Me.Text456.Top = 1.572917!
        Me.Text456.Width = 0.8541667!
        '
        'Text463
        '
        Me.Text463.DataField = "VacSat"
        Me.Text463.Height = 0.2916667!
        Me.Text463.Left = 6.604167!
        Me.Text463.Name = "Text463"
        Me.Text463.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text463.Tag = ""
        Me.Text463.Text = "VacSat"
        Me.Text463.Top = 1.90625!
        Me.Text463.Width = 0.8541667!
        '
        'Text453
        '
        Me.Text453.DataField = "VacTue"
        Me.Text453.Height = 0.2916667!
        Me.Text453.Left = 2.9375!
        Me.Text453.Name = "Text453"
        Me.Text453.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text453.Tag = ""
        Me.Text453.Text = "VacTue"
        Me.Text453.Top = 1.90625!
        Me.Text453.Width = 0.875!
        '
        'Label613
        '
        Me.Label613.Height = 0.2604167!
        Me.Label613.HyperLink = Nothing
        Me.Label613.Left = 7.041667!
        Me.Label613.Name = "Label613"
        Me.Label613.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label613.Tag = ""
        Me.Label613.Text = "Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hours"
        Me.Label613.Top = 2.8125!
        Me.Label613.Width = 0.4166667!
        '
        'Label612
        '
        Me.Label612.Height = 0.2604167!
        Me.Label612.HyperLink = Nothing
        Me.Label612.Left = 6.510417!
        Me.Label612.Name = "Label612"
        Me.Label612.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label612.Tag = ""
        Me.Label612.Text = "Absence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reason"
        Me.Label612.Top = 2.8125!
        Me.Label612.Width = 0.4791667!
        '
        'Label610
        '
        Me.Label610.Height = 0.2604167!
        Me.Label610.HyperLink = Nothing
        Me.Label610.Left = 4.895833!
        Me.Label610.Name = "Label610"
        Me.Label610.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label610.Tag = ""
        Me.Label610.Text = "Time Out"
        Me.Label610.Top = 2.8125!
        Me.Label610.Width = 0.2916667!
        '
        'Label619
        '
        Me.Label619.Height = 0.2597222!
        Me.Label619.HyperLink = Nothing
        Me.Label619.Left = 4.166667!
        Me.Label619.Name = "Label619"
        Me.Label619.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label619.Tag = ""
        Me.Label619.Text = "Provider" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Initials"
        Me.Label619.Top = 2.8125!
        Me.Label619.Width = 0.5416667!
        '
        'Label615
        '
        Me.Label615.Height = 0.2604167!
        Me.Label615.HyperLink = Nothing
        Me.Label615.Left = 3.708333!
        Me.Label615.Name = "Label615"
        Me.Label615.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label615.Tag = ""
        Me.Label615.Text = "Time " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In"
        Me.Label615.Top = 2.8125!
        Me.Label615.Width = 0.2916667!
        '
        'Label616
        '
        Me.Label616.Height = 0.2604167!
        Me.Label616.HyperLink = Nothing
        Me.Label616.Left = 3.083333!
        Me.Label616.Name = "Label616"
        Me.Label616.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label616.Tag = ""
        Me.Label616.Text = "Provider " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Initials"
        Me.Label616.Top = 2.8125!
        Me.Label616.Width = 0.5!
        '
        'Label614
        '
        Me.Label614.Height = 0.2604167!
        Me.Label614.HyperLink = Nothing
        Me.Label614.Left = 2.552083!
        Me.Label614.Name = "Label614"
        Me.Label614.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label614.Tag = ""
        Me.Label614.Text = "Time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Out"
        Me.Label614.Top = 2.8125!
        Me.Label614.Width = 0.2708333!
        '
        'Label607
        '
        Me.Label607.Height = 0.2597222!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 0.0!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label607.Tag = ""
        Me.Label607.Text = "Date"
        Me.Label607.Top = 2.8125!
        Me.Label607.Width = 0.4166667!
        '
        'Label708
        '
        Me.Label708.Height = 0.2604167!
        Me.Label708.HyperLink = Nothing
        Me.Label708.Left = 0.4166667!
        Me.Label708.Name = "Label708"
        Me.Label708.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label708.Tag = ""
        Me.Label708.Text = "Day of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Week"
        Me.Label708.Top = 2.8125!
        Me.Label708.Width = 0.5!
        '
        'Label608
        '
        Me.Label608.Height = 0.2604167!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 0.9791667!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label608.Tag = ""
        Me.Label608.Text = "Time " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In"
        Me.Label608.Top = 2.8125!
        Me.Label608.Width = 0.2916667!
        '
        'Label609
        '
        Me.Label609.Height = 0.25!
        Me.Label609.HyperLink = Nothing
        Me.Label609.Left = 1.333333!
        Me.Label609.Name = "Label609"
        Me.Label609.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label609.Tag = ""
        Me.Label609.Text = "Parent's Signature"
        Me.Label609.Top = 2.8125!
        Me.Label609.Width = 1.166667!
        '
        'Label600
        '
        Me.Label600.Height = 0.2604167!
        Me.Label600.HyperLink = Nothing
        Me.Label600.Left = 2.890972!
        Me.Label600.Name = "Label600"
        Me.Label600.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label600.Tag = ""
        Me.Label600.Text = "Provider Must Initial if Child" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Has a Split Schedule"
        Me.Label600.Top = 2.5625!
        Me.Label600.Width = 1.5625!
        '
        'Label601
        '
        Me.Label601.Height = 0.2708333!
        Me.Label601.HyperLink = Nothing
        Me.Label601.Left = 5.25!
        Me.Label601.Name = "Label601"
        Me.Label601.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label601.Tag = ""
        Me.Label601.Text = "Parent Only " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sign Out In This Column"
        Me.Label601.Top = 2.5625!
        Me.Label601.Width = 1.5!
        '
        'Label611
        '
        Me.Label611.Height = 0.2451389!
        Me.Label611.HyperLink = Nothing
        Me.Label611.Left = 5.25!
        Me.Label611.Name = "Label611"
        Me.Label611.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label611.Tag = ""
        Me.Label611.Text = "Parent Signature"
        Me.Label611.Top = 2.8125!
        Me.Label611.Width = 1.25!
        '
        'txtReceivedBy
        '
        Me.txtReceivedBy.DataField = "DueDate"
        Me.txtReceivedBy.Height = 0.2083333!
        Me.txtReceivedBy.Left = 0.0!
        Me.txtReceivedBy.Name = "txtReceivedBy"
        Me.txtReceivedBy.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center"
        Me.txtReceivedBy.Tag = ""
        Me.txtReceivedBy.Text = "DueDate"
        Me.txtReceivedBy.Top = 0.4166667!
        Me.txtReceivedBy.Width = 7.458333!
        '
        'Text579
        '
        Me.Text579.DataField = "AgencyName"
        Me.Text579.Height = 0.2916667!
        Me.Text579.Left = 0.0!
        Me.Text579.Name = "Text579"
        Me.Text579.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Text579.Tag = ""
        Me.Text579.Text = "AgencyName"
        Me.Text579.Top = 0.0!
        Me.Text579.Width = 7.458333!
        '
        'Text575
        '
        Me.Text575.DataField = "AgencyPhone"
        Me.Text575.Height = 0.1458333!
        Me.Text575.Left = 5.583333!
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: right; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.Text575.Tag = ""
        Me.Text575.Text = "AgencyPhone"
        Me.Text575.Top = 0.4583333!
        Me.Text575.Width = 1.875!
        '
        'Text442
        '
        Me.Text442.DataField = "MonthName"
        Me.Text442.Height = 0.2708333!
        Me.Text442.Left = 0.0!
        Me.Text442.Name = "Text442"
        Me.Text442.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Text442.Tag = ""
        Me.Text442.Text = "MonthName"
        Me.Text442.Top = 0.1979167!
        Me.Text442.Width = 7.458333!
        '
        'Text447
        '
        Me.Text447.DataField = "ProviderName"
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 0.5416667!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.Text447.Tag = ""
        Me.Text447.Text = "ProviderName"
        Me.Text447.Top = 0.6875!
        Me.Text447.Width = 1.677083!
        '
        'Text448
        '
        Me.Text448.DataField = "ChildName"
        Me.Text448.Height = 0.1666667!
        Me.Text448.Left = 0.4583333!
        Me.Text448.Name = "Text448"
        Me.Text448.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.Text448.Tag = ""
        Me.Text448.Text = "ChildName"
        Me.Text448.Top = 0.8958333!
        Me.Text448.Width = 1.458333!
        '
        'Text450
        '
        Me.Text450.DataField = "RegSun"
        Me.Text450.Height = 0.2916667!
        Me.Text450.Left = 1.104167!
        Me.Text450.Name = "Text450"
        Me.Text450.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text450.Tag = ""
        Me.Text450.Text = "RegSun"
        Me.Text450.Top = 1.572917!
        Me.Text450.Width = 0.875!
        '
        'Text451
        '
        Me.Text451.DataField = "VacSun"
        Me.Text451.Height = 0.2916667!
        Me.Text451.Left = 1.104167!
        Me.Text451.Name = "Text451"
        Me.Text451.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text451.Tag = ""
        Me.Text451.Text = "VacSun"
        Me.Text451.Top = 1.90625!
        Me.Text451.Width = 0.875!
        '
        'Text452
        '
        Me.Text452.DataField = "RegTue"
        Me.Text452.Height = 0.2916667!
        Me.Text452.Left = 2.9375!
        Me.Text452.Name = "Text452"
        Me.Text452.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text452.Tag = ""
        Me.Text452.Text = "RegTue"
        Me.Text452.Top = 1.572917!
        Me.Text452.Width = 0.875!
        '
        'Text454
        '
        Me.Text454.DataField = "RegThu"
        Me.Text454.Height = 0.2916667!
        Me.Text454.Left = 4.770833!
        Me.Text454.Name = "Text454"
        Me.Text454.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text454.Tag = ""
        Me.Text454.Text = "RegThu"
        Me.Text454.Top = 1.572917!
        Me.Text454.Width = 0.875!
        '
        'Text455
        '
        Me.Text455.DataField = "VacThu"
        Me.Text455.Height = 0.2916667!
        Me.Text455.Left = 4.770833!
        Me.Text455.Name = "Text455"
        Me.Text455.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text455.Tag = ""
        Me.Text455.Text = "VacThu"
        Me.Text455.Top = 1.90625!
        Me.Text455.Width = 0.875!
        '
        'Text457
        '
        Me.Text457.DataField = "RegMon"
        Me.Text457.Height = 0.2916667!
        Me.Text457.Left = 2.020833!
        Me.Text457.Name = "Text457"
        Me.Text457.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text457.Tag = ""
        Me.Text457.Text = "RegMon"
        Me.Text457.Top = 1.572917!
        Me.Text457.Width = 0.875!
        '
        'Text458
        '
        Me.Text458.DataField = "VacMon"
        Me.Text458.Height = 0.2916667!
        Me.Text458.Left = 2.020833!
        Me.Text458.Name = "Text458"
        Me.Text458.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text458.Tag = ""
        Me.Text458.Text = "VacMon"
        Me.Text458.Top = 1.90625!
        Me.Text458.Width = 0.875!
        '
        'Text459
        '
        Me.Text459.DataField = "RegWed"
        Me.Text459.Height = 0.2916667!
        Me.Text459.Left = 3.854167!
        Me.Text459.Name = "Text459"
        Me.Text459.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text459.Tag = ""
        Me.Text459.Text = "RegWed"
        Me.Text459.Top = 1.572917!
        Me.Text459.Width = 0.875!
        '
        'Text460
        '
        Me.Text460.DataField = "VacWed"
        Me.Text460.Height = 0.2916667!
        Me.Text460.Left = 3.854167!
        Me.Text460.Name = "Text460"
        Me.Text460.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text460.Tag = ""
        Me.Text460.Text = "VacWed"
        Me.Text460.Top = 1.90625!
        Me.Text460.Width = 0.875!
        '
        'Text461
        '
        Me.Text461.DataField = "RegFri"
        Me.Text461.Height = 0.2916667!
        Me.Text461.Left = 5.6875!
        Me.Text461.Name = "Text461"
        Me.Text461.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text461.Tag = ""
        Me.Text461.Text = "RegFri"
        Me.Text461.Top = 1.572917!
        Me.Text461.Width = 0.875!
        '
        'Text462
        '
        Me.Text462.DataField = "VacFri"
        Me.Text462.Height = 0.2916667!
        Me.Text462.Left = 5.6875!
        Me.Text462.Name = "Text462"
        Me.Text462.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text462.Tag = ""
        Me.Text462.Text = "VacFri"
        Me.Text462.Top = 1.90625!
        Me.Text462.Width = 0.875!
        '
        'Label464
        '
        Me.Label464.Height = 0.1666667!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 2.223611!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label464.Tag = ""
        Me.Label464.Text = "Monday"
        Me.Label464.Top = 1.385417!
        Me.Label464.Width = 0.4583333!
        '
        'Label465
        '
        Me.Label465.Height = 0.1666667!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 3.135417!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label465.Tag = ""
        Me.Label465.Text = "Tuesday"
        Me.Label465.Top = 1.385417!
        Me.Label465.Width = 0.46875!
        '
        'Label466
        '
        Me.Label466.Height = 0.1666667!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 3.979167!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label466.Tag = ""
        Me.Label466.Text = "Wednesday"
        Me.Label466.Top = 1.385417!
        Me.Label466.Width = 0.6145833!
        '
        'Label467
        '
        Me.Label467.Height = 0.1666667!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 4.9375!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label467.Tag = ""
        Me.Label467.Text = "Thursday"
        Me.Label467.Top = 1.385417!
        Me.Label467.Width = 0.53125!
        '
        'Label468
        '
        Me.Label468.Height = 0.1666667!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 5.927083!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label468.Tag = ""
        Me.Label468.Text = "Friday"
        Me.Label468.Top = 1.385417!
        Me.Label468.Width = 0.3854167!
        '
        'Label469
        '
        Me.Label469.Height = 0.1666667!
        Me.Label469.HyperLink = Nothing
        Me.Label469.Left = 6.786111!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label469.Tag = ""
        Me.Label469.Text = "Saturday"
        Me.Label469.Top = 1.385417!
        Me.Label469.Width = 0.5!
        '
        'Label470
        '
        Me.Label470.Height = 0.1666667!
        Me.Label470.HyperLink = Nothing
        Me.Label470.Left = 1.327778!
        Me.Label470.Name = "Label470"
        Me.Label470.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label470.Tag = ""
        Me.Label470.Text = "Sunday"
        Me.Label470.Top = 1.385417!
        Me.Label470.Width = 0.4166667!
        '
        'Text471
        '
        Me.Text471.DataField = "ChildAge"
        Me.Text471.Height = 0.1666667!
        Me.Text471.Left = 4.729167!
        Me.Text471.Name = "Text471"
        Me.Text471.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text471.Tag = ""
        Me.Text471.Text = "ChildAge"
        Me.Text471.Top = 0.8958333!
        Me.Text471.Width = 0.7104167!
        '
        'Label472
        '
        Me.Label472.Height = 0.1666667!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 0.04166668!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Provider:"
        Me.Label472.Top = 0.6875!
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
        Me.Label474.Width = 0.7916667!
        '
        'Line476
        '
        Me.Line476.Height = 0.0!
        Me.Line476.Left = 0.0!
        Me.Line476.LineWeight = 0!
        Me.Line476.Name = "Line476"
        Me.Line476.Tag = ""
        Me.Line476.Top = 0.875!
        Me.Line476.Width = 7.458333!
        Me.Line476.X1 = 0.0!
        Me.Line476.X2 = 7.458333!
        Me.Line476.Y1 = 0.875!
        Me.Line476.Y2 = 0.875!
        '
        'Line477
        '
        Me.Line477.Height = 0.0!
        Me.Line477.Left = 0.0!
        Me.Line477.LineWeight = 0!
        Me.Line477.Name = "Line477"
        Me.Line477.Tag = ""
        Me.Line477.Top = 1.083333!
        Me.Line477.Width = 7.458333!
        Me.Line477.X1 = 0.0!
        Me.Line477.X2 = 7.458333!
        Me.Line477.Y1 = 1.083333!
        Me.Line477.Y2 = 1.083333!
        '
        'Box478
        '
        Me.Box478.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Height = 0.2083333!
        Me.Box478.Left = 0.0!
        Me.Box478.Name = "Box478"
        Me.Box478.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box478.Tag = ""
        Me.Box478.Top = 1.375!
        Me.Box478.Width = 7.458333!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 0.04166668!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child:"
        Me.Label481.Top = 0.8958333!
        Me.Label481.Width = 0.5!
        '
        'Line482
        '
        Me.Line482.Height = 0.6250003!
        Me.Line482.Left = 2.25!
        Me.Line482.LineWeight = 0!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 0.6666667!
        Me.Line482.Width = 0!
        Me.Line482.X1 = 2.25!
        Me.Line482.X2 = 2.25!
        Me.Line482.Y1 = 0.6666667!
        Me.Line482.Y2 = 1.291667!
        '
        'Label484
        '
        Me.Label484.Height = 0.1666667!
        Me.Label484.HyperLink = Nothing
        Me.Label484.Left = 4.03125!
        Me.Label484.Name = "Label484"
        Me.Label484.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label484.Tag = ""
        Me.Label484.Text = "Child Age:"
        Me.Label484.Top = 0.8958333!
        Me.Label484.Width = 0.6770833!
        '
        'Label487
        '
        Me.Label487.Height = 0.1666667!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 2.28125!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label487.Tag = ""
        Me.Label487.Text = "Child ID:"
        Me.Label487.Top = 0.8958333!
        Me.Label487.Width = 0.5625!
        '
        'Text488
        '
        Me.Text488.DataField = "ChildID"
        Me.Text488.Height = 0.1666667!
        Me.Text488.Left = 2.864583!
        Me.Text488.Name = "Text488"
        Me.Text488.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text488.Tag = ""
        Me.Text488.Text = "ChildID"
        Me.Text488.Top = 0.8958333!
        Me.Text488.Width = 1.114583!
        '
        'Label496
        '
        Me.Label496.Height = 0.1666667!
        Me.Label496.HyperLink = Nothing
        Me.Label496.Left = 0.04166668!
        Me.Label496.Name = "Label496"
        Me.Label496.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label496.Tag = ""
        Me.Label496.Text = "Regular Schedule"
        Me.Label496.Top = 1.635417!
        Me.Label496.Width = 0.9583333!
        '
        'Label497
        '
        Me.Label497.Height = 0.1666667!
        Me.Label497.HyperLink = Nothing
        Me.Label497.Left = 0.04166668!
        Me.Label497.Name = "Label497"
        Me.Label497.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label497.Tag = ""
        Me.Label497.Text = "Vacation Schedule"
        Me.Label497.Top = 1.96875!
        Me.Label497.Width = 0.9583333!
        '
        'Line498
        '
        Me.Line498.Height = 0.004999995!
        Me.Line498.Left = 0.0!
        Me.Line498.LineWeight = 0!
        Me.Line498.Name = "Line498"
        Me.Line498.Tag = ""
        Me.Line498.Top = 1.875!
        Me.Line498.Width = 7.458333!
        Me.Line498.X1 = 0.0!
        Me.Line498.X2 = 7.458333!
        Me.Line498.Y1 = 1.875!
        Me.Line498.Y2 = 1.88!
        '
        'Line499
        '
        Me.Line499.Height = 0.003332973!
        Me.Line499.Left = 0.0!
        Me.Line499.LineWeight = 0!
        Me.Line499.Name = "Line499"
        Me.Line499.Tag = ""
        Me.Line499.Top = 1.58!
        Me.Line499.Width = 7.458333!
        Me.Line499.X1 = 0.0!
        Me.Line499.X2 = 7.458333!
        Me.Line499.Y1 = 1.58!
        Me.Line499.Y2 = 1.583333!
        '
        'Line500
        '
        Me.Line500.Height = 0.833333!
        Me.Line500.Left = 1.083333!
        Me.Line500.LineWeight = 0!
        Me.Line500.Name = "Line500"
        Me.Line500.Tag = ""
        Me.Line500.Top = 1.375!
        Me.Line500.Width = 0!
        Me.Line500.X1 = 1.083333!
        Me.Line500.X2 = 1.083333!
        Me.Line500.Y1 = 1.375!
        Me.Line500.Y2 = 2.208333!
        '
        'Line501
        '
        Me.Line501.Height = 0.833333!
        Me.Line501.Left = 2.0!
        Me.Line501.LineWeight = 0!
        Me.Line501.Name = "Line501"
        Me.Line501.Tag = ""
        Me.Line501.Top = 1.375!
        Me.Line501.Width = 0!
        Me.Line501.X1 = 2.0!
        Me.Line501.X2 = 2.0!
        Me.Line501.Y1 = 1.375!
        Me.Line501.Y2 = 2.208333!
        '
        'Line502
        '
        Me.Line502.Height = 0.833333!
        Me.Line502.Left = 2.916667!
        Me.Line502.LineWeight = 0!
        Me.Line502.Name = "Line502"
        Me.Line502.Tag = ""
        Me.Line502.Top = 1.375!
        Me.Line502.Width = 0!
        Me.Line502.X1 = 2.916667!
        Me.Line502.X2 = 2.916667!
        Me.Line502.Y1 = 1.375!
        Me.Line502.Y2 = 2.208333!
        '
        'Line503
        '
        Me.Line503.Height = 0.833333!
        Me.Line503.Left = 3.833333!
        Me.Line503.LineWeight = 0!
        Me.Line503.Name = "Line503"
        Me.Line503.Tag = ""
        Me.Line503.Top = 1.375!
        Me.Line503.Width = 0!
        Me.Line503.X1 = 3.833333!
        Me.Line503.X2 = 3.833333!
        Me.Line503.Y1 = 1.375!
        Me.Line503.Y2 = 2.208333!
        '
        'Line504
        '
        Me.Line504.Height = 0.833333!
        Me.Line504.Left = 4.75!
        Me.Line504.LineWeight = 0!
        Me.Line504.Name = "Line504"
        Me.Line504.Tag = ""
        Me.Line504.Top = 1.375!
        Me.Line504.Width = 0!
        Me.Line504.X1 = 4.75!
        Me.Line504.X2 = 4.75!
        Me.Line504.Y1 = 1.375!
        Me.Line504.Y2 = 2.208333!
        '
        'Line505
        '
        Me.Line505.Height = 0.833333!
        Me.Line505.Left = 5.666667!
        Me.Line505.LineWeight = 0!
        Me.Line505.Name = "Line505"
        Me.Line505.Tag = ""
        Me.Line505.Top = 1.375!
        Me.Line505.Width = 0!
        Me.Line505.X1 = 5.666667!
        Me.Line505.X2 = 5.666667!
        Me.Line505.Y1 = 1.375!
        Me.Line505.Y2 = 2.208333!
        '
        'Line506
        '
        Me.Line506.Height = 0.833333!
        Me.Line506.Left = 6.583333!
        Me.Line506.LineWeight = 0!
        Me.Line506.Name = "Line506"
        Me.Line506.Tag = ""
        Me.Line506.Top = 1.375!
        Me.Line506.Width = 0!
        Me.Line506.X1 = 6.583333!
        Me.Line506.X2 = 6.583333!
        Me.Line506.Y1 = 1.375!
        Me.Line506.Y2 = 2.208333!
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.625!
        Me.Box530.Left = 0.0!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.6666667!
        Me.Box530.Width = 7.458333!
        '
        'Text573
        '
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.1458333!
        Me.Text573.Left = 5.583333!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 0.1666667!
        Me.Text573.Width = 1.875!
        '
        'Text574
        '
        Me.Text574.DataField = "AgencyCityStateZip"
        Me.Text574.Height = 0.1458333!
        Me.Text574.Left = 5.583333!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text574.Tag = ""
        Me.Text574.Text = "AgencyCityStateZip"
        Me.Text574.Top = 0.3125!
        Me.Text574.Width = 1.875!
        '
        'Line583
        '
        Me.Line583.Height = 0.0!
        Me.Line583.Left = 0.0!
        Me.Line583.LineWeight = 0!
        Me.Line583.Name = "Line583"
        Me.Line583.Tag = ""
        Me.Line583.Top = 1.291667!
        Me.Line583.Width = 7.458333!
        Me.Line583.X1 = 0.0!
        Me.Line583.X2 = 7.458333!
        Me.Line583.Y1 = 1.291667!
        Me.Line583.Y2 = 1.291667!
        '
        'Text584
        '
        Me.Text584.CanGrow = False
        Me.Text584.DataField = "ProviderType"
        Me.Text584.Height = 0.1666667!
        Me.Text584.Left = 4.78125!
        Me.Text584.Name = "Text584"
        Me.Text584.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text584.Tag = ""
        Me.Text584.Text = "ProviderType"
        Me.Text584.Top = 0.6875!
        Me.Text584.Width = 1.083333!
        '
        'Label585
        '
        Me.Label585.Height = 0.1666667!
        Me.Label585.HyperLink = Nothing
        Me.Label585.Left = 4.03125!
        Me.Label585.Name = "Label585"
        Me.Label585.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label585.Tag = ""
        Me.Label585.Text = "Provider Type:"
        Me.Label585.Top = 0.6875!
        Me.Label585.Width = 0.8333333!
        '
        'Label586
        '
        Me.Label586.Height = 0.1666667!
        Me.Label586.HyperLink = Nothing
        Me.Label586.Left = 2.28125!
        Me.Label586.Name = "Label586"
        Me.Label586.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label586.Tag = ""
        Me.Label586.Text = "Provider ID:"
        Me.Label586.Top = 0.6875!
        Me.Label586.Width = 0.7083333!
        '
        'Text587
        '
        Me.Text587.DataField = "ProviderID"
        Me.Text587.Height = 0.1666667!
        Me.Text587.Left = 2.947917!
        Me.Text587.Name = "Text587"
        Me.Text587.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text587.Tag = ""
        Me.Text587.Text = "ProviderID"
        Me.Text587.Top = 0.6875!
        Me.Text587.Width = 1.03125!
        '
        'Label595
        '
        Me.Label595.Height = 0.2708333!
        Me.Label595.HyperLink = Nothing
        Me.Label595.Left = 1.0!
        Me.Label595.Name = "Label595"
        Me.Label595.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label595.Tag = ""
        Me.Label595.Text = "Parent Only " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sign In This Column"
        Me.Label595.Top = 2.5625!
        Me.Label595.Width = 1.21875!
        '
        'Box445
        '
        Me.Box445.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box445.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Height = 0.02083333!
        Me.Box445.Left = 0.0!
        Me.Box445.Name = "Box445"
        Me.Box445.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box445.Tag = ""
        Me.Box445.Top = 3.0625!
        Me.Box445.Width = 7.458333!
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
        Me.Box593.Top = 2.5625!
        Me.Box593.Width = 7.458333!
        '
        'Line603
        '
        Me.Line603.Height = 0.5!
        Me.Line603.Left = 2.5!
        Me.Line603.LineWeight = 0!
        Me.Line603.Name = "Line603"
        Me.Line603.Tag = ""
        Me.Line603.Top = 2.5625!
        Me.Line603.Width = 0!
        Me.Line603.X1 = 2.5!
        Me.Line603.X2 = 2.5!
        Me.Line603.Y1 = 2.5625!
        Me.Line603.Y2 = 3.0625!
        '
        'Line604
        '
        Me.Line604.Height = 0.5!
        Me.Line604.Left = 4.833333!
        Me.Line604.LineWeight = 0!
        Me.Line604.Name = "Line604"
        Me.Line604.Tag = ""
        Me.Line604.Top = 2.5625!
        Me.Line604.Width = 0!
        Me.Line604.X1 = 4.833333!
        Me.Line604.X2 = 4.833333!
        Me.Line604.Y1 = 2.5625!
        Me.Line604.Y2 = 3.0625!
        '
        'Line606
        '
        Me.Line606.Height = 0.5!
        Me.Line606.Left = 7.0!
        Me.Line606.LineWeight = 0!
        Me.Line606.Name = "Line606"
        Me.Line606.Tag = ""
        Me.Line606.Top = 2.5625!
        Me.Line606.Width = 0!
        Me.Line606.X1 = 7.0!
        Me.Line606.X2 = 7.0!
        Me.Line606.Y1 = 2.5625!
        Me.Line606.Y2 = 3.0625!
        '
        'Line620
        '
        Me.Line620.Height = 0.260417!
        Me.Line620.Left = 0.9166667!
        Me.Line620.LineWeight = 0!
        Me.Line620.Name = "Line620"
        Me.Line620.Tag = ""
        Me.Line620.Top = 2.8125!
        Me.Line620.Width = 0!
        Me.Line620.X1 = 0.9166667!
        Me.Line620.X2 = 0.9166667!
        Me.Line620.Y1 = 2.8125!
        Me.Line620.Y2 = 3.072917!
        '
        'Line621
        '
        Me.Line621.Height = 0.260417!
        Me.Line621.Left = 1.333333!
        Me.Line621.LineWeight = 0!
        Me.Line621.Name = "Line621"
        Me.Line621.Tag = ""
        Me.Line621.Top = 2.8125!
        Me.Line621.Width = 0!
        Me.Line621.X1 = 1.333333!
        Me.Line621.X2 = 1.333333!
        Me.Line621.Y1 = 2.8125!
        Me.Line621.Y2 = 3.072917!
        '
        'Line622
        '
        Me.Line622.Height = 0.260417!
        Me.Line622.Left = 2.875!
        Me.Line622.LineWeight = 0!
        Me.Line622.Name = "Line622"
        Me.Line622.Tag = ""
        Me.Line622.Top = 2.8125!
        Me.Line622.Width = 0!
        Me.Line622.X1 = 2.875!
        Me.Line622.X2 = 2.875!
        Me.Line622.Y1 = 2.8125!
        Me.Line622.Y2 = 3.072917!
        '
        'Line623
        '
        Me.Line623.Height = 0.260417!
        Me.Line623.Left = 3.666667!
        Me.Line623.LineWeight = 0!
        Me.Line623.Name = "Line623"
        Me.Line623.Tag = ""
        Me.Line623.Top = 2.8125!
        Me.Line623.Width = 0!
        Me.Line623.X1 = 3.666667!
        Me.Line623.X2 = 3.666667!
        Me.Line623.Y1 = 2.8125!
        Me.Line623.Y2 = 3.072917!
        '
        'Line624
        '
        Me.Line624.Height = 0.260417!
        Me.Line624.Left = 4.041667!
        Me.Line624.LineWeight = 0!
        Me.Line624.Name = "Line624"
        Me.Line624.Tag = ""
        Me.Line624.Top = 2.8125!
        Me.Line624.Width = 0!
        Me.Line624.X1 = 4.041667!
        Me.Line624.X2 = 4.041667!
        Me.Line624.Y1 = 2.8125!
        Me.Line624.Y2 = 3.072917!
        '
        'Line625
        '
        Me.Line625.Height = 0.260417!
        Me.Line625.Left = 5.25!
        Me.Line625.LineWeight = 0!
        Me.Line625.Name = "Line625"
        Me.Line625.Tag = ""
        Me.Line625.Top = 2.8125!
        Me.Line625.Width = 0!
        Me.Line625.X1 = 5.25!
        Me.Line625.X2 = 5.25!
        Me.Line625.Y1 = 2.8125!
        Me.Line625.Y2 = 3.072917!
        '
        'Line626
        '
        Me.Line626.Height = 0.260417!
        Me.Line626.Left = 6.5!
        Me.Line626.LineWeight = 0!
        Me.Line626.Name = "Line626"
        Me.Line626.Tag = ""
        Me.Line626.Top = 2.8125!
        Me.Line626.Width = 0!
        Me.Line626.X1 = 6.5!
        Me.Line626.X2 = 6.5!
        Me.Line626.Y1 = 2.8125!
        Me.Line626.Y2 = 3.072917!
        '
        'Label670
        '
        Me.Label670.Height = 0.1666667!
        Me.Label670.HyperLink = Nothing
        Me.Label670.Left = 2.28125!
        Me.Label670.Name = "Label670"
        Me.Label670.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label670.Tag = ""
        Me.Label670.Text = "Parent ID:"
        Me.Label670.Top = 1.114583!
        Me.Label670.Width = 0.625!
        '
        'Text671
        '
        Me.Text671.DataField = "FamilyID"
        Me.Text671.Height = 0.1666667!
        Me.Text671.Left = 2.90625!
        Me.Text671.Name = "Text671"
        Me.Text671.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text671.Tag = ""
        Me.Text671.Text = "FamilyID"
        Me.Text671.Top = 1.114583!
        Me.Text671.Width = 1.072917!
        '
        'Text449
        '
        Me.Text449.DataField = "FamilyName"
        Me.Text449.Height = 0.1666667!
        Me.Text449.Left = 0.4583333!
        Me.Text449.Name = "Text449"
        Me.Text449.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text449.Tag = ""
        Me.Text449.Text = "FamilyName"
        Me.Text449.Top = 1.104167!
        Me.Text449.Width = 1.739583!
        '
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 0.04166668!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = "Parent:"
        Me.Label480.Top = 1.104167!
        Me.Label480.Width = 0.4166667!
        '
        'Line672
        '
        Me.Line672.Height = 0.6249997!
        Me.Line672.Left = 4.0!
        Me.Line672.LineWeight = 0!
        Me.Line672.Name = "Line672"
        Me.Line672.Tag = ""
        Me.Line672.Top = 0.6770833!
        Me.Line672.Width = 0!
        Me.Line672.X1 = 4.0!
        Me.Line672.X2 = 4.0!
        Me.Line672.Y1 = 0.6770833!
        Me.Line672.Y2 = 1.302083!
        '
        'Text492
        '
        Me.Text492.DataField = "SpecialistName"
        Me.Text492.Height = 0.1666667!
        Me.Text492.Left = 4.65625!
        Me.Text492.Name = "Text492"
        Me.Text492.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text492.Tag = ""
        Me.Text492.Text = "SpecialistName"
        Me.Text492.Top = 1.104167!
        Me.Text492.Width = 1.208333!
        '
        'Label493
        '
        Me.Label493.Height = 0.1666667!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 4.03125!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Specialist:"
        Me.Label493.Top = 1.104167!
        Me.Label493.Width = 0.6666667!
        '
        'Line673
        '
        Me.Line673.Height = 0.6249997!
        Me.Line673.Left = 5.895833!
        Me.Line673.LineWeight = 0!
        Me.Line673.Name = "Line673"
        Me.Line673.Tag = ""
        Me.Line673.Top = 0.6770833!
        Me.Line673.Width = 0!
        Me.Line673.X1 = 5.895833!
        Me.Line673.X2 = 5.895833!
        Me.Line673.Y1 = 0.6770833!
        Me.Line673.Y2 = 1.302083!
        '
        'Label494
        '
        Me.Label494.Height = 0.1666667!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 5.927083!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Program:"
        Me.Label494.Top = 0.6875!
        Me.Label494.Width = 0.5416667!
        '
        'Text495
        '
        Me.Text495.CanGrow = False
        Me.Text495.DataField = "ProgramDisplay"
        Me.Text495.Height = 0.1666667!
        Me.Text495.Left = 6.458333!
        Me.Text495.Name = "Text495"
        Me.Text495.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text495.Tag = ""
        Me.Text495.Text = "ProgramDisplay"
        Me.Text495.Top = 0.6875!
        Me.Text495.Width = 0.9583333!
        '
        'Line674
        '
        Me.Line674.Height = 0.0!
        Me.Line674.Left = 0.0!
        Me.Line674.LineWeight = 0!
        Me.Line674.Name = "Line674"
        Me.Line674.Tag = ""
        Me.Line674.Top = 2.21!
        Me.Line674.Width = 7.458333!
        Me.Line674.X1 = 0.0!
        Me.Line674.X2 = 7.458333!
        Me.Line674.Y1 = 2.21!
        Me.Line674.Y2 = 2.21!
        '
        'Label709
        '
        Me.Label709.Height = 0.1770833!
        Me.Label709.HyperLink = Nothing
        Me.Label709.Left = 0.04166668!
        Me.Label709.Name = "Label709"
        Me.Label709.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label709.Tag = ""
        Me.Label709.Text = "Schedule Memo:"
        Me.Label709.Top = 2.229167!
        Me.Label709.Width = 0.90625!
        '
        'Text86
        '
        Me.Text86.DataField = "TimeSheetID"
        Me.Text86.Height = 0.1666667!
        Me.Text86.Left = 0.01041667!
        Me.Text86.Name = "Text86"
        Me.Text86.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-siz" &
    "e: 8pt; font-weight: normal; text-align: left"
        Me.Text86.Tag = ""
        Me.Text86.Text = "TimeSheetID"
        Me.Text86.Top = 0.01041667!
        Me.Text86.Width = 1.791667!
        '
        'Label710
        '
        Me.Label710.Height = 0.1666667!
        Me.Label710.HyperLink = Nothing
        Me.Label710.Left = 5.927083!
        Me.Label710.Name = "Label710"
        Me.Label710.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label710.Tag = ""
        Me.Label710.Text = "Pay Actual:"
        Me.Label710.Top = 0.8958333!
        Me.Label710.Width = 0.78125!
        '
        'Label711
        '
        Me.Label711.Height = 0.1666667!
        Me.Label711.HyperLink = Nothing
        Me.Label711.Left = 5.927083!
        Me.Label711.Name = "Label711"
        Me.Label711.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label711.Tag = ""
        Me.Label711.Text = "Pay Enrolled:"
        Me.Label711.Top = 1.104167!
        Me.Label711.Width = 0.78125!
        '
        'Line715
        '
        Me.Line715.Height = 0.260417!
        Me.Line715.Left = 0.4166667!
        Me.Line715.LineWeight = 0!
        Me.Line715.Name = "Line715"
        Me.Line715.Tag = ""
        Me.Line715.Top = 2.8125!
        Me.Line715.Width = 0!
        Me.Line715.X1 = 0.4166667!
        Me.Line715.X2 = 0.4166667!
        Me.Line715.Y1 = 2.8125!
        Me.Line715.Y2 = 3.072917!
        '
        'Line717
        '
        Me.Line717.Height = 0.0!
        Me.Line717.Left = 0.0!
        Me.Line717.LineWeight = 0!
        Me.Line717.Name = "Line717"
        Me.Line717.Tag = ""
        Me.Line717.Top = 2.8!
        Me.Line717.Width = 7.458333!
        Me.Line717.X1 = 0.0!
        Me.Line717.X2 = 7.458333!
        Me.Line717.Y1 = 2.8!
        Me.Line717.Y2 = 2.8!
        '
        'chkPayActual
        '
        Me.chkPayActual.DataField = "PayActual"
        Me.chkPayActual.Height = 0.1660001!
        Me.chkPayActual.Left = 6.708!
        Me.chkPayActual.Name = "chkPayActual"
        Me.chkPayActual.Style = ""
        Me.chkPayActual.Text = ""
        Me.chkPayActual.Top = 0.896!
        Me.chkPayActual.Width = 0.2030001!
        '
        'chkPayEnrolled
        '
        Me.chkPayEnrolled.DataField = "PayEnrolled"
        Me.chkPayEnrolled.Height = 0.1660001!
        Me.chkPayEnrolled.Left = 6.708!
        Me.chkPayEnrolled.Name = "chkPayEnrolled"
        Me.chkPayEnrolled.Style = ""
        Me.chkPayEnrolled.Text = ""
        Me.chkPayEnrolled.Top = 1.104!
        Me.chkPayEnrolled.Width = 0.2030001!
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "Barcode"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.146!
        Me.Barcode1.Left = 0.0!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0.0!
        Me.Barcode1.QuietZoneLeft = 0.0!
        Me.Barcode1.QuietZoneRight = 0.0!
        Me.Barcode1.QuietZoneTop = 0.0!
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.1980001!
        Me.Barcode1.Width = 1.458!
        '
        'Box479
        '
        Me.Box479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Height = 1.1875!
        Me.Box479.Left = 0.0!
        Me.Box479.Name = "Box479"
        Me.Box479.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box479.Tag = ""
        Me.Box479.Top = 1.375!
        Me.Box479.Width = 7.458333!
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label676, Me.Label677, Me.Label721, Me.Label722, Me.Label669, Me.Line675, Me.Line678, Me.Box679, Me.Box680, Me.Line681, Me.Line682, Me.Line683, Me.Label684, Me.Label685, Me.Line686, Me.Line687, Me.Line688, Me.Line689, Me.Line691, Me.Line692, Me.Label693, Me.Label694, Me.Label695, Me.Label696, Me.Label697, Me.Label698, Me.Label699, Me.Label700, Me.Label701, Me.Label702, Me.Line703, Me.Line704})
        Me.ScheduleMonthFooter.Height = 1.5!
        Me.ScheduleMonthFooter.KeepTogether = True
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        Me.ScheduleMonthFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label676
        '
        Me.Label676.Height = 0.1458333!
        Me.Label676.HyperLink = Nothing
        Me.Label676.Left = 0.03125!
        Me.Label676.Name = "Label676"
        Me.Label676.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label676.Tag = ""
        Me.Label676.Text = "Provider Signature:"
        Me.Label676.Top = 0.3333333!
        Me.Label676.Width = 0.8854167!
        '
        'Label677
        '
        Me.Label677.Height = 0.1458333!
        Me.Label677.HyperLink = Nothing
        Me.Label677.Left = 3.739583!
        Me.Label677.Name = "Label677"
        Me.Label677.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label677.Tag = ""
        Me.Label677.Text = "Parent Signature:"
        Me.Label677.Top = 0.3333333!
        Me.Label677.Width = 0.8854167!
        '
        'Label721
        '
        Me.Label721.Height = 0.1458333!
        Me.Label721.HyperLink = Nothing
        Me.Label721.Left = 2.989583!
        Me.Label721.Name = "Label721"
        Me.Label721.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label721.Tag = ""
        Me.Label721.Text = "Date:"
        Me.Label721.Top = 0.3333333!
        Me.Label721.Width = 0.7083333!
        '
        'Label722
        '
        Me.Label722.Height = 0.1458333!
        Me.Label722.HyperLink = Nothing
        Me.Label722.Left = 6.739583!
        Me.Label722.Name = "Label722"
        Me.Label722.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label722.Tag = ""
        Me.Label722.Text = "Date:"
        Me.Label722.Top = 0.3333333!
        Me.Label722.Width = 0.7083333!
        '
        'Label669
        '
        Me.Label669.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label669.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label669.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label669.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label669.Height = 0.6666667!
        Me.Label669.HyperLink = Nothing
        Me.Label669.Left = 0.0!
        Me.Label669.Name = "Label669"
        Me.Label669.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label669.Tag = ""
        Me.Label669.Text = resources.GetString("Label669.Text")
        Me.Label669.Top = 0.0!
        Me.Label669.Width = 7.447917!
        '
        'Line675
        '
        Me.Line675.Height = 0.0!
        Me.Line675.Left = 0.02083333!
        Me.Line675.LineWeight = 0!
        Me.Line675.Name = "Line675"
        Me.Line675.Tag = ""
        Me.Line675.Top = 0.3333333!
        Me.Line675.Width = 7.427083!
        Me.Line675.X1 = 0.02083333!
        Me.Line675.X2 = 7.447917!
        Me.Line675.Y1 = 0.3333333!
        Me.Line675.Y2 = 0.3333333!
        '
        'Line678
        '
        Me.Line678.Height = 0.3333334!
        Me.Line678.Left = 3.697917!
        Me.Line678.LineWeight = 0!
        Me.Line678.Name = "Line678"
        Me.Line678.Tag = ""
        Me.Line678.Top = 0.3333333!
        Me.Line678.Width = 0!
        Me.Line678.X1 = 3.697917!
        Me.Line678.X2 = 3.697917!
        Me.Line678.Y1 = 0.3333333!
        Me.Line678.Y2 = 0.6666667!
        '
        'Box679
        '
        Me.Box679.BackColor = System.Drawing.Color.White
        Me.Box679.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box679.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box679.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box679.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box679.Height = 0.7083333!
        Me.Box679.Left = 0.0!
        Me.Box679.Name = "Box679"
        Me.Box679.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box679.Tag = ""
        Me.Box679.Top = 0.7916667!
        Me.Box679.Width = 5.114583!
        '
        'Box680
        '
        Me.Box680.BackColor = System.Drawing.Color.White
        Me.Box680.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box680.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box680.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box680.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box680.Height = 0.7076389!
        Me.Box680.Left = 5.53125!
        Me.Box680.Name = "Box680"
        Me.Box680.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box680.Tag = ""
        Me.Box680.Top = 0.7916667!
        Me.Box680.Width = 1.916667!
        '
        'Line681
        '
        Me.Line681.Height = 0.0!
        Me.Line681.Left = 0.01041667!
        Me.Line681.LineWeight = 0!
        Me.Line681.Name = "Line681"
        Me.Line681.Tag = ""
        Me.Line681.Top = 0.9791667!
        Me.Line681.Width = 5.104167!
        Me.Line681.X1 = 0.01041667!
        Me.Line681.X2 = 5.114583!
        Me.Line681.Y1 = 0.9791667!
        Me.Line681.Y2 = 0.9791667!
        '
        'Line682
        '
        Me.Line682.Height = 0.0!
        Me.Line682.Left = 0.01041667!
        Me.Line682.LineWeight = 0!
        Me.Line682.Name = "Line682"
        Me.Line682.Tag = ""
        Me.Line682.Top = 1.166667!
        Me.Line682.Width = 5.114583!
        Me.Line682.X1 = 0.01041667!
        Me.Line682.X2 = 5.125!
        Me.Line682.Y1 = 1.166667!
        Me.Line682.Y2 = 1.166667!
        '
        'Line683
        '
        Me.Line683.Height = 0.0!
        Me.Line683.Left = 0.01041667!
        Me.Line683.LineWeight = 0!
        Me.Line683.Name = "Line683"
        Me.Line683.Tag = ""
        Me.Line683.Top = 1.333333!
        Me.Line683.Width = 5.104167!
        Me.Line683.X1 = 0.01041667!
        Me.Line683.X2 = 5.114583!
        Me.Line683.Y1 = 1.333333!
        Me.Line683.Y2 = 1.333333!
        '
        'Label684
        '
        Me.Label684.Height = 0.1458333!
        Me.Label684.HyperLink = Nothing
        Me.Label684.Left = 0.03125!
        Me.Label684.Name = "Label684"
        Me.Label684.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label684.Tag = ""
        Me.Label684.Text = "Calculations:"
        Me.Label684.Top = 0.8125!
        Me.Label684.Width = 0.8854167!
        '
        'Label685
        '
        Me.Label685.Height = 0.1458333!
        Me.Label685.HyperLink = Nothing
        Me.Label685.Left = 1.145833!
        Me.Label685.Name = "Label685"
        Me.Label685.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label685.Tag = ""
        Me.Label685.Text = "Agency Use Only"
        Me.Label685.Top = 0.8125!
        Me.Label685.Width = 0.8854167!
        '
        'Line686
        '
        Me.Line686.Height = 0.6979167!
        Me.Line686.Left = 2.90625!
        Me.Line686.LineWeight = 0!
        Me.Line686.Name = "Line686"
        Me.Line686.Tag = ""
        Me.Line686.Top = 0.8020833!
        Me.Line686.Width = 0!
        Me.Line686.X1 = 2.90625!
        Me.Line686.X2 = 2.90625!
        Me.Line686.Y1 = 0.8020833!
        Me.Line686.Y2 = 1.5!
        '
        'Line687
        '
        Me.Line687.Height = 0.6979167!
        Me.Line687.Left = 3.489583!
        Me.Line687.LineWeight = 0!
        Me.Line687.Name = "Line687"
        Me.Line687.Tag = ""
        Me.Line687.Top = 0.8020833!
        Me.Line687.Width = 0.01041698!
        Me.Line687.X1 = 3.489583!
        Me.Line687.X2 = 3.5!
        Me.Line687.Y1 = 0.8020833!
        Me.Line687.Y2 = 1.5!
        '
        'Line688
        '
        Me.Line688.Height = 0.6979167!
        Me.Line688.Left = 4.0625!
        Me.Line688.LineWeight = 0!
        Me.Line688.Name = "Line688"
        Me.Line688.Tag = ""
        Me.Line688.Top = 0.8020833!
        Me.Line688.Width = 0!
        Me.Line688.X1 = 4.0625!
        Me.Line688.X2 = 4.0625!
        Me.Line688.Y1 = 0.8020833!
        Me.Line688.Y2 = 1.5!
        '
        'Line689
        '
        Me.Line689.Height = 0.6979167!
        Me.Line689.Left = 4.604167!
        Me.Line689.LineWeight = 0!
        Me.Line689.Name = "Line689"
        Me.Line689.Tag = ""
        Me.Line689.Top = 0.8020833!
        Me.Line689.Width = 0!
        Me.Line689.X1 = 4.604167!
        Me.Line689.X2 = 4.604167!
        Me.Line689.Y1 = 0.8020833!
        Me.Line689.Y2 = 1.5!
        '
        'Line691
        '
        Me.Line691.Height = 0.0!
        Me.Line691.Left = 5.53125!
        Me.Line691.LineWeight = 0!
        Me.Line691.Name = "Line691"
        Me.Line691.Tag = ""
        Me.Line691.Top = 1.165972!
        Me.Line691.Width = 1.916667!
        Me.Line691.X1 = 5.53125!
        Me.Line691.X2 = 7.447917!
        Me.Line691.Y1 = 1.165972!
        Me.Line691.Y2 = 1.165972!
        '
        'Line692
        '
        Me.Line692.Height = 0.0!
        Me.Line692.Left = 5.53125!
        Me.Line692.LineWeight = 0!
        Me.Line692.Name = "Line692"
        Me.Line692.Tag = ""
        Me.Line692.Top = 1.332639!
        Me.Line692.Width = 1.927083!
        Me.Line692.X1 = 5.53125!
        Me.Line692.X2 = 7.458333!
        Me.Line692.Y1 = 1.332639!
        Me.Line692.Y2 = 1.332639!
        '
        'Label693
        '
        Me.Label693.Height = 0.1458333!
        Me.Label693.HyperLink = Nothing
        Me.Label693.Left = 2.90625!
        Me.Label693.Name = "Label693"
        Me.Label693.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label693.Tag = ""
        Me.Label693.Text = "PT Hrly"
        Me.Label693.Top = 0.8229167!
        Me.Label693.Width = 0.59375!
        '
        'Label694
        '
        Me.Label694.Height = 0.1458333!
        Me.Label694.HyperLink = Nothing
        Me.Label694.Left = 2.90625!
        Me.Label694.Name = "Label694"
        Me.Label694.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label694.Tag = ""
        Me.Label694.Text = "FT Daily"
        Me.Label694.Top = 1.0!
        Me.Label694.Width = 0.59375!
        '
        'Label695
        '
        Me.Label695.Height = 0.1354167!
        Me.Label695.HyperLink = Nothing
        Me.Label695.Left = 2.90625!
        Me.Label695.Name = "Label695"
        Me.Label695.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label695.Tag = ""
        Me.Label695.Text = "PT Wkly"
        Me.Label695.Top = 1.177083!
        Me.Label695.Width = 0.59375!
        '
        'Label696
        '
        Me.Label696.Height = 0.1458333!
        Me.Label696.HyperLink = Nothing
        Me.Label696.Left = 2.90625!
        Me.Label696.Name = "Label696"
        Me.Label696.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label696.Tag = ""
        Me.Label696.Text = "FT Wkly"
        Me.Label696.Top = 1.333333!
        Me.Label696.Width = 0.59375!
        '
        'Label697
        '
        Me.Label697.Height = 0.1458333!
        Me.Label697.HyperLink = Nothing
        Me.Label697.Left = 4.0625!
        Me.Label697.Name = "Label697"
        Me.Label697.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label697.Tag = ""
        Me.Label697.Text = "PT Mo."
        Me.Label697.Top = 0.8125!
        Me.Label697.Width = 0.5416667!
        '
        'Label698
        '
        Me.Label698.Height = 0.1458333!
        Me.Label698.HyperLink = Nothing
        Me.Label698.Left = 4.145833!
        Me.Label698.Name = "Label698"
        Me.Label698.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label698.Tag = ""
        Me.Label698.Text = "FT Mo."
        Me.Label698.Top = 1.177083!
        Me.Label698.Width = 0.3645833!
        '
        'Label699
        '
        Me.Label699.Height = 0.1458333!
        Me.Label699.HyperLink = Nothing
        Me.Label699.Left = 5.552083!
        Me.Label699.Name = "Label699"
        Me.Label699.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label699.Tag = ""
        Me.Label699.Text = "Ceiling Used:"
        Me.Label699.Top = 0.8125!
        Me.Label699.Width = 0.6354167!
        '
        'Label700
        '
        Me.Label700.Height = 0.1458333!
        Me.Label700.HyperLink = Nothing
        Me.Label700.Left = 5.552083!
        Me.Label700.Name = "Label700"
        Me.Label700.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label700.Tag = ""
        Me.Label700.Text = "Adjusting Factor:"
        Me.Label700.Top = 1.0!
        Me.Label700.Width = 0.78125!
        '
        'Label701
        '
        Me.Label701.Height = 0.1458333!
        Me.Label701.HyperLink = Nothing
        Me.Label701.Left = 5.552083!
        Me.Label701.Name = "Label701"
        Me.Label701.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label701.Tag = ""
        Me.Label701.Text = "Amount Billed:"
        Me.Label701.Top = 1.1875!
        Me.Label701.Width = 0.6666667!
        '
        'Label702
        '
        Me.Label702.Height = 0.125!
        Me.Label702.HyperLink = Nothing
        Me.Label702.Left = 5.552083!
        Me.Label702.Name = "Label702"
        Me.Label702.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label702.Tag = ""
        Me.Label702.Text = "Amount Paid:"
        Me.Label702.Top = 1.354167!
        Me.Label702.Width = 0.6354167!
        '
        'Line703
        '
        Me.Line703.Height = 0.0!
        Me.Line703.Left = 5.53125!
        Me.Line703.LineWeight = 0!
        Me.Line703.Name = "Line703"
        Me.Line703.Tag = ""
        Me.Line703.Top = 0.9791667!
        Me.Line703.Width = 1.927083!
        Me.Line703.X1 = 5.53125!
        Me.Line703.X2 = 7.458333!
        Me.Line703.Y1 = 0.9791667!
        Me.Line703.Y2 = 0.9791667!
        '
        'Line704
        '
        Me.Line704.Height = 0.7083333!
        Me.Line704.Left = 6.489583!
        Me.Line704.LineWeight = 0!
        Me.Line704.Name = "Line704"
        Me.Line704.Tag = ""
        Me.Line704.Top = 0.7916667!
        Me.Line704.Width = 0!
        Me.Line704.X1 = 6.489583!
        Me.Line704.X2 = 6.489583!
        Me.Line704.Y1 = 0.7916667!
        Me.Line704.Y2 = 1.5!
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
        'AttendanceSheetReport_OBLATIX
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREREPOR" &
    "TS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_Default]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.45!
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
        Me.Sections.Add(Me.Detail)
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "He" &
            "ading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DayOfWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Memo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text456, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text463, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text453, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label708, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text450, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text451, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text452, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text454, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text455, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text458, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text459, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text460, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text461, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text462, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text584, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text449, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text495, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label709, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label710, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label711, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPayActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPayEnrolled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label677, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label721, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label722, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label684, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label685, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label693, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label694, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label695, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label696, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label697, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label698, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label699, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label700, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label701, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label702, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
