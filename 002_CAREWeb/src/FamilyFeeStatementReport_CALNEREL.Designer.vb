<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FamilyFeeStatementReport_CALNEREL

    Inherits GrapeCity.ActiveReports.SectionReport
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyFeeStatementReport_CALNEREL))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStatementPeriod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtInvoiceID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtInvoiceDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCredit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBalance = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrior = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCurrent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFeeStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFeeStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAccount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildNames = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text130 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Block = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtComments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTotalDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblAmountDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCurrentDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPaymentDueDateIDF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalAmountDueIDF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentPlanHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PaymentPlanFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildNames, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentDueDateIDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalAmountDueIDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label73, Me.txtStartDate, Me.txtStopDate, Me.Label6, Me.txtStatementPeriod, Me.txtDate, Me.ReportInfo1})
        Me.PageHeader.Height = 0.625!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label73
        '
        Me.Label73.Height = 0.4166667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.0!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Navy; font-family: Times New Roman; font-size: 24pt; font-style: normal; f" &
    "ont-weight: bold; text-align: center"
        Me.Label73.Tag = ""
        Me.Label73.Text = "Parent Fee Statement"
        Me.Label73.Top = 0.0!
        Me.Label73.Width = 7.385417!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StatementStart"
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 0.4166667!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weigh" &
    "t: bold; text-align: center"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StatementStart"
        Me.txtStartDate.Top = 0.08333334!
        Me.txtStartDate.Visible = False
        Me.txtStartDate.Width = 0.5833333!
        '
        'txtStopDate
        '
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 1.208333!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weigh" &
    "t: bold; text-align: center"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "=[Forms]![frmFamilyFeeHistory]![txtStopDate]"
        Me.txtStopDate.Top = 0.375!
        Me.txtStopDate.Visible = False
        Me.txtStopDate.Width = 0.5833333!
        '
        'Label6
        '
        Me.Label6.Height = 0.15625!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.666667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Statement Date:"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.9583333!
        '
        'txtStatementPeriod
        '
        Me.txtStatementPeriod.DataField = "StatementPeriod"
        Me.txtStatementPeriod.Height = 0.2083333!
        Me.txtStatementPeriod.Left = 0.0!
        Me.txtStatementPeriod.Name = "txtStatementPeriod"
        Me.txtStatementPeriod.Style = "background-color: White; color: #333399; font-size: 12pt; font-style: normal; fo" &
    "nt-weight: bold; text-align: center; ddo-char-set: 0"
        Me.txtStatementPeriod.Tag = ""
        Me.txtStatementPeriod.Text = "=""From "" & [StatementStart] & "" To "" & [StatementStop]"
        Me.txtStatementPeriod.Top = 0.4166667!
        Me.txtStatementPeriod.Width = 7.395833!
        '
        'txtDate
        '
        Me.txtDate.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.txtDate.Height = 0.1667!
        Me.txtDate.Left = 6.666999!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Style = "font-size: 8pt"
        Me.txtDate.Top = 0.0!
        Me.txtDate.Width = 0.7083!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Page {PageNumber} "
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 6.718!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8pt"
        Me.ReportInfo1.SummaryGroup = "FamilyIDHeader"
        Me.ReportInfo1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo1.Top = 0.156!
        Me.ReportInfo1.Width = 0.6570001!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceID, Me.txtInvoiceDate, Me.txtDescription, Me.txtCharges, Me.txtCredit, Me.txtBalance, Me.txtPrior, Me.txtCurrent, Me.txtTotal, Me.txtFeeStartDate, Me.txtFeeStopDate})
        Me.Detail.Height = 0.2604166!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtInvoiceID
        '
        Me.txtInvoiceID.DataField = "InvoiceID"
        Me.txtInvoiceID.Height = 0.1979167!
        Me.txtInvoiceID.Left = 0.0!
        Me.txtInvoiceID.Name = "txtInvoiceID"
        Me.txtInvoiceID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtInvoiceID.Tag = ""
        Me.txtInvoiceID.Text = "InvoiceID"
        Me.txtInvoiceID.Top = 0.0!
        Me.txtInvoiceID.Width = 0.8333333!
        '
        'txtInvoiceDate
        '
        Me.txtInvoiceDate.DataField = "InvoiceDateChar"
        Me.txtInvoiceDate.Height = 0.1979167!
        Me.txtInvoiceDate.Left = 0.875!
        Me.txtInvoiceDate.Name = "txtInvoiceDate"
        Me.txtInvoiceDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: center"
        Me.txtInvoiceDate.Tag = ""
        Me.txtInvoiceDate.Text = "InvoiceDateChar"
        Me.txtInvoiceDate.Top = 0.0!
        Me.txtInvoiceDate.Width = 0.625!
        '
        'txtDescription
        '
        Me.txtDescription.DataField = "Description"
        Me.txtDescription.Height = 0.1979167!
        Me.txtDescription.Left = 1.541667!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtDescription.Tag = ""
        Me.txtDescription.Text = "Description"
        Me.txtDescription.Top = 0.0!
        Me.txtDescription.Width = 2.791667!
        '
        'txtCharges
        '
        Me.txtCharges.DataField = "Charges"
        Me.txtCharges.Height = 0.1979167!
        Me.txtCharges.Left = 4.375!
        Me.txtCharges.Name = "txtCharges"
        Me.txtCharges.OutputFormat = resources.GetString("txtCharges.OutputFormat")
        Me.txtCharges.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right"
        Me.txtCharges.Tag = ""
        Me.txtCharges.Text = "Charges"
        Me.txtCharges.Top = 0.0!
        Me.txtCharges.Width = 0.9166667!
        '
        'txtCredit
        '
        Me.txtCredit.DataField = "Credit"
        Me.txtCredit.Height = 0.1979167!
        Me.txtCredit.Left = 5.416667!
        Me.txtCredit.Name = "txtCredit"
        Me.txtCredit.OutputFormat = resources.GetString("txtCredit.OutputFormat")
        Me.txtCredit.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right"
        Me.txtCredit.Tag = ""
        Me.txtCredit.Text = "Credit"
        Me.txtCredit.Top = 0.0!
        Me.txtCredit.Width = 0.9166667!
        '
        'txtBalance
        '
        Me.txtBalance.DataField = "Balance"
        Me.txtBalance.Height = 0.1979167!
        Me.txtBalance.Left = 6.416667!
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.OutputFormat = resources.GetString("txtBalance.OutputFormat")
        Me.txtBalance.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right"
        Me.txtBalance.SummaryGroup = "FamilyIDHeader"
        Me.txtBalance.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtBalance.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtBalance.Tag = ""
        Me.txtBalance.Text = "Balance"
        Me.txtBalance.Top = 0.0!
        Me.txtBalance.Width = 0.8958333!
        '
        'txtPrior
        '
        Me.txtPrior.DataField = "PriorCharges"
        Me.txtPrior.Height = 0.1979167!
        Me.txtPrior.Left = 2.041667!
        Me.txtPrior.Name = "txtPrior"
        Me.txtPrior.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left"
        Me.txtPrior.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPrior.Tag = ""
        Me.txtPrior.Text = "PriorCharges"
        Me.txtPrior.Top = 0.0!
        Me.txtPrior.Visible = False
        Me.txtPrior.Width = 0.5416667!
        '
        'txtCurrent
        '
        Me.txtCurrent.DataField = "Charges"
        Me.txtCurrent.Height = 0.1979167!
        Me.txtCurrent.Left = 3.0!
        Me.txtCurrent.Name = "txtCurrent"
        Me.txtCurrent.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left"
        Me.txtCurrent.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCurrent.Tag = ""
        Me.txtCurrent.Text = "=IIf([InvoiceDate]>=[txtStartDate],[Balance],0)"
        Me.txtCurrent.Top = 0.0!
        Me.txtCurrent.Visible = False
        Me.txtCurrent.Width = 0.5416667!
        '
        'txtTotal
        '
        Me.txtTotal.DataField = "Balance"
        Me.txtTotal.DistinctField = "Balance"
        Me.txtTotal.Height = 0.1979167!
        Me.txtTotal.Left = 3.958333!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left"
        Me.txtTotal.SummaryGroup = "FamilyIDHeader"
        Me.txtTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtTotal.Tag = ""
        Me.txtTotal.Text = "=Nz([Balance],0)"
        Me.txtTotal.Top = 0.0!
        Me.txtTotal.Visible = False
        Me.txtTotal.Width = 0.5416667!
        '
        'txtFeeStartDate
        '
        Me.txtFeeStartDate.DataField = "InvoiceDate"
        Me.txtFeeStartDate.Height = 0.1979167!
        Me.txtFeeStartDate.Left = 4.833333!
        Me.txtFeeStartDate.Name = "txtFeeStartDate"
        Me.txtFeeStartDate.Style = "background-color: #FF99CC; color: Black; font-family: Times New Roman; font-weig" &
    "ht: normal; text-align: left"
        Me.txtFeeStartDate.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFeeStartDate.Tag = ""
        Me.txtFeeStartDate.Text = "InvoiceDate"
        Me.txtFeeStartDate.Top = 0.0!
        Me.txtFeeStartDate.Visible = False
        Me.txtFeeStartDate.Width = 0.375!
        '
        'txtFeeStopDate
        '
        Me.txtFeeStopDate.DataField = "InvoiceDate"
        Me.txtFeeStopDate.Height = 0.1979167!
        Me.txtFeeStopDate.Left = 5.625!
        Me.txtFeeStopDate.Name = "txtFeeStopDate"
        Me.txtFeeStopDate.Style = "background-color: #FF99CC; color: Black; font-family: Times New Roman; font-weig" &
    "ht: normal; text-align: left"
        Me.txtFeeStopDate.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFeeStopDate.Tag = ""
        Me.txtFeeStopDate.Text = "InvoiceDate"
        Me.txtFeeStopDate.Top = 0.0!
        Me.txtFeeStopDate.Visible = False
        Me.txtFeeStopDate.Width = 0.375!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label22, Me.Label23, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Line1, Me.TextBox2, Me.TextBox3, Me.txtFamilyCityStZip, Me.TextBox4, Me.Label2, Me.Label63, Me.txtAccount, Me.Label65, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.Label3, Me.TextBox9, Me.txtChildNames, Me.Label119, Me.Text130, Me.Label131})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 1.646251!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        Me.FamilyIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label22
        '
        Me.Label22.Height = 0.2291667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.875!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Date"
        Me.Label22.Top = 1.375!
        Me.Label22.Width = 0.6666667!
        '
        'Label23
        '
        Me.Label23.Height = 0.2291667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.0!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Invoice #"
        Me.Label23.Top = 1.375!
        Me.Label23.Width = 0.6979167!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.875!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Description"
        Me.Label25.Top = 1.375!
        Me.Label25.Width = 2.458333!
        '
        'Label26
        '
        Me.Label26.Height = 0.2083333!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 6.4583!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: right"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Balance"
        Me.Label26.Top = 1.375!
        Me.Label26.Width = 0.9166667!
        '
        'Label27
        '
        Me.Label27.Height = 0.2083333!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.375!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: right"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Charges"
        Me.Label27.Top = 1.375!
        Me.Label27.Width = 0.9166667!
        '
        'Label28
        '
        Me.Label28.Height = 0.2083333!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.4583!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: right"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Credits"
        Me.Label28.Top = 1.375!
        Me.Label28.Width = 0.9166667!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.604!
        Me.Line1.Width = 7.395798!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.395798!
        Me.Line1.Y1 = 1.604!
        Me.Line1.Y2 = 1.604!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "FamilyName"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 4.978834!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.TextBox2.Tag = "Source=FamilyName"
        Me.TextBox2.Text = "=UCase([FamilyName])"
        Me.TextBox2.Top = 0.166667!
        Me.TextBox2.Width = 2.416667!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "FamilyAddress"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 4.978834!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox3.Tag = "Source=FamilyAddress"
        Me.TextBox3.Text = "FamilyAddress"
        Me.TextBox3.Top = 0.5!
        Me.TextBox3.Width = 2.416667!
        '
        'txtFamilyCityStZip
        '
        Me.txtFamilyCityStZip.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityStZip.Height = 0.1666667!
        Me.txtFamilyCityStZip.Left = 4.978834!
        Me.txtFamilyCityStZip.Name = "txtFamilyCityStZip"
        Me.txtFamilyCityStZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyCityStZip.Tag = "Source=FamilyCityStateZip"
        Me.txtFamilyCityStZip.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtFamilyCityStZip.Top = 0.666667!
        Me.txtFamilyCityStZip.Width = 2.416667!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "FamilyID"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 5.728139!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox4.Tag = "Source=familyID"
        Me.TextBox4.Text = "FamilyID"
        Me.TextBox4.Top = 1.208334!
        Me.TextBox4.Width = 1.667861!
        '
        'Label2
        '
        Me.Label2.Height = 0.15625!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.978834!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Family ID:"
        Me.Label2.Top = 1.208334!
        Me.Label2.Width = 0.7291667!
        '
        'Label63
        '
        Me.Label63.Height = 0.15625!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 4.978834!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" &
    ": left"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Parent Information"
        Me.Label63.Top = 0.0!
        Me.Label63.Width = 1.166667!
        '
        'txtAccount
        '
        Me.txtAccount.DataField = "AccountCode"
        Me.txtAccount.Height = 0.1666667!
        Me.txtAccount.Left = 5.728834!
        Me.txtAccount.Name = "txtAccount"
        Me.txtAccount.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAccount.Tag = "Source=ProgramID"
        Me.txtAccount.Text = "AccountCode"
        Me.txtAccount.Top = 0.84375!
        Me.txtAccount.Width = 1.667166!
        '
        'Label65
        '
        Me.Label65.Height = 0.15625!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 4.978834!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label65.Tag = ""
        Me.Label65.Text = "Account:"
        Me.Label65.Top = 0.84375!
        Me.Label65.Width = 0.71875!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "CALNEREL_AgencyName"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 0.083!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.TextBox5.Tag = "Source=AgencyName"
        Me.TextBox5.Text = "AgencyName"
        Me.TextBox5.Top = 0.166667!
        Me.TextBox5.Width = 1.958333!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "CALNEREL_AgencyAddress"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 0.083!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox6.Tag = "Source=AgencyAddress"
        Me.TextBox6.Text = "AgencyAddress"
        Me.TextBox6.Top = 0.333334!
        Me.TextBox6.Width = 1.958333!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "CALNEREL_AgencyCityStZip"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 0.083!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox7.Tag = "Source=AgencyCityStateZip"
        Me.TextBox7.Text = "AgencyCityStZip"
        Me.TextBox7.Top = 0.5!
        Me.TextBox7.Width = 1.958333!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "FormattedAgencyPhone"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 0.083!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox8.Tag = "Source=AgencyPhone"
        Me.TextBox8.Text = "AgencyPhone"
        Me.TextBox8.Top = 0.666667!
        Me.TextBox8.Width = 1.958333!
        '
        'Label3
        '
        Me.Label3.Height = 0.1659722!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.083!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" &
    ": left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Agency Information"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 1.322917!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "ProviderName"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 5.728834!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.TextBox9.Tag = "Source=ProgramID"
        Me.TextBox9.Text = "ProviderName"
        Me.TextBox9.Top = 1.03125!
        Me.TextBox9.Width = 1.667166!
        '
        'txtChildNames
        '
        Me.txtChildNames.DataField = "ChildNames"
        Me.txtChildNames.Height = 0.1666667!
        Me.txtChildNames.Left = 4.978834!
        Me.txtChildNames.Name = "txtChildNames"
        Me.txtChildNames.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txtChildNames.Tag = "Source=FamilyName"
        Me.txtChildNames.Text = "=UCase([ChildNames])"
        Me.txtChildNames.Top = 0.333334!
        Me.txtChildNames.Width = 2.416667!
        '
        'Label119
        '
        Me.Label119.Height = 0.15625!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.978834!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "Center Name:"
        Me.Label119.Top = 1.03125!
        Me.Label119.Width = 0.7291667!
        '
        'Text130
        '
        Me.Text130.DataField = "TaxID"
        Me.Text130.Height = 0.1666667!
        Me.Text130.Left = 0.458!
        Me.Text130.Name = "Text130"
        Me.Text130.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text130.Tag = ""
        Me.Text130.Text = "TaxID"
        Me.Text130.Top = 0.947917!
        Me.Text130.Width = 2.416667!
        '
        'Label131
        '
        Me.Label131.Height = 0.1666667!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0.083!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label131.Tag = ""
        Me.Label131.Text = "Tax ID:"
        Me.Label131.Top = 0.947917!
        Me.Label131.Width = 0.437!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.CanGrow = False
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Block, Me.txtComments, Me.Label108, Me.txtTotalDue, Me.lblAmountDue, Me.txtCurrentDue, Me.txtPriorCharges, Me.Label11, Me.Label12, Me.Shape2, Me.Label4, Me.Line2, Me.Line3, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.Label5, Me.TextBox14, Me.Label7, Me.TextBox15, Me.TextBox16, Me.Label8, Me.Label9, Me.Label10, Me.Label13, Me.Label29, Me.Label14, Me.txtPaymentDueDateIDF, Me.txtTotalAmountDueIDF, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20})
        Me.FamilyIDFooter.Height = 3.208333!
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        Me.FamilyIDFooter.PrintAtBottom = True
        '
        'Block
        '
        Me.Block.Height = 3.583333!
        Me.Block.Left = 0.066!
        Me.Block.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Block.Name = "Block"
        Me.Block.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Block.Tag = ""
        Me.Block.Top = 0.0!
        Me.Block.Width = 7.453542!
        '
        'txtComments
        '
        Me.txtComments.CanGrow = False
        Me.txtComments.Height = 1.135417!
        Me.txtComments.Left = 0.06645826!
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtComments.Tag = "Spanish=3"
        Me.txtComments.Text = Nothing
        Me.txtComments.Top = 0.24!
        Me.txtComments.Width = 4.333333!
        '
        'Label108
        '
        Me.Label108.Height = 0.1666667!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 0.04645825!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label108.Tag = ""
        Me.Label108.Text = "Comments:"
        Me.Label108.Top = 0.083!
        Me.Label108.Visible = False
        Me.Label108.Width = 0.6354167!
        '
        'txtTotalDue
        '
        Me.txtTotalDue.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtTotalDue.DataField = ""
        Me.txtTotalDue.DistinctField = ""
        Me.txtTotalDue.Height = 0.2083333!
        Me.txtTotalDue.Left = 5.994792!
        Me.txtTotalDue.Name = "txtTotalDue"
        Me.txtTotalDue.OutputFormat = resources.GetString("txtTotalDue.OutputFormat")
        Me.txtTotalDue.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtTotalDue.SummaryGroup = ""
        Me.txtTotalDue.Tag = ""
        Me.txtTotalDue.Text = "=[txtFinalPriorCharges]-[txtPayments]+[txtAdjustments]+[txtFinalCurrentCharges]"
        Me.txtTotalDue.Top = 1.166667!
        Me.txtTotalDue.Width = 1.416667!
        '
        'lblAmountDue
        '
        Me.lblAmountDue.Height = 0.2083333!
        Me.lblAmountDue.HyperLink = Nothing
        Me.lblAmountDue.Left = 4.411458!
        Me.lblAmountDue.Name = "lblAmountDue"
        Me.lblAmountDue.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblAmountDue.Tag = ""
        Me.lblAmountDue.Text = "Total Amount Due:"
        Me.lblAmountDue.Top = 1.167!
        Me.lblAmountDue.Width = 1.551667!
        '
        'txtCurrentDue
        '
        Me.txtCurrentDue.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtCurrentDue.DataField = "CurrentCharges"
        Me.txtCurrentDue.DistinctField = ""
        Me.txtCurrentDue.Height = 0.167!
        Me.txtCurrentDue.Left = 5.994792!
        Me.txtCurrentDue.Name = "txtCurrentDue"
        Me.txtCurrentDue.OutputFormat = resources.GetString("txtCurrentDue.OutputFormat")
        Me.txtCurrentDue.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtCurrentDue.SummaryGroup = "FamilyIDHeader"
        Me.txtCurrentDue.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCurrentDue.Tag = ""
        Me.txtCurrentDue.Text = "CurrentCharges"
        Me.txtCurrentDue.Top = 1.0!
        Me.txtCurrentDue.Width = 1.416667!
        '
        'txtPriorCharges
        '
        Me.txtPriorCharges.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPriorCharges.DataField = "PriorCharges"
        Me.txtPriorCharges.DistinctField = ""
        Me.txtPriorCharges.Height = 0.1979999!
        Me.txtPriorCharges.Left = 5.995!
        Me.txtPriorCharges.Name = "txtPriorCharges"
        Me.txtPriorCharges.OutputFormat = resources.GetString("txtPriorCharges.OutputFormat")
        Me.txtPriorCharges.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtPriorCharges.SummaryGroup = "FamilyIDHeader"
        Me.txtPriorCharges.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtPriorCharges.Tag = ""
        Me.txtPriorCharges.Text = "PriorCharges"
        Me.txtPriorCharges.Top = 0.7270001!
        Me.txtPriorCharges.Width = 1.416667!
        '
        'Label11
        '
        Me.Label11.Height = 0.1979167!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.5!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Current Charges:"
        Me.Label11.Top = 0.969!
        Me.Label11.Width = 1.463!
        '
        'Label12
        '
        Me.Label12.Height = 0.1979167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.5!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Prior Charges:"
        Me.Label12.Top = 0.7273334!
        Me.Label12.Width = 1.463!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.White
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.90625!
        Me.Shape2.Left = 4.541666!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 2.27125!
        Me.Shape2.Width = 2.875!
        '
        'Label4
        '
        Me.Label4.Height = 0.1659722!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.708333!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Amount Enclosed:"
        Me.Label4.Top = 2.0525!
        Me.Label4.Width = 1.229167!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 5.947916!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 2.219167!
        Me.Line2.Width = 1.458334!
        Me.Line2.X1 = 5.947916!
        Me.Line2.X2 = 7.40625!
        Me.Line2.Y1 = 2.219167!
        Me.Line2.Y2 = 2.219167!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 1.615!
        Me.Line3.Width = 7.5!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 7.5!
        Me.Line3.Y1 = 1.615!
        Me.Line3.Y2 = 1.615!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "FamilyName"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 0.8125!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.TextBox10.Tag = "Source=FamilyName"
        Me.TextBox10.Text = "FamilyName"
        Me.TextBox10.Top = 2.281667!
        Me.TextBox10.Width = 2.791667!
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = False
        Me.TextBox11.DataField = "FamilyAddress"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 0.8125!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox11.Tag = "Source=FamilyAddress"
        Me.TextBox11.Text = "FamilyAddress"
        Me.TextBox11.Top = 2.615!
        Me.TextBox11.Width = 2.791667!
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = False
        Me.TextBox12.DataField = "FamilyCityStateZip"
        Me.TextBox12.Height = 0.1666667!
        Me.TextBox12.Left = 0.8125!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox12.Tag = "Source=FamilyCityStateZip"
        Me.TextBox12.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.TextBox12.Top = 2.781667!
        Me.TextBox12.Width = 2.791667!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "FamilyID"
        Me.TextBox13.Height = 0.1555556!
        Me.TextBox13.Left = 0.8125!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox13.Tag = "Source=FamilyID"
        Me.TextBox13.Text = "FamilyID"
        Me.TextBox13.Top = 2.073333!
        Me.TextBox13.Width = 0.7083333!
        '
        'Label5
        '
        Me.Label5.Height = 0.15625!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Family ID:"
        Me.Label5.Top = 2.073333!
        Me.Label5.Width = 0.7083333!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "AccountCode"
        Me.TextBox14.Height = 0.1555556!
        Me.TextBox14.Left = 0.8125!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "AccountCode"
        Me.TextBox14.Top = 1.74!
        Me.TextBox14.Width = 1.875!
        '
        'Label7
        '
        Me.Label7.Height = 0.1555556!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Account:"
        Me.Label7.Top = 1.74!
        Me.Label7.Width = 0.7083333!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "Providername"
        Me.TextBox15.Height = 0.1555556!
        Me.TextBox15.Left = 0.8125!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "Providername"
        Me.TextBox15.Top = 1.906667!
        Me.TextBox15.Width = 1.916667!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "ChildNames"
        Me.TextBox16.Height = 0.1666667!
        Me.TextBox16.Left = 0.8125!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox16.Tag = "Source=FamilyName"
        Me.TextBox16.Text = "ChildNames"
        Me.TextBox16.Top = 2.448333!
        Me.TextBox16.Width = 2.416667!
        '
        'Label8
        '
        Me.Label8.Height = 0.15625!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Family Info:"
        Me.Label8.Top = 2.281667!
        Me.Label8.Width = 0.7083333!
        '
        'Label9
        '
        Me.Label9.Height = 0.15625!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 3.791667!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Mail To:"
        Me.Label9.Top = 2.281667!
        Me.Label9.Width = 0.7083333!
        '
        'Label10
        '
        Me.Label10.Height = 0.15625!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.8125!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Please make checks payable to Sample Fund Trustees"
        Me.Label10.Top = 3.000417!
        Me.Label10.Width = 3.697917!
        '
        'Label13
        '
        Me.Label13.Height = 0.15625!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Center Name:"
        Me.Label13.Top = 1.906667!
        Me.Label13.Width = 0.75!
        '
        'Label29
        '
        Me.Label29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Height = 0.1659722!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 4.416666!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Payment Due Date:"
        Me.Label29.Top = 1.698333!
        Me.Label29.Width = 1.634722!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.1659722!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.416666!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Total Amount Due:"
        Me.Label14.Top = 1.865694!
        Me.Label14.Width = 1.634722!
        '
        'txtPaymentDueDateIDF
        '
        Me.txtPaymentDueDateIDF.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentDueDateIDF.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentDueDateIDF.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentDueDateIDF.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentDueDateIDF.Height = 0.1652778!
        Me.txtPaymentDueDateIDF.Left = 6.052777!
        Me.txtPaymentDueDateIDF.Name = "txtPaymentDueDateIDF"
        Me.txtPaymentDueDateIDF.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtPaymentDueDateIDF.Tag = ""
        Me.txtPaymentDueDateIDF.Text = "=[Forms]![frptFamilyFeeStatement_TaldaNix]![txtDueDate]"
        Me.txtPaymentDueDateIDF.Top = 1.699029!
        Me.txtPaymentDueDateIDF.Width = 1.415972!
        '
        'txtTotalAmountDueIDF
        '
        Me.txtTotalAmountDueIDF.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAmountDueIDF.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAmountDueIDF.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAmountDueIDF.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAmountDueIDF.Height = 0.1652778!
        Me.txtTotalAmountDueIDF.Left = 6.052777!
        Me.txtTotalAmountDueIDF.Name = "txtTotalAmountDueIDF"
        Me.txtTotalAmountDueIDF.OutputFormat = resources.GetString("txtTotalAmountDueIDF.OutputFormat")
        Me.txtTotalAmountDueIDF.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtTotalAmountDueIDF.Tag = ""
        Me.txtTotalAmountDueIDF.Text = Nothing
        Me.txtTotalAmountDueIDF.Top = 1.865694!
        Me.txtTotalAmountDueIDF.Width = 1.415972!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "CALNEREL_AgencyName"
        Me.TextBox17.Height = 0.1660001!
        Me.TextBox17.Left = 4.635!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.TextBox17.Tag = "Source=AgencyName"
        Me.TextBox17.Text = "AgencyName"
        Me.TextBox17.Top = 2.334!
        Me.TextBox17.Width = 2.667!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "CALNEREL_AgencyAddress"
        Me.TextBox18.Height = 0.1660001!
        Me.TextBox18.Left = 4.635!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox18.Tag = "Source=AgencyAddress"
        Me.TextBox18.Text = "AgencyAddress"
        Me.TextBox18.Top = 2.500667!
        Me.TextBox18.Width = 2.667!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "CALNEREL_AgencyCityStZip"
        Me.TextBox19.Height = 0.1660001!
        Me.TextBox19.Left = 4.635!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox19.Tag = "Source=AgencyCityStateZip"
        Me.TextBox19.Text = "AgencyCityStZip"
        Me.TextBox19.Top = 2.667333!
        Me.TextBox19.Width = 2.667!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "FormattedAgencyPhone"
        Me.TextBox20.Height = 0.1660001!
        Me.TextBox20.Left = 4.635!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox20.Tag = "Source=AgencyPhone"
        Me.TextBox20.Text = "AgencyPhone"
        Me.TextBox20.Top = 2.834!
        Me.TextBox20.Width = 2.667!
        '
        'PaymentPlanHeader
        '
        Me.PaymentPlanHeader.DataField = ""
        Me.PaymentPlanHeader.Height = 0.0!
        Me.PaymentPlanHeader.Name = "PaymentPlanHeader"
        '
        'PaymentPlanFooter
        '
        Me.PaymentPlanFooter.Height = 0.0!
        Me.PaymentPlanFooter.Name = "PaymentPlanFooter"
        Me.PaymentPlanFooter.Visible = False
        '
        'FamilyFeeStatementReport_CALNEREL
        '
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.MasterReport = False
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.489548!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.PaymentPlanHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PaymentPlanFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: " &
            "10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Headi" &
            "ng2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildNames, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrentDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentDueDateIDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalAmountDueIDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PaymentPlanHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PaymentPlanFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStatementPeriod As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtInvoiceID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtInvoiceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCredit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBalance As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCurrent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Block As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtComments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label108 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTotalDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblAmountDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCurrentDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyCityStZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAccount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildNames As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text130 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label131 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPaymentDueDateIDF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalAmountDueIDF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Friend WithEvents txtPrior As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
