<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PreVoucherReport_ProviderPaymentEntry
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PreVoucherReport_ProviderPaymentEntry))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Units = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CareTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text164 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtControlNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chkLastInVoucher = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line43 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.PayeeIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box98 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtBlank = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label196 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label199 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPayWho = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PayeeIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtVoucherTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line158 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text193 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PrevPvID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCaseNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtInvoiceAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Section2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.chkLastInVoucherSummary = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label117 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Section1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box153 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.PrevChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text141 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text142 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text143 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label146 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label147 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label148 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box152 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Section3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProgramName_Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PaymentStartDate_Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PaymentUnits_Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PaymentType_Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CareTime_Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.RateType_Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PaymentRate_Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PaymentTotal_Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label95 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box97 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label163 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtInvoiceTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label149 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Section4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line155 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.BatchIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.BatchIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortValueProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortValueProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.LastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtPayeeID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        CType(Me.chkLastInVoucher, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBlank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.PrevPvID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Section2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLastInVoucherSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Section1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrevChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Section3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramName_Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentStartDate_Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentUnits_Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentType_Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CareTime_Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateType_Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentRate_Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentTotal_Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Section4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayeeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProgramName, Me.StartDate, Me.StopDate, Me.Units, Me.PaymentType, Me.CareTime, Me.RateType, Me.PaymentRate, Me.Total, Me.ProgramID, Me.txtPaymentSum, Me.Text164, Me.txtControlNumber, Me.chkLastInVoucher})
        Me.Detail.Height = 0.1770833!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'ProgramName
        '
        Me.ProgramName.DataField = "ProgramName"
        Me.ProgramName.Height = 0.1770833!
        Me.ProgramName.Left = 0.6670001!
        Me.ProgramName.Name = "ProgramName"
        Me.ProgramName.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" & _
    "l; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap" & _
    ""
        Me.ProgramName.Tag = "Source=ProgramName"
        Me.ProgramName.Text = "ProgramName"
        Me.ProgramName.Top = 0.0!
        Me.ProgramName.Width = 1.166667!
        '
        'StartDate
        '
        Me.StartDate.DataField = "StartDate"
        Me.StartDate.Height = 0.1770833!
        Me.StartDate.Left = 2.627!
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" & _
    "l; text-align: center; ddo-char-set: 0"
        Me.StartDate.Tag = "Source=StartDate"
        Me.StartDate.Text = "StartDate"
        Me.StartDate.Top = 0.0!
        Me.StartDate.Width = 0.6645833!
        '
        'StopDate
        '
        Me.StopDate.DataField = "StopDate"
        Me.StopDate.Height = 0.1770833!
        Me.StopDate.Left = 3.294!
        Me.StopDate.Name = "StopDate"
        Me.StopDate.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" & _
    "l; text-align: center; ddo-char-set: 0"
        Me.StopDate.Tag = ""
        Me.StopDate.Text = "StopDate"
        Me.StopDate.Top = 0.0!
        Me.StopDate.Width = 0.6645833!
        '
        'Units
        '
        Me.Units.DataField = "Units"
        Me.Units.Height = 0.1770833!
        Me.Units.Left = 4.0!
        Me.Units.Name = "Units"
        Me.Units.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" & _
    "l; text-align: center; ddo-char-set: 0"
        Me.Units.Tag = "Source=PaymentUnits"
        Me.Units.Text = "Units"
        Me.Units.Top = 0.0!
        Me.Units.Width = 0.6666667!
        '
        'PaymentType
        '
        Me.PaymentType.DataField = "PaymentType"
        Me.PaymentType.Height = 0.1770833!
        Me.PaymentType.Left = 5.458!
        Me.PaymentType.Name = "PaymentType"
        Me.PaymentType.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" & _
    "l; text-align: left; ddo-char-set: 0"
        Me.PaymentType.Tag = "Source=PaymentType"
        Me.PaymentType.Text = "PaymentType"
        Me.PaymentType.Top = 0.0!
        Me.PaymentType.Width = 0.7916667!
        '
        'CareTime
        '
        Me.CareTime.DataField = "CareTime"
        Me.CareTime.Height = 0.1770833!
        Me.CareTime.Left = 4.667!
        Me.CareTime.Name = "CareTime"
        Me.CareTime.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" & _
    "l; text-align: left; ddo-char-set: 0"
        Me.CareTime.Tag = ""
        Me.CareTime.Text = "CareTime"
        Me.CareTime.Top = 0.0!
        Me.CareTime.Width = 0.8333333!
        '
        'RateType
        '
        Me.RateType.DataField = "RateType"
        Me.RateType.Height = 0.1770833!
        Me.RateType.Left = 6.25!
        Me.RateType.Name = "RateType"
        Me.RateType.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" & _
    "l; text-align: left; ddo-char-set: 0"
        Me.RateType.Tag = "Source=RateType"
        Me.RateType.Text = "RateType"
        Me.RateType.Top = 0.0!
        Me.RateType.Width = 0.7083333!
        '
        'PaymentRate
        '
        Me.PaymentRate.DataField = "Rate"
        Me.PaymentRate.Height = 0.1770833!
        Me.PaymentRate.Left = 7.838!
        Me.PaymentRate.Name = "PaymentRate"
        Me.PaymentRate.OutputFormat = resources.GetString("PaymentRate.OutputFormat")
        Me.PaymentRate.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" & _
    "l; text-align: right; ddo-char-set: 0"
        Me.PaymentRate.Tag = "Source=PaymentRate"
        Me.PaymentRate.Text = "Rate"
        Me.PaymentRate.Top = 0.0!
        Me.PaymentRate.Width = 0.5833333!
        '
        'Total
        '
        Me.Total.DataField = "Total"
        Me.Total.Height = 0.1770833!
        Me.Total.Left = 8.583!
        Me.Total.Name = "Total"
        Me.Total.OutputFormat = resources.GetString("Total.OutputFormat")
        Me.Total.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" & _
    "l; text-align: right; ddo-char-set: 0"
        Me.Total.Tag = "Source=Total"
        Me.Total.Text = "Total"
        Me.Total.Top = 0.0!
        Me.Total.Width = 1.0!
        '
        'ProgramID
        '
        Me.ProgramID.DataField = "ProgramID"
        Me.ProgramID.Height = 0.1770833!
        Me.ProgramID.Left = 0.083!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" & _
    "l; text-align: center; ddo-char-set: 0"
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
        Me.txtPaymentSum.Style = "background-color: Aquamarine; color: Black; font-family: Times New Roman; font-w" & _
    "eight: bold; text-align: right"
        Me.txtPaymentSum.SummaryGroup = "GroupHeader4"
        Me.txtPaymentSum.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPaymentSum.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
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
        Me.Text164.Left = 1.834!
        Me.Text164.Name = "Text164"
        Me.Text164.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" & _
    "l; text-align: center; ddo-char-set: 0"
        Me.Text164.Tag = "Source=ProgramID"
        Me.Text164.Text = "ScheduleID"
        Me.Text164.Top = 0.0!
        Me.Text164.Width = 0.7916667!
        '
        'txtControlNumber
        '
        Me.txtControlNumber.DataField = "ControlNumber"
        Me.txtControlNumber.Height = 0.1770833!
        Me.txtControlNumber.Left = 6.963!
        Me.txtControlNumber.Name = "txtControlNumber"
        Me.txtControlNumber.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" & _
    "l; text-align: center; ddo-char-set: 0"
        Me.txtControlNumber.Tag = "Source=ControlNumber"
        Me.txtControlNumber.Text = "ControlNumber"
        Me.txtControlNumber.Top = 0.0!
        Me.txtControlNumber.Width = 0.875!
        '
        'chkLastInVoucher
        '
        Me.chkLastInVoucher.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.chkLastInVoucher.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.chkLastInVoucher.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.chkLastInVoucher.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.chkLastInVoucher.DataField = "LastInVoucher"
        Me.chkLastInVoucher.Height = 0.1666667!
        Me.chkLastInVoucher.Left = 1.708333!
        Me.chkLastInVoucher.Name = "chkLastInVoucher"
        Me.chkLastInVoucher.Style = ""
        Me.chkLastInVoucher.Tag = ""
        Me.chkLastInVoucher.Text = Nothing
        Me.chkLastInVoucher.Top = 0.0!
        Me.chkLastInVoucher.Visible = False
        Me.chkLastInVoucher.Width = 0.1805556!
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
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Visible = False
        '
        'PageHeader
        '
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
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.Label119, Me.Line32, Me.ReportInfo2})
        Me.PageFooter.Height = 0.3460834!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 9.364!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8pt"
        Me.ReportInfo1.Top = 0.125!
        Me.ReportInfo1.Width = 0.6360002!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.625!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.114!
        Me.Label119.Width = 0.7565833!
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
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 0.0!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
    "ont-weight: normal"
        Me.ReportInfo2.Top = 0.125!
        Me.ReportInfo2.Width = 3.1667!
        '
        'PayeeIDHeader
        '
        Me.PayeeIDHeader.CanGrow = False
        Me.PayeeIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderID, Me.Box98, Me.txtBlank, Me.txtProviderAPID, Me.lblProviderAPID, Me.txtFamilyID, Me.Label196, Me.Label199, Me.txtPayWho, Me.txtPayee, Me.Label89, Me.txtPayeeID})
        Me.PayeeIDHeader.DataField = "PayeeID"
        Me.PayeeIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.PayeeIDHeader.Height = 0.1875!
        Me.PayeeIDHeader.Name = "PayeeIDHeader"
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.1875!
        Me.txtProviderID.Left = 4.291667!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" & _
    "t: bold; text-align: left"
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
        Me.Box98.Height = 0.1875!
        Me.Box98.Left = 0.0!
        Me.Box98.Name = "Box98"
        Me.Box98.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box98.Tag = ""
        Me.Box98.Top = 0.0!
        Me.Box98.Width = 10.0!
        '
        'txtBlank
        '
        Me.txtBlank.Height = 0.1875!
        Me.txtBlank.Left = 5.291667!
        Me.txtBlank.Name = "txtBlank"
        Me.txtBlank.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" & _
    "t: bold; text-align: left"
        Me.txtBlank.Tag = ""
        Me.txtBlank.Text = Nothing
        Me.txtBlank.Top = 0.0!
        Me.txtBlank.Width = 4.708333!
        '
        'txtProviderAPID
        '
        Me.txtProviderAPID.DataField = "ProviderAPID"
        Me.txtProviderAPID.Height = 0.1875!
        Me.txtProviderAPID.Left = 6.125!
        Me.txtProviderAPID.Name = "txtProviderAPID"
        Me.txtProviderAPID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" & _
    "t: bold; text-align: left"
        Me.txtProviderAPID.Tag = "Source=ProviderAPID"
        Me.txtProviderAPID.Text = "ProviderAPID"
        Me.txtProviderAPID.Top = 0.0!
        Me.txtProviderAPID.Width = 3.875!
        '
        'lblProviderAPID
        '
        Me.lblProviderAPID.DataField = ""
        Me.lblProviderAPID.Height = 0.1875!
        Me.lblProviderAPID.HyperLink = Nothing
        Me.lblProviderAPID.Left = 5.291667!
        Me.lblProviderAPID.Name = "lblProviderAPID"
        Me.lblProviderAPID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" & _
    "t: bold; text-align: left"
        Me.lblProviderAPID.Tag = "DetachedLabel"
        Me.lblProviderAPID.Text = "Prov. APID:"
        Me.lblProviderAPID.Top = 0.0!
        Me.lblProviderAPID.Width = 0.84375!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1875!
        Me.txtFamilyID.Left = 4.291667!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" & _
    "t: bold; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0!
        Me.txtFamilyID.Width = 1.0!
        '
        'Label196
        '
        Me.Label196.Height = 0.1875!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 4.0!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" & _
    "t: bold; text-align: left"
        Me.Label196.Tag = ""
        Me.Label196.Text = "ID:"
        Me.Label196.Top = 0.0!
        Me.Label196.Width = 0.2916667!
        '
        'Label199
        '
        Me.Label199.Height = 0.1875!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 4.0!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" & _
    "t: bold; text-align: left"
        Me.Label199.Tag = ""
        Me.Label199.Text = "ID:"
        Me.Label199.Top = 0.0!
        Me.Label199.Width = 0.2916667!
        '
        'txtPayWho
        '
        Me.txtPayWho.DataField = "PayWho "
        Me.txtPayWho.Height = 0.1875!
        Me.txtPayWho.Left = 3.0!
        Me.txtPayWho.Name = "txtPayWho"
        Me.txtPayWho.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" & _
    "t: bold; text-align: right"
        Me.txtPayWho.Tag = ""
        Me.txtPayWho.Text = "PayWho "
        Me.txtPayWho.Top = 0.0!
        Me.txtPayWho.Width = 1.0!
        '
        'txtPayee
        '
        Me.txtPayee.DataField = "Payee"
        Me.txtPayee.Height = 0.1875!
        Me.txtPayee.Left = 0.7083333!
        Me.txtPayee.Name = "txtPayee"
        Me.txtPayee.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" & _
    ": bold; text-align: left"
        Me.txtPayee.Tag = "Source=ProviderId"
        Me.txtPayee.Text = "Payee"
        Me.txtPayee.Top = 0.0!
        Me.txtPayee.Width = 2.291667!
        '
        'Label89
        '
        Me.Label89.Height = 0.1875!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.0!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" & _
    "t: bold; text-align: left"
        Me.Label89.Tag = ""
        Me.Label89.Text = "Payee:"
        Me.Label89.Top = 0.0!
        Me.Label89.Width = 0.71875!
        '
        'PayeeIDFooter
        '
        Me.PayeeIDFooter.CanGrow = False
        Me.PayeeIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtVoucherTotal, Me.Label157, Me.Line158})
        Me.PayeeIDFooter.Height = 0.2291667!
        Me.PayeeIDFooter.KeepTogether = True
        Me.PayeeIDFooter.Name = "PayeeIDFooter"
        Me.PayeeIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'txtVoucherTotal
        '
        Me.txtVoucherTotal.DataField = ""
        Me.txtVoucherTotal.Height = 0.2083333!
        Me.txtVoucherTotal.Left = 8.5!
        Me.txtVoucherTotal.Name = "txtVoucherTotal"
        Me.txtVoucherTotal.OutputFormat = resources.GetString("txtVoucherTotal.OutputFormat")
        Me.txtVoucherTotal.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" & _
    "l; text-align: right; ddo-char-set: 0"
        Me.txtVoucherTotal.SummaryGroup = "PayeeIDHeader"
        Me.txtVoucherTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtVoucherTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtVoucherTotal.Tag = ""
        Me.txtVoucherTotal.Text = "=Sum([Total])"
        Me.txtVoucherTotal.Top = 0.0625!
        Me.txtVoucherTotal.Width = 1.5!
        '
        'Label157
        '
        Me.Label157.Height = 0.2083333!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 7.0!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label157.Tag = "DetachedLabel"
        Me.Label157.Text = "Voucher Total:"
        Me.Label157.Top = 0.0625!
        Me.Label157.Width = 1.5!
        '
        'Line158
        '
        Me.Line158.Height = 0.0!
        Me.Line158.Left = 7.0!
        Me.Line158.LineWeight = 2.0!
        Me.Line158.Name = "Line158"
        Me.Line158.Tag = ""
        Me.Line158.Top = 0.04166667!
        Me.Line158.Width = 3.0!
        Me.Line158.X1 = 7.0!
        Me.Line158.X2 = 10.0!
        Me.Line158.Y1 = 0.04166667!
        Me.Line158.Y2 = 0.04166667!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label189, Me.txtProviderName, Me.ProviderID, Me.Label192, Me.Text193, Me.Label194, Me.PrevPvID})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.ProviderIDHeader.Height = 0.2503333!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'Label189
        '
        Me.Label189.Height = 0.2083333!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 1.458333!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold" & _
    "; text-align: left"
        Me.Label189.Tag = ""
        Me.Label189.Text = "Prov. Name:"
        Me.Label189.Top = 0.04166667!
        Me.Label189.Width = 0.7916667!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.2083333!
        Me.txtProviderName.Left = 2.25!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" & _
    "t; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.04166667!
        Me.txtProviderName.Width = 1.708333!
        '
        'ProviderID
        '
        Me.ProviderID.DataField = "ProviderID"
        Me.ProviderID.Height = 0.2083333!
        Me.ProviderID.Left = 0.5833333!
        Me.ProviderID.Name = "ProviderID"
        Me.ProviderID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    ""
        Me.ProviderID.Tag = ""
        Me.ProviderID.Text = "ProviderID"
        Me.ProviderID.Top = 0.04166667!
        Me.ProviderID.Width = 0.8333333!
        '
        'Label192
        '
        Me.Label192.Height = 0.2083333!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 0.0!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold" & _
    "; text-align: left"
        Me.Label192.Tag = ""
        Me.Label192.Text = "Prov. ID:"
        Me.Label192.Top = 0.04166667!
        Me.Label192.Width = 0.5833333!
        '
        'Text193
        '
        Me.Text193.DataField = "ProviderAPID"
        Me.Text193.Height = 0.2083333!
        Me.Text193.Left = 4.833333!
        Me.Text193.Name = "Text193"
        Me.Text193.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    ""
        Me.Text193.Tag = "Source=ProviderAPID"
        Me.Text193.Text = "ProviderAPID"
        Me.Text193.Top = 0.04166667!
        Me.Text193.Width = 2.333333!
        '
        'Label194
        '
        Me.Label194.Height = 0.2083333!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 4.0!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold" & _
    "; text-align: left"
        Me.Label194.Tag = "DetachedLabel"
        Me.Label194.Text = "Prov. APID:"
        Me.Label194.Top = 0.04166667!
        Me.Label194.Width = 0.7916667!
        '
        'PrevPvID
        '
        Me.PrevPvID.DataField = "ProviderID"
        Me.PrevPvID.DistinctField = ""
        Me.PrevPvID.Height = 0.2083333!
        Me.PrevPvID.Left = 7.885!
        Me.PrevPvID.Name = "PrevPvID"
        Me.PrevPvID.Style = "background-color: Aquamarine; color: Black; font-family: Times New Roman; font-we" & _
    "ight: bold; text-align: left"
        Me.PrevPvID.SummaryGroup = ""
        Me.PrevPvID.Tag = ""
        Me.PrevPvID.Text = "ProviderID"
        Me.PrevPvID.Top = 0.042!
        Me.PrevPvID.Visible = False
        Me.PrevPvID.Width = 0.8333333!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.CanGrow = False
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ChildID, Me.ChildName, Me.txtCaseNumber, Me.txtInvoiceAmount, Me.Section2, Me.chkLastInVoucherSummary, Me.Label69, Me.Label86, Me.Label73, Me.Label117, Me.Section1, Me.Box153, Me.PrevChildID})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.ChildIDHeader.Height = 0.4583333!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'ChildID
        '
        Me.ChildID.DataField = "ChildID"
        Me.ChildID.Height = 0.2083333!
        Me.ChildID.Left = 0.6666667!
        Me.ChildID.Name = "ChildID"
        Me.ChildID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    ""
        Me.ChildID.Tag = "Source-ChildID"
        Me.ChildID.Text = "ChildID"
        Me.ChildID.Top = 0.25!
        Me.ChildID.Width = 0.8333333!
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.2083333!
        Me.ChildName.Left = 1.5!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.ChildName.Tag = "Source=ChildName"
        Me.ChildName.Text = "=FixName([FirstName],[LastName],2)"
        Me.ChildName.Top = 0.25!
        Me.ChildName.Width = 2.0!
        '
        'txtCaseNumber
        '
        Me.txtCaseNumber.DataField = "CaseNumber"
        Me.txtCaseNumber.Height = 0.2083333!
        Me.txtCaseNumber.Left = 3.5!
        Me.txtCaseNumber.Name = "txtCaseNumber"
        Me.txtCaseNumber.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    ""
        Me.txtCaseNumber.Tag = "Source=CaseNo"
        Me.txtCaseNumber.Text = "CaseNumber"
        Me.txtCaseNumber.Top = 0.25!
        Me.txtCaseNumber.Width = 1.5!
        '
        'txtInvoiceAmount
        '
        Me.txtInvoiceAmount.DataField = "Total"
        Me.txtInvoiceAmount.Height = 0.2083333!
        Me.txtInvoiceAmount.Left = 8.5!
        Me.txtInvoiceAmount.Name = "txtInvoiceAmount"
        Me.txtInvoiceAmount.OutputFormat = resources.GetString("txtInvoiceAmount.OutputFormat")
        Me.txtInvoiceAmount.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" & _
    "l; text-align: right; ddo-char-set: 0"
        Me.txtInvoiceAmount.SummaryGroup = "ChildIDHeader"
        Me.txtInvoiceAmount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtInvoiceAmount.Tag = ""
        Me.txtInvoiceAmount.Text = "=Sum([Total])"
        Me.txtInvoiceAmount.Top = 0.25!
        Me.txtInvoiceAmount.Width = 1.5!
        '
        'Section2
        '
        Me.Section2.Height = 0.15625!
        Me.Section2.HyperLink = Nothing
        Me.Section2.Left = 0.0!
        Me.Section2.Name = "Section2"
        Me.Section2.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-alig" & _
    "n: left"
        Me.Section2.Tag = ""
        Me.Section2.Text = "Section2"
        Me.Section2.Top = 0.25!
        Me.Section2.Visible = False
        Me.Section2.Width = 0.4791667!
        '
        'chkLastInVoucherSummary
        '
        Me.chkLastInVoucherSummary.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.chkLastInVoucherSummary.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.chkLastInVoucherSummary.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.chkLastInVoucherSummary.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.chkLastInVoucherSummary.DataField = "LastInVoucher"
        Me.chkLastInVoucherSummary.Height = 0.1666667!
        Me.chkLastInVoucherSummary.Left = 2.25!
        Me.chkLastInVoucherSummary.Name = "chkLastInVoucherSummary"
        Me.chkLastInVoucherSummary.Style = ""
        Me.chkLastInVoucherSummary.Tag = ""
        Me.chkLastInVoucherSummary.Text = Nothing
        Me.chkLastInVoucherSummary.Top = 0.25!
        Me.chkLastInVoucherSummary.Visible = False
        Me.chkLastInVoucherSummary.Width = 0.1805556!
        '
        'Label69
        '
        Me.Label69.Height = 0.2083333!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0.5!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label69.Tag = ""
        Me.Label69.Text = "Child ID"
        Me.Label69.Top = 0.04166667!
        Me.Label69.Width = 1.0!
        '
        'Label86
        '
        Me.Label86.Height = 0.2083333!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 1.5!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label86.Tag = ""
        Me.Label86.Text = "Child Name"
        Me.Label86.Top = 0.04166667!
        Me.Label86.Width = 2.0!
        '
        'Label73
        '
        Me.Label73.Height = 0.2083333!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 3.5!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label73.Tag = "DetachedLabel"
        Me.Label73.Text = "Case No."
        Me.Label73.Top = 0.04166667!
        Me.Label73.Width = 1.5!
        '
        'Label117
        '
        Me.Label117.Height = 0.2083333!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 8.5!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label117.Tag = "DetachedLabel"
        Me.Label117.Text = "Invoice Amount"
        Me.Label117.Top = 0.04166667!
        Me.Label117.Width = 1.5!
        '
        'Section1
        '
        Me.Section1.Height = 0.15625!
        Me.Section1.HyperLink = Nothing
        Me.Section1.Left = 0.0!
        Me.Section1.Name = "Section1"
        Me.Section1.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-alig" & _
    "n: left"
        Me.Section1.Tag = ""
        Me.Section1.Text = "Section1"
        Me.Section1.Top = 0.0!
        Me.Section1.Visible = False
        Me.Section1.Width = 0.4791667!
        '
        'Box153
        '
        Me.Box153.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box153.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box153.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box153.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box153.Height = 0.0!
        Me.Box153.Left = 0.5!
        Me.Box153.Name = "Box153"
        Me.Box153.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box153.Tag = ""
        Me.Box153.Top = 0.25!
        Me.Box153.Width = 9.5!
        '
        'PrevChildID
        '
        Me.PrevChildID.DataField = "ChildID"
        Me.PrevChildID.DistinctField = ""
        Me.PrevChildID.Height = 0.2083333!
        Me.PrevChildID.Left = 7.5!
        Me.PrevChildID.Name = "PrevChildID"
        Me.PrevChildID.Style = "background-color: Turquoise; color: Black; font-family: Times New Roman; font-wei" & _
    "ght: bold; text-align: left"
        Me.PrevChildID.SummaryGroup = ""
        Me.PrevChildID.Tag = "Source-ChildID"
        Me.PrevChildID.Text = "ChildID"
        Me.PrevChildID.Top = 0.0!
        Me.PrevChildID.Visible = False
        Me.PrevChildID.Width = 0.8333333!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.CanGrow = False
        Me.ChildIDFooter.Height = 0.0!
        Me.ChildIDFooter.KeepTogether = True
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.CanGrow = False
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text141, Me.Text142, Me.Text143, Me.Label146, Me.Label147, Me.Label148, Me.Box152, Me.Section3, Me.Label87, Me.ProgramName_Label, Me.PaymentStartDate_Label, Me.PaymentUnits_Label, Me.PaymentType_Label, Me.CareTime_Label, Me.RateType_Label, Me.PaymentRate_Label, Me.PaymentTotal_Label, Me.Label95, Me.Box97, Me.Label163, Me.Label171})
        Me.GroupHeader4.DataField = "ChildID"
        Me.GroupHeader4.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader4.Height = 0.6354167!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'Text141
        '
        Me.Text141.DataField = "ChildID"
        Me.Text141.Height = 0.2083333!
        Me.Text141.Left = 0.6666667!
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
        Me.Text142.Left = 1.5!
        Me.Text142.Name = "Text142"
        Me.Text142.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text142.Tag = "Source=ChildName"
        Me.Text142.Text = "=FixName([FirstName],[LastName],2)"
        Me.Text142.Top = 0.2083333!
        Me.Text142.Width = 2.0!
        '
        'Text143
        '
        Me.Text143.DataField = "CaseNumber"
        Me.Text143.Height = 0.2083333!
        Me.Text143.Left = 3.5!
        Me.Text143.Name = "Text143"
        Me.Text143.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    ""
        Me.Text143.Tag = "Source=CaseNo"
        Me.Text143.Text = "CaseNumber"
        Me.Text143.Top = 0.2083333!
        Me.Text143.Width = 1.5!
        '
        'Label146
        '
        Me.Label146.Height = 0.2083333!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 0.5!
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
        Me.Label147.Left = 1.5!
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
        Me.Label148.Left = 3.5!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label148.Tag = "DetachedLabel"
        Me.Label148.Text = "Case No."
        Me.Label148.Top = 0.0!
        Me.Label148.Width = 1.5!
        '
        'Box152
        '
        Me.Box152.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box152.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box152.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box152.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box152.Height = 0.0!
        Me.Box152.Left = 0.5!
        Me.Box152.Name = "Box152"
        Me.Box152.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box152.Tag = ""
        Me.Box152.Top = 0.2083333!
        Me.Box152.Width = 9.5!
        '
        'Section3
        '
        Me.Section3.Height = 0.15625!
        Me.Section3.HyperLink = Nothing
        Me.Section3.Left = 0.0!
        Me.Section3.Name = "Section3"
        Me.Section3.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-alig" & _
    "n: left"
        Me.Section3.Tag = ""
        Me.Section3.Text = "Section3"
        Me.Section3.Top = 0.0!
        Me.Section3.Visible = False
        Me.Section3.Width = 0.4791667!
        '
        'Label87
        '
        Me.Label87.Height = 0.2083333!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 0.083!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal" & _
    "; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label87.Tag = "DetachedLabel"
        Me.Label87.Text = "Prog. ID"
        Me.Label87.Top = 0.417!
        Me.Label87.Width = 0.5833333!
        '
        'ProgramName_Label
        '
        Me.ProgramName_Label.Height = 0.2083333!
        Me.ProgramName_Label.HyperLink = Nothing
        Me.ProgramName_Label.Left = 0.6663336!
        Me.ProgramName_Label.Name = "ProgramName_Label"
        Me.ProgramName_Label.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: norma" & _
    "l; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.ProgramName_Label.Tag = "DetachedLabel"
        Me.ProgramName_Label.Text = "Program Name"
        Me.ProgramName_Label.Top = 0.417!
        Me.ProgramName_Label.Width = 1.166667!
        '
        'PaymentStartDate_Label
        '
        Me.PaymentStartDate_Label.Height = 0.2083333!
        Me.PaymentStartDate_Label.HyperLink = Nothing
        Me.PaymentStartDate_Label.Left = 2.624667!
        Me.PaymentStartDate_Label.Name = "PaymentStartDate_Label"
        Me.PaymentStartDate_Label.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: norma" & _
    "l; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.PaymentStartDate_Label.Tag = "DetachedLabel"
        Me.PaymentStartDate_Label.Text = "Start Date"
        Me.PaymentStartDate_Label.Top = 0.417!
        Me.PaymentStartDate_Label.Width = 0.6645833!
        '
        'PaymentUnits_Label
        '
        Me.PaymentUnits_Label.Height = 0.2083333!
        Me.PaymentUnits_Label.HyperLink = Nothing
        Me.PaymentUnits_Label.Left = 3.958!
        Me.PaymentUnits_Label.Name = "PaymentUnits_Label"
        Me.PaymentUnits_Label.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: norma" & _
    "l; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.PaymentUnits_Label.Tag = "DetachedLabel"
        Me.PaymentUnits_Label.Text = "Pmt Units"
        Me.PaymentUnits_Label.Top = 0.417!
        Me.PaymentUnits_Label.Width = 0.6666667!
        '
        'PaymentType_Label
        '
        Me.PaymentType_Label.Height = 0.2083333!
        Me.PaymentType_Label.HyperLink = Nothing
        Me.PaymentType_Label.Left = 5.458!
        Me.PaymentType_Label.Name = "PaymentType_Label"
        Me.PaymentType_Label.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: norma" & _
    "l; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.PaymentType_Label.Tag = "DetachedLabel"
        Me.PaymentType_Label.Text = "Pmt Type"
        Me.PaymentType_Label.Top = 0.417!
        Me.PaymentType_Label.Width = 0.7916667!
        '
        'CareTime_Label
        '
        Me.CareTime_Label.Height = 0.2083333!
        Me.CareTime_Label.HyperLink = Nothing
        Me.CareTime_Label.Left = 4.624667!
        Me.CareTime_Label.Name = "CareTime_Label"
        Me.CareTime_Label.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: norma" & _
    "l; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.CareTime_Label.Tag = "DetachedLabel"
        Me.CareTime_Label.Text = "Care Time"
        Me.CareTime_Label.Top = 0.417!
        Me.CareTime_Label.Width = 0.8333333!
        '
        'RateType_Label
        '
        Me.RateType_Label.Height = 0.2083333!
        Me.RateType_Label.HyperLink = Nothing
        Me.RateType_Label.Left = 6.249667!
        Me.RateType_Label.Name = "RateType_Label"
        Me.RateType_Label.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: norma" & _
    "l; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.RateType_Label.Tag = "DetachedLabel"
        Me.RateType_Label.Text = "Rate Type"
        Me.RateType_Label.Top = 0.417!
        Me.RateType_Label.Width = 0.7083333!
        '
        'PaymentRate_Label
        '
        Me.PaymentRate_Label.Height = 0.2083333!
        Me.PaymentRate_Label.HyperLink = Nothing
        Me.PaymentRate_Label.Left = 7.837863!
        Me.PaymentRate_Label.Name = "PaymentRate_Label"
        Me.PaymentRate_Label.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: norma" & _
    "l; font-weight: normal; text-align: right; ddo-char-set: 0"
        Me.PaymentRate_Label.Tag = "DetachedLabel"
        Me.PaymentRate_Label.Text = "Pmt Rate"
        Me.PaymentRate_Label.Top = 0.417!
        Me.PaymentRate_Label.Width = 0.5833333!
        '
        'PaymentTotal_Label
        '
        Me.PaymentTotal_Label.Height = 0.2083333!
        Me.PaymentTotal_Label.HyperLink = Nothing
        Me.PaymentTotal_Label.Left = 8.583002!
        Me.PaymentTotal_Label.Name = "PaymentTotal_Label"
        Me.PaymentTotal_Label.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: norma" & _
    "l; font-weight: normal; text-align: right; ddo-char-set: 0"
        Me.PaymentTotal_Label.Tag = "DetachedLabel"
        Me.PaymentTotal_Label.Text = "Payment Amount"
        Me.PaymentTotal_Label.Top = 0.417!
        Me.PaymentTotal_Label.Width = 1.0!
        '
        'Label95
        '
        Me.Label95.Height = 0.2083333!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 3.291333!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: norma" & _
    "l; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.Label95.Tag = "DetachedLabel"
        Me.Label95.Text = "Stop Date"
        Me.Label95.Top = 0.417!
        Me.Label95.Width = 0.6666667!
        '
        'Box97
        '
        Me.Box97.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box97.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box97.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box97.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box97.Height = 0.0!
        Me.Box97.Left = 0.083!
        Me.Box97.Name = "Box97"
        Me.Box97.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box97.Tag = ""
        Me.Box97.Top = 0.6253334!
        Me.Box97.Width = 9.5!
        '
        'Label163
        '
        Me.Label163.Height = 0.2083333!
        Me.Label163.HyperLink = Nothing
        Me.Label163.Left = 1.833!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: norma" & _
    "l; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label163.Tag = "DetachedLabel"
        Me.Label163.Text = "Schedule  ID"
        Me.Label163.Top = 0.417!
        Me.Label163.Width = 0.7916667!
        '
        'Label171
        '
        Me.Label171.Height = 0.2083333!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 6.958002!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: norma" & _
    "l; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label171.Tag = "DetachedLabel"
        Me.Label171.Text = "Control #"
        Me.Label171.Top = 0.417!
        Me.Label171.Width = 0.875!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.CanGrow = False
        Me.GroupFooter4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceTotal, Me.Label149, Me.Section4, Me.Line155})
        Me.GroupFooter4.KeepTogether = True
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'txtInvoiceTotal
        '
        Me.txtInvoiceTotal.DataField = ""
        Me.txtInvoiceTotal.DistinctField = ""
        Me.txtInvoiceTotal.Height = 0.2083333!
        Me.txtInvoiceTotal.Left = 8.5!
        Me.txtInvoiceTotal.Name = "txtInvoiceTotal"
        Me.txtInvoiceTotal.OutputFormat = resources.GetString("txtInvoiceTotal.OutputFormat")
        Me.txtInvoiceTotal.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" & _
    "l; text-align: right; ddo-char-set: 0"
        Me.txtInvoiceTotal.SummaryGroup = "GroupHeader4"
        Me.txtInvoiceTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtInvoiceTotal.Tag = ""
        Me.txtInvoiceTotal.Text = "=Sum([Total])"
        Me.txtInvoiceTotal.Top = 0.04166667!
        Me.txtInvoiceTotal.Width = 1.5!
        '
        'Label149
        '
        Me.Label149.Height = 0.2083333!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 7.0!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label149.Tag = "DetachedLabel"
        Me.Label149.Text = "Invoice Total:"
        Me.Label149.Top = 0.04166667!
        Me.Label149.Width = 1.5!
        '
        'Section4
        '
        Me.Section4.Height = 0.15625!
        Me.Section4.HyperLink = Nothing
        Me.Section4.Left = 0.0!
        Me.Section4.Name = "Section4"
        Me.Section4.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-alig" & _
    "n: left"
        Me.Section4.Tag = ""
        Me.Section4.Text = "Section4"
        Me.Section4.Top = 0.0!
        Me.Section4.Visible = False
        Me.Section4.Width = 0.4791667!
        '
        'Line155
        '
        Me.Line155.Height = 0.0!
        Me.Line155.Left = 7.0!
        Me.Line155.LineWeight = 1.0!
        Me.Line155.Name = "Line155"
        Me.Line155.Tag = ""
        Me.Line155.Top = 0.04166667!
        Me.Line155.Width = 3.0!
        Me.Line155.X1 = 7.0!
        Me.Line155.X2 = 10.0!
        Me.Line155.Y1 = 0.04166667!
        Me.Line155.Y2 = 0.04166667!
        '
        'BatchIDHeader
        '
        Me.BatchIDHeader.DataField = ""
        Me.BatchIDHeader.Height = 0.0!
        Me.BatchIDHeader.Name = "BatchIDHeader"
        '
        'BatchIDFooter
        '
        Me.BatchIDFooter.Height = 0.0!
        Me.BatchIDFooter.Name = "BatchIDFooter"
        Me.BatchIDFooter.Visible = False
        '
        'SortValueProviderIDHeader
        '
        Me.SortValueProviderIDHeader.DataField = ""
        Me.SortValueProviderIDHeader.Height = 0.0!
        Me.SortValueProviderIDHeader.Name = "SortValueProviderIDHeader"
        '
        'SortValueProviderIDFooter
        '
        Me.SortValueProviderIDFooter.Height = 0.0!
        Me.SortValueProviderIDFooter.Name = "SortValueProviderIDFooter"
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
        'txtPayeeID
        '
        Me.txtPayeeID.DataField = "ProviderID"
        Me.txtPayeeID.Height = 0.1875!
        Me.txtPayeeID.Left = 4.292!
        Me.txtPayeeID.Name = "txtPayeeID"
        Me.txtPayeeID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weigh" & _
    "t: bold; text-align: left"
        Me.txtPayeeID.Tag = ""
        Me.txtPayeeID.Text = "ProviderID"
        Me.txtPayeeID.Top = 0.0!
        Me.txtPayeeID.Width = 1.0!
        '
        'PreVoucherReport_ProviderPaymentEntry
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\dataserver.example\Users\Normera\Imported " & _
    "Reports\Imported Reports.mdb"
        OleDBDataSource1.SQL = "Select * From [qrptPreVoucherTS]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = CType(0.5!, Single)
        Me.PageSettings.Margins.Left = CType(0.5!, Single)
        Me.PageSettings.Margins.Right = CType(0.5!, Single)
        Me.PageSettings.Margins.Top = CType(0.5!, Single)
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = CType(11.0!, Single)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperName = "Custom"
        Me.PageSettings.PaperWidth = CType(8.5!, Single)
        Me.PrintWidth = 10.01041!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.BatchIDHeader)
        Me.Sections.Add(Me.PayeeIDHeader)
        Me.Sections.Add(Me.SortValueProviderIDHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.LastNameHeader)
        Me.Sections.Add(Me.FirstNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.FirstNameFooter)
        Me.Sections.Add(Me.LastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.SortValueProviderIDFooter)
        Me.Sections.Add(Me.PayeeIDFooter)
        Me.Sections.Add(Me.BatchIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" & _
            ": 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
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
        CType(Me.chkLastInVoucher, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBlank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.PrevPvID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Section2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLastInVoucherSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Section1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrevChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Section3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramName_Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentStartDate_Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentUnits_Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentType_Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CareTime_Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateType_Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentRate_Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentTotal_Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Section4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayeeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents ProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents StartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents StopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Units As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PaymentType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CareTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents RateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PaymentRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPaymentSum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text164 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtControlNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkLastInVoucher As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line43 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PayeeIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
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
    Private WithEvents PayeeIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtVoucherTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label157 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line158 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label189 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label192 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text193 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label194 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCaseNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtInvoiceAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Section2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents chkLastInVoucherSummary As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label117 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Section1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box153 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Text141 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text142 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text143 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label146 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label147 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label148 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box152 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Section3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter4 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtInvoiceTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label149 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Section4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line155 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents BatchIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents BatchIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortValueProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortValueProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProgramName_Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PaymentStartDate_Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PaymentUnits_Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PaymentType_Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CareTime_Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents RateType_Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PaymentRate_Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PaymentTotal_Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label95 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box97 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label163 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label171 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PrevPvID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PrevChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents txtPayeeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
