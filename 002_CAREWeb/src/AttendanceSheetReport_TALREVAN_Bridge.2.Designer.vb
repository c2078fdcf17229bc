Partial Public Class AttendanceSheetReport_TALREVAN_Bridge
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_TALREVAN_Bridge))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.shadingBox = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtDayOfMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line631 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape6 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape7 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblHoliday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label693 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line482 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text448 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label612 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtReceivedBy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line603 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line622 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line626 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line476 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.rMaxWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text446 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.vMaxWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBarcode = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.txtDiv2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.txtProgramDisplayCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTimeSheetID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label543 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label547 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.chkVariable = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.chkPremiumRate = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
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
        Me.TimeSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TimeSheeIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label693, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rMaxWeeklyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vMaxWeeklyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiv2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramDisplayCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeSheetID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label543, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label547, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = false
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.shadingBox, Me.txtDayOfMonth, Me.TextBox4, Me.Label3, Me.txtHasService, Me.txtCalendarDate, Me.Line415, Me.Line417, Me.Line420, Me.Line422, Me.Line630, Me.Line631, Me.Line11, Me.Shape6, Me.Shape7, Me.lblHoliday})
        Me.Detail.Height = 0.167!
        Me.Detail.KeepTogether = true
        Me.Detail.Name = "Detail"
        '
        'shadingBox
        '
        Me.shadingBox.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.shadingBox.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.shadingBox.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.shadingBox.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.shadingBox.Height = 0.167!
        Me.shadingBox.Left = 0!
        Me.shadingBox.LineWeight = 0!
        Me.shadingBox.Name = "shadingBox"
        Me.shadingBox.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.shadingBox.Tag = ""
        Me.shadingBox.Top = 0!
        Me.shadingBox.Width = 6.632!
        '
        'txtDayOfMonth
        '
        Me.txtDayOfMonth.DataField = "DayOfMonthName"
        Me.txtDayOfMonth.Height = 0.1666667!
        Me.txtDayOfMonth.Left = 0.024!
        Me.txtDayOfMonth.Name = "txtDayOfMonth"
        Me.txtDayOfMonth.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.txtDayOfMonth.Tag = ""
        Me.txtDayOfMonth.Text = "DayOfMonth"
        Me.txtDayOfMonth.Top = 0!
        Me.txtDayOfMonth.Width = 0.341!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "DayOfMonth"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 0.365!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "DayOfMonth"
        Me.TextBox4.Top = 0!
        Me.TextBox4.Width = 0.344!
        '
        'Label3
        '
        Me.Label3.Height = 0.167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.632!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: LightGrey; color: Black; font-family: Times New Roman; font-siz" &
    "e: 8.25pt; font-weight: bold; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = ""
        Me.Label3.Top = 0!
        Me.Label3.Width = 1.305666!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "IsFedHoliday"
        Me.txtHasService.Height = 0.125!
        Me.txtHasService.Left = 5.708333!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0!
        Me.txtHasService.Visible = false
        Me.txtHasService.Width = 0.2286673!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.txtCalendarDate.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.txtCalendarDate.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.txtCalendarDate.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 1.625!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0!
        Me.txtCalendarDate.Visible = false
        Me.txtCalendarDate.Width = 0.5833333!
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
        'Shape6
        '
        Me.Shape6.BackColor = System.Drawing.Color.Gainsboro
        Me.Shape6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Height = 0.167!
        Me.Shape6.Left = 2.268!
        Me.Shape6.LineWeight = 0!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape6.Tag = ""
        Me.Shape6.Top = 0!
        Me.Shape6.Width = 0.7470003!
        '
        'Shape7
        '
        Me.Shape7.BackColor = System.Drawing.Color.Gainsboro
        Me.Shape7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Height = 0.167!
        Me.Shape7.Left = 1.509!
        Me.Shape7.LineWeight = 0!
        Me.Shape7.Name = "Shape7"
        Me.Shape7.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape7.Tag = ""
        Me.Shape7.Top = 0!
        Me.Shape7.Width = 0.7589999!
        '
        'lblHoliday
        '
        Me.lblHoliday.Height = 0.1354167!
        Me.lblHoliday.Left = 0.7500001!
        Me.lblHoliday.Name = "lblHoliday"
        Me.lblHoliday.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.lblHoliday.Tag = ""
        Me.lblHoliday.Text = "Holiday"
        Me.lblHoliday.Top = 0.01579165!
        Me.lblHoliday.Width = 7.177001!
        '
        'ScheduleMonthHeader
        '
        Me.ScheduleMonthHeader.CanGrow = false
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box530, Me.Label2, Me.Label693, Me.Shape1, Me.Line13, Me.Line7, Me.Line482, Me.Label608, Me.Line5, Me.TextBox18, Me.Label25, Me.Label33, Me.Label34, Me.Label35, Me.Label37, Me.Label36, Me.Label38, Me.Label14, Me.Label15, Me.Label13, Me.Label18, Me.Label7, Me.Label1, Me.Label5, Me.Label8, Me.Label9, Me.Text448, Me.Label612, Me.Label10, Me.Label11, Me.txtReceivedBy, Me.Line603, Me.Line622, Me.Line626, Me.Label12, Me.Line6, Me.Line8, Me.Line476, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.Line14, Me.Label16, Me.Label17, Me.Line9, Me.Line16, Me.Label24, Me.rMaxWeeklyHours, Me.Text447, Me.Text446, Me.TextBox9, Me.TextBox10, Me.Label26, Me.TextBox11, Me.Label27, Me.TextBox12, Me.Label28, Me.TextBox13, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.TextBox14, Me.TextBox16, Me.TextBox17, Me.Line37, Me.Label39, Me.vMaxWeeklyHours, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.Line21, Me.Label474, Me.TextBox1, Me.Line2, Me.Line3, Me.Line4, Me.TextBox2, Me.Line15, Me.TextBox3, Me.txtBarcode, Me.txtDiv2, Me.LogoImage, Me.txtProgramDisplayCode, Me.txtTimeSheetID, Me.Label543, Me.Label547, Me.chkVariable, Me.chkPremiumRate})
        Me.ScheduleMonthHeader.DataField = "ReportMonthPart"
        Me.ScheduleMonthHeader.Height = 4.275333!
        Me.ScheduleMonthHeader.KeepTogether = true
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'Label2
        '
        Me.Label2.Height = 0.5320001!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "background-color: Gainsboro; color: Black; font-family: Times New Roman; font-siz" &
    "e: 8.25pt; font-weight: bold; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 0"
        Me.Label2.Tag = ""
        Me.Label2.Text = ""
        Me.Label2.Top = 3.722!
        Me.Label2.Width = 7.927!
        '
        'Label693
        '
        Me.Label693.Height = 0.332417!
        Me.Label693.HyperLink = Nothing
        Me.Label693.Left = 0.042!
        Me.Label693.Name = "Label693"
        Me.Label693.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; vertical-align: middle; ddo-char-set: 0"
        Me.Label693.Tag = ""
        Me.Label693.Text = "Date"
        Me.Label693.Top = 3.733!
        Me.Label693.Width = 0.667!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 1.555!
        Me.Shape1.Left = 0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 2.156!
        Me.Shape1.Width = 7.948!
        '
        'Line13
        '
        Me.Line13.Height = 0.5099999!
        Me.Line13.Left = 6.011!
        Me.Line13.LineWeight = 0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 1.531!
        Me.Line13.Width = 0!
        Me.Line13.X1 = 6.011!
        Me.Line13.X2 = 6.011!
        Me.Line13.Y1 = 1.531!
        Me.Line13.Y2 = 2.041!
        '
        'Line7
        '
        Me.Line7.Height = 0.5099999!
        Me.Line7.Left = 4!
        Me.Line7.LineWeight = 0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 1.531!
        Me.Line7.Width = 0!
        Me.Line7.X1 = 4!
        Me.Line7.X2 = 4!
        Me.Line7.Y1 = 1.531!
        Me.Line7.Y2 = 2.041!
        '
        'Line482
        '
        Me.Line482.Height = 0.5099999!
        Me.Line482.Left = 2!
        Me.Line482.LineWeight = 0!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 1.531!
        Me.Line482.Width = 0!
        Me.Line482.X1 = 2!
        Me.Line482.X2 = 2!
        Me.Line482.Y1 = 1.531!
        Me.Line482.Y2 = 2.041!
        '
        'Label608
        '
        Me.Label608.Height = 0.5312502!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 0.75!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label608.Tag = ""
        Me.Label608.Text = "Time In" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(AM/PM)"
        Me.Label608.Top = 3.73275!
        Me.Label608.Width = 0.7590001!
        '
        'Line5
        '
        Me.Line5.Height = 0.542417!
        Me.Line5.Left = 0.75!
        Me.Line5.LineWeight = 0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 3.721583!
        Me.Line5.Width = 1.192093E-07!
        Me.Line5.X1 = 0.7500001!
        Me.Line5.X2 = 0.75!
        Me.Line5.Y1 = 3.721583!
        Me.Line5.Y2 = 4.264!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "vSunHours"
        Me.TextBox18.Height = 0.1454999!
        Me.TextBox18.Left = 1.209!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "vhrSun"
        Me.TextBox18.Top = 3.157!
        Me.TextBox18.Width = 0.3366663!
        '
        'Label25
        '
        Me.Label25.Height = 0.1251666!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.321!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label25.Tag = ""
        Me.Label25.Text = "SAT"
        Me.Label25.Top = 3.01!
        Me.Label25.Width = 0.3435001!
        '
        'Label33
        '
        Me.Label33.Height = 0.1251666!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 2.978!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "FRI"
        Me.Label33.Top = 3.0105!
        Me.Label33.Width = 0.3435001!
        '
        'Label34
        '
        Me.Label34.Height = 0.1251666!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 2.54!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label34.Tag = ""
        Me.Label34.Text = "THURS"
        Me.Label34.Top = 3.0105!
        Me.Label34.Width = 0.4384999!
        '
        'Label35
        '
        Me.Label35.Height = 0.1251666!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 2.197001!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label35.Tag = ""
        Me.Label35.Text = "WED"
        Me.Label35.Top = 3.0105!
        Me.Label35.Width = 0.3435001!
        '
        'Label37
        '
        Me.Label37.Height = 0.1251666!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 1.853001!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label37.Tag = ""
        Me.Label37.Text = "TUES"
        Me.Label37.Top = 3.0105!
        Me.Label37.Width = 0.3435001!
        '
        'Label36
        '
        Me.Label36.Height = 0.1251666!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 1.509001!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label36.Tag = ""
        Me.Label36.Text = "MON"
        Me.Label36.Top = 3.0105!
        Me.Label36.Width = 0.3435001!
        '
        'Label38
        '
        Me.Label38.Height = 0.1251666!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 1.165!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label38.Tag = ""
        Me.Label38.Text = "SUN"
        Me.Label38.Top = 3.0105!
        Me.Label38.Width = 0.3435001!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Provider Information:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label14.Top = 2.156!
        Me.Label14.Width = 1.75!
        '
        'Label15
        '
        Me.Label15.Height = 0.1666667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.032001!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Resource Parent Information:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label15.Top = 2.156!
        Me.Label15.Width = 1.864!
        '
        'Label13
        '
        Me.Label13.Height = 0.1983336!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-size: " &
    "6.75pt; font-weight: bold; text-align: center"
        Me.Label13.Tag = ""
        Me.Label13.Text = "CARE INFORMATION"
        Me.Label13.Top = 1.958!
        Me.Label13.Width = 7.938!
        '
        'Label18
        '
        Me.Label18.Height = 0.337!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: center; ddo-char-set: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "ATTENDANCE SIGN IN/OUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Child care attendance to be completed daily with exact times"
        Me.Label18.Top = 3.343!
        Me.Label18.Width = 7.938!
        '
        'Label7
        '
        Me.Label7.Height = 0.5310003!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.778!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; vertical-align: middle; ddo-char-set: 0"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Comments" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label7.Top = 3.733!
        Me.Label7.Width = 2.854!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.04200006!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Child Name"
        Me.Label1.Top = 1.531!
        Me.Label1.Width = 1.823!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.061!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label5.Tag = ""
        Me.Label5.Text = "DOB"
        Me.Label5.Top = 1.531!
        Me.Label5.Width = 1.751!
        '
        'Label8
        '
        Me.Label8.Height = 0.167!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.041!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Attendance Month"
        Me.Label8.Top = 1.531!
        Me.Label8.Width = 1.751!
        '
        'Label9
        '
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 6.052001!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Attendance Year"
        Me.Label9.Top = 1.531!
        Me.Label9.Width = 1.751!
        '
        'Text448
        '
        Me.Text448.DataField = "ChildName"
        Me.Text448.Height = 0.205!
        Me.Text448.Left = 0!
        Me.Text448.Name = "Text448"
        Me.Text448.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text448.Tag = ""
        Me.Text448.Text = "ChildName"
        Me.Text448.Top = 1.753!
        Me.Text448.Width = 1.941!
        '
        'Label612
        '
        Me.Label612.Height = 0.5419173!
        Me.Label612.HyperLink = Nothing
        Me.Label612.Left = 6.632!
        Me.Label612.Name = "Label612"
        Me.Label612.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center; ddo-char-set: 1"
        Me.Label612.Tag = ""
        Me.Label612.Text = "OFFICE USE ONLY"
        Me.Label612.Top = 3.722083!
        Me.Label612.Width = 1.305!
        '
        'Label10
        '
        Me.Label10.Height = 0.520583!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 1.509!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label10.Tag = ""
        Me.Label10.Text = "School Drop-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "off Time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(AM/PM)"
        Me.Label10.Top = 3.733!
        Me.Label10.Width = 0.7589999!
        '
        'Label11
        '
        Me.Label11.Height = 0.5424173!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 2.268!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label11.Tag = ""
        Me.Label11.Text = "School Pick-Up" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(AM/PM)"
        Me.Label11.Top = 3.721583!
        Me.Label11.Width = 0.759!
        '
        'txtReceivedBy
        '
        Me.txtReceivedBy.Height = 0.2083333!
        Me.txtReceivedBy.Left = 0!
        Me.txtReceivedBy.Name = "txtReceivedBy"
        Me.txtReceivedBy.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal" &
    "; text-align: center; ddo-char-set: 1"
        Me.txtReceivedBy.Tag = ""
        Me.txtReceivedBy.Text = "CHILD CARE ATTENDANCE RECORD"
        Me.txtReceivedBy.Top = 1.156!
        Me.txtReceivedBy.Width = 7.948!
        '
        'Line603
        '
        Me.Line603.Height = 0.5319998!
        Me.Line603.Left = 1.509!
        Me.Line603.LineWeight = 0!
        Me.Line603.Name = "Line603"
        Me.Line603.Tag = ""
        Me.Line603.Top = 3.732!
        Me.Line603.Width = 0!
        Me.Line603.X1 = 1.509!
        Me.Line603.X2 = 1.509!
        Me.Line603.Y1 = 3.732!
        Me.Line603.Y2 = 4.264!
        '
        'Line622
        '
        Me.Line622.Height = 0.542417!
        Me.Line622.Left = 2.268!
        Me.Line622.LineWeight = 0!
        Me.Line622.Name = "Line622"
        Me.Line622.Tag = ""
        Me.Line622.Top = 3.721583!
        Me.Line622.Width = 0!
        Me.Line622.X1 = 2.268!
        Me.Line622.X2 = 2.268!
        Me.Line622.Y1 = 3.721583!
        Me.Line622.Y2 = 4.264!
        '
        'Line626
        '
        Me.Line626.Height = 0.5420001!
        Me.Line626.Left = 7.948!
        Me.Line626.LineWeight = 0!
        Me.Line626.Name = "Line626"
        Me.Line626.Tag = ""
        Me.Line626.Top = 3.722!
        Me.Line626.Width = 0!
        Me.Line626.X1 = 7.948!
        Me.Line626.X2 = 7.948!
        Me.Line626.Y1 = 3.722!
        Me.Line626.Y2 = 4.264!
        '
        'Label12
        '
        Me.Label12.Height = 0.5424173!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.019!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Time Out" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(AM/PM)"
        Me.Label12.Top = 3.721583!
        Me.Label12.Width = 0.7590005!
        '
        'Line6
        '
        Me.Line6.Height = 0.5420001!
        Me.Line6.Left = 3.778!
        Me.Line6.LineWeight = 0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 3.722!
        Me.Line6.Width = 0!
        Me.Line6.X1 = 3.778!
        Me.Line6.X2 = 3.778!
        Me.Line6.Y1 = 3.722!
        Me.Line6.Y2 = 4.264!
        '
        'Line8
        '
        Me.Line8.Height = 0.5420001!
        Me.Line8.Left = 3.015!
        Me.Line8.LineWeight = 0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 3.722!
        Me.Line8.Width = 0!
        Me.Line8.X1 = 3.015!
        Me.Line8.X2 = 3.015!
        Me.Line8.Y1 = 3.722!
        Me.Line8.Y2 = 4.264!
        '
        'Line476
        '
        Me.Line476.Height = 0.0002499819!
        Me.Line476.Left = 0!
        Me.Line476.LineWeight = 0!
        Me.Line476.Name = "Line476"
        Me.Line476.Tag = ""
        Me.Line476.Top = 1.73975!
        Me.Line476.Width = 7.937!
        Me.Line476.X1 = 0!
        Me.Line476.X2 = 7.937!
        Me.Line476.Y1 = 1.74!
        Me.Line476.Y2 = 1.73975!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "BirthDate"
        Me.TextBox6.Height = 0.205!
        Me.TextBox6.Left = 2.083!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "BirthDate"
        Me.TextBox6.Top = 1.753!
        Me.TextBox6.Width = 1.729!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "ReportMonth"
        Me.TextBox7.Height = 0.205!
        Me.TextBox7.Left = 4.063!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "ReportMonth"
        Me.TextBox7.Top = 1.753!
        Me.TextBox7.Width = 1.729!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "ReportYearPart"
        Me.TextBox8.Height = 0.205!
        Me.TextBox8.Left = 6.052001!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "Report Year"
        Me.TextBox8.Top = 1.753!
        Me.TextBox8.Width = 1.729!
        '
        'Line14
        '
        Me.Line14.Height = 1.187!
        Me.Line14.Left = 4!
        Me.Line14.LineWeight = 0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 2.156!
        Me.Line14.Width = 0!
        Me.Line14.X1 = 4!
        Me.Line14.X2 = 4!
        Me.Line14.Y1 = 2.156!
        Me.Line14.Y2 = 3.343!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Non-School: Approval Schedule" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label16.Top = 2.794!
        Me.Label16.Width = 1.792!
        '
        'Label17
        '
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.032001!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left; ddo-char-set: 0"
        Me.Label17.Tag = ""
        Me.Label17.Text = "School: Approval Schedule" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17.Top = 2.794!
        Me.Label17.Width = 1.864!
        '
        'Line9
        '
        Me.Line9.Height = 0.0002499819!
        Me.Line9.Left = 0!
        Me.Line9.LineWeight = 0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.95775!
        Me.Line9.Width = 7.937!
        Me.Line9.X1 = 0!
        Me.Line9.X2 = 7.937!
        Me.Line9.Y1 = 1.958!
        Me.Line9.Y2 = 1.95775!
        '
        'Line16
        '
        Me.Line16.Height = 0.0002498627!
        Me.Line16.Left = 0!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 3.34275!
        Me.Line16.Width = 7.937!
        Me.Line16.X1 = 0!
        Me.Line16.X2 = 7.937!
        Me.Line16.Y1 = 3.343!
        Me.Line16.Y2 = 3.34275!
        '
        'Label24
        '
        Me.Label24.Height = 0.167!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 6.514!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Max Hours:"
        Me.Label24.Top = 2.794!
        Me.Label24.Width = 0.619!
        '
        'rMaxWeeklyHours
        '
        Me.rMaxWeeklyHours.DataField = "rWeeklyHours"
        Me.rMaxWeeklyHours.Height = 0.167!
        Me.rMaxWeeklyHours.Left = 7.133!
        Me.rMaxWeeklyHours.Name = "rMaxWeeklyHours"
        Me.rMaxWeeklyHours.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal;" &
    " text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.rMaxWeeklyHours.Tag = ""
        Me.rMaxWeeklyHours.Text = "rMaxWeeklyHours"
        Me.rMaxWeeklyHours.Top = 2.794!
        Me.rMaxWeeklyHours.Width = 0.5019999!
        '
        'Text447
        '
        Me.Text447.DataField = "ProviderNameFormatted"
        Me.Text447.Height = 0.167!
        Me.Text447.Left = 0.252!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text447.Tag = ""
        Me.Text447.Text = "ProviderName"
        Me.Text447.Top = 2.323!
        Me.Text447.Width = 3.602!
        '
        'Text446
        '
        Me.Text446.DataField = "ProviderAddress"
        Me.Text446.Height = 0.1666667!
        Me.Text446.Left = 0.252!
        Me.Text446.Name = "Text446"
        Me.Text446.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text446.Tag = ""
        Me.Text446.Text = "ProviderAddress"
        Me.Text446.Top = 2.49!
        Me.Text446.Width = 3.602!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "FamilyName"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 4.292!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "FamilyName"
        Me.TextBox9.Top = 2.323!
        Me.TextBox9.Width = 3.602001!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "rSatHours"
        Me.TextBox10.Height = 0.1450001!
        Me.TextBox10.Left = 7.302001!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "RhrSat"
        Me.TextBox10.Top = 3.1555!
        Me.TextBox10.Width = 0.321667!
        '
        'Label26
        '
        Me.Label26.Height = 0.1251666!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 7.301!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label26.Tag = ""
        Me.Label26.Text = "SAT"
        Me.Label26.Top = 3.0095!
        Me.Label26.Width = 0.3435001!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "rFriHours"
        Me.TextBox11.Height = 0.1454999!
        Me.TextBox11.Left = 6.958!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "RhrFr"
        Me.TextBox11.Top = 3.156!
        Me.TextBox11.Width = 0.3439999!
        '
        'Label27
        '
        Me.Label27.Height = 0.1251666!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 6.958!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label27.Tag = ""
        Me.Label27.Text = "FRI"
        Me.Label27.Top = 3.01!
        Me.Label27.Width = 0.3435001!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "rThuHours"
        Me.TextBox12.Height = 0.1460001!
        Me.TextBox12.Left = 6.52!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "RhrTh"
        Me.TextBox12.Top = 3.1555!
        Me.TextBox12.Width = 0.4416668!
        '
        'Label28
        '
        Me.Label28.Height = 0.1251666!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 6.52!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label28.Tag = ""
        Me.Label28.Text = "THURS"
        Me.Label28.Top = 3.01!
        Me.Label28.Width = 0.4384999!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "rWedHours"
        Me.TextBox13.Height = 0.1454999!
        Me.TextBox13.Left = 6.177001!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "RhrWed"
        Me.TextBox13.Top = 3.156!
        Me.TextBox13.Width = 0.3366663!
        '
        'Label29
        '
        Me.Label29.Height = 0.1251666!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 6.177001!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label29.Tag = ""
        Me.Label29.Text = "WED"
        Me.Label29.Top = 3.01!
        Me.Label29.Width = 0.3435001!
        '
        'Label30
        '
        Me.Label30.Height = 0.1251666!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 5.489!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label30.Tag = ""
        Me.Label30.Text = "MON"
        Me.Label30.Top = 3.01!
        Me.Label30.Width = 0.3435001!
        '
        'Label31
        '
        Me.Label31.Height = 0.1251666!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 5.833!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label31.Tag = ""
        Me.Label31.Text = "TUES"
        Me.Label31.Top = 3.01!
        Me.Label31.Width = 0.3435001!
        '
        'Label32
        '
        Me.Label32.Height = 0.1251666!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 5.145!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "SUN"
        Me.Label32.Top = 3.01!
        Me.Label32.Width = 0.3435001!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "rTueHours"
        Me.TextBox14.Height = 0.1454999!
        Me.TextBox14.Left = 5.832!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "RhrTues"
        Me.TextBox14.Top = 3.1555!
        Me.TextBox14.Width = 0.3366663!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "rMonHours"
        Me.TextBox16.Height = 0.1454999!
        Me.TextBox16.Left = 5.488!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "RhrMon"
        Me.TextBox16.Top = 3.1555!
        Me.TextBox16.Width = 0.3366663!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "rSunHours"
        Me.TextBox17.Height = 0.1454999!
        Me.TextBox17.Left = 5.152!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "RhrSun"
        Me.TextBox17.Top = 3.1555!
        Me.TextBox17.Width = 0.3366663!
        '
        'Line37
        '
        Me.Line37.Height = 0.0004718304!
        Me.Line37.Left = 5.145!
        Me.Line37.LineWeight = 1!
        Me.Line37.Name = "Line37"
        Me.Line37.Tag = ""
        Me.Line37.Top = 3.135528!
        Me.Line37.Width = 2.507!
        Me.Line37.X1 = 5.145!
        Me.Line37.X2 = 7.652!
        Me.Line37.Y1 = 3.136!
        Me.Line37.Y2 = 3.135528!
        '
        'Label39
        '
        Me.Label39.Height = 0.167!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 2.781!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Max Hours:"
        Me.Label39.Top = 2.794!
        Me.Label39.Width = 0.5710001!
        '
        'vMaxWeeklyHours
        '
        Me.vMaxWeeklyHours.DataField = "vWeeklyHours"
        Me.vMaxWeeklyHours.Height = 0.167!
        Me.vMaxWeeklyHours.Left = 3.352!
        Me.vMaxWeeklyHours.Name = "vMaxWeeklyHours"
        Me.vMaxWeeklyHours.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal;" &
    " text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.vMaxWeeklyHours.Tag = ""
        Me.vMaxWeeklyHours.Text = "vMaxWeeklyHours"
        Me.vMaxWeeklyHours.Top = 2.794!
        Me.vMaxWeeklyHours.Width = 0.5019996!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "vSatHours"
        Me.TextBox19.Height = 0.1450001!
        Me.TextBox19.Left = 3.359!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "vhrSat"
        Me.TextBox19.Top = 3.157!
        Me.TextBox19.Width = 0.321667!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "vFriHours"
        Me.TextBox20.Height = 0.1454999!
        Me.TextBox20.Left = 3.015001!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "vhrFr"
        Me.TextBox20.Top = 3.157501!
        Me.TextBox20.Width = 0.3439999!
        '
        'TextBox21
        '
        Me.TextBox21.DataField = "vThuHours"
        Me.TextBox21.Height = 0.1460001!
        Me.TextBox21.Left = 2.577!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.TextBox21.Tag = ""
        Me.TextBox21.Text = "vhrTh"
        Me.TextBox21.Top = 3.157!
        Me.TextBox21.Width = 0.4416668!
        '
        'TextBox22
        '
        Me.TextBox22.DataField = "vWedHours"
        Me.TextBox22.Height = 0.1454999!
        Me.TextBox22.Left = 2.234!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = "vhrWed"
        Me.TextBox22.Top = 3.157501!
        Me.TextBox22.Width = 0.3366663!
        '
        'TextBox23
        '
        Me.TextBox23.DataField = "vTueHours"
        Me.TextBox23.Height = 0.1454999!
        Me.TextBox23.Left = 1.889!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = "vhrTues"
        Me.TextBox23.Top = 3.157!
        Me.TextBox23.Width = 0.3366663!
        '
        'TextBox24
        '
        Me.TextBox24.DataField = "vMonHours"
        Me.TextBox24.Height = 0.1454999!
        Me.TextBox24.Left = 1.545!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "vhrMon"
        Me.TextBox24.Top = 3.157!
        Me.TextBox24.Width = 0.3366663!
        '
        'Line21
        '
        Me.Line21.Height = 0.0004720688!
        Me.Line21.Left = 1.165!
        Me.Line21.LineWeight = 1!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 3.156528!
        Me.Line21.Width = 2.507!
        Me.Line21.X1 = 1.165!
        Me.Line21.X2 = 3.672!
        Me.Line21.Y1 = 3.157!
        Me.Line21.Y2 = 3.156528!
        '
        'Label474
        '
        Me.Label474.Height = 0.375!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = 6.169!
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t; ddo-char-set: 1"
        Me.Label474.Tag = ""
        Me.Label474.Text = "Emergency Child Care Bridge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Programs"
        Me.Label474.Top = 1.156!
        Me.Label474.Width = 1.768!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "FamilyPhone"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 4.292!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Family Phone"
        Me.TextBox1.Top = 2.627!
        Me.TextBox1.Width = 3.602!
        '
        'Line2
        '
        Me.Line2.Height = 0.8759999!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 3.388!
        Me.Line2.Width = 0!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 0!
        Me.Line2.Y1 = 3.388!
        Me.Line2.Y2 = 4.264!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 4.264!
        Me.Line3.Width = 7.948!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 7.948!
        Me.Line3.Y1 = 4.264!
        Me.Line3.Y2 = 4.264!
        '
        'Line4
        '
        Me.Line4.Height = 0.552!
        Me.Line4.Left = 6.632!
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 3.712!
        Me.Line4.Width = 0!
        Me.Line4.X1 = 6.632!
        Me.Line4.X2 = 6.632!
        Me.Line4.Y1 = 3.712!
        Me.Line4.Y2 = 4.264!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "=[FamilyAddress1] + "" "" + [FamilyAddress2] + "", "" + [FamilyCity] + "", "" + [Fami" &
    "lyState]+ "", "" + [FamilyZipCode]"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 4.292!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "=[FamilyAddress1] + "" "" + [FamilyAddress2] + "" "" + [FamilyCity] + "" "" + [FamilyZipCo" &
    "de]"
        Me.TextBox2.Top = 2.49!
        Me.TextBox2.Width = 3.602!
        '
        'Line15
        '
        Me.Line15.Height = 0.0002498627!
        Me.Line15.Left = 0!
        Me.Line15.LineWeight = 0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 2.79375!
        Me.Line15.Width = 7.937!
        Me.Line15.X1 = 0!
        Me.Line15.X2 = 7.937!
        Me.Line15.Y1 = 2.794!
        Me.Line15.Y2 = 2.79375!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ProviderPhoneFormatted"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 0.252!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Provider Phone"
        Me.TextBox3.Top = 2.627!
        Me.TextBox3.Width = 3.602!
        '
        'txtBarcode
        '
        Me.txtBarcode.CheckSumEnabled = False
        Me.txtBarcode.DataField = "Barcode"
        Me.txtBarcode.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtBarcode.Height = 0.6756945!
        Me.txtBarcode.Left = 7.105!
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.QuietZoneBottom = 0!
        Me.txtBarcode.QuietZoneLeft = 0!
        Me.txtBarcode.QuietZoneRight = 0!
        Me.txtBarcode.QuietZoneTop = 0!
        Me.txtBarcode.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.DataMatrix
        Me.txtBarcode.Text = "Barcode1"
        Me.txtBarcode.Top = 0.354!
        Me.txtBarcode.Width = 0.6756945!
        '
        'txtDiv2
        '
        Me.txtDiv2.DataField = "Div2"
        Me.txtDiv2.Height = 0.3220001!
        Me.txtDiv2.Left = 5.926002!
        Me.txtDiv2.Name = "txtDiv2"
        Me.txtDiv2.Style = "background-color: White; color: Black; font-size: 20.25pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 0"
        Me.txtDiv2.Tag = ""
        Me.txtDiv2.Text = "Div2"
        Me.txtDiv2.Top = 0.354!
        Me.txtDiv2.Width = 1.094!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.958!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.06599987!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.323!
        Me.LogoImage.Width = 1.875!
        '
        'txtProgramDisplayCode
        '
        Me.txtProgramDisplayCode.CanGrow = false
        Me.txtProgramDisplayCode.DataField = "DisplayCode"
        Me.txtProgramDisplayCode.Height = 0.3220001!
        Me.txtProgramDisplayCode.Left = 1.941!
        Me.txtProgramDisplayCode.MultiLine = false
        Me.txtProgramDisplayCode.Name = "txtProgramDisplayCode"
        Me.txtProgramDisplayCode.Style = "background-color: White; color: Black; font-size: 16pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProgramDisplayCode.Tag = ""
        Me.txtProgramDisplayCode.Text = "DisplayCode"
        Me.txtProgramDisplayCode.Top = 0.323!
        Me.txtProgramDisplayCode.Width = 1.094!
        '
        'txtTimeSheetID
        '
        Me.txtTimeSheetID.DataField = "TimeSheetID"
        Me.txtTimeSheetID.Height = 0.1666667!
        Me.txtTimeSheetID.Left = 5.291!
        Me.txtTimeSheetID.Name = "txtTimeSheetID"
        Me.txtTimeSheetID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 10pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.txtTimeSheetID.Tag = ""
        Me.txtTimeSheetID.Text = "TimeSheetID"
        Me.txtTimeSheetID.Top = 0.882!
        Me.txtTimeSheetID.Width = 1.729!
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.6250002!
        Me.Box530.Left = 0!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 1.531!
        Me.Box530.Width = 7.948!
        '
        'Label543
        '
        Me.Label543.Height = 0.1555556!
        Me.Label543.HyperLink = Nothing
        Me.Label543.Left = 6.920001!
        Me.Label543.Name = "Label543"
        Me.Label543.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label543.Tag = ""
        Me.Label543.Text = "Variable"
        Me.Label543.Top = 3.91!
        Me.Label543.Width = 0.9170833!
        '
        'Label547
        '
        Me.Label547.Height = 0.15625!
        Me.Label547.HyperLink = Nothing
        Me.Label547.Left = 6.923084!
        Me.Label547.Name = "Label547"
        Me.Label547.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label547.Tag = ""
        Me.Label547.Text = "Premium"
        Me.Label547.Top = 4.10775!
        Me.Label547.Width = 0.5625!
        '
        'chkVariable
        '
        Me.chkVariable.Height = 0.114!
        Me.chkVariable.Left = 6.757083!
        Me.chkVariable.Name = "chkVariable"
        Me.chkVariable.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.chkVariable.Style = GrapeCity.ActiveReports.SectionReportModel.ShapeType.Ellipse
        Me.chkVariable.Top = 3.92275!
        Me.chkVariable.Width = 0.118!
        '
        'chkPremiumRate
        '
        Me.chkPremiumRate.Height = 0.114!
        Me.chkPremiumRate.Left = 6.756696!
        Me.chkPremiumRate.Name = "chkPremiumRate"
        Me.chkPremiumRate.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.chkPremiumRate.Style = GrapeCity.ActiveReports.SectionReportModel.ShapeType.Ellipse
        Me.chkPremiumRate.Top = 4.108!
        Me.chkPremiumRate.Width = 0.118!
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.Label19, Me.Label22, Me.Label20, Me.Label21, Me.Line12, Me.Line17, Me.Line18, Me.Shape4, Me.Line20, Me.Label23, Me.Line19, Me.Line1, Me.Label4, Me.Shape3})
        Me.ScheduleMonthFooter.Height = 1.293334!
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        Me.ScheduleMonthFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.768372E-07!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Provider  Full Signature:"
        Me.Label6.Top = 0.8330001!
        Me.Label6.Width = 2.521!
        '
        'Label19
        '
        Me.Label19.Height = 0.1666667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.477318E-07!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Resource Parent Full Signature:"
        Me.Label19.Top = 0.5840001!
        Me.Label19.Width = 2.486!
        '
        'Label22
        '
        Me.Label22.Height = 0.2190001!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.Label22.Tag = ""
        Me.Label22.Text = "I certify under penalty of perjury that child care services as recorded on this at" &
    "tendance record have been provided." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label22.Top = 0.282!
        Me.Label22.Width = 7.636001!
        '
        'Label20
        '
        Me.Label20.Height = 0.1666667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 5.087!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Date:"
        Me.Label20.Top = 0.5840001!
        Me.Label20.Width = 2.521!
        '
        'Label21
        '
        Me.Label21.Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.087!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Date:"
        Me.Label21.Top = 0.8330001!
        Me.Label21.Width = 2.486!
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
        'Line17
        '
        Me.Line17.Height = 0.0002498925!
        Me.Line17.Left = 0!
        Me.Line17.LineWeight = 0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 0.1677501!
        Me.Line17.Width = 7.937!
        Me.Line17.X1 = 0!
        Me.Line17.X2 = 7.937!
        Me.Line17.Y1 = 0.168!
        Me.Line17.Y2 = 0.1677501!
        '
        'Line18
        '
        Me.Line18.Height = 0.0002498031!
        Me.Line18.Left = 0.011!
        Me.Line18.LineWeight = 0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 0.5007502!
        Me.Line18.Width = 7.937!
        Me.Line18.X1 = 0.011!
        Me.Line18.X2 = 7.948!
        Me.Line18.Y1 = 0.501!
        Me.Line18.Y2 = 0.5007502!
        '
        'Shape4
        '
        Me.Shape4.BackColor = System.Drawing.Color.LightGray
        Me.Shape4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Height = 0.25!
        Me.Shape4.Left = 7.450581E-09!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Tag = ""
        Me.Shape4.Top = 0!
        Me.Shape4.Width = 7.948!
        '
        'Line20
        '
        Me.Line20.Height = 0.499!
        Me.Line20.Left = 5!
        Me.Line20.LineWeight = 0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.501!
        Me.Line20.Width = 0!
        Me.Line20.X1 = 5!
        Me.Line20.X2 = 5!
        Me.Line20.Y1 = 0.501!
        Me.Line20.Y2 = 1!
        '
        'Label23
        '
        Me.Label23.Height = 0.176!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 2.687!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label23.Tag = ""
        Me.Label23.Text = "ATTENDANCE CERTIFICATION"
        Me.Label23.Top = 0.042!
        Me.Label23.Width = 2.521!
        '
        'Line19
        '
        Me.Line19.Height = 0.0002498627!
        Me.Line19.Left = 0!
        Me.Line19.LineWeight = 0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.7607501!
        Me.Line19.Width = 7.937!
        Me.Line19.X1 = 0!
        Me.Line19.X2 = 7.937!
        Me.Line19.Y1 = 0.761!
        Me.Line19.Y2 = 0.7607501!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0!
        Me.Line1.Width = 7.937!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.937!
        Me.Line1.Y1 = 0!
        Me.Line1.Y2 = 0!
        '
        'Label4
        '
        Me.Label4.Height = 0.2190001!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.066!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "All services provided shall be invoiced within 60 days of the last day of the mont" &
    "h for which services were rendered."
        Me.Label4.Top = 1!
        Me.Label4.Width = 7.828001!
        '
        'Shape3
        '
        Me.Shape3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Height = 1!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Tag = ""
        Me.Shape3.Top = 0!
        Me.Shape3.Width = 7.948!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = false
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.299833!
        Me.ProviderIDHeader.KeepTogether = true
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
        Me.ProviderIDFooter.Visible = false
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
        Me.ScheduleYearHeader.DataField = "ReportYearPart"
        Me.ScheduleYearHeader.Height = 0!
        Me.ScheduleYearHeader.Name = "ScheduleYearHeader"
        '
        'ScheduleYearFooter
        '
        Me.ScheduleYearFooter.Height = 0!
        Me.ScheduleYearFooter.Name = "ScheduleYearFooter"
        '
        'TimeSheetIDHeader
        '
        Me.TimeSheetIDHeader.DataField = "TimeSheetID"
        Me.TimeSheetIDHeader.Height = 0!
        Me.TimeSheetIDHeader.Name = "TimeSheetIDHeader"
        '
        'TimeSheeIDFooter
        '
        Me.TimeSheeIDFooter.Height = 0!
        Me.TimeSheeIDFooter.Name = "TimeSheeIDFooter"
        '
        'AttendanceSheetReport_TALREVAN_Bridge
        '
        Me.MasterReport = false
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_Default]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.1!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.1!
        Me.PageSettings.Margins.Top = 0.1!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.948334!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.TimeSheetIDHeader)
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: " &
            "10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label693, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rMaxWeeklyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vMaxWeeklyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiv2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramDisplayCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeSheetID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label543, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label547, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
