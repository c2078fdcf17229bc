<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VoucherReport_NorreZa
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VoucherReport_NorreZa))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentUnits = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text173 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text194 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text142 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text141 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line208 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line209 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChildTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtIdentityID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaxIdentityID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line226 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.txtBatched = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label216 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label217 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label221 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label219 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label223 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Text178 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line180 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtProviderCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.BatchIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtBatchNo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.BatchIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtBatchTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line202 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line203 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PayeeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box98 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtCaseNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblCaseNumber = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label187 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label196 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label146 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label147 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPayee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label186 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PayeeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtVoucherTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line158 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line211 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line212 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line227 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.LastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdentityID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxIdentityID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatched, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCaseNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.ProgramName, Me.PaymentUnits, Me.RateType, Me.PaymentRate, Me.txtPaymentTotal, Me.Text173, Me.Text194, Me.Text142, Me.Text141, Me.Line208, Me.Line209, Me.txtChildTotal, Me.txtIdentityID, Me.txtMaxIdentityID, Me.Line226})
        Me.Detail.Height = 0.3854166!
        Me.Detail.Name = "Detail"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderCount"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: SkyBlue; color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: right"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ProviderCount"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 0.5520833!
        '
        'ProgramName
        '
        Me.ProgramName.DataField = "ProgramCode"
        Me.ProgramName.Height = 0.385!
        Me.ProgramName.Left = 3.5!
        Me.ProgramName.Name = "ProgramName"
        Me.ProgramName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: center; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.ProgramName.Tag = "Source=ProgramName"
        Me.ProgramName.Text = "ProgramCode"
        Me.ProgramName.Top = 0!
        Me.ProgramName.Width = 0.9166667!
        '
        'PaymentUnits
        '
        Me.PaymentUnits.DataField = "Units"
        Me.PaymentUnits.Height = 0.385!
        Me.PaymentUnits.Left = 5.0!
        Me.PaymentUnits.Name = "PaymentUnits"
        Me.PaymentUnits.OutputFormat = resources.GetString("PaymentUnits.OutputFormat")
        Me.PaymentUnits.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: center"
        Me.PaymentUnits.Tag = "Source=PaymentUnits"
        Me.PaymentUnits.Text = "Units"
        Me.PaymentUnits.Top = 0!
        Me.PaymentUnits.Width = 0.4583333!
        '
        'RateType
        '
        Me.RateType.DataField = "RateTypeAbbr"
        Me.RateType.Height = 0.385!
        Me.RateType.Left = 4.458333!
        Me.RateType.Name = "RateType"
        Me.RateType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: center"
        Me.RateType.Tag = "Source=RateType"
        Me.RateType.Text = "RateTypeAbbr"
        Me.RateType.Top = 0!
        Me.RateType.Width = 0.4583333!
        '
        'PaymentRate
        '
        Me.PaymentRate.DataField = "Rate"
        Me.PaymentRate.Height = 0.385!
        Me.PaymentRate.Left = 5.583333!
        Me.PaymentRate.Name = "PaymentRate"
        Me.PaymentRate.OutputFormat = resources.GetString("PaymentRate.OutputFormat")
        Me.PaymentRate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.PaymentRate.Tag = "Source=PaymentRate"
        Me.PaymentRate.Text = "Rate"
        Me.PaymentRate.Top = 0!
        Me.PaymentRate.Width = 0.5833333!
        '
        'txtPaymentTotal
        '
        Me.txtPaymentTotal.DataField = "Total"
        Me.txtPaymentTotal.Height = 0.385!
        Me.txtPaymentTotal.Left = 6.166667!
        Me.txtPaymentTotal.Name = "txtPaymentTotal"
        Me.txtPaymentTotal.OutputFormat = resources.GetString("txtPaymentTotal.OutputFormat")
        Me.txtPaymentTotal.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
        Me.txtPaymentTotal.Tag = "Source=PaymentTotal"
        Me.txtPaymentTotal.Text = "Total"
        Me.txtPaymentTotal.Top = 0!
        Me.txtPaymentTotal.Width = 0.75!
        '
        'Text173
        '
        Me.Text173.DataField = "ScheduleID"
        Me.Text173.Height = 0.385!
        Me.Text173.Left = 2.25!
        Me.Text173.Name = "Text173"
        Me.Text173.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Text173.Tag = "Source=ProgramID"
        Me.Text173.Text = "ScheduleID"
        Me.Text173.Top = 0!
        Me.Text173.Width = 0.708333!
        '
        'Text194
        '
        Me.Text194.DataField = "VoucherMonth"
        Me.Text194.Height = 0.385!
        Me.Text194.Left = 2.958333!
        Me.Text194.Name = "Text194"
        Me.Text194.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: center; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text194.Tag = ""
        Me.Text194.Text = "VoucherMonth"
        Me.Text194.Top = 0!
        Me.Text194.Width = 0.5416667!
        '
        'Text142
        '
        Me.Text142.DataField = "ChildName"
        Me.Text142.Height = 0.385!
        Me.Text142.Left = 0.04166667!
        Me.Text142.Name = "Text142"
        Me.Text142.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text142.Tag = "Source=ChildName"
        Me.Text142.Text = "=[FirstName] & "" "" & [LastName]"
        Me.Text142.Top = 0!
        Me.Text142.Width = 1.625!
        '
        'Text141
        '
        Me.Text141.DataField = "ChildID"
        Me.Text141.Height = 0.385!
        Me.Text141.Left = 1.666667!
        Me.Text141.Name = "Text141"
        Me.Text141.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text141.Tag = "Source-ChildID"
        Me.Text141.Text = "ChildID"
        Me.Text141.Top = 0!
        Me.Text141.Width = 0.583333!
        '
        'Line208
        '
        Me.Line208.Height = 0.385!
        Me.Line208.Left = 0!
        Me.Line208.LineWeight = 0!
        Me.Line208.Name = "Line208"
        Me.Line208.Tag = ""
        Me.Line208.Top = 0!
        Me.Line208.Width = 0!
        Me.Line208.X1 = 0!
        Me.Line208.X2 = 0!
        Me.Line208.Y1 = 0!
        Me.Line208.Y2 = 0.385!
        '
        'Line209
        '
        Me.Line209.Height = 0.385!
        Me.Line209.Left = 7.916667!
        Me.Line209.LineWeight = 0!
        Me.Line209.Name = "Line209"
        Me.Line209.Tag = ""
        Me.Line209.Top = 0!
        Me.Line209.Width = 0.0003328323!
        Me.Line209.X1 = 7.916667!
        Me.Line209.X2 = 7.917!
        Me.Line209.Y1 = 0!
        Me.Line209.Y2 = 0.385!
        '
        'txtChildTotal
        '
        Me.txtChildTotal.DataField = "Total"
        Me.txtChildTotal.Height = 0.385!
        Me.txtChildTotal.Left = 7.0!
        Me.txtChildTotal.Name = "txtChildTotal"
        Me.txtChildTotal.OutputFormat = resources.GetString("txtChildTotal.OutputFormat")
        Me.txtChildTotal.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
        Me.txtChildTotal.Tag = "Source=PaymentTotal"
        Me.txtChildTotal.Text = "Total"
        Me.txtChildTotal.Top = 0!
        Me.txtChildTotal.Width = 0.875!
        '
        'txtIdentityID
        '
        Me.txtIdentityID.DataField = "IdentityID"
        Me.txtIdentityID.Height = 0.1666667!
        Me.txtIdentityID.Left = 6.916667!
        Me.txtIdentityID.Name = "txtIdentityID"
        Me.txtIdentityID.Style = "background-color: Yellow; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtIdentityID.Tag = ""
        Me.txtIdentityID.Text = "IdentityID"
        Me.txtIdentityID.Top = 0!
        Me.txtIdentityID.Visible = False
        Me.txtIdentityID.Width = 0.2083333!
        '
        'txtMaxIdentityID
        '
        Me.txtMaxIdentityID.DataField = "MaxIdentityID"
        Me.txtMaxIdentityID.Height = 0.1666667!
        Me.txtMaxIdentityID.Left = 7.125!
        Me.txtMaxIdentityID.Name = "txtMaxIdentityID"
        Me.txtMaxIdentityID.Style = "background-color: Yellow; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtMaxIdentityID.Tag = ""
        Me.txtMaxIdentityID.Text = "MaxIdentityID"
        Me.txtMaxIdentityID.Top = 0!
        Me.txtMaxIdentityID.Visible = False
        Me.txtMaxIdentityID.Width = 0.1666667!
        '
        'Line226
        '
        Me.Line226.Height = 0.385!
        Me.Line226.Left = 4.458!
        Me.Line226.LineWeight = 0!
        Me.Line226.Name = "Line226"
        Me.Line226.Tag = ""
        Me.Line226.Top = 0!
        Me.Line226.Width = 0.0003328323!
        Me.Line226.X1 = 4.458333!
        Me.Line226.X2 = 4.458!
        Me.Line226.Y1 = 0!
        Me.Line226.Y2 = 0.385!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBatched, Me.ReportInfo1, Me.ReportInfo2})
        Me.PageFooter.Height = 0.2083334!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtBatched
        '
        Me.txtBatched.DataField = "BatchDate"
        Me.txtBatched.Height = 0.1666667!
        Me.txtBatched.Left = 3.0!
        Me.txtBatched.Name = "txtBatched"
        Me.txtBatched.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtBatched.Tag = ""
        Me.txtBatched.Text = "=""Batched "" & [BatchDate]"
        Me.txtBatched.Top = 0.04166667!
        Me.txtBatched.Width = 2.0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; font-weight: normal"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 1.917!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.792!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label28, Me.Label216, Me.Label217, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.Label221, Me.Label219, Me.Label223})
        Me.ReportHeader.Height = 0.8959!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label28
        '
        Me.Label28.Height = 0.2916667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.04166667!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 16pt; font-weight: bold; text-align: center"
        Me.Label28.Tag = ""
        Me.Label28.Text = "VOUCHER/BATCH REPORT"
        Me.Label28.Top = 0!
        Me.Label28.Width = 7.875!
        '
        'Label216
        '
        Me.Label216.Height = 0.1875!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 0.04166667!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label216.Tag = ""
        Me.Label216.Text = "Program ___________________"
        Me.Label216.Top = 0.4166667!
        Me.Label216.Width = 1.958333!
        '
        'Label217
        '
        Me.Label217.Height = 0.1875!
        Me.Label217.HyperLink = Nothing
        Me.Label217.Left = 6.041667!
        Me.Label217.Name = "Label217"
        Me.Label217.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label217.Tag = ""
        Me.Label217.Text = "MO/YR ________/________"
        Me.Label217.Top = 0.2916667!
        Me.Label217.Width = 1.875!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 6.0417!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 0.5!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 6.7083!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 0.5!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 7.375!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 0.5!
        Me.CheckBox3.Width = 0.1806!
        '
        'Label221
        '
        Me.Label221.Height = 0.125!
        Me.Label221.HyperLink = Nothing
        Me.Label221.Left = 6.868055!
        Me.Label221.Name = "Label221"
        Me.Label221.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label221.Tag = ""
        Me.Label221.Text = "2nd Run"
        Me.Label221.Top = 0.5!
        Me.Label221.Width = 0.4270833!
        '
        'Label219
        '
        Me.Label219.Height = 0.125!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 6.201389!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label219.Tag = ""
        Me.Label219.Text = "1st Run"
        Me.Label219.Top = 0.5!
        Me.Label219.Width = 0.4270833!
        '
        'Label223
        '
        Me.Label223.Height = 0.125!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 7.534722!
        Me.Label223.Name = "Label223"
        Me.Label223.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label223.Tag = ""
        Me.Label223.Text = "3rd Run"
        Me.Label223.Top = 0.5!
        Me.Label223.Width = 0.3854167!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text178, Me.Label179, Me.Line180, Me.txtProviderCount, Me.Label210})
        Me.ReportFooter.Height = 0.3333333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Text178
        '
        Me.Text178.DataField = "Total"
        Me.Text178.Height = 0.2083333!
        Me.Text178.Left = 6.416667!
        Me.Text178.Name = "Text178"
        Me.Text178.OutputFormat = resources.GetString("Text178.OutputFormat")
        Me.Text178.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal; text-align: right"
        Me.Text178.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text178.Tag = "Source=PaymentTotal"
        Me.Text178.Text = "=Sum([Total])"
        Me.Text178.Top = 0.125!
        Me.Text178.Width = 1.416667!
        '
        'Label179
        '
        Me.Label179.Height = 0.2083333!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 5.375!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label179.Tag = ""
        Me.Label179.Text = "Grand Total:"
        Me.Label179.Top = 0.125!
        Me.Label179.Width = 1.041667!
        '
        'Line180
        '
        Me.Line180.Height = 0!
        Me.Line180.Left = 3.708333!
        Me.Line180.LineWeight = 3.0!
        Me.Line180.Name = "Line180"
        Me.Line180.Tag = ""
        Me.Line180.Top = 0.08333334!
        Me.Line180.Width = 4.21875!
        Me.Line180.X1 = 3.708333!
        Me.Line180.X2 = 7.927083!
        Me.Line180.Y1 = 0.08333334!
        Me.Line180.Y2 = 0.08333334!
        '
        'txtProviderCount
        '
        Me.txtProviderCount.DataField = "ProviderCount"
        Me.txtProviderCount.Height = 0.2083333!
        Me.txtProviderCount.Left = 4.739583!
        Me.txtProviderCount.Name = "txtProviderCount"
        Me.txtProviderCount.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal; text-align: right"
        Me.txtProviderCount.Tag = ""
        Me.txtProviderCount.Text = "ProviderCount"
        Me.txtProviderCount.Top = 0.125!
        Me.txtProviderCount.Width = 0.5520833!
        '
        'Label210
        '
        Me.Label210.Height = 0.2083333!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 3.708333!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label210.Tag = ""
        Me.Label210.Text = "Provider Count:"
        Me.Label210.Top = 0.125!
        Me.Label210.Width = 1.03125!
        '
        'BatchIDHeader
        '
        Me.BatchIDHeader.BackColor = System.Drawing.Color.White
        Me.BatchIDHeader.CanGrow = False
        Me.BatchIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBatchNo, Me.Label78})
        Me.BatchIDHeader.DataField = "BatchID"
        Me.BatchIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.BatchIDHeader.Name = "BatchIDHeader"
        '
        'txtBatchNo
        '
        Me.txtBatchNo.DataField = "BatchID"
        Me.txtBatchNo.Height = 0.2083333!
        Me.txtBatchNo.Left = 0.6666667!
        Me.txtBatchNo.Name = "txtBatchNo"
        Me.txtBatchNo.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtBatchNo.Tag = "Source=BatchID"
        Me.txtBatchNo.Text = "BatchID"
        Me.txtBatchNo.Top = 0.04166667!
        Me.txtBatchNo.Width = 1.0!
        '
        'Label78
        '
        Me.Label78.Height = 0.2083333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 0.04166667!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label78.Tag = ""
        Me.Label78.Text = "Batch No:"
        Me.Label78.Top = 0.04166667!
        Me.Label78.Width = 0.65!
        '
        'BatchIDFooter
        '
        Me.BatchIDFooter.BackColor = System.Drawing.Color.White
        Me.BatchIDFooter.CanGrow = False
        Me.BatchIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBatchTotal, Me.Label82, Me.Line202, Me.Line203})
        Me.BatchIDFooter.Height = 0.3333333!
        Me.BatchIDFooter.Name = "BatchIDFooter"
        '
        'txtBatchTotal
        '
        Me.txtBatchTotal.DataField = "Total"
        Me.txtBatchTotal.Height = 0.2083333!
        Me.txtBatchTotal.Left = 6.416667!
        Me.txtBatchTotal.Name = "txtBatchTotal"
        Me.txtBatchTotal.OutputFormat = resources.GetString("txtBatchTotal.OutputFormat")
        Me.txtBatchTotal.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal; text-align: right"
        Me.txtBatchTotal.SummaryGroup = "BatchIDHeader"
        Me.txtBatchTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtBatchTotal.Tag = "Source=PaymentTotal"
        Me.txtBatchTotal.Text = "=Sum([Total])"
        Me.txtBatchTotal.Top = 0.125!
        Me.txtBatchTotal.Width = 1.416667!
        '
        'Label82
        '
        Me.Label82.Height = 0.2083333!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 1.916667!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label82.Tag = ""
        Me.Label82.Text = " Batch Total:"
        Me.Label82.Top = 0.125!
        Me.Label82.Width = 4.5!
        '
        'Line202
        '
        Me.Line202.Height = 0!
        Me.Line202.Left = 5.625!
        Me.Line202.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line202.LineWeight = 0!
        Me.Line202.Name = "Line202"
        Me.Line202.Tag = ""
        Me.Line202.Top = 0.04166667!
        Me.Line202.Width = 2.239583!
        Me.Line202.X1 = 5.625!
        Me.Line202.X2 = 7.864583!
        Me.Line202.Y1 = 0.04166667!
        Me.Line202.Y2 = 0.04166667!
        '
        'Line203
        '
        Me.Line203.Height = 0!
        Me.Line203.Left = 5.625!
        Me.Line203.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line203.LineWeight = 0!
        Me.Line203.Name = "Line203"
        Me.Line203.Tag = ""
        Me.Line203.Top = 0.08333334!
        Me.Line203.Width = 2.239583!
        Me.Line203.X1 = 5.625!
        Me.Line203.X2 = 7.864583!
        Me.Line203.Y1 = 0.08333334!
        Me.Line203.Y2 = 0.08333334!
        '
        'PayeeHeader
        '
        Me.PayeeHeader.BackColor = System.Drawing.Color.White
        Me.PayeeHeader.CanGrow = False
        Me.PayeeHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box98, Me.txtCaseNumber, Me.lblCaseNumber, Me.txtFamilyID, Me.txtProviderID, Me.Label89, Me.txtProviderAPID, Me.lblProviderAPID, Me.Label187, Me.Label196, Me.Label146, Me.Label147, Me.Label176, Me.Label172, Me.txtPayee, Me.Label186, Me.CheckBox4, Me.CheckBox5, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Line1, Me.Line2, Me.Line3, Me.Line5})
        Me.PayeeHeader.DataField = "Payee"
        Me.PayeeHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.PayeeHeader.Height = 0.4583333!
        Me.PayeeHeader.KeepTogether = True
        Me.PayeeHeader.Name = "PayeeHeader"
        '
        'Box98
        '
        Me.Box98.BackColor = System.Drawing.Color.Silver
        Me.Box98.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box98.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box98.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box98.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box98.Height = 0.2083333!
        Me.Box98.Left = 0!
        Me.Box98.Name = "Box98"
        Me.Box98.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box98.Tag = ""
        Me.Box98.Top = 0!
        Me.Box98.Width = 7.916667!
        '
        'txtCaseNumber
        '
        Me.txtCaseNumber.DataField = "CaseNumber"
        Me.txtCaseNumber.Height = 0.1875!
        Me.txtCaseNumber.Left = 6.770833!
        Me.txtCaseNumber.Name = "txtCaseNumber"
        Me.txtCaseNumber.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtCaseNumber.Tag = "Source=ProviderAPID"
        Me.txtCaseNumber.Text = "CaseNumber"
        Me.txtCaseNumber.Top = 0.01041667!
        Me.txtCaseNumber.Width = 1.125!
        '
        'lblCaseNumber
        '
        Me.lblCaseNumber.Height = 0.1875!
        Me.lblCaseNumber.HyperLink = Nothing
        Me.lblCaseNumber.Left = 6.020833!
        Me.lblCaseNumber.Name = "lblCaseNumber"
        Me.lblCaseNumber.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.lblCaseNumber.Tag = "DetachedLabel"
        Me.lblCaseNumber.Text = "Case #:"
        Me.lblCaseNumber.Top = 0.01041667!
        Me.lblCaseNumber.Width = 0.7083333!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1875!
        Me.txtFamilyID.Left = 5.1875!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.01041667!
        Me.txtFamilyID.Visible = False
        Me.txtFamilyID.Width = 0.8333333!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.1875!
        Me.txtProviderID.Left = 5.1875!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 0.01041667!
        Me.txtProviderID.Visible = False
        Me.txtProviderID.Width = 0.8333333!
        '
        'Label89
        '
        Me.Label89.Height = 0.1875!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.01041667!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label89.Tag = ""
        Me.Label89.Text = "Payee:"
        Me.Label89.Top = 0.01041667!
        Me.Label89.Width = 0.71875!
        '
        'txtProviderAPID
        '
        Me.txtProviderAPID.DataField = "ProviderAPID"
        Me.txtProviderAPID.Height = 0.1875!
        Me.txtProviderAPID.Left = 6.78125!
        Me.txtProviderAPID.Name = "txtProviderAPID"
        Me.txtProviderAPID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtProviderAPID.Tag = "Source=ProviderAPID"
        Me.txtProviderAPID.Text = "ProviderAPID"
        Me.txtProviderAPID.Top = 0.01041667!
        Me.txtProviderAPID.Width = 1.125!
        '
        'lblProviderAPID
        '
        Me.lblProviderAPID.Height = 0.1875!
        Me.lblProviderAPID.HyperLink = Nothing
        Me.lblProviderAPID.Left = 6.03125!
        Me.lblProviderAPID.Name = "lblProviderAPID"
        Me.lblProviderAPID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.lblProviderAPID.Tag = "DetachedLabel"
        Me.lblProviderAPID.Text = "Prov. APID:"
        Me.lblProviderAPID.Top = 0.01041667!
        Me.lblProviderAPID.Width = 0.75!
        '
        'Label187
        '
        Me.Label187.Height = 0.1875!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 3.479167!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label187.Tag = ""
        Me.Label187.Text = "Family Payee:"
        Me.Label187.Top = 0.01041667!
        Me.Label187.Width = 0.8333333!
        '
        'Label196
        '
        Me.Label196.Height = 0.1875!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 4.583333!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label196.Tag = ""
        Me.Label196.Text = "Payee ID:"
        Me.Label196.Top = 0.01041667!
        Me.Label196.Width = 0.59375!
        '
        'Label146
        '
        Me.Label146.Height = 0.2083333!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 1.666667!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label146.Tag = ""
        Me.Label146.Text = "Child ID"
        Me.Label146.Top = 0.25!
        Me.Label146.Width = 0.6666667!
        '
        'Label147
        '
        Me.Label147.DataField = "ChildName"
        Me.Label147.Height = 0.2083333!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 0.042!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center; white-space: nowrap"
        Me.Label147.Tag = ""
        Me.Label147.Text = "Child"
        Me.Label147.Top = 0.25!
        Me.Label147.Width = 1.625!
        '
        'Label176
        '
        Me.Label176.Height = 0.2083333!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 2.958333!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label176.Tag = ""
        Me.Label176.Text = "Month"
        Me.Label176.Top = 0.25!
        Me.Label176.Width = 0.5416667!
        '
        'Label172
        '
        Me.Label172.Height = 0.2083333!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 2.333333!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label172.Tag = "DetachedLabel"
        Me.Label172.Text = "Sch.  ID"
        Me.Label172.Top = 0.25!
        Me.Label172.Width = 0.625!
        '
        'txtPayee
        '
        Me.txtPayee.DataField = "Payee"
        Me.txtPayee.Height = 0.1875!
        Me.txtPayee.Left = 0.46875!
        Me.txtPayee.Name = "txtPayee"
        Me.txtPayee.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtPayee.Tag = "Source=ProviderId"
        Me.txtPayee.Text = "Payee"
        Me.txtPayee.Top = 0.01041667!
        Me.txtPayee.Width = 1.78125!
        '
        'Label186
        '
        Me.Label186.Height = 0.1875!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 2.239583!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label186.Tag = ""
        Me.Label186.Text = "Provider Payee:"
        Me.Label186.Top = 0.01041667!
        Me.Label186.Width = 0.9583333!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "PayProvider"
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 3.198!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = "background-color: White"
        Me.CheckBox4.Text = "CheckBox1"
        Me.CheckBox4.Top = 0.01!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "PayFamily"
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 4.319!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = "background-color: White"
        Me.CheckBox5.Text = "CheckBox1"
        Me.CheckBox5.Top = 0.01!
        Me.CheckBox5.Width = 0.1806!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.5!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "ProgramCode"
        Me.Label1.Top = 0.25!
        Me.Label1.Width = 0.9167!
        '
        'Label2
        '
        Me.Label2.Height = 0.2083!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.4583!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Type"
        Me.Label2.Top = 0.25!
        Me.Label2.Width = 0.4583!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Units"
        Me.Label3.Top = 0.25!
        Me.Label3.Width = 0.4583!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 5.5!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "x"
        Me.Label4.Top = 0.25!
        Me.Label4.Width = 0.125!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.5833!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Rate"
        Me.Label5.Top = 0.25!
        Me.Label5.Width = 0.5833!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.1354!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "="
        Me.Label6.Top = 0.25!
        Me.Label6.Width = 0.1354!
        '
        'Label7
        '
        Me.Label7.Height = 0.2083!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.25!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Amount"
        Me.Label7.Top = 0.25!
        Me.Label7.Width = 0.6667!
        '
        'Label8
        '
        Me.Label8.Height = 0.2083!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 7.0833!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Child Total"
        Me.Label8.Top = 0.25!
        Me.Label8.Width = 0.7917!
        '
        'Line1
        '
        Me.Line1.Height = 0.208!
        Me.Line1.Left = 7.9167!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.25!
        Me.Line1.Width = 0!
        Me.Line1.X1 = 7.9167!
        Me.Line1.X2 = 7.9167!
        Me.Line1.Y1 = 0.25!
        Me.Line1.Y2 = 0.458!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.25!
        Me.Line2.Width = 7.917!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.917!
        Me.Line2.Y1 = 0.25!
        Me.Line2.Y2 = 0.25!
        '
        'Line3
        '
        Me.Line3.Height = 0.21!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.25!
        Me.Line3.Width = 0!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 0!
        Me.Line3.Y1 = 0.25!
        Me.Line3.Y2 = 0.46!
        '
        'Line5
        '
        Me.Line5.Height = 0.21!
        Me.Line5.Left = 4.4583!
        Me.Line5.LineWeight = 0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.25!
        Me.Line5.Width = 0!
        Me.Line5.X1 = 4.4583!
        Me.Line5.X2 = 4.4583!
        Me.Line5.Y1 = 0.25!
        Me.Line5.Y2 = 0.46!
        '
        'PayeeFooter
        '
        Me.PayeeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtVoucherTotal, Me.Line158, Me.Label192, Me.Line211, Me.Line212, Me.Line227, Me.Line4})
        Me.PayeeFooter.Height = 0.4167!
        Me.PayeeFooter.Name = "PayeeFooter"
        '
        'txtVoucherTotal
        '
        Me.txtVoucherTotal.DataField = "Total"
        Me.txtVoucherTotal.Height = 0.2083333!
        Me.txtVoucherTotal.Left = 6.416667!
        Me.txtVoucherTotal.Name = "txtVoucherTotal"
        Me.txtVoucherTotal.OutputFormat = resources.GetString("txtVoucherTotal.OutputFormat")
        Me.txtVoucherTotal.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
        Me.txtVoucherTotal.SummaryGroup = "PayeeHeader"
        Me.txtVoucherTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtVoucherTotal.Tag = "Source=CaseNo"
        Me.txtVoucherTotal.Text = "=Sum([Total])"
        Me.txtVoucherTotal.Top = 0.08333334!
        Me.txtVoucherTotal.Width = 1.416667!
        '
        'Line158
        '
        Me.Line158.Height = 0!
        Me.Line158.Left = 5.625!
        Me.Line158.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line158.LineWeight = 0!
        Me.Line158.Name = "Line158"
        Me.Line158.Tag = ""
        Me.Line158.Top = 0.04166668!
        Me.Line158.Width = 2.239583!
        Me.Line158.X1 = 5.625!
        Me.Line158.X2 = 7.864583!
        Me.Line158.Y1 = 0.04166668!
        Me.Line158.Y2 = 0.04166668!
        '
        'Label192
        '
        Me.Label192.Height = 0.2083333!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 4.5!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label192.Tag = ""
        Me.Label192.Text = " Total Paid:"
        Me.Label192.Top = 0.08333334!
        Me.Label192.Width = 1.916667!
        '
        'Line211
        '
        Me.Line211.Height = 0.2916667!
        Me.Line211.Left = 7.916667!
        Me.Line211.LineWeight = 0!
        Me.Line211.Name = "Line211"
        Me.Line211.Tag = ""
        Me.Line211.Top = 0!
        Me.Line211.Width = 0!
        Me.Line211.X1 = 7.916667!
        Me.Line211.X2 = 7.916667!
        Me.Line211.Y1 = 0!
        Me.Line211.Y2 = 0.2916667!
        '
        'Line212
        '
        Me.Line212.Height = 0!
        Me.Line212.Left = 0!
        Me.Line212.LineWeight = 0!
        Me.Line212.Name = "Line212"
        Me.Line212.Tag = ""
        Me.Line212.Top = 0.2916667!
        Me.Line212.Width = 7.916667!
        Me.Line212.X1 = 0!
        Me.Line212.X2 = 7.916667!
        Me.Line212.Y1 = 0.2916667!
        Me.Line212.Y2 = 0.2916667!
        '
        'Line227
        '
        Me.Line227.Height = 0.2916667!
        Me.Line227.Left = 4.458333!
        Me.Line227.LineWeight = 0!
        Me.Line227.Name = "Line227"
        Me.Line227.Tag = ""
        Me.Line227.Top = 0!
        Me.Line227.Width = 0!
        Me.Line227.X1 = 4.458333!
        Me.Line227.X2 = 4.458333!
        Me.Line227.Y1 = 0!
        Me.Line227.Y2 = 0.2916667!
        '
        'Line4
        '
        Me.Line4.Height = 0.292!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0!
        Me.Line4.Width = 0!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 0!
        Me.Line4.Y1 = 0!
        Me.Line4.Y2 = 0.292!
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        Me.ChildIDHeader.Visible = False
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        Me.ChildIDFooter.Visible = False
        '
        'LastNameHeader
        '
        Me.LastNameHeader.DataField = "LastName"
        Me.LastNameHeader.Height = 0!
        Me.LastNameHeader.Name = "LastNameHeader"
        '
        'LastNameFooter
        '
        Me.LastNameFooter.Height = 0!
        Me.LastNameFooter.Name = "LastNameFooter"
        '
        'FirstNameHeader
        '
        Me.FirstNameHeader.DataField = "FirstName"
        Me.FirstNameHeader.Height = 0!
        Me.FirstNameHeader.Name = "FirstNameHeader"
        '
        'FirstNameFooter
        '
        Me.FirstNameFooter.Height = 0!
        Me.FirstNameFooter.Name = "FirstNameFooter"
        '
        'VoucherReport_NorreZa
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptVoucher4CsVelvora]"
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
        Me.Sections.Add(Me.BatchIDHeader)
        Me.Sections.Add(Me.PayeeHeader)
        Me.Sections.Add(Me.LastNameHeader)
        Me.Sections.Add(Me.FirstNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.FirstNameFooter)
        Me.Sections.Add(Me.LastNameFooter)
        Me.Sections.Add(Me.PayeeFooter)
        Me.Sections.Add(Me.BatchIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdentityID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxIdentityID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatched, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCaseNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents ProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentUnits As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents RateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPaymentTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text173 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text194 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text142 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text141 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line208 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line209 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtChildTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtIdentityID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtMaxIdentityID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line226 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label216 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label217 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label219 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label221 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label223 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Text178 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label179 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line180 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtProviderCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtBatched As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents BatchIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents txtBatchNo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents BatchIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents txtBatchTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line202 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line203 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PayeeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Box98 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtCaseNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblCaseNumber As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPayee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProviderAPID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblProviderAPID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label186 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label187 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label196 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label146 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label147 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label176 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PayeeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents txtVoucherTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line158 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label192 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line211 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line212 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line227 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
