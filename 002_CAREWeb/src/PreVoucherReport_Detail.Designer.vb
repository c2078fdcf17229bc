<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PreVoucherReport_Detail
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
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PreVoucherReport_Detail))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line43 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentUnits = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CareTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text173 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text190 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderCountDetail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtBatchTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line137 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtProviderCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PayeeIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box98 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtBlank = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblProviderType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label196 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label199 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPayWho = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PayeeIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtVoucherTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line158 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text193 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text205 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text141 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text142 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text143 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label146 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label147 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label148 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtInvoiceTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line155 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label149 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PayeeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PayeeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtPayeeFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CareTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderCountDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBlank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayWho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtInvoiceTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayeeFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label28.Left = 0!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Pre-Voucher Detail Report"
        Me.Label28.Top = 0!
        Me.Label28.Width = 4.0!
        '
        'Line42
        '
        Me.Line42.Height = 0!
        Me.Line42.Left = 0!
        Me.Line42.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line42.LineWeight = 2.0!
        Me.Line42.Name = "Line42"
        Me.Line42.Tag = ""
        Me.Line42.Top = 0.5416667!
        Me.Line42.Width = 10.0!
        Me.Line42.X1 = 0!
        Me.Line42.X2 = 10.0!
        Me.Line42.Y1 = 0.5416667!
        Me.Line42.Y2 = 0.5416667!
        '
        'Line43
        '
        Me.Line43.Height = 0!
        Me.Line43.Left = 0!
        Me.Line43.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line43.LineWeight = 2.0!
        Me.Line43.Name = "Line43"
        Me.Line43.Tag = ""
        Me.Line43.Top = 0.5833333!
        Me.Line43.Width = 10.0!
        Me.Line43.X1 = 0!
        Me.Line43.X2 = 10.0!
        Me.Line43.Y1 = 0.5833333!
        Me.Line43.Y2 = 0.5833333!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProgramName, Me.PaymentStartDate, Me.PaymentStopDate, Me.PaymentUnits, Me.PaymentType, Me.CareTime, Me.RateType, Me.PaymentRate, Me.txtPaymentTotal, Me.ProgramID, Me.Text173, Me.Text190, Me.ProviderCountDetail})
        Me.Detail.Height = 0.2083333!
        Me.Detail.Name = "Detail"
        '
        'ProgramName
        '
        Me.ProgramName.DataField = "ProgramName"
        Me.ProgramName.Height = 0.2083333!
        Me.ProgramName.Left = 1.541667!
        Me.ProgramName.Name = "ProgramName"
        Me.ProgramName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.ProgramName.Tag = "Source=ProgramName"
        Me.ProgramName.Text = "ProgramName"
        Me.ProgramName.Top = 0!
        Me.ProgramName.Width = 1.166667!
        '
        'PaymentStartDate
        '
        Me.PaymentStartDate.DataField = "StartDate"
        Me.PaymentStartDate.Height = 0.2083333!
        Me.PaymentStartDate.Left = 4.291667!
        Me.PaymentStartDate.Name = "PaymentStartDate"
        Me.PaymentStartDate.OutputFormat = resources.GetString("PaymentStartDate.OutputFormat")
        Me.PaymentStartDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cen" &
    "ter"
        Me.PaymentStartDate.Tag = "Source=PaymentStartDate"
        Me.PaymentStartDate.Text = "StartDate"
        Me.PaymentStartDate.Top = 0!
        Me.PaymentStartDate.Width = 0.70625!
        '
        'PaymentStopDate
        '
        Me.PaymentStopDate.DataField = "StopDate"
        Me.PaymentStopDate.Height = 0.2083333!
        Me.PaymentStopDate.Left = 5.0!
        Me.PaymentStopDate.Name = "PaymentStopDate"
        Me.PaymentStopDate.OutputFormat = resources.GetString("PaymentStopDate.OutputFormat")
        Me.PaymentStopDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cen" &
    "ter"
        Me.PaymentStopDate.Tag = "Source=PaymentStopDate"
        Me.PaymentStopDate.Text = "StopDate"
        Me.PaymentStopDate.Top = 0!
        Me.PaymentStopDate.Width = 0.6645833!
        '
        'PaymentUnits
        '
        Me.PaymentUnits.DataField = "Units"
        Me.PaymentUnits.Height = 0.2083333!
        Me.PaymentUnits.Left = 5.666667!
        Me.PaymentUnits.Name = "PaymentUnits"
        Me.PaymentUnits.OutputFormat = resources.GetString("PaymentUnits.OutputFormat")
        Me.PaymentUnits.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cen" &
    "ter"
        Me.PaymentUnits.Tag = "Source=PaymentUnits"
        Me.PaymentUnits.Text = "Units"
        Me.PaymentUnits.Top = 0!
        Me.PaymentUnits.Width = 0.625!
        '
        'PaymentType
        '
        Me.PaymentType.DataField = "PaymentType"
        Me.PaymentType.Height = 0.2083333!
        Me.PaymentType.Left = 7.125!
        Me.PaymentType.Name = "PaymentType"
        Me.PaymentType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.PaymentType.Tag = "Source=PaymentType"
        Me.PaymentType.Text = "PaymentType"
        Me.PaymentType.Top = 0!
        Me.PaymentType.Width = 0.75!
        '
        'CareTime
        '
        Me.CareTime.DataField = "CareTime"
        Me.CareTime.Height = 0.2083333!
        Me.CareTime.Left = 6.291667!
        Me.CareTime.Name = "CareTime"
        Me.CareTime.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.CareTime.Tag = ""
        Me.CareTime.Text = "CareTime"
        Me.CareTime.Top = 0.0!
        Me.CareTime.Width = 0.8333333!
        '
        'RateType
        '
        Me.RateType.DataField = "RateType"
        Me.RateType.Height = 0.2083333!
        Me.RateType.Left = 7.916667!
        Me.RateType.Name = "RateType"
        Me.RateType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.RateType.Tag = "Source=RateType"
        Me.RateType.Text = "RateType"
        Me.RateType.Top = 0!
        Me.RateType.Width = 0.7503338!
        '
        'PaymentRate
        '
        Me.PaymentRate.DataField = "Rate"
        Me.PaymentRate.Height = 0.2083333!
        Me.PaymentRate.Left = 8.687!
        Me.PaymentRate.Name = "PaymentRate"
        Me.PaymentRate.OutputFormat = resources.GetString("PaymentRate.OutputFormat")
        Me.PaymentRate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.PaymentRate.Tag = "Source=PaymentRate"
        Me.PaymentRate.Text = "Rate"
        Me.PaymentRate.Top = 0!
        Me.PaymentRate.Width = 0.6563336!
        '
        'txtPaymentTotal
        '
        Me.txtPaymentTotal.DataField = "Total"
        Me.txtPaymentTotal.Height = 0.2083333!
        Me.txtPaymentTotal.Left = 9.416667!
        Me.txtPaymentTotal.Name = "txtPaymentTotal"
        Me.txtPaymentTotal.OutputFormat = resources.GetString("txtPaymentTotal.OutputFormat")
        Me.txtPaymentTotal.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t"
        Me.txtPaymentTotal.Tag = "Source=PaymentTotal"
        Me.txtPaymentTotal.Text = "Total"
        Me.txtPaymentTotal.Top = 0!
        Me.txtPaymentTotal.Width = 0.5833333!
        '
        'ProgramID
        '
        Me.ProgramID.DataField = "ProgramID"
        Me.ProgramID.Height = 0.2083333!
        Me.ProgramID.Left = 1.0!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.ProgramID.Tag = "Source=ProgramID"
        Me.ProgramID.Text = "ProgramID"
        Me.ProgramID.Top = 0.0!
        Me.ProgramID.Width = 0.4166667!
        '
        'Text173
        '
        Me.Text173.DataField = "ScheduleID"
        Me.Text173.Height = 0.2083333!
        Me.Text173.Left = 3.5!
        Me.Text173.Name = "Text173"
        Me.Text173.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.Text173.Tag = "Source=ProgramID"
        Me.Text173.Text = "ScheduleID"
        Me.Text173.Top = 0!
        Me.Text173.Width = 0.7916667!
        '
        'Text190
        '
        Me.Text190.DataField = "ControlNumber"
        Me.Text190.Height = 0.2083333!
        Me.Text190.Left = 2.75!
        Me.Text190.Name = "Text190"
        Me.Text190.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.Text190.Tag = "Source=ProgramID"
        Me.Text190.Text = "ControlNumber"
        Me.Text190.Top = 0!
        Me.Text190.Width = 0.75!
        '
        'ProviderCountDetail
        '
        Me.ProviderCountDetail.DataField = "ProviderCount"
        Me.ProviderCountDetail.Height = 0.2!
        Me.ProviderCountDetail.Left = 0.0!
        Me.ProviderCountDetail.Name = "ProviderCountDetail"
        Me.ProviderCountDetail.Text = Nothing
        Me.ProviderCountDetail.Top = 0.0!
        Me.ProviderCountDetail.Width = 0.4790001!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.3333333!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0!
        Me.Line32.Left = 0!
        Me.Line32.LineWeight = 0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.083!
        Me.Line32.Width = 10!
        Me.Line32.X1 = 0!
        Me.Line32.X2 = 10!
        Me.Line32.Y1 = 0.083!
        Me.Line32.Y2 = 0.083!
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
        Me.ReportInfo1.Top = 0.133!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.875!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.133!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.622!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.124!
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
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBatchTotal, Me.Label82, Me.Line137, Me.txtProviderCount, Me.Label210})
        Me.ReportFooter.Height = 0.3333333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtBatchTotal
        '
        Me.txtBatchTotal.DataField = "Total"
        Me.txtBatchTotal.Height = 0.2083333!
        Me.txtBatchTotal.Left = 8.5!
        Me.txtBatchTotal.Name = "txtBatchTotal"
        Me.txtBatchTotal.OutputFormat = resources.GetString("txtBatchTotal.OutputFormat")
        Me.txtBatchTotal.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal" &
    "; text-align: right"
        Me.txtBatchTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtBatchTotal.Tag = "Source=PaymentTotal"
        Me.txtBatchTotal.Text = "=Sum([Total])"
        Me.txtBatchTotal.Top = 0.125!
        Me.txtBatchTotal.Width = 1.5!
        '
        'Label82
        '
        Me.Label82.Height = 0.2083333!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 7.0!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: right"
        Me.Label82.Tag = ""
        Me.Label82.Text = " Batch Total:"
        Me.Label82.Top = 0.125!
        Me.Label82.Width = 1.5!
        '
        'Line137
        '
        Me.Line137.Height = 0!
        Me.Line137.Left = 5.333333!
        Me.Line137.LineWeight = 3.0!
        Me.Line137.Name = "Line137"
        Me.Line137.Tag = ""
        Me.Line137.Top = 0.08333334!
        Me.Line137.Width = 4.666667!
        Me.Line137.X1 = 5.333333!
        Me.Line137.X2 = 10.0!
        Me.Line137.Y1 = 0.08333334!
        Me.Line137.Y2 = 0.08333334!
        '
        'txtProviderCount
        '
        Me.txtProviderCount.DataField = "ProviderCount"
        Me.txtProviderCount.Height = 0.2083333!
        Me.txtProviderCount.Left = 6.364583!
        Me.txtProviderCount.Name = "txtProviderCount"
        Me.txtProviderCount.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal" &
    "; text-align: right"
        Me.txtProviderCount.Tag = ""
        Me.txtProviderCount.Text = "ProviderCount"
        Me.txtProviderCount.Top = 0.125!
        Me.txtProviderCount.Width = 0.5520833!
        '
        'Label210
        '
        Me.Label210.Height = 0.2083333!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 5.333333!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: right"
        Me.Label210.Tag = ""
        Me.Label210.Text = "Provider Count:"
        Me.Label210.Top = 0.125!
        Me.Label210.Width = 1.03125!
        '
        'PayeeIDHeader
        '
        Me.PayeeIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box98, Me.txtBlank, Me.txtProviderType, Me.lblProviderType, Me.txtProviderAPID, Me.lblProviderAPID, Me.txtFamilyID, Me.Label196, Me.txtProviderID, Me.Label199, Me.txtPayWho, Me.txtPayee, Me.Label89, Me.txtPayeeFamilyID})
        Me.PayeeIDHeader.DataField = "PayeeID"
        Me.PayeeIDHeader.Height = 0.219!
        Me.PayeeIDHeader.Name = "PayeeIDHeader"
        '
        'Box98
        '
        Me.Box98.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box98.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box98.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box98.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box98.Height = 0.2083333!
        Me.Box98.Left = 0.0!
        Me.Box98.Name = "Box98"
        Me.Box98.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box98.Tag = ""
        Me.Box98.Top = 0.0!
        Me.Box98.Width = 10.0!
        '
        'txtBlank
        '
        Me.txtBlank.Height = 0.2083333!
        Me.txtBlank.Left = 4.625!
        Me.txtBlank.Name = "txtBlank"
        Me.txtBlank.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtBlank.Tag = ""
        Me.txtBlank.Text = Nothing
        Me.txtBlank.Top = 0.0!
        Me.txtBlank.Width = 5.375!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderType"
        Me.txtProviderType.Height = 0.2076389!
        Me.txtProviderType.Left = 7.791667!
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" &
    "t: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderType.Tag = "Source=ProviderAPID"
        Me.txtProviderType.Text = "ProviderType"
        Me.txtProviderType.Top = 0!
        Me.txtProviderType.Width = 2.208333!
        '
        'lblProviderType
        '
        Me.lblProviderType.Height = 0.2076389!
        Me.lblProviderType.HyperLink = Nothing
        Me.lblProviderType.Left = 7.041667!
        Me.lblProviderType.Name = "lblProviderType"
        Me.lblProviderType.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" &
    "t: bold; text-align: left"
        Me.lblProviderType.Tag = "DetachedLabel"
        Me.lblProviderType.Text = "Prov. Type:"
        Me.lblProviderType.Top = 0!
        Me.lblProviderType.Width = 0.75!
        '
        'txtProviderAPID
        '
        Me.txtProviderAPID.DataField = "ProviderAPID"
        Me.txtProviderAPID.Height = 0.2083333!
        Me.txtProviderAPID.Left = 5.563!
        Me.txtProviderAPID.Name = "txtProviderAPID"
        Me.txtProviderAPID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" &
    "t: normal; text-align: left"
        Me.txtProviderAPID.Tag = "Source=ProviderAPID"
        Me.txtProviderAPID.Text = "ProviderAPID"
        Me.txtProviderAPID.Top = 0!
        Me.txtProviderAPID.Width = 1.478667!
        '
        'lblProviderAPID
        '
        Me.lblProviderAPID.DataField = ""
        Me.lblProviderAPID.Height = 0.2083333!
        Me.lblProviderAPID.HyperLink = Nothing
        Me.lblProviderAPID.Left = 4.635417!
        Me.lblProviderAPID.Name = "lblProviderAPID"
        Me.lblProviderAPID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" &
    "t: bold; text-align: left"
        Me.lblProviderAPID.Tag = "DetachedLabel"
        Me.lblProviderAPID.Text = "Prov. APID:"
        Me.lblProviderAPID.Top = 0.0!
        Me.lblProviderAPID.Width = 0.9275832!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.2083333!
        Me.txtFamilyID.Left = 3.947917!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0!
        Me.txtFamilyID.Width = 0.6875!
        '
        'Label196
        '
        Me.Label196.Height = 0.2083333!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 3.655555!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.Label196.Tag = ""
        Me.Label196.Text = "ID:"
        Me.Label196.Top = 0.0!
        Me.Label196.Width = 0.2916667!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.2083333!
        Me.txtProviderID.Left = 3.947917!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 0.0!
        Me.txtProviderID.Width = 0.6875!
        '
        'Label199
        '
        Me.Label199.Height = 0.2083333!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 3.65625!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.Label199.Tag = ""
        Me.Label199.Text = "ID:"
        Me.Label199.Top = 0.0!
        Me.Label199.Width = 0.2916667!
        '
        'txtPayWho
        '
        Me.txtPayWho.DataField = "PayWho "
        Me.txtPayWho.Height = 0.2083333!
        Me.txtPayWho.Left = 2.791667!
        Me.txtPayWho.Name = "txtPayWho"
        Me.txtPayWho.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: right"
        Me.txtPayWho.Tag = ""
        Me.txtPayWho.Text = "PayWho "
        Me.txtPayWho.Top = 0.0!
        Me.txtPayWho.Width = 0.8645833!
        '
        'txtPayee
        '
        Me.txtPayee.DataField = "Payee"
        Me.txtPayee.Height = 0.2083333!
        Me.txtPayee.Left = 0.7083333!
        Me.txtPayee.Name = "txtPayee"
        Me.txtPayee.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtPayee.Tag = "Source=ProviderId"
        Me.txtPayee.Text = "Payee"
        Me.txtPayee.Top = 0.0!
        Me.txtPayee.Width = 2.083333!
        '
        'Label89
        '
        Me.Label89.Height = 0.2083333!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.0!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.Label89.Tag = ""
        Me.Label89.Text = "Payee:"
        Me.Label89.Top = 0.0!
        Me.Label89.Width = 0.71875!
        '
        'PayeeIDFooter
        '
        Me.PayeeIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtVoucherTotal, Me.Line158, Me.Label157})
        Me.PayeeIDFooter.Height = 0.3333333!
        Me.PayeeIDFooter.Name = "PayeeIDFooter"
        '
        'txtVoucherTotal
        '
        Me.txtVoucherTotal.DataField = "Total"
        Me.txtVoucherTotal.Height = 0.2083333!
        Me.txtVoucherTotal.Left = 8.5!
        Me.txtVoucherTotal.Name = "txtVoucherTotal"
        Me.txtVoucherTotal.OutputFormat = resources.GetString("txtVoucherTotal.OutputFormat")
        Me.txtVoucherTotal.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t"
        Me.txtVoucherTotal.SummaryGroup = "PayeeIDHeader"
        Me.txtVoucherTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtVoucherTotal.Tag = "Source=CaseNo"
        Me.txtVoucherTotal.Text = "=Sum([Total])"
        Me.txtVoucherTotal.Top = 0.125!
        Me.txtVoucherTotal.Width = 1.5!
        '
        'Line158
        '
        Me.Line158.Height = 0!
        Me.Line158.Left = 7.0!
        Me.Line158.LineWeight = 2.0!
        Me.Line158.Name = "Line158"
        Me.Line158.Tag = ""
        Me.Line158.Top = 0.08333334!
        Me.Line158.Width = 3.0!
        Me.Line158.X1 = 7.0!
        Me.Line158.X2 = 10.0!
        Me.Line158.Y1 = 0.08333334!
        Me.Line158.Y2 = 0.08333334!
        '
        'Label157
        '
        Me.Label157.DataField = "PayeeTotalLabel"
        Me.Label157.Height = 0.2083333!
        Me.Label157.Left = 4.0!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label157.Tag = "DetachedLabel"
        Me.Label157.Text = "=[Payee] & "" Total:"""
        Me.Label157.Top = 0.125!
        Me.Label157.Width = 4.5!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label189, Me.txtProviderName, Me.ProviderID, Me.Label192, Me.Text193, Me.Label194, Me.Text205, Me.Label206})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'Label189
        '
        Me.Label189.Height = 0.2083333!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 1.458333!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label189.Tag = ""
        Me.Label189.Text = "Prov. Name:"
        Me.Label189.Top = 0.0417!
        Me.Label189.Width = 0.7916667!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.2083333!
        Me.txtProviderName.Left = 2.25!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.0417!
        Me.txtProviderName.Width = 1.708333!
        '
        'ProviderID
        '
        Me.ProviderID.DataField = "ProviderID"
        Me.ProviderID.Height = 0.2083333!
        Me.ProviderID.Left = 0.625!
        Me.ProviderID.Name = "ProviderID"
        Me.ProviderID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.ProviderID.Tag = ""
        Me.ProviderID.Text = "ProviderID"
        Me.ProviderID.Top = 0.0417!
        Me.ProviderID.Width = 0.7916667!
        '
        'Label192
        '
        Me.Label192.Height = 0.2083333!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 0.0!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label192.Tag = ""
        Me.Label192.Text = "Prov. ID:"
        Me.Label192.Top = 0.0417!
        Me.Label192.Width = 0.625!
        '
        'Text193
        '
        Me.Text193.DataField = "ProviderAPID"
        Me.Text193.Height = 0.2083333!
        Me.Text193.Left = 4.833333!
        Me.Text193.Name = "Text193"
        Me.Text193.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Text193.Tag = "Source=ProviderAPID"
        Me.Text193.Text = "ProviderAPID"
        Me.Text193.Top = 0.0417!
        Me.Text193.Width = 1.166667!
        '
        'Label194
        '
        Me.Label194.Height = 0.2083333!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 4.0!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label194.Tag = "DetachedLabel"
        Me.Label194.Text = "Prov. APID:"
        Me.Label194.Top = 0.0417!
        Me.Label194.Width = 0.7916667!
        '
        'Text205
        '
        Me.Text205.DataField = "ProviderType"
        Me.Text205.Height = 0.2083333!
        Me.Text205.Left = 6.916667!
        Me.Text205.Name = "Text205"
        Me.Text205.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text205.Tag = "Source=ProviderAPID"
        Me.Text205.Text = "ProviderType"
        Me.Text205.Top = 0.0417!
        Me.Text205.Width = 3.041667!
        '
        'Label206
        '
        Me.Label206.Height = 0.2083333!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 6.083333!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label206.Tag = "DetachedLabel"
        Me.Label206.Text = "Prov. Type:"
        Me.Label206.Top = 0.0417!
        Me.Label206.Width = 0.7916667!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.Visible = False
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text141, Me.Text142, Me.Text143, Me.Label146, Me.Label147, Me.Label148, Me.Label172, Me.Label87, Me.Label1, Me.Label2, Me.Label3, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Line1, Me.Line2})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.925!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'Text141
        '
        Me.Text141.DataField = "ChildID"
        Me.Text141.Height = 0.2083333!
        Me.Text141.Left = 0.5!
        Me.Text141.Name = "Text141"
        Me.Text141.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Text141.Tag = "Source-ChildID"
        Me.Text141.Text = "ChildID"
        Me.Text141.Top = 0.25!
        Me.Text141.Width = 0.8333!
        '
        'Text142
        '
        Me.Text142.DataField = "ChildName"
        Me.Text142.Height = 0.2083333!
        Me.Text142.Left = 1.5!
        Me.Text142.Name = "Text142"
        Me.Text142.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Text142.Tag = "Source=ChildName"
        Me.Text142.Text = "ChildName"
        Me.Text142.Top = 0.25!
        Me.Text142.Width = 2.0!
        '
        'Text143
        '
        Me.Text143.DataField = "CaseNumber"
        Me.Text143.Height = 0.2083333!
        Me.Text143.Left = 3.5!
        Me.Text143.Name = "Text143"
        Me.Text143.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Text143.Tag = "Source=CaseNo"
        Me.Text143.Text = "CaseNumber"
        Me.Text143.Top = 0.25!
        Me.Text143.Width = 1.5!
        '
        'Label146
        '
        Me.Label146.Height = 0.2083!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 0.5!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label146.Tag = ""
        Me.Label146.Text = "Child ID"
        Me.Label146.Top = 0.0417!
        Me.Label146.Width = 1.0!
        '
        'Label147
        '
        Me.Label147.Height = 0.2083333!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 1.5!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label147.Tag = ""
        Me.Label147.Text = "Child Name"
        Me.Label147.Top = 0.0417!
        Me.Label147.Width = 2.0!
        '
        'Label148
        '
        Me.Label148.Height = 0.2083333!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 3.5!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label148.Tag = "DetachedLabel"
        Me.Label148.Text = "Case No"
        Me.Label148.Top = 0.0417!
        Me.Label148.Width = 1.5!
        '
        'Label172
        '
        Me.Label172.Height = 0.2083333!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 3.5!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: left"
        Me.Label172.Tag = "DetachedLabel"
        Me.Label172.Text = "Schedule  ID"
        Me.Label172.Top = 0.5420001!
        Me.Label172.Width = 0.7917!
        '
        'Label87
        '
        Me.Label87.Height = 0.2083333!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 0.9167!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: left"
        Me.Label87.Tag = "DetachedLabel"
        Me.Label87.Text = "Prog. ID"
        Me.Label87.Top = 0.5417!
        Me.Label87.Width = 0.5416667!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.0833!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "Age"
        Me.Label1.Top = 0.0417!
        Me.Label1.Width = 1.0!
        '
        'Label2
        '
        Me.Label2.Height = 0.2083!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 6.125!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "Family ID:"
        Me.Label2.Top = 0.0417!
        Me.Label2.Width = 1.0!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 7.2083!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Specialist:"
        Me.Label3.Top = 0.0417!
        Me.Label3.Width = 1.0!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ChildAge"
        Me.TextBox1.Height = 0.2083!
        Me.TextBox1.Left = 5.0833!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.TextBox1.Tag = "Source=ChildAge"
        Me.TextBox1.Text = "ChildAge"
        Me.TextBox1.Top = 0.25!
        Me.TextBox1.Width = 0.8333!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "FamilyID"
        Me.TextBox2.Height = 0.2083!
        Me.TextBox2.Left = 6.125!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.TextBox2.Tag = "Source-FamilyID"
        Me.TextBox2.Text = "FamilyID"
        Me.TextBox2.Top = 0.25!
        Me.TextBox2.Width = 0.8333!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "SpecialistName"
        Me.TextBox3.Height = 0.2083!
        Me.TextBox3.Left = 7.2083!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.TextBox3.Tag = "Source=SpecialistName"
        Me.TextBox3.Text = "SpecialistName"
        Me.TextBox3.Top = 0.275!
        Me.TextBox3.Width = 2.7917!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.5417!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Program Name"
        Me.Label4.Top = 0.5420001!
        Me.Label4.Width = 1.1667!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.75!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Control #"
        Me.Label5.Top = 0.5420001!
        Me.Label5.Width = 0.625!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.2917!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Start Date"
        Me.Label6.Top = 0.5420001!
        Me.Label6.Width = 0.7063!
        '
        'Label7
        '
        Me.Label7.Height = 0.2083!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Stop Date"
        Me.Label7.Top = 0.5420001!
        Me.Label7.Width = 0.6667!
        '
        'Label8
        '
        Me.Label8.Height = 0.2083!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Pmt Units"
        Me.Label8.Top = 0.5420001!
        Me.Label8.Width = 0.625!
        '
        'Label9
        '
        Me.Label9.Height = 0.2083!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 6.2917!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: right"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Care Time"
        Me.Label9.Top = 0.5420001!
        Me.Label9.Width = 0.8333!
        '
        'Label10
        '
        Me.Label10.Height = 0.2083!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 7.125!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Pmt Type"
        Me.Label10.Top = 0.5417!
        Me.Label10.Width = 0.7917!
        '
        'Label11
        '
        Me.Label11.Height = 0.2083!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 7.9583!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: center"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Rate Type"
        Me.Label11.Top = 0.5420001!
        Me.Label11.Width = 0.625!
        '
        'Label12
        '
        Me.Label12.Height = 0.2083!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 8.6667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Pmt Rate"
        Me.Label12.Top = 0.5417!
        Me.Label12.Width = 0.5833!
        '
        'Label13
        '
        Me.Label13.Height = 0.1979!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 9.25!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Pmt Amount"
        Me.Label13.Top = 0.5417!
        Me.Label13.Width = 0.75!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.823!
        Me.Line1.Width = 10.0!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.0!
        Me.Line1.Y1 = 0.823!
        Me.Line1.Y2 = 0.823!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.25!
        Me.Line2.Width = 10.0!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.0!
        Me.Line2.Y1 = 0.25!
        Me.Line2.Y2 = 0.25!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.CanGrow = False
        Me.ChildIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceTotal, Me.Line155, Me.Label149})
        Me.ChildIDFooter.Height = 0.3333333!
        Me.ChildIDFooter.KeepTogether = True
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'txtInvoiceTotal
        '
        Me.txtInvoiceTotal.DataField = "Total"
        Me.txtInvoiceTotal.Height = 0.2083333!
        Me.txtInvoiceTotal.Left = 8.5!
        Me.txtInvoiceTotal.Name = "txtInvoiceTotal"
        Me.txtInvoiceTotal.OutputFormat = resources.GetString("txtInvoiceTotal.OutputFormat")
        Me.txtInvoiceTotal.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t"
        Me.txtInvoiceTotal.SummaryGroup = "ChildIDHeader"
        Me.txtInvoiceTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtInvoiceTotal.Tag = "Source=CaseNo"
        Me.txtInvoiceTotal.Text = "=Sum([Total])"
        Me.txtInvoiceTotal.Top = 0.125!
        Me.txtInvoiceTotal.Width = 1.5!
        '
        'Line155
        '
        Me.Line155.Height = 0!
        Me.Line155.Left = 7.0!
        Me.Line155.LineWeight = 1.0!
        Me.Line155.Name = "Line155"
        Me.Line155.Tag = ""
        Me.Line155.Top = 0.08333334!
        Me.Line155.Width = 3.0!
        Me.Line155.X1 = 7.0!
        Me.Line155.X2 = 10.0!
        Me.Line155.Y1 = 0.08333334!
        Me.Line155.Y2 = 0.08333334!
        '
        'Label149
        '
        Me.Label149.DataField = "ChildTotalLabel"
        Me.Label149.Height = 0.2083333!
        Me.Label149.Left = 4.0!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label149.Tag = "DetachedLabel"
        Me.Label149.Text = "=[ChildName] & "" Total:"""
        Me.Label149.Top = 0.125!
        Me.Label149.Width = 4.5!
        '
        'PayeeHeader
        '
        Me.PayeeHeader.DataField = "Payee"
        Me.PayeeHeader.Height = 0.0!
        Me.PayeeHeader.Name = "PayeeHeader"
        '
        'PayeeFooter
        '
        Me.PayeeFooter.Height = 0.0!
        Me.PayeeFooter.Name = "PayeeFooter"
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
        'txtPayeeFamilyID
        '
        Me.txtPayeeFamilyID.DataField = "FamilyID"
        Me.txtPayeeFamilyID.DistinctField = ""
        Me.txtPayeeFamilyID.Height = 0.2083333!
        Me.txtPayeeFamilyID.Left = 3.958!
        Me.txtPayeeFamilyID.Name = "txtPayeeFamilyID"
        Me.txtPayeeFamilyID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtPayeeFamilyID.SummaryGroup = ""
        Me.txtPayeeFamilyID.Tag = ""
        Me.txtPayeeFamilyID.Text = "FamilyID"
        Me.txtPayeeFamilyID.Top = 0.0!
        Me.txtPayeeFamilyID.Width = 0.6875!
        '
        'PreVoucherReport_Detail
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jsample\Documents\CAREREPO" &
    "RTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptPreVoucher]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.3!
        Me.PageSettings.Margins.Right = 0.3!
        Me.PageSettings.Margins.Top = 0.3!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.PayeeHeader)
        Me.Sections.Add(Me.PayeeIDHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.ChildNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.PayeeIDFooter)
        Me.Sections.Add(Me.PayeeFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CareTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderCountDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBlank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayWho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtInvoiceTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayeeFamilyID, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentUnits As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents CareTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents RateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPaymentTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text173 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text190 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents txtBatchTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line137 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtProviderCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line43 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProviderCountDetail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents PayeeIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PayeeIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtBlank As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblProviderType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderAPID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblProviderAPID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label196 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label199 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPayWho As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box98 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label189 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label192 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text193 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label194 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text205 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label206 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text141 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text142 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text143 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label146 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label147 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label148 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtInvoiceTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line155 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label149 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVoucherTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line158 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label157 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PayeeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PayeeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPayeeFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
