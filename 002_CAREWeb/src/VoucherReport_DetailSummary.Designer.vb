<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VoucherReport_DetailSummary
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VoucherReport_DetailSummary))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.ProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PaymentStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PaymentStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PaymentUnits = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PaymentType = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.CareTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.RateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PaymentRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPaymentTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text173 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.BatchIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtBatchNo = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.BatchIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.SortValueProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Box98 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.txtBlank = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.lblProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPayee = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtPayWho = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.SortValueProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.txtVoucherTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line158 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line107 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Text141 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text142 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text143 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label146 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label147 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label148 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text170 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text177 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.txtInvoiceTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line155 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label149 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.PayWhoHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.PayWhoFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ScheduleIDProgramIDCareTimePaymentTypeRateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ScheduleIDProgramIDCareTimePaymentTypeRateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.LastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.LastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.FirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.FirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.BatchIDInnerHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.BatchIDInnerFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.txtBatchTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line137 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.VoucherIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.VoucherIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.YearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.YearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.MonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.MonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.txtPaymentNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox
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
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBlank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayWho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProgramName, Me.PaymentStartDate, Me.PaymentStopDate, Me.PaymentUnits, Me.PaymentType, Me.CareTime, Me.RateType, Me.PaymentRate, Me.txtPaymentTotal, Me.ProgramID, Me.Text173, Me.TextBox1})
        Me.Detail.Height = 0.0!
        Me.Detail.Name = "Detail"
        '
        'ProgramName
        '
        Me.ProgramName.DataField = "ProgramName"
        Me.ProgramName.Height = 0.2083333!
        Me.ProgramName.Left = 1.468667!
        Me.ProgramName.Name = "ProgramName"
        Me.ProgramName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.ProgramName.Tag = "Source=ProgramName"
        Me.ProgramName.Text = "ProgramName"
        Me.ProgramName.Top = 0.0!
        Me.ProgramName.Width = 1.25!
        '
        'PaymentStartDate
        '
        Me.PaymentStartDate.DataField = "StartDate"
        Me.PaymentStartDate.Height = 0.2083333!
        Me.PaymentStartDate.Left = 3.552!
        Me.PaymentStartDate.Name = "PaymentStartDate"
        Me.PaymentStartDate.OutputFormat = "M/d/yy"
        Me.PaymentStartDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" & _
            "er"
        Me.PaymentStartDate.Tag = "Source=PaymentStartDate"
        Me.PaymentStartDate.Text = "StartDate"
        Me.PaymentStartDate.Top = 0.0!
        Me.PaymentStartDate.Width = 0.7479166!
        '
        'PaymentStopDate
        '
        Me.PaymentStopDate.DataField = "StopDate"
        Me.PaymentStopDate.Height = 0.2083333!
        Me.PaymentStopDate.Left = 4.302!
        Me.PaymentStopDate.Name = "PaymentStopDate"
        Me.PaymentStopDate.OutputFormat = "M/d/yy"
        Me.PaymentStopDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" & _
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
        Me.PaymentUnits.Left = 5.052!
        Me.PaymentUnits.Name = "PaymentUnits"
        Me.PaymentUnits.OutputFormat = "#,###"
        Me.PaymentUnits.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" & _
            "er"
        Me.PaymentUnits.Tag = "Source=PaymentUnits"
        Me.PaymentUnits.Text = "Units"
        Me.PaymentUnits.Top = 0.0!
        Me.PaymentUnits.Width = 0.75!
        '
        'PaymentType
        '
        Me.PaymentType.DataField = "PaymentType"
        Me.PaymentType.Height = 0.2083333!
        Me.PaymentType.Left = 6.468667!
        Me.PaymentType.Name = "PaymentType"
        Me.PaymentType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.PaymentType.Tag = "Source=PaymentType"
        Me.PaymentType.Text = "PaymentType"
        Me.PaymentType.Top = 0.0!
        Me.PaymentType.Width = 0.8333333!
        '
        'CareTime
        '
        Me.CareTime.DataField = "CareTime"
        Me.CareTime.Height = 0.2083333!
        Me.CareTime.Left = 5.802!
        Me.CareTime.Name = "CareTime"
        Me.CareTime.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.CareTime.Tag = ""
        Me.CareTime.Text = "CareTime"
        Me.CareTime.Top = 0.0!
        Me.CareTime.Width = 0.75!
        '
        'RateType
        '
        Me.RateType.DataField = "RateType"
        Me.RateType.Height = 0.2083333!
        Me.RateType.Left = 7.302!
        Me.RateType.Name = "RateType"
        Me.RateType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.RateType.Tag = "Source=RateType"
        Me.RateType.Text = "RateType"
        Me.RateType.Top = 0.0!
        Me.RateType.Width = 0.75!
        '
        'PaymentRate
        '
        Me.PaymentRate.DataField = "Rate"
        Me.PaymentRate.Height = 0.2083333!
        Me.PaymentRate.Left = 8.052!
        Me.PaymentRate.Name = "PaymentRate"
        Me.PaymentRate.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.PaymentRate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.PaymentRate.Tag = "Source=PaymentRate"
        Me.PaymentRate.Text = "Rate"
        Me.PaymentRate.Top = 0.0!
        Me.PaymentRate.Width = 0.75!
        '
        'txtPaymentTotal
        '
        Me.txtPaymentTotal.DataField = "Total"
        Me.txtPaymentTotal.Height = 0.2083333!
        Me.txtPaymentTotal.Left = 8.75!
        Me.txtPaymentTotal.Name = "txtPaymentTotal"
        Me.txtPaymentTotal.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtPaymentTotal.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" & _
            "t"
        Me.txtPaymentTotal.Tag = "Source=PaymentTotal"
        Me.txtPaymentTotal.Text = "Total"
        Me.txtPaymentTotal.Top = 0.0!
        Me.txtPaymentTotal.Width = 1.25!
        '
        'ProgramID
        '
        Me.ProgramID.DataField = "ProgramID"
        Me.ProgramID.Height = 0.2083333!
        Me.ProgramID.Left = 0.7186667!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.ProgramID.Tag = "Source=ProgramID"
        Me.ProgramID.Text = "ProgramID"
        Me.ProgramID.Top = 0.0!
        Me.ProgramID.Width = 0.75!
        '
        'Text173
        '
        Me.Text173.DataField = "ScheduleID"
        Me.Text173.Height = 0.2083333!
        Me.Text173.Left = 2.927!
        Me.Text173.Name = "Text173"
        Me.Text173.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Text173.Tag = "Source=ProgramID"
        Me.Text173.Text = "ScheduleID"
        Me.Text173.Top = 0.0!
        Me.Text173.Width = 0.625!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderCount"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: SkyBlue; color: Black; font-family: Times New Roman; font-size:" & _
            " 12pt; font-weight: bold; text-align: right"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ProviderCount"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 0.5520833!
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
        Me.ReportFooter.CanShrink = True
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.TextBox15, Me.Label3, Me.TextBox16, Me.Line1})
        Me.ReportFooter.Height = 0.2388333!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Label5
        '
        Me.Label5.Height = 0.2083333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.33375!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
            " bold; text-align: right"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Provider Count:"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 1.03125!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "Total"
        Me.TextBox15.Height = 0.2083333!
        Me.TextBox15.Left = 8.500418!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox15.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal; " & _
            "text-align: right"
        Me.TextBox15.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox15.Tag = "Source=PaymentTotal"
        Me.TextBox15.Text = "=Sum([Total])"
        Me.TextBox15.Top = 0.0!
        Me.TextBox15.Width = 1.5!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 7.000417!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
            " bold; text-align: right"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Grand Total:"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 1.5!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "ProviderCount"
        Me.TextBox16.Height = 0.2083333!
        Me.TextBox16.Left = 6.365!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal; " & _
            "text-align: right"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "ProviderCount"
        Me.TextBox16.Top = 0.0!
        Me.TextBox16.Width = 0.5520833!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 5.333!
        Me.Line1.LineWeight = 3.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 4.666667!
        Me.Line1.X1 = 5.333!
        Me.Line1.X2 = 9.999667!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'BatchIDHeader
        '
        Me.BatchIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label28, Me.txtBatchNo, Me.Label78, Me.Line12, Me.Line2})
        Me.BatchIDHeader.DataField = "BatchID"
        Me.BatchIDHeader.Height = 0.5!
        Me.BatchIDHeader.KeepTogether = True
        Me.BatchIDHeader.Name = "BatchIDHeader"
        Me.BatchIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        Me.BatchIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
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
        Me.Label28.Text = "Voucher Detail Summary Report"
        Me.Label28.Top = 0.0!
        Me.Label28.Width = 4.479167!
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
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.0!
        Me.Line12.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line12.LineWeight = 3.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0.427!
        Me.Line12.Width = 10.0!
        Me.Line12.X1 = 0.0!
        Me.Line12.X2 = 10.0!
        Me.Line12.Y1 = 0.427!
        Me.Line12.Y2 = 0.427!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line2.LineWeight = 3.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.468!
        Me.Line2.Width = 10.0!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.0!
        Me.Line2.Y1 = 0.468!
        Me.Line2.Y2 = 0.468!
        '
        'BatchIDFooter
        '
        Me.BatchIDFooter.Height = 0.0!
        Me.BatchIDFooter.Name = "BatchIDFooter"
        '
        'SortValueProviderIDHeader
        '
        Me.SortValueProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderID, Me.Box98, Me.txtBlank, Me.txtProviderAPID, Me.lblProviderAPID, Me.txtFamilyID, Me.txtPayee, Me.Label89, Me.txtPayWho})
        Me.SortValueProviderIDHeader.DataField = "SortValueProviderID"
        Me.SortValueProviderIDHeader.Height = 0.2083!
        Me.SortValueProviderIDHeader.Name = "SortValueProviderIDHeader"
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.2083333!
        Me.txtProviderID.Left = 4.291667!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" & _
            ": normal; text-align: left"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 0.0!
        Me.txtProviderID.Width = 1.0!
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
        Me.txtBlank.Left = 5.291667!
        Me.txtBlank.Name = "txtBlank"
        Me.txtBlank.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" & _
            ": bold; text-align: left"
        Me.txtBlank.Tag = ""
        Me.txtBlank.Text = Nothing
        Me.txtBlank.Top = 0.0!
        Me.txtBlank.Width = 4.708333!
        '
        'txtProviderAPID
        '
        Me.txtProviderAPID.DataField = "ProviderAPID"
        Me.txtProviderAPID.Height = 0.2083333!
        Me.txtProviderAPID.Left = 6.6!
        Me.txtProviderAPID.Name = "txtProviderAPID"
        Me.txtProviderAPID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" & _
            ": normal; text-align: left"
        Me.txtProviderAPID.Tag = "Source=ProviderAPID"
        Me.txtProviderAPID.Text = "ProviderAPID"
        Me.txtProviderAPID.Top = 0.0!
        Me.txtProviderAPID.Width = 3.4167!
        '
        'lblProviderAPID
        '
        Me.lblProviderAPID.DataField = ""
        Me.lblProviderAPID.Height = 0.2083333!
        Me.lblProviderAPID.HyperLink = Nothing
        Me.lblProviderAPID.Left = 5.8333!
        Me.lblProviderAPID.Name = "lblProviderAPID"
        Me.lblProviderAPID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" & _
            ": bold; text-align: left"
        Me.lblProviderAPID.Tag = "DetachedLabel"
        Me.lblProviderAPID.Text = "Prov. APID:"
        Me.lblProviderAPID.Top = 0.0!
        Me.lblProviderAPID.Width = 0.77!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.2083333!
        Me.txtFamilyID.Left = 4.291667!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" & _
            ": bold; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0!
        Me.txtFamilyID.Width = 1.0!
        '
        'txtPayee
        '
        Me.txtPayee.DataField = "Payee"
        Me.txtPayee.Height = 0.2083333!
        Me.txtPayee.Left = 0.7083333!
        Me.txtPayee.Name = "txtPayee"
        Me.txtPayee.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" & _
            ": normal; text-align: left"
        Me.txtPayee.Tag = "Source=ProviderId"
        Me.txtPayee.Text = "Payee"
        Me.txtPayee.Top = 0.0!
        Me.txtPayee.Width = 3.3333!
        '
        'Label89
        '
        Me.Label89.Height = 0.2083333!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.0!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" & _
            " bold; text-align: left"
        Me.Label89.Tag = ""
        Me.Label89.Text = "Payee:"
        Me.Label89.Top = 0.0!
        Me.Label89.Width = 0.71875!
        '
        'txtPayWho
        '
        Me.txtPayWho.DataField = "PayWho "
        Me.txtPayWho.Height = 0.2083333!
        Me.txtPayWho.Left = 3.292!
        Me.txtPayWho.Name = "txtPayWho"
        Me.txtPayWho.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" & _
            ": normal; text-align: left"
        Me.txtPayWho.Tag = ""
        Me.txtPayWho.Text = "PayWho "
        Me.txtPayWho.Top = 0.0!
        Me.txtPayWho.Width = 1.0!
        '
        'SortValueProviderIDFooter
        '
        Me.SortValueProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtVoucherTotal, Me.Line158, Me.Label157})
        Me.SortValueProviderIDFooter.Height = 0.3333333!
        Me.SortValueProviderIDFooter.Name = "SortValueProviderIDFooter"
        '
        'txtVoucherTotal
        '
        Me.txtVoucherTotal.DataField = "Total"
        Me.txtVoucherTotal.Height = 0.2083333!
        Me.txtVoucherTotal.Left = 8.5!
        Me.txtVoucherTotal.Name = "txtVoucherTotal"
        Me.txtVoucherTotal.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtVoucherTotal.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" & _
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
        'ChildIDHeader
        '
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label171, Me.Line107, Me.Text141, Me.Text142, Me.Text143, Me.Label146, Me.Label147, Me.Label148, Me.Text170, Me.Label176, Me.Text177, Me.Label172, Me.Label87, Me.Label4, Me.Label6, Me.Label8, Me.Label7, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.5!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'Label171
        '
        Me.Label171.Height = 0.2083!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 0.0417!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label171.Tag = ""
        Me.Label171.Text = "Voucher No"
        Me.Label171.Top = 0.0417!
        Me.Label171.Width = 0.8125!
        '
        'Line107
        '
        Me.Line107.Height = 0.0!
        Me.Line107.Left = 0.0!
        Me.Line107.LineWeight = 0.0!
        Me.Line107.Name = "Line107"
        Me.Line107.Tag = ""
        Me.Line107.Top = 0.45!
        Me.Line107.Width = 10.0!
        Me.Line107.X1 = 0.0!
        Me.Line107.X2 = 10.0!
        Me.Line107.Y1 = 0.45!
        Me.Line107.Y2 = 0.45!
        '
        'Text141
        '
        Me.Text141.DataField = "ChildID"
        Me.Text141.Height = 0.2083333!
        Me.Text141.Left = 3.9583!
        Me.Text141.Name = "Text141"
        Me.Text141.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Text141.Tag = "Source-ChildID"
        Me.Text141.Text = "ChildID"
        Me.Text141.Top = 0.0417!
        Me.Text141.Width = 0.8333!
        '
        'Text142
        '
        Me.Text142.DataField = "ChildName"
        Me.Text142.Height = 0.2083333!
        Me.Text142.Left = 5.625!
        Me.Text142.Name = "Text142"
        Me.Text142.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text142.Tag = "Source=ChildName"
        Me.Text142.Text = "=[FirstName] & "" "" & [LastName]"
        Me.Text142.Top = 0.0417!
        Me.Text142.Width = 2.0!
        '
        'Text143
        '
        Me.Text143.DataField = "CaseNumber"
        Me.Text143.Height = 0.2083333!
        Me.Text143.Left = 8.5!
        Me.Text143.Name = "Text143"
        Me.Text143.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text143.Tag = "Source=CaseNo"
        Me.Text143.Text = "CaseNumber"
        Me.Text143.Top = 0.0417!
        Me.Text143.Width = 1.5!
        '
        'Label146
        '
        Me.Label146.Height = 0.2083333!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 3.375!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label146.Tag = ""
        Me.Label146.Text = "Child ID"
        Me.Label146.Top = 0.0417!
        Me.Label146.Width = 0.5833!
        '
        'Label147
        '
        Me.Label147.Height = 0.2083333!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 4.8333!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label147.Tag = ""
        Me.Label147.Text = "Child Name"
        Me.Label147.Top = 0.0417!
        Me.Label147.Width = 0.7917!
        '
        'Label148
        '
        Me.Label148.Height = 0.2083333!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 7.6667!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label148.Tag = "DetachedLabel"
        Me.Label148.Text = "Case No."
        Me.Label148.Top = 0.0417!
        Me.Label148.Width = 0.8333!
        '
        'Text170
        '
        Me.Text170.DataField = "VoucherID"
        Me.Text170.Height = 0.2083333!
        Me.Text170.Left = 0.8542!
        Me.Text170.Name = "Text170"
        Me.Text170.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Text170.Tag = "Source-ChildID"
        Me.Text170.Text = "VoucherID"
        Me.Text170.Top = 0.0417!
        Me.Text170.Width = 0.8333333!
        '
        'Label176
        '
        Me.Label176.Height = 0.2083333!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 1.7083!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label176.Tag = ""
        Me.Label176.Text = "Voucher Date"
        Me.Label176.Top = 0.0417!
        Me.Label176.Width = 0.8854!
        '
        'Text177
        '
        Me.Text177.DataField = "VoucherDate"
        Me.Text177.Height = 0.2083333!
        Me.Text177.Left = 2.5938!
        Me.Text177.Name = "Text177"
        Me.Text177.OutputFormat = "M/d/yyyy"
        Me.Text177.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Text177.Tag = "Source-ChildID"
        Me.Text177.Text = "VoucherDate"
        Me.Text177.Top = 0.0417!
        Me.Text177.Width = 0.7708!
        '
        'Label172
        '
        Me.Label172.Height = 0.2083333!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 2.8333!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" & _
            "l; text-align: left"
        Me.Label172.Tag = "DetachedLabel"
        Me.Label172.Text = "Schedule  ID"
        Me.Label172.Top = 0.252!
        Me.Label172.Width = 0.8333333!
        '
        'Label87
        '
        Me.Label87.Height = 0.2083!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 1.0!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" & _
            "l; text-align: left"
        Me.Label87.Tag = "DetachedLabel"
        Me.Label87.Text = "Prog.  ID"
        Me.Label87.Top = 0.252!
        Me.Label87.Width = 0.5417!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.5833!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" & _
            "l; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Program Name"
        Me.Label4.Top = 0.252!
        Me.Label4.Width = 1.2083!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.6667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" & _
            "l; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Start Date"
        Me.Label6.Top = 0.252!
        Me.Label6.Width = 0.7479!
        '
        'Label8
        '
        Me.Label8.Height = 0.2083!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.125!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" & _
            "l; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Pmt Units"
        Me.Label8.Top = 0.252!
        Me.Label8.Width = 0.75!
        '
        'Label7
        '
        Me.Label7.Height = 0.2083!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.4167!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" & _
            "l; text-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Stop Date"
        Me.Label7.Top = 0.252!
        Me.Label7.Width = 0.7083!
        '
        'Label9
        '
        Me.Label9.Height = 0.2083!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.875!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" & _
            "l; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Care Time"
        Me.Label9.Top = 0.252!
        Me.Label9.Width = 0.8333!
        '
        'Label10
        '
        Me.Label10.Height = 0.2083!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.75!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" & _
            "l; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Pmt Type"
        Me.Label10.Top = 0.252!
        Me.Label10.Width = 0.7917!
        '
        'Label11
        '
        Me.Label11.Height = 0.2083!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 7.5833!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" & _
            "l; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Rate Type"
        Me.Label11.Top = 0.252!
        Me.Label11.Width = 0.75!
        '
        'Label12
        '
        Me.Label12.Height = 0.2083!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 8.375!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" & _
            "l; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Pmt Rate"
        Me.Label12.Top = 0.252!
        Me.Label12.Width = 0.5833!
        '
        'Label13
        '
        Me.Label13.Height = 0.2083!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 9.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" & _
            "l; text-align: right"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Payment Amount"
        Me.Label13.Top = 0.252!
        Me.Label13.Width = 1.0!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceTotal, Me.Line155, Me.Label149})
        Me.ChildIDFooter.Height = 0.2916666!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'txtInvoiceTotal
        '
        Me.txtInvoiceTotal.DataField = "Total"
        Me.txtInvoiceTotal.Height = 0.2083333!
        Me.txtInvoiceTotal.Left = 8.5!
        Me.txtInvoiceTotal.Name = "txtInvoiceTotal"
        Me.txtInvoiceTotal.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtInvoiceTotal.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" & _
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
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.TextBox13, Me.TextBox14})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.2500333!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.2083!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0417!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" & _
            "l; text-align: left"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "Provider"
        Me.Label1.Top = 0.0417!
        Me.Label1.Width = 0.625!
        '
        'Label2
        '
        Me.Label2.Height = 0.1979!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" & _
            "l; text-align: left"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "Prov. APID"
        Me.Label2.Top = 0.0417!
        Me.Label2.Width = 0.7083!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "ProviderAPID"
        Me.TextBox13.Height = 0.2083333!
        Me.TextBox13.Left = 4.75!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" & _
            "l; text-align: left"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "ProviderAPID"
        Me.TextBox13.Top = 0.0417!
        Me.TextBox13.Width = 1.6667!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "ProviderName"
        Me.TextBox14.Height = 0.2083333!
        Me.TextBox14.Left = 0.7083!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" & _
            "l; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "ProviderName"
        Me.TextBox14.Top = 0.0417!
        Me.TextBox14.Width = 3.2083!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'PayWhoHeader
        '
        Me.PayWhoHeader.DataField = "PayWho"
        Me.PayWhoHeader.Height = 0.0!
        Me.PayWhoHeader.Name = "PayWhoHeader"
        '
        'PayWhoFooter
        '
        Me.PayWhoFooter.Height = 0.0!
        Me.PayWhoFooter.Name = "PayWhoFooter"
        Me.PayWhoFooter.Visible = False
        '
        'ScheduleIDProgramIDCareTimePaymentTypeRateHeader
        '
        Me.ScheduleIDProgramIDCareTimePaymentTypeRateHeader.CanShrink = True
        Me.ScheduleIDProgramIDCareTimePaymentTypeRateHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.txtStopDate, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.txtPaymentNotes})
        Me.ScheduleIDProgramIDCareTimePaymentTypeRateHeader.DataField = "ScheduleIDProgramIDCareTimePaymentTypeRate"
        Me.ScheduleIDProgramIDCareTimePaymentTypeRateHeader.Height = 0.5416666!
        Me.ScheduleIDProgramIDCareTimePaymentTypeRateHeader.Name = "ScheduleIDProgramIDCareTimePaymentTypeRateHeader"
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ProgramID"
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 1.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.TextBox2.Tag = "Source=ProgramID"
        Me.TextBox2.Text = "ProgramID"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.375!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ProgramName"
        Me.TextBox3.Height = 0.2083333!
        Me.TextBox3.Left = 1.5833!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox3.Tag = "Source=ProgramName"
        Me.TextBox3.Text = "ProgramName"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 1.25!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "ScheduleID"
        Me.TextBox4.Height = 0.2083333!
        Me.TextBox4.Left = 2.8333!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.TextBox4.Tag = "Source=ProgramID"
        Me.TextBox4.Text = "ScheduleID"
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 0.8333!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "StartDate"
        Me.TextBox5.Height = 0.2083333!
        Me.TextBox5.Left = 3.6667!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = "MM/dd/yy"
        Me.TextBox5.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" & _
            "er"
        Me.TextBox5.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Min
        Me.TextBox5.SummaryGroup = "ScheduleIDProgramIDCareTimePaymentTypeRateHeader"
        Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox5.Tag = "Source=PaymentStartDate"
        Me.TextBox5.Text = "=Min([StartDate])"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.6229!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.DistinctField = ""
        Me.txtStopDate.Height = 0.2083333!
        Me.txtStopDate.Left = 4.4167!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = "MM/dd/yy"
        Me.txtStopDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" & _
            "er"
        Me.txtStopDate.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Max
        Me.txtStopDate.SummaryGroup = "ScheduleIDProgramIDCareTimePaymentTypeRateHeader"
        Me.txtStopDate.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtStopDate.Tag = "Source=PaymentStopDate"
        Me.txtStopDate.Text = "=Max([StopDate])"
        Me.txtStopDate.Top = 0.0!
        Me.txtStopDate.Width = 0.6229!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "Units"
        Me.TextBox7.Height = 0.2083333!
        Me.TextBox7.Left = 5.125!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = "#,##0.00"
        Me.TextBox7.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" & _
            "er"
        Me.TextBox7.SummaryGroup = "ScheduleIDProgramIDCareTimePaymentTypeRateHeader"
        Me.TextBox7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox7.Tag = "Source=PaymentUnits"
        Me.TextBox7.Text = "=Sum([Units])"
        Me.TextBox7.Top = 0.0!
        Me.TextBox7.Width = 0.75!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "CareTime"
        Me.TextBox8.Height = 0.2083333!
        Me.TextBox8.Left = 5.875!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "CareTime"
        Me.TextBox8.Top = 0.0!
        Me.TextBox8.Width = 0.8333!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "PaymentType"
        Me.TextBox9.Height = 0.2083333!
        Me.TextBox9.Left = 6.75!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox9.Tag = "Source=PaymentType"
        Me.TextBox9.Text = "PaymentType"
        Me.TextBox9.Top = 0.0!
        Me.TextBox9.Width = 0.7917!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "RateType"
        Me.TextBox10.Height = 0.2083333!
        Me.TextBox10.Left = 7.5833!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox10.Tag = "Source=RateType"
        Me.TextBox10.Text = "RateType"
        Me.TextBox10.Top = 0.0!
        Me.TextBox10.Width = 0.75!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "Rate"
        Me.TextBox11.Height = 0.2083333!
        Me.TextBox11.Left = 8.375!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox11.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox11.Tag = "Source=PaymentRate"
        Me.TextBox11.Text = "Rate"
        Me.TextBox11.Top = 0.0!
        Me.TextBox11.Width = 0.6249996!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "Total"
        Me.TextBox12.Height = 0.2083333!
        Me.TextBox12.Left = 9.0417!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox12.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" & _
            "t"
        Me.TextBox12.SummaryGroup = "ScheduleIDProgramIDCareTimePaymentTypeRateHeader"
        Me.TextBox12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox12.Tag = "Source=CaseNo"
        Me.TextBox12.Text = "=Sum([Total])"
        Me.TextBox12.Top = 0.0!
        Me.TextBox12.Width = 0.9583!
        '
        'ScheduleIDProgramIDCareTimePaymentTypeRateFooter
        '
        Me.ScheduleIDProgramIDCareTimePaymentTypeRateFooter.Height = 0.0!
        Me.ScheduleIDProgramIDCareTimePaymentTypeRateFooter.Name = "ScheduleIDProgramIDCareTimePaymentTypeRateFooter"
        Me.ScheduleIDProgramIDCareTimePaymentTypeRateFooter.Visible = False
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
        'BatchIDInnerHeader
        '
        Me.BatchIDInnerHeader.Height = 0.0!
        Me.BatchIDInnerHeader.Name = "BatchIDInnerHeader"
        '
        'BatchIDInnerFooter
        '
        Me.BatchIDInnerFooter.CanShrink = True
        Me.BatchIDInnerFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBatchTotal, Me.Label82, Me.Line137})
        Me.BatchIDInnerFooter.Name = "BatchIDInnerFooter"
        '
        'txtBatchTotal
        '
        Me.txtBatchTotal.DataField = "Total"
        Me.txtBatchTotal.Height = 0.2083333!
        Me.txtBatchTotal.Left = 8.5!
        Me.txtBatchTotal.Name = "txtBatchTotal"
        Me.txtBatchTotal.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtBatchTotal.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal; " & _
            "text-align: right"
        Me.txtBatchTotal.SummaryGroup = "BatchIDHeader"
        Me.txtBatchTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtBatchTotal.Tag = "Source=PaymentTotal"
        Me.txtBatchTotal.Text = "=Sum([Total])"
        Me.txtBatchTotal.Top = 0.04166666!
        Me.txtBatchTotal.Width = 1.5!
        '
        'Label82
        '
        Me.Label82.Height = 0.2083333!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 4.0!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
            " bold; text-align: right"
        Me.Label82.Tag = ""
        Me.Label82.Text = " Batch Total:"
        Me.Label82.Top = 0.04166666!
        Me.Label82.Width = 4.5!
        '
        'Line137
        '
        Me.Line137.Height = 0.0!
        Me.Line137.Left = 7.0!
        Me.Line137.LineWeight = 3.0!
        Me.Line137.Name = "Line137"
        Me.Line137.Tag = ""
        Me.Line137.Top = 0.042!
        Me.Line137.Width = 3.0!
        Me.Line137.X1 = 7.0!
        Me.Line137.X2 = 10.0!
        Me.Line137.Y1 = 0.042!
        Me.Line137.Y2 = 0.042!
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.Line5, Me.Line6})
        Me.PageHeader.Height = 0.4888333!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Label15
        '
        Me.Label15.Height = 0.4270833!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.02066469!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size: " & _
            "24pt; font-weight: bold; text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Voucher Detail Summary Report"
        Me.Label15.Top = 0.0!
        Me.Label15.Width = 4.479167!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.02066469!
        Me.Line5.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line5.LineWeight = 3.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.427!
        Me.Line5.Width = 10.00001!
        Me.Line5.X1 = 0.02066469!
        Me.Line5.X2 = 10.02067!
        Me.Line5.Y1 = 0.427!
        Me.Line5.Y2 = 0.427!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.02066469!
        Me.Line6.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line6.LineWeight = 3.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.468!
        Me.Line6.Width = 10.00001!
        Me.Line6.X1 = 0.02066469!
        Me.Line6.X2 = 10.02067!
        Me.Line6.Y1 = 0.468!
        Me.Line6.Y2 = 0.468!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label33, Me.Line32})
        Me.PageFooter.Height = 0.3333333!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.021!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
            "nt-weight: normal"
        Me.ReportInfo1.Top = 0.137!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.896!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
            "nt-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.137!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label33
        '
        Me.Label33.Height = 0.1667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 3.323!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" & _
            "nt-weight: normal; text-align: center; text-decoration: none"
        Me.Label33.Tag = ""
        Me.Label33.Text = "CARE"
        Me.Label33.Top = 0.137!
        Me.Label33.Width = 3.146001!
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.133!
        Me.Line32.Width = 10.0!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 10.0!
        Me.Line32.Y1 = 0.133!
        Me.Line32.Y2 = 0.133!
        '
        'VoucherIDHeader
        '
        Me.VoucherIDHeader.DataField = "VoucherID"
        Me.VoucherIDHeader.Height = 0.0!
        Me.VoucherIDHeader.Name = "VoucherIDHeader"
        '
        'VoucherIDFooter
        '
        Me.VoucherIDFooter.Height = 0.0!
        Me.VoucherIDFooter.Name = "VoucherIDFooter"
        '
        'YearHeader
        '
        Me.YearHeader.DataField = "Year"
        Me.YearHeader.Height = 0.0!
        Me.YearHeader.Name = "YearHeader"
        '
        'YearFooter
        '
        Me.YearFooter.Height = 0.0!
        Me.YearFooter.Name = "YearFooter"
        '
        'MonthHeader
        '
        Me.MonthHeader.DataField = "Month"
        Me.MonthHeader.Height = 0.0!
        Me.MonthHeader.Name = "MonthHeader"
        '
        'MonthFooter
        '
        Me.MonthFooter.Height = 0.0!
        Me.MonthFooter.Name = "MonthFooter"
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
        Me.txtPaymentNotes.Top = 0.271!
        Me.txtPaymentNotes.Width = 9.0!
        '
        'VoucherReport_DetailSummary
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" & _
            "2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptVoucher]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.3!
        Me.PageSettings.Margins.Right = 0.3!
        Me.PageSettings.Margins.Top = 0.3!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.04133!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.BatchIDHeader)
        Me.Sections.Add(Me.BatchIDInnerHeader)
        Me.Sections.Add(Me.SortValueProviderIDHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.LastNameHeader)
        Me.Sections.Add(Me.FirstNameHeader)
        Me.Sections.Add(Me.PayWhoHeader)
        Me.Sections.Add(Me.VoucherIDHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.YearHeader)
        Me.Sections.Add(Me.MonthHeader)
        Me.Sections.Add(Me.ScheduleIDProgramIDCareTimePaymentTypeRateHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleIDProgramIDCareTimePaymentTypeRateFooter)
        Me.Sections.Add(Me.MonthFooter)
        Me.Sections.Add(Me.YearFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.VoucherIDFooter)
        Me.Sections.Add(Me.PayWhoFooter)
        Me.Sections.Add(Me.FirstNameFooter)
        Me.Sections.Add(Me.LastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortValueProviderIDFooter)
        Me.Sections.Add(Me.BatchIDInnerFooter)
        Me.Sections.Add(Me.BatchIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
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
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBlank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayWho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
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
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents BatchIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents BatchIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortValueProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortValueProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PayWhoHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PayWhoFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleIDProgramIDCareTimePaymentTypeRateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDProgramIDCareTimePaymentTypeRateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtBlank As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderAPID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblProviderAPID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPayWho As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box98 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label171 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line107 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text141 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text142 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text143 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label146 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label147 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label148 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text170 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label176 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text177 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVoucherTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line158 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label157 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtInvoiceTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line155 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label149 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents BatchIDInnerHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents BatchIDInnerFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtBatchTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line137 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtBatchNo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents VoucherIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents VoucherIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents YearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents YearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents MonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents MonthFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtPaymentNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
