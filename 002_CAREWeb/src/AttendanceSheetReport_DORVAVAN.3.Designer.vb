Partial Public Class AttendanceSheetReport_DORVAVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource11 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_DORVAVAN))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line416 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line418 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line421 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text425 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line584 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line588 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line595 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line598 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line419 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.AttendanceSheetIdHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TimeSheetIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByLastName = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByFirstName = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramDisplayHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgamDisplayFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtProgramDisplay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label491 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtClassroom = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text492 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box603 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text528 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box445 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text446 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line482 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label483 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label486 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFullFeeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Box507 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label508 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label509 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label511 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line512 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line513 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line514 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line515 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line516 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label517 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label518 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label524 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label525 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label526 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line527 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line529 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label581 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label582 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line583 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line586 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label589 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line590 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label591 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line592 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label593 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line594 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line596 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label600 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line520 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text532 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text533 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label542 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label557 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label558 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.subText = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        CType(Me.Text425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text528, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtFullFeeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label509, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label517, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label525, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box325, Me.Line414, Me.Line415, Me.Line416, Me.Line418, Me.Line420, Me.Line421, Me.Line422, Me.Text425, Me.txtCalendarDate, Me.txtHasService, Me.Line584, Me.Line588, Me.Line595, Me.Line598, Me.Line419, Me.Line1})
        Me.Detail.Height = 0.1770833!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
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
        Me.Box325.Width = 8.0!
        '
        'Line414
        '
        Me.Line414.Height = 0.1666667!
        Me.Line414.Left = 0.25!
        Me.Line414.LineWeight = 0.0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0.0!
        Me.Line414.Width = 0.0!
        Me.Line414.X1 = 0.25!
        Me.Line414.X2 = 0.25!
        Me.Line414.Y1 = 0.0!
        Me.Line414.Y2 = 0.1666667!
        '
        'Line415
        '
        Me.Line415.Height = 0.1666667!
        Me.Line415.Left = 0.25!
        Me.Line415.LineWeight = 0.0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0.0!
        Me.Line415.Width = 0.0!
        Me.Line415.X1 = 0.25!
        Me.Line415.X2 = 0.25!
        Me.Line415.Y1 = 0.0!
        Me.Line415.Y2 = 0.1666667!
        '
        'Line416
        '
        Me.Line416.Height = 0.1666667!
        Me.Line416.Left = 1.280556!
        Me.Line416.LineWeight = 0.0!
        Me.Line416.Name = "Line416"
        Me.Line416.Tag = ""
        Me.Line416.Top = 0.0!
        Me.Line416.Width = 0.0!
        Me.Line416.X1 = 1.280556!
        Me.Line416.X2 = 1.280556!
        Me.Line416.Y1 = 0.0!
        Me.Line416.Y2 = 0.1666667!
        '
        'Line418
        '
        Me.Line418.Height = 0.1666667!
        Me.Line418.Left = 2.989583!
        Me.Line418.LineWeight = 0.0!
        Me.Line418.Name = "Line418"
        Me.Line418.Tag = ""
        Me.Line418.Top = 0.0!
        Me.Line418.Width = 0.0!
        Me.Line418.X1 = 2.989583!
        Me.Line418.X2 = 2.989583!
        Me.Line418.Y1 = 0.0!
        Me.Line418.Y2 = 0.1666667!
        '
        'Line420
        '
        Me.Line420.Height = 0.1666667!
        Me.Line420.Left = 3.4375!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0.0!
        Me.Line420.Width = 0.0!
        Me.Line420.X1 = 3.4375!
        Me.Line420.X2 = 3.4375!
        Me.Line420.Y1 = 0.0!
        Me.Line420.Y2 = 0.1666667!
        '
        'Line421
        '
        Me.Line421.Height = 0.1666667!
        Me.Line421.Left = 4.770833!
        Me.Line421.LineWeight = 0.0!
        Me.Line421.Name = "Line421"
        Me.Line421.Tag = ""
        Me.Line421.Top = 0.0!
        Me.Line421.Width = 0.0!
        Me.Line421.X1 = 4.770833!
        Me.Line421.X2 = 4.770833!
        Me.Line421.Y1 = 0.0!
        Me.Line421.Y2 = 0.1666667!
        '
        'Line422
        '
        Me.Line422.Height = 0.1666667!
        Me.Line422.Left = 6.072917!
        Me.Line422.LineWeight = 0.0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0.0!
        Me.Line422.Width = 0.0!
        Me.Line422.X1 = 6.072917!
        Me.Line422.X2 = 6.072917!
        Me.Line422.Y1 = 0.0!
        Me.Line422.Y2 = 0.1666667!
        '
        'Text425
        '
        Me.Text425.DataField = "DayOfWeek"
        Me.Text425.Height = 0.1458333!
        Me.Text425.Left = 0.0!
        Me.Text425.Name = "Text425"
        Me.Text425.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Text425.Tag = ""
        Me.Text425.Text = "DayOfWeek"
        Me.Text425.Top = 0.01041667!
        Me.Text425.Width = 0.25!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 0.25!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.OutputFormat = resources.GetString("txtCalendarDate.OutputFormat")
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.0!
        Me.txtCalendarDate.Width = 0.5513333!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.125!
        Me.txtHasService.Left = 2.052!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.021!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'Line584
        '
        Me.Line584.Height = 0.1666666!
        Me.Line584.Left = 3.875!
        Me.Line584.LineWeight = 0.0!
        Me.Line584.Name = "Line584"
        Me.Line584.Tag = ""
        Me.Line584.Top = 0.01041667!
        Me.Line584.Width = 0.0!
        Me.Line584.X1 = 3.875!
        Me.Line584.X2 = 3.875!
        Me.Line584.Y1 = 0.01041667!
        Me.Line584.Y2 = 0.1770833!
        '
        'Line588
        '
        Me.Line588.Height = 0.1770833!
        Me.Line588.Left = 4.375!
        Me.Line588.LineWeight = 3.0!
        Me.Line588.Name = "Line588"
        Me.Line588.Tag = ""
        Me.Line588.Top = 0.0!
        Me.Line588.Width = 0.0!
        Me.Line588.X1 = 4.375!
        Me.Line588.X2 = 4.375!
        Me.Line588.Y1 = 0.0!
        Me.Line588.Y2 = 0.1770833!
        '
        'Line595
        '
        Me.Line595.Height = 0.1666667!
        Me.Line595.Left = 7.509722!
        Me.Line595.LineWeight = 0.0!
        Me.Line595.Name = "Line595"
        Me.Line595.Tag = ""
        Me.Line595.Top = 0.0!
        Me.Line595.Width = 0.0!
        Me.Line595.X1 = 7.509722!
        Me.Line595.X2 = 7.509722!
        Me.Line595.Y1 = 0.0!
        Me.Line595.Y2 = 0.1666667!
        '
        'Line598
        '
        Me.Line598.Height = 0.1666667!
        Me.Line598.Left = 0.8326389!
        Me.Line598.LineWeight = 0.0!
        Me.Line598.Name = "Line598"
        Me.Line598.Tag = ""
        Me.Line598.Top = 0.0!
        Me.Line598.Width = 0.0!
        Me.Line598.X1 = 0.8326389!
        Me.Line598.X2 = 0.8326389!
        Me.Line598.Y1 = 0.0!
        Me.Line598.Y2 = 0.1666667!
        '
        'Line419
        '
        Me.Line419.Height = 0.1770833!
        Me.Line419.Left = 2.552083!
        Me.Line419.LineWeight = 3.0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0.0!
        Me.Line419.Width = 0.0!
        Me.Line419.X1 = 2.552083!
        Me.Line419.X2 = 2.552083!
        Me.Line419.Y1 = 0.0!
        Me.Line419.Y2 = 0.1770833!
        '
        'Line1
        '
        Me.Line1.Height = 0.1666667!
        Me.Line1.Left = 0.25!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.01!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 0.25!
        Me.Line1.X2 = 0.25!
        Me.Line1.Y1 = 0.01!
        Me.Line1.Y2 = 0.1766667!
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.CanGrow = False
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.KeepTogether = True
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.16!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: " &
    "bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.746!
        Me.ProviderName.Width = 3.75!
        '
        'Text760
        '
        Me.Text760.DataField = "ProviderAddress"
        Me.Text760.Height = 0.25!
        Me.Text760.Left = 0.16!
        Me.Text760.Name = "Text760"
        Me.Text760.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: " &
    "bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text760.Tag = ""
        Me.Text760.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.Text760.Top = 0.958!
        Me.Text760.Width = 3.75!
        '
        'Text761
        '
        Me.Text761.DataField = "ProviderCityStateZipCode"
        Me.Text761.Height = 0.2083333!
        Me.Text761.Left = 0.16!
        Me.Text761.Name = "Text761"
        Me.Text761.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: " &
    "bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text761.Tag = ""
        Me.Text761.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.Text761.Top = 1.206!
        Me.Text761.Width = 3.75!
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'AttendanceSheetIdHeader
        '
        Me.AttendanceSheetIdHeader.CanGrow = False
        Me.AttendanceSheetIdHeader.DataField = "TimeSheetID"
        Me.AttendanceSheetIdHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.AttendanceSheetIdHeader.Height = 0.0!
        Me.AttendanceSheetIdHeader.KeepTogether = True
        Me.AttendanceSheetIdHeader.Name = "AttendanceSheetIdHeader"
        '
        'TimeSheetIDFooter
        '
        Me.TimeSheetIDFooter.Height = 0.0!
        Me.TimeSheetIDFooter.KeepTogether = True
        Me.TimeSheetIDFooter.Name = "TimeSheetIDFooter"
        Me.TimeSheetIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 3.0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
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
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProgramDisplay, Me.Label494, Me.Label491, Me.txtClassroom, Me.Label493, Me.Text492, Me.Box479, Me.Box530, Me.Box603, Me.Text442, Me.Text579, Me.Text528, Me.Text575, Me.Box445, Me.Text446, Me.Text447, Me.txtChildName, Me.txtFamilyName, Me.Text450, Me.Text451, Me.Text452, Me.Text453, Me.Text454, Me.Text455, Me.Text456, Me.Text457, Me.Text458, Me.Text459, Me.Text460, Me.Text461, Me.Text462, Me.Text463, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Text471, Me.Label472, Me.Label474, Me.Line476, Me.Line477, Me.Box478, Me.Label480, Me.Label481, Me.Line482, Me.Label483, Me.Label484, Me.Line485, Me.Label486, Me.Label487, Me.txtFullFeeRate, Me.Text489, Me.Label496, Me.Label497, Me.Line498, Me.Line499, Me.Line500, Me.Line501, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Line506, Me.Box507, Me.Label508, Me.Label509, Me.Label510, Me.Label511, Me.Line512, Me.Line513, Me.Line514, Me.Line515, Me.Line516, Me.Label517, Me.Label518, Me.Label524, Me.Label525, Me.Label526, Me.Line527, Me.Line529, Me.Text573, Me.Text574, Me.Label581, Me.Label582, Me.Line583, Me.Label585, Me.Line586, Me.Label589, Me.Line590, Me.Label591, Me.Line592, Me.Label593, Me.Line594, Me.Line596, Me.txtMemo, Me.Label600, Me.Line520})
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 3.260417!
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text532, Me.Text533, Me.Line537, Me.Line538, Me.Label539, Me.Label540, Me.Label541, Me.Label542, Me.Label557, Me.Label558, Me.subText})
        Me.ScheduleMonthFooter.Height = 1.1875!
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        '
        'SortByLastName
        '
        Me.SortByLastName.DataField = "SortByLastName"
        Me.SortByLastName.Height = 0.0!
        Me.SortByLastName.Name = "SortByLastName"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'SortByFirstName
        '
        Me.SortByFirstName.DataField = "SortByFirstName"
        Me.SortByFirstName.Height = 0.0!
        Me.SortByFirstName.Name = "SortByFirstName"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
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
        'ProgamDisplayFooter
        '
        Me.ProgamDisplayFooter.Height = 0.0!
        Me.ProgamDisplayFooter.Name = "ProgamDisplayFooter"
        '
        'txtProgramDisplay
        '
        Me.txtProgramDisplay.DataField = "ProgramName"
        Me.txtProgramDisplay.Height = 0.1666667!
        Me.txtProgramDisplay.Left = 6.083333!
        Me.txtProgramDisplay.Name = "txtProgramDisplay"
        Me.txtProgramDisplay.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProgramDisplay.Tag = ""
        Me.txtProgramDisplay.Text = "ProgramName"
        Me.txtProgramDisplay.Top = 1.166667!
        Me.txtProgramDisplay.Width = 1.375!
        '
        'Label494
        '
        Me.Label494.Height = 0.1666667!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 5.479167!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Program:"
        Me.Label494.Top = 1.166667!
        Me.Label494.Width = 0.5625!
        '
        'Label491
        '
        Me.Label491.Height = 0.1666667!
        Me.Label491.HyperLink = Nothing
        Me.Label491.Left = 0.02083333!
        Me.Label491.Name = "Label491"
        Me.Label491.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label491.Tag = ""
        Me.Label491.Text = "Classroom:"
        Me.Label491.Top = 1.166667!
        Me.Label491.Width = 0.7291667!
        '
        'txtClassroom
        '
        Me.txtClassroom.DataField = "ClassName"
        Me.txtClassroom.Height = 0.1666667!
        Me.txtClassroom.Left = 0.7083333!
        Me.txtClassroom.Name = "txtClassroom"
        Me.txtClassroom.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtClassroom.Tag = ""
        Me.txtClassroom.Text = "ClassName"
        Me.txtClassroom.Top = 1.166667!
        Me.txtClassroom.Width = 1.708333!
        '
        'Label493
        '
        Me.Label493.Height = 0.1666667!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 2.479167!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Program Specialist:"
        Me.Label493.Top = 1.166667!
        Me.Label493.Width = 1.145833!
        '
        'Text492
        '
        Me.Text492.DataField = "SpecialistName"
        Me.Text492.Height = 0.1666667!
        Me.Text492.Left = 3.583333!
        Me.Text492.Name = "Text492"
        Me.Text492.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.Text492.Tag = ""
        Me.Text492.Text = "=FixName([SpecialistFirstName],[SpecialistLastName])"
        Me.Text492.Top = 1.166667!
        Me.Text492.Width = 1.833333!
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
        Me.Box479.Top = 1.375!
        Me.Box479.Width = 8.0!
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
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.7083333!
        Me.Box530.Width = 8.0!
        '
        'Box603
        '
        Me.Box603.BackColor = System.Drawing.Color.White
        Me.Box603.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box603.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box603.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box603.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box603.Height = 0.4583333!
        Me.Box603.Left = 0.0!
        Me.Box603.Name = "Box603"
        Me.Box603.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box603.Tag = ""
        Me.Box603.Top = 2.208333!
        Me.Box603.Width = 8.0!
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
        Me.Text442.Top = 0.2083333!
        Me.Text442.Width = 8.0!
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
        Me.Text579.Width = 8.0!
        '
        'Text528
        '
        Me.Text528.DataField = "ReceivedBy"
        Me.Text528.Height = 0.2083333!
        Me.Text528.Left = 0.0!
        Me.Text528.Name = "Text528"
        Me.Text528.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Text528.Tag = ""
        Me.Text528.Text = "=""Must Be Received by: "" & [Forms]![frptTimeSheet]![txtDueDate]"
        Me.Text528.Top = 0.4375!
        Me.Text528.Width = 8.0!
        '
        'Text575
        '
        Me.Text575.DataField = "AgencyPhone"
        Me.Text575.Height = 0.1666667!
        Me.Text575.Left = 6.041667!
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text575.Tag = ""
        Me.Text575.Text = "="
        Me.Text575.Top = 0.5!
        Me.Text575.Width = 1.958333!
        '
        'Box445
        '
        Me.Box445.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box445.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Height = 0.05208333!
        Me.Box445.Left = 0.0!
        Me.Box445.Name = "Box445"
        Me.Box445.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box445.Tag = ""
        Me.Box445.Top = 3.208333!
        Me.Box445.Width = 8.0!
        '
        'Text446
        '
        Me.Text446.DataField = "ProviderAddress"
        Me.Text446.Height = 0.1666667!
        Me.Text446.Left = 3.0!
        Me.Text446.Name = "Text446"
        Me.Text446.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.Text446.Tag = ""
        Me.Text446.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2] & "" "" & [ProviderCity] & "" "" & [P" &
    "roviderZipCode]"
        Me.Text446.Top = 0.9479167!
        Me.Text446.Width = 2.427083!
        '
        'Text447
        '
        Me.Text447.DataField = "ProviderName"
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 0.5416667!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text447.Tag = ""
        Me.Text447.Text = "ProviderName"
        Me.Text447.Top = 0.9479167!
        Me.Text447.Width = 1.885417!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 2.916667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "=FixName([ChildFirstName],[ChildLastName],2)"
        Me.txtChildName.Top = 0.7395833!
        Me.txtChildName.Width = 1.458333!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "ParentName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.5!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "=FixName([FamilyFirstName],[FamilyLastName],2)"
        Me.txtFamilyName.Top = 0.7395833!
        Me.txtFamilyName.Width = 1.916667!
        '
        'Text450
        '
        Me.Text450.DataField = "RegSun"
        Me.Text450.Height = 0.2916667!
        Me.Text450.Left = 1.15625!
        Me.Text450.Name = "Text450"
        Me.Text450.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text450.Tag = ""
        Me.Text450.Text = "RegSun"
        Me.Text450.Top = 1.572917!
        Me.Text450.Width = 0.9375!
        '
        'Text451
        '
        Me.Text451.DataField = "VacSun"
        Me.Text451.Height = 0.2916667!
        Me.Text451.Left = 1.15625!
        Me.Text451.Name = "Text451"
        Me.Text451.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text451.Tag = ""
        Me.Text451.Text = "VacSun"
        Me.Text451.Top = 1.90625!
        Me.Text451.Width = 0.9375!
        '
        'Text452
        '
        Me.Text452.DataField = "RegTue"
        Me.Text452.Height = 0.2916667!
        Me.Text452.Left = 3.114583!
        Me.Text452.Name = "Text452"
        Me.Text452.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text452.Tag = ""
        Me.Text452.Text = "RegTue"
        Me.Text452.Top = 1.572917!
        Me.Text452.Width = 0.9375!
        '
        'Text453
        '
        Me.Text453.DataField = "VacTue"
        Me.Text453.Height = 0.2916667!
        Me.Text453.Left = 3.114583!
        Me.Text453.Name = "Text453"
        Me.Text453.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text453.Tag = ""
        Me.Text453.Text = "VacTue"
        Me.Text453.Top = 1.90625!
        Me.Text453.Width = 0.9375!
        '
        'Text454
        '
        Me.Text454.DataField = "RegThu"
        Me.Text454.Height = 0.2916667!
        Me.Text454.Left = 5.083333!
        Me.Text454.Name = "Text454"
        Me.Text454.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text454.Tag = ""
        Me.Text454.Text = "RegThu"
        Me.Text454.Top = 1.572917!
        Me.Text454.Width = 0.9375!
        '
        'Text455
        '
        Me.Text455.DataField = "VacThu"
        Me.Text455.Height = 0.2916667!
        Me.Text455.Left = 5.083333!
        Me.Text455.Name = "Text455"
        Me.Text455.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text455.Tag = ""
        Me.Text455.Text = "VacThu"
        Me.Text455.Top = 1.90625!
        Me.Text455.Width = 0.9375!
        '
        'Text456
        '
        Me.Text456.DataField = "RegSat"
        Me.Text456.Height = 0.2916667!
        Me.Text456.Left = 7.052083!
        Me.Text456.Name = "Text456"
        Me.Text456.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text456.Tag = ""
        Me.Text456.Text = "RegSat"
        Me.Text456.Top = 1.572917!
        Me.Text456.Width = 0.9375!
        '
        'Text457
        '
        Me.Text457.DataField = "RegMon"
        Me.Text457.Height = 0.2916667!
        Me.Text457.Left = 2.135417!
        Me.Text457.Name = "Text457"
        Me.Text457.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text457.Tag = ""
        Me.Text457.Text = "RegMon"
        Me.Text457.Top = 1.572917!
        Me.Text457.Width = 0.9375!
        '
        'Text458
        '
        Me.Text458.DataField = "VacMon"
        Me.Text458.Height = 0.2916667!
        Me.Text458.Left = 2.135417!
        Me.Text458.Name = "Text458"
        Me.Text458.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text458.Tag = ""
        Me.Text458.Text = "VacMon"
        Me.Text458.Top = 1.90625!
        Me.Text458.Width = 0.9375!
        '
        'Text459
        '
        Me.Text459.DataField = "RegWed"
        Me.Text459.Height = 0.2916667!
        Me.Text459.Left = 4.09375!
        Me.Text459.Name = "Text459"
        Me.Text459.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text459.Tag = ""
        Me.Text459.Text = "RegWed"
        Me.Text459.Top = 1.572917!
        Me.Text459.Width = 0.9375!
        '
        'Text460
        '
        Me.Text460.DataField = "VacWed"
        Me.Text460.Height = 0.2916667!
        Me.Text460.Left = 4.09375!
        Me.Text460.Name = "Text460"
        Me.Text460.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text460.Tag = ""
        Me.Text460.Text = "VacWed"
        Me.Text460.Top = 1.90625!
        Me.Text460.Width = 0.9375!
        '
        'Text461
        '
        Me.Text461.DataField = "RegFri"
        Me.Text461.Height = 0.2916667!
        Me.Text461.Left = 6.052083!
        Me.Text461.Name = "Text461"
        Me.Text461.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text461.Tag = ""
        Me.Text461.Text = "RegFri"
        Me.Text461.Top = 1.572917!
        Me.Text461.Width = 0.9375!
        '
        'Text462
        '
        Me.Text462.DataField = "VacFri"
        Me.Text462.Height = 0.2916667!
        Me.Text462.Left = 6.052083!
        Me.Text462.Name = "Text462"
        Me.Text462.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text462.Tag = ""
        Me.Text462.Text = "VacFri"
        Me.Text462.Top = 1.90625!
        Me.Text462.Width = 0.9375!
        '
        'Text463
        '
        Me.Text463.DataField = "VacSat"
        Me.Text463.Height = 0.2916667!
        Me.Text463.Left = 7.052083!
        Me.Text463.Name = "Text463"
        Me.Text463.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text463.Tag = ""
        Me.Text463.Text = "VacSat"
        Me.Text463.Top = 1.90625!
        Me.Text463.Width = 0.9375!
        '
        'Label464
        '
        Me.Label464.Height = 0.1666667!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 2.114583!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label464.Tag = ""
        Me.Label464.Text = "MON"
        Me.Label464.Top = 1.385417!
        Me.Label464.Width = 0.9791667!
        '
        'Label465
        '
        Me.Label465.Height = 0.1666667!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 3.09375!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label465.Tag = ""
        Me.Label465.Text = "TUES"
        Me.Label465.Top = 1.385417!
        Me.Label465.Width = 0.9791667!
        '
        'Label466
        '
        Me.Label466.Height = 0.1666667!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 4.072917!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label466.Tag = ""
        Me.Label466.Text = "WED"
        Me.Label466.Top = 1.385417!
        Me.Label466.Width = 0.9791667!
        '
        'Label467
        '
        Me.Label467.Height = 0.1666667!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 5.0625!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label467.Tag = ""
        Me.Label467.Text = "THU"
        Me.Label467.Top = 1.385417!
        Me.Label467.Width = 0.9791667!
        '
        'Label468
        '
        Me.Label468.Height = 0.1666667!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 6.03125!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label468.Tag = ""
        Me.Label468.Text = "FRI"
        Me.Label468.Top = 1.385417!
        Me.Label468.Width = 0.9791667!
        '
        'Label469
        '
        Me.Label469.Height = 0.1666667!
        Me.Label469.HyperLink = Nothing
        Me.Label469.Left = 6.979167!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label469.Tag = ""
        Me.Label469.Text = "SAT"
        Me.Label469.Top = 1.385417!
        Me.Label469.Width = 1.020833!
        '
        'Label470
        '
        Me.Label470.Height = 0.1666667!
        Me.Label470.HyperLink = Nothing
        Me.Label470.Left = 1.135417!
        Me.Label470.Name = "Label470"
        Me.Label470.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label470.Tag = ""
        Me.Label470.Text = "SUN"
        Me.Label470.Top = 1.385417!
        Me.Label470.Width = 0.9791667!
        '
        'Text471
        '
        Me.Text471.DataField = "ChildAge"
        Me.Text471.Height = 0.1666667!
        Me.Text471.Left = 4.75!
        Me.Text471.Name = "Text471"
        Me.Text471.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text471.Tag = ""
        Me.Text471.Text = "ChildAge"
        Me.Text471.Top = 0.7395833!
        Me.Text471.Width = 0.7104167!
        '
        'Label472
        '
        Me.Label472.Height = 0.1666667!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 0.03125!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Provider:"
        Me.Label472.Top = 0.9479167!
        Me.Label472.Width = 0.5625!
        '
        'Label474
        '
        Me.Label474.Height = 0.1666667!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = 7.125!
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label474.Tag = ""
        Me.Label474.Text = "Mail To:"
        Me.Label474.Top = 0.0!
        Me.Label474.Width = 0.875!
        '
        'Line476
        '
        Me.Line476.Height = 0.0!
        Me.Line476.Left = 0.0!
        Me.Line476.LineWeight = 0.0!
        Me.Line476.Name = "Line476"
        Me.Line476.Tag = ""
        Me.Line476.Top = 0.9166667!
        Me.Line476.Width = 8.0!
        Me.Line476.X1 = 0.0!
        Me.Line476.X2 = 8.0!
        Me.Line476.Y1 = 0.9166667!
        Me.Line476.Y2 = 0.9166667!
        '
        'Line477
        '
        Me.Line477.Height = 0.0!
        Me.Line477.Left = 0.0!
        Me.Line477.LineWeight = 0.0!
        Me.Line477.Name = "Line477"
        Me.Line477.Tag = ""
        Me.Line477.Top = 1.125!
        Me.Line477.Width = 8.0!
        Me.Line477.X1 = 0.0!
        Me.Line477.X2 = 8.0!
        Me.Line477.Y1 = 1.125!
        Me.Line477.Y2 = 1.125!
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
        Me.Box478.Top = 1.375!
        Me.Box478.Width = 8.0!
        '
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 0.02083333!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = "Parent:"
        Me.Label480.Top = 0.7395833!
        Me.Label480.Width = 0.4375!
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
        Me.Label481.Top = 0.7395833!
        Me.Label481.Width = 0.5!
        '
        'Line482
        '
        Me.Line482.Height = 0.6250001!
        Me.Line482.Left = 2.458333!
        Me.Line482.LineWeight = 0.0!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 0.7083333!
        Me.Line482.Width = 0.0!
        Me.Line482.X1 = 2.458333!
        Me.Line482.X2 = 2.458333!
        Me.Line482.Y1 = 0.7083333!
        Me.Line482.Y2 = 1.333333!
        '
        'Label483
        '
        Me.Label483.Height = 0.1666667!
        Me.Label483.HyperLink = Nothing
        Me.Label483.Left = 2.489583!
        Me.Label483.Name = "Label483"
        Me.Label483.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label483.Tag = ""
        Me.Label483.Text = "Address:"
        Me.Label483.Top = 0.9479167!
        Me.Label483.Width = 0.5625!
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
        Me.Label484.Top = 0.7395833!
        Me.Label484.Width = 0.2916667!
        '
        'Line485
        '
        Me.Line485.Height = 0.6250001!
        Me.Line485.Left = 5.458333!
        Me.Line485.LineWeight = 0.0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 0.7083333!
        Me.Line485.Width = 0.0!
        Me.Line485.X1 = 5.458333!
        Me.Line485.X2 = 5.458333!
        Me.Line485.Y1 = 0.7083333!
        Me.Line485.Y2 = 1.333333!
        '
        'Label486
        '
        Me.Label486.Height = 0.1666667!
        Me.Label486.HyperLink = Nothing
        Me.Label486.Left = 5.489583!
        Me.Label486.Name = "Label486"
        Me.Label486.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label486.Tag = ""
        Me.Label486.Text = "Parent Phone:"
        Me.Label486.Top = 0.9479167!
        Me.Label486.Width = 0.7395833!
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
        Me.Label487.Text = "Tuition Fee:"
        Me.Label487.Top = 0.7395833!
        Me.Label487.Width = 0.6875!
        '
        'txtFullFeeRate
        '
        Me.txtFullFeeRate.DataField = "TuitionFee"
        Me.txtFullFeeRate.Height = 0.1666667!
        Me.txtFullFeeRate.Left = 6.1875!
        Me.txtFullFeeRate.Name = "txtFullFeeRate"
        Me.txtFullFeeRate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtFullFeeRate.Tag = ""
        Me.txtFullFeeRate.Text = "TuitionFee"
        Me.txtFullFeeRate.Top = 0.7395833!
        Me.txtFullFeeRate.Width = 1.770833!
        '
        'Text489
        '
        Me.Text489.DataField = "ParentPhone"
        Me.Text489.Height = 0.1666667!
        Me.Text489.Left = 6.229167!
        Me.Text489.Name = "Text489"
        Me.Text489.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Text489.Tag = ""
        Me.Text489.Text = "=FormatField([PrimaryHomePhone],""PhoneNumber"")"
        Me.Text489.Top = 0.9479167!
        Me.Text489.Width = 1.5!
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
        Me.Label496.Top = 1.583333!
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
        Me.Label497.Top = 1.885417!
        Me.Label497.Width = 0.9583333!
        '
        'Line498
        '
        Me.Line498.Height = 0.0!
        Me.Line498.Left = 0.0!
        Me.Line498.LineWeight = 0.0!
        Me.Line498.Name = "Line498"
        Me.Line498.Tag = ""
        Me.Line498.Top = 1.885417!
        Me.Line498.Width = 8.0!
        Me.Line498.X1 = 0.0!
        Me.Line498.X2 = 8.0!
        Me.Line498.Y1 = 1.885417!
        Me.Line498.Y2 = 1.885417!
        '
        'Line499
        '
        Me.Line499.Height = 0.0!
        Me.Line499.Left = 0.0!
        Me.Line499.LineWeight = 0.0!
        Me.Line499.Name = "Line499"
        Me.Line499.Tag = ""
        Me.Line499.Top = 1.572917!
        Me.Line499.Width = 8.0!
        Me.Line499.X1 = 0.0!
        Me.Line499.X2 = 8.0!
        Me.Line499.Y1 = 1.572917!
        Me.Line499.Y2 = 1.572917!
        '
        'Line500
        '
        Me.Line500.Height = 0.8333333!
        Me.Line500.Left = 1.135417!
        Me.Line500.LineWeight = 0.0!
        Me.Line500.Name = "Line500"
        Me.Line500.Tag = ""
        Me.Line500.Top = 1.375!
        Me.Line500.Width = 0.0!
        Me.Line500.X1 = 1.135417!
        Me.Line500.X2 = 1.135417!
        Me.Line500.Y1 = 1.375!
        Me.Line500.Y2 = 2.208333!
        '
        'Line501
        '
        Me.Line501.Height = 0.8333333!
        Me.Line501.Left = 2.114583!
        Me.Line501.LineWeight = 0.0!
        Me.Line501.Name = "Line501"
        Me.Line501.Tag = ""
        Me.Line501.Top = 1.375!
        Me.Line501.Width = 0.0!
        Me.Line501.X1 = 2.114583!
        Me.Line501.X2 = 2.114583!
        Me.Line501.Y1 = 1.375!
        Me.Line501.Y2 = 2.208333!
        '
        'Line502
        '
        Me.Line502.Height = 0.8333333!
        Me.Line502.Left = 3.09375!
        Me.Line502.LineWeight = 0.0!
        Me.Line502.Name = "Line502"
        Me.Line502.Tag = ""
        Me.Line502.Top = 1.375!
        Me.Line502.Width = 0.0!
        Me.Line502.X1 = 3.09375!
        Me.Line502.X2 = 3.09375!
        Me.Line502.Y1 = 1.375!
        Me.Line502.Y2 = 2.208333!
        '
        'Line503
        '
        Me.Line503.Height = 0.8333333!
        Me.Line503.Left = 4.072917!
        Me.Line503.LineWeight = 0.0!
        Me.Line503.Name = "Line503"
        Me.Line503.Tag = ""
        Me.Line503.Top = 1.375!
        Me.Line503.Width = 0.0!
        Me.Line503.X1 = 4.072917!
        Me.Line503.X2 = 4.072917!
        Me.Line503.Y1 = 1.375!
        Me.Line503.Y2 = 2.208333!
        '
        'Line504
        '
        Me.Line504.Height = 0.8333333!
        Me.Line504.Left = 5.0625!
        Me.Line504.LineWeight = 0.0!
        Me.Line504.Name = "Line504"
        Me.Line504.Tag = ""
        Me.Line504.Top = 1.375!
        Me.Line504.Width = 0.0!
        Me.Line504.X1 = 5.0625!
        Me.Line504.X2 = 5.0625!
        Me.Line504.Y1 = 1.375!
        Me.Line504.Y2 = 2.208333!
        '
        'Line505
        '
        Me.Line505.Height = 0.8333333!
        Me.Line505.Left = 6.03125!
        Me.Line505.LineWeight = 0.0!
        Me.Line505.Name = "Line505"
        Me.Line505.Tag = ""
        Me.Line505.Top = 1.375!
        Me.Line505.Width = 0.0!
        Me.Line505.X1 = 6.03125!
        Me.Line505.X2 = 6.03125!
        Me.Line505.Y1 = 1.375!
        Me.Line505.Y2 = 2.208333!
        '
        'Line506
        '
        Me.Line506.Height = 0.8333333!
        Me.Line506.Left = 7.0!
        Me.Line506.LineWeight = 0.0!
        Me.Line506.Name = "Line506"
        Me.Line506.Tag = ""
        Me.Line506.Top = 1.375!
        Me.Line506.Width = 0.0!
        Me.Line506.X1 = 7.0!
        Me.Line506.X2 = 7.0!
        Me.Line506.Y1 = 1.375!
        Me.Line506.Y2 = 2.208333!
        '
        'Box507
        '
        Me.Box507.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Height = 0.4479167!
        Me.Box507.Left = 0.0!
        Me.Box507.Name = "Box507"
        Me.Box507.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box507.Tag = ""
        Me.Box507.Top = 2.750695!
        Me.Box507.Width = 8.0!
        '
        'Label508
        '
        Me.Label508.Height = 0.1666667!
        Me.Label508.HyperLink = Nothing
        Me.Label508.Left = 4.395833!
        Me.Label508.Name = "Label508"
        Me.Label508.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label508.Tag = ""
        Me.Label508.Text = "Parent sign in this column only" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Absence"
        Me.Label508.Top = 2.760417!
        Me.Label508.Width = 3.145833!
        '
        'Label509
        '
        Me.Label509.Height = 0.2805555!
        Me.Label509.HyperLink = Nothing
        Me.Label509.Left = 7.53125!
        Me.Label509.Name = "Label509"
        Me.Label509.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label509.Tag = ""
        Me.Label509.Text = "Provider" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Initials"
        Me.Label509.Top = 2.927083!
        Me.Label509.Width = 0.4583333!
        '
        'Label510
        '
        Me.Label510.Height = 0.4166667!
        Me.Label510.HyperLink = Nothing
        Me.Label510.Left = 0.0!
        Me.Label510.Name = "Label510"
        Me.Label510.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label510.Tag = ""
        Me.Label510.Text = "Day"
        Me.Label510.Top = 2.792361!
        Me.Label510.Width = 0.2291667!
        '
        'Label511
        '
        Me.Label511.Height = 0.4166667!
        Me.Label511.HyperLink = Nothing
        Me.Label511.Left = 0.25!
        Me.Label511.Name = "Label511"
        Me.Label511.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label511.Tag = ""
        Me.Label511.Text = "Date"
        Me.Label511.Top = 2.791667!
        Me.Label511.Width = 0.5833333!
        '
        'Line512
        '
        Me.Line512.Height = 0.5104167!
        Me.Line512.Left = 0.25!
        Me.Line512.LineWeight = 0.0!
        Me.Line512.Name = "Line512"
        Me.Line512.Tag = ""
        Me.Line512.Top = 2.75!
        Me.Line512.Width = 0.0!
        Me.Line512.X1 = 0.25!
        Me.Line512.X2 = 0.25!
        Me.Line512.Y1 = 2.75!
        Me.Line512.Y2 = 3.260417!
        '
        'Line513
        '
        Me.Line513.Height = 0.5104167!
        Me.Line513.Left = 0.8333333!
        Me.Line513.LineWeight = 0.0!
        Me.Line513.Name = "Line513"
        Me.Line513.Tag = ""
        Me.Line513.Top = 2.75!
        Me.Line513.Width = 0.0!
        Me.Line513.X1 = 0.8333333!
        Me.Line513.X2 = 0.8333333!
        Me.Line513.Y1 = 2.75!
        Me.Line513.Y2 = 3.260417!
        '
        'Line514
        '
        Me.Line514.Height = 0.5104167!
        Me.Line514.Left = 4.375!
        Me.Line514.LineWeight = 3.0!
        Me.Line514.Name = "Line514"
        Me.Line514.Tag = ""
        Me.Line514.Top = 2.75!
        Me.Line514.Width = 0.0!
        Me.Line514.X1 = 4.375!
        Me.Line514.X2 = 4.375!
        Me.Line514.Y1 = 2.75!
        Me.Line514.Y2 = 3.260417!
        '
        'Line515
        '
        Me.Line515.Height = 0.5!
        Me.Line515.Left = 7.510417!
        Me.Line515.LineWeight = 0.0!
        Me.Line515.Name = "Line515"
        Me.Line515.Tag = ""
        Me.Line515.Top = 2.760417!
        Me.Line515.Width = 0.01041698!
        Me.Line515.X1 = 7.510417!
        Me.Line515.X2 = 7.520833!
        Me.Line515.Y1 = 2.760417!
        Me.Line515.Y2 = 3.260417!
        '
        'Line516
        '
        Me.Line516.Height = 0.0!
        Me.Line516.Left = 0.8333333!
        Me.Line516.LineWeight = 0.0!
        Me.Line516.Name = "Line516"
        Me.Line516.Tag = ""
        Me.Line516.Top = 2.927083!
        Me.Line516.Width = 6.6875!
        Me.Line516.X1 = 0.8333333!
        Me.Line516.X2 = 7.520833!
        Me.Line516.Y1 = 2.927083!
        Me.Line516.Y2 = 2.927083!
        '
        'Label517
        '
        Me.Label517.Height = 0.1770833!
        Me.Label517.HyperLink = Nothing
        Me.Label517.Left = 0.84375!
        Me.Label517.Name = "Label517"
        Me.Label517.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label517.Tag = ""
        Me.Label517.Text = "Parent sign in this column only"
        Me.Label517.Top = 2.75!
        Me.Label517.Width = 1.6875!
        '
        'Label518
        '
        Me.Label518.Height = 0.28125!
        Me.Label518.HyperLink = Nothing
        Me.Label518.Left = 0.8381944!
        Me.Label518.Name = "Label518"
        Me.Label518.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label518.Tag = ""
        Me.Label518.Text = "   Time In"
        Me.Label518.Top = 2.927083!
        Me.Label518.Width = 0.4479167!
        '
        'Label524
        '
        Me.Label524.Height = 0.1770833!
        Me.Label524.HyperLink = Nothing
        Me.Label524.Left = 2.572917!
        Me.Label524.Name = "Label524"
        Me.Label524.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label524.Tag = ""
        Me.Label524.Text = "Teacher to initial if split schedule"
        Me.Label524.Top = 2.75!
        Me.Label524.Width = 1.770833!
        '
        'Label525
        '
        Me.Label525.Height = 0.2916667!
        Me.Label525.HyperLink = Nothing
        Me.Label525.Left = 2.604167!
        Me.Label525.Name = "Label525"
        Me.Label525.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label525.Tag = ""
        Me.Label525.Text = "  Time Out"
        Me.Label525.Top = 2.927083!
        Me.Label525.Width = 0.3645833!
        '
        'Label526
        '
        Me.Label526.Height = 0.28125!
        Me.Label526.HyperLink = Nothing
        Me.Label526.Left = 3.447917!
        Me.Label526.Name = "Label526"
        Me.Label526.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label526.Tag = ""
        Me.Label526.Text = "  Time  In"
        Me.Label526.Top = 2.927083!
        Me.Label526.Width = 0.4375!
        '
        'Line527
        '
        Me.Line527.Height = 0.3229167!
        Me.Line527.Left = 2.989583!
        Me.Line527.LineWeight = 0.0!
        Me.Line527.Name = "Line527"
        Me.Line527.Tag = ""
        Me.Line527.Top = 2.9375!
        Me.Line527.Width = 0.0!
        Me.Line527.X1 = 2.989583!
        Me.Line527.X2 = 2.989583!
        Me.Line527.Y1 = 2.9375!
        Me.Line527.Y2 = 3.260417!
        '
        'Line529
        '
        Me.Line529.Height = 0.1979167!
        Me.Line529.Left = 4.416667!
        Me.Line529.LineWeight = 0.0!
        Me.Line529.Name = "Line529"
        Me.Line529.Tag = ""
        Me.Line529.Top = 0.71875!
        Me.Line529.Width = 0.0!
        Me.Line529.X1 = 4.416667!
        Me.Line529.X2 = 4.416667!
        Me.Line529.Y1 = 0.71875!
        Me.Line529.Y2 = 0.9166667!
        '
        'Text573
        '
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.1666667!
        Me.Text573.Left = 6.041667!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: right"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 0.1666667!
        Me.Text573.Width = 1.958333!
        '
        'Text574
        '
        Me.Text574.DataField = "AgencyCityStateZipCode"
        Me.Text574.Height = 0.1666667!
        Me.Text574.Left = 6.041667!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text574.Tag = ""
        Me.Text574.Text = "=FixCityStateZip([AgencyCity],[AgencyState],[AgencyZipCode])"
        Me.Text574.Top = 0.3333333!
        Me.Text574.Width = 1.958333!
        '
        'Label581
        '
        Me.Label581.Height = 0.2916667!
        Me.Label581.HyperLink = Nothing
        Me.Label581.Left = 1.28125!
        Me.Label581.Name = "Label581"
        Me.Label581.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label581.Tag = ""
        Me.Label581.Text = "Parent's Signature"
        Me.Label581.Top = 2.916667!
        Me.Label581.Width = 1.25!
        '
        'Label582
        '
        Me.Label582.Height = 0.28125!
        Me.Label582.HyperLink = Nothing
        Me.Label582.Left = 3.0!
        Me.Label582.Name = "Label582"
        Me.Label582.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label582.Tag = ""
        Me.Label582.Text = "Provider Initials"
        Me.Label582.Top = 2.927083!
        Me.Label582.Width = 0.4479167!
        '
        'Line583
        '
        Me.Line583.Height = 0.3333335!
        Me.Line583.Left = 3.4375!
        Me.Line583.LineWeight = 0.0!
        Me.Line583.Name = "Line583"
        Me.Line583.Tag = ""
        Me.Line583.Top = 2.927083!
        Me.Line583.Width = 0.01041675!
        Me.Line583.X1 = 3.4375!
        Me.Line583.X2 = 3.447917!
        Me.Line583.Y1 = 2.927083!
        Me.Line583.Y2 = 3.260417!
        '
        'Label585
        '
        Me.Label585.Height = 0.2805555!
        Me.Label585.HyperLink = Nothing
        Me.Label585.Left = 3.895833!
        Me.Label585.Name = "Label585"
        Me.Label585.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label585.Tag = ""
        Me.Label585.Text = "Provider Initials"
        Me.Label585.Top = 2.927083!
        Me.Label585.Width = 0.4479167!
        '
        'Line586
        '
        Me.Line586.Height = 0.3333335!
        Me.Line586.Left = 3.875!
        Me.Line586.LineWeight = 0.0!
        Me.Line586.Name = "Line586"
        Me.Line586.Tag = ""
        Me.Line586.Top = 2.927083!
        Me.Line586.Width = 0.01041675!
        Me.Line586.X1 = 3.875!
        Me.Line586.X2 = 3.885417!
        Me.Line586.Y1 = 2.927083!
        Me.Line586.Y2 = 3.260417!
        '
        'Label589
        '
        Me.Label589.Height = 0.2805555!
        Me.Label589.HyperLink = Nothing
        Me.Label589.Left = 4.395833!
        Me.Label589.Name = "Label589"
        Me.Label589.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label589.Tag = ""
        Me.Label589.Text = " Time Out"
        Me.Label589.Top = 2.927083!
        Me.Label589.Width = 0.375!
        '
        'Line590
        '
        Me.Line590.Height = 0.3222222!
        Me.Line590.Left = 4.770833!
        Me.Line590.LineWeight = 0.0!
        Me.Line590.Name = "Line590"
        Me.Line590.Tag = ""
        Me.Line590.Top = 2.9375!
        Me.Line590.Width = 0.0!
        Me.Line590.X1 = 4.770833!
        Me.Line590.X2 = 4.770833!
        Me.Line590.Y1 = 2.9375!
        Me.Line590.Y2 = 3.259722!
        '
        'Label591
        '
        Me.Label591.Height = 0.2805555!
        Me.Label591.HyperLink = Nothing
        Me.Label591.Left = 4.770833!
        Me.Label591.Name = "Label591"
        Me.Label591.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label591.Tag = ""
        Me.Label591.Text = "Parent's Signature"
        Me.Label591.Top = 2.927083!
        Me.Label591.Width = 1.302083!
        '
        'Line592
        '
        Me.Line592.Height = 0.332639!
        Me.Line592.Left = 6.072917!
        Me.Line592.LineWeight = 0.0!
        Me.Line592.Name = "Line592"
        Me.Line592.Tag = ""
        Me.Line592.Top = 2.927083!
        Me.Line592.Width = 0.0!
        Me.Line592.X1 = 6.072917!
        Me.Line592.X2 = 6.072917!
        Me.Line592.Y1 = 2.927083!
        Me.Line592.Y2 = 3.259722!
        '
        'Label593
        '
        Me.Label593.Height = 0.2805555!
        Me.Label593.HyperLink = Nothing
        Me.Label593.Left = 6.072917!
        Me.Label593.Name = "Label593"
        Me.Label593.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label593.Tag = ""
        Me.Label593.Text = "Absence Reason"
        Me.Label593.Top = 2.927083!
        Me.Label593.Width = 1.447917!
        '
        'Line594
        '
        Me.Line594.Height = 0.3229167!
        Me.Line594.Left = 1.28125!
        Me.Line594.LineWeight = 0.0!
        Me.Line594.Name = "Line594"
        Me.Line594.Tag = ""
        Me.Line594.Top = 2.9375!
        Me.Line594.Width = 0.0!
        Me.Line594.X1 = 1.28125!
        Me.Line594.X2 = 1.28125!
        Me.Line594.Y1 = 2.9375!
        Me.Line594.Y2 = 3.260417!
        '
        'Line596
        '
        Me.Line596.Height = 0.0!
        Me.Line596.Left = 2.53125!
        Me.Line596.LineWeight = 3.0!
        Me.Line596.Name = "Line596"
        Me.Line596.Tag = ""
        Me.Line596.Top = 2.75!
        Me.Line596.Width = 1.864583!
        Me.Line596.X1 = 2.53125!
        Me.Line596.X2 = 4.395833!
        Me.Line596.Y1 = 2.75!
        Me.Line596.Y2 = 2.75!
        '
        'txtMemo
        '
        Me.txtMemo.DataField = "Memo"
        Me.txtMemo.Height = 0.4166667!
        Me.txtMemo.Left = 0.875!
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.txtMemo.Tag = ""
        Me.txtMemo.Text = "Memo"
        Me.txtMemo.Top = 2.21875!
        Me.txtMemo.Width = 7.104167!
        '
        'Label600
        '
        Me.Label600.Height = 0.3229167!
        Me.Label600.HyperLink = Nothing
        Me.Label600.Left = 0.04166668!
        Me.Label600.Name = "Label600"
        Me.Label600.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label600.Tag = ""
        Me.Label600.Text = "Schedule Memo:"
        Me.Label600.Top = 2.21875!
        Me.Label600.Width = 0.8125!
        '
        'Line520
        '
        Me.Line520.Height = 0.5104167!
        Me.Line520.Left = 2.552083!
        Me.Line520.LineWeight = 3.0!
        Me.Line520.Name = "Line520"
        Me.Line520.Tag = ""
        Me.Line520.Top = 2.75!
        Me.Line520.Width = 0.0!
        Me.Line520.X1 = 2.552083!
        Me.Line520.X2 = 2.552083!
        Me.Line520.Y1 = 2.75!
        Me.Line520.Y2 = 3.260417!
        '
        'Text532
        '
        Me.Text532.DataField = "ChildID"
        Me.Text532.Height = 0.15625!
        Me.Text532.Left = 5.479167!
        Me.Text532.Name = "Text532"
        Me.Text532.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left"
        Me.Text532.Tag = ""
        Me.Text532.Text = "ChildID"
        Me.Text532.Top = 1.03125!
        Me.Text532.Width = 0.6354167!
        '
        'Text533
        '
        Me.Text533.DataField = "ProviderID"
        Me.Text533.Height = 0.15625!
        Me.Text533.Left = 6.854167!
        Me.Text533.Name = "Text533"
        Me.Text533.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left"
        Me.Text533.Tag = ""
        Me.Text533.Text = "ProviderID"
        Me.Text533.Top = 1.03125!
        Me.Text533.Width = 0.6458333!
        '
        'Line537
        '
        Me.Line537.Height = 0.0!
        Me.Line537.Left = 0.02083325!
        Me.Line537.LineWeight = 0.0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 0.65625!
        Me.Line537.Width = 3.8125!
        Me.Line537.X1 = 0.02083325!
        Me.Line537.X2 = 3.833333!
        Me.Line537.Y1 = 0.65625!
        Me.Line537.Y2 = 0.65625!
        '
        'Line538
        '
        Me.Line538.Height = 0.0!
        Me.Line538.Left = 4.072917!
        Me.Line538.LineWeight = 0.0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 0.65625!
        Me.Line538.Width = 3.8125!
        Me.Line538.X1 = 4.072917!
        Me.Line538.X2 = 7.885417!
        Me.Line538.Y1 = 0.65625!
        Me.Line538.Y2 = 0.65625!
        '
        'Label539
        '
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 0.02083325!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Parent Signature"
        Me.Label539.Top = 0.6666666!
        Me.Label539.Width = 1.25!
        '
        'Label540
        '
        Me.Label540.Height = 0.1666667!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = 3.354167!
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label540.Tag = ""
        Me.Label540.Text = "Date"
        Me.Label540.Top = 0.6666666!
        Me.Label540.Width = 0.4583333!
        '
        'Label541
        '
        Me.Label541.Height = 0.1666667!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 4.09375!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Provider Signature"
        Me.Label541.Top = 0.6666666!
        Me.Label541.Width = 1.25!
        '
        'Label542
        '
        Me.Label542.Height = 0.1666667!
        Me.Label542.HyperLink = Nothing
        Me.Label542.Left = 7.385417!
        Me.Label542.Name = "Label542"
        Me.Label542.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label542.Tag = ""
        Me.Label542.Text = "Date"
        Me.Label542.Top = 0.6666666!
        Me.Label542.Width = 0.5!
        '
        'Label557
        '
        Me.Label557.Height = 0.15625!
        Me.Label557.HyperLink = Nothing
        Me.Label557.Left = 4.9375!
        Me.Label557.Name = "Label557"
        Me.Label557.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label557.Tag = ""
        Me.Label557.Text = "Child ID"
        Me.Label557.Top = 1.03125!
        Me.Label557.Width = 0.5416667!
        '
        'Label558
        '
        Me.Label558.Height = 0.15625!
        Me.Label558.HyperLink = Nothing
        Me.Label558.Left = 6.104167!
        Me.Label558.Name = "Label558"
        Me.Label558.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label558.Tag = ""
        Me.Label558.Text = "Provider ID"
        Me.Label558.Top = 1.03125!
        Me.Label558.Width = 0.75!
        '
        'subText
        '
        Me.subText.CloseBorder = False
        Me.subText.Height = 0.4576389!
        Me.subText.Left = 0.02083325!
        Me.subText.Name = "subText"
        Me.subText.Report = Nothing
        Me.subText.ReportName = "rptTimeSheet_Text"
        Me.subText.Top = -1.955777E-08!
        Me.subText.Width = 7.958333!
        '
        'AttendanceSheetReport_DORVAVAN
        '
        Me.MasterReport = False
        OleDBDataSource11.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\fileserver.example\Users\jdoe\Imported Rep" &
    "orts.mdb"
        OleDBDataSource11.SQL = "Select * From [qrptTimeSheet_norreVio_CenterBased]"
        Me.DataSource = OleDBDataSource11
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.SortByLastName)
        Me.Sections.Add(Me.SortByFirstName)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.AttendanceSheetIdHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ProgramDisplayHeader)
        Me.Sections.Add(Me.ScheduleYearHeader)
        Me.Sections.Add(Me.ScheduleMonthHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleMonthFooter)
        Me.Sections.Add(Me.ScheduleYearFooter)
        Me.Sections.Add(Me.ProgamDisplayFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.TimeSheetIDFooter)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: n" &
            "ormal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Blac" &
            "k; text-align: left; vertical-align: top; ddo-char-set: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt" &
            "; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-" &
            "size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt" &
            "; font-style: normal; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Text425, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text528, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtFullFeeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label509, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label517, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label524, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label525, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label526, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
