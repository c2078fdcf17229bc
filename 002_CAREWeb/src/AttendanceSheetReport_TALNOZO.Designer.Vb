<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AttendanceSheetReport_TALNOZO
  Inherits GrapeCity.ActiveReports.SectionReport

  'Form overrides dispose to clean up the component list.
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub

  'NOTE: The following procedure is required by the ActiveReports Designer
  'It can be modified using the ActiveReports Designer... 
  'Do not modify it using the code editor.
  Private WithEvents PageHeaderSection As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
  Private WithEvents PageFooterSection As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim ChildDS As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_TALNOZO))
    Me.PageHeaderSection = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
    Me.txtDayOfMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Line688 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line690 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line694 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line695 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line696 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line697 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line707 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line708 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line709 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line710 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line711 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line714 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line717 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Line722 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.txtRowCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.PageFooterSection = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Me.ProviderIDGroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Me.chkboxLunch = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Me.Line700 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Line594 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label611 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label613 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label615 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Line620 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line621 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line624 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line626 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Label616 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Line698 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line699 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line701 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line703 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line704 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Label609 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label610 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Me.ScheduleYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Me.SortByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Me.GroupFooter6 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Me.GroupFooter7 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Me.ChildLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Me.GroupFooter8 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Me.ChildFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Me.GroupFooter9 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Me.Text678 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.lblHeaderTitle = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Text674 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Label676 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label681 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Text492 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Text488 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Label670 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Text671 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Label586 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.txtScheduleYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtScheduleMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Line738 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line739 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line740 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line741 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line743 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line745 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Text587 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtRowCounter, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkboxLunch, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label611, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label613, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label615, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label616, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label609, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label610, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text678, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblHeaderTitle, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text674, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label676, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label681, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text492, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text488, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label670, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text671, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label586, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtScheduleYear, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtScheduleMonth, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text587, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'PageHeaderSection
    '
    Me.PageHeaderSection.BackColor = System.Drawing.Color.White
    Me.PageHeaderSection.Height = 0!
    Me.PageHeaderSection.Name = "PageHeaderSection"
    '
    'Detail1
    '
    Me.Detail1.BackColor = System.Drawing.Color.White
    Me.Detail1.CanGrow = False
    Me.Detail1.CanShrink = True
    Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDayOfMonth, Me.txtCalendarDate, Me.Line688, Me.Line690, Me.Line694, Me.Line695, Me.Line696, Me.Line697, Me.Line707, Me.Line708, Me.Line709, Me.Line710, Me.Line711, Me.Line714, Me.Line717, Me.txtHasService, Me.Line722, Me.txtRowCounter})
    Me.Detail1.Height = 0.5416667!
    Me.Detail1.KeepTogether = True
    Me.Detail1.Name = "Detail1"
    '
    'txtDayOfMonth
    '
    Me.txtDayOfMonth.DataField = "DayOfMonthSpelledOut"
    Me.txtDayOfMonth.Height = 0.1666667!
    Me.txtDayOfMonth.Left = 0!
    Me.txtDayOfMonth.Name = "txtDayOfMonth"
    Me.txtDayOfMonth.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
    Me.txtDayOfMonth.Tag = ""
    Me.txtDayOfMonth.Text = Nothing
    Me.txtDayOfMonth.Top = 0.1770833!
    Me.txtDayOfMonth.Width = 0.3333333!
    '
    'txtCalendarDate
    '
    Me.txtCalendarDate.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.txtCalendarDate.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.txtCalendarDate.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.txtCalendarDate.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.txtCalendarDate.DataField = "DayOfWeekSpelledOut"
    Me.txtCalendarDate.Height = 0.1666667!
    Me.txtCalendarDate.Left = 0.3333333!
    Me.txtCalendarDate.Name = "txtCalendarDate"
    Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" & _
        " text-align: center; ddo-char-set: 1"
    Me.txtCalendarDate.Tag = ""
    Me.txtCalendarDate.Text = "DayOfWeekSpelledOut"
    Me.txtCalendarDate.Top = 0.1770833!
    Me.txtCalendarDate.Width = 0.3333333!
    '
    'Line688
    '
    Me.Line688.Height = 0.5!
    Me.Line688.Left = 3.166667!
    Me.Line688.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line688.LineWeight = 0!
    Me.Line688.Name = "Line688"
    Me.Line688.Tag = ""
    Me.Line688.Top = 0!
    Me.Line688.Width = 0!
    Me.Line688.X1 = 3.166667!
    Me.Line688.X2 = 3.166667!
    Me.Line688.Y1 = 0!
    Me.Line688.Y2 = 0.5!
    '
    'Line690
    '
    Me.Line690.Height = 0.53!
    Me.Line690.Left = 3.166667!
    Me.Line690.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line690.LineWeight = 0!
    Me.Line690.Name = "Line690"
    Me.Line690.Tag = ""
    Me.Line690.Top = 0!
    Me.Line690.Width = 0!
    Me.Line690.X1 = 3.166667!
    Me.Line690.X2 = 3.166667!
    Me.Line690.Y1 = 0!
    Me.Line690.Y2 = 0.53!
    '
    'Line694
    '
    Me.Line694.Height = 0.53!
    Me.Line694.Left = 5.645833!
    Me.Line694.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line694.LineWeight = 0!
    Me.Line694.Name = "Line694"
    Me.Line694.Tag = ""
    Me.Line694.Top = 0!
    Me.Line694.Width = 0!
    Me.Line694.X1 = 5.645833!
    Me.Line694.X2 = 5.645833!
    Me.Line694.Y1 = 0!
    Me.Line694.Y2 = 0.53!
    '
    'Line695
    '
    Me.Line695.Height = 0.5!
    Me.Line695.Left = 7.875!
    Me.Line695.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line695.LineWeight = 0!
    Me.Line695.Name = "Line695"
    Me.Line695.Tag = ""
    Me.Line695.Top = 0!
    Me.Line695.Width = 0!
    Me.Line695.X1 = 7.875!
    Me.Line695.X2 = 7.875!
    Me.Line695.Y1 = 0!
    Me.Line695.Y2 = 0.5!
    '
    'Line696
    '
    Me.Line696.Height = 0.53!
    Me.Line696.Left = 10.0!
    Me.Line696.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line696.LineWeight = 1.0!
    Me.Line696.Name = "Line696"
    Me.Line696.Tag = ""
    Me.Line696.Top = 0!
    Me.Line696.Width = 0!
    Me.Line696.X1 = 10.0!
    Me.Line696.X2 = 10.0!
    Me.Line696.Y1 = 0!
    Me.Line696.Y2 = 0.53!
    '
    'Line697
    '
    Me.Line697.Height = 0!
    Me.Line697.Left = 0!
    Me.Line697.LineWeight = 1.0!
    Me.Line697.Name = "Line697"
    Me.Line697.Tag = ""
    Me.Line697.Top = 0.53!
    Me.Line697.Width = 10.0!
    Me.Line697.X1 = 0!
    Me.Line697.X2 = 10.0!
    Me.Line697.Y1 = 0.53!
    Me.Line697.Y2 = 0.53!
    '
    'Line707
    '
    Me.Line707.Height = 0.53!
    Me.Line707.Left = 2.583333!
    Me.Line707.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line707.LineWeight = 0!
    Me.Line707.Name = "Line707"
    Me.Line707.Tag = ""
    Me.Line707.Top = 0!
    Me.Line707.Width = 0!
    Me.Line707.X1 = 2.583333!
    Me.Line707.X2 = 2.583333!
    Me.Line707.Y1 = 0!
    Me.Line707.Y2 = 0.53!
    '
    'Line708
    '
    Me.Line708.Height = 0.53!
    Me.Line708.Left = 5.083333!
    Me.Line708.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line708.LineWeight = 0!
    Me.Line708.Name = "Line708"
    Me.Line708.Tag = ""
    Me.Line708.Top = 0!
    Me.Line708.Width = 0!
    Me.Line708.X1 = 5.083333!
    Me.Line708.X2 = 5.083333!
    Me.Line708.Y1 = 0!
    Me.Line708.Y2 = 0.53!
    '
    'Line709
    '
    Me.Line709.Height = 0.53!
    Me.Line709.Left = 0.3333333!
    Me.Line709.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line709.LineWeight = 0!
    Me.Line709.Name = "Line709"
    Me.Line709.Tag = ""
    Me.Line709.Top = 0!
    Me.Line709.Width = 0!
    Me.Line709.X1 = 0.3333333!
    Me.Line709.X2 = 0.3333333!
    Me.Line709.Y1 = 0!
    Me.Line709.Y2 = 0.53!
    '
    'Line710
    '
    Me.Line710.Height = 0.53!
    Me.Line710.Left = 0.6666667!
    Me.Line710.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line710.LineWeight = 0!
    Me.Line710.Name = "Line710"
    Me.Line710.Tag = ""
    Me.Line710.Top = 0!
    Me.Line710.Width = 0!
    Me.Line710.X1 = 0.6666667!
    Me.Line710.X2 = 0.6666667!
    Me.Line710.Y1 = 0!
    Me.Line710.Y2 = 0.53!
    '
    'Line711
    '
    Me.Line711.Height = 0.53!
    Me.Line711.Left = 6.041667!
    Me.Line711.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line711.LineWeight = 0!
    Me.Line711.Name = "Line711"
    Me.Line711.Tag = ""
    Me.Line711.Top = 0!
    Me.Line711.Width = 0!
    Me.Line711.X1 = 6.041667!
    Me.Line711.X2 = 6.041667!
    Me.Line711.Y1 = 0!
    Me.Line711.Y2 = 0.53!
    '
    'Line714
    '
    Me.Line714.Height = 0.53!
    Me.Line714.Left = 7.875!
    Me.Line714.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line714.LineWeight = 0!
    Me.Line714.Name = "Line714"
    Me.Line714.Tag = ""
    Me.Line714.Top = 0!
    Me.Line714.Width = 0!
    Me.Line714.X1 = 7.875!
    Me.Line714.X2 = 7.875!
    Me.Line714.Y1 = 0!
    Me.Line714.Y2 = 0.53!
    '
    'Line717
    '
    Me.Line717.Height = 0!
    Me.Line717.Left = 0!
    Me.Line717.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line717.LineWeight = 0!
    Me.Line717.Name = "Line717"
    Me.Line717.Tag = ""
    Me.Line717.Top = 0!
    Me.Line717.Width = 10.0!
    Me.Line717.X1 = 0!
    Me.Line717.X2 = 10.0!
    Me.Line717.Y1 = 0!
    Me.Line717.Y2 = 0!
    '
    'txtHasService
    '
    Me.txtHasService.DataField = "HasService"
    Me.txtHasService.Height = 0.1666667!
    Me.txtHasService.Left = 7.0!
    Me.txtHasService.Name = "txtHasService"
    Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
        "lign: left"
    Me.txtHasService.Tag = ""
    Me.txtHasService.Text = "HasService"
    Me.txtHasService.Top = 0.1666667!
    Me.txtHasService.Visible = False
    Me.txtHasService.Width = 0.4166667!
    '
    'Line722
    '
    Me.Line722.Height = 0.53!
    Me.Line722.Left = 0!
    Me.Line722.LineWeight = 0!
    Me.Line722.Name = "Line722"
    Me.Line722.Tag = ""
    Me.Line722.Top = 0!
    Me.Line722.Width = 0!
    Me.Line722.X1 = 0!
    Me.Line722.X2 = 0!
    Me.Line722.Y1 = 0!
    Me.Line722.Y2 = 0.53!
    '
    'txtRowCounter
    '
    Me.txtRowCounter.DataField = ""
    Me.txtRowCounter.DistinctField = ""
    Me.txtRowCounter.Height = 0.1666667!
    Me.txtRowCounter.Left = 8.458!
    Me.txtRowCounter.Name = "txtRowCounter"
    Me.txtRowCounter.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
        "ign: left"
    Me.txtRowCounter.SummaryGroup = ""
    Me.txtRowCounter.Tag = ""
    Me.txtRowCounter.Text = "RowCount"
    Me.txtRowCounter.Top = 0.167!
    Me.txtRowCounter.Visible = False
    Me.txtRowCounter.Width = 0.4166667!
    '
    'PageFooterSection
    '
    Me.PageFooterSection.BackColor = System.Drawing.Color.White
    Me.PageFooterSection.Height = 0!
    Me.PageFooterSection.Name = "PageFooterSection"
    '
    'ProviderIDGroupHeader
    '
    Me.ProviderIDGroupHeader.DataField = "ProviderID"
    Me.ProviderIDGroupHeader.Height = 0!
    Me.ProviderIDGroupHeader.Name = "ProviderIDGroupHeader"
    '
    'GroupFooter1
    '
    Me.GroupFooter1.Height = 0!
    Me.GroupFooter1.Name = "GroupFooter1"
    '
    'ScheduleMonthHeader
    '
    Me.ScheduleMonthHeader.CanGrow = False
    Me.ScheduleMonthHeader.CanShrink = True
    Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.chkboxLunch, Me.Line700, Me.Label614, Me.Line594, Me.Label607, Me.Label608, Me.Label611, Me.Label613, Me.Label615, Me.Line620, Me.Line621, Me.Line624, Me.Line626, Me.Label616, Me.Line698, Me.Line699, Me.Line701, Me.Line703, Me.Line704, Me.Label609, Me.Label610, Me.Text678, Me.lblHeaderTitle, Me.Text674, Me.Label676, Me.Label681, Me.Text492, Me.Label493, Me.Label487, Me.Text488, Me.Label670, Me.Text671, Me.Label586, Me.txtScheduleYear, Me.txtScheduleMonth, Me.Line738, Me.Line739, Me.Line740, Me.Line741, Me.Line743, Me.Line745, Me.Text587})
    Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
    Me.ScheduleMonthHeader.Height = 1.498833!
    Me.ScheduleMonthHeader.KeepTogether = True
    Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
    Me.ScheduleMonthHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
    '
    'chkboxLunch
    '
    Me.chkboxLunch.Checked = True
    Me.chkboxLunch.Height = 0.1871667!
    Me.chkboxLunch.Left = 5.789333!
    Me.chkboxLunch.Name = "chkboxLunch"
    Me.chkboxLunch.Style = ""
    Me.chkboxLunch.Text = ""
    Me.chkboxLunch.Top = 1.311667!
    Me.chkboxLunch.Width = 0.1671662!
    '
    'Line700
    '
    Me.Line700.Height = 0.3500001!
    Me.Line700.Left = 5.093666!
    Me.Line700.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line700.LineWeight = 0!
    Me.Line700.Name = "Line700"
    Me.Line700.Tag = ""
    Me.Line700.Top = 1.139083!
    Me.Line700.Width = 0!
    Me.Line700.X1 = 5.093666!
    Me.Line700.X2 = 5.093666!
    Me.Line700.Y1 = 1.139083!
    Me.Line700.Y2 = 1.489084!
    '
    'Label614
    '
    Me.Label614.Height = 0.15625!
    Me.Label614.HyperLink = Nothing
    Me.Label614.Left = 2.681861!
    Me.Label614.Name = "Label614"
    Me.Label614.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" & _
        "t: 1"
    Me.Label614.Tag = ""
    Me.Label614.Text = "Time In"
    Me.Label614.Top = 1.212!
    Me.Label614.Width = 0.4166667!
    '
    'Line594
    '
    Me.Line594.Height = 0!
    Me.Line594.Left = 0.01033336!
    Me.Line594.LineWeight = 1.0!
    Me.Line594.Name = "Line594"
    Me.Line594.Tag = ""
    Me.Line594.Top = 1.128667!
    Me.Line594.Width = 10.0!
    Me.Line594.X1 = 0.01033336!
    Me.Line594.X2 = 10.01033!
    Me.Line594.Y1 = 1.128667!
    Me.Line594.Y2 = 1.128667!
    '
    'Label607
    '
    Me.Label607.Height = 0.1458333!
    Me.Label607.HyperLink = Nothing
    Me.Label607.Left = 0.01033336!
    Me.Label607.Name = "Label607"
    Me.Label607.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
        "t: 1"
    Me.Label607.Tag = ""
    Me.Label607.Text = "Date"
    Me.Label607.Top = 1.212!
    Me.Label607.Width = 0.3326389!
    '
    'Label608
    '
    Me.Label608.Height = 0.1458333!
    Me.Label608.HyperLink = Nothing
    Me.Label608.Left = 0.3540834!
    Me.Label608.Name = "Label608"
    Me.Label608.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" & _
        "t: 1"
    Me.Label608.Tag = ""
    Me.Label608.Text = "Day"
    Me.Label608.Top = 1.212!
    Me.Label608.Width = 0.3333333!
    '
    'Label611
    '
    Me.Label611.Height = 0.1458333!
    Me.Label611.HyperLink = Nothing
    Me.Label611.Left = 6.052!
    Me.Label611.Name = "Label611"
    Me.Label611.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" & _
        "t: 1"
    Me.Label611.Tag = ""
    Me.Label611.Text = "Reason of Absence/ Comments"
    Me.Label611.Top = 1.212!
    Me.Label611.Width = 1.822917!
    '
    'Label613
    '
    Me.Label613.Height = 0.1458333!
    Me.Label613.HyperLink = Nothing
    Me.Label613.Left = 7.885333!
    Me.Label613.Name = "Label613"
    Me.Label613.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" & _
        "t: 1"
    Me.Label613.Tag = ""
    Me.Label613.Text = "Signature"
    Me.Label613.Top = 1.212!
    Me.Label613.Width = 1.958333!
    '
    'Label615
    '
    Me.Label615.Height = 0.125!
    Me.Label615.HyperLink = Nothing
    Me.Label615.Left = 5.093666!
    Me.Label615.Name = "Label615"
    Me.Label615.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" & _
        "t: 1"
    Me.Label615.Tag = ""
    Me.Label615.Text = "Time Out"
    Me.Label615.Top = 1.212!
    Me.Label615.Width = 0.5729167!
    '
    'Line620
    '
    Me.Line620.Height = 0.3500001!
    Me.Line620.Left = 0.3436667!
    Me.Line620.LineWeight = 0!
    Me.Line620.Name = "Line620"
    Me.Line620.Tag = ""
    Me.Line620.Top = 1.139083!
    Me.Line620.Width = 0!
    Me.Line620.X1 = 0.3436667!
    Me.Line620.X2 = 0.3436667!
    Me.Line620.Y1 = 1.139083!
    Me.Line620.Y2 = 1.489084!
    '
    'Line621
    '
    Me.Line621.Height = 0.3500001!
    Me.Line621.Left = 0.677!
    Me.Line621.LineWeight = 0!
    Me.Line621.Name = "Line621"
    Me.Line621.Tag = ""
    Me.Line621.Top = 1.139083!
    Me.Line621.Width = 0!
    Me.Line621.X1 = 0.677!
    Me.Line621.X2 = 0.677!
    Me.Line621.Y1 = 1.139083!
    Me.Line621.Y2 = 1.489084!
    '
    'Line624
    '
    Me.Line624.Height = 0.3500001!
    Me.Line624.Left = 5.656166!
    Me.Line624.LineWeight = 0!
    Me.Line624.Name = "Line624"
    Me.Line624.Tag = ""
    Me.Line624.Top = 1.139083!
    Me.Line624.Width = 0!
    Me.Line624.X1 = 5.656166!
    Me.Line624.X2 = 5.656166!
    Me.Line624.Y1 = 1.139083!
    Me.Line624.Y2 = 1.489084!
    '
    'Line626
    '
    Me.Line626.Height = 0.3500001!
    Me.Line626.Left = 7.885333!
    Me.Line626.LineWeight = 0!
    Me.Line626.Name = "Line626"
    Me.Line626.Tag = ""
    Me.Line626.Top = 1.139083!
    Me.Line626.Width = 0!
    Me.Line626.X1 = 7.885333!
    Me.Line626.X2 = 7.885333!
    Me.Line626.Y1 = 1.139083!
    Me.Line626.Y2 = 1.489084!
    '
    'Label616
    '
    Me.Label616.Height = 0.1451389!
    Me.Label616.HyperLink = Nothing
    Me.Label616.Left = 3.177!
    Me.Label616.Name = "Label616"
    Me.Label616.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" & _
        "t: 1"
    Me.Label616.Tag = ""
    Me.Label616.Text = "Out Signature"
    Me.Label616.Top = 1.212!
    Me.Label616.Width = 1.915972!
    '
    'Line698
    '
    Me.Line698.Height = 0.3500001!
    Me.Line698.Left = 10.01033!
    Me.Line698.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line698.LineWeight = 1.0!
    Me.Line698.Name = "Line698"
    Me.Line698.Tag = ""
    Me.Line698.Top = 1.139083!
    Me.Line698.Width = 0!
    Me.Line698.X1 = 10.01033!
    Me.Line698.X2 = 10.01033!
    Me.Line698.Y1 = 1.139083!
    Me.Line698.Y2 = 1.489084!
    '
    'Line699
    '
    Me.Line699.Height = 0.3500001!
    Me.Line699.Left = 6.052!
    Me.Line699.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line699.LineWeight = 0!
    Me.Line699.Name = "Line699"
    Me.Line699.Tag = ""
    Me.Line699.Top = 1.139083!
    Me.Line699.Width = 0!
    Me.Line699.X1 = 6.052!
    Me.Line699.X2 = 6.052!
    Me.Line699.Y1 = 1.139083!
    Me.Line699.Y2 = 1.489084!
    '
    'Line701
    '
    Me.Line701.Height = 0.3500001!
    Me.Line701.Left = 0!
    Me.Line701.LineWeight = 0!
    Me.Line701.Name = "Line701"
    Me.Line701.Tag = ""
    Me.Line701.Top = 0.01041667!
    Me.Line701.Width = 0!
    Me.Line701.X1 = 0!
    Me.Line701.X2 = 0!
    Me.Line701.Y1 = 0.01041667!
    Me.Line701.Y2 = 0.3604167!
    '
    'Line703
    '
    Me.Line703.Height = 0.3500001!
    Me.Line703.Left = 2.593666!
    Me.Line703.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line703.LineWeight = 0!
    Me.Line703.Name = "Line703"
    Me.Line703.Tag = ""
    Me.Line703.Top = 1.139083!
    Me.Line703.Width = 0!
    Me.Line703.X1 = 2.593666!
    Me.Line703.X2 = 2.593666!
    Me.Line703.Y1 = 1.139083!
    Me.Line703.Y2 = 1.489084!
    '
    'Line704
    '
    Me.Line704.Height = 0.3500001!
    Me.Line704.Left = 3.177!
    Me.Line704.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line704.LineWeight = 0!
    Me.Line704.Name = "Line704"
    Me.Line704.Tag = ""
    Me.Line704.Top = 1.139083!
    Me.Line704.Width = 0!
    Me.Line704.X1 = 3.177!
    Me.Line704.X2 = 3.177!
    Me.Line704.Y1 = 1.139083!
    Me.Line704.Y2 = 1.489084!
    '
    'Label609
    '
    Me.Label609.Height = 0.1458333!
    Me.Label609.HyperLink = Nothing
    Me.Label609.Left = 0.677!
    Me.Label609.Name = "Label609"
    Me.Label609.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" & _
        "t: 1"
    Me.Label609.Tag = ""
    Me.Label609.Text = "In Signature"
    Me.Label609.Top = 1.212!
    Me.Label609.Width = 1.916667!
    '
    'Label610
    '
    Me.Label610.Height = 0.1458333!
    Me.Label610.HyperLink = Nothing
    Me.Label610.Left = 5.677!
    Me.Label610.Name = "Label610"
    Me.Label610.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" & _
        "t: 1"
    Me.Label610.Tag = ""
    Me.Label610.Text = "Lunch"
    Me.Label610.Top = 1.212!
    Me.Label610.Width = 0.3645833!
    '
    'GroupFooter2
    '
    Me.GroupFooter2.Height = 0!
    Me.GroupFooter2.Name = "GroupFooter2"
    Me.GroupFooter2.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
    '
    'ScheduleIDHeader
    '
    Me.ScheduleIDHeader.DataField = "ScheduleID"
    Me.ScheduleIDHeader.Height = 0!
    Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
    '
    'GroupFooter3
    '
    Me.GroupFooter3.Height = 0!
    Me.GroupFooter3.Name = "GroupFooter3"
    '
    'ScheduleYearHeader
    '
    Me.ScheduleYearHeader.DataField = "ScheduleYear"
    Me.ScheduleYearHeader.Height = 0!
    Me.ScheduleYearHeader.Name = "ScheduleYearHeader"
    Me.ScheduleYearHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
    '
    'GroupFooter4
    '
    Me.GroupFooter4.Height = 0!
    Me.GroupFooter4.Name = "GroupFooter4"
    '
    'SortByLastNameHeader
    '
    Me.SortByLastNameHeader.DataField = "SortByLastName"
    Me.SortByLastNameHeader.Height = 0!
    Me.SortByLastNameHeader.Name = "SortByLastNameHeader"
    '
    'GroupFooter5
    '
    Me.GroupFooter5.Height = 0!
    Me.GroupFooter5.Name = "GroupFooter5"
    '
    'SortByFirstNameHeader
    '
    Me.SortByFirstNameHeader.DataField = "SortByFirstName"
    Me.SortByFirstNameHeader.Height = 0!
    Me.SortByFirstNameHeader.Name = "SortByFirstNameHeader"
    '
    'GroupFooter6
    '
    Me.GroupFooter6.Height = 0!
    Me.GroupFooter6.Name = "GroupFooter6"
    '
    'ProviderNameHeader
    '
    Me.ProviderNameHeader.DataField = "ProviderName"
    Me.ProviderNameHeader.Height = 0!
    Me.ProviderNameHeader.Name = "ProviderNameHeader"
    '
    'GroupFooter7
    '
    Me.GroupFooter7.Height = 0!
    Me.GroupFooter7.Name = "GroupFooter7"
    '
    'ChildLastNameHeader
    '
    Me.ChildLastNameHeader.DataField = "ChildLastName"
    Me.ChildLastNameHeader.Height = 0!
    Me.ChildLastNameHeader.Name = "ChildLastNameHeader"
    '
    'GroupFooter8
    '
    Me.GroupFooter8.Height = 0!
    Me.GroupFooter8.Name = "GroupFooter8"
    '
    'ChildFirstNameHeader
    '
    Me.ChildFirstNameHeader.DataField = "ChildFirstName"
    Me.ChildFirstNameHeader.Height = 0!
    Me.ChildFirstNameHeader.Name = "ChildFirstNameHeader"
    '
    'GroupFooter9
    '
    Me.GroupFooter9.Height = 0!
    Me.GroupFooter9.Name = "GroupFooter9"
    '
    'Text678
    '
    Me.Text678.DataField = "SessionName"
    Me.Text678.Height = 0.2076389!
    Me.Text678.Left = 7.0!
    Me.Text678.Name = "Text678"
    Me.Text678.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whi" & _
        "te-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
    Me.Text678.Tag = ""
    Me.Text678.Text = "SessionName"
    Me.Text678.Top = 0.625!
    Me.Text678.Width = 2.958333!
    '
    'lblHeaderTitle
    '
    Me.lblHeaderTitle.Height = 0.3541667!
    Me.lblHeaderTitle.HyperLink = Nothing
    Me.lblHeaderTitle.Left = 0!
    Me.lblHeaderTitle.Name = "lblHeaderTitle"
    Me.lblHeaderTitle.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
    Me.lblHeaderTitle.Tag = ""
    Me.lblHeaderTitle.Text = "Monthly Sign-in/out for the month of "
    Me.lblHeaderTitle.Top = 0!
    Me.lblHeaderTitle.Width = 9.958333!
    '
    'Text674
    '
    Me.Text674.DataField = "ProviderName"
    Me.Text674.Height = 0.2083333!
    Me.Text674.Left = 0.625!
    Me.Text674.Name = "Text674"
    Me.Text674.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whi" & _
        "te-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
    Me.Text674.Tag = ""
    Me.Text674.Text = "ProviderName"
    Me.Text674.Top = 0.6041665!
    Me.Text674.Width = 4.083333!
    '
    'Label676
    '
    Me.Label676.Height = 0.2083333!
    Me.Label676.HyperLink = Nothing
    Me.Label676.Left = 0.08333334!
    Me.Label676.Name = "Label676"
    Me.Label676.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label676.Tag = ""
    Me.Label676.Text = "School:"
    Me.Label676.Top = 0.6041665!
    Me.Label676.Width = 0.5416667!
    '
    'Label681
    '
    Me.Label681.Height = 0.1666667!
    Me.Label681.HyperLink = Nothing
    Me.Label681.Left = 6.416667!
    Me.Label681.Name = "Label681"
    Me.Label681.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label681.Tag = ""
    Me.Label681.Text = "Session:"
    Me.Label681.Top = 0.625!
    Me.Label681.Width = 0.5833333!
    '
    'Text492
    '
    Me.Text492.DataField = "StudentName"
    Me.Text492.Height = 0.2083333!
    Me.Text492.Left = 1.125!
    Me.Text492.Name = "Text492"
    Me.Text492.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whi" & _
        "te-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
    Me.Text492.Tag = ""
    Me.Text492.Text = "=FixName([ChildFirstName],[ChildLastName])"
    Me.Text492.Top = 0.8958333!
    Me.Text492.Width = 3.5!
    '
    'Label493
    '
    Me.Label493.Height = 0.2083333!
    Me.Label493.HyperLink = Nothing
    Me.Label493.Left = 0.08333334!
    Me.Label493.Name = "Label493"
    Me.Label493.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label493.Tag = ""
    Me.Label493.Text = "Student Name:"
    Me.Label493.Top = 0.8958333!
    Me.Label493.Width = 1.041667!
    '
    'Label487
    '
    Me.Label487.Height = 0.2083333!
    Me.Label487.HyperLink = Nothing
    Me.Label487.Left = 5.083333!
    Me.Label487.Name = "Label487"
    Me.Label487.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label487.Tag = ""
    Me.Label487.Text = " ID #:"
    Me.Label487.Top = 0.8958333!
    Me.Label487.Width = 0.375!
    '
    'Text488
    '
    Me.Text488.DataField = "ChildID"
    Me.Text488.Height = 0.2083333!
    Me.Text488.Left = 5.458333!
    Me.Text488.Name = "Text488"
    Me.Text488.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo" & _
        "-char-set: 1"
    Me.Text488.Tag = ""
    Me.Text488.Text = "ChildID"
    Me.Text488.Top = 0.8958333!
    Me.Text488.Width = 0.9166667!
    '
    'Label670
    '
    Me.Label670.Height = 0.2083333!
    Me.Label670.HyperLink = Nothing
    Me.Label670.Left = 6.416667!
    Me.Label670.Name = "Label670"
    Me.Label670.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label670.Tag = ""
    Me.Label670.Text = "D.O.B:"
    Me.Label670.Top = 0.8958333!
    Me.Label670.Width = 0.46!
    '
    'Text671
    '
    Me.Text671.DataField = "BirthDate"
    Me.Text671.Height = 0.2083333!
    Me.Text671.Left = 6.895!
    Me.Text671.Name = "Text671"
    Me.Text671.OutputFormat = resources.GetString("Text671.OutputFormat")
    Me.Text671.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
    Me.Text671.Tag = ""
    Me.Text671.Text = "BirthDate"
    Me.Text671.Top = 0.8959999!
    Me.Text671.Width = 0.75!
    '
    'Label586
    '
    Me.Label586.Height = 0.2083333!
    Me.Label586.HyperLink = Nothing
    Me.Label586.Left = 7.666667!
    Me.Label586.Name = "Label586"
    Me.Label586.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label586.Tag = ""
    Me.Label586.Text = "Lunch Category:"
    Me.Label586.Top = 0.8958333!
    Me.Label586.Width = 1.166334!
    '
    'txtScheduleYear
    '
    Me.txtScheduleYear.DataField = "ScheduleYear"
    Me.txtScheduleYear.Height = 0.125!
    Me.txtScheduleYear.Left = 2.083333!
    Me.txtScheduleYear.Name = "txtScheduleYear"
    Me.txtScheduleYear.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
        "align: left"
    Me.txtScheduleYear.Tag = ""
    Me.txtScheduleYear.Text = "ScheduleYear"
    Me.txtScheduleYear.Top = 0.4166665!
    Me.txtScheduleYear.Visible = False
    Me.txtScheduleYear.Width = 0.625!
    '
    'txtScheduleMonth
    '
    Me.txtScheduleMonth.DataField = "MonthName"
    Me.txtScheduleMonth.Height = 0.125!
    Me.txtScheduleMonth.Left = 1.041667!
    Me.txtScheduleMonth.Name = "txtScheduleMonth"
    Me.txtScheduleMonth.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
        "align: left"
    Me.txtScheduleMonth.Tag = ""
    Me.txtScheduleMonth.Text = "MonthName"
    Me.txtScheduleMonth.Top = 0.4166665!
    Me.txtScheduleMonth.Visible = False
    Me.txtScheduleMonth.Width = 0.75!
    '
    'Line738
    '
    Me.Line738.Height = 0!
    Me.Line738.Left = 0.625!
    Me.Line738.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line738.LineWeight = 0!
    Me.Line738.Name = "Line738"
    Me.Line738.Tag = ""
    Me.Line738.Top = 0.7916666!
    Me.Line738.Width = 4.083333!
    Me.Line738.X1 = 0.625!
    Me.Line738.X2 = 4.708333!
    Me.Line738.Y1 = 0.7916666!
    Me.Line738.Y2 = 0.7916666!
    '
    'Line739
    '
    Me.Line739.Height = 0!
    Me.Line739.Left = 5.458333!
    Me.Line739.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line739.LineWeight = 0!
    Me.Line739.Name = "Line739"
    Me.Line739.Tag = ""
    Me.Line739.Top = 1.083333!
    Me.Line739.Width = 0.9166665!
    Me.Line739.X1 = 5.458333!
    Me.Line739.X2 = 6.375!
    Me.Line739.Y1 = 1.083333!
    Me.Line739.Y2 = 1.083333!
    '
    'Line740
    '
    Me.Line740.Height = 0!
    Me.Line740.Left = 6.895833!
    Me.Line740.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line740.LineWeight = 0!
    Me.Line740.Name = "Line740"
    Me.Line740.Tag = ""
    Me.Line740.Top = 1.083333!
    Me.Line740.Width = 0.75!
    Me.Line740.X1 = 6.895833!
    Me.Line740.X2 = 7.645833!
    Me.Line740.Y1 = 1.083333!
    Me.Line740.Y2 = 1.083333!
    '
    'Line741
    '
    Me.Line741.Height = 0!
    Me.Line741.Left = 8.875!
    Me.Line741.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line741.LineWeight = 0!
    Me.Line741.Name = "Line741"
    Me.Line741.Tag = ""
    Me.Line741.Top = 1.083333!
    Me.Line741.Width = 1.083334!
    Me.Line741.X1 = 8.875!
    Me.Line741.X2 = 9.958334!
    Me.Line741.Y1 = 1.083333!
    Me.Line741.Y2 = 1.083333!
    '
    'Line743
    '
    Me.Line743.Height = 0!
    Me.Line743.Left = 7.0!
    Me.Line743.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line743.LineWeight = 0!
    Me.Line743.Name = "Line743"
    Me.Line743.Tag = ""
    Me.Line743.Top = 0.7916666!
    Me.Line743.Width = 2.958332!
    Me.Line743.X1 = 7.0!
    Me.Line743.X2 = 9.958332!
    Me.Line743.Y1 = 0.7916666!
    Me.Line743.Y2 = 0.7916666!
    '
    'Line745
    '
    Me.Line745.Height = 0!
    Me.Line745.Left = 1.125!
    Me.Line745.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Line745.LineWeight = 0!
    Me.Line745.Name = "Line745"
    Me.Line745.Tag = ""
    Me.Line745.Top = 1.083333!
    Me.Line745.Width = 3.583333!
    Me.Line745.X1 = 1.125!
    Me.Line745.X2 = 4.708333!
    Me.Line745.Y1 = 1.083333!
    Me.Line745.Y2 = 1.083333!
    '
    'Text587
    '
    Me.Text587.DataField = "EligibilityStatus"
    Me.Text587.Height = 0.2083333!
    Me.Text587.Left = 8.833332!
    Me.Text587.Name = "Text587"
    Me.Text587.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-cha" & _
        "r-set: 1; ddo-wrap-mode: nowrap"
    Me.Text587.Tag = ""
    Me.Text587.Text = "EligibilityStatus"
    Me.Text587.Top = 0.8958333!
    Me.Text587.Width = 1.125!
    '
    'AttendanceSheetReport_TALNOZO
    '
    Me.MasterReport = False
    ChildDS.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Shared\recent_patch.mdb"
    ChildDS.SQL = "Select * from [qrptTimeSheet_Default]"
    Me.DataSource = ChildDS
    Me.PageSettings.Margins.Bottom = 0.166!
    Me.PageSettings.Margins.Left = 0.5!
    Me.PageSettings.Margins.Right = 0.45!
    Me.PageSettings.Margins.Top = 0.25!
    Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
    Me.PageSettings.PaperHeight = 11.0!
    Me.PageSettings.PaperWidth = 8.5!
    Me.PrintWidth = 10.04167!
    Me.Script = resources.GetString("$this.Script")
    Me.Sections.Add(Me.PageHeaderSection)
    Me.Sections.Add(Me.SortByLastNameHeader)
    Me.Sections.Add(Me.SortByFirstNameHeader)
    Me.Sections.Add(Me.ProviderNameHeader)
    Me.Sections.Add(Me.ProviderIDGroupHeader)
    Me.Sections.Add(Me.ChildLastNameHeader)
    Me.Sections.Add(Me.ChildFirstNameHeader)
    Me.Sections.Add(Me.ScheduleIDHeader)
    Me.Sections.Add(Me.ScheduleYearHeader)
    Me.Sections.Add(Me.ScheduleMonthHeader)
    Me.Sections.Add(Me.Detail1)
    Me.Sections.Add(Me.GroupFooter2)
    Me.Sections.Add(Me.GroupFooter4)
    Me.Sections.Add(Me.GroupFooter3)
    Me.Sections.Add(Me.GroupFooter9)
    Me.Sections.Add(Me.GroupFooter8)
    Me.Sections.Add(Me.GroupFooter1)
    Me.Sections.Add(Me.GroupFooter7)
    Me.Sections.Add(Me.GroupFooter6)
    Me.Sections.Add(Me.GroupFooter5)
    Me.Sections.Add(Me.PageFooterSection)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: " & _
                "10pt; color: Black; ddo-char-set: 204", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                "lic", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
    CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtRowCounter, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chkboxLunch, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label611, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label615, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text678, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblHeaderTitle, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text674, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label676, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label681, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text492, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label487, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text488, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label670, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text671, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label586, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtScheduleYear, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtScheduleMonth, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text587, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Friend WithEvents txtDayOfMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Line688 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line690 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line694 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line695 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line696 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line697 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line707 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line708 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line709 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line710 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line711 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line714 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line717 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Line722 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents ProviderIDGroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents ScheduleMonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents Line700 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label614 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line594 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label607 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label608 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label610 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label611 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label613 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label615 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line620 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line621 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line624 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line626 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label616 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line698 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line699 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line701 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line703 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line704 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label609 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents chkboxLunch As GrapeCity.ActiveReports.SectionReportModel.CheckBox
  Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents GroupFooter4 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents txtRowCounter As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents SortByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents GroupFooter5 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents GroupFooter6 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents GroupFooter7 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents ChildLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents GroupFooter8 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents ChildFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents GroupFooter9 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents Text678 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents lblHeaderTitle As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Text674 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label676 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label681 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Text492 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label493 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label487 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Text488 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label670 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Text671 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label586 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents txtScheduleYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtScheduleMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Line738 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line739 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line740 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line741 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line743 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line745 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Text587 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
