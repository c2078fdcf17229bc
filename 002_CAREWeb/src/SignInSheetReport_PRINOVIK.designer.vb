<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SignInSheetReport_PRINOVIK
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New
        Me.InitializeComponent
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    '<summary>
    ' Required method for Designer support - do not modify
    ' the contents of this method with the code editor.
    ' </summary>

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SignInSheetReport_PRINOVIK))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtClosed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblWed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line629 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txt3rdWedFlag = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtIsClosed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.LocationHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LocationFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.YearPartHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.YearPartFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.MonthPartHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.MonthPartFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box593 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label609 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label611 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label615 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text448 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text449 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text488 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label670 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text671 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line621 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line623 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line626 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3rdWedFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIsClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtClosed, Me.Box325, Me.lblWed, Me.txtCalendarDate, Me.txtHasService, Me.Line629, Me.Line630, Me.Line13, Me.Line14, Me.Line12, Me.txt3rdWedFlag, Me.txtIsClosed})
        Me.Detail.Height = 0.3001666!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtClosed
        '
        Me.txtClosed.Height = 0.258!
        Me.txtClosed.Left = 2.146!
        Me.txtClosed.Name = "txtClosed"
        Me.txtClosed.Style = "color: DarkGray; font-size: 9pt; font-weight: bold; text-align: left"
        Me.txtClosed.Tag = ""
        Me.txtClosed.Text = "CLOSED"
        Me.txtClosed.Top = 0.042!
        Me.txtClosed.Width = 1.77!
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.3!
        Me.Box325.Left = 0.009999998!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0!
        Me.Box325.Width = 7.5!
        '
        'lblWed
        '
        Me.lblWed.Height = 0.258!
        Me.lblWed.Left = 2.146!
        Me.lblWed.Name = "lblWed"
        Me.lblWed.Style = "color: DarkGray; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblWed.Tag = ""
        Me.lblWed.Text = "PELLELIX closes at 2:30pm"
        Me.lblWed.Top = 0!
        Me.lblWed.Width = 1.927001!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "DaySchedule"
        Me.txtCalendarDate.Height = 0.258!
        Me.txtCalendarDate.Left = 0.042!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.OutputFormat = resources.GetString("txtCalendarDate.OutputFormat")
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal;" & _
            " text-align: center"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "Day Schedule"
        Me.txtCalendarDate.Top = 0!
        Me.txtCalendarDate.Width = 0.917!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.125!
        Me.txtHasService.Left = 2.115!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.062!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'Line629
        '
        Me.Line629.Height = 0.3!
        Me.Line629.Left = 1.833!
        Me.Line629.LineWeight = 0!
        Me.Line629.Name = "Line629"
        Me.Line629.Tag = ""
        Me.Line629.Top = 0!
        Me.Line629.Width = 1.072884E-06!
        Me.Line629.X1 = 1.833!
        Me.Line629.X2 = 1.833001!
        Me.Line629.Y1 = 0!
        Me.Line629.Y2 = 0.3!
        '
        'Line630
        '
        Me.Line630.Height = 0.3!
        Me.Line630.Left = 3.916!
        Me.Line630.LineWeight = 0!
        Me.Line630.Name = "Line630"
        Me.Line630.Tag = ""
        Me.Line630.Top = 0!
        Me.Line630.Width = 0!
        Me.Line630.X1 = 3.916!
        Me.Line630.X2 = 3.916!
        Me.Line630.Y1 = 0!
        Me.Line630.Y2 = 0.3!
        '
        'Line13
        '
        Me.Line13.Height = 0.3!
        Me.Line13.Left = 0.997!
        Me.Line13.LineWeight = 0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 0!
        Me.Line13.Width = 0!
        Me.Line13.X1 = 0.997!
        Me.Line13.X2 = 0.997!
        Me.Line13.Y1 = 0!
        Me.Line13.Y2 = 0.3!
        '
        'Line14
        '
        Me.Line14.Height = 0.3!
        Me.Line14.Left = 4.687!
        Me.Line14.LineWeight = 0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 0!
        Me.Line14.Width = 1.430511E-06!
        Me.Line14.X1 = 4.687!
        Me.Line14.X2 = 4.687001!
        Me.Line14.Y1 = 0!
        Me.Line14.Y2 = 0.3!
        '
        'Line12
        '
        Me.Line12.Height = 0.3!
        Me.Line12.Left = 6.739!
        Me.Line12.LineWeight = 0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0!
        Me.Line12.Width = 0!
        Me.Line12.X1 = 6.739!
        Me.Line12.X2 = 6.739!
        Me.Line12.Y1 = 0!
        Me.Line12.Y2 = 0.3!
        '
        'txt3rdWedFlag
        '
        Me.txt3rdWedFlag.DataField = "Is3rdWed"
        Me.txt3rdWedFlag.Height = 0.125!
        Me.txt3rdWedFlag.Left = 1.03!
        Me.txt3rdWedFlag.Name = "txt3rdWedFlag"
        Me.txt3rdWedFlag.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left"
        Me.txt3rdWedFlag.Tag = ""
        Me.txt3rdWedFlag.Text = "3rdWed"
        Me.txt3rdWedFlag.Top = 0.062!
        Me.txt3rdWedFlag.Visible = False
        Me.txt3rdWedFlag.Width = 1.0!
        '
        'txtIsClosed
        '
        Me.txtIsClosed.DataField = "IsClosed"
        Me.txtIsClosed.Height = 0.125!
        Me.txtIsClosed.Left = 3.257!
        Me.txtIsClosed.Name = "txtIsClosed"
        Me.txtIsClosed.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left"
        Me.txtIsClosed.Tag = ""
        Me.txtIsClosed.Text = "IsClosed"
        Me.txtIsClosed.Top = 0.0875833!
        Me.txtIsClosed.Visible = False
        Me.txtIsClosed.Width = 1.0!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1})
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" & _
            "ont-weight: normal"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'LocationHeader
        '
        Me.LocationHeader.DataField = "Location"
        Me.LocationHeader.Height = 0!
        Me.LocationHeader.Name = "LocationHeader"
        '
        'LocationFooter
        '
        Me.LocationFooter.Height = 0!
        Me.LocationFooter.Name = "LocationFooter"
        '
        'ClassNameHeader
        '
        Me.ClassNameHeader.DataField = "ClassName"
        Me.ClassNameHeader.Height = 0!
        Me.ClassNameHeader.Name = "ClassNameHeader"
        '
        'ClassNameFooter
        '
        Me.ClassNameFooter.Height = 0!
        Me.ClassNameFooter.Name = "ClassNameFooter"
        '
        'SortByHeader
        '
        Me.SortByHeader.DataField = "SortBy"
        Me.SortByHeader.Height = 0!
        Me.SortByHeader.Name = "SortByHeader"
        '
        'SortByFooter
        '
        Me.SortByFooter.Height = 0!
        Me.SortByFooter.Name = "SortByFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Height = 0!
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        '
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.Height = 0!
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
        '
        'YearPartHeader
        '
        Me.YearPartHeader.DataField = "YearPart"
        Me.YearPartHeader.Height = 0!
        Me.YearPartHeader.Name = "YearPartHeader"
        '
        'YearPartFooter
        '
        Me.YearPartFooter.Height = 0!
        Me.YearPartFooter.Name = "YearPartFooter"
        '
        'MonthPartHeader
        '
        Me.MonthPartHeader.DataField = "MonthPart"
        Me.MonthPartHeader.Height = 0!
        Me.MonthPartHeader.Name = "MonthPartHeader"
        '
        'MonthPartFooter
        '
        Me.MonthPartFooter.Height = 0!
        Me.MonthPartFooter.Name = "MonthPartFooter"
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box593, Me.Label609, Me.Label611, Me.Label614, Me.Label615, Me.Text579, Me.Text575, Me.Text447, Me.Text448, Me.Text449, Me.Label472, Me.Label480, Me.Label481, Me.Label487, Me.Text488, Me.Text573, Me.Text574, Me.Label670, Me.Text671, Me.TextBox1, Me.Label1, Me.Label607, Me.Line621, Me.Line623, Me.Line626, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Label3, Me.Label4, Me.Label5, Me.Line10, Me.Line11})
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 1.501417!
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'Box593
        '
        Me.Box593.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box593.Height = 0.207!
        Me.Box593.Left = 0.01000001!
        Me.Box593.Name = "Box593"
        Me.Box593.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box593.Tag = ""
        Me.Box593.Top = 1.293!
        Me.Box593.Width = 7.5!
        '
        'Label609
        '
        Me.Label609.Height = 0.187!
        Me.Label609.HyperLink = Nothing
        Me.Label609.Left = 1.833!
        Me.Label609.Name = "Label609"
        Me.Label609.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" & _
            "xt-align: center; ddo-char-set: 1"
        Me.Label609.Tag = ""
        Me.Label609.Text = "Parent Signature"
        Me.Label609.Top = 1.303!
        Me.Label609.Width = 2.083!
        '
        'Label611
        '
        Me.Label611.Height = 0.187!
        Me.Label611.HyperLink = Nothing
        Me.Label611.Left = 4.687!
        Me.Label611.Name = "Label611"
        Me.Label611.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" & _
            "xt-align: center; ddo-char-set: 1"
        Me.Label611.Tag = ""
        Me.Label611.Text = "Parent Signature"
        Me.Label611.Top = 1.303!
        Me.Label611.Width = 2.031!
        '
        'Label614
        '
        Me.Label614.Height = 0.187!
        Me.Label614.HyperLink = Nothing
        Me.Label614.Left = 3.916!
        Me.Label614.Name = "Label614"
        Me.Label614.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" & _
            "xt-align: center; ddo-char-set: 1"
        Me.Label614.Tag = ""
        Me.Label614.Text = "Time Out"
        Me.Label614.Top = 1.303!
        Me.Label614.Width = 0.7710007!
        '
        'Label615
        '
        Me.Label615.Height = 0.187!
        Me.Label615.HyperLink = Nothing
        Me.Label615.Left = 1.03!
        Me.Label615.Name = "Label615"
        Me.Label615.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" & _
            "xt-align: center; ddo-char-set: 1"
        Me.Label615.Tag = ""
        Me.Label615.Text = "Time In"
        Me.Label615.Top = 1.303!
        Me.Label615.Width = 0.771!
        '
        'Text579
        '
        Me.Text579.DataField = "ReportTitle"
        Me.Text579.Height = 0.2916667!
        Me.Text579.Left = 0.00999999!
        Me.Text579.Name = "Text579"
        Me.Text579.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" & _
            "ext-align: center"
        Me.Text579.Tag = ""
        Me.Text579.Text = "REPORT TITLE"
        Me.Text579.Top = 0.011!
        Me.Text579.Width = 7.469!
        '
        'Text575
        '
        Me.Text575.DataField = "AgencyName"
        Me.Text575.Height = 0.1458333!
        Me.Text575.Left = 0!
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left"
        Me.Text575.Tag = ""
        Me.Text575.Text = "AgencyName"
        Me.Text575.Top = 0.303!
        Me.Text575.Width = 1.916667!
        '
        'Text447
        '
        Me.Text447.DataField = "Location"
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 0.615!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " & _
            "nowrap"
        Me.Text447.Tag = ""
        Me.Text447.Text = "ProviderName"
        Me.Text447.Top = 0.844!
        Me.Text447.Width = 1.885417!
        '
        'Text448
        '
        Me.Text448.DataField = "ChildName"
        Me.Text448.Height = 0.1666667!
        Me.Text448.Left = 4.625!
        Me.Text448.Name = "Text448"
        Me.Text448.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " & _
            "nowrap"
        Me.Text448.Tag = ""
        Me.Text448.Text = "=FixName([ChildFirstName],[ChildLastName],2)"
        Me.Text448.Top = 0.844!
        Me.Text448.Width = 1.916333!
        '
        'Text449
        '
        Me.Text449.DataField = "FamilyName"
        Me.Text449.Height = 0.1666667!
        Me.Text449.Left = 4.625!
        Me.Text449.Name = "Text449"
        Me.Text449.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " & _
            "nowrap"
        Me.Text449.Tag = ""
        Me.Text449.Text = "=FixName([FamilyFirstName],[FamilyLastName],2)"
        Me.Text449.Top = 1.074!
        Me.Text449.Width = 1.916667!
        '
        'Label472
        '
        Me.Label472.Height = 0.1666667!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 0!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" & _
            "l; text-align: left; ddo-char-set: 0"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Location:"
        Me.Label472.Top = 0.844!
        Me.Label472.Width = 0.615!
        '
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 3.771!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" & _
            "l; text-align: left; ddo-char-set: 0"
        Me.Label480.Tag = ""
        Me.Label480.Text = "Parent Name:"
        Me.Label480.Top = 1.074!
        Me.Label480.Width = 0.8123327!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 3.771!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" & _
            "l; text-align: left; ddo-char-set: 0"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child Name:"
        Me.Label481.Top = 0.844!
        Me.Label481.Width = 0.8123333!
        '
        'Label487
        '
        Me.Label487.Height = 0.1666667!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 6.583001!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" & _
            "l; text-align: left; ddo-char-set: 0"
        Me.Label487.Tag = ""
        Me.Label487.Text = "ID:"
        Me.Label487.Top = 0.844!
        Me.Label487.Width = 0.2614999!
        '
        'Text488
        '
        Me.Text488.DataField = "ChildID"
        Me.Text488.Height = 0.1666667!
        Me.Text488.Left = 6.843999!
        Me.Text488.Name = "Text488"
        Me.Text488.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left"
        Me.Text488.Tag = ""
        Me.Text488.Text = "ChildID"
        Me.Text488.Top = 0.844!
        Me.Text488.Width = 0.6144997!
        '
        'Text573
        '
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.1458333!
        Me.Text573.Left = 0!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 0.449!
        Me.Text573.Width = 1.916667!
        '
        'Text574
        '
        Me.Text574.DataField = "AgencyCityStateZip"
        Me.Text574.Height = 0.1458333!
        Me.Text574.Left = 0!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left"
        Me.Text574.Tag = ""
        Me.Text574.Text = "=FixCityStateZip([AgencyCity],[AgencyState],[AgencyZipCode])"
        Me.Text574.Top = 0.5948333!
        Me.Text574.Width = 1.916667!
        '
        'Label670
        '
        Me.Label670.Height = 0.1666667!
        Me.Label670.HyperLink = Nothing
        Me.Label670.Left = 6.583001!
        Me.Label670.Name = "Label670"
        Me.Label670.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" & _
            "l; text-align: left; ddo-char-set: 0"
        Me.Label670.Tag = ""
        Me.Label670.Text = "ID:"
        Me.Label670.Top = 1.074!
        Me.Label670.Width = 0.2610002!
        '
        'Text671
        '
        Me.Text671.DataField = "FamilyID"
        Me.Text671.Height = 0.1666667!
        Me.Text671.Left = 6.843999!
        Me.Text671.Name = "Text671"
        Me.Text671.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left"
        Me.Text671.Tag = ""
        Me.Text671.Text = "FamilyID"
        Me.Text671.Top = 1.074!
        Me.Text671.Width = 0.6244998!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ClassName"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.615!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " & _
            "nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ClassName"
        Me.TextBox1.Top = 1.074!
        Me.TextBox1.Width = 1.885417!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" & _
            "l; text-align: left; ddo-char-set: 0"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Classroom:"
        Me.Label1.Top = 1.074!
        Me.Label1.Width = 0.615!
        '
        'Label607
        '
        Me.Label607.Height = 0.187!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 0.042!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" & _
            "xt-align: center; ddo-char-set: 1"
        Me.Label607.Tag = ""
        Me.Label607.Text = "Date"
        Me.Label607.Top = 1.303!
        Me.Label607.Width = 0.9170001!
        '
        'Line621
        '
        Me.Line621.Height = 0.197417!
        Me.Line621.Left = 0.9966671!
        Me.Line621.LineWeight = 0!
        Me.Line621.Name = "Line621"
        Me.Line621.Tag = ""
        Me.Line621.Top = 1.303!
        Me.Line621.Width = 0.0003328919!
        Me.Line621.X1 = 0.997!
        Me.Line621.X2 = 0.9966671!
        Me.Line621.Y1 = 1.303!
        Me.Line621.Y2 = 1.500417!
        '
        'Line623
        '
        Me.Line623.Height = 0.197417!
        Me.Line623.Left = 1.833!
        Me.Line623.LineWeight = 0!
        Me.Line623.Name = "Line623"
        Me.Line623.Tag = ""
        Me.Line623.Top = 1.303!
        Me.Line623.Width = 0!
        Me.Line623.X1 = 1.833!
        Me.Line623.X2 = 1.833!
        Me.Line623.Y1 = 1.303!
        Me.Line623.Y2 = 1.500417!
        '
        'Line626
        '
        Me.Line626.Height = 0.197417!
        Me.Line626.Left = 6.739!
        Me.Line626.LineWeight = 0!
        Me.Line626.Name = "Line626"
        Me.Line626.Tag = ""
        Me.Line626.Top = 1.303!
        Me.Line626.Width = 0!
        Me.Line626.X1 = 6.739!
        Me.Line626.X2 = 6.739!
        Me.Line626.Y1 = 1.303!
        Me.Line626.Y2 = 1.500417!
        '
        'Line3
        '
        Me.Line3.Height = 0.197417!
        Me.Line3.Left = 3.916!
        Me.Line3.LineWeight = 0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 1.293!
        Me.Line3.Width = 0!
        Me.Line3.X1 = 3.916!
        Me.Line3.X2 = 3.916!
        Me.Line3.Y1 = 1.293!
        Me.Line3.Y2 = 1.490417!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 4.625!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.011!
        Me.Line4.Width = 1.916999!
        Me.Line4.X1 = 4.625!
        Me.Line4.X2 = 6.541999!
        Me.Line4.Y1 = 1.011!
        Me.Line4.Y2 = 1.011!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 4.624!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 1.241!
        Me.Line5.Width = 1.917!
        Me.Line5.X1 = 4.624!
        Me.Line5.X2 = 6.541!
        Me.Line5.Y1 = 1.241!
        Me.Line5.Y2 = 1.241!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.615!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 1.011!
        Me.Line6.Width = 1.917001!
        Me.Line6.X1 = 0.615!
        Me.Line6.X2 = 2.532001!
        Me.Line6.Y1 = 1.011!
        Me.Line6.Y2 = 1.011!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.615!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 1.241!
        Me.Line7.Width = 1.917001!
        Me.Line7.X1 = 0.615!
        Me.Line7.X2 = 2.532001!
        Me.Line7.Y1 = 1.241!
        Me.Line7.Y2 = 1.241!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 6.843999!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 1.011!
        Me.Line8.Width = 0.6140013!
        Me.Line8.X1 = 6.843999!
        Me.Line8.X2 = 7.458!
        Me.Line8.Y1 = 1.011!
        Me.Line8.Y2 = 1.011!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 6.855!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 1.241!
        Me.Line9.Width = 0.6139998!
        Me.Line9.X1 = 6.855!
        Me.Line9.X2 = 7.469!
        Me.Line9.Y1 = 1.241!
        Me.Line9.Y2 = 1.241!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.291!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" & _
            "l; text-align: left; ddo-char-set: 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "FF: No"
        Me.Label3.Top = 0.282!
        Me.Label3.Width = 0.3659997!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.962999!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" & _
            "l; text-align: left; ddo-char-set: 0"
        Me.Label4.Tag = ""
        Me.Label4.Text = "PP: No"
        Me.Label4.Top = 0.282!
        Me.Label4.Width = 0.3659997!
        '
        'Label5
        '
        Me.Label5.Height = 0.1870001!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.718!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" & _
            "xt-align: center; ddo-char-set: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Verification"
        Me.Label5.Top = 1.303!
        Me.Label5.Width = 0.792!
        '
        'Line10
        '
        Me.Line10.Height = 0.197417!
        Me.Line10.Left = 6.739!
        Me.Line10.LineWeight = 0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 1.293!
        Me.Line10.Width = 0!
        Me.Line10.X1 = 6.739!
        Me.Line10.X2 = 6.739!
        Me.Line10.Y1 = 1.293!
        Me.Line10.Y2 = 1.490417!
        '
        'Line11
        '
        Me.Line11.Height = 0.197417!
        Me.Line11.Left = 4.687!
        Me.Line11.LineWeight = 0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 1.293!
        Me.Line11.Width = 0!
        Me.Line11.X1 = 4.687!
        Me.Line11.X2 = 4.687!
        Me.Line11.Y1 = 1.293!
        Me.Line11.Y2 = 1.490417!
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Line2, Me.Label2, Me.Label6, Me.Label7, Me.Label8, Me.Label9})
        Me.ScheduleIDFooter.Height = 1.288583!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        Me.ScheduleIDFooter.PrintAtBottom = True
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.489!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.2410001!
        Me.Line1.Width = 6.948!
        Me.Line1.X1 = 0.489!
        Me.Line1.X2 = 7.437!
        Me.Line1.Y1 = 0.2410001!
        Me.Line1.Y2 = 0.2410001!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.6060001!
        Me.Line2.Width = 7.458!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.458!
        Me.Line2.Y1 = 0.6060001!
        Me.Line2.Y2 = 0.6060001!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.04200003!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; " & _
            "text-align: left; ddo-char-set: 0"
        Me.Label2.Tag = ""
        Me.Label2.Text = "NOTES:"
        Me.Label2.Top = 0.127!
        Me.Label2.Width = 0.51!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.523!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; " & _
            "text-align: left; ddo-char-set: 0"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Used Best Interest Days:"
        Me.Label6.Top = 0.8420001!
        Me.Label6.Width = 1.302!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.502!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; " & _
            "text-align: left; ddo-char-set: 0"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Available Best Interest Days:"
        Me.Label7.Top = 0.8420001!
        Me.Label7.Width = 1.5!
        '
        'Label8
        '
        Me.Label8.DataField = "BestInterest"
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.825!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; " & _
            "text-align: left; ddo-char-set: 0"
        Me.Label8.Tag = ""
        Me.Label8.Text = ""
        Me.Label8.Top = 0.8420001!
        Me.Label8.Width = 0.4269998!
        '
        'Label9
        '
        Me.Label9.DataField = "AvailableBestInterest"
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 7.002!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold; " & _
            "text-align: left; ddo-char-set: 0"
        Me.Label9.Tag = ""
        Me.Label9.Text = ""
        Me.Label9.Top = 0.8420001!
        Me.Label9.Width = 0.4269998!
        '
        'SignInSheetReport_PRINOVIK
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" & _
            "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptSignInSheet]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.514!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.LocationHeader)
        Me.Sections.Add(Me.ClassNameHeader)
        Me.Sections.Add(Me.SortByHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.YearPartHeader)
        Me.Sections.Add(Me.MonthPartHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.MonthPartFooter)
        Me.Sections.Add(Me.YearPartFooter)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.SortByFooter)
        Me.Sections.Add(Me.ClassNameFooter)
        Me.Sections.Add(Me.LocationFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" & _
                    "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtClosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3rdWedFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIsClosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text449, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents LocationHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LocationFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortByHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents YearPartHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents YearPartFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents MonthPartHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents MonthPartFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Box593 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label609 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label611 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label615 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text579 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text575 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text447 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text448 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text449 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label472 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label480 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label487 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text488 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text573 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text574 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label670 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text671 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label614 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label607 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line621 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line623 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line626 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box325 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line629 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line630 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblWed As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt3rdWedFlag As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtClosed As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtIsClosed As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
