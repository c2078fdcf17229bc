Partial Public Class AttendanceSheetReport_MIVORIA_MonthlySignature
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_MIVORIA_MonthlySignature))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtDayOfMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line419 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box702 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.DayOfWeek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line675 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.AttendanceSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text680 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text446 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text488 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text671 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label670 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label586 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text587 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text495 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box700 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtReceivedBy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line476 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line477 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box478 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line482 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label483 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text581 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label582 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box588 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label589 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label592 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box593 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label610 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label611 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label613 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label615 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line620 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line621 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line623 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line626 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line676 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line679 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line693 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line698 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.AttendanceSheetIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Box699 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label633 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label634 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label638 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label639 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label640 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label641 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line642 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line643 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line644 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line646 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line647 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line648 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label650 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label651 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label652 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label672 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box673 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line691 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label694 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label696 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label697 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleMonth = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DayOfWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text680, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label639, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label640, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label641, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label651, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label652, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label666, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label672, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label694, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label696, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label697, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDayOfMonth, Me.Line414, Me.Line415, Me.Line419, Me.Line420, Me.Line422, Me.txtCalendarDate, Me.txtHasService, Me.Line630, Me.Box702, Me.DayOfWeek, Me.Box325})
        Me.Detail.Height = 0.1666667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtDayOfMonth
        '
        Me.txtDayOfMonth.DataField = "CalendarDate"
        Me.txtDayOfMonth.Height = 0.1666667!
        Me.txtDayOfMonth.Left = 0.0!
        Me.txtDayOfMonth.Name = "txtDayOfMonth"
        Me.txtDayOfMonth.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtDayOfMonth.Tag = ""
        Me.txtDayOfMonth.Text = "=Format$([CalendarDate],""mm/dd/yy"")"
        Me.txtDayOfMonth.Top = 0.0!
        Me.txtDayOfMonth.Width = 0.5416667!
        '
        'Line414
        '
        Me.Line414.Height = 0.1666667!
        Me.Line414.Left = 0.875!
        Me.Line414.LineWeight = 0.0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0.0!
        Me.Line414.Width = 0.0!
        Me.Line414.X1 = 0.875!
        Me.Line414.X2 = 0.875!
        Me.Line414.Y1 = 0.0!
        Me.Line414.Y2 = 0.1666667!
        '
        'Line415
        '
        Me.Line415.Height = 0.1666667!
        Me.Line415.Left = 1.708333!
        Me.Line415.LineWeight = 0.0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0.0!
        Me.Line415.Width = 0.0!
        Me.Line415.X1 = 1.708333!
        Me.Line415.X2 = 1.708333!
        Me.Line415.Y1 = 0.0!
        Me.Line415.Y2 = 0.1666667!
        '
        'Line419
        '
        Me.Line419.Height = 0.1666667!
        Me.Line419.Left = 2.552083!
        Me.Line419.LineWeight = 0.0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0.0!
        Me.Line419.Width = 0.0!
        Me.Line419.X1 = 2.552083!
        Me.Line419.X2 = 2.552083!
        Me.Line419.Y1 = 0.0!
        Me.Line419.Y2 = 0.1666667!
        '
        'Line420
        '
        Me.Line420.Height = 0.1666667!
        Me.Line420.Left = 3.395833!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0.0!
        Me.Line420.Width = 0.0!
        Me.Line420.X1 = 3.395833!
        Me.Line420.X2 = 3.395833!
        Me.Line420.Y1 = 0.0!
        Me.Line420.Y2 = 0.1666667!
        '
        'Line422
        '
        Me.Line422.Height = 0.1666667!
        Me.Line422.Left = 6.582639!
        Me.Line422.LineWeight = 0.0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0.0!
        Me.Line422.Width = 0.0!
        Me.Line422.X1 = 6.582639!
        Me.Line422.X2 = 6.582639!
        Me.Line422.Y1 = 0.0!
        Me.Line422.Y2 = 0.1666667!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 4.708333!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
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
        Me.txtHasService.Left = 5.416667!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.0!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'Line630
        '
        Me.Line630.Height = 0.1666667!
        Me.Line630.Left = 4.25!
        Me.Line630.LineWeight = 0.0!
        Me.Line630.Name = "Line630"
        Me.Line630.Tag = ""
        Me.Line630.Top = 0.0!
        Me.Line630.Width = 0.0!
        Me.Line630.X1 = 4.25!
        Me.Line630.X2 = 4.25!
        Me.Line630.Y1 = 0.0!
        Me.Line630.Y2 = 0.1666667!
        '
        'Box702
        '
        Me.Box702.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box702.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box702.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box702.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box702.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box702.Height = 0.1666667!
        Me.Box702.Left = 6.583333!
        Me.Box702.Name = "Box702"
        Me.Box702.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box702.Tag = ""
        Me.Box702.Top = 0.0!
        Me.Box702.Width = 0.9166667!
        '
        'DayOfWeek
        '
        Me.DayOfWeek.DataField = "DayOfWeek"
        Me.DayOfWeek.Height = 0.1666667!
        Me.DayOfWeek.Left = 0.5416667!
        Me.DayOfWeek.Name = "DayOfWeek"
        Me.DayOfWeek.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.DayOfWeek.Tag = ""
        Me.DayOfWeek.Text = "DayOfWeek"
        Me.DayOfWeek.Top = 0.0!
        Me.DayOfWeek.Width = 0.3229167!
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
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0.0!
        Me.Box325.Width = 7.5!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761, Me.Line675})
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
        Me.ProviderName.Left = 0.16!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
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
        'Line675
        '
        Me.Line675.Height = 0.2604167!
        Me.Line675.Left = 0.0!
        Me.Line675.LineWeight = 0.0!
        Me.Line675.Name = "Line675"
        Me.Line675.Tag = ""
        Me.Line675.Top = 0.0!
        Me.Line675.Width = 0.0!
        Me.Line675.X1 = 0.0!
        Me.Line675.X2 = 0.0!
        Me.Line675.Y1 = 0.0!
        Me.Line675.Y2 = 0.2604167!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'AttendanceSheetIDHeader
        '
        Me.AttendanceSheetIDHeader.CanGrow = False
        Me.AttendanceSheetIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text680, Me.Text446, Me.Text447, Me.Label494, Me.Label480, Me.Label481, Me.Label484, Me.Text488, Me.Label487, Me.Text671, Me.Label670, Me.Label586, Me.Text587, Me.Text495, Me.Box530, Me.Box700, Me.txtReceivedBy, Me.Text579, Me.Text575, Me.Text442, Me.Text448, Me.Text449, Me.Text450, Me.Text451, Me.Text452, Me.Text453, Me.Text454, Me.Text455, Me.Text456, Me.Text457, Me.Text458, Me.Text459, Me.Text460, Me.Text461, Me.Text462, Me.Text463, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Text471, Me.Label472, Me.Label474, Me.Line476, Me.Line477, Me.Box478, Me.Box479, Me.Line482, Me.Label483, Me.Label496, Me.Label497, Me.Line498, Me.Line499, Me.Line500, Me.Line501, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Line506, Me.Text573, Me.Text574, Me.Text581, Me.Label582, Me.Box588, Me.Label589, Me.Label592, Me.Box593, Me.Label607, Me.Label608, Me.Label610, Me.Label611, Me.Label613, Me.Label614, Me.Label615, Me.Line620, Me.Line621, Me.Line623, Me.Line626, Me.Line676, Me.Line679, Me.Text86, Me.Line693, Me.Line698, Me.Barcode1})
        Me.AttendanceSheetIDHeader.DataField = "TimeSheetID"
        Me.AttendanceSheetIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.AttendanceSheetIDHeader.Height = 2.772222!
        Me.AttendanceSheetIDHeader.Name = "AttendanceSheetIDHeader"
        '
        'Text680
        '
        Me.Text680.DataField = "=[ProviderCity] + "", "" + [ProviderState] + "" "" + [ProviderZipCode]"
        Me.Text680.Height = 0.1666667!
        Me.Text680.Left = 0.5416667!
        Me.Text680.Name = "Text680"
        Me.Text680.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.Text680.Tag = ""
        Me.Text680.Text = "=[ProviderCity] & "", "" & [ProviderState] & ""  "" & [ProviderZipCode]"
        Me.Text680.Top = 1.416667!
        Me.Text680.Width = 2.875!
        '
        'Text446
        '
        Me.Text446.DataField = "=[ProviderAddress1] + "" "" + [ProviderAddress2]"
        Me.Text446.Height = 0.1666667!
        Me.Text446.Left = 0.5416667!
        Me.Text446.Name = "Text446"
        Me.Text446.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text446.Tag = ""
        Me.Text446.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.Text446.Top = 1.207639!
        Me.Text446.Width = 2.875!
        '
        'Text447
        '
        Me.Text447.DataField = "ProviderName"
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 0.594!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text447.Tag = ""
        Me.Text447.Text = "ProviderName"
        Me.Text447.Top = 1.0!
        Me.Text447.Width = 2.822667!
        '
        'Label494
        '
        Me.Label494.Height = 0.1666667!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 3.5!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Program:"
        Me.Label494.Top = 1.416667!
        Me.Label494.Width = 0.5416667!
        '
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 3.5!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = "Parent:"
        Me.Label480.Top = 1.207639!
        Me.Label480.Width = 0.4166667!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 3.5!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child:"
        Me.Label481.Top = 1.0!
        Me.Label481.Width = 0.3958333!
        '
        'Label484
        '
        Me.Label484.Height = 0.1666667!
        Me.Label484.HyperLink = Nothing
        Me.Label484.Left = 5.208333!
        Me.Label484.Name = "Label484"
        Me.Label484.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label484.Tag = ""
        Me.Label484.Text = "Age:"
        Me.Label484.Top = 1.0!
        Me.Label484.Width = 0.2909722!
        '
        'Text488
        '
        Me.Text488.DataField = "ChildID"
        Me.Text488.Height = 0.125!
        Me.Text488.Left = 6.75!
        Me.Text488.Name = "Text488"
        Me.Text488.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text488.Tag = ""
        Me.Text488.Text = "ChildID"
        Me.Text488.Top = 1.0!
        Me.Text488.Width = 0.75!
        '
        'Label487
        '
        Me.Label487.Height = 0.1666667!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 6.208333!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label487.Tag = ""
        Me.Label487.Text = "Child ID:"
        Me.Label487.Top = 1.0!
        Me.Label487.Width = 0.5416667!
        '
        'Text671
        '
        Me.Text671.DataField = "FamilyID"
        Me.Text671.Height = 0.1666667!
        Me.Text671.Left = 6.833333!
        Me.Text671.Name = "Text671"
        Me.Text671.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text671.Tag = ""
        Me.Text671.Text = "FamilyID"
        Me.Text671.Top = 1.208333!
        Me.Text671.Width = 0.6666667!
        '
        'Label670
        '
        Me.Label670.Height = 0.1666667!
        Me.Label670.HyperLink = Nothing
        Me.Label670.Left = 6.208333!
        Me.Label670.Name = "Label670"
        Me.Label670.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label670.Tag = ""
        Me.Label670.Text = "Family ID:"
        Me.Label670.Top = 1.208333!
        Me.Label670.Width = 0.6041667!
        '
        'Label586
        '
        Me.Label586.Height = 0.1666667!
        Me.Label586.HyperLink = Nothing
        Me.Label586.Left = 6.208333!
        Me.Label586.Name = "Label586"
        Me.Label586.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label586.Tag = ""
        Me.Label586.Text = "Provider ID:"
        Me.Label586.Top = 1.416667!
        Me.Label586.Width = 0.7083333!
        '
        'Text587
        '
        Me.Text587.DataField = "ProviderID"
        Me.Text587.Height = 0.1666667!
        Me.Text587.Left = 6.916667!
        Me.Text587.Name = "Text587"
        Me.Text587.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text587.Tag = ""
        Me.Text587.Text = "ProviderID"
        Me.Text587.Top = 1.416667!
        Me.Text587.Width = 0.5833333!
        '
        'Text495
        '
        Me.Text495.DataField = "ProgramDisplay"
        Me.Text495.Height = 0.1666667!
        Me.Text495.Left = 4.020833!
        Me.Text495.Name = "Text495"
        Me.Text495.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text495.Tag = ""
        Me.Text495.Text = "ProgramDisplay"
        Me.Text495.Top = 1.416667!
        Me.Text495.Width = 2.104167!
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.6145833!
        Me.Box530.Left = -1.862645E-09!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.9670001!
        Me.Box530.Width = 7.5!
        '
        'Box700
        '
        Me.Box700.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box700.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box700.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box700.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box700.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box700.Height = 0.2097222!
        Me.Box700.Left = 6.583333!
        Me.Box700.Name = "Box700"
        Me.Box700.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box700.Tag = ""
        Me.Box700.Top = 2.5625!
        Me.Box700.Width = 0.9166667!
        '
        'txtReceivedBy
        '
        Me.txtReceivedBy.DataField = "ReceivedBy"
        Me.txtReceivedBy.Height = 0.2083333!
        Me.txtReceivedBy.Left = 0.0!
        Me.txtReceivedBy.Name = "txtReceivedBy"
        Me.txtReceivedBy.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtReceivedBy.Tag = ""
        Me.txtReceivedBy.Text = "=""Must Be Received by:  "" & Forms!frptTimeSheet!txtDueDate"
        Me.txtReceivedBy.Top = 0.4166667!
        Me.txtReceivedBy.Width = 7.5!
        '
        'Text579
        '
        Me.Text579.DataField = "AgencyName"
        Me.Text579.Height = 0.2916667!
        Me.Text579.Left = 0.0!
        Me.Text579.Name = "Text579"
        Me.Text579.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: center; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text579.Tag = ""
        Me.Text579.Text = "AgencyName"
        Me.Text579.Top = 0.0!
        Me.Text579.Width = 7.5!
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
        Me.Text575.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.Text575.Top = 0.4583333!
        Me.Text575.Width = 1.916667!
        '
        'Text442
        '
        Me.Text442.DataField = "=[FullMonthName] + "" "" + [ScheduleYear]"
        Me.Text442.Height = 0.2708333!
        Me.Text442.Left = 0.0!
        Me.Text442.Name = "Text442"
        Me.Text442.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: center; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text442.Tag = ""
        Me.Text442.Text = "=[FullMonthName] & "" "" & DatePart(""yyyy"",[CalendarDate])"
        Me.Text442.Top = 0.1979167!
        Me.Text442.Width = 7.5!
        '
        'Text448
        '
        Me.Text448.DataField = "ChildName"
        Me.Text448.Height = 0.1666667!
        Me.Text448.Left = 3.854167!
        Me.Text448.Name = "Text448"
        Me.Text448.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text448.Tag = ""
        Me.Text448.Text = "=FixName([ChildFirstName],[ChildLastName],2)"
        Me.Text448.Top = 1.0!
        Me.Text448.Width = 1.229167!
        '
        'Text449
        '
        Me.Text449.DataField = "FamilyName"
        Me.Text449.Height = 0.1666667!
        Me.Text449.Left = 3.90625!
        Me.Text449.Name = "Text449"
        Me.Text449.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text449.Tag = ""
        Me.Text449.Text = "=FixName([FamilyFirstName],[FamilyLastName],2)"
        Me.Text449.Top = 1.207639!
        Me.Text449.Width = 2.216667!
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
        Me.Text450.Top = 1.864583!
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
        Me.Text451.Top = 2.197917!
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
        Me.Text452.Top = 1.864583!
        Me.Text452.Width = 0.875!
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
        Me.Text453.Top = 2.197917!
        Me.Text453.Width = 0.875!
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
        Me.Text454.Top = 1.864583!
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
        Me.Text455.Top = 2.197917!
        Me.Text455.Width = 0.875!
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
        Me.Text456.Top = 1.864583!
        Me.Text456.Width = 0.875!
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
        Me.Text457.Top = 1.864583!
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
        Me.Text458.Top = 2.197917!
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
        Me.Text459.Top = 1.864583!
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
        Me.Text460.Top = 2.197917!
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
        Me.Text461.Top = 1.864583!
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
        Me.Text462.Top = 2.197917!
        Me.Text462.Width = 0.875!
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
        Me.Text463.Top = 2.197917!
        Me.Text463.Width = 0.875!
        '
        'Label464
        '
        Me.Label464.Height = 0.1666667!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 2.0!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label464.Tag = ""
        Me.Label464.Text = "MON"
        Me.Label464.Top = 1.677083!
        Me.Label464.Width = 0.9166667!
        '
        'Label465
        '
        Me.Label465.Height = 0.1666667!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 2.916667!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label465.Tag = ""
        Me.Label465.Text = "TUES"
        Me.Label465.Top = 1.677083!
        Me.Label465.Width = 0.9166667!
        '
        'Label466
        '
        Me.Label466.Height = 0.1666667!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 3.833333!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label466.Tag = ""
        Me.Label466.Text = "WED"
        Me.Label466.Top = 1.677083!
        Me.Label466.Width = 0.9166667!
        '
        'Label467
        '
        Me.Label467.Height = 0.1666667!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 4.75!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label467.Tag = ""
        Me.Label467.Text = "THU"
        Me.Label467.Top = 1.677083!
        Me.Label467.Width = 0.9166667!
        '
        'Label468
        '
        Me.Label468.Height = 0.1666667!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 5.666667!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label468.Tag = ""
        Me.Label468.Text = "FRI"
        Me.Label468.Top = 1.677083!
        Me.Label468.Width = 0.9166667!
        '
        'Label469
        '
        Me.Label469.Height = 0.1666667!
        Me.Label469.HyperLink = Nothing
        Me.Label469.Left = 6.583333!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label469.Tag = ""
        Me.Label469.Text = "SAT"
        Me.Label469.Top = 1.677083!
        Me.Label469.Width = 0.9166667!
        '
        'Label470
        '
        Me.Label470.Height = 0.1666667!
        Me.Label470.HyperLink = Nothing
        Me.Label470.Left = 1.083333!
        Me.Label470.Name = "Label470"
        Me.Label470.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label470.Tag = ""
        Me.Label470.Text = "SUN"
        Me.Label470.Top = 1.677083!
        Me.Label470.Width = 0.9166667!
        '
        'Text471
        '
        Me.Text471.DataField = "ChildAge"
        Me.Text471.Height = 0.1666667!
        Me.Text471.Left = 5.458333!
        Me.Text471.Name = "Text471"
        Me.Text471.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text471.Tag = ""
        Me.Text471.Text = "ChildAge"
        Me.Text471.Top = 1.0!
        Me.Text471.Width = 0.6618056!
        '
        'Label472
        '
        Me.Label472.Height = 0.1666667!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 0.04166667!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Provider:"
        Me.Label472.Top = 1.0!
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
        Me.Line476.Left = 3.458333!
        Me.Line476.LineWeight = 0.0!
        Me.Line476.Name = "Line476"
        Me.Line476.Tag = ""
        Me.Line476.Top = 1.166667!
        Me.Line476.Width = 4.041667!
        Me.Line476.X1 = 3.458333!
        Me.Line476.X2 = 7.5!
        Me.Line476.Y1 = 1.166667!
        Me.Line476.Y2 = 1.166667!
        '
        'Line477
        '
        Me.Line477.Height = 0.0!
        Me.Line477.Left = 3.458333!
        Me.Line477.LineWeight = 0.0!
        Me.Line477.Name = "Line477"
        Me.Line477.Tag = ""
        Me.Line477.Top = 1.375!
        Me.Line477.Width = 4.041667!
        Me.Line477.X1 = 3.458333!
        Me.Line477.X2 = 7.5!
        Me.Line477.Y1 = 1.375!
        Me.Line477.Y2 = 1.375!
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
        Me.Box478.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box478.Tag = ""
        Me.Box478.Top = 1.666667!
        Me.Box478.Width = 7.5!
        '
        'Box479
        '
        Me.Box479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Height = 0.8333333!
        Me.Box479.Left = 0.0!
        Me.Box479.Name = "Box479"
        Me.Box479.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box479.Tag = ""
        Me.Box479.Top = 1.666667!
        Me.Box479.Width = 7.5!
        '
        'Line482
        '
        Me.Line482.Height = 0.614583!
        Me.Line482.Left = 3.457639!
        Me.Line482.LineWeight = 0.0!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 0.96875!
        Me.Line482.Width = 0.0!
        Me.Line482.X1 = 3.457639!
        Me.Line482.X2 = 3.457639!
        Me.Line482.Y1 = 0.96875!
        Me.Line482.Y2 = 1.583333!
        '
        'Label483
        '
        Me.Label483.Height = 0.1666667!
        Me.Label483.HyperLink = Nothing
        Me.Label483.Left = 0.04166667!
        Me.Label483.Name = "Label483"
        Me.Label483.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label483.Tag = ""
        Me.Label483.Text = "Address:"
        Me.Label483.Top = 1.208333!
        Me.Label483.Width = 0.5520833!
        '
        'Label496
        '
        Me.Label496.Height = 0.1666667!
        Me.Label496.HyperLink = Nothing
        Me.Label496.Left = 0.04166667!
        Me.Label496.Name = "Label496"
        Me.Label496.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label496.Tag = ""
        Me.Label496.Text = "Regular Schedule"
        Me.Label496.Top = 1.927083!
        Me.Label496.Width = 0.9583333!
        '
        'Label497
        '
        Me.Label497.Height = 0.1666667!
        Me.Label497.HyperLink = Nothing
        Me.Label497.Left = 0.04166667!
        Me.Label497.Name = "Label497"
        Me.Label497.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label497.Tag = ""
        Me.Label497.Text = "Vacation Schedule"
        Me.Label497.Top = 2.260417!
        Me.Label497.Width = 0.9583333!
        '
        'Line498
        '
        Me.Line498.Height = 0.0!
        Me.Line498.Left = 0.0!
        Me.Line498.LineWeight = 0.0!
        Me.Line498.Name = "Line498"
        Me.Line498.Tag = ""
        Me.Line498.Top = 2.177083!
        Me.Line498.Width = 7.5!
        Me.Line498.X1 = 0.0!
        Me.Line498.X2 = 7.5!
        Me.Line498.Y1 = 2.177083!
        Me.Line498.Y2 = 2.177083!
        '
        'Line499
        '
        Me.Line499.Height = 0.0!
        Me.Line499.Left = 0.0!
        Me.Line499.LineWeight = 0.0!
        Me.Line499.Name = "Line499"
        Me.Line499.Tag = ""
        Me.Line499.Top = 1.864583!
        Me.Line499.Width = 7.5!
        Me.Line499.X1 = 0.0!
        Me.Line499.X2 = 7.5!
        Me.Line499.Y1 = 1.864583!
        Me.Line499.Y2 = 1.864583!
        '
        'Line500
        '
        Me.Line500.Height = 0.833333!
        Me.Line500.Left = 1.083333!
        Me.Line500.LineWeight = 0.0!
        Me.Line500.Name = "Line500"
        Me.Line500.Tag = ""
        Me.Line500.Top = 1.666667!
        Me.Line500.Width = 0.0!
        Me.Line500.X1 = 1.083333!
        Me.Line500.X2 = 1.083333!
        Me.Line500.Y1 = 1.666667!
        Me.Line500.Y2 = 2.5!
        '
        'Line501
        '
        Me.Line501.Height = 0.833333!
        Me.Line501.Left = 2.0!
        Me.Line501.LineWeight = 0.0!
        Me.Line501.Name = "Line501"
        Me.Line501.Tag = ""
        Me.Line501.Top = 1.666667!
        Me.Line501.Width = 0.0!
        Me.Line501.X1 = 2.0!
        Me.Line501.X2 = 2.0!
        Me.Line501.Y1 = 1.666667!
        Me.Line501.Y2 = 2.5!
        '
        'Line502
        '
        Me.Line502.Height = 0.833333!
        Me.Line502.Left = 2.916667!
        Me.Line502.LineWeight = 0.0!
        Me.Line502.Name = "Line502"
        Me.Line502.Tag = ""
        Me.Line502.Top = 1.666667!
        Me.Line502.Width = 0.0!
        Me.Line502.X1 = 2.916667!
        Me.Line502.X2 = 2.916667!
        Me.Line502.Y1 = 1.666667!
        Me.Line502.Y2 = 2.5!
        '
        'Line503
        '
        Me.Line503.Height = 0.833333!
        Me.Line503.Left = 3.833333!
        Me.Line503.LineWeight = 0.0!
        Me.Line503.Name = "Line503"
        Me.Line503.Tag = ""
        Me.Line503.Top = 1.666667!
        Me.Line503.Width = 0.0!
        Me.Line503.X1 = 3.833333!
        Me.Line503.X2 = 3.833333!
        Me.Line503.Y1 = 1.666667!
        Me.Line503.Y2 = 2.5!
        '
        'Line504
        '
        Me.Line504.Height = 0.833333!
        Me.Line504.Left = 4.75!
        Me.Line504.LineWeight = 0.0!
        Me.Line504.Name = "Line504"
        Me.Line504.Tag = ""
        Me.Line504.Top = 1.666667!
        Me.Line504.Width = 0.0!
        Me.Line504.X1 = 4.75!
        Me.Line504.X2 = 4.75!
        Me.Line504.Y1 = 1.666667!
        Me.Line504.Y2 = 2.5!
        '
        'Line505
        '
        Me.Line505.Height = 0.833333!
        Me.Line505.Left = 5.666667!
        Me.Line505.LineWeight = 0.0!
        Me.Line505.Name = "Line505"
        Me.Line505.Tag = ""
        Me.Line505.Top = 1.666667!
        Me.Line505.Width = 0.0!
        Me.Line505.X1 = 5.666667!
        Me.Line505.X2 = 5.666667!
        Me.Line505.Y1 = 1.666667!
        Me.Line505.Y2 = 2.5!
        '
        'Line506
        '
        Me.Line506.Height = 0.833333!
        Me.Line506.Left = 6.583333!
        Me.Line506.LineWeight = 0.0!
        Me.Line506.Name = "Line506"
        Me.Line506.Tag = ""
        Me.Line506.Top = 1.666667!
        Me.Line506.Width = 0.0!
        Me.Line506.X1 = 6.583333!
        Me.Line506.X2 = 6.583333!
        Me.Line506.Y1 = 1.666667!
        Me.Line506.Y2 = 2.5!
        '
        'Text573
        '
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.1458333!
        Me.Text573.Left = 5.583333!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: right; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 0.1666667!
        Me.Text573.Width = 1.916667!
        '
        'Text574
        '
        Me.Text574.DataField = "AgencyCityStateZip"
        Me.Text574.Height = 0.1458333!
        Me.Text574.Left = 5.583333!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: right; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.Text574.Tag = ""
        Me.Text574.Text = "=FixCityStateZip([AgencyCity],[AgencyState],[AgencyZipCode])"
        Me.Text574.Top = 0.3125!
        Me.Text574.Width = 1.916667!
        '
        'Text581
        '
        Me.Text581.DataField = "ProviderAPID"
        Me.Text581.Height = 0.1666667!
        Me.Text581.Left = 4.166667!
        Me.Text581.Name = "Text581"
        Me.Text581.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text581.Tag = ""
        Me.Text581.Text = "ProviderAPID"
        Me.Text581.Top = 0.0!
        Me.Text581.Visible = False
        Me.Text581.Width = 1.541667!
        '
        'Label582
        '
        Me.Label582.Height = 0.1666667!
        Me.Label582.HyperLink = Nothing
        Me.Label582.Left = 5.833333!
        Me.Label582.Name = "Label582"
        Me.Label582.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label582.Tag = ""
        Me.Label582.Text = "Provider APID:"
        Me.Label582.Top = 0.0!
        Me.Label582.Visible = False
        Me.Label582.Width = 0.875!
        '
        'Box588
        '
        Me.Box588.BackColor = System.Drawing.Color.White
        Me.Box588.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Height = 0.375!
        Me.Box588.Left = 0.0!
        Me.Box588.Name = "Box588"
        Me.Box588.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box588.Tag = ""
        Me.Box588.Top = 0.1666667!
        Me.Box588.Width = 1.875!
        '
        'Label589
        '
        Me.Label589.Height = 0.15625!
        Me.Label589.HyperLink = Nothing
        Me.Label589.Left = 0.01041667!
        Me.Label589.Name = "Label589"
        Me.Label589.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label589.Tag = ""
        Me.Label589.Text = "For office use only"
        Me.Label589.Top = 0.1770833!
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
        'Box593
        '
        Me.Box593.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Height = 0.2083333!
        Me.Box593.Left = 0.0!
        Me.Box593.Name = "Box593"
        Me.Box593.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box593.Tag = ""
        Me.Box593.Top = 2.5625!
        Me.Box593.Width = 7.5!
        '
        'Label607
        '
        Me.Label607.Height = 0.1666667!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 0.0!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label607.Tag = ""
        Me.Label607.Text = "DATE"
        Me.Label607.Top = 2.583333!
        Me.Label607.Width = 0.5833333!
        '
        'Label608
        '
        Me.Label608.Height = 0.1666667!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 0.9166667!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label608.Tag = ""
        Me.Label608.Text = "Time In"
        Me.Label608.Top = 2.583333!
        Me.Label608.Width = 0.75!
        '
        'Label610
        '
        Me.Label610.Height = 0.1666667!
        Me.Label610.HyperLink = Nothing
        Me.Label610.Left = 3.447917!
        Me.Label610.Name = "Label610"
        Me.Label610.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label610.Tag = ""
        Me.Label610.Text = "Time Out"
        Me.Label610.Top = 2.583333!
        Me.Label610.Width = 0.75!
        '
        'Label611
        '
        Me.Label611.Height = 0.1666667!
        Me.Label611.HyperLink = Nothing
        Me.Label611.Left = 4.291667!
        Me.Label611.Name = "Label611"
        Me.Label611.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label611.Tag = ""
        Me.Label611.Text = "Reason for Absence"
        Me.Label611.Top = 2.583333!
        Me.Label611.Width = 2.239583!
        '
        'Label613
        '
        Me.Label613.Height = 0.1666667!
        Me.Label613.HyperLink = Nothing
        Me.Label613.Left = 6.620139!
        Me.Label613.Name = "Label613"
        Me.Label613.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label613.Tag = ""
        Me.Label613.Text = "OFFICE USE"
        Me.Label613.Top = 2.583333!
        Me.Label613.Width = 0.84375!
        '
        'Label614
        '
        Me.Label614.Height = 0.1666667!
        Me.Label614.HyperLink = Nothing
        Me.Label614.Left = 1.75!
        Me.Label614.Name = "Label614"
        Me.Label614.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label614.Tag = ""
        Me.Label614.Text = "Time Out"
        Me.Label614.Top = 2.583333!
        Me.Label614.Width = 0.75!
        '
        'Label615
        '
        Me.Label615.Height = 0.1666667!
        Me.Label615.HyperLink = Nothing
        Me.Label615.Left = 2.59375!
        Me.Label615.Name = "Label615"
        Me.Label615.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label615.Tag = ""
        Me.Label615.Text = "Time In"
        Me.Label615.Top = 2.583333!
        Me.Label615.Width = 0.75!
        '
        'Line620
        '
        Me.Line620.Height = 0.209722!
        Me.Line620.Left = 0.875!
        Me.Line620.LineWeight = 0.0!
        Me.Line620.Name = "Line620"
        Me.Line620.Tag = ""
        Me.Line620.Top = 2.5625!
        Me.Line620.Width = 0.0!
        Me.Line620.X1 = 0.875!
        Me.Line620.X2 = 0.875!
        Me.Line620.Y1 = 2.5625!
        Me.Line620.Y2 = 2.772222!
        '
        'Line621
        '
        Me.Line621.Height = 0.209722!
        Me.Line621.Left = 1.708333!
        Me.Line621.LineWeight = 0.0!
        Me.Line621.Name = "Line621"
        Me.Line621.Tag = ""
        Me.Line621.Top = 2.5625!
        Me.Line621.Width = 0.0!
        Me.Line621.X1 = 1.708333!
        Me.Line621.X2 = 1.708333!
        Me.Line621.Y1 = 2.5625!
        Me.Line621.Y2 = 2.772222!
        '
        'Line623
        '
        Me.Line623.Height = 0.209722!
        Me.Line623.Left = 3.395833!
        Me.Line623.LineWeight = 0.0!
        Me.Line623.Name = "Line623"
        Me.Line623.Tag = ""
        Me.Line623.Top = 2.5625!
        Me.Line623.Width = 0.0!
        Me.Line623.X1 = 3.395833!
        Me.Line623.X2 = 3.395833!
        Me.Line623.Y1 = 2.5625!
        Me.Line623.Y2 = 2.772222!
        '
        'Line626
        '
        Me.Line626.Height = 0.209722!
        Me.Line626.Left = 6.582639!
        Me.Line626.LineWeight = 0.0!
        Me.Line626.Name = "Line626"
        Me.Line626.Tag = ""
        Me.Line626.Top = 2.5625!
        Me.Line626.Width = 0.0!
        Me.Line626.X1 = 6.582639!
        Me.Line626.X2 = 6.582639!
        Me.Line626.Y1 = 2.5625!
        Me.Line626.Y2 = 2.772222!
        '
        'Line676
        '
        Me.Line676.Height = 0.209722!
        Me.Line676.Left = 4.25!
        Me.Line676.LineWeight = 0.0!
        Me.Line676.Name = "Line676"
        Me.Line676.Tag = ""
        Me.Line676.Top = 2.5625!
        Me.Line676.Width = 0.0!
        Me.Line676.X1 = 4.25!
        Me.Line676.X2 = 4.25!
        Me.Line676.Y1 = 2.5625!
        Me.Line676.Y2 = 2.772222!
        '
        'Line679
        '
        Me.Line679.Height = 0.209722!
        Me.Line679.Left = 2.552083!
        Me.Line679.LineWeight = 0.0!
        Me.Line679.Name = "Line679"
        Me.Line679.Tag = ""
        Me.Line679.Top = 2.5625!
        Me.Line679.Width = 0.0!
        Me.Line679.X1 = 2.552083!
        Me.Line679.X2 = 2.552083!
        Me.Line679.Y1 = 2.5625!
        Me.Line679.Y2 = 2.772222!
        '
        'Text86
        '
        Me.Text86.DataField = "TimeSheetID"
        Me.Text86.Height = 0.28125!
        Me.Text86.Left = 1.520833!
        Me.Text86.Name = "Text86"
        Me.Text86.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-siz" &
    "e: 10pt; font-weight: normal; text-align: right"
        Me.Text86.Tag = ""
        Me.Text86.Text = "TimeSheetID"
        Me.Text86.Top = 0.6354167!
        Me.Text86.Width = 1.791667!
        '
        'Line693
        '
        Me.Line693.Height = 0.2083329!
        Me.Line693.Left = 5.166667!
        Me.Line693.LineWeight = 0.0!
        Me.Line693.Name = "Line693"
        Me.Line693.Tag = ""
        Me.Line693.Top = 0.9673611!
        Me.Line693.Width = 0.0!
        Me.Line693.X1 = 5.166667!
        Me.Line693.X2 = 5.166667!
        Me.Line693.Y1 = 0.9673611!
        Me.Line693.Y2 = 1.175694!
        '
        'Line698
        '
        Me.Line698.Height = 0.6145829!
        Me.Line698.Left = 6.166667!
        Me.Line698.LineWeight = 0.0!
        Me.Line698.Name = "Line698"
        Me.Line698.Tag = ""
        Me.Line698.Top = 0.9673611!
        Me.Line698.Width = 0.0!
        Me.Line698.X1 = 6.166667!
        Me.Line698.X2 = 6.166667!
        Me.Line698.Y1 = 0.9673611!
        Me.Line698.Y2 = 1.581944!
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "Barcode"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.146!
        Me.Barcode1.Left = 3.417!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0.0!
        Me.Barcode1.QuietZoneLeft = 0.0!
        Me.Barcode1.QuietZoneRight = 0.0!
        Me.Barcode1.QuietZoneTop = 0.0!
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.665!
        Me.Barcode1.Width = 1.458!
        '
        'AttendanceSheetIDFooter
        '
        Me.AttendanceSheetIDFooter.CanGrow = False
        Me.AttendanceSheetIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box699, Me.Label539, Me.Label541, Me.Label633, Me.Label634, Me.Label638, Me.Label639, Me.Label640, Me.Label641, Me.Line642, Me.Line643, Me.Line644, Me.Line646, Me.Line647, Me.Line648, Me.Label650, Me.Label651, Me.Label652, Me.Label654, Me.Label658, Me.Label659, Me.Label660, Me.Line661, Me.Line662, Me.Line663, Me.Line664, Me.Box665, Me.Label666, Me.Box667, Me.Label669, Me.Label672, Me.Box673, Me.Line691, Me.Label694, Me.Label696, Me.Label697})
        Me.AttendanceSheetIDFooter.Height = 2.447917!
        Me.AttendanceSheetIDFooter.KeepTogether = True
        Me.AttendanceSheetIDFooter.Name = "AttendanceSheetIDFooter"
        Me.AttendanceSheetIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Box699
        '
        Me.Box699.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box699.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box699.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box699.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box699.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box699.Height = 1.083333!
        Me.Box699.Left = 0.0!
        Me.Box699.Name = "Box699"
        Me.Box699.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box699.Tag = ""
        Me.Box699.Top = 0.08333334!
        Me.Box699.Width = 6.166667!
        '
        'Label539
        '
        Me.Label539.Height = 0.1975831!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 0.083!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Parent Signature: _______________________________________________________"
        Me.Label539.Top = 1.635!
        Me.Label539.Width = 3.938!
        '
        'Label541
        '
        Me.Label541.Height = 0.197583!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 4.198!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Date: ______________________________"
        Me.Label541.Top = 1.635!
        Me.Label541.Width = 2.51075!
        '
        'Label633
        '
        Me.Label633.Height = 0.1694444!
        Me.Label633.HyperLink = Nothing
        Me.Label633.Left = 0.04166667!
        Me.Label633.Name = "Label633"
        Me.Label633.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label633.Tag = ""
        Me.Label633.Text = "OFFICE USE ONLY"
        Me.Label633.Top = 0.08333334!
        Me.Label633.Width = 6.083333!
        '
        'Label634
        '
        Me.Label634.Height = 0.1666667!
        Me.Label634.HyperLink = Nothing
        Me.Label634.Left = 0.04166667!
        Me.Label634.Name = "Label634"
        Me.Label634.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: norma" &
    "l; text-align: left"
        Me.Label634.Tag = ""
        Me.Label634.Text = "Rate Type Value @ Rate Amount"
        Me.Label634.Top = 0.3333333!
        Me.Label634.Width = 1.552083!
        '
        'Label638
        '
        Me.Label638.Height = 0.1666667!
        Me.Label638.HyperLink = Nothing
        Me.Label638.Left = 2.666667!
        Me.Label638.Name = "Label638"
        Me.Label638.Style = "color: Black; font-family: Times New Roman; fon" &
    "t-size: 8pt; font-weight: norm" &
    "al; text-align: left"
        Me.Label638.Tag = ""
        Me.Label638.Text = "X "
        Me.Label638.Top = 0.3333333!
        Me.Label638.Width = 0.2083333!
        '
        'Label639
        '
        Me.Label639.Height = 0.1666667!
        Me.Label639.HyperLink = Nothing
        Me.Label639.Left = 2.666667!
        Me.Label639.Name = "Label639"
        Me.Label639.Style = "color: Black; font-family: Times New Roman; fon" &
    "t-size: 8pt; font-weight: norm" &
    "al; text-align: left"
        Me.Label639.Tag = ""
        Me.Label639.Text = "X"
        Me.Label639.Top = 0.5416667!
        Me.Label639.Width = 0.2083333!
        '
        'Label640
        '
        Me.Label640.Height = 0.1666667!
        Me.Label640.HyperLink = Nothing
        Me.Label640.Left = 2.666667!
        Me.Label640.Name = "Label640"
        Me.Label640.Style = "color: Black; font-family: Times New Roman; fon" &
    "t-size: 8pt; font-weight: norm" &
    "al; text-align: left"
        Me.Label640.Tag = ""
        Me.Label640.Text = "X"
        Me.Label640.Top = 0.75!
        Me.Label640.Width = 0.2083333!
        '
        'Label641
        '
        Me.Label641.Height = 0.1666667!
        Me.Label641.HyperLink = Nothing
        Me.Label641.Left = 3.552083!
        Me.Label641.Name = "Label641"
        Me.Label641.Style = "color: Black; font-family: Times New Roman; font" &
    "-size: 8pt; font-weight: normal" &
    "; text-align: left"
        Me.Label641.Tag = ""
        Me.Label641.Text = "Total Amount "
        Me.Label641.Top = 0.9583333!
        Me.Label641.Width = 0.8333333!
        '
        'Line642
        '
        Me.Line642.Height = 0.0!
        Me.Line642.Left = 1.666667!
        Me.Line642.LineWeight = 0.0!
        Me.Line642.Name = "Line642"
        Me.Line642.Tag = ""
        Me.Line642.Top = 0.4583333!
        Me.Line642.Width = 0.958333!
        Me.Line642.X1 = 1.666667!
        Me.Line642.X2 = 2.625!
        Me.Line642.Y1 = 0.4583333!
        Me.Line642.Y2 = 0.4583333!
        '
        'Line643
        '
        Me.Line643.Height = 0.0!
        Me.Line643.Left = 1.666667!
        Me.Line643.LineWeight = 0.0!
        Me.Line643.Name = "Line643"
        Me.Line643.Tag = ""
        Me.Line643.Top = 0.6666667!
        Me.Line643.Width = 0.958333!
        Me.Line643.X1 = 1.666667!
        Me.Line643.X2 = 2.625!
        Me.Line643.Y1 = 0.6666667!
        Me.Line643.Y2 = 0.6666667!
        '
        'Line644
        '
        Me.Line644.Height = 0.0!
        Me.Line644.Left = 1.666667!
        Me.Line644.LineWeight = 0.0!
        Me.Line644.Name = "Line644"
        Me.Line644.Tag = ""
        Me.Line644.Top = 0.875!
        Me.Line644.Width = 0.958333!
        Me.Line644.X1 = 1.666667!
        Me.Line644.X2 = 2.625!
        Me.Line644.Y1 = 0.875!
        Me.Line644.Y2 = 0.875!
        '
        'Line646
        '
        Me.Line646.Height = 0.0!
        Me.Line646.Left = 3.177083!
        Me.Line646.LineWeight = 0.0!
        Me.Line646.Name = "Line646"
        Me.Line646.Tag = ""
        Me.Line646.Top = 0.4583333!
        Me.Line646.Width = 1.2!
        Me.Line646.X1 = 3.177083!
        Me.Line646.X2 = 4.377083!
        Me.Line646.Y1 = 0.4583333!
        Me.Line646.Y2 = 0.4583333!
        '
        'Line647
        '
        Me.Line647.Height = 0.0!
        Me.Line647.Left = 3.177083!
        Me.Line647.LineWeight = 0.0!
        Me.Line647.Name = "Line647"
        Me.Line647.Tag = ""
        Me.Line647.Top = 0.6666667!
        Me.Line647.Width = 1.2!
        Me.Line647.X1 = 3.177083!
        Me.Line647.X2 = 4.377083!
        Me.Line647.Y1 = 0.6666667!
        Me.Line647.Y2 = 0.6666667!
        '
        'Line648
        '
        Me.Line648.Height = 0.0!
        Me.Line648.Left = 3.177083!
        Me.Line648.LineWeight = 0.0!
        Me.Line648.Name = "Line648"
        Me.Line648.Tag = ""
        Me.Line648.Top = 0.875!
        Me.Line648.Width = 1.2!
        Me.Line648.X1 = 3.177083!
        Me.Line648.X2 = 4.377083!
        Me.Line648.Y1 = 0.875!
        Me.Line648.Y2 = 0.875!
        '
        'Label650
        '
        Me.Label650.Height = 0.1666667!
        Me.Label650.HyperLink = Nothing
        Me.Label650.Left = 3.010417!
        Me.Label650.Name = "Label650"
        Me.Label650.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: norma" &
    "l; text-align: center"
        Me.Label650.Tag = ""
        Me.Label650.Text = "$"
        Me.Label650.Top = 0.3333333!
        Me.Label650.Width = 0.1666667!
        '
        'Label651
        '
        Me.Label651.Height = 0.1666667!
        Me.Label651.HyperLink = Nothing
        Me.Label651.Left = 3.010417!
        Me.Label651.Name = "Label651"
        Me.Label651.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: norma" &
    "l; text-align: center"
        Me.Label651.Tag = ""
        Me.Label651.Text = "$"
        Me.Label651.Top = 0.5416667!
        Me.Label651.Width = 0.1666667!
        '
        'Label652
        '
        Me.Label652.Height = 0.1666667!
        Me.Label652.HyperLink = Nothing
        Me.Label652.Left = 3.010417!
        Me.Label652.Name = "Label652"
        Me.Label652.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: norma" &
    "l; text-align: center"
        Me.Label652.Tag = ""
        Me.Label652.Text = "$"
        Me.Label652.Top = 0.75!
        Me.Label652.Width = 0.1666667!
        '
        'Label654
        '
        Me.Label654.Height = 0.1666667!
        Me.Label654.HyperLink = Nothing
        Me.Label654.Left = 4.4375!
        Me.Label654.Name = "Label654"
        Me.Label654.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: norma" &
    "l; text-align: center"
        Me.Label654.Tag = ""
        Me.Label654.Text = "= $"
        Me.Label654.Top = 0.3333333!
        Me.Label654.Width = 0.2083333!
        '
        'Label658
        '
        Me.Label658.Height = 0.1666667!
        Me.Label658.HyperLink = Nothing
        Me.Label658.Left = 4.4375!
        Me.Label658.Name = "Label658"
        Me.Label658.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: norma" &
    "l; text-align: center"
        Me.Label658.Tag = ""
        Me.Label658.Text = "= $"
        Me.Label658.Top = 0.5416667!
        Me.Label658.Width = 0.2083333!
        '
        'Label659
        '
        Me.Label659.Height = 0.1666667!
        Me.Label659.HyperLink = Nothing
        Me.Label659.Left = 4.4375!
        Me.Label659.Name = "Label659"
        Me.Label659.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: norma" &
    "l; text-align: center"
        Me.Label659.Tag = ""
        Me.Label659.Text = "= $"
        Me.Label659.Top = 0.75!
        Me.Label659.Width = 0.2083333!
        '
        'Label660
        '
        Me.Label660.Height = 0.1666667!
        Me.Label660.HyperLink = Nothing
        Me.Label660.Left = 4.4375!
        Me.Label660.Name = "Label660"
        Me.Label660.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: norma" &
    "l; text-align: center"
        Me.Label660.Tag = ""
        Me.Label660.Text = "= $"
        Me.Label660.Top = 0.9583333!
        Me.Label660.Width = 0.2083333!
        '
        'Line661
        '
        Me.Line661.Height = 0.0!
        Me.Line661.Left = 4.791667!
        Me.Line661.LineWeight = 0.0!
        Me.Line661.Name = "Line661"
        Me.Line661.Tag = ""
        Me.Line661.Top = 0.4583333!
        Me.Line661.Width = 1.332639!
        Me.Line661.X1 = 4.791667!
        Me.Line661.X2 = 6.124306!
        Me.Line661.Y1 = 0.4583333!
        Me.Line661.Y2 = 0.4583333!
        '
        'Line662
        '
        Me.Line662.Height = 0.0!
        Me.Line662.Left = 4.791667!
        Me.Line662.LineWeight = 0.0!
        Me.Line662.Name = "Line662"
        Me.Line662.Tag = ""
        Me.Line662.Top = 0.6666667!
        Me.Line662.Width = 1.333333!
        Me.Line662.X1 = 4.791667!
        Me.Line662.X2 = 6.125!
        Me.Line662.Y1 = 0.6666667!
        Me.Line662.Y2 = 0.6666667!
        '
        'Line663
        '
        Me.Line663.Height = 0.0!
        Me.Line663.Left = 4.791667!
        Me.Line663.LineWeight = 0.0!
        Me.Line663.Name = "Line663"
        Me.Line663.Tag = ""
        Me.Line663.Top = 0.875!
        Me.Line663.Width = 1.332639!
        Me.Line663.X1 = 4.791667!
        Me.Line663.X2 = 6.124306!
        Me.Line663.Y1 = 0.875!
        Me.Line663.Y2 = 0.875!
        '
        'Line664
        '
        Me.Line664.Height = 0.0!
        Me.Line664.Left = 4.791667!
        Me.Line664.LineWeight = 0.0!
        Me.Line664.Name = "Line664"
        Me.Line664.Tag = ""
        Me.Line664.Top = 1.083333!
        Me.Line664.Width = 1.332639!
        Me.Line664.X1 = 4.791667!
        Me.Line664.X2 = 6.124306!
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
        Me.Box665.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box665.Tag = ""
        Me.Box665.Top = 0.08333334!
        Me.Box665.Width = 6.166667!
        '
        'Label666
        '
        Me.Label666.Height = 0.1659722!
        Me.Label666.HyperLink = Nothing
        Me.Label666.Left = 6.333333!
        Me.Label666.Name = "Label666"
        Me.Label666.Style = "color: Black; font-family: Times New Roman; fon" &
    "t-size: 8pt; font-weight: norm" &
    "al; text-align: center"
        Me.Label666.Tag = ""
        Me.Label666.Text = "Processed by:"
        Me.Label666.Top = 0.1979167!
        Me.Label666.Width = 1.166667!
        '
        'Box667
        '
        Me.Box667.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box667.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Height = 0.2916667!
        Me.Box667.Left = 6.333333!
        Me.Box667.Name = "Box667"
        Me.Box667.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box667.Tag = ""
        Me.Box667.Top = 0.375!
        Me.Box667.Width = 1.166667!
        '
        'Label669
        '
        Me.Label669.Height = 0.375!
        Me.Label669.HyperLink = Nothing
        Me.Label669.Left = 0.04166667!
        Me.Label669.Name = "Label669"
        Me.Label669.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label669.Tag = ""
        Me.Label669.Text = resources.GetString("Label669.Text")
        Me.Label669.Top = 1.239583!
        Me.Label669.Width = 7.291667!
        '
        'Label672
        '
        Me.Label672.Height = 0.1666667!
        Me.Label672.HyperLink = Nothing
        Me.Label672.Left = 6.567361!
        Me.Label672.Name = "Label672"
        Me.Label672.Style = "color: Black; font-family: Times New Roman; fon" &
    "t-size: 8pt; font-weight: norm" &
    "al; text-align: center"
        Me.Label672.Tag = ""
        Me.Label672.Text = "Reviewed by:"
        Me.Label672.Top = 0.6666667!
        Me.Label672.Width = 0.6875!
        '
        'Box673
        '
        Me.Box673.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box673.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box673.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box673.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box673.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box673.Height = 0.2916667!
        Me.Box673.Left = 6.333333!
        Me.Box673.Name = "Box673"
        Me.Box673.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box673.Tag = ""
        Me.Box673.Top = 0.8333333!
        Me.Box673.Width = 1.166667!
        '
        'Line691
        '
        Me.Line691.Height = 0.0!
        Me.Line691.Left = 0.0!
        Me.Line691.LineWeight = 0.0!
        Me.Line691.Name = "Line691"
        Me.Line691.Tag = ""
        Me.Line691.Top = 0.2916667!
        Me.Line691.Width = 6.166667!
        Me.Line691.X1 = 0.0!
        Me.Line691.X2 = 6.166667!
        Me.Line691.Y1 = 0.2916667!
        Me.Line691.Y2 = 0.2916667!
        '
        'Label694
        '
        Me.Label694.Height = 0.375!
        Me.Label694.HyperLink = Nothing
        Me.Label694.Left = 0.04166667!
        Me.Label694.Name = "Label694"
        Me.Label694.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label694.Tag = ""
        Me.Label694.Text = resources.GetString("Label694.Text")
        Me.Label694.Top = 1.875!
        Me.Label694.Width = 7.291667!
        '
        'Label696
        '
        Me.Label696.Height = 0.1458333!
        Me.Label696.HyperLink = Nothing
        Me.Label696.Left = 0.08333334!
        Me.Label696.Name = "Label696"
        Me.Label696.Style = "color: Black; font-family: Times New Roman; fon" &
    "t-size: 8pt; font-weight: norm" &
    "al; text-align: left"
        Me.Label696.Tag = ""
        Me.Label696.Text = "Provider Signature: _________________________________________________________"
        Me.Label696.Top = 2.270833!
        Me.Label696.Width = 4.114667!
        '
        'Label697
        '
        Me.Label697.Height = 0.1666667!
        Me.Label697.HyperLink = Nothing
        Me.Label697.Left = 4.15625!
        Me.Label697.Name = "Label697"
        Me.Label697.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: norma" &
    "l; text-align: left"
        Me.Label697.Tag = ""
        Me.Label697.Text = "Date: ______________________________"
        Me.Label697.Top = 2.25!
        Me.Label697.Width = 2.55175!
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ScheduleMonth
        '
        Me.ScheduleMonth.DataField = "ScheduleMonth"
        Me.ScheduleMonth.Height = 0.0!
        Me.ScheduleMonth.Name = "ScheduleMonth"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'AttendanceSheetReport_MIVORIA_MonthlySignature
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe.EXAMPLE\Desktop\CARE R" &
    "eports New 5.26.mdb"
        OleDBDataSource1.SQL = "Select * From [qrptTimeSheet_MIVORIA]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.510334!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ScheduleMonth)
        Me.Sections.Add(Me.AttendanceSheetIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.AttendanceSheetIDFooter)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; f" &
            "ont-size: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-se" &
            "t: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DayOfWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text680, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text495, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text581, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label639, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label640, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label641, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label651, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label652, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label666, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label672, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label694, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label696, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label697, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
