<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class PreVoucherReport_ProviderPaymentEntry_old
    Inherits GrapeCity.ActiveReports.SectionReport
    'Designer
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub
    'Dispose
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    'Required
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PreVoucherReport_ProviderPaymentEntry_old))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line43 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.ProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.StartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.StopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Units = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PaymentType = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.CareTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.RateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PaymentRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPaymentSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text164 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtControlNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.txtBatchTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line137 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Units, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CareTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtControlNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label28, Me.Line42, Me.Line43})
        Me.PageHeader.Height = 0.625!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label28
        '
        Me.Label28.Height = 0.4270833!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.0!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" & _
            " 24pt; font-weight: bold; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Pre-Voucher Report"
        Me.Label28.Top = 0.0!
        Me.Label28.Width = 4.0!
        '
        'Line42
        '
        Me.Line42.Height = 0.0!
        Me.Line42.Left = 0.0!
        Me.Line42.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line42.LineWeight = 2.0!
        Me.Line42.Name = "Line42"
        Me.Line42.Tag = ""
        Me.Line42.Top = 0.5416667!
        Me.Line42.Width = 10.0!
        Me.Line42.X1 = 0.0!
        Me.Line42.X2 = 10.0!
        Me.Line42.Y1 = 0.5416667!
        Me.Line42.Y2 = 0.5416667!
        '
        'Line43
        '
        Me.Line43.Height = 0.0!
        Me.Line43.Left = 0.0!
        Me.Line43.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line43.LineWeight = 2.0!
        Me.Line43.Name = "Line43"
        Me.Line43.Tag = ""
        Me.Line43.Top = 0.5833333!
        Me.Line43.Width = 10.0!
        Me.Line43.X1 = 0.0!
        Me.Line43.X2 = 10.0!
        Me.Line43.Y1 = 0.5833333!
        Me.Line43.Y2 = 0.5833333!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProgramName, Me.StartDate, Me.StopDate, Me.Units, Me.PaymentType, Me.CareTime, Me.RateType, Me.PaymentRate, Me.Total, Me.ProgramID, Me.txtPaymentSum, Me.Text164, Me.txtControlNumber})
        Me.Detail1.Height = 0.1770833!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'ProgramName
        '
        Me.ProgramName.DataField = "ProgramName"
        Me.ProgramName.Height = 0.1770833!
        Me.ProgramName.Left = 1.083333!
        Me.ProgramName.Name = "ProgramName"
        Me.ProgramName.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.ProgramName.Tag = "Source=ProgramName"
        Me.ProgramName.Text = "ProgramName"
        Me.ProgramName.Top = 0.0!
        Me.ProgramName.Width = 1.166667!
        '
        'StartDate
        '
        Me.StartDate.DataField = "StartDate"
        Me.StartDate.Height = 0.1770833!
        Me.StartDate.Left = 3.041667!
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente" & _
            "r"
        Me.StartDate.Tag = "Source=StartDate"
        Me.StartDate.Text = "StartDate"
        Me.StartDate.Top = 0.0!
        Me.StartDate.Width = 0.6645833!
        '
        'StopDate
        '
        Me.StopDate.DataField = "StopDate"
        Me.StopDate.Height = 0.1770833!
        Me.StopDate.Left = 3.708333!
        Me.StopDate.Name = "StopDate"
        Me.StopDate.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente" & _
            "r"
        Me.StopDate.Tag = ""
        Me.StopDate.Text = "StopDate"
        Me.StopDate.Top = 0.0!
        Me.StopDate.Width = 0.6645833!
        '
        'Units
        '
        Me.Units.DataField = "Units"
        Me.Units.Height = 0.1770833!
        Me.Units.Left = 4.375!
        Me.Units.Name = "Units"
        Me.Units.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente" & _
            "r"
        Me.Units.Tag = "Source=PaymentUnits"
        Me.Units.Text = "Units"
        Me.Units.Top = 0.0!
        Me.Units.Width = 0.6666667!
        '
        'PaymentType
        '
        Me.PaymentType.DataField = "PaymentType"
        Me.PaymentType.Height = 0.1770833!
        Me.PaymentType.Left = 5.875!
        Me.PaymentType.Name = "PaymentType"
        Me.PaymentType.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.PaymentType.Tag = "Source=PaymentType"
        Me.PaymentType.Text = "PaymentType"
        Me.PaymentType.Top = 0.0!
        Me.PaymentType.Width = 0.7916667!
        '
        'CareTime
        '
        Me.CareTime.DataField = "CareTime"
        Me.CareTime.Height = 0.1770833!
        Me.CareTime.Left = 5.041667!
        Me.CareTime.Name = "CareTime"
        Me.CareTime.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.CareTime.Tag = ""
        Me.CareTime.Text = "CareTime"
        Me.CareTime.Top = 0.0!
        Me.CareTime.Width = 0.8333333!
        '
        'RateType
        '
        Me.RateType.DataField = "RateType"
        Me.RateType.Height = 0.1770833!
        Me.RateType.Left = 6.666667!
        Me.RateType.Name = "RateType"
        Me.RateType.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.RateType.Tag = "Source=RateType"
        Me.RateType.Text = "RateType"
        Me.RateType.Top = 0.0!
        Me.RateType.Width = 0.7813333!
        '
        'PaymentRate
        '
        Me.PaymentRate.DataField = "Rate"
        Me.PaymentRate.Height = 0.1770833!
        Me.PaymentRate.Left = 8.25!
        Me.PaymentRate.Name = "PaymentRate"
        Me.PaymentRate.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.PaymentRate.Tag = "Source=PaymentRate"
        Me.PaymentRate.Text = "Rate"
        Me.PaymentRate.Top = 0.0!
        Me.PaymentRate.Width = 0.5833333!
        '
        'Total
        '
        Me.Total.DataField = "Total"
        Me.Total.Height = 0.1770833!
        Me.Total.Left = 9.0!
        Me.Total.Name = "Total"
        Me.Total.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Total.Tag = "Source=Total"
        Me.Total.Text = "Total"
        Me.Total.Top = 0.0!
        Me.Total.Width = 1.0!
        '
        'ProgramID
        '
        Me.ProgramID.DataField = "ProgramID"
        Me.ProgramID.Height = 0.1770833!
        Me.ProgramID.Left = 0.5!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.ProgramID.Tag = "Source=ProgramID"
        Me.ProgramID.Text = "ProgramID"
        Me.ProgramID.Top = 0.0!
        Me.ProgramID.Width = 0.5833333!
        '
        'txtPaymentSum
        '
        Me.txtPaymentSum.DataField = "Total"
        Me.txtPaymentSum.Height = 0.1770833!
        Me.txtPaymentSum.Left = 0.0!
        Me.txtPaymentSum.Name = "txtPaymentSum"
        Me.txtPaymentSum.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right" & _
            ""
        Me.txtPaymentSum.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtPaymentSum.Tag = ""
        Me.txtPaymentSum.Text = "Total"
        Me.txtPaymentSum.Top = 0.0!
        Me.txtPaymentSum.Visible = False
        Me.txtPaymentSum.Width = 0.5!
        '
        'Text164
        '
        Me.Text164.DataField = "ScheduleID"
        Me.Text164.Height = 0.1770833!
        Me.Text164.Left = 2.25!
        Me.Text164.Name = "Text164"
        Me.Text164.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente" & _
            "r"
        Me.Text164.Tag = "Source=ProgramID"
        Me.Text164.Text = "ScheduleID"
        Me.Text164.Top = 0.0!
        Me.Text164.Width = 0.7916667!
        '
        'txtControlNumber
        '
        Me.txtControlNumber.DataField = "ControlNumber"
        Me.txtControlNumber.Height = 0.1770833!
        Me.txtControlNumber.Left = 7.375!
        Me.txtControlNumber.Name = "txtControlNumber"
        Me.txtControlNumber.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente" & _
            "r"
        Me.txtControlNumber.Tag = "Source=ControlNumber"
        Me.txtControlNumber.Text = "ControlNumber"
        Me.txtControlNumber.Top = 0.0!
        Me.txtControlNumber.Width = 0.875!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2})
        Me.PageFooter.Height = 0.2916667!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.08333334!
        Me.Line32.Width = 10.0!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 10.0!
        Me.Line32.Y1 = 0.08333334!
        Me.Line32.Y2 = 0.08333334!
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
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBatchTotal, Me.Label82, Me.Line137})
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Visible = False
        '
        'txtBatchTotal
        '
        Me.txtBatchTotal.Height = 0.2083333!
        Me.txtBatchTotal.Left = 8.5!
        Me.txtBatchTotal.Name = "txtBatchTotal"
        Me.txtBatchTotal.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" & _
            "ext-align: right"
        Me.txtBatchTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtBatchTotal.Tag = ""
        Me.txtBatchTotal.Text = "=Sum([Total])"
        Me.txtBatchTotal.Top = 0.08333334!
        Me.txtBatchTotal.Width = 1.5!
        '
        'Label82
        '
        Me.Label82.Height = 0.2083333!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 7.0!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
            " bold; text-align: right"
        Me.Label82.Tag = ""
        Me.Label82.Text = " Batch Total:"
        Me.Label82.Top = 0.08333334!
        Me.Label82.Width = 1.5!
        '
        'Line137
        '
        Me.Line137.Height = 0.0!
        Me.Line137.Left = 7.0!
        Me.Line137.LineWeight = 3.0!
        Me.Line137.Name = "Line137"
        Me.Line137.Tag = ""
        Me.Line137.Top = 0.05208333!
        Me.Line137.Width = 3.0!
        Me.Line137.X1 = 7.0!
        Me.Line137.X2 = 10.0!
        Me.Line137.Y1 = 0.05208333!
        Me.Line137.Y2 = 0.05208333!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
            "ont-weight: normal"
        Me.ReportInfo1.Top = 0.083!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.875!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.083!
        Me.ReportInfo2.Width = 3.125!
        '
        'PreVoucherReport_ProviderPaymentEntry_old
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jsmith\Documents\CAREREPO" & _
            "RTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptPreVoucherTS]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.03125!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" & _
                    "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Units, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CareTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtControlNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Units As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents CareTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents RateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPaymentSum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text164 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtControlNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents txtBatchTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line137 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line43 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
