<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EveningWeekendSchedulesReport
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

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Modifying it using the code editor may cause errors.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDbDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EveningWeekendSchedulesReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PaymentTypeCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RateTypeCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line58 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line72 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line73 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text85 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text87 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text89 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text92 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text93 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text94 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Text107 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text109 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text110 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line111 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line112 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSortID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box83 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line80 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line81 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line82 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text105 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line67 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line68 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line69 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtBirthDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line78 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line79 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.StartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line57 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line63 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line64 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line65 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line74 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line75 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label95 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text97 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line60 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line61 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line62 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line70 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line71 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.PaymentTypeCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateTypeCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text94, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Text107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSortID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.PaymentTypeCode, Me.RateTypeCode, Me.Line58, Me.Line59, Me.Line72, Me.Line73, Me.Text85, Me.Text86, Me.Text87, Me.Text89, Me.Text92, Me.Text93, Me.Text94, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7})
        Me.Detail.Height = 0.2083!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'PaymentTypeCode
        '
        Me.PaymentTypeCode.CanGrow = False
        Me.PaymentTypeCode.DataField = "PaymentType"
        Me.PaymentTypeCode.Height = 0.1666667!
        Me.PaymentTypeCode.Left = 0.5833333!
        Me.PaymentTypeCode.Name = "PaymentTypeCode"
        Me.PaymentTypeCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.PaymentTypeCode.Tag = ""
        Me.PaymentTypeCode.Text = "PaymentType"
        Me.PaymentTypeCode.Top = 0.04166667!
        Me.PaymentTypeCode.Width = 0.5!
        '
        'RateTypeCode
        '
        Me.RateTypeCode.CanGrow = False
        Me.RateTypeCode.DataField = "RateType"
        Me.RateTypeCode.Height = 0.1666667!
        Me.RateTypeCode.Left = 1.125!
        Me.RateTypeCode.Name = "RateTypeCode"
        Me.RateTypeCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.RateTypeCode.Tag = ""
        Me.RateTypeCode.Text = "RateType"
        Me.RateTypeCode.Top = 0.04166667!
        Me.RateTypeCode.Width = 0.5416667!
        '
        'Line58
        '
        Me.Line58.Height = 0.2083333!
        Me.Line58.Left = 0.5416667!
        Me.Line58.LineWeight = 0.0!
        Me.Line58.Name = "Line58"
        Me.Line58.Tag = ""
        Me.Line58.Top = 0.0!
        Me.Line58.Width = 0.0!
        Me.Line58.X1 = 0.5416667!
        Me.Line58.X2 = 0.5416667!
        Me.Line58.Y1 = 0.0!
        Me.Line58.Y2 = 0.2083333!
        '
        'Line59
        '
        Me.Line59.Height = 0.2083333!
        Me.Line59.Left = 7.875!
        Me.Line59.LineWeight = 0.0!
        Me.Line59.Name = "Line59"
        Me.Line59.Tag = ""
        Me.Line59.Top = 0.0!
        Me.Line59.Width = 0.0!
        Me.Line59.X1 = 7.875!
        Me.Line59.X2 = 7.875!
        Me.Line59.Y1 = 0.0!
        Me.Line59.Y2 = 0.2083333!
        '
        'Line72
        '
        Me.Line72.Height = 0.2083333!
        Me.Line72.Left = 0.04166667!
        Me.Line72.LineWeight = 2.0!
        Me.Line72.Name = "Line72"
        Me.Line72.Tag = ""
        Me.Line72.Top = 0.0!
        Me.Line72.Width = 0.0!
        Me.Line72.X1 = 0.04166667!
        Me.Line72.X2 = 0.04166667!
        Me.Line72.Y1 = 0.0!
        Me.Line72.Y2 = 0.2083333!
        '
        'Line73
        '
        Me.Line73.Height = 0.2083333!
        Me.Line73.Left = 7.958333!
        Me.Line73.LineWeight = 2.0!
        Me.Line73.Name = "Line73"
        Me.Line73.Tag = ""
        Me.Line73.Top = 0.0!
        Me.Line73.Width = 0.0!
        Me.Line73.X1 = 7.958333!
        Me.Line73.X2 = 7.958333!
        Me.Line73.Y1 = 0.0!
        Me.Line73.Y2 = 0.2083333!
        '
        'Text85
        '
        Me.Text85.CanGrow = False
        Me.Text85.DataField = "StartTime"
        Me.Text85.Height = 0.1666667!
        Me.Text85.Left = 3.0!
        Me.Text85.Name = "Text85"
        Me.Text85.OutputFormat = resources.GetString("Text85.OutputFormat")
        Me.Text85.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text85.Tag = ""
        Me.Text85.Text = "StartTime"
        Me.Text85.Top = 0.04166667!
        Me.Text85.Width = 0.5416667!
        '
        'Text86
        '
        Me.Text86.CanGrow = False
        Me.Text86.DataField = "StopTime"
        Me.Text86.Height = 0.1666667!
        Me.Text86.Left = 3.583333!
        Me.Text86.Name = "Text86"
        Me.Text86.OutputFormat = resources.GetString("Text86.OutputFormat")
        Me.Text86.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text86.Tag = ""
        Me.Text86.Text = "StopTime"
        Me.Text86.Top = 0.04166667!
        Me.Text86.Width = 0.5833333!
        '
        'Text87
        '
        Me.Text87.CanGrow = False
        Me.Text87.DataField = "EveningWeekendPercent"
        Me.Text87.Height = 0.1666667!
        Me.Text87.Left = 4.208333!
        Me.Text87.Name = "Text87"
        Me.Text87.OutputFormat = resources.GetString("Text87.OutputFormat")
        Me.Text87.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text87.Tag = ""
        Me.Text87.Text = "EveningWeekendPercent"
        Me.Text87.Top = 0.04166667!
        Me.Text87.Width = 0.4166667!
        '
        'Text89
        '
        Me.Text89.CanGrow = False
        Me.Text89.DataField = "EveningWeekendText"
        Me.Text89.Height = 0.1666667!
        Me.Text89.Left = 5.125!
        Me.Text89.Name = "Text89"
        Me.Text89.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text89.Tag = ""
        Me.Text89.Text = "EveningWeekendText"
        Me.Text89.Top = 0.04166667!
        Me.Text89.Width = 1.208333!
        '
        'Text92
        '
        Me.Text92.CanGrow = False
        Me.Text92.DataField = "Multiplier"
        Me.Text92.Height = 0.1666667!
        Me.Text92.Left = 4.666667!
        Me.Text92.Name = "Text92"
        Me.Text92.OutputFormat = resources.GetString("Text92.OutputFormat")
        Me.Text92.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text92.Tag = ""
        Me.Text92.Text = "Multiplier"
        Me.Text92.Top = 0.04166667!
        Me.Text92.Width = 0.4166667!
        '
        'Text93
        '
        Me.Text93.CanGrow = False
        Me.Text93.DataField = "FullTimeRate"
        Me.Text93.Height = 0.1666667!
        Me.Text93.Left = 1.708333!
        Me.Text93.Name = "Text93"
        Me.Text93.OutputFormat = resources.GetString("Text93.OutputFormat")
        Me.Text93.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text93.Tag = ""
        Me.Text93.Text = "FullTimeRate"
        Me.Text93.Top = 0.04166667!
        Me.Text93.Width = 0.625!
        '
        'Text94
        '
        Me.Text94.CanGrow = False
        Me.Text94.DataField = "PartTimeRate"
        Me.Text94.Height = 0.1666667!
        Me.Text94.Left = 2.375!
        Me.Text94.Name = "Text94"
        Me.Text94.OutputFormat = resources.GetString("Text94.OutputFormat")
        Me.Text94.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text94.Tag = ""
        Me.Text94.Text = "PartTimeRate"
        Me.Text94.Top = 0.04166667!
        Me.Text94.Width = 0.5833333!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "Sunday"
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 6.375!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 0.0417!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "Monday"
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 6.5833!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 0.0417!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "Tuesday"
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 6.7917!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 0.0417!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "Wednesday"
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 7.0!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 0.0417!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "Thursday"
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 7.2083!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 0.0417!
        Me.CheckBox5.Width = 0.1806!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "Friday"
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 7.4167!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 0.0417!
        Me.CheckBox6.Width = 0.1806!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "Saturday"
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 7.625!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 0.0417!
        Me.CheckBox7.Width = 0.1806!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Label15})
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.833!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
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
        Me.Label0.Style = "color: Black; font-size: 16pt; font-style: italic; font-weight: bold; text-align:" &
    " left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Evening/Weekend Schedules Report"
        Me.Label0.Top = 0.04166667!
        Me.Label0.Width = 4.958333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupIDHeader
        '
        Me.GroupIDHeader.CanGrow = False
        Me.GroupIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text107, Me.Text109, Me.Text110, Me.Line111, Me.Line112, Me.txtSortID})
        Me.GroupIDHeader.DataField = "GroupID"
        Me.GroupIDHeader.Height = 0.4167!
        Me.GroupIDHeader.KeepTogether = True
        Me.GroupIDHeader.Name = "GroupIDHeader"
        '
        'Text107
        '
        Me.Text107.CanGrow = False
        Me.Text107.DataField = "GroupLabel"
        Me.Text107.Height = 0.25!
        Me.Text107.Left = 0.0!
        Me.Text107.Name = "Text107"
        Me.Text107.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: left"
        Me.Text107.Tag = ""
        Me.Text107.Text = "GroupLabel"
        Me.Text107.Top = 0.04166668!
        Me.Text107.Width = 1.916667!
        '
        'Text109
        '
        Me.Text109.CanGrow = False
        Me.Text109.DataField = "GroupID"
        Me.Text109.Height = 0.25!
        Me.Text109.Left = 1.958333!
        Me.Text109.Name = "Text109"
        Me.Text109.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: left"
        Me.Text109.Tag = ""
        Me.Text109.Text = "GroupID"
        Me.Text109.Top = 0.04166668!
        Me.Text109.Width = 0.75!
        '
        'Text110
        '
        Me.Text110.CanGrow = False
        Me.Text110.DataField = "GroupName"
        Me.Text110.Height = 0.25!
        Me.Text110.Left = 2.75!
        Me.Text110.Name = "Text110"
        Me.Text110.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: left"
        Me.Text110.Tag = ""
        Me.Text110.Text = "GroupName"
        Me.Text110.Top = 0.04166668!
        Me.Text110.Width = 5.166667!
        '
        'Line111
        '
        Me.Line111.Height = 0.0!
        Me.Line111.Left = 0.0!
        Me.Line111.LineWeight = 3.0!
        Me.Line111.Name = "Line111"
        Me.Line111.Tag = ""
        Me.Line111.Top = 0.3333333!
        Me.Line111.Width = 8.0!
        Me.Line111.X1 = 0.0!
        Me.Line111.X2 = 8.0!
        Me.Line111.Y1 = 0.3333333!
        Me.Line111.Y2 = 0.3333333!
        '
        'Line112
        '
        Me.Line112.Height = 0.0!
        Me.Line112.Left = 0.0!
        Me.Line112.LineWeight = 3.0!
        Me.Line112.Name = "Line112"
        Me.Line112.Tag = ""
        Me.Line112.Top = 0.0!
        Me.Line112.Width = 8.0!
        Me.Line112.X1 = 0.0!
        Me.Line112.X2 = 8.0!
        Me.Line112.Y1 = 0.0!
        Me.Line112.Y2 = 0.0!
        '
        'txtSortID
        '
        Me.txtSortID.DataField = "SortID"
        Me.txtSortID.Height = 0.1666667!
        Me.txtSortID.Left = 6.916667!
        Me.txtSortID.Name = "txtSortID"
        Me.txtSortID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtSortID.Tag = ""
        Me.txtSortID.Text = "SortID"
        Me.txtSortID.Top = 0.04166668!
        Me.txtSortID.Visible = False
        Me.txtSortID.Width = 1.0!
        '
        'GroupIDFooter
        '
        Me.GroupIDFooter.Height = 0.0!
        Me.GroupIDFooter.Name = "GroupIDFooter"
        Me.GroupIDFooter.Visible = False
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.CanGrow = False
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box83, Me.Text26, Me.Text27, Me.Line30, Me.Label31, Me.Line80, Me.Line81, Me.Line82, Me.Label106, Me.Text105})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.FamilyIDHeader.Height = 0.2917!
        Me.FamilyIDHeader.KeepTogether = True
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Box83
        '
        Me.Box83.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Box83.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box83.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box83.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box83.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box83.Height = 0.2083333!
        Me.Box83.Left = 0.04166668!
        Me.Box83.Name = "Box83"
        Me.Box83.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box83.Tag = ""
        Me.Box83.Top = 0.04166668!
        Me.Box83.Width = 7.916667!
        '
        'Text26
        '
        Me.Text26.DataField = "FamilyName"
        Me.Text26.Height = 0.1666667!
        Me.Text26.Left = 1.333333!
        Me.Text26.Name = "Text26"
        Me.Text26.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Text26.Tag = ""
        Me.Text26.Text = "FamilyName"
        Me.Text26.Top = 0.08333334!
        Me.Text26.Width = 2.291667!
        '
        'Text27
        '
        Me.Text27.DataField = "FamilyID"
        Me.Text27.Height = 0.1666667!
        Me.Text27.Left = 0.6666667!
        Me.Text27.Name = "Text27"
        Me.Text27.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Text27.Tag = ""
        Me.Text27.Text = "FamilyID"
        Me.Text27.Top = 0.08333334!
        Me.Text27.Width = 0.625!
        '
        'Line30
        '
        Me.Line30.Height = 0.0!
        Me.Line30.Left = 0.04166668!
        Me.Line30.LineWeight = 0.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 0.25!
        Me.Line30.Width = 7.916667!
        Me.Line30.X1 = 0.04166668!
        Me.Line30.X2 = 7.958333!
        Me.Line30.Y1 = 0.25!
        Me.Line30.Y2 = 0.25!
        '
        'Label31
        '
        Me.Label31.Height = 0.15625!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.08333334!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Family:"
        Me.Label31.Top = 0.08333334!
        Me.Label31.Width = 0.5!
        '
        'Line80
        '
        Me.Line80.Height = 0.25!
        Me.Line80.Left = 0.04166668!
        Me.Line80.LineWeight = 2.0!
        Me.Line80.Name = "Line80"
        Me.Line80.Tag = ""
        Me.Line80.Top = 0.04166668!
        Me.Line80.Width = 0.0!
        Me.Line80.X1 = 0.04166668!
        Me.Line80.X2 = 0.04166668!
        Me.Line80.Y1 = 0.04166668!
        Me.Line80.Y2 = 0.2916667!
        '
        'Line81
        '
        Me.Line81.Height = 0.25!
        Me.Line81.Left = 7.958333!
        Me.Line81.LineWeight = 2.0!
        Me.Line81.Name = "Line81"
        Me.Line81.Tag = ""
        Me.Line81.Top = 0.04166668!
        Me.Line81.Width = 0.0!
        Me.Line81.X1 = 7.958333!
        Me.Line81.X2 = 7.958333!
        Me.Line81.Y1 = 0.04166668!
        Me.Line81.Y2 = 0.2916667!
        '
        'Line82
        '
        Me.Line82.Height = 0.0!
        Me.Line82.Left = 0.04166668!
        Me.Line82.LineWeight = 2.0!
        Me.Line82.Name = "Line82"
        Me.Line82.Tag = ""
        Me.Line82.Top = 0.04166668!
        Me.Line82.Width = 7.916667!
        Me.Line82.X1 = 0.04166668!
        Me.Line82.X2 = 7.958333!
        Me.Line82.Y1 = 0.04166668!
        Me.Line82.Y2 = 0.04166668!
        '
        'Label106
        '
        Me.Label106.Height = 0.15625!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 4.292!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label106.Tag = ""
        Me.Label106.Text = "Primary Specialist:"
        Me.Label106.Top = 0.083!
        Me.Label106.Width = 1.166667!
        '
        'Text105
        '
        Me.Text105.DataField = "SpecialistName"
        Me.Text105.Height = 0.156!
        Me.Text105.Left = 5.542!
        Me.Text105.Name = "Text105"
        Me.Text105.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Text105.Tag = ""
        Me.Text105.Text = "SpecialistName"
        Me.Text105.Top = 0.083!
        Me.Text105.Width = 2.333!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.CanGrow = False
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line67, Me.Line68, Me.Line69})
        Me.FamilyIDFooter.Height = 0.125!
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'Line67
        '
        Me.Line67.Height = 0.0!
        Me.Line67.Left = 0.04166668!
        Me.Line67.LineWeight = 2.0!
        Me.Line67.Name = "Line67"
        Me.Line67.Tag = ""
        Me.Line67.Top = 0.04166668!
        Me.Line67.Width = 7.916667!
        Me.Line67.X1 = 0.04166668!
        Me.Line67.X2 = 7.958333!
        Me.Line67.Y1 = 0.04166668!
        Me.Line67.Y2 = 0.04166668!
        '
        'Line68
        '
        Me.Line68.Height = 0.04166668!
        Me.Line68.Left = 0.04166668!
        Me.Line68.LineWeight = 2.0!
        Me.Line68.Name = "Line68"
        Me.Line68.Tag = ""
        Me.Line68.Top = 0.0!
        Me.Line68.Width = 0.0!
        Me.Line68.X1 = 0.04166668!
        Me.Line68.X2 = 0.04166668!
        Me.Line68.Y1 = 0.0!
        Me.Line68.Y2 = 0.04166668!
        '
        'Line69
        '
        Me.Line69.Height = 0.04166668!
        Me.Line69.Left = 7.958333!
        Me.Line69.LineWeight = 2.0!
        Me.Line69.Name = "Line69"
        Me.Line69.Tag = ""
        Me.Line69.Top = 0.0!
        Me.Line69.Width = 0.0!
        Me.Line69.X1 = 7.958333!
        Me.Line69.X2 = 7.958333!
        Me.Line69.Y1 = 0.0!
        Me.Line69.Y2 = 0.04166668!
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.CanGrow = False
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBirthDate, Me.txtChildAge, Me.Text3, Me.ChildID, Me.Label28, Me.Line29, Me.Line78, Me.Line79, Me.Label103, Me.Label104})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.KeepTogether = True
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'txtBirthDate
        '
        Me.txtBirthDate.CanGrow = False
        Me.txtBirthDate.DataField = "BirthDate"
        Me.txtBirthDate.Height = 0.1666667!
        Me.txtBirthDate.Left = 5.75!
        Me.txtBirthDate.Name = "txtBirthDate"
        Me.txtBirthDate.OutputFormat = resources.GetString("txtBirthDate.OutputFormat")
        Me.txtBirthDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtBirthDate.Tag = ""
        Me.txtBirthDate.Text = "BirthDate"
        Me.txtBirthDate.Top = 0.04166668!
        Me.txtBirthDate.Width = 0.7916667!
        '
        'txtChildAge
        '
        Me.txtChildAge.CanGrow = False
        Me.txtChildAge.DataField = "ChildAge"
        Me.txtChildAge.Height = 0.1666667!
        Me.txtChildAge.Left = 4.291667!
        Me.txtChildAge.Name = "txtChildAge"
        Me.txtChildAge.OutputFormat = resources.GetString("txtChildAge.OutputFormat")
        Me.txtChildAge.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtChildAge.Tag = ""
        Me.txtChildAge.Text = "ChildAge"
        Me.txtChildAge.Top = 0.04166668!
        Me.txtChildAge.Width = 0.625!
        '
        'Text3
        '
        Me.Text3.CanGrow = False
        Me.Text3.DataField = "ChildName"
        Me.Text3.Height = 0.1666667!
        Me.Text3.Left = 1.333333!
        Me.Text3.Name = "Text3"
        Me.Text3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text3.Tag = ""
        Me.Text3.Text = "ChildName"
        Me.Text3.Top = 0.04166668!
        Me.Text3.Width = 2.291667!
        '
        'ChildID
        '
        Me.ChildID.DataField = "ChildID"
        Me.ChildID.Height = 0.1666667!
        Me.ChildID.Left = 0.6666667!
        Me.ChildID.Name = "ChildID"
        Me.ChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.ChildID.Tag = ""
        Me.ChildID.Text = "ChildID"
        Me.ChildID.Top = 0.04166668!
        Me.ChildID.Width = 0.625!
        '
        'Label28
        '
        Me.Label28.Height = 0.15625!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.25!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Child:"
        Me.Label28.Top = 0.04166668!
        Me.Label28.Width = 0.375!
        '
        'Line29
        '
        Me.Line29.Height = 0.0!
        Me.Line29.Left = 0.25!
        Me.Line29.LineWeight = 0.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 0.2083333!
        Me.Line29.Width = 7.708333!
        Me.Line29.X1 = 0.25!
        Me.Line29.X2 = 7.958333!
        Me.Line29.Y1 = 0.2083333!
        Me.Line29.Y2 = 0.2083333!
        '
        'Line78
        '
        Me.Line78.Height = 0.25!
        Me.Line78.Left = 0.04166668!
        Me.Line78.LineWeight = 2.0!
        Me.Line78.Name = "Line78"
        Me.Line78.Tag = ""
        Me.Line78.Top = 0.0!
        Me.Line78.Width = 0.0!
        Me.Line78.X1 = 0.04166668!
        Me.Line78.X2 = 0.04166668!
        Me.Line78.Y1 = 0.0!
        Me.Line78.Y2 = 0.25!
        '
        'Line79
        '
        Me.Line79.Height = 0.25!
        Me.Line79.Left = 7.958333!
        Me.Line79.LineWeight = 2.0!
        Me.Line79.Name = "Line79"
        Me.Line79.Tag = ""
        Me.Line79.Top = 0.0!
        Me.Line79.Width = 0.0!
        Me.Line79.X1 = 7.958333!
        Me.Line79.X2 = 7.958333!
        Me.Line79.Y1 = 0.0!
        Me.Line79.Y2 = 0.25!
        '
        'Label103
        '
        Me.Label103.Height = 0.15625!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 3.666667!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label103.Tag = ""
        Me.Label103.Text = "Child Age:"
        Me.Label103.Top = 0.04166668!
        Me.Label103.Width = 0.625!
        '
        'Label104
        '
        Me.Label104.Height = 0.15625!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 5.125!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label104.Tag = ""
        Me.Label104.Text = "Child DOB:"
        Me.Label104.Top = 0.04166668!
        Me.Label104.Width = 0.625!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0.0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        Me.ChildIDFooter.Visible = False
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.CanGrow = False
        Me.ScheduleIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ScheduleID, Me.Label12, Me.StartDate, Me.Label32, Me.Text33, Me.Label34, Me.Label36, Me.Label37, Me.Label39, Me.Label41, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Line57, Me.Line63, Me.Line64, Me.Line65, Me.Line74, Me.Line75, Me.ProviderID, Me.ProviderName, Me.Label84, Me.Label88, Me.Label90, Me.Label91, Me.Label95, Me.Label96, Me.Text97, Me.Label99})
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0.7083!
        Me.ScheduleIDHeader.KeepTogether = True
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'ScheduleID
        '
        Me.ScheduleID.CanGrow = False
        Me.ScheduleID.DataField = "ScheduleID"
        Me.ScheduleID.Height = 0.1666667!
        Me.ScheduleID.Left = 1.208333!
        Me.ScheduleID.Name = "ScheduleID"
        Me.ScheduleID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.ScheduleID.Tag = ""
        Me.ScheduleID.Text = "ScheduleID"
        Me.ScheduleID.Top = 0.04166668!
        Me.ScheduleID.Width = 0.5416667!
        '
        'Label12
        '
        Me.Label12.Height = 0.15625!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.5416667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Schedule:"
        Me.Label12.Top = 0.04166668!
        Me.Label12.Width = 0.625!
        '
        'StartDate
        '
        Me.StartDate.CanGrow = False
        Me.StartDate.DataField = "StartDate"
        Me.StartDate.Height = 0.1666667!
        Me.StartDate.Left = 2.416667!
        Me.StartDate.Name = "StartDate"
        Me.StartDate.OutputFormat = resources.GetString("StartDate.OutputFormat")
        Me.StartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.StartDate.Tag = ""
        Me.StartDate.Text = "StartDate"
        Me.StartDate.Top = 0.04166668!
        Me.StartDate.Width = 0.7083333!
        '
        'Label32
        '
        Me.Label32.Height = 0.15625!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 1.791667!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Start Date:"
        Me.Label32.Top = 0.04166668!
        Me.Label32.Width = 0.59375!
        '
        'Text33
        '
        Me.Text33.CanGrow = False
        Me.Text33.DataField = "StopDate"
        Me.Text33.Height = 0.1666667!
        Me.Text33.Left = 3.833333!
        Me.Text33.Name = "Text33"
        Me.Text33.OutputFormat = resources.GetString("Text33.OutputFormat")
        Me.Text33.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text33.Tag = ""
        Me.Text33.Text = "StopDate"
        Me.Text33.Top = 0.04166668!
        Me.Text33.Width = 0.7083333!
        '
        'Label34
        '
        Me.Label34.Height = 0.15625!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 3.208333!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Stop Date:"
        Me.Label34.Top = 0.04166668!
        Me.Label34.Width = 0.59375!
        '
        'Label36
        '
        Me.Label36.Height = 0.1666667!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.5833333!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Reg/Vac"
        Me.Label36.Top = 0.5!
        Me.Label36.Width = 0.5!
        '
        'Label37
        '
        Me.Label37.Height = 0.15625!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 1.125!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Rt. Type"
        Me.Label37.Top = 0.5!
        Me.Label37.Width = 0.5104167!
        '
        'Label39
        '
        Me.Label39.Height = 0.15625!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 3.0!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Start "
        Me.Label39.Top = 0.5!
        Me.Label39.Width = 0.5416667!
        '
        'Label41
        '
        Me.Label41.Height = 0.15625!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 3.583333!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Stop "
        Me.Label41.Top = 0.5!
        Me.Label41.Width = 0.59375!
        '
        'Label42
        '
        Me.Label42.Height = 0.15625!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 6.375!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label42.Tag = ""
        Me.Label42.Text = "Su"
        Me.Label42.Top = 0.5!
        Me.Label42.Width = 0.2083333!
        '
        'Label43
        '
        Me.Label43.Height = 0.15625!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 6.583333!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Mo"
        Me.Label43.Top = 0.5!
        Me.Label43.Width = 0.2083333!
        '
        'Label44
        '
        Me.Label44.Height = 0.15625!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 6.791667!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Tu"
        Me.Label44.Top = 0.5!
        Me.Label44.Width = 0.2083333!
        '
        'Label45
        '
        Me.Label45.Height = 0.15625!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 7.0!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label45.Tag = ""
        Me.Label45.Text = "We"
        Me.Label45.Top = 0.5!
        Me.Label45.Width = 0.2083333!
        '
        'Label46
        '
        Me.Label46.Height = 0.15625!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 7.208333!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label46.Tag = ""
        Me.Label46.Text = "Th"
        Me.Label46.Top = 0.5!
        Me.Label46.Width = 0.2083333!
        '
        'Label47
        '
        Me.Label47.Height = 0.15625!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 7.416667!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Fr"
        Me.Label47.Top = 0.5!
        Me.Label47.Width = 0.2083333!
        '
        'Label48
        '
        Me.Label48.Height = 0.15625!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 7.625!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label48.Tag = ""
        Me.Label48.Text = "Sa"
        Me.Label48.Top = 0.5!
        Me.Label48.Width = 0.2083333!
        '
        'Line57
        '
        Me.Line57.Height = 0.0!
        Me.Line57.Left = 0.5416667!
        Me.Line57.LineWeight = 0.0!
        Me.Line57.Name = "Line57"
        Me.Line57.Tag = ""
        Me.Line57.Top = 0.6666667!
        Me.Line57.Width = 7.333333!
        Me.Line57.X1 = 0.5416667!
        Me.Line57.X2 = 7.875!
        Me.Line57.Y1 = 0.6666667!
        Me.Line57.Y2 = 0.6666667!
        '
        'Line63
        '
        Me.Line63.Height = 0.25!
        Me.Line63.Left = 0.5416667!
        Me.Line63.LineWeight = 0.0!
        Me.Line63.Name = "Line63"
        Me.Line63.Tag = ""
        Me.Line63.Top = 0.4583333!
        Me.Line63.Width = 0.0!
        Me.Line63.X1 = 0.5416667!
        Me.Line63.X2 = 0.5416667!
        Me.Line63.Y1 = 0.4583333!
        Me.Line63.Y2 = 0.7083333!
        '
        'Line64
        '
        Me.Line64.Height = 0.25!
        Me.Line64.Left = 7.875!
        Me.Line64.LineWeight = 0.0!
        Me.Line64.Name = "Line64"
        Me.Line64.Tag = ""
        Me.Line64.Top = 0.4583333!
        Me.Line64.Width = 0.0!
        Me.Line64.X1 = 7.875!
        Me.Line64.X2 = 7.875!
        Me.Line64.Y1 = 0.4583333!
        Me.Line64.Y2 = 0.7083333!
        '
        'Line65
        '
        Me.Line65.Height = 0.0!
        Me.Line65.Left = 0.5416667!
        Me.Line65.LineWeight = 0.0!
        Me.Line65.Name = "Line65"
        Me.Line65.Tag = ""
        Me.Line65.Top = 0.4583333!
        Me.Line65.Width = 7.333333!
        Me.Line65.X1 = 0.5416667!
        Me.Line65.X2 = 7.875!
        Me.Line65.Y1 = 0.4583333!
        Me.Line65.Y2 = 0.4583333!
        '
        'Line74
        '
        Me.Line74.Height = 0.7083333!
        Me.Line74.Left = 0.04166668!
        Me.Line74.LineWeight = 2.0!
        Me.Line74.Name = "Line74"
        Me.Line74.Tag = ""
        Me.Line74.Top = 0.0!
        Me.Line74.Width = 0.0!
        Me.Line74.X1 = 0.04166668!
        Me.Line74.X2 = 0.04166668!
        Me.Line74.Y1 = 0.0!
        Me.Line74.Y2 = 0.7083333!
        '
        'Line75
        '
        Me.Line75.Height = 0.7083333!
        Me.Line75.Left = 7.958333!
        Me.Line75.LineWeight = 2.0!
        Me.Line75.Name = "Line75"
        Me.Line75.Tag = ""
        Me.Line75.Top = 0.0!
        Me.Line75.Width = 0.0!
        Me.Line75.X1 = 7.958333!
        Me.Line75.X2 = 7.958333!
        Me.Line75.Y1 = 0.0!
        Me.Line75.Y2 = 0.7083333!
        '
        'ProviderID
        '
        Me.ProviderID.CanGrow = False
        Me.ProviderID.DataField = "ProviderID"
        Me.ProviderID.Height = 0.1666667!
        Me.ProviderID.Left = 1.208333!
        Me.ProviderID.Name = "ProviderID"
        Me.ProviderID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.ProviderID.Tag = ""
        Me.ProviderID.Text = "ProviderID"
        Me.ProviderID.Top = 0.25!
        Me.ProviderID.Width = 0.5416667!
        '
        'ProviderName
        '
        Me.ProviderName.CanGrow = False
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.1666667!
        Me.ProviderName.Left = 1.791667!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.25!
        Me.ProviderName.Width = 2.625!
        '
        'Label84
        '
        Me.Label84.Height = 0.15625!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 0.5416667!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label84.Tag = ""
        Me.Label84.Text = "Provider:"
        Me.Label84.Top = 0.25!
        Me.Label84.Width = 0.5833333!
        '
        'Label88
        '
        Me.Label88.Height = 0.15625!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 4.208333!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label88.Tag = ""
        Me.Label88.Text = "E/W %"
        Me.Label88.Top = 0.5!
        Me.Label88.Width = 0.4270833!
        '
        'Label90
        '
        Me.Label90.Height = 0.15625!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 5.125!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label90.Tag = ""
        Me.Label90.Text = "Category"
        Me.Label90.Top = 0.5!
        Me.Label90.Width = 1.208333!
        '
        'Label91
        '
        Me.Label91.Height = 0.15625!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 4.666667!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label91.Tag = ""
        Me.Label91.Text = "Mult."
        Me.Label91.Top = 0.5!
        Me.Label91.Width = 0.4166667!
        '
        'Label95
        '
        Me.Label95.Height = 0.15625!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 1.708333!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label95.Tag = ""
        Me.Label95.Text = "FT Rate"
        Me.Label95.Top = 0.5!
        Me.Label95.Width = 0.5104167!
        '
        'Label96
        '
        Me.Label96.Height = 0.15625!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 2.375!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label96.Tag = ""
        Me.Label96.Text = "PT Rate"
        Me.Label96.Top = 0.5!
        Me.Label96.Width = 0.5104167!
        '
        'Text97
        '
        Me.Text97.CanGrow = False
        Me.Text97.DataField = "ProviderType"
        Me.Text97.Height = 0.1666667!
        Me.Text97.Left = 5.125!
        Me.Text97.Name = "Text97"
        Me.Text97.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text97.Tag = ""
        Me.Text97.Text = "ProviderType"
        Me.Text97.Top = 0.25!
        Me.Text97.Width = 2.75!
        '
        'Label99
        '
        Me.Label99.Height = 0.15625!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 4.458333!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label99.Tag = ""
        Me.Label99.Text = "Prov. Type:"
        Me.Label99.Top = 0.25!
        Me.Label99.Width = 0.625!
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.CanGrow = False
        Me.ScheduleIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line60, Me.Line61, Me.Line62, Me.Line70, Me.Line71})
        Me.ScheduleIDFooter.Height = 0.125!
        Me.ScheduleIDFooter.KeepTogether = True
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        '
        'Line60
        '
        Me.Line60.Height = 0.04166668!
        Me.Line60.Left = 0.5416667!
        Me.Line60.LineWeight = 0.0!
        Me.Line60.Name = "Line60"
        Me.Line60.Tag = ""
        Me.Line60.Top = 0.0!
        Me.Line60.Width = 0.0!
        Me.Line60.X1 = 0.5416667!
        Me.Line60.X2 = 0.5416667!
        Me.Line60.Y1 = 0.0!
        Me.Line60.Y2 = 0.04166668!
        '
        'Line61
        '
        Me.Line61.Height = 0.04166668!
        Me.Line61.Left = 7.875!
        Me.Line61.LineWeight = 0.0!
        Me.Line61.Name = "Line61"
        Me.Line61.Tag = ""
        Me.Line61.Top = 0.0!
        Me.Line61.Width = 0.0!
        Me.Line61.X1 = 7.875!
        Me.Line61.X2 = 7.875!
        Me.Line61.Y1 = 0.0!
        Me.Line61.Y2 = 0.04166668!
        '
        'Line62
        '
        Me.Line62.Height = 0.0!
        Me.Line62.Left = 0.5416667!
        Me.Line62.LineWeight = 0.0!
        Me.Line62.Name = "Line62"
        Me.Line62.Tag = ""
        Me.Line62.Top = 0.04166668!
        Me.Line62.Width = 7.333333!
        Me.Line62.X1 = 0.5416667!
        Me.Line62.X2 = 7.875!
        Me.Line62.Y1 = 0.04166668!
        Me.Line62.Y2 = 0.04166668!
        '
        'Line70
        '
        Me.Line70.Height = 0.125!
        Me.Line70.Left = 0.04166668!
        Me.Line70.LineWeight = 2.0!
        Me.Line70.Name = "Line70"
        Me.Line70.Tag = ""
        Me.Line70.Top = 0.0!
        Me.Line70.Width = 0.0!
        Me.Line70.X1 = 0.04166668!
        Me.Line70.X2 = 0.04166668!
        Me.Line70.Y1 = 0.0!
        Me.Line70.Y2 = 0.125!
        '
        'Line71
        '
        Me.Line71.Height = 0.125!
        Me.Line71.Left = 7.958333!
        Me.Line71.LineWeight = 2.0!
        Me.Line71.Name = "Line71"
        Me.Line71.Tag = ""
        Me.Line71.Top = 0.0!
        Me.Line71.Width = 0.0!
        Me.Line71.X1 = 7.958333!
        Me.Line71.X2 = 7.958333!
        Me.Line71.Y1 = 0.0!
        Me.Line71.Y2 = 0.125!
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
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.34895!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: no" &
    "rmal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.0246708!
        Me.Label15.Width = 1.3021!
        '
        'EveningWeekendSchedulesReport
        '
        Me.MasterReport = False
        OleDbDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "s2000.mdb"
        OleDbDataSource1.SQL = "Select * from [qrptEveningWeekendSchedules]"
        Me.DataSource = OleDbDataSource1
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.PaymentTypeCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateTypeCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text94, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Text107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSortID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents PaymentTypeCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents RateTypeCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line58 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line59 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line72 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line73 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text85 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text87 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text89 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text92 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text93 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text94 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents GroupIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line67 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line68 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line69 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line60 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line61 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line62 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line70 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line71 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ScheduleID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents StartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text33 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line57 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line63 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line64 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line65 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line74 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line75 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label95 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text97 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line78 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line79 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtBirthDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label103 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box83 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line80 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line81 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line82 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text105 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text107 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text109 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text110 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line111 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line112 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtSortID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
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
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
