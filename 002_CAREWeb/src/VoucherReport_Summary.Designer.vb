<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VoucherReport_Summary
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VoucherReport_Summary))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBatchNo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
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
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SortValueProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblProviderID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBlank = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text184 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label199 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPaywho = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box98 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.SortValueProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtVoucherTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line158 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProvidergh = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrviderAPIDgh = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label193 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label117 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label174 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCaseNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtInvoiceAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text175 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Text178 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line180 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtProviderCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.BatchIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.BatchIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtBatchTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line137 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.LastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBlank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaywho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvidergh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrviderAPIDgh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1})
        Me.PageHeader1.Height = 0.4270833!
        Me.PageHeader1.Name = "PageHeader1"
        Me.PageHeader1.Visible = False
        '
        'Label1
        '
        Me.Label1.Height = 0.4270833!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.02099991!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Voucher Summary Report"
        Me.Label1.Top = 0!
        Me.Label1.Width = 4.0!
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
        Me.Label28.Text = "Voucher Summary Report"
        Me.Label28.Top = 0!
        Me.Label28.Width = 4.0!
        '
        'txtBatchNo
        '
        Me.txtBatchNo.DataField = "BatchID"
        Me.txtBatchNo.Height = 0.2083333!
        Me.txtBatchNo.Left = 9.0!
        Me.txtBatchNo.Name = "txtBatchNo"
        Me.txtBatchNo.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.txtBatchNo.Tag = "Source=BatchNo"
        Me.txtBatchNo.Text = "BatchID"
        Me.txtBatchNo.Top = 0.04166668!
        Me.txtBatchNo.Width = 1.0!
        '
        'Label78
        '
        Me.Label78.Height = 0.2083333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 8.375!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label78.Tag = ""
        Me.Label78.Text = "Batch No:"
        Me.Label78.Top = 0.04166668!
        Me.Label78.Width = 0.625!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProgramName, Me.PaymentStartDate, Me.PaymentStopDate, Me.PaymentUnits, Me.PaymentType, Me.CareTime, Me.RateType, Me.PaymentRate, Me.txtPaymentTotal, Me.ProgramID, Me.Text173, Me.TextBox1})
        Me.Detail1.Height = 0.2083333!
        Me.Detail1.Name = "Detail1"
        Me.Detail1.Visible = False
        '
        'ProgramName
        '
        Me.ProgramName.DataField = "ProgramName"
        Me.ProgramName.Height = 0.2083333!
        Me.ProgramName.Left = 1.416667!
        Me.ProgramName.Name = "ProgramName"
        Me.ProgramName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; white-space: nowrap"
        Me.ProgramName.Tag = "Source=ProgramName"
        Me.ProgramName.Text = "ProgramName"
        Me.ProgramName.Top = 0!
        Me.ProgramName.Width = 1.25!
        '
        'PaymentStartDate
        '
        Me.PaymentStartDate.DataField = "StartDate"
        Me.PaymentStartDate.Height = 0.2083333!
        Me.PaymentStartDate.Left = 3.5!
        Me.PaymentStartDate.Name = "PaymentStartDate"
        Me.PaymentStartDate.OutputFormat = "M/d/yyyy"
        Me.PaymentStartDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.PaymentStartDate.Tag = "Source=PaymentStartDate"
        Me.PaymentStartDate.Text = "StartDate"
        Me.PaymentStartDate.Top = 0!
        Me.PaymentStartDate.Width = 0.7479166!
        '
        'PaymentStopDate
        '
        Me.PaymentStopDate.DataField = "StopDate"
        Me.PaymentStopDate.Height = 0.2083333!
        Me.PaymentStopDate.Left = 4.25!
        Me.PaymentStopDate.Name = "PaymentStopDate"
        Me.PaymentStopDate.OutputFormat = "M/d/yyyy"
        Me.PaymentStopDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.PaymentStopDate.Tag = "Source=PaymentStopDate"
        Me.PaymentStopDate.Text = "StopDate"
        Me.PaymentStopDate.Top = 0!
        Me.PaymentStopDate.Width = 0.7479166!
        '
        'PaymentUnits
        '
        Me.PaymentUnits.DataField = "Units"
        Me.PaymentUnits.Height = 0.2083333!
        Me.PaymentUnits.Left = 5.0!
        Me.PaymentUnits.Name = "PaymentUnits"
        Me.PaymentUnits.OutputFormat = "#,##0.00"
        Me.PaymentUnits.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.PaymentUnits.Tag = "Source=PaymentUnits"
        Me.PaymentUnits.Text = "Units"
        Me.PaymentUnits.Top = 0!
        Me.PaymentUnits.Width = 0.75!
        '
        'PaymentType
        '
        Me.PaymentType.DataField = "PaymentType"
        Me.PaymentType.Height = 0.2083333!
        Me.PaymentType.Left = 6.5!
        Me.PaymentType.Name = "PaymentType"
        Me.PaymentType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.PaymentType.Tag = "Source=PaymentType"
        Me.PaymentType.Text = "PaymentType"
        Me.PaymentType.Top = 0!
        Me.PaymentType.Width = 0.75!
        '
        'CareTime
        '
        Me.CareTime.DataField = "CareTime"
        Me.CareTime.Height = 0.2083333!
        Me.CareTime.Left = 5.75!
        Me.CareTime.Name = "CareTime"
        Me.CareTime.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.CareTime.Tag = ""
        Me.CareTime.Text = "CareTime"
        Me.CareTime.Top = 0!
        Me.CareTime.Width = 0.75!
        '
        'RateType
        '
        Me.RateType.DataField = "RateType"
        Me.RateType.Height = 0.2083333!
        Me.RateType.Left = 7.25!
        Me.RateType.Name = "RateType"
        Me.RateType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap"
        Me.RateType.Tag = "Source=RateType"
        Me.RateType.Text = "RateType"
        Me.RateType.Top = 0!
        Me.RateType.Width = 0.75!
        '
        'PaymentRate
        '
        Me.PaymentRate.DataField = "Rate"
        Me.PaymentRate.Height = 0.2083333!
        Me.PaymentRate.Left = 8.0!
        Me.PaymentRate.Name = "PaymentRate"
        Me.PaymentRate.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.PaymentRate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right;" &
    " white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.PaymentRate.Tag = "Source=PaymentRate"
        Me.PaymentRate.Text = "Rate"
        Me.PaymentRate.Top = 0!
        Me.PaymentRate.Width = 0.75!
        '
        'txtPaymentTotal
        '
        Me.txtPaymentTotal.DataField = "Total"
        Me.txtPaymentTotal.Height = 0.2083333!
        Me.txtPaymentTotal.Left = 8.75!
        Me.txtPaymentTotal.Name = "txtPaymentTotal"
        Me.txtPaymentTotal.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtPaymentTotal.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right;" &
    " white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtPaymentTotal.Tag = "Source=PaymentTotal"
        Me.txtPaymentTotal.Text = "Total"
        Me.txtPaymentTotal.Top = 0!
        Me.txtPaymentTotal.Width = 1.25!
        '
        'ProgramID
        '
        Me.ProgramID.DataField = "ProgramID"
        Me.ProgramID.Height = 0.2083333!
        Me.ProgramID.Left = 0.6666667!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.ProgramID.Tag = "Source=ProgramID"
        Me.ProgramID.Text = "ProgramID"
        Me.ProgramID.Top = 0!
        Me.ProgramID.Width = 0.75!
        '
        'Text173
        '
        Me.Text173.DataField = "ScheduleID"
        Me.Text173.Height = 0.2083333!
        Me.Text173.Left = 2.875!
        Me.Text173.Name = "Text173"
        Me.Text173.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Text173.Tag = "Source=ProgramID"
        Me.Text173.Text = "ScheduleID"
        Me.Text173.Top = 0!
        Me.Text173.Width = 0.625!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderCount"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 0.07300001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Maroon; font-family: Times New Roman; font-size: 12pt; font-weight: normal" &
    "; text-align: right"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ProviderCount"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 0.396!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label33})
        Me.PageFooter1.Height = 0.333!
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Visible = False
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.07!
        Me.Line32.Width = 10.0!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 10.0!
        Me.Line32.Y1 = 0.07!
        Me.Line32.Y2 = 0.07!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.02085018!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.0665!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.89585!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.0665!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label33
        '
        Me.Label33.Height = 0.1667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 3.32285!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: center; text-decoration: none"
        Me.Label33.Tag = ""
        Me.Label33.Text = "CARE"
        Me.Label33.Top = 0.0665!
        Me.Label33.Width = 3.146001!
        '
        'SortValueProviderIDHeader
        '
        Me.SortValueProviderIDHeader.CanGrow = False
        Me.SortValueProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2, Me.lblProviderID, Me.txtFamilyID, Me.Label89, Me.txtBlank, Me.Text184, Me.txtProviderID, Me.Label199, Me.txtProviderAPID, Me.lblProviderAPID, Me.txtPaywho, Me.Box98})
        Me.SortValueProviderIDHeader.DataField = "SortValueProviderID"
        Me.SortValueProviderIDHeader.Height = 0.2292!
        Me.SortValueProviderIDHeader.KeepTogether = True
        Me.SortValueProviderIDHeader.Name = "SortValueProviderIDHeader"
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "FamilyID"
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 5.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "FamilyID"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 0.7920003!
        '
        'lblProviderID
        '
        Me.lblProviderID.Height = 0.2083333!
        Me.lblProviderID.HyperLink = Nothing
        Me.lblProviderID.Left = 5.0!
        Me.lblProviderID.Name = "lblProviderID"
        Me.lblProviderID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.lblProviderID.Tag = ""
        Me.lblProviderID.Text = "Provider ID:"
        Me.lblProviderID.Top = 0!
        Me.lblProviderID.Width = 0.7916667!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.2083333!
        Me.txtFamilyID.Left = 5.791667!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtFamilyID.Tag = "Source=ProviderId"
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0!
        Me.txtFamilyID.Width = 1.0!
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
        Me.Label89.Top = 0!
        Me.Label89.Width = 0.6770833!
        '
        'txtBlank
        '
        Me.txtBlank.Height = 0.2083333!
        Me.txtBlank.Left = 6.791667!
        Me.txtBlank.Name = "txtBlank"
        Me.txtBlank.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtBlank.Tag = ""
        Me.txtBlank.Text = Nothing
        Me.txtBlank.Top = 0!
        Me.txtBlank.Width = 3.166667!
        '
        'Text184
        '
        Me.Text184.DataField = "Payee"
        Me.Text184.Height = 0.2083333!
        Me.Text184.Left = 0.6666667!
        Me.Text184.Name = "Text184"
        Me.Text184.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.Text184.Tag = ""
        Me.Text184.Text = "Payee"
        Me.Text184.Top = 0!
        Me.Text184.Width = 4.333333!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.2083333!
        Me.txtProviderID.Left = 5.791667!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtProviderID.Tag = "Source=ProviderId"
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 0!
        Me.txtProviderID.Width = 1.0!
        '
        'Label199
        '
        Me.Label199.Height = 0.2083333!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 0.0!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.Label199.Tag = ""
        Me.Label199.Text = "Payee:"
        Me.Label199.Top = 0!
        Me.Label199.Width = 0.6770833!
        '
        'txtProviderAPID
        '
        Me.txtProviderAPID.DataField = "ProviderAPID"
        Me.txtProviderAPID.Height = 0.2083333!
        Me.txtProviderAPID.Left = 7.625!
        Me.txtProviderAPID.Name = "txtProviderAPID"
        Me.txtProviderAPID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtProviderAPID.Tag = "Source=ProviderAPID"
        Me.txtProviderAPID.Text = "ProviderAPID"
        Me.txtProviderAPID.Top = 0!
        Me.txtProviderAPID.Width = 2.333333!
        '
        'lblProviderAPID
        '
        Me.lblProviderAPID.Height = 0.2083333!
        Me.lblProviderAPID.HyperLink = Nothing
        Me.lblProviderAPID.Left = 6.791667!
        Me.lblProviderAPID.Name = "lblProviderAPID"
        Me.lblProviderAPID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.lblProviderAPID.Tag = "DetachedLabel"
        Me.lblProviderAPID.Text = "Prov. APID:"
        Me.lblProviderAPID.Top = 0!
        Me.lblProviderAPID.Width = 0.84375!
        '
        'txtPaywho
        '
        Me.txtPaywho.DataField = "PayWho"
        Me.txtPaywho.Height = 0.2083333!
        Me.txtPaywho.Left = 4.458333!
        Me.txtPaywho.Name = "txtPaywho"
        Me.txtPaywho.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtPaywho.Tag = ""
        Me.txtPaywho.Text = "PayWho"
        Me.txtPaywho.Top = 0!
        Me.txtPaywho.Visible = False
        Me.txtPaywho.Width = 0.5416667!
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
        Me.Box98.Top = 0!
        Me.Box98.Width = 9.958333!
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
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProvidergh, Me.Label190, Me.txtPrviderAPIDgh, Me.Label193})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.2917!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'txtProvidergh
        '
        Me.txtProvidergh.DataField = "ProviderName"
        Me.txtProvidergh.Height = 0.2083333!
        Me.txtProvidergh.Left = 1.25!
        Me.txtProvidergh.Name = "txtProvidergh"
        Me.txtProvidergh.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap"
        Me.txtProvidergh.Tag = ""
        Me.txtProvidergh.Text = "ProviderName"
        Me.txtProvidergh.Top = 0.04166668!
        Me.txtProvidergh.Width = 1.5!
        '
        'Label190
        '
        Me.Label190.Height = 0.2083333!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 0.125!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: l" &
    "eft"
        Me.Label190.Tag = ""
        Me.Label190.Text = "Provider Name"
        Me.Label190.Top = 0.04166668!
        Me.Label190.Width = 1.041667!
        '
        'txtPrviderAPIDgh
        '
        Me.txtPrviderAPIDgh.DataField = "ProviderAPID"
        Me.txtPrviderAPIDgh.Height = 0.2083333!
        Me.txtPrviderAPIDgh.Left = 3.625!
        Me.txtPrviderAPIDgh.Name = "txtPrviderAPIDgh"
        Me.txtPrviderAPIDgh.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtPrviderAPIDgh.Tag = ""
        Me.txtPrviderAPIDgh.Text = "ProviderAPID"
        Me.txtPrviderAPIDgh.Top = 0.04166668!
        Me.txtPrviderAPIDgh.Width = 1.75!
        '
        'Label193
        '
        Me.Label193.Height = 0.2083333!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 2.875!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: l" &
    "eft"
        Me.Label193.Tag = ""
        Me.Label193.Text = "Prov. APID"
        Me.Label193.Top = 0.04166668!
        Me.Label193.Width = 0.6666667!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'Header1
        '
        Me.Header1.CanGrow = False
        Me.Header1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label168, Me.Label69, Me.Label86, Me.Label73, Me.Label117, Me.Label174})
        Me.Header1.KeepTogether = True
        Me.Header1.Name = "Header1"
        '
        'Label168
        '
        Me.Label168.Height = 0.2083333!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 1.708333!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label168.Tag = ""
        Me.Label168.Text = "Voucher No"
        Me.Label168.Top = 0!
        Me.Label168.Width = 1.0!
        '
        'Label69
        '
        Me.Label69.Height = 0.2083333!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 3.708333!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label69.Tag = ""
        Me.Label69.Text = "Child ID"
        Me.Label69.Top = 0!
        Me.Label69.Width = 1.0!
        '
        'Label86
        '
        Me.Label86.Height = 0.2083333!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 4.708333!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label86.Tag = ""
        Me.Label86.Text = "Child Name"
        Me.Label86.Top = 0!
        Me.Label86.Width = 2.0!
        '
        'Label73
        '
        Me.Label73.Height = 0.2083333!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 6.708333!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label73.Tag = "DetachedLabel"
        Me.Label73.Text = "Case No."
        Me.Label73.Top = 0!
        Me.Label73.Width = 1.5!
        '
        'Label117
        '
        Me.Label117.Height = 0.2083333!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 8.333333!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label117.Tag = "DetachedLabel"
        Me.Label117.Text = "Payment Amount"
        Me.Label117.Top = 0!
        Me.Label117.Width = 1.583333!
        '
        'Label174
        '
        Me.Label174.Height = 0.2083333!
        Me.Label174.HyperLink = Nothing
        Me.Label174.Left = 2.708333!
        Me.Label174.Name = "Label174"
        Me.Label174.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label174.Tag = ""
        Me.Label174.Text = "Voucher Date"
        Me.Label174.Top = 0!
        Me.Label174.Width = 1.0!
        '
        'Footer1
        '
        Me.Footer1.Height = 0.0!
        Me.Footer1.Name = "Footer1"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.CanShrink = True
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ChildID, Me.ChildName, Me.txtCaseNumber, Me.txtInvoiceAmount, Me.txtVoucherID, Me.Text175, Me.txtPaymentNotes})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.5625334!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'ChildID
        '
        Me.ChildID.DataField = "ChildID"
        Me.ChildID.Height = 0.2083333!
        Me.ChildID.Left = 3.791667!
        Me.ChildID.Name = "ChildID"
        Me.ChildID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.ChildID.Tag = "Source-ChildID"
        Me.ChildID.Text = "ChildID"
        Me.ChildID.Top = 0.04166668!
        Me.ChildID.Width = 0.8333333!
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.2083333!
        Me.ChildName.Left = 4.625!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap"
        Me.ChildName.Tag = "Source=ChildName"
        Me.ChildName.Text = "=[FirstName] & "" "" & [LastName]"
        Me.ChildName.Top = 0.04166668!
        Me.ChildName.Width = 2.0!
        '
        'txtCaseNumber
        '
        Me.txtCaseNumber.DataField = "CaseNumber"
        Me.txtCaseNumber.Height = 0.2083333!
        Me.txtCaseNumber.Left = 6.625!
        Me.txtCaseNumber.Name = "txtCaseNumber"
        Me.txtCaseNumber.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCaseNumber.Tag = "Source=CaseNo"
        Me.txtCaseNumber.Text = "CaseNumber"
        Me.txtCaseNumber.Top = 0.04166668!
        Me.txtCaseNumber.Width = 1.5!
        '
        'txtInvoiceAmount
        '
        Me.txtInvoiceAmount.DataField = "Total"
        Me.txtInvoiceAmount.Height = 0.2083333!
        Me.txtInvoiceAmount.Left = 8.416667!
        Me.txtInvoiceAmount.Name = "txtInvoiceAmount"
        Me.txtInvoiceAmount.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtInvoiceAmount.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t"
        Me.txtInvoiceAmount.SummaryGroup = "ChildIDHeader"
        Me.txtInvoiceAmount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtInvoiceAmount.Tag = "Source=CaseNo"
        Me.txtInvoiceAmount.Text = "=Sum([Total])"
        Me.txtInvoiceAmount.Top = 0!
        Me.txtInvoiceAmount.Width = 1.583333!
        '
        'txtVoucherID
        '
        Me.txtVoucherID.DataField = "VoucherID"
        Me.txtVoucherID.Height = 0.2083333!
        Me.txtVoucherID.Left = 1.791667!
        Me.txtVoucherID.Name = "txtVoucherID"
        Me.txtVoucherID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtVoucherID.Tag = "Source-ChildID"
        Me.txtVoucherID.Text = "VoucherID"
        Me.txtVoucherID.Top = 0.04166668!
        Me.txtVoucherID.Width = 0.8333333!
        '
        'Text175
        '
        Me.Text175.DataField = "VoucherDate"
        Me.Text175.Height = 0.2083333!
        Me.Text175.Left = 2.791667!
        Me.Text175.Name = "Text175"
        Me.Text175.OutputFormat = "M/d/yyyy"
        Me.Text175.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Text175.Tag = "Source-ChildID"
        Me.Text175.Text = "VoucherDate"
        Me.Text175.Top = 0.04166668!
        Me.Text175.Width = 0.8333333!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0.0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text178, Me.Label179, Me.Line180, Me.txtProviderCount, Me.Label210})
        Me.ReportFooter.Height = 0.3333333!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Text178
        '
        Me.Text178.DataField = "Total"
        Me.Text178.Height = 0.2083333!
        Me.Text178.Left = 8.5!
        Me.Text178.Name = "Text178"
        Me.Text178.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.Text178.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal; " &
    "text-align: right"
        Me.Text178.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text178.Tag = "Source=PaymentTotal"
        Me.Text178.Text = "=Sum([Total])"
        Me.Text178.Top = 0.125!
        Me.Text178.Width = 1.5!
        '
        'Label179
        '
        Me.Label179.Height = 0.2083333!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 7.0!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: " &
    "bold; text-align: right"
        Me.Label179.Tag = ""
        Me.Label179.Text = "Grand Total:"
        Me.Label179.Top = 0.125!
        Me.Label179.Width = 1.5!
        '
        'Line180
        '
        Me.Line180.Height = 0.0!
        Me.Line180.Left = 5.333333!
        Me.Line180.LineWeight = 3.0!
        Me.Line180.Name = "Line180"
        Me.Line180.Tag = ""
        Me.Line180.Top = 0.08333334!
        Me.Line180.Width = 4.666667!
        Me.Line180.X1 = 5.333333!
        Me.Line180.X2 = 10.0!
        Me.Line180.Y1 = 0.08333334!
        Me.Line180.Y2 = 0.08333334!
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
        Me.Label210.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: " &
    "bold; text-align: right"
        Me.Label210.Tag = ""
        Me.Label210.Text = "Provider Count:"
        Me.Label210.Top = 0.125!
        Me.Label210.Width = 1.03125!
        '
        'BatchIDHeader
        '
        Me.BatchIDHeader.CanShrink = True
        Me.BatchIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label28, Me.txtBatchNo, Me.Label78})
        Me.BatchIDHeader.DataField = "BatchID"
        Me.BatchIDHeader.Height = 0.583!
        Me.BatchIDHeader.KeepTogether = True
        Me.BatchIDHeader.Name = "BatchIDHeader"
        Me.BatchIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        Me.BatchIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'BatchIDFooter
        '
        Me.BatchIDFooter.CanGrow = False
        Me.BatchIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBatchTotal, Me.Label82, Me.Line137})
        Me.BatchIDFooter.Height = 0.3333333!
        Me.BatchIDFooter.Name = "BatchIDFooter"
        '
        'txtBatchTotal
        '
        Me.txtBatchTotal.DataField = "Total"
        Me.txtBatchTotal.Height = 0.2083333!
        Me.txtBatchTotal.Left = 8.5!
        Me.txtBatchTotal.Name = "txtBatchTotal"
        Me.txtBatchTotal.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtBatchTotal.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal; " &
    "text-align: right"
        Me.txtBatchTotal.SummaryGroup = "BatchIDHeader"
        Me.txtBatchTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtBatchTotal.Tag = "Source=PaymentTotal"
        Me.txtBatchTotal.Text = "=Sum([Total])"
        Me.txtBatchTotal.Top = 0.125!
        Me.txtBatchTotal.Width = 1.5!
        '
        'Label82
        '
        Me.Label82.Height = 0.2083333!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 4.0!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: " &
    "bold; text-align: right"
        Me.Label82.Tag = ""
        Me.Label82.Text = " Batch Total:"
        Me.Label82.Top = 0.125!
        Me.Label82.Width = 4.5!
        '
        'Line137
        '
        Me.Line137.Height = 0.0!
        Me.Line137.Left = 7.0!
        Me.Line137.LineWeight = 3.0!
        Me.Line137.Name = "Line137"
        Me.Line137.Tag = ""
        Me.Line137.Top = 0.08333334!
        Me.Line137.Width = 3.0!
        Me.Line137.X1 = 7.0!
        Me.Line137.X2 = 10.0!
        Me.Line137.Y1 = 0.08333334!
        Me.Line137.Y2 = 0.08333334!
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.KeepTogether = True
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderName
        '
        Me.ProviderName.Height = 0.0!
        Me.ProviderName.Name = "ProviderName"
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
        'txtPaymentNotes
        '
        Me.txtPaymentNotes.CanShrink = True
        Me.txtPaymentNotes.DataField = "Notes"
        Me.txtPaymentNotes.DistinctField = ""
        Me.txtPaymentNotes.Height = 0.2!
        Me.txtPaymentNotes.Left = 1.792!
        Me.txtPaymentNotes.Name = "txtPaymentNotes"
        Me.txtPaymentNotes.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt"
        Me.txtPaymentNotes.SummaryGroup = ""
        Me.txtPaymentNotes.Top = 0.302!
        Me.txtPaymentNotes.Width = 8.208!
        '
        'VoucherReport_Summary
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptVoucher]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.3!
        Me.PageSettings.Margins.Right = 0.3!
        Me.PageSettings.Margins.Top = 0.3!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.0417!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.BatchIDHeader)
        Me.Sections.Add(Me.SortValueProviderIDHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.LastNameHeader)
        Me.Sections.Add(Me.FirstNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.FirstNameFooter)
        Me.Sections.Add(Me.LastNameFooter)
        Me.Sections.Add(Me.Footer1)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderName)
        Me.Sections.Add(Me.SortValueProviderIDFooter)
        Me.Sections.Add(Me.BatchIDFooter)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Hea" &
            "ding2", "Normal"))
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
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBlank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaywho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvidergh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrviderAPIDgh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBatchNo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SortValueProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortValueProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Header1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Footer1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents BatchIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents BatchIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtBatchTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line137 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCaseNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtInvoiceAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVoucherID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text175 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label168 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label117 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label174 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProvidergh As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label190 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPrviderAPIDgh As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label193 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text178 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label179 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line180 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtProviderCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVoucherTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line158 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label157 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblProviderID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBlank As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text184 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label199 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderAPID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblProviderAPID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box98 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtPaywho As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PaymentStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PaymentStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PaymentUnits As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PaymentType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CareTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents RateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PaymentRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPaymentTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text173 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPaymentNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
