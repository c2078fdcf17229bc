<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CertificateReport_DradaBex_RegularSchedule
    Inherits GrapeCity.ActiveReports.SectionReport

    'Report overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the ActiveReports Designer
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CertificateReport_DradaBex_RegularSchedule))
    Dim OleDBDataSource3 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
    Me.txtRegPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtRegFullTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtRegularHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtRegularStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtRegularStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtRegVariable = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtPayActualEnrolled = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtRegularDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Me.txtSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label
    CType(Me.txtRegPartTimeRate,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtRegFullTimeRate,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtRegularHours,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtRegularStop,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtRegularStartTime,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtWeekDay,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtRateType,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtRegVariable,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtPayActualEnrolled,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtScheduleID,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtRegularDay,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtSum,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.Label32,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
    '
    'PageHeader
    '
    Me.PageHeader.BackColor = System.Drawing.Color.White
    Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line14})
    Me.PageHeader.Height = 0!
    Me.PageHeader.Name = "PageHeader"
    '
    'Line14
    '
    Me.Line14.Height = 0!
    Me.Line14.Left = 0!
    Me.Line14.LineColor = System.Drawing.Color.Maroon
    Me.Line14.LineWeight = 2!
    Me.Line14.Name = "Line14"
    Me.Line14.Tag = ""
    Me.Line14.Top = 0!
    Me.Line14.Width = 6.75!
    Me.Line14.X1 = 0!
    Me.Line14.X2 = 6.75!
    Me.Line14.Y1 = 0!
    Me.Line14.Y2 = 0!
    '
    'Detail
    '
    Me.Detail.BackColor = System.Drawing.Color.White
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtRegPartTimeRate, Me.txtRegFullTimeRate, Me.txtRegularHours, Me.txtRegularStop, Me.txtRegularStartTime, Me.txtWeekDay, Me.txtRateType, Me.txtRegVariable, Me.txtPayActualEnrolled, Me.txtScheduleID, Me.txtRegularDay})
    Me.Detail.Height = 0.1249999!
    Me.Detail.KeepTogether = true
    Me.Detail.Name = "Detail"
    '
    'txtRegPartTimeRate
    '
    Me.txtRegPartTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
    Me.txtRegPartTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtRegPartTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
    Me.txtRegPartTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtRegPartTimeRate.DataField = "PartTimeRate"
    Me.txtRegPartTimeRate.Height = 0.17!
    Me.txtRegPartTimeRate.Left = 3.458333!
    Me.txtRegPartTimeRate.Name = "txtRegPartTimeRate"
    Me.txtRegPartTimeRate.OutputFormat = resources.GetString("txtRegPartTimeRate.OutputFormat")
    Me.txtRegPartTimeRate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
    Me.txtRegPartTimeRate.Tag = ""
    Me.txtRegPartTimeRate.Text = "PartTimeRate"
    Me.txtRegPartTimeRate.Top = 0!
    Me.txtRegPartTimeRate.Width = 0.542!
    '
    'txtRegFullTimeRate
    '
    Me.txtRegFullTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
    Me.txtRegFullTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtRegFullTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtRegFullTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtRegFullTimeRate.DataField = "FullTimeRate"
    Me.txtRegFullTimeRate.Height = 0.17!
    Me.txtRegFullTimeRate.Left = 2.916667!
    Me.txtRegFullTimeRate.Name = "txtRegFullTimeRate"
    Me.txtRegFullTimeRate.OutputFormat = resources.GetString("txtRegFullTimeRate.OutputFormat")
    Me.txtRegFullTimeRate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
    Me.txtRegFullTimeRate.Tag = ""
    Me.txtRegFullTimeRate.Text = "FullTimeRate"
    Me.txtRegFullTimeRate.Top = 0!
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
    Me.txtRegularHours.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
    Me.txtRegularHours.Tag = ""
    Me.txtRegularHours.Text = "Hours"
    Me.txtRegularHours.Top = 0!
    Me.txtRegularHours.Width = 0.46875!
    '
    'txtRegularStop
    '
    Me.txtRegularStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtRegularStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtRegularStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtRegularStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtRegularStop.DataField = "StopTime"
    Me.txtRegularStop.Height = 0.17!
    Me.txtRegularStop.Left = 1.78125!
    Me.txtRegularStop.Name = "txtRegularStop"
    Me.txtRegularStop.OutputFormat = resources.GetString("txtRegularStop.OutputFormat")
    Me.txtRegularStop.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: right; ddo-char-set: 1"
    Me.txtRegularStop.Tag = ""
    Me.txtRegularStop.Text = "StopTime"
    Me.txtRegularStop.Top = 0!
    Me.txtRegularStop.Width = 0.667!
    '
    'txtRegularStartTime
    '
    Me.txtRegularStartTime.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtRegularStartTime.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtRegularStartTime.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtRegularStartTime.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtRegularStartTime.DataField = "StartTime"
    Me.txtRegularStartTime.Height = 0.17!
    Me.txtRegularStartTime.Left = 1.114583!
    Me.txtRegularStartTime.Name = "txtRegularStartTime"
    Me.txtRegularStartTime.OutputFormat = resources.GetString("txtRegularStartTime.OutputFormat")
    Me.txtRegularStartTime.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: right; ddo-char-set: 1"
    Me.txtRegularStartTime.Tag = ""
    Me.txtRegularStartTime.Text = "StartTime"
    Me.txtRegularStartTime.Top = 0!
    Me.txtRegularStartTime.Width = 0.667!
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
    Me.txtWeekDay.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
    Me.txtWeekDay.Tag = ""
    Me.txtWeekDay.Text = "DayOfWeek"
    Me.txtWeekDay.Top = 0!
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
    Me.txtRateType.Left = 0.4583333!
    Me.txtRateType.Name = "txtRateType"
    Me.txtRateType.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
    Me.txtRateType.Tag = ""
    Me.txtRateType.Text = "RateType"
    Me.txtRateType.Top = 0!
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
    Me.txtRegVariable.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
    Me.txtRegVariable.Tag = ""
    Me.txtRegVariable.Text = "Variable"
    Me.txtRegVariable.Top = 0!
    Me.txtRegVariable.Width = 0.2184167!
    '
    'txtPayActualEnrolled
    '
    Me.txtPayActualEnrolled.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtPayActualEnrolled.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtPayActualEnrolled.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtPayActualEnrolled.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtPayActualEnrolled.DataField = "PayActualEnrolled"
    Me.txtPayActualEnrolled.Height = 0.1458333!
    Me.txtPayActualEnrolled.Left = 0!
    Me.txtPayActualEnrolled.Name = "txtPayActualEnrolled"
    Me.txtPayActualEnrolled.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
    Me.txtPayActualEnrolled.Tag = ""
    Me.txtPayActualEnrolled.Text = "PayActualEnrolled"
    Me.txtPayActualEnrolled.Top = 0!
    Me.txtPayActualEnrolled.Width = 0.2395833!
    '
    'txtScheduleID
    '
    Me.txtScheduleID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtScheduleID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtScheduleID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtScheduleID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtScheduleID.DataField = "ScheduleID"
    Me.txtScheduleID.Height = 0.1458333!
    Me.txtScheduleID.Left = 4.208!
    Me.txtScheduleID.Name = "txtScheduleID"
    Me.txtScheduleID.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
    Me.txtScheduleID.Tag = ""
    Me.txtScheduleID.Text = "ScheduleID"
    Me.txtScheduleID.Top = 0!
    Me.txtScheduleID.Visible = false
    Me.txtScheduleID.Width = 0.25!
    '
    'txtRegularDay
    '
    Me.txtRegularDay.DataField = "DayID"
    Me.txtRegularDay.Height = 0.1458333!
    Me.txtRegularDay.Left = 4.51!
    Me.txtRegularDay.Name = "txtRegularDay"
    Me.txtRegularDay.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
    Me.txtRegularDay.Tag = ""
    Me.txtRegularDay.Text = "DayID"
    Me.txtRegularDay.Top = 0!
    Me.txtRegularDay.Visible = false
    Me.txtRegularDay.Width = 0.2916667!
    '
    'PageFooter
    '
    Me.PageFooter.BackColor = System.Drawing.Color.White
    Me.PageFooter.Height = 0!
    Me.PageFooter.Name = "PageFooter"
    '
    'ReportHeader
    '
    Me.ReportHeader.BackColor = System.Drawing.Color.White
    Me.ReportHeader.CanGrow = false
    Me.ReportHeader.Height = 0!
    Me.ReportHeader.Name = "ReportHeader"
    '
    'ReportFooter
    '
    Me.ReportFooter.BackColor = System.Drawing.Color.White
    Me.ReportFooter.CanGrow = false
    Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtSum, Me.Label32})
    Me.ReportFooter.Name = "ReportFooter"
    '
    'txtSum
    '
    Me.txtSum.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtSum.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtSum.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtSum.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtSum.DataField = "Hours"
    Me.txtSum.Height = 0.146!
    Me.txtSum.Left = 2.449!
    Me.txtSum.Name = "txtSum"
    Me.txtSum.OutputFormat = resources.GetString("txtSum.OutputFormat")
    Me.txtSum.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
    Me.txtSum.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
    Me.txtSum.Tag = ""
    Me.txtSum.Text = "Hours"
    Me.txtSum.Top = 0!
    Me.txtSum.Width = 0.4680555!
    '
    'Label32
    '
    Me.Label32.Height = 0.1875!
    Me.Label32.HyperLink = Nothing
    Me.Label32.Left = 0!
    Me.Label32.Name = "Label32"
    Me.Label32.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label32.Tag = "DetachedLabel"
    Me.Label32.Text = "Regular Weekly Total"
    Me.Label32.Top = 0!
    Me.Label32.Width = 1.916667!
    '
    'CertificateReport_DradaBex_RegularSchedule
    '
    Me.MasterReport = false
    OleDBDataSource3.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rts2000.mdb"
    OleDBDataSource3.SQL = "Select * from [qrptCertificate_RegSchedule]"
    Me.DataSource = OleDBDataSource3
    Me.PageSettings.PaperHeight = 11!
    Me.PageSettings.PaperWidth = 8.5!
    Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Option Explici*/"
    Me.Sections.Add(Me.ReportHeader)
    Me.Sections.Add(Me.PageHeader)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.PageFooter)
    Me.Sections.Add(Me.ReportFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si"& _ 
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita"& _ 
            "lic", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
    CType(Me.txtRegPartTimeRate,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtRegFullTimeRate,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtRegularHours,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtRegularStop,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtRegularStartTime,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtWeekDay,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtRateType,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtRegVariable,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtPayActualEnrolled,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtScheduleID,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtRegularDay,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtSum,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label32,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me,System.ComponentModel.ISupportInitialize).EndInit

End Sub
    Friend WithEvents txtScheduleID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtWeekDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegularStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegularStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegularHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegularDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegFullTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegPartTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRegVariable As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPayActualEnrolled As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents txtSum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
