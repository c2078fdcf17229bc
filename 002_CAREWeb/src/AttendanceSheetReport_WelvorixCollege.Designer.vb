<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceSheetReport_WelvorixCollege
	Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents Box325 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Line416 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line421 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line422 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Text425 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line595 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line598 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Text760 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Text761 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents Text579 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Box445 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Text446 As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
	Private WithEvents Box478 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Box479 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Label480 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Text489 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtClassroom As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line498 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label511 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line513 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label518 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label581 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label593 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line594 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents Text532 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Text533 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line537 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line538 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label539 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Box530 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label589 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line501 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents lblClosed As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents lblClosed_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtClosed As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_WelvorixCollege))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblClosed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line416 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line421 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text425 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line595 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line598 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblClosed_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtClosed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text461 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text454 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text459 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text452 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text457 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label593 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtClassroom = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box445 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text446 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label464 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label466 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label467 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label468 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text489 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line498 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line501 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label511 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label518 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label581 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label589 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line594 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box478 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text532 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text533 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line513 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblClosed_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text461, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtHasService, Me.lblClosed, Me.Line416, Me.Line421, Me.Line422, Me.Text425, Me.txtCalendarDate, Me.Line595, Me.Line598, Me.Line9, Me.Line10, Me.Line12, Me.lblClosed_2, Me.txtClosed})
        Me.Detail.Height = 0.2288334!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.125!
        Me.txtHasService.Left = 1.624!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'lblClosed
        '
        Me.lblClosed.DistinctField = ""
        Me.lblClosed.Height = 0.182!
        Me.lblClosed.Left = 1.5!
        Me.lblClosed.Name = "lblClosed"
        Me.lblClosed.Style = "color: DimGray; font-size: 12pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.lblClosed.SummaryGroup = ""
        Me.lblClosed.Tag = ""
        Me.lblClosed.Text = "CLOSED"
        Me.lblClosed.Top = 0!
        Me.lblClosed.Visible = False
        Me.lblClosed.Width = 1.926!
        '
        'Line416
        '
        Me.Line416.Height = 0.219!
        Me.Line416.Left = 1.432!
        Me.Line416.LineWeight = 0!
        Me.Line416.Name = "Line416"
        Me.Line416.Tag = ""
        Me.Line416.Top = 0!
        Me.Line416.Width = 0!
        Me.Line416.X1 = 1.432!
        Me.Line416.X2 = 1.432!
        Me.Line416.Y1 = 0!
        Me.Line416.Y2 = 0.219!
        '
        'Line421
        '
        Me.Line421.Height = 0.219!
        Me.Line421.Left = 4.152!
        Me.Line421.LineWeight = 0!
        Me.Line421.Name = "Line421"
        Me.Line421.Tag = ""
        Me.Line421.Top = 0!
        Me.Line421.Width = 0!
        Me.Line421.X1 = 4.152!
        Me.Line421.X2 = 4.152!
        Me.Line421.Y1 = 0!
        Me.Line421.Y2 = 0.219!
        '
        'Line422
        '
        Me.Line422.Height = 0.219!
        Me.Line422.Left = 6.072917!
        Me.Line422.LineWeight = 0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0!
        Me.Line422.Width = 0.00008296967!
        Me.Line422.X1 = 6.072917!
        Me.Line422.X2 = 6.073!
        Me.Line422.Y1 = 0!
        Me.Line422.Y2 = 0.219!
        '
        'Text425
        '
        Me.Text425.DataField = "DayOfWeek"
        Me.Text425.Height = 0.1458333!
        Me.Text425.Left = 0!
        Me.Text425.Name = "Text425"
        Me.Text425.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text425.Tag = ""
        Me.Text425.Text = "DayOfWeek"
        Me.Text425.Top = 0!
        Me.Text425.Width = 0.25!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 0.25!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.OutputFormat = resources.GetString("txtCalendarDate.OutputFormat")
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0!
        Me.txtCalendarDate.Width = 0.5513333!
        '
        'Line595
        '
        Me.Line595.Height = 0.219!
        Me.Line595.Left = 8.0!
        Me.Line595.LineWeight = 0!
        Me.Line595.Name = "Line595"
        Me.Line595.Tag = ""
        Me.Line595.Top = 0!
        Me.Line595.Width = 0!
        Me.Line595.X1 = 8.0!
        Me.Line595.X2 = 8.0!
        Me.Line595.Y1 = 0!
        Me.Line595.Y2 = 0.219!
        '
        'Line598
        '
        Me.Line598.Height = 0.219!
        Me.Line598.Left = 0.8326389!
        Me.Line598.LineWeight = 0!
        Me.Line598.Name = "Line598"
        Me.Line598.Tag = ""
        Me.Line598.Top = 0!
        Me.Line598.Width = 0.0003612041!
        Me.Line598.X1 = 0.8326389!
        Me.Line598.X2 = 0.8330001!
        Me.Line598.Y1 = 0!
        Me.Line598.Y2 = 0.219!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 0!
        Me.Line9.LineWeight = 0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0.219!
        Me.Line9.Width = 8.0!
        Me.Line9.X1 = 0!
        Me.Line9.X2 = 8.0!
        Me.Line9.Y1 = 0.219!
        Me.Line9.Y2 = 0.219!
        '
        'Line10
        '
        Me.Line10.Height = 0.219!
        Me.Line10.Left = 0!
        Me.Line10.LineWeight = 0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 0!
        Me.Line10.Width = 0!
        Me.Line10.X1 = 0!
        Me.Line10.X2 = 0!
        Me.Line10.Y1 = 0!
        Me.Line10.Y2 = 0.219!
        '
        'Line12
        '
        Me.Line12.Height = 0.219!
        Me.Line12.Left = 3.478!
        Me.Line12.LineWeight = 0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0!
        Me.Line12.Width = 0!
        Me.Line12.X1 = 3.478!
        Me.Line12.X2 = 3.478!
        Me.Line12.Y1 = 0!
        Me.Line12.Y2 = 0.219!
        '
        'lblClosed_2
        '
        Me.lblClosed_2.DistinctField = ""
        Me.lblClosed_2.Height = 0.182!
        Me.lblClosed_2.Left = 4.239!
        Me.lblClosed_2.Name = "lblClosed_2"
        Me.lblClosed_2.Style = "color: DimGray; font-size: 12pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.lblClosed_2.SummaryGroup = ""
        Me.lblClosed_2.Tag = ""
        Me.lblClosed_2.Text = "CLOSED"
        Me.lblClosed_2.Top = 0!
        Me.lblClosed_2.Visible = False
        Me.lblClosed_2.Width = 1.782!
        '
        'txtClosed
        '
        Me.txtClosed.DataField = "IsClosed"
        Me.txtClosed.DistinctField = ""
        Me.txtClosed.Height = 0.125!
        Me.txtClosed.Left = 4.771!
        Me.txtClosed.Name = "txtClosed"
        Me.txtClosed.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtClosed.SummaryGroup = ""
        Me.txtClosed.Tag = ""
        Me.txtClosed.Text = "IsClosed"
        Me.txtClosed.Top = 0.021!
        Me.txtClosed.Visible = False
        Me.txtClosed.Width = 0.5420003!
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.1776666!
        Me.Box325.Left = 0!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 1.739!
        Me.Box325.Width = 8.0!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 3.0!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.5416667!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 2.0625!
        Me.ProviderName.Width = 3.75!
        '
        'Text760
        '
        Me.Text760.DataField = "ProviderAddress"
        Me.Text760.Height = 0.25!
        Me.Text760.Left = 0.5416667!
        Me.Text760.Name = "Text760"
        Me.Text760.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text760.Tag = ""
        Me.Text760.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.Text760.Top = 2.270833!
        Me.Text760.Width = 3.75!
        '
        'Text761
        '
        Me.Text761.DataField = "ProviderCityStateZipCode"
        Me.Text761.Height = 0.2083333!
        Me.Text761.Left = 0.5416667!
        Me.Text761.Name = "Text761"
        Me.Text761.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text761.Tag = ""
        Me.Text761.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.Text761.Top = 2.479167!
        Me.Text761.Width = 3.75!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.CanGrow = False
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text461, Me.Text454, Me.Text459, Me.Text452, Me.Text457, Me.Box530, Me.Label593, Me.Box479, Me.txtClassroom, Me.Text579, Me.Box445, Me.Text446, Me.Text447, Me.txtChildName, Me.txtFamilyName, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label480, Me.Label481, Me.Text489, Me.Line498, Me.Line501, Me.Label511, Me.Label518, Me.Label581, Me.Label589, Me.Line594, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Box478, Me.Text532, Me.Text533, Me.Line513, Me.Line1, Me.Line7, Me.Line8, Me.Label2, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.Line11, Me.TextBox5, Me.Box325})
        Me.GroupHeader2.DataField = "TimeSheetID"
        Me.GroupHeader2.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader2.Height = 1.968917!
        Me.GroupHeader2.KeepTogether = True
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Text461
        '
        Me.Text461.DataField = "RegFri"
        Me.Text461.Height = 0.2916667!
        Me.Text461.Left = 5.260083!
        Me.Text461.Name = "Text461"
        Me.Text461.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text461.Tag = ""
        Me.Text461.Text = "RegFri"
        Me.Text461.Top = 0.9379169!
        Me.Text461.Width = 0.9375!
        '
        'Text454
        '
        Me.Text454.DataField = "RegThu"
        Me.Text454.Height = 0.2916667!
        Me.Text454.Left = 4.291333!
        Me.Text454.Name = "Text454"
        Me.Text454.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text454.Tag = ""
        Me.Text454.Text = "RegThu"
        Me.Text454.Top = 0.9379169!
        Me.Text454.Width = 0.9375!
        '
        'Text459
        '
        Me.Text459.DataField = "RegWed"
        Me.Text459.Height = 0.2916667!
        Me.Text459.Left = 3.30175!
        Me.Text459.Name = "Text459"
        Me.Text459.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text459.Tag = ""
        Me.Text459.Text = "RegWed"
        Me.Text459.Top = 0.9379169!
        Me.Text459.Width = 0.9375!
        '
        'Text452
        '
        Me.Text452.DataField = "RegTue"
        Me.Text452.Height = 0.2916667!
        Me.Text452.Left = 2.322583!
        Me.Text452.Name = "Text452"
        Me.Text452.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text452.Tag = ""
        Me.Text452.Text = "RegTue"
        Me.Text452.Top = 0.9379169!
        Me.Text452.Width = 0.9375!
        '
        'Text457
        '
        Me.Text457.DataField = "RegMon"
        Me.Text457.Height = 0.2916667!
        Me.Text457.Left = 1.343417!
        Me.Text457.Name = "Text457"
        Me.Text457.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text457.Tag = ""
        Me.Text457.Text = "RegMon"
        Me.Text457.Top = 0.9379169!
        Me.Text457.Width = 0.9375!
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.4059999!
        Me.Box530.Left = 3.642!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 1.313!
        Me.Box530.Width = 4.358!
        '
        'Label593
        '
        Me.Label593.Height = 0.1766384!
        Me.Label593.HyperLink = Nothing
        Me.Label593.Left = 6.072917!
        Me.Label593.Name = "Label593"
        Me.Label593.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label593.Tag = ""
        Me.Label593.Text = "Comments"
        Me.Label593.Top = 1.739!
        Me.Label593.Width = 1.927083!
        '
        'Box479
        '
        Me.Box479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Height = 0.4899999!
        Me.Box479.Left = 1.323!
        Me.Box479.Name = "Box479"
        Me.Box479.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box479.Tag = ""
        Me.Box479.Top = 0.74!
        Me.Box479.Width = 4.895!
        '
        'txtClassroom
        '
        Me.txtClassroom.DataField = "ClassName"
        Me.txtClassroom.Height = 0.125!
        Me.txtClassroom.Left = 0.052!
        Me.txtClassroom.Name = "txtClassroom"
        Me.txtClassroom.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.txtClassroom.Tag = ""
        Me.txtClassroom.Text = "ClassName"
        Me.txtClassroom.Top = 1.541!
        Me.txtClassroom.Width = 1.708333!
        '
        'Text579
        '
        Me.Text579.DataField = "AgencyName"
        Me.Text579.Height = 0.2916667!
        Me.Text579.Left = 0!
        Me.Text579.Name = "Text579"
        Me.Text579.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; text-align: center"
        Me.Text579.Tag = ""
        Me.Text579.Text = "Time in/out Sheet"
        Me.Text579.Top = 0!
        Me.Text579.Width = 8.0!
        '
        'Box445
        '
        Me.Box445.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box445.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Height = 0.05208333!
        Me.Box445.Left = 0!
        Me.Box445.Name = "Box445"
        Me.Box445.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box445.Tag = ""
        Me.Box445.Top = 1.916333!
        Me.Box445.Width = 8.0!
        '
        'Text446
        '
        Me.Text446.DataField = "ProviderAddress"
        Me.Text446.Height = 0.1666667!
        Me.Text446.Left = 0.00000000372529!
        Me.Text446.Name = "Text446"
        Me.Text446.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text446.Tag = ""
        Me.Text446.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2] & "" "" & [ProviderCity] & "" "" & [ProviderZipCode]"
        Me.Text446.Top = 0.167!
        Me.Text446.Width = 2.479!
        '
        'Text447
        '
        Me.Text447.DataField = "ProviderName"
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 0!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text447.Tag = ""
        Me.Text447.Text = "ProviderName"
        Me.Text447.Top = 0!
        Me.Text447.Width = 2.479!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 4.467!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "=FixName([ChildFirstName],[ChildLastName],2)"
        Me.txtChildName.Top = 1.343!
        Me.txtChildName.Width = 2.552!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "ParentName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 4.467!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "=FixName([FamilyFirstName],[FamilyLastName],2)"
        Me.txtFamilyName.Top = 1.52!
        Me.txtFamilyName.Width = 2.552!
        '
        'Label464
        '
        Me.Label464.Height = 0.1666667!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 1.322583!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label464.Tag = ""
        Me.Label464.Text = "MON"
        Me.Label464.Top = 0.7504169!
        Me.Label464.Width = 0.9791667!
        '
        'Label465
        '
        Me.Label465.Height = 0.1666667!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 2.30175!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label465.Tag = ""
        Me.Label465.Text = "TUES"
        Me.Label465.Top = 0.7504169!
        Me.Label465.Width = 0.9791667!
        '
        'Label466
        '
        Me.Label466.Height = 0.1666667!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 3.280917!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label466.Tag = ""
        Me.Label466.Text = "WED"
        Me.Label466.Top = 0.7504169!
        Me.Label466.Width = 0.9791667!
        '
        'Label467
        '
        Me.Label467.Height = 0.1666667!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 4.2705!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label467.Tag = ""
        Me.Label467.Text = "THU"
        Me.Label467.Top = 0.7504169!
        Me.Label467.Width = 0.9791667!
        '
        'Label468
        '
        Me.Label468.Height = 0.1666667!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 5.23925!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label468.Tag = ""
        Me.Label468.Text = "FRI"
        Me.Label468.Top = 0.7504169!
        Me.Label468.Width = 0.9791667!
        '
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 3.675!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = "Parent Name:"
        Me.Label480.Top = 1.52!
        Me.Label480.Width = 0.7810001!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 3.675!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child Name:"
        Me.Label481.Top = 1.333!
        Me.Label481.Width = 0.7810001!
        '
        'Text489
        '
        Me.Text489.DataField = "ParentPhone"
        Me.Text489.Height = 0.1666667!
        Me.Text489.Left = 0!
        Me.Text489.Name = "Text489"
        Me.Text489.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text489.Tag = ""
        Me.Text489.Text = "=FormatField([PrimaryHomePhone],""PhoneNumber"")"
        Me.Text489.Top = 0.479!
        Me.Text489.Width = 1.5!
        '
        'Line498
        '
        Me.Line498.Height = 0!
        Me.Line498.Left = 1.323!
        Me.Line498.LineWeight = 0!
        Me.Line498.Name = "Line498"
        Me.Line498.Tag = ""
        Me.Line498.Top = 1.23!
        Me.Line498.Width = 4.895!
        Me.Line498.X1 = 1.323!
        Me.Line498.X2 = 6.218!
        Me.Line498.Y1 = 1.23!
        Me.Line498.Y2 = 1.23!
        '
        'Line501
        '
        Me.Line501.Height = 0!
        Me.Line501.Left = 0!
        Me.Line501.LineWeight = 0!
        Me.Line501.Name = "Line501"
        Me.Line501.Tag = ""
        Me.Line501.Top = 1.666!
        Me.Line501.Width = 1.76!
        Me.Line501.X1 = 0!
        Me.Line501.X2 = 1.76!
        Me.Line501.Y1 = 1.666!
        Me.Line501.Y2 = 1.666!
        '
        'Label511
        '
        Me.Label511.Height = 0.1773335!
        Me.Label511.HyperLink = Nothing
        Me.Label511.Left = 0!
        Me.Label511.Name = "Label511"
        Me.Label511.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label511.Tag = ""
        Me.Label511.Text = "Day - Date"
        Me.Label511.Top = 1.739!
        Me.Label511.Width = 0.8333333!
        '
        'Label518
        '
        Me.Label518.Height = 0.1773329!
        Me.Label518.HyperLink = Nothing
        Me.Label518.Left = 0.8381944!
        Me.Label518.Name = "Label518"
        Me.Label518.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label518.Tag = ""
        Me.Label518.Text = "   Time-In"
        Me.Label518.Top = 1.739!
        Me.Label518.Width = 0.5938056!
        '
        'Label581
        '
        Me.Label581.Height = 0.1673335!
        Me.Label581.HyperLink = Nothing
        Me.Label581.Left = 1.432!
        Me.Label581.Name = "Label581"
        Me.Label581.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label581.Tag = ""
        Me.Label581.Text = "Parent/Guardian Signature"
        Me.Label581.Top = 1.739!
        Me.Label581.Width = 1.942!
        '
        'Label589
        '
        Me.Label589.Height = 0.1676383!
        Me.Label589.HyperLink = Nothing
        Me.Label589.Left = 3.478!
        Me.Label589.Name = "Label589"
        Me.Label589.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label589.Tag = ""
        Me.Label589.Text = " Time-Out"
        Me.Label589.Top = 1.739!
        Me.Label589.Width = 0.6170003!
        '
        'Line594
        '
        Me.Line594.Height = 0.228917!
        Me.Line594.Left = 1.432!
        Me.Line594.LineWeight = 0!
        Me.Line594.Name = "Line594"
        Me.Line594.Tag = ""
        Me.Line594.Top = 1.739!
        Me.Line594.Width = 0!
        Me.Line594.X1 = 1.432!
        Me.Line594.X2 = 1.432!
        Me.Line594.Y1 = 1.739!
        Me.Line594.Y2 = 1.967917!
        '
        'Line2
        '
        Me.Line2.Height = 0.49!
        Me.Line2.Left = 2.281!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.75!
        Me.Line2.Width = 0.0004169941!
        Me.Line2.X1 = 2.281!
        Me.Line2.X2 = 2.281417!
        Me.Line2.Y1 = 0.75!
        Me.Line2.Y2 = 1.24!
        '
        'Line3
        '
        Me.Line3.Height = 0.49!
        Me.Line3.Left = 3.28!
        Me.Line3.LineWeight = 0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.74!
        Me.Line3.Width = 0.0004169941!
        Me.Line3.X1 = 3.28!
        Me.Line3.X2 = 3.280417!
        Me.Line3.Y1 = 0.74!
        Me.Line3.Y2 = 1.23!
        '
        'Line4
        '
        Me.Line4.Height = 0.49!
        Me.Line4.Left = 4.27!
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.74!
        Me.Line4.Width = 0.0004172325!
        Me.Line4.X1 = 4.27!
        Me.Line4.X2 = 4.270417!
        Me.Line4.Y1 = 0.74!
        Me.Line4.Y2 = 1.23!
        '
        'Line5
        '
        Me.Line5.Height = 0.49!
        Me.Line5.Left = 5.239!
        Me.Line5.LineWeight = 0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.74!
        Me.Line5.Width = 0.0004172325!
        Me.Line5.X1 = 5.239!
        Me.Line5.X2 = 5.239417!
        Me.Line5.Y1 = 0.74!
        Me.Line5.Y2 = 1.23!
        '
        'Line6
        '
        Me.Line6.Height = 0.49!
        Me.Line6.Left = 6.218!
        Me.Line6.LineWeight = 0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.75!
        Me.Line6.Width = 0.0004172325!
        Me.Line6.X1 = 6.218!
        Me.Line6.X2 = 6.218417!
        Me.Line6.Y1 = 0.75!
        Me.Line6.Y2 = 1.24!
        '
        'Box478
        '
        Me.Box478.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Height = 0.177!
        Me.Box478.Left = 1.323!
        Me.Box478.Name = "Box478"
        Me.Box478.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box478.Tag = ""
        Me.Box478.Top = 0.74!
        Me.Box478.Width = 4.895!
        '
        'Text532
        '
        Me.Text532.DataField = "ChildID"
        Me.Text532.Height = 0.15625!
        Me.Text532.Left = 7.019!
        Me.Text532.Name = "Text532"
        Me.Text532.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Text532.Tag = ""
        Me.Text532.Text = "ChildID"
        Me.Text532.Top = 1.343!
        Me.Text532.Width = 0.7404165!
        '
        'Text533
        '
        Me.Text533.DataField = "FamilyID"
        Me.Text533.Height = 0.15625!
        Me.Text533.Left = 7.019!
        Me.Text533.Name = "Text533"
        Me.Text533.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Text533.Tag = ""
        Me.Text533.Text = "FamilyID"
        Me.Text533.Top = 1.51!
        Me.Text533.Width = 0.7399998!
        '
        'Line513
        '
        Me.Line513.Height = 0.2294171!
        Me.Line513.Left = 0.8330001!
        Me.Line513.LineWeight = 0!
        Me.Line513.Name = "Line513"
        Me.Line513.Tag = ""
        Me.Line513.Top = 1.739!
        Me.Line513.Width = 0.00033319!
        Me.Line513.X1 = 0.8330001!
        Me.Line513.X2 = 0.8333333!
        Me.Line513.Y1 = 1.739!
        Me.Line513.Y2 = 1.968417!
        '
        'Line1
        '
        Me.Line1.Height = 0.176417!
        Me.Line1.Left = 4.151335!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.74!
        Me.Line1.Width = 0.0006656647!
        Me.Line1.X1 = 4.152!
        Me.Line1.X2 = 4.151335!
        Me.Line1.Y1 = 1.74!
        Me.Line1.Y2 = 1.916417!
        '
        'Line7
        '
        Me.Line7.Height = 0.167417!
        Me.Line7.Left = 6.073!
        Me.Line7.LineWeight = 0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 1.739!
        Me.Line7.Width = 0.0003342628!
        Me.Line7.X1 = 6.073!
        Me.Line7.X2 = 6.073334!
        Me.Line7.Y1 = 1.739!
        Me.Line7.Y2 = 1.906417!
        '
        'Line8
        '
        Me.Line8.Height = 0.228667!
        Me.Line8.Left = 8.0!
        Me.Line8.LineWeight = 0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 1.739!
        Me.Line8.Width = 0!
        Me.Line8.X1 = 8.0!
        Me.Line8.X2 = 8.0!
        Me.Line8.Y1 = 1.739!
        Me.Line8.Y2 = 1.967667!
        '
        'Label2
        '
        Me.Label2.Height = 0.1673335!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.292!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Parent/Guardian Signature"
        Me.Label2.Top = 1.739!
        Me.Label2.Width = 1.729!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderCityStateZipCode"
        Me.TextBox1.Height = 0.1450001!
        Me.TextBox1.Left = 0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.TextBox1.Top = 0.334!
        Me.TextBox1.Width = 2.479!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "StartDate"
        Me.TextBox2.Height = 0.239!
        Me.TextBox2.Left = 2.705!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 14.25pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "StartDate"
        Me.TextBox2.Top = 0.292!
        Me.TextBox2.Width = 0.9375!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.239!
        Me.TextBox3.Left = 3.642!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 14.25pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "To"
        Me.TextBox3.Top = 0.2920001!
        Me.TextBox3.Width = 0.4059999!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "StopDate"
        Me.TextBox4.Height = 0.239!
        Me.TextBox4.Left = 4.09!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 14.25pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "StopDate"
        Me.TextBox4.Top = 0.2920001!
        Me.TextBox4.Width = 0.9375!
        '
        'Line11
        '
        Me.Line11.Height = 0.228917!
        Me.Line11.Left = 3.478!
        Me.Line11.LineWeight = 0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 1.74!
        Me.Line11.Width = 0!
        Me.Line11.X1 = 3.478!
        Me.Line11.X2 = 3.478!
        Me.Line11.Y1 = 1.74!
        Me.Line11.Y2 = 1.968917!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.1249999!
        Me.TextBox5.Left = 0.05200005!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Classroom:"
        Me.TextBox5.Top = 1.374!
        Me.TextBox5.Width = 0.749!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line537, Me.Line538, Me.Label539, Me.Label541})
        Me.GroupFooter2.Height = 0.4375003!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Line537
        '
        Me.Line537.Height = 0!
        Me.Line537.Left = 1.036!
        Me.Line537.LineWeight = 0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 0.198!
        Me.Line537.Width = 2.354!
        Me.Line537.X1 = 1.036!
        Me.Line537.X2 = 3.39!
        Me.Line537.Y1 = 0.198!
        Me.Line537.Y2 = 0.198!
        '
        'Line538
        '
        Me.Line538.Height = 0!
        Me.Line538.Left = 4.187083!
        Me.Line538.LineWeight = 0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 0.1975834!
        Me.Line538.Width = 3.8125!
        Me.Line538.X1 = 4.187083!
        Me.Line538.X2 = 7.999583!
        Me.Line538.Y1 = 0.1975834!
        Me.Line538.Y2 = 0.1975834!
        '
        'Label539
        '
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 3.4!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Parent Signature"
        Me.Label539.Top = 0.04100001!
        Me.Label539.Width = 0.7870007!
        '
        'Label541
        '
        Me.Label541.Height = 0.1666667!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 0.13!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Teacher's Signature"
        Me.Label541.Top = 0.04100001!
        Me.Label541.Width = 0.906!
        '
        'AttendanceSheetReport_WelvorixCollege
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\dataserver.example\Users\user1\Imported Reports.mdb"
        OleDBDataSource1.SQL = "Select * From [qrptTimeSheet_norreVio_CenterBased]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblClosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text425, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblClosed_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text461, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text454, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text459, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text452, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
