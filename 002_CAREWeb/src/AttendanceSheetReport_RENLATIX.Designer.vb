<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_RENLATIX
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer Version 
    'Do not modify it using the code editor.

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceSheetReport_RENLATIX))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text425 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line622 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line624 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line627 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line628 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line629 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line637 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.SortBylastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByFirstnameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.AttendanceSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label581 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label589 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label591 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label511 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label518 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box507 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box478 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label491 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtClassroom = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text461 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text454 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text459 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text452 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text457 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text528 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label464 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label466 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label467 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label468 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text471 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line476 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line477 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line482 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text492 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramDisplay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label496 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line499 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line500 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line501 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line502 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line503 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line504 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line529 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text604 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label605 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line631 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line632 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line633 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line634 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line635 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtLogoFile = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.AttendanceSheetIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.Text425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text461, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text528, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text604, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box325, Me.Text425, Me.txtCalendarDate, Me.txtHasService, Me.Line622, Me.Line624, Me.Line627, Me.Line628, Me.Line629, Me.Line637})
        Me.Detail.Height = 0.1833333!
        Me.Detail.Name = "Detail"
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.187!
        Me.Box325.Left = 0.0!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0.0!
        Me.Box325.Width = 8.0!
        '
        'Text425
        '
        Me.Text425.DataField = "DayOfWeek"
        Me.Text425.Height = 0.1875!
        Me.Text425.Left = 0.02083333!
        Me.Text425.Name = "Text425"
        Me.Text425.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Text425.Tag = ""
        Me.Text425.Text = "DayOfWeek"
        Me.Text425.Top = 0.0!
        Me.Text425.Width = 0.3020833!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1770833!
        Me.txtCalendarDate.Left = 0.3333333!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.OutputFormat = resources.GetString("txtCalendarDate.OutputFormat")
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.01041669!
        Me.txtCalendarDate.Width = 0.5729167!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.1770833!
        Me.txtHasService.Left = 2.291667!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.0!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'Line622
        '
        Me.Line622.Height = 0.187!
        Me.Line622.Left = 5.25!
        Me.Line622.LineWeight = 0.0!
        Me.Line622.Name = "Line622"
        Me.Line622.Tag = ""
        Me.Line622.Top = 0.0!
        Me.Line622.Width = 0.0!
        Me.Line622.X1 = 5.25!
        Me.Line622.X2 = 5.25!
        Me.Line622.Y1 = 0.0!
        Me.Line622.Y2 = 0.187!
        '
        'Line624
        '
        Me.Line624.Height = 0.187!
        Me.Line624.Left = 4.417!
        Me.Line624.LineWeight = 0.0!
        Me.Line624.Name = "Line624"
        Me.Line624.Tag = ""
        Me.Line624.Top = 0.0!
        Me.Line624.Width = 0.0!
        Me.Line624.X1 = 4.417!
        Me.Line624.X2 = 4.417!
        Me.Line624.Y1 = 0.0!
        Me.Line624.Y2 = 0.187!
        '
        'Line627
        '
        Me.Line627.Height = 0.187!
        Me.Line627.Left = 0.9166667!
        Me.Line627.LineWeight = 0.0!
        Me.Line627.Name = "Line627"
        Me.Line627.Tag = ""
        Me.Line627.Top = 0.0!
        Me.Line627.Width = 0.0003334284!
        Me.Line627.X1 = 0.9166667!
        Me.Line627.X2 = 0.9170001!
        Me.Line627.Y1 = 0.0!
        Me.Line627.Y2 = 0.187!
        '
        'Line628
        '
        Me.Line628.Height = 0.187!
        Me.Line628.Left = 2.217!
        Me.Line628.LineWeight = 0.0!
        Me.Line628.Name = "Line628"
        Me.Line628.Tag = ""
        Me.Line628.Top = 0.0!
        Me.Line628.Width = 0.0!
        Me.Line628.X1 = 2.217!
        Me.Line628.X2 = 2.217!
        Me.Line628.Y1 = 0.0!
        Me.Line628.Y2 = 0.187!
        '
        'Line629
        '
        Me.Line629.Height = 0.187!
        Me.Line629.Left = 0.333!
        Me.Line629.LineWeight = 0.0!
        Me.Line629.Name = "Line629"
        Me.Line629.Tag = ""
        Me.Line629.Top = 0.0!
        Me.Line629.Width = 0.0003333092!
        Me.Line629.X1 = 0.3333333!
        Me.Line629.X2 = 0.333!
        Me.Line629.Y1 = 0.0!
        Me.Line629.Y2 = 0.187!
        '
        'Line637
        '
        Me.Line637.Height = 0.187!
        Me.Line637.Left = 8.0!
        Me.Line637.LineWeight = 0.0!
        Me.Line637.Name = "Line637"
        Me.Line637.Tag = ""
        Me.Line637.Top = 0.0!
        Me.Line637.Width = 0.0!
        Me.Line637.X1 = 8.0!
        Me.Line637.X2 = 8.0!
        Me.Line637.Y1 = 0.0!
        Me.Line637.Y2 = 0.187!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'SortBylastNameHeader
        '
        Me.SortBylastNameHeader.DataField = "SortByLastName"
        Me.SortBylastNameHeader.Height = 0.0!
        Me.SortBylastNameHeader.Name = "SortBylastNameHeader"
        Me.SortBylastNameHeader.Visible = False
        '
        'SortByLastNameFooter
        '
        Me.SortByLastNameFooter.Height = 0.0!
        Me.SortByLastNameFooter.Name = "SortByLastNameFooter"
        '
        'SortByFirstnameHeader
        '
        Me.SortByFirstnameHeader.DataField = "SortByFirstName"
        Me.SortByFirstnameHeader.Height = 0.0!
        Me.SortByFirstnameHeader.Name = "SortByFirstnameHeader"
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
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 3.0!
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
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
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
        'ProgramNameHeader
        '
        Me.ProgramNameHeader.DataField = "ProgramName"
        Me.ProgramNameHeader.Height = 0.0!
        Me.ProgramNameHeader.Name = "ProgramNameHeader"
        '
        'ProgramNameFooter
        '
        Me.ProgramNameFooter.Height = 0.0!
        Me.ProgramNameFooter.Name = "ProgramNameFooter"
        '
        'ScheduleMonthHeader
        '
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 0.0!
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Height = 0.0!
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        Me.ScheduleMonthFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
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
        'AttendanceSheetIDHeader
        '
        Me.AttendanceSheetIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label581, Me.Label589, Me.Label591, Me.Label510, Me.Label511, Me.Label518, Me.Box507, Me.Box478, Me.Label491, Me.txtClassroom, Me.Text461, Me.Text454, Me.Text459, Me.Text452, Me.Text457, Me.Box479, Me.Box530, Me.Text442, Me.Text579, Me.Text528, Me.Text575, Me.Text447, Me.txtChildName, Me.txtFamilyName, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Text471, Me.Label472, Me.Label474, Me.Line476, Me.Line477, Me.Label480, Me.Label481, Me.Line482, Me.Label484, Me.Line485, Me.Text492, Me.Label493, Me.Label494, Me.txtProgramDisplay, Me.Label496, Me.Line499, Me.Line500, Me.Line501, Me.Line502, Me.Line503, Me.Line504, Me.Line529, Me.Text573, Me.Text574, Me.Text604, Me.Label605, Me.Line631, Me.Line632, Me.Line633, Me.Line634, Me.Line635, Me.txtLogoFile, Me.LogoImage})
        Me.AttendanceSheetIDHeader.DataField = "TimeSheetID"
        Me.AttendanceSheetIDHeader.Height = 2.052778!
        Me.AttendanceSheetIDHeader.Name = "AttendanceSheetIDHeader"
        '
        'Label581
        '
        Me.Label581.Height = 0.1670001!
        Me.Label581.HyperLink = Nothing
        Me.Label581.Left = 2.217!
        Me.Label581.Name = "Label581"
        Me.Label581.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label581.Tag = ""
        Me.Label581.Text = "Parent's Signature"
        Me.Label581.Top = 1.875!
        Me.Label581.Width = 2.2!
        '
        'Label589
        '
        Me.Label589.Height = 0.1560001!
        Me.Label589.HyperLink = Nothing
        Me.Label589.Left = 4.417!
        Me.Label589.Name = "Label589"
        Me.Label589.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label589.Tag = ""
        Me.Label589.Text = " Time Out"
        Me.Label589.Top = 1.886!
        Me.Label589.Width = 0.5208333!
        '
        'Label591
        '
        Me.Label591.Height = 0.167!
        Me.Label591.HyperLink = Nothing
        Me.Label591.Left = 5.25!
        Me.Label591.Name = "Label591"
        Me.Label591.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label591.Tag = ""
        Me.Label591.Text = "Parent's Signature"
        Me.Label591.Top = 1.875!
        Me.Label591.Width = 2.75!
        '
        'Label510
        '
        Me.Label510.Height = 0.1659999!
        Me.Label510.HyperLink = Nothing
        Me.Label510.Left = 0.0!
        Me.Label510.Name = "Label510"
        Me.Label510.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label510.Tag = ""
        Me.Label510.Text = "Day"
        Me.Label510.Top = 1.876!
        Me.Label510.Width = 0.2916667!
        '
        'Label511
        '
        Me.Label511.Height = 0.1666949!
        Me.Label511.HyperLink = Nothing
        Me.Label511.Left = 0.375!
        Me.Label511.Name = "Label511"
        Me.Label511.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label511.Tag = ""
        Me.Label511.Text = "Date"
        Me.Label511.Top = 1.875305!
        Me.Label511.Width = 0.5208333!
        '
        'Label518
        '
        Me.Label518.Height = 0.1560001!
        Me.Label518.HyperLink = Nothing
        Me.Label518.Left = 1.0!
        Me.Label518.Name = "Label518"
        Me.Label518.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label518.Tag = ""
        Me.Label518.Text = "Time In"
        Me.Label518.Top = 1.886!
        Me.Label518.Width = 0.5208333!
        '
        'Box507
        '
        Me.Box507.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Height = 0.1659999!
        Me.Box507.Left = 0.0!
        Me.Box507.Name = "Box507"
        Me.Box507.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box507.Tag = ""
        Me.Box507.Top = 1.876!
        Me.Box507.Width = 8.0!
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
        'Label491
        '
        Me.Label491.Height = 0.1666667!
        Me.Label491.HyperLink = Nothing
        Me.Label491.Left = 0.02083333!
        Me.Label491.Name = "Label491"
        Me.Label491.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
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
        Me.txtClassroom.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtClassroom.Tag = ""
        Me.txtClassroom.Text = "ClassName"
        Me.txtClassroom.Top = 1.166667!
        Me.txtClassroom.Width = 1.708333!
        '
        'Text461
        '
        Me.Text461.DataField = "RegFri"
        Me.Text461.Height = 0.2916667!
        Me.Text461.Left = 6.666667!
        Me.Text461.Name = "Text461"
        Me.Text461.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Text461.Tag = ""
        Me.Text461.Text = "RegFri"
        Me.Text461.Top = 1.572917!
        Me.Text461.Width = 1.333333!
        '
        'Text454
        '
        Me.Text454.DataField = "RegThu"
        Me.Text454.Height = 0.2916667!
        Me.Text454.Left = 5.291667!
        Me.Text454.Name = "Text454"
        Me.Text454.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Text454.Tag = ""
        Me.Text454.Text = "RegThu"
        Me.Text454.Top = 1.572917!
        Me.Text454.Width = 1.333333!
        '
        'Text459
        '
        Me.Text459.DataField = "RegWed"
        Me.Text459.Height = 0.2916667!
        Me.Text459.Left = 3.916667!
        Me.Text459.Name = "Text459"
        Me.Text459.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Text459.Tag = ""
        Me.Text459.Text = "RegWed"
        Me.Text459.Top = 1.572917!
        Me.Text459.Width = 1.333333!
        '
        'Text452
        '
        Me.Text452.DataField = "RegTue"
        Me.Text452.Height = 0.2916667!
        Me.Text452.Left = 2.541667!
        Me.Text452.Name = "Text452"
        Me.Text452.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Text452.Tag = ""
        Me.Text452.Text = "RegTue"
        Me.Text452.Top = 1.572917!
        Me.Text452.Width = 1.333333!
        '
        'Text457
        '
        Me.Text457.DataField = "RegMon"
        Me.Text457.Height = 0.2916667!
        Me.Text457.Left = 1.291667!
        Me.Text457.Name = "Text457"
        Me.Text457.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Text457.Tag = ""
        Me.Text457.Text = "RegMon"
        Me.Text457.Top = 1.572917!
        Me.Text457.Width = 1.208333!
        '
        'Box479
        '
        Me.Box479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Height = 0.4900002!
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
        Me.Text575.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: right"
        Me.Text575.Tag = ""
        Me.Text575.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.Text575.Top = 0.5!
        Me.Text575.Width = 1.958333!
        '
        'Text447
        '
        Me.Text447.DataField = "ProviderName"
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 0.5416667!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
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
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "=FixName([ChildFirstName],[ChildLastName],2)"
        Me.txtChildName.Top = 0.7395833!
        Me.txtChildName.Width = 1.458333!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.5!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "=FixName([FamilyFirstName],[FamilyLastName],2)"
        Me.txtFamilyName.Top = 0.7395833!
        Me.txtFamilyName.Width = 1.916667!
        '
        'Label464
        '
        Me.Label464.Height = 0.1666667!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 1.25!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label464.Tag = ""
        Me.Label464.Text = "MON"
        Me.Label464.Top = 1.385417!
        Me.Label464.Width = 1.25!
        '
        'Label465
        '
        Me.Label465.Height = 0.1666667!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 2.5!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label465.Tag = ""
        Me.Label465.Text = "TUES"
        Me.Label465.Top = 1.385417!
        Me.Label465.Width = 1.375!
        '
        'Label466
        '
        Me.Label466.Height = 0.1666667!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 3.875!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label466.Tag = ""
        Me.Label466.Text = "WED"
        Me.Label466.Top = 1.385417!
        Me.Label466.Width = 1.375!
        '
        'Label467
        '
        Me.Label467.Height = 0.1666667!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 5.25!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label467.Tag = ""
        Me.Label467.Text = "THU"
        Me.Label467.Top = 1.385417!
        Me.Label467.Width = 1.375!
        '
        'Label468
        '
        Me.Label468.Height = 0.1666667!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 6.625!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label468.Tag = ""
        Me.Label468.Text = "FRI"
        Me.Label468.Top = 1.385417!
        Me.Label468.Width = 1.375!
        '
        'Text471
        '
        Me.Text471.DataField = "ChildAge"
        Me.Text471.Height = 0.1666667!
        Me.Text471.Left = 4.75!
        Me.Text471.Name = "Text471"
        Me.Text471.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: left"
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
        Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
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
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 0.02083333!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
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
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child:"
        Me.Label481.Top = 0.7395833!
        Me.Label481.Width = 0.5!
        '
        'Line482
        '
        Me.Line482.Height = 0.6249997!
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
        'Label484
        '
        Me.Label484.Height = 0.1666667!
        Me.Label484.HyperLink = Nothing
        Me.Label484.Left = 4.458333!
        Me.Label484.Name = "Label484"
        Me.Label484.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label484.Tag = ""
        Me.Label484.Text = "Age:"
        Me.Label484.Top = 0.7395833!
        Me.Label484.Width = 0.2916667!
        '
        'Line485
        '
        Me.Line485.Height = 0.6249997!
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
        'Text492
        '
        Me.Text492.DataField = "SpecialistName"
        Me.Text492.Height = 0.1666667!
        Me.Text492.Left = 3.572917!
        Me.Text492.Name = "Text492"
        Me.Text492.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text492.Tag = ""
        Me.Text492.Text = "=FixName([SpecialistFirstName],[SpecialistLastName])"
        Me.Text492.Top = 0.9479167!
        Me.Text492.Width = 1.833333!
        '
        'Label493
        '
        Me.Label493.Height = 0.1666667!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 2.46875!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Program Specialist:"
        Me.Label493.Top = 0.9479167!
        Me.Label493.Width = 1.145833!
        '
        'Label494
        '
        Me.Label494.Height = 0.1666667!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 5.479167!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Program:"
        Me.Label494.Top = 0.9583333!
        Me.Label494.Width = 0.5625!
        '
        'txtProgramDisplay
        '
        Me.txtProgramDisplay.DataField = "ProgramName"
        Me.txtProgramDisplay.Height = 0.1666667!
        Me.txtProgramDisplay.Left = 6.083333!
        Me.txtProgramDisplay.Name = "txtProgramDisplay"
        Me.txtProgramDisplay.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProgramDisplay.Tag = ""
        Me.txtProgramDisplay.Text = "ProgramName"
        Me.txtProgramDisplay.Top = 0.9583333!
        Me.txtProgramDisplay.Width = 1.375!
        '
        'Label496
        '
        Me.Label496.Height = 0.1666667!
        Me.Label496.HyperLink = Nothing
        Me.Label496.Left = 0.04166668!
        Me.Label496.Name = "Label496"
        Me.Label496.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label496.Tag = ""
        Me.Label496.Text = "Regular Schedule"
        Me.Label496.Top = 1.583333!
        Me.Label496.Width = 0.9583333!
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
        Me.Line500.Height = 0.5!
        Me.Line500.Left = 1.25!
        Me.Line500.LineWeight = 0.0!
        Me.Line500.Name = "Line500"
        Me.Line500.Tag = ""
        Me.Line500.Top = 1.375!
        Me.Line500.Width = 0.0!
        Me.Line500.X1 = 1.25!
        Me.Line500.X2 = 1.25!
        Me.Line500.Y1 = 1.375!
        Me.Line500.Y2 = 1.875!
        '
        'Line501
        '
        Me.Line501.Height = 0.5!
        Me.Line501.Left = 2.5!
        Me.Line501.LineWeight = 0.0!
        Me.Line501.Name = "Line501"
        Me.Line501.Tag = ""
        Me.Line501.Top = 1.375!
        Me.Line501.Width = 0.0!
        Me.Line501.X1 = 2.5!
        Me.Line501.X2 = 2.5!
        Me.Line501.Y1 = 1.375!
        Me.Line501.Y2 = 1.875!
        '
        'Line502
        '
        Me.Line502.Height = 0.5!
        Me.Line502.Left = 3.875!
        Me.Line502.LineWeight = 0.0!
        Me.Line502.Name = "Line502"
        Me.Line502.Tag = ""
        Me.Line502.Top = 1.375!
        Me.Line502.Width = 0.0!
        Me.Line502.X1 = 3.875!
        Me.Line502.X2 = 3.875!
        Me.Line502.Y1 = 1.375!
        Me.Line502.Y2 = 1.875!
        '
        'Line503
        '
        Me.Line503.Height = 0.5!
        Me.Line503.Left = 5.25!
        Me.Line503.LineWeight = 0.0!
        Me.Line503.Name = "Line503"
        Me.Line503.Tag = ""
        Me.Line503.Top = 1.375!
        Me.Line503.Width = 0.0!
        Me.Line503.X1 = 5.25!
        Me.Line503.X2 = 5.25!
        Me.Line503.Y1 = 1.375!
        Me.Line503.Y2 = 1.875!
        '
        'Line504
        '
        Me.Line504.Height = 0.5!
        Me.Line504.Left = 6.625!
        Me.Line504.LineWeight = 0.0!
        Me.Line504.Name = "Line504"
        Me.Line504.Tag = ""
        Me.Line504.Top = 1.375!
        Me.Line504.Width = 0.0!
        Me.Line504.X1 = 6.625!
        Me.Line504.X2 = 6.625!
        Me.Line504.Y1 = 1.375!
        Me.Line504.Y2 = 1.875!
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
        Me.Text573.Left = 5.541667!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: right"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 0.1666667!
        Me.Text573.Width = 2.458333!
        '
        'Text574
        '
        Me.Text574.DataField = "AgencyCityStateZip"
        Me.Text574.Height = 0.1666667!
        Me.Text574.Left = 5.541667!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: right"
        Me.Text574.Tag = ""
        Me.Text574.Text = "=FixCityStateZip([AgencyCity],[AgencyState],[AgencyZipCode])"
        Me.Text574.Top = 0.3333334!
        Me.Text574.Width = 2.458333!
        '
        'Text604
        '
        Me.Text604.DataField = "ChildID"
        Me.Text604.Height = 0.15625!
        Me.Text604.Left = 6.010417!
        Me.Text604.Name = "Text604"
        Me.Text604.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: left"
        Me.Text604.Tag = ""
        Me.Text604.Text = "ChildID"
        Me.Text604.Top = 0.7395833!
        Me.Text604.Width = 0.7916667!
        '
        'Label605
        '
        Me.Label605.Height = 0.15625!
        Me.Label605.HyperLink = Nothing
        Me.Label605.Left = 5.46875!
        Me.Label605.Name = "Label605"
        Me.Label605.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label605.Tag = ""
        Me.Label605.Text = "Child ID:"
        Me.Label605.Top = 0.7395833!
        Me.Label605.Width = 0.5416667!
        '
        'Line631
        '
        Me.Line631.Height = 0.156!
        Me.Line631.Left = 5.25!
        Me.Line631.LineWeight = 0.0!
        Me.Line631.Name = "Line631"
        Me.Line631.Tag = ""
        Me.Line631.Top = 1.886!
        Me.Line631.Width = 0.0!
        Me.Line631.X1 = 5.25!
        Me.Line631.X2 = 5.25!
        Me.Line631.Y1 = 1.886!
        Me.Line631.Y2 = 2.042!
        '
        'Line632
        '
        Me.Line632.Height = 0.156278!
        Me.Line632.Left = 0.333!
        Me.Line632.LineWeight = 0.0!
        Me.Line632.Name = "Line632"
        Me.Line632.Tag = ""
        Me.Line632.Top = 1.885722!
        Me.Line632.Width = 0.0003333092!
        Me.Line632.X1 = 0.3333333!
        Me.Line632.X2 = 0.333!
        Me.Line632.Y1 = 1.885722!
        Me.Line632.Y2 = 2.042!
        '
        'Line633
        '
        Me.Line633.Height = 0.1670001!
        Me.Line633.Left = 2.217!
        Me.Line633.LineWeight = 0.0!
        Me.Line633.Name = "Line633"
        Me.Line633.Tag = ""
        Me.Line633.Top = 1.875!
        Me.Line633.Width = 0.0!
        Me.Line633.X1 = 2.217!
        Me.Line633.X2 = 2.217!
        Me.Line633.Y1 = 1.875!
        Me.Line633.Y2 = 2.042!
        '
        'Line634
        '
        Me.Line634.Height = 0.156!
        Me.Line634.Left = 4.417!
        Me.Line634.LineWeight = 0.0!
        Me.Line634.Name = "Line634"
        Me.Line634.Tag = ""
        Me.Line634.Top = 1.886!
        Me.Line634.Width = 0.0!
        Me.Line634.X1 = 4.417!
        Me.Line634.X2 = 4.417!
        Me.Line634.Y1 = 1.886!
        Me.Line634.Y2 = 2.042!
        '
        'Line635
        '
        Me.Line635.Height = 0.156973!
        Me.Line635.Left = 0.9166667!
        Me.Line635.LineWeight = 0.0!
        Me.Line635.Name = "Line635"
        Me.Line635.Tag = ""
        Me.Line635.Top = 1.885027!
        Me.Line635.Width = 0.0!
        Me.Line635.X1 = 0.9166667!
        Me.Line635.X2 = 0.9166667!
        Me.Line635.Y1 = 1.885027!
        Me.Line635.Y2 = 2.042!
        '
        'txtLogoFile
        '
        Me.txtLogoFile.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLogoFile.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLogoFile.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLogoFile.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLogoFile.DataField = "LogoFile"
        Me.txtLogoFile.Height = 0.1666667!
        Me.txtLogoFile.Left = 5.166667!
        Me.txtLogoFile.Name = "txtLogoFile"
        Me.txtLogoFile.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtLogoFile.Tag = ""
        Me.txtLogoFile.Text = "LogoFile"
        Me.txtLogoFile.Top = 0.0!
        Me.txtLogoFile.Visible = False
        Me.txtLogoFile.Width = 0.2083333!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.6670002!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.0!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.0!
        Me.LogoImage.Width = 1.407!
        '
        'AttendanceSheetIDFooter
        '
        Me.AttendanceSheetIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text532, Me.Text533, Me.Line537, Me.Line538, Me.Label539, Me.Label540, Me.Label541, Me.Label542, Me.Label557, Me.Label558, Me.subText, Me.Line1, Me.Line2})
        Me.AttendanceSheetIDFooter.Height = 0.9789999!
        Me.AttendanceSheetIDFooter.KeepTogether = True
        Me.AttendanceSheetIDFooter.Name = "AttendanceSheetIDFooter"
        '
        'Text532
        '
        Me.Text532.DataField = "ChildID"
        Me.Text532.Height = 0.15625!
        Me.Text532.Left = 5.406666!
        Me.Text532.Name = "Text532"
        Me.Text532.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left"
        Me.Text532.Tag = ""
        Me.Text532.Text = "ChildID"
        Me.Text532.Top = 0.8222499!
        Me.Text532.Width = 0.6354167!
        '
        'Text533
        '
        Me.Text533.DataField = "ProviderID"
        Me.Text533.Height = 0.15625!
        Me.Text533.Left = 6.781666!
        Me.Text533.Name = "Text533"
        Me.Text533.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left"
        Me.Text533.Tag = ""
        Me.Text533.Text = "ProviderID"
        Me.Text533.Top = 0.8222499!
        Me.Text533.Width = 0.6458333!
        '
        'Line537
        '
        Me.Line537.Height = 0.0!
        Me.Line537.Left = 0.0!
        Me.Line537.LineWeight = 0.0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 0.4575833!
        Me.Line537.Width = 3.8125!
        Me.Line537.X1 = 0.0!
        Me.Line537.X2 = 3.8125!
        Me.Line537.Y1 = 0.4575833!
        Me.Line537.Y2 = 0.4575833!
        '
        'Line538
        '
        Me.Line538.Height = 0.0!
        Me.Line538.Left = 4.052083!
        Me.Line538.LineWeight = 0.0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 0.4575833!
        Me.Line538.Width = 3.8125!
        Me.Line538.X1 = 4.052083!
        Me.Line538.X2 = 7.864583!
        Me.Line538.Y1 = 0.4575833!
        Me.Line538.Y2 = 0.4575833!
        '
        'Label539
        '
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 0.021!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Parent Signature"
        Me.Label539.Top = 0.604!
        Me.Label539.Width = 1.25!
        '
        'Label540
        '
        Me.Label540.Height = 0.1666667!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = 3.354333!
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label540.Tag = ""
        Me.Label540.Text = "Date"
        Me.Label540.Top = 0.604!
        Me.Label540.Width = 0.4583333!
        '
        'Label541
        '
        Me.Label541.Height = 0.1666667!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 4.093917!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Provider Signature"
        Me.Label541.Top = 0.604!
        Me.Label541.Width = 1.25!
        '
        'Label542
        '
        Me.Label542.Height = 0.1666667!
        Me.Label542.HyperLink = Nothing
        Me.Label542.Left = 7.385583!
        Me.Label542.Name = "Label542"
        Me.Label542.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label542.Tag = ""
        Me.Label542.Text = "Date"
        Me.Label542.Top = 0.604!
        Me.Label542.Width = 0.5!
        '
        'Label557
        '
        Me.Label557.Height = 0.15625!
        Me.Label557.HyperLink = Nothing
        Me.Label557.Left = 4.865!
        Me.Label557.Name = "Label557"
        Me.Label557.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label557.Tag = ""
        Me.Label557.Text = "Child ID"
        Me.Label557.Top = 0.8222499!
        Me.Label557.Width = 0.5416667!
        '
        'Label558
        '
        Me.Label558.Height = 0.15625!
        Me.Label558.HyperLink = Nothing
        Me.Label558.Left = 6.031666!
        Me.Label558.Name = "Label558"
        Me.Label558.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label558.Tag = ""
        Me.Label558.Text = "Provider ID"
        Me.Label558.Top = 0.8222499!
        Me.Label558.Width = 0.75!
        '
        'subText
        '
        Me.subText.CloseBorder = False
        Me.subText.Height = 0.4576389!
        Me.subText.Left = 0.0!
        Me.subText.Name = "subText"
        Me.subText.Report = Nothing
        Me.subText.ReportName = "AttendanceSheetReport_Text"
        Me.subText.Top = 1.117587E-08!
        Me.subText.Width = 7.99!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.021!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.541!
        Me.Line1.Width = 3.8125!
        Me.Line1.X1 = 0.021!
        Me.Line1.X2 = 3.8335!
        Me.Line1.Y1 = 0.541!
        Me.Line1.Y2 = 0.541!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 4.125084!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.541!
        Me.Line2.Width = 3.8125!
        Me.Line2.X1 = 4.125084!
        Me.Line2.X2 = 7.937584!
        Me.Line2.Y1 = 0.541!
        Me.Line2.Y2 = 0.541!
        '
        'AttendanceSheetReport_RENLATIX
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.031249!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.SortBylastNameHeader)
        Me.Sections.Add(Me.SortByFirstnameHeader)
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size:" &
            " 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading" &
            "2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Text425, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text461, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text454, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text459, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text452, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text528, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text604, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label605, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents SortBylastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortByFirstnameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleMonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleMonthFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Box325 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text425 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line622 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line624 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line627 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line628 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line629 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line637 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text760 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text761 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AttendanceSheetIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Box479 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box530 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text442 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text579 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text528 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text575 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text447 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text452 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text454 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text457 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text459 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text461 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label464 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label465 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label466 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label467 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label468 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text471 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label472 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label474 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line476 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line477 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box478 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label480 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line482 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label484 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line485 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtClassroom As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label491 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text492 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label493 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label494 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgramDisplay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label496 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line499 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line500 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line501 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line502 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line503 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line504 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box507 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label510 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label511 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label518 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line529 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text573 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text574 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label581 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label589 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label591 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text604 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label605 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line631 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line632 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line633 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line634 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line635 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtLogoFile As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents AttendanceSheetIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Text532 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text533 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line537 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line538 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label539 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label542 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label557 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label558 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents subText As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
