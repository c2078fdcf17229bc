Partial Public Class AttendanceSheetReport_ZenvoTra
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_ZenvoTra))
        Dim Ole1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text425 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line622 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line624 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line625 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line627 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line628 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line629 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line637 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.AttendanceSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBirthDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box507 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label589 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label593 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label511 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label518 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line631 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line632 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line634 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line635 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line633 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.txtCityZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label184 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label185 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label187 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line218 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.AttendanceSheetIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label542 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line597 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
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
        Me.ProgramNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Text425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box325, Me.Text425, Me.txtCalendarDate, Me.txtHasService, Me.Line622, Me.Line624, Me.Line625, Me.Line627, Me.Line628, Me.Line629, Me.Line637, Me.Line3})
        Me.Detail.Height = 0.18!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.18!
        Me.Box325.Left = CType(0!, Single)
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0!
        Me.Box325.Width = 8.0!
        '
        'Text425
        '
        Me.Text425.DataField = "DayOfWeek"
        Me.Text425.Height = 0.156!
        Me.Text425.Left = CType(0.5840001!, Single)
        Me.Text425.Name = "Text425"
        Me.Text425.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Text425.Tag = ""
        Me.Text425.Text = "DayOfWeek"
        Me.Text425.Top = 0!
        Me.Text425.Width = 0.3020833!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "CalendarDay"
        Me.txtCalendarDate.Height = 0.1455833!
        Me.txtCalendarDate.Left = CType(0!, Single)
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.OutputFormat = resources.GetString("txtCalendarDate.OutputFormat")
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDay"
        Me.txtCalendarDate.Top = 0.01!
        Me.txtCalendarDate.Width = 0.5!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.1770833!
        Me.txtHasService.Left = CType(5.583!, Single)
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-" &
    "align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.012!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'Line622
        '
        Me.Line622.Height = 0.18!
        Me.Line622.Left = CType(7.229001!, Single)
        Me.Line622.LineWeight = 0!
        Me.Line622.Name = "Line622"
        Me.Line622.Tag = ""
        Me.Line622.Top = 0!
        Me.Line622.Width = 0!
        Me.Line622.X1 = 7.229001!
        Me.Line622.X2 = 7.229001!
        Me.Line622.Y1 = 0!
        Me.Line622.Y2 = 0.18!
        '
        'Line624
        '
        Me.Line624.Height = 0.18!
        Me.Line624.Left = CType(5.323!, Single)
        Me.Line624.LineWeight = 0!
        Me.Line624.Name = "Line624"
        Me.Line624.Tag = ""
        Me.Line624.Top = 0!
        Me.Line624.Width = 0!
        Me.Line624.X1 = 5.323!
        Me.Line624.X2 = 5.323!
        Me.Line624.Y1 = 0!
        Me.Line624.Y2 = 0.18!
        '
        'Line625
        '
        Me.Line625.Height = 0.18!
        Me.Line625.Left = CType(4.385!, Single)
        Me.Line625.LineWeight = 0!
        Me.Line625.Name = "Line625"
        Me.Line625.Tag = ""
        Me.Line625.Top = 0!
        Me.Line625.Width = 0!
        Me.Line625.X1 = 4.385!
        Me.Line625.X2 = 4.385!
        Me.Line625.Y1 = 0!
        Me.Line625.Y2 = 0.18!
        '
        'Line627
        '
        Me.Line627.Height = 0.18!
        Me.Line627.Left = CType(1.0!, Single)
        Me.Line627.LineWeight = 0!
        Me.Line627.Name = "Line627"
        Me.Line627.Tag = ""
        Me.Line627.Top = 0!
        Me.Line627.Width = 0.0003329515!
        Me.Line627.X1 = 1.0!
        Me.Line627.X2 = 1.000333!
        Me.Line627.Y1 = 0!
        Me.Line627.Y2 = 0.18!
        '
        'Line628
        '
        Me.Line628.Height = 0.18!
        Me.Line628.Left = CType(1.885!, Single)
        Me.Line628.LineWeight = 0!
        Me.Line628.Name = "Line628"
        Me.Line628.Tag = ""
        Me.Line628.Top = 0!
        Me.Line628.Width = 0!
        Me.Line628.X1 = 1.885!
        Me.Line628.X2 = 1.885!
        Me.Line628.Y1 = 0!
        Me.Line628.Y2 = 0.18!
        '
        'Line629
        '
        Me.Line629.Height = 0.18!
        Me.Line629.Left = CType(0.542!, Single)
        Me.Line629.LineWeight = 0!
        Me.Line629.Name = "Line629"
        Me.Line629.Tag = ""
        Me.Line629.Top = 0!
        Me.Line629.Width = 1.192093E-07!
        Me.Line629.X1 = 0.542!
        Me.Line629.X2 = 0.5420001!
        Me.Line629.Y1 = 0!
        Me.Line629.Y2 = 0.18!
        '
        'Line637
        '
        Me.Line637.Height = 0.1661389!
        Me.Line637.Left = CType(8.0!, Single)
        Me.Line637.LineWeight = 0!
        Me.Line637.Name = "Line637"
        Me.Line637.Tag = ""
        Me.Line637.Top = 0!
        Me.Line637.Width = 0!
        Me.Line637.X1 = 8.0!
        Me.Line637.X2 = 8.0!
        Me.Line637.Y1 = 0!
        Me.Line637.Y2 = 0.1661389!
        '
        'Line3
        '
        Me.Line3.Height = 0.18!
        Me.Line3.Left = CType(3.083!, Single)
        Me.Line3.LineWeight = 0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0!
        Me.Line3.Width = 0!
        Me.Line3.X1 = 3.083!
        Me.Line3.X2 = 3.083!
        Me.Line3.Y1 = 0!
        Me.Line3.Y2 = 0.18!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 3.0!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = CType(0.16!, Single)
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
        Me.Text760.Left = CType(0.16!, Single)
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
        Me.Text761.Left = CType(0.16!, Single)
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
        Me.ProviderIDFooter.Height = 0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'AttendanceSheetIDHeader
        '
        Me.AttendanceSheetIDHeader.CanGrow = False
        Me.AttendanceSheetIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text574, Me.txtProgramCode, Me.TextBox3, Me.txtBirthDate, Me.TextBox6, Me.Box507, Me.Label3, Me.Label589, Me.Label593, Me.Label510, Me.Label511, Me.Label518, Me.Line630, Me.Line631, Me.Line632, Me.Line634, Me.Line635, Me.Label1, Me.Line1, Me.Label2, Me.Line633, Me.Label4, Me.LogoImage, Me.Label474, Me.Label7, Me.Text575, Me.Label8, Me.TextBox1, Me.Text86, Me.Barcode1, Me.txtCityZip, Me.txtProvider, Me.txtProviderAddress, Me.Label19, Me.txtProviderType, Me.Label106, Me.Label53, Me.Label114, Me.Label183, Me.Label184, Me.Label185, Me.Label187, Me.txtProviderID, Me.Label190, Me.TextBox4, Me.Label9, Me.TextBox5, Me.Label10, Me.Label25, Me.TextBox7, Me.Line218, Me.Label26, Me.TextBox8, Me.Label27, Me.TextBox9, Me.Line4, Me.Line2, Me.Label5, Me.txtHeader, Me.Shape3})
        Me.AttendanceSheetIDHeader.DataField = "TimeSheetID"
        Me.AttendanceSheetIDHeader.Height = 2.594833!
        Me.AttendanceSheetIDHeader.KeepTogether = True
        Me.AttendanceSheetIDHeader.Name = "AttendanceSheetIDHeader"
        '
        'Text574
        '
        Me.Text574.DataField = "AgencyCityStateZip"
        Me.Text574.Height = 0.1666667!
        Me.Text574.Left = CType(0!, Single)
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text574.Tag = ""
        Me.Text574.Text = "=FixCityStateZip([AgencyCity],[AgencyState],[AgencyZipCode])"
        Me.Text574.Top = 0.761!
        Me.Text574.Width = 4.01!
        '
        'txtProgramCode
        '
        Me.txtProgramCode.DataField = "ProgramDisplay"
        Me.txtProgramCode.Height = 0.208!
        Me.txtProgramCode.Left = CType(5.47!, Single)
        Me.txtProgramCode.Name = "txtProgramCode"
        Me.txtProgramCode.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left"
        Me.txtProgramCode.Tag = ""
        Me.txtProgramCode.Text = "ProgramCode"
        Me.txtProgramCode.Top = 1.822!
        Me.txtProgramCode.Width = 1.186!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "FamilyName"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = CType(5.47!, Single)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "FamilyName"
        Me.TextBox3.Top = 1.621417!
        Me.TextBox3.Width = 1.454001!
        '
        'txtBirthDate
        '
        Me.txtBirthDate.DataField = "BirthDate"
        Me.txtBirthDate.Height = 0.1666667!
        Me.txtBirthDate.Left = CType(5.47!, Single)
        Me.txtBirthDate.Name = "txtBirthDate"
        Me.txtBirthDate.OutputFormat = resources.GetString("txtBirthDate.OutputFormat")
        Me.txtBirthDate.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left"
        Me.txtBirthDate.Tag = ""
        Me.txtBirthDate.Text = "Birth Date"
        Me.txtBirthDate.Top = 1.454083!
        Me.txtBirthDate.Width = 1.454001!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "ChildName"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = CType(5.47!, Single)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "ChildName"
        Me.TextBox6.Top = 1.29!
        Me.TextBox6.Width = 1.454001!
        '
        'Box507
        '
        Me.Box507.BackColor = System.Drawing.Color.Gainsboro
        Me.Box507.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Height = 0.45!
        Me.Box507.Left = CType(0!, Single)
        Me.Box507.Name = "Box507"
        Me.Box507.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box507.Tag = ""
        Me.Box507.Top = 2.134!
        Me.Box507.Width = 8.0!
        '
        'Label3
        '
        Me.Label3.Height = 0.2086672!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = CType(1.938!, Single)
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "TIME IN"
        Me.Label3.Top = 2.36!
        Me.Label3.Width = 1.104!
        '
        'Label589
        '
        Me.Label589.Height = 0.208667!
        Me.Label589.HyperLink = Nothing
        Me.Label589.Left = CType(3.083!, Single)
        Me.Label589.Name = "Label589"
        Me.Label589.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label589.Tag = ""
        Me.Label589.Text = "TIME OUT"
        Me.Label589.Top = 2.36!
        Me.Label589.Width = 1.25!
        '
        'Label593
        '
        Me.Label593.Height = 0.3296668!
        Me.Label593.HyperLink = Nothing
        Me.Label593.Left = CType(5.376!, Single)
        Me.Label593.Name = "Label593"
        Me.Label593.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Label593.Tag = ""
        Me.Label593.Text = "REASON FOR " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ABSENCE"
        Me.Label593.Top = 2.186!
        Me.Label593.Width = 1.801416!
        '
        'Label510
        '
        Me.Label510.Height = 0.2680002!
        Me.Label510.HyperLink = Nothing
        Me.Label510.Left = CType(0.5939999!, Single)
        Me.Label510.Name = "Label510"
        Me.Label510.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Label510.Tag = ""
        Me.Label510.Text = "DAY"
        Me.Label510.Top = 2.188!
        Me.Label510.Width = 0.406!
        '
        'Label511
        '
        Me.Label511.Height = 0.2083333!
        Me.Label511.HyperLink = Nothing
        Me.Label511.Left = CType(0.02099991!, Single)
        Me.Label511.Name = "Label511"
        Me.Label511.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Label511.Tag = ""
        Me.Label511.Text = "DATE"
        Me.Label511.Top = 2.188!
        Me.Label511.Width = 0.5208333!
        '
        'Label518
        '
        Me.Label518.Height = 0.3280002!
        Me.Label518.HyperLink = Nothing
        Me.Label518.Left = CType(1.041!, Single)
        Me.Label518.Name = "Label518"
        Me.Label518.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Label518.Tag = ""
        Me.Label518.Text = "ACTUAL TIME IN"
        Me.Label518.Top = 2.188!
        Me.Label518.Width = 0.844!
        '
        'Line630
        '
        Me.Line630.Height = 0.4349999!
        Me.Line630.Left = CType(7.228001!, Single)
        Me.Line630.LineWeight = 0!
        Me.Line630.Name = "Line630"
        Me.Line630.Tag = ""
        Me.Line630.Top = 2.134!
        Me.Line630.Width = 0.0009989738!
        Me.Line630.X1 = 7.229!
        Me.Line630.X2 = 7.228001!
        Me.Line630.Y1 = 2.134!
        Me.Line630.Y2 = 2.569!
        '
        'Line631
        '
        Me.Line631.Height = 0.4349999!
        Me.Line631.Left = CType(4.385!, Single)
        Me.Line631.LineWeight = 0!
        Me.Line631.Name = "Line631"
        Me.Line631.Tag = ""
        Me.Line631.Top = 2.134!
        Me.Line631.Width = 0!
        Me.Line631.X1 = 4.385!
        Me.Line631.X2 = 4.385!
        Me.Line631.Y1 = 2.134!
        Me.Line631.Y2 = 2.569!
        '
        'Line632
        '
        Me.Line632.Height = 0.4349999!
        Me.Line632.Left = CType(0.5420001!, Single)
        Me.Line632.LineWeight = 0!
        Me.Line632.Name = "Line632"
        Me.Line632.Tag = ""
        Me.Line632.Top = 2.134!
        Me.Line632.Width = 0!
        Me.Line632.X1 = 0.5420001!
        Me.Line632.X2 = 0.5420001!
        Me.Line632.Y1 = 2.134!
        Me.Line632.Y2 = 2.569!
        '
        'Line634
        '
        Me.Line634.Height = 0.2090001!
        Me.Line634.Left = CType(3.083!, Single)
        Me.Line634.LineWeight = 0!
        Me.Line634.Name = "Line634"
        Me.Line634.Tag = ""
        Me.Line634.Top = 2.36!
        Me.Line634.Width = 0!
        Me.Line634.X1 = 3.083!
        Me.Line634.X2 = 3.083!
        Me.Line634.Y1 = 2.36!
        Me.Line634.Y2 = 2.569!
        '
        'Line635
        '
        Me.Line635.Height = 0.4349999!
        Me.Line635.Left = CType(1.0!, Single)
        Me.Line635.LineWeight = 0!
        Me.Line635.Name = "Line635"
        Me.Line635.Tag = ""
        Me.Line635.Top = 2.134!
        Me.Line635.Width = 0!
        Me.Line635.X1 = 1.0!
        Me.Line635.X2 = 1.0!
        Me.Line635.Y1 = 2.134!
        Me.Line635.Y2 = 2.569!
        '
        'Label1
        '
        Me.Label1.Height = 0.3306668!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = CType(4.459!, Single)
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "ACTUAL TIME OUT"
        Me.Label1.Top = 2.188!
        Me.Label1.Width = 0.8536663!
        '
        'Line1
        '
        Me.Line1.Height = 0.4349999!
        Me.Line1.Left = CType(5.323!, Single)
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 2.134!
        Me.Line1.Width = 0!
        Me.Line1.X1 = 5.323!
        Me.Line1.X2 = 5.323!
        Me.Line1.Y1 = 2.134!
        Me.Line1.Y2 = 2.569!
        '
        'Label2
        '
        Me.Label2.Height = 0.3326669!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = CType(7.278!, Single)
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "AGENCY USE ONLY"
        Me.Label2.Top = 2.186!
        Me.Label2.Width = 0.6879997!
        '
        'Line633
        '
        Me.Line633.Height = 0.4349999!
        Me.Line633.Left = CType(1.885!, Single)
        Me.Line633.LineWeight = 0!
        Me.Line633.Name = "Line633"
        Me.Line633.Tag = ""
        Me.Line633.Top = 2.134!
        Me.Line633.Width = 0!
        Me.Line633.X1 = 1.885!
        Me.Line633.X2 = 1.885!
        Me.Line633.Y1 = 2.134!
        Me.Line633.Y2 = 2.569!
        '
        'Label4
        '
        Me.Label4.Height = 0.2099999!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = CType(1.938!, Single)
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "PROVIDER"
        Me.Label4.Top = 2.186!
        Me.Label4.Width = 2.395!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.522!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = CType(0!, Single)
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0!
        Me.LogoImage.Width = 1.303!
        '
        'Label474
        '
        Me.Label474.Height = 0.1666667!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = CType(4.74!, Single)
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label474.Tag = ""
        Me.Label474.Text = "TELEPHONE NUMBER:"
        Me.Label474.Top = 0.594!
        Me.Label474.Width = 1.916!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = CType(0!, Single)
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "MAILING ADDRESS:"
        Me.Label7.Top = 0.594!
        Me.Label7.Width = 1.407!
        '
        'Text575
        '
        Me.Text575.DataField = "AgencyPhone"
        Me.Text575.Height = 0.1666667!
        Me.Text575.Left = CType(6.656!, Single)
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right; ddo-char-set: 1"
        Me.Text575.Tag = ""
        Me.Text575.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.Text575.Top = 0.594!
        Me.Text575.Width = 1.323333!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = CType(4.74!, Single)
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label8.Tag = ""
        Me.Label8.Text = "FAX NUMBER:"
        Me.Label8.Top = 0.761!
        Me.Label8.Width = 1.916!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "AgencyFaxNumber"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = CType(6.656!, Single)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.TextBox1.Top = 0.7609999!
        Me.TextBox1.Width = 1.343333!
        '
        'Text86
        '
        Me.Text86.DataField = "TimeSheetID"
        Me.Text86.Height = 0.1666667!
        Me.Text86.Left = CType(6.508!, Single)
        Me.Text86.Name = "Text86"
        Me.Text86.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.Text86.Tag = ""
        Me.Text86.Text = "TimeSheetID"
        Me.Text86.Top = 0.053!
        Me.Text86.Width = 1.458084!
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "Barcode"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.146!
        Me.Barcode1.Left = CType(6.508!, Single)
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0!
        Me.Barcode1.QuietZoneLeft = 0!
        Me.Barcode1.QuietZoneRight = 0!
        Me.Barcode1.QuietZoneTop = 0!
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.251!
        Me.Barcode1.Width = 1.458!
        '
        'txtCityZip
        '
        Me.txtCityZip.DataField = "ProviderCityStateZip"
        Me.txtCityZip.Height = 0.1666667!
        Me.txtCityZip.Left = CType(1.063!, Single)
        Me.txtCityZip.Name = "txtCityZip"
        Me.txtCityZip.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtCityZip.Tag = ""
        Me.txtCityZip.Text = "CityStateZip"
        Me.txtCityZip.Top = 1.799333!
        Me.txtCityZip.Width = 1.614305!
        '
        'txtProvider
        '
        Me.txtProvider.DataField = "ProviderName"
        Me.txtProvider.Height = 0.1666667!
        Me.txtProvider.Left = CType(1.063!, Single)
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = "ProviderName"
        Me.txtProvider.Top = 1.466!
        Me.txtProvider.Width = 1.614!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "ProviderAddress"
        Me.txtProviderAddress.Height = 0.1666667!
        Me.txtProviderAddress.Left = CType(1.063!, Single)
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "Address1"
        Me.txtProviderAddress.Top = 1.632666!
        Me.txtProviderAddress.Width = 1.615!
        '
        'Label19
        '
        Me.Label19.Height = 0.1666667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = CType(4.625999!, Single)
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Parent's Name"
        Me.Label19.Top = 1.635!
        Me.Label19.Width = 0.8440012!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderType"
        Me.txtProviderType.Height = 0.1666667!
        Me.txtProviderType.Left = CType(1.063!, Single)
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderType"
        Me.txtProviderType.Top = 1.967083!
        Me.txtProviderType.Width = 3.499!
        '
        'Label106
        '
        Me.Label106.Height = 0.1890001!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = CType(0!, Single)
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label106.Tag = ""
        Me.Label106.Text = "Care Type:"
        Me.Label106.Top = 1.934!
        Me.Label106.Width = 1.063!
        '
        'Label53
        '
        Me.Label53.Height = 0.208!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = CType(4.625999!, Single)
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Pseudo Code"
        Me.Label53.Top = 1.822!
        Me.Label53.Width = 0.8440012!
        '
        'Label114
        '
        Me.Label114.Height = 0.1659722!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = CType(4.625999!, Single)
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label114.Tag = ""
        Me.Label114.Text = "Child's Name"
        Me.Label114.Top = 1.301!
        Me.Label114.Width = 0.8440012!
        '
        'Label183
        '
        Me.Label183.Height = 0.1659722!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = CType(0!, Single)
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label183.Tag = ""
        Me.Label183.Text = "Provider:"
        Me.Label183.Top = 1.466!
        Me.Label183.Width = 1.063!
        '
        'Label184
        '
        Me.Label184.Height = 0.1659722!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = CType(0!, Single)
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label184.Tag = ""
        Me.Label184.Text = "Address:"
        Me.Label184.Top = 1.632666!
        Me.Label184.Width = 1.063!
        '
        'Label185
        '
        Me.Label185.Height = 0.1659722!
        Me.Label185.HyperLink = Nothing
        Me.Label185.Left = CType(0!, Single)
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label185.Tag = ""
        Me.Label185.Text = ""
        Me.Label185.Top = 1.799333!
        Me.Label185.Width = 1.063!
        '
        'Label187
        '
        Me.Label187.Height = 0.1666667!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = CType(4.625999!, Single)
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label187.Tag = ""
        Me.Label187.Text = "Child's DOB"
        Me.Label187.Top = 1.467666!
        Me.Label187.Width = 0.8440012!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "AddressCode"
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = CType(3.688!, Single)
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "AddressCode"
        Me.txtProviderID.Top = 1.303!
        Me.txtProviderID.Width = 0.9379999!
        '
        'Label190
        '
        Me.Label190.Height = 0.1666667!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = CType(2.74!, Single)
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label190.Tag = ""
        Me.Label190.Text = "Address Code:"
        Me.Label190.Top = 1.303!
        Me.Label190.Width = 0.9271662!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "ProviderAPID"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = CType(1.062833!, Single)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "ProviderAPID"
        Me.TextBox4.Top = 1.301!
        Me.TextBox4.Width = 1.427167!
        '
        'Label9
        '
        Me.Label9.Height = 0.1659722!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = CType(0!, Single)
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Vendor Number:"
        Me.Label9.Top = 1.301!
        Me.Label9.Width = 1.062833!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "ProviderPhone"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = CType(3.688!, Single)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "ProviderPhone"
        Me.TextBox5.Top = 1.801!
        Me.TextBox5.Width = 0.9379996!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = CType(2.74!, Single)
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Provider Phone:"
        Me.Label10.Top = 1.801!
        Me.Label10.Width = 0.9280002!
        '
        'Label25
        '
        Me.Label25.Height = 0.1666667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = CType(2.74!, Single)
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Provider ID:"
        Me.Label25.Top = 1.465!
        Me.Label25.Width = 0.9271665!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "ProviderID"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = CType(3.688!, Single)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "ProviderID"
        Me.TextBox7.Top = 1.465!
        Me.TextBox7.Width = 0.938!
        '
        'Line218
        '
        Me.Line218.Height = 0.820333!
        Me.Line218.Left = CType(4.625999!, Single)
        Me.Line218.LineWeight = 0!
        Me.Line218.Name = "Line218"
        Me.Line218.Tag = ""
        Me.Line218.Top = 1.303!
        Me.Line218.Width = 9.536743E-07!
        Me.Line218.X1 = 4.626!
        Me.Line218.X2 = 4.625999!
        Me.Line218.Y1 = 1.303!
        Me.Line218.Y2 = 2.123333!
        '
        'Label26
        '
        Me.Label26.Height = 0.1666667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = CType(6.924!, Single)
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Child ID:"
        Me.Label26.Top = 1.303!
        Me.Label26.Width = 0.5730007!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "ChildID"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = CType(7.497!, Single)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "ChildID"
        Me.TextBox8.Top = 1.303!
        Me.TextBox8.Width = 0.4689994!
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = CType(6.924!, Single)
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Fam ID:"
        Me.Label27.Top = 1.635!
        Me.Label27.Width = 0.5730003!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "FamilyID"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = CType(7.497!, Single)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "FamilyID"
        Me.TextBox9.Top = 1.635!
        Me.TextBox9.Width = 0.4689989!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = CType(4.625999!, Single)
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 1.799!
        Me.Line4.Width = 3.340003!
        Me.Line4.X1 = 4.625999!
        Me.Line4.X2 = 7.966002!
        Me.Line4.Y1 = 1.799!
        Me.Line4.Y2 = 1.799!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = CType(1.885!, Single)
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 2.36!
        Me.Line2.Width = 2.5!
        Me.Line2.X1 = 1.885!
        Me.Line2.X2 = 4.385!
        Me.Line2.Y1 = 2.36!
        Me.Line2.Y2 = 2.36!
        '
        'Label5
        '
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = CType(0!, Single)
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Family Support Services"
        Me.Label5.Top = 0.928!
        Me.Label5.Width = 4.01!
        '
        'txtHeader
        '
        Me.txtHeader.Height = 0.205!
        Me.txtHeader.Left = CType(0!, Single)
        Me.txtHeader.Name = "txtHeader"
        Me.txtHeader.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center; ddo-char-set: 1"
        Me.txtHeader.Tag = ""
        Me.txtHeader.Text = "ATTENDANCE SHEET"
        Me.txtHeader.Top = 1.071!
        Me.txtHeader.Width = 8.0!
        '
        'Shape3
        '
        Me.Shape3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Height = 0.831!
        Me.Shape3.Left = CType(0!, Single)
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Tag = ""
        Me.Shape3.Top = 1.303!
        Me.Shape3.Width = 8.0!
        '
        'AttendanceSheetIDFooter
        '
        Me.AttendanceSheetIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label14, Me.Label15, Me.Label13, Me.Label539, Me.Label542, Me.Label540, Me.Label541, Me.Label11, Me.Label12, Me.Line597, Me.Label18, Me.Label20, Me.Label24, Me.Line6, Me.Line5, Me.Line7, Me.Line537, Me.Line538, Me.Label22, Me.Label16, Me.Label17, Me.Label21, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Label23, Me.Line13, Me.Line12, Me.Line14, Me.Line15, Me.Shape1, Me.Shape2})
        Me.AttendanceSheetIDFooter.Height = 2.584002!
        Me.AttendanceSheetIDFooter.KeepTogether = True
        Me.AttendanceSheetIDFooter.Name = "AttendanceSheetIDFooter"
        Me.AttendanceSheetIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label14
        '
        Me.Label14.Height = 0.167!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = CType(0!, Single)
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: Gainsboro; color: White; font-family: Times New Roman; font-size" &
    ": 8pt; font-weight: bold; text-align: center"
        Me.Label14.Tag = ""
        Me.Label14.Text = ""
        Me.Label14.Top = 1.76!
        Me.Label14.Width = 8.011!
        '
        'Label15
        '
        Me.Label15.Height = 0.1669998!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = CType(7.450581E-09!, Single)
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = "AGENCY OFFICE USE ONLY"
        Me.Label15.Top = 1.76!
        Me.Label15.Width = 7.99975!
        '
        'Label13
        '
        Me.Label13.Height = 0.6880001!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = CType(0.008!, Single)
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label13.Tag = ""
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.Top = 0.655!
        Me.Label13.Width = 7.958001!
        '
        'Label539
        '
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = CType(0.05266709!, Single)
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; " &
    "text-align: left"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Parent Signature"
        Me.Label539.Top = 1.561!
        Me.Label539.Width = 1.25!
        '
        'Label542
        '
        Me.Label542.Height = 0.1666667!
        Me.Label542.HyperLink = Nothing
        Me.Label542.Left = CType(7.41725!, Single)
        Me.Label542.Name = "Label542"
        Me.Label542.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; " &
    "text-align: right"
        Me.Label542.Tag = ""
        Me.Label542.Text = "Date"
        Me.Label542.Top = 1.561!
        Me.Label542.Width = 0.5!
        '
        'Label540
        '
        Me.Label540.Height = 0.1666667!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = CType(3.386!, Single)
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; " &
    "text-align: right"
        Me.Label540.Tag = ""
        Me.Label540.Text = "Date"
        Me.Label540.Top = 1.561!
        Me.Label540.Width = 0.4583333!
        '
        'Label541
        '
        Me.Label541.Height = 0.1666667!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = CType(4.125583!, Single)
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; " &
    "text-align: left"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Provider Signature"
        Me.Label541.Top = 1.561!
        Me.Label541.Width = 1.25!
        '
        'Label11
        '
        Me.Label11.Height = 0.146!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = CType(0!, Single)
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: Black; color: White; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: bold; text-align: center"
        Me.Label11.Tag = ""
        Me.Label11.Text = ""
        Me.Label11.Top = 0!
        Me.Label11.Width = 8.011001!
        '
        'Label12
        '
        Me.Label12.Height = 0.219!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = CType(0!, Single)
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: White; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label12.Tag = ""
        Me.Label12.Text = "PROVIDER USE ONLY: INVOICE FOR THIS CHILD"
        Me.Label12.Top = 0!
        Me.Label12.Width = 8.0!
        '
        'Line597
        '
        Me.Line597.Height = 0!
        Me.Line597.Left = CType(0!, Single)
        Me.Line597.LineWeight = 3.0!
        Me.Line597.Name = "Line597"
        Me.Line597.Tag = ""
        Me.Line597.Top = 0!
        Me.Line597.Width = 8.0!
        Me.Line597.X1 = 0!
        Me.Line597.X2 = 8.0!
        Me.Line597.Y1 = 0!
        Me.Line597.Y2 = 0!
        '
        'Label18
        '
        Me.Label18.Height = 0.1659722!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = CType(0.0002498627!, Single)
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "OTHER FEES IF APPLICABLE:"
        Me.Label18.Top = 0.3220001!
        Me.Label18.Width = 2.05375!
        '
        'Label20
        '
        Me.Label20.Height = 0.1659722!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = CType(0.0002498627!, Single)
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "TOTAL AMOUNT:"
        Me.Label20.Top = 0.4886662!
        Me.Label20.Width = 2.05375!
        '
        'Label24
        '
        Me.Label24.Height = 0.1659722!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = CType(1.117587E-07!, Single)
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label24.Tag = ""
        Me.Label24.Text = "AMOUNT:"
        Me.Label24.Top = 0.157!
        Me.Label24.Width = 2.054!
        '
        'Line6
        '
        Me.Line6.Height = 0.003000081!
        Me.Line6.Left = CType(1.192093E-07!, Single)
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.488!
        Me.Line6.Width = 7.979001!
        Me.Line6.X1 = 1.192093E-07!
        Me.Line6.X2 = 7.979001!
        Me.Line6.Y1 = 0.4910001!
        Me.Line6.Y2 = 0.488!
        '
        'Line5
        '
        Me.Line5.Height = 0.001000017!
        Me.Line5.Left = CType(0!, Single)
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.322!
        Me.Line5.Width = 7.979001!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 7.979001!
        Me.Line5.Y1 = 0.322!
        Me.Line5.Y2 = 0.323!
        '
        'Line7
        '
        Me.Line7.Height = 0.509!
        Me.Line7.Left = CType(2.054!, Single)
        Me.Line7.LineWeight = 0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.157!
        Me.Line7.Width = 0!
        Me.Line7.X1 = 2.054!
        Me.Line7.X2 = 2.054!
        Me.Line7.Y1 = 0.157!
        Me.Line7.Y2 = 0.666!
        '
        'Line537
        '
        Me.Line537.Height = 0!
        Me.Line537.Left = CType(0.052!, Single)
        Me.Line537.LineWeight = 0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 1.561!
        Me.Line537.Width = 3.8125!
        Me.Line537.X1 = 0.052!
        Me.Line537.X2 = 3.8645!
        Me.Line537.Y1 = 1.561!
        Me.Line537.Y2 = 1.561!
        '
        'Line538
        '
        Me.Line538.Height = 0!
        Me.Line538.Left = CType(4.104082!, Single)
        Me.Line538.LineWeight = 0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 1.561!
        Me.Line538.Width = 3.8125!
        Me.Line538.X1 = 4.104082!
        Me.Line538.X2 = 7.916582!
        Me.Line538.Y1 = 1.561!
        Me.Line538.Y2 = 1.561!
        '
        'Label22
        '
        Me.Label22.Height = 0.148333!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = CType(4.3335!, Single)
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label22.Tag = ""
        Me.Label22.Text = "TECH"
        Me.Label22.Top = 2.424667!
        Me.Label22.Width = 0.552!
        '
        'Label16
        '
        Me.Label16.Height = 0.1659722!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = CType(4.33375!, Single)
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "OTHER FEES "
        Me.Label16.Top = 2.091667!
        Me.Label16.Width = 1.13675!
        '
        'Label17
        '
        Me.Label17.Height = 0.1659722!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = CType(4.33375!, Single)
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "TOTAL PAID"
        Me.Label17.Top = 2.258333!
        Me.Label17.Width = 1.13675!
        '
        'Label21
        '
        Me.Label21.Height = 0.1659722!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = CType(4.3335!, Single)
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label21.Tag = ""
        Me.Label21.Text = "PAYMENT AMOUNT"
        Me.Label21.Top = 1.926667!
        Me.Label21.Width = 1.137!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = CType(4.3335!, Single)
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 2.258667!
        Me.Line8.Width = 3.666!
        Me.Line8.X1 = 4.3335!
        Me.Line8.X2 = 7.9995!
        Me.Line8.Y1 = 2.258667!
        Me.Line8.Y2 = 2.258667!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = CType(4.3335!, Single)
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 2.092667!
        Me.Line9.Width = 3.666!
        Me.Line9.X1 = 4.3335!
        Me.Line9.X2 = 7.9995!
        Me.Line9.Y1 = 2.092667!
        Me.Line9.Y2 = 2.092667!
        '
        'Line10
        '
        Me.Line10.Height = 0.646333!
        Me.Line10.Left = CType(4.3335!, Single)
        Me.Line10.LineWeight = 0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 1.926667!
        Me.Line10.Width = 0.0005002022!
        Me.Line10.X1 = 4.3335!
        Me.Line10.X2 = 4.334!
        Me.Line10.Y1 = 1.926667!
        Me.Line10.Y2 = 2.573!
        '
        'Line11
        '
        Me.Line11.Height = 0.0009999275!
        Me.Line11.Left = CType(0!, Single)
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 1.927!
        Me.Line11.Width = 7.999001!
        Me.Line11.X1 = 0!
        Me.Line11.X2 = 7.999001!
        Me.Line11.Y1 = 1.927!
        Me.Line11.Y2 = 1.928!
        '
        'Label23
        '
        Me.Label23.Height = 0.148333!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = CType(5.4705!, Single)
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "background-color: Gainsboro; color: Black; font-size: 10pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = "DATE"
        Me.Label23.Top = 2.424667!
        Me.Label23.Width = 0.7290002!
        '
        'Line13
        '
        Me.Line13.Height = 0.646333!
        Me.Line13.Left = CType(5.47!, Single)
        Me.Line13.LineWeight = 0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 1.926667!
        Me.Line13.Width = 0.0005002022!
        Me.Line13.X1 = 5.4705!
        Me.Line13.X2 = 5.47!
        Me.Line13.Y1 = 1.926667!
        Me.Line13.Y2 = 2.573!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = CType(4.3335!, Single)
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 2.424667!
        Me.Line12.Width = 3.666!
        Me.Line12.X1 = 4.3335!
        Me.Line12.X2 = 7.9995!
        Me.Line12.Y1 = 2.424667!
        Me.Line12.Y2 = 2.424667!
        '
        'Line14
        '
        Me.Line14.Height = 0.1473329!
        Me.Line14.Left = CType(4.885!, Single)
        Me.Line14.LineWeight = 0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 2.425667!
        Me.Line14.Width = 0.0009999275!
        Me.Line14.X1 = 4.886!
        Me.Line14.X2 = 4.885!
        Me.Line14.Y1 = 2.425667!
        Me.Line14.Y2 = 2.573!
        '
        'Line15
        '
        Me.Line15.Height = 0.1470008!
        Me.Line15.Left = CType(6.199!, Single)
        Me.Line15.LineWeight = 0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 2.426!
        Me.Line15.Width = 0!
        Me.Line15.X1 = 6.199!
        Me.Line15.X2 = 6.199!
        Me.Line15.Y1 = 2.426!
        Me.Line15.Y2 = 2.573001!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.509!
        Me.Shape1.Left = CType(0.0002498627!, Single)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.146!
        Me.Shape1.Width = 7.99975!
        '
        'Shape2
        '
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.813!
        Me.Shape2.Left = CType(0!, Single)
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 1.76!
        Me.Shape2.Width = 7.99975!
        '
        'SortByLastNameHeader
        '
        Me.SortByLastNameHeader.DataField = "SortByLastName"
        Me.SortByLastNameHeader.Height = 0!
        Me.SortByLastNameHeader.Name = "SortByLastNameHeader"
        Me.SortByLastNameHeader.Visible = False
        '
        'SortByLastNameFooter
        '
        Me.SortByLastNameFooter.Height = 0!
        Me.SortByLastNameFooter.KeepTogether = True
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
        'ProgramNameFooter
        '
        Me.ProgramNameFooter.Height = 0!
        Me.ProgramNameFooter.Name = "ProgramNameFooter"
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
        'ScheduleMonthHeader
        '
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 0!
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Height = 0!
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        '
        'AttendanceSheetReport_ZenvoTra
        '
        Me.MasterReport = False
        Ole1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportDesigner\Documents\CARERepor" &
    "ts2000.mdb"
        Ole1.SQL = "Select * from [qrptTimeSheet_norreVio_CenterBased]"
        Me.DataSource = Ole1
        Me.PageSettings.Margins.Bottom = 0.1!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.1!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.011!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ProgramNameHeader)
        Me.Sections.Add(Me.ScheduleYearHeader)
        Me.Sections.Add(Me.ScheduleMonthHeader)
        Me.Sections.Add(Me.AttendanceSheetIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.AttendanceSheetIDFooter)
        Me.Sections.Add(Me.ScheduleMonthFooter)
        Me.Sections.Add(Me.ScheduleYearFooter)
        Me.Sections.Add(Me.ProgramNameFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-style: normal; text-decoration: none; font-weight" &
            ": normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Text425, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
