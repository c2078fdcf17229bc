<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VoucherReport_Detail
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VoucherReport_Detail))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBatchNo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Text178 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line180 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtProviderCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SortValueProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtBlank = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPayee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label196 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label199 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPayWho = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box98 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.SortValueProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line107 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text141 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text142 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text143 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label146 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label147 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label148 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text170 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text177 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box152 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtInvoiceTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line155 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label149 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BatchIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.BatchIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.LastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.BatchIDInnerFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtBatchTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line137 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtPaymentNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBlank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayWho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1})
        Me.PageHeader.Height = 0.4270833!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Label1
        '
        Me.Label1.Height = 0.4270833!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Voucher Detail Report"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 4.0!
        '
        'Label28
        '
        Me.Label28.Height = 0.4270833!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.0!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Voucher Detail Report"
        Me.Label28.Top = 0.0!
        Me.Label28.Width = 4.0!
        '
        'txtBatchNo
        '
        Me.txtBatchNo.DataField = "BatchID"
        Me.txtBatchNo.Height = 0.2083333!
        Me.txtBatchNo.Left = 9.0!
        Me.txtBatchNo.Name = "txtBatchNo"
        Me.txtBatchNo.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtBatchNo.Tag = "Source=BatchNo"
        Me.txtBatchNo.Text = "BatchID"
        Me.txtBatchNo.Top = 0.04166667!
        Me.txtBatchNo.Width = 1.0!
        '
        'Label78
        '
        Me.Label78.Height = 0.2083333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 8.375!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label78.Tag = ""
        Me.Label78.Text = "Batch No:"
        Me.Label78.Top = 0.04166667!
        Me.Label78.Width = 0.625!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanShrink = True
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProgramName, Me.PaymentStartDate, Me.PaymentStopDate, Me.PaymentUnits, Me.PaymentType, Me.CareTime, Me.RateType, Me.PaymentRate, Me.txtPaymentTotal, Me.ProgramID, Me.Text173, Me.TextBox1, Me.txtPaymentNotes})
        Me.Detail.Height = 0.4375!
        Me.Detail.Name = "Detail"
        '
        'ProgramName
        '
        Me.ProgramName.DataField = "ProgramName"
        Me.ProgramName.Height = 0.2083333!
        Me.ProgramName.Left = 1.75!
        Me.ProgramName.Name = "ProgramName"
        Me.ProgramName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; white-space: nowrap"
        Me.ProgramName.Tag = "Source=ProgramName"
        Me.ProgramName.Text = "ProgramName"
        Me.ProgramName.Top = 0.0!
        Me.ProgramName.Width = 1.25!
        '
        'PaymentStartDate
        '
        Me.PaymentStartDate.DataField = "StartDate"
        Me.PaymentStartDate.Height = 0.2083333!
        Me.PaymentStartDate.Left = 3.833333!
        Me.PaymentStartDate.Name = "PaymentStartDate"
        Me.PaymentStartDate.OutputFormat = "MM/dd/yy"
        Me.PaymentStartDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.PaymentStartDate.Tag = "Source=PaymentStartDate"
        Me.PaymentStartDate.Text = "StartDate"
        Me.PaymentStartDate.Top = 0.0!
        Me.PaymentStartDate.Width = 0.70625!
        '
        'PaymentStopDate
        '
        Me.PaymentStopDate.DataField = "StopDate"
        Me.PaymentStopDate.Height = 0.2083333!
        Me.PaymentStopDate.Left = 4.541667!
        Me.PaymentStopDate.Name = "PaymentStopDate"
        Me.PaymentStopDate.OutputFormat = "MM/dd/yy"
        Me.PaymentStopDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.PaymentStopDate.Tag = "Source=PaymentStopDate"
        Me.PaymentStopDate.Text = "StopDate"
        Me.PaymentStopDate.Top = 0.0!
        Me.PaymentStopDate.Width = 0.7479166!
        '
        'PaymentUnits
        '
        Me.PaymentUnits.DataField = "Units"
        Me.PaymentUnits.Height = 0.2083333!
        Me.PaymentUnits.Left = 5.291667!
        Me.PaymentUnits.Name = "PaymentUnits"
        Me.PaymentUnits.OutputFormat = "#,##0.00"
        Me.PaymentUnits.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.PaymentUnits.Tag = "Source=PaymentUnits"
        Me.PaymentUnits.Text = "Units"
        Me.PaymentUnits.Top = 0.0!
        Me.PaymentUnits.Width = 0.5833337!
        '
        'PaymentType
        '
        Me.PaymentType.DataField = "PaymentType"
        Me.PaymentType.Height = 0.2083333!
        Me.PaymentType.Left = 6.959667!
        Me.PaymentType.Name = "PaymentType"
        Me.PaymentType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.PaymentType.Tag = "Source=PaymentType"
        Me.PaymentType.Text = "PaymentType"
        Me.PaymentType.Top = 0.0!
        Me.PaymentType.Width = 0.9583333!
        '
        'CareTime
        '
        Me.CareTime.DataField = "CareTime"
        Me.CareTime.Height = 0.2083333!
        Me.CareTime.Left = 5.918!
        Me.CareTime.Name = "CareTime"
        Me.CareTime.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.CareTime.Tag = ""
        Me.CareTime.Text = "CareTime"
        Me.CareTime.Top = 0.0!
        Me.CareTime.Width = 1.0!
        '
        'RateType
        '
        Me.RateType.DataField = "RateType"
        Me.RateType.Height = 0.2083333!
        Me.RateType.Left = 7.948!
        Me.RateType.Name = "RateType"
        Me.RateType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.RateType.Tag = "Source=RateType"
        Me.RateType.Text = "RateType"
        Me.RateType.Top = 0.0!
        Me.RateType.Width = 0.6769996!
        '
        'PaymentRate
        '
        Me.PaymentRate.DataField = "Rate"
        Me.PaymentRate.Height = 0.2083333!
        Me.PaymentRate.Left = 8.666667!
        Me.PaymentRate.Name = "PaymentRate"
        Me.PaymentRate.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.PaymentRate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.PaymentRate.Tag = "Source=PaymentRate"
        Me.PaymentRate.Text = "Rate"
        Me.PaymentRate.Top = 0.0!
        Me.PaymentRate.Width = 0.6563342!
        '
        'txtPaymentTotal
        '
        Me.txtPaymentTotal.DataField = "Total"
        Me.txtPaymentTotal.Height = 0.2083333!
        Me.txtPaymentTotal.Left = 9.323001!
        Me.txtPaymentTotal.Name = "txtPaymentTotal"
        Me.txtPaymentTotal.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtPaymentTotal.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtPaymentTotal.Tag = "Source=PaymentTotal"
        Me.txtPaymentTotal.Text = "Total"
        Me.txtPaymentTotal.Top = 0.0!
        Me.txtPaymentTotal.Width = 0.6769991!
        '
        'ProgramID
        '
        Me.ProgramID.DataField = "ProgramID"
        Me.ProgramID.Height = 0.2083333!
        Me.ProgramID.Left = 1.011!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cente" &
    "r"
        Me.ProgramID.Tag = "Source=ProgramID"
        Me.ProgramID.Text = "ProgramID"
        Me.ProgramID.Top = 0.0!
        Me.ProgramID.Width = 0.6973332!
        '
        'Text173
        '
        Me.Text173.DataField = "ScheduleID"
        Me.Text173.Height = 0.2083333!
        Me.Text173.Left = 3.0!
        Me.Text173.Name = "Text173"
        Me.Text173.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cente" &
    "r"
        Me.Text173.Tag = "Source=ProgramID"
        Me.Text173.Text = "ScheduleID"
        Me.Text173.Top = 0.0!
        Me.Text173.Width = 0.8333333!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderCount"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: SkyBlue; color: Black; font-family: Times New Roman; font-size:" &
    " 12pt; font-weight: bold; text-align: right"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ProviderCount"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 0.5520833!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.CanShrink = True
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label33})
        Me.PageFooter.Height = 0.3333333!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.063!
        Me.Line32.Width = 10.0!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 10.0!
        Me.Line32.Y1 = 0.063!
        Me.Line32.Y2 = 0.063!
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
        'Label33
        '
        Me.Label33.Height = 0.1667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 3.302!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: center; text-decoration: none"
        Me.Label33.Tag = ""
        Me.Label33.Text = "CARE"
        Me.Label33.Top = 0.133!
        Me.Label33.Width = 3.146!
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
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text178, Me.Label179, Me.Line180, Me.txtProviderCount, Me.Label210})
        Me.ReportFooter.Height = 0.2499999!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Text178
        '
        Me.Text178.DataField = "Total"
        Me.Text178.Height = 0.2083333!
        Me.Text178.Left = 8.457666!
        Me.Text178.Name = "Text178"
        Me.Text178.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.Text178.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal; " &
    "text-align: right"
        Me.Text178.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text178.Tag = "Source=PaymentTotal"
        Me.Text178.Text = "=Sum([Total])"
        Me.Text178.Top = 0.0416666!
        Me.Text178.Width = 1.5!
        '
        'Label179
        '
        Me.Label179.Height = 0.2083333!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 6.957666!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: right"
        Me.Label179.Tag = ""
        Me.Label179.Text = "Grand Total:"
        Me.Label179.Top = 0.0416666!
        Me.Label179.Width = 1.5!
        '
        'Line180
        '
        Me.Line180.Height = 0.0!
        Me.Line180.Left = 5.291!
        Me.Line180.LineWeight = 3.0!
        Me.Line180.Name = "Line180"
        Me.Line180.Tag = ""
        Me.Line180.Top = 0.042!
        Me.Line180.Width = 4.666667!
        Me.Line180.X1 = 5.291!
        Me.Line180.X2 = 9.957666!
        Me.Line180.Y1 = 0.042!
        Me.Line180.Y2 = 0.042!
        '
        'txtProviderCount
        '
        Me.txtProviderCount.DataField = "ProviderCount"
        Me.txtProviderCount.Height = 0.2083333!
        Me.txtProviderCount.Left = 6.32225!
        Me.txtProviderCount.Name = "txtProviderCount"
        Me.txtProviderCount.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: right"
        Me.txtProviderCount.Tag = ""
        Me.txtProviderCount.Text = "ProviderCount"
        Me.txtProviderCount.Top = 0.0416666!
        Me.txtProviderCount.Width = 0.5520833!
        '
        'Label210
        '
        Me.Label210.Height = 0.2083333!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 5.291!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: right"
        Me.Label210.Tag = ""
        Me.Label210.Text = "Provider Count:"
        Me.Label210.Top = 0.0416666!
        Me.Label210.Width = 1.03125!
        '
        'SortValueProviderIDHeader
        '
        Me.SortValueProviderIDHeader.CanGrow = False
        Me.SortValueProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBlank, Me.lblProviderAPID, Me.txtPayee, Me.txtProviderID, Me.txtProviderAPID, Me.txtFamilyID, Me.Label196, Me.Label199, Me.txtPayWho, Me.Label89, Me.Box98})
        Me.SortValueProviderIDHeader.DataField = "SortValueProviderID"
        Me.SortValueProviderIDHeader.Height = 0.21875!
        Me.SortValueProviderIDHeader.KeepTogether = True
        Me.SortValueProviderIDHeader.Name = "SortValueProviderIDHeader"
        '
        'txtBlank
        '
        Me.txtBlank.Height = 0.2083333!
        Me.txtBlank.Left = 5.291667!
        Me.txtBlank.Name = "txtBlank"
        Me.txtBlank.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtBlank.Tag = ""
        Me.txtBlank.Text = Nothing
        Me.txtBlank.Top = 0.0!
        Me.txtBlank.Width = 4.708333!
        '
        'lblProviderAPID
        '
        Me.lblProviderAPID.DataField = ""
        Me.lblProviderAPID.Height = 0.2083333!
        Me.lblProviderAPID.HyperLink = Nothing
        Me.lblProviderAPID.Left = 5.292!
        Me.lblProviderAPID.Name = "lblProviderAPID"
        Me.lblProviderAPID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" &
    "t: bold; text-align: left"
        Me.lblProviderAPID.Tag = "DetachedLabel"
        Me.lblProviderAPID.Text = "Prov. APID:"
        Me.lblProviderAPID.Top = 0.01!
        Me.lblProviderAPID.Width = 0.84375!
        '
        'txtPayee
        '
        Me.txtPayee.DataField = "Payee"
        Me.txtPayee.Height = 0.2083333!
        Me.txtPayee.Left = 0.7083333!
        Me.txtPayee.Name = "txtPayee"
        Me.txtPayee.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtPayee.Tag = "Source=ProviderId"
        Me.txtPayee.Text = "Payee"
        Me.txtPayee.Top = 0.0!
        Me.txtPayee.Width = 2.291667!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.2083333!
        Me.txtProviderID.Left = 4.291667!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 0.0!
        Me.txtProviderID.Width = 1.0!
        '
        'txtProviderAPID
        '
        Me.txtProviderAPID.DataField = "ProviderAPID"
        Me.txtProviderAPID.Height = 0.2083333!
        Me.txtProviderAPID.Left = 6.125!
        Me.txtProviderAPID.Name = "txtProviderAPID"
        Me.txtProviderAPID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" &
    "t: bold; text-align: left"
        Me.txtProviderAPID.Tag = "Source=ProviderAPID"
        Me.txtProviderAPID.Text = "ProviderAPID"
        Me.txtProviderAPID.Top = 0.0!
        Me.txtProviderAPID.Width = 3.875!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.2083333!
        Me.txtFamilyID.Left = 4.291667!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0!
        Me.txtFamilyID.Width = 1.0!
        '
        'Label196
        '
        Me.Label196.Height = 0.2083333!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 4.0!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.Label196.Tag = ""
        Me.Label196.Text = "ID:"
        Me.Label196.Top = 0.0!
        Me.Label196.Width = 0.2916667!
        '
        'Label199
        '
        Me.Label199.Height = 0.2083333!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 4.0!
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
        Me.txtPayWho.Left = 3.0!
        Me.txtPayWho.Name = "txtPayWho"
        Me.txtPayWho.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: right"
        Me.txtPayWho.Tag = ""
        Me.txtPayWho.Text = "PayWho "
        Me.txtPayWho.Top = 0.0!
        Me.txtPayWho.Width = 1.0!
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
        'SortValueProviderIDFooter
        '
        Me.SortValueProviderIDFooter.CanGrow = False
        Me.SortValueProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtVoucherTotal, Me.Line158, Me.Label157})
        Me.SortValueProviderIDFooter.Height = 0.3333333!
        Me.SortValueProviderIDFooter.KeepTogether = True
        Me.SortValueProviderIDFooter.Name = "SortValueProviderIDFooter"
        '
        'txtVoucherTotal
        '
        Me.txtVoucherTotal.DataField = "Total"
        Me.txtVoucherTotal.Height = 0.2083333!
        Me.txtVoucherTotal.Left = 8.5!
        Me.txtVoucherTotal.Name = "txtVoucherTotal"
        Me.txtVoucherTotal.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtVoucherTotal.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t"
        Me.txtVoucherTotal.SummaryGroup = "SortValueProviderIDHeader"
        Me.txtVoucherTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtVoucherTotal.Tag = "Source=CaseNo"
        Me.txtVoucherTotal.Text = "=Sum([Total])"
        Me.txtVoucherTotal.Top = 0.125!
        Me.txtVoucherTotal.Width = 1.5!
        '
        'Line158
        '
        Me.Line158.Height = 0.0!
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
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label189, Me.txtProviderName, Me.ProviderID, Me.Label192, Me.Text193, Me.Label194})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.375!
        Me.ProviderIDHeader.KeepTogether = True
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
        Me.Label189.Top = 0.08333334!
        Me.Label189.Width = 0.7916666!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.2083333!
        Me.txtProviderName.Left = 2.25!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.08333334!
        Me.txtProviderName.Width = 3.385!
        '
        'ProviderID
        '
        Me.ProviderID.DataField = "ProviderID"
        Me.ProviderID.Height = 0.2083333!
        Me.ProviderID.Left = 0.625!
        Me.ProviderID.Name = "ProviderID"
        Me.ProviderID.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.ProviderID.Tag = ""
        Me.ProviderID.Text = "ProviderID"
        Me.ProviderID.Top = 0.08333334!
        Me.ProviderID.Width = 0.8333333!
        '
        'Label192
        '
        Me.Label192.Height = 0.2083333!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 0.04166668!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label192.Tag = ""
        Me.Label192.Text = "Prov. ID:"
        Me.Label192.Top = 0.08333334!
        Me.Label192.Width = 0.5833333!
        '
        'Text193
        '
        Me.Text193.DataField = "ProviderAPID"
        Me.Text193.Height = 0.2083333!
        Me.Text193.Left = 7.666667!
        Me.Text193.Name = "Text193"
        Me.Text193.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Text193.Tag = "Source=ProviderAPID"
        Me.Text193.Text = "ProviderAPID"
        Me.Text193.Top = 0.1666667!
        Me.Text193.Width = 2.333333!
        '
        'Label194
        '
        Me.Label194.Height = 0.2083333!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 6.833333!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label194.Tag = "DetachedLabel"
        Me.Label194.Text = "Prov. APID:"
        Me.Label194.Top = 0.1666667!
        Me.Label194.Width = 0.84375!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.Visible = False
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.CanGrow = False
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label171, Me.Line107, Me.Text141, Me.Text142, Me.Text143, Me.Label146, Me.Label147, Me.Label148, Me.Text170, Me.Label176, Me.Text177, Me.Label172, Me.Label87, Me.Label4, Me.Label6, Me.Label8, Me.Label7, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Box152})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.75!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'Label171
        '
        Me.Label171.Height = 0.2083333!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 0.5!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label171.Tag = ""
        Me.Label171.Text = "Voucher No"
        Me.Label171.Top = 0.0!
        Me.Label171.Width = 1.0!
        '
        'Line107
        '
        Me.Line107.Height = 0.0!
        Me.Line107.Left = 1.5!
        Me.Line107.LineWeight = 0.0!
        Me.Line107.Name = "Line107"
        Me.Line107.Tag = ""
        Me.Line107.Top = 0.2083333!
        Me.Line107.Width = 8.5!
        Me.Line107.X1 = 1.5!
        Me.Line107.X2 = 10.0!
        Me.Line107.Y1 = 0.2083333!
        Me.Line107.Y2 = 0.2083333!
        '
        'Text141
        '
        Me.Text141.DataField = "ChildID"
        Me.Text141.Height = 0.2083333!
        Me.Text141.Left = 2.666667!
        Me.Text141.Name = "Text141"
        Me.Text141.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Text141.Tag = "Source-ChildID"
        Me.Text141.Text = "ChildID"
        Me.Text141.Top = 0.2083333!
        Me.Text141.Width = 0.8333333!
        '
        'Text142
        '
        Me.Text142.DataField = "ChildName"
        Me.Text142.Height = 0.2083333!
        Me.Text142.Left = 3.5!
        Me.Text142.Name = "Text142"
        Me.Text142.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text142.Tag = "Source=ChildName"
        Me.Text142.Text = "=[FirstName] & "" "" & [LastName]"
        Me.Text142.Top = 0.2083333!
        Me.Text142.Width = 2.0!
        '
        'Text143
        '
        Me.Text143.DataField = "CaseNumber"
        Me.Text143.Height = 0.2083333!
        Me.Text143.Left = 5.5!
        Me.Text143.Name = "Text143"
        Me.Text143.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text143.Tag = "Source=CaseNo"
        Me.Text143.Text = "CaseNumber"
        Me.Text143.Top = 0.2083333!
        Me.Text143.Width = 1.5!
        '
        'Label146
        '
        Me.Label146.Height = 0.2083333!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 2.5!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label146.Tag = ""
        Me.Label146.Text = "Child ID"
        Me.Label146.Top = 0.0!
        Me.Label146.Width = 1.0!
        '
        'Label147
        '
        Me.Label147.Height = 0.2083333!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 3.5!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label147.Tag = ""
        Me.Label147.Text = "Child Name"
        Me.Label147.Top = 0.0!
        Me.Label147.Width = 2.0!
        '
        'Label148
        '
        Me.Label148.Height = 0.2083333!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 5.5!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label148.Tag = "DetachedLabel"
        Me.Label148.Text = "Case No."
        Me.Label148.Top = 0.0!
        Me.Label148.Width = 1.5!
        '
        'Text170
        '
        Me.Text170.DataField = "VoucherID"
        Me.Text170.Height = 0.2083333!
        Me.Text170.Left = 0.6666667!
        Me.Text170.Name = "Text170"
        Me.Text170.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Text170.Tag = "Source-ChildID"
        Me.Text170.Text = "VoucherID"
        Me.Text170.Top = 0.2083333!
        Me.Text170.Width = 0.8333333!
        '
        'Label176
        '
        Me.Label176.Height = 0.2083333!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 1.5!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label176.Tag = ""
        Me.Label176.Text = "Voucher Date"
        Me.Label176.Top = 0.0!
        Me.Label176.Width = 1.0!
        '
        'Text177
        '
        Me.Text177.DataField = "VoucherDate"
        Me.Text177.Height = 0.2083333!
        Me.Text177.Left = 1.666667!
        Me.Text177.Name = "Text177"
        Me.Text177.OutputFormat = "MM/dd/yy"
        Me.Text177.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Text177.Tag = "Source-ChildID"
        Me.Text177.Text = "VoucherDate"
        Me.Text177.Top = 0.2083333!
        Me.Text177.Width = 0.8333333!
        '
        'Label172
        '
        Me.Label172.Height = 0.2083333!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 2.999701!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: left"
        Me.Label172.Tag = "DetachedLabel"
        Me.Label172.Text = "Schedule  ID"
        Me.Label172.Top = 0.5!
        Me.Label172.Width = 0.8333333!
        '
        'Label87
        '
        Me.Label87.Height = 0.2083!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 1.125!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: left"
        Me.Label87.Tag = "DetachedLabel"
        Me.Label87.Text = "Prog.  ID"
        Me.Label87.Top = 0.5!
        Me.Label87.Width = 0.5833!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.75!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Program Name"
        Me.Label4.Top = 0.5!
        Me.Label4.Width = 1.25!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.8333!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Start Date"
        Me.Label6.Top = 0.5!
        Me.Label6.Width = 0.7063!
        '
        'Label8
        '
        Me.Label8.Height = 0.2083!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.2917!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Pmt Units"
        Me.Label8.Top = 0.5!
        Me.Label8.Width = 0.6263005!
        '
        'Label7
        '
        Me.Label7.Height = 0.2083!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.5417!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Stop Date"
        Me.Label7.Top = 0.5!
        Me.Label7.Width = 0.75!
        '
        'Label9
        '
        Me.Label9.Height = 0.2083!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.948!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Care Time"
        Me.Label9.Top = 0.5!
        Me.Label9.Width = 1.0!
        '
        'Label10
        '
        Me.Label10.Height = 0.2083!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.9897!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Pmt Type"
        Me.Label10.Top = 0.5!
        Me.Label10.Width = 0.9282998!
        '
        'Label11
        '
        Me.Label11.Height = 0.2083!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 7.948!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Rate Type"
        Me.Label11.Top = 0.5!
        Me.Label11.Width = 0.6769996!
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
        Me.Label12.Top = 0.5!
        Me.Label12.Width = 0.5833!
        '
        'Label13
        '
        Me.Label13.Height = 0.1979!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 9.25!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: right"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Pmt Amount"
        Me.Label13.Top = 0.5!
        Me.Label13.Width = 0.75!
        '
        'Box152
        '
        Me.Box152.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box152.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box152.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box152.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box152.Height = 0.0!
        Me.Box152.Left = 0.0!
        Me.Box152.Name = "Box152"
        Me.Box152.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box152.Tag = ""
        Me.Box152.Top = 0.2083333!
        Me.Box152.Width = 10.0!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.CanGrow = False
        Me.ChildIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceTotal, Me.Line155, Me.Label149})
        Me.ChildIDFooter.Height = 0.2917!
        Me.ChildIDFooter.KeepTogether = True
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'txtInvoiceTotal
        '
        Me.txtInvoiceTotal.DataField = "Total"
        Me.txtInvoiceTotal.Height = 0.2083333!
        Me.txtInvoiceTotal.Left = 8.5!
        Me.txtInvoiceTotal.Name = "txtInvoiceTotal"
        Me.txtInvoiceTotal.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtInvoiceTotal.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t"
        Me.txtInvoiceTotal.SummaryGroup = "ChildIDHeader"
        Me.txtInvoiceTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtInvoiceTotal.Tag = "Source=CaseNo"
        Me.txtInvoiceTotal.Text = "=Sum([Total])"
        Me.txtInvoiceTotal.Top = 0.08333334!
        Me.txtInvoiceTotal.Width = 1.5!
        '
        'Line155
        '
        Me.Line155.Height = 0.0!
        Me.Line155.Left = 7.0!
        Me.Line155.LineWeight = 1.0!
        Me.Line155.Name = "Line155"
        Me.Line155.Tag = ""
        Me.Line155.Top = 0.04166668!
        Me.Line155.Width = 3.0!
        Me.Line155.X1 = 7.0!
        Me.Line155.X2 = 10.0!
        Me.Line155.Y1 = 0.04166668!
        Me.Line155.Y2 = 0.04166668!
        '
        'Label149
        '
        Me.Label149.DataField = "ChildTotalLabel"
        Me.Label149.Height = 0.2083333!
        Me.Label149.Left = 4.0!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label149.Tag = "DetachedLabel"
        Me.Label149.Text = "=[FirstName] & "" "" & [LastName] & "" Total:"""
        Me.Label149.Top = 0.08333334!
        Me.Label149.Width = 4.5!
        '
        'BatchIDHeader
        '
        Me.BatchIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label28, Me.txtBatchNo, Me.Label78})
        Me.BatchIDHeader.DataField = "BatchID"
        Me.BatchIDHeader.Height = 0.563!
        Me.BatchIDHeader.KeepTogether = True
        Me.BatchIDHeader.Name = "BatchIDHeader"
        Me.BatchIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        Me.BatchIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'BatchIDFooter
        '
        Me.BatchIDFooter.CanShrink = True
        Me.BatchIDFooter.Height = 0.0!
        Me.BatchIDFooter.KeepTogether = True
        Me.BatchIDFooter.Name = "BatchIDFooter"
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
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
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'BatchIDInnerFooter
        '
        Me.BatchIDInnerFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBatchTotal, Me.Label82, Me.Line137})
        Me.BatchIDInnerFooter.Height = 0.2395832!
        Me.BatchIDInnerFooter.Name = "BatchIDInnerFooter"
        '
        'txtBatchTotal
        '
        Me.txtBatchTotal.DataField = "Total"
        Me.txtBatchTotal.Height = 0.2083333!
        Me.txtBatchTotal.Left = 8.458!
        Me.txtBatchTotal.Name = "txtBatchTotal"
        Me.txtBatchTotal.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtBatchTotal.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: right"
        Me.txtBatchTotal.SummaryGroup = "BatchIDHeader"
        Me.txtBatchTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtBatchTotal.Tag = "Source=PaymentTotal"
        Me.txtBatchTotal.Text = "=Sum([Total])"
        Me.txtBatchTotal.Top = 0.042!
        Me.txtBatchTotal.Width = 1.5!
        '
        'Label82
        '
        Me.Label82.Height = 0.2083333!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 3.958!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: right"
        Me.Label82.Tag = ""
        Me.Label82.Text = " Batch Total:"
        Me.Label82.Top = 0.042!
        Me.Label82.Width = 4.5!
        '
        'Line137
        '
        Me.Line137.Height = 0.0!
        Me.Line137.Left = 6.958!
        Me.Line137.LineWeight = 3.0!
        Me.Line137.Name = "Line137"
        Me.Line137.Tag = ""
        Me.Line137.Top = 0.042!
        Me.Line137.Width = 3.0!
        Me.Line137.X1 = 6.958!
        Me.Line137.X2 = 9.958!
        Me.Line137.Y1 = 0.042!
        Me.Line137.Y2 = 0.042!
        '
        'txtPaymentNotes
        '
        Me.txtPaymentNotes.CanShrink = True
        Me.txtPaymentNotes.DataField = "Notes"
        Me.txtPaymentNotes.DistinctField = ""
        Me.txtPaymentNotes.Height = 0.2!
        Me.txtPaymentNotes.Left = 1.0!
        Me.txtPaymentNotes.Name = "txtPaymentNotes"
        Me.txtPaymentNotes.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt"
        Me.txtPaymentNotes.SummaryGroup = ""
        Me.txtPaymentNotes.Top = 0.237!
        Me.txtPaymentNotes.Width = 9.0!
        '
        'VoucherReport_Detail
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CARERepo" &
    "rt2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptVoucher]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.3!
        Me.PageSettings.Margins.Right = 0.3!
        Me.PageSettings.Margins.Top = 0.3!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.05167!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.BatchIDHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.SortValueProviderIDHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.LastNameHeader)
        Me.Sections.Add(Me.FirstNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.FirstNameFooter)
        Me.Sections.Add(Me.LastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortValueProviderIDFooter)
        Me.Sections.Add(Me.BatchIDInnerFooter)
        Me.Sections.Add(Me.BatchIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBlank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayWho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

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
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtBatchNo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents SortValueProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortValueProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents BatchIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents BatchIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtInvoiceTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line155 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label149 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label171 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line107 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text141 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text142 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text143 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label146 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label147 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label148 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box152 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text170 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label176 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text177 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label189 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label192 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text193 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label194 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVoucherTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line158 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label157 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBlank As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents BatchIDInnerFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtBatchTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line137 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text178 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label179 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line180 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtProviderCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPaymentNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
