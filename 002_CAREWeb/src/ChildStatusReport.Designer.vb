<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ChildStatusReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtStatusStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStatusMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtStatusStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRedFlagEntries As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents txtSpecialistHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblSpecialistHeader As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblSpecialist As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtChildCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChildStatusReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtStatusStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStatusMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtStatusStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRedFlagEntries = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtChildCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtSpecialistHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblSpecialistHeader = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblSpecialist = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.LastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRedFlagEntries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSpecialistHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20})
        Me.PageHeader.Height = 0.5416667!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size: 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Child Status Notes Report"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 4.03125!
        '
        'Line19
        '
        Me.Line19.Height = 0!
        Me.Line19.Left = 0!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(0, 64, 128)
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.4583333!
        Me.Line19.Width = 7.958333!
        Me.Line19.X1 = 0!
        Me.Line19.X2 = 7.958333!
        Me.Line19.Y1 = 0.4583333!
        Me.Line19.Y2 = 0.4583333!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 0!
        Me.Line20.LineColor = System.Drawing.Color.FromArgb(0, 64, 128)
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.5!
        Me.Line20.Width = 7.958333!
        Me.Line20.X1 = 0!
        Me.Line20.X2 = 7.958333!
        Me.Line20.Y1 = 0.5!
        Me.Line20.Y2 = 0.5!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtStatusStartDate, Me.txtChildStatus, Me.txtStatusMemo, Me.Line18, Me.txtStatusStopDate, Me.txtRedFlagEntries})
        Me.Detail.Height = 0.21875!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtStatusStartDate
        '
        Me.txtStatusStartDate.CanGrow = False
        Me.txtStatusStartDate.DataField = "StatusStartDate"
        Me.txtStatusStartDate.Height = 0.2083333!
        Me.txtStatusStartDate.Left = 0.2083333!
        Me.txtStatusStartDate.Name = "txtStatusStartDate"
        Me.txtStatusStartDate.OutputFormat = resources.GetString("txtStatusStartDate.OutputFormat")
        Me.txtStatusStartDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: normal; text-align: center"
        Me.txtStatusStartDate.Tag = ""
        Me.txtStatusStartDate.Text = "StatusStartDate"
        Me.txtStatusStartDate.Top = 0.01041667!
        Me.txtStatusStartDate.Width = 0.7916667!
        '
        'txtChildStatus
        '
        Me.txtChildStatus.CanGrow = False
        Me.txtChildStatus.DataField = "ChildStatus"
        Me.txtChildStatus.Height = 0.2083333!
        Me.txtChildStatus.Left = 1.791667!
        Me.txtChildStatus.Name = "txtChildStatus"
        Me.txtChildStatus.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtChildStatus.Tag = ""
        Me.txtChildStatus.Text = "ChildStatus"
        Me.txtChildStatus.Top = 0.01041667!
        Me.txtChildStatus.Width = 1.125!
        '
        'txtStatusMemo
        '
        Me.txtStatusMemo.DataField = "StatusMemo"
        Me.txtStatusMemo.Height = 0.2083333!
        Me.txtStatusMemo.Left = 2.916667!
        Me.txtStatusMemo.Name = "txtStatusMemo"
        Me.txtStatusMemo.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtStatusMemo.Tag = ""
        Me.txtStatusMemo.Text = "StatusMemo"
        Me.txtStatusMemo.Top = 0.01041667!
        Me.txtStatusMemo.Width = 4.541667!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0.25!
        Me.Line18.LineColor = System.Drawing.Color.FromArgb(0, 64, 128)
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 0!
        Me.Line18.Width = 7.666667!
        Me.Line18.X1 = 0.25!
        Me.Line18.X2 = 7.916667!
        Me.Line18.Y1 = 0!
        Me.Line18.Y2 = 0!
        '
        'txtStatusStopDate
        '
        Me.txtStatusStopDate.CanGrow = False
        Me.txtStatusStopDate.DataField = "StatusStopDate"
        Me.txtStatusStopDate.Height = 0.2083!
        Me.txtStatusStopDate.Left = 1.0!
        Me.txtStatusStopDate.Name = "txtStatusStopDate"
        Me.txtStatusStopDate.OutputFormat = resources.GetString("txtStatusStopDate.OutputFormat")
        Me.txtStatusStopDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: normal; text-align: center"
        Me.txtStatusStopDate.Tag = ""
        Me.txtStatusStopDate.Text = "StatusStopDate"
        Me.txtStatusStopDate.Top = 0.0104!
        Me.txtStatusStopDate.Width = 0.792!
        '
        'txtRedFlagEntries
        '
        Me.txtRedFlagEntries.CanGrow = False
        Me.txtRedFlagEntries.DataField = "RedFlag"
        Me.txtRedFlagEntries.Height = 0.1979167!
        Me.txtRedFlagEntries.Left = 7.458333!
        Me.txtRedFlagEntries.Name = "txtRedFlagEntries"
        Me.txtRedFlagEntries.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: normal; text-align: center"
        Me.txtRedFlagEntries.Tag = ""
        Me.txtRedFlagEntries.Text = "RedFlag"
        Me.txtRedFlagEntries.Top = 0.02083333!
        Me.txtRedFlagEntries.Width = 0.4583333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.375!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0!
        Me.Line32.Left = 0!
        Me.Line32.LineWeight = 0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0!
        Me.Line32.Width = 7.958333!
        Me.Line32.X1 = 0!
        Me.Line32.X2 = 7.958333!
        Me.Line32.Y1 = 0!
        Me.Line32.Y2 = 0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: normal"
        Me.ReportInfo1.Top = 0.083!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.917!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.083!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.642858!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.08333333!
        Me.Label119.Width = 0.7565833!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildCount, Me.Label6})
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtChildCount
        '
        Me.txtChildCount.DataField = "ChildID"
        Me.txtChildCount.DistinctField = "ChildID"
        Me.txtChildCount.Height = 0.198!
        Me.txtChildCount.Left = 2.178!
        Me.txtChildCount.Name = "txtChildCount"
        Me.txtChildCount.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.txtChildCount.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.txtChildCount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtChildCount.Tag = ""
        Me.txtChildCount.Text = "ChildCount"
        Me.txtChildCount.Top = 0!
        Me.txtChildCount.Width = 1.239583!
        '
        'Label6
        '
        Me.Label6.Height = 0.1979167!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.208!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 11pt; font-weight: bold; ddo-char-set: 1"
        Me.Label6.Text = "Total Number of Children:"
        Me.Label6.Top = 0!
        Me.Label6.Width = 1.97!
        '
        'GroupNameHeader
        '
        Me.GroupNameHeader.BackColor = System.Drawing.Color.White
        Me.GroupNameHeader.CanGrow = False
        Me.GroupNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtSpecialistHeader, Me.lblSpecialistHeader})
        Me.GroupNameHeader.DataField = "GroupName"
        Me.GroupNameHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupNameHeader.Height = 0.2291667!
        Me.GroupNameHeader.KeepTogether = True
        Me.GroupNameHeader.Name = "GroupNameHeader"
        '
        'txtSpecialistHeader
        '
        Me.txtSpecialistHeader.CanGrow = False
        Me.txtSpecialistHeader.DataField = "SpecialistName"
        Me.txtSpecialistHeader.Height = 0.2083333!
        Me.txtSpecialistHeader.Left = 1.125!
        Me.txtSpecialistHeader.Name = "txtSpecialistHeader"
        Me.txtSpecialistHeader.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtSpecialistHeader.Tag = ""
        Me.txtSpecialistHeader.Text = "=fixname([SpecialistFirstName],[SpecialistLastName])"
        Me.txtSpecialistHeader.Top = 0!
        Me.txtSpecialistHeader.Width = 6.791667!
        '
        'lblSpecialistHeader
        '
        Me.lblSpecialistHeader.Height = 0.2083333!
        Me.lblSpecialistHeader.HyperLink = Nothing
        Me.lblSpecialistHeader.Left = 0.04166667!
        Me.lblSpecialistHeader.Name = "lblSpecialistHeader"
        Me.lblSpecialistHeader.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblSpecialistHeader.Tag = "DetachedLabel"
        Me.lblSpecialistHeader.Text = "SPECIALIST:"
        Me.lblSpecialistHeader.Top = 0!
        Me.lblSpecialistHeader.Width = 1.083333!
        '
        'GroupNameFooter
        '
        Me.GroupNameFooter.BackColor = System.Drawing.Color.White
        Me.GroupNameFooter.CanGrow = False
        Me.GroupNameFooter.Height = 0!
        Me.GroupNameFooter.KeepTogether = True
        Me.GroupNameFooter.Name = "GroupNameFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.CanGrow = False
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.TextBox1, Me.TextBox2, Me.lblSpecialist, Me.txtSpecialist, Me.Label7, Me.Label5, Me.Label4, Me.Label3, Me.Label2, Me.TextBox3, Me.Label8})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.6668!
        Me.ChildIDHeader.KeepTogether = True
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.2083!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.2083001!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "Child:"
        Me.Label1.Top = 0.021!
        Me.Label1.Width = 0.5!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "ChildID"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 0.7500001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left; white-space: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ChildID"
        Me.TextBox1.Top = 0.021!
        Me.TextBox1.Width = 0.5833!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "ChildName"
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 1.375!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "=fixname([FirstName],[LastName])"
        Me.TextBox2.Top = 0.021!
        Me.TextBox2.Width = 1.893!
        '
        'lblSpecialist
        '
        Me.lblSpecialist.Height = 0.2292!
        Me.lblSpecialist.HyperLink = Nothing
        Me.lblSpecialist.Left = 4.833!
        Me.lblSpecialist.Name = "lblSpecialist"
        Me.lblSpecialist.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; text-align: left"
        Me.lblSpecialist.Tag = "DetachedLabel"
        Me.lblSpecialist.Text = "Specialist:"
        Me.lblSpecialist.Top = 0!
        Me.lblSpecialist.Width = 0.6667!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.CanGrow = False
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.2083333!
        Me.txtSpecialist.Left = 5.5!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "=fixname([SpecialistFirstName],[SpecialistLastName])"
        Me.txtSpecialist.Top = 0.021!
        Me.txtSpecialist.Width = 2.416699!
        '
        'Label7
        '
        Me.Label7.Height = 0.3542!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 7.375!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label7.Tag = "DetachedLabel"
        Me.Label7.Text = "Red Flag Entries"
        Me.Label7.Top = 0.3126!
        Me.Label7.Width = 0.5659001!
        '
        'Label5
        '
        Me.Label5.Height = 0.33333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.9271!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = "DetachedLabel"
        Me.Label5.Text = vbCrLf & "Status Notes"
        Me.Label5.Top = 0.3126!
        Me.Label5.Width = 1.5!
        '
        'Label4
        '
        Me.Label4.Height = 0.3333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.7917!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = vbCrLf & "Status"
        Me.Label4.Top = 0.3126!
        Me.Label4.Width = 1.125!
        '
        'Label3
        '
        Me.Label3.Height = 0.3333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.0104!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Status Stop Date"
        Me.Label3.Top = 0.3126!
        Me.Label3.Width = 0.7917!
        '
        'Label2
        '
        Me.Label2.Height = 0.3333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.2083001!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "Status Start Date"
        Me.Label2.Top = 0.3126!
        Me.Label2.Width = 0.7917!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "BirthDate"
        Me.TextBox3.Height = 0.229!
        Me.TextBox3.Left = 4.031!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: normal; text-align: center"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "StatusStopDate"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 0.792!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'LastNameHeader
        '
        Me.LastNameHeader.DataField = "LastName"
        Me.LastNameHeader.Height = 0!
        Me.LastNameHeader.Name = "LastNameHeader"
        '
        'LastNameFooter
        '
        Me.LastNameFooter.Height = 0!
        Me.LastNameFooter.Name = "LastNameFooter"
        '
        'FirstNameHeader
        '
        Me.FirstNameHeader.DataField = "FirstName"
        Me.FirstNameHeader.Height = 0!
        Me.FirstNameHeader.Name = "FirstNameHeader"
        '
        'FirstNameFooter
        '
        Me.FirstNameFooter.Height = 0!
        Me.FirstNameFooter.Name = "FirstNameFooter"
        '
        'Label8
        '
        Me.Label8.Height = 0.229!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.333!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label8.Tag = "DetachedLabel"
        Me.Label8.Text = "Birth Date:"
        Me.Label8.Top = 0!
        Me.Label8.Width = 0.763!
        '
        'ChildStatusReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptChildStatus]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.9583!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupNameHeader)
        Me.Sections.Add(Me.LastNameHeader)
        Me.Sections.Add(Me.FirstNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.FirstNameFooter)
        Me.Sections.Add(Me.LastNameFooter)
        Me.Sections.Add(Me.GroupNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRedFlagEntries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSpecialistHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
