<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceSheetReport_GARMEZA
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_GARMEZA))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtStopTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtBoxID = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtBoxName = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape5 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.CalendarDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.CalendarDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label712 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text707 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text708 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text709 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text710 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text711 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label713 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label714 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label715 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label716 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text717 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label718 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label719 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label720 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label721 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line722 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label723 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label724 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line725 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.txtStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label712, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text707, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text708, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text709, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text710, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text711, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label713, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label714, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label715, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label716, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text717, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label718, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label719, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label720, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label721, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label723, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label724, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanShrink = True
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtStopTime, Me.Shape2, Me.txtBoxID, Me.txtBoxName, Me.txtChildName, Me.txtStartTime, Me.Shape1, Me.txtChildID, Me.Shape3, Me.Shape4, Me.Shape5})
        Me.Detail.Height = 0.2293335!
        Me.Detail.Name = "Detail"
        '
        'txtStopTime
        '
        Me.txtStopTime.DataField = "StopTime"
        Me.txtStopTime.Height = 0.25!
        Me.txtStopTime.Left = 3.459!
        Me.txtStopTime.Name = "txtStopTime"
        Me.txtStopTime.OutputFormat = resources.GetString("txtStopTime.OutputFormat")
        Me.txtStopTime.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.txtStopTime.Tag = ""
        Me.txtStopTime.Text = "StopTime"
        Me.txtStopTime.Top = 0.0!
        Me.txtStopTime.Width = 0.5833333!
        '
        'Shape2
        '
        Me.Shape2.Height = 0.25!
        Me.Shape2.Left = 3.458!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Top = 0.0!
        Me.Shape2.Width = 0.5836663!
        '
        'txtBoxID
        '
        Me.txtBoxID.Height = 0.25!
        Me.txtBoxID.Left = 0.0!
        Me.txtBoxID.LineWeight = 0.0!
        Me.txtBoxID.Name = "txtBoxID"
        Me.txtBoxID.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.txtBoxID.Tag = ""
        Me.txtBoxID.Top = 0.0!
        Me.txtBoxID.Width = 0.78125!
        '
        'txtBoxName
        '
        Me.txtBoxName.Height = 0.25!
        Me.txtBoxName.Left = 0.78125!
        Me.txtBoxName.LineWeight = 0.0!
        Me.txtBoxName.Name = "txtBoxName"
        Me.txtBoxName.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.txtBoxName.Tag = ""
        Me.txtBoxName.Top = 0.0!
        Me.txtBoxName.Width = 2.09375!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1453333!
        Me.txtChildName.Left = 0.875!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.04166667!
        Me.txtChildName.Width = 2.0!
        '
        'txtStartTime
        '
        Me.txtStartTime.DataField = "StartTime"
        Me.txtStartTime.Height = 0.25!
        Me.txtStartTime.Left = 2.875!
        Me.txtStartTime.Name = "txtStartTime"
        Me.txtStartTime.OutputFormat = resources.GetString("txtStartTime.OutputFormat")
        Me.txtStartTime.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.txtStartTime.Tag = ""
        Me.txtStartTime.Text = "StartTime"
        Me.txtStartTime.Top = 0.0!
        Me.txtStartTime.Width = 0.5833333!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.25!
        Me.Shape1.Left = 2.875!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0.0!
        Me.Shape1.Width = 0.5833333!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1453333!
        Me.txtChildID.Left = 0.0!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.04166667!
        Me.txtChildID.Width = 0.78125!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.25!
        Me.Shape3.Left = 4.042!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0.0!
        Me.Shape3.Width = 0.9166667!
        '
        'Shape4
        '
        Me.Shape4.Height = 0.25!
        Me.Shape4.Left = 4.959!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0.0!
        Me.Shape4.Width = 0.90625!
        '
        'Shape5
        '
        Me.Shape5.Height = 0.25!
        Me.Shape5.Left = 5.864!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape5.Top = 0.0!
        Me.Shape5.Width = 1.595!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1})
        Me.PageFooter.Height = 0.2083333!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Page {PageNumber} "
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 6.365!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8pt"
        Me.ReportInfo1.Top = 0.01!
        Me.ReportInfo1.Width = 1.093999!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.BackColor = System.Drawing.Color.White
        Me.ClassroomIDHeader.CanGrow = False
        Me.ClassroomIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label712, Me.Text707, Me.Text708, Me.Text709, Me.Text710, Me.Text711, Me.Label713, Me.Label714, Me.Label715, Me.Label716, Me.Text717, Me.Label718, Me.Label719, Me.Label720, Me.Label721, Me.Line722, Me.Label723, Me.Label724, Me.Line725})
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Height = 2.010417!
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        '
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.Height = 0.0!
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
        Me.ClassroomIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'CalendarDateHeader
        '
        Me.CalendarDateHeader.DataField = "CalendarDate"
        Me.CalendarDateHeader.Height = 0.0!
        Me.CalendarDateHeader.Name = "CalendarDateHeader"
        '
        'CalendarDateFooter
        '
        Me.CalendarDateFooter.Height = 0.0!
        Me.CalendarDateFooter.Name = "CalendarDateFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'Label712
        '
        Me.Label712.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label712.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label712.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label712.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label712.Height = 0.3020833!
        Me.Label712.HyperLink = Nothing
        Me.Label712.Left = 0.7815833!
        Me.Label712.Name = "Label712"
        Me.Label712.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label712.Tag = ""
        Me.Label712.Text = "Child Name"
        Me.Label712.Top = 1.708333!
        Me.Label712.Width = 2.09375!
        '
        'Text707
        '
        Me.Text707.DataField = "ProviderName"
        Me.Text707.Height = 0.25!
        Me.Text707.Left = 0.8336667!
        Me.Text707.Name = "Text707"
        Me.Text707.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.Text707.Tag = ""
        Me.Text707.Text = "ProviderName"
        Me.Text707.Top = 0.7916667!
        Me.Text707.Width = 3.166667!
        '
        'Text708
        '
        Me.Text708.DataField = "ProviderID"
        Me.Text708.Height = 0.1666667!
        Me.Text708.Left = 6.219082!
        Me.Text708.Name = "Text708"
        Me.Text708.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.Text708.Tag = ""
        Me.Text708.Text = "ProviderID"
        Me.Text708.Top = 1.0625!
        Me.Text708.Width = 0.5!
        '
        'Text709
        '
        Me.Text709.DataField = "Phone"
        Me.Text709.Height = 0.1770833!
        Me.Text709.Left = 6.219082!
        Me.Text709.Name = "Text709"
        Me.Text709.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.Text709.Tag = ""
        Me.Text709.Text = "Phone"
        Me.Text709.Top = 0.8229167!
        Me.Text709.Width = 0.9583333!
        '
        'Text710
        '
        Me.Text710.DataField = "AgencyName"
        Me.Text710.Height = 0.2916667!
        Me.Text710.Left = 0.0003333092!
        Me.Text710.Name = "Text710"
        Me.Text710.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; " &
    "text-align: center"
        Me.Text710.Tag = ""
        Me.Text710.Text = "AgencyName"
        Me.Text710.Top = 0.0!
        Me.Text710.Width = 7.458333!
        '
        'Text711
        '
        Me.Text711.DataField = "AttendanceSheetDate"
        Me.Text711.Height = 0.25!
        Me.Text711.Left = 0.0003333092!
        Me.Text711.Name = "Text711"
        Me.Text711.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; " &
    "text-align: center"
        Me.Text711.Tag = ""
        Me.Text711.Text = "AttendanceSheetDate"
        Me.Text711.Top = 0.2916667!
        Me.Text711.Width = 7.458333!
        '
        'Label713
        '
        Me.Label713.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label713.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label713.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label713.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label713.Height = 0.3020833!
        Me.Label713.HyperLink = Nothing
        Me.Label713.Left = 2.875333!
        Me.Label713.Name = "Label713"
        Me.Label713.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label713.Tag = ""
        Me.Label713.Text = "Schedule" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Start"
        Me.Label713.Top = 1.708333!
        Me.Label713.Width = 0.5833333!
        '
        'Label714
        '
        Me.Label714.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label714.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label714.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label714.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label714.Height = 0.3020833!
        Me.Label714.HyperLink = Nothing
        Me.Label714.Left = 5.864917!
        Me.Label714.Name = "Label714"
        Me.Label714.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align:" &
    " center"
        Me.Label714.Tag = ""
        Me.Label714.Text = "Staff Use Only"
        Me.Label714.Top = 1.708333!
        Me.Label714.Width = 1.59375!
        '
        'Label715
        '
        Me.Label715.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label715.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label715.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label715.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label715.Height = 0.3020833!
        Me.Label715.HyperLink = Nothing
        Me.Label715.Left = 0.0003333092!
        Me.Label715.Name = "Label715"
        Me.Label715.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label715.Tag = ""
        Me.Label715.Text = "Child" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID"
        Me.Label715.Top = 1.708333!
        Me.Label715.Width = 0.78125!
        '
        'Label716
        '
        Me.Label716.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label716.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label716.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label716.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label716.Height = 0.3020833!
        Me.Label716.HyperLink = Nothing
        Me.Label716.Left = 4.041999!
        Me.Label716.Name = "Label716"
        Me.Label716.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label716.Tag = ""
        Me.Label716.Text = "Time In" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label716.Top = 1.708333!
        Me.Label716.Width = 0.90625!
        '
        'Text717
        '
        Me.Text717.DataField = "ClassName"
        Me.Text717.Height = 0.2291667!
        Me.Text717.Left = 0.8336667!
        Me.Text717.Name = "Text717"
        Me.Text717.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.Text717.Tag = ""
        Me.Text717.Text = "ClassName"
        Me.Text717.Top = 1.0625!
        Me.Text717.Width = 3.166667!
        '
        'Label718
        '
        Me.Label718.Height = 0.2083333!
        Me.Label718.HyperLink = Nothing
        Me.Label718.Left = 0.08366667!
        Me.Label718.Name = "Label718"
        Me.Label718.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label718.Tag = ""
        Me.Label718.Text = "Provider:"
        Me.Label718.Top = 0.7916667!
        Me.Label718.Width = 0.7083333!
        '
        'Label719
        '
        Me.Label719.Height = 0.2083333!
        Me.Label719.HyperLink = Nothing
        Me.Label719.Left = 0.08366667!
        Me.Label719.Name = "Label719"
        Me.Label719.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label719.Tag = ""
        Me.Label719.Text = "Classroom:"
        Me.Label719.Top = 1.0625!
        Me.Label719.Width = 0.7083333!
        '
        'Label720
        '
        Me.Label720.Height = 0.1770833!
        Me.Label720.HyperLink = Nothing
        Me.Label720.Left = 5.458667!
        Me.Label720.Name = "Label720"
        Me.Label720.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label720.Tag = ""
        Me.Label720.Text = "Phone:"
        Me.Label720.Top = 0.8229167!
        Me.Label720.Width = 0.7604167!
        '
        'Label721
        '
        Me.Label721.Height = 0.1659722!
        Me.Label721.HyperLink = Nothing
        Me.Label721.Left = 5.458667!
        Me.Label721.Name = "Label721"
        Me.Label721.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label721.Tag = ""
        Me.Label721.Text = "Provider ID:"
        Me.Label721.Top = 1.0625!
        Me.Label721.Width = 0.7604167!
        '
        'Line722
        '
        Me.Line722.Height = 0.0!
        Me.Line722.Left = 0.0003333092!
        Me.Line722.LineWeight = 1.0!
        Me.Line722.Name = "Line722"
        Me.Line722.Tag = ""
        Me.Line722.Top = 1.520833!
        Me.Line722.Width = 7.45!
        Me.Line722.X1 = 0.0003333092!
        Me.Line722.X2 = 7.450334!
        Me.Line722.Y1 = 1.520833!
        Me.Line722.Y2 = 1.520833!
        '
        'Label723
        '
        Me.Label723.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label723.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label723.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label723.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label723.Height = 0.3020833!
        Me.Label723.HyperLink = Nothing
        Me.Label723.Left = 3.458667!
        Me.Label723.Name = "Label723"
        Me.Label723.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label723.Tag = ""
        Me.Label723.Text = "Schedule" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stop"
        Me.Label723.Top = 1.708333!
        Me.Label723.Width = 0.5833333!
        '
        'Label724
        '
        Me.Label724.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label724.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label724.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label724.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label724.Height = 0.3020833!
        Me.Label724.HyperLink = Nothing
        Me.Label724.Left = 4.948249!
        Me.Label724.Name = "Label724"
        Me.Label724.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label724.Tag = ""
        Me.Label724.Text = "Time Out" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label724.Top = 1.708333!
        Me.Label724.Width = 0.9159722!
        '
        'Line725
        '
        Me.Line725.Height = 0.0!
        Me.Line725.Left = 0.0003333092!
        Me.Line725.LineWeight = 1.0!
        Me.Line725.Name = "Line725"
        Me.Line725.Tag = ""
        Me.Line725.Top = 1.552083!
        Me.Line725.Width = 7.45!
        Me.Line725.X1 = 0.0003333092!
        Me.Line725.X2 = 7.450334!
        Me.Line725.Y1 = 1.552083!
        Me.Line725.Y2 = 1.552083!
        '
        'AttendanceSheetReport_GARMEZA
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReps" &
    "orts2000(5.19).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_GARMEZA]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.459!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CalendarDateHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.CalendarDateFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtStopTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label712, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text707, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text708, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text709, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text710, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text711, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label713, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label714, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label715, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label716, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text717, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label718, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label719, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label720, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label721, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label723, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label724, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents txtStopTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtBoxID As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtBoxName As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape5 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents CalendarDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CalendarDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label712 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text707 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text708 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text709 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text710 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text711 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label713 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label714 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label715 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label716 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text717 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label718 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label719 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label720 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label721 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line722 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label723 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label724 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line725 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
