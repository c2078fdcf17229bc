<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CertificateReport_DradaBex_VacationSchedule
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CertificateReport_DradaBex_VacationSchedule))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtRegPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegFullTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegVariable = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayActualEnrolled = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtRegPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegFullTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeekDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegVariable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayActualEnrolled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line14})
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Line14
        '
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 0.0!
        Me.Line14.LineColor = System.Drawing.Color.Maroon
        Me.Line14.LineWeight = 2.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 0.0!
        Me.Line14.Width = 6.75!
        Me.Line14.X1 = 0.0!
        Me.Line14.X2 = 6.75!
        Me.Line14.Y1 = 0.0!
        Me.Line14.Y2 = 0.0!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtRegPartTimeRate, Me.txtScheduleID, Me.txtVacationDay, Me.txtRegFullTimeRate, Me.txtRegularHours, Me.txtRegularStop, Me.txtRegularStartTime, Me.txtWeekDay, Me.txtRateType, Me.txtRegVariable, Me.txtPayActualEnrolled})
        Me.Detail1.Height = 0.1145833!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtRegPartTimeRate
        '
        Me.txtRegPartTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegPartTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegPartTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegPartTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegPartTimeRate.DataField = "PartTimeRate"
        Me.txtRegPartTimeRate.Height = 0.17!
        Me.txtRegPartTimeRate.Left = 3.458!
        Me.txtRegPartTimeRate.Name = "txtRegPartTimeRate"
        Me.txtRegPartTimeRate.OutputFormat = resources.GetString("txtRegPartTimeRate.OutputFormat")
        Me.txtRegPartTimeRate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtRegPartTimeRate.Tag = ""
        Me.txtRegPartTimeRate.Text = "PartTimeRate"
        Me.txtRegPartTimeRate.Top = 1.024455E-08!
        Me.txtRegPartTimeRate.Width = 0.542!
        '
        'txtScheduleID
        '
        Me.txtScheduleID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.DataField = "ScheduleID"
        Me.txtScheduleID.Height = 0.08400001!
        Me.txtScheduleID.Left = 4.166667!
        Me.txtScheduleID.Name = "txtScheduleID"
        Me.txtScheduleID.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtScheduleID.Tag = ""
        Me.txtScheduleID.Text = "ScheduleID"
        Me.txtScheduleID.Top = 0.0!
        Me.txtScheduleID.Visible = False
        Me.txtScheduleID.Width = 0.25!
        '
        'txtVacationDay
        '
        Me.txtVacationDay.DataField = "DayID"
        Me.txtVacationDay.Height = 0.1458333!
        Me.txtVacationDay.Left = 4.333333!
        Me.txtVacationDay.Name = "txtVacationDay"
        Me.txtVacationDay.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtVacationDay.Tag = ""
        Me.txtVacationDay.Text = "DayID"
        Me.txtVacationDay.Top = 0.0!
        Me.txtVacationDay.Visible = False
        Me.txtVacationDay.Width = 0.2916667!
        '
        'txtRegFullTimeRate
        '
        Me.txtRegFullTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFullTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFullTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFullTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFullTimeRate.DataField = "FullTimeRate"
        Me.txtRegFullTimeRate.Height = 0.17!
        Me.txtRegFullTimeRate.Left = 2.917!
        Me.txtRegFullTimeRate.Name = "txtRegFullTimeRate"
        Me.txtRegFullTimeRate.OutputFormat = resources.GetString("txtRegFullTimeRate.OutputFormat")
        Me.txtRegFullTimeRate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtRegFullTimeRate.Tag = ""
        Me.txtRegFullTimeRate.Text = "FullTimeRate"
        Me.txtRegFullTimeRate.Top = -4.656613E-09!
        Me.txtRegFullTimeRate.Width = 0.542!
        '
        'txtRegularHours
        '
        Me.txtRegularHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.DataField = "Hours"
        Me.txtRegularHours.Height = 0.1458333!
        Me.txtRegularHours.Left = 2.447917!
        Me.txtRegularHours.Name = "txtRegularHours"
        Me.txtRegularHours.OutputFormat = resources.GetString("txtRegularHours.OutputFormat")
        Me.txtRegularHours.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtRegularHours.Tag = ""
        Me.txtRegularHours.Text = "Hours"
        Me.txtRegularHours.Top = 0.0!
        Me.txtRegularHours.Width = 0.46875!
        '
        'txtRegularStop
        '
        Me.txtRegularStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStop.DataField = "StopTime"
        Me.txtRegularStop.Height = 0.1458333!
        Me.txtRegularStop.Left = 1.78125!
        Me.txtRegularStop.Name = "txtRegularStop"
        Me.txtRegularStop.OutputFormat = resources.GetString("txtRegularStop.OutputFormat")
        Me.txtRegularStop.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
        Me.txtRegularStop.Tag = ""
        Me.txtRegularStop.Text = "StopTime"
        Me.txtRegularStop.Top = 0.0!
        Me.txtRegularStop.Width = 0.6666667!
        '
        'txtRegularStartTime
        '
        Me.txtRegularStartTime.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStartTime.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStartTime.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStartTime.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStartTime.DataField = "StartTime"
        Me.txtRegularStartTime.Height = 0.1458333!
        Me.txtRegularStartTime.Left = 1.114583!
        Me.txtRegularStartTime.Name = "txtRegularStartTime"
        Me.txtRegularStartTime.OutputFormat = resources.GetString("txtRegularStartTime.OutputFormat")
        Me.txtRegularStartTime.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
        Me.txtRegularStartTime.Tag = ""
        Me.txtRegularStartTime.Text = "StartTime"
        Me.txtRegularStartTime.Top = 0.0!
        Me.txtRegularStartTime.Width = 0.6666667!
        '
        'txtWeekDay
        '
        Me.txtWeekDay.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWeekDay.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWeekDay.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWeekDay.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWeekDay.DataField = "DayOfWeek"
        Me.txtWeekDay.Height = 0.1458333!
        Me.txtWeekDay.Left = 0.8020833!
        Me.txtWeekDay.Name = "txtWeekDay"
        Me.txtWeekDay.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtWeekDay.Tag = ""
        Me.txtWeekDay.Text = "DayOfWeek"
        Me.txtWeekDay.Top = 0.0!
        Me.txtWeekDay.Width = 0.3118055!
        '
        'txtRateType
        '
        Me.txtRateType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.DataField = "RateType"
        Me.txtRateType.Height = 0.1458333!
        Me.txtRateType.Left = 0.4583334!
        Me.txtRateType.Name = "txtRateType"
        Me.txtRateType.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtRateType.Tag = ""
        Me.txtRateType.Text = "RateType"
        Me.txtRateType.Top = 0.0!
        Me.txtRateType.Width = 0.34375!
        '
        'txtRegVariable
        '
        Me.txtRegVariable.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegVariable.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegVariable.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegVariable.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegVariable.DataField = "Variable"
        Me.txtRegVariable.Height = 0.1458333!
        Me.txtRegVariable.Left = 0.2395833!
        Me.txtRegVariable.Name = "txtRegVariable"
        Me.txtRegVariable.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtRegVariable.Tag = ""
        Me.txtRegVariable.Text = "Variable"
        Me.txtRegVariable.Top = 0.0!
        Me.txtRegVariable.Width = 0.2184168!
        '
        'txtPayActualEnrolled
        '
        Me.txtPayActualEnrolled.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPayActualEnrolled.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPayActualEnrolled.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPayActualEnrolled.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPayActualEnrolled.DataField = "PayActualEnrolled"
        Me.txtPayActualEnrolled.Height = 0.1458333!
        Me.txtPayActualEnrolled.Left = 0.0!
        Me.txtPayActualEnrolled.Name = "txtPayActualEnrolled"
        Me.txtPayActualEnrolled.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtPayActualEnrolled.Tag = ""
        Me.txtPayActualEnrolled.Text = "PayActualEnrolled"
        Me.txtPayActualEnrolled.Top = 0.0!
        Me.txtPayActualEnrolled.Width = 0.2395833!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Visible = False
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtSum, Me.Label32})
        Me.ReportFooter.Height = 0.4479167!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtSum
        '
        Me.txtSum.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSum.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSum.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSum.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSum.DataField = "Hours"
        Me.txtSum.Height = 0.1458333!
        Me.txtSum.Left = 2.457639!
        Me.txtSum.Name = "txtSum"
        Me.txtSum.OutputFormat = resources.GetString("txtSum.OutputFormat")
        Me.txtSum.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtSum.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtSum.Tag = ""
        Me.txtSum.Text = "Hours"
        Me.txtSum.Top = 0.0!
        Me.txtSum.Width = 0.4666667!
        '
        'Label32
        '
        Me.Label32.Height = 0.1875!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label32.Tag = "DetachedLabel"
        Me.Label32.Text = "Vacation Weekly Total"
        Me.Label32.Top = 0.0!
        Me.Label32.Width = 1.916667!
        '
        'CertificateReport_DradaBex_VacationSchedule
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCertificate_VacSchedule]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: " &
            "normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtRegPartTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegFullTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeekDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegVariable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayActualEnrolled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtScheduleID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacationDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents txtSum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtRegPartTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegFullTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegularHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegularStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegularStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtWeekDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegVariable As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayActualEnrolled As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
