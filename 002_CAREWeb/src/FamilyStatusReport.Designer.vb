<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyStatusReport
Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyStatusReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtRedFlagEntries = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStatusStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStatusMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtStatusStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtFamilyCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtSpecialistHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblSpecialistHeader = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSpecialist = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PrimaryLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PrimaryLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PrimaryFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PrimaryFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRedFlagEntries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSpecialistHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20})
        Me.PageHeader.Height = 0.5833333!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Family Status Notes Report"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 4.03125!
        '
        'Line19
        '
        Me.Line19.Height = 0!
        Me.Line19.Left = 0!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtRedFlagEntries, Me.txtStatusStartDate, Me.txtStatus, Me.txtStatusMemo, Me.Line18, Me.txtStatusStopDate})
        Me.Detail.Height = 0.21875!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtRedFlagEntries
        '
        Me.txtRedFlagEntries.DataField = "RedFlag"
        Me.txtRedFlagEntries.Height = 0.2083333!
        Me.txtRedFlagEntries.Left = 7.541667!
        Me.txtRedFlagEntries.Name = "txtRedFlagEntries"
        Me.txtRedFlagEntries.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtRedFlagEntries.Tag = ""
        Me.txtRedFlagEntries.Text = "RedFlag"
        Me.txtRedFlagEntries.Top = 0.01041667!
        Me.txtRedFlagEntries.Width = 0.375!
        '
        'txtStatusStartDate
        '
        Me.txtStatusStartDate.CanGrow = False
        Me.txtStatusStartDate.DataField = "StatusStartDate"
        Me.txtStatusStartDate.Height = 0.2083333!
        Me.txtStatusStartDate.Left = 0.21875!
        Me.txtStatusStartDate.Name = "txtStatusStartDate"
        Me.txtStatusStartDate.OutputFormat = resources.GetString("txtStatusStartDate.OutputFormat")
        Me.txtStatusStartDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: center"
        Me.txtStatusStartDate.Tag = ""
        Me.txtStatusStartDate.Text = "StatusStartDate"
        Me.txtStatusStartDate.Top = 0.01041667!
        Me.txtStatusStartDate.Width = 0.7916667!
        '
        'txtStatus
        '
        Me.txtStatus.CanGrow = False
        Me.txtStatus.DataField = "Status"
        Me.txtStatus.Height = 0.2083333!
        Me.txtStatus.Left = 1.802083!
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left; white-space: nowrap"
        Me.txtStatus.Tag = ""
        Me.txtStatus.Text = "Status"
        Me.txtStatus.Top = 0.01041667!
        Me.txtStatus.Width = 1.125!
        '
        'txtStatusMemo
        '
        Me.txtStatusMemo.DataField = "StatusMemo"
        Me.txtStatusMemo.Height = 0.2083333!
        Me.txtStatusMemo.Left = 2.927778!
        Me.txtStatusMemo.Name = "txtStatusMemo"
        Me.txtStatusMemo.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtStatusMemo.Tag = ""
        Me.txtStatusMemo.Text = "StatusMemo"
        Me.txtStatusMemo.Top = 0.01041667!
        Me.txtStatusMemo.Width = 4.614583!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0!
        Me.Line18.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 0!
        Me.Line18.Width = 7.958333!
        Me.Line18.X1 = 0!
        Me.Line18.X2 = 7.958333!
        Me.Line18.Y1 = 0!
        Me.Line18.Y2 = 0!
        '
        'txtStatusStopDate
        '
        Me.txtStatusStopDate.CanGrow = False
        Me.txtStatusStopDate.DataField = "StatusStopDate"
        Me.txtStatusStopDate.Height = 0.2083333!
        Me.txtStatusStopDate.Left = 1.010417!
        Me.txtStatusStopDate.Name = "txtStatusStopDate"
        Me.txtStatusStopDate.OutputFormat = resources.GetString("txtStatusStopDate.OutputFormat")
        Me.txtStatusStopDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: center"
        Me.txtStatusStopDate.Tag = ""
        Me.txtStatusStopDate.Text = "StatusStopDate"
        Me.txtStatusStopDate.Top = 0.01041667!
        Me.txtStatusStopDate.Width = 0.7916667!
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
        Me.Line32.LineWeight = 0.0!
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
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.09!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.917!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.09!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.642858!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.08333333!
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
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyCount, Me.Label6})
        Me.ReportFooter.Height = 0.2395833!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtFamilyCount
        '
        Me.txtFamilyCount.DataField = "FamilyID"
        Me.txtFamilyCount.DistinctField = "FamilyID"
        Me.txtFamilyCount.Height = 0.198!
        Me.txtFamilyCount.Left = 2.178!
        Me.txtFamilyCount.Name = "txtFamilyCount"
        Me.txtFamilyCount.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.txtFamilyCount.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.txtFamilyCount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtFamilyCount.Tag = ""
        Me.txtFamilyCount.Text = "FamilyCount"
        Me.txtFamilyCount.Top = 0!
        Me.txtFamilyCount.Width = 1.239583!
        '
        'Label6
        '
        Me.Label6.Height = 0.1979167!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.2079999!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 11pt; font-weight: bold; ddo-char-set: 1"
        Me.Label6.Text = "Total Number of Families:"
        Me.Label6.Top = 0!
        Me.Label6.Width = 1.97!
        '
        'GroupNameHeader
        '
        Me.GroupNameHeader.BackColor = System.Drawing.Color.White
        Me.GroupNameHeader.CanGrow = False
        Me.GroupNameHeader.CanShrink = True
        Me.GroupNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtSpecialistHeader, Me.lblSpecialistHeader})
        Me.GroupNameHeader.DataField = "GroupName"
        Me.GroupNameHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupNameHeader.Height = 0.2083333!
        Me.GroupNameHeader.KeepTogether = True
        Me.GroupNameHeader.Name = "GroupNameHeader"
        Me.GroupNameHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'txtSpecialistHeader
        '
        Me.txtSpecialistHeader.CanGrow = False
        Me.txtSpecialistHeader.DataField = "SpecialistName"
        Me.txtSpecialistHeader.Height = 0.2083333!
        Me.txtSpecialistHeader.Left = 0.9583333!
        Me.txtSpecialistHeader.Name = "txtSpecialistHeader"
        Me.txtSpecialistHeader.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "12pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtSpecialistHeader.Tag = ""
        Me.txtSpecialistHeader.Text = "=fixname([SpecialistFirstName],[SpecialistLastName])"
        Me.txtSpecialistHeader.Top = 0!
        Me.txtSpecialistHeader.Width = 6.958333!
        '
        'lblSpecialistHeader
        '
        Me.lblSpecialistHeader.Height = 0.2083333!
        Me.lblSpecialistHeader.HyperLink = Nothing
        Me.lblSpecialistHeader.Left = 0!
        Me.lblSpecialistHeader.Name = "lblSpecialistHeader"
        Me.lblSpecialistHeader.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; " &
    "text-align: left"
        Me.lblSpecialistHeader.Tag = "DetachedLabel"
        Me.lblSpecialistHeader.Text = "Specialist:"
        Me.lblSpecialistHeader.Top = 0!
        Me.lblSpecialistHeader.Width = 0.8854167!
        '
        'GroupNameFooter
        '
        Me.GroupNameFooter.BackColor = System.Drawing.Color.White
        Me.GroupNameFooter.CanGrow = False
        Me.GroupNameFooter.Height = 0!
        Me.GroupNameFooter.KeepTogether = True
        Me.GroupNameFooter.Name = "GroupNameFooter"
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.CanGrow = False
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.lblSpecialist, Me.Label7, Me.TextBox1, Me.TextBox2, Me.txtSpecialist})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 0.68!
        Me.FamilyIDHeader.KeepTogether = True
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.2083!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.2083!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "Family:"
        Me.Label1.Top = 0.0417!
        Me.Label1.Width = 0.5!
        '
        'Label2
        '
        Me.Label2.Height = 0.3333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.2083!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "Status Start Date"
        Me.Label2.Top = 0.3333!
        Me.Label2.Width = 0.7917!
        '
        'Label3
        '
        Me.Label3.Height = 0.3333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.0104!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Status Stop Date"
        Me.Label3.Top = 0.3333!
        Me.Label3.Width = 0.7917!
        '
        'Label4
        '
        Me.Label4.Height = 0.33333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.7917!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = vbCrLf & "Status"
        Me.Label4.Top = 0.3333!
        Me.Label4.Width = 1.125!
        '
        'Label5
        '
        Me.Label5.Height = 0.33333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.9271!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label5.Tag = "DetachedLabel"
        Me.Label5.Text = vbCrLf & "Status Notes"
        Me.Label5.Top = 0.3333!
        Me.Label5.Width = 1.5!
        '
        'lblSpecialist
        '
        Me.lblSpecialist.Height = 0.2292!
        Me.lblSpecialist.HyperLink = Nothing
        Me.lblSpecialist.Left = 4.4167!
        Me.lblSpecialist.Name = "lblSpecialist"
        Me.lblSpecialist.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t" &
    "ext-align: left"
        Me.lblSpecialist.Tag = "DetachedLabel"
        Me.lblSpecialist.Text = "Specialist:"
        Me.lblSpecialist.Top = 0.0417!
        Me.lblSpecialist.Width = 0.6667!
        '
        'Label7
        '
        Me.Label7.Height = 0.3542!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 7.375!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label7.Tag = "DetachedLabel"
        Me.Label7.Text = "Red Flag Entries"
        Me.Label7.Top = 0.3333!
        Me.Label7.Width = 0.5659!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "FamilyID"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 0.75!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "FamilyID"
        Me.TextBox1.Top = 0.0417!
        Me.TextBox1.Width = 0.5833!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "FamilyName"
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 1.375!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "0pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "=fixname([PrimaryFirstName],[PrimaryLastName])"
        Me.TextBox2.Top = 0.0417!
        Me.TextBox2.Width = 3.0!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.CanGrow = False
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.2083333!
        Me.txtSpecialist.Left = 5.125!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "0pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "=fixname([SpecialistFirstName],[SpecialistLastName])"
        Me.txtSpecialist.Top = 0.0417!
        Me.txtSpecialist.Width = 2.7917!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.CanGrow = False
        Me.FamilyIDFooter.Height = 0!
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'PrimaryLastNameHeader
        '
        Me.PrimaryLastNameHeader.DataField = "PrimaryLastName"
        Me.PrimaryLastNameHeader.Height = 0!
        Me.PrimaryLastNameHeader.Name = "PrimaryLastNameHeader"
        '
        'PrimaryLastNameFooter
        '
        Me.PrimaryLastNameFooter.Height = 0!
        Me.PrimaryLastNameFooter.Name = "PrimaryLastNameFooter"
        '
        'PrimaryFirstNameHeader
        '
        Me.PrimaryFirstNameHeader.DataField = "PrimaryFirstName"
        Me.PrimaryFirstNameHeader.Height = 0!
        Me.PrimaryFirstNameHeader.Name = "PrimaryFirstNameHeader"
        '
        'PrimaryFirstNameFooter
        '
        Me.PrimaryFirstNameFooter.Height = 0!
        Me.PrimaryFirstNameFooter.Name = "PrimaryFirstNameFooter"
        '
        'FamilyStatusReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERep" &
    "orts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyStatus]"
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
        Me.Sections.Add(Me.PrimaryLastNameHeader)
        Me.Sections.Add(Me.PrimaryFirstNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PrimaryFirstNameFooter)
        Me.Sections.Add(Me.PrimaryLastNameFooter)
        Me.Sections.Add(Me.GroupNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRedFlagEntries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSpecialistHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtStatusStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStatusMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtStatusStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRedFlagEntries As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents txtSpecialistHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblSpecialistHeader As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSpecialist As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PrimaryLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PrimaryLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PrimaryFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PrimaryFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtFamilyCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
