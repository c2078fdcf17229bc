<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceSheetReport_DradeRen
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer. 
    'Do not modify it manually.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_DradeRen))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtCalendardate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line416 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line418 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line419 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line421 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text425 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line638 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnWeek = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text495 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text528 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label524 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label525 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label526 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label511 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label443 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label444 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text446 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text448 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text449 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text471 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line476 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line477 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label483 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text488 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text490 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label491 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text492 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label508 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line512 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line513 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line515 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line516 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label518 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label519 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line520 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line527 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line529 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line586 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtScheduleStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label618 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line623 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line625 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line628 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line629 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line631 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text632 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label633 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label635 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line637 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label640 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line646 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line647 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line648 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line649 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line650 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box507 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label542 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label536 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtTimeSheetID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.FamilyFeeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FamilyFeeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label562 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label565 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label566 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label570 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        CType(Me.txtCalendardate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text425,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHasService,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ProviderName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text760,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text761,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text495,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text579,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text528,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label524,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label525,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label526,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label511,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text575,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text442,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label443,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label444,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text446,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text447,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text448,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text449,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text471,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label472,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label474,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label480,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label481,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label483,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label484,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label487,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text488,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text490,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label491,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text492,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label493,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label494,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label508,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label510,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label518,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label519,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text573,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text574,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtScheduleStartDate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label618,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Text632,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label633,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label635,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label640,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label542,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label541,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label540,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label539,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label536,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTimeSheetID,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label562,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFullTimeFee,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label565,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label566,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPartTimeFee,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label570,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = false
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCalendardate, Me.Box325, Me.Line414, Me.Line415, Me.Line416, Me.Line417, Me.Line418, Me.Line419, Me.Line420, Me.Line421, Me.Line422, Me.Text425, Me.txtHasService, Me.Line638, Me.lnWeek})
        Me.Detail.Height = 0.21875!
        Me.Detail.KeepTogether = true
        Me.Detail.Name = "Detail"
        '
        'txtCalendardate
        '
        Me.txtCalendardate.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.txtCalendardate.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.txtCalendardate.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.txtCalendardate.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.txtCalendardate.DataField = "CalendarDate"
        Me.txtCalendardate.Height = 0.1458333!
        Me.txtCalendardate.Left = 0.3958333!
        Me.txtCalendardate.Name = "txtCalendardate"
        Me.txtCalendardate.OutputFormat = resources.GetString("txtCalendardate.OutputFormat")
        Me.txtCalendardate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;"& _ 
    " text-align: left"
        Me.txtCalendardate.Tag = ""
        Me.txtCalendardate.Text = "CalendarDate"
        Me.txtCalendardate.Top = 0!
        Me.txtCalendardate.Width = 0.4791667!
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.2083333!
        Me.Box325.Left = 0!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0!
        Me.Box325.Width = 7.5!
        '
        'Line414
        '
        Me.Line414.Height = 0.2083333!
        Me.Line414.Left = 0.375!
        Me.Line414.LineWeight = 0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0!
        Me.Line414.Width = 0!
        Me.Line414.X1 = 0.375!
        Me.Line414.X2 = 0.375!
        Me.Line414.Y1 = 0!
        Me.Line414.Y2 = 0.2083333!
        '
        'Line415
        '
        Me.Line415.Height = 0.2083333!
        Me.Line415.Left = 0.875!
        Me.Line415.LineWeight = 0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0!
        Me.Line415.Width = 0!
        Me.Line415.X1 = 0.875!
        Me.Line415.X2 = 0.875!
        Me.Line415.Y1 = 0!
        Me.Line415.Y2 = 0.2083333!
        '
        'Line416
        '
        Me.Line416.Height = 0.2083333!
        Me.Line416.Left = 1.291667!
        Me.Line416.LineWeight = 0!
        Me.Line416.Name = "Line416"
        Me.Line416.Tag = ""
        Me.Line416.Top = 0!
        Me.Line416.Width = 0!
        Me.Line416.X1 = 1.291667!
        Me.Line416.X2 = 1.291667!
        Me.Line416.Y1 = 0!
        Me.Line416.Y2 = 0.2083333!
        '
        'Line417
        '
        Me.Line417.Height = 0.2083333!
        Me.Line417.Left = 1.708333!
        Me.Line417.LineWeight = 0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 0!
        Me.Line417.Width = 0!
        Me.Line417.X1 = 1.708333!
        Me.Line417.X2 = 1.708333!
        Me.Line417.Y1 = 0!
        Me.Line417.Y2 = 0.2083333!
        '
        'Line418
        '
        Me.Line418.Height = 0.2083333!
        Me.Line418.Left = 2.166667!
        Me.Line418.LineWeight = 0!
        Me.Line418.Name = "Line418"
        Me.Line418.Tag = ""
        Me.Line418.Top = 0!
        Me.Line418.Width = 0!
        Me.Line418.X1 = 2.166667!
        Me.Line418.X2 = 2.166667!
        Me.Line418.Y1 = 0!
        Me.Line418.Y2 = 0.2083333!
        '
        'Line419
        '
        Me.Line419.Height = 0.2083333!
        Me.Line419.Left = 2.583333!
        Me.Line419.LineWeight = 0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0!
        Me.Line419.Width = 0!
        Me.Line419.X1 = 2.583333!
        Me.Line419.X2 = 2.583333!
        Me.Line419.Y1 = 0!
        Me.Line419.Y2 = 0.2083333!
        '
        'Line420
        '
        Me.Line420.Height = 0.2083333!
        Me.Line420.Left = 5.166667!
        Me.Line420.LineWeight = 0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0!
        Me.Line420.Width = 0!
        Me.Line420.X1 = 5.166667!
        Me.Line420.X2 = 5.166667!
        Me.Line420.Y1 = 0!
        Me.Line420.Y2 = 0.2083333!
        '
        'Line421
        '
        Me.Line421.Height = 0.2083333!
        Me.Line421.Left = 3.458333!
        Me.Line421.LineWeight = 0!
        Me.Line421.Name = "Line421"
        Me.Line421.Tag = ""
        Me.Line421.Top = 0!
        Me.Line421.Width = 0!
        Me.Line421.X1 = 3.458333!
        Me.Line421.X2 = 3.458333!
        Me.Line421.Y1 = 0!
        Me.Line421.Y2 = 0.2083333!
        '
        'Line422
        '
        Me.Line422.Height = 0.2083333!
        Me.Line422.Left = 6.875!
        Me.Line422.LineWeight = 0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0!
        Me.Line422.Width = 0!
        Me.Line422.X1 = 6.875!
        Me.Line422.X2 = 6.875!
        Me.Line422.Y1 = 0!
        Me.Line422.Y2 = 0.2083333!
        '
        'Text425
        '
        Me.Text425.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text425.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text425.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text425.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text425.DataField = "DayOfWeek"
        Me.Text425.Height = 0.1458333!
        Me.Text425.Left = 0!
        Me.Text425.Name = "Text425"
        Me.Text425.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;"& _ 
    " text-align: left"
        Me.Text425.Tag = ""
        Me.Text425.Text = "DayOfWeek"
        Me.Text425.Top = 0.01041667!
        Me.Text425.Width = 0.25!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.125!
        Me.txtHasService.Left = 3.958333!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0!
        Me.txtHasService.Visible = false
        Me.txtHasService.Width = 1!
        '
        'Line638
        '
        Me.Line638.Height = 0.2083333!
        Me.Line638.Left = 3.041667!
        Me.Line638.LineWeight = 0!
        Me.Line638.Name = "Line638"
        Me.Line638.Tag = ""
        Me.Line638.Top = 0!
        Me.Line638.Width = 0!
        Me.Line638.X1 = 3.041667!
        Me.Line638.X2 = 3.041667!
        Me.Line638.Y1 = 0!
        Me.Line638.Y2 = 0.2083333!
        '
        'lnWeek
        '
        Me.lnWeek.Height = 0!
        Me.lnWeek.Left = 0!
        Me.lnWeek.LineWeight = 2!
        Me.lnWeek.Name = "lnWeek"
        Me.lnWeek.Tag = ""
        Me.lnWeek.Top = 0.21875!
        Me.lnWeek.Visible = false
        Me.lnWeek.Width = 7.5!
        Me.lnWeek.X1 = 0!
        Me.lnWeek.X2 = 7.5!
        Me.lnWeek.Y1 = 0.21875!
        Me.lnWeek.Y2 = 0.21875!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = false
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.2917!
        Me.ProviderIDHeader.KeepTogether = true
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.16!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight"& _ 
    ": normal; text-align: left"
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
        Me.Text760.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight"& _ 
    ": normal; text-align: left"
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
        Me.Text761.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight"& _ 
    ": normal; text-align: left"
        Me.Text761.Tag = ""
        Me.Text761.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.Text761.Top = 1.206!
        Me.Text761.Width = 3.75!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.Visible = false
        '
        'ScheduleMonthHeader
        '
        Me.ScheduleMonthHeader.CanGrow = false
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box530, Me.Text495, Me.Text579, Me.Text528, Me.Label524, Me.Label525, Me.Label526, Me.Label511, Me.Text575, Me.Text442, Me.Label443, Me.Label444, Me.Text446, Me.Text447, Me.Text448, Me.Text449, Me.Text471, Me.Label472, Me.Label474, Me.Line476, Me.Line477, Me.Label480, Me.Label481, Me.Label483, Me.Label484, Me.Label487, Me.Text488, Me.Text490, Me.Label491, Me.Text492, Me.Label493, Me.Label494, Me.Label508, Me.Label510, Me.Line512, Me.Line513, Me.Line515, Me.Line516, Me.Label518, Me.Label519, Me.Line520, Me.Line527, Me.Line529, Me.Text573, Me.Text574, Me.Line586, Me.txtScheduleStartDate, Me.Label618, Me.Line623, Me.Line625, Me.Line628, Me.Line629, Me.Line630, Me.Line631, Me.Text632, Me.Label633, Me.Label635, Me.Line637, Me.Label640, Me.Line646, Me.Line647, Me.Line648, Me.Line649, Me.Line650, Me.Box507, Me.Line1})
        Me.ScheduleMonthHeader.Height = 1.66!
        Me.ScheduleMonthHeader.KeepTogether = true
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.9398612!
        Me.Box530.Left = 0!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.6951389!
        Me.Box530.Width = 7.5!
        '
        'Text495
        '
        Me.Text495.CanGrow = false
        Me.Text495.DataField = "ProgramDisplay"
        Me.Text495.Height = 0.1666667!
        Me.Text495.Left = 6.065833!
        Me.Text495.Name = "Text495"
        Me.Text495.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8"& _ 
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text495.Tag = ""
        Me.Text495.Text = "ProgramDisplay"
        Me.Text495.Top = 0.9169167!
        Me.Text495.Width = 1.382167!
        '
        'Text579
        '
        Me.Text579.DataField = "AgencyName"
        Me.Text579.Height = 0.2916667!
        Me.Text579.Left = 0.125!
        Me.Text579.Name = "Text579"
        Me.Text579.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t"& _ 
    "ext-align: center"
        Me.Text579.Tag = ""
        Me.Text579.Text = "AgencyName"
        Me.Text579.Top = 0!
        Me.Text579.Width = 7.125!
        '
        'Text528
        '
        Me.Text528.DataField = "ReceivedBy"
        Me.Text528.Height = 0.2083333!
        Me.Text528.Left = 0!
        Me.Text528.Name = "Text528"
        Me.Text528.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t"& _ 
    "ext-align: center"
        Me.Text528.Tag = ""
        Me.Text528.Text = "ReceivedBy"
        Me.Text528.Top = 0.4375!
        Me.Text528.Width = 7.5!
        '
        'Label524
        '
        Me.Label524.Height = 0.1666667!
        Me.Label524.HyperLink = Nothing
        Me.Label524.Left = 3.458333!
        Me.Label524.Name = "Label524"
        Me.Label524.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: center"
        Me.Label524.Tag = ""
        Me.Label524.Text = "Parent Signature"
        Me.Label524.Top = 1.302!
        Me.Label524.Width = 3.416667!
        '
        'Label525
        '
        Me.Label525.Height = 0.1666667!
        Me.Label525.HyperLink = Nothing
        Me.Label525.Left = 3.458333!
        Me.Label525.Name = "Label525"
        Me.Label525.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: center"
        Me.Label525.Tag = ""
        Me.Label525.Text = "In"
        Me.Label525.Top = 1.468667!
        Me.Label525.Width = 1.707639!
        '
        'Label526
        '
        Me.Label526.Height = 0.1666667!
        Me.Label526.HyperLink = Nothing
        Me.Label526.Left = 5.166667!
        Me.Label526.Name = "Label526"
        Me.Label526.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: center"
        Me.Label526.Tag = ""
        Me.Label526.Text = "Out"
        Me.Label526.Top = 1.468667!
        Me.Label526.Width = 1.707639!
        '
        'Label511
        '
        Me.Label511.Height = 0.1666667!
        Me.Label511.HyperLink = Nothing
        Me.Label511.Left = 0.375!
        Me.Label511.Name = "Label511"
        Me.Label511.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: center"
        Me.Label511.Tag = ""
        Me.Label511.Text = "Date"
        Me.Label511.Top = 1.385333!
        Me.Label511.Width = 0.5!
        '
        'Text575
        '
        Me.Text575.DataField = "AgencyPhone"
        Me.Text575.Height = 0.1666667!
        Me.Text575.Left = 5.583333!
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight"& _ 
    ": normal; text-align: right"
        Me.Text575.Tag = ""
        Me.Text575.Text = "AgencyPhone"
        Me.Text575.Top = 0.5!
        Me.Text575.Width = 1.916667!
        '
        'Text442
        '
        Me.Text442.DataField = "MonthName"
        Me.Text442.Height = 0.2708333!
        Me.Text442.Left = 0!
        Me.Text442.Name = "Text442"
        Me.Text442.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t"& _ 
    "ext-align: center"
        Me.Text442.Tag = ""
        Me.Text442.Text = "MonthName"
        Me.Text442.Top = 0.2083333!
        Me.Text442.Width = 7.5!
        '
        'Label443
        '
        Me.Label443.Height = 0.3333333!
        Me.Label443.HyperLink = Nothing
        Me.Label443.Left = 1.291667!
        Me.Label443.Name = "Label443"
        Me.Label443.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: center"
        Me.Label443.Tag = ""
        Me.Label443.Text = "Time"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Out"
        Me.Label443.Top = 1.302!
        Me.Label443.Width = 0.4166667!
        '
        'Label444
        '
        Me.Label444.Height = 0.3333333!
        Me.Label444.HyperLink = Nothing
        Me.Label444.Left = 2.166667!
        Me.Label444.Name = "Label444"
        Me.Label444.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: center"
        Me.Label444.Tag = ""
        Me.Label444.Text = "Time"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"In"
        Me.Label444.Top = 1.302!
        Me.Label444.Width = 0.4166667!
        '
        'Text446
        '
        Me.Text446.CanGrow = false
        Me.Text446.DataField = "ProviderAddress"
        Me.Text446.Height = 0.1666667!
        Me.Text446.Left = 2.9375!
        Me.Text446.Name = "Text446"
        Me.Text446.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8"& _ 
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text446.Tag = ""
        Me.Text446.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2] & "" "" & [ProviderCity] & "" "" & [P"& _ 
    "roviderZipCode]"
        Me.Text446.Top = 0.9166667!
        Me.Text446.Width = 2.6325!
        '
        'Text447
        '
        Me.Text447.CanGrow = false
        Me.Text447.DataField = "=[ProviderID] + ""-"" + [ProviderName] "
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 0.5416667!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8"& _ 
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text447.Tag = ""
        Me.Text447.Text = "=[ProviderName] & "" "" & [ProviderID]"
        Me.Text447.Top = 0.9270833!
        Me.Text447.Width = 1.916667!
        '
        'Text448
        '
        Me.Text448.CanGrow = false
        Me.Text448.DataField = "ChildName"
        Me.Text448.Height = 0.1666667!
        Me.Text448.Left = 2.796!
        Me.Text448.Name = "Text448"
        Me.Text448.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8"& _ 
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text448.Tag = ""
        Me.Text448.Text = "ChildName"
        Me.Text448.Top = 0.719!
        Me.Text448.Width = 1.766!
        '
        'Text449
        '
        Me.Text449.CanGrow = false
        Me.Text449.DataField = "FamilyName"
        Me.Text449.Height = 0.1666667!
        Me.Text449.Left = 0.5!
        Me.Text449.Name = "Text449"
        Me.Text449.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8"& _ 
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text449.Tag = ""
        Me.Text449.Text = "FamilyName"
        Me.Text449.Top = 0.71875!
        Me.Text449.Width = 1.958333!
        '
        'Text471
        '
        Me.Text471.CanGrow = false
        Me.Text471.DataField = "ChildAge"
        Me.Text471.Height = 0.1666667!
        Me.Text471.Left = 4.838334!
        Me.Text471.Name = "Text471"
        Me.Text471.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8"& _ 
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n"& _ 
    "owrap"
        Me.Text471.Tag = ""
        Me.Text471.Text = "ChildAge"
        Me.Text471.Top = 0.7076667!
        Me.Text471.Width = 0.7316667!
        '
        'Label472
        '
        Me.Label472.Height = 0.1666667!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 0.02083333!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Provider:"
        Me.Label472.Top = 0.9270833!
        Me.Label472.Width = 0.5625!
        '
        'Label474
        '
        Me.Label474.Height = 0.1666667!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = 6.666667!
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ"& _ 
    "t"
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
        Me.Line476.Top = 0.8958333!
        Me.Line476.Width = 7.5!
        Me.Line476.X1 = 0!
        Me.Line476.X2 = 7.5!
        Me.Line476.Y1 = 0.8958333!
        Me.Line476.Y2 = 0.8958333!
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
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 0.02083333!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = "Parent:"
        Me.Label480.Top = 0.71875!
        Me.Label480.Width = 0.4791667!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 2.479167!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child:"
        Me.Label481.Top = 0.71875!
        Me.Label481.Width = 0.5!
        '
        'Label483
        '
        Me.Label483.Height = 0.1666667!
        Me.Label483.HyperLink = Nothing
        Me.Label483.Left = 2.479167!
        Me.Label483.Name = "Label483"
        Me.Label483.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label483.Tag = ""
        Me.Label483.Text = "Address:"
        Me.Label483.Top = 0.9166667!
        Me.Label483.Width = 0.5208333!
        '
        'Label484
        '
        Me.Label484.Height = 0.1666667!
        Me.Label484.HyperLink = Nothing
        Me.Label484.Left = 4.606!
        Me.Label484.Name = "Label484"
        Me.Label484.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label484.Tag = ""
        Me.Label484.Text = "Age:"
        Me.Label484.Top = 0.708!
        Me.Label484.Width = 0.2916667!
        '
        'Label487
        '
        Me.Label487.Height = 0.1666667!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 5.580833!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te"& _ 
    "xt-align: left"
        Me.Label487.Tag = ""
        Me.Label487.Text = "Family Fee:"
        Me.Label487.Top = 0.7079167!
        Me.Label487.Width = 0.6875!
        '
        'Text488
        '
        Me.Text488.CanGrow = false
        Me.Text488.DataField = "FamilyFeeString"
        Me.Text488.Height = 0.1666667!
        Me.Text488.Left = 6.199833!
        Me.Text488.Name = "Text488"
        Me.Text488.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7"& _ 
    "pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: now"& _ 
    "rap"
        Me.Text488.Tag = ""
        Me.Text488.Text = "FamilyFeeString"
        Me.Text488.Top = 0.7079167!
        Me.Text488.Width = 1.248167!
        '
        'Text490
        '
        Me.Text490.CanGrow = false
        Me.Text490.DataField = "ScheduleStartDate"
        Me.Text490.Height = 0.1666667!
        Me.Text490.Left = 0.6666667!
        Me.Text490.Name = "Text490"
        Me.Text490.OutputFormat = resources.GetString("Text490.OutputFormat")
        Me.Text490.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8"& _ 
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n"& _ 
    "owrap"
        Me.Text490.Tag = ""
        Me.Text490.Text = "ScheduleStartDate"
        Me.Text490.Top = 1.125!
        Me.Text490.Width = 0.5833333!
        '
        'Label491
        '
        Me.Label491.Height = 0.1666667!
        Me.Label491.HyperLink = Nothing
        Me.Label491.Left = 0.02083333!
        Me.Label491.Name = "Label491"
        Me.Label491.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label491.Tag = ""
        Me.Label491.Text = "Start Date:"
        Me.Label491.Top = 1.125!
        Me.Label491.Width = 0.6458333!
        '
        'Text492
        '
        Me.Text492.CanGrow = false
        Me.Text492.DataField = "SpecialistName"
        Me.Text492.Height = 0.1666667!
        Me.Text492.Left = 3.09375!
        Me.Text492.Name = "Text492"
        Me.Text492.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8"& _ 
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text492.Tag = ""
        Me.Text492.Text = "SpecialistName"
        Me.Text492.Top = 1.125!
        Me.Text492.Width = 1.46875!
        '
        'Label493
        '
        Me.Label493.Height = 0.15625!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 2.489583!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Specialist:"
        Me.Label493.Top = 1.125!
        Me.Label493.Width = 0.6666667!
        '
        'Label494
        '
        Me.Label494.Height = 0.1666667!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 5.583167!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Program:"
        Me.Label494.Top = 0.9265833!
        Me.Label494.Width = 0.5625!
        '
        'Label508
        '
        Me.Label508.Height = 0.3333333!
        Me.Label508.HyperLink = Nothing
        Me.Label508.Left = 6.875!
        Me.Label508.Name = "Label508"
        Me.Label508.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: center"
        Me.Label508.Tag = ""
        Me.Label508.Text = "Reason for"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Absence"
        Me.Label508.Top = 1.302!
        Me.Label508.Width = 0.625!
        '
        'Label510
        '
        Me.Label510.Height = 0.1666667!
        Me.Label510.HyperLink = Nothing
        Me.Label510.Left = 0!
        Me.Label510.Name = "Label510"
        Me.Label510.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: center"
        Me.Label510.Tag = ""
        Me.Label510.Text = "Day"
        Me.Label510.Top = 1.385333!
        Me.Label510.Width = 0.375!
        '
        'Line512
        '
        Me.Line512.Height = 0.332639!
        Me.Line512.Left = 0.375!
        Me.Line512.LineWeight = 0!
        Me.Line512.Name = "Line512"
        Me.Line512.Tag = ""
        Me.Line512.Top = 1.302!
        Me.Line512.Width = 0!
        Me.Line512.X1 = 0.375!
        Me.Line512.X2 = 0.375!
        Me.Line512.Y1 = 1.302!
        Me.Line512.Y2 = 1.634639!
        '
        'Line513
        '
        Me.Line513.Height = 0.332639!
        Me.Line513.Left = 0.875!
        Me.Line513.LineWeight = 0!
        Me.Line513.Name = "Line513"
        Me.Line513.Tag = ""
        Me.Line513.Top = 1.302!
        Me.Line513.Width = 0!
        Me.Line513.X1 = 0.875!
        Me.Line513.X2 = 0.875!
        Me.Line513.Y1 = 1.302!
        Me.Line513.Y2 = 1.634639!
        '
        'Line515
        '
        Me.Line515.Height = 0.332639!
        Me.Line515.Left = 7.5!
        Me.Line515.LineWeight = 0!
        Me.Line515.Name = "Line515"
        Me.Line515.Tag = ""
        Me.Line515.Top = 1.5!
        Me.Line515.Width = 0!
        Me.Line515.X1 = 7.5!
        Me.Line515.X2 = 7.5!
        Me.Line515.Y1 = 1.5!
        Me.Line515.Y2 = 1.832639!
        '
        'Line516
        '
        Me.Line516.Height = 0!
        Me.Line516.Left = 3.458333!
        Me.Line516.LineWeight = 0!
        Me.Line516.Name = "Line516"
        Me.Line516.Tag = ""
        Me.Line516.Top = 1.468667!
        Me.Line516.Width = 3.416667!
        Me.Line516.X1 = 3.458333!
        Me.Line516.X2 = 6.875!
        Me.Line516.Y1 = 1.468667!
        Me.Line516.Y2 = 1.468667!
        '
        'Label518
        '
        Me.Label518.Height = 0.3333333!
        Me.Label518.HyperLink = Nothing
        Me.Label518.Left = 0.875!
        Me.Label518.Name = "Label518"
        Me.Label518.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: center"
        Me.Label518.Tag = ""
        Me.Label518.Text = "Time"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"In"
        Me.Label518.Top = 1.302!
        Me.Label518.Width = 0.4166667!
        '
        'Label519
        '
        Me.Label519.Height = 0.3333333!
        Me.Label519.HyperLink = Nothing
        Me.Label519.Left = 3.041667!
        Me.Label519.Name = "Label519"
        Me.Label519.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: center"
        Me.Label519.Tag = ""
        Me.Label519.Text = "Time"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Out"
        Me.Label519.Top = 1.302!
        Me.Label519.Width = 0.4166667!
        '
        'Line520
        '
        Me.Line520.Height = 0.332639!
        Me.Line520.Left = 3.458333!
        Me.Line520.LineWeight = 0!
        Me.Line520.Name = "Line520"
        Me.Line520.Tag = ""
        Me.Line520.Top = 1.302!
        Me.Line520.Width = 0!
        Me.Line520.X1 = 3.458333!
        Me.Line520.X2 = 3.458333!
        Me.Line520.Y1 = 1.302!
        Me.Line520.Y2 = 1.634639!
        '
        'Line527
        '
        Me.Line527.Height = 0.165972!
        Me.Line527.Left = 5.166667!
        Me.Line527.LineWeight = 0!
        Me.Line527.Name = "Line527"
        Me.Line527.Tag = ""
        Me.Line527.Top = 1.468667!
        Me.Line527.Width = 0!
        Me.Line527.X1 = 5.166667!
        Me.Line527.X2 = 5.166667!
        Me.Line527.Y1 = 1.468667!
        Me.Line527.Y2 = 1.634639!
        '
        'Line529
        '
        Me.Line529.Height = 0.1979166!
        Me.Line529.Left = 4.57!
        Me.Line529.LineWeight = 0!
        Me.Line529.Name = "Line529"
        Me.Line529.Tag = ""
        Me.Line529.Top = 0.698!
        Me.Line529.Width = 0!
        Me.Line529.X1 = 4.57!
        Me.Line529.X2 = 4.57!
        Me.Line529.Y1 = 0.698!
        Me.Line529.Y2 = 0.8959166!
        '
        'Text573
        '
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.1666667!
        Me.Text573.Left = 5.583333!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight"& _ 
    ": normal; text-align: right"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 0.1666667!
        Me.Text573.Width = 1.916667!
        '
        'Text574
        '
        Me.Text574.DataField = "AgencyCityStateZip"
        Me.Text574.Height = 0.1666667!
        Me.Text574.Left = 5.583333!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight"& _ 
    ": normal; text-align: right"
        Me.Text574.Tag = ""
        Me.Text574.Text = "AgencyCityStateZip"
        Me.Text574.Top = 0.3333333!
        Me.Text574.Width = 1.916667!
        '
        'Line586
        '
        Me.Line586.Height = 0!
        Me.Line586.Left = 0!
        Me.Line586.LineWeight = 0!
        Me.Line586.Name = "Line586"
        Me.Line586.Tag = ""
        Me.Line586.Top = 1.302083!
        Me.Line586.Width = 7.5!
        Me.Line586.X1 = 0!
        Me.Line586.X2 = 7.5!
        Me.Line586.Y1 = 1.302083!
        Me.Line586.Y2 = 1.302083!
        '
        'txtScheduleStartDate
        '
        Me.txtScheduleStartDate.CanGrow = false
        Me.txtScheduleStartDate.DataField = "ScheduleStopDate"
        Me.txtScheduleStartDate.Height = 0.1666667!
        Me.txtScheduleStartDate.Left = 1.875!
        Me.txtScheduleStartDate.Name = "txtScheduleStartDate"
        Me.txtScheduleStartDate.OutputFormat = resources.GetString("txtScheduleStartDate.OutputFormat")
        Me.txtScheduleStartDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: "& _ 
    "8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: "& _ 
    "nowrap"
        Me.txtScheduleStartDate.Tag = ""
        Me.txtScheduleStartDate.Text = "ScheduleStopDate"
        Me.txtScheduleStartDate.Top = 1.125!
        Me.txtScheduleStartDate.Width = 0.5625!
        '
        'Label618
        '
        Me.Label618.Height = 0.1666667!
        Me.Label618.HyperLink = Nothing
        Me.Label618.Left = 1.25!
        Me.Label618.Name = "Label618"
        Me.Label618.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label618.Tag = ""
        Me.Label618.Text = "Stop Date:"
        Me.Label618.Top = 1.125!
        Me.Label618.Width = 0.7291667!
        '
        'Line623
        '
        Me.Line623.Height = 0.1979166!
        Me.Line623.Left = 2.447917!
        Me.Line623.LineWeight = 0!
        Me.Line623.Name = "Line623"
        Me.Line623.Tag = ""
        Me.Line623.Top = 0.6979167!
        Me.Line623.Width = 0!
        Me.Line623.X1 = 2.447917!
        Me.Line623.X2 = 2.447917!
        Me.Line623.Y1 = 0.6979167!
        Me.Line623.Y2 = 0.8958333!
        '
        'Line625
        '
        Me.Line625.Height = 0.1979166!
        Me.Line625.Left = 5.569833!
        Me.Line625.LineWeight = 0!
        Me.Line625.Name = "Line625"
        Me.Line625.Tag = ""
        Me.Line625.Top = 0.6979167!
        Me.Line625.Width = 0!
        Me.Line625.X1 = 5.569833!
        Me.Line625.X2 = 5.569833!
        Me.Line625.Y1 = 0.6979167!
        Me.Line625.Y2 = 0.8958333!
        '
        'Line628
        '
        Me.Line628.Height = 0.197917!
        Me.Line628.Left = 2.447917!
        Me.Line628.LineWeight = 0!
        Me.Line628.Name = "Line628"
        Me.Line628.Tag = ""
        Me.Line628.Top = 0.90625!
        Me.Line628.Width = 0!
        Me.Line628.X1 = 2.447917!
        Me.Line628.X2 = 2.447917!
        Me.Line628.Y1 = 0.90625!
        Me.Line628.Y2 = 1.104167!
        '
        'Line629
        '
        Me.Line629.Height = 0.214583!
        Me.Line629.Left = 1.229167!
        Me.Line629.LineWeight = 0!
        Me.Line629.Name = "Line629"
        Me.Line629.Tag = ""
        Me.Line629.Top = 1.09375!
        Me.Line629.Width = 0!
        Me.Line629.X1 = 1.229167!
        Me.Line629.X2 = 1.229167!
        Me.Line629.Y1 = 1.09375!
        Me.Line629.Y2 = 1.308333!
        '
        'Line630
        '
        Me.Line630.Height = 0.214583!
        Me.Line630.Left = 2.447917!
        Me.Line630.LineWeight = 0!
        Me.Line630.Name = "Line630"
        Me.Line630.Tag = ""
        Me.Line630.Top = 1.09375!
        Me.Line630.Width = 0!
        Me.Line630.X1 = 2.447917!
        Me.Line630.X2 = 2.447917!
        Me.Line630.Y1 = 1.09375!
        Me.Line630.Y2 = 1.308333!
        '
        'Line631
        '
        Me.Line631.Height = 0.214583!
        Me.Line631.Left = 4.57!
        Me.Line631.LineWeight = 0!
        Me.Line631.Name = "Line631"
        Me.Line631.Tag = ""
        Me.Line631.Top = 1.094!
        Me.Line631.Width = 0!
        Me.Line631.X1 = 4.57!
        Me.Line631.X2 = 4.57!
        Me.Line631.Y1 = 1.094!
        Me.Line631.Y2 = 1.308583!
        '
        'Text632
        '
        Me.Text632.CanGrow = false
        Me.Text632.DataField = "ProviderType"
        Me.Text632.Height = 0.1458333!
        Me.Text632.Left = 5.468!
        Me.Text632.Name = "Text632"
        Me.Text632.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left; white-space: nowrap"
        Me.Text632.Tag = ""
        Me.Text632.Text = "ProviderType"
        Me.Text632.Top = 1.125!
        Me.Text632.Width = 1.994167!
        '
        'Label633
        '
        Me.Label633.Height = 0.1458333!
        Me.Label633.HyperLink = Nothing
        Me.Label633.Left = 4.667!
        Me.Label633.Name = "Label633"
        Me.Label633.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label633.Tag = ""
        Me.Label633.Text = "Provider Type:"
        Me.Label633.Top = 1.125!
        Me.Label633.Width = 0.75!
        '
        'Label635
        '
        Me.Label635.Height = 0.3333333!
        Me.Label635.HyperLink = Nothing
        Me.Label635.Left = 1.708333!
        Me.Label635.Name = "Label635"
        Me.Label635.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: center"
        Me.Label635.Tag = ""
        Me.Label635.Text = "Provider Initials"
        Me.Label635.Top = 1.302!
        Me.Label635.Width = 0.4583333!
        '
        'Line637
        '
        Me.Line637.Height = 0.332639!
        Me.Line637.Left = 6.875!
        Me.Line637.LineWeight = 0!
        Me.Line637.Name = "Line637"
        Me.Line637.Tag = ""
        Me.Line637.Top = 1.302!
        Me.Line637.Width = 0!
        Me.Line637.X1 = 6.875!
        Me.Line637.X2 = 6.875!
        Me.Line637.Y1 = 1.302!
        Me.Line637.Y2 = 1.634639!
        '
        'Label640
        '
        Me.Label640.Height = 0.3333333!
        Me.Label640.HyperLink = Nothing
        Me.Label640.Left = 2.583333!
        Me.Label640.Name = "Label640"
        Me.Label640.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: center"
        Me.Label640.Tag = ""
        Me.Label640.Text = "Provider Initials"
        Me.Label640.Top = 1.302!
        Me.Label640.Width = 0.4583333!
        '
        'Line646
        '
        Me.Line646.Height = 0.332639!
        Me.Line646.Left = 1.291667!
        Me.Line646.LineWeight = 0!
        Me.Line646.Name = "Line646"
        Me.Line646.Tag = ""
        Me.Line646.Top = 1.302!
        Me.Line646.Width = 0!
        Me.Line646.X1 = 1.291667!
        Me.Line646.X2 = 1.291667!
        Me.Line646.Y1 = 1.302!
        Me.Line646.Y2 = 1.634639!
        '
        'Line647
        '
        Me.Line647.Height = 0.332639!
        Me.Line647.Left = 1.708333!
        Me.Line647.LineWeight = 0!
        Me.Line647.Name = "Line647"
        Me.Line647.Tag = ""
        Me.Line647.Top = 1.302!
        Me.Line647.Width = 0!
        Me.Line647.X1 = 1.708333!
        Me.Line647.X2 = 1.708333!
        Me.Line647.Y1 = 1.302!
        Me.Line647.Y2 = 1.634639!
        '
        'Line648
        '
        Me.Line648.Height = 0.332639!
        Me.Line648.Left = 2.166667!
        Me.Line648.LineWeight = 0!
        Me.Line648.Name = "Line648"
        Me.Line648.Tag = ""
        Me.Line648.Top = 1.302!
        Me.Line648.Width = 0!
        Me.Line648.X1 = 2.166667!
        Me.Line648.X2 = 2.166667!
        Me.Line648.Y1 = 1.302!
        Me.Line648.Y2 = 1.634639!
        '
        'Line649
        '
        Me.Line649.Height = 0.332639!
        Me.Line649.Left = 2.583333!
        Me.Line649.LineWeight = 0!
        Me.Line649.Name = "Line649"
        Me.Line649.Tag = ""
        Me.Line649.Top = 1.302!
        Me.Line649.Width = 0!
        Me.Line649.X1 = 2.583333!
        Me.Line649.X2 = 2.583333!
        Me.Line649.Y1 = 1.302!
        Me.Line649.Y2 = 1.634639!
        '
        'Line650
        '
        Me.Line650.Height = 0.332639!
        Me.Line650.Left = 3.041667!
        Me.Line650.LineWeight = 0!
        Me.Line650.Name = "Line650"
        Me.Line650.Tag = ""
        Me.Line650.Top = 1.302!
        Me.Line650.Width = 0!
        Me.Line650.X1 = 3.041667!
        Me.Line650.X2 = 3.041667!
        Me.Line650.Y1 = 1.302!
        Me.Line650.Y2 = 1.634639!
        '
        'Box507
        '
        Me.Box507.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Height = 0.3333333!
        Me.Box507.Left = 0!
        Me.Box507.Name = "Box507"
        Me.Box507.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box507.Tag = ""
        Me.Box507.Top = 1.308!
        Me.Box507.Width = 7.5!
        '
        'Line1
        '
        Me.Line1.Height = 0.197917!
        Me.Line1.Left = 5.57!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.896!
        Me.Line1.Width = 0!
        Me.Line1.X1 = 5.57!
        Me.Line1.X2 = 5.57!
        Me.Line1.Y1 = 0.896!
        Me.Line1.Y2 = 1.093917!
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label542, Me.Label541, Me.Label540, Me.Label539, Me.Label536, Me.Line537, Me.Line538, Me.txtTimeSheetID, Me.Barcode1})
        Me.ScheduleMonthFooter.Height = 1.854167!
        Me.ScheduleMonthFooter.KeepTogether = true
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        Me.ScheduleMonthFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label542
        '
        Me.Label542.Height = 0.1666667!
        Me.Label542.HyperLink = Nothing
        Me.Label542.Left = 6.25!
        Me.Label542.Name = "Label542"
        Me.Label542.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: right"
        Me.Label542.Tag = ""
        Me.Label542.Text = "Date"
        Me.Label542.Top = 1.3125!
        Me.Label542.Width = 1.25!
        '
        'Label541
        '
        Me.Label541.Height = 0.1666667!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 3.875!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Provider Signature"
        Me.Label541.Top = 1.3125!
        Me.Label541.Width = 1.25!
        '
        'Label540
        '
        Me.Label540.Height = 0.1666667!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = 2.375!
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: right"
        Me.Label540.Tag = ""
        Me.Label540.Text = "Date"
        Me.Label540.Top = 1.3125!
        Me.Label540.Width = 1.25!
        '
        'Label539
        '
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 0!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Parent Signature"
        Me.Label539.Top = 1.3125!
        Me.Label539.Width = 1.25!
        '
        'Label536
        '
        Me.Label536.Height = 1.020833!
        Me.Label536.HyperLink = Nothing
        Me.Label536.Left = 0!
        Me.Label536.Name = "Label536"
        Me.Label536.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label536.Tag = ""
        Me.Label536.Text = resources.GetString("Label536.Text")
        Me.Label536.Top = 0.1875!
        Me.Label536.Width = 7.447917!
        '
        'Line537
        '
        Me.Line537.Height = 0!
        Me.Line537.Left = 0!
        Me.Line537.LineWeight = 0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 1.3125!
        Me.Line537.Width = 3.625!
        Me.Line537.X1 = 0!
        Me.Line537.X2 = 3.625!
        Me.Line537.Y1 = 1.3125!
        Me.Line537.Y2 = 1.3125!
        '
        'Line538
        '
        Me.Line538.Height = 0!
        Me.Line538.Left = 3.875!
        Me.Line538.LineWeight = 0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 1.3125!
        Me.Line538.Width = 3.625!
        Me.Line538.X1 = 3.875!
        Me.Line538.X2 = 7.5!
        Me.Line538.Y1 = 1.3125!
        Me.Line538.Y2 = 1.3125!
        '
        'txtTimeSheetID
        '
        Me.txtTimeSheetID.DataField = "TimeSheetID"
        Me.txtTimeSheetID.Height = 0.1666667!
        Me.txtTimeSheetID.Left = 5.708333!
        Me.txtTimeSheetID.Name = "txtTimeSheetID"
        Me.txtTimeSheetID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s"& _ 
    "ize: 8pt; font-weight: normal; text-align: center"
        Me.txtTimeSheetID.Tag = ""
        Me.txtTimeSheetID.Text = "TimeSheetID"
        Me.txtTimeSheetID.Top = 1.6875!
        Me.txtTimeSheetID.Width = 1.791667!
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = false
        Me.Barcode1.DataField = "Barcode"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8!)
        Me.Barcode1.Height = 0.146!
        Me.Barcode1.Left = 5.794!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0!
        Me.Barcode1.QuietZoneLeft = 0!
        Me.Barcode1.QuietZoneRight = 0!
        Me.Barcode1.QuietZoneTop = 0!
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 1.526!
        Me.Barcode1.Width = 1.458!
        '
        'FamilyFeeHeader
        '
        Me.FamilyFeeHeader.Height = 0!
        Me.FamilyFeeHeader.Name = "FamilyFeeHeader"
        Me.FamilyFeeHeader.Visible = false
        '
        'FamilyFeeFooter
        '
        Me.FamilyFeeFooter.CanGrow = false
        Me.FamilyFeeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label562, Me.txtFullTimeFee, Me.Label565, Me.Label566, Me.txtPartTimeFee, Me.Label570})
        Me.FamilyFeeFooter.Height = 0.1875!
        Me.FamilyFeeFooter.KeepTogether = true
        Me.FamilyFeeFooter.Name = "FamilyFeeFooter"
        Me.FamilyFeeFooter.Visible = false
        '
        'Label562
        '
        Me.Label562.Height = 0.1875!
        Me.Label562.HyperLink = Nothing
        Me.Label562.Left = 0.08333334!
        Me.Label562.Name = "Label562"
        Me.Label562.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label562.Tag = ""
        Me.Label562.Text = "Please attach a receipt for the daily Family Fee of"
        Me.Label562.Top = 0!
        Me.Label562.Width = 3.416667!
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.DataField = "FullTimeFee"
        Me.txtFullTimeFee.Height = 0.1875!
        Me.txtFullTimeFee.Left = 3.5!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = resources.GetString("txtFullTimeFee.OutputFormat")
        Me.txtFullTimeFee.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtFullTimeFee.Tag = ""
        Me.txtFullTimeFee.Text = "FullTimeFee"
        Me.txtFullTimeFee.Top = 0!
        Me.txtFullTimeFee.Width = 0.5833333!
        '
        'Label565
        '
        Me.Label565.Height = 0.1875!
        Me.Label565.HyperLink = Nothing
        Me.Label565.Left = 4.125!
        Me.Label565.Name = "Label565"
        Me.Label565.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label565.Tag = ""
        Me.Label565.Text = "Full-Time"
        Me.Label565.Top = 0!
        Me.Label565.Width = 0.7083333!
        '
        'Label566
        '
        Me.Label566.Height = 0.1875!
        Me.Label566.HyperLink = Nothing
        Me.Label566.Left = 4.833333!
        Me.Label566.Name = "Label566"
        Me.Label566.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label566.Tag = ""
        Me.Label566.Text = "and"
        Me.Label566.Top = 0!
        Me.Label566.Width = 0.3333333!
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.DataField = "PartTimeFee"
        Me.txtPartTimeFee.Height = 0.1875!
        Me.txtPartTimeFee.Left = 5.208333!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = resources.GetString("txtPartTimeFee.OutputFormat")
        Me.txtPartTimeFee.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtPartTimeFee.Tag = ""
        Me.txtPartTimeFee.Text = "PartTimeFee"
        Me.txtPartTimeFee.Top = 0!
        Me.txtPartTimeFee.Width = 0.6666667!
        '
        'Label570
        '
        Me.Label570.Height = 0.1875!
        Me.Label570.HyperLink = Nothing
        Me.Label570.Left = 5.875!
        Me.Label570.Name = "Label570"
        Me.Label570.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label570.Tag = ""
        Me.Label570.Text = "Part-Time to this form"
        Me.Label570.Top = 0!
        Me.Label570.Width = 1.583333!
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
        'AttendanceSheetReport_DradeRen
        '
        Me.MasterReport = false
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports"& _ 
    "2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_Default]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.625!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11!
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
        Me.Sections.Add(Me.FamilyFeeHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.FamilyFeeFooter)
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size:"& _ 
    " 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtCalendardate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text425,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHasService,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ProviderName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text760,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text761,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text495,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text579,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text528,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label524,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label525,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label526,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label511,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text575,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text442,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label443,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label444,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text446,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text447,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text448,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text449,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text471,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label472,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label474,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label480,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label481,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label483,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label484,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label487,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text488,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text490,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label491,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text492,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label493,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label494,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label508,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label510,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label518,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label519,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text573,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text574,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtScheduleStartDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label618,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text632,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label633,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label635,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label640,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label542,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label541,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label540,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label539,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label536,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTimeSheetID,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label562,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFullTimeFee,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label565,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label566,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPartTimeFee,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label570,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit

End Sub
    Friend WithEvents txtCalendardate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Box325 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Line414 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line415 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line416 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line417 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line418 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line419 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line420 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line421 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line422 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text425 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line638 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lnWeek As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleMonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleMonthFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FamilyFeeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyFeeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text760 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text761 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label524 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label525 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label526 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label511 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text575 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text442 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label443 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label444 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text446 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text447 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text448 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text449 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text471 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label472 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label474 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line476 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line477 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label480 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label483 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label484 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label487 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text488 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text490 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label491 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text492 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label493 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label494 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text495 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box507 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label508 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label510 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line512 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line513 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line515 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line516 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label518 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label519 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line520 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line527 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line529 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box530 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text573 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text574 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text579 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line586 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text528 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtScheduleStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label618 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line623 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line625 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line628 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line629 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line630 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line631 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text632 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label633 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label635 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line637 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label640 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line646 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line647 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line648 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line649 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line650 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label562 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label565 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label566 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label570 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label536 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line537 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line538 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label539 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label542 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTimeSheetID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SortByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramDisplayHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramDisplayFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
End Class
