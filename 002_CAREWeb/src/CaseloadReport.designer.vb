<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CaseloadReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CaseloadReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Line71 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text72 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text73 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line76 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramToDayHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProgramToDayFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FamilyNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FamilyNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramFromYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramFromYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramFromMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramFromMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramFromDayHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramFromDayFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramToYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramToYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramToMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramToMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox35 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox36 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox38 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox40 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CriteriaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SpecialistIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SpecialistIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6})
        Me.PageHeader.Height = 0.3333333!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Tag = "1"
        '
        'Label6
        '
        Me.Label6.Height = 0.2916667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.04166667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Caseload"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 7.875!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text32, Me.Text33, Me.Text34, Me.TextBox39})
        Me.Detail.Height = 0.2604166!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Text32
        '
        Me.Text32.DataField = "ProviderName"
        Me.Text32.Height = 0.1666667!
        Me.Text32.Left = 5.875333!
        Me.Text32.Name = "Text32"
        Me.Text32.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text32.Tag = ""
        Me.Text32.Text = "ProviderName"
        Me.Text32.Top = 0.04!
        Me.Text32.Width = 2.333333!
        '
        'Text33
        '
        Me.Text33.DataField = "ScheduleStartDate"
        Me.Text33.Height = 0.1666667!
        Me.Text33.Left = 4.042!
        Me.Text33.Name = "Text33"
        Me.Text33.OutputFormat = resources.GetString("Text33.OutputFormat")
        Me.Text33.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text33.Tag = ""
        Me.Text33.Text = "ScheduleStartDate"
        Me.Text33.Top = 0.04!
        Me.Text33.Width = 0.75!
        '
        'Text34
        '
        Me.Text34.DataField = "ScheduleStopDate"
        Me.Text34.Height = 0.1666667!
        Me.Text34.Left = 4.937333!
        Me.Text34.Name = "Text34"
        Me.Text34.OutputFormat = resources.GetString("Text34.OutputFormat")
        Me.Text34.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text34.Tag = ""
        Me.Text34.Text = "ScheduleStopDate"
        Me.Text34.Top = 0.04!
        Me.Text34.Width = 0.7083333!
        '
        'TextBox39
        '
        Me.TextBox39.DataField = "ScheduleID"
        Me.TextBox39.Height = 0.1979167!
        Me.TextBox39.Left = 3.25!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox39.Text = "ScheduleID"
        Me.TextBox39.Top = 0.031!
        Me.TextBox39.Width = 0.687!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Label19})
        Me.PageFooter.Height = 0.2083334!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Tag = "1"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.844!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.008!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{RunDateTime:MMMM d, yyyy}"
        Me.ReportInfo1.Height = 0.1667!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 3.25!
        '
        'Label19
        '
        Me.Label19.Height = 0.1506584!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 3.338283!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: n" &
    "ormal; text-align: center"
        Me.Label19.Text = "CARE"
        Me.Label19.Top = 0.0288375!
        Me.Label19.Width = 1.3021!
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
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line71, Me.Text72, Me.Text73, Me.Line76})
        Me.ReportFooter.Height = 0.5833333!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Tag = "1"
        '
        'Line71
        '
        Me.Line71.Height = 0.0!
        Me.Line71.Left = 0.0!
        Me.Line71.LineWeight = 2.0!
        Me.Line71.Name = "Line71"
        Me.Line71.Tag = ""
        Me.Line71.Top = 0.04166667!
        Me.Line71.Width = 7.958333!
        Me.Line71.X1 = 0.0!
        Me.Line71.X2 = 7.958333!
        Me.Line71.Y1 = 0.04166667!
        Me.Line71.Y2 = 0.04166667!
        '
        'Text72
        '
        Me.Text72.DataField = "=""REPORT TOTAL FAMILIES: "" + FamilyCount"
        Me.Text72.Height = 0.1875!
        Me.Text72.Left = 0.04166667!
        Me.Text72.Name = "Text72"
        Me.Text72.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.Text72.Tag = ""
        Me.Text72.Text = "="" REPORT TOTAL FAMILIES:"" + ([FamilyCount])"
        Me.Text72.Top = 0.08333334!
        Me.Text72.Width = 7.333333!
        '
        'Text73
        '
        Me.Text73.DataField = "=""REPORT TOTAL CHILDREN: "" + ChildCount"
        Me.Text73.Height = 0.1875!
        Me.Text73.Left = 0.04166667!
        Me.Text73.Name = "Text73"
        Me.Text73.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.Text73.Tag = ""
        Me.Text73.Text = "="" REPORT TOTAL CHILDREN:"" + ({ChildCount]) "
        Me.Text73.Top = 0.3125!
        Me.Text73.Width = 7.333333!
        '
        'Line76
        '
        Me.Line76.Height = 0.0!
        Me.Line76.Left = 0.0!
        Me.Line76.LineWeight = 2.0!
        Me.Line76.Name = "Line76"
        Me.Line76.Tag = ""
        Me.Line76.Top = 0.5416667!
        Me.Line76.Width = 7.958333!
        Me.Line76.X1 = 0.0!
        Me.Line76.X2 = 7.958333!
        Me.Line76.Y1 = 0.5416667!
        Me.Line76.Y2 = 0.5416667!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.BackColor = System.Drawing.Color.White
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label7, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.Line1})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 0.5!
        Me.FamilyIDHeader.KeepTogether = True
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.1765833!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.25!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: bold"
        Me.Label1.Text = "FamilyID"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.75!
        '
        'Label2
        '
        Me.Label2.Height = 0.1765833!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-weight: bold"
        Me.Label2.Text = "Family Name"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 1.937!
        '
        'Label3
        '
        Me.Label3.Height = 0.1765833!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.149!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-weight: bold"
        Me.Label3.Text = "Specialist"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 1.0!
        '
        'Label4
        '
        Me.Label4.Height = 0.1765833!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.875!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-weight: bold"
        Me.Label4.Text = "Cert. Start"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 0.75!
        '
        'Label5
        '
        Me.Label5.Height = 0.1765833!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.699!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-weight: bold"
        Me.Label5.Text = "Cert. Stop"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 0.75!
        '
        'Label7
        '
        Me.Label7.Height = 0.1765833!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.547!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-weight: bold"
        Me.Label7.Text = "Home Phone"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 1.0!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "FamilyID"
        Me.TextBox1.Height = 0.1979167!
        Me.TextBox1.Left = 0.25!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Text = "FamilyID"
        Me.TextBox1.Top = 0.24!
        Me.TextBox1.Width = 0.813!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "FamilyName"
        Me.TextBox2.Height = 0.1979167!
        Me.TextBox2.Left = 1.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Text = "FamilyName"
        Me.TextBox2.Top = 0.24!
        Me.TextBox2.Width = 2.0!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "SpecialistName"
        Me.TextBox3.Height = 0.1979167!
        Me.TextBox3.Left = 3.149!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Text = "SpecialistName"
        Me.TextBox3.Top = 0.24!
        Me.TextBox3.Width = 1.625!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "CertStartDate"
        Me.TextBox4.Height = 0.1979167!
        Me.TextBox4.Left = 4.875!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Text = "CertStartDate"
        Me.TextBox4.Top = 0.24!
        Me.TextBox4.Width = 0.813!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "CertStopDate"
        Me.TextBox5.Height = 0.1979167!
        Me.TextBox5.Left = 5.699!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Text = "CertStopDate"
        Me.TextBox5.Top = 0.24!
        Me.TextBox5.Width = 0.813!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "PrimaryHomePhone"
        Me.TextBox6.Height = 0.1979167!
        Me.TextBox6.Left = 6.547!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Text = "PrimaryHomePhone"
        Me.TextBox6.Top = 0.24!
        Me.TextBox6.Width = 1.250001!
        '
        'Line1
        '
        Me.Line1.Height = 1.937151E-07!
        Me.Line1.Left = 0.25!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.1979998!
        Me.Line1.Width = 11.15942!
        Me.Line1.X1 = 0.25!
        Me.Line1.X2 = 11.40942!
        Me.Line1.Y1 = 0.198!
        Me.Line1.Y2 = 0.1979998!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.CanGrow = False
        Me.FamilyIDFooter.Height = 0.0!
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'ScheduleHeader
        '
        Me.ScheduleHeader.CanGrow = False
        Me.ScheduleHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Line6})
        Me.ScheduleHeader.Height = 0.2276667!
        Me.ScheduleHeader.KeepTogether = True
        Me.ScheduleHeader.Name = "ScheduleHeader"
        '
        'Label15
        '
        Me.Label15.Height = 0.1765833!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.25!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label15.Text = "Schedule"
        Me.Label15.Top = 0.0!
        Me.Label15.Width = 0.6870003!
        '
        'Label16
        '
        Me.Label16.Height = 0.1765833!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.041667!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label16.Text = "Start Date"
        Me.Label16.Top = 0.0!
        Me.Label16.Width = 0.802!
        '
        'Label17
        '
        Me.Label17.Height = 0.1765833!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.937!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label17.Text = "Stop Date"
        Me.Label17.Top = 0.0!
        Me.Label17.Width = 0.802!
        '
        'Label18
        '
        Me.Label18.Height = 0.1765833!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 5.875!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label18.Text = "Provider"
        Me.Label18.Top = 0.0!
        Me.Label18.Width = 2.437!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 3.2496!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.177!
        Me.Line6.Width = 4.729401!
        Me.Line6.X1 = 7.979001!
        Me.Line6.X2 = 3.2496!
        Me.Line6.Y1 = 0.177!
        Me.Line6.Y2 = 0.177!
        '
        'ScheduleFooter
        '
        Me.ScheduleFooter.Height = 0.0!
        Me.ScheduleFooter.Name = "ScheduleFooter"
        '
        'ProgramToDayHeader
        '
        Me.ProgramToDayHeader.CanGrow = False
        Me.ProgramToDayHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label11, Me.Label13, Me.Label14, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.Line3})
        Me.ProgramToDayHeader.DataField = "ProgramToDay"
        Me.ProgramToDayHeader.Height = 0.5!
        Me.ProgramToDayHeader.KeepTogether = True
        Me.ProgramToDayHeader.Name = "ProgramToDayHeader"
        '
        'Label11
        '
        Me.Label11.Height = 0.1765833!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 1.5!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label11.Text = "Program Name"
        Me.Label11.Top = 0.052!
        Me.Label11.Width = 1.75!
        '
        'Label13
        '
        Me.Label13.Height = 0.1765833!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.437!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label13.Text = "Start Date"
        Me.Label13.Top = 0.052!
        Me.Label13.Width = 0.802!
        '
        'Label14
        '
        Me.Label14.Height = 0.1765833!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.239!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label14.Text = "Stop Date"
        Me.Label14.Top = 0.052!
        Me.Label14.Width = 0.7609997!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "ProgramName"
        Me.TextBox11.Height = 0.1979167!
        Me.TextBox11.Left = 1.5!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox11.Text = "ProgramName"
        Me.TextBox11.Top = 0.3010833!
        Me.TextBox11.Width = 1.875!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "ProgramFrom"
        Me.TextBox12.Height = 0.1979167!
        Me.TextBox12.Left = 3.437!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox12.Text = "ProgramFrom"
        Me.TextBox12.Top = 0.312!
        Me.TextBox12.Width = 0.6717!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "ProgramTo"
        Me.TextBox13.Height = 0.1979167!
        Me.TextBox13.Left = 4.239!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox13.Text = "ProgramTo"
        Me.TextBox13.Top = 0.312!
        Me.TextBox13.Width = 0.6717!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.49!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.25!
        Me.Line3.Width = 6.822001!
        Me.Line3.X1 = 1.49!
        Me.Line3.X2 = 8.312!
        Me.Line3.Y1 = 0.25!
        Me.Line3.Y2 = 0.25!
        '
        'ProgramToDayFooter
        '
        Me.ProgramToDayFooter.Height = 0.0!
        Me.ProgramToDayFooter.Name = "ProgramToDayFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.Label9, Me.Label12, Me.Label10, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.Line2})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.5!
        Me.ChildIDHeader.KeepTogether = True
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'Label8
        '
        Me.Label8.Height = 0.1765833!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label8.Text = "Child ID"
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 0.687!
        '
        'Label9
        '
        Me.Label9.Height = 0.1765833!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.885!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label9.Text = "D.O.B"
        Me.Label9.Top = 0.0!
        Me.Label9.Width = 0.5619998!
        '
        'Label12
        '
        Me.Label12.Height = 0.1765833!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.437!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label12.Text = "Child Name"
        Me.Label12.Top = 0.0!
        Me.Label12.Width = 1.812!
        '
        'Label10
        '
        Me.Label10.Height = 0.1765833!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 2.625!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label10.Text = "Child Age"
        Me.Label10.Top = 0.0!
        Me.Label10.Width = 0.75!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "ChildID"
        Me.TextBox7.Height = 0.1979167!
        Me.TextBox7.Left = 1.0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox7.Text = "ChildID"
        Me.TextBox7.Top = 0.259!
        Me.TextBox7.Width = 0.687!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "BirthDate"
        Me.TextBox8.Height = 0.1979167!
        Me.TextBox8.Left = 1.885!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox8.Text = "BirthDate"
        Me.TextBox8.Top = 0.27!
        Me.TextBox8.Width = 0.687!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "ChildAge"
        Me.TextBox9.Height = 0.1979167!
        Me.TextBox9.Left = 2.625!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox9.Text = "ChildAge"
        Me.TextBox9.Top = 0.27!
        Me.TextBox9.Width = 0.687!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "ChildName"
        Me.TextBox10.Height = 0.1979167!
        Me.TextBox10.Left = 3.437!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox10.Text = "ChildName"
        Me.TextBox10.Top = 0.27!
        Me.TextBox10.Width = 2.438!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 1.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.187!
        Me.Line2.Width = 7.312!
        Me.Line2.X1 = 1.0!
        Me.Line2.X2 = 8.312!
        Me.Line2.Y1 = 0.187!
        Me.Line2.Y2 = 0.187!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0.0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'GroupIDHeader
        '
        Me.GroupIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox16, Me.TextBox17})
        Me.GroupIDHeader.DataField = "GroupID"
        Me.GroupIDHeader.KeepTogether = True
        Me.GroupIDHeader.Name = "GroupIDHeader"
        Me.GroupIDHeader.Tag = "1"
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "GroupLabel"
        Me.TextBox16.Height = 0.22292!
        Me.TextBox16.Left = 0.0!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "background-color: LightGrey"
        Me.TextBox16.Text = Nothing
        Me.TextBox16.Top = 0.0208!
        Me.TextBox16.Width = 1.0833!
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = False
        Me.TextBox17.DataField = "GroupName"
        Me.TextBox17.Height = 0.2292!
        Me.TextBox17.Left = 1.083!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "background-color: LightGrey"
        Me.TextBox17.Text = Nothing
        Me.TextBox17.Top = 0.0208!
        Me.TextBox17.Width = 6.875!
        '
        'GroupIDFooter
        '
        Me.GroupIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox14, Me.TextBox15, Me.Line5})
        Me.GroupIDFooter.Height = 0.542!
        Me.GroupIDFooter.Name = "GroupIDFooter"
        Me.GroupIDFooter.Tag = "1"
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "=GroupName + "" TOTAL FAMILIES: "" + FamilyGroupCount.ToString()"
        Me.TextBox14.Height = 0.1875!
        Me.TextBox14.Left = 0.0417!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "=([GroupName]) + "" Total Families: "" + ([FamilyGroupCount])"
        Me.TextBox14.Top = 0.0417!
        Me.TextBox14.Width = 7.333299!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "=GroupName + "" TOTAL CHILDREN: "" + ChildGroupCount"
        Me.TextBox15.Height = 0.1875!
        Me.TextBox15.Left = 0.0417!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "=([GroupName]) + "" Total Children: "" + ([ChildGroupCount])"
        Me.TextBox15.Top = 0.25!
        Me.TextBox15.Width = 7.333333!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.0!
        Me.Line5.LineWeight = 2.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.4583!
        Me.Line5.Width = 7.958333!
        Me.Line5.X1 = 0.0!
        Me.Line5.X2 = 7.958333!
        Me.Line5.Y1 = 0.4583!
        Me.Line5.Y2 = 0.4583!
        '
        'FamilyNameHeader
        '
        Me.FamilyNameHeader.DataField = "FamilyName"
        Me.FamilyNameHeader.Height = 0.0!
        Me.FamilyNameHeader.Name = "FamilyNameHeader"
        '
        'FamilyNameFooter
        '
        Me.FamilyNameFooter.Height = 0.0!
        Me.FamilyNameFooter.Name = "FamilyNameFooter"
        '
        'ChildNameHeader
        '
        Me.ChildNameHeader.DataField = "ChildName"
        Me.ChildNameHeader.Height = 0.0!
        Me.ChildNameHeader.Name = "ChildNameHeader"
        '
        'ChildNameFooter
        '
        Me.ChildNameFooter.Height = 0.0!
        Me.ChildNameFooter.Name = "ChildNameFooter"
        '
        'GroupNameHeader
        '
        Me.GroupNameHeader.DataField = "GroupName"
        Me.GroupNameHeader.Height = 0.0!
        Me.GroupNameHeader.Name = "GroupNameHeader"
        Me.GroupNameHeader.Tag = "1"
        '
        'GroupNameFooter
        '
        Me.GroupNameFooter.Height = 0.0!
        Me.GroupNameFooter.Name = "GroupNameFooter"
        Me.GroupNameFooter.Tag = "1"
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
        'ProgramFromYearHeader
        '
        Me.ProgramFromYearHeader.DataField = "ProgramFromYear"
        Me.ProgramFromYearHeader.Height = 0.0!
        Me.ProgramFromYearHeader.Name = "ProgramFromYearHeader"
        '
        'ProgramFromYearFooter
        '
        Me.ProgramFromYearFooter.Height = 0.0!
        Me.ProgramFromYearFooter.Name = "ProgramFromYearFooter"
        '
        'ProgramFromMonthHeader
        '
        Me.ProgramFromMonthHeader.DataField = "ProgramFromMonth"
        Me.ProgramFromMonthHeader.Height = 0.0!
        Me.ProgramFromMonthHeader.Name = "ProgramFromMonthHeader"
        '
        'ProgramFromMonthFooter
        '
        Me.ProgramFromMonthFooter.Height = 0.0!
        Me.ProgramFromMonthFooter.Name = "ProgramFromMonthFooter"
        '
        'ProgramFromDayHeader
        '
        Me.ProgramFromDayHeader.DataField = "ProgramFromDay"
        Me.ProgramFromDayHeader.Height = 0.0!
        Me.ProgramFromDayHeader.Name = "ProgramFromDayHeader"
        '
        'ProgramFromDayFooter
        '
        Me.ProgramFromDayFooter.Height = 0.0!
        Me.ProgramFromDayFooter.Name = "ProgramFromDayFooter"
        '
        'ProgramToYearHeader
        '
        Me.ProgramToYearHeader.DataField = "ProgramToYear"
        Me.ProgramToYearHeader.Height = 0.0!
        Me.ProgramToYearHeader.Name = "ProgramToYearHeader"
        '
        'ProgramToYearFooter
        '
        Me.ProgramToYearFooter.Height = 0.0!
        Me.ProgramToYearFooter.Name = "ProgramToYearFooter"
        '
        'ProgramToMonthHeader
        '
        Me.ProgramToMonthHeader.DataField = "ProgramToMonth"
        Me.ProgramToMonthHeader.Height = 0.0!
        Me.ProgramToMonthHeader.Name = "ProgramToMonthHeader"
        '
        'ProgramToMonthFooter
        '
        Me.ProgramToMonthFooter.Height = 0.0!
        Me.ProgramToMonthFooter.Name = "ProgramToMonthFooter"
        '
        'CriteriaHeader
        '
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.Label20, Me.TextBox18, Me.Label21, Me.TextBox19, Me.Label22, Me.TextBox20, Me.Label23, Me.TextBox21, Me.Label24, Me.TextBox22, Me.Label25, Me.TextBox23, Me.Label26, Me.TextBox24, Me.Label27, Me.TextBox25, Me.Label28, Me.TextBox26, Me.Label29, Me.TextBox27, Me.Label30, Me.TextBox28, Me.Label31, Me.TextBox29, Me.Label32, Me.Label33, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.Label39, Me.Label40, Me.TextBox37, Me.CheckBox1, Me.TextBox38, Me.Label41, Me.TextBox40, Me.Label42})
        Me.CriteriaHeader.Height = 2.375!
        Me.CriteriaHeader.Name = "CriteriaHeader"
        Me.CriteriaHeader.Tag = "1"
        '
        'Shape1
        '
        Me.Shape1.Height = 2.24!
        Me.Shape1.Left = 0.042!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0.135!
        Me.Shape1.Width = 7.875!
        '
        'Label20
        '
        Me.Label20.Height = 0.1979167!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.083!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "background-color: Silver"
        Me.Label20.Text = "Criteria"
        Me.Label20.Top = 0.052!
        Me.Label20.Width = 0.5210001!
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = False
        Me.TextBox18.DataField = "Cri_DivisionName"
        Me.TextBox18.Height = 0.1979167!
        Me.TextBox18.Left = 1.0!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Text = "DivisionName"
        Me.TextBox18.Top = 0.332!
        Me.TextBox18.Width = 1.625!
        '
        'Label21
        '
        Me.Label21.Height = 0.1979167!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.1669998!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "background-color: Silver"
        Me.Label21.Text = "Division:"
        Me.Label21.Top = 0.332!
        Me.Label21.Width = 0.8330002!
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = False
        Me.TextBox19.DataField = "Cri_SpecialistName"
        Me.TextBox19.Height = 0.1979167!
        Me.TextBox19.Left = 1.0!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Text = "SpecialistName"
        Me.TextBox19.Top = 0.598!
        Me.TextBox19.Width = 1.625!
        '
        'Label22
        '
        Me.Label22.Height = 0.1979167!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.1670003!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "background-color: Silver"
        Me.Label22.Text = "Specialist:"
        Me.Label22.Top = 0.598!
        Me.Label22.Width = 0.8330002!
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = False
        Me.TextBox20.DataField = "Cri_ProviderName"
        Me.TextBox20.Height = 0.1979167!
        Me.TextBox20.Left = 1.0!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Text = "ProviderName"
        Me.TextBox20.Top = 0.848!
        Me.TextBox20.Width = 1.625!
        '
        'Label23
        '
        Me.Label23.Height = 0.1979167!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.1670003!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "background-color: Silver"
        Me.Label23.Text = "Provider:"
        Me.Label23.Top = 0.848!
        Me.Label23.Width = 0.8330002!
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = False
        Me.TextBox21.DataField = "Cri_ClassroomName"
        Me.TextBox21.Height = 0.1979167!
        Me.TextBox21.Left = 1.0!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Text = "ClassroomName"
        Me.TextBox21.Top = 1.098!
        Me.TextBox21.Width = 1.625!
        '
        'Label24
        '
        Me.Label24.Height = 0.1979167!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.1670005!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "background-color: Silver"
        Me.Label24.Text = "Classroom:"
        Me.Label24.Top = 1.098!
        Me.Label24.Width = 0.8330002!
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = False
        Me.TextBox22.DataField = "Cri_ProgramName"
        Me.TextBox22.Height = 0.1979167!
        Me.TextBox22.Left = 0.9999995!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Text = "ProgramName"
        Me.TextBox22.Top = 1.348!
        Me.TextBox22.Width = 1.625!
        '
        'Label25
        '
        Me.Label25.Height = 0.1979167!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.1669998!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "background-color: Silver"
        Me.Label25.Text = "Program:"
        Me.Label25.Top = 1.348!
        Me.Label25.Width = 0.8330002!
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = False
        Me.TextBox23.DataField = "Cri_ReportFormatName"
        Me.TextBox23.Height = 0.1979167!
        Me.TextBox23.Left = 0.9999998!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Text = "ReportFormat"
        Me.TextBox23.Top = 1.853!
        Me.TextBox23.Width = 1.625!
        '
        'Label26
        '
        Me.Label26.Height = 0.1979167!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.167!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "background-color: Silver"
        Me.Label26.Text = "Group By:"
        Me.Label26.Top = 1.853!
        Me.Label26.Width = 0.8330002!
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = False
        Me.TextBox24.DataField = "Cri_ChildAgeFrom"
        Me.TextBox24.Height = 0.198!
        Me.TextBox24.Left = 4.348001!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.OutputFormat = resources.GetString("TextBox24.OutputFormat")
        Me.TextBox24.Text = "ChildAgeFrom"
        Me.TextBox24.Top = 0.332!
        Me.TextBox24.Width = 0.802!
        '
        'Label27
        '
        Me.Label27.Height = 0.1979167!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 2.784!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "background-color: Silver"
        Me.Label27.Text = "Child Age:"
        Me.Label27.Top = 0.332!
        Me.Label27.Width = 1.564!
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = False
        Me.TextBox25.DataField = "Cri_ScheduleStartDateFrom"
        Me.TextBox25.Height = 0.198!
        Me.TextBox25.Left = 4.348001!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.OutputFormat = resources.GetString("TextBox25.OutputFormat")
        Me.TextBox25.Text = "ScheduleStartDateFrom"
        Me.TextBox25.Top = 0.5979998!
        Me.TextBox25.Width = 0.802!
        '
        'Label28
        '
        Me.Label28.Height = 0.1979167!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 2.784001!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "background-color: Silver"
        Me.Label28.Text = "Schedule Start Dates:"
        Me.Label28.Top = 0.5979998!
        Me.Label28.Width = 1.564!
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = False
        Me.TextBox26.DataField = "Cri_ScheduleStopDateFrom"
        Me.TextBox26.Height = 0.198!
        Me.TextBox26.Left = 4.348001!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.OutputFormat = resources.GetString("TextBox26.OutputFormat")
        Me.TextBox26.Text = "ScheduleStopDateFrom"
        Me.TextBox26.Top = 0.848!
        Me.TextBox26.Width = 0.802!
        '
        'Label29
        '
        Me.Label29.Height = 0.1979167!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 2.784001!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "background-color: Silver"
        Me.Label29.Text = "Schedule Stop Dates:"
        Me.Label29.Top = 0.848!
        Me.Label29.Width = 1.564!
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = False
        Me.TextBox27.DataField = "Cri_CertStartDateFrom"
        Me.TextBox27.Height = 0.198!
        Me.TextBox27.Left = 4.348001!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.OutputFormat = resources.GetString("TextBox27.OutputFormat")
        Me.TextBox27.Text = "CertStartDateFrom"
        Me.TextBox27.Top = 1.098!
        Me.TextBox27.Width = 0.802!
        '
        'Label30
        '
        Me.Label30.Height = 0.1979167!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 2.784001!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "background-color: Silver"
        Me.Label30.Text = "Certification Start Dates:"
        Me.Label30.Top = 1.098!
        Me.Label30.Width = 1.564!
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = False
        Me.TextBox28.DataField = "Cri_CertStopDateFrom"
        Me.TextBox28.Height = 0.198!
        Me.TextBox28.Left = 4.348001!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.OutputFormat = resources.GetString("TextBox28.OutputFormat")
        Me.TextBox28.Text = "CertStopDateFrom"
        Me.TextBox28.Top = 1.348!
        Me.TextBox28.Width = 0.802!
        '
        'Label31
        '
        Me.Label31.Height = 0.1979167!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 2.784!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "background-color: Silver"
        Me.Label31.Text = "Certification Stop Dates:"
        Me.Label31.Top = 1.348!
        Me.Label31.Width = 1.564!
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = False
        Me.TextBox29.DataField = "Cri_EffectiveDateFrom"
        Me.TextBox29.Height = 0.198!
        Me.TextBox29.Left = 4.348001!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.OutputFormat = resources.GetString("TextBox29.OutputFormat")
        Me.TextBox29.Text = "EffectiveDateFrom"
        Me.TextBox29.Top = 1.603!
        Me.TextBox29.Width = 0.802!
        '
        'Label32
        '
        Me.Label32.Height = 0.1979167!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 2.784001!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "background-color: Silver"
        Me.Label32.Text = "Sched Effective Date:"
        Me.Label32.Top = 1.603!
        Me.Label32.Width = 1.564!
        '
        'Label33
        '
        Me.Label33.Height = 0.1979167!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 5.15!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = ""
        Me.Label33.Text = "to"
        Me.Label33.Top = 0.332!
        Me.Label33.Width = 0.197917!
        '
        'Label34
        '
        Me.Label34.Height = 0.1979167!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 5.15!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = ""
        Me.Label34.Text = "to"
        Me.Label34.Top = 0.598!
        Me.Label34.Width = 0.197917!
        '
        'Label35
        '
        Me.Label35.Height = 0.1979167!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 5.15!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = ""
        Me.Label35.Text = "to"
        Me.Label35.Top = 0.848!
        Me.Label35.Width = 0.197917!
        '
        'Label36
        '
        Me.Label36.Height = 0.1979167!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 5.15!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = ""
        Me.Label36.Text = "to"
        Me.Label36.Top = 1.098!
        Me.Label36.Width = 0.197917!
        '
        'Label37
        '
        Me.Label37.Height = 0.1979167!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 5.15!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = ""
        Me.Label37.Text = "to"
        Me.Label37.Top = 1.348!
        Me.Label37.Width = 0.197917!
        '
        'Label38
        '
        Me.Label38.Height = 0.1979167!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 5.15!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = ""
        Me.Label38.Text = "to"
        Me.Label38.Top = 1.603!
        Me.Label38.Width = 0.197917!
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = False
        Me.TextBox30.DataField = "Cri_ChildAgeTo"
        Me.TextBox30.Height = 0.198!
        Me.TextBox30.Left = 5.348!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.OutputFormat = resources.GetString("TextBox30.OutputFormat")
        Me.TextBox30.Text = "ChildAgeTo"
        Me.TextBox30.Top = 0.332!
        Me.TextBox30.Width = 0.802!
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = False
        Me.TextBox31.DataField = "Cri_ScheduleStartDateTo"
        Me.TextBox31.Height = 0.198!
        Me.TextBox31.Left = 5.348!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.OutputFormat = resources.GetString("TextBox31.OutputFormat")
        Me.TextBox31.Text = "ScheduleStartDateTo"
        Me.TextBox31.Top = 0.5979998!
        Me.TextBox31.Width = 0.802!
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = False
        Me.TextBox32.DataField = "Cri_ScheduleStopDateTo"
        Me.TextBox32.Height = 0.198!
        Me.TextBox32.Left = 5.348!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.OutputFormat = resources.GetString("TextBox32.OutputFormat")
        Me.TextBox32.Text = "ScheduleStopDateTo"
        Me.TextBox32.Top = 0.8479998!
        Me.TextBox32.Width = 0.802!
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = False
        Me.TextBox33.DataField = "Cri_CertStartDateTo"
        Me.TextBox33.Height = 0.198!
        Me.TextBox33.Left = 5.348!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.OutputFormat = resources.GetString("TextBox33.OutputFormat")
        Me.TextBox33.Text = "CertStartDateTo"
        Me.TextBox33.Top = 1.098!
        Me.TextBox33.Width = 0.802!
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = False
        Me.TextBox34.DataField = "Cri_CertStopDateTo"
        Me.TextBox34.Height = 0.198!
        Me.TextBox34.Left = 5.348!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.OutputFormat = resources.GetString("TextBox34.OutputFormat")
        Me.TextBox34.Text = "CertStopDateTo"
        Me.TextBox34.Top = 1.348!
        Me.TextBox34.Width = 0.802!
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = False
        Me.TextBox35.DataField = "Cri_EffectiveDateTo"
        Me.TextBox35.Height = 0.198!
        Me.TextBox35.Left = 5.348!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.OutputFormat = resources.GetString("TextBox35.OutputFormat")
        Me.TextBox35.Text = "EffectiveDateTo"
        Me.TextBox35.Top = 1.603!
        Me.TextBox35.Width = 0.802!
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = False
        Me.TextBox36.DataField = "Cri_EnrollmentStopDateFrom"
        Me.TextBox36.Height = 0.198!
        Me.TextBox36.Left = 4.348001!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.OutputFormat = resources.GetString("TextBox36.OutputFormat")
        Me.TextBox36.Text = "EnrollmentStopDateFrom"
        Me.TextBox36.Top = 1.853!
        Me.TextBox36.Width = 0.802!
        '
        'Label39
        '
        Me.Label39.Height = 0.1979167!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 2.784001!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "background-color: Silver"
        Me.Label39.Text = "Enrollment Ending Date:"
        Me.Label39.Top = 1.853!
        Me.Label39.Width = 1.564!
        '
        'Label40
        '
        Me.Label40.Height = 0.1979167!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 5.15!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = ""
        Me.Label40.Text = "to"
        Me.Label40.Top = 1.853!
        Me.Label40.Width = 0.197917!
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = False
        Me.TextBox37.DataField = "Cri_EnrollmentStopDateTo"
        Me.TextBox37.Height = 0.198!
        Me.TextBox37.Left = 5.348!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.OutputFormat = resources.GetString("TextBox37.OutputFormat")
        Me.TextBox37.Text = "EnrollmentStopDateFrom"
        Me.TextBox37.Top = 1.853!
        Me.TextBox37.Width = 0.802!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "Cri_TerminatedChildren"
        Me.CheckBox1.Height = 0.464!
        Me.CheckBox1.Left = 6.449!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "Include Terminated Children"
        Me.CheckBox1.Top = 0.332!
        Me.CheckBox1.Width = 1.3635!
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = False
        Me.TextBox38.DataField = "Cri_ProgramGroupName"
        Me.TextBox38.Height = 0.1979167!
        Me.TextBox38.Left = 1.217!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Text = "ProgramGroupName"
        Me.TextBox38.Top = 1.603!
        Me.TextBox38.Width = 1.408!
        '
        'Label41
        '
        Me.Label41.Height = 0.1979167!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.167!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "background-color: Silver"
        Me.Label41.Text = "Program Group:"
        Me.Label41.Top = 1.603!
        Me.Label41.Width = 1.05!
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = False
        Me.TextBox40.DataField = "Cri_Variable"
        Me.TextBox40.Height = 0.1979167!
        Me.TextBox40.Left = 4.348!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Text = "ReportFormat"
        Me.TextBox40.Top = 2.104!
        Me.TextBox40.Width = 1.625!
        '
        'Label42
        '
        Me.Label42.Height = 0.1979167!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 2.784!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "background-color: Silver"
        Me.Label42.Text = "Variable Schedule:"
        Me.Label42.Top = 2.104!
        Me.Label42.Width = 1.564!
        '
        'CriteriaFooter
        '
        Me.CriteriaFooter.Height = 0.0!
        Me.CriteriaFooter.Name = "CriteriaFooter"
        '
        'SpecialistIDHeader
        '
        Me.SpecialistIDHeader.Height = 0.0!
        Me.SpecialistIDHeader.Name = "SpecialistIDHeader"
        '
        'SpecialistIDFooter
        '
        Me.SpecialistIDFooter.Height = 0.0!
        Me.SpecialistIDFooter.Name = "SpecialistIDFooter"
        '
        'CaseloadReport
        '
        Me.MasterReport = False
        OleDBDataSource1.CommandTimeout = 0
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = ""
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.978667!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CriteriaHeader)
        Me.Sections.Add(Me.GroupNameHeader)
        Me.Sections.Add(Me.GroupIDHeader)
        Me.Sections.Add(Me.FamilyNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.SpecialistIDHeader)
        Me.Sections.Add(Me.ChildNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.ProgramNameHeader)
        Me.Sections.Add(Me.ProgramFromYearHeader)
        Me.Sections.Add(Me.ProgramFromMonthHeader)
        Me.Sections.Add(Me.ProgramFromDayHeader)
        Me.Sections.Add(Me.ProgramToYearHeader)
        Me.Sections.Add(Me.ProgramToMonthHeader)
        Me.Sections.Add(Me.ProgramToDayHeader)
        Me.Sections.Add(Me.ScheduleHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleFooter)
        Me.Sections.Add(Me.ProgramToDayFooter)
        Me.Sections.Add(Me.ProgramToMonthFooter)
        Me.Sections.Add(Me.ProgramToYearFooter)
        Me.Sections.Add(Me.ProgramFromDayFooter)
        Me.Sections.Add(Me.ProgramFromMonthFooter)
        Me.Sections.Add(Me.ProgramFromYearFooter)
        Me.Sections.Add(Me.ProgramNameFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.ChildNameFooter)
        Me.Sections.Add(Me.SpecialistIDFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.FamilyNameFooter)
        Me.Sections.Add(Me.GroupIDFooter)
        Me.Sections.Add(Me.GroupNameFooter)
        Me.Sections.Add(Me.CriteriaFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.ShowParameterUI = False
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Line71 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text72 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text73 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line76 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ScheduleHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ScheduleFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramToDayHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProgramToDayFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text33 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text34 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents FamilyNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramFromYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramFromYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramFromMonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramFromMonthFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramFromDayHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramFromDayFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramToYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramToYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramToMonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramToMonthFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CriteriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CriteriaFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox33 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox34 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox35 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox36 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox37 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents TextBox38 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox39 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox40 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SpecialistIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SpecialistIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
