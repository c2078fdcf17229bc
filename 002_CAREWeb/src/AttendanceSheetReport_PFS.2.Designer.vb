Partial Class AttendanceSheetReport_PFS
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_PFS))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtDayOfMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line631 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line672 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line674 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label609 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label613 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label602 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label612 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label601 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label611 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label610 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtReceivedBy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label586 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text587 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box588 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label589 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label592 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label595 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box593 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line594 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line604 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line606 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line620 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line621 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line625 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line626 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label670 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text671 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label676 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label677 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label699 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text532 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text533 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label557 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label558 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label669 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box675 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line676 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line677 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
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
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label677, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label699, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDayOfMonth, Me.Box325, Me.Line414, Me.Line415, Me.Line417, Me.Line422, Me.txtCalendarDate, Me.txtHasService, Me.Line630, Me.Line631, Me.Line672, Me.Line674})
        Me.Detail.Height = 0.1979167!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtDayOfMonth
        '
        Me.txtDayOfMonth.DataField = "DayOfMonth"
        Me.txtDayOfMonth.Height = 0.1666667!
        Me.txtDayOfMonth.Left = 0!
        Me.txtDayOfMonth.Name = "txtDayOfMonth"
        Me.txtDayOfMonth.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtDayOfMonth.Tag = ""
        Me.txtDayOfMonth.Text = "DayOfMonth"
        Me.txtDayOfMonth.Top = 0!
        Me.txtDayOfMonth.Width = 0.6666667!
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.1979167!
        Me.Box325.Left = 0!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0!
        Me.Box325.Width = 7.5!
        '
        'Line414
        '
        Me.Line414.Height = 0.1979167!
        Me.Line414.Left = 0.6659722!
        Me.Line414.LineWeight = 0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0!
        Me.Line414.Width = 0!
        Me.Line414.X1 = 0.6659722!
        Me.Line414.X2 = 0.6659722!
        Me.Line414.Y1 = 0!
        Me.Line414.Y2 = 0.1979167!
        '
        'Line415
        '
        Me.Line415.Height = 0.1979167!
        Me.Line415.Left = 1.208333!
        Me.Line415.LineWeight = 0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0!
        Me.Line415.Width = 0!
        Me.Line415.X1 = 1.208333!
        Me.Line415.X2 = 1.208333!
        Me.Line415.Y1 = 0!
        Me.Line415.Y2 = 0.1979167!
        '
        'Line417
        '
        Me.Line417.Height = 0.1979167!
        Me.Line417.Left = 3.333333!
        Me.Line417.LineWeight = 0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 0!
        Me.Line417.Width = 0!
        Me.Line417.X1 = 3.333333!
        Me.Line417.X2 = 3.333333!
        Me.Line417.Y1 = 0!
        Me.Line417.Y2 = 0.1979167!
        '
        'Line422
        '
        Me.Line422.Height = 0.1979167!
        Me.Line422.Left = 6.958333!
        Me.Line422.LineWeight = 0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0!
        Me.Line422.Width = 0!
        Me.Line422.X1 = 6.958333!
        Me.Line422.X2 = 6.958333!
        Me.Line422.Y1 = 0!
        Me.Line422.Y2 = 0.1979167!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 2.145833!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0!
        Me.txtCalendarDate.Visible = False
        Me.txtCalendarDate.Width = 0.5833333!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.125!
        Me.txtHasService.Left = 3.895833!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.02083333!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1!
        '
        'Line630
        '
        Me.Line630.Height = 0.1979167!
        Me.Line630.Left = 4!
        Me.Line630.LineWeight = 0!
        Me.Line630.Name = "Line630"
        Me.Line630.Tag = ""
        Me.Line630.Top = 0!
        Me.Line630.Width = 0!
        Me.Line630.X1 = 4!
        Me.Line630.X2 = 4!
        Me.Line630.Y1 = 0!
        Me.Line630.Y2 = 0.1979167!
        '
        'Line631
        '
        Me.Line631.Height = 0.1875!
        Me.Line631.Left = 6!
        Me.Line631.LineWeight = 0!
        Me.Line631.Name = "Line631"
        Me.Line631.Tag = ""
        Me.Line631.Top = 0!
        Me.Line631.Width = 0!
        Me.Line631.X1 = 6!
        Me.Line631.X2 = 6!
        Me.Line631.Y1 = 0!
        Me.Line631.Y2 = 0.1875!
        '
        'Line672
        '
        Me.Line672.Height = 0.1979167!
        Me.Line672.Left = 7.145833!
        Me.Line672.LineWeight = 0!
        Me.Line672.Name = "Line672"
        Me.Line672.Tag = ""
        Me.Line672.Top = 0!
        Me.Line672.Width = 0!
        Me.Line672.X1 = 7.145833!
        Me.Line672.X2 = 7.145833!
        Me.Line672.Y1 = 0!
        Me.Line672.Y2 = 0.1979167!
        '
        'Line674
        '
        Me.Line674.Height = 0.1979167!
        Me.Line674.Left = 7.322917!
        Me.Line674.LineWeight = 0!
        Me.Line674.Name = "Line674"
        Me.Line674.Tag = ""
        Me.Line674.Top = 0!
        Me.Line674.Width = 0!
        Me.Line674.X1 = 7.322917!
        Me.Line674.X2 = 7.322917!
        Me.Line674.Y1 = 0!
        Me.Line674.Y2 = 0.1979167!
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
        Me.ProviderIDFooter.Height = 0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.Visible = False
        '
        'ScheduleMonthHeader
        '
        Me.ScheduleMonthHeader.CanGrow = False
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label607, Me.Label608, Me.Label609, Me.Label613, Me.Label602, Me.Label612, Me.Label601, Me.Label611, Me.Label610, Me.txtReceivedBy, Me.Text579, Me.Text575, Me.Text442, Me.Text446, Me.Text447, Me.Text448, Me.Text449, Me.Text450, Me.Text451, Me.Text452, Me.Text453, Me.Text454, Me.Text455, Me.Text456, Me.Text457, Me.Text458, Me.Text459, Me.Text460, Me.Text461, Me.Text462, Me.Text463, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Text471, Me.Label472, Me.Label474, Me.Line476, Me.Line477, Me.Box478, Me.Box479, Me.Label480, Me.Label481, Me.Line482, Me.Label483, Me.Label484, Me.Line485, Me.Label486, Me.Label487, Me.Text488, Me.Text489, Me.Text492, Me.Label493, Me.Label494, Me.Text495, Me.Label496, Me.Label497, Me.Line498, Me.Line499, Me.Line500, Me.Line501, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Line506, Me.Line529, Me.Text573, Me.Text574, Me.Text581, Me.Label582, Me.Line583, Me.Text584, Me.Label585, Me.Label586, Me.Text587, Me.Box588, Me.Label589, Me.Label592, Me.Label595, Me.Box593, Me.Line594, Me.Line604, Me.Line606, Me.Line620, Me.Line621, Me.Line625, Me.Line626, Me.Label670, Me.Text671, Me.Label676, Me.Label677, Me.Box530})
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 2.96875!
        Me.ScheduleMonthHeader.KeepTogether = True
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'Label607
        '
        Me.Label607.Height = 0.25!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 0!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label607.Tag = ""
        Me.Label607.Text = "DAY OF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MONTH"
        Me.Label607.Top = 2.708333!
        Me.Label607.Width = 0.6666667!
        '
        'Label608
        '
        Me.Label608.Height = 0.25!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 0.65625!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label608.Tag = ""
        Me.Label608.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IN"
        Me.Label608.Top = 2.708333!
        Me.Label608.Width = 0.5520833!
        '
        'Label609
        '
        Me.Label609.Height = 0.25!
        Me.Label609.HyperLink = Nothing
        Me.Label609.Left = 1.208333!
        Me.Label609.Name = "Label609"
        Me.Label609.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label609.Tag = ""
        Me.Label609.Text = "PARENT'S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SIGNATURE"
        Me.Label609.Top = 2.708333!
        Me.Label609.Width = 2.125!
        '
        'Label613
        '
        Me.Label613.Height = 0.25!
        Me.Label613.HyperLink = Nothing
        Me.Label613.Left = 6.947917!
        Me.Label613.Name = "Label613"
        Me.Label613.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label613.Tag = ""
        Me.Label613.Text = "B"
        Me.Label613.Top = 2.708333!
        Me.Label613.Width = 0.2020833!
        '
        'Label602
        '
        Me.Label602.Height = 0.25!
        Me.Label602.HyperLink = Nothing
        Me.Label602.Left = 7.0625!
        Me.Label602.Name = "Label602"
        Me.Label602.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label602.Tag = ""
        Me.Label602.Text = "MARK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MEALS"
        Me.Label602.Top = 2.458333!
        Me.Label602.Width = 0.3854167!
        '
        'Label612
        '
        Me.Label612.Height = 0.25!
        Me.Label612.HyperLink = Nothing
        Me.Label612.Left = 6!
        Me.Label612.Name = "Label612"
        Me.Label612.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label612.Tag = ""
        Me.Label612.Text = "ABSENCE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "REASON"
        Me.Label612.Top = 2.708333!
        Me.Label612.Width = 0.9479167!
        '
        'Label601
        '
        Me.Label601.Height = 0.25!
        Me.Label601.HyperLink = Nothing
        Me.Label601.Left = 3.333333!
        Me.Label601.Name = "Label601"
        Me.Label601.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label601.Tag = ""
        Me.Label601.Text = "PARENT SIGN OUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THIS COLUMN ONLY"
        Me.Label601.Top = 2.458333!
        Me.Label601.Width = 3.625!
        '
        'Label611
        '
        Me.Label611.Height = 0.25!
        Me.Label611.HyperLink = Nothing
        Me.Label611.Left = 4!
        Me.Label611.Name = "Label611"
        Me.Label611.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label611.Tag = ""
        Me.Label611.Text = "PARENT'S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SIGNATURE"
        Me.Label611.Top = 2.708333!
        Me.Label611.Width = 2!
        '
        'Label610
        '
        Me.Label610.Height = 0.25!
        Me.Label610.HyperLink = Nothing
        Me.Label610.Left = 3.333333!
        Me.Label610.Name = "Label610"
        Me.Label610.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label610.Tag = ""
        Me.Label610.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OUT"
        Me.Label610.Top = 2.708333!
        Me.Label610.Width = 0.6666667!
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
        Me.Text579.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Text579.Tag = ""
        Me.Text579.Text = "AgencyName"
        Me.Text579.Top = 0!
        Me.Text579.Width = 7.5!
        '
        'Text575
        '
        Me.Text575.DataField = "AgencyPhone"
        Me.Text575.Height = 0.1458333!
        Me.Text575.Left = 5.583333!
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: right; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.Text575.Tag = ""
        Me.Text575.Text = "AgencyPhone"
        Me.Text575.Top = 0.4583333!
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
        Me.Text442.Top = 0.1979167!
        Me.Text442.Width = 7.5!
        '
        'Text446
        '
        Me.Text446.DataField = "=[ProviderAddress1] + "" "" + [ProviderAddress2] + "" "" + [ProviderCity] + "" "" +" &
    " [ProviderZipCode]"
        Me.Text446.Height = 0.1666667!
        Me.Text446.Left = 3!
        Me.Text446.Name = "Text446"
        Me.Text446.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text446.Tag = ""
        Me.Text446.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2] & "" "" & [ProviderCity] & "" "" & [Prov" &
    "iderZipCode]"
        Me.Text446.Top = 0.90625!
        Me.Text446.Width = 2.427083!
        '
        'Text447
        '
        Me.Text447.DataField = "ProviderName"
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 0.5416667!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text447.Tag = ""
        Me.Text447.Text = "ProviderName"
        Me.Text447.Top = 0.90625!
        Me.Text447.Width = 1.885417!
        '
        'Text448
        '
        Me.Text448.DataField = "ChildName"
        Me.Text448.Height = 0.1666667!
        Me.Text448.Left = 2.916667!
        Me.Text448.Name = "Text448"
        Me.Text448.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text448.Tag = ""
        Me.Text448.Text = "ChildName"
        Me.Text448.Top = 0.6979167!
        Me.Text448.Width = 1.458333!
        '
        'Text449
        '
        Me.Text449.DataField = "FamilyName"
        Me.Text449.Height = 0.1666667!
        Me.Text449.Left = 0.5!
        Me.Text449.Name = "Text449"
        Me.Text449.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text449.Tag = ""
        Me.Text449.Text = "FamilyName"
        Me.Text449.Top = 0.6979167!
        Me.Text449.Width = 1.916667!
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
        Me.Text450.Top = 1.760417!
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
        Me.Text451.Top = 2.09375!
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
        Me.Text452.Top = 1.760417!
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
        Me.Text453.Top = 2.09375!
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
        Me.Text454.Top = 1.760417!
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
        Me.Text455.Top = 2.09375!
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
        Me.Text456.Top = 1.760417!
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
        Me.Text457.Top = 1.760417!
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
        Me.Text458.Top = 2.09375!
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
        Me.Text459.Top = 1.760417!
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
        Me.Text460.Top = 2.09375!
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
        Me.Text461.Top = 1.760417!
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
        Me.Text462.Top = 2.09375!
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
        Me.Text463.Top = 2.09375!
        Me.Text463.Width = 0.875!
        '
        'Label464
        '
        Me.Label464.Height = 0.1666667!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 2!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label464.Tag = ""
        Me.Label464.Text = "MON"
        Me.Label464.Top = 1.572917!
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
        Me.Label465.Top = 1.572917!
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
        Me.Label466.Top = 1.572917!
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
        Me.Label467.Top = 1.572917!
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
        Me.Label468.Top = 1.572917!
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
        Me.Label469.Top = 1.572917!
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
        Me.Label470.Top = 1.572917!
        Me.Label470.Width = 0.9166667!
        '
        'Text471
        '
        Me.Text471.DataField = "ChildAge"
        Me.Text471.Height = 0.1666667!
        Me.Text471.Left = 4.75!
        Me.Text471.Name = "Text471"
        Me.Text471.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text471.Tag = ""
        Me.Text471.Text = "ChildAge"
        Me.Text471.Top = 0.6979167!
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
        Me.Label472.Top = 0.90625!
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
        Me.Label474.Top = 0!
        Me.Label474.Width = 0.8333333!
        '
        'Line476
        '
        Me.Line476.Height = 0!
        Me.Line476.Left = 0!
        Me.Line476.LineWeight = 0!
        Me.Line476.Name = "Line476"
        Me.Line476.Tag = ""
        Me.Line476.Top = 0.875!
        Me.Line476.Width = 7.5!
        Me.Line476.X1 = 0!
        Me.Line476.X2 = 7.5!
        Me.Line476.Y1 = 0.875!
        Me.Line476.Y2 = 0.875!
        '
        'Line477
        '
        Me.Line477.Height = 0!
        Me.Line477.Left = 0!
        Me.Line477.LineWeight = 0!
        Me.Line477.Name = "Line477"
        Me.Line477.Tag = ""
        Me.Line477.Top = 1.083333!
        Me.Line477.Width = 7.5!
        Me.Line477.X1 = 0!
        Me.Line477.X2 = 7.5!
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
        Me.Box478.Left = 0!
        Me.Box478.Name = "Box478"
        Me.Box478.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box478.Tag = ""
        Me.Box478.Top = 1.5625!
        Me.Box478.Width = 7.5!
        '
        'Box479
        '
        Me.Box479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Height = 0.8333333!
        Me.Box479.Left = 0!
        Me.Box479.Name = "Box479"
        Me.Box479.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box479.Tag = ""
        Me.Box479.Top = 1.5625!
        Me.Box479.Width = 7.5!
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
        Me.Label480.Top = 0.6979167!
        Me.Label480.Width = 0.4166667!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 2.5!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child:"
        Me.Label481.Top = 0.6979167!
        Me.Label481.Width = 0.5!
        '
        'Line482
        '
        Me.Line482.Height = 0.8333333!
        Me.Line482.Left = 2.458333!
        Me.Line482.LineWeight = 0!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 0.6666667!
        Me.Line482.Width = 0!
        Me.Line482.X1 = 2.458333!
        Me.Line482.X2 = 2.458333!
        Me.Line482.Y1 = 0.6666667!
        Me.Line482.Y2 = 1.5!
        '
        'Label483
        '
        Me.Label483.Height = 0.1666667!
        Me.Label483.HyperLink = Nothing
        Me.Label483.Left = 2.5!
        Me.Label483.Name = "Label483"
        Me.Label483.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label483.Tag = ""
        Me.Label483.Text = "Address:"
        Me.Label483.Top = 0.90625!
        Me.Label483.Width = 0.5520833!
        '
        'Label484
        '
        Me.Label484.Height = 0.1666667!
        Me.Label484.HyperLink = Nothing
        Me.Label484.Left = 4.458333!
        Me.Label484.Name = "Label484"
        Me.Label484.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label484.Tag = ""
        Me.Label484.Text = "Age:"
        Me.Label484.Top = 0.6979167!
        Me.Label484.Width = 0.2916667!
        '
        'Line485
        '
        Me.Line485.Height = 0.8333333!
        Me.Line485.Left = 5.458333!
        Me.Line485.LineWeight = 0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 0.6666667!
        Me.Line485.Width = 0!
        Me.Line485.X1 = 5.458333!
        Me.Line485.X2 = 5.458333!
        Me.Line485.Y1 = 0.6666667!
        Me.Line485.Y2 = 1.5!
        '
        'Label486
        '
        Me.Label486.Height = 0.1666667!
        Me.Label486.HyperLink = Nothing
        Me.Label486.Left = 5.5!
        Me.Label486.Name = "Label486"
        Me.Label486.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label486.Tag = ""
        Me.Label486.Text = "Phone:"
        Me.Label486.Top = 0.90625!
        Me.Label486.Width = 0.4166667!
        '
        'Label487
        '
        Me.Label487.Height = 0.1666667!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 5.5!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label487.Tag = ""
        Me.Label487.Text = "Child ID:"
        Me.Label487.Top = 0.6979167!
        Me.Label487.Width = 0.5625!
        '
        'Text488
        '
        Me.Text488.DataField = "ChildID"
        Me.Text488.Height = 0.1666667!
        Me.Text488.Left = 6.083333!
        Me.Text488.Name = "Text488"
        Me.Text488.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text488.Tag = ""
        Me.Text488.Text = "ChildID"
        Me.Text488.Top = 0.6979167!
        Me.Text488.Width = 1.354167!
        '
        'Text489
        '
        Me.Text489.DataField = "ProviderPhone"
        Me.Text489.Height = 0.1666667!
        Me.Text489.Left = 5.96875!
        Me.Text489.Name = "Text489"
        Me.Text489.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text489.Tag = ""
        Me.Text489.Text = "ProviderPhone"
        Me.Text489.Top = 0.90625!
        Me.Text489.Width = 1.5!
        '
        'Text492
        '
        Me.Text492.DataField = "SpecialistName"
        Me.Text492.Height = 0.1666667!
        Me.Text492.Left = 3.125!
        Me.Text492.Name = "Text492"
        Me.Text492.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text492.Tag = ""
        Me.Text492.Text = "SpecialistName"
        Me.Text492.Top = 1.114583!
        Me.Text492.Width = 2.3125!
        '
        'Label493
        '
        Me.Label493.Height = 0.1666667!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 2.5!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Specialist:"
        Me.Label493.Top = 1.114583!
        Me.Label493.Width = 0.6666667!
        '
        'Label494
        '
        Me.Label494.Height = 0.1666667!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 0.04166668!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Program:"
        Me.Label494.Top = 1.114583!
        Me.Label494.Width = 0.5416667!
        '
        'Text495
        '
        Me.Text495.DataField = "ProgramDisplay"
        Me.Text495.Height = 0.1666667!
        Me.Text495.Left = 0.625!
        Me.Text495.Name = "Text495"
        Me.Text495.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text495.Tag = ""
        Me.Text495.Text = "ProgramDisplay"
        Me.Text495.Top = 1.114583!
        Me.Text495.Width = 1.791667!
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
        Me.Label496.Top = 1.822917!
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
        Me.Label497.Top = 2.15625!
        Me.Label497.Width = 0.9583333!
        '
        'Line498
        '
        Me.Line498.Height = 0!
        Me.Line498.Left = 0!
        Me.Line498.LineWeight = 0!
        Me.Line498.Name = "Line498"
        Me.Line498.Tag = ""
        Me.Line498.Top = 2.072917!
        Me.Line498.Width = 7.5!
        Me.Line498.X1 = 0!
        Me.Line498.X2 = 7.5!
        Me.Line498.Y1 = 2.072917!
        Me.Line498.Y2 = 2.072917!
        '
        'Line499
        '
        Me.Line499.Height = 0!
        Me.Line499.Left = 0!
        Me.Line499.LineWeight = 0!
        Me.Line499.Name = "Line499"
        Me.Line499.Tag = ""
        Me.Line499.Top = 1.760417!
        Me.Line499.Width = 7.5!
        Me.Line499.X1 = 0!
        Me.Line499.X2 = 7.5!
        Me.Line499.Y1 = 1.760417!
        Me.Line499.Y2 = 1.760417!
        '
        'Line500
        '
        Me.Line500.Height = 0.833333!
        Me.Line500.Left = 1.083333!
        Me.Line500.LineWeight = 0!
        Me.Line500.Name = "Line500"
        Me.Line500.Tag = ""
        Me.Line500.Top = 1.5625!
        Me.Line500.Width = 0!
        Me.Line500.X1 = 1.083333!
        Me.Line500.X2 = 1.083333!
        Me.Line500.Y1 = 1.5625!
        Me.Line500.Y2 = 2.395833!
        '
        'Line501
        '
        Me.Line501.Height = 0.833333!
        Me.Line501.Left = 2!
        Me.Line501.LineWeight = 0!
        Me.Line501.Name = "Line501"
        Me.Line501.Tag = ""
        Me.Line501.Top = 1.5625!
        Me.Line501.Width = 0!
        Me.Line501.X1 = 2!
        Me.Line501.X2 = 2!
        Me.Line501.Y1 = 1.5625!
        Me.Line501.Y2 = 2.395833!
        '
        'Line502
        '
        Me.Line502.Height = 0.833333!
        Me.Line502.Left = 2.916667!
        Me.Line502.LineWeight = 0!
        Me.Line502.Name = "Line502"
        Me.Line502.Tag = ""
        Me.Line502.Top = 1.5625!
        Me.Line502.Width = 0!
        Me.Line502.X1 = 2.916667!
        Me.Line502.X2 = 2.916667!
        Me.Line502.Y1 = 1.5625!
        Me.Line502.Y2 = 2.395833!
        '
        'Line503
        '
        Me.Line503.Height = 0.833333!
        Me.Line503.Left = 3.833333!
        Me.Line503.LineWeight = 0!
        Me.Line503.Name = "Line503"
        Me.Line503.Tag = ""
        Me.Line503.Top = 1.5625!
        Me.Line503.Width = 0!
        Me.Line503.X1 = 3.833333!
        Me.Line503.X2 = 3.833333!
        Me.Line503.Y1 = 1.5625!
        Me.Line503.Y2 = 2.395833!
        '
        'Line504
        '
        Me.Line504.Height = 0.833333!
        Me.Line504.Left = 4.75!
        Me.Line504.LineWeight = 0!
        Me.Line504.Name = "Line504"
        Me.Line504.Tag = ""
        Me.Line504.Top = 1.5625!
        Me.Line504.Width = 0!
        Me.Line504.X1 = 4.75!
        Me.Line504.X2 = 4.75!
        Me.Line504.Y1 = 1.5625!
        Me.Line504.Y2 = 2.395833!
        '
        'Line505
        '
        Me.Line505.Height = 0.833333!
        Me.Line505.Left = 5.666667!
        Me.Line505.LineWeight = 0!
        Me.Line505.Name = "Line505"
        Me.Line505.Tag = ""
        Me.Line505.Top = 1.5625!
        Me.Line505.Width = 0!
        Me.Line505.X1 = 5.666667!
        Me.Line505.X2 = 5.666667!
        Me.Line505.Y1 = 1.5625!
        Me.Line505.Y2 = 2.395833!
        '
        'Line506
        '
        Me.Line506.Height = 0.833333!
        Me.Line506.Left = 6.583333!
        Me.Line506.LineWeight = 0!
        Me.Line506.Name = "Line506"
        Me.Line506.Tag = ""
        Me.Line506.Top = 1.5625!
        Me.Line506.Width = 0!
        Me.Line506.X1 = 6.583333!
        Me.Line506.X2 = 6.583333!
        Me.Line506.Y1 = 1.5625!
        Me.Line506.Y2 = 2.395833!
        '
        'Line529
        '
        Me.Line529.Height = 0.1979167!
        Me.Line529.Left = 4.416667!
        Me.Line529.LineWeight = 0!
        Me.Line529.Name = "Line529"
        Me.Line529.Tag = ""
        Me.Line529.Top = 0.6770833!
        Me.Line529.Width = 0!
        Me.Line529.X1 = 4.416667!
        Me.Line529.X2 = 4.416667!
        Me.Line529.Y1 = 0.6770833!
        Me.Line529.Y2 = 0.875!
        '
        'Text573
        '
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.1458333!
        Me.Text573.Left = 5.583333!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: right; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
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
        Me.Text574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: right; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.Text574.Tag = ""
        Me.Text574.Text = "AgencyCityStateZip"
        Me.Text574.Top = 0.3125!
        Me.Text574.Width = 1.916667!
        '
        'Text581
        '
        Me.Text581.DataField = "ProviderAPID"
        Me.Text581.Height = 0.1666667!
        Me.Text581.Left = 0.875!
        Me.Text581.Name = "Text581"
        Me.Text581.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text581.Tag = ""
        Me.Text581.Text = "ProviderAPID"
        Me.Text581.Top = 1.322917!
        Me.Text581.Width = 1.541667!
        '
        'Label582
        '
        Me.Label582.Height = 0.1666667!
        Me.Label582.HyperLink = Nothing
        Me.Label582.Left = 0.04166668!
        Me.Label582.Name = "Label582"
        Me.Label582.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label582.Tag = ""
        Me.Label582.Text = "Provider APID:"
        Me.Label582.Top = 1.322917!
        Me.Label582.Width = 0.875!
        '
        'Line583
        '
        Me.Line583.Height = 0!
        Me.Line583.Left = 0!
        Me.Line583.LineWeight = 0!
        Me.Line583.Name = "Line583"
        Me.Line583.Tag = ""
        Me.Line583.Top = 1.291667!
        Me.Line583.Width = 7.5!
        Me.Line583.X1 = 0!
        Me.Line583.X2 = 7.5!
        Me.Line583.Y1 = 1.291667!
        Me.Line583.Y2 = 1.291667!
        '
        'Text584
        '
        Me.Text584.DataField = "ProviderType"
        Me.Text584.Height = 0.1666667!
        Me.Text584.Left = 3.25!
        Me.Text584.Name = "Text584"
        Me.Text584.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text584.Tag = ""
        Me.Text584.Text = "ProviderType"
        Me.Text584.Top = 1.322917!
        Me.Text584.Width = 2.166667!
        '
        'Label585
        '
        Me.Label585.Height = 0.1666667!
        Me.Label585.HyperLink = Nothing
        Me.Label585.Left = 2.5!
        Me.Label585.Name = "Label585"
        Me.Label585.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label585.Tag = ""
        Me.Label585.Text = "Provider Type:"
        Me.Label585.Top = 1.322917!
        Me.Label585.Width = 0.8333333!
        '
        'Label586
        '
        Me.Label586.Height = 0.1666667!
        Me.Label586.HyperLink = Nothing
        Me.Label586.Left = 5.5!
        Me.Label586.Name = "Label586"
        Me.Label586.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label586.Tag = ""
        Me.Label586.Text = "Provider ID:"
        Me.Label586.Top = 1.322917!
        Me.Label586.Width = 0.7083333!
        '
        'Text587
        '
        Me.Text587.DataField = "ProviderID"
        Me.Text587.Height = 0.1666667!
        Me.Text587.Left = 6.166667!
        Me.Text587.Name = "Text587"
        Me.Text587.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text587.Tag = ""
        Me.Text587.Text = "ProviderID"
        Me.Text587.Top = 1.322917!
        Me.Text587.Width = 1.291667!
        '
        'Box588
        '
        Me.Box588.BackColor = System.Drawing.Color.White
        Me.Box588.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Height = 0.375!
        Me.Box588.Left = 0!
        Me.Box588.Name = "Box588"
        Me.Box588.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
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
        Me.Label589.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label589.Tag = ""
        Me.Label589.Text = "For office use only"
        Me.Label589.Top = 0.1770833!
        Me.Label589.Width = 1.854167!
        '
        'Label592
        '
        Me.Label592.Height = 0.15625!
        Me.Label592.HyperLink = Nothing
        Me.Label592.Left = 0!
        Me.Label592.Name = "Label592"
        Me.Label592.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label592.Tag = ""
        Me.Label592.Text = "Date Received"
        Me.Label592.Top = 0!
        Me.Label592.Width = 1.854167!
        '
        'Label595
        '
        Me.Label595.Height = 0.25!
        Me.Label595.HyperLink = Nothing
        Me.Label595.Left = 0!
        Me.Label595.Name = "Label595"
        Me.Label595.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label595.Tag = ""
        Me.Label595.Text = "PARENT SIGN IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THIS COLUMN ONLY"
        Me.Label595.Top = 2.458333!
        Me.Label595.Width = 3.333333!
        '
        'Box593
        '
        Me.Box593.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Height = 0.5!
        Me.Box593.Left = 0!
        Me.Box593.Name = "Box593"
        Me.Box593.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box593.Tag = ""
        Me.Box593.Top = 2.458333!
        Me.Box593.Width = 7.5!
        '
        'Line594
        '
        Me.Line594.Height = 0!
        Me.Line594.Left = 0!
        Me.Line594.LineWeight = 0!
        Me.Line594.Name = "Line594"
        Me.Line594.Tag = ""
        Me.Line594.Top = 2.708333!
        Me.Line594.Width = 7.5!
        Me.Line594.X1 = 0!
        Me.Line594.X2 = 7.5!
        Me.Line594.Y1 = 2.708333!
        Me.Line594.Y2 = 2.708333!
        '
        'Line604
        '
        Me.Line604.Height = 0.5!
        Me.Line604.Left = 3.333333!
        Me.Line604.LineWeight = 0!
        Me.Line604.Name = "Line604"
        Me.Line604.Tag = ""
        Me.Line604.Top = 2.458333!
        Me.Line604.Width = 0!
        Me.Line604.X1 = 3.333333!
        Me.Line604.X2 = 3.333333!
        Me.Line604.Y1 = 2.458333!
        Me.Line604.Y2 = 2.958333!
        '
        'Line606
        '
        Me.Line606.Height = 0.5!
        Me.Line606.Left = 6.958333!
        Me.Line606.LineWeight = 0!
        Me.Line606.Name = "Line606"
        Me.Line606.Tag = ""
        Me.Line606.Top = 2.458333!
        Me.Line606.Width = 0!
        Me.Line606.X1 = 6.958333!
        Me.Line606.X2 = 6.958333!
        Me.Line606.Y1 = 2.458333!
        Me.Line606.Y2 = 2.958333!
        '
        'Line620
        '
        Me.Line620.Height = 0.260417!
        Me.Line620.Left = 0.6666667!
        Me.Line620.LineWeight = 0!
        Me.Line620.Name = "Line620"
        Me.Line620.Tag = ""
        Me.Line620.Top = 2.708333!
        Me.Line620.Width = 0!
        Me.Line620.X1 = 0.6666667!
        Me.Line620.X2 = 0.6666667!
        Me.Line620.Y1 = 2.708333!
        Me.Line620.Y2 = 2.96875!
        '
        'Line621
        '
        Me.Line621.Height = 0.260417!
        Me.Line621.Left = 1.208333!
        Me.Line621.LineWeight = 0!
        Me.Line621.Name = "Line621"
        Me.Line621.Tag = ""
        Me.Line621.Top = 2.708333!
        Me.Line621.Width = 0!
        Me.Line621.X1 = 1.208333!
        Me.Line621.X2 = 1.208333!
        Me.Line621.Y1 = 2.708333!
        Me.Line621.Y2 = 2.96875!
        '
        'Line625
        '
        Me.Line625.Height = 0.260417!
        Me.Line625.Left = 4!
        Me.Line625.LineWeight = 0!
        Me.Line625.Name = "Line625"
        Me.Line625.Tag = ""
        Me.Line625.Top = 2.708333!
        Me.Line625.Width = 0!
        Me.Line625.X1 = 4!
        Me.Line625.X2 = 4!
        Me.Line625.Y1 = 2.708333!
        Me.Line625.Y2 = 2.96875!
        '
        'Line626
        '
        Me.Line626.Height = 0.260417!
        Me.Line626.Left = 6!
        Me.Line626.LineWeight = 0!
        Me.Line626.Name = "Line626"
        Me.Line626.Tag = ""
        Me.Line626.Top = 2.708333!
        Me.Line626.Width = 0!
        Me.Line626.X1 = 6!
        Me.Line626.X2 = 6!
        Me.Line626.Y1 = 2.708333!
        Me.Line626.Y2 = 2.96875!
        '
        'Label670
        '
        Me.Label670.Height = 0.1666667!
        Me.Label670.HyperLink = Nothing
        Me.Label670.Left = 5.5!
        Me.Label670.Name = "Label670"
        Me.Label670.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label670.Tag = ""
        Me.Label670.Text = "Family ID:"
        Me.Label670.Top = 1.114583!
        Me.Label670.Width = 0.625!
        '
        'Text671
        '
        Me.Text671.DataField = "FamilyID"
        Me.Text671.Height = 0.1666667!
        Me.Text671.Left = 6.125!
        Me.Text671.Name = "Text671"
        Me.Text671.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text671.Tag = ""
        Me.Text671.Text = "FamilyID"
        Me.Text671.Top = 1.114583!
        Me.Text671.Width = 1.3125!
        '
        'Label676
        '
        Me.Label676.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label676.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label676.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label676.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label676.Height = 0.25!
        Me.Label676.HyperLink = Nothing
        Me.Label676.Left = 7.145833!
        Me.Label676.Name = "Label676"
        Me.Label676.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label676.Tag = ""
        Me.Label676.Text = "L"
        Me.Label676.Top = 2.708333!
        Me.Label676.Width = 0.18125!
        '
        'Label677
        '
        Me.Label677.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label677.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label677.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label677.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label677.Height = 0.25!
        Me.Label677.HyperLink = Nothing
        Me.Label677.Left = 7.322917!
        Me.Label677.Name = "Label677"
        Me.Label677.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label677.Tag = ""
        Me.Label677.Text = "S"
        Me.Label677.Top = 2.708333!
        Me.Label677.Width = 0.1701389!
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.8333333!
        Me.Box530.Left = 0!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.6666667!
        Me.Box530.Width = 7.5!
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label699, Me.Text532, Me.Text533, Me.Line537, Me.Label539, Me.Label557, Me.Label558, Me.Label669, Me.Text86, Me.Box675, Me.Line676, Me.Line677, Me.Barcode1})
        Me.ScheduleMonthFooter.Height = 1.302084!
        Me.ScheduleMonthFooter.KeepTogether = True
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        Me.ScheduleMonthFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label699
        '
        Me.Label699.Height = 0.25!
        Me.Label699.HyperLink = Nothing
        Me.Label699.Left = 6.958333!
        Me.Label699.Name = "Label699"
        Me.Label699.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label699.Tag = ""
        Me.Label699.Text = "MEAL TOTALS"
        Me.Label699.Top = 0.1979167!
        Me.Label699.Width = 0.53125!
        '
        'Text532
        '
        Me.Text532.DataField = "ChildID"
        Me.Text532.Height = 0.1666667!
        Me.Text532.Left = 5.833333!
        Me.Text532.Name = "Text532"
        Me.Text532.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text532.Tag = ""
        Me.Text532.Text = "ChildID"
        Me.Text532.Top = 0.5729167!
        Me.Text532.Width = 0.4583333!
        '
        'Text533
        '
        Me.Text533.DataField = "ProviderID"
        Me.Text533.Height = 0.1666667!
        Me.Text533.Left = 7!
        Me.Text533.Name = "Text533"
        Me.Text533.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text533.Tag = ""
        Me.Text533.Text = "ProviderID"
        Me.Text533.Top = 0.5729167!
        Me.Text533.Width = 0.4583333!
        '
        'Line537
        '
        Me.Line537.Height = 0!
        Me.Line537.Left = 0.04166668!
        Me.Line537.LineWeight = 0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 1.125!
        Me.Line537.Width = 2.583333!
        Me.Line537.X1 = 0.04166668!
        Me.Line537.X2 = 2.625!
        Me.Line537.Y1 = 1.125!
        Me.Line537.Y2 = 1.125!
        '
        'Label539
        '
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 0.04166668!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label539.Tag = ""
        Me.Label539.Text = "SIGNATURE OF PROVIDER"
        Me.Label539.Top = 1.135417!
        Me.Label539.Width = 1.958333!
        '
        'Label557
        '
        Me.Label557.Height = 0.1666667!
        Me.Label557.HyperLink = Nothing
        Me.Label557.Left = 5.375!
        Me.Label557.Name = "Label557"
        Me.Label557.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label557.Tag = ""
        Me.Label557.Text = "Child ID:"
        Me.Label557.Top = 0.5729167!
        Me.Label557.Width = 0.4583333!
        '
        'Label558
        '
        Me.Label558.Height = 0.1666667!
        Me.Label558.HyperLink = Nothing
        Me.Label558.Left = 6.375!
        Me.Label558.Name = "Label558"
        Me.Label558.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label558.Tag = ""
        Me.Label558.Text = "Provider ID:"
        Me.Label558.Top = 0.5729167!
        Me.Label558.Width = 0.625!
        '
        'Label669
        '
        Me.Label669.Height = 0.5!
        Me.Label669.HyperLink = Nothing
        Me.Label669.Left = 0.042!
        Me.Label669.Name = "Label669"
        Me.Label669.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label669.Tag = ""
        Me.Label669.Text = "I verify by signing this attendance sheet for services provided in the above name" &
    "d month, that the hours and days of child care provided for this child are true " &
    "and correct.  "
        Me.Label669.Top = 0.24!
        Me.Label669.Width = 4.666667!
        '
        'Text86
        '
        Me.Text86.DataField = "TimeSheetID"
        Me.Text86.Height = 0.1666667!
        Me.Text86.Left = 5.708333!
        Me.Text86.Name = "Text86"
        Me.Text86.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-siz" &
    "e: 8pt; font-weight: normal; text-align: right"
        Me.Text86.Tag = ""
        Me.Text86.Text = "TimeSheetID"
        Me.Text86.Top = 1.083333!
        Me.Text86.Width = 1.791667!
        '
        'Box675
        '
        Me.Box675.BackColor = System.Drawing.Color.White
        Me.Box675.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box675.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box675.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box675.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box675.Height = 0.1979167!
        Me.Box675.Left = 6.958333!
        Me.Box675.Name = "Box675"
        Me.Box675.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box675.Tag = ""
        Me.Box675.Top = 0!
        Me.Box675.Width = 0.5416667!
        '
        'Line676
        '
        Me.Line676.Height = 0.1979167!
        Me.Line676.Left = 7.145833!
        Me.Line676.LineWeight = 0!
        Me.Line676.Name = "Line676"
        Me.Line676.Tag = ""
        Me.Line676.Top = 0!
        Me.Line676.Width = 0!
        Me.Line676.X1 = 7.145833!
        Me.Line676.X2 = 7.145833!
        Me.Line676.Y1 = 0!
        Me.Line676.Y2 = 0.1979167!
        '
        'Line677
        '
        Me.Line677.Height = 0.1979167!
        Me.Line677.Left = 7.322917!
        Me.Line677.LineWeight = 0!
        Me.Line677.Name = "Line677"
        Me.Line677.Tag = ""
        Me.Line677.Top = 0!
        Me.Line677.Width = 0!
        Me.Line677.X1 = 7.322917!
        Me.Line677.X2 = 7.322917!
        Me.Line677.Y1 = 0!
        Me.Line677.Y2 = 0.1979167!
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "Barcode"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.146!
        Me.Barcode1.Left = 5.99!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0!
        Me.Barcode1.QuietZoneLeft = 0!
        Me.Barcode1.QuietZoneRight = 0!
        Me.Barcode1.QuietZoneTop = 0!
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.9!
        Me.Barcode1.Width = 1.458!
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
        'AttendanceSheetReport_PFS
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jsample\Documents\CARERepo" &
    "rts2000(5.19).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_Default]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 1" &
            "0pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text495, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label677, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label699, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
