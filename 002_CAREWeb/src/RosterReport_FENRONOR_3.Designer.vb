<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RosterReport_FENRONOR_3
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RosterReport_FENRONOR_3))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtBirthDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.WeekStartHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.WeekStartFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox5, Me.TextBox4, Me.txtBirthDate, Me.txtChildName, Me.txtCounter, Me.TextBox8, Me.TextBox7, Me.Line14, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.Line21, Me.Line22, Me.TextBox1, Me.Line1, Me.Line2, Me.TextBox6, Me.Shape4})
        Me.Detail.Height = 0.406!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Shape4
        '
        Me.Shape4.Height = 0.404!
        Me.Shape4.Left = 0.0!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0.002!
        Me.Shape4.Width = 9.992001!
        '
        'txtChildName
        '
        Me.txtChildName.CanGrow = False
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.3826945!
        Me.txtChildName.Left = 0.65!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" & _
            " inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.371!
        '
        'txtCounter
        '
        Me.txtCounter.DataField = "FinalID"
        Me.txtCounter.Height = 0.3826945!
        Me.txtCounter.Left = 0.0!
        Me.txtCounter.Name = "txtCounter"
        Me.txtCounter.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" & _
            "et: 1"
        Me.txtCounter.Tag = ""
        Me.txtCounter.Text = "=1"
        Me.txtCounter.Top = 0.0!
        Me.txtCounter.Width = 0.55!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "ChildGradeLevel"
        Me.TextBox4.Height = 0.3826945!
        Me.TextBox4.Left = 3.789!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = ""
        Me.TextBox4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "ChildGradeLevel"
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 0.7369998!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "PrimaryEmail"
        Me.TextBox8.Height = 0.3826945!
        Me.TextBox8.Left = 8.245001!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" & _
            " inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "PrimaryEmail"
        Me.TextBox8.Top = 0.0!
        Me.TextBox8.Width = 1.688999!
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "PrimaryCellPhone"
        Me.TextBox7.Height = 0.3826945!
        Me.TextBox7.Left = 7.187!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" & _
            " inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "PrimaryCellPhone"
        Me.TextBox7.Top = 0.0!
        Me.TextBox7.Width = 0.997!
        '
        'txtBirthDate
        '
        Me.txtBirthDate.DataField = "BirthDate"
        Me.txtBirthDate.Height = 0.3826945!
        Me.txtBirthDate.Left = 3.028!
        Me.txtBirthDate.Name = "txtBirthDate"
        Me.txtBirthDate.OutputFormat = "M/d/yyyy"
        Me.txtBirthDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.txtBirthDate.Tag = ""
        Me.txtBirthDate.Text = "BirthDate"
        Me.txtBirthDate.Top = 0.0!
        Me.txtBirthDate.Width = 0.7610002!
        '
        'Line14
        '
        Me.Line14.Height = 0.402!
        Me.Line14.Left = 8.184!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 0.002!
        Me.Line14.Width = 9.536743E-07!
        Me.Line14.X1 = 8.184!
        Me.Line14.X2 = 8.184001!
        Me.Line14.Y1 = 0.002!
        Me.Line14.Y2 = 0.404!
        '
        'Line16
        '
        Me.Line16.Height = 0.404!
        Me.Line16.Left = 7.129!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 0.0!
        Me.Line16.Width = 1.907349E-06!
        Me.Line16.X1 = 7.129!
        Me.Line16.X2 = 7.129002!
        Me.Line16.Y1 = 0.0!
        Me.Line16.Y2 = 0.404!
        '
        'Line17
        '
        Me.Line17.Height = 0.404!
        Me.Line17.Left = 6.007!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 0.0!
        Me.Line17.Width = 9.536743E-07!
        Me.Line17.X1 = 6.007!
        Me.Line17.X2 = 6.007001!
        Me.Line17.Y1 = 0.0!
        Me.Line17.Y2 = 0.404!
        '
        'Line18
        '
        Me.Line18.Height = 0.404!
        Me.Line18.Left = 3.028!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 0.0!
        Me.Line18.Width = 9.536743E-07!
        Me.Line18.X1 = 3.028!
        Me.Line18.X2 = 3.028001!
        Me.Line18.Y1 = 0.0!
        Me.Line18.Y2 = 0.404!
        '
        'Line19
        '
        Me.Line19.Height = 0.4039999!
        Me.Line19.Left = 2.083!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 0.0!
        Me.Line19.Width = 9.536743E-07!
        Me.Line19.X1 = 2.083!
        Me.Line19.X2 = 2.083001!
        Me.Line19.Y1 = 0.0!
        Me.Line19.Y2 = 0.4039999!
        '
        'Line21
        '
        Me.Line21.Height = 0.404!
        Me.Line21.Left = 3.789!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 0.0!
        Me.Line21.Width = 9.536743E-07!
        Me.Line21.X1 = 3.789!
        Me.Line21.X2 = 3.789001!
        Me.Line21.Y1 = 0.0!
        Me.Line21.Y2 = 0.404!
        '
        'Line22
        '
        Me.Line22.Height = 0.402!
        Me.Line22.Left = 0.55!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 0.002!
        Me.Line22.Width = 8.940697E-07!
        Me.Line22.X1 = 0.55!
        Me.Line22.X2 = 0.5500009!
        Me.Line22.Y1 = 0.002!
        Me.Line22.Y2 = 0.404!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "ChildCaseNumber"
        Me.TextBox1.Height = 0.3826945!
        Me.TextBox1.Left = 2.083!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" & _
            " inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ChildCaseNumber"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.8700001!
        '
        'Line1
        '
        Me.Line1.Height = 0.404!
        Me.Line1.Left = 4.526!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 9.536743E-07!
        Me.Line1.X1 = 4.526!
        Me.Line1.X2 = 4.526001!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.404!
        '
        'Line2
        '
        Me.Line2.Height = 0.404!
        Me.Line2.Left = 2.083!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 2.083!
        Me.Line2.X2 = 2.083!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.404!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "PrimaryParentName"
        Me.TextBox5.Height = 0.3826945!
        Me.TextBox5.Left = 4.526!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" & _
            " inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "PrimaryParentName"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 1.423!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "PrimaryHomePhone"
        Me.TextBox6.Height = 0.3826945!
        Me.TextBox6.Left = 6.074!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" & _
            " inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "PrimaryHomePhone"
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 0.9969997!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo2, Me.ReportInfo1, Me.Label119})
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0!
        Me.Line32.Width = 10.292!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 10.292!
        Me.Line32.Y1 = 0.0!
        Me.Line32.Y2 = 0.0!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.809!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.05!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0003004074!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
            "ont-weight: normal"
        Me.ReportInfo1.Top = 0.05!
        Me.ReportInfo1.Width = 3.1667!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.621708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" & _
            "nt-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.04166666!
        Me.Label119.Width = 0.7565833!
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
        'WeekStartHeader
        '
        Me.WeekStartHeader.BackColor = System.Drawing.Color.White
        Me.WeekStartHeader.CanGrow = False
        Me.WeekStartHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2})
        Me.WeekStartHeader.Height = 0.3836663!
        Me.WeekStartHeader.Name = "WeekStartHeader"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Height = 0.275!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-a" & _
            "lign: center; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Child Grade Level Roster"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 9.991668!
        '
        'WeekStartFooter
        '
        Me.WeekStartFooter.BackColor = System.Drawing.Color.White
        Me.WeekStartFooter.CanGrow = False
        Me.WeekStartFooter.Height = 0.0!
        Me.WeekStartFooter.KeepTogether = True
        Me.WeekStartFooter.Name = "WeekStartFooter"
        Me.WeekStartFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label6, Me.Label1, Me.Label4, Me.Label8, Me.Label7, Me.Label9, Me.Label2, Me.Label3, Me.Label10, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line11, Me.Line12})
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        Me.ClassroomIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Shape3
        '
        Me.Shape3.BackColor = System.Drawing.Color.LightGray
        Me.Shape3.Height = 0.2459998!
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 2.384186E-07!
        Me.Shape3.Width = 9.992001!
        '
        'Label6
        '
        Me.Label6.Height = 0.167!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 8.245001!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; ddo-char-s" & _
            "et: 0"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Email"
        Me.Label6.Top = 0.021!
        Me.Label6.Width = 1.688998!
        '
        'Label1
        '
        Me.Label1.Height = 0.167!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.083!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; ddo-char-s" & _
            "et: 0"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Case No."
        Me.Label1.Top = 0.021!
        Me.Label1.Width = 0.9450002!
        '
        'Label4
        '
        Me.Label4.Height = 0.167!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.789!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; ddo-char-s" & _
            "et: 0"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Grade "
        Me.Label4.Top = 0.021!
        Me.Label4.Width = 0.7369998!
        '
        'Label8
        '
        Me.Label8.Height = 0.167!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.526!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; ddo-char-s" & _
            "et: 0"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Parent Name"
        Me.Label8.Top = 0.021!
        Me.Label8.Width = 1.481!
        '
        'Label7
        '
        Me.Label7.Height = 0.167!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.074!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; ddo-char-s" & _
            "et: 0"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Home Phone"
        Me.Label7.Top = 0.021!
        Me.Label7.Width = 1.054999!
        '
        'Label9
        '
        Me.Label9.Height = 0.167!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 7.129!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; ddo-char-s" & _
            "et: 0"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Cell Phone"
        Me.Label9.Top = 0.021!
        Me.Label9.Width = 1.047!
        '
        'Label2
        '
        Me.Label2.Height = 0.167!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.55!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; ddo-char-s" & _
            "et: 0"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Child Name"
        Me.Label2.Top = 0.021!
        Me.Label2.Width = 1.533!
        '
        'Label3
        '
        Me.Label3.Height = 0.1659!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.095!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; ddo-char-s" & _
            "et: 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "DOB"
        Me.Label3.Top = 0.021!
        Me.Label3.Width = 0.6940002!
        '
        'Label10
        '
        Me.Label10.Height = 0.1669!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; ddo-char-s" & _
            "et: 0"
        Me.Label10.Tag = ""
        Me.Label10.Text = "CID"
        Me.Label10.Top = 0.021!
        Me.Label10.Width = 0.55!
        '
        'Line4
        '
        Me.Line4.Height = 0.246!
        Me.Line4.Left = 8.184!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.0!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 8.184!
        Me.Line4.X2 = 8.184!
        Me.Line4.Y1 = 0.246!
        Me.Line4.Y2 = 0.0!
        '
        'Line5
        '
        Me.Line5.Height = 0.246!
        Me.Line5.Left = 7.129!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.0!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 7.129!
        Me.Line5.X2 = 7.129!
        Me.Line5.Y1 = 0.246!
        Me.Line5.Y2 = 0.0!
        '
        'Line6
        '
        Me.Line6.Height = 0.246!
        Me.Line6.Left = 6.007!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.0!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 6.007!
        Me.Line6.X2 = 6.007!
        Me.Line6.Y1 = 0.246!
        Me.Line6.Y2 = 0.0!
        '
        'Line7
        '
        Me.Line7.Height = 0.246!
        Me.Line7.Left = 4.526!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.003999993!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 4.526!
        Me.Line7.X2 = 4.526!
        Me.Line7.Y1 = 0.25!
        Me.Line7.Y2 = 0.003999993!
        '
        'Line8
        '
        Me.Line8.Height = 0.246!
        Me.Line8.Left = 3.789!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.003999993!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 3.789!
        Me.Line8.X2 = 3.789!
        Me.Line8.Y1 = 0.25!
        Me.Line8.Y2 = 0.003999993!
        '
        'Line9
        '
        Me.Line9.Height = 0.246!
        Me.Line9.Left = 3.028!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.0!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 3.028!
        Me.Line9.X2 = 3.028!
        Me.Line9.Y1 = 0.246!
        Me.Line9.Y2 = 0.0!
        '
        'Line11
        '
        Me.Line11.Height = 0.246!
        Me.Line11.Left = 2.083!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.0!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 2.083!
        Me.Line11.X2 = 2.083!
        Me.Line11.Y1 = 0.246!
        Me.Line11.Y2 = 0.0!
        '
        'Line12
        '
        Me.Line12.Height = 0.246!
        Me.Line12.Left = 0.55!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0.003999993!
        Me.Line12.Width = 1.788139E-07!
        Me.Line12.X1 = 0.55!
        Me.Line12.X2 = 0.5500002!
        Me.Line12.Y1 = 0.25!
        Me.Line12.Y2 = 0.003999993!
        '
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.Height = 0.0!
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
        Me.ClassroomIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'ClassNameHeader
        '
        Me.ClassNameHeader.Height = 0.0!
        Me.ClassNameHeader.Name = "ClassNameHeader"
        '
        'ClassNameFooter
        '
        Me.ClassNameFooter.Height = 0.0!
        Me.ClassNameFooter.Name = "ClassNameFooter"
        '
        'RosterReport_FENRONOR_3
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptRoster]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.00833!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.WeekStartHeader)
        Me.Sections.Add(Me.ClassNameHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ClassNameFooter)
        Me.Sections.Add(Me.WeekStartFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; " & _
                    "font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" & _
                    "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#Region "ActiveReports Designer generated code"
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBirthDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCounter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents WeekStartHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents WeekStartFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
#End Region
End Class
