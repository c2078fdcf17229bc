Partial Public Class AttendanceSheetReport_LanneNia
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_LanneNia))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.txtDayOfMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line419 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line629 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line631 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line632 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label497 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text451 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text458 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text453 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text460 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text455 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text462 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text463 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text456 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text450 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label601 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text528 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text471 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line476 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.txtClassroom = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label491 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text492 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtProgramDisplay = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line529 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text604 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label605 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtLogoFile = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label469 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label470 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line498 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line505 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line506 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label595 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line594 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label600 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label602 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line603 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line604 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line606 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label609 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label610 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label611 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label612 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label613 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label615 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label616 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label619 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line620 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line621 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line623 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line626 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Box593 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box588 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Label589 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label592 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Box665 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Text532 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text533 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label557 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label558 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label633 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label634 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label635 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label636 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label637 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label638 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label639 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label640 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label641 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line642 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line643 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line644 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line645 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line646 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line647 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line648 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line649 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label650 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label651 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label652 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label653 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label654 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label658 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label659 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label660 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line661 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line662 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line663 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line664 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label666 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Box667 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Label669 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.FamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label670 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode
        Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.SortByLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.SortByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.SortByFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ChildLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ChildLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ChildFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ChildFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ProgramDisplayHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ProgramDisplayFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ScheduleYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ScheduleYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text458, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text453, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text460, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text455, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text462, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text463, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text456, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text450, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text528, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text604, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box325, Me.txtDayOfMonth, Me.Line414, Me.Line415, Me.Line417, Me.Line419, Me.Line420, Me.Line422, Me.txtCalendarDate, Me.txtHasService, Me.Line629, Me.Line630, Me.Line631, Me.Line632})
        Me.Detail.Height = 0.1666667!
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
        Me.Box325.Width = 7.5!
        '
        'txtDayOfMonth
        '
        Me.txtDayOfMonth.DataField = "DayOfMonth"
        Me.txtDayOfMonth.Height = 0.146!
        Me.txtDayOfMonth.Left = 0.0!
        Me.txtDayOfMonth.Name = "txtDayOfMonth"
        Me.txtDayOfMonth.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" & _
            "et: 1"
        Me.txtDayOfMonth.Tag = ""
        Me.txtDayOfMonth.Text = "=DatePart(""d"",[CalendarDate])"
        Me.txtDayOfMonth.Top = 0.0!
        Me.txtDayOfMonth.Width = 0.5!
        '
        'Line414
        '
        Me.Line414.Height = 0.1666667!
        Me.Line414.Left = 0.5!
        Me.Line414.LineWeight = 0.0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0.0!
        Me.Line414.Width = 0.0!
        Me.Line414.X1 = 0.5!
        Me.Line414.X2 = 0.5!
        Me.Line414.Y1 = 0.0!
        Me.Line414.Y2 = 0.1666667!
        '
        'Line415
        '
        Me.Line415.Height = 0.1666667!
        Me.Line415.Left = 0.9170001!
        Me.Line415.LineWeight = 0.0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0.0!
        Me.Line415.Width = 0.0!
        Me.Line415.X1 = 0.9170001!
        Me.Line415.X2 = 0.9170001!
        Me.Line415.Y1 = 0.0!
        Me.Line415.Y2 = 0.1666667!
        '
        'Line417
        '
        Me.Line417.Height = 0.1666667!
        Me.Line417.Left = 2.333!
        Me.Line417.LineWeight = 0.0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 0.0!
        Me.Line417.Width = 0.0!
        Me.Line417.X1 = 2.333!
        Me.Line417.X2 = 2.333!
        Me.Line417.Y1 = 0.0!
        Me.Line417.Y2 = 0.1666667!
        '
        'Line419
        '
        Me.Line419.Height = 0.1666667!
        Me.Line419.Left = 2.708!
        Me.Line419.LineWeight = 0.0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0.0!
        Me.Line419.Width = 0.0!
        Me.Line419.X1 = 2.708!
        Me.Line419.X2 = 2.708!
        Me.Line419.Y1 = 0.0!
        Me.Line419.Y2 = 0.1666667!
        '
        'Line420
        '
        Me.Line420.Height = 0.1666667!
        Me.Line420.Left = 3.5!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0.0!
        Me.Line420.Width = 0.0!
        Me.Line420.X1 = 3.5!
        Me.Line420.X2 = 3.5!
        Me.Line420.Y1 = 0.0!
        Me.Line420.Y2 = 0.1666667!
        '
        'Line422
        '
        Me.Line422.Height = 0.1666667!
        Me.Line422.Left = 7.0!
        Me.Line422.LineWeight = 0.0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0.0!
        Me.Line422.Width = 0.0!
        Me.Line422.X1 = 7.0!
        Me.Line422.X2 = 7.0!
        Me.Line422.Y1 = 0.0!
        Me.Line422.Y2 = 0.1666667!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 0.5420001!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _
            "text-align: left; ddo-char-set: 1"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.0!
        Me.txtCalendarDate.Visible = False
        Me.txtCalendarDate.Width = 0.334!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.125!
        Me.txtHasService.Left = 1.0!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left; ddo-char-set: 1"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.021!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'Line629
        '
        Me.Line629.Height = 0.1666667!
        Me.Line629.Left = 3.875!
        Me.Line629.LineWeight = 0.0!
        Me.Line629.Name = "Line629"
        Me.Line629.Tag = ""
        Me.Line629.Top = 0.0!
        Me.Line629.Width = 0.0!
        Me.Line629.X1 = 3.875!
        Me.Line629.X2 = 3.875!
        Me.Line629.Y1 = 0.0!
        Me.Line629.Y2 = 0.1666667!
        '
        'Line630
        '
        Me.Line630.Height = 0.1666667!
        Me.Line630.Left = 4.667!
        Me.Line630.LineWeight = 0.0!
        Me.Line630.Name = "Line630"
        Me.Line630.Tag = ""
        Me.Line630.Top = 0.0!
        Me.Line630.Width = 0.0!
        Me.Line630.X1 = 4.667!
        Me.Line630.X2 = 4.667!
        Me.Line630.Y1 = 0.0!
        Me.Line630.Y2 = 0.1666667!
        '
        'Line631
        '
        Me.Line631.Height = 0.1666667!
        Me.Line631.Left = 5.083!
        Me.Line631.LineWeight = 0.0!
        Me.Line631.Name = "Line631"
        Me.Line631.Tag = ""
        Me.Line631.Top = 0.0!
        Me.Line631.Width = 0.0!
        Me.Line631.X1 = 5.083!
        Me.Line631.X2 = 5.083!
        Me.Line631.Y1 = 0.0!
        Me.Line631.Y2 = 0.1666667!
        '
        'Line632
        '
        Me.Line632.Height = 0.1666667!
        Me.Line632.Left = 6.5!
        Me.Line632.LineWeight = 0.0!
        Me.Line632.Name = "Line632"
        Me.Line632.Tag = ""
        Me.Line632.Top = 0.0!
        Me.Line632.Width = 0.0!
        Me.Line632.X1 = 6.5!
        Me.Line632.X2 = 6.5!
        Me.Line632.Y1 = 0.0!
        Me.Line632.Y2 = 0.1666667!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Visible = False
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Visible = False
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.2917!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.ProviderIDHeader.Visible = False
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.16!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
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
        Me.Text760.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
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
        Me.Text761.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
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
        Me.ProviderIDFooter.Visible = False
        '
        'ScheduleMonthHeader
        '
        Me.ScheduleMonthHeader.CanGrow = False
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box530, Me.Shape2, Me.Label11, Me.Label497, Me.Text451, Me.Text458, Me.Text453, Me.Text460, Me.Text455, Me.Text462, Me.Text463, Me.Text456, Me.TextBox10, Me.TextBox7, Me.TextBox9, Me.TextBox6, Me.TextBox8, Me.Text450, Me.Label601, Me.Text442, Me.Text579, Me.Text528, Me.Text575, Me.Text447, Me.txtChildName, Me.txtFamilyName, Me.Text471, Me.Label472, Me.Label474, Me.Line476, Me.Label480, Me.Label481, Me.Label484, Me.Line485, Me.txtClassroom, Me.Label491, Me.Text492, Me.Label493, Me.Label494, Me.txtProgramDisplay, Me.Line529, Me.Text573, Me.Text574, Me.Text604, Me.Label605, Me.txtLogoFile, Me.Line4, Me.Line6, Me.TextBox1, Me.Label1, Me.Label2, Me.TextBox2, Me.Label3, Me.TextBox3, Me.TextBox4, Me.Label4, Me.TextBox5, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label469, Me.Label470, Me.Line498, Me.Line1, Me.Line2, Me.Line3, Me.Line7, Me.Line8, Me.Line9, Me.Line505, Me.Line506, Me.Label595, Me.Line594, Me.Label600, Me.Label602, Me.Line603, Me.Line604, Me.Line606, Me.Label607, Me.Label608, Me.Label609, Me.Label610, Me.Label611, Me.Label612, Me.Label613, Me.Label614, Me.Label615, Me.Label616, Me.Label619, Me.Line620, Me.Line621, Me.Line10, Me.Line623, Me.Line11, Me.Line12, Me.Line626, Me.Line13, Me.Box593, Me.Box588, Me.Label589, Me.Label592})
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 2.953417!
        Me.ScheduleMonthHeader.KeepTogether = True
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.8640001!
        Me.Box530.Left = 0.0!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.677!
        Me.Box530.Width = 7.5!
        '
        'Shape2
        '
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.8333333!
        Me.Shape2.Left = 1.862645E-09!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 1.563!
        Me.Shape2.Width = 7.5!
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.04166665!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
            "ext-align: left; ddo-char-set: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Regular Schedule"
        Me.Label11.Top = 1.823417!
        Me.Label11.Width = 0.9583333!
        '
        'Label497
        '
        Me.Label497.Height = 0.1666667!
        Me.Label497.HyperLink = Nothing
        Me.Label497.Left = 0.04166665!
        Me.Label497.Name = "Label497"
        Me.Label497.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
            "ext-align: left; ddo-char-set: 1"
        Me.Label497.Tag = ""
        Me.Label497.Text = "Vacation Schedule"
        Me.Label497.Top = 2.15675!
        Me.Label497.Width = 0.9583333!
        '
        'Text451
        '
        Me.Text451.DataField = "VacSun"
        Me.Text451.Height = 0.2916667!
        Me.Text451.Left = 1.104167!
        Me.Text451.Name = "Text451"
        Me.Text451.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text451.Tag = ""
        Me.Text451.Text = "VacSun"
        Me.Text451.Top = 2.09425!
        Me.Text451.Width = 0.875!
        '
        'Text458
        '
        Me.Text458.DataField = "VacMon"
        Me.Text458.Height = 0.2916667!
        Me.Text458.Left = 2.020833!
        Me.Text458.Name = "Text458"
        Me.Text458.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text458.Tag = ""
        Me.Text458.Text = "VacMon"
        Me.Text458.Top = 2.09425!
        Me.Text458.Width = 0.875!
        '
        'Text453
        '
        Me.Text453.DataField = "VacTue"
        Me.Text453.Height = 0.2916667!
        Me.Text453.Left = 2.9375!
        Me.Text453.Name = "Text453"
        Me.Text453.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text453.Tag = ""
        Me.Text453.Text = "VacTue"
        Me.Text453.Top = 2.09425!
        Me.Text453.Width = 0.875!
        '
        'Text460
        '
        Me.Text460.DataField = "VacWed"
        Me.Text460.Height = 0.2916667!
        Me.Text460.Left = 3.854166!
        Me.Text460.Name = "Text460"
        Me.Text460.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text460.Tag = ""
        Me.Text460.Text = "VacWed"
        Me.Text460.Top = 2.09425!
        Me.Text460.Width = 0.875!
        '
        'Text455
        '
        Me.Text455.DataField = "VacThu"
        Me.Text455.Height = 0.2916667!
        Me.Text455.Left = 4.770833!
        Me.Text455.Name = "Text455"
        Me.Text455.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text455.Tag = ""
        Me.Text455.Text = "VacThu"
        Me.Text455.Top = 2.09425!
        Me.Text455.Width = 0.875!
        '
        'Text462
        '
        Me.Text462.DataField = "VacFri"
        Me.Text462.Height = 0.2916667!
        Me.Text462.Left = 5.6875!
        Me.Text462.Name = "Text462"
        Me.Text462.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text462.Tag = ""
        Me.Text462.Text = "VacFri"
        Me.Text462.Top = 2.09425!
        Me.Text462.Width = 0.875!
        '
        'Text463
        '
        Me.Text463.DataField = "VacSat"
        Me.Text463.Height = 0.2916667!
        Me.Text463.Left = 6.604166!
        Me.Text463.Name = "Text463"
        Me.Text463.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text463.Tag = ""
        Me.Text463.Text = "VacSat"
        Me.Text463.Top = 2.09425!
        Me.Text463.Width = 0.8748345!
        '
        'Text456
        '
        Me.Text456.DataField = "RegSat"
        Me.Text456.Height = 0.2916667!
        Me.Text456.Left = 6.604166!
        Me.Text456.Name = "Text456"
        Me.Text456.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text456.Tag = ""
        Me.Text456.Text = "RegSat"
        Me.Text456.Top = 1.760917!
        Me.Text456.Width = 0.875!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "RegFri"
        Me.TextBox10.Height = 0.2916667!
        Me.TextBox10.Left = 5.6875!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "RegFri"
        Me.TextBox10.Top = 1.760917!
        Me.TextBox10.Width = 0.875!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "RegThu"
        Me.TextBox7.Height = 0.2916667!
        Me.TextBox7.Left = 4.770833!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "RegThu"
        Me.TextBox7.Top = 1.760917!
        Me.TextBox7.Width = 0.875!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "RegWed"
        Me.TextBox9.Height = 0.2916667!
        Me.TextBox9.Left = 3.854166!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "RegWed"
        Me.TextBox9.Top = 1.760917!
        Me.TextBox9.Width = 0.875!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "RegTue"
        Me.TextBox6.Height = 0.2916667!
        Me.TextBox6.Left = 2.9375!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "RegTue"
        Me.TextBox6.Top = 1.760917!
        Me.TextBox6.Width = 0.875!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "RegMon"
        Me.TextBox8.Height = 0.2916667!
        Me.TextBox8.Left = 2.020833!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "RegMon"
        Me.TextBox8.Top = 1.760917!
        Me.TextBox8.Width = 0.875!
        '
        'Text450
        '
        Me.Text450.DataField = "RegSun"
        Me.Text450.Height = 0.2916667!
        Me.Text450.Left = 1.104167!
        Me.Text450.Name = "Text450"
        Me.Text450.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text450.Tag = ""
        Me.Text450.Text = "RegSun"
        Me.Text450.Top = 1.760917!
        Me.Text450.Width = 0.875!
        '
        'Label601
        '
        Me.Label601.Height = 0.25!
        Me.Label601.HyperLink = Nothing
        Me.Label601.Left = 4.604!
        Me.Label601.Name = "Label601"
        Me.Label601.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label601.Tag = ""
        Me.Label601.Text = "PARENT SIGN IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THIS COLUMN ONLY"
        Me.Label601.Top = 2.443!
        Me.Label601.Width = 2.333333!
        '
        'Text442
        '
        Me.Text442.DataField = "MonthName"
        Me.Text442.Height = 0.2708333!
        Me.Text442.Left = 0.01!
        Me.Text442.Name = "Text442"
        Me.Text442.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" & _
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
        Me.Text579.Left = 0.01!
        Me.Text579.Name = "Text579"
        Me.Text579.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" & _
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
        Me.Text528.Left = 0.01!
        Me.Text528.Name = "Text528"
        Me.Text528.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" & _
            "xt-align: center; ddo-char-set: 1"
        Me.Text528.Tag = ""
        Me.Text528.Text = "=""Must Be Received by: "" & [Forms]![frptTimeSheet]![txtDueDate]"
        Me.Text528.Top = 0.4375!
        Me.Text528.Width = 8.0!
        '
        'Text575
        '
        Me.Text575.DataField = "AgencyPhone"
        Me.Text575.Height = 0.1666667!
        Me.Text575.Left = 5.572667!
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right" & _
            "; ddo-char-set: 1"
        Me.Text575.Tag = ""
        Me.Text575.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.Text575.Top = 0.5!
        Me.Text575.Width = 1.906333!
        '
        'Text447
        '
        Me.Text447.DataField = "ProviderName"
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 0.5941667!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1;" & _
            " ddo-wrap-mode: nowrap"
        Me.Text447.Tag = ""
        Me.Text447.Text = "ProviderName"
        Me.Text447.Top = 0.9483334!
        Me.Text447.Width = 1.604!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 2.676667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1;" & _
            " ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "=FixName([ChildFirstName],[ChildLastName],2)"
        Me.txtChildName.Top = 0.7400001!
        Me.txtChildName.Width = 1.396333!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.5001667!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1;" & _
            " ddo-wrap-mode: nowrap"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "=FixName([FamilyFirstName],[FamilyLastName],2)"
        Me.txtFamilyName.Top = 0.7400001!
        Me.txtFamilyName.Width = 1.687583!
        '
        'Text471
        '
        Me.Text471.DataField = "ChildAge"
        Me.Text471.Height = 0.1666667!
        Me.Text471.Left = 4.406!
        Me.Text471.Name = "Text471"
        Me.Text471.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text471.Tag = ""
        Me.Text471.Text = "ChildAge"
        Me.Text471.Top = 0.74!
        Me.Text471.Width = 0.7610002!
        '
        'Label472
        '
        Me.Label472.Height = 0.1666667!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 0.03141667!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Provider:"
        Me.Label472.Top = 0.9483334!
        Me.Label472.Width = 0.5107501!
        '
        'Label474
        '
        Me.Label474.Height = 0.1666667!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = 6.656!
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" & _
            "t-align: right"
        Me.Label474.Tag = ""
        Me.Label474.Text = "Mail To:"
        Me.Label474.Top = 0.0!
        Me.Label474.Width = 0.8230004!
        '
        'Line476
        '
        Me.Line476.Height = 5.960464E-08!
        Me.Line476.Left = 1.862645E-09!
        Me.Line476.LineWeight = 0.0!
        Me.Line476.Name = "Line476"
        Me.Line476.Tag = ""
        Me.Line476.Top = 0.9170001!
        Me.Line476.Width = 7.5!
        Me.Line476.X1 = 1.862645E-09!
        Me.Line476.X2 = 7.5!
        Me.Line476.Y1 = 0.9170001!
        Me.Line476.Y2 = 0.9170002!
        '
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 0.021!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = "Parent:"
        Me.Label480.Top = 0.7400001!
        Me.Label480.Width = 0.4375!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 2.26!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child:"
        Me.Label481.Top = 0.7400001!
        Me.Label481.Width = 0.5!
        '
        'Label484
        '
        Me.Label484.Height = 0.1666667!
        Me.Label484.HyperLink = Nothing
        Me.Label484.Left = 4.114!
        Me.Label484.Name = "Label484"
        Me.Label484.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label484.Tag = ""
        Me.Label484.Text = "Age:"
        Me.Label484.Top = 0.74!
        Me.Label484.Width = 0.2916667!
        '
        'Line485
        '
        Me.Line485.Height = 0.8649998!
        Me.Line485.Left = 5.208!
        Me.Line485.LineWeight = 0.0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 0.6770002!
        Me.Line485.Width = 0.001999855!
        Me.Line485.X1 = 5.208!
        Me.Line485.X2 = 5.21!
        Me.Line485.Y1 = 0.6770002!
        Me.Line485.Y2 = 1.542!
        '
        'txtClassroom
        '
        Me.txtClassroom.DataField = "PaymentSpecialistName"
        Me.txtClassroom.Height = 0.1666667!
        Me.txtClassroom.Left = 1.083!
        Me.txtClassroom.Name = "txtClassroom"
        Me.txtClassroom.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1;" & _
            " ddo-wrap-mode: nowrap"
        Me.txtClassroom.Tag = ""
        Me.txtClassroom.Text = "PaymentSpecialist"
        Me.txtClassroom.Top = 1.167084!
        Me.txtClassroom.Width = 1.10475!
        '
        'Label491
        '
        Me.Label491.Height = 0.1666667!
        Me.Label491.HyperLink = Nothing
        Me.Label491.Left = 0.021!
        Me.Label491.Name = "Label491"
        Me.Label491.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label491.Tag = ""
        Me.Label491.Text = "Payment Specialist:"
        Me.Label491.Top = 1.167084!
        Me.Label491.Width = 0.979!
        '
        'Text492
        '
        Me.Text492.DataField = "PaymentSpecialistName"
        Me.Text492.Height = 0.1666667!
        Me.Text492.Left = 3.333167!
        Me.Text492.Name = "Text492"
        Me.Text492.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1;" & _
            " ddo-wrap-mode: nowrap"
        Me.Text492.Tag = ""
        Me.Text492.Text = "=FixName([SpecialistFirstName],[SpecialistLastName])"
        Me.Text492.Top = 1.156417!
        Me.Text492.Width = 1.812833!
        '
        'Label493
        '
        Me.Label493.Height = 0.1666667!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 2.26!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Program Specialist:"
        Me.Label493.Top = 1.156417!
        Me.Label493.Width = 1.114833!
        '
        'Label494
        '
        Me.Label494.Height = 0.1666667!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 5.302!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Program:"
        Me.Label494.Top = 1.166!
        Me.Label494.Width = 0.5!
        '
        'txtProgramDisplay
        '
        Me.txtProgramDisplay.DataField = "ProgramCode"
        Me.txtProgramDisplay.Height = 0.1666667!
        Me.txtProgramDisplay.Left = 5.823001!
        Me.txtProgramDisplay.Name = "txtProgramDisplay"
        Me.txtProgramDisplay.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _
            "text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProgramDisplay.Tag = ""
        Me.txtProgramDisplay.Text = "ProgramCode"
        Me.txtProgramDisplay.Top = 1.167!
        Me.txtProgramDisplay.Width = 1.584!
        '
        'Line529
        '
        Me.Line529.Height = 0.2400002!
        Me.Line529.Left = 4.114!
        Me.Line529.LineWeight = 0.0!
        Me.Line529.Name = "Line529"
        Me.Line529.Tag = ""
        Me.Line529.Top = 0.677!
        Me.Line529.Width = 0.0!
        Me.Line529.X1 = 4.114!
        Me.Line529.X2 = 4.114!
        Me.Line529.Y1 = 0.677!
        Me.Line529.Y2 = 0.9170002!
        '
        'Text573
        '
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.1666667!
        Me.Text573.Left = 5.072667!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" & _
            "ext-align: right; ddo-char-set: 1"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 0.1666667!
        Me.Text573.Width = 2.406333!
        '
        'Text574
        '
        Me.Text574.DataField = "AgencyCityStateZip"
        Me.Text574.Height = 0.1666667!
        Me.Text574.Left = 5.072667!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" & _
            "ext-align: right; ddo-char-set: 1"
        Me.Text574.Tag = ""
        Me.Text574.Text = "=FixCityStateZip([AgencyCity],[AgencyState],[AgencyZipCode])"
        Me.Text574.Top = 0.3333334!
        Me.Text574.Width = 2.406333!
        '
        'Text604
        '
        Me.Text604.DataField = "ChildID"
        Me.Text604.Height = 0.15625!
        Me.Text604.Left = 5.843667!
        Me.Text604.Name = "Text604"
        Me.Text604.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text604.Tag = ""
        Me.Text604.Text = "ChildID"
        Me.Text604.Top = 0.7500002!
        Me.Text604.Width = 0.7916667!
        '
        'Label605
        '
        Me.Label605.Height = 0.15625!
        Me.Label605.HyperLink = Nothing
        Me.Label605.Left = 5.302!
        Me.Label605.Name = "Label605"
        Me.Label605.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label605.Tag = ""
        Me.Label605.Text = "Child ID:"
        Me.Label605.Top = 0.7500002!
        Me.Label605.Width = 0.5416667!
        '
        'txtLogoFile
        '
        Me.txtLogoFile.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLogoFile.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLogoFile.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLogoFile.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLogoFile.DataField = "LogoFile"
        Me.txtLogoFile.Height = 0.1666667!
        Me.txtLogoFile.Left = 5.176667!
        Me.txtLogoFile.Name = "txtLogoFile"
        Me.txtLogoFile.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
            "gn: left"
        Me.txtLogoFile.Tag = ""
        Me.txtLogoFile.Text = "LogoFile"
        Me.txtLogoFile.Top = 0.0!
        Me.txtLogoFile.Visible = False
        Me.txtLogoFile.Width = 0.2083333!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 1.862645E-09!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 1.333!
        Me.Line4.Width = 7.5!
        Me.Line4.X1 = 1.862645E-09!
        Me.Line4.X2 = 7.5!
        Me.Line4.Y1 = 1.333!
        Me.Line4.Y2 = 1.333!
        '
        'Line6
        '
        Me.Line6.Height = 0.8649998!
        Me.Line6.Left = 2.188!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.6770002!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 2.188!
        Me.Line6.X2 = 2.188!
        Me.Line6.Y1 = 0.6770002!
        Me.Line6.Y2 = 1.542!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderID"
        Me.TextBox1.Height = 0.15625!
        Me.TextBox1.Left = 6.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _
            "text-align: left; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ProviderID"
        Me.TextBox1.Top = 1.385!
        Me.TextBox1.Width = 0.7916667!
        '
        'Label1
        '
        Me.Label1.Height = 0.15625!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.302!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Provider ID:"
        Me.Label1.Top = 1.385!
        Me.Label1.Width = 0.6770002!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.26!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Provider Type:"
        Me.Label2.Top = 1.365417!
        Me.Label2.Width = 0.7920001!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ProviderType"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 3.093!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
            "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Provider Type"
        Me.TextBox2.Top = 1.365417!
        Me.TextBox2.Width = 2.053!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.02116658!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Account Code:"
        Me.Label3.Top = 1.375417!
        Me.Label3.Width = 0.792!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ProviderAPID"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 0.854167!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
            "ext-align: left; ddo-char-set: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "AccountCode"
        Me.TextBox3.Top = 1.375417!
        Me.TextBox3.Width = 1.145916!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "ProviderAddress"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 2.864!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" & _
            "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1;" & _
            " ddo-wrap-mode: nowrap"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "ProviderAddress"
        Me.TextBox4.Top = 0.9484168!
        Me.TextBox4.Width = 2.282!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.27!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Address:"
        Me.Label4.Top = 0.9484168!
        Me.Label4.Width = 0.5625!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "ProviderPhone"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 5.719001!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
            "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "ProviderPhone"
        Me.TextBox5.Top = 0.9480001!
        Me.TextBox5.Width = 1.68775!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.302!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Phone:"
        Me.Label5.Top = 0.9480001!
        Me.Label5.Width = 0.3850002!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "MON"
        Me.Label6.Top = 1.573417!
        Me.Label6.Width = 0.9166667!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.916667!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "TUES"
        Me.Label7.Top = 1.573417!
        Me.Label7.Width = 0.9166667!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.833333!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label8.Tag = ""
        Me.Label8.Text = "WED"
        Me.Label8.Top = 1.573417!
        Me.Label8.Width = 0.9166667!
        '
        'Label9
        '
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.75!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label9.Tag = ""
        Me.Label9.Text = "THU"
        Me.Label9.Top = 1.573417!
        Me.Label9.Width = 0.9166667!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.666666!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "FRI"
        Me.Label10.Top = 1.573417!
        Me.Label10.Width = 0.9166667!
        '
        'Label469
        '
        Me.Label469.Height = 0.1666667!
        Me.Label469.HyperLink = Nothing
        Me.Label469.Left = 6.583333!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label469.Tag = ""
        Me.Label469.Text = "SAT"
        Me.Label469.Top = 1.573417!
        Me.Label469.Width = 0.8956677!
        '
        'Label470
        '
        Me.Label470.Height = 0.1666667!
        Me.Label470.HyperLink = Nothing
        Me.Label470.Left = 1.083333!
        Me.Label470.Name = "Label470"
        Me.Label470.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label470.Tag = ""
        Me.Label470.Text = "SUN"
        Me.Label470.Top = 1.573417!
        Me.Label470.Width = 0.9166667!
        '
        'Line498
        '
        Me.Line498.Height = 0.0004169941!
        Me.Line498.Left = 0.0!
        Me.Line498.LineWeight = 0.0!
        Me.Line498.Name = "Line498"
        Me.Line498.Tag = ""
        Me.Line498.Top = 2.073!
        Me.Line498.Width = 7.479001!
        Me.Line498.X1 = 0.0!
        Me.Line498.X2 = 7.479001!
        Me.Line498.Y1 = 2.073417!
        Me.Line498.Y2 = 2.073!
        '
        'Line1
        '
        Me.Line1.Height = 8.308887E-05!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.760917!
        Me.Line1.Width = 7.479001!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.479001!
        Me.Line1.Y1 = 1.760917!
        Me.Line1.Y2 = 1.761!
        '
        'Line2
        '
        Me.Line2.Height = 0.833333!
        Me.Line2.Left = 1.083333!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 1.563!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 1.083333!
        Me.Line2.X2 = 1.083333!
        Me.Line2.Y1 = 1.563!
        Me.Line2.Y2 = 2.396333!
        '
        'Line3
        '
        Me.Line3.Height = 0.833333!
        Me.Line3.Left = 2.0!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 1.563!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 2.0!
        Me.Line3.X2 = 2.0!
        Me.Line3.Y1 = 1.563!
        Me.Line3.Y2 = 2.396333!
        '
        'Line7
        '
        Me.Line7.Height = 0.833333!
        Me.Line7.Left = 2.916667!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 1.563!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 2.916667!
        Me.Line7.X2 = 2.916667!
        Me.Line7.Y1 = 1.563!
        Me.Line7.Y2 = 2.396333!
        '
        'Line8
        '
        Me.Line8.Height = 0.833333!
        Me.Line8.Left = 3.833333!
        Me.Line8.LineWeight = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 1.563!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 3.833333!
        Me.Line8.X2 = 3.833333!
        Me.Line8.Y1 = 1.563!
        Me.Line8.Y2 = 2.396333!
        '
        'Line9
        '
        Me.Line9.Height = 0.833333!
        Me.Line9.Left = 4.75!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.563!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 4.75!
        Me.Line9.X2 = 4.75!
        Me.Line9.Y1 = 1.563!
        Me.Line9.Y2 = 2.396333!
        '
        'Line505
        '
        Me.Line505.Height = 0.833333!
        Me.Line505.Left = 5.666666!
        Me.Line505.LineWeight = 0.0!
        Me.Line505.Name = "Line505"
        Me.Line505.Tag = ""
        Me.Line505.Top = 1.563!
        Me.Line505.Width = 0.0!
        Me.Line505.X1 = 5.666666!
        Me.Line505.X2 = 5.666666!
        Me.Line505.Y1 = 1.563!
        Me.Line505.Y2 = 2.396333!
        '
        'Line506
        '
        Me.Line506.Height = 0.833333!
        Me.Line506.Left = 6.583333!
        Me.Line506.LineWeight = 0.0!
        Me.Line506.Name = "Line506"
        Me.Line506.Tag = ""
        Me.Line506.Top = 1.563!
        Me.Line506.Width = 0.0!
        Me.Line506.X1 = 6.583333!
        Me.Line506.X2 = 6.583333!
        Me.Line506.Y1 = 1.563!
        Me.Line506.Y2 = 2.396333!
        '
        'Label595
        '
        Me.Label595.Height = 0.25!
        Me.Label595.HyperLink = Nothing
        Me.Label595.Left = 0.0!
        Me.Label595.Name = "Label595"
        Me.Label595.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label595.Tag = ""
        Me.Label595.Text = "PARENT SIGN IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THIS COLUMN ONLY"
        Me.Label595.Top = 2.443!
        Me.Label595.Width = 2.333333!
        '
        'Line594
        '
        Me.Line594.Height = 0.0!
        Me.Line594.Left = 0.0!
        Me.Line594.LineWeight = 0.0!
        Me.Line594.Name = "Line594"
        Me.Line594.Tag = ""
        Me.Line594.Top = 2.693!
        Me.Line594.Width = 7.5!
        Me.Line594.X1 = 0.0!
        Me.Line594.X2 = 7.5!
        Me.Line594.Y1 = 2.693!
        Me.Line594.Y2 = 2.693!
        '
        'Label600
        '
        Me.Label600.Height = 0.25!
        Me.Label600.HyperLink = Nothing
        Me.Label600.Left = 2.333333!
        Me.Label600.Name = "Label600"
        Me.Label600.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label600.Tag = ""
        Me.Label600.Text = "PROVIDER MUST INITIAL IF CHILD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HAS A SPLIT SCHEDULE"
        Me.Label600.Top = 2.443!
        Me.Label600.Width = 2.333333!
        '
        'Label602
        '
        Me.Label602.Height = 0.25!
        Me.Label602.HyperLink = Nothing
        Me.Label602.Left = 7.0!
        Me.Label602.Name = "Label602"
        Me.Label602.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label602.Tag = ""
        Me.Label602.Text = "OFFICE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "USE"
        Me.Label602.Top = 2.443!
        Me.Label602.Width = 0.5!
        '
        'Line603
        '
        Me.Line603.Height = 0.5!
        Me.Line603.Left = 2.333333!
        Me.Line603.LineWeight = 0.0!
        Me.Line603.Name = "Line603"
        Me.Line603.Tag = ""
        Me.Line603.Top = 2.443!
        Me.Line603.Width = 0.0!
        Me.Line603.X1 = 2.333333!
        Me.Line603.X2 = 2.333333!
        Me.Line603.Y1 = 2.443!
        Me.Line603.Y2 = 2.943!
        '
        'Line604
        '
        Me.Line604.Height = 0.5!
        Me.Line604.Left = 4.666666!
        Me.Line604.LineWeight = 0.0!
        Me.Line604.Name = "Line604"
        Me.Line604.Tag = ""
        Me.Line604.Top = 2.443!
        Me.Line604.Width = 0.0!
        Me.Line604.X1 = 4.666666!
        Me.Line604.X2 = 4.666666!
        Me.Line604.Y1 = 2.443!
        Me.Line604.Y2 = 2.943!
        '
        'Line606
        '
        Me.Line606.Height = 0.5!
        Me.Line606.Left = 7.0!
        Me.Line606.LineWeight = 0.0!
        Me.Line606.Name = "Line606"
        Me.Line606.Tag = ""
        Me.Line606.Top = 2.443!
        Me.Line606.Width = 0.0!
        Me.Line606.X1 = 7.0!
        Me.Line606.X2 = 7.0!
        Me.Line606.Y1 = 2.443!
        Me.Line606.Y2 = 2.943!
        '
        'Label607
        '
        Me.Label607.Height = 0.25!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 0.0!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label607.Tag = ""
        Me.Label607.Text = "DAY OF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MONTH"
        Me.Label607.Top = 2.693!
        Me.Label607.Width = 0.5!
        '
        'Label608
        '
        Me.Label608.Height = 0.25!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 0.5!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label608.Tag = ""
        Me.Label608.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IN"
        Me.Label608.Top = 2.693!
        Me.Label608.Width = 0.4166667!
        '
        'Label609
        '
        Me.Label609.Height = 0.25!
        Me.Label609.HyperLink = Nothing
        Me.Label609.Left = 0.9166667!
        Me.Label609.Name = "Label609"
        Me.Label609.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label609.Tag = ""
        Me.Label609.Text = "PARENT'S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SIGNATURE"
        Me.Label609.Top = 2.693!
        Me.Label609.Width = 1.416667!
        '
        'Label610
        '
        Me.Label610.Height = 0.25!
        Me.Label610.HyperLink = Nothing
        Me.Label610.Left = 4.666666!
        Me.Label610.Name = "Label610"
        Me.Label610.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label610.Tag = ""
        Me.Label610.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OUT"
        Me.Label610.Top = 2.693!
        Me.Label610.Width = 0.4166667!
        '
        'Label611
        '
        Me.Label611.Height = 0.25!
        Me.Label611.HyperLink = Nothing
        Me.Label611.Left = 5.083333!
        Me.Label611.Name = "Label611"
        Me.Label611.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label611.Tag = ""
        Me.Label611.Text = "PARENT'S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SIGNATURE"
        Me.Label611.Top = 2.693!
        Me.Label611.Width = 1.416667!
        '
        'Label612
        '
        Me.Label612.Height = 0.25!
        Me.Label612.HyperLink = Nothing
        Me.Label612.Left = 6.5!
        Me.Label612.Name = "Label612"
        Me.Label612.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label612.Tag = ""
        Me.Label612.Text = "ABSENCE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "REASON"
        Me.Label612.Top = 2.693!
        Me.Label612.Width = 0.5!
        '
        'Label613
        '
        Me.Label613.Height = 0.25!
        Me.Label613.HyperLink = Nothing
        Me.Label613.Left = 7.0!
        Me.Label613.Name = "Label613"
        Me.Label613.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label613.Tag = ""
        Me.Label613.Text = "TOTAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HOURS"
        Me.Label613.Top = 2.693!
        Me.Label613.Width = 0.5!
        '
        'Label614
        '
        Me.Label614.Height = 0.25!
        Me.Label614.HyperLink = Nothing
        Me.Label614.Left = 2.333333!
        Me.Label614.Name = "Label614"
        Me.Label614.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label614.Tag = ""
        Me.Label614.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OUT"
        Me.Label614.Top = 2.693!
        Me.Label614.Width = 0.375!
        '
        'Label615
        '
        Me.Label615.Height = 0.25!
        Me.Label615.HyperLink = Nothing
        Me.Label615.Left = 3.5!
        Me.Label615.Name = "Label615"
        Me.Label615.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label615.Tag = ""
        Me.Label615.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IN"
        Me.Label615.Top = 2.693!
        Me.Label615.Width = 0.375!
        '
        'Label616
        '
        Me.Label616.Height = 0.25!
        Me.Label616.HyperLink = Nothing
        Me.Label616.Left = 2.708333!
        Me.Label616.Name = "Label616"
        Me.Label616.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label616.Tag = ""
        Me.Label616.Text = "PROVIDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INITIALS"
        Me.Label616.Top = 2.693!
        Me.Label616.Width = 0.7916667!
        '
        'Label619
        '
        Me.Label619.Height = 0.25!
        Me.Label619.HyperLink = Nothing
        Me.Label619.Left = 3.875!
        Me.Label619.Name = "Label619"
        Me.Label619.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label619.Tag = ""
        Me.Label619.Text = "PROVIDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INITIALS"
        Me.Label619.Top = 2.693!
        Me.Label619.Width = 0.7916667!
        '
        'Line620
        '
        Me.Line620.Height = 0.260417!
        Me.Line620.Left = 0.5!
        Me.Line620.LineWeight = 0.0!
        Me.Line620.Name = "Line620"
        Me.Line620.Tag = ""
        Me.Line620.Top = 2.693!
        Me.Line620.Width = 0.0!
        Me.Line620.X1 = 0.5!
        Me.Line620.X2 = 0.5!
        Me.Line620.Y1 = 2.693!
        Me.Line620.Y2 = 2.953417!
        '
        'Line621
        '
        Me.Line621.Height = 0.260417!
        Me.Line621.Left = 0.9166667!
        Me.Line621.LineWeight = 0.0!
        Me.Line621.Name = "Line621"
        Me.Line621.Tag = ""
        Me.Line621.Top = 2.693!
        Me.Line621.Width = 0.0!
        Me.Line621.X1 = 0.9166667!
        Me.Line621.X2 = 0.9166667!
        Me.Line621.Y1 = 2.693!
        Me.Line621.Y2 = 2.953417!
        '
        'Line10
        '
        Me.Line10.Height = 0.260417!
        Me.Line10.Left = 2.708333!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 2.693!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 2.708333!
        Me.Line10.X2 = 2.708333!
        Me.Line10.Y1 = 2.693!
        Me.Line10.Y2 = 2.953417!
        '
        'Line623
        '
        Me.Line623.Height = 0.260417!
        Me.Line623.Left = 3.5!
        Me.Line623.LineWeight = 0.0!
        Me.Line623.Name = "Line623"
        Me.Line623.Tag = ""
        Me.Line623.Top = 2.693!
        Me.Line623.Width = 0.0!
        Me.Line623.X1 = 3.5!
        Me.Line623.X2 = 3.5!
        Me.Line623.Y1 = 2.693!
        Me.Line623.Y2 = 2.953417!
        '
        'Line11
        '
        Me.Line11.Height = 0.260417!
        Me.Line11.Left = 3.875!
        Me.Line11.LineWeight = 0.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 2.693!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 3.875!
        Me.Line11.X2 = 3.875!
        Me.Line11.Y1 = 2.693!
        Me.Line11.Y2 = 2.953417!
        '
        'Line12
        '
        Me.Line12.Height = 0.260417!
        Me.Line12.Left = 5.083333!
        Me.Line12.LineWeight = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 2.693!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 5.083333!
        Me.Line12.X2 = 5.083333!
        Me.Line12.Y1 = 2.693!
        Me.Line12.Y2 = 2.953417!
        '
        'Line626
        '
        Me.Line626.Height = 0.260417!
        Me.Line626.Left = 6.5!
        Me.Line626.LineWeight = 0.0!
        Me.Line626.Name = "Line626"
        Me.Line626.Tag = ""
        Me.Line626.Top = 2.693!
        Me.Line626.Width = 0.0!
        Me.Line626.X1 = 6.5!
        Me.Line626.X2 = 6.5!
        Me.Line626.Y1 = 2.693!
        Me.Line626.Y2 = 2.953417!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 1.862645E-09!
        Me.Line13.LineWeight = 0.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 1.115!
        Me.Line13.Width = 7.5!
        Me.Line13.X1 = 1.862645E-09!
        Me.Line13.X2 = 7.5!
        Me.Line13.Y1 = 1.115!
        Me.Line13.Y2 = 1.115!
        '
        'Box593
        '
        Me.Box593.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Height = 0.51!
        Me.Box593.Left = 0.0!
        Me.Box593.Name = "Box593"
        Me.Box593.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box593.Tag = ""
        Me.Box593.Top = 2.443!
        Me.Box593.Width = 7.5!
        '
        'Box588
        '
        Me.Box588.BackColor = System.Drawing.Color.White
        Me.Box588.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Height = 0.375!
        Me.Box588.Left = 0.02099992!
        Me.Box588.Name = "Box588"
        Me.Box588.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box588.Tag = ""
        Me.Box588.Top = 0.1766666!
        Me.Box588.Width = 1.875!
        '
        'Label589
        '
        Me.Label589.Height = 0.15625!
        Me.Label589.HyperLink = Nothing
        Me.Label589.Left = 3.14166599999999E-02!
        Me.Label589.Name = "Label589"
        Me.Label589.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        Me.Label589.Tag = ""
        Me.Label589.Text = "For office use only"
        Me.Label589.Top = 0.1870834!
        Me.Label589.Width = 1.854167!
        '
        'Label592
        '
        Me.Label592.Height = 0.15625!
        Me.Label592.HyperLink = Nothing
        Me.Label592.Left = 0.02099992!
        Me.Label592.Name = "Label592"
        Me.Label592.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label592.Tag = ""
        Me.Label592.Text = "Date Received"
        Me.Label592.Top = 0.00999999!
        Me.Label592.Width = 1.854167!
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box665, Me.Text532, Me.Text533, Me.Line537, Me.Line538, Me.Label539, Me.Label541, Me.Label557, Me.Label558, Me.Label633, Me.Label634, Me.Label635, Me.Label636, Me.Label637, Me.Label638, Me.Label639, Me.Label640, Me.Label641, Me.Line642, Me.Line643, Me.Line644, Me.Line645, Me.Line646, Me.Line647, Me.Line648, Me.Line649, Me.Label650, Me.Label651, Me.Label652, Me.Label653, Me.Label654, Me.Label658, Me.Label659, Me.Label660, Me.Line661, Me.Line662, Me.Line663, Me.Line664, Me.Label666, Me.Box667, Me.Label669, Me.Text86, Me.FamilyID, Me.Label670, Me.Barcode1})
        Me.ScheduleMonthFooter.Height = 2.29!
        Me.ScheduleMonthFooter.KeepTogether = True
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        Me.ScheduleMonthFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Box665
        '
        Me.Box665.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Height = 1.083!
        Me.Box665.Left = 0.0!
        Me.Box665.Name = "Box665"
        Me.Box665.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box665.Tag = ""
        Me.Box665.Top = 0.086!
        Me.Box665.Width = 6.166667!
        '
        'Text532
        '
        Me.Text532.DataField = "ChildID"
        Me.Text532.Height = 0.1663337!
        Me.Text532.Left = 0.4793333!
        Me.Text532.Name = "Text532"
        Me.Text532.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-w" & _
            "eight: normal; text-align: left; ddo-char-set: 1"
        Me.Text532.Tag = ""
        Me.Text532.Text = "ChildID"
        Me.Text532.Top = 2.137667!
        Me.Text532.Width = 0.5409722!
        '
        'Text533
        '
        Me.Text533.DataField = "ProviderID"
        Me.Text533.Height = 0.1663337!
        Me.Text533.Left = 2.687666!
        Me.Text533.Name = "Text533"
        Me.Text533.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-w" & _
            "eight: normal; text-align: left; ddo-char-set: 1"
        Me.Text533.Tag = ""
        Me.Text533.Text = "ProviderID"
        Me.Text533.Top = 2.137667!
        Me.Text533.Width = 0.5409722!
        '
        'Line537
        '
        Me.Line537.Height = 0.0!
        Me.Line537.Left = 4.770999!
        Me.Line537.LineWeight = 0.0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 1.543917!
        Me.Line537.Width = 2.75!
        Me.Line537.X1 = 4.770999!
        Me.Line537.X2 = 7.520999!
        Me.Line537.Y1 = 1.543917!
        Me.Line537.Y2 = 1.543917!
        '
        'Line538
        '
        Me.Line538.Height = 0.0!
        Me.Line538.Left = 4.770999!
        Me.Line538.LineWeight = 0.0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 2.096!
        Me.Line538.Width = 2.75!
        Me.Line538.X1 = 4.770999!
        Me.Line538.X2 = 7.520999!
        Me.Line538.Y1 = 2.096!
        Me.Line538.Y2 = 2.096!
        '
        'Label539
        '
        Me.Label539.Height = 0.1663337!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 4.770999!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " & _
            "text-align: left; ddo-char-set: 1"
        Me.Label539.Tag = ""
        Me.Label539.Text = "SIGNATURE OF PROVIDER"
        Me.Label539.Top = 1.554333!
        Me.Label539.Width = 1.958333!
        '
        'Label541
        '
        Me.Label541.Height = 0.1663337!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 4.770999!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " & _
            "text-align: left; ddo-char-set: 1"
        Me.Label541.Tag = ""
        Me.Label541.Text = "SIGNATURE OF PARENT"
        Me.Label541.Top = 2.106417!
        Me.Label541.Width = 1.958333!
        '
        'Label557
        '
        Me.Label557.Height = 0.1663337!
        Me.Label557.HyperLink = Nothing
        Me.Label557.Left = 6.266659E-02!
        Me.Label557.Name = "Label557"
        Me.Label557.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label557.Tag = ""
        Me.Label557.Text = "Child ID"
        Me.Label557.Top = 2.137667!
        Me.Label557.Width = 0.5!
        '
        'Label558
        '
        Me.Label558.Height = 0.1663337!
        Me.Label558.HyperLink = Nothing
        Me.Label558.Left = 2.104333!
        Me.Label558.Name = "Label558"
        Me.Label558.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label558.Tag = ""
        Me.Label558.Text = "Provider ID"
        Me.Label558.Top = 2.137667!
        Me.Label558.Width = 0.8333333!
        '
        'Label633
        '
        Me.Label633.Height = 0.1663337!
        Me.Label633.HyperLink = Nothing
        Me.Label633.Left = 0.04166659!
        Me.Label633.Name = "Label633"
        Me.Label633.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" & _
            "xt-align: center"
        Me.Label633.Tag = ""
        Me.Label633.Text = "OFFICE USE ONLY"
        Me.Label633.Top = 0.1276667!
        Me.Label633.Width = 6.083333!
        '
        'Label634
        '
        Me.Label634.Height = 0.1663337!
        Me.Label634.HyperLink = Nothing
        Me.Label634.Left = 0.04166659!
        Me.Label634.Name = "Label634"
        Me.Label634.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _
            "text-align: left; ddo-char-set: 1"
        Me.Label634.Tag = ""
        Me.Label634.Text = "TOTAL HOURS OF CARE"
        Me.Label634.Top = 0.336!
        Me.Label634.Width = 1.5!
        '
        'Label635
        '
        Me.Label635.Height = 0.1663337!
        Me.Label635.HyperLink = Nothing
        Me.Label635.Left = 0.04166659!
        Me.Label635.Name = "Label635"
        Me.Label635.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _
            "text-align: left; ddo-char-set: 1"
        Me.Label635.Tag = ""
        Me.Label635.Text = "TOTAL DAYS OF CARE"
        Me.Label635.Top = 0.5443335!
        Me.Label635.Width = 1.5!
        '
        'Label636
        '
        Me.Label636.Height = 0.1663337!
        Me.Label636.HyperLink = Nothing
        Me.Label636.Left = 0.04166659!
        Me.Label636.Name = "Label636"
        Me.Label636.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _
            "text-align: left; ddo-char-set: 1"
        Me.Label636.Tag = ""
        Me.Label636.Text = "TOTAL WEEKS OF CARE"
        Me.Label636.Top = 0.7526668!
        Me.Label636.Width = 1.5!
        '
        'Label637
        '
        Me.Label637.Height = 0.1663337!
        Me.Label637.HyperLink = Nothing
        Me.Label637.Left = 0.04166659!
        Me.Label637.Name = "Label637"
        Me.Label637.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _
            "text-align: left; ddo-char-set: 1"
        Me.Label637.Tag = ""
        Me.Label637.Text = "TOTAL MONTHS OF CARE"
        Me.Label637.Top = 0.9610001!
        Me.Label637.Width = 1.5!
        '
        'Label638
        '
        Me.Label638.Height = 0.1663337!
        Me.Label638.HyperLink = Nothing
        Me.Label638.Left = 2.583333!
        Me.Label638.Name = "Label638"
        Me.Label638.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _
            "text-align: left; ddo-char-set: 1"
        Me.Label638.Tag = ""
        Me.Label638.Text = "x   HOURLY PAY"
        Me.Label638.Top = 0.336!
        Me.Label638.Width = 1.166667!
        '
        'Label639
        '
        Me.Label639.Height = 0.1663337!
        Me.Label639.HyperLink = Nothing
        Me.Label639.Left = 2.583333!
        Me.Label639.Name = "Label639"
        Me.Label639.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _
            "text-align: left; ddo-char-set: 1"
        Me.Label639.Tag = ""
        Me.Label639.Text = "x   DAILY PAY"
        Me.Label639.Top = 0.5443335!
        Me.Label639.Width = 1.166667!
        '
        'Label640
        '
        Me.Label640.Height = 0.1663337!
        Me.Label640.HyperLink = Nothing
        Me.Label640.Left = 2.583333!
        Me.Label640.Name = "Label640"
        Me.Label640.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _
            "text-align: left; ddo-char-set: 1"
        Me.Label640.Tag = ""
        Me.Label640.Text = "x   WEEKLY PAY"
        Me.Label640.Top = 0.7526668!
        Me.Label640.Width = 1.166667!
        '
        'Label641
        '
        Me.Label641.Height = 0.1663337!
        Me.Label641.HyperLink = Nothing
        Me.Label641.Left = 2.583333!
        Me.Label641.Name = "Label641"
        Me.Label641.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _
            "text-align: left; ddo-char-set: 1"
        Me.Label641.Tag = ""
        Me.Label641.Text = "x   MONTHLY PAY"
        Me.Label641.Top = 0.9610001!
        Me.Label641.Width = 1.166667!
        '
        'Line642
        '
        Me.Line642.Height = 0.0!
        Me.Line642.Left = 1.583333!
        Me.Line642.LineWeight = 0.0!
        Me.Line642.Name = "Line642"
        Me.Line642.Tag = ""
        Me.Line642.Top = 0.4610001!
        Me.Line642.Width = 0.958333!
        Me.Line642.X1 = 1.583333!
        Me.Line642.X2 = 2.541666!
        Me.Line642.Y1 = 0.4610001!
        Me.Line642.Y2 = 0.4610001!
        '
        'Line643
        '
        Me.Line643.Height = 0.0!
        Me.Line643.Left = 1.583333!
        Me.Line643.LineWeight = 0.0!
        Me.Line643.Name = "Line643"
        Me.Line643.Tag = ""
        Me.Line643.Top = 0.6693335!
        Me.Line643.Width = 0.958333!
        Me.Line643.X1 = 1.583333!
        Me.Line643.X2 = 2.541666!
        Me.Line643.Y1 = 0.6693335!
        Me.Line643.Y2 = 0.6693335!
        '
        'Line644
        '
        Me.Line644.Height = 0.0!
        Me.Line644.Left = 1.583333!
        Me.Line644.LineWeight = 0.0!
        Me.Line644.Name = "Line644"
        Me.Line644.Tag = ""
        Me.Line644.Top = 0.8776668!
        Me.Line644.Width = 0.958333!
        Me.Line644.X1 = 1.583333!
        Me.Line644.X2 = 2.541666!
        Me.Line644.Y1 = 0.8776668!
        Me.Line644.Y2 = 0.8776668!
        '
        'Line645
        '
        Me.Line645.Height = 0.0!
        Me.Line645.Left = 1.583333!
        Me.Line645.LineWeight = 0.0!
        Me.Line645.Name = "Line645"
        Me.Line645.Tag = ""
        Me.Line645.Top = 1.086!
        Me.Line645.Width = 0.958333!
        Me.Line645.X1 = 1.583333!
        Me.Line645.X2 = 2.541666!
        Me.Line645.Y1 = 1.086!
        Me.Line645.Y2 = 1.086!
        '
        'Line646
        '
        Me.Line646.Height = 0.0!
        Me.Line646.Left = 3.916666!
        Me.Line646.LineWeight = 0.0!
        Me.Line646.Name = "Line646"
        Me.Line646.Tag = ""
        Me.Line646.Top = 0.4610001!
        Me.Line646.Width = 0.958333!
        Me.Line646.X1 = 3.916666!
        Me.Line646.X2 = 4.874999!
        Me.Line646.Y1 = 0.4610001!
        Me.Line646.Y2 = 0.4610001!
        '
        'Line647
        '
        Me.Line647.Height = 0.0!
        Me.Line647.Left = 3.916666!
        Me.Line647.LineWeight = 0.0!
        Me.Line647.Name = "Line647"
        Me.Line647.Tag = ""
        Me.Line647.Top = 0.6693335!
        Me.Line647.Width = 0.958333!
        Me.Line647.X1 = 3.916666!
        Me.Line647.X2 = 4.874999!
        Me.Line647.Y1 = 0.6693335!
        Me.Line647.Y2 = 0.6693335!
        '
        'Line648
        '
        Me.Line648.Height = 0.0!
        Me.Line648.Left = 3.916666!
        Me.Line648.LineWeight = 0.0!
        Me.Line648.Name = "Line648"
        Me.Line648.Tag = ""
        Me.Line648.Top = 0.8776668!
        Me.Line648.Width = 0.958333!
        Me.Line648.X1 = 3.916666!
        Me.Line648.X2 = 4.874999!
        Me.Line648.Y1 = 0.8776668!
        Me.Line648.Y2 = 0.8776668!
        '
        'Line649
        '
        Me.Line649.Height = 0.0!
        Me.Line649.Left = 3.916666!
        Me.Line649.LineWeight = 0.0!
        Me.Line649.Name = "Line649"
        Me.Line649.Tag = ""
        Me.Line649.Top = 1.086!
        Me.Line649.Width = 0.958333!
        Me.Line649.X1 = 3.916666!
        Me.Line649.X2 = 4.874999!
        Me.Line649.Y1 = 1.086!
        Me.Line649.Y2 = 1.086!
        '
        'Label650
        '
        Me.Label650.Height = 0.1663337!
        Me.Label650.HyperLink = Nothing
        Me.Label650.Left = 3.749999!
        Me.Label650.Name = "Label650"
        Me.Label650.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label650.Tag = ""
        Me.Label650.Text = "$"
        Me.Label650.Top = 0.336!
        Me.Label650.Width = 0.1666667!
        '
        'Label651
        '
        Me.Label651.Height = 0.1663337!
        Me.Label651.HyperLink = Nothing
        Me.Label651.Left = 3.749999!
        Me.Label651.Name = "Label651"
        Me.Label651.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label651.Tag = ""
        Me.Label651.Text = "$"
        Me.Label651.Top = 0.5443335!
        Me.Label651.Width = 0.1666667!
        '
        'Label652
        '
        Me.Label652.Height = 0.1663337!
        Me.Label652.HyperLink = Nothing
        Me.Label652.Left = 3.749999!
        Me.Label652.Name = "Label652"
        Me.Label652.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label652.Tag = ""
        Me.Label652.Text = "$"
        Me.Label652.Top = 0.7526668!
        Me.Label652.Width = 0.1666667!
        '
        'Label653
        '
        Me.Label653.Height = 0.1663337!
        Me.Label653.HyperLink = Nothing
        Me.Label653.Left = 3.749999!
        Me.Label653.Name = "Label653"
        Me.Label653.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label653.Tag = ""
        Me.Label653.Text = "$"
        Me.Label653.Top = 0.9610001!
        Me.Label653.Width = 0.1666667!
        '
        'Label654
        '
        Me.Label654.Height = 0.1663337!
        Me.Label654.HyperLink = Nothing
        Me.Label654.Left = 4.916666!
        Me.Label654.Name = "Label654"
        Me.Label654.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label654.Tag = ""
        Me.Label654.Text = "= $"
        Me.Label654.Top = 0.336!
        Me.Label654.Width = 0.2083333!
        '
        'Label658
        '
        Me.Label658.Height = 0.1663337!
        Me.Label658.HyperLink = Nothing
        Me.Label658.Left = 4.916666!
        Me.Label658.Name = "Label658"
        Me.Label658.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label658.Tag = ""
        Me.Label658.Text = "= $"
        Me.Label658.Top = 0.5443335!
        Me.Label658.Width = 0.2083333!
        '
        'Label659
        '
        Me.Label659.Height = 0.1663337!
        Me.Label659.HyperLink = Nothing
        Me.Label659.Left = 4.916666!
        Me.Label659.Name = "Label659"
        Me.Label659.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label659.Tag = ""
        Me.Label659.Text = "= $"
        Me.Label659.Top = 0.7526668!
        Me.Label659.Width = 0.2083333!
        '
        'Label660
        '
        Me.Label660.Height = 0.1663337!
        Me.Label660.HyperLink = Nothing
        Me.Label660.Left = 4.916666!
        Me.Label660.Name = "Label660"
        Me.Label660.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label660.Tag = ""
        Me.Label660.Text = "= $"
        Me.Label660.Top = 0.9610001!
        Me.Label660.Width = 0.2083333!
        '
        'Line661
        '
        Me.Line661.Height = 0.0!
        Me.Line661.Left = 5.166666!
        Me.Line661.LineWeight = 0.0!
        Me.Line661.Name = "Line661"
        Me.Line661.Tag = ""
        Me.Line661.Top = 0.4610001!
        Me.Line661.Width = 0.958333!
        Me.Line661.X1 = 5.166666!
        Me.Line661.X2 = 6.124999!
        Me.Line661.Y1 = 0.4610001!
        Me.Line661.Y2 = 0.4610001!
        '
        'Line662
        '
        Me.Line662.Height = 0.0!
        Me.Line662.Left = 5.166666!
        Me.Line662.LineWeight = 0.0!
        Me.Line662.Name = "Line662"
        Me.Line662.Tag = ""
        Me.Line662.Top = 0.6693335!
        Me.Line662.Width = 0.958333!
        Me.Line662.X1 = 5.166666!
        Me.Line662.X2 = 6.124999!
        Me.Line662.Y1 = 0.6693335!
        Me.Line662.Y2 = 0.6693335!
        '
        'Line663
        '
        Me.Line663.Height = 0.0!
        Me.Line663.Left = 5.166666!
        Me.Line663.LineWeight = 0.0!
        Me.Line663.Name = "Line663"
        Me.Line663.Tag = ""
        Me.Line663.Top = 0.8776668!
        Me.Line663.Width = 0.958333!
        Me.Line663.X1 = 5.166666!
        Me.Line663.X2 = 6.124999!
        Me.Line663.Y1 = 0.8776668!
        Me.Line663.Y2 = 0.8776668!
        '
        'Line664
        '
        Me.Line664.Height = 0.0!
        Me.Line664.Left = 5.166666!
        Me.Line664.LineWeight = 0.0!
        Me.Line664.Name = "Line664"
        Me.Line664.Tag = ""
        Me.Line664.Top = 1.086!
        Me.Line664.Width = 0.958333!
        Me.Line664.X1 = 5.166666!
        Me.Line664.X2 = 6.124999!
        Me.Line664.Y1 = 1.086!
        Me.Line664.Y2 = 1.086!
        '
        'Label666
        '
        Me.Label666.Height = 0.1663337!
        Me.Label666.HyperLink = Nothing
        Me.Label666.Left = 6.374999!
        Me.Label666.Name = "Label666"
        Me.Label666.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
            "ext-align: center; ddo-char-set: 1"
        Me.Label666.Tag = ""
        Me.Label666.Text = "COUNSELOR"
        Me.Label666.Top = 0.3776668!
        Me.Label666.Width = 0.9166667!
        '
        'Box667
        '
        Me.Box667.BackColor = System.Drawing.Color.White
        Me.Box667.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Height = 0.2913337!
        Me.Box667.Left = 6.374999!
        Me.Box667.Name = "Box667"
        Me.Box667.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box667.Tag = ""
        Me.Box667.Top = 0.5443335!
        Me.Box667.Width = 0.9166667!
        '
        'Label669
        '
        Me.Label669.Height = 0.9163337!
        Me.Label669.HyperLink = Nothing
        Me.Label669.Left = 6.266659E-02!
        Me.Label669.Name = "Label669"
        Me.Label669.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label669.Tag = ""
        Me.Label669.Text = resources.GetString("Label669.Text")
        Me.Label669.Top = 1.221!
        Me.Label669.Width = 4.666667!
        '
        'Text86
        '
        Me.Text86.DataField = "TimeSheetID"
        Me.Text86.Height = 0.1663337!
        Me.Text86.Left = 3.229333!
        Me.Text86.Name = "Text86"
        Me.Text86.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" & _
            "ze: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.Text86.Tag = ""
        Me.Text86.Text = "TimeSheetID"
        Me.Text86.Top = 1.846!
        Me.Text86.Width = 1.458333!
        '
        'FamilyID
        '
        Me.FamilyID.DataField = "FamilyID"
        Me.FamilyID.Height = 0.1663337!
        Me.FamilyID.Left = 1.520999!
        Me.FamilyID.Name = "FamilyID"
        Me.FamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left; ddo-char-set: 1"
        Me.FamilyID.Tag = ""
        Me.FamilyID.Text = "FamilyID"
        Me.FamilyID.Top = 2.137667!
        Me.FamilyID.Width = 0.5409722!
        '
        'Label670
        '
        Me.Label670.Height = 0.155917!
        Me.Label670.HyperLink = Nothing
        Me.Label670.Left = 1.020999!
        Me.Label670.Name = "Label670"
        Me.Label670.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label670.Tag = ""
        Me.Label670.Text = "Family ID"
        Me.Label670.Top = 2.137667!
        Me.Label670.Width = 0.6145833!
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "Barcode"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.146!
        Me.Barcode1.Left = 3.229!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0.0!
        Me.Barcode1.QuietZoneLeft = 0.0!
        Me.Barcode1.QuietZoneRight = 0.0!
        Me.Barcode1.QuietZoneTop = 0.0!
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 2.013!
        Me.Barcode1.Width = 1.458!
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
        'AttendanceSheetReport_LanneNia
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERep" & _
            "orts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_Default]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.273!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.500166!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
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
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic" & _
                    "", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text451, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text458, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text453, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text460, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text455, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text462, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text463, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text456, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text450, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text528, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text604, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label605, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label666, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
