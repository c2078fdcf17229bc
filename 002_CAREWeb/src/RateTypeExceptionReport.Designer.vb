<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RateTypeExceptionReport
    Inherits GrapeCity.ActiveReports.SectionReport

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RateTypeExceptionReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PaymentTypeCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RateTypeCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Hours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.WeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DaysPerWeek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line58 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line72 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line73 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text88 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PrimaryLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PrimaryLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PrimaryFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PrimaryFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.LastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.PaymentTypeCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateTypeCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WeeklyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaysPerWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.CanGrow = false
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.PaymentTypeCode, Me.RateTypeCode, Me.Hours, Me.WeeklyHours, Me.DaysPerWeek, Me.Line58, Me.Line59, Me.Line72, Me.Line73, Me.Text88, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7})
        Me.Detail.Height = 0.2083!
        Me.Detail.KeepTogether = true
        Me.Detail.Name = "Detail"
        '
        'PaymentTypeCode
        '
        Me.PaymentTypeCode.CanGrow = false
        Me.PaymentTypeCode.DataField = "PaymentType"
        Me.PaymentTypeCode.Height = 0.1666667!
        Me.PaymentTypeCode.Left = 1.291667!
        Me.PaymentTypeCode.Name = "PaymentTypeCode"
        Me.PaymentTypeCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _
    "t-align: left"
        Me.PaymentTypeCode.Tag = ""
        Me.PaymentTypeCode.Text = "PaymentType"
        Me.PaymentTypeCode.Top = 0.04166667!
        Me.PaymentTypeCode.Width = 1.0!
        '
        'RateTypeCode
        '
        Me.RateTypeCode.CanGrow = false
        Me.RateTypeCode.DataField = "RateType"
        Me.RateTypeCode.Height = 0.1666667!
        Me.RateTypeCode.Left = 2.333333!
        Me.RateTypeCode.Name = "RateTypeCode"
        Me.RateTypeCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _
    "t-align: left"
        Me.RateTypeCode.Tag = ""
        Me.RateTypeCode.Text = "RateType"
        Me.RateTypeCode.Top = 0.04166667!
        Me.RateTypeCode.Width = 1.0!
        '
        'Hours
        '
        Me.Hours.CanGrow = false
        Me.Hours.DataField = "Hours"
        Me.Hours.Height = 0.1666667!
        Me.Hours.Left = 3.375!
        Me.Hours.Name = "Hours"
        Me.Hours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _
    "t-align: left"
        Me.Hours.Tag = ""
        Me.Hours.Text = "Hours"
        Me.Hours.Top = 0.04166667!
        Me.Hours.Width = 0.4583333!
        '
        'WeeklyHours
        '
        Me.WeeklyHours.CanGrow = false
        Me.WeeklyHours.DataField = "WeeklyHours"
        Me.WeeklyHours.Height = 0.1666667!
        Me.WeeklyHours.Left = 3.916667!
        Me.WeeklyHours.Name = "WeeklyHours"
        Me.WeeklyHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _
    "t-align: left"
        Me.WeeklyHours.Tag = ""
        Me.WeeklyHours.Text = "WeeklyHours"
        Me.WeeklyHours.Top = 0.04166667!
        Me.WeeklyHours.Width = 0.5!
        '
        'DaysPerWeek
        '
        Me.DaysPerWeek.CanGrow = false
        Me.DaysPerWeek.DataField = "DaysPerWeek"
        Me.DaysPerWeek.Height = 0.1666667!
        Me.DaysPerWeek.Left = 4.5!
        Me.DaysPerWeek.Name = "DaysPerWeek"
        Me.DaysPerWeek.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _
    "t-align: left"
        Me.DaysPerWeek.Tag = ""
        Me.DaysPerWeek.Text = "DaysPerWeek"
        Me.DaysPerWeek.Top = 0.04166667!
        Me.DaysPerWeek.Width = 0.4583333!
        '
        'Line58
        '
        Me.Line58.Height = 0.5!
        Me.Line58.Left = 1.208333!
        Me.Line58.LineWeight = 0!
        Me.Line58.Name = "Line58"
        Me.Line58.Tag = ""
        Me.Line58.Top = 0.0!
        Me.Line58.Width = 0.0!
        Me.Line58.X1 = 1.208333!
        Me.Line58.X2 = 1.208333!
        Me.Line58.Y1 = 0.0!
        Me.Line58.Y2 = 0.5!
        '
        'Line59
        '
        Me.Line59.Height = 0.5!
        Me.Line59.Left = 7.25!
        Me.Line59.LineWeight = 0!
        Me.Line59.Name = "Line59"
        Me.Line59.Tag = ""
        Me.Line59.Top = 0.0!
        Me.Line59.Width = 0.0!
        Me.Line59.X1 = 7.25!
        Me.Line59.X2 = 7.25!
        Me.Line59.Y1 = 0.0!
        Me.Line59.Y2 = 0.5!
        '
        'Line72
        '
        Me.Line72.Height = 0.5!
        Me.Line72.Left = 0.04166667!
        Me.Line72.LineWeight = 2.0!
        Me.Line72.Name = "Line72"
        Me.Line72.Tag = ""
        Me.Line72.Top = 0.0!
        Me.Line72.Width = 0.0!
        Me.Line72.X1 = 0.04166667!
        Me.Line72.X2 = 0.04166667!
        Me.Line72.Y1 = 0.0!
        Me.Line72.Y2 = 0.5!
        '
        'Line73
        '
        Me.Line73.Height = 0.5!
        Me.Line73.Left = 7.9583!
        Me.Line73.LineWeight = 2.0!
        Me.Line73.Name = "Line73"
        Me.Line73.Tag = ""
        Me.Line73.Top = 0.0!
        Me.Line73.Width = 0.0!
        Me.Line73.X1 = 7.9583!
        Me.Line73.X2 = 7.9583!
        Me.Line73.Y1 = 0.0!
        Me.Line73.Y2 = 0.5!
        '
        'Text88
        '
        Me.Text88.CanGrow = false
        Me.Text88.DataField = "ProgramID"
        Me.Text88.Height = 0.1666667!
        Me.Text88.Left = 5.0!
        Me.Text88.Name = "Text88"
        Me.Text88.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _
    "t-align: center"
        Me.Text88.Tag = ""
        Me.Text88.Text = "ProgramID"
        Me.Text88.Top = 0.04166667!
        Me.Text88.Width = 0.4583333!
        '
        'CheckBox1
        '
        Me.CheckBox1.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.DataField = "Sunday"
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 5.5!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox1.Text = Nothing
        Me.CheckBox1.Top = 0.0417!
        Me.CheckBox1.Width = 0.2079997!
        '
        'CheckBox2
        '
        Me.CheckBox2.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.DataField = "Monday"
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 5.75!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox2.Text = Nothing
        Me.CheckBox2.Top = 0.042!
        Me.CheckBox2.Width = 0.2079997!
        '
        'CheckBox3
        '
        Me.CheckBox3.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox3.DataField = "Tuesday"
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 6.0!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox3.Text = Nothing
        Me.CheckBox3.Top = 0.042!
        Me.CheckBox3.Width = 0.2079997!
        '
        'CheckBox4
        '
        Me.CheckBox4.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox4.DataField = "Wednesday"
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 6.25!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox4.Text = Nothing
        Me.CheckBox4.Top = 0.042!
        Me.CheckBox4.Width = 0.2079997!
        '
        'CheckBox5
        '
        Me.CheckBox5.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox5.DataField = "Thursday"
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 6.5!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox5.Text = Nothing
        Me.CheckBox5.Top = 0.042!
        Me.CheckBox5.Width = 0.2079997!
        '
        'CheckBox6
        '
        Me.CheckBox6.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox6.DataField = "Friday"
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 6.75!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox6.Text = Nothing
        Me.CheckBox6.Top = 0.04200006!
        Me.CheckBox6.Width = 0.2079997!
        '
        'CheckBox7
        '
        Me.CheckBox7.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox7.DataField = "Saturday"
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 7.0!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox7.Text = Nothing
        Me.CheckBox7.Top = 0.04200006!
        Me.CheckBox7.Width = 0.2079997!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.CanGrow = false
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Label119})
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = true
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.833!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; "& _
    "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = true
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; "& _
    "font-weight: normal"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = false
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0})
        Me.ReportHeader.Height = 0.375!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label0
        '
        Me.Label0.Height = 0.2916667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.04166667!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 16pt; font-style: italic; font-weight: bold; text-align:"& _
    " left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Rate Type Exception Report"
        Me.Label0.Top = 0.04166667!
        Me.Label0.Width = 3.791667!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = false
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupIDHeader
        '
        Me.GroupIDHeader.CanGrow = false
        Me.GroupIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line4, Me.Line5, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14})
        Me.GroupIDHeader.DataField = "GroupID"
        Me.GroupIDHeader.Height = 0.4167!
        Me.GroupIDHeader.KeepTogether = true
        Me.GroupIDHeader.Name = "GroupIDHeader"
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineWeight = 3.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.375!
        Me.Line4.Width = 8.0!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 8.0!
        Me.Line4.Y1 = 0.375!
        Me.Line4.Y2 = 0.375!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.0!
        Me.Line5.LineWeight = 3.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.0417!
        Me.Line5.Width = 8.0!
        Me.Line5.X1 = 0.0!
        Me.Line5.X2 = 8.0!
        Me.Line5.Y1 = 0.0417!
        Me.Line5.Y2 = 0.0417!
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = false
        Me.TextBox11.DataField = "GroupName"
        Me.TextBox11.Height = 0.25!
        Me.TextBox11.Left = 2.75!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text"& _
    "-align: left"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "GroupName"
        Me.TextBox11.Top = 0.0833!
        Me.TextBox11.Width = 5.1667!
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = false
        Me.TextBox12.DataField = "GroupID"
        Me.TextBox12.Height = 0.25!
        Me.TextBox12.Left = 1.9583!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text"& _
    "-align: left"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "GroupID"
        Me.TextBox12.Top = 0.0833!
        Me.TextBox12.Width = 0.75!
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = false
        Me.TextBox13.DataField = "GroupLabel"
        Me.TextBox13.Height = 0.25!
        Me.TextBox13.Left = 0.0!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text"& _
    "-align: left"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "GroupLabel"
        Me.TextBox13.Top = 0.0833!
        Me.TextBox13.Width = 1.9167!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = false
        Me.TextBox14.DataField = "SortID"
        Me.TextBox14.Height = 0.1667!
        Me.TextBox14.Left = 6.9167!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _
    "t-align: left"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "SortID"
        Me.TextBox14.Top = 0.0833!
        Me.TextBox14.Visible = false
        Me.TextBox14.Width = 1.0!
        '
        'GroupIDFooter
        '
        Me.GroupIDFooter.Height = 0.0!
        Me.GroupIDFooter.Name = "GroupIDFooter"
        Me.GroupIDFooter.Visible = false
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.CanGrow = false
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.Line6, Me.TextBox1, Me.Label1, Me.Label2, Me.TextBox2, Me.TextBox3, Me.Line7, Me.Line8})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 0.2917!
        Me.FamilyIDHeader.KeepTogether = true
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Silver
        Me.Shape1.Height = 0.2083!
        Me.Shape1.Left = 0.0417!
        Me.Shape1.LineColor = System.Drawing.Color.Transparent
        Me.Shape1.LineWeight = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0.0417!
        Me.Shape1.Width = 7.9167!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.0417!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.0417!
        Me.Line6.Width = 7.9163!
        Me.Line6.X1 = 0.0417!
        Me.Line6.X2 = 7.958!
        Me.Line6.Y1 = 0.0417!
        Me.Line6.Y2 = 0.0417!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = false
        Me.TextBox1.DataField = "SpecialistName"
        Me.TextBox1.Height = 0.1667!
        Me.TextBox1.Left = 5.625!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Specialist Name"
        Me.TextBox1.Top = 0.0833!
        Me.TextBox1.Width = 2.2917!
        '
        'Label1
        '
        Me.Label1.Height = 0.1563!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.375!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Primary Specialist:"
        Me.Label1.Top = 0.0833!
        Me.Label1.Width = 1.1667!
        '
        'Label2
        '
        Me.Label2.Height = 0.1563!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0833!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Family:"
        Me.Label2.Top = 0.0833!
        Me.Label2.Width = 0.5!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = false
        Me.TextBox2.DataField = "FamilyID"
        Me.TextBox2.Height = 0.1667!
        Me.TextBox2.Left = 0.6667!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "FamilyID"
        Me.TextBox2.Top = 0.0833!
        Me.TextBox2.Width = 0.625!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = false
        Me.TextBox3.DataField = "FamilyName"
        Me.TextBox3.Height = 0.1667!
        Me.TextBox3.Left = 1.333!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "=([PrimaryLastName]) & "", "" & ([PrimaryFirstName])"
        Me.TextBox3.Top = 0.0833!
        Me.TextBox3.Width = 2.2917!
        '
        'Line7
        '
        Me.Line7.Height = 0.4583!
        Me.Line7.Left = 7.9583!
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.0417!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 7.9583!
        Me.Line7.X2 = 7.9583!
        Me.Line7.Y1 = 0.0417!
        Me.Line7.Y2 = 0.5!
        '
        'Line8
        '
        Me.Line8.Height = 0.46!
        Me.Line8.Left = 0.0417!
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.04!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 0.0417!
        Me.Line8.X2 = 0.0417!
        Me.Line8.Y1 = 0.04!
        Me.Line8.Y2 = 0.5!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.CanGrow = false
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Line2, Me.Line3})
        Me.FamilyIDFooter.Height = 0.125!
        Me.FamilyIDFooter.KeepTogether = true
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'Line1
        '
        Me.Line1.Height = 0.0002999976!
        Me.Line1.Left = 0.0417!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.0417!
        Me.Line1.Width = 7.9163!
        Me.Line1.X1 = 0.0417!
        Me.Line1.X2 = 7.958!
        Me.Line1.Y1 = 0.0417!
        Me.Line1.Y2 = 0.042!
        '
        'Line2
        '
        Me.Line2.Height = 0.0417!
        Me.Line2.Left = 0.04!
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 0.001700003!
        Me.Line2.X1 = 0.04!
        Me.Line2.X2 = 0.0417!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.0417!
        '
        'Line3
        '
        Me.Line3.Height = 0.0417!
        Me.Line3.Left = 7.9583!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 7.9583!
        Me.Line3.X2 = 7.9583!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0417!
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.CanGrow = false
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.Line17, Me.Line21, Me.TextBox9, Me.TextBox10, Me.Line22})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.KeepTogether = true
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'Label3
        '
        Me.Label3.Height = 0.1563!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.25!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child:"
        Me.Label3.Top = 0.0417!
        Me.Label3.Width = 0.375!
        '
        'Line17
        '
        Me.Line17.Height = 0.5!
        Me.Line17.Left = 0.0417!
        Me.Line17.LineWeight = 2.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 0.0!
        Me.Line17.Width = 0.0!
        Me.Line17.X1 = 0.0417!
        Me.Line17.X2 = 0.0417!
        Me.Line17.Y1 = 0.0!
        Me.Line17.Y2 = 0.5!
        '
        'Line21
        '
        Me.Line21.Height = 0.5!
        Me.Line21.Left = 7.9583!
        Me.Line21.LineWeight = 2.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 0.0!
        Me.Line21.Width = 0.0!
        Me.Line21.X1 = 7.9583!
        Me.Line21.X2 = 7.9583!
        Me.Line21.Y1 = 0.0!
        Me.Line21.Y2 = 0.5!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = false
        Me.TextBox9.DataField = "ChildID"
        Me.TextBox9.Height = 0.1667!
        Me.TextBox9.Left = 0.6667!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _
    "t-align: left"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "ChildID"
        Me.TextBox9.Top = 0.0417!
        Me.TextBox9.Width = 0.625!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = false
        Me.TextBox10.DataField = "ChildName"
        Me.TextBox10.Height = 0.1667!
        Me.TextBox10.Left = 1.333!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _
    "t-align: left"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "=([LastName]) & "", "" & ([FirstName])"
        Me.TextBox10.Top = 0.0417!
        Me.TextBox10.Width = 2.2917!
        '
        'Line22
        '
        Me.Line22.Height = 0.0002999902!
        Me.Line22.Left = 0.25!
        Me.Line22.LineWeight = 0.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = ""
        Me.Line22.Top = 0.208!
        Me.Line22.Width = 7.532001!
        Me.Line22.X1 = 0.25!
        Me.Line22.X2 = 7.782001!
        Me.Line22.Y1 = 0.2083!
        Me.Line22.Y2 = 0.208!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.CanGrow = false
        Me.ChildIDFooter.Height = 0.0!
        Me.ChildIDFooter.KeepTogether = true
        Me.ChildIDFooter.Name = "ChildIDFooter"
        Me.ChildIDFooter.Visible = false
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.CanGrow = false
        Me.ScheduleIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Line9, Me.Label15, Me.Label16, Me.Label17, Me.Line10, Me.Line11, Me.Line12, Me.Label18, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.Label19, Me.Label20, Me.Line16, Me.Line20})
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0.5555889!
        Me.ScheduleIDHeader.KeepTogether = true
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'Label4
        '
        Me.Label4.Height = 0.1563!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.5417!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Schedule:"
        Me.Label4.Top = 0.0417!
        Me.Label4.Width = 0.625!
        '
        'Label5
        '
        Me.Label5.Height = 0.1667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.2917!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Reg/Vac"
        Me.Label5.Top = 0.3333!
        Me.Label5.Width = 1.0!
        '
        'Label6
        '
        Me.Label6.Height = 0.1563!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.333!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Rate Type"
        Me.Label6.Top = 0.333!
        Me.Label6.Width = 0.8!
        '
        'Label7
        '
        Me.Label7.Height = 0.1563!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.375!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Dly Hrs"
        Me.Label7.Top = 0.333!
        Me.Label7.Width = 0.4583!
        '
        'Label8
        '
        Me.Label8.Height = 0.1563!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.9167!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Wkly Hrs"
        Me.Label8.Top = 0.333!
        Me.Label8.Width = 0.5104!
        '
        'Label9
        '
        Me.Label9.Height = 0.1563!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.5!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Dys/Wk"
        Me.Label9.Top = 0.3333!
        Me.Label9.Width = 0.4688!
        '
        'Label10
        '
        Me.Label10.Height = 0.1563!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Prog"
        Me.Label10.Top = 0.3333!
        Me.Label10.Width = 0.4688!
        '
        'Label11
        '
        Me.Label11.Height = 0.1563!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.5!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Su"
        Me.Label11.Top = 0.3333!
        Me.Label11.Width = 0.2083!
        '
        'Label12
        '
        Me.Label12.Height = 0.1563!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.75!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Mo"
        Me.Label12.Top = 0.3333!
        Me.Label12.Width = 0.2083!
        '
        'Label13
        '
        Me.Label13.Height = 0.1563!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 6.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Tu"
        Me.Label13.Top = 0.3333!
        Me.Label13.Width = 0.2083!
        '
        'Label14
        '
        Me.Label14.Height = 0.1563!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 6.75!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Fr"
        Me.Label14.Top = 0.3333!
        Me.Label14.Width = 0.2083!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 1.2083!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0.5!
        Me.Line9.Width = 6.0417!
        Me.Line9.X1 = 1.2083!
        Me.Line9.X2 = 7.25!
        Me.Line9.Y1 = 0.5!
        Me.Line9.Y2 = 0.5!
        '
        'Label15
        '
        Me.Label15.Height = 0.1563!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 6.25!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label15.Tag = ""
        Me.Label15.Text = "We"
        Me.Label15.Top = 0.3333!
        Me.Label15.Width = 0.2083!
        '
        'Label16
        '
        Me.Label16.Height = 0.1563!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 6.5!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Th"
        Me.Label16.Top = 0.3333!
        Me.Label16.Width = 0.2083!
        '
        'Label17
        '
        Me.Label17.Height = 0.1563!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 7.0!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Sa"
        Me.Label17.Top = 0.3333!
        Me.Label17.Width = 0.2083!
        '
        'Line10
        '
        Me.Line10.Height = 0.5083!
        Me.Line10.Left = 1.2083!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 0.2917!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 1.2083!
        Me.Line10.X2 = 1.2083!
        Me.Line10.Y1 = 0.2917!
        Me.Line10.Y2 = 0.8!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 1.2083!
        Me.Line11.LineWeight = 0.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 0.2917!
        Me.Line11.Width = 6.0417!
        Me.Line11.X1 = 1.2083!
        Me.Line11.X2 = 7.25!
        Me.Line11.Y1 = 0.2917!
        Me.Line11.Y2 = 0.2917!
        '
        'Line12
        '
        Me.Line12.Height = 0.5083!
        Me.Line12.Left = 7.25!
        Me.Line12.LineWeight = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0.2917!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 7.25!
        Me.Line12.X2 = 7.25!
        Me.Line12.Y1 = 0.2917!
        Me.Line12.Y2 = 0.8!
        '
        'Label18
        '
        Me.Label18.Height = 0.1563!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 4.5417!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: bold; text-align:"& _
    " justify"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Provider:"
        Me.Label18.Top = 0.0417!
        Me.Label18.Width = 0.5833!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = false
        Me.TextBox4.DataField = "ScheduleID"
        Me.TextBox4.Height = 0.1667!
        Me.TextBox4.Left = 1.2083!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _
    "t-align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "ScheduleID"
        Me.TextBox4.Top = 0.0417!
        Me.TextBox4.Width = 0.5417!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = false
        Me.TextBox5.DataField = "StartDate"
        Me.TextBox5.Height = 0.1667!
        Me.TextBox5.Left = 2.4167!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _
    "t-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "StartDate"
        Me.TextBox5.Top = 0.0417!
        Me.TextBox5.Width = 0.7083!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = false
        Me.TextBox6.DataField = "StopDate"
        Me.TextBox6.Height = 0.1667!
        Me.TextBox6.Left = 3.7917!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _
    "t-align: left"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "ScheduleStop"
        Me.TextBox6.Top = 0.0417!
        Me.TextBox6.Width = 0.7083!
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = false
        Me.TextBox7.DataField = "ProviderID"
        Me.TextBox7.Height = 0.1667!
        Me.TextBox7.Left = 5.1667!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _
    "t-align: left"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "ProviderID"
        Me.TextBox7.Top = 0.0417!
        Me.TextBox7.Width = 0.4583!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = false
        Me.TextBox8.DataField = "ProviderName"
        Me.TextBox8.Height = 0.1667!
        Me.TextBox8.Left = 5.6667!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _
    "t-align: left; white-space: nowrap"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "ProviderName"
        Me.TextBox8.Top = 0.0417!
        Me.TextBox8.Width = 2.25!
        '
        'Label19
        '
        Me.Label19.Height = 0.1563!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 1.7917!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: normal; text-alig"& _
    "n: justify"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Start Date:"
        Me.Label19.Top = 0.0417!
        Me.Label19.Width = 0.5938!
        '
        'Label20
        '
        Me.Label20.Height = 0.1563!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.1667!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-style: normal; font-weight: normal; text-alig"& _
    "n: justify"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Stop Date:"
        Me.Label20.Top = 0.0417!
        Me.Label20.Width = 0.5938!
        '
        'Line16
        '
        Me.Line16.Height = 0.8!
        Me.Line16.Left = 0.0417!
        Me.Line16.LineWeight = 2.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.0!
        Me.Line16.Width = 0.0!
        Me.Line16.X1 = 0.0417!
        Me.Line16.X2 = 0.0417!
        Me.Line16.Y1 = 0.0!
        Me.Line16.Y2 = 0.8!
        '
        'Line20
        '
        Me.Line20.Height = 0.8!
        Me.Line20.Left = 7.9583!
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.0!
        Me.Line20.Width = 0.0!
        Me.Line20.X1 = 7.9583!
        Me.Line20.X2 = 7.9583!
        Me.Line20.Y1 = 0.0!
        Me.Line20.Y2 = 0.8!
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.CanGrow = false
        Me.ScheduleIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line13, Me.Line14, Me.Line15, Me.Line18, Me.Line19})
        Me.ScheduleIDFooter.Height = 0.125!
        Me.ScheduleIDFooter.KeepTogether = true
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 1.208!
        Me.Line13.LineWeight = 0.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 0.0417!
        Me.Line13.Width = 6.0417!
        Me.Line13.X1 = 1.208!
        Me.Line13.X2 = 7.2497!
        Me.Line13.Y1 = 0.0417!
        Me.Line13.Y2 = 0.0417!
        '
        'Line14
        '
        Me.Line14.Height = 0.04!
        Me.Line14.Left = 1.2083!
        Me.Line14.LineWeight = 0.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 0.0!
        Me.Line14.Width = 0.0!
        Me.Line14.X1 = 1.2083!
        Me.Line14.X2 = 1.2083!
        Me.Line14.Y1 = 0.0!
        Me.Line14.Y2 = 0.04!
        '
        'Line15
        '
        Me.Line15.Height = 0.042!
        Me.Line15.Left = 7.25!
        Me.Line15.LineWeight = 0.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 0.0!
        Me.Line15.Width = 0.0!
        Me.Line15.X1 = 7.25!
        Me.Line15.X2 = 7.25!
        Me.Line15.Y1 = 0.0!
        Me.Line15.Y2 = 0.042!
        '
        'Line18
        '
        Me.Line18.Height = 0.5!
        Me.Line18.Left = 0.0417!
        Me.Line18.LineWeight = 2.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 0.0!
        Me.Line18.Width = 0.0002999976!
        Me.Line18.X1 = 0.0417!
        Me.Line18.X2 = 0.042!
        Me.Line18.Y1 = 0.0!
        Me.Line18.Y2 = 0.5!
        '
        'Line19
        '
        Me.Line19.Height = 0.5!
        Me.Line19.Left = 7.9583!
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.0!
        Me.Line19.Width = 0.0!
        Me.Line19.X1 = 7.9583!
        Me.Line19.X2 = 7.9583!
        Me.Line19.Y1 = 0.0!
        Me.Line19.Y2 = 0.5!
        '
        'GroupNameHeader
        '
        Me.GroupNameHeader.DataField = "GroupName"
        Me.GroupNameHeader.Height = 0.0!
        Me.GroupNameHeader.Name = "GroupNameHeader"
        '
        'GroupNameFooter
        '
        Me.GroupNameFooter.Height = 0.0!
        Me.GroupNameFooter.Name = "GroupNameFooter"
        '
        'PrimaryLastNameHeader
        '
        Me.PrimaryLastNameHeader.DataField = "PrimaryLastName"
        Me.PrimaryLastNameHeader.Height = 0.0!
        Me.PrimaryLastNameHeader.Name = "PrimaryLastNameHeader"
        '
        'PrimaryLastNameFooter
        '
        Me.PrimaryLastNameFooter.Height = 0.0!
        Me.PrimaryLastNameFooter.Name = "PrimaryLastNameFooter"
        '
        'PrimaryFirstNameHeader
        '
        Me.PrimaryFirstNameHeader.DataField = "PrimaryFirstName"
        Me.PrimaryFirstNameHeader.Height = 0.0!
        Me.PrimaryFirstNameHeader.Name = "PrimaryFirstNameHeader"
        '
        'PrimaryFirstNameFooter
        '
        Me.PrimaryFirstNameFooter.Height = 0.0!
        Me.PrimaryFirstNameFooter.Name = "PrimaryFirstNameFooter"
        '
        'LastNameHeader
        '
        Me.LastNameHeader.DataField = "LastName"
        Me.LastNameHeader.Height = 0.0!
        Me.LastNameHeader.Name = "LastNameHeader"
        '
        'LastNameFooter
        '
        Me.LastNameFooter.Height = 0.0!
        Me.LastNameFooter.Name = "LastNameFooter"
        '
        'FirstNameHeader
        '
        Me.FirstNameHeader.DataField = "FirstName"
        Me.FirstNameHeader.Height = 0.0!
        Me.FirstNameHeader.Name = "FirstNameHeader"
        '
        'FirstNameFooter
        '
        Me.FirstNameFooter.Height = 0.0!
        Me.FirstNameFooter.Name = "FirstNameFooter"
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
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.621708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; "& _
    "font-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.01666667!
        Me.Label119.Width = 0.7565833!
        '
        'RateTypeExceptionReport
        '
        Me.MasterReport = false
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport"& _
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptRateTypeException]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupNameHeader)
        Me.Sections.Add(Me.GroupIDHeader)
        Me.Sections.Add(Me.PrimaryLastNameHeader)
        Me.Sections.Add(Me.PrimaryFirstNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.LastNameHeader)
        Me.Sections.Add(Me.FirstNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.FirstNameFooter)
        Me.Sections.Add(Me.LastNameFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PrimaryFirstNameFooter)
        Me.Sections.Add(Me.PrimaryLastNameFooter)
        Me.Sections.Add(Me.GroupIDFooter)
        Me.Sections.Add(Me.GroupNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma"& _
    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.PaymentTypeCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateTypeCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WeeklyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DaysPerWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents PaymentTypeCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents RateTypeCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Hours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents WeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents DaysPerWeek As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line58 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line59 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line72 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line73 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text88 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents GroupIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents GroupNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PrimaryLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PrimaryLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PrimaryFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PrimaryFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
